Public Class frmControleAcessoCopiar

    Dim tbInfo As New DataTable

    Private Sub frmControleAcessoCopiar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tbInfo.Columns.Add("item", GetType(String))
        tbInfo.Columns.Add("valor", GetType(String))
        tbInfo.Rows.Add("Usuário", frmControleAcesso.tbUsuario.Rows(wn_linhadev(frmControleAcesso.GridView1)).Item("descricao").ToString)
        GridControl1.DataSource = tbInfo
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
