Partial Public Class frmMP_Produtos

    Private Sub cmdImprimirGrid_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirGrid.ItemClick
        ' With no product table loaded there is no grid data to print, so the click does nothing.
        If tbMPModelo Is Nothing Then Exit Sub
        botao_imprimir(GridControl1, GridView1, "Produtos Marketplace", True)
    End Sub

End Class
