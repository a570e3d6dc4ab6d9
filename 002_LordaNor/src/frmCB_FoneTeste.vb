''' <summary>
''' Lets the user edit the phone number in stSMS.fone, writing it back and setting stSMS.confirma
''' only on a valid confirm.
''' </summary>
Public Class frmCB_FoneTeste

    Private Sub frmCB_FoneTeste_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtFone.Text = stSMS.fone
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtFone.Text = Trim(txtFone.Text)
        ' Fewer than 10 characters after trimming is refused, so a 9-digit number without area
        ' code stays in the form.
        If Len(txtFone.Text) < 10 Then
            mensagem("Atenção!", "Informe o celular com DDD.")
            txtFone.Focus()
            Exit Sub
        End If
        stSMS.fone = txtFone.Text
        stSMS.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
