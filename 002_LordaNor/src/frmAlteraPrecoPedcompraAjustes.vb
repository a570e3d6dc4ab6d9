Public Class frmAlteraPrecoPedcompraAjustes

    Dim tbInfo As New DataTable

    Private Sub frmAlteraPrecoPedcompraAjustes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tbInfo.Columns.Add("item", GetType(String))
        tbInfo.Columns.Add("valor", GetType(String))
        tbInfo.Rows.Add("Modelo", stModeloCor.descr_modelo)
        tbInfo.Rows.Add("Cor", stModeloCor.descr_cor)
        tbInfo.Rows.Add("Bonificação", stPedido.bonificacao)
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
