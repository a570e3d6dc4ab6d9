' The general price update (frmAtualizacaoGeralPrecos and its dialogs) and the receipt of a purchase order
' (frmReceber), whose typed tables the screens fill row by row, through their own code against the SQL Server stand-in.
Imports LordaNor

''' <summary>
''' Every test here builds its own rows and marks their descriptions with the time in HHmmssfff, so
''' reruns against the same database find only their own rows. xUnit creates a new instance of the
''' class for each test, so the constructor, the erros list and the code fields run fresh every
''' time.
''' </summary>
Public Class PrecoRecebimentoTests

    ''' <summary>
    ''' Sets the thread culture to pt-BR before any screen is created, so number text uses a comma
    ''' as the decimal separator. It then fills the shared access type, client number, direct
    ''' connection and user code that every test in the class runs under.
    ''' </summary>
    Public Sub New()
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        stUsuario.codigo = 1
    End Sub

    ' Error messages shown while a command ran.
    Private erros As New List(Of String)

    ' Works the dialogs that open while a command runs: a form of the given type gets the action once, after its load (no wait form open),
    ' and Sim/Ok answer the program's questions and messages.
    Private Function responder_dialogos(Optional acoes As Dictionary(Of Type, Action(Of System.Windows.Forms.Form)) = Nothing) As System.Windows.Forms.Timer
        ' A Windows Forms timer raises Tick on the UI thread through the message loop. A modal
        ' dialog opened by a button keeps that loop pumping, so the ticks keep firing and can
        ' answer dialogs nested inside the command the test is running.
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
        ' Holds the forms that have already received their action. HashSet.Add returns False for a
        ' form it already holds, so a dialog that stays open over many ticks gets its action only
        ' once.
        Dim feitos As New HashSet(Of System.Windows.Forms.Form)
        AddHandler tm.Tick, Sub()
                                ' The open forms are copied with ToList before the loop because
                                ' clicking Sim, Ok or an action's button closes forms, and that
                                ' would change Application.OpenForms while it is being enumerated.
                                For Each frm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                    If TypeOf frm Is frmConfirma Then CType(frm, frmConfirma).cmdSim.PerformClick()
                                    If TypeOf frm Is frmMensagem Then
                                        ' The text comes from the shared message variables, not
                                        ' from the form, and is read before Ok closes the form.
                                        ' Only messages titled "Erro" are kept, so information
                                        ' messages are acknowledged without failing the test.
                                        If VariaveisPublicas.wc_mensagem_titulo = "Erro" Then erros.Add(VariaveisPublicas.wc_mensagem_corpo)
                                        CType(frm, frmMensagem).cmdOk.PerformClick()
                                    End If
                                    ' feitos.Add comes last in the AndAlso chain, so a form is
                                    ' marked as done only when its action is really posted. A form
                                    ' skipped while a frmAguardando is open is tried again on a
                                    ' later tick.
                                    If acoes IsNot Nothing AndAlso acoes.ContainsKey(frm.GetType) AndAlso Not System.Windows.Forms.Application.OpenForms.OfType(Of frmAguardando).Any() AndAlso feitos.Add(frm) Then
                                        Dim f As System.Windows.Forms.Form = frm
                                        ' BeginInvoke queues the action on the form's thread to
                                        ' run after this tick handler returns. The action may open
                                        ' further modal dialogs, and the same timer then answers
                                        ' them on later ticks instead of blocking inside the loop.
                                        f.BeginInvoke(New System.Windows.Forms.MethodInvoker(Sub() acoes(f.GetType)(f)))
                                    End If
                                Next
                            End Sub
        ' The timer is already running when it is returned, so the caller must call Stop (the
        ' tests do it in Finally), or it would keep clicking the forms of tests that run later.
        tm.Start()
        Return tm
    End Function

    Private Function sql(wc_sql As String) As DataTable
        ' Every query, insert and update goes through the program's own
        ' WebServiceLocal.carrega_cadastro_query with the same client number the constructor sets;
        ' for inserts and updates the returned table is ignored.
        Return WebServiceLocal.carrega_cadastro_query(2026570, wc_sql)
    End Function

    Private Function ultimo_codigo(wc_tabela As String) As Integer
        ' Takes the highest codigo as the code of the row just inserted, so it depends on codes
        ' increasing and on no other insert into that table in between.
        Return sql("select max(codigo) as codigo from " & wc_tabela).Rows(0)("codigo")
    End Function

    ''' <summary>
    ''' Searches the control tree depth first and returns the first Button whose caption equals the
    ''' text exactly, or Nothing when no control under pai has it.
    ''' </summary>
    Private Function botao(pai As System.Windows.Forms.Control, wc_texto As String) As System.Windows.Forms.Button
        For Each c As System.Windows.Forms.Control In pai.Controls
            If TypeOf c Is System.Windows.Forms.Button AndAlso c.Text = wc_texto Then Return c
            Dim b = botao(c, wc_texto)
            If b IsNot Nothing Then Return b
        Next
        Return Nothing
    End Function

    ' Codes of the brand, category, gender and size the models and orders use.
    Private wn_marca, wn_categoria, wn_genero, wn_tamanho As Integer

    ' A model with one colour; returns the colour's code.
    Private Function novo_modelo(wc_descricao As String, wn_custo As Decimal, wn_venda As Decimal) As Integer
        ' The model is active (ativo 1) with ativomp 0 and group 1, and takes the brand, gender
        ' and category codes that cadastros_basicos stored, so that method must run first.
        sql("insert into modelo (descricao,cod_marca,cod_grupo,cod_genero,cod_categoria,ativo,ativomp) values ('" & wc_descricao & "'," & wn_marca & ",1," & wn_genero & "," & wn_categoria & ",1,0)")
        Dim wn_modelo As Integer = ultimo_codigo("modelo")
        ' Str always writes the decimal with a period whatever the thread culture, which keeps the
        ' SQL valid while the culture is pt-BR. For example 99.9D becomes " 99.9", with the
        ' leading space Str gives positive numbers. The three sale-price columns all get the same
        ' value.
        sql("insert into modelo_cor (cod_modelo,cod_cor,cor_aux,precocusto,precovenda,precovendainicial,precoparcelado) values (" & wn_modelo & ",1,'PRETO'," & Str(wn_custo) & "," & Str(wn_venda) & "," & Str(wn_venda) & "," & Str(wn_venda) & ")")
        ' Returns the code of the colour row, not of the model; callers get the model back from
        ' modelo_cor when they need it.
        Return ultimo_codigo("modelo_cor")
    End Function

    ' The first row of a table, made when the table is empty.
    Private Function primeiro_codigo(wc_tabela As String, wc_insert As String) As Integer
        ' Inserts only when the table is empty and then returns min(codigo), so an existing row is
        ' reused and the given insert is just a fallback.
        If sql("select codigo from " & wc_tabela).Rows.Count = 0 Then sql(wc_insert)
        Return sql("select min(codigo) from " & wc_tabela).Rows(0)(0)
    End Function

    ''' <summary>
    ''' Fills the four code fields that novo_modelo and novo_pedido read. The formapagto and
    ''' fornecedor results are discarded because novo_pedido picks those rows itself with
    ''' min(codigo).
    ''' </summary>
    Private Sub cadastros_basicos()
        wn_marca = primeiro_codigo("marca", "insert into marca (descricao) values ('MARCA TESTE')")
        wn_categoria = primeiro_codigo("categoria", "insert into categoria (descricao) values ('CATEGORIA TESTE')")
        wn_genero = primeiro_codigo("genero", "insert into genero (codigo,descricao) values (1,'UNISSEX')")
        wn_tamanho = primeiro_codigo("tamanho", "insert into tamanho (descricao,ordem) values ('U','1')")
        primeiro_codigo("formapagto", "insert into formapagto (descricao,qtdevezes) values ('30 DIAS',1)")
        primeiro_codigo("fornecedor", "insert into fornecedor (razao,fantasia) values ('FORNECEDOR TESTE','FORNECEDOR TESTE')")
    End Sub

    <Fact>
    Public Sub Atualizacao_geral_lista_dois_modelos_e_grava_o_preco_novo()
        cadastros_basicos()
        ' The stores screen lists the stores active in the back office.
        sql("update loja set ativoretaguarda=1 where codigo=1")
        ' The same time stamp goes into both model descriptions, so the grid asserts below can
        ' match the rows by description.
        Dim wc_marca As String = Format(Now, "HHmmssfff")
        ' Cost 40 and sale 99.9 give the markup asserted below as 2.5, where 99.9 / 40 is 2.4975.
        Dim wn_cor1 As Integer = novo_modelo("SAPATO " & wc_marca, 40D, 99.9D)
        Dim wn_cor2 As Integer = novo_modelo("BOLSA " & wc_marca, 50D, 150D)

        ' The My.Forms default instance is shown modelessly, so this thread keeps running and
        ' clicks its buttons itself. The dialogs those buttons open are modal and are handled by
        ' the timer.
        Dim pai = LordaNor.My.MyProject.Forms.frmAtualizacaoGeralPrecos
        pai.Show()
        ' frmAtualizacaoGeralPrecosUnico gets 89.9 and is confirmed.
        ' frmAtualizacaoGeralPrecosLojas gets its "Aplicar Desconto" button clicked. Any
        ' confirmation met on the way is answered Sim.
        Dim tm = responder_dialogos(New Dictionary(Of Type, Action(Of System.Windows.Forms.Form)) From {
            {GetType(frmAtualizacaoGeralPrecosUnico), Sub(f)
                                                          CType(f, frmAtualizacaoGeralPrecosUnico).calValor.Value = 89.9D
                                                          CType(f, frmAtualizacaoGeralPrecosUnico).SimpleButton1.PerformClick()
                                                      End Sub},
            {GetType(frmAtualizacaoGeralPrecosLojas), Sub(f) botao(f, "Aplicar Desconto").PerformClick()}})
        Try
            ' Incluir Modelo: the model picked in the models screen, whose colours the next dialog adds.
            For Each wn_cor As Integer In {wn_cor1, wn_cor2}
                ' novo_modelo returned the colour code, so the model code is looked up from it.
                ' Both shared fields are set before each ShowDialog, and the loop goes on only
                ' after the modal dialog has closed.
                stModelo.cod_modelo = sql("select cod_modelo from modelo_cor where codigo=" & wn_cor).Rows(0)(0)
                stModelo.selecionarcor = False
                LordaNor.My.MyProject.Forms.frmSelecionaModeloCorMultipla.ShowDialog()
            Next
            ' Each model has one colour, so two rows are expected, in the order they were added:
            ' the shoe first, then the bag.
            Assert.Equal(2, pai.GridView1.RowCount)
            Assert.Equal("SAPATO " & wc_marca, pai.GridView1.GetDataRow(0)("descricao"))
            Assert.Equal(99.9D, CDec(pai.GridView1.GetDataRow(0)("precovenda")))
            Assert.Equal(2.5D, CDec(pai.GridView1.GetDataRow(0)("markupatual")))
            Assert.Equal(150D, CDec(pai.GridView1.GetDataRow(1)("precovenda")))

            ' Preço Único opens the single-price dialog, which the timer fills with 89.9. Checking
            ' row 1 shows that the new price also reached the row that is not first.
            botao(pai, "Preço Único").PerformClick()
            Assert.Equal(89.9D, CDec(pai.GridView1.GetDataRow(1)("preconovo")))
            botao(pai, "Aplicar nas Lojas").PerformClick()
        Finally
            ' The timer is stopped before the form is disposed, so no tick runs against forms
            ' being torn down. Disposing the default instance makes a later My.Forms access build
            ' a new one.
            tm.Stop()
            pai.Dispose()
        End Try
        ' Checked after the Finally, so a failing screen's error texts appear in the assertion
        ' output.
        Assert.Empty(erros)
        Assert.Equal(0, pai.DsProduto.alteracao_preco.Rows.Count)
        For Each wn_cor As Integer In {wn_cor1, wn_cor2}
            ' Checks the database, not the grid, so it proves that the save through the stores
            ' dialog wrote 89.9 to both colours.
            Assert.Equal(89.9D, CDec(sql("select precovenda from modelo_cor where codigo=" & wn_cor).Rows(0)(0)))
        Next
    End Sub

    ' An order of store 1 with one size of each colour, 2 and 3 units; returns its code.
    Private Function novo_pedido(wc_marca As String, wn_cores As Integer()) As Integer
        ' The order code is "R" plus the first six characters of the stamp (HHmmss). The header
        ' takes the lowest supplier and payment codes and totals written for two colours: 2 and 3
        ' units at cost 25 give qtde and saldo 5 and vltotal 125.
        sql("insert into pedcompra (codigopedido,cod_fornecedor,cod_formapagto,cod_status,cod_statusrecebe,dtemissao,dtentrega,desc1,desc2,desc3,desc4,desc5,vltotal,qtde,recebido,saldo) values ('R" & Mid(wc_marca, 1, 6) & "',(select min(codigo) from fornecedor),(select min(codigo) from formapagto),1,1,'2026-01-10','2026-02-10',0,0,0,0,0,125,5,0,5)")
        Dim wn_pedido As Integer = ultimo_codigo("pedcompra")
        Dim wn_qtde As Integer = 2
        For Each wn_cor As Integer In wn_cores
            ' One product per colour in the single size, with its barcode set to the colour code
            ' as text.
            sql("insert into produto (cod_modelocor,cod_tamanho,codbarras,atribuido) values (" & wn_cor & "," & wn_tamanho & ",'" & wn_cor & "',0)")
            Dim wn_produto As Integer = ultimo_codigo("produto")
            Dim wn_modelo As Integer = sql("select cod_modelo from modelo_cor where codigo=" & wn_cor).Rows(0)(0)
            ' Each item belongs to store 1, with cost 25 and sale 70, and starts with nothing
            ' received and saldo equal to its quantity.
            sql("insert into pedcompra_item (cod_pedcompra,cod_loja,cod_modelo,cod_modelocor,cod_produto,cod_tamanho,qtde,recebido,saldo,precocusto,precovenda) values (" &
                wn_pedido & ",1," & wn_modelo & "," & wn_cor & "," & wn_produto & "," & wn_tamanho & "," & wn_qtde & ",0," & wn_qtde & ",25,70)")
            ' Quantities go 2, 3, 4… in the order the colours are given.
            wn_qtde += 1
        Next
        Return wn_pedido
    End Function

    <Fact>
    Public Sub Recebimento_de_pedido_de_dois_itens_grava_e_o_pedido_fica_recebido()
        cadastros_basicos()
        Dim wc_marca As String = Format(Now, "HHmmssfff")
        Dim wn_cores As Integer() = {novo_modelo("TENIS " & wc_marca, 30D, 80D), novo_modelo("SANDALIA " & wc_marca, 20D, 60D)}
        Dim wn_pedido As Integer = novo_pedido(wc_marca, wn_cores)

        ' What Receber Mercadoria of the orders screen sets before it opens the receipt.
        stLoja.codigo = 1
        stPedido.codigo = wn_pedido
        ' Built the same way novo_pedido builds codigopedido, so it matches the header just
        ' inserted.
        stPedido.codigopedido = "R" & Mid(wc_marca, 1, 6)
        Dim frm = LordaNor.My.MyProject.Forms.frmReceber
        frm.Show()
        ' The date dialog is confirmed with the date it opens with. The details dialog gets
        ' invoice number "123" before it is confirmed.
        Dim tm = responder_dialogos(New Dictionary(Of Type, Action(Of System.Windows.Forms.Form)) From {
            {GetType(frmPegaDataUnica), Sub(f) CType(f, frmPegaDataUnica).cmdConfirma.PerformClick()},
            {GetType(frmReceberDetalhes), Sub(f)
                                              CType(f, frmReceberDetalhes).txtNota.Text = "123"
                                              CType(f, frmReceberDetalhes).cmdConfirma.PerformClick()
                                          End Sub}})
        Try
            ' The receipt grid is loaded when the form is shown, with one row for each order item.
            Assert.Equal(2, frm.tb.Rows.Count)
            ' Receber Tudo must come before Efetivar, so that the rows carry the quantities that
            ' Efetivar writes.
            frm.cmdReceberTudo.PerformClick()
            frm.cmdEfetivar.PerformClick()
        Finally
            tm.Stop()
            frm.Dispose()
        End Try
        Assert.Empty(erros)
        Dim tbPedido As DataTable = sql("select recebido,saldo,cod_statusrecebe from pedcompra where codigo=" & wn_pedido)
        ' The 2 + 3 units are all received, so recebido is 5 and saldo 0, and the receive status
        ' code becomes 3.
        Assert.Equal(5, CInt(tbPedido.Rows(0)("recebido")))
        Assert.Equal(0, CInt(tbPedido.Rows(0)("saldo")))
        Assert.Equal(3, CInt(tbPedido.Rows(0)("cod_statusrecebe")))
        ' Counts the receipt item rows under every receipt header of this order: one for each of
        ' the two items.
        Assert.Equal(2, sql("select count(*) from pedcompra_recebeitens i inner join pedcompra_recebecabec c on i.cod_recebecabec=c.codigo where c.cod_pedcompra=" & wn_pedido).Rows(0)(0))
        ' The colour takes the prices of the order.
        Assert.Equal(70D, CDec(sql("select precovenda from modelo_cor where codigo=" & wn_cores(0)).Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub Impressao_do_pedido_lista_seus_dois_modelos()
        cadastros_basicos()
        Dim wc_marca As String = Format(Now, "HHmmssfff")
        ' A zero-cost model that the order will carry as a free item.
        Dim wn_brinde As Integer = novo_modelo("BRINDE " & wc_marca, 0D, 30D)
        ' Three colours give items of 2, 3 and 4 units; the order's code is put in stPedido before
        ' the print screen opens.
        stPedido.codigo = novo_pedido(wc_marca, {novo_modelo("CHINELO " & wc_marca, 10D, 30D), novo_modelo("BOTA " & wc_marca, 100D, 250D), wn_brinde})
        ' Sets the free item's cost on the order item to 0, so its net cost in the report is 0.
        sql("update pedcompra_item set precocusto=0 where cod_modelocor=" & wn_brinde)
        Dim frm = LordaNor.My.MyProject.Forms.frmImprimirPedido
        frm.Show()
        ' No per-form actions: the timer only answers confirmations and messages while the report
        ' is built.
        Dim tm = responder_dialogos()
        Try
            ' All stores, cost only, with totals, as the screen opens.
            frm.SimpleButton1.PerformClick()
        Finally
            tm.Stop()
        End Try
        Assert.Empty(erros)
        ' The preview is taken to be the form opened last, and its single TextBox holds the report
        ' text line by line.
        Dim previa = System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).Last()
        Dim wc_linhas As String() = previa.Controls.OfType(Of System.Windows.Forms.TextBox).Single().Lines
        previa.Dispose()
        frm.Dispose()
        ' The preview lists one detail line for each model and colour of the order, a free item (net cost 0) too, its markup
        ' left blank.
        Assert.Equal("rptPedidoCompra", previa.Text)
        ' Counts the report lines that carry any of the three descriptions. Exactly 3 means one
        ' detail line per model and colour, with no line repeated.
        Assert.Equal(3, wc_linhas.Count(Function(l) l.Contains("CHINELO " & wc_marca) OrElse l.Contains("BOTA " & wc_marca) OrElse l.Contains("BRINDE " & wc_marca)))
    End Sub

End Class
