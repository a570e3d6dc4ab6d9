' The purchase order copy and the store credit agreement, through the ribbon.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Runs two flows through the ribbon against rows the tests insert. The first saves an order with
''' one item, loads it in Pedidos de Compra and asks for a copy under the same order number. It then
''' checks the refusal message and that only one order has that number. The second builds a customer
''' with a two-instalment contract, one of them late, and changes the credit parameters and adds an
''' agreement band for the run. It reads the late instalment's interest and corrected value from the
''' agreement screen, and a Finally block puts the parameters back.
''' </summary>
Public Class CopiaPedidoCredAcordoTests
    Inherits TesteRibbon

    ' Pedidos de Compra › Salvar Cópia with the number of an order already saved: the copy is refused.
    <Fact>
    Public Sub Copia_de_pedido_com_numero_ja_usado_nao_e_salva()
        ' The orders screen lists the active stores.
        consulta("update loja set ativo=1, ativoretaguarda=1 where codigo=1")
        ' novo gives back the new row's code, which the later inserts use.
        Dim wn_forn As Integer = novo("insert into fornecedor (fantasia, razao, usarpedcompra) values ('FORN COPIA', 'FORN COPIA', 1)", "fornecedor")
        Dim wn_modelo As Integer = novo("insert into modelo (descricao) values ('MODELO COPIA')", "modelo")
        ' A clock-based number, unique to the run, which the copy is later given again.
        Dim wc_pedido As String = "CP" & Format(Now, "HHmmssfff")
        ' @p2 fills both the emission and delivery dates; quantity and balance 6 match the item
        ' inserted below.
        Dim wn_pedido As Integer = novo("insert into pedcompra (codigopedido, cod_fornecedor, cod_status, dtemissao, dtentrega, desc1, desc2, desc3, desc4, desc5, qtde, saldo, recebido, usuario) values (@p0, @p1, 1, @p2, @p2, 0, 0, 0, 0, 0, 6, 6, 0, 1)",
                                         "pedcompra", wc_pedido, wn_forn, Today)
        sql("insert into pedcompra_item (cod_pedcompra, cod_loja, cod_modelo, qtde, saldo, recebido, precocusto, precovenda) values (@p0, 1, @p1, 6, 6, 0, 40, 100)", wn_pedido, wn_modelo)
        pela_ribbon("BarButtonItem210", Sub(f)
                                            If TypeOf f Is frmPedidos Then
                                                Dim frm = CType(f, frmPedidos)
                                                ' Loads the order straight onto the screen, then
                                                ' focuses row 0 so that Salvar Cópia copies it.
                                                frm.carrega_pedido_opcoes(1, wn_pedido, "")
                                                frm.GridView1.FocusedRowHandle = 0
                                                frm.cmdSalvarCopia.PerformClick()
                                            ElseIf TypeOf f Is frmCopiaPedido Then
                                                Dim frm = CType(f, frmCopiaPedido)
                                                ' The copy gets the same number as the order it
                                                ' comes from.
                                                escolher(frm.TextEdit1, wc_pedido)
                                                frm.SimpleButton6.PerformClick()
                                            End If
                                        End Sub)
        Assert.Contains("Este número de pedido já foi utilizado.", wl_mensagens)
        ' Still one row with that number, so the copy wasn't inserted.
        Assert.Equal(1, CInt(sql("select count(*) from pedcompra where codigopedido=@p0", wc_pedido)))
    End Sub

    ' Crediário › Clientes › Fazer Acordo with a 100% interest discount band: the late instalment's corrected value is
    ' its value, as its interest shows 0.
    <Fact>
    Public Sub Acordo_com_desconto_total_dos_juros_corrige_so_o_valor()
        Dim wc_nome As String = "ACORDO " & Format(Now, "HHmmssfff")
        Dim wn_cli As Integer = novo("insert into clientes (nome, cpf, codpessoa, cod_lojacadastro, exclusaolgpd) values (@p0, '', 1, 1, 0)", "clientes", wc_nome)
        Dim wn_plano As Integer = novo("insert into cred_planos (descricao, qtdparcelas) values (@p0, 2)", "cred_planos", wc_nome)
        ' Contract issued 40 days ago for 220, split into two instalments of 110.
        Dim wn_contrato As Integer = novo("insert into cred_contrato (codcli, codloja, codplano, codstatus, codusuario, dtemissao, ncontrato, qtdparcelas, tipoacordo, vlcompra, vlentrada, vljuros, vlsaldo, vltac, vltotal) values (@p0, 1, @p1, 2, 1, @p2, @p3, 2, 0, 220, 0, 0, 220, 0, 220)",
                                           "cred_contrato", wn_cli, wn_plano, Today.AddDays(-40), wn_cli & "-2")
        For n = 1 To 2
            ' Due on today−40+30·n: instalment 1 was due 10 days ago and instalment 2 is due in 20
            ' days, so only the first is late.
            sql("insert into cred_parcela (codcontrato, codstatus, descrparcela, dtvencimento, nparcela, tipoentrada, valor, vlpago, liberamulta, liberajuros) values (@p0, 1, @p1, @p2, @p3, 0, 110, 0, 0, 0)",
                wn_contrato, n & "/2", Today.AddDays(-40 + 30 * n), n)
        Next
        ' A 10% late fee from the first day late, and agreements that waive all of it.
        Dim rwPar As DataRow = consulta("select facordoparcelado, vacordoparcelado, vlmulta, vldiasmulta, vliniciocontagem from cred_parametros").Rows(0)
        consulta("update cred_parametros set facordoparcelado=1, vacordoparcelado=1, vlmulta=10, vldiasmulta=0, vliniciocontagem=0")
        ' The band runs from 0 to 9999 with discount 100, and the Finally block deletes it by its
        ' code.
        Dim wn_faixa As Integer = novo("insert into cred_faixaacordoparcelado (inicio, final, desconto) values (0, 9999, 100)", "cred_faixaacordoparcelado")
        Dim wn_juros As Object = Nothing
        Dim wn_corrigido As Object = Nothing
        Try
            pela_ribbon("BarButtonItem45", Sub(f)
                                               If TypeOf f Is frmClientesCrediario Then
                                                   CType(f, frmClientesCrediario).busca_clienteCODIGO(wn_cli)
                                                   CType(f, frmClientesCrediario).cmdFazerAcordo.PerformClick()
                                               ElseIf TypeOf f Is frmCredAcordo Then
                                                   ' Instalment 1, the late one, taken from the
                                                   ' agreement screen's table of open instalments.
                                                   Dim rw As DataRow = CType(f, frmCredAcordo).dsTabelas.Tables("cred_parcelaaberto").Select("codcontrato=" & wn_contrato & " and nparcela=1")(0)
                                                   wn_juros = rw("jurosparcelado")
                                                   wn_corrigido = rw("valorcorrigido")
                                               End If
                                           End Sub)
        Finally
            sql("delete from cred_faixaacordoparcelado where codigo=@p0", wn_faixa)
            sql("update cred_parametros set facordoparcelado=@p0, vacordoparcelado=@p1, vlmulta=@p2, vldiasmulta=@p3, vliniciocontagem=@p4",
                rwPar("facordoparcelado"), rwPar("vacordoparcelado"), rwPar("vlmulta"), rwPar("vldiasmulta"), rwPar("vliniciocontagem"))
        End Try
        ' Nothing here means the agreement screen never got this far, and the messages shown
        ' explain why.
        Assert.True(wn_corrigido IsNot Nothing, String.Join(vbLf, wl_mensagens))
        Assert.Equal(0D, CDec(wn_juros))
        ' 110 is the instalment's own value, so nothing was added to it.
        Assert.Equal(110D, CDec(wn_corrigido))
    End Sub

End Class
