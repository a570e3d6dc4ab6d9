''' <summary>
''' Shows, per seller, client-registration effectiveness for the store selected in
''' frmClientesEfetividadeCadastro, over that form's start and end dates. Loading runs once on Load,
''' and if it fails the form disposes itself instead of showing. Data comes from a local call when
''' wc_tipoacesso is "D" and from the web service otherwise. The grid binds to tbCadastro through
''' EfetividadecadastroBindingSource.
''' </summary>
Public Class frmClientesEfetividadeVendedor

    Dim tbCadastro As New DataTable
    Private Sub frmClientesEfetividadeVendedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_efetividade_vendedor() Then Me.Dispose() : Exit Sub

    End Sub
    Public Function carrega_efetividade_vendedor() As Boolean
        tbCadastro.Rows.Clear()
        ' The store code comes from the row focused in the parent form's GridView2, so that form
        ' must still be open with a row selected.
        Dim wn_loja As Integer = frmClientesEfetividadeCadastro.tbCadastro.Rows(wn_linhadev(frmClientesEfetividadeCadastro.GridView2))("cod_loja")
        Try

            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbCadastro = frmClientes_EfetividadeCadastroVendedor(wn_wregcliente, wn_loja,
                                                    frmClientesEfetividadeCadastro.dtInicio.DateTime,
                                                    frmClientesEfetividadeCadastro.dtFinal.DateTime)
            Else
                Dim objWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWeb = criar_obj_web(0)
                tbCadastro = objWeb.frmClientes_EfetividadeCadastroVendedor(wn_wregcliente, wn_loja,
                                                frmClientesEfetividadeCadastro.dtInicio.DateTime,
                                                frmClientesEfetividadeCadastro.dtFinal.DateTime)

            End If


            ' The waiting indicator is closed here, before the empty-result check, and again in
            ' the Catch, so it ends on every path.
            fechar_aguardando()
            ' An empty result counts as failure, and returning False makes the Load handler
            ' dispose the form.
            If tb_Vazia(tbCadastro) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            EfetividadecadastroBindingSource.DataSource = tbCadastro

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Printing is skipped when no rows were loaded.
        If tbCadastro.Rows.Count = 0 Then Exit Sub
        botao_imprimir(GridControl2, GridView2, "Efetividade do Cadastro de Clientes por Vendedor - Período: " &
                       Format(frmClientesEfetividadeCadastro.dtInicio.DateTime, "d") & " até " & Format(frmClientesEfetividadeCadastro.dtFinal.DateTime, "d"), True)
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose() : Exit Sub
    End Sub
End Class
