' A stock count with a product left uncounted, and the reconciliation of a supplier's XML with a purchase order, through their screens.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Runs two stock flows through their screens and checks the rows they write: a general inventory
''' that counted only one of a model's two products, and the pairing of a pending supplier XML with
''' an open purchase-order line. conciliar builds a fresh supplier, store, product, order line and
''' XML invoice under one time stamp, fills the global stRepositorioXML as the XML list would, then
''' reconciles and saves. Both XML tests start from conciliar. A timer or the pela_ribbon callback
''' answers each screen as it appears.
''' </summary>
Public Class InventarioComprasXMLTests
    Inherits TesteRibbon

    ' Inventário Geral of a model whose second size the count missed: Comparar Modelos and Efetivar set the stock to the
    ' count, with the differences.
    <Fact>
    Public Sub Inventario_com_produto_nao_contado_efetivado()
        sql("update loja set ativoretaguarda=1, inventario_inicial=0 where codigo=1")
        Dim wn_modelo = novo("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria) values ('MODELO CONTADO', 1, 1, 1, 1)", "modelo")
        Dim wn_cor = novo("insert into modelo_cor (cod_modelo, cod_cor, cor_aux) values (@p0, 1, 'AZUL')", "modelo_cor", wn_modelo)
        Dim wc_barras As String = "CT" & Format(Now, "HHmmssfff")
        Dim wn_contado = novo("insert into produto (cod_modelocor, cod_tamanho, codbarras) values (@p0, 1, @p1)", "produto", wn_cor, wc_barras)
        Dim wn_faltou = novo("insert into produto (cod_modelocor, cod_tamanho, codbarras) values (@p0, 1, @p1)", "produto", wn_cor, "N" & wc_barras)
        ' Stock before the count is 4 of the counted product and 5 of the other; @p2 is used twice
        ' for the shared model.
        sql("insert into estoque (cod_loja, cod_produto, cod_modelo, qtde) values (1, @p0, @p2, 4), (1, @p1, @p2, 5)", wn_contado, wn_faltou, wn_modelo)
        ' The online count reads only the first product, 6 units; the second has no count row at
        ' all.
        sql("insert into inventario_online (cod_loja, cod_produto, cod_usuario, codigolido, datahora, qtde) values (1, @p0, 1, @p1, getdate(), 6)", wn_contado, wc_barras)
        ' Each screen is handled as it opens: inventory list, store choice, online load, inventory
        ' type 2, then the inventory itself, whose buttons run in the order load, group, compare,
        ' effectivate.
        pela_ribbon("BarButtonItem34", Sub(f)
                                           If TypeOf f Is frmInventarios Then
                                               CType(f, frmInventarios).cmdNovoInventarioGeral.PerformClick()
                                           ElseIf TypeOf f Is frmLojasSelecionar Then
                                               Dim frm = CType(f, frmLojasSelecionar)
                                               ' The row is focused by store 1's position in
                                               ' tbLoja.
                                               frm.GridView1.FocusedRowHandle = frm.tbLoja.Rows.IndexOf(frm.tbLoja.Select("codigo=1")(0))
                                               clicar(f, frm.navSelecionar)
                                           ElseIf TypeOf f Is frmCarregaOnLine Then
                                               clicar(f, CType(f, frmCarregaOnLine).navSalvar)
                                           ElseIf TypeOf f Is frmTipoInventario Then
                                               CType(f, frmTipoInventario).optTipo.EditValue = 2
                                               CType(f, frmTipoInventario).cmdConfirma.PerformClick()
                                           ElseIf TypeOf f Is frmInventario Then
                                               Dim frm = CType(f, frmInventario)
                                               frm.cmdCarregarOnLine.PerformClick()
                                               frm.cmdAgruparProdutos.PerformClick()
                                               frm.cmdCompararModelos.PerformClick()
                                               frm.cmdEfetivarINventario.PerformClick()
                                           End If
                                       End Sub)
        Assert.Equal("Inventário efetivado com sucesso!", String.Join(";", wl_mensagens))
        Assert.Equal(6, CInt(sql("select qtde from estoque where cod_loja=1 and cod_produto=@p0", wn_contado)))
        ' The uncounted product is left with no stock qtde; each difference is stock before minus
        ' count, so 4 − 6 = −2 and 5 − 0 = 5.
        Assert.Null(sql("select qtde from estoque where cod_loja=1 and cod_produto=@p0", wn_faltou))
        Assert.Equal(-2, CInt(sql("select qtde_diferenca from inventario_dif where cod_produto=@p0", wn_contado)))
        Assert.Equal(5, CInt(sql("select qtde_diferenca from inventario_dif where cod_produto=@p0", wn_faltou)))
    End Sub

    ' An open order line of 10 pairs at 50,00 (sale 120,00) for a new supplier and store, and the supplier's pending XML of
    ' wn_qtdnota pairs at 50,00, reconciled on its screen and saved; returns the line's code and the pairing's state.
    Private Function conciliar(wn_qtdnota As Integer, ByRef wc_controle As String) As Integer
        ' The time stamp serves as CNPJ and as the suffix of every name, so each call builds
        ' records no earlier run shares; the store's CNPJ is the same stamp prefixed with D, which
        ' the invoice names as its destination.
        Dim wc_cnpj As String = Format(Now, "HHmmssfff")
        Dim wn_fornecedor = novo("insert into fornecedor (fantasia) values (@p0)", "fornecedor", "FORN " & wc_cnpj)
        sql("insert into fornecedor_endereco (cod_fornecedor, cnpj) values (@p0, @p1)", wn_fornecedor, wc_cnpj)
        Dim wn_loja = novo("insert into loja (fantasia, cnpj, ativo) values (@p0, @p1, 1)", "loja", "LJ" & wc_cnpj, "D" & wc_cnpj)
        Dim wn_modelo = novo("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria) values (@p0, 1, 1, 1, 1)", "modelo", "MOD " & wc_cnpj)
        Dim wn_cor = novo("insert into modelo_cor (cod_modelo, cod_cor, cor_aux) values (@p0, 1, 'PRETO')", "modelo_cor", wn_modelo)
        ' The product's EAN is 789 plus the stamp, the same value the invoice item carries as
        ' cean.
        Dim wn_produto = novo("insert into produto (cod_modelocor, cod_tamanho, codEAN) values (@p0, 1, @p1)", "produto", wn_cor, "789" & wc_cnpj)
        ' The order and its line both hold 10 with saldo 10 and nothing received.
        Dim wn_pedido = novo("insert into pedcompra (codigopedido, cod_fornecedor, cod_status, dtemissao, dtentrega, qtde, saldo, cod_formapagto) values (@p0, @p1, 1, @p2, @p2, 10, 10, 0)", "pedcompra", "P" & wc_cnpj, wn_fornecedor, Today)
        Dim wn_item = novo("insert into pedcompra_item (cod_pedcompra, cod_loja, cod_produto, cod_modelo, cod_modelocor, precocusto, precocustobruto, precovenda, qtde, recebido, saldo, conciliadoxml) values (@p0, @p1, @p2, @p3, @p4, 50, 50, 120, 10, 0, 10, 0)",
                           "pedcompra_item", wn_pedido, wn_loja, wn_produto, wn_modelo, wn_cor)
        ' The invoice value is quantity × 50, e.g. 4 × 50 = 200 for the partial note.
        Dim wn_nota = novo("insert into repositorio_nfe (chaveacessonfe, cnpj, cnpjdestino, cod_status, emissaonf, numeronf, serienf, valornf) values (@p0, @p1, @p2, 1, @p3, 4321, '1', @p4)", "repositorio_nfe", "CH" & wc_cnpj, wc_cnpj, "D" & wc_cnpj, Today, wn_qtdnota * 50)
        sql("insert into repositorio_nfe_prod (cod_cabec, xprod, cprod, cean, qcom, vuncom) values (@p0, 'SAPATO', 'S1', @p1, @p2, 50)", wn_nota, "789" & wc_cnpj, wn_qtdnota)
        ' As frmCompraXML hands the invoice over.
        With VariaveisPublicas.stRepositorioXML
            .codigo = wn_nota : .emissao = Today : .codigolojadestino = wn_loja : .fantasialojadestino = "LJ" & wc_cnpj
            .codigofornecedor = wn_fornecedor : .codigofornecedorendereco = wn_fornecedor : .cnpjfornecedor = wc_cnpj : .chaveacesso = "CH" & wc_cnpj
        End With
        Using frm As New frmCompraXML_Conciliar, tm As New Timer With {.Interval = 100}
            frm.Show()
            ' The reconcile handler is private, so it is invoked by reflection with no sender and
            ' no event arguments.
            frm.GetType().GetMethod("GroupControl2_CustomButtonClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {Nothing, Nothing})
            ' controle of the first invoice item holds the pairing's state, read before the save.
            wc_controle = frm.ds.Tables("repositorio_nfe_prod").Rows(0)("controle")
            AddHandler tm.Tick, Sub()
                                    For Each f In Application.OpenForms.OfType(Of frmConfirma).ToList() : f.cmdSim.PerformClick() : Next
                                    For Each f In Application.OpenForms.OfType(Of frmMensagem).ToList() : f.cmdOk.PerformClick() : Next
                                End Sub
            ' The timer starts only at this point, so it answers the confirmations and messages
            ' raised by cmSalvar.
            tm.Start()
            frm.cmSalvar.PerformClick()
        End Using
        Return wn_item
    End Function

    ' A note of 4 of the line's 10 pairs at the order's cost was refused (ERRO, as only the whole balance agreed): it
    ' agrees, its 4 pairs are received and the line's 6 stay open to the next note.
    <Fact>
    Public Sub Nota_de_parte_do_saldo_conciliada_e_recebida()
        Dim wc_controle As String = ""
        ' A note of 4 against the line's 10 leaves saldo 10 − 4 = 6.
        Dim wn_item As Integer = conciliar(4, wc_controle)
        Assert.Equal("OK", wc_controle)
        Dim rw As DataRow = consulta("select recebido, saldo, conciliadoxml from pedcompra_item where codigo=" & wn_item).Rows(0)
        Assert.Equal("4 6 False", rw("recebido") & " " & rw("saldo") & " " & rw("conciliadoxml"))
        ' The stock of the line's product equals the 4 received.
        Assert.Equal(4, CInt(sql("select qtde from estoque where cod_produto=(select cod_produto from pedcompra_item where codigo=@p0)", wn_item)))
    End Sub

    ' Compras por Categoria shows the cost and sale price of a model received through the XML reconciliation, whose
    ' receiving leaves the colour's prices as they were.
    <Fact>
    Public Sub Compras_por_categoria_mostra_os_precos_do_modelo_recebido_por_XML()
        ' The literal is passed ByRef into a temporary; this test ignores the pairing's state.
        Dim wn_item As Integer = conciliar(10, "")
        Dim tb As DataTable = Nothing
        pela_ribbon("BarButtonItem190", Sub(f)
                                            Dim frm = CType(f, frmCR_ComprasCategoria)
                                            frm.RadioGroup1.EditValue = 2
                                            frm.SimpleButton5.PerformClick()
                                            tb = frm.ComprascategoriaBindingSource.DataSource
                                        End Sub)
        ' The report row for the received model is found by the model code read from the order
        ' line.
        Dim rw As DataRow = tb.Select("codigo_modelo=" & sql("select cod_modelo from pedcompra_item where codigo=@p0", wn_item))(0)
        ' modelo_cor was created without prices, so 50,00 and 120,00 can only come from the order
        ' line's cost and sale price; the expected text uses a comma as decimal separator.
        Assert.Equal("50,00 120,00", Format(rw("precocusto"), "n2") & " " & Format(rw("precovenda"), "n2"))
    End Sub

End Class
