''' <summary>
''' Shows the credit analyses of the current client (stCliente.codigo), along with lookup tables,
''' all fetched in one batch request when the form loads. If that load fails, the form disposes
''' itself instead of opening. The navigation links open the registration dialog, show restriction
''' details for the selected analysis, delete the selected analysis, or close the form. dsTabelas is
''' shared state: each load replaces it, the binding sources point at its tables, and the link
''' handlers index its rows from the grid.
''' </summary>
Public Class frmCredAnalisesEfetuadas
    Public dsTabelas As New DataSet
    Private Sub frmCredAnalisesEfetuadas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Disposing here keeps the form from appearing with empty grids when the server request
        ' fails.
        If Not carregar_dataset() Then Me.Dispose()
    End Sub

    Public Function carregar_dataset() As Boolean
        'carregar tabelas

        Dim dsx As New dsApoio.TabelasSelectDataTable
        ' Requests only this client's analyses, newest first by codigo, and joins usuario so each
        ' row carries the user's name as usuario_descricao.
        inserir_pedido_select(dsx, "cred_analise", "cred_analise", "cred_analise.*,usuario.descricao as usuario_descricao", "codcli", stCliente.codigo, "", 0, "codigo desc",
                              "usuario on cred_analise.codusuario=usuario.codigo", "")
        inserir_pedido_select(dsx, "cred_origem", "cred_origem", "*", "", 0, "", 0, "", "", "")
        inserir_pedido_select(dsx, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "", "", "")
        inserir_pedido_select(dsx, "status_geral", "status_geral", "*", "", 0, "", 0, "", "", "")
        ' Asks for the server's current date as a one-column query named datahoje.
        inserir_pedido_select(dsx, "", "datahoje", "GETDATE() as hoje", "", 0, "", 0, "", "", "")
        Me.dsTabelas.Tables.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" calls the local service directly; any other value goes through the
            ' SOAP client built by criar_obj_web.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, dsx)
            Else
                Dim wr As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wr = criar_obj_web(0)
                dsTabelas = wr.carrega_lista_tabelas(wn_wregcliente, dsx)
            End If

            fechar_aguardando()
            ' An empty result set is treated as a failed load, the same as an exception.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            ' Rebinding is needed because dsTabelas is a new dataset after every call.
            CredanaliseBindingSource.DataSource = dsTabelas.Tables("cred_analise")
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            CredorigemBindingSource.DataSource = dsTabelas.Tables("cred_origem")
            StatusgeralBindingSource.DataSource = dsTabelas.Tables("status_geral")

            Return True
        Catch ex As Exception
            ' Closes the wait indicator on error too, so it does not stay on screen.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navLiberar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLiberar.LinkClicked
        frmCredAnaliseCadastrar.ShowDialog()

    End Sub

    Private Sub navDetalhes_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalhes.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        ' Reads the cred_analise row that wn_linhadev returns for the grid's current row.
        With dsTabelas.Tables("cred_analise").Rows(wn_linhadev(GridView1))
            ' A restricao value of 0 means the analysis has no detail to show.
            If .Item("restricao") = 0 Then
                mensagem("Atenção!", "Esta análise não possui informações detalhadas.")
                Exit Sub
            End If

            ' The detail dialog gets its data through the shared stCrediario structure, so this
            ' must be set before ShowDialog.
            stCrediario.acsp_restricao = .Item("acsp_restricao")
            frmCredAnaliseACSP_Detalhe.ShowDialog()
        End With

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        excluir_registro(dsTabelas.Tables("cred_analise"), wn_linhadev(GridView1), "cred_analise", "codigo", "data", GridView1, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
