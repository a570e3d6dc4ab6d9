Imports DevExpress.XtraEditors
Public Class frmPegaDataUnica
    Private Sub frmPegaDataUnica_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Size = New Point(284, 162)
        ' A date of day 1, month 1, year 1 (the default, unset DateTime) is swapped for today, so
        ' the picker opens on the current date.
        If stPegaData.inicio.Day = 1 And stPegaData.inicio.Month = 1 And stPegaData.inicio.Year = 1 Then stPegaData.inicio = Today
        fraTitulo.Text = stPegaData.titulo
        dtInicio.DateTime = stPegaData.inicio
    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' The picked date is written back into the shared stPegaData, so the caller reads it
        ' together with confirma once the form is disposed.
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.confirma = True
        Me.Dispose()
    End Sub
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancel writes back no date; the caller must rely on confirma being False.
        stPegaData.confirma = False
        Me.Dispose()
    End Sub
End Class
