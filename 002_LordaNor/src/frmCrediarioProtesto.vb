''' <summary>
''' Edits the protest status and negotiated value of one installment held in the shared
''' VariaveisPublicas.stCrediario record. Load copies that record into the controls, and changing
''' the option toggles the value frame. Confirma validates, writes the choices back with confirma
''' set to True, then closes; Cancela closes without writing anything.
''' </summary>
Public Class frmCrediarioProtesto
    Private Sub frmCrediarioProtesto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblContrato.Text = VariaveisPublicas.stCrediario.ncontrato
        lblParcela.Text = VariaveisPublicas.stCrediario.descrparcela
        optProtesto.EditValue = VariaveisPublicas.stCrediario.protesto
        calAvista.Value = VariaveisPublicas.stCrediario.valorprotesto

        lblValor.Text = "R$ " & Format(VariaveisPublicas.stCrediario.valorparcela, "n2")
        lblValorCorrigido.Text = "R$ " & Format(VariaveisPublicas.stCrediario.valorparcelacorrigido, "n2")

        ' The value frame is editable only for status 3, the same rule applied when the option
        ' changes.
        If VariaveisPublicas.stCrediario.protesto = 3 Then
            fraValor.Enabled = True
        Else
            fraValor.Enabled = False
        End If

    End Sub

    Private Sub optProtesto_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optProtesto.SelectedIndexChanged
        If optProtesto.EditValue <> 3 Then
            fraValor.Enabled = False
            ' Leaving status 3 clears the amount so an earlier negotiated value is not saved with
            ' another status.
            calAvista.Value = 0
        Else
            fraValor.Enabled = True
        End If
    End Sub


    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If optProtesto.EditValue = 1 Or optProtesto.EditValue = 2 Then
            If calAvista.Value <> 0 Then
                Rotinas.mensagem("Atenção!", "Para valor negociado, a parcela deve estar em Protesto e Liberada para recebimento na loja.")
                Exit Sub
            End If
        End If

        ' Zero means no negotiated value; any other amount must reach the original installment, so
        ' 95.00 against 100.00 is rejected.
        If calAvista.Value <> 0 Then
            If calAvista.Value < VariaveisPublicas.stCrediario.valorparcela Then
                Rotinas.mensagem("Atenção!", "Valor negociado não pode ser menor que o valor original da parcela.")
                Exit Sub
            End If
        End If

        If Not Rotinas.confirma("Protesto", "Confirma alterações ?") Then Exit Sub
        ' This flag tells the caller that the fields below were updated.
        VariaveisPublicas.stCrediario.confirma = True
        VariaveisPublicas.stCrediario.protesto = optProtesto.EditValue
        VariaveisPublicas.stCrediario.valorprotesto = calAvista.Value
        Dispose()
    End Sub


    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub
End Class
