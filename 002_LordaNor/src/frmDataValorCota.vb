''' <summary>
''' Collects a positive quota total and a date range preset from Today, then returns them through
''' the shared VariaveisPublicas.stPegaData, whose confirma flag tells the caller whether the values
''' were confirmed or the form was cancelled.
''' </summary>
Public Class frmDataValorCota

    Private Sub frmDataValorCota_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CalcEdit1.Value = 0
        dtInicio.DateTime = Rotinas.primeiro_dia(Today)
        dtFinal.DateTime = Rotinas.ultimo_dia(Today)
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Zero or negative totals keep the form open and write nothing to stPegaData.
        If CalcEdit1.Value <= 0 Then
            Rotinas.mensagem("Atenção!", "Valor total da cota inválido.")
            CalcEdit1.Focus()
            Exit Sub
        End If

        ' CSng narrows the value to Single, so digits beyond its precision are lost.
        VariaveisPublicas.stPegaData.valor = CSng(CalcEdit1.Value)
        VariaveisPublicas.stPegaData.inicio = dtInicio.DateTime
        VariaveisPublicas.stPegaData.final = dtFinal.DateTime
        VariaveisPublicas.stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Clearing confirma stops a True left by an earlier use from being read as a confirmation.
        VariaveisPublicas.stPegaData.confirma = False
        Me.Dispose()
    End Sub

End Class
