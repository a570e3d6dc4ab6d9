Partial Public Class frmCompraXML_Conciliar

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        Me.Dispose()
    End Sub

    Private Sub cmdVerDetalhes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerDetalhes.ItemClick
        ' Contains is checked first because the server may return the data set without this table.
        ' An empty table also opens nothing.
        If Not ds.Tables.Contains("repositorio_nfe_info") Then Exit Sub
        If ds.Tables("repositorio_nfe_info").Rows.Count = 0 Then Exit Sub
        frmCompraXML_InfoCpl.ShowDialog()
    End Sub

End Class
