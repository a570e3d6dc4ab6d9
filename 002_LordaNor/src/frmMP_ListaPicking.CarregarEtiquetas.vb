Partial Public Class frmMP_ListaPicking

    Private Sub cmdEtiqueta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEtiqueta.ItemClick
        ' Fetches the postage label link of every order still without one.
        If dsPedido Is Nothing Then Exit Sub
        exibir_aguardando()
        For i = 0 To dsPedido.Tables("mp_pedido").Rows.Count - 1
            carregar_etiqueta(i)
        Next
        fechar_aguardando()
    End Sub

End Class
