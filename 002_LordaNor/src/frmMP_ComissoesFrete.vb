''' <summary>
''' Loads the commission rules from the server into a grid when the form opens, and disposes the
''' form if loading fails or returns no rows. Navigation links open the maintenance dialog in
''' include or alter mode, or the freight bands dialog. The mode goes through the shared wc_operacao
''' flag, set before the dialog opens.
''' </summary>
Public Class frmMP_ComissoesFrete
    Public tbRegra As DataTable = New DataTable
    Private Sub frmMP_ComissoesFrete_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
        End If
    End Sub

    Function carrega_dataset() As Boolean
        tbRegra.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" reads through WebServiceLocal; any other value builds a web service
            ' client instead.
            If wc_tipoacesso = "D" Then
                tbRegra = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "mp_regracomissao", "nomeregra")
            Else
                Dim wbl_rotina As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbl_rotina = criar_obj_web(0)
                tbRegra = wbl_rotina.carrega_cadastro_padrao(wn_wregcliente, "mp_regracomissao", "nomeregra")
            End If
            fechar_aguardando()
            ' An empty result counts as a failure, so the Load handler disposes the form.
            If tb_Vazia(tbRegra) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                MpregracomissaoBindingSource.DataSource = tbRegra
            End If
            Return True
        Catch ex As Exception
            ' The wait indicator is closed here too, because the exception can occur before it was
            ' closed above.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        frmComissoesFreteManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Unlike include, altering needs a valid selected grid row.
        If Not linha_valida(GridView1) Then Exit Sub
        wc_operacao = "A"
        frmComissoesFreteManutencao.ShowDialog()
    End Sub

    Private Sub navFrete_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFrete.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        frmMP_FaixasFrete.ShowDialog()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
