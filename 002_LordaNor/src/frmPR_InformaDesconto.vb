''' <summary>
''' Dialog that asks for a discount percentage and a change type, then copies them into the shared
''' stPromocao with a confirmation flag; closing without confirming leaves stPromocao untouched.
''' </summary>
Public Class frmPR_InformaDesconto

    Private Sub frmPR_InformaDesconto_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.CalcEdit1.Value = 0
        optTipoAltera.EditValue = 2

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        If CalcEdit1.Value <= 0 Then

            mensagem("Atenção!", "Informe o percentual de desconto.")
            CalcEdit1.Focus()
            Exit Sub

        End If

        ' Together with the check above, only values strictly between 0 and 100 get through, so
        ' 99.5 passes but 100 is rejected.
        If CalcEdit1.Value >= 100 Then

            mensagem("Atenção!", "Percentual de desconto inválido.")
            CalcEdit1.Focus()
            Exit Sub

        End If

        stPromocao.percentualdesconto = CalcEdit1.Value
        stPromocao.tipoaltera = optTipoAltera.EditValue
        ' This flag is set only on the path where both checks passed.
        stPromocao.confirmadesconto = True
        Me.Dispose()

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Closes without writing anything to stPromocao.
        Me.Dispose()
    End Sub


End Class
