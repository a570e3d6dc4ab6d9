' Tests of WebServiceLocal marketplace order functions (frmMP_...) against the SQL Server stand-in started by tests/run.sh.
Imports LordaNor

Public Class WebServiceLocalPedidosMarketplaceTests

    Public Sub New()
        ' The order's fields come as text in the machine's format, day first.
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        ' Sets direct access to the test database, as in the other test classes.
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
    End Sub

    ''' <summary>
    ''' Runs any statement through carrega_cadastro_query with registration 1; for inserts the
    ''' returned table is ignored.
    ''' </summary>
    Private Function sql(ByVal wc_sql As String) As DataTable
        Return WebServiceLocal.carrega_cadastro_query(1, wc_sql)
    End Function

    <Fact>
    Public Sub Pedido_integrado_liga_o_item_ao_produto_pelo_sku_antigo()
        ' Builds model → colour → product with barcode "77" plus the model code, and maps that
        ' barcode to the old SKU "ANTIGO-" plus the model code. For example, model 15 gives
        ' barcode 7715 and SKU ANTIGO-15. The order item carries only the old SKU, so the product
        ' must be found through mp_filhoantigo.
        sql("insert into modelo (descricao,ativo) values ('MODELO SKU ANTIGO',1)")
        Dim wn_modelo As Integer = sql("select max(codigo) from modelo").Rows(0)(0)
        sql("insert into modelo_cor (cod_modelo,cor_aux) values (" & wn_modelo & ",'PRETO')")
        sql("insert into produto (cod_modelocor,codbarras) values ((select max(codigo) from modelo_cor),'77" & wn_modelo & "')")
        Dim wn_produto As Integer = sql("select max(codigo) from produto").Rows(0)(0)
        sql("insert into mp_filhoantigo (codbarras,skuantigo) values (77" & wn_modelo & ",'ANTIGO-" & wn_modelo & "')")

        Dim tbPai As New DataTable("mp_pedido")
        ' Columns.Add with a name alone creates String columns, so every field of the order header
        ' is text. Only four fields are filled; the rest stay DBNull.
        For Each wc_campo As String In ("idplugg,original_id,dtcompra,cod_canal,conta_canal,cod_status,vlsubtotal,vlfrete,vldesconto,vloutras,vltotal,fcpf,fnome,fendereco,fnumero,fcomplemento,fbairro,fcidade,festado,fcep,fddd,ffone," &
                                        "enome,eendereco,enumero,ecomplemento,ebairro,ecidade,eestado,ecep,eddd,efone,cod_contafull,vlapurarcomissao,vlapurarfrete,vlapurartaxaitem,descrtipoentrega,cnpj,ie,tipofatura").Split(","c)
            tbPai.Columns.Add(wc_campo)
        Next
        Dim dr As DataRow = tbPai.NewRow
        ' Today goes into a String column and becomes text in the current culture, which is why
        ' the constructor sets pt-BR.
        dr("idplugg") = "SKUANTIGO-1" : dr("dtcompra") = Today : dr("cod_canal") = 1 : dr("cod_status") = 1
        tbPai.Rows.Add(dr)
        Dim tbFilho As New DataTable("mp_pedidoitem")
        tbFilho.Columns.Add("sku") : tbFilho.Columns.Add("descricao") : tbFilho.Columns.Add("qtd", GetType(Integer)) : tbFilho.Columns.Add("preco", GetType(Decimal))
        tbFilho.Rows.Add("ANTIGO-" & wn_modelo, "CAMISETA SKU ANTIGO", 1, 59.9D)

        ' The returned row carries vf, mensagem and the new order's codigo; mensagem is shown if
        ' the assertion fails.
        Dim tb As DataTable = WebServiceLocal.frmMP_GravarPedido(1, tbPai, tbFilho, 1, True)
        Assert.True(tb.Rows(0)("vf"), tb.Rows(0)("mensagem").ToString)
        Dim wn_pedido As Integer = tb.Rows(0)("codigo")
        Dim tbItem As DataTable = sql("select cod_produto,cod_modelo,sku from mp_pedidoitem where cod_pedido=" & wn_pedido)
        Assert.Equal(wn_produto, CInt(tbItem.Rows(0)("cod_produto")))
        Assert.Equal(wn_modelo, CInt(tbItem.Rows(0)("cod_modelo")))
        ' Exactly one history row moving the order to status 1 is expected after saving.
        Assert.Equal(1, sql("select count(*) from mp_statuspedidohistorico where cod_pedido=" & wn_pedido & " and cod_statuspara=1").Rows(0)(0))
    End Sub

    ' Retiradas Full's Efetivar: the withdrawal is marked done and its items go from the fulfilment account to the store.
    <Fact>
    Public Sub Retirada_full_efetivada_marca_a_retirada_e_move_o_estoque()
        ' Setup: a product, a fulfilment account holding 5 units of it, and a withdrawal in status
        ' 1 into store 1 with a single item of 2 units. The date is written as yyyy-MM-dd, so the
        ' insert does not depend on the culture.
        sql("insert into modelo (descricao,ativo) values ('MODELO RETIRADA',1)")
        Dim wn_modelo As Integer = sql("select max(codigo) from modelo").Rows(0)(0)
        sql("insert into modelo_cor (cod_modelo,cor_aux) values (" & wn_modelo & ",'AZUL')")
        sql("insert into produto (cod_modelocor,codbarras) values ((select max(codigo) from modelo_cor),'78" & wn_modelo & "')")
        Dim wn_produto As Integer = sql("select max(codigo) from produto").Rows(0)(0)
        sql("insert into mp_contafull (descricao) values ('FULL RETIRADA')")
        Dim wn_conta As Integer = sql("select max(codigo) from mp_contafull").Rows(0)(0)
        sql("insert into estoquefull (cod_contafull,cod_modelo,cod_produto,qtde) values (" & wn_conta & "," & wn_modelo & "," & wn_produto & ",5)")
        sql("insert into retiradafull (dtemissao,cod_contafull,cod_lojaentrada,cod_status,qtde_total) values ('" & Format(Today, "yyyy-MM-dd") & "'," & wn_conta & ",1,1,2)")
        Dim wn_retirada As Integer = sql("select max(codigo) from retiradafull").Rows(0)(0)
        sql("insert into retiradafull_item (cod_retirada,cod_produto,qtde) values (" & wn_retirada & "," & wn_produto & ",2)")

        ' After the call the withdrawal is in status 2 and the account holds 5 − 2 = 3. Store 1
        ' must have an estoque row of 2, although this test inserts no such row beforehand.
        Dim tb As DataTable = WebServiceLocal.frmMP_efetivar_retirada_full(1, wn_retirada, wn_conta, 1)
        Assert.True(tb.Rows(0)("vf"), tb.Rows(0)("mensagem").ToString)
        Assert.Equal(2, CInt(sql("select cod_status from retiradafull where codigo=" & wn_retirada).Rows(0)(0)))
        Assert.Equal(3, CInt(sql("select qtde from estoquefull where cod_contafull=" & wn_conta & " and cod_produto=" & wn_produto).Rows(0)(0)))
        Assert.Equal(2, CInt(sql("select qtde from estoque where cod_loja=1 and cod_produto=" & wn_produto).Rows(0)(0)))
    End Sub

End Class
