Public Class frmCDESC_MassaZenmetec

    Dim tbInfo As New DataTable

    Private Sub frmCDESC_MassaZenmetec_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tbInfo.Columns.Add("item", GetType(String))
        tbInfo.Columns.Add("valor", GetType(String))
        tbInfo.Rows.Add("Filtro", "Clientes com compras")
        GridControl1.DataSource = tbInfo
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
