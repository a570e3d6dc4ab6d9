''' <summary>
''' Edits the quantity, price and description of one marketplace order item, then writes the result
''' into frmMP_EditarProdutoPedido.tbItens. On load, the description is built from
''' stModelo.descr_modelo plus the colour and size of the row selected in
''' frmMP_EditarProdutoPedidoEscolher, and then passed through RotinasMarketPlace.texto_padrao_mp.
''' Confirming validates the inputs, fills either a new row or the selected existing row, and sets
''' stMarketPlace.confirmoueditadados. Cancelling disposes the form without touching that flag or
''' the table.
''' </summary>
Public Class frmMP_EditarProdutoPedidoDados

    Private Sub frmMP_EditarProdutoPedidoDados_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wlinha As Integer = wn_linhadev(frmMP_EditarProdutoPedidoEscolher.GridView2)
        Dim wcolor As String = frmMP_EditarProdutoPedidoEscolher.tbTamanhoCor.Rows(wlinha)("cor_aux")
        Dim wtamanho As String = frmMP_EditarProdutoPedidoEscolher.tbTamanhoCor.Rows(wlinha)("descricao_tamanho")

        txtDescricao.Text = Trim(stModelo.descr_modelo) & " " & Trim(wcolor) & " " & Trim(wtamanho)
        txtDescricao.Text = RotinasMarketPlace.texto_padrao_mp(txtDescricao.Text)

        ' When wl_pedidovazio is set, the defaults are quantity 1 and the chosen variant's
        ' precovenda; otherwise the qtd and preco of the item row selected in the order grid are
        ' loaded for editing.
        If frmMP_EditarProdutoPedido.wl_pedidovazio Then
            SpinEdit1.Value = 1
            calcVenda.Value = frmMP_EditarProdutoPedidoEscolher.tbTamanhoCor.Rows(wn_linhadev(frmMP_EditarProdutoPedidoEscolher.GridView2))("precovenda")
        Else
            SpinEdit1.Value = frmMP_EditarProdutoPedido.tbItens.Rows(wn_linhadev(frmMP_EditarProdutoPedido.GridView2))("qtd")
            calcVenda.Value = frmMP_EditarProdutoPedido.tbItens.Rows(wn_linhadev(frmMP_EditarProdutoPedido.GridView2))("preco")
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do produto.")
            txtDescricao.Focus()
            Exit Sub
        End If

        ' Quantity must be at least 1 and price strictly positive, so 0 or a negative price is
        ' rejected.
        If SpinEdit1.Value < 1 Then
            mensagem("Atenção!", "Quantidade inválida.")
            SpinEdit1.Focus()
            Exit Sub
        End If

        If calcVenda.Value <= 0 Then
            mensagem("Atenção!", "Preço inválido.")
            calcVenda.Focus()
            Exit Sub
        End If

        Dim wlinha As Integer
        If frmMP_EditarProdutoPedido.wl_pedidovazio Then
            ' The new row goes at the end, so with 3 rows the added one has index 3, which is
            ' Count - 1.
            frmMP_EditarProdutoPedido.tbItens.Rows.Add()
            wlinha = frmMP_EditarProdutoPedido.tbItens.Rows.Count - 1
        Else
            wlinha = wn_linhadev(frmMP_EditarProdutoPedido.GridView2)
        End If

        With frmMP_EditarProdutoPedido.tbItens.Rows(wlinha)
            ' Only a new row gets codigo 0; an edited row keeps its existing codigo.
            If frmMP_EditarProdutoPedido.wl_pedidovazio Then .Item("codigo") = 0
            ' Product, SKU, colour and size are read again from the chooser grid's current
            ' selection, so that form must still hold the same selection when this runs.
            .Item("cod_produto") = frmMP_EditarProdutoPedidoEscolher.tbTamanhoCor.Rows(wn_linhadev(frmMP_EditarProdutoPedidoEscolher.GridView2))("codigo")
            .Item("cod_modelo") = stModelo.cod_modelo
            .Item("sku") = frmMP_EditarProdutoPedidoEscolher.tbTamanhoCor.Rows(wn_linhadev(frmMP_EditarProdutoPedidoEscolher.GridView2))("codbarras")

            .Item("descricao") = txtDescricao.Text

            .Item("qtd") = SpinEdit1.Value
            .Item("preco") = calcVenda.Value

            .Item("cornet") = frmMP_EditarProdutoPedidoEscolher.tbTamanhoCor.Rows(wn_linhadev(frmMP_EditarProdutoPedidoEscolher.GridView2))("cor_aux")
            .Item("tamanhonet") = frmMP_EditarProdutoPedidoEscolher.tbTamanhoCor.Rows(wn_linhadev(frmMP_EditarProdutoPedidoEscolher.GridView2))("descricao_tamanho")

        End With

        stMarketPlace.confirmoueditadados = True

        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
