' Tests of WebServiceLocal report, cashback, sale and receiving functions (and RotinasTexto) against the SQL Server stand-in started by tests/run.sh.
Imports LordaNor

Public Class WebServiceLocalVendasRelatoriosTests

    Public Sub New()
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
    End Sub

    Private Function sql(ByVal wc_sql As String) As DataTable
        Return WebServiceLocal.carrega_cadastro_query(1, wc_sql)
    End Function

    ''' <summary>
    ''' Reads the highest codigo of the table, which the helpers take as the row just inserted.
    ''' </summary>
    Private Function codigo(ByVal wc_tabela As String) As Integer
        Return sql("select max(codigo) from " & wc_tabela).Rows(0)(0)
    End Function

    ''' <summary>
    ''' Builds a one-column codigo table from the arguments; lista() gives the same table with no
    ''' rows, for filters left empty.
    ''' </summary>
    Private Function lista(ByVal ParamArray wn_codigos() As Integer) As DataTable
        Dim tb As New DataTable("lista")
        tb.Columns.Add("codigo", GetType(Integer))
        For Each wn In wn_codigos
            tb.Rows.Add(wn)
        Next
        Return tb
    End Function

    ' A product (model, colour, size) with stock at store 1; returns the product code.
    Private Function produto(ByVal wn_qtde As Integer) As Integer
        ' The model gets marca, grupo, genero and categoria 1. The colour has a sale price of 100
        ' and a cost of 40, and the barcode is "REL" plus the model code. These prices drive the
        ' totals asserted in the later tests.
        sql("insert into modelo (descricao,cod_marca,cod_grupo,cod_genero,cod_categoria,ativo) values ('MODELO RELATORIO',1,1,1,1,1)")
        Dim wn_modelo As Integer = codigo("modelo")
        sql("insert into modelo_cor (cod_modelo,cor_aux,precovenda,precocusto) values (" & wn_modelo & ",'AZUL',100,40)")
        sql("insert into produto (cod_modelocor,codbarras) values (" & codigo("modelo_cor") & ",'REL" & wn_modelo & "')")
        Dim wn_produto As Integer = codigo("produto")
        sql("insert into estoque (cod_loja,cod_produto,cod_modelo,qtde) values (1," & wn_produto & "," & wn_modelo & "," & wn_qtde & ")")
        Return wn_produto
    End Function

    ' A store of its own, so that totals of one test are not mixed with others'.
    Private Function loja() As Integer
        sql("insert into loja (fantasia,siglaloja,ativo,ativoretaguarda) values ('LOJA RELAT','RELAT',1,1)")
        Return codigo("loja")
    End Function

    ' A sale of wn_qtde units of the product at 100 each (store 1 unless given); returns the sale code.
    Private Function venda(ByVal wd_data As Date, ByVal wn_produto As Integer, ByVal wn_qtde As Integer, ByVal wn_cliente As Integer, Optional ByVal wn_loja As Integer = 1) As Integer
        ' vlliquido is 100 × quantity and each item has a net price of 100 and a cost of 40. For
        ' example, 3 units give a header of 300 and a cost of 120. Stock is not reduced here.
        sql("insert into venda_cabec (cod_loja,dtvenda,hrvenda,vlliquido,vldesconto,codcliente,cod_tipo,bccomissao) values (" & wn_loja & ",'" & Format(wd_data, "yyyy-MM-dd") & "','10:15:00'," & 100 * wn_qtde & ",0," & wn_cliente & ",0,0)")
        Dim wn_venda As Integer = codigo("venda_cabec")
        sql("insert into venda_item (cod_venda,cod_produto,qtde,precoliquido,precocusto,desconto_v) values (" & wn_venda & "," & wn_produto & "," & wn_qtde & ",100,40,0)")
        Return wn_venda
    End Function

    <Fact>
    Public Sub Cashback_registrado_prende_as_vendas_e_apagado_as_solta()
        ' A client with a mobile number, and a March 2031 sale of 2 units from a product with 5 in
        ' stock.
        sql("insert into clientes (nome,fonecelular) values ('CLIENTE CASHBACK','11911112222')")
        Dim wn_cliente As Integer = codigo("clientes")
        Dim wn_venda As Integer = venda(New Date(2031, 3, 10), produto(5), 2, wn_cliente)

        ' Registers a cashback for the listed sale. With 30 passed as the validity period, the
        ' returned dtvalidade must be today plus 30 days, and the sale must point to the new
        ' cashback code.
        Dim tb As DataTable = WebServiceLocal.CB_RegistrarLordaNor(1, wn_cliente, "123456", "11911112222", 12.5F, 1, 1, 1, 30, 1, lista(wn_venda))
        Assert.True(tb.Rows(0)("vf"), tb.Rows(0)("mensagem").ToString)
        Dim wn_cb As Integer = tb.Rows(0)("codigo")
        Assert.Equal(Today.AddDays(30), CDate(tb.Rows(0)("dtvalidade")))
        Assert.Equal(wn_cb, CInt(sql("select cod_cashback from venda_cabec where codigo=" & wn_venda).Rows(0)(0)))

        ' Filtered by this client, the administration query returns a single row carrying the
        ' client's name.
        Dim tbAdm As DataTable = WebServiceLocal.CB_SelectAdministrar(1, wn_cliente, 1, 2, Today, Today, 2, Today, Today, -1, 1, 1, 0, 0, Today, 0, 0, 0, lista(), 2, Today, Today)
        Assert.Equal(1, tbAdm.Rows.Count)
        Assert.Equal("CLIENTE CASHBACK", tbAdm.Rows(0)("nome"))
        ' the sale is no longer offered for a new credit
        Dim ds As DataSet = WebServiceLocal.CB_SelectGerarCredito(1, New Date(2031, 3, 1), New Date(2031, 3, 31), 0, lista(), "S", True)
        ' While the sale is tied to a cashback, the March 2031 credit query must leave it out of
        ' its vendas table.
        Assert.Equal(0, ds.Tables("vendas").Select("codigo=" & wn_venda).Length)

        ' Deleting the cashback clears cod_cashback on the sale, and the client is offered again
        ' in the clientes table.
        Assert.True(WebServiceLocal.CB_ApagarLordaNor(1, wn_cb, lista(wn_venda)).Rows(0)("vf"))
        Assert.True(IsDBNull(sql("select cod_cashback from venda_cabec where codigo=" & wn_venda).Rows(0)(0)))
        ds = WebServiceLocal.CB_SelectGerarCredito(1, New Date(2031, 3, 1), New Date(2031, 3, 31), 0, lista(), "S", True)
        Assert.Equal(1, ds.Tables("clientes").Select("codcliente=" & wn_cliente).Length)
    End Sub

    <Fact>
    Public Sub Cashback_vencido_muda_de_status_e_renegociado_reabre()
        ' A status 1 cashback whose validity ended on 2020-02-01 must move to status 4 once the
        ' expiry routine runs.
        sql("insert into cb_cabec (cod_cliente,cod_status,cod_tipo,dtemissao,dtvalidade,vlemissao) values (0,1,1,'2020-01-01','2020-02-01',10)")
        Dim wn_cb As Integer = codigo("cb_cabec")
        Assert.True(WebServiceLocal.CB_MudarStatusVencido(1))
        Assert.Equal(4, CInt(sql("select cod_status from cb_cabec where codigo=" & wn_cb).Rows(0)(0)))

        ' Renegotiating with 15 must reopen the cashback at status 1, set validity to today plus
        ' 15 days and set the reactivated flag. The value 20 is passed but not checked.
        Assert.True(WebServiceLocal.CB_RenegociarCashback(1, wn_cb, 15, 20).Rows(0)("vf"))
        Dim tb As DataTable = sql("select cod_status,dtvalidade,cashbackreativado from cb_cabec where codigo=" & wn_cb)
        Assert.Equal(1, CInt(tb.Rows(0)("cod_status")))
        Assert.Equal(Today.AddDays(15), CDate(tb.Rows(0)("dtvalidade")))
        Assert.True(CBool(tb.Rows(0)("cashbackreativado")))
    End Sub

    <Fact>
    Public Sub Venda_cancelada_vai_para_as_canceladas_e_devolve_o_estoque()
        ' Stock starts at 5 and the inserted sale of 3 does not reduce it, so returning 3 on
        ' cancelling gives 8.
        Dim wn_produto As Integer = produto(5)
        Dim wn_venda As Integer = venda(New Date(2031, 4, 2), wn_produto, 3, 0)

        ' A successful cancel removes the header from venda_cabec, and the cancelled-sales query
        ' over today's dates lists the sale.
        Dim tb As DataTable = WebServiceLocal.dsCaixa_CancelarVenda(1, 1, wn_venda)
        Assert.True(tb.Rows(0)("vf"), tb.Rows(0)("mensagem").ToString)
        Assert.Equal(0, sql("select codigo from venda_cabec where codigo=" & wn_venda).Rows.Count)
        Assert.Equal(8, CInt(sql("select qtde from estoque where cod_loja=1 and cod_produto=" & wn_produto).Rows(0)(0)))
        Dim tbEx As DataTable = WebServiceLocal.dsCaixa_operacoes_vendaEX(1, Today, Today, 1, 0, 2)
        Assert.Equal(1, tbEx.Select("codigo=" & wn_venda).Length)

        ' a sale that is not there (or no longer) is refused
        Dim tbDeNovo As DataTable = WebServiceLocal.dsCaixa_CancelarVenda(1, 1, wn_venda)
        Assert.False(tbDeNovo.Rows(0)("vf"))
        ' The exact refusal text is checked, so rewording it breaks this test.
        Assert.Equal("Venda não encontrada.", tbDeNovo.Rows(0)("mensagem"))
    End Sub

    <Fact>
    Public Sub Pedido_recebido_atualiza_itens_estoque_e_status()
        ' Setup: a supplier, a product with no stock, and an order for 4 units with none received,
        ' whose single item goes to store 1 at cost 40 and price 100.
        sql("insert into fornecedor (fantasia) values ('FORN PEDIDO')")
        Dim wn_fornecedor As Integer = codigo("fornecedor")
        Dim wn_produto As Integer = produto(0)
        Dim tbProd As DataTable = sql("select produto.cod_modelocor,modelo_cor.cod_modelo from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where produto.codigo=" & wn_produto)
        Dim wn_modelocor As Integer = tbProd.Rows(0)(0), wn_modelo As Integer = tbProd.Rows(0)(1)
        sql("insert into pedcompra (codigopedido,cod_fornecedor,qtde,recebido,saldo,dtemissao,dtentrega) values ('RECEBE1'," & wn_fornecedor & ",4,0,4,'2031-01-05','2031-01-20')")
        Dim wn_pedido As Integer = codigo("pedcompra")
        sql("insert into pedcompra_item (cod_pedcompra,cod_produto,cod_modelo,cod_modelocor,cod_loja,qtde,recebido,saldo,precocusto,precovenda) values (" & wn_pedido & "," & wn_produto & "," & wn_modelo & "," & wn_modelocor & ",1,4,0,4,40,100)")
        Dim wn_item As Integer = codigo("pedcompra_item")

        ' Builds the three tables the receiving call takes: new prices of 110 and 45 keyed by
        ' colour code, the item with 4 received of 4 ordered, and an NCM keyed by model code.
        Dim tbModelos As New DataTable("receber_modelos")
        tbModelos.Columns.Add("codigo", GetType(Integer)) : tbModelos.Columns.Add("precovenda", GetType(Decimal)) : tbModelos.Columns.Add("precocusto", GetType(Decimal))
        tbModelos.Rows.Add(wn_modelocor, 110, 45)
        Dim tbItens As New DataTable("receber_itens")
        For Each c In {"codigo", "cod_produto", "recebido", "cod_modelo", "qtdepedida"}
            tbItens.Columns.Add(c, GetType(Integer))
        Next
        tbItens.Columns.Add("precocusto_pedido", GetType(Decimal)) : tbItens.Columns.Add("precovenda_pedido", GetType(Decimal))
        tbItens.Rows.Add(wn_item, wn_produto, 4, wn_modelo, 4, 45, 110)
        Dim tbNCM As New DataTable("modelos_ncm")
        tbNCM.Columns.Add("codigo", GetType(Integer)) : tbNCM.Columns.Add("ncm", GetType(String))
        tbNCM.Rows.Add(wn_modelo, "42022100")

        ' After receiving, the order shows 4 received, a balance of 0 and status 3. Stock goes
        ' from 0 to 4, the model's NCM is updated, and one receiving header exists.
        Dim tb As DataTable = WebServiceLocal.recebimento_pedido(1, 1, wn_pedido, 1, "RECEBE1", 123, 180, New Date(2031, 1, 21), tbModelos, tbItens, tbNCM, True, New Date(2031, 1, 22), 0)
        Assert.True(tb.Rows(0)("vf"), tb.Rows(0)("mensagem").ToString)
        Dim tbPed As DataTable = sql("select recebido,saldo,cod_statusrecebe from pedcompra where codigo=" & wn_pedido)
        Assert.Equal(4, CInt(tbPed.Rows(0)("recebido")))
        Assert.Equal(0, CInt(tbPed.Rows(0)("saldo")))
        Assert.Equal(3, CInt(tbPed.Rows(0)("cod_statusrecebe")))
        Assert.Equal(4, CInt(sql("select qtde from estoque where cod_loja=1 and cod_produto=" & wn_produto).Rows(0)(0)))
        Assert.Equal("42022100", sql("select ncm from modelo where codigo=" & wn_modelo).Rows(0)(0))
        Assert.Equal(1, WebServiceLocal.dsCompra_pedcompra_recebecabec_pedcompra(1, wn_pedido).Rows.Count)
    End Sub

    <Fact>
    Public Sub Comparativo_anual_poe_cada_mes_no_seu_indice()
        ' A store of its own with a sale of 1 unit (100) in June 2032 and one of 2 units (200) in
        ' July 2031. Querying month 6 of 2032 puts July 2031 at index 0 and June 2032 at index 11,
        ' so the twelve months end at the given month. Only two rows exist for the store, so
        ' months with no sales get no row.
        Dim wn_loja As Integer = loja()
        venda(New Date(2032, 6, 15), produto(1), 1, 0, wn_loja)
        venda(New Date(2031, 7, 15), produto(1), 2, 0, wn_loja)
        Dim ds As DataSet = WebServiceLocal.dsCR_vendasloja_comparativo_anual(1, 6, 2032, 0, 0, 0, 0)
        Dim tbVendas As DataTable = ds.Tables("vendas")
        Assert.Equal(100D, CDec(tbVendas.Select("cod_loja=" & wn_loja & " and indice=11")(0)("valor")))
        Assert.Equal(200D, CDec(tbVendas.Select("cod_loja=" & wn_loja & " and indice=0")(0)("valor")))
        Assert.Equal(2, tbVendas.Select("cod_loja=" & wn_loja).Length)
    End Sub

    <Fact>
    Public Sub Vendas_por_dia_deixam_de_fora_os_dias_da_semana_desmarcados()
        Dim wn_loja As Integer = loja()
        venda(New Date(2033, 1, 2), produto(1), 1, 0, wn_loja) ' a Sunday
        venda(New Date(2033, 1, 3), produto(1), 1, 0, wn_loja) ' a Monday
        ' The first of the seven day flags is False, and the Sunday sale is the one dropped,
        ' leaving only the Monday row.
        Dim tb As DataTable = WebServiceLocal.dsCR_vendas_dia_semana(1, New Date(2033, 1, 1), New Date(2033, 1, 7), wn_loja, wn_loja, False, True, True, True, True, True, True)
        Assert.Equal(1, tb.Rows.Count)
        Assert.Equal(New Date(2033, 1, 3), CDate(tb.Rows(0)("dtvenda")))
    End Sub

    <Fact>
    Public Sub Quantidades_transferidas_com_uma_transferencia_sem_itens()
        ' Two transfers from store 1 to store 1 in status 3: one with an item of 3 units of a
        ' product costing 40, and one without items.
        Dim wn_produto As Integer = produto(0)
        sql("insert into transferencia (cod_status,cod_lojasaida,cod_lojaentrada) values (3,1,1)")
        Dim wn_com As Integer = codigo("transferencia")
        sql("insert into transferencia_item (cod_transferencia,cod_produto,qtde) values (" & wn_com & "," & wn_produto & ",3)")
        sql("insert into transferencia (cod_status,cod_lojasaida,cod_lojaentrada) values (3,1,1)")
        Dim wn_sem As Integer = codigo("transferencia")
        ' As Transferências' Carregar Quantidades sends them.
        Dim tb As New DataTable("codigos")
        tb.Columns.Add("codigo", GetType(Integer))
        tb.Columns.Add("qtd_transferida", GetType(Integer))
        tb.Columns.Add("valor_transferido", GetType(Single))
        tb.Rows.Add(wn_com, 0, 0)
        tb.Rows.Add(wn_sem, 0, 0)
        ' The rows come back in the order sent. The first gets 3 units and 3 × 40 = 120; the
        ' transfer without items gets 0.
        tb = WebServiceLocal.frmTransferenciaQuantidadeTransferida(1, tb)
        Assert.Equal(3, CInt(tb.Rows(0)("qtd_transferida")))
        Assert.Equal(120D, CDec(tb.Rows(0)("valor_transferido")))
        Assert.Equal(0, CInt(tb.Rows(1)("qtd_transferida")))
    End Sub

    <Fact>
    Public Sub Nota_repetida_do_mesmo_fornecedor_e_apontada()
        ' Ticks mod 100000000 give each run a different note number, so rows from earlier runs do
        ' not interfere.
        Dim wc_nota As String = "NF-" & Now.Ticks Mod 100000000
        sql("insert into cp_nota (chavecnpj,nota,chaveacesso) values (77,'" & wc_nota & "','')")
        Dim wn_nota As Integer = codigo("cp_nota")
        ' Excluding code 0 finds the note as a duplicate for supplier 77. Excluding the note's own
        ' code does not, and supplier 78 with the same number does not either.
        Assert.True(WebServiceLocal.dsPagar_DuplicidadeNF(1, 77, wc_nota, 0, ""))
        Assert.False(WebServiceLocal.dsPagar_DuplicidadeNF(1, 77, wc_nota, wn_nota, ""))
        Assert.False(WebServiceLocal.dsPagar_DuplicidadeNF(1, 78, wc_nota, 0, ""))
    End Sub

    <Fact>
    Public Sub Numero_de_pedido_novo_segue_o_maior_e_existente_e_reconhecido()
        sql("insert into fornecedor (fantasia) values ('FORN PEDIDO')")
        ' ordem_codigo 9000 must push the next order number above 9000, while existence is checked
        ' by the codigopedido text.
        sql("insert into pedcompra (codigopedido,ordem_codigo,cod_fornecedor) values ('PED-9000',9000," & codigo("fornecedor") & ")")
        Assert.True(CInt(WebServiceLocal.novo_numero_pedido(1)) > 9000)
        Assert.True(WebServiceLocal.verifica_pedido_existe(1, "PED-9000"))
        Assert.False(WebServiceLocal.verifica_pedido_existe(1, "PED-9001"))
    End Sub

    <Fact>
    Public Sub DRE_configurado_traz_as_linhas_do_sistema_e_as_vendas_do_mes()
        ' Configured once, as Velmerex's DRE button refuses a second run, and as the DRE screen tests do: a second run
        ' doubles the report's lines, and the screen tests that follow read an empty one.
        If CInt(sql("select count(*) from cp_subgrupo where iddre='8'").Rows(0)(0)) = 0 Then Assert.True(WebServiceLocal.dsDRE_configurar(1).Rows(0)("vf"))
        Dim dsInicio As DataSet = WebServiceLocal.dsDRE_carregar_iniciais(1)
        ' The initial load must contain a subgroup with idDRE 1 and at least one subgroup flagged
        ' as goods.
        Assert.True(dsInicio.Tables("subgrupos").Select("idDRE=1").Length > 0)
        Assert.True(dsInicio.Tables("subgrupos").Select("mercadoria=true").Length > 0)

        Dim wn_loja As Integer = loja()
        ' A February 2034 sale of 3 units gives net sales of 3 × 100 = 300 and a cost of 3 × 40
        ' shown as −120.
        venda(New Date(2034, 2, 10), produto(1), 3, 0, wn_loja)
        Dim ds As DataSet = WebServiceLocal.dsDRE_carregar_valores(1, New Date(2034, 1, 1), New Date(2034, 12, 31), wn_loja, 0, 0)
        Assert.Equal(300D, CDec(ds.Tables("vendas").Select("mes=2")(0)("valorliquido")))
        Assert.Equal(-120D, CDec(ds.Tables("custo").Select("mes=2")(0)("valorcusto")))
    End Sub

    <Fact>
    Public Sub Consultas_rodam_no_esquema_sem_erro()
        ' Calls each query once with fixed arguments and checks only that it runs without error
        ' and returns tables with columns; no values are compared.
        Dim d1 As Date = New Date(2031, 1, 1), d2 As Date = New Date(2031, 12, 31)
        Dim tbL As DataTable = lista(1)
        Dim tabelas As New List(Of Object) From {
            WebServiceLocal.dsCadastros_loja_resumo_todas(1), WebServiceLocal.CB_QtdSMSEnviado(1), WebServiceLocal.CDESC_ConsultaGerencial(1, d1, d2, 0, 2),
            WebServiceLocal.CDESC_GerarCupom(1, 1, 1, 1, 1, "01", 1, 1, True, 1, 1, 1, 1, 1, d1, d2, 1, d1, d2, 1, 1, d1, d2, 1, d1, d2),
            WebServiceLocal.dsCR_horario_pico(1, d1, d2, 0), WebServiceLocal.dsCR_melhores_modelos_todos_filtros(1, 10, d1, d2, 0, 0, 1, 1),
            WebServiceLocal.dsCR_Estoque_Geral_CompletoNovo(1, True, 0, 0, tbL), WebServiceLocal.dsCR_Estoque_Movimentacao_Marca(1, False, 1, 1, d1),
            WebServiceLocal.dsCR_EstoquePassadoTeoricoPadraoModelo(1, 0, 0), WebServiceLocal.dsCR_EstoquePassadoTeorico_Custo(1, d1, 1, 0, 2),
            WebServiceLocal.dsCR_agrupado_vendedor_marca_tipo_grupo_categoria(1, d1, d2, 0, 0, "V", tbL, "T", lista(), "T", 0, lista(), True, d1),
            WebServiceLocal.dsComissoesPremiosEvolucao(1, d1, d2, 1, 1, False), WebServiceLocal.dsCaixa_pedido_loja_aberto(1, d1, d2, 1),
            WebServiceLocal.dsConsultas_Evrovia(1, d1, d2, d1.AddYears(-1), d2.AddYears(-1), tbL), WebServiceLocal.dsConsultas_EvolucaoEstoqueVendasSemestral(1, 6, 2031, 1, 0, 0, 0, 0),
            WebServiceLocal.dsConsultas_Garroria(1, d1, d2), WebServiceLocal.dsFinanceiro_consulta_conciliacao(1, d1, d2, 3, 2),
            WebServiceLocal.dsFinanceiro_previsao_pedidos(1, d1, d2, True, d1, d2, 0), WebServiceLocal.dsPagar_despesas_acumuladas_centro_varios_fornecedor(1, d1, d2, 2, tbL),
            WebServiceLocal.dsEstoque_exportar_estoque3(1, 0, "and (estoque.cod_loja=1)"), WebServiceLocal.dsInventario_sortido_produtos(1, 1, 1),
            WebServiceLocal.dsGerencialVendasAnaliseGrafica_lista(1, 2, 0, 4, d1, d2, tbL)}
        For i As Integer = 0 To tabelas.Count - 1
            ' Results are a mix of DataSet and DataTable, so each is turned into a sequence of
            ' tables. The index in the message is the query's position in the list above.
            Dim wl_tabelas As IEnumerable(Of DataTable) = If(TypeOf tabelas(i) Is DataSet, CType(tabelas(i), DataSet).Tables.Cast(Of DataTable)(), {CType(tabelas(i), DataTable)})
            Assert.True(wl_tabelas.Count > 0, "consulta " & i & " sem tabelas")
            For Each tb As DataTable In wl_tabelas
                Assert.True(tb.Columns.Count > 0, "consulta " & i & " (" & tb.TableName & ") falhou")
            Next
        Next
    End Sub

    <Fact>
    Public Sub Textos_recortados_como_o_erro_de_restricao_precisa()
        ' Returns the text between the two markers, and "" when the markers are absent.
        Assert.Equal("VENDEDOR_LOJA_RE", RotinasTexto.conteudo_linha_entretexto("The DELETE statement conflicted with NVRI_VENDEDOR_LOJA_RE_NVRF.", "NVRI_", "_NVRF"))
        Assert.Equal("", RotinasTexto.conteudo_linha_entretexto("sem restricao", "NVRI_", "_NVRF"))
        Assert.True(RotinasTexto.verificar_texto_existe_string("0123456789", "7"))
        ' bloco_da_linha gives the nth word-block: block 1 of "RUA  DAS FLORES" is "RUA" despite
        ' the double space, and block 4 of a three-word line is "".
        Assert.Equal("RUA", RotinasTexto.bloco_da_linha("RUA  DAS FLORES", 1))
        Assert.Equal("", RotinasTexto.bloco_da_linha("RUA DAS FLORES", 4))
        ' With True, accents are removed and "&" becomes "E".
        Assert.Equal("CAFE E ACUCAR", RotinasTexto.acentos("CAFÉ & AÇÚCAR", True))
        ' antestexto keeps what comes before the separator and apostexto what comes after it.
        Assert.Equal("123", RotinasTexto.conteudo_linha_antestexto("123;4", ";", False))
        Assert.Equal("4", RotinasTexto.conteudo_linha_apostexto("123;4", ";"))
    End Sub

End Class
