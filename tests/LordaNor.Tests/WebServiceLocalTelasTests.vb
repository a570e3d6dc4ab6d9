' Tests of WebServiceLocal functions of screens (frm...) against the SQL Server stand-in started by tests/run.sh.
Imports LordaNor

Public Class WebServiceLocalTelasTests

    Public Sub New()
        ' Sets direct access to the test database before each test.
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
    End Sub

    ''' <summary>
    ''' Returns a one-row store list holding only store 1, passed wherever a screen function takes
    ''' the stores a record applies to.
    ''' </summary>
    Private Function lojas() As DataTable
        Dim tb As New DataTable("lojas")
        tb.Columns.Add("codigo", GetType(Integer))
        tb.Rows.Add(1)
        Return tb
    End Function

    <Fact>
    Public Sub Status_do_vendedor_gravado_e_lido_de_volta()
        ' Creates a seller linked to store 1; the returned codigo is the one the status change
        ' below targets.
        Dim tbNovo As DataTable = WebServiceLocal.frmVendedoresManutencao_GravaI(1, "VEND TESTE", 1, 2.5F, lojas(), 1)
        Assert.True(tbNovo.Rows(0)("vf"))
        Dim wn_codigo As Integer = tbNovo.Rows(0)("codigo")

        ' The status is set to False and then read back from vendedor.ativo, so the check covers
        ' what was actually stored.
        Assert.True(WebServiceLocal.frmVendedoresStatus_U(1, wn_codigo, False, lojas()).Rows(0)("vf"))

        Dim tb As DataTable = WebServiceLocal.carrega_cadastro_query(1, "select ativo from vendedor where codigo=" & wn_codigo)
        Assert.False(CBool(tb.Rows(0)("ativo")))
    End Sub

    <Fact>
    Public Sub Vale_presente_lancado_baixa_o_saldo_e_nao_fica_negativo()
        ' Creates a voucher of 50 valid for one month. The message is only required to be
        ' non-empty; its text is not checked.
        Dim tbVale As DataTable = WebServiceLocal.frmValePresente_cadastrar(1, "", 1, 1, 50, Today.AddMonths(1))
        Assert.True(tbVale.Rows(0)("vf"))
        Dim wn_codigo As Integer = tbVale.Rows(0)("codigo")
        Assert.NotEqual("", tbVale.Rows(0)("mensagem"))

        ' A posting of −20 leaves 50 − 20 = 30.
        Assert.True(WebServiceLocal.frmValePresente_lancamento(1, wn_codigo, 1, 1, -20, 3).Rows(0)("vf"))
        Dim tb As DataTable = WebServiceLocal.carrega_cadastro_query(1, "select valorsaldo from valepresente where codigo=" & wn_codigo)
        Assert.Equal(30D, CDec(tb.Rows(0)("valorsaldo")))

        ' A posting of −40 would take the balance of 30 to −10, so it is refused with a message
        ' containing "insuficiente".
        Dim tbExcede As DataTable = WebServiceLocal.frmValePresente_lancamento(1, wn_codigo, 1, 1, -40, 3)
        Assert.False(tbExcede.Rows(0)("vf"))
        Assert.Contains("insuficiente", tbExcede.Rows(0)("mensagem").ToString)
    End Sub

    <Fact>
    Public Sub Pedido_marketplace_so_muda_a_partir_do_status_esperado()
        ' The order header has only cod_status, set to 1, which is the status the change calls
        ' below start from.
        Dim tbPai As New DataTable("mp_pedido")
        tbPai.Columns.Add("cod_status", GetType(Integer))
        tbPai.Rows.Add(1)
        Dim tbNovo As DataTable = WebServiceLocal.frmMP_GerarPedidoTroca(1, tbPai, 1)
        Assert.True(tbNovo.Rows(0)("vf"))
        Dim wn_pedido As Integer = tbNovo.Rows(0)("codigo")

        ' The first change moves the order from 1 to 2. The final read of 2 shows that the refused
        ' second call left the row untouched.
        Assert.True(WebServiceLocal.frmMP_PedidoMudaStatus(1, wn_pedido, 1, 2, 1, 1, "ACEITO", 1, 1).Rows(0)("vf"))
        ' a second change from status 1 is refused: the order is already in 2
        Assert.False(WebServiceLocal.frmMP_PedidoMudaStatus(1, wn_pedido, 1, 3, 1, 1, "", 1, 1).Rows(0)("vf"))

        Dim tb As DataTable = WebServiceLocal.carrega_cadastro_query(1, "select cod_status from mp_pedido where codigo=" & wn_pedido)
        Assert.Equal(2, CInt(tb.Rows(0)("cod_status")))
    End Sub

    <Fact>
    Public Sub EAN_de_outro_produto_e_recusado()
        ' The list holds EAN 7890000000017 for product code 0, and a separate produto row with the
        ' same EAN is inserted, so the EAN belongs to another product.
        Dim tb As New DataTable("produtos")
        tb.Columns.Add("codigo", GetType(Integer))
        tb.Columns.Add("codEAN", GetType(String))
        tb.Rows.Add(0, "7890000000017")
        WebServiceLocal.carrega_cadastro_query(1, "insert into produto (codean) values ('7890000000017')")

        ' A duplicate is reported as vf False, with the offending EAN in the message.
        Dim tbRetorno As DataTable = WebServiceLocal.frmAtribuirEAN_VerificarDuplicidade(1, tb)
        Assert.False(tbRetorno.Rows(0)("vf"))
        Assert.Contains("7890000000017", tbRetorno.Rows(0)("mensagem").ToString)
    End Sub

    <Fact>
    Public Sub Parcela_paga_baixa_o_saldo_e_nao_e_paga_de_novo()
        ' A contract with total and balance 100 and two open installments (codstatus 1) of 60 and
        ' 40; the 60 one is the one paid.
        WebServiceLocal.carrega_cadastro_query(1, "insert into cred_contrato (codcli,codloja,codplano,vltotal,vlsaldo) values (0,1,2,100,100)")
        Dim wn_contrato As Integer = WebServiceLocal.carrega_cadastro_query(1, "select max(codigo) from cred_contrato").Rows(0)(0)
        WebServiceLocal.carrega_cadastro_query(1, "insert into cred_parcela (codcontrato,valor,codstatus) values (" & wn_contrato & ",60,1)")
        Dim wn_parcela As Integer = WebServiceLocal.carrega_cadastro_query(1, "select max(codigo) from cred_parcela").Rows(0)(0)
        WebServiceLocal.carrega_cadastro_query(1, "insert into cred_parcela (codcontrato,valor,codstatus) values (" & wn_contrato & ",40,1)")

        ' Paying 60 brings the balance to 100 − 60 = 40.
        Dim tb As DataTable = WebServiceLocal.frmCredBaixarParcelaCrediario(1, wn_contrato, wn_parcela, Today, 0, 60, 1)
        Assert.True(tb.Rows(0)("vf"), tb.Rows(0)("mensagem").ToString)
        Assert.Equal(40D, CDec(WebServiceLocal.carrega_cadastro_query(1, "select vlsaldo from cred_contrato where codigo=" & wn_contrato).Rows(0)(0)))

        ' Paying the same installment again is refused with a message containing "aberto", since
        ' it is no longer open.
        Dim tbDeNovo As DataTable = WebServiceLocal.frmCredBaixarParcelaCrediario(1, wn_contrato, wn_parcela, Today, 0, 60, 1)
        Assert.False(tbDeNovo.Rows(0)("vf"))
        Assert.Contains("aberto", tbDeNovo.Rows(0)("mensagem").ToString)
    End Sub

End Class
