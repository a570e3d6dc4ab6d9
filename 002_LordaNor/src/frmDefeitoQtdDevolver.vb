''' <summary>
''' Asks how many units to return. It starts at the maximum in stDefeito.qtdmaxdevolve and hands the
''' choice back in stDefeito.qtddevolve, with confirma set.
''' </summary>
Public Class frmDefeitoQtdDevolver

    Private Sub frmDefeitoQtdDevolver_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        spinQtde.Value = stDefeito.qtdmaxdevolve
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Both limits are inclusive. For example, with a maximum of 3, the values 1 to 3 pass,
        ' while 0 and 4 are refused.
        If spinQtde.Value < 1 Or spinQtde.Value > stDefeito.qtdmaxdevolve Then
            mensagem("Atenção!", "Quantidade deve estar entre 1 e " & stDefeito.qtdmaxdevolve & ".")
            spinQtde.Focus()
            Exit Sub
        End If
        stDefeito.qtddevolve = spinQtde.Value
        stDefeito.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
