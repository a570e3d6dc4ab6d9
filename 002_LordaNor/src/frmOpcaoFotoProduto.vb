''' <summary>
''' Records which of two buttons was clicked, 1 or 2, in shared wn_auxvarint, then disposes the
''' form.
''' </summary>
Public Class frmOpcaoFotoProduto

    Private Sub cmd1_Click(sender As Object, e As EventArgs) Handles cmd1.Click
        wn_auxvarint = 1
        Me.Dispose()
    End Sub

    Private Sub cmd2_Click(sender As Object, e As EventArgs) Handles cmd2.Click
        wn_auxvarint = 2
        Me.Dispose()
    End Sub

End Class
