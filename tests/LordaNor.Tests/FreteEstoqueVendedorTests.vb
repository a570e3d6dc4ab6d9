' A new NF-e note with freight (its ICMS base), the stock screen's massive price change, and the sales grouped by seller.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Drives three screens end to end through their own forms and checks what they leave in the
''' database: a new NF-e note's totals with freight, a mass price change typed into the stock
''' report's grid, and the rows of the seller-grouped sales report. Each test first writes its own
''' rows, with time-stamped brands, stores and sellers, so that repeated runs do not collide with
''' earlier data. Dialogs are answered either by a 100 ms timer or by the callback given to
''' pela_ribbon. Messages collect in wl_mensagens, which the assertions either print or require to
''' be empty.
''' </summary>
Public Class FreteEstoqueVendedorTests
    Inherits TesteRibbon

    ' Painel de Notas Fiscais › Nova Nota: 2 x 199,90 less 10,00 each and 1 x 339,00 (738,80 less 20,00), freight 25,00,
    ' ICMS 18% of the CFOP. The freight joins the first item's base, as the marketplace notes take it: base 743,80,
    ' ICMS 72,86 (404,80) + 61,02 (339,00).
    <Fact>
    Public Sub Nota_com_frete_leva_o_frete_a_base_do_ICMS()
        consulta("insert into loja (fantasia, razaonfe, serie, ultimanota, cod_regime, ie, cnpj) values ('LOJA FRETE', 'LOJA FRETE LTDA', 1, 500, 3, 'ISENTO', '11.222.333/0001-81')")
        ' The CFOP row is inserted only when it is missing, so the test can run again against the
        ' same database; its 18 is the ICMS rate applied to both items.
        If consulta("select codigo from nfe_cfop where codigo=95141").Rows.Count = 0 Then
            consulta("insert into nfe_cfop (codigo, descricao, natureza, devolucao, n_icms_aliquota, n_icms_cst, n_icms_cstreducao, n_ipi_aliquota, n_ipi_cst, n_pis_aliquota, n_pis_cst, n_cofins_aliquota, n_cofins_cst, optbasenormalicms, opticmstabelanormal, obs1normal, obs2normal, obs3normal, obs4normal) " &
                "values (95141, 'VENDA FRETE', 'VENDA DE MERCADORIA', 0, 18, '00', '20', 0, '53', 0, '01', 0, '01', 1, 2, '', '', '', '')")
        End If
        ' Only a null descricaoitemnfe is set to 1, so an existing choice in parametros is left
        ' unchanged.
        consulta("update parametros set descricaoitemnfe=1 where descricaoitemnfe is null")
        ' The note's setup is rebuilt in the global stNFE before the form is created; its confirma
        ' and codnota are read back after the form is disposed.
        stNFE = New VariaveisPublicas.StructureNFE
        stNFE.procedencia = "N"
        stNFE.operacao = "I"
        ' max(codigo) is the store inserted above, as long as no other store is written in
        ' between.
        stNFE.codemissor = consulta("select max(codigo) from loja").Rows(0)(0)
        stNFE.codcfop = 95141
        ' A Windows Forms timer ticks through the message loop, so it still fires while a modal
        ' confirmation or message blocks the save click below; Using disposes both the timer and
        ' the form afterwards.
        Using tm As New Timer With {.Interval = 100}, frm As New frmNFE_Nota
            AddHandler tm.Tick, Sub()
                                    ' ToList takes a snapshot, because clicking a button closes
                                    ' its dialog and changes Application.OpenForms.
                                    For Each f In Application.OpenForms.OfType(Of frmConfirma)().ToList()
                                        f.cmdSim.PerformClick()
                                    Next
                                    For Each f In Application.OpenForms.OfType(Of frmMensagem)().ToList()
                                        ' The message is recorded before OK is clicked, so
                                        ' Assert.True can show it if the save fails.
                                        wl_mensagens.Add(wc_mensagem_corpo)
                                        f.cmdOk.PerformClick()
                                    Next
                                End Sub
            tm.Start()
            frm.Show()
            frm.optPessoa.EditValue = 1
            frm.txtRazao.Text = "CLIENTE FRETE"
            frm.txtCPF.Text = "529.982.247-25"
            frm.txtCEP.Text = "01001-000"
            frm.txtLogradouro.Text = "PRACA DA SE"
            frm.txtNumero.Text = "1"
            frm.txtBairro.Text = "SE"
            frm.txtCidade.Text = "SAO PAULO"
            frm.SpinEdit1.EditValue = 3550308
            frm.cmbEstado.EditValue = "SP"
            For Each it In {({"501", 2, 199.9D, 10D}), ({"502", 1, 339D, 0D})}
                ' Rows go straight into the form's dataset rather than through the grid, and
                ' NewRow gives them the nfe_itens columns.
                Dim rw As DataRow = frm.DsNFE.nfe_itens.NewRow
                rw("codigoproduto") = it(0)
                rw("descricaoproduto") = "PRODUTO " & it(0)
                rw("ncm") = "61091000"
                rw("unidadeproduto") = "UN"
                rw("qtd") = it(1)
                rw("precobruto") = it(2)
                rw("desconto") = it(3)
                frm.DsNFE.nfe_itens.Rows.Add(rw)
            Next
            ' The freight is set through escolher on CalcEdit1, before the save reads it.
            escolher(frm.CalcEdit1, 25D)
            ' BarButtonItem1 saves the note; any confirmation or message it raises is answered by
            ' the timer.
            frm.BarButtonItem1.PerformClick()
        End Using
        ' Fails with every recorded message joined as its text when stNFE.confirma was not set.
        Assert.True(stNFE.confirma, String.Join(" | ", wl_mensagens))
        Dim nota As DataRow = consulta("select tot_bc, tot_icms, tot_nota from nfe_cabec where codigo=" & stNFE.codnota).Rows(0)
        ' tot_icms = 72,86 + 61,02 = 133,88; tot_nota = 718,80 of goods + 25,00 freight = 743,80,
        ' the same as tot_bc because every item and the freight carry ICMS.
        Assert.Equal({743.8D, 133.88D, 743.8D}, {CDec(nota("tot_bc")), CDec(nota("tot_icms")), CDec(nota("tot_nota"))})
    End Sub

    ' Relatórios › Estoque of one brand, detailed by colour: the new prices typed in the grid's column go through
    ' Alteração de Preço and are saved (50,00 to 55,00 and 80,00 to 72,50).
    <Fact>
    Public Sub Alteracao_de_preco_em_massa_pela_coluna_do_estoque()
        ' The brand name carries the time to the millisecond, so the report filtered by this brand
        ' lists only this run's two colours.
        Dim wc_marca As String = "MASSA" & Format(Now, "HHmmssfff")
        ' The stock screen preselects the first supplier.
        If consulta("select count(*) from fornecedor").Rows(0)(0) = 0 Then consulta("insert into fornecedor (fantasia, razao) values ('FORN MASSA', 'FORN MASSA')")
        consulta("insert into marca (descricao) values ('" & wc_marca & "')")
        ' The code is found through the unique description just written.
        Dim wn_marca As Integer = consulta("select codigo from marca where descricao='" & wc_marca & "'").Rows(0)(0)
        ' Maps each new modelo_cor code to the price that will be typed for it and expected back.
        Dim novos As New Dictionary(Of Integer, Decimal)
        For Each par In {({"BLUSA", 50D, 55D}), ({"SAIA", 80D, 72.5D})}
            consulta("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria, ativo) values ('" & par(0) & " " & wc_marca & "', " & wn_marca & ", 1, 1, 1, 1)")
            ' Str writes the price with a dot whatever the current culture, so the SQL reads 50
            ' and 80 as numbers.
            consulta("insert into modelo_cor (cod_modelo, cor_aux, precovenda, precocusto) values ((select max(codigo) from modelo), 'AZUL', " & Str(par(1)) & ", 20)")
            ' max(codigo) right after the insert is that colour's code.
            novos(consulta("select max(codigo) from modelo_cor").Rows(0)(0)) = par(2)
        Next
        ' pela_ribbon opens the stock report from its ribbon button and calls this handler for
        ' each screen that appears: first the report, then the price-change screen opened by
        ' cmdAlteracaoPreco.
        pela_ribbon("BarButtonItem180", Sub(f)
                                            If TypeOf f Is frmCR_Estoque Then
                                                Dim frm = CType(f, frmCR_Estoque)
                                                ' The filters are set before cmdFiltrar, which fills
                                                ' tbestoque_por_marca for this brand.
                                                frm.optMarca.EditValue = 1
                                                frm.LookUpEdit1.EditValue = wn_marca
                                                frm.optDetalhado.EditValue = 1
                                                frm.optEstoqueZero.EditValue = 1
                                                frm.cmdFiltrar.PerformClick()
                                                ' First throws, failing the test, if the report
                                                ' hides the new-price column or makes it read-only.
                                                Dim col = frm.GridView1.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn).First(Function(c) c.FieldName = "unb_novoprecovenda" AndAlso c.Visible AndAlso c.OptionsColumn.AllowEdit)
                                                For i As Integer = 0 To frm.tbestoque_por_marca.Rows.Count - 1
                                                    ' GetRowHandle turns the data-table index into the
                                                    ' grid's handle, so even a sorted grid gives each
                                                    ' colour its own price; the dictionary lookup throws
                                                    ' on any colour not created here.
                                                    frm.GridView1.SetRowCellValue(frm.GridView1.GetRowHandle(i), col, novos(frm.tbestoque_por_marca.Rows(i)("codigo_modelocor")))
                                                Next
                                                ' Opens the price-change screen, which the second
                                                ' branch confirms.
                                                frm.cmdAlteracaoPreco.PerformClick()
                                            ElseIf TypeOf f Is frmCR_EstoqueAlteracaoPrecosMassa Then
                                                CType(f, frmCR_EstoqueAlteracaoPrecosMassa).cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        ' Both colour codes were taken in ascending order, so ordering by codigo lines the prices
        ' up with novos.Values (55,00 then 72,50) as long as those come out in insertion order.
        Dim precos = consulta("select codigo, precovenda from modelo_cor where codigo in (" & String.Join(",", novos.Keys) & ") order by codigo")
        ' An empty join means no message box was raised along the way.
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.Equal(novos.Values.ToArray(), precos.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("precovenda"))).ToArray())
    End Sub

    ' Relatórios › Agrupado Vendedor: each seller's row names the seller and the store, with its totals and its items
    ' per sale (PA); no column is bound to a field the query leaves out.
    <Fact>
    Public Sub Agrupado_vendedor_nomeia_cada_vendedor()
        ' The suffix keeps this run's store, model, barcode and seller names apart from earlier
        ' runs.
        Dim wc_sufixo As String = Format(Now, "HHmmss")
        consulta("insert into loja (fantasia, razaonfe, ativo, ativoretaguarda) values ('LJ AGR" & wc_sufixo & "', '', 1, 1)")
        Dim wn_loja As Integer = consulta("select max(codigo) from loja").Rows(0)(0)
        consulta("insert into modelo (descricao, cod_marca) values ('MODELO AGR" & wc_sufixo & "', 1)")
        consulta("insert into modelo_cor (cod_modelo, cor_aux) values ((select max(codigo) from modelo), 'AZUL')")
        consulta("insert into produto (cod_modelocor, cod_tamanho, codbarras) values ((select max(codigo) from modelo_cor), 1, 'AGR" & wc_sufixo & "')")
        Dim wn_produto As Integer = consulta("select max(codigo) from produto").Rows(0)(0)
        Dim wc_hoje As String = Format(Today, "yyyy-MM-dd")
        Dim esperado As New List(Of String)
        ' Each entry holds seller, items sold, number of sales and unit price: ANA sells 3 items
        ' over 2 sales at 100,00, and BIA sells 1 item in 1 sale at 45,50.
        For Each par In {({"ANA", 3, 2, 100D}), ({"BIA", 1, 1, 45.5D})}
            consulta("insert into vendedor (descricao, cod_loja, cod_tipo, comissao, ativo) values ('" & par(0) & wc_sufixo & "', " & wn_loja & ", 1, 3, 1)")
            Dim wn_vendedor As Integer = consulta("select max(codigo) from vendedor").Rows(0)(0)
            ' The sales as the point of sale writes them: one header and one item per sale.
            For v As Integer = 1 To par(2)
                ' The headers carry vlliquido 0, so the totals expected below can only come from
                ' the items.
                consulta("insert into venda_cabec (cod_loja, cod_tipo, cod_usuario, cod_vendedor, dtvenda, hrvenda, estacao, vlliquido, vldesconto, bccomissao) values (" & wn_loja & ", 1, 1, " & wn_vendedor & ", '" & wc_hoje & "', '10:00', 'CAIXA01', 0, 0, 0)")
                ' The first sale takes items − sales + 1 units and every other sale takes 1, so
                ' the quantities add up to the seller's item count: ANA gets 3 − 2 + 1 = 2, plus
                ' 1, making 3; BIA gets 1.
                consulta("insert into venda_item (cod_venda, cod_produto, qtde, precopadrao, precoliquido, desconto_v, precocusto, cod_operacao) values ((select max(codigo) from venda_cabec), " &
                         wn_produto & ", " & If(v = 1, par(1) - par(2) + 1, 1) & ", " & Str(par(3)) & ", " & Str(par(3)) & ", 0, 0, 1)")
            Next
            ' The expected row is seller|store|total|PA, with total = price × items and PA = items
            ' / sales: ANA gives 300,00 and 1,50, BIA gives 45,50 and 1,00.
            esperado.Add(par(0) & wc_sufixo & "|LJ AGR" & wc_sufixo & "|" & Format(par(3) * par(1), "n2") & "|" & Format(par(1) / par(2), "n2"))
        Next
        Dim linhas As New List(Of String)
        Dim wl_sem_campo As New List(Of String)
        pela_ribbon("BarButtonItem236", Sub(f)
                                            Dim frm = CType(f, frmCR_AgrupadoVendedor)
                                            frm.SimpleButton5.PerformClick()
                                            Dim tb As DataTable = frm.AgrupadovendedorBindingSource.DataSource
                                            Dim cols = frm.GridView1.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn).Where(Function(c) c.Visible).ToList()
                                            ' Lists every visible column with no UnboundExpression
                                            ' whose FieldName the loaded table lacks, so a column
                                            ' bound to a missing field fails Assert.Empty.
                                            wl_sem_campo.AddRange(cols.Where(Function(c) c.UnboundExpression = "" AndAlso Not tb.Columns.Contains(c.FieldName)).Select(Function(c) c.FieldName))
                                            Dim campo = Function(n As String) cols.First(Function(c) c.FieldName = n)
                                            For h As Integer = 0 To frm.GridView1.RowCount - 1
                                                ' Rows from other stores in the shared database are
                                                ' skipped; only the store made here is compared.
                                                If CInt(frm.GridView1.GetRowCellValue(h, "cod_loja")) <> wn_loja Then Continue For
                                                ' Seller, store and PA are taken as display text, so
                                                ' the seller and store columns must show names
                                                ' rather than codes; the total is formatted from its
                                                ' value.
                                                linhas.Add(frm.GridView1.GetRowCellDisplayText(h, campo("cod_vendedor")) & "|" & frm.GridView1.GetRowCellDisplayText(h, campo("cod_loja")) & "|" &
                                                           Format(CDec(frm.GridView1.GetRowCellValue(h, "valor_total")), "n2") & "|" & frm.GridView1.GetRowCellDisplayText(h, campo("valor_PA")))
                                            Next
                                        End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.Empty(wl_sem_campo)
        ' Sorting makes the grid's row order irrelevant; esperado is already in name order, ANA
        ' before BIA.
        Assert.Equal(esperado, linhas.OrderBy(Function(s) s).ToList())
    End Sub

End Class
