Public Class frmRepositorioNFE_Capturar

    Dim tbInfo As New DataTable

    Private Sub frmRepositorioNFE_Capturar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tbInfo.Columns.Add("item", GetType(String))
        tbInfo.Columns.Add("valor", GetType(String))
        tbInfo.Rows.Add("Pasta XML de recebimento", stDigital.xmlrecebimento)
        tbInfo.Rows.Add("Captura automática", stRepositorioXML.capturaautomatica.ToString)
        GridControl1.DataSource = tbInfo
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
