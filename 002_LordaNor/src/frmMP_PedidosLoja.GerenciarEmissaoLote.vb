Partial Public Class frmMP_PedidosLoja

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        ' A double-click runs the same management flow as the Gerenciar button.
        gerenciamento_do_pedido()
    End Sub

    Private Sub cmdEmissaoLote_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEmissaoLote.ItemClick
        ' The flag is reset before the dialog opens, so only a confirmation made in this dialog
        ' reloads the list with query type 5.
        stMarketPlace.confirmapedido = False
        frmMP_AutoEmissaoNFELote.ShowDialog()
        If stMarketPlace.confirmapedido Then carregar_pedidos(5, 0)
    End Sub

End Class
