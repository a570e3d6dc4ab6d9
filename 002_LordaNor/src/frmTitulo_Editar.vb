Public Class frmTitulo_Editar

    Dim tbInfo As New DataTable

    Private Sub frmTitulo_Editar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tbInfo.Columns.Add("item", GetType(String))
        tbInfo.Columns.Add("valor", GetType(String))
        tbInfo.Rows.Add("Fornecedor", frmTitulo_Pagar.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagar.GridView1)).Item("fornecedor_descricao").ToString)
        tbInfo.Rows.Add("Valor", frmTitulo_Pagar.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagar.GridView1)).Item("vlliquido").ToString)
        GridControl1.DataSource = tbInfo
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
