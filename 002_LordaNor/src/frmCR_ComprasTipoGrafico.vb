''' <summary>
''' Dialog that writes a chosen type and date range into the shared stPegaData, setting confirma to
''' True on confirm or False on cancel, and disposes itself either way.
''' </summary>
Public Class frmCR_ComprasTipoGrafico


    Private Sub frmCR_ComprasTipoGrafico_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Size = New Point(396, 263)
        RadioGroup1.EditValue = 1
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Stores RadioGroup1's value, which Load sets to 1 if the user never changes it.
        stPegaData.tipo = RadioGroup1.EditValue
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stPegaData.confirma = False
        Me.Dispose()
    End Sub
End Class
