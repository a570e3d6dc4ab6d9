''' <summary>
''' Lets the user choose an option, preset to 1, and on confirm copies it to
''' stMarketPlace.wn_opcaovelmerex; cancel closes without changing that field.
''' </summary>
Public Class frmMP_OpcoesVelmerex

    Private Sub frmMP_OpcoesVelmerex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        optOpcao.EditValue = 1
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stMarketPlace.wn_opcaovelmerex = optOpcao.EditValue
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
