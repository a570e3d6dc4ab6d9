''' <summary>
''' Asks the user to approve extra SMS credits billed on the next monthly fee, reading the count
''' from the shared stSMS structure and setting its confirmation flag only on acceptance.
''' </summary>
Public Class frmCB_AutorizaSMSExtra

    Private Sub frmCB_AutorizaSMSExtra_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Chooses singular or plural wording; "n0" shows the count with group separators and no
        ' decimals.
        If VariaveisPublicas.stSMS.qtdsmsextra = 1 Then
            lblExtra.Text = "Deseja utilizar mais 1 crédito extra que será cobrado na sua próxima mensalidade ?"
        Else
            lblExtra.Text = "Deseja utilizar mais " & Format(VariaveisPublicas.stSMS.qtdsmsextra, "n0") & " créditos extras que " +
        "serão cobrados na sua próxima mensalidade ?"
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Only this path sets the flag; cancelling leaves it unchanged.
        VariaveisPublicas.stSMS.confirmasmsextra = True
        MyBase.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click

        MyBase.Dispose()

    End Sub
End Class
