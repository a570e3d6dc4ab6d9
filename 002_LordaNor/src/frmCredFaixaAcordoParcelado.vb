''' <summary>
''' Loads the "cred_faixaacordoparcelado" records into tbFaixaAcordo and shows them in a grid
''' through a binding source. If loading fails during Load, the form disposes itself. The include
''' and alter links set the shared wc_operacao flag to "I" or "A" before opening the maintenance
''' dialog. Delete hands the current grid row to excluir_registro.
''' </summary>
Public Class frmCredFaixaAcordoParcelado
    Public tbFaixaAcordo As New DataTable

    Private Sub frmCredFaixaAcordoParcelado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carregar_dataset() = False Then
            Me.Dispose()
        End If
    End Sub

    Function carregar_dataset() As Boolean
        tbFaixaAcordo.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' "D" fetches through WebServiceLocal; any other value uses the SOAP client from
            ' criar_obj_web(0). Both branches make the same call.
            If wc_tipoacesso = "D" Then
                tbFaixaAcordo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cred_faixaacordoparcelado", "inicio")
            Else
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                servico = criar_obj_web(0)

                tbFaixaAcordo = servico.carrega_cadastro_padrao(wn_wregcliente, "cred_faixaacordoparcelado", "inicio")
            End If
            ' Closed before the empty check, so the wait indicator is gone before any error
            ' message appears.
            Rotinas.fechar_aguardando()
            ' An empty result counts as a failed load, so Load disposes the form.
            If tb_Vazia(tbFaixaAcordo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            CredfaixaacordoparceladoBindingSource.DataSource = tbFaixaAcordo
            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        wl_confirma = False
        frmCredFaixaAcordoParceladoManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Only alter needs a selected row, since include starts a new record.
        If linha_valida(GridView1) = False Then Exit Sub
        wc_operacao = "A"
        frmCredFaixaAcordoParceladoManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        excluir_registro(tbFaixaAcordo, wn_linhadev(GridView1), "cred_faixaacordoparcelado", "codigo", "inicio", GridView1, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
