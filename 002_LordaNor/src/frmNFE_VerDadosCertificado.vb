Public Class frmNFE_VerDadosCertificado

    Dim tbInfo As New DataTable

    Private Sub frmNFE_VerDadosCertificado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tbInfo.Columns.Add("item", GetType(String))
        tbInfo.Columns.Add("valor", GetType(String))
        tbInfo.Rows.Add("Certificado", frmNFE_emissornovo.tbEndereco.Rows(0).Item("dadosPFX").ToString)
        GridControl1.DataSource = tbInfo
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
