Public Class frmCredAcordoJuros
    Private Sub frmCredAcordoJuros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both totals come from frmCredAcordo and are shown with two decimals as the reference
        ' amounts for the discounts.
        lblOriginal.Text = Format(frmCredAcordo.wn_tot_inicialjuros, "n2")
        lblOriginalavista.Text = Format(frmCredAcordo.wn_tot_inicialjurosavista, "n2")
        ' With both discounts at zero, the editable interest fields start equal to the original
        ' totals.
        calDescontoJuros.Value = 0
        calDescontoJurosAvista.Value = 0
        calJuros.Value = frmCredAcordo.wn_tot_inicialjuros
        calJurosAvista.Value = frmCredAcordo.wn_tot_inicialjurosavista
    End Sub

    Private Sub calDescontoJuros_EditValueChanged(sender As Object, e As EventArgs) Handles calDescontoJuros.EditValueChanged
        ' A percentage above 100 is reset to 0, so the interest is never negative.
        If calDescontoJuros.Value > 100 Then
            calDescontoJuros.Value = 0
        End If

        ' Scales the original total by the remaining fraction, e.g. 250.00 with a 10 discount
        ' gives 250 × 0.9 = 225.00.
        Dim Valor As Decimal = Convert.ToDecimal(frmCredAcordo.wn_tot_inicialjuros) * Convert.ToDecimal(1 - (calDescontoJuros.Value / 100))
        calJuros.Value = Math.Round(Valor, 2)
    End Sub

    Private Sub calDescontoJurosAvista_EditValueChanged(sender As Object, e As EventArgs) Handles calDescontoJurosAvista.EditValueChanged
        ' Same rule and calculation for the cash total.
        If calDescontoJurosAvista.Value > 100 Then
            calDescontoJurosAvista.Value = 0
        End If

        Dim Valor As Decimal = Convert.ToDecimal(frmCredAcordo.wn_tot_inicialjurosavista) * Convert.ToDecimal(1 - (calDescontoJurosAvista.Value / 100))
        calJurosAvista.Value = Math.Round(Valor, 2)
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Raises the flag and writes both edited values back to frmCredAcordo.
        stCrediario.confirmajuros = True
        frmCredAcordo.wn_tot_juros = Math.Round(calJuros.Value, 2)
        frmCredAcordo.wn_tot_jurosavista = Math.Round(calJurosAvista.Value, 2)
        Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes without touching the flag or frmCredAcordo's totals.
        Dispose()
    End Sub
End Class
