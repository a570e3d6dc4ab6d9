''' <summary>
''' Lets the user adjust an order's subtotal, freight, discount and total, working on the shared
''' stMarketPlace structure. Load copies the stored values into the editors, and each edit of
''' subtotal, freight or discount recomputes the total. Confirm checks the figures, writes them back
''' to stMarketPlace, sets confirmapedido and disposes the form. Cancel disposes it without writing
''' anything.
''' </summary>
Public Class frmMP_AcertarValorPedido
    Private Sub frmMP_AcertarValorPedido_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'preenche os dados do pedido

        Me.lblPedido.Text = stMarketPlace.codpedido
        Me.lblCliente.Text = stMarketPlace.destinatariopedido

        calSubtotal.Value = stMarketPlace.valorsubtotal
        calFrete.Value = stMarketPlace.valorfrete
        calDesconto.Value = stMarketPlace.valordesconto
        calTotal.Value = stMarketPlace.valorpedido

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Subtotal plus freight minus discount must equal the total: 100 + 15 - 10 passes only if
        ' the total shows 105.
        If calSubtotal.Value + calFrete.Value - calDesconto.Value <> calTotal.Value Then
            Rotinas.mensagem("Atenção!", "Valores inválidos.")
            Exit Sub
        End If

        ' A zero total is refused even when the sum matches, as with 10 + 0 - 10.
        If calTotal.Value = 0 Then
            Rotinas.mensagem("Atenção!", "Valores inválidos.")
            Exit Sub
        End If

        stMarketPlace.valorsubtotal = calSubtotal.Value
        stMarketPlace.valorfrete = calFrete.Value
        stMarketPlace.valordesconto = calDesconto.Value
        stMarketPlace.valorpedido = calTotal.Value

        ' Only this path sets confirmapedido; Cancel leaves it unchanged.
        stMarketPlace.confirmapedido = True

        Me.Dispose()

    End Sub

    Private Sub calSubtotal_EditValueChanged(sender As Object, e As EventArgs) Handles calSubtotal.EditValueChanged
        calcula_total()
    End Sub

    Private Sub calFrete_EditValueChanged(sender As Object, e As EventArgs) Handles calFrete.EditValueChanged
        calcula_total()
    End Sub

    Private Sub calDesconto_EditValueChanged(sender As Object, e As EventArgs) Handles calDesconto.EditValueChanged
        calcula_total()
    End Sub

    Function calcula_total() As Boolean
        ' The total is overwritten on every edit, and the function always returns True.
        calTotal.Value = calSubtotal.Value + calFrete.Value - calDesconto.Value
        Return True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
