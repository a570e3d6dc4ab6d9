' Wires the form's grid buttons and clicks: saves or deletes GridView1's layout under the form's
' name, disposes the form, and on a valid row click loads store details for that row's product
' code.
Partial Public Class frmCR_EstoqueVendas
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dispose()
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
        If linha_valida(GridView1) Then
            ' CInt throws if codigo_produto holds DBNull.
            atualiza_detalhe_loja(CInt(dsConsulta.Tables("estoque").Rows(wn_linhadev(GridView1)).Item("codigo_produto")))
        End If
    End Sub
End Class
