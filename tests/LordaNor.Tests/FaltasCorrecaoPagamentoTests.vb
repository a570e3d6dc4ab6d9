' Modelos › Relatório da Grade with Ignorar Estoque Negativo, and the payment corrections that go through the payment dialog
' (Lançamentos não Conciliados › Corrigir, Operações de Venda › Detalhes › Corrigir), on sales and stock readings inserted
' as the stores' point-of-sale program leaves them.
Imports System.Windows.Forms
Imports LordaNor

Public Class FaltasCorrecaoPagamentoTests
    Inherits TesteRibbon

    ' A GetNet credit card form, its instalments 1 to wn_parcelas at 3 % every 30 days as Configurar Conciliação › Taxas Gerais
    ' saves them.
    Private Function cartao(wc_nome As String, wn_parcelas As Integer) As Integer
        Dim wn_forma As Integer = forma(wc_nome, 3, 4)
        Dim tbParcelas As New DataTable("parcelas")
        tbParcelas.Columns.Add("qtdparcelas", GetType(Integer))
        tbParcelas.Columns.Add("taxa", GetType(Single))
        tbParcelas.Columns.Add("antecipar", GetType(Boolean))
        For i As Integer = 1 To wn_parcelas
            tbParcelas.Rows.Add(i, 3, False)
        Next
        Assert.True(WebServiceLocal.frmVendaPagtoParcelas_Grava(1, wn_forma, True, 30, tbParcelas).Rows(0)("vf"))
        Return wn_forma
    End Function

    ' A store of its own with one sale of wn_valor on wd_dia, paid in cash as the point-of-sale writes it; returns the sale.
    Private wn_loja As Integer
    Private Function venda_em_dinheiro(wd_dia As Date, wn_valor As Decimal) As Integer
        ' The "HHmmssff" stamp, down to hundredths, makes the store and cash form names distinct
        ' between calls.
        Dim wc As String = Format(Now, "HHmmssff")
        ' @p0 fills both fantasia and razao with the stamped name.
        wn_loja = novo("insert into loja (fantasia, razao, ativo, ativoretaguarda, inventario_inicial) values (@p0, @p0, 1, 1, 0)", "loja", "PAG " & wc)
        Dim wn_dinheiro As Integer = forma("DIN " & wc, 1, 0)
        Dim wn_venda As Integer = novo("insert into venda_cabec (cod_loja, cod_tipo, cod_usuario, dtvenda, hrvenda, estacao, vlliquido, vldesconto, bccomissao) values (@p0, 1, 1, @p1, '10:00', 'CAIXA01', @p2, 0, @p2)", "venda_cabec",
                                       wn_loja, wd_dia, wn_valor)
        ' One cash payment row of the whole value: type 1, one instalment, empty NSU and
        ' cod_statusconcilia 1.
        sql("insert into venda_financeiro (cod_origem, cod_tipo, cod_pagto, valor, parcelas, data, cod_loja, nsu, cod_statusconcilia) values (@p0, 1, @p1, @p2, 1, @p3, @p4, '', 1)",
            wn_venda, wn_dinheiro, wn_valor, wd_dia, wn_loja)
        Return wn_venda
    End Function

    ' Ignorar Estoque Negativo = Sim: the colour at -2 counts as 0, so the total is the other colour's 5 (3 with Não).
    <Fact>
    Public Sub Faltas_ignorando_estoque_negativo_conta_o_negativo_como_zero()
        Dim wc As String = "FN" & Format(Now, "HHmmssfff")
        Dim wn_marca As Integer = novo("insert into marca (descricao) values (@p0)", "marca", wc)
        Dim wn_modelo As Integer = novo("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria, ativo) values (@p0, @p1, 1, 1, 1, 1)", "modelo", wc, wn_marca)
        ' Two colours of one model in store 1, each with one product of the lowest size: PRETO
        ' with 5 units and BRANCO with -2.
        For Each wo() As Object In {New Object() {"PRETO", 5}, New Object() {"BRANCO", -2}}
            Dim wn_cor As Integer = novo("insert into modelo_cor (cod_modelo, cor_aux, precocusto, precovenda) values (@p0, @p1, 40, 100)", "modelo_cor", wn_modelo, wo(0))
            Dim wn_produto As Integer = novo("insert into produto (cod_modelocor, cod_tamanho) values (@p0, (select min(codigo) from tamanho))", "produto", wn_cor)
            sql("insert into estoque (cod_loja, cod_marca, cod_modelo, cod_produto, qtde) values (1, @p0, @p1, @p2, @p3)", wn_marca, wn_modelo, wn_produto, wo(1))
        Next
        ' Every store is set active.
        sql("update loja set ativo=1")
        ' the models screen opens on its first supplier
        sql("insert into fornecedor (fantasia, razao) select 'FORN FALTAS', 'FORN FALTAS' where not exists (select 1 from fornecedor)")
        Dim wc_total As String = ""
        pela_ribbon("BarButtonItem212", Sub(f)
                                            If TypeOf f Is frmModelos Then
                                                CType(f, frmModelos).filtrar_codigo_produto(wn_modelo)
                                                CType(f, frmModelos).cmdFaltas.PerformClick()
                                                ' The report is found among the open forms by its
                                                ' Text; First throws if it did not open. It is
                                                ' disposed once the total has been read.
                                                Dim frm = Application.OpenForms.Cast(Of Form).First(Function(p) p.Text = "rptRelatorioFaltasLand")
                                                ' The form must hold exactly one TextBox. The line
                                                ' starting "Quantidade Total" is kept whole for the
                                                ' comparison.
                                                wc_total = todos(frm).OfType(Of TextBox).Single().Lines.First(Function(l) l.StartsWith("Quantidade Total"))
                                                frm.Dispose()
                                            ElseIf TypeOf f Is frmProdutoFaltasOpcoes Then
                                                ' optNegativo 1 is the Sim choice. The -2 then
                                                ' counts as 0, so 5 + 0 = 5 instead of 5 - 2 = 3.
                                                CType(f, frmProdutoFaltasOpcoes).optNegativo.EditValue = 1
                                                CType(f, frmProdutoFaltasOpcoes).cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.Equal("Quantidade Total: 5", wc_total)
    End Sub

    ' Lançamentos não Conciliados › Corrigir: the cash payment given in the dialog as a card of 2 instalments with its NSU keeps both,
    ' and its instalments carry the NSU that Associar NSU and the file's pairing compare.
    <Fact>
    Public Sub Correcao_nao_conciliada_grava_as_parcelas_e_o_nsu_do_dialogo()
        ' Each test in this file uses its own day (10, 11, 12 April 2035), so each one's filters
        ' reach only its own sale.
        Dim wd_dia As New Date(2035, 4, 10)
        Dim wn_venda As Integer = venda_em_dinheiro(wd_dia, 600)
        Dim wn_cartao As Integer = cartao("GETNET NC " & Format(Now, "HHmmssff"), 2)
        pela_ribbon("BarButtonItem91", Sub(f)
                                           If TypeOf f Is frmCO_NaoConciliados Then
                                               Dim frm = CType(f, frmCO_NaoConciliados)
                                               frm.dtInicio.DateTime = wd_dia : frm.cmbLoja.EditValue = wn_loja
                                               frm.SimpleButton5.PerformClick()
                                               ' The screen is filtered to the sale's day and its
                                               ' own store, so the first row is the cash payment.
                                               frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(0)
                                               nav(frm, "navCorrigir")
                                           ElseIf TypeOf f Is frmCO_EscolherFormaPagto Then
                                               Dim frm = CType(f, frmCO_EscolherFormaPagto)
                                               Dim tb As DataTable = frm.GridControl1.DataSource
                                               ' The card form is focused by its codigo in the
                                               ' dialog's grid source; Select(...)(0) throws if the
                                               ' dialog does not list it.
                                               frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(tb.Rows.IndexOf(tb.Select("codigo=" & wn_cartao)(0)))
                                               frm.spinParcelas.Value = 2
                                               frm.txtNSU.Text = "420002"
                                               frm.cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        With consulta("select parcelas, nsu from venda_financeiro where cod_tipo=1 and cod_origem=" & wn_venda).Rows(0)
            ' The payment row now holds 2 instalments and NSU 420002, joined as "2 420002".
            Assert.Equal("2 420002", .Item("parcelas") & " " & .Item("nsu"))
        End With
        ' Both instalments, reached through cod_financeiro, must carry the same NSU.
        Assert.Equal(2, CInt(sql("select count(*) from venda_parcelas inner join venda_financeiro on venda_financeiro.codigo=venda_parcelas.cod_financeiro where venda_financeiro.cod_origem=@p0 and venda_parcelas.nsu='420002'", wn_venda)))
    End Sub

    ' Operações de Venda › Detalhes › Corrigir: the cash sale paid again with a card form of the screens (instalment rates on,
    ' no special due-date table) in 3 instalments saves, and the card payment stays to be reconciled (status 1).
    <Fact>
    Public Sub Correcao_da_venda_para_cartao_em_3_parcelas_fica_a_conciliar()
        Dim wd_dia As New Date(2035, 4, 11)
        Dim wn_venda As Integer = venda_em_dinheiro(wd_dia, 450)
        Dim wn_cartao As Integer = cartao("GETNET OV " & Format(Now, "HHmmssff"), 3)
        pela_ribbon("BarButtonItem51", Sub(f)
                                           If TypeOf f Is frmOperacoesVenda Then
                                               Dim frm = CType(f, frmOperacoesVenda)
                                               frm.dtInicio.DateTime = wd_dia : frm.dtFinal.DateTime = wd_dia
                                               frm.LookUpEdit2.EditValue = wn_loja
                                               frm.SimpleButton5.PerformClick()
                                               frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(0)
                                               ' Path taken: the sale's details, then Corrigir,
                                               ' then the correction form, which opens the form
                                               ' picker.
                                               nav(frm, "navDetalhes")
                                           ElseIf TypeOf f Is frmListagemCaixaDetalheVenda Then
                                               nav(f, "navCorrigir")
                                           ElseIf TypeOf f Is frmMovimentoFinanceiroCorrigir Then
                                               ' SimpleButton2 is pressed before cmdConfirma, and
                                               ' the picker appears only after both.
                                               CType(f, frmMovimentoFinanceiroCorrigir).SimpleButton2.PerformClick()
                                               CType(f, frmMovimentoFinanceiroCorrigir).cmdConfirma.PerformClick()
                                           ElseIf TypeOf f Is frmEscolherFormaPagto Then
                                               Dim frm = CType(f, frmEscolherFormaPagto)
                                               Dim tb As DataTable = frm.GridControl1.DataSource
                                               frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(tb.Rows.IndexOf(tb.Select("codigo=" & wn_cartao)(0)))
                                               frm.spinParcelas.Value = 3
                                               frm.txtNSU.Text = "420003"
                                               frm.cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        Assert.Equal("Pagamento corrigido com sucesso.", String.Join(";", wl_mensagens))
        With consulta("select cod_pagto, parcelas, nsu, cod_statusconcilia from venda_financeiro where cod_tipo=1 and cod_origem=" & wn_venda).Rows(0)
            ' Four values joined for one comparison: the card code, 3 instalments, NSU 420003 and
            ' status 1.
            Assert.Equal(wn_cartao & " 3 420003 1", .Item("cod_pagto") & " " & .Item("parcelas") & " " & .Item("nsu") & " " & .Item("cod_statusconcilia"))
        End With
        ' Exactly three instalment rows for the sale.
        Assert.Equal(3, CInt(sql("select count(*) from venda_parcelas where cod_venda=@p0", wn_venda)))
    End Sub

    ' A payment correction of a cash operation (type 5, Recebimento) whose code is also a sale's leaves that sale's instalments,
    ' as it leaves the sale's payments.
    <Fact>
    Public Sub Correcao_de_operacao_mantem_as_parcelas_da_venda_de_mesmo_codigo()
        Dim wd_dia As New Date(2035, 4, 12)
        Dim wn_venda As Integer = venda_em_dinheiro(wd_dia, 300)
        ' sql returns the single value: the code of the sale's cash payment row.
        Dim wn_financeiro As Integer = sql("select codigo from venda_financeiro where cod_tipo=1 and cod_origem=@p0", wn_venda)
        For i As Integer = 1 To 2
            ' Two instalments of 150 due 30 and 60 days after the sale, that is 12 May and 11 June
            ' 2035.
            sql("insert into venda_parcelas (cod_tipooperacao, cod_venda, cod_financeiro, nparcela, qtdparcelas, vencimento, valorbruto, taxa, valorliquido, nsu) values (1, @p0, @p1, @p2, 2, @p3, 150, 0, 150, '')",
                wn_venda, wn_financeiro, i, wd_dia.AddDays(30 * i))
        Next
        ' Table of replacement payments: one cash form of 80, one instalment and an empty NSU.
        Dim tbFormas As New DataTable("novas_formas")
        tbFormas.Columns.Add("cod_vendapagto", GetType(Integer))
        tbFormas.Columns.Add("valor", GetType(Decimal))
        tbFormas.Columns.Add("qtde", GetType(Integer))
        tbFormas.Columns.Add("NSU", GetType(String))
        tbFormas.Rows.Add(forma("DIN OP " & Format(Now, "HHmmssff"), 1, 0), 80, 1, "")
        ' Called on the web service directly, with no screen, for operation type 5 on the sale's
        ' own code.
        Dim tb As DataTable = WebServiceLocal.corrigir_pagamento_venda(1, wn_loja, 1, wn_venda, 5, wd_dia, tbFormas, False, 0)
        ' When vf is false, the returned mensagem is shown as the failure text.
        Assert.True(tb.Rows(0)("vf"), tb.Rows(0)("mensagem") & "")
        ' Both instalments of the sale with the same code must still exist.
        Assert.Equal(2, CInt(sql("select count(*) from venda_parcelas where cod_venda=@p0", wn_venda)))
    End Sub

End Class
