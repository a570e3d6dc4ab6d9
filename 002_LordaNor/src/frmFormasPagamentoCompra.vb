''' <summary>
''' Shows the purchase payment methods from the "formapagto" table, ordered by "descricao", in a
''' grid, and opens frmFormasPagamentoCompraManutencao to add or change them. The table comes from
''' WebServiceLocal when wc_tipoacesso is "D" and from the SOAP client returned by criar_obj_web(0)
''' otherwise. If the load fails, the form closes itself. The maintenance dialog takes its mode from
''' the shared wc_operacao and reports a save through wl_confirma, which reloads the grid.
''' </summary>
Public Class frmFormasPagamentoCompra

    Public tbFormasPagamentoCompra As New DataTable

    Private Sub frmFormasPagamentoCompra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' A returned table with no columns counts as a failed load. The wait indicator is closed on
    ''' the success path and in the Catch alike.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbFormasPagamentoCompra = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "formapagto", "descricao")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbFormasPagamentoCompra = ws.carrega_cadastro_padrao(wn_wregcliente, "formapagto", "descricao")
            End If
            fechar_aguardando()
            If tbFormasPagamentoCompra.Columns.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            GridControl1.DataSource = tbFormasPagamentoCompra
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        ' Clearing wl_confirma before the dialog keeps a True left by an earlier dialog from
        ' causing a reload.
        wl_confirma = False
        frmFormasPagamentoCompraManutencao.ShowDialog()
        If wl_confirma Then carrega_dataset()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        wc_operacao = "A"
        wl_confirma = False
        frmFormasPagamentoCompraManutencao.ShowDialog()
        If wl_confirma Then carrega_dataset()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Formas de Pagamento de Compra", False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
