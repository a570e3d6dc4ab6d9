''' <summary>
''' Asks for an order code: a non-empty entry is copied into stPedido.codigopedido with wl_confirma
''' True, while an empty entry or Cancel leaves wl_confirma False and closes the form.
''' </summary>
Public Class frmNotasBuscarPedido
    Private Sub frmNotasBuscarPedido_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextEdit1.Text = ""
    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' An empty code counts as a cancel, so stPedido.codigopedido keeps whatever value it
        ' already had.
        If TextEdit1.Text = "" Then
            wl_confirma = False
        Else
            stPedido.codigopedido = TextEdit1.Text
            wl_confirma = True
        End If
        Me.Dispose()
    End Sub
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        wl_confirma = False
        Me.Dispose()
    End Sub
End Class
