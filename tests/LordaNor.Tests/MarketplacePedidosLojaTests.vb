' Marketplace orders from the hub to a store, and their prints: orders put on the hub stand-in through its HTTP API and
' pulled by the order screen, driven through the screens' own commands against the SQL Server stand-in.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Each test builds its rows with SQL, drives the screens by clicking their commands, and answers
''' the dialogs those commands open through a timer. The helpers share three pieces of per-instance
''' state: wo_respostas, wl_respondidas and wc_idplugg. Because xUnit creates a new instance for
''' each Fact, handlers registered by one test do not carry over to the next.
''' </summary>
Public Class MarketplacePedidosLojaTests
    Inherits TesteRibbon

    ''' <summary>
    ''' Runs before every test and resets the marketplace parameters and stores to one baseline, so
    ''' a flag a test sets in the database (such as mp_avancado=1) is undone for the next test.
    ''' </summary>
    Public Sub New()
        VariaveisPublicas.stMarketPlace.consultagrupos = 0
        consulta("update mp_parametros set cod_lojavirtual=1, campo_originalid=1, mp_avancado=0, skuantigo=0, verpdf='N', FonteEtiquetaPostagem=1")
        consulta("update loja set ativo=1")
        ' Channel 71, with descricaomp 'canalteste', is the channel every order posted by
        ' pedido_no_hub names. The insert is guarded so that repeated runs do not add it twice.
        If consulta("select codigo from mp_canal where codigo=71").Rows.Count = 0 Then
            consulta("insert into mp_canal (codigo, descricao, descricaomp, nometabelasku) values (71, 'CANAL TESTE', 'canalteste', '')")
        End If
        ' These credentials are only stored here; pedido_no_hub authenticates with them before
        ' each post.
        VariaveisPublicas.stMarketPlace.clienteid = "cliente"
        VariaveisPublicas.stMarketPlace.clientsecret = "segredo"
        VariaveisPublicas.stMarketPlace.apiuser = "usuario"
        VariaveisPublicas.stMarketPlace.apisecret = "senha"
    End Sub

    ' Dialogs the commands open, answered by type; confirmations with Sim, messages kept in wl_mensagens.
    Private ReadOnly wo_respostas As New Dictionary(Of Type, Action(Of Form))
    ''' <summary>
    ''' Forms already handed to a handler. A dialog stays open across several 100 ms ticks, and
    ''' without this list its answer would be queued again on each tick.
    ''' </summary>
    Private ReadOnly wl_respondidas As New List(Of Form)
    ''' <summary>
    ''' Set by puxar_pedido before its click and read by the timer when the ID dialog appears.
    ''' </summary>
    Private wc_idplugg As String = ""

    ''' <summary>
    ''' Returns a started WinForms timer whose Tick runs on the UI thread, including inside the
    ''' modal loops the commands open, so their dialogs are answered while the click is still
    ''' running. Callers hold it in Using; disposing the timer stops it.
    ''' </summary>
    Private Function responder_dialogos() As Timer
        Dim tm As New Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                ' Takes a snapshot with ToList because clicking a button closes
                                ' forms, which changes OpenForms while it is being walked.
                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                    ' Confirmations and messages close when clicked, so they need
                                    ' no bookkeeping. Every message is recorded, and tests that
                                    ' assert an empty wl_mensagens therefore fail on any message
                                    ' at all.
                                    If TypeOf f Is frmConfirma Then
                                        CType(f, frmConfirma).cmdSim.PerformClick()
                                    ElseIf TypeOf f Is frmMensagem Then
                                        wl_mensagens.Add(VariaveisPublicas.wc_mensagem_corpo)
                                        CType(f, frmMensagem).cmdOk.PerformClick()
                                    ElseIf TypeOf f Is frmMP_PegaIDPlugg AndAlso f.Visible AndAlso Not wl_respondidas.Contains(f) Then
                                        wl_respondidas.Add(f)
                                        With CType(f, frmMP_PegaIDPlugg)
                                            .txtID.Text = wc_idplugg
                                            .optTipoEnvio.EditValue = 1
                                            .cmdConfirma.PerformClick()
                                        End With
                                    ElseIf wo_respostas.ContainsKey(f.GetType()) AndAlso f.Visible AndAlso Not wl_respondidas.Contains(f) AndAlso Not Application.OpenForms.OfType(Of frmAguardando).Any() Then
                                        wl_respondidas.Add(f)
                                        f.BeginInvoke(New Action(Sub()
                                                                     Try
                                                                         wo_respostas(f.GetType())(f)
                                                                     Catch ex As Exception
                                                                         wl_mensagens.Add(ex.ToString())
                                                                     End Try
                                                                     ' Closes a modal dialog that the handler left open,
                                                                     ' such as frmMP_Danfe, whose handler only reads the
                                                                     ' title, so the command that showed it can continue.
                                                                     If f.Modal AndAlso Not f.IsDisposed Then f.Dispose()
                                                                 End Sub))
                                    End If
                                Next
                            End Sub
        tm.Start()
        Return tm
    End Function

    ' Waits while the dialogs the command opened are still open.
    Private Sub esperar(Of T As Form)()
        ' Caps the wait at 20 seconds so that a dialog no handler closes does not hang the run;
        ' the assertions that follow then report what was left.
        Dim wd_limite = Now.AddSeconds(20)
        ' Only visible forms count. DoEvents pumps messages so the timer and the handlers it
        ' posted can run, and the short sleep keeps the loop from spinning.
        While Application.OpenForms.OfType(Of T).Any(Function(f) f.Visible) AndAlso Now < wd_limite
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>
    ''' The highest codigo is taken as the row just inserted, so this is called right after the
    ''' matching insert. On an empty table max gives NULL, which does not convert to Integer.
    ''' </summary>
    Private Function ultimo(wc_tabela As String) As Integer
        Return consulta("select max(codigo) as codigo from " & wc_tabela).Rows(0)("codigo")
    End Function

    ' A model with one colour and product whose bar code is the hub's sku, 5 pairs in store 1.
    Private Function novo_produto(wc_sku As String) As Integer
        ' Each insert links to the row before it through ultimo, so the order of these statements
        ' matters. The bar code equals the hub's sku, so an order item with that sku finds this
        ' product.
        consulta("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria) values ('MODELO " & wc_sku & "', 1, 1, 1, 1)")
        consulta("insert into modelo_cor (cod_modelo, cor_aux) values (" & ultimo("modelo") & ", 'AZUL')")
        consulta("insert into produto (cod_modelocor, codbarras) values (" & ultimo("modelo_cor") & ", '" & wc_sku & "')")
        consulta("insert into estoque (cod_loja, cod_produto, cod_modelo, qtde) values (1, " & ultimo("produto") & ", " & ultimo("modelo") & ", 5)")
        Return ultimo("modelo")
    End Function

    ' Puts an order of one item on the hub through its HTTP API (as a channel would) and returns its hub ID.
    Private Function pedido_no_hub(wc_nome As String, wc_sku As String, wc_extras As String) As String
        ' Payer and receiver get the same name and address. The helper builds one fragment and
        ' repeats it for each role.
        Dim wc_pessoa As String = ""
        For Each wc_lado As String In {"payer", "receiver"}
            wc_pessoa &= ",'" & wc_lado & "_name':'" & wc_nome & "','" & wc_lado & "_lastname':'SILVA','" & wc_lado & "_address':'RUA A','" & wc_lado & "_address_number':'10','" & wc_lado & "_address_complement':''," &
                "'" & wc_lado & "_neighborhood':'CENTRO','" & wc_lado & "_city':'CAMPINAS','" & wc_lado & "_state':'SP','" & wc_lado & "_zipcode':'13010000','" & wc_lado & "_phone_area':'19','" & wc_lado & "_phone':'33330000'"
        Next
        ' The item carries its variation as the hub sends it (an object inside the item).
        Dim wc_json As String = ("{'channel':'canalteste','channel_account':'CONTA','original_id':'MKT-" & wc_nome & "','status':'approved','total':'30.00','total_paid':'30.00','subtotal':'30.00','shipping':'0','discount':'0'," &
            "'payer_cpf':'12345678909','delivery_type':'Normal'" & wc_pessoa & wc_extras & ",'items':[{'sku':'" & wc_sku & "','name':'CAMISA','quantity':'1','price':'30.00','variation':{'sku':'" & wc_sku & "'}}]}").Replace("'", """")
        ' Authentication runs before every post, using the credentials the constructor set.
        Assert.True(rotinas_plugg.autenticar_pluggto(True, False), "no answer from the marketplace stand-in")
        ' The hub's reply holds the new order under Order.id, and that id is what puxar_pedido
        ' searches for as idplugg.
        Return CStr(hub("/orders", "POST", wc_json)("Order")("id"))
    End Function

    ' Opens the order screen (its default instance, which the order dialogs read) and pulls the hub order by its ID.
    Private Function puxar_pedido(wc_id As String) As Integer
        ' Must be set before the click, because the timer types this value into frmMP_PegaIDPlugg
        ' while the click is still running.
        wc_idplugg = wc_id
        Pedidos.Show()
        Pedidos.cmdPuxarPedidoID.PerformClick()
        Dim tb As DataTable = consulta("select codigo from mp_pedido where idplugg='" & wc_id & "'")
        ' Exactly one row must exist. On failure the collected messages form the assertion text,
        ' which shows why the pull saved nothing.
        Assert.True(tb.Rows.Count = 1, String.Join(" | ", wl_mensagens))
        Return tb.Rows(0)("codigo")
    End Function

    ' The order screen's default instance, which the order dialogs read.
    Private ReadOnly Property Pedidos As frmMP_Pedidos
        Get
            ' The My.Forms default instance. Tests dispose it at the end so that the next access
            ' builds a fresh screen instead of reusing the grids of the last test.
            Return LordaNor.My.MyProject.Forms.frmMP_Pedidos
        End Get
    End Property

    ''' <summary>
    ''' Lists Aguardando Retaguarda, looks up the order's row in the screen's dataset and focuses it
    ''' through the data-source index. The commands act on the focused row, and an order not in that
    ''' list makes the (0) index throw.
    ''' </summary>
    Private Sub focar(wn_pedido As Integer)
        Pedidos.cmdAguardandoRetaguarda.PerformClick()
        Dim rw As DataRow = Pedidos.dsPedido.Tables("mp_pedido").Select("codigo=" & wn_pedido)(0)
        Pedidos.GridView1.ClearSelection()
        Pedidos.GridView1.FocusedRowHandle = Pedidos.GridView1.GetRowHandle(Pedidos.dsPedido.Tables("mp_pedido").Rows.IndexOf(rw))
    End Sub

    ' Parâmetros Marketplace › Salvar keeps the decimals of the package's weight (0,8 was saved as 0).
    <Fact>
    Public Sub Parametros_guardam_o_peso_com_decimais()
        ' The six CFOP combos below are all set to 5102, so that code must exist in nfe_cfop
        ' first.
        If consulta("select codigo from nfe_cfop where codigo=5102").Rows.Count = 0 Then consulta("insert into nfe_cfop (codigo, descricao) values (5102, 'VENDA')")
        consulta("insert into venda_pagto (descricao) values ('MARKETPLACE')")
        Dim wn_pagto As Integer = ultimo("venda_pagto")
        pela_ribbon("BarButtonItem144", Sub(f)
                                            Dim frm = CType(f, frmMP_Parametros)
                                            For Each cmb In {frm.cmbCFOPDentro, frm.cmbCFOPDentrost, frm.cmbCFOPFora, frm.cmbCFOPForast, frm.cmbCFOPDentroE, frm.cmbCFOPForaE}
                                                cmb.EditValue = 5102
                                            Next
                                            frm.cmbFormaPagto.EditValue = wn_pagto
                                            ' A decimal 0.8 entered here must read back as 0.8
                                            ' from mp_parametros.peso; an empty wl_mensagens shows
                                            ' that Salvar raised no warning.
                                            frm.spPeso.EditValue = 0.8D
                                            clicar(frm, frm.navSalvar)
                                        End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.Equal(0.8D, CDec(consulta("select peso from mp_parametros").Rows(0)(0)))
    End Sub

    ' A new order pulled from the hub, its data confirmed by Corrigir Dados (status 2, in the history), goes to store 1
    ' through Gerenciar (the store's choice) and is listed by that store under Aguardando Loja; the store accepts it
    ' through its Gerenciar (its item has no photo links), checks it (Conferido) and finds it under Emitir NF-e.
    <Fact>
    Public Sub Pedido_do_hub_corrigido_e_direcionado_aparece_na_loja()
        ' The time of day down to milliseconds makes the sku, and the names built from it, new on
        ' each run, so hub orders and rows from earlier runs do not match.
        Dim wc_sku As String = "LJ" & Format(Now, "HHmmssfff")
        novo_produto(wc_sku)
        ' The town's IBGE code typed, which the hub does not send and the dialog requires.
        wo_respostas(GetType(frmMP_PedidoValidarDados)) = Sub(f)
                                                              CType(f, frmMP_PedidoValidarDados).spfibge.EditValue = 3509502
                                                              CType(f, frmMP_PedidoValidarDados).cmdConfirma.PerformClick()
                                                          End Sub
        wo_respostas(GetType(frmMP_PedidoLojaAtendimento)) = Sub(f)
                                                                 Dim frm = CType(f, frmMP_PedidoLojaAtendimento)
                                                                 ' Focuses store 1's row in the store-choice grid and
                                                                 ' presses Selecionar, which is the store choice that
                                                                 ' sends the order to store 1.
                                                                 Dim rw = frm.DsMarketplace.loja_estoque_pai.Select("cod_loja=1")(0)
                                                                 frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.DsMarketplace.loja_estoque_pai.Rows.IndexOf(rw))
                                                                 clicar(frm, frm.navSelecionar)
                                                             End Sub
        wo_respostas(GetType(frmMP_PedidoDirecionamento)) = Sub(f) CType(f, frmMP_PedidoDirecionamento).cmdConfirma.PerformClick()
        Dim wn_pedido As Integer
        Using tm = responder_dialogos()
            wn_pedido = puxar_pedido(pedido_no_hub("LOJA" & wc_sku, wc_sku, ""))
            focar(wn_pedido)
            Pedidos.cmdCorrigirDados.PerformClick()
            ' The click can return before the handler posted with BeginInvoke has run, so the test
            ' waits for the dialog to close before reading the status.
            esperar(Of frmMP_PedidoValidarDados)()
            Assert.Equal("", String.Join(" | ", wl_mensagens))
            Assert.Equal(2, CInt(consulta("select cod_status from mp_pedido where codigo=" & wn_pedido).Rows(0)(0)))
            Pedidos.cmdGerenciar.PerformClick()
            esperar(Of frmMP_PedidoLojaAtendimento)()
            ' Disposed inside Using, while the timer still answers any dialog that closing the
            ' screen opens.
            Pedidos.Dispose()
        End Using
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Dim tb As DataTable = consulta("select cod_status, cod_lojaacao from mp_pedido where codigo=" & wn_pedido)
        ' Status 4 after direction to the store; the history row checks the earlier move from 1 to
        ' 2 made by Corrigir Dados.
        Assert.Equal(4, CInt(tb.Rows(0)("cod_status")))
        Assert.Equal(2, consulta("select cod_statuspara from mp_statuspedidohistorico where cod_statusde=1 and cod_pedido=" & wn_pedido).Rows(0)(0))

        Dim wl_listado As Boolean = False, wl_emitir As Boolean = False
        ' The callback receives each form the ribbon command opens. The accept/refuse dialog is
        ' answered with Selecionar and returns at once, so the code below runs only for the
        ' store's order screen.
        pela_ribbon("BarButtonItem224", Sub(f)
                                            If TypeOf f Is frmMP_LojaAceitarRecusar Then
                                                clicar(f, CType(f, frmMP_LojaAceitarRecusar).navSelecionar)
                                                Exit Sub
                                            End If
                                            Dim frm = CType(f, frmMP_PedidosLoja)
                                            ' Filters by store 1, the store the order was directed
                                            ' to. The order must appear in Aguardando Loja before
                                            ' its row can be focused.
                                            frm.optLoja.EditValue = 1
                                            frm.cmbLoja.EditValue = 1
                                            frm.cmdAguardandoLoja.PerformClick()
                                            Dim rw = frm.dsPedido.Tables("mp_pedido").Select("codigo=" & wn_pedido)
                                            wl_listado = rw.Length = 1
                                            If Not wl_listado Then Exit Sub
                                            frm.GridView1.ClearSelection()
                                            frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.dsPedido.Tables("mp_pedido").Rows.IndexOf(rw(0)))
                                            ' Gerenciar, Conferido and Emitir NF-e run in this
                                            ' order on the focused order. After the last one the
                                            ' order is looked up again in the list that Emitir
                                            ' NF-e loaded.
                                            frm.cmdGerenciar.PerformClick()
                                            frm.cmdConferidoLoja.PerformClick()
                                            frm.cmdEmitirNFe.PerformClick()
                                            wl_emitir = frm.dsPedido.Tables("mp_pedido").Select("codigo=" & wn_pedido).Length = 1
                                        End Sub)
        Assert.True(wl_listado, String.Join(" | ", wl_mensagens))
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        tb = consulta("select cod_status, conferidoloja from mp_pedido where codigo=" & wn_pedido)
        ' Status 6 together with conferidoloja is what Conferido leaves on the order.
        Assert.Equal(6, CInt(tb.Rows(0)("cod_status")))
        Assert.True(CBool(tb.Rows(0)("conferidoloja")))
        Assert.True(wl_emitir)
    End Sub

    ' With the advanced marketplace (which Emissão em Lote needs), Corrigir Dados of an order pulled from the hub runs the
    ' automation once it saves: the order, which the intake leaves with no nao_automatizar flag, is taken as automated.
    <Fact>
    Public Sub Pedido_do_hub_corrigido_com_automacao()
        Dim wc_sku As String = "AU" & Format(Now, "HHmmssfff")
        novo_produto(wc_sku)
        ' Both the database flag and the global flag are set. The global flag is reset in Finally,
        ' while the next constructor resets the database flag.
        consulta("update mp_parametros set mp_avancado=1")
        VariaveisPublicas.stMarketPlace.marketplaceavancado = True
        wo_respostas(GetType(frmMP_PedidoValidarDados)) = Sub(f)
                                                              CType(f, frmMP_PedidoValidarDados).spfibge.EditValue = 3509502
                                                              CType(f, frmMP_PedidoValidarDados).cmdConfirma.PerformClick()
                                                          End Sub
        Dim wn_pedido As Integer
        Try
            Using tm = responder_dialogos()
                wn_pedido = puxar_pedido(pedido_no_hub("AUTO" & wc_sku, wc_sku, ""))
                focar(wn_pedido)
                Pedidos.cmdCorrigirDados.PerformClick()
                esperar(Of frmMP_PedidoValidarDados)()
                Pedidos.Dispose()
            End Using
        Finally
            VariaveisPublicas.stMarketPlace.marketplaceavancado = False
        End Try
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        ' Status 2 with no message shows that the automation run after saving left the order as
        ' Corrigir Dados sets it.
        Assert.Equal(2, CInt(consulta("select cod_status from mp_pedido where codigo=" & wn_pedido).Rows(0)(0)))
    End Sub

    ' Puxar Pedido por ID reads the hub's answer for one order, and Etiqueta Postagem then offers the order's label.
    <Fact>
    Public Sub Pedido_puxado_pelo_ID_tem_sua_etiqueta()
        Dim wc_sku As String = "ET" & Format(Now, "HHmmssfff")
        ' The link is only compared as text with what the label dialog receives.
        Dim wc_link As String = "http://127.0.0.1:1/etiqueta-" & wc_sku & ".pdf"
        Dim wc_links As String = ""
        ' The handler joins every link in tbLinksPdf with ";". With the one label document posted,
        ' the joined text must equal that one link.
        wo_respostas(GetType(frmMP_LinksEtiqueta)) = Sub(f) wc_links = String.Join(";", VariaveisPublicas.tbLinksPdf.Rows.Cast(Of DataRow).Select(Function(r) r("linkpdf").ToString))
        Using tm = responder_dialogos()
            Dim wn_pedido As Integer = puxar_pedido(pedido_no_hub("ETQ" & wc_sku, wc_sku, (",'documents':[{'type':'label','url':'" & wc_link & "'}]").Replace("'", """")))
            focar(wn_pedido)
            Pedidos.cmdEtiqueta.PerformClick()
            esperar(Of frmMP_LinksEtiqueta)()
            Pedidos.Dispose()
        End Using
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.Equal(wc_link, wc_links)
    End Sub

    ' The prints of an order's sale note: Danfe Etiqueta previews the note's lines (the report held only the logo, and
    ' exibirvalordanfe was a bit compared with "S"), and Imprimir NF-e opens it as a sale whatever the last caller set.
    <Fact>
    Public Sub Notas_do_pedido_impressas_como_venda()
        Dim wc_sku As String = "NF" & Format(Now, "HHmmssfff")
        consulta("update mp_parametros set exibirvalordanfe='S'")
        ' The note is inserted directly and only tied to the order later, through cod_notavenda.
        consulta("insert into nfe_cabec (cod_emissor, nota, serie, chaveacesso, dtemissao, tot_nota, d_razaonfe, d_codpessoa, d_cpf, d_logradouro, d_numero, d_cidade, d_estado, novopadrao) " &
                 "values (1, 4321, 1, '35260100000000000000550010000043211000043210', '" & Format(Today, "yyyy-MM-dd") & "', 30, 'CLIENTE " & wc_sku & "', 1, '123.456.789-09', 'RUA A', '10', 'CAMPINAS', 'SP', 0)")
        Dim wn_nota As Integer = ultimo("nfe_cabec")
        consulta("insert into nfe_cabecxml (cod_cabec, xmlsat) values (" & wn_nota & ", '<nfeProc/>')")
        consulta("insert into nfe_cabeclinks (cod_cabec, cod_tipo, link) values (" & wn_nota & ", 1, 'http://127.0.0.1:1/danfe.pdf')")
        ' Set to "E" beforehand; the title assertion shows that Imprimir NF-e opens the note as a
        ' sale whatever this value is.
        VariaveisPublicas.stNFE.notamarketplaceVE = "E"
        Dim wc_etiqueta As String = "", wc_titulo As String = ""
        wo_respostas(GetType(frmMP_ImprimeDanfeEtiqueta)) = Sub(f)
                                                                clicar(f, CType(f, frmMP_ImprimeDanfeEtiqueta).navImprimir)
                                                                Dim previa = Application.OpenForms.Cast(Of Form).Last(Function(x) x.Text = "rptDanfeEtiqueta1")
                                                                wc_etiqueta = String.Join(vbLf, todos(previa).OfType(Of TextBox).First().Lines)
                                                                previa.Dispose()
                                                            End Sub
        wo_respostas(GetType(frmMP_Danfe)) = Sub(f) wc_titulo = f.Text
        Using tm = responder_dialogos()
            Dim wn_pedido As Integer = puxar_pedido(pedido_no_hub("NF" & wc_sku, wc_sku, ""))
            ' The order is moved to status 12 and linked to the note after the pull, so that the
            ' print commands find a sale note for it.
            consulta("update mp_pedido set cod_status=12, cod_notavenda=" & wn_nota & " where codigo=" & wn_pedido)
            focar(wn_pedido)
            Pedidos.cmdDanfeEtiqueta.PerformClick()
            esperar(Of frmMP_ImprimeDanfeEtiqueta)()
            Pedidos.cmdNotaFiscal.PerformClick()
            esperar(Of frmMP_Danfe)()
            Pedidos.Dispose()
        End Using
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.Contains("CLIENTE " & wc_sku, wc_etiqueta)
        Assert.Contains("CPF: 123.456.789-09", wc_etiqueta)
        ' The amount is checked in Brazilian format, with a comma before the cents.
        Assert.Contains("Valor Total da Nota Fiscal: R$ 30,00", wc_etiqueta)
        Assert.Equal("Nota Fiscal de Venda", wc_titulo)
    End Sub

    ' A product listed as the product screen saves it (no old sku, no lock given): Apagar Foto › Selecionar opens the
    ' colour's photos, and Bloqueio locks it.
    <Fact>
    Public Sub Produto_anunciado_tem_foto_escolhida_e_e_bloqueado()
        Dim wn_modelo As Integer = novo_produto("FT" & Format(Now, "HHmmssfff"))
        consulta("insert into mp_modelo (cod_modelo, produtomp, modelo_ativo) values (" & wn_modelo & ", 'PRODUTO FOTO', 1)")
        ' wn_produto is the mp_modelo row, not the model, and both the grid lookup and the lock
        ' check use it.
        Dim wn_produto As Integer = ultimo("mp_modelo")
        consulta("insert into mp_modelo_cor (cod_modelocor, cod_modelomp, cormp, padrao) values (" & ultimo("modelo_cor") & ", " & wn_produto & ", 'AZUL', 1)")
        Dim wl_fotos As Boolean = False
        pela_ribbon("BarButtonItem149", Sub(f)
                                            If TypeOf f Is frmMP_Produtos Then
                                                Dim frm = CType(f, frmMP_Produtos)
                                                frm.cmdBuscaTodos.PerformClick()
                                                Dim rw As DataRow = frm.tbMPModelo.Select("codigo=" & wn_produto)(0)
                                                frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbMPModelo.Rows.IndexOf(rw))
                                                ' Apagar Foto first opens frmMP_SelecionarCor. Once
                                                ' a colour is selected there, frmMP_FotosApagar
                                                ' opens, and the same callback handles each form by
                                                ' its type.
                                                frm.cmdApagarFoto.PerformClick()
                                                frm.cmdBloqueio.PerformClick()
                                            ElseIf TypeOf f Is frmMP_SelecionarCor Then
                                                ' Focuses row 0, which is the only colour linked to
                                                ' this listing.
                                                CType(f, frmMP_SelecionarCor).GridView1.FocusedRowHandle = 0
                                                clicar(f, CType(f, frmMP_SelecionarCor).navSelecionar)
                                            ElseIf TypeOf f Is frmMP_FotosApagar Then
                                                wl_fotos = True
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.True(wl_fotos)
        Assert.True(CBool(consulta("select bloqueioeditar from mp_modelo where codigo=" & wn_produto).Rows(0)(0)))
    End Sub

    ' Troca makes the exchange order of an order pulled from the hub, which carries the buyer's CNPJ and IE.
    <Fact>
    Public Sub Troca_de_pedido_do_hub()
        Dim wc_sku As String = "TR" & Format(Now, "HHmmssfff")
        novo_produto(wc_sku)
        Dim wn_pedido As Integer
        Using tm = responder_dialogos()
            wn_pedido = puxar_pedido(pedido_no_hub("TROCA" & wc_sku, wc_sku, ""))
            focar(wn_pedido)
            Pedidos.cmdTroca.PerformClick()
            Pedidos.Dispose()
        End Using
        ' Troca must create exactly one order whose cod_pedgerador points back to the pulled
        ' order.
        Assert.Equal(1, consulta("select codigo from mp_pedido where cod_pedgerador=" & wn_pedido).Rows.Count)
    End Sub

End Class
