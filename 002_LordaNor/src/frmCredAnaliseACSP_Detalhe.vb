Public Class frmCredAnaliseACSP_Detalhe

    Dim tbInfo As New DataTable

    Private Sub frmCredAnaliseACSP_Detalhe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tbInfo.Columns.Add("item", GetType(String))
        tbInfo.Columns.Add("valor", GetType(String))
        tbInfo.Rows.Add("Restrição", stCrediario.acsp_restricao)
        GridControl1.DataSource = tbInfo
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
