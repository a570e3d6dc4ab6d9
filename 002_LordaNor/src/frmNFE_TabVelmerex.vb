Public Class frmNFE_TabVelmerex

    Dim tbInfo As New DataTable

    Private Sub frmNFE_TabVelmerex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tbInfo.Columns.Add("item", GetType(String))
        tbInfo.Columns.Add("valor", GetType(String))
        tbInfo.Rows.Add("Tag", "<VELMEREX>")
        GridControl1.DataSource = tbInfo
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
