''' <summary>
''' Recalculates the proposed prices on every row of the alteracao_preco table held by
''' frmAtualizacaoGeralPrecos. It either applies a percentage discount to the sale price or
''' multiplies the cost by a markup. The confirm button checks the entered value, asks for
''' confirmation, runs the chosen routine and closes the form once it returns True. Both routines
''' pass the computed price through retorna_arredondamento, whose rule comes from optArredonda. They
''' then derive the other figure from the rounded price, so the stored discount and markup match the
''' stored price.
''' </summary>
Public Class frmAtualizacaoGeralPrecosDefinirDesconto
    Private Sub frmAtualizacaoGeralPrecosDefinirDesconto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        optTipo.EditValue = 1
        optArredonda.EditValue = 1
        lblValor.Text = "% de Desconto"
        calValor.Value = 0
        ' Value 2 protects rows that already hold a new price; only rows whose preconovo is zero
        ' are recalculated.
        optTipoAltera.EditValue = 2
    End Sub

    Private Sub optTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optTipo.SelectedIndexChanged

        If optTipo.EditValue = 1 Then
            lblValor.Text = "% de Desconto"
        Else
            lblValor.Text = "Markup"
        End If

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' Zero is rejected in both modes, and only the wording of the message depends on the mode.
        If calValor.Value = 0 Then
            If optTipo.EditValue = 1 Then
                Rotinas.mensagem("Atenção!", "Informe o % de Desconto.")
            Else
                Rotinas.mensagem("Atenção!", "Informe o Markup.")
            End If
        Else
            If Rotinas.confirma("Definir", "Confirma cálculo dos preços ?") = True Then
                Select Case optTipo.EditValue
                    Case 1 : If definir_precos_desconto() = True Then Me.Dispose()
                    Case 2 : If definir_precos_markup() = True Then Me.Dispose()
                End Select
            End If
        End If

    End Sub

    Public Function definir_precos_desconto() As Boolean

        For i As Integer = 0 To frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows.Count - 1
            With frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows.Item(i)
                Dim mantemp As Boolean = True

                If optTipoAltera.EditValue = 2 Then
                    If .Item("preconovo") <> 0 Then mantemp = False
                End If
                If mantemp = True Then
                    ' Example: a precovenda of 10.00 with a 15% discount gives 10 × 0.85 = 8.50
                    ' before the rounding rule is applied.
                    .Item("precocalculado") = Math.Round(.Item("precovenda") * ((100 - calValor.EditValue) / 100), 2)
                    .Item("preconovo") = retorna_arredondamento(.Item("precocalculado"))
                    ' The markup is taken from the rounded new price, not from precocalculado.
                    .Item("markupnovo") = retorna_markup(.Item("precocusto"), .Item("preconovo"))
                    .Item("desconto") = Math.Round(calValor.EditValue, 2)
                End If
            End With
        Next
        Return True

    End Function

    Public Function definir_precos_markup() As Boolean

        For i As Integer = 0 To frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows.Count - 1
            With frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows.Item(i)
                Dim mantemp As Boolean = True

                If optTipoAltera.EditValue = 2 Then
                    If .Item("preconovo") <> 0 Then mantemp = False
                End If
                If mantemp = True Then
                    ' With a zero cost no markup can be applied, so the current sale price becomes
                    ' the calculated price.
                    If .Item("precocusto") = 0 Then
                        .Item("precocalculado") = .Item("precovenda")
                    Else
                        ' Example: a cost of 4.00 with a markup of 2.5 gives 10.00.
                        .Item("precocalculado") = Math.Round(.Item("precocusto") * calValor.EditValue, 2)
                    End If
                    .Item("preconovo") = retorna_arredondamento(.Item("precocalculado"))
                    .Item("desconto") = retorna_desconto(.Item("precovenda"), .Item("preconovo"))
                    .Item("markupnovo") = Math.Round(calValor.EditValue, 2)
                End If
            End With
        Next
        Return True

    End Function

    Public Function retorna_arredondamento(ByVal wn_valor As Single) As Single
        Dim wn_retorno As Single = 0
        ' Options 2 to 5 keep the whole part and replace the cents with a fixed ending, so 8.50
        ' becomes 8.99, 8.90, 8.50 or 8.49. Option 6 rounds midpoints to even, so 8.50 becomes 8.
        Select Case optArredonda.EditValue
            Case 1 : wn_retorno = wn_valor
            Case 2
                wn_retorno = Math.Truncate(wn_valor)
                wn_retorno = wn_retorno + 0.99
            Case 3
                wn_retorno = Math.Truncate(wn_valor)
                wn_retorno = wn_retorno + 0.9
            Case 4
                wn_retorno = Math.Truncate(wn_valor)
                wn_retorno = wn_retorno + 0.5
            Case 5
                wn_retorno = Math.Truncate(wn_valor)
                wn_retorno = wn_retorno + 0.49
            Case 6 : wn_retorno = Math.Round(wn_valor, 0)
        End Select

        Return wn_retorno
    End Function

    Public Function retorna_markup(ByVal wn_custo As Single, ByVal wn_venda As Single) As Single

        Dim wn_markup As Single = 0

        ' The markup is the ratio of sale price to cost, for example 10 / 4 = 2.5. A zero cost
        ' yields 0 instead of dividing.
        If wn_custo <> 0 Then wn_markup = Math.Round(wn_venda / wn_custo, 2)

        Return wn_markup

    End Function

    Public Function retorna_desconto(ByVal wn_precoatual As Single, wn_novopreco As Single) As Single

        Dim wn_desconto As Single = 0

        ' The result is the percentage drop from the current price, left unrounded: 8.49 against
        ' 10.00 gives about 15.1.
        If wn_precoatual <> 0 Then

            wn_desconto = (wn_novopreco / wn_precoatual)
            wn_desconto = wn_desconto * 100
            wn_desconto = 100 - wn_desconto

        End If

        Return wn_desconto

    End Function

    ''' <summary>
    ''' Closes the form without changing any rows.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Me.Dispose()
    End Sub
End Class
