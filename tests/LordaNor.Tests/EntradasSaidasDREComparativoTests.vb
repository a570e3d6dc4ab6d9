' Entradas e Saídas Agrupado por Conta Corrente, DRE Comparativo por Loja and DRE Comparativo por Período from their
' ribbon items; sales inserted as the stores' point-of-sale program writes them, the bills' instalments (cp_titulo) as rows.
Imports System.Windows.Forms
Imports LordaNor

Public Class EntradasSaidasDREComparativoTests
    Inherits TesteRibbon

    ' The filter group (its style ListAndSmallIconText) shows its period and account filter.
    <Fact>
    Public Sub Entradas_e_saidas_mostra_o_filtro()
        Dim wl_visivel As Boolean
        pela_ribbon("BarButtonItem83", Sub(f) If TypeOf f Is frmEntradasSaidasCC Then wl_visivel = CType(f, frmEntradasSaidasCC).SimpleButton5.Visible)
        Assert.True(wl_visivel)
    End Sub

    ' The account's statement holds 500 - 120 = 380; its open bills due in the period (75) take it to 305; a paid bill,
    ' another account's bill and one due after the period stay out.
    <Fact>
    Public Sub Entradas_e_saidas_parte_do_saldo_e_aplica_os_titulos_em_aberto()
        Dim wn_conta As Integer = CInt(sql("select max(codigo) + 1 from cp_contacorrente"))
        sql("insert into cp_contacorrente (codigo, descricao, ativo) values (@p0, @p1, 1)", wn_conta, "CONTA ES " & wn_conta)
        WebServiceLocal.frmContaCorrente_Lancar(1, wn_conta, "DEPOSITO", "C", 500, 1)
        WebServiceLocal.frmContaCorrente_Lancar(1, wn_conta, "TARIFA", "D", 120, 1)
        For Each wo In {({1, wn_conta, 3, 75}), ({2, wn_conta, 4, 40}), ({1, 1, 5, 30}), ({1, wn_conta, 20, 10})}
            sql("insert into cp_titulo (cod_status, cod_cc, dtvencimento, vloriginal, nparcela, titulo, cod_local) values (@p0, @p1, @p2, @p3, 1, 'ES', 1)", wo(0), wo(1), Today.AddDays(wo(2)), wo(3))
        Next
        Dim wc_saldos As String = ""
        pela_ribbon("BarButtonItem83", Sub(f)
                                           If TypeOf f Is frmEntradasSaidasCC Then
                                               Dim frm = CType(f, frmEntradasSaidasCC)
                                               frm.lookConta.EditValue = wn_conta : frm.optData.EditValue = "N"
                                               frm.dtVence1.DateTime = Today : frm.dtVence2.DateTime = Today.AddDays(10)
                                               frm.SimpleButton5.PerformClick()
                                               wc_saldos = frm.lblInicio.Text & " " & frm.lblFinal.Text
                                           End If
                                       End Sub)
        Assert.Equal("380,00 305,00", wc_saldos)
    End Sub

    ' A sale of wn_qtde pairs at 100 of cost wn_custo each, in cash.
    Private Sub venda(wn_loja As Integer, wd_dia As Date, wn_qtde As Integer, wn_custo As Decimal)
        Dim wn_venda As Integer = novo("insert into venda_cabec (cod_loja, cod_tipo, cod_usuario, dtvenda, hrvenda, estacao, vlliquido, vldesconto, bccomissao) values (@p0, 1, 1, @p1, '10:00', 'CAIXA01', @p2, 0, @p2)", "venda_cabec", wn_loja, wd_dia, 100 * wn_qtde)
        sql("insert into venda_item (cod_venda, cod_produto, qtde, precopadrao, precoliquido, precocusto, desconto_v) values (@p0, (select min(codigo) from produto), @p1, 100, 100, @p2, 0)", wn_venda, wn_qtde, wn_custo)
    End Sub

    ' Two stores (sales 200 at cost 60, 100 at cost 50) side by side, and one store's two months (the same): the cost of
    ' goods is -30 % of the sales in the first store or month and -50 % in the second.
    <Fact>
    Public Sub DRE_comparativos_mostram_valores_e_percentuais()
        If CInt(sql("select count(*) from cp_subgrupo where iddre='8'")) = 0 Then WebServiceLocal.dsDRE_configurar(1)
        Dim wn_lojas(1) As Integer
        For i = 0 To 1
            wn_lojas(i) = novo("insert into loja (fantasia, razao, siglaloja, ativo, ativoretaguarda, inventario_inicial) values (@p0, @p0, @p1, 1, 1, 0)", "loja", "DRE COMP " & i, "DC" & i)
        Next
        venda(wn_lojas(0), New Date(2034, 3, 10), 2, 30) : venda(wn_lojas(1), New Date(2034, 3, 10), 1, 50)
        venda(wn_lojas(1), New Date(2034, 2, 10), 2, 30)
        Dim tbLojas As DataTable = Nothing, tbPeriodos As DataTable = Nothing
        pela_ribbon("BarButtonItem92", Sub(f)
                                           If TypeOf f Is frmDRELojas Then
                                               Dim frm = CType(f, frmDRELojas)
                                               frm.dtVence1.DateTime = New Date(2034, 3, 1) : frm.dtVence2.DateTime = New Date(2034, 3, 31)
                                               frm.cmbLoja.EditValue = wn_lojas(0) & ", " & wn_lojas(1)
                                               frm.SimpleButton8.PerformClick()
                                               tbLojas = frm.DsDRE.esqueletoloja.Copy()
                                           End If
                                       End Sub)
        pela_ribbon("BarButtonItem93", Sub(f)
                                           If TypeOf f Is frmDREComparativo Then
                                               Dim frm = CType(f, frmDREComparativo)
                                               frm.optLoja.EditValue = 1 : frm.cmbLoja.EditValue = wn_lojas(1)
                                               frm.dtVence1.DateTime = New Date(2034, 2, 1) : frm.dtVence2.DateTime = New Date(2034, 2, 28)
                                               frm.dtAnterior1.DateTime = New Date(2034, 3, 1) : frm.dtAnterior2.DateTime = New Date(2034, 3, 31)
                                               frm.SimpleButton8.PerformClick()
                                               tbPeriodos = frm.DsDRE.esqueletocompara.Copy()
                                           End If
                                       End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        Dim custo = Function(tb As DataTable, wc_colunas As String) String.Join(" ", wc_colunas.Split(","c).Select(Function(c) Format(tb.Select("descricao='CUSTO DAS MERCADORIAS'")(0)(c), "0.##")))
        Assert.Equal("-60 -30 -50 -50", custo(tbLojas, "lj01,p01,lj02,p02"))
        Assert.Equal("-60 -30 -50 -50", custo(tbPeriodos, "periodo1,por1,periodo2,por2"))
    End Sub

End Class
