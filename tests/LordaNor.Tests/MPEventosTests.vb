' Marketplace order screens' commands reached through the handlers joined to their bar items, against the SQL Server stand-in.
Imports LordaNor

Public Class MPEventosTests

    ''' <summary>
    ''' Runs before each test, since xUnit builds a new instance of the class for every test. It
    ''' fixes the thread culture and the session globals (access type, client, direct connection,
    ''' user 1) that the screens read. The updates only fill NULL columns, so running them again
    ''' changes nothing.
    ''' </summary>
    Public Sub New()
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        VariaveisPublicas.stUsuario.cod_tipo = 1
        VariaveisPublicas.stUsuario.codigo = 1
        VariaveisPublicas.stMarketPlace.consultagrupos = 0
        WebServiceLocal.carrega_cadastro_query(1, "update mp_parametros set cod_lojavirtual=1 where cod_lojavirtual is null")
        WebServiceLocal.carrega_cadastro_query(1, "update mp_parametros set campo_originalid=1 where campo_originalid is null")
        WebServiceLocal.carrega_cadastro_query(1, "update mp_parametros set mp_avancado=0 where mp_avancado is null")
        ' Channel 71 is created only when it is missing, so later runs add no duplicate code.
        ' Every order made by novo_pedido points at this channel.
        If WebServiceLocal.carrega_cadastro_query(1, "select codigo from mp_canal where codigo=71").Rows.Count = 0 Then
            WebServiceLocal.carrega_cadastro_query(1, "insert into mp_canal (codigo, descricao, descricaomp, nometabelasku) values (71, 'CANAL TESTE', 'canalteste', '')")
        End If
    End Sub

    ' Texts of the messages shown while the timer answered them.
    Private ReadOnly wc_mensagens As New List(Of String)
    ' Other dialogs the command opens are closed by the timer and kept here.
    Private ReadOnly wo_telas As New List(Of System.Windows.Forms.Form)
    ' Hub order ID typed into frmMP_PegaIDPlugg.
    Private wc_idplugg As String = ""

    ''' <summary>
    ''' Gives back a running timer, and the caller must dispose it, which the tests do with Using. A
    ''' WinForms timer ticks on the UI thread whenever messages are pumped, including while a modal
    ''' dialog waits. On each tick it presses Sim on confirmations, records and dismisses messages,
    ''' answers the ID prompt, and closes loaded screens.
    ''' </summary>
    Private Function responder_dialogos() As System.Windows.Forms.Timer
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                ' OpenForms is copied with ToList first, because the clicks and
                                ' Close calls below remove forms from that collection while the
                                ' loop runs.
                                For Each frm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                    If TypeOf frm Is frmConfirma Then CType(frm, frmConfirma).cmdSim.PerformClick()
                                    If TypeOf frm Is frmMensagem Then
                                        ' The text comes from the shared global, not from the
                                        ' dialog's controls. It is therefore whatever that global
                                        ' holds when a tick finds the dialog open.
                                        wc_mensagens.Add(VariaveisPublicas.wc_mensagem_corpo)
                                        CType(frm, frmMensagem).cmdOk.PerformClick()
                                    End If
                                    ' The prompt is answered only after a test has set wc_idplugg.
                                    ' While the field is empty, the dialog is left alone.
                                    If TypeOf frm Is frmMP_PegaIDPlugg AndAlso wc_idplugg <> "" Then
                                        With CType(frm, frmMP_PegaIDPlugg)
                                            .txtID.Text = wc_idplugg
                                            .optTipoEnvio.EditValue = 1
                                            .cmdConfirma.PerformClick()
                                        End With
                                    End If
                                    ' a screen is closed once its Load is over (the wait window it shows while loading is gone)
                                    If (TypeOf frm Is frmTransferenciaEstoque Or TypeOf frm Is frmMP_ProdutosPedidoImagens) AndAlso Not System.Windows.Forms.Application.OpenForms.OfType(Of frmAguardando).Any() Then
                                        ' A form can still be listed on the next tick before its
                                        ' close takes effect. The Contains check keeps each screen
                                        ' in wo_telas once, which is what Assert.Single counts on.
                                        If Not wo_telas.Contains(frm) Then wo_telas.Add(frm)
                                        frm.Close()
                                    End If
                                Next
                            End Sub
        tm.Start()
        Return tm
    End Function

    ''' <summary>
    ''' Inserts an order on channel 71 with store action 1, total 10 and today's date written as
    ''' yyyy-MM-dd, so the date does not depend on the culture. For example, novo_pedido(14,
    ''' "CLIENTE ENVIADO") stores idplugg 'ID-CLIENTE ENVIADO'. It returns max(codigo), which is the
    ''' new row only if nothing else inserts an order in between.
    ''' </summary>
    Private Function novo_pedido(wn_status As Integer, wc_nome As String) As Integer
        WebServiceLocal.carrega_cadastro_query(1, "insert into mp_pedido (cod_canal, cod_status, cod_lojaacao, fnome, dtcompra, idplugg, vltotal) values (71, " & wn_status & ", 1, '" & wc_nome & "', '" & Format(Today, "yyyy-MM-dd") & "', 'ID-" & wc_nome & "', 10)")
        Return WebServiceLocal.carrega_cadastro_query(1, "select max(codigo) as codigo from mp_pedido").Rows(0)("codigo")
    End Function

    ' Shows the screen; a screen that closes itself while loading fails the test with the messages it showed.
    Private Sub abrir(frm As System.Windows.Forms.Form)
        Try
            frm.Show()
        Catch ex As ObjectDisposedException
            ' The messages are joined with " | ", so two messages "A" and "B" fail the test with
            ' "A | B".
            Assert.Fail(String.Join(" | ", wc_mensagens))
        End Try
    End Sub

    ''' <summary>
    ''' Finds the order's row among those the screen loaded, takes its index in the table, and turns
    ''' that index into a grid handle with GetRowHandle. Focusing that handle makes the bar commands
    ''' act on the order. If the order is not listed, Select returns an empty array and (0) throws.
    ''' </summary>
    Private Sub focar(frm As frmMP_Pedidos, wn_pedido As Integer)
        Dim rw As DataRow = frm.dsPedido.Tables("mp_pedido").Select("codigo=" & wn_pedido)(0)
        frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.dsPedido.Tables("mp_pedido").Rows.IndexOf(rw))
    End Sub

    <Fact>
    Public Sub Pedido_enviado_pelo_botao_Mudar_para_Enviado()
        ' Status 14 must become 19 both in the screen's dataset and in the database. A history row
        ' must record the old status, and the store action must stay 1.
        Dim wn_pedido As Integer = novo_pedido(14, "CLIENTE ENVIADO")
        Using frm As New frmMP_Pedidos, tm = responder_dialogos()
            abrir(frm)
            focar(frm, wn_pedido)
            frm.cmdMudarParaEnviado.PerformClick()
            Assert.Empty(wc_mensagens)
            Assert.Equal(19, CInt(frm.dsPedido.Tables("mp_pedido").Select("codigo=" & wn_pedido)(0)("cod_status")))
        End Using
        ' The inner join returns no row when no history was written. Rows(0) then throws, so a
        ' missing history entry fails the test.
        Dim tb As DataTable = WebServiceLocal.carrega_cadastro_query(1, "select mp_pedido.cod_status, mp_pedido.cod_lojaacao, h.cod_statusde from mp_pedido inner join mp_statuspedidohistorico h on h.cod_pedido=mp_pedido.codigo where mp_pedido.codigo=" & wn_pedido)
        Assert.Equal(19, CInt(tb.Rows(0)("cod_status")))
        Assert.Equal(14, CInt(tb.Rows(0)("cod_statusde")))
        Assert.Equal(1, CInt(tb.Rows(0)("cod_lojaacao")))
    End Sub

    ' An order with no tracking code yet (NULL): Editar Rastreio opens on it and saves the code typed.
    <Fact>
    Public Sub Rastreio_gravado_em_pedido_ainda_sem_rastreio()
        Dim wn_pedido As Integer = novo_pedido(14, "CLIENTE RASTREIO")
        ' The default instance from My.Forms is used here instead of New, and it is disposed by
        ' hand inside the Using. After disposal, My.Forms builds a fresh instance the next time it
        ' is read.
        Dim frm As frmMP_Pedidos = LordaNor.My.MyProject.Forms.frmMP_Pedidos
        ' The second timer types "BR123" into every open Editar Rastreio dialog and confirms it.
        ' It ends with the Using block, together with the general responder.
        Using tm = responder_dialogos(), tm2 As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler tm2.Tick, Sub()
                                     For Each f In System.Windows.Forms.Application.OpenForms.OfType(Of frmMP_EditarRastreio).ToList()
                                         f.txtDescricao.Text = "BR123"
                                         f.cmdConfirma.PerformClick()
                                     Next
                                 End Sub
            tm2.Start()
            abrir(frm)
            focar(frm, wn_pedido)
            frm.cmdEditarRastreio.PerformClick()
            frm.Dispose()
        End Using
        Assert.Empty(wc_mensagens)
        ' ToString turns a column left NULL into "", so an unsaved code fails as a mismatch
        ' instead of a cast error.
        Assert.Equal("BR123", WebServiceLocal.carrega_cadastro_query(1, "select codigorastreio from mp_pedido where codigo=" & wn_pedido).Rows(0)(0).ToString())
    End Sub

    <Fact>
    Public Sub Cancelamento_administrativo_apaga_transferencia_nao_enviada()
        ' The order starts at status 6 and has a transfer in status 1. The administrative cancel
        ' must set status 20 and delete that transfer.
        Dim wn_pedido As Integer = novo_pedido(6, "CLIENTE CANCELADO")
        WebServiceLocal.carrega_cadastro_query(1, "insert into transferencia (cod_pedidomp, cod_status, cod_lojasaida, cod_lojaentrada) values (" & wn_pedido & ", 1, 1, 1)")
        Using frm As New frmMP_Pedidos, tm = responder_dialogos()
            abrir(frm)
            focar(frm, wn_pedido)
            frm.cmdCancelaAdm.PerformClick()
            Assert.Empty(wc_mensagens)
        End Using
        ' The database is checked after End Using, once the screen has been disposed.
        Assert.Equal(20, CInt(WebServiceLocal.carrega_cadastro_query(1, "select cod_status from mp_pedido where codigo=" & wn_pedido).Rows(0)(0)))
        Assert.Equal(0, WebServiceLocal.carrega_cadastro_query(1, "select codigo from transferencia where cod_pedidomp=" & wn_pedido).Rows.Count)
    End Sub

    <Fact>
    Public Sub Pedido_da_loja_conferido_e_separacao_aguardando_loja()
        ' Two orders are created: the one at status 5 is conferred, and the one at status 9 must
        ' not appear in the AGUARDANDO LOJA list.
        Dim wn_pedido As Integer = novo_pedido(5, "CLIENTE LOJA")
        Dim wn_emitir As Integer = novo_pedido(9, "CLIENTE NFE")
        VariaveisPublicas.stUsuario.cod_loja = 1
        Using frm As New frmMP_PedidosLoja, tm = responder_dialogos()
            abrir(frm)
            frm.cmdAguardandoLoja.PerformClick()
            Assert.Empty(frm.dsPedido.Tables("mp_pedido").Select("codigo=" & wn_emitir))
            Dim rw As DataRow = frm.dsPedido.Tables("mp_pedido").Select("codigo=" & wn_pedido)(0)
            ' Clears any rows already selected, so the focused order is the only one marked when
            ' Conferido Loja runs.
            frm.GridView1.ClearSelection()
            frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.dsPedido.Tables("mp_pedido").Rows.IndexOf(rw))
            frm.cmdConferidoLoja.PerformClick()
            Assert.Empty(wc_mensagens)
            ' The flag is checked in the row the screen holds, and after the screen closes it is
            ' checked again in the database.
            Assert.True(CBool(rw("conferidoloja")))
        End Using
        VariaveisPublicas.stUsuario.cod_loja = 0
        Assert.True(CBool(WebServiceLocal.carrega_cadastro_query(1, "select conferidoloja from mp_pedido where codigo=" & wn_pedido).Rows(0)(0)))
    End Sub

    ' AGUARDANDO RETAGUARDA of the main window's marketplace panel (its refresh) and the order list's group 1.
    Private Function aguardando_retaguarda() As Integer()
        ' The dashboard refresh must report success before its table is read from the main
        ' window's default instance. The pair returned is {panel count, list rows}, and the panel
        ' count is 0 when the panel has no AGUARDANDO RETAGUARDA row.
        Assert.True(automatizacao_status.mp_auto_atualizar_dashboard())
        Dim rw() As DataRow = LordaNor.My.MyProject.Forms.frmInicial.DsMPAuto.Tables("mp_grafico_tarefas").Select("descricao='AGUARDANDO RETAGUARDA'")
        Dim ds As DataSet = WebServiceLocal.frmMP_CarregaPedidosOpcoes(1, 4, 0, 1, Today, Today, 0, 0, 0)
        Return {If(rw.Length = 0, 0, CInt(rw(0)("qtd"))), ds.Tables("mp_pedido").Rows.Count}
    End Function

    <Fact>
    Public Sub Painel_conta_uma_vez_pedido_aguardando_com_transferencia_multipla()
        ' Counts are taken before and after adding an order at status 1 that has multiple
        ' transfers and one transfer at status 5. Both counts must rise by exactly one, for
        ' example {3, 3} becoming {4, 4}, even if the order had several transfers.
        Dim wn_antes() As Integer = aguardando_retaguarda()
        Dim wn_pedido As Integer = novo_pedido(1, "CLIENTE MULTIPLA")
        WebServiceLocal.carrega_cadastro_query(1, "update mp_pedido set transferenciamultipla=1 where codigo=" & wn_pedido)
        WebServiceLocal.carrega_cadastro_query(1, "insert into transferencia (cod_pedidomp, cod_status, cod_lojasaida, cod_lojaentrada) values (" & wn_pedido & ", 5, 1, 1)")
        Dim wn_depois() As Integer = aguardando_retaguarda()
        Assert.Equal(wn_antes(1) + 1, wn_depois(1))
        Assert.Equal(wn_antes(0) + 1, wn_depois(0))
    End Sub

    ''' <summary>
    ''' Reads the highest code of the named table. It is called right after an insert to get the key
    ''' of the new row.
    ''' </summary>
    Private Function ultimo_codigo(wc_tabela As String) As Integer
        Return WebServiceLocal.carrega_cadastro_query(1, "select max(codigo) as codigo from " & wc_tabela).Rows(0)("codigo")
    End Function

    <Fact>
    Public Sub Produtos_e_fotos_dos_pedidos_selecionados()
        ' Builds the chain brand → model → model colour → photo → product. An item with quantity 2
        ' at price 15 then ties the product to the order.
        WebServiceLocal.carrega_cadastro_query(1, "insert into marca (descricao) values ('MARCA FOTOS')")
        WebServiceLocal.carrega_cadastro_query(1, "insert into modelo (descricao, cod_marca) values ('MODELO FOTOS', " & ultimo_codigo("marca") & ")")
        Dim wn_modelo As Integer = ultimo_codigo("modelo")
        WebServiceLocal.carrega_cadastro_query(1, "insert into modelo_cor (cod_modelo) values (" & wn_modelo & ")")
        Dim wn_modelocor As Integer = ultimo_codigo("modelo_cor")
        WebServiceLocal.carrega_cadastro_query(1, "insert into modelo_cor_fotos (cod_modelocor, linkimg01) values (" & wn_modelocor & ", 'http://127.0.0.1:1/foto.jpg')")
        WebServiceLocal.carrega_cadastro_query(1, "insert into produto (cod_modelocor, codproprio) values (" & wn_modelocor & ", 'REF-FOTO')")
        Dim wn_pedido As Integer = novo_pedido(2, "CLIENTE FOTOS")
        WebServiceLocal.carrega_cadastro_query(1, "insert into mp_pedidoitem (cod_pedido, cod_produto, cod_modelo, sku, cornet, tamanhonet, qtd, preco) values (" & wn_pedido & ", " & ultimo_codigo("produto") & ", " & wn_modelo & ", 'SKU-FOTO', 'AZUL', 'M', 2, 15)")
        Using frm As New frmMP_Pedidos, tm = responder_dialogos()
            abrir(frm)
            focar(frm, wn_pedido)
            frm.cmdProdutosFotos.PerformClick()
            Assert.Empty(wc_mensagens)
            ' Produtos/Fotos opens the images screen, which the timer closes after its load and
            ' keeps in wo_telas. Exactly one such screen must have opened.
            Assert.Single(wo_telas)
            Dim rw As DataRow = frm.tbRelacaoProdutos.Rows(0)
            Assert.Equal(1, frm.tbRelacaoProdutos.Rows.Count)
            Assert.Equal("http://127.0.0.1:1/foto.jpg", rw("linkfoto"))
            ' The reference is built as order name, " - ", codproprio, " / ", brand, which gives
            ' "CLIENTE FOTOS - REF-FOTO / MARCA FOTOS". The colour/size column joins cornet,
            ' tamanhonet and sku with " / ".
            Assert.Equal("CLIENTE FOTOS - REF-FOTO / MARCA FOTOS", rw("referencia_marca"))
            Assert.Equal("AZUL / M / SKU-FOTO", rw("cor_tamanho"))
        End Using
    End Sub

    <Fact>
    Public Sub Transferencia_do_modelo_do_produto_marketplace()
        ' Store 1 is made active before the transfer screen opens. The timer closes that screen,
        ' and its label must show the model's description.
        WebServiceLocal.carrega_cadastro_query(1, "update loja set ativo=1 where codigo=1")
        WebServiceLocal.carrega_cadastro_query(1, "insert into modelo (descricao) values ('MODELO TRANSF')")
        WebServiceLocal.carrega_cadastro_query(1, "insert into modelo_cor (cod_modelo, cor_aux) values (" & ultimo_codigo("modelo") & ", 'AZUL')")
        WebServiceLocal.carrega_cadastro_query(1, "insert into mp_modelo (cod_modelo, produtomp, modelo_ativo, bloqueioeditar) values (" & ultimo_codigo("modelo") & ", 'PRODUTO TRANSF', 1, 0)")
        Dim wn_produto As Integer = ultimo_codigo("mp_modelo")
        Using frm As New frmMP_Produtos, tm = responder_dialogos()
            abrir(frm)
            frm.cmdBuscaTodos.PerformClick()
            Dim rw As DataRow = frm.tbMPModelo.Select("codigo=" & wn_produto)(0)
            frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbMPModelo.Rows.IndexOf(rw))
            frm.cmdTransferencia.PerformClick()
            Assert.Empty(wc_mensagens)
            Assert.Equal("MODELO TRANSF", CType(wo_telas.Single(), frmTransferenciaEstoque).LabelControl1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Pedido_puxado_da_plataforma_pelo_ID()
        ' Fills a NULL skuantigo and the hub credentials. Authentication must succeed, because its
        ' token authorises the POST below.
        WebServiceLocal.carrega_cadastro_query(1, "update mp_parametros set skuantigo=0 where skuantigo is null")
        VariaveisPublicas.stMarketPlace.clienteid = "cliente"
        VariaveisPublicas.stMarketPlace.clientsecret = "segredo"
        VariaveisPublicas.stMarketPlace.apiuser = "usuario"
        VariaveisPublicas.stMarketPlace.apisecret = "senha"
        Assert.True(rotinas_plugg.autenticar_pluggto(True, False), "no answer from the marketplace stand-in")
        ' A Guid in format "N" is 32 hex digits with no hyphens. The first 8, upper-cased, make
        ' the name unique for each run, for example "ID1A2B3C4D".
        Dim wc_nome As String = "ID" & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper
        Dim wc_pessoa As String = ""
        ' The payer and the receiver get identical name, address and phone fields, each prefixed
        ' with the side's name.
        For Each wc_lado As String In {"payer", "receiver"}
            wc_pessoa &= ",'" & wc_lado & "_name':'" & wc_nome & "','" & wc_lado & "_lastname':'SILVA','" & wc_lado & "_address':'RUA A','" & wc_lado & "_address_number':'10','" & wc_lado & "_address_complement':''," &
                "'" & wc_lado & "_neighborhood':'CENTRO','" & wc_lado & "_city':'CAMPINAS','" & wc_lado & "_state':'SP','" & wc_lado & "_zipcode':'13010000','" & wc_lado & "_phone_area':'19','" & wc_lado & "_phone':'33330000'"
        Next
        ' The JSON is written with single quotes and then turned into double quotes. This keeps
        ' the Visual Basic string literal readable.
        Dim wc_json As String = ("{'channel':'canalteste','channel_account':'CONTA','original_id':'MKT-" & wc_nome & "','status':'approved','total':'30.00','total_paid':'30.00','subtotal':'30.00','shipping':'0','discount':'0'," &
            "'payer_cpf':'12345678909','delivery_type':'Normal'" & wc_pessoa & ",'items':[{'sku':'SKU-ID','name':'CAMISA','quantity':'1','price':'30.00'}]}").Replace("'", """")
        Using wc As New Net.WebClient
            wc.Headers.Add("Authorization", "Bearer " & VariaveisPublicas.stMarketPlace.token)
            wc.Headers.Add("Content-Type", "application/json")
            ' The port comes from LN_SERVICOSREST_PORTA and falls back to 8091. The returned
            ' Order.id is stored in wc_idplugg, so the timer types it into the ID prompt when
            ' Puxar Pedido opens it.
            wc_idplugg = CStr(Newtonsoft.Json.Linq.JObject.Parse(wc.UploadString("http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOSREST_PORTA"), "8091") & "/plugg/orders", wc_json))("Order")("id"))
        End Using

        Using frm As New frmMP_Pedidos, tm = responder_dialogos()
            abrir(frm)
            frm.cmdPuxarPedidoID.PerformClick()
            Assert.Empty(wc_mensagens)
        End Using
        ' One joined row means the order was saved with a single item. The saved name is the first
        ' name and last name joined by a space.
        Dim tb As DataTable = WebServiceLocal.carrega_cadastro_query(1, "select mp_pedido.cod_status, mp_pedido.fnome, mp_pedidoitem.sku from mp_pedido inner join mp_pedidoitem on mp_pedidoitem.cod_pedido=mp_pedido.codigo where mp_pedido.idplugg='" & wc_idplugg & "'")
        Assert.Equal(1, tb.Rows.Count)
        Assert.Equal(1, CInt(tb.Rows(0)("cod_status")))
        Assert.Equal(wc_nome & " SILVA", tb.Rows(0)("fnome"))
        Assert.Equal("SKU-ID", tb.Rows(0)("sku"))
    End Sub

    <Fact>
    Public Sub Preco_padrao_do_produto_enviado_ao_marketplace()
        WebServiceLocal.carrega_cadastro_query(1, "insert into modelo (descricao) values ('MODELO PRECO')")
        Dim wn_modelo As Integer = ultimo_codigo("modelo")
        WebServiceLocal.carrega_cadastro_query(1, "insert into modelo_cor (cod_modelo, cor_aux) values (" & wn_modelo & ", 'PRETO')")
        Dim wn_modelocor As Integer = ultimo_codigo("modelo_cor")
        ' The barcode is "789" followed by the model code; model 42, for example, gives "78942".
        ' The variation check at the end looks for that SKU.
        WebServiceLocal.carrega_cadastro_query(1, "insert into produto (cod_modelocor, codbarras) values (" & wn_modelocor & ", '789" & wn_modelo & "')")
        WebServiceLocal.carrega_cadastro_query(1, "insert into mp_modelo (cod_modelo, produtomp, modelo_ativo, bloqueioeditar, usarskuantigo) values (" & wn_modelo & ", 'PRODUTO PRECO', 1, 0, 0)")
        Dim wn_produto As Integer = ultimo_codigo("mp_modelo")
        ' The default colour row carries price 99.9 and special price 89.9. Both must reach the
        ' hub product.
        WebServiceLocal.carrega_cadastro_query(1, "insert into mp_modelo_cor (cod_modelocor, cod_modelomp, padrao, preco, precoesp) values (" & wn_modelocor & ", " & wn_produto & ", 1, 99.9, 89.9)")
        VariaveisPublicas.stMarketPlace.clienteid = "cliente"
        VariaveisPublicas.stMarketPlace.clientsecret = "segredo"
        VariaveisPublicas.stMarketPlace.apiuser = "usuario"
        VariaveisPublicas.stMarketPlace.apisecret = "senha"

        Using frm As New frmMP_Produtos, tm = responder_dialogos()
            abrir(frm)
            frm.cmdBuscaTodos.PerformClick()
            Dim rw As DataRow = frm.tbMPModelo.Select("codigo=" & wn_produto)(0)
            frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbMPModelo.Rows.IndexOf(rw))
            frm.cmdPrecoPadrao.PerformClick()
            ' xUnit compares the array and the list element by element, so exactly this one
            ' message must have been shown.
            Assert.Equal({"Preço padrão enviado para o Marketplace."}, wc_mensagens)
        End Using
        Dim produto As Newtonsoft.Json.Linq.JToken
        Using wc As New Net.WebClient
            wc.Headers.Add("Authorization", "Bearer " & VariaveisPublicas.stMarketPlace.token)
            produto = Newtonsoft.Json.Linq.JObject.Parse(wc.DownloadString("http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOSREST_PORTA"), "8091") & "/plugg/skus/" & wn_modelo))("Product")
        End Using
        ' With precision 2, both values are rounded to two decimals before they are compared.
        Assert.Equal(99.9, CDbl(produto("price")), 2)
        Assert.Equal(89.9, CDbl(produto("special_price")), 2)
        Assert.Contains(produto("variations"), Function(v) CStr(v("sku")) = "789" & wn_modelo AndAlso CDbl(v("price")) = 99.9)
    End Sub

End Class
