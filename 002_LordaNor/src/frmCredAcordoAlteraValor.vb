''' <summary>
''' Lets the user edit the two totals held by frmCredAcordo: loading copies them into the inputs,
''' confirming writes them back rounded to two decimals and sets stCrediario.confirmajuros, and
''' cancelling closes without changing either.
''' </summary>
Public Class frmCredAcordoAlteraValor
    Private Sub frmCredAcordoAlteraValor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        calParcelado.Value = frmCredAcordo.wn_tot_corrigido
        calAvista.Value = frmCredAcordo.wn_tot_corrigidoavista
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Zero or negative values stop confirmation, refocus the offending input and leave
        ' frmCredAcordo untouched.
        If calParcelado.Value <= 0 Then
            mensagem("Atenção!", "Valor para Acordo Parcelado inválido.")
            calParcelado.Focus()
            Exit Sub
        End If

        If calAvista.Value <= 0 Then
            mensagem("Atenção!", "Valor para Acordo À Vista inválido.")
            calAvista.Focus()
            Exit Sub
        End If

        stCrediario.confirmajuros = True
        frmCredAcordo.wn_tot_corrigido = Math.Round(calParcelado.Value, 2)
        frmCredAcordo.wn_tot_corrigidoavista = Math.Round(calAvista.Value, 2)
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
