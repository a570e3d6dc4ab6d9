''' <summary>
''' Collects a price and an alteration type for a promotion and writes them into the shared
''' stPromocao, setting confirmapreco only on confirmation; Load resets the inputs and labels the
''' price frame by stPromocao.tipoprecopromo.
''' </summary>
Public Class frmPR_InformarPreco
   Private Sub frmPR_InformarPreco_Load(sender As Object, e As EventArgs) Handles MyBase.Load

      Select Case stPromocao.tipoprecopromo
         Case 1
            fraPreco.Text = "Apenas com preço acima de:"
         Case 2
            fraPreco.Text = "Preço Único"
      End Select

      CalcEdit1.Value = 0
      optTipoAltera.EditValue = 2
   End Sub

   Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
      ' Zero is accepted; only a negative price is rejected, and then stPromocao is left
      ' untouched.
      If CalcEdit1.Value < 0 Then
         mensagem("Atenção!", "Preço inválido.")
         Exit Sub
      End If
      stPromocao.precounico = CalcEdit1.Value
      stPromocao.tipoaltera = optTipoAltera.EditValue
      stPromocao.confirmapreco = True

      Me.Dispose()
   End Sub

   Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
      Me.Dispose()
   End Sub

End Class
