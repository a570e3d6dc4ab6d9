' Dialog for settling an installment: it prefills the amount from stCrediarioBaixa and, on a valid
' confirm, writes amount, date and store back there and sets confirma.
Imports DevExpress.XtraEditors
Public Class frmCredBaixarParcela

	Private Sub frmCredBaixarParcela_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		dtPagto.DateTime = Today
		calValor.Value = stCrediarioBaixa.vlpago
		optLojaPagamento.EditValue = 2
	End Sub

	Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
		' A zero or negative amount keeps the dialog open and leaves stCrediarioBaixa unchanged.
		If calValor.Value <= 0 Then
			mensagem("Atenção!", "Valor inválido.")
			Exit Sub
		End If
		stCrediarioBaixa.vlpago = calValor.Value
		stCrediarioBaixa.datapagto = dtPagto.DateTime
		stCrediarioBaixa.lojapagamento = optLojaPagamento.EditValue
		stCrediarioBaixa.confirma = True
		Me.Dispose()
	End Sub

	Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
		' Cancel does not set confirma.
		Me.Dispose()
	End Sub
End Class
