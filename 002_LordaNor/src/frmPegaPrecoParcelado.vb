''' <summary>
''' Dialog that collects a cash price and an installment price, stores both with a confirm flag in
''' the shared stPegaPreco, then disposes itself; cancelling only clears the flag.
''' </summary>
Public Class frmPegaPrecoParcelado
    Private Sub frmPegaPrecoParcelado_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Me.Size = New Point(300, 235)
        Me.fraParcelado.Text = "Preço Parcelado " & frmConsultaPreco.wc_prefixoparcelamento
        Me.CalcEdit1.Value = 0
        Me.CalcEdit2.Value = 0
    End Sub

    Private Sub cmdConfirma_Click(sender As System.Object, e As System.EventArgs) Handles cmdConfirma.Click
        ' A zero cash price blocks confirmation, but the installment price may stay zero.
        If Me.CalcEdit1.EditValue = 0 Then
            mensagem("Atenção!", "Informe o Preço à Vista.")
            Exit Sub
        End If
        stPegaPreco.confirma = True
        stPegaPreco.preco = Me.CalcEdit1.EditValue
        stPegaPreco.precoparcelado = Me.CalcEdit2.EditValue
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancela.Click
        ' The stored prices are left untouched, so the caller must check confirma first.
        stPegaPreco.confirma = False
        Me.Dispose()
    End Sub
End Class
