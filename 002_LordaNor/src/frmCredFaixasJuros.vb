''' <summary>
''' Lists interest bands fetched from the server in a grid bound through
''' CredfaixajurosBindingSource, loading them when the form opens and disposing the form if loading
''' fails. The navigation links open the maintenance dialog modally for inclusion or alteration,
''' after setting the shared operation flag, or delete the selected grid row.
''' </summary>
Public Class frmCredFaixasJuros
    Public tbFaixaJuros As DataTable = New DataTable

    Private Sub frmCredFaixasJuros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carregar_dataset() = False Then
            Dispose()
            Exit Sub
        End If
    End Sub

    Public Function carregar_dataset() As Boolean
        ' The reference is then replaced by the table the service returns.
        tbFaixaJuros.Rows.Clear()

        Try
            exibir_aguardando()

            ' Access type "D" calls the local service object; any other value uses a SOAP client
            ' from criar_obj_web.
            If wc_tipoacesso = "D" Then
                tbFaixaJuros = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cred_faixajuros", "inicio")
            Else
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servico = criar_obj_web(0)
                tbFaixaJuros = servico.carrega_cadastro_padrao(wn_wregcliente, "cred_faixajuros", "inicio")
            End If

            fechar_aguardando()

            ' An empty result counts as a failure and leaves the grid's previous data source in
            ' place.
            If tb_Vazia(tbFaixaJuros) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CredfaixajurosBindingSource.DataSource = tbFaixaJuros

            Return True
        Catch ex As Exception
            ' Closing the waiting indicator here too keeps it from staying open after an
            ' exception.
            fechar_aguardando()

            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        wl_confirma = False

        frmCredFaixasJurosManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Alteration requires a valid selected grid row.
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        wc_operacao = "A"

        frmCredFaixasJurosManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        excluir_registro(tbFaixaJuros, wn_linhadev(GridView1), "cred_faixajuros", "codigo", "inicio", GridView1, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub
End Class
