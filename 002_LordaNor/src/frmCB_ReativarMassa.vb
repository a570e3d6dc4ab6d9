''' <summary>
''' Prefills a bulk reactivation form and returns its choices through the shared
''' VariaveisPublicas.stCashBack structure. On load it takes the percentage from the first
''' cb_parametros row and sets the date one month ahead. Confirm validates both inputs before
''' storing them and setting confirma_reativa to True, and cancel sets the flag to False. Both
''' buttons dispose the form.
''' </summary>
Public Class frmCB_ReativarMassa
    Private Sub frmCB_ReativarMassa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A stored zero falls back to the general percentualmin value.
        If frmCB_Administrar.dsTabelas.Tables("cb_parametros").Rows(0)("percentualminreativado") <> 0 Then
            calpercentualmin.Value = frmCB_Administrar.dsTabelas.Tables("cb_parametros").Rows(0)("percentualminreativado")
        Else
            calpercentualmin.Value = frmCB_Administrar.dsTabelas.Tables("cb_parametros").Rows(0)("percentualmin")
        End If

        dtInicio.DateTime = Today.AddMonths(1)
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If calpercentualmin.Value < 0 Then
            Call Rotinas.mensagem("Atenção!", "% Máximo inválido.")
            Exit Sub
        End If

        ' The date must be strictly after today, so a date of today is rejected.
        If Not dtInicio.DateTime > Today Then
            Call Rotinas.mensagem("Atenção!", "Data de validade deve ser maior que o dia de hoje.")
            Exit Sub
        End If

        VariaveisPublicas.stCashBack.confirma_reativa = True
        VariaveisPublicas.stCashBack.valiade_reativa = dtInicio.DateTime
        VariaveisPublicas.stCashBack.percentual_reativa = calpercentualmin.Value
        ' On cancel, validade_reativa and percentual_reativa keep whatever values they held
        ' before.
        Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        VariaveisPublicas.stCashBack.confirma_reativa = False
        Dispose()
    End Sub
End Class
