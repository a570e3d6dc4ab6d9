' Sales screens opened from the main window's ribbon, on sales inserted as the stores' point-of-sale program leaves them
' (venda_cabec, venda_item, venda_financeiro, venda_parcelas, venda_caixa) in a store of each test's own.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Each test builds a fresh store with sales through lojaComVendas, opens a screen through
''' pela_ribbon by its ribbon item name, and drives the forms handed to its callback. The callbacks
''' test the form type because more than one form can reach them, including dialogs opened from the
''' first.
''' </summary>
Public Class VendasPDVTests
    Inherits TesteRibbon

    ''' <summary>
    ''' Reads a field of the form by name through reflection, public or not, so tests can reach data
    ''' sets and totals the form keeps private. An unknown name makes GetField return Nothing, and
    ''' the call then fails with a NullReferenceException.
    ''' </summary>
    Private Function campo(frm As Object, wc_nome As String) As Object
        Return frm.GetType().GetField(wc_nome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(frm)
    End Function

    ''' <summary>
    ''' Runs the form's handler named after the nav bar item plus "_LinkClicked" directly, passing
    ''' Nothing for sender and arguments, so the handler must use neither. Only non-public instance
    ''' methods are searched, so a public handler would not be found.
    ''' </summary>
    Private Sub nav(frm As Form, wc_item As String)
        frm.GetType().GetMethod(wc_item & "_LinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {Nothing, Nothing})
    End Sub

    ' A store with one model in stock (6 pairs, sold at 100, cost 40), a seller and a register opened on wd_dia;
    ' two sales of that day: 2 pairs on credit card in 3 instalments, 1 pair in cash.
    Private wn_loja, wn_marca, wn_categoria, wn_modelo, wn_vendedor, wn_caixa, wn_credito, wn_dinheiro, wn_venda1, wn_venda2 As Integer
    ''' <summary>
    ''' Holds "PDV " followed by the time stamp, so Substring(4) gives back the stamp that the model
    ''' and payment form names carry.
    ''' </summary>
    Private wc_loja As String
    Private Sub lojaComVendas(wd_dia As Date)
        ' A time stamp to the hundredth of a second makes each run's names distinct, so this run's
        ' rows can be told apart from earlier runs' data in the same database.
        Dim wc As String = Format(Now, "HHmmssff")
        wc_loja = "PDV " & wc
        ' @p0 fills both fantasia and razao, and the store starts active in both flags.
        wn_loja = novo("insert into loja (fantasia, razao, ativo, ativoretaguarda, inventario_inicial) values (@p0, @p0, 1, 1, 0)", "loja", wc_loja)
        wn_marca = novo("insert into marca (descricao) values (@p0)", "marca", "MARCA " & wc)
        wn_categoria = novo("insert into categoria (descricao) values (@p0)", "categoria", "CAT " & wc)
        ' Group and gender take the lowest existing codes, so those tables must hold at least one
        ' row. The Evrovia group test later moves the model to a group of its own.
        wn_modelo = novo("insert into modelo (descricao, cod_marca, cod_categoria, cod_grupo, cod_genero) values (@p0, @p1, @p2, (select min(codigo) from grupo), (select min(codigo) from genero))", "modelo", "MODELO " & wc, wn_marca, wn_categoria)
        ' Sale price 100 and cost 40 feed the items. The last receipt, ten days before the sales,
        ' is what Melhores Modelos shows as its month-year.
        Dim wn_cor As Integer = novo("insert into modelo_cor (cod_modelo, cod_cor, cor_aux, precovenda, precocusto, dtrecebeult) values (@p0, (select min(codigo) from cor), 'PRETO', 100, 40, @p1)", "modelo_cor", wn_modelo, wd_dia.AddDays(-10))
        ' Product of the lowest size code for that colour. It is the model's only product, which
        ' is why venda can find it again through the model.
        Dim wn_produto As Integer = novo("insert into produto (cod_modelocor, cod_tamanho) values (@p0, (select min(codigo) from tamanho))", "produto", wn_cor)
        ' Six pairs are stocked, and the sales below do not touch estoque, so the reports still
        ' show 6.
        sql("insert into estoque (cod_loja, cod_produto, cod_modelo, cod_marca, qtde) values (@p0, @p1, @p2, @p3, 6)", wn_loja, wn_produto, wn_modelo, wn_marca)
        wn_vendedor = novo("insert into vendedor (descricao, cod_loja, ativo, comissao, cod_tipo) values (@p0, @p1, 1, 0, 1)", "vendedor", "VEND " & Right(wc, 6), wn_loja)
        wn_credito = forma("CRED " & wc, 3)
        wn_dinheiro = forma("DIN " & wc, 1)
        ' Register opened and closed on the same day, from 08:00 to 18:00. The sales are at 10:00
        ' on station CAIXA01, the name the closing report prints.
        wn_caixa = novo("insert into venda_caixa (cod_loja, cod_usuario, cod_status, dtabre, hrabre, dtfecha, hrfecha, estacao) values (@p0, 1, 1, @p1, '08:00', @p1, '18:00', 'CAIXA01')", "venda_caixa", wn_loja, wd_dia)
        ' 2 pairs at 100 on credit in 3 instalments make 200, and the cash sale makes 100. The day
        ' therefore totals 300 over 3 pairs, 100 of it in cash, and the tests' expected figures
        ' come from these numbers.
        wn_venda1 = venda(wd_dia, 2, wn_credito, 3)
        wn_venda2 = venda(wd_dia, 1, wn_dinheiro, 1)
    End Sub

    ''' <summary>
    ''' Writes one sale as the till would: a header whose net value and commission base are 100 per
    ''' pair, one item, one payment row with an NSU made from the sale code, and instalment rows
    ''' when paid in more than one part.
    ''' </summary>
    Private Function venda(wd_dia As Date, wn_qtde As Integer, wn_pagto As Integer, wn_parcelas As Integer) As Integer
        Dim wn_venda As Integer = novo("insert into venda_cabec (cod_loja, cod_caixa, cod_tipo, cod_usuario, cod_vendedor, dtvenda, hrvenda, estacao, vlliquido, vldesconto, bccomissao) values (@p0, @p1, 1, 1, @p2, @p3, '10:00', 'CAIXA01', @p4, 0, @p4)", "venda_cabec",
                                       wn_loja, wn_caixa, wn_vendedor, wd_dia, 100 * wn_qtde)
        ' The product is found again through the model because wn_produto is local to
        ' lojaComVendas; max picks the only product created for that model.
        sql("insert into venda_item (cod_venda, cod_produto, qtde, precopadrao, precoliquido, precocusto, desconto_v) values (@p0, (select max(codigo) from produto where cod_modelocor in (select codigo from modelo_cor where cod_modelo=@p1)), @p2, 100, 100, 40, 0)", wn_venda, wn_modelo, wn_qtde)
        ' cod_tipo 1 and cod_statusconcilia 1 mark the payment row. Corrigir_pagamento later looks
        ' it up by origin with cod_tipo up to 3.
        Dim wn_fin As Integer = novo("insert into venda_financeiro (cod_origem, cod_tipo, cod_pagto, valor, parcelas, data, cod_loja, nsu, cod_statusconcilia) values (@p0, 1, @p1, @p2, @p3, @p4, @p5, @p6, 1)", "venda_financeiro",
                                     wn_venda, wn_pagto, 100 * wn_qtde, wn_parcelas, wd_dia, wn_loja, "NSU" & wn_venda)
        ' A single payment writes no instalment rows. Only the card sale has venda_parcelas rows,
        ' which is why Parcelas em aberto expects three rows of wn_venda1.
        If wn_parcelas > 1 Then
            For i As Integer = 1 To wn_parcelas
                ' Instalment i falls due 30·i days after the sale. For 2 pairs in 3 parts, each
                ' gross is 200/3 ≈ 66.67 and each net 196/3 ≈ 65.33, so net is 98 of every 100
                ' beside the 2 in taxa. No status is written.
                sql("insert into venda_parcelas (cod_venda, cod_financeiro, nparcela, qtdparcelas, vencimento, valorbruto, taxa, valorliquido, nsu) values (@p0, @p1, @p2, @p3, @p4, @p5, 2, @p6, @p7)",
                    wn_venda, wn_fin, i, wn_parcelas, wd_dia.AddDays(30 * i), 100 * wn_qtde / wn_parcelas, 98 * wn_qtde / wn_parcelas, "NSU" & wn_venda)
            Next
        End If
        Return wn_venda
    End Function

    ' Melhores Modelos ranks the store's model, Gráficos Vendas/Estoque › Loja and › Marca e Categoria split the whole
    ' period's sales and stock from those of the store, brand and category.
    <Fact>
    Public Sub Relatorios_de_vendas_somam_as_vendas_do_pdv()
        ' Two days back keeps this test's sales on a day of its own, apart from the other tests'
        ' days.
        Dim wd_dia As Date = Today.AddDays(-2)
        lojaComVendas(wd_dia)
        Dim wc_melhores As String = ""
        ' Only the first row is read, so the store filter must leave the new model alone at rank
        ' 1.
        pela_ribbon("BarButtonItem171", Sub(f)
                                            If TypeOf f Is frmCR_MelhoresModelos Then
                                                Dim frm = CType(f, frmCR_MelhoresModelos)
                                                frm.dtInicio.DateTime = wd_dia : frm.dtFinal.DateTime = wd_dia
                                                frm.RadioGroup1.EditValue = 2 : frm.RadioGroup3.EditValue = 1 : frm.LookUpEdit2.EditValue = wn_loja
                                                frm.SimpleButton5.PerformClick()
                                                With frm.tbMelhores_modelos.Rows(0)
                                                    ' Expected "1 MODELO <stamp> 3 300 6 <month-year>":
                                                    ' 2+1 pairs, 300 in sales and 6 in stock. CInt drops
                                                    ' the decimals of total_venda.
                                                    wc_melhores = .Item("numerolinha") & " " & .Item("modelo_descricao") & " " & .Item("total_qtde") & " " & CInt(.Item("total_venda")) & " " & .Item("total_estoque") & " " & .Item("mesano")
                                                End With
                                            End If
                                        End Sub)
        ' The general total counts every store's sales that day, not only this one's, so it is
        ' read from the database rather than fixed.
        Dim wn_total As Decimal = sql("select sum(vlliquido) from venda_cabec where dtvenda=@p0", wd_dia)
        Dim wc_loja_grafico As String = ""
        pela_ribbon("BarButtonItem166", Sub(f)
                                            If TypeOf f Is frmCR_VendasEstoque_Loja Then
                                                Dim frm = CType(f, frmCR_VendasEstoque_Loja)
                                                frm.dtInicio.DateTime = wd_dia : frm.dtFinal.DateTime = wd_dia
                                                frm.LookUpEdit5.EditValue = wn_loja
                                                frm.SimpleButton2.PerformClick()
                                                ' The labels joined are the overall sales, the
                                                ' store's sales and the store's stock.
                                                wc_loja_grafico = frm.lblVendasGeral6.Text & " " & frm.lblVendasLoja.Text & " " & frm.lblEstoqueLoja.Text
                                            End If
                                        End Sub)
        Dim wc_marca As String = ""
        pela_ribbon("BarButtonItem168", Sub(f)
                                            If TypeOf f Is frmCR_VendasEstoque_Marca Then
                                                Dim frm = CType(f, frmCR_VendasEstoque_Marca)
                                                frm.dtInicio.DateTime = wd_dia : frm.dtFinal.DateTime = wd_dia
                                                ' Brand and category are the ones created for this
                                                ' run, and they hold only this model.
                                                frm.LookUpEdit1.EditValue = wn_marca : frm.LookUpEdit2.EditValue = wn_categoria
                                                frm.SimpleButton2.PerformClick()
                                                wc_marca = frm.lblVendasMarca.Text & " " & frm.lblVendasMarcaCategoria.Text & " " & frm.lblVendasCategoria.Text & " " & frm.lblEstoqueMarca.Text
                                            End If
                                        End Sub)
        ' wl_mensagens must stay empty; any message the screens raised during the run fails the
        ' test and is listed.
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        ' Substring(4) strips "PDV " to recover the stamp in the model's name.
        Assert.Equal("1 MODELO " & wc_loja.Substring(4) & " 3 300 6 " & retorna_mes_ano(wd_dia.AddDays(-10), True, True), wc_melhores)
        ' The expected strings carry comma decimals, so the assertions assume a culture that
        ' formats 300 as "300,00", the same culture Format applies to the general total.
        Assert.Equal(Format(wn_total, "n2") & " 300,00 6", wc_loja_grafico)
        ' All three sales figures are 300 because the brand and category contain just this model,
        ' and stock is its 6 pairs.
        Assert.Equal("300,00 300,00 300,00 6", wc_marca)
    End Sub

    ' Vendas por Loja: the filters stand in a LightGroup of the nav bar; the year's months come from the store's sales.
    <Fact>
    Public Sub Vendas_por_loja_mostra_os_filtros()
        ' Sales dated today fall in the current year's month, which the yearly screen reads.
        lojaComVendas(Today)
        Dim wl_visivel As Boolean
        Dim wn_venda As Decimal = -1
        pela_ribbon("BarButtonItem178", Sub(f)
                                            If TypeOf f Is frmCR_VendasLojaAno Then
                                                Dim frm = CType(f, frmCR_VendasLojaAno)
                                                ' Visibility is read before the store is chosen, so
                                                ' the button must already show when the screen
                                                ' opens.
                                                wl_visivel = frm.SimpleButton5.Visible
                                                frm.cmbLoja.EditValue = wn_loja
                                                frm.SimpleButton5.PerformClick()
                                                ' Column 1 of the first row is expected to be 300,
                                                ' the store's two sales.
                                                wn_venda = frm.DsCR.grafico_loja.Rows(0)(1)
                                            End If
                                        End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.True(wl_visivel)
        Assert.Equal(300D, wn_venda)
    End Sub

    ' Listagem de Caixa › Relatório Fechamento of the store's register, and Movimentação de Caixa › Novo Tipo saves a supply.
    <Fact>
    Public Sub Caixa_fechamento_e_novo_tipo_de_movimento()
        lojaComVendas(Today.AddDays(-3))
        Dim wc_relatorio As String = ""
        pela_ribbon("BarButtonItem219", Sub(f)
                                            If TypeOf f Is frmListagemCaixa Then
                                                Dim frm = CType(f, frmListagemCaixa)
                                                ' The list is filtered to the register's day, three
                                                ' days back.
                                                frm.dtInicio.EditValue = Today.AddDays(-3) : frm.dtFinal.EditValue = Today.AddDays(-3)
                                                frm.SimpleButton5.PerformClick()
                                                ' Maps the register's DataTable row to a grid row
                                                ' handle, so the closing report runs on the register
                                                ' this test opened. Select(...)(0) throws if the
                                                ' register is missing from the list.
                                                frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbCaixaDia.Rows.IndexOf(frm.tbCaixaDia.Select("codigo=" & wn_caixa)(0)))
                                                nav(frm, "navFechamento")
                                                ' The preview is found by its window text, and its
                                                ' first control's text is taken as the report. It is
                                                ' disposed so it does not stay open for later tests.
                                                Dim prev = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Text = "rptFechamentoCaixa")
                                                wc_relatorio = If(prev Is Nothing, "", prev.Controls(0).Text)
                                                If prev IsNot Nothing Then prev.Dispose()
                                            ElseIf TypeOf f Is frmConfirmaOpcoes Then
                                                ' The options dialog shown along the way is answered
                                                ' with its first button.
                                                CType(f, frmConfirmaOpcoes).cmdBotao1.PerformClick()
                                            End If
                                        End Sub)
        ' The preview lists the register's header and its totals: 2 sales of 300, 100 of them in cash.
        Assert.Contains(wc_loja & "   CAIXA01", wc_relatorio)
        ' Two sales totalling 300, then the cash payment form with 1 sale of 100.
        Assert.Contains("VENDA   2   300,00", wc_relatorio)
        Assert.Contains("DIN " & wc_loja.Substring(4) & "   1   100,00", wc_relatorio)

        ' The movement's screen offers the active expense subgroups, as the bill groups' screens save them.
        Dim wn_grupo As Integer = novo("insert into cp_grupo (descricao, ativo, ordem) values ('DESPESAS', 1, (select isnull(max(ordem),0)+1 from cp_grupo))", "cp_grupo")
        sql("insert into cp_subgrupo (cod_grupo, descricao, incidencia) values (@p0, 'TROCO', 1)", wn_grupo)
        ' The description is stamped to the second so the final query finds this run's movement.
        Dim wc_mov As String = "TROCO " & Format(Now, "HHmmss")
        pela_ribbon("BarButtonItem50", Sub(f)
                                           If TypeOf f Is frmVendaMovimento Then
                                               nav(f, "navNovoTipo")
                                           ElseIf TypeOf f Is frmVendaMovimentoManutencao Then
                                               Dim frm = CType(f, frmVendaMovimentoManutencao)
                                               frm.txtDescricao.Text = wc_mov
                                               ' The value 4 must be the type that the final query
                                               ' reads back as SUPRIMENTO.
                                               frm.LookUpEdit2.EditValue = 4
                                               frm.cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        ' Here a success message may appear after saving; any other message fails the test.
        Assert.True(Not wl_mensagens.Any(Function(m) Not m.Contains("sucesso")), String.Join(";", wl_mensagens))
        Assert.Equal("SUPRIMENTO", sql("select venda_tipo.descricao from venda_movimento inner join venda_tipo on venda_movimento.cod_tipo=venda_tipo.codigo where venda_movimento.descricao=@p0", wc_mov))
    End Sub

    ' Gerencial Vendas Consolidado: card payments (groups 3 and 4) under Cartão, cash under À Vista, with their shares.
    <Fact>
    Public Sub Gerencial_consolidado_separa_cartao_e_a_vista()
        Dim wd_dia As Date = Today.AddDays(-4)
        lojaComVendas(wd_dia)
        Dim wc_linha As String = ""
        pela_ribbon("BarButtonItem49", Sub(f)
                                           If TypeOf f Is frmGarroria Then
                                               Dim frm = CType(f, frmGarroria)
                                               frm.dtInicio.DateTime = wd_dia : frm.dtFinal.DateTime = wd_dia
                                               frm.SimpleButton3.PerformClick()
                                               ' The consolidated row of this store, taken from the
                                               ' form's private data set.
                                               With CType(campo(frm, "dsGarroria"), DataSet).Tables("principal").Select("cod_loja=" & wn_loja)(0)
                                                   ' Expected "100 200 0 66,67": cash 100, card 200,
                                                   ' nothing else, and a card share of 200/300 = 66.67
                                                   ' percent. The decimal turns into text with the
                                                   ' current culture's comma.
                                                   wc_linha = CInt(.Item("avistavalor")) & " " & CInt(.Item("cartaovalor")) & " " & CInt(.Item("outrosvalor")) & " " & CDec(.Item("participa2"))
                                               End With
                                           End If
                                       End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.Equal("100 200 0 66,67", wc_linha)
    End Sub

    ' Pedidos/Comandas: an open store order shows its status and the items their store.
    <Fact>
    Public Sub Pedidos_da_loja_com_status_e_loja()
        lojaComVendas(Today)
        ' Order code 77 in the store, status 1, value 100, at 11:00 today, sold by the test's
        ' seller.
        Dim wn_pedido As Integer = novo("insert into pedido_cabec (codigopedloja, cod_loja, data, horapedido, cliente, cod_vendedor, cod_status, cod_vendatipo, vltotalbruto, vldesconto, vltotal) values (77, @p0, @p1, '11:00', 'CLIENTE', @p2, 1, 1, 100, 0, 100)", "pedido_cabec",
                                        wn_loja, Today.AddHours(11), wn_vendedor)
        ' max(codigo) takes the newest product, which is the one lojaComVendas just created unless
        ' another product was inserted since.
        sql("insert into pedido_item (cod_pedido, cod_produto, qtde, precopadrao, desconto_v, precoliquido, precototal) values (@p0, (select max(codigo) from produto), 1, 100, 0, 100, 100)", wn_pedido)
        Dim wc_texto As String = ""
        pela_ribbon("BarButtonItem55", Sub(f)
                                           If TypeOf f Is frmPedidosAbertoLoja Then
                                               Dim frm = CType(f, frmPedidosAbertoLoja)
                                               frm.SimpleButton5.PerformClick()
                                               ' The order's row index in the data table is turned
                                               ' into a grid handle, so the status column's display
                                               ' text can be read.
                                               Dim wn_linha As Integer = CType(campo(frm, "ds"), DataSet).Tables("pedido_cabec").Rows.IndexOf(CType(campo(frm, "ds"), DataSet).Tables("pedido_cabec").Select("codigo=" & wn_pedido)(0))
                                               ' Status 1 is expected to display "ABERTO", and the
                                               ' item row is expected to carry the store's
                                               ' fantasia, which is wc_loja.
                                               wc_texto = frm.GridView1.GetRowCellDisplayText(frm.GridView1.GetRowHandle(wn_linha), frm.colcod_status1) & " " &
                                                   CType(campo(frm, "ds"), DataSet).Tables("pedido_produto").Select("cod_pedido=" & wn_pedido)(0)("fantasia")
                                           End If
                                       End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.Equal("ABERTO " & wc_loja, wc_texto)
    End Sub

    ' Lançamentos não Conciliados › Corrigir Pagamento: the cash payment becomes the card form and the list shows it.
    <Fact>
    Public Sub Corrigir_pagamento_nao_conciliado()
        Dim wd_dia As Date = Today.AddDays(-5)
        lojaComVendas(wd_dia)
        ' Picks the cash sale's payment row; the cod_tipo filter keeps out rows of other types for
        ' the same sale.
        Dim wn_fin As Integer = sql("select codigo from venda_financeiro where cod_origem=@p0 and cod_tipo<=3", wn_venda2)
        Dim wc_linha As String = ""
        pela_ribbon("BarButtonItem91", Sub(f)
                                           If TypeOf f Is frmCO_NaoConciliados Then
                                               Dim frm = CType(f, frmCO_NaoConciliados)
                                               ' Only the start date is set; the end stays as the
                                               ' screen opens it.
                                               frm.dtInicio.DateTime = wd_dia
                                               frm.cmbLoja.EditValue = wn_loja
                                               frm.SimpleButton5.PerformClick()
                                               Dim tb As DataTable = campo(frm, "tbLancamento")
                                               ' Focuses the cash payment before Corrigir, which
                                               ' opens the payment form chooser.
                                               frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(tb.Rows.IndexOf(tb.Select("codigo=" & wn_fin)(0)))
                                               nav(frm, "navCorrigir")
                                               ' Read after navCorrigir returns, so the table
                                               ' already holds the corrected form: the card's code,
                                               ' with TEF False.
                                               wc_linha = tb.Select("codigo=" & wn_fin)(0)("cod_pagto") & " " & tb.Select("codigo=" & wn_fin)(0)("TEF")
                                           ElseIf TypeOf f Is frmCO_EscolherFormaPagto Then
                                               Dim frm = CType(f, frmCO_EscolherFormaPagto)
                                               ' The chooser's grid source is taken as a DataTable
                                               ' to locate the credit form's row.
                                               Dim tb As DataTable = frm.GridControl1.DataSource
                                               frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(tb.Rows.IndexOf(tb.Select("codigo=" & wn_credito)(0)))
                                               frm.cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        Assert.True(Not wl_mensagens.Any(Function(m) Not m.Contains("sucesso")), String.Join(";", wl_mensagens))
        Assert.Equal(wn_credito & " False", wc_linha)
        ' The change must also be saved in venda_financeiro, not only shown in the list.
        Assert.Equal(wn_credito, CInt(sql("select cod_pagto from venda_financeiro where codigo=@p0", wn_fin)))
    End Sub

    ' Consulta Parcelas de Venda › Aberto lists the instalments the till writes without a status; Formas de Pagamento ›
    ' Configurar Conciliação › Taxas Gerais opens on a new payment form.
    <Fact>
    Public Sub Parcelas_em_aberto_e_taxas_gerais_da_forma_nova()
        Dim wd_dia As Date = Today.AddDays(-6)
        lojaComVendas(wd_dia)
        Dim wn_abertas As Integer = -1
        pela_ribbon("BarButtonItem89", Sub(f)
                                           If TypeOf f Is frmConsultaConciliacao Then
                                               Dim frm = CType(f, frmConsultaConciliacao)
                                               ' Incidência 2 and status 1 are the options this
                                               ' test uses to reach the open instalments.
                                               frm.optIncidencia.EditValue = 2
                                               frm.optStatus.EditValue = 1
                                               frm.dtInicio.DateTime = wd_dia : frm.dtFinal.DateTime = wd_dia
                                               frm.SimpleButton5.PerformClick()
                                               ' Three instalments of the card sale are expected:
                                               ' the rows lojaComVendas writes without a status.
                                               wn_abertas = frm.dsPrevisao.Tables("detalhado").Select("codigovenda=" & wn_venda1).Length
                                           End If
                                       End Sub)
        Dim wn_periodicidade As Integer = -1
        pela_ribbon("BarButtonItem27", Sub(f)
                                           If TypeOf f Is frmVendaPagto Then
                                               Dim frm = CType(f, frmVendaPagto)
                                               ' Focuses the credit form created for this run
                                               ' before opening Conciliação.
                                               frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbvenda_pagto.Rows.IndexOf(frm.tbvenda_pagto.Select("codigo=" & wn_credito)(0)))
                                               nav(frm, "navConciliacao")
                                           ElseIf TypeOf f Is frmOpcoesConciliacao Then
                                               ' This is the button the test takes for Taxas Gerais
                                               ' in the options dialog.
                                               CType(f, frmOpcoesConciliacao).SimpleButton31.PerformClick()
                                           ElseIf TypeOf f Is frmVendaPagtoConciliacao Then
                                               ' A payment form with no setup yet is expected to
                                               ' open with a periodicity of 30.
                                               wn_periodicidade = CType(f, frmVendaPagtoConciliacao).spPeriodicidade.Value
                                           End If
                                       End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.Equal(3, wn_abertas)
        Assert.Equal(30, wn_periodicidade)
    End Sub

    ' Grupos de Vendedores registers a group; Vendedores › Atribuir Grupo gives it to the seller, and the group reports read it.
    <Fact>
    Public Sub Vendedor_com_grupo_cadastrado()
        lojaComVendas(Today.AddDays(-7))
        Dim wc_grupo As String = "GRUPO " & Format(Now, "HHmmss")
        pela_ribbon("BarButtonItem328", Sub(f)
                                            ' Grupos de Vendedores uses the generic register
                                            ' screen; navIncluir opens its editor, where the
                                            ' description is typed and confirmed.
                                            If TypeOf f Is frmCadastroPadrao Then
                                                nav(f, "navIncluir")
                                            ElseIf TypeOf f Is frmCadastroPadraoManutencao Then
                                                CType(f, frmCadastroPadraoManutencao).txtDescricao.Text = wc_grupo
                                                CType(f, frmCadastroPadraoManutencao).cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        ' The new group's code is found through its stamped description.
        Dim wn_grupo As Integer = sql("select codigo from vendedor_grupo where descricao=@p0", wc_grupo)
        pela_ribbon("BarButtonItem327", Sub(f)
                                            If TypeOf f Is frmVendedores Then
                                                Dim frm = CType(f, frmVendedores)
                                                ' Focuses the test's seller in the list before
                                                ' Atribuir Grupo.
                                                frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbvendedor.Rows.IndexOf(frm.tbvendedor.Select("codigo=" & wn_vendedor)(0)))
                                                nav(frm, "navGrupo")
                                            ElseIf TypeOf f Is frmVendedoresGrupo Then
                                                CType(f, frmVendedoresGrupo).LookUpEdit1.EditValue = wn_grupo
                                                CType(f, frmVendedoresGrupo).cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.Equal(wn_grupo, CInt(sql("select cod_grupovendedor from vendedor where codigo=@p0", wn_vendedor)))
        ' The grouped report is called for the sales day; its table is expected to carry the
        ' group's description under that code.
        Dim tb As DataTable = WebServiceLocal.dsCR_agrupado_grupo_vendedor(1, Today.AddDays(-7), Today.AddDays(-7), 0, 0, "", New DataTable, "", New DataTable, "", New DataTable)
        Assert.Equal(wc_grupo, tb.Select("cod_grupovendedor=" & wn_grupo)(0)("descricao"))
    End Sub

    ' Consulta Parcelas de Venda › Baixar: an instalment netting 123.456,78 into an account goes to the confirmation's total and the account's statement with its cents.
    <Fact>
    Public Sub Baixa_lanca_no_extrato_o_valor_com_centavos()
        Dim wd_dia As Date = Today.AddDays(-8)
        lojaComVendas(wd_dia)
        ' The account code is chosen as one past the highest, because the insert supplies codigo
        ' itself.
        Dim wn_conta As Integer = CInt(sql("select isnull(max(codigo),0) + 1 from cp_contacorrente"))
        sql("insert into cp_contacorrente (codigo, descricao, ativo) values (@p0, @p1, 1)", wn_conta, "CONTA " & wc_loja)
        ' The first instalment of the card sale, the one with the lowest code.
        Dim wn_parcela As Integer = sql("select min(codigo) from venda_parcelas where cod_venda=@p0", wn_venda1)
        ' Raises its net value to 123456.78, so any loss of cents or digits in the settlement
        ' would show.
        sql("update venda_parcelas set cod_conta=@p0, valorliquido=123456.78 where codigo=@p1", wn_conta, wn_parcela)
        Dim wn_total As Object = Nothing
        pela_ribbon("BarButtonItem89", Sub(f)
                                           If TypeOf f Is frmConsultaConciliacao Then
                                               Dim frm = CType(f, frmConsultaConciliacao)
                                               frm.optIncidencia.EditValue = 2
                                               frm.optStatus.EditValue = 1
                                               frm.dtInicio.DateTime = wd_dia : frm.dtFinal.DateTime = wd_dia
                                               frm.SimpleButton5.PerformClick()
                                               Dim tb As DataTable = frm.dsPrevisao.Tables("detalhado")
                                               ' Focuses that instalment's row, found by
                                               ' codigovendaparcela.
                                               frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(tb.Rows.IndexOf(tb.Select("codigovendaparcela=" & wn_parcela)(0)))
                                               nav(frm, "navBaixar")
                                               ' Read after navBaixar returns, once the
                                               ' confirmation dialog has been confirmed inside that
                                               ' call.
                                               wn_total = campo(frm, "wn_totalbaixa")
                                           ElseIf TypeOf f Is frmConsultaConciliacaoBaixar Then
                                               CType(f, frmConsultaConciliacaoBaixar).cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        ' Settlement moves the instalment to status 2.
        Assert.Equal(2, CInt(sql("select cod_status from venda_parcelas where codigo=@p0", wn_parcela)))
        ' The statement credits the full value, cents included.
        Assert.Equal(123456.78D, CDec(sql("select valorc from cp_extrato where cod_cc=@p0", wn_conta)))
        Assert.Equal(123456.78D, CDec(wn_total))
        ' The new account's running balance starts from the settlement, so Conta Corrente's next entry carries it on.
        Assert.Equal(123456.78D, CDec(sql("select saldo from cp_extrato where cod_cc=@p0", wn_conta)))
    End Sub

    ' Evrovia (Categoria): the period's sales of 123.656,78 in the model's group and category keep their cents.
    <Fact>
    Public Sub Evrovia_soma_venda_alta_com_centavos()
        Dim wd_dia As Date = Today.AddDays(-9)
        lojaComVendas(wd_dia)
        ' The cash sale's single pair now sells for 123456.78; with the card sale's 2 × 100, the
        ' category totals 123656.78.
        sql("update venda_item set precoliquido=123456.78 where cod_venda=@p0", wn_venda2)
        Dim wn_vatual As Decimal = -1
        pela_ribbon("BarButtonItem47", Sub(f)
                                           If TypeOf f Is frmEvrovia Then
                                               Dim frm = CType(f, frmEvrovia)
                                               frm.dtInicio.DateTime = wd_dia : frm.dtFinal.DateTime = wd_dia
                                               frm.SimpleButton5.PerformClick()
                                               ' The row of the run's category in the
                                               ' grupocategoria table.
                                               wn_vatual = CType(campo(frm, "ds"), DataSet).Tables("grupocategoria").Select("categoria=" & wn_categoria)(0)("vatual")
                                           End If
                                       End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.Equal(123656.78D, wn_vatual)
    End Sub

    ' Evrovia (Grupo): the same high sale in a group of its own keeps its cents.
    <Fact>
    Public Sub Evrovia_grupo_soma_venda_alta_com_centavos()
        Dim wd_dia As Date = Today.AddDays(-9)
        lojaComVendas(wd_dia)
        ' The group is inserted with the next code after the highest one in grupo.
        Dim wn_grupo As Integer = novo("insert into grupo (codigo, descricao) select isnull(max(codigo),0)+1, @p0 from grupo", "grupo", "GRUPO " & wc_loja)
        ' Moving the model makes it the group's only model, so vatual holds just this store's two
        ' sales.
        sql("update modelo set cod_grupo=@p0 where codigo=@p1", wn_grupo, wn_modelo)
        sql("update venda_item set precoliquido=123456.78 where cod_venda=@p0", wn_venda2)
        Dim wn_vatual As Decimal = -1
        pela_ribbon("BarButtonItem46", Sub(f)
                                           If TypeOf f Is frmEvroviaGrupo Then
                                               Dim frm = CType(f, frmEvroviaGrupo)
                                               frm.dtInicio.DateTime = wd_dia : frm.dtFinal.DateTime = wd_dia
                                               frm.SimpleButton5.PerformClick()
                                               wn_vatual = CType(campo(frm, "ds"), DataSet).Tables("grupocategoria").Select("grupo=" & wn_grupo)(0)("vatual")
                                           End If
                                       End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        ' 123456.78 + 200 = 123656.78, so cents and high digits must both survive the sum.
        Assert.Equal(123656.78D, wn_vatual)
    End Sub

End Class
