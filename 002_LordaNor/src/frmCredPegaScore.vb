''' <summary>
''' Collects a restriction option and a score, and passes them back through the shared stCrediario
''' structure. It sets confirmascore to True only on a confirmed entry that passes the check, so a
''' caller that clears the flag first can tell a cancel from a confirm.
''' </summary>
Public Class frmCredPegaScore

    Private Sub frmCredPegaScore_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        optRestricao.EditValue = 0
        spinScore.Value = 0
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' The 0 to 1000 range is checked only when optRestricao is 0. With any other option, the
        ' score is accepted as entered.
        If optRestricao.EditValue = 0 And (spinScore.Value < 0 Or spinScore.Value > 1000) Then
            mensagem("Atenção!", "Score deve estar entre 0 e 1000.")
            spinScore.Focus()
            Exit Sub
        End If
        stCrediario.pegarestricao = optRestricao.EditValue
        stCrediario.pegascore = spinScore.Value
        stCrediario.confirmascore = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
