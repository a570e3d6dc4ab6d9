''' <summary>
''' Edits the four prices of one model and colour inside a purchase order: gross cost, net cost,
''' sale price and instalment price. Load fetches the pedcompra row for stPedido.codigo, then takes
''' the prices from the matching item in frmPedidoCompraAjustes.tbPedcompra_item_ajustes and keeps
''' them in fields as the original values. Editing the gross cost recomputes the net cost from the
''' header's five discounts. Cost and sale changes refresh the markup label. Confirm sends all four
''' values to the server only when one of them differs from the originals.
''' </summary>
Public Class frmAlteraPrecoPedcompraAjustes

    ''' <summary>
    ''' While this table has no rows, calcBruto_EditValueChanged returns early, so any value change
    ''' before the header loads leaves calcCusto alone.
    ''' </summary>
    Dim tbPedcompra As New DataTable
    ''' <summary>
    ''' These hold the prices as loaded. They stay 0 when no item row matches the colour, and
    ''' cmdConfirma compares against them to detect an edit.
    ''' </summary>
    Dim wn_bruto As Single
    Dim wn_custo As Single
    Dim wn_venda As Single
    Dim wn_parcelado As Single

    Private Sub frmAlteraPrecoPedcompraAjustes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = stModeloCor.descr_modelo & "/" & stModeloCor.descr_cor
        LabelControl2.Text = stPedido.bonificacao
        ' The markup label starts at "0,00". calcCusto_EditValueChanged overwrites it once the
        ' cost and sale fields are set below.
        LabelControl3.Text = "0,00"

        ' The order header holds the discounts that turn the gross cost into the net cost.
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbPedcompra = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "pedcompra", "codigo", "codigo", stPedido.codigo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbPedcompra = ws.carrega_cadastro_padrao_int(wn_wregcliente, "pedcompra", "codigo", "codigo", stPedido.codigo)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            ' Disposing without Exit Sub would let the rest of Load run against a closed form.
            Me.Dispose()
            Exit Sub
        End Try
        If tb_Vazia(tbPedcompra) Or tbPedcompra.Rows.Count = 0 Then
            erro_comum("Não foi possível carregar tabelas do Servidor.")
            Me.Dispose()
            Exit Sub
        End If

        ' The prices shown are those of the first item of the chosen colour.
        For Each dr As DataRow In frmPedidoCompraAjustes.tbPedcompra_item_ajustes.Rows
            ' Reading a field of a deleted DataRow throws, so removed item rows are skipped.
            If dr.RowState = DataRowState.Deleted Then Continue For
            If dr("cod_modelocor") = stModeloCor.cod_modelocor Then
                wn_bruto = nz(dr("precocustobruto"))
                wn_custo = nz(dr("precocusto"))
                wn_venda = nz(dr("precovenda"))
                wn_parcelado = nz(dr("precocompraparcelado"))
                Exit For
            End If
        Next
        ' calcBruto first: its change recomputes calcCusto, which the stored net cost then replaces.
        calcBruto.Value = wn_bruto
        calcCusto.Value = wn_custo
        calcVenda.Value = wn_venda
        calcParcelado.Value = wn_parcelado
    End Sub

    ''' <summary>
    ''' DBNull becomes 0, so a price or discount with no value counts as zero instead of failing the
    ''' conversion.
    ''' </summary>
    Private Function nz(wo_valor As Object) As Single
        If IsDBNull(wo_valor) Then Return 0
        Return CSng(wo_valor)
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' The check uses exact Single equality on all four fields. When nothing changed, the form
        ' closes with no prompt and no server call, and wl_confirma is left untouched.
        If wn_bruto = Convert.ToSingle(calcBruto.Value) And wn_custo = Convert.ToSingle(calcCusto.Value) And wn_venda = Convert.ToSingle(calcVenda.Value) And wn_parcelado = Convert.ToSingle(calcParcelado.Value) Then
            Me.Dispose()
            Exit Sub
        End If
        ' Declining leaves the form open with the edited values.
        If Not confirma("Preço", "Deseja alterar o preço do produto: " & LabelControl1.Text & " ?") Then Exit Sub

        Dim tb As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' All four values are sent together, including those the user did not change.
                tb = WebServiceLocal.frmAlteraQuantidadePedcompraAjustes(wn_wregcliente, stPedido.codigo, stModeloCor.cod_modelocor, Convert.ToSingle(calcBruto.Value), Convert.ToSingle(calcCusto.Value), Convert.ToSingle(calcVenda.Value), Convert.ToSingle(calcParcelado.Value))
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tb = ws.frmAlteraQuantidadePedcompraAjustes(wn_wregcliente, stPedido.codigo, stModeloCor.cod_modelocor, Convert.ToSingle(calcBruto.Value), Convert.ToSingle(calcCusto.Value), Convert.ToSingle(calcVenda.Value), Convert.ToSingle(calcParcelado.Value))
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            ' On a connection failure the form stays open, so the user can retry without
            ' re-entering values.
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End Try
        ' A call that succeeds can still refuse the change through vf. Its mensagem is shown and
        ' the form stays open.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' The caller reloads the order when wl_confirma is set.
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub calcBruto_EditValueChanged(sender As Object, e As EventArgs) Handles calcBruto.EditValueChanged
        If tbPedcompra.Rows.Count = 0 Then Exit Sub
        With tbPedcompra.Rows(0)
            ' Each discount passes through nz, so an empty desc column counts as no discount in
            ' the net cost.
            calcCusto.Value = calcula_bonificacao(Convert.ToSingle(calcBruto.Value), nz(.Item("desc1")), nz(.Item("desc2")), nz(.Item("desc3")), nz(.Item("desc4")), nz(.Item("desc5")))
        End With
    End Sub

    ''' <summary>
    ''' One handler serves both the cost and the sale field, so the markup follows whichever
    ''' changes.
    ''' </summary>
    Private Sub calcCusto_EditValueChanged(sender As Object, e As EventArgs) Handles calcCusto.EditValueChanged, calcVenda.EditValueChanged
        LabelControl3.Text = Format(calcula_markup(Convert.ToSingle(calcCusto.Value), Convert.ToSingle(calcVenda.Value)), "n2")
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
