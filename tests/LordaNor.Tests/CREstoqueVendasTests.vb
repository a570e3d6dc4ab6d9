' Stock and sales reports opened from the main window's ribbon: the days-to-sell-out of a one-day period, the average
' labels of Melhores Modelos on its first query, the stock screen after Alteração de Preço leaves out a row, and the
' rows of Estoque x Vendas em Cascata for sales without stock.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Each test makes its own brand or group with a millisecond time suffix and filters the report by
''' it. The rows checked therefore come only from the data that test created.
''' </summary>
Public Class CREstoqueVendasTests
    Inherits TesteRibbon

    ' A brand of its own with one model in stock in store 1 (6 pairs, sold at 100, cost 40) and a sale of 3 pairs
    ' today; the brand's code.
    Private Function marcaComVenda() As Integer
        Dim wc As String = Format(Now, "HHmmssfff")
        Dim wn_marca As Integer = novo("insert into marca (descricao) values (@p0)", "marca", "VENDA " & wc)
        ' The subqueries take the lowest existing group, gender and category codes. They need at
        ' least one row in each of those tables.
        Dim wn_modelo As Integer = novo("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria) values (@p0, @p1, (select min(codigo) from grupo), (select min(codigo) from genero), (select min(codigo) from categoria))", "modelo", "MODELO VENDA " & wc, wn_marca)
        Dim wn_cor As Integer = novo("insert into modelo_cor (cod_modelo, cod_cor, cor_aux, precovenda, precocusto) values (@p0, (select min(codigo) from cor), 'PRETO', 100, 40)", "modelo_cor", wn_modelo)
        Dim wn_produto As Integer = novo("insert into produto (cod_modelocor, cod_tamanho) values (@p0, (select min(codigo) from tamanho))", "produto", wn_cor)
        ' 6 units of the new product in store 1, tied to its model and brand.
        sql("insert into estoque (cod_loja, cod_produto, cod_modelo, cod_marca, qtde) values (1, @p0, @p1, @p2, 6)", wn_produto, wn_modelo, wn_marca)
        ' A sale header dated today, with net value and commission base 300 = 3 × 100.
        Dim wn_venda As Integer = novo("insert into venda_cabec (cod_loja, cod_tipo, cod_usuario, dtvenda, hrvenda, estacao, vlliquido, vldesconto, bccomissao) values (1, 1, 1, @p0, '10:00', 'CAIXA01', 300, 0, 300)", "venda_cabec", Today)
        ' 3 units at list and net price 100, cost 40, no discount. These are the numbers both
        ' report tests below expect.
        sql("insert into venda_item (cod_venda, cod_produto, qtde, precopadrao, precoliquido, precocusto, desconto_v, cod_operacao) values (@p0, @p1, 3, 100, 100, 40, 0, 1)", wn_venda, wn_produto)
        Return wn_marca
    End Function

    ' Estoque x Vendas of today only: 3 sold in one day and 6 in stock run out in 2 days.
    <Fact>
    Public Sub Estoque_vendas_de_um_dia_calcula_os_dias_para_esgotar()
        Dim wn_marca As Integer = marcaComVenda()
        Dim wo_dias As Object = Nothing
        pela_ribbon("BarButtonItem318", Sub(f)
                                            Dim frm = CType(f, frmCR_EstoqueVendas)
                                            ' Start and end on the same day give a one-day period,
                                            ' and the brand filter leaves this model as grid row
                                            ' 0.
                                            frm.dtInicio.DateTime = Today : frm.dtFinal.DateTime = Today
                                            frm.LookUpEdit1.EditValue = wn_marca
                                            frm.cmdFiltrar.PerformClick()
                                            ' Days to sell out is stock divided by daily sales: 3
                                            ' sold over 1 day is 3 per day, and 6 / 3 = 2.
                                            wo_dias = frm.GridView1.GetRowCellValue(0, "unb_diasesgotar")
                                        End Sub)
        ' Joining the messages into the expected "" puts any message text into the failure output.
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.Equal(2, CInt(wo_dias))
    End Sub

    ' Melhores Modelos: the first query's average cost, average sale and markup come from its own rows.
    <Fact>
    Public Sub Melhores_modelos_mostra_as_medias_da_primeira_consulta()
        Dim wn_marca As Integer = marcaComVenda()
        Dim wc_medias As String = ""
        pela_ribbon("BarButtonItem171", Sub(f)
                                            Dim frm = CType(f, frmCR_MelhoresModelos)
                                            frm.dtInicio.DateTime = Today : frm.dtFinal.DateTime = Today
                                            ' RadioGroup1 = 1 with LookUpEdit1 restricts the query
                                            ' to the new brand, so the averages come only from
                                            ' this model.
                                            frm.RadioGroup1.EditValue = 1 : frm.LookUpEdit1.EditValue = wn_marca
                                            frm.RadioGroup3.EditValue = 2
                                            frm.SimpleButton5.PerformClick()
                                            wc_medias = frm.lblMediaCusto.Text & " " & frm.lblMediaVenda.Text & " " & frm.lblMarkupMedio.Text
                                        End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        ' Average cost 40 and average sale 100 from the one item; markup 100 / 40 = 2.50. Decimals
        ' use a comma separator.
        Assert.Equal("40,00 100,00 2,50", wc_medias)
    End Sub

    ' Relatórios › Estoque, Alteração de Preço: a row whose new price is cleared there is not sent, and the stock screen
    ' keeps its price; the other row's new price is saved and shown.
    <Fact>
    Public Sub Alteracao_de_preco_sem_um_novo_preco_mantem_o_preco_da_linha()
        Dim wc_marca As String = "PRECO" & Format(Now, "HHmmssfff")
        ' The report runs only after fornecedor has at least one row, adding one when the table is
        ' empty.
        If consulta("select count(*) from fornecedor").Rows(0)(0) = 0 Then consulta("insert into fornecedor (fantasia, razao) values ('FORN MASSA', 'FORN MASSA')")
        Dim wn_marca As Integer = novo("insert into marca (descricao) values (@p0)", "marca", wc_marca)
        Dim novos As New Dictionary(Of Integer, Decimal)
        ' Each entry holds a model name, its current price and the new price typed on the report:
        ' BLUSA 50 → 55, SAIA 80 → 72.5.
        For Each par In {({"BLUSA", 50D, 55D}), ({"SAIA", 80D, 72.5D})}
            Dim wn_modelo As Integer = novo("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria, ativo) values (@p0, @p1, 1, 1, 1, 1)", "modelo", par(0) & " " & wc_marca, wn_marca)
            ' Maps each new modelo_cor code to the new price the report row will receive.
            novos(novo("insert into modelo_cor (cod_modelo, cor_aux, precovenda, precocusto) values (@p0, 'AZUL', @p1, 20)", "modelo_cor", wn_modelo, par(1))) = par(2)
        Next
        ' Max picks SAIA's code, which relies on SAIA being created after BLUSA with a higher
        ' code.
        Dim wn_saia As Integer = novos.Keys.Max()
        Dim precos_tela As New Dictionary(Of Integer, Decimal)
        pela_ribbon("BarButtonItem180", Sub(f)
                                            If TypeOf f Is frmCR_Estoque Then
                                                Dim frm = CType(f, frmCR_Estoque)
                                                frm.optMarca.EditValue = 1
                                                frm.LookUpEdit1.EditValue = wn_marca
                                                frm.optDetalhado.EditValue = 1
                                                frm.optEstoqueZero.EditValue = 1
                                                frm.cmdFiltrar.PerformClick()
                                                ' Picks the new-price column that is visible and
                                                ' editable. First throws if the report shows no such
                                                ' column.
                                                Dim col = frm.GridView1.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn).First(Function(c) c.FieldName = "unb_novoprecovenda" AndAlso c.Visible AndAlso c.OptionsColumn.AllowEdit)
                                                For i As Integer = 0 To frm.tbestoque_por_marca.Rows.Count - 1
                                                    ' Fills each row's new price from novos by the row's
                                                    ' modelo_cor code. This assumes grid row handle i
                                                    ' follows table row i and every row is one of the
                                                    ' two new models.
                                                    frm.GridView1.SetRowCellValue(frm.GridView1.GetRowHandle(i), col, novos(frm.tbestoque_por_marca.Rows(i)("codigo_modelocor")))
                                                Next
                                                ' Opens the mass price change screen, handled in the
                                                ' ElseIf branch below. When the click returns, the
                                                ' loop reads the prices the stock screen now holds.
                                                frm.cmdAlteracaoPreco.PerformClick()
                                                For Each rw As DataRow In frm.tbestoque_por_marca.Rows
                                                    precos_tela(rw("codigo_modelocor")) = CDec(rw("precovenda"))
                                                Next
                                            ElseIf TypeOf f Is frmCR_EstoqueAlteracaoPrecosMassa Then
                                                Dim frm = CType(f, frmCR_EstoqueAlteracaoPrecosMassa)
                                                For h As Integer = 0 To frm.GridView1.RowCount - 1
                                                    ' Setting SAIA's new price to 0 makes that row one
                                                    ' that is not sent, while BLUSA's 55 is.
                                                    If CInt(frm.GridView1.GetRowCellValue(h, "codigo_modelocor")) = wn_saia Then frm.GridView1.SetRowCellValue(h, "unb_novoprecovenda", 0)
                                                Next
                                                frm.cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        ' SAIA keeps its price of 80 in the database, not 72.5.
        Assert.Equal(80D, CDec(sql("select precovenda from modelo_cor where codigo=@p0", wn_saia)))
        ' The stock screen shows BLUSA's saved 55 and SAIA's unchanged 80.
        Assert.Equal({55D, 80D}, {precos_tela(novos.Keys.Min()), precos_tela(wn_saia)})
    End Sub

    ' Estoque x Vendas em Cascata: a group of its own sold today at store 1 with no stock anywhere gets a row of its own,
    ' named as the group, with the store's row named as the store.
    <Fact>
    Public Sub Cascata_nomeia_grupo_e_loja_vendidos_sem_estoque()
        Dim wc As String = Format(Now, "HHmmssfff")
        ' grupo's codigo is supplied by the insert itself as the current maximum plus one (1 on an
        ' empty table).
        Dim wn_grupo As Integer = novo("insert into grupo (codigo, descricao) select isnull(max(codigo),0)+1, @p0 from grupo", "grupo", "GRUPO CASC " & wc)
        Dim wn_marca As Integer = novo("insert into marca (descricao) values (@p0)", "marca", "MARCA CASC " & wc)
        Dim wn_modelo As Integer = novo("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria) values (@p0, @p1, @p2, (select min(codigo) from genero), (select min(codigo) from categoria))", "modelo", "MODELO CASC " & wc, wn_marca, wn_grupo)
        Dim wn_cor As Integer = novo("insert into modelo_cor (cod_modelo, cod_cor, cor_aux, precovenda, precocusto) values (@p0, (select min(codigo) from cor), 'PRETO', 100, 40)", "modelo_cor", wn_modelo)
        Dim wn_produto As Integer = novo("insert into produto (cod_modelocor, cod_tamanho) values (@p0, (select min(codigo) from tamanho))", "produto", wn_cor)
        ' Sale header for store 1 today, 200 = 2 × 100. No estoque row is inserted, so the product
        ' has no stock anywhere.
        Dim wn_venda As Integer = novo("insert into venda_cabec (cod_loja, cod_tipo, cod_usuario, dtvenda, hrvenda, estacao, vlliquido, vldesconto, bccomissao) values (1, 1, 1, @p0, '10:00', 'CAIXA01', 200, 0, 200)", "venda_cabec", Today)
        sql("insert into venda_item (cod_venda, cod_produto, qtde, precopadrao, precoliquido, precocusto, desconto_v, cod_operacao) values (@p0, @p1, 2, 100, 100, 40, 0, 1)", wn_venda, wn_produto)
        Dim wc_linhas As String = ""
        pela_ribbon("BarButtonItem186", Sub(f)
                                            Dim frm = CType(f, frmCR_EstoqueVendasCascata)
                                            frm.dtInicio.DateTime = Today : frm.dtFinal.DateTime = Today
                                            frm.optMarca.EditValue = 1 : frm.cmbMarca.EditValue = wn_marca
                                            frm.cmdFiltrar.PerformClick()
                                            ' Index (0) throws if the cascade did not produce a
                                            ' parent row for the new group, or a child row for it.
                                            Dim pai As DataRow = frm.dsGrupo.Tables("estoque_pai").Select("codigo_pai=" & wn_grupo)(0)
                                            Dim filho As DataRow = frm.dsGrupo.Tables("estoque_filho").Select("codigo_filho=" & wn_grupo)(0)
                                            wc_linhas = pai("descricao") & " " & pai("qtdvendas") & " | " & filho("fantasia") & " " & filho("qtdvendas")
                                        End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        ' Expected: the group's description with 2 sold, then store 1's fantasia with the same 2.
        Assert.Equal("GRUPO CASC " & wc & " 2 | " & sql("select fantasia from loja where codigo=1") & " 2", wc_linhas)
    End Sub

End Class
