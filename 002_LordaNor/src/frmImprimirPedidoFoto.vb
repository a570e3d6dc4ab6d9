Public Class frmImprimirPedidoFoto

    Dim tbInfo As New DataTable

    Private Sub frmImprimirPedidoFoto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tbInfo.Columns.Add("item", GetType(String))
        tbInfo.Columns.Add("valor", GetType(String))
        tbInfo.Rows.Add("Pedido", frmPedidos.tbPedcompra_consulta.Rows(wn_linhadev(frmPedidos.GridView1)).Item("codigopedido").ToString)
        tbInfo.Rows.Add("Pasta de fotos", stDigital.pasta_fotos)
        GridControl1.DataSource = tbInfo
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
