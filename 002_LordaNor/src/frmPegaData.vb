''' <summary>
''' Asks the user for a date range through the shared stPegaData structure. Load fills the two
''' pickers from it, starting at the first day of the current month and ending today when no dates
''' are stored. Confirm writes the range back and sets confirma, but only when the end is not before
''' the start. Cancel closes without setting confirma.
''' </summary>
Public Class frmPegaData

    Private Sub frmPegaData_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An empty titulo keeps the form's own caption.
        If stPegaData.titulo <> "" Then Me.Text = stPegaData.titulo
        ' Sem período anterior, começa no mês corrente.
        If stPegaData.inicio = Nothing Then stPegaData.inicio = primeiro_dia(Today)
        If stPegaData.final = Nothing Then stPegaData.final = Today
        dtInicio.DateTime = stPegaData.inicio
        dtFinal.DateTime = stPegaData.final
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If dtFinal.DateTime < dtInicio.DateTime Then
            mensagem("Atenção!", "Data final menor que a data inicial.")
            dtFinal.Focus()
            Exit Sub
        End If
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        ' confirma is set only here, so cancelling leaves it as the caller left it.
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
