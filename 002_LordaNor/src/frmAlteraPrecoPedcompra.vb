''' <summary>
''' Edits the four prices of one model/color item in the open purchase order's "Pedcompra_item"
''' table, working straight on frmPedidoCompra's dataset. Load copies the stored prices into the
''' calculators and into the wn_ fields, which keep the starting values. Changing the gross price
''' recomputes cost from the order header's five discounts, and cost or sale changes refresh the
''' markup label. Confirming writes the values back to the matching item rows and sets wl_confirma;
''' cancelling, or confirming with nothing changed, just disposes the form.
''' </summary>
Public Class frmAlteraPrecoPedcompra
    Dim wn_bruto As Single
    Dim wn_custo As Single
    Dim wn_venda As Single
    Dim wn_parcelado As Single
    Private Sub frmAlteraPrecoPedcompra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = stModeloCor.descr_modelo & "/" & stModeloCor.descr_cor
        LabelControl2.Text = stPedido.bonificacao
        LabelControl3.Text = "0,00"
        ' Resetting first leaves zeros, and wn_ fields at zero, when no item matches. Setting
        ' calcBruto can fire its change handler and recompute calcCusto.
        calcBruto.Value = 0
        calcCusto.Value = 0
        calcVenda.Value = 0
        calcParcelado.Value = 0
        ' A blank installment prefix on the store row hides the installment panel and shrinks the
        ' form to fit.
        If Trim(frmPedidoCompra.dsPedCompra.Tables("Loja").Rows(0).Item("prefixo_parcelamento")) = "" Then
            painelParcelado.Visible = False
            Me.Size = New Point(385, 282)
        Else
            painelParcelado.Visible = True
            fraParcelado.Text = "Preço " & Trim(frmPedidoCompra.dsPedCompra.Tables("Loja").Rows(0).Item("prefixo_parcelamento"))
            Me.Size = New Point(385, 338)
        End If
        For wn_contaitem = 0 To frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows.Count - 1 Step 1
            With frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows(wn_contaitem)
                ' Reading Item on a deleted DataRow throws, so deleted rows are skipped.
                If .RowState = DataRowState.Deleted Then
                    Continue For
                End If
                If .Item("cod_modelocor") = stModeloCor.cod_modelocor Then
                    calcBruto.Value = .Item("precocustobruto")
                    calcCusto.Value = .Item("precocusto")
                    calcVenda.Value = .Item("precovenda")
                    calcParcelado.Value = .Item("precocompraparcelado")
                    wn_bruto = .Item("precocustobruto")
                    wn_custo = .Item("precocusto")
                    wn_venda = .Item("precovenda")
                    wn_parcelado = .Item("precocompraparcelado")
                    ' Only the first matching row is loaded.
                    Exit For
                End If
            End With
        Next
    End Sub
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' If all four values equal the loaded ones as Single, the form closes with no prompt and
        ' no write.
        If wn_bruto = Convert.ToSingle(calcBruto.Value) And wn_custo = Convert.ToSingle(calcCusto.Value) And wn_venda = Convert.ToSingle(calcVenda.Value) And wn_parcelado = Convert.ToSingle(calcParcelado.Value) Then
            Me.Dispose()
            Exit Sub
        End If
        If Not Rotinas.confirma("Preço", "Deseja alterar o preço do produto: " & LabelControl1.Text & " ?") Then
            Exit Sub
        End If
        Try
            exibir_aguardando()
            altera_no_dataset_itens(frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item"))
            fechar_aguardando()
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
        End Try

    End Sub

    Function altera_no_dataset_itens(ByVal tbItens As DataTable) As Boolean
        Dim wn_cont As Integer

        For wn_cont = 0 To tbItens.Rows.Count - 1
            With tbItens.Rows(wn_cont)
                If .RowState = DataRowState.Deleted Then
                    Continue For
                End If
                ' Every non-deleted row with this model/color gets the new prices, not only the
                ' first as on load.
                If .Item("cod_modelocor") = stModeloCor.cod_modelocor Then
                    .Item("precocustobruto") = calcBruto.Value
                    .Item("precocusto") = calcCusto.Value
                    .Item("precovenda") = calcVenda.Value
                    .Item("precocompraparcelado") = calcParcelado.Value
                End If
            End With
        Next
        Return True
    End Function

    Private Sub calcBruto_EditValueChanged(sender As Object, e As EventArgs) Handles calcBruto.EditValueChanged
        With frmPedidoCompra.dsPedCompra.Tables("Pedcompra").Rows(0)
            ' Cost is derived from the new gross price and the header's desc1 to desc5 through
            ' calcula_bonificacao.
            calcCusto.Value = calcula_bonificacao(Convert.ToSingle(calcBruto.Value), .Item("desc1"), .Item("desc2"), .Item("desc3"), .Item("desc4"), .Item("desc5"))
        End With
    End Sub

    Private Sub calcVenda_EditValueChanged(sender As Object, e As EventArgs) Handles calcVenda.EditValueChanged
        LabelControl3.Text = Format(calcula_markup(Convert.ToSingle(calcCusto.Value), Convert.ToSingle(calcVenda.Value)), "n2")

    End Sub

    Private Sub calcCusto_EditValueChanged(sender As Object, e As EventArgs) Handles calcCusto.EditValueChanged
        LabelControl3.Text = Format(calcula_markup(Convert.ToSingle(calcCusto.Value), Convert.ToSingle(calcVenda.Value)), "n2")
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Me.Dispose()
    End Sub
End Class
