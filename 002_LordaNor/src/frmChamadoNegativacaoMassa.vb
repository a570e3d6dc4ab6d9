''' <summary>
''' Dialog that shows whether stCredChamado.negativar marks a record for negation or removal, then
''' requires a note before writing it back to stCredChamado with confirma set.
''' </summary>
Public Class frmChamadoNegativacaoMassa


    Private Sub frmChamadoNegativacaoMassa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any nonzero value shows NEGATIVADO; only zero shows removal.
        If stCredChamado.negativar <> 0 Then
            lblStatus.Text = "NEGATIVADO"
        Else
            lblStatus.Text = "RETIRAR DE NEGATIVADO"
        End If
        txtObs.Text = ""
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtObs.Text = Trim(txtObs.Text)
        If txtObs.Text = "" Then
            mensagem("Atenção!", "Informe a descrição para registro da ocorrência.")
            txtObs.Focus()
            Exit Sub
        End If
        stCredChamado.textonegativa = txtObs.Text
        ' Confirma is set only after a non-blank note; cancelling leaves both fields unchanged.
        stCredChamado.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
