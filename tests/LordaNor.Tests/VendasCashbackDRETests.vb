' Sales, cashback, discount coupons, DRE and card reconciliation from their ribbon items, on sales inserted as the
' stores' point-of-sale program writes them (venda_cabec, venda_item, venda_financeiro, venda_parcelas, caixa_operacoes).
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Each test makes its own store, seller and product through loja, adds sales with venda and reads
''' the results through the ribbon screens. xUnit makes a new instance per test, so the fields below
''' start at 0 in each.
''' </summary>
Public Class VendasCashbackDRETests
    Inherits TesteRibbon

    ''' <summary>
    ''' Reads a private instance field of a form by reflection; GetField returns Nothing for an
    ''' unknown name, and GetValue then throws.
    ''' </summary>
    Private Function campo(frm As Object, wc_nome As String) As Object
        Return frm.GetType().GetField(wc_nome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm)
    End Function

    ' A store with a seller and one model (sold at 100, cost 40).
    Private wn_loja, wn_vendedor, wn_produto As Integer
    ''' <summary>
    ''' Must run before venda, which reads the three fields set here. Eight digits of the time of
    ''' day tag the names; the seller keeps the last six, so 14030712 gives VEND 030712.
    ''' </summary>
    Private Sub loja()
        Dim wc As String = Format(Now, "HHmmssff")
        wn_loja = novo("insert into loja (fantasia, razao, ativo, ativoretaguarda, inventario_inicial) values (@p0, @p0, 1, 1, 0)", "loja", "VCD " & wc)
        ' Brand, category, group and gender take the smallest code of their tables, so each of
        ' those tables needs a row.
        Dim wn_modelo As Integer = novo("insert into modelo (descricao, cod_marca, cod_categoria, cod_grupo, cod_genero) values (@p0, (select min(codigo) from marca), (select min(codigo) from categoria), (select min(codigo) from grupo), (select min(codigo) from genero))", "modelo", "MODELO VCD " & wc)
        ' Sale price 100 and cost 40; the colour takes the smallest cor code.
        Dim wn_cor As Integer = novo("insert into modelo_cor (cod_modelo, cod_cor, cor_aux, precovenda, precocusto) values (@p0, (select min(codigo) from cor), 'PRETO', 100, 40)", "modelo_cor", wn_modelo)
        wn_produto = novo("insert into produto (cod_modelocor, cod_tamanho) values (@p0, (select min(codigo) from tamanho))", "produto", wn_cor)
        ' The new store's seller, with commission 0.
        wn_vendedor = novo("insert into vendedor (descricao, cod_loja, ativo, comissao, cod_tipo) values (@p0, @p1, 1, 0, 1)", "vendedor", "VEND " & Right(wc, 6), wn_loja)
    End Sub

    ' A sale of wn_qtde pairs less wn_desconto, paid by one form (a card in wn_parcelas instalments at 2 % fee).
    Private Function venda(wd_dia As Date, wn_qtde As Integer, wn_desconto As Decimal, wn_pagto As Integer, wn_parcelas As Integer, Optional wn_cliente As Integer = 0, Optional wc_pagocashback As String = "0") As Integer
        ' The net value is 100 per pair times wn_qtde, less the discount: 3 pairs less 15 give
        ' 285.
        Dim wn_valor As Decimal = 100 * wn_qtde - wn_desconto
        ' @p3 fills both vlliquido and bccomissao with the net value. A customer code of 0 is
        ' written as DBNull, and CObj types both branches of If as Object.
        Dim wn_venda As Integer = novo("insert into venda_cabec (cod_loja, cod_tipo, cod_usuario, cod_vendedor, dtvenda, hrvenda, estacao, vlliquido, vldesconto, bccomissao, codcliente, pagocashback) values (@p0, 1, 1, @p1, @p2, '10:00', 'CAIXA01', @p3, @p4, @p3, @p5, @p6)", "venda_cabec",
                                       wn_loja, wn_vendedor, wd_dia, wn_valor, wn_desconto, If(wn_cliente = 0, DBNull.Value, CObj(wn_cliente)), wc_pagocashback)
        ' The item keeps full price 100 and cost 40; the discount sits only on the header.
        sql("insert into venda_item (cod_venda, cod_produto, qtde, precopadrao, precoliquido, precocusto, desconto_v) values (@p0, @p1, @p2, 100, 100, 40, 0)", wn_venda, wn_produto, wn_qtde)
        ' One payment row covers the whole value, with an NSU built from the sale code, tef 1 and
        ' reconciliation status 1.
        Dim wn_fin As Integer = novo("insert into venda_financeiro (cod_origem, cod_tipo, cod_pagto, valor, parcelas, data, cod_loja, nsu, cod_statusconcilia, tef) values (@p0, 1, @p1, @p2, @p3, @p4, @p5, @p6, 1, 1)", "venda_financeiro",
                                     wn_venda, wn_pagto, wn_valor, wn_parcelas, wd_dia, wn_loja, "NSU" & wn_venda)
        ' Instalment rows are added only for more than one instalment; for 1, the loop runs from 1
        ' to 0 and adds none. For 285 in 3, each instalment is 95 gross and 95 × 0.98 = 93.10 net,
        ' at rate 2, due 30, 60 and 90 days after the sale.
        For i As Integer = 1 To If(wn_parcelas > 1, wn_parcelas, 0)
            sql("insert into venda_parcelas (cod_venda, cod_financeiro, nparcela, qtdparcelas, vencimento, valorbruto, taxa, valorliquido, nsu) values (@p0, @p1, @p2, @p3, @p4, @p5, 2, @p6, @p7)",
                wn_venda, wn_fin, i, wn_parcelas, wd_dia.AddDays(30 * i), wn_valor / wn_parcelas, Math.Round(wn_valor / wn_parcelas * 0.98D, 2), "NSU" & wn_venda)
        Next
        ' The sale code is returned so callers can tie other rows to the sale.
        Return wn_venda
    End Function

    ' The customer as its screen saves it.
    Private Function cliente(wc_nome As String) As Integer
        ' Nine time digits after the name keep customers from different runs apart.
        Return novo("insert into clientes (nome, codpessoa, fonecelular, cod_lojacadastro) values (@p0, 1, '11955556666', 1)", "clientes", wc_nome & " " & Format(Now, "HHmmssfff"))
    End Function

    ' Cashback: a customer's sale of 200 in cash and, in the same till, a cash supply whose operation has the sale's number;
    ' at 5 % on the form, the credit is 10 (the supply's 100 is no sale of the customer's).
    <Fact>
    Public Sub Credito_cashback_so_das_vendas_do_cliente()
        ' The first-contact message is made initial by the support user.
        VariaveisPublicas.stUsuario.descricao = "VELMEREX"
        loja()
        ' Yesterday, used both for the sale and as the range of Gerar Créditos.
        Dim wd_dia As Date = Today.AddDays(-1)
        ' The returned code is the form's row in venda_pagto, found by codigo on the parameters
        ' screen below.
        Dim wn_dinheiro As Integer = forma("DIN CB " & Format(Now, "HHmmssff"), 1)
        Dim wn_cliente As Integer = cliente("CLIENTE VCD")
        ' 2 pairs, no discount, one instalment: 200 paid at once by this customer.
        Dim wn_venda As Integer = venda(wd_dia, 2, 0, wn_dinheiro, 1, wn_cliente)
        ' The supply's operation code equals the sale code, on the same till; the not-exists test
        ' avoids a key clash when that code is already taken.
        sql("insert into caixa_operacoes (codigo, cod_loja, cod_tipo, dtoperacao, estacao, vlliquido) select @p0, @p1, 4, @p2, 'CAIXA01', 100 where not exists (select 1 from caixa_operacoes where codigo=@p0)", wn_venda, wn_loja, wd_dia)
        ' Its payment row also carries the sale code as cod_origem, so only cod_tipo 4 tells it
        ' from the sale; counting it would give 300 × 5 % = 15.
        sql("insert into venda_financeiro (cod_origem, cod_tipo, cod_pagto, valor, parcelas, data, cod_loja) values (@p0, 4, @p1, 100, 1, @p2, @p3)", wn_venda, wn_dinheiro, wd_dia, wn_loja)

        pela_ribbon("BarButtonItem62", Sub(f)
                                           If TypeOf f Is frmCB_Parametros Then
                                               Dim frm = CType(f, frmCB_Parametros)
                                               ' Focuses the cash form's row; navAlteraForma then
                                               ' opens the percentage screen handled below.
                                               frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.dsTabelas.Tables("venda_pagto").Rows.IndexOf(frm.dsTabelas.Tables("venda_pagto").Select("codigo=" & wn_dinheiro)(0)))
                                               nav(frm, "navAlteraForma")
                                               ' An initial message is made only when none exists:
                                               ' a new text is added, the last row of
                                               ' cb_tipomensagem is taken as that new one, and it
                                               ' is marked initial.
                                               If frm.dsTabelas.Tables("cb_tipomensagem").Select("msginicial=1").Length = 0 Then
                                                   nav(frm, "navNovoTexto")
                                                   frm.GridView2.FocusedRowHandle = frm.GridView2.GetRowHandle(frm.dsTabelas.Tables("cb_tipomensagem").Rows.Count - 1)
                                                   nav(frm, "navTipoInicial")
                                               End If
                                           ElseIf TypeOf f Is frmCB_MensagemManutencao Then
                                               CType(f, frmCB_MensagemManutencao).txtDescricao.Text = "INICIAL"
                                               ' CBNOME, CBVALOR, CBCODIGO and CBVALIDADE are
                                               ' written into the text as placeholders.
                                               CType(f, frmCB_MensagemManutencao).txtTexto.Text = "CBNOME ganhou CBVALOR, codigo CBCODIGO ate CBVALIDADE"
                                               CType(f, frmCB_MensagemManutencao).cmdConfirma.PerformClick()
                                           ElseIf TypeOf f Is frmCB_PercentualCashBack Then
                                               ' 5 % for the cash form.
                                               CType(f, frmCB_PercentualCashBack).calCashBack.Value = 5
                                               CType(f, frmCB_PercentualCashBack).cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        Dim wn_credito As Decimal = -1
        VariaveisPublicas.stUsuario.descricao = ""
        pela_ribbon("BarButtonItem61", Sub(f)
                                           If TypeOf f Is frmCB_GerarCreditos Then
                                               Dim frm = CType(f, frmCB_GerarCreditos)
                                               frm.dtInicio.DateTime = wd_dia : frm.dtFinal.DateTime = wd_dia
                                               ' After SimpleButton5, the customer's row is taken
                                               ' from the DataTable behind
                                               ' GerarcreditoBindingSource; Select(...)(0) throws
                                               ' if that row is missing.
                                               frm.SimpleButton5.PerformClick()
                                               wn_credito = CDec(CType(frm.GerarcreditoBindingSource.DataSource, DataTable).Select("codcliente=" & wn_cliente)(0)("valorcashback"))
                                           End If
                                       End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.Equal(10D, wn_credito)
    End Sub

    ' Discount coupons of each kind (% and R$): messages and limits in their parameters, the coupon created and edited in
    ' the list opened from its ribbon item, then picked by Gerar Cupons for a customer (sending off, recording on).
    <Fact>
    Public Sub Cupons_de_cada_tipo_criados_editados_e_gerados()
        ' The SMS credits, as Parâmetros Cashback saves them.
        sql("update cb_parametros set limite=100, limitemaximo=200")
        ' The same user description is set as in the cashback test, for the parameters and message
        ' screens.
        VariaveisPublicas.stUsuario.descricao = "VELMEREX"
        Dim wn_cliente As Integer = cliente("CLIENTE CUPOM")
        Dim wl_codigos As New List(Of Integer)
        ' Each array names the ribbon items for the parameters, the coupon list and Gerar Cupons,
        ' then the coupon type. Type 2 is %, and type 3 is R$, the type given a minimum purchase
        ' and cupomreais.
        For Each wo() As Object In {New Object() {"BarButtonItem64", "BarButtonItem287", "BarButtonItem63", 2}, New Object() {"BarButtonItem231", "BarButtonItem288", "BarButtonItem230", 3}}
            ' wo(3) is an Object holding the type, converted here to Integer.
            Dim wn_tipo As Integer = wo(3)
            ' Type plus eight time digits in the description, used to find the coupon in the list
            ' and in the table.
            Dim wc_cupom As String = "CUPOM " & wn_tipo & " " & Format(Now, "HHmmssff")
            pela_ribbon(CStr(wo(0)), Sub(f)
                                   If TypeOf f Is frmCDESC_Parametros Then
                                       Dim frm = CType(f, frmCDESC_Parametros)
                                       ' navNovoTexto opens the message screen handled below, and
                                       ' the limits become 1 to 50, valid 30 days. The parameters
                                       ' are confirmed here only for type 2.
                                       nav(frm, "navNovoTexto")
                                       frm.calminimo.Value = 1 : frm.calmaximo.Value = 50 : frm.spvalidadedias.Value = 30
                                       If wn_tipo = 2 Then frm.cmdConfirma.PerformClick()
                                   ElseIf TypeOf f Is frmCDESC_MensagemManutencao Then
                                       Dim frm = CType(f, frmCDESC_MensagemManutencao)
                                       frm.txtDescricao.Text = "CUPOM " & wn_tipo
                                       ' Type 3 adds CBCOMPRA to the text.
                                       frm.txtTexto.Text = "CBNOME cupom CBVALOR codigo CBCODIGO ate CBVALIDADE" & If(wn_tipo = 3, " compra CBCOMPRA", "")
                                       frm.cmdConfirma.PerformClick()
                                   End If
                               End Sub)
            ' Created (10, and a minimum purchase of 50 for R$), then edited to 12 after listing.
            For Each wn_desconto As Integer In {10, 12}
                ' The first pass creates the coupon with 10 through navCriar. The second finds it
                ' by description and edits it to 12 through navEditar; both passes fill
                ' frmCDESC_CriarCupom.
                pela_ribbon(CStr(wo(1)), Sub(f)
                                       If TypeOf f Is frmCDESC_ListaCupom Then
                                           Dim frm = CType(f, frmCDESC_ListaCupom)
                                           If wn_desconto = 10 Then
                                               nav(frm, "navCriar")
                                           Else
                                               Dim tb = frm.dsTabelas.Tables("cb_cupomdesconto")
                                               frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(tb.Rows.IndexOf(tb.Select("descricao='" & wc_cupom & "'")(0)))
                                               nav(frm, "navEditar")
                                           End If
                                       ElseIf TypeOf f Is frmCDESC_CriarCupom Then
                                           Dim frm = CType(f, frmCDESC_CriarCupom)
                                           frm.TextEdit1.Text = wc_cupom
                                           frm.calDesconto.Value = wn_desconto
                                           frm.spvalidadedias.Value = 30
                                           ' Only the R$ coupon gets a minimum of 50.
                                           If wn_tipo = 3 Then frm.calminimo.Value = 50
                                           frm.SimpleButton1.PerformClick()
                                       End If
                                   End Sub)
            Next
            Dim tbCupom As DataTable = consulta("select codigo, desconto, compraminima, cupomreais from cb_cupomdesconto where descricao='" & wc_cupom & "'")
            ' The expected text is "12 0 False" for type 2 and "12 50 True" for type 3, built from
            ' desconto, compraminima and cupomreais.
            Assert.Equal("12 " & If(wn_tipo = 3, 50, 0) & " " & (wn_tipo = 3), CInt(tbCupom.Rows(0)(1)) & " " & CInt(tbCupom.Rows(0)(2)) & " " & CBool(tbCupom.Rows(0)(3)))
            Dim wn_cupom As Integer = tbCupom.Rows(0)(0)
            wl_codigos.Add(wn_cupom)
            ' Gerar Cupons loads, ticks the customer's ok and sends. Sending opens the coupon list
            ' to pick the coupon and the extra-SMS authorisation, each answered in the branches
            ' below.
            pela_ribbon(CStr(wo(2)), Sub(f)
                                   If TypeOf f Is frmCDESC_GerarCupom Then
                                       Dim frm = CType(f, frmCDESC_GerarCupom)
                                       frm.optEnvioVelmerex.EditValue = 2
                                       frm.SimpleButton1.PerformClick()
                                       ' The ok column of the customer's row is set directly in
                                       ' the DataTable behind the grid.
                                       CType(frm.GerarcreditoBindingSource.DataSource, DataTable).Select("codcliente=" & wn_cliente)(0)("ok") = True
                                       nav(frm, "navEnviarSMS")
                                   ElseIf TypeOf f Is frmCDESC_ListaCupom Then
                                       Dim frm = CType(f, frmCDESC_ListaCupom)
                                       Dim tb = frm.dsTabelas.Tables("cb_cupomdesconto")
                                       ' The coupon is picked by its code in the list.
                                       frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(tb.Rows.IndexOf(tb.Select("codigo=" & wn_cupom)(0)))
                                       nav(frm, "navSelecionar")
                                   ElseIf TypeOf f Is frmCB_AutorizaSMSExtra Then
                                       CType(f, frmCB_AutorizaSMSExtra).cmdConfirma.PerformClick()
                                   End If
                               End Sub)
        Next
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Dim tbCb As DataTable = consulta("select cod_tipo, cod_cupom, vlemissao, cod_lojacb from cb_cabec where cod_cliente=" & wn_cliente & " and cod_cupom in (" & wl_codigos(0) & "," & wl_codigos(1) & ") order by cod_tipo")
        ' Ordered by cod_tipo, the rows read type, coupon code, value and store. Both coupons must
        ' be issued at 12 to this customer, with cod_lojacb 1.
        Assert.Equal("2 " & wl_codigos(0) & " 12 1;3 " & wl_codigos(1) & " 12 1", String.Join(";", tbCb.Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1) & " " & CInt(r(2)) & " " & r(3))))
    End Sub

    ' DRE Gerencial of a store's month: sales 475 (a sale of 200 less 10 paid with cashback, one of 300 less 15 on a card
    ' in 3 instalments at 2 % fee), cost 200: the result is 475 - 10 - 15 - 200 - 5,70 = 244,30.
    <Fact>
    Public Sub DRE_resultado_desconta_descontos_custo_e_taxas()
        ' The DRE structure is set up only when no subgroup with iddre 8 exists, so repeated runs
        ' do not configure it twice.
        If CInt(sql("select count(*) from cp_subgrupo where iddre='8'")) = 0 Then WebServiceLocal.dsDRE_configurar(1)
        loja()
        Dim wd_dia As New Date(2033, 5, 12)
        ' 2 pairs less 10 = 190, paid at once with pagocashback "1".
        venda(wd_dia, 2, 10, forma("DIN DRE " & Format(Now, "HHmmssff"), 1), 1, 0, "1")
        ' 3 pairs less 15 = 285 in 3 instalments of 95. Each fee is 95 − 93.10 = 1.90, so 5.70 in
        ' all; the 5 pairs cost 5 × 40 = 200.
        venda(wd_dia, 3, 15, forma("CRED DRE " & Format(Now, "HHmmssff"), 3), 3)
        Dim tbDre As DataTable = Nothing
        pela_ribbon("BarButtonItem94", Sub(f)
                                           If TypeOf f Is frmDRE Then
                                               Dim frm = CType(f, frmDRE)
                                               ' The report's range is the whole month of the
                                               ' sales' day.
                                               frm.dtVence1.DateTime = New Date(2033, 5, 1) : frm.dtVence2.DateTime = New Date(2033, 5, 31)
                                               frm.optLoja.EditValue = 1 : frm.cmbLoja.EditValue = wn_loja
                                               frm.SimpleButton8.PerformClick()
                                               ' The table is copied so it stays usable after the
                                               ' form closes.
                                               tbDre = frm.DsDRE.esqueleto.Copy()
                                           End If
                                       End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        ' Sums column MAI over every row with the given descricao, so lines split over several
        ' rows add up.
        Dim linha = Function(wc As String) tbDre.Rows.Cast(Of DataRow).Where(Function(r) r("descricao") = wc).Sum(Function(r) CDec(r("MAI")))
        Assert.Equal(-10D, linha("DESCONTOS CASHBACK"))
        Assert.Equal(-15D, linha("DESCONTOS CONCEDIDOS"))
        ' The last row with codigocor 4 is read as the result line.
        Assert.Equal(244.3D, CDec(tbDre.Select("codigocor=4").Last()("MAI")))
    End Sub

    ' A cost centre tied to no store (the office's, which Centro de Custo saves with no store code) leaves one store's DRE running.
    <Fact>
    Public Sub DRE_da_loja_com_centro_de_custo_sem_loja()
        ' The same one-time DRE set-up as in the previous test.
        If CInt(sql("select count(*) from cp_subgrupo where iddre='8'")) = 0 Then WebServiceLocal.dsDRE_configurar(1)
        ' Makes cost centre ESCRITORIO DRE before the new store is created.
        WebServiceLocal.frmCP_CentroCustoManutencao_UINovo(1, 0, "ESCRITORIO DRE", 0, True, 0, 0)
        loja()
        pela_ribbon("BarButtonItem94", Sub(f)
                                           If TypeOf f Is frmDRE Then
                                               Dim frm = CType(f, frmDRE)
                                               frm.dtVence1.DateTime = New Date(2033, 7, 1) : frm.dtVence2.DateTime = New Date(2033, 7, 31)
                                               frm.optLoja.EditValue = 1 : frm.cmbLoja.EditValue = wn_loja
                                               frm.SimpleButton8.PerformClick()
                                           End If
                                       End Sub)
        ' No dialog text at all is allowed: the pass is an empty join.
        Assert.Equal("", String.Join(";", wl_mensagens))
    End Sub

    ' Vendas Diárias por Loja/Vendedor: the seller's Total is the sum of its days (100 and 2 x 100 - 50).
    <Fact>
    Public Sub Vendas_diarias_total_soma_os_dias()
        loja()
        Dim wn_dinheiro As Integer = forma("DIN VD " & Format(Now, "HHmmssff"), 1)
        venda(New Date(2033, 6, 3), 1, 0, wn_dinheiro, 1)
        venda(New Date(2033, 6, 5), 2, 50, wn_dinheiro, 1)
        Dim wl_linha As New List(Of String)
        pela_ribbon("BarButtonItem175", Sub(f)
                                            If TypeOf f Is frmCR_VendasDiariasVendedor Then
                                                Dim frm = CType(f, frmCR_VendasDiariasVendedor)
                                                frm.dtInicio.DateTime = New Date(2033, 6, 1) : frm.dtFinal.DateTime = New Date(2033, 6, 30)
                                                frm.LookUpEdit2.EditValue = wn_loja
                                                frm.SimpleButton5.PerformClick()
                                                ' Row 0 is the new store's only seller. d03 and d05
                                                ' hold the two days and GridColumn1 the total,
                                                ' giving "100 150 250".
                                                wl_linha.Add(CInt(frm.GridView1.GetRowCellValue(0, "d03")) & " " & CInt(frm.GridView1.GetRowCellValue(0, "d05")) & " " & CInt(frm.GridView1.GetRowCellValue(0, frm.GridColumn1)))
                                            End If
                                        End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.Equal("100 150 250", wl_linha.Single())
    End Sub

    ' Leitura de Arquivo: the GetNet sample's sale of 150 in 2 instalments (75 each, fee 1,50 each) stores each instalment
    ' at 2 %, and Lojas Conciliadas lists the store's 2 pending and 0 reconciled transactions of the file.
    <Fact>
    Public Sub Arquivo_getnet_taxa_por_parcela_e_lojas_conciliadas()
        ' Links code 4 to an establishment number through frmConciliacao_CodigosEstabelecimentos;
        ' vf in the first returned row must be true.
        Dim tbCodigo As New DataTable
        tbCodigo.Columns.Add("codigo", GetType(Integer))
        tbCodigo.Columns.Add("estabelecimento", GetType(String))
        tbCodigo.Rows.Add(4, "000000012345678")
        Assert.True(WebServiceLocal.frmConciliacao_CodigosEstabelecimentos(2026570, 1, tbCodigo).Rows(0)("vf"))
        ' Brand rows for cod_adm 4 are added only when none exist.
        If CInt(sql("select count(*) from co_bandeira where cod_adm=4")) = 0 Then
            sql("insert into co_bandeira (cod_adm,cod_bandeira,descricao,cod_bandeiraletra) values (4,0,'MASTERCARD','SM')")
            sql("insert into co_bandeiraletradc (codigo,descricao,cod_bandeiraletra,dc) values (1,'CRÉDITO','SM','C')")
        End If
        ' The copy's name carries 12 hex digits of a new Guid, so the First search below finds
        ' only this run's file.
        Dim wc_caminho = IO.Path.Combine(IO.Path.GetTempPath(), "GETNETEXTRATO_" & Guid.NewGuid().ToString("N").Substring(0, 12) & ".TXT")
        ' The sample sits in a Dados folder next to the test assembly.
        IO.File.Copy(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(VendasCashbackDRETests).Assembly.Location), "Dados", "GETNETEXTRATO_AMOSTRA.TXT"), wc_caminho)
        Dim wn_arquivo As Integer = 0
        Dim wc_lojas As String = ""
        ' The current directory is saved here and restored afterwards, since the file dialog can
        ' change it.
        Dim wc_pasta = Environment.CurrentDirectory
        pela_ribbon("BarButtonItem326", Sub(f)
                                            If TypeOf f Is frmCO_LeituraArquivo Then
                                                Dim frm = CType(f, frmCO_LeituraArquivo)
                                                ' A fresh OpenFileDialog replaces the form's own.
                                                ' Any form other than the two handled here goes to
                                                ' abrir_arquivo with the copy's path.
                                                frm.OpenFileDialog1 = New OpenFileDialog
                                                clicar(frm, frm.navLerNovo)
                                                ' The file's row is found by name; its codigo ties
                                                ' the transactions to this file.
                                                Dim wr = frm.tbArquivos.Rows.Cast(Of DataRow).First(Function(r) r("nome") = IO.Path.GetFileName(wc_caminho))
                                                wn_arquivo = wr("codigo")
                                                frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbArquivos.Rows.IndexOf(wr))
                                                clicar(frm, frm.navLojasConciliadas)
                                            ElseIf TypeOf f Is frmCO_DetalhesLojas Then
                                                ' Store 1's row in loja_detalhe gives the pending
                                                ' and reconciled counts.
                                                With CType(f, frmCO_DetalhesLojas).DsConciliacao.loja_detalhe.Select("cod_loja=1")(0)
                                                    wc_lojas = .Item("pendente") & " " & .Item("conciliado")
                                                End With
                                            Else
                                                abrir_arquivo(f, wc_caminho)
                                            End If
                                        End Sub)
        Environment.CurrentDirectory = wc_pasta
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.Equal("2 0", wc_lojas)
        ' Instalments of the transaction with that NSU, from this file only, in instalment order.
        Dim tbP = consulta("select p.taxa from co_parcelas p inner join co_transacao t on t.codigo=p.cod_transacao where t.cod_arquivo=" & wn_arquivo & " and t.nsu='000000000201' order by p.nparcela")
        ' The format "0.##" prints 2.00 as 2, so two instalments at 2 % read "2 2".
        Assert.Equal("2 2", String.Join(" ", tbP.Rows.Cast(Of DataRow).Select(Function(r) CDec(r(0)).ToString("0.##"))))
    End Sub

    ' Lançamentos não Conciliados › Corrigir: a TEF card payment corrected to cash is no longer TEF when the day is listed again.
    <Fact>
    Public Sub Pagamento_corrigido_fica_sem_tef_ao_recarregar()
        loja()
        Dim wd_dia As New Date(2033, 7, 8)
        Dim wn_dinheiro As Integer = forma("DIN NC " & Format(Now, "HHmmssff"), 1)
        ' A card sale of 100 in one instalment, written with tef 1 by venda.
        Dim wn_venda As Integer = venda(wd_dia, 1, 0, forma("CRED NC " & Format(Now, "HHmmssff"), 3), 1)
        Dim wc_tef As String = ""
        pela_ribbon("BarButtonItem91", Sub(f)
                                           If TypeOf f Is frmCO_NaoConciliados Then
                                               Dim frm = CType(f, frmCO_NaoConciliados)
                                               frm.dtInicio.DateTime = wd_dia : frm.cmbLoja.EditValue = wn_loja
                                               ' SimpleButton5 lists the day's entries;
                                               ' tbLancamento is a private field, read through
                                               ' campo.
                                               frm.SimpleButton5.PerformClick()
                                               Dim tb As DataTable = campo(frm, "tbLancamento")
                                               frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(tb.Rows.IndexOf(tb.Select("cod_origem=" & wn_venda)(0)))
                                               ' navCorrigir opens frmCO_EscolherFormaPagto, where
                                               ' the cash form is picked.
                                               nav(frm, "navCorrigir")
                                               ' The day is listed again after the correction.
                                               frm.SimpleButton5.PerformClick()
                                               ' The field is read again instead of reusing tb,
                                               ' since listing may have put a new table in it.
                                               With CType(campo(frm, "tbLancamento"), DataTable).Select("cod_origem=" & wn_venda)(0)
                                                   wc_tef = .Item("cod_pagto") & " " & CBool(.Item("tef"))
                                               End With
                                           ElseIf TypeOf f Is frmCO_EscolherFormaPagto Then
                                               Dim frm = CType(f, frmCO_EscolherFormaPagto)
                                               Dim tb As DataTable = frm.GridControl1.DataSource
                                               frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(tb.Rows.IndexOf(tb.Select("codigo=" & wn_dinheiro)(0)))
                                               frm.cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        ' The payment must now carry the cash form's code with tef False.
        Assert.Equal(wn_dinheiro & " False", wc_tef)
    End Sub

End Class
