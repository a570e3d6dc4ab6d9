''' <summary>
''' Asks for a refusal reason and stores it in stMarketPlace.motivorecusaatendimento once it is
''' valid. Cancelling closes the form without writing it, so the previous value stays.
''' </summary>
Public Class frmMP_MotivoRecusaLoja
    Private Sub frmMP_MotivoRecusaLoja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtDescricao.Text = ""
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtDescricao.Text = Trim(txtDescricao.Text)

        ' The text is trimmed first, so surrounding spaces don't count toward the 15 characters.
        If Len(txtDescricao.Text) < 15 Then
            Call mensagem("Atenção!", "Descrição deve ter no mínimo 15 caracteres.")
            Exit Sub
        End If

        stMarketPlace.motivorecusaatendimento = txtDescricao.Text
        Call Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Call Me.Dispose()
    End Sub
End Class
