' Purchasing, staff, provisions, supplier defects and store credit, each from its ribbon item or screen.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Each test builds its rows with time-stamped names, then drives a screen through pela_ribbon or
''' opens it directly, and checks the tables afterwards.
''' </summary>
Public Class ComprasFuncionariosTests
    Inherits TesteRibbon

    Private Function unico() As String
        ' Nine digits of the time down to the millisecond. Tests use all of them, or the last
        ' eight, so names, CNPJs and keys differ from those of earlier runs.
        Return Format(Now, "HHmmssfff")
    End Function

    Private Function ultimo(wc_tabela As String) As Integer
        ' Relies on the row just inserted having the highest codigo in its table.
        Return consulta("select max(codigo) as c from " & wc_tabela).Rows(0)("c")
    End Function

    ' A model of its own brand with two colours and two sizes; returns the model, the products in wl_produtos.
    Private Function modelo_duas_cores(wc_nome As String, wl_produtos As List(Of Integer)) As Integer
        ' The brand and the model share wc_nome; the model takes group, gender and category 1.
        consulta("insert into marca (descricao) values ('" & wc_nome & "')")
        consulta("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria, ativo) values ('" & wc_nome & "', " & ultimo("marca") & ", 1, 1, 1, 1)")
        Dim wn_modelo As Integer = ultimo("modelo")
        consulta("insert into tamanho (descricao, ordem) values ('T1" & wc_nome & "', '1')")
        consulta("insert into tamanho (descricao, ordem) values ('T2" & wc_nome & "', '2')")
        ' wl_produtos receives PRETO T1, PRETO T2, BRANCO T1 and BRANCO T2 in that order, and the
        ' tests index it by position.
        For Each wc_cor As String In {"PRETO", "BRANCO"}
            consulta("insert into modelo_cor (cod_modelo, cor_aux, precocusto, precovenda) values (" & wn_modelo & ", '" & wc_cor & "', 40, 100)")
            For Each wn_t As Integer In {1, 0}
                ' T2 was inserted last, so its code minus 1 is T1 while the two size rows have
                ' consecutive codes. ultimo("modelo_cor") is the colour inserted just above.
                consulta("insert into produto (cod_modelocor, cod_tamanho) values (" & ultimo("modelo_cor") & ", " & (ultimo("tamanho") - wn_t) & ")")
                wl_produtos.Add(ultimo("produto"))
            Next
        Next
        Return wn_modelo
    End Function

#Region "Compras"
    ' Reconciled with Lançar Contas a Pagar on, the note's bill goes to payables with one instalment per duplicate and the order is received in full.
    <Fact>
    Public Sub Conciliacao_com_contas_a_pagar_lanca_a_conta_e_fecha_o_recebimento()
        Dim wc As String = unico()
        ' The supplier's address CNPJ is C plus the stamp and the store's is D plus the stamp;
        ' they match the note's cnpj and cnpjdestino inserted below.
        consulta("insert into fornecedor (fantasia) values ('FORN " & wc & "')")
        Dim wn_fornecedor As Integer = ultimo("fornecedor")
        consulta("insert into fornecedor_endereco (cod_fornecedor, cnpj) values (" & wn_fornecedor & ", 'C" & wc & "')")
        consulta("insert into loja (fantasia, cnpj, ativo) values ('LJ" & wc & "', 'D" & wc & "', 1)")
        Dim wn_loja As Integer = ultimo("loja")
        consulta("insert into cp_ccusto (descricao, cod_loja) values ('CC" & wc & "', " & wn_loja & ")")
        ' The payables group's ordem is one past the highest, and its subgroup is marked as
        ' mercadoria.
        consulta("insert into cp_grupo (descricao, ativo, ordem) values ('A" & wc & "', 1, (select isnull(max(ordem),0)+1 from cp_grupo))")
        consulta("insert into cp_subgrupo (descricao, cod_grupo, mercadoria, ativo) values ('MERCADORIAS', " & ultimo("cp_grupo") & ", 1, 1)")
        Dim wl_produtos As New List(Of Integer)
        Dim wn_modelo As Integer = modelo_duas_cores("CONC" & wc, wl_produtos)
        Dim wc_hoje As String = "'" & Format(Today, "yyyy-MM-dd") & "'"
        ' An order of 10 pieces with reception status 1; its only item is product 0 at cost 50,
        ' none received yet.
        consulta("insert into pedcompra (codigopedido, cod_fornecedor, cod_status, cod_statusrecebe, dtemissao, dtentrega, qtde, saldo, cod_formapagto) values ('P" & Right(wc, 8) & "', " & wn_fornecedor & ", 1, 1, " & wc_hoje & ", " & wc_hoje & ", 10, 10, 0)")
        Dim wn_pedido As Integer = ultimo("pedcompra")
        consulta("insert into pedcompra_item (cod_pedcompra, cod_loja, cod_produto, cod_modelo, precocusto, precocustobruto, precovenda, qtde, recebido, saldo, conciliadoxml) values (" & wn_pedido & ", " & wn_loja & ", " & wl_produtos(0) & ", " & wn_modelo & ", 50, 50, 120, 10, 0, 10, 0)")
        ' The note is worth 500: one product line of 10 at 50, and two duplicates of 250 due in 30
        ' and 60 days.
        consulta("insert into repositorio_nfe (chaveacessonfe, cnpj, cnpjdestino, cod_status, emissaonf, numeronf, serienf, valornf) values ('CH" & wc & "', 'C" & wc & "', 'D" & wc & "', 1, " & wc_hoje & ", 4321, '1', 500)")
        Dim wn_nota As Integer = ultimo("repositorio_nfe")
        consulta("insert into repositorio_nfe_prod (cod_cabec, xprod, cprod, cean, ncm, qcom, vuncom) values (" & wn_nota & ", 'SAPATO', 'S1', '', '64039990', 10, 50)")
        For n = 1 To 2
            consulta("insert into repositorio_nfe_dup (cod_cabec, ndup, dvenc, vdup) values (" & wn_nota & ", '00" & n & "', '" & Format(Today.AddDays(30 * n), "yyyy-MM-dd") & "', 250)")
        Next
        ' As frmCompraXML hands the note over.
        With VariaveisPublicas.stRepositorioXML
            .codigo = wn_nota : .emissao = Today : .codigolojadestino = wn_loja : .fantasialojadestino = "LJ" & wc
            .codigofornecedor = wn_fornecedor : .codigofornecedorendereco = wn_fornecedor : .fantasiafornecedor = "FORN " & wc
            .cnpjfornecedor = "C" & wc : .numeronf = "4321" : .chaveacesso = "CH" & wc
        End With
        Using tm As New Timer With {.Interval = 100}, frm As New frmCompraXML_Conciliar
            ' Every 100 ms the timer answers Sim to confirmations, adds wc_mensagem_corpo to
            ' wl_mensagens for each message and presses Ok. Any message therefore makes the first
            ' assertion fail.
            AddHandler tm.Tick, Sub()
                                    Application.OpenForms.OfType(Of frmConfirma).ToList().ForEach(Sub(c) c.cmdSim.PerformClick())
                                    For Each m As frmMensagem In Application.OpenForms.OfType(Of frmMensagem).ToList()
                                        wl_mensagens.Add(wc_mensagem_corpo)
                                        m.cmdOk.PerformClick()
                                    Next
                                End Sub
            tm.Start()
            frm.Show()
            ' With Lançar Contas a Pagar on, saving also writes the payable and its instalments;
            ' lblObsConta's text is what cp_nota.obs is checked against.
            frm.optLancarContasPagar.EditValue = True
            frm.lblObsConta.Text = "OBS " & wc
            ' Row 0 of GridView4 is focused before the Conciliar button, found by caption in
            ' GroupControl2, is pressed; cmSalvar then saves.
            frm.GridView4.FocusedRowHandle = 0
            botao(frm.GroupControl2, "Conciliar").PerformClick()
            frm.cmSalvar.PerformClick()
        End Using
        Assert.True(wl_mensagens.Count = 0, String.Join(vbLf, wl_mensagens))
        Dim tbNota As DataTable = consulta("select * from cp_nota where chaveacesso='CH" & wc & "'")
        ' Expects one cp_nota of 500, two open titles of 250 (status 1), one link to the order,
        ' and the order's reception status moved from 1 to 3.
        Assert.Equal(1, tbNota.Rows.Count)
        Assert.Equal("OBS " & wc, tbNota.Rows(0)("obs"))
        Assert.Equal(500D, CDec(tbNota.Rows(0)("vlliquido")))
        Assert.Equal(2, consulta("select count(*) as n from cp_titulo where cod_status=1 and vloriginal=250 and cod_nota=" & tbNota.Rows(0)("codigo")).Rows(0)("n"))
        Assert.Equal(1, consulta("select count(*) as n from cp_notapedido where cod_pedido=" & wn_pedido).Rows(0)("n"))
        Assert.Equal(3, consulta("select cod_statusrecebe from pedcompra where codigo=" & wn_pedido).Rows(0)(0))
    End Sub

    ' Agrupar: one row per model, each size with the pieces of all its colours (3+4 and 5+2 pieces, 14 in all).
    <Fact>
    Public Sub Faltas_agrupado_da_uma_linha_por_modelo()
        Dim wl_produtos As New List(Of Integer)
        Dim wn_modelo As Integer = modelo_duas_cores("FALTA" & unico(), wl_produtos)
        ' The quantities follow wl_produtos' order: PRETO T1 3, PRETO T2 5, BRANCO T1 4, BRANCO T2
        ' 2. T1 therefore sums 7, T2 sums 7, and the row holds 14.
        Dim wn_qtd() As Integer = {3, 5, 4, 2}
        For i = 0 To 3
            consulta("insert into estoque (cod_loja, cod_produto, cod_modelo, qtde) values (1, " & wl_produtos(i) & ", " & wn_modelo & ", " & wn_qtd(i) & ")")
        Next
        ' Every store is set active before the report runs.
        consulta("update loja set ativo=1")
        Dim tb As DataTable = Nothing
        pela_ribbon("BarButtonItem212", Sub(f)
                                            If TypeOf f Is frmModelos Then
                                                ' The model list is filtered to this model before
                                                ' cmdFaltas; the frmProdutoFaltasOpcoes branch below
                                                ' answers the options form.
                                                CType(f, frmModelos).filtrar_codigo_produto(wn_modelo)
                                                CType(f, frmModelos).cmdFaltas.PerformClick()
                                                ' The report's table is copied before its preview
                                                ' form, found by its caption, is disposed.
                                                tb = CType(f, frmModelos).DsImpressao.relatorio_faltas.Copy()
                                                Application.OpenForms.Cast(Of Form).First(Function(p) p.Text = "rptRelatorioFaltas").Dispose()
                                            ElseIf TypeOf f Is frmProdutoFaltasOpcoes Then
                                                ' Option 2 in both groups selects the grouped
                                                ' layout, one row per model.
                                                CType(f, frmProdutoFaltasOpcoes).optDetalhado.EditValue = 2
                                                CType(f, frmProdutoFaltasOpcoes).optorienta.EditValue = 2
                                                CType(f, frmProdutoFaltasOpcoes).cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        ' tb stays Nothing if the report never ran, and the screen messages then explain why.
        Assert.True(tb IsNot Nothing, String.Join(vbLf, wl_mensagens))
        Assert.Equal(1, tb.Rows.Count)
        ' e1 and e2 hold 7 each and e3 holds 14, their sum.
        Assert.Equal({7, 7, 14}, {tb.Rows(0)("e1"), tb.Rows(0)("e2"), tb.Rows(0)("e3")}.Select(Function(v) CInt(v)).ToArray())
    End Sub

    ' Every column of Compras Detalhado shows a field of its query, and the quantity-weighted markup is summed.
    <Fact>
    Public Sub Compras_detalhado_mostra_todas_as_colunas_e_o_markup()
        Dim wc As String = unico()
        Dim wl_produtos As New List(Of Integer)
        Dim wn_modelo As Integer = modelo_duas_cores("CD" & wc, wl_produtos)
        consulta("insert into fornecedor (fantasia) values ('FORN CD" & wc & "')")
        ' One order for this model's products, with buyer and payment form 0.
        consulta("insert into pedcompra (codigopedido, cod_fornecedor, dtemissao, dtentrega, cod_formapagto, cod_comprador) values ('C" & Right(wc, 8) & "', " & ultimo("fornecedor") & ", '" & Format(Today, "yyyy-MM-dd") & "', '" & Format(Today, "yyyy-MM-dd") & "', 0, 0)")
        ' Each array is product index, quantity, cost and sale price: PRETO T1 is 2 at 40/100 and
        ' BRANCO T1 is 6 at 50/100.
        For Each wo() As Integer In {New Integer() {0, 2, 40, 100}, New Integer() {2, 6, 50, 100}}
            consulta("insert into pedcompra_item (cod_pedcompra, cod_loja, cod_produto, cod_modelo, qtde, precocusto, precovenda) values (" & ultimo("pedcompra") & ", 1, " & wl_produtos(wo(0)) & ", " & wn_modelo & ", " & wo(1) & ", " & wo(2) & ", " & wo(3) & ")")
        Next
        Dim wl_soltas As New List(Of String)
        Dim wo_markup As Object = Nothing
        Dim wc_opcoes As String = ""
        pela_ribbon("BarButtonItem319", Sub(f)
                                            ' The callback casts every form it is given, so it
                                            ' expects only frmCR_Compras_Detalhado.
                                            Dim frm = CType(f, frmCR_Compras_Detalhado)
                                            frm.RadioGroup1.EditValue = 1
                                            ' The grid is filtered by the brand just created, so
                                            ' only these two items are listed.
                                            frm.LookUpEdit1.EditValue = ultimo("marca")
                                            frm.SimpleButton5.PerformClick()
                                            Dim tb As DataTable = frm.RecebimentodetalhadoBindingSource.DataSource
                                            ' A bound column whose FieldName is missing from the
                                            ' grid's DataTable is collected by name; the test
                                            ' needs none.
                                            wl_soltas = frm.GridView1.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn).Where(Function(c) Not c.IsUnbound AndAlso Not tb.Columns.Contains(c.FieldName)).Select(Function(c) c.Name).ToList()
                                            ' The markup summary works out to 800 over 380, about
                                            ' 2.105, and is asserted as 2.11.
                                            wo_markup = frm.GridView1.Columns("markup").SummaryItem.SummaryValue
                                            wc_opcoes = String.Join("/", frm.optData.Properties.Items.Cast(Of DevExpress.XtraEditors.Controls.RadioGroupItem).Select(Function(i) i.Description))
                                        End Sub)
        Assert.True(wl_soltas.Count = 0, String.Join(";", wl_soltas) & String.Join(vbLf, wl_mensagens))
        ' (2 x 100 + 6 x 100) / (2 x 40 + 6 x 50)
        Assert.Equal(2.11D, CDec(wo_markup))
        ' The date choice offers exactly Emissão and Entrega, in that order.
        Assert.Equal("Emissão/Entrega", wc_opcoes)
    End Sub
#End Region

#Region "Funcionários, provisões e defeitos"
    ' An employee with a seller is reopened by Atualizar Cadastro, shows the seller and is saved.
    <Fact>
    Public Sub Funcionario_reaberto_mostra_o_vendedor_e_salva()
        Dim wc As String = unico()
        consulta("insert into vendedor (descricao, cod_loja, ativo) values ('V" & Right(wc, 8) & "', 1, 1)")
        ' A schedule row is added only if func_horario is empty, and the newest one is used. The
        ' insert below also needs a func_funcao row with vendedor=1 and takes the first such row's
        ' code.
        If consulta("select count(*) as n from func_horario").Rows(0)("n") = 0 Then consulta("insert into func_horario (descricao) values ('COMERCIAL')")
        ' The seller function ships as a start row (no screen writes func_funcao.vendedor).
        consulta("insert into func_cadastro (nome, cod_funcao, cod_vendedor, cod_lojatrabalho, cod_lojaregistro, cod_horario, cod_status, cod_tipo, salario) values ('FUNC " & wc & "', " & consulta("select codigo from func_funcao where vendedor=1").Rows(0)(0) & ", " & ultimo("vendedor") & ", 1, 1, " & ultimo("func_horario") & ", 1, 1, 1500)")
        Dim wn_func As Integer = ultimo("func_cadastro")
        Dim wc_vendedor As String = Nothing
        pela_ribbon("BarButtonItem201", Sub(f)
                                            If TypeOf f Is frmCadastroFuncionarios Then
                                                Dim frm = CType(f, frmCadastroFuncionarios)
                                                ' Status 2 and the exact name find the employee. Row
                                                ' 0 is focused, and cmdAlterar opens the record form
                                                ' handled in the next branch.
                                                frm.radioStatus.EditValue = 2
                                                frm.txtNome.Text = "FUNC " & wc
                                                frm.SimpleButton5.PerformClick()
                                                frm.GridView1.FocusedRowHandle = 0
                                                frm.cmdAlterar.PerformClick()
                                            ElseIf TypeOf f Is frmFichaFuncionario Then
                                                Dim frm = CType(f, frmFichaFuncionario)
                                                ' lblVendedor is read before anything changes, so
                                                ' the assertion checks the seller shown on
                                                ' reopening.
                                                wc_vendedor = frm.lblVendedor.Text
                                                frm.TextEdit1.Text = "FUNC " & wc & " ALTERADO"
                                                ' WriteValue pushes the new name into the bound row
                                                ' now, as leaving the editor would, so cmdSalvar
                                                ' saves it.
                                                frm.TextEdit1.DataBindings(0).WriteValue()
                                                frm.cmdSalvar.PerformClick()
                                            End If
                                        End Sub)
        Assert.True(wc_vendedor IsNot Nothing, String.Join(vbLf, wl_mensagens))
        Assert.Equal("V" & Right(wc, 8), wc_vendedor)
        Assert.Equal("FUNC " & wc & " ALTERADO", consulta("select nome from func_cadastro where codigo=" & wn_func).Rows(0)(0))
    End Sub

    ' Excluir takes the provision with its instalments.
    <Fact>
    Public Sub Provisao_excluida_leva_as_parcelas()
        Dim wc As String = unico()
        ' Cost centre, group and subgroup for the provision; the newest of each is used.
        consulta("insert into cp_ccusto (descricao, cod_loja) values ('CC" & wc & "', 1)")
        consulta("insert into cp_grupo (descricao, ativo, ordem) values ('G" & wc & "', 1, (select isnull(max(ordem),0)+1 from cp_grupo))")
        consulta("insert into cp_subgrupo (descricao, cod_grupo, ativo) values ('S" & wc & "', " & ultimo("cp_grupo") & ", 1)")
        ' Three instalments of 100 make the provision's 300; cp_provisaodet.cod_nota holds the
        ' provision's code.
        consulta("insert into cp_provisaocab (cod_ccusto, cod_grupo, cod_subgrupo, dtlanca, obs, qtdparcelas, vlliquido, tipodc) values (" & ultimo("cp_ccusto") & ", " & ultimo("cp_grupo") & ", " & ultimo("cp_subgrupo") & ", '" & Format(Today, "yyyy-MM-dd") & "', 'PROV " & wc & "', 3, 300, 'D')")
        Dim wn_prov As Integer = ultimo("cp_provisaocab")
        For n = 1 To 3
            consulta("insert into cp_provisaodet (cod_nota, nparcela, dtvencimento, vloriginal) values (" & wn_prov & ", " & n & ", '" & Format(Today.AddMonths(n), "yyyy-MM-dd") & "', 100)")
        Next
        pela_ribbon("BarButtonItem77", Sub(f)
                                           Dim frm = CType(f, frmProvisoes)
                                           ' The callback casts every form to frmProvisoes, loads
                                           ' the provision and deletes it.
                                           frm.carrega_lancamento(wn_prov)
                                           frm.cmdExcluirLancamento.PerformClick()
                                       End Sub)
        ' Both the header and all three instalments must be gone.
        Assert.Equal(0, consulta("select count(*) as n from cp_provisaocab where codigo=" & wn_prov).Rows(0)("n"))
        Assert.Equal(0, consulta("select count(*) as n from cp_provisaodet where cod_nota=" & wn_prov).Rows(0)("n"))
    End Sub

    ' The shipment split off by Desmembrar keeps the supplier's CNPJ key.
    <Fact>
    Public Sub Envio_desmembrado_guarda_a_chave_do_fornecedor()
        Dim wc As String = unico()
        Dim wl_produtos As New List(Of Integer)
        modelo_duas_cores("DEF" & wc, wl_produtos)
        consulta("insert into fornecedor (fantasia) values ('FORN DEF" & wc & "')")
        Dim wn_fornecedor As Integer = ultimo("fornecedor")
        consulta("insert into fornecedor_endereco (cod_fornecedor, cnpj) values (" & wn_fornecedor & ", 'E" & wc & "')")
        ' The new address's key is taken as the highest chave, and the shipment stores it in
        ' chavecnpjfornecedor.
        Dim wn_chave As Integer = consulta("select max(chave) as c from fornecedor_endereco").Rows(0)("c")
        ' A shipment of 2 pairs, with one item of product 0 in quantity 2.
        consulta("insert into defeito_agrupado (dtemissao, usuario_emissao, cod_status, cod_fornecedor, qtde_pares, chavecnpjfornecedor, cod_lojaemissao) values ('" & Format(Today, "yyyy-MM-dd") & "', 1, 1, " & wn_fornecedor & ", 2, " & wn_chave & ", 1)")
        Dim wn_envio As Integer = ultimo("defeito_agrupado")
        consulta("insert into defeito_agrupado_item (cod_defeito, cod_produto, qtde) values (" & wn_envio & ", " & wl_produtos(0) & ", 2)")
        pela_ribbon("BarButtonItem37", Sub(f)
                                           If TypeOf f Is frmDefeitosFornecedor Then
                                               CType(f, frmDefeitosFornecedor).filtrar_defeitos(wn_envio)
                                               CType(f, frmDefeitosFornecedor).cmdDesmembrar.PerformClick()
                                           ElseIf TypeOf f Is frmDefeitoDesmembrar Then
                                               Dim tb As DataTable = CType(f, frmDefeitoDesmembrar).DefeitoagrupadoincluirBindingSource.DataSource
                                               ' Marking row 0 picks the single item to move into a
                                               ' new shipment; navSalvar is clicked through clicar.
                                               tb.Rows(0)("marcar") = True
                                               clicar(f, CType(f, frmDefeitoDesmembrar).navSalvar)
                                           End If
                                       End Sub)
        ' The split-off shipment is this supplier's only row other than the first one, and it must
        ' carry the same address key.
        Dim tbNovo As DataTable = consulta("select chavecnpjfornecedor from defeito_agrupado where cod_fornecedor=" & wn_fornecedor & " and codigo<>" & wn_envio)
        Assert.True(tbNovo.Rows.Count = 1, String.Join(vbLf, wl_mensagens))
        Assert.Equal(wn_chave, CInt(tbNovo.Rows(0)(0)))
    End Sub
#End Region

#Region "Crediário"
    ' Liberar Multa e Juros brings the instalment 10 days late back to its value on screen at once.
    <Fact>
    Public Sub Multa_e_juros_liberados_aparecem_na_hora()
        Dim wc As String = unico()
        ' A fine of 2 with 0 grace days and counting from day 0, so a late instalment carries a
        ' fine.
        consulta("update cred_parametros set vlmulta=2, vldiasmulta=0, vliniciocontagem=0")
        consulta("insert into clientes (nome, cpf, codpessoa, cod_lojacadastro, exclusaolgpd) values ('CRED " & wc & "', '" & wc & "', 1, 1, 0)")
        Dim wn_cli As Integer = ultimo("clientes")
        ' A contract of 110 with one instalment of 110, due 10 days ago, with neither fine nor
        ' interest released.
        consulta("insert into cred_contrato (codcli, codloja, codplano, codstatus, codusuario, dtemissao, ncontrato, qtdparcelas, tipoacordo, vlcompra, vlentrada, vljuros, vlsaldo, vltac, vltotal) values (" &
                 wn_cli & ", 1, 1, 2, 1, '" & Format(Today.AddDays(-40), "yyyy-MM-dd") & "', '" & wn_cli & "-1', 1, 0, 110, 0, 0, 110, 0, 110)")
        consulta("insert into cred_parcela (codcontrato, codstatus, descrparcela, dtvencimento, nparcela, tipoentrada, valor, vlpago, liberamulta, liberajuros) values (" &
                 ultimo("cred_contrato") & ", 1, '1/1', '" & Format(Today.AddDays(-10), "yyyy-MM-dd") & "', 1, 0, 110, 0, 0, 0)")
        Dim wo_antes As Object = Nothing, wo_depois As Object = Nothing
        pela_ribbon("BarButtonItem45", Sub(f)
                                           ' Select Case True picks the branch by the type of the
                                           ' form handed to the callback.
                                           Select Case True
                                               Case TypeOf f Is frmClientesCrediario
                                                   CType(f, frmClientesCrediario).busca_clienteCODIGO(wn_cli)
                                                   CType(f, frmClientesCrediario).cmdEditarContratos.PerformClick()
                                               Case TypeOf f Is frmCredContratosCliente
                                                   Dim frm = CType(f, frmCredContratosCliente)
                                                   frm.GridView2.FocusedRowHandle = 0
                                                   ' The corrected value is read before and right after
                                                   ' cmdBarItem7, which opens the release form handled
                                                   ' below. The second read shows whether the grid
                                                   ' refreshed at once.
                                                   wo_antes = frm.GridView2.GetRowCellValue(0, "valorcorrigido")
                                                   frm.cmdBarItem7.PerformClick()
                                                   wo_depois = frm.GridView2.GetRowCellValue(0, "valorcorrigido")
                                               Case TypeOf f Is frmCredLiberarMultaJuros
                                                   ' Value 1 in both options releases both the fine and
                                                   ' the interest.
                                                   CType(f, frmCredLiberarMultaJuros).optMulta.EditValue = 1
                                                   CType(f, frmCredLiberarMultaJuros).optJuros.EditValue = 1
                                                   CType(f, frmCredLiberarMultaJuros).cmdConfirma.PerformClick()
                                           End Select
                                       End Sub)
        Assert.True(wo_antes IsNot Nothing, String.Join(vbLf, wl_mensagens))
        ' 112.2 is 110 plus the 2% fine of 2.2; once both are released, the instalment is back to
        ' 110.
        Assert.Equal(112.2D, CDec(wo_antes))
        Assert.Equal(110D, CDec(wo_depois))
    End Sub
#End Region

End Class
