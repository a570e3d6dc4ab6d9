''' <summary>
''' Each of the three buttons stores its choice (1, 2 or 3) in the shared stConcilia.opcao field and
''' then disposes the form, so callers read that field after it closes.
''' </summary>
Public Class frmOpcoesConciliacao

    Private Sub SimpleButton31_Click(sender As Object, e As EventArgs) Handles SimpleButton31.Click
        VariaveisPublicas.stConcilia.opcao = 1
        ' Closing the form any other way sets no value here, so opcao keeps whatever it held
        ' before.
        Dispose()
    End Sub

    Private Sub SimpleButton29_Click(sender As Object, e As EventArgs) Handles SimpleButton29.Click
        VariaveisPublicas.stConcilia.opcao = 2
        Dispose()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        VariaveisPublicas.stConcilia.opcao = 3
        Dispose()
    End Sub

End Class
