' Picking of a marketplace order synced from the hub stand-in, and the DANFE of an issued note, from their ribbon items.
Imports System.Windows.Forms
Imports LordaNor

Public Class PickingDanfeTests
    Inherits TesteRibbon

    ''' <summary>
    ''' Invokes a protected Control method such as OnKeyPress or OnClick through reflection. Invoke
    ''' on the base method dispatches to the control's own override, so the screen's handlers run as
    ''' if the user had acted.
    ''' </summary>
    Private Shared Sub evento(ctl As Control, wc_metodo As String, arg As EventArgs)
        GetType(Control).GetMethod(wc_metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, {arg})
    End Sub

    ' Answers the program's questions (Sim) and messages (kept in wl_mensagens) and hands the other open forms to wp.
    Private Function responder(wp As Action(Of Form)) As Timer
        ' The caller owns the returned timer and must dispose it, as the Using blocks below do.
        ' Each tick scans every open form, so wp sees the same form again on every tick for as
        ' long as it stays open.
        Dim tm As New Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                ' The open forms are copied before the loop because answering a
                                ' form can close it and change the collection.
                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                    If TypeOf f Is frmConfirma Then
                                        CType(f, frmConfirma).cmdSim.PerformClick()
                                    ElseIf TypeOf f Is frmMensagem Then
                                        wl_mensagens.Add(wc_mensagem_corpo)
                                        CType(f, frmMensagem).cmdOk.PerformClick()
                                    Else
                                        ' Every other form, the main screen included, is passed to
                                        ' wp, so wp has to ignore the forms it does not handle.
                                        wp(f)
                                    End If
                                Next
                            End Sub
        tm.Start()
        Return tm
    End Function

    <Fact>
    Public Sub Pedido_separado_item_a_item_deixado_pendente_e_redirecionado()
        consulta("update mp_parametros set cod_lojavirtual=1, campo_originalid=1, mp_avancado=0, skuantigo=0")
        consulta("update mp_pickparametros set r_recusa=1, r_mudastatus=1")
        If consulta("select codigo from mp_canal where codigo=71").Rows.Count = 0 Then consulta("insert into mp_canal (codigo, descricao, descricaomp, nometabelasku) values (71, 'CANAL TESTE', 'canalteste', '')")
        ' Eight upper-case hex characters of a new GUID make this run's store, brand, model, codes
        ' and customer last name unique.
        Dim wc As String = Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper
        consulta("update loja set ativo=1")
        consulta("insert into loja (fantasia, ativo) values ('LJ" & wc & "', 1)")
        ' The max(codigo) read right after the insert is taken as the code of the new store.
        Dim wn_loja2 As Integer = consulta("select max(codigo) as codigo from loja").Rows(0)("codigo")
        consulta("insert into marca (descricao) values ('MARCA " & wc & "')")
        consulta("insert into modelo (descricao, cod_marca) select 'MODELO " & wc & "', max(codigo) from marca")
        consulta("insert into cor (descricao) values ('AZUL')")
        consulta("insert into tamanho (descricao) values ('M')")
        ' The cross join with max() links the newest model to the newest colour. The products
        ' below likewise use the newest colour-model and size.
        consulta("insert into modelo_cor (cod_modelo, cod_cor) select max(modelo.codigo), max(cor.codigo) from modelo, cor")
        Dim wc_foto As String = IO.Path.Combine(IO.Path.GetTempPath(), "foto" & wc & ".png")
        ' A blank 8x8 bitmap is saved to a temp file, so that the photo link points to an image
        ' that exists and the photo viewer has something to load.
        Using bmp As New Drawing.Bitmap(8, 8) : bmp.Save(wc_foto) : End Using
        consulta("insert into modelo_cor_fotos (cod_modelocor, linkimg01) select max(codigo), '" & wc_foto & "' from modelo_cor")
        ' Two products are created, A and B. Each gets barcode wc plus its letter, EAN 789 plus wc
        ' plus its letter, and own code P plus its letter, with 5 units in stock at the new store.
        For Each wc_sku As String In {"A", "B"}
            consulta("insert into produto (cod_modelocor, cod_tamanho, codbarras, codean, codproprio) select max(modelo_cor.codigo), max(tamanho.codigo), '" & wc & wc_sku & "', '789" & wc & wc_sku & "', 'P" & wc_sku & "' from modelo_cor, tamanho")
            consulta("insert into estoque (cod_loja, cod_produto, cod_modelo, qtde) select " & wn_loja2 & ", max(produto.codigo), max(modelo_cor.cod_modelo), 5 from produto, modelo_cor where modelo_cor.codigo=produto.cod_modelocor")
        Next

        ' The order is made in the hub and brought in by the orders screen's pull by ID.
        VariaveisPublicas.stMarketPlace.clienteid = "cliente" : VariaveisPublicas.stMarketPlace.clientsecret = "segredo"
        VariaveisPublicas.stMarketPlace.apiuser = "usuario" : VariaveisPublicas.stMarketPlace.apisecret = "senha"
        Assert.True(rotinas_plugg.autenticar_pluggto(True, False))
        Dim wc_pessoa As String = ""
        For Each wc_lado As String In {"payer", "receiver"}
            ' Unlike the sync test, both sides carry a phone area and a phone. Each side's
            ' fragment ends in a comma so that delivery_type follows it directly.
            wc_pessoa &= "'" & wc_lado & "_name':'CLIENTE','" & wc_lado & "_lastname':'" & wc & "','" & wc_lado & "_address':'RUA A','" & wc_lado & "_address_number':'10','" & wc_lado & "_address_complement':''," &
                "'" & wc_lado & "_neighborhood':'CENTRO','" & wc_lado & "_city':'CAMPINAS','" & wc_lado & "_state':'SP','" & wc_lado & "_zipcode':'13010000','" & wc_lado & "_phone_area':'19','" & wc_lado & "_phone':'33330000',"
        Next
        ' Item A has 1 unit and item B has 2, which gives three units to read during picking.
        Dim wc_json As String = ("{'channel':'canalteste','channel_account':'CONTA','original_id':'MKT-" & wc & "','status':'approved','total':'30.00','total_paid':'30.00','subtotal':'30.00','shipping':'0','discount':'0'," &
            "'payer_cpf':'12345678909'," & wc_pessoa & "'delivery_type':'Expressa','items':[{'sku':'" & wc & "A','name':'CAMISA','quantity':'1','price':'10.00'},{'sku':'" & wc & "B','name':'CALCA','quantity':'2','price':'10.00'}]}").Replace("'", """")
        Dim wc_id As String
        ' The order is posted with the current token to the port in LN_SERVICOSREST_PORTA, or 8091
        ' when it is unset. Its id is read from Order.id in the answer.
        Using cl As New Net.WebClient
            cl.Headers.Add("Authorization", "Bearer " & VariaveisPublicas.stMarketPlace.token)
            cl.Headers.Add("Content-Type", "application/json")
            wc_id = CStr(Newtonsoft.Json.Linq.JObject.Parse(cl.UploadString("http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOSREST_PORTA"), "8091") & "/plugg/orders", wc_json))("Order")("id"))
        End Using
        ' The pull-by-ID dialog is filled with the id and confirmed on each tick for as long as it
        ' stays open.
        Using frm As New frmMP_Pedidos, tm = responder(Sub(f)
                                                       If TypeOf f Is frmMP_PegaIDPlugg Then
                                                           CType(f, frmMP_PegaIDPlugg).txtID.Text = wc_id
                                                           CType(f, frmMP_PegaIDPlugg).optTipoEnvio.EditValue = 1
                                                           CType(f, frmMP_PegaIDPlugg).cmdConfirma.PerformClick()
                                                       End If
                                                   End Sub)
            frm.Show()
            frm.cmdPuxarPedidoID.PerformClick()
        End Using
        Assert.Empty(wl_mensagens)
        ' Issued at the first store, as the NF-e emission leaves it.
        consulta("update mp_pedido set cod_status=14, cod_loja=1, cod_lojaacao=1 where idplugg='" & wc_id & "'")
        Dim wn_pedido As Integer = consulta("select codigo from mp_pedido where idplugg='" & wc_id & "'").Rows(0)("codigo")

        ' wn_vez counts the openings of the picking screen, and wc_bipados gathers the read
        ' counter shown before each read.
        Dim wn_vez As Integer = 0
        Dim wl_foto As Boolean = False
        Dim wc_bipados As String = ""
        pela_ribbon("BarButtonItem146", Sub(f)
                                            If TypeOf f Is frmMP_ListaPicking Then
                                                Dim lista As frmMP_ListaPicking = f
                                                ' Each press of Iniciar with this order focused
                                                ' opens the picking screen, and the picking branch
                                                ' below tells the openings apart by wn_vez.
                                                For wn_v As Integer = 1 To 3
                                                    ' The grid handle comes from the index of this
                                                    ' order's row in mp_pedido, found by its codigo.
                                                    lista.GridView1.FocusedRowHandle = lista.GridView1.GetRowHandle(lista.dsPedido.Tables("mp_pedido").Rows.IndexOf(lista.dsPedido.Tables("mp_pedido").Select("codigo=" & wn_pedido)(0)))
                                                    lista.cmdIniciar.PerformClick()
                                                Next
                                            ElseIf TypeOf f Is frm_MP_Picking Then
                                                Dim pk As frm_MP_Picking = f
                                                wn_vez += 1
                                                ' The second opening redirects without reading. The
                                                ' first and third openings read products.
                                                If wn_vez = 2 Then
                                                    pk.cmdRedireciona.PerformClick()
                                                Else
                                                    Assert.Equal("EXPRESSA", pk.lblTipoEntrega.Text.ToUpper)
                                                    ' Left pending after one unit; then every unit read, which ends the picking.
                                                    For Each wc_cod As String In If(wn_vez = 1, {"789" & wc & "A"}, {"789" & wc & "A", "P" & "B", wc & "B"})
                                                        ' The counter is captured before each read. It shows
                                                        ' 0 before the single read of the first opening,
                                                        ' then 0, 1 and 2 in the third, which gives the
                                                        ' asserted "0012" and shows the third opening
                                                        ' started again from zero.
                                                        wc_bipados &= pk.lblbipadotot.Text
                                                        pk.txtProduto.Text = wc_cod
                                                        ' Enter, Chr(13), sent through OnKeyPress submits
                                                        ' the typed code.
                                                        evento(pk.txtProduto, "OnKeyPress", New KeyPressEventArgs(Chr(13)))
                                                    Next
                                                    ' In a single-line If, both statements after Then
                                                    ' depend on wn_vez = 1. The photo click opens the
                                                    ' viewer checked in the branch below, and then
                                                    ' Pendente leaves the order pending.
                                                    If wn_vez = 1 Then evento(pk.PictureBox1, "OnClick", EventArgs.Empty) : pk.cmdPendente.PerformClick()
                                                End If
                                            ElseIf TypeOf f Is frmMP_FotosCorVerFoto Then
                                                wl_foto = CType(f, frmMP_FotosCorVerFoto).PictureBox1.Image IsNot Nothing
                                            ElseIf TypeOf f Is frmMP_PedidoLojaAtendimento Then
                                                Dim at As frmMP_PedidoLojaAtendimento = f
                                                ' The new store, which received 5 units of each
                                                ' product, is focused before Redirecionar.
                                                at.GridView1.FocusedRowHandle = at.GridView1.GetRowHandle(at.tbLoja.Rows.IndexOf(at.tbLoja.Select("codigo=" & wn_loja2)(0)))
                                                clicar(at, at.navRedirecionar)
                                            End If
                                        End Sub)
        Assert.Empty(wl_mensagens)
        ' The value "0012" and three openings confirm the read, pending, redirect and read
        ' sequence traced above.
        Assert.Equal("0012", wc_bipados)
        Assert.Equal(3, wn_vez)
        Assert.True(wl_foto)
        Dim ped As DataRow = consulta("select cod_loja, picking_ok, cod_status from mp_pedido where codigo=" & wn_pedido).Rows(0)
        ' The redirect moved the order to the new store, and the finished picking set picking_ok.
        Assert.Equal(wn_loja2, ped("cod_loja"))
        Assert.True(ped("picking_ok"))
        Assert.Equal(19, ped("cod_status"))
    End Sub

    <Fact>
    Public Sub DANFE_da_nota_emitida_gravado_em_PDF_pelo_Painel()
        ' A new temp folder named from a GUID receives the PDF. It is written into the store's
        ' arquivoini as PathPDF.
        Dim wc_pasta As String = IO.Path.Combine(IO.Path.GetTempPath(), "danfe" & Guid.NewGuid().ToString("N"))
        ' The homologation URL points at the local services port in LN_SERVICOS_PORTA, or 8090
        ' when it is unset.
        Environment.SetEnvironmentVariable("LN_WEBHOMOLOGACAO_URL", "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOS_PORTA"), "8090") & "/invoicy/homologacao")
        ' arquivoini is INI text with a [DANFE] section, lines split by vbLf, PathPDF naming the
        ' folder and PathLogo left empty.
        consulta("insert into loja (fantasia, cnpj, homologacao, cod_regime, chaveacesso, codigoempresa, arquivoini) values ('LOJA DANFE', '11222333000181', 1, 1, 'CHAVE-LOJA', 77, '[DANFE]" & vbLf & "PathPDF=" & wc_pasta & vbLf & "PathLogo=')")
        Dim wn_loja As Integer = consulta("select max(codigo) as codigo from loja").Rows(0)("codigo")
        ' A random number from 10000 to 99998 (Next excludes the upper bound) lets the Painel find
        ' this note by its number.
        Dim wn_nota As Integer = New Random().Next(10000, 99999)
        consulta("insert into nfe_cabec (cod_status, nota, serie, cod_emissor, dtemissao) values (2, " & wn_nota & ", 1, " & wn_loja & ", '" & Format(Today, "yyyy-MM-dd") & "')")
        VariaveisPublicas.stUsuario.descricao = "VELMEREX"
        VariaveisPublicas.stNFE.tipoemissao = "N"
        VariaveisPublicas.stNFE.notamarketplace = False
        ' The emission reads the note and the emitter from shared settings, so they are pointed at
        ' the rows just inserted.
        VariaveisPublicas.stNFE.codnota = consulta("select max(codigo) as codigo from nfe_cabec").Rows(0)("codigo")
        VariaveisPublicas.stNFE.codemissor = wn_loja
        ' An empty wp means the timer only answers questions and messages during the emission.
        Using frm As New frmNFE_Emitir, tm = responder(Sub(f)
                                                       End Sub)
            frm.Show()
            ' The XML is placed in shared state after Show and before Emitir. Its nNF matches the
            ' inserted note, and its product line is the text later looked for in the PDF.
            VariaveisPublicas.stNFE.TAG_Velmerex = "<Envio><ModeloDocumento>NFe</ModeloDocumento><Versao>4.00</Versao><ide><cNF>12345678</cNF><cUF>35</cUF><natOp>VENDA</natOp>" &
                "<mod>55</mod><serie>1</serie><nNF>" & wn_nota & "</nNF><dhEmi>2024-05-10T10:00:00</dhEmi><tpEmis>1</tpEmis></ide><emit><CNPJ_emit>11222333000181</CNPJ_emit><xNome>LOJA DANFE</xNome></emit>" &
                "<det><detItem><prod><cProd>111</cProd><xProd>CAMISA AZUL</xProd><qCOM>2</qCOM><vProd>100.00</vProd></prod></detItem></det><total><vNF>100.00</vNF></total></Envio>"
            frm.cmdEmitir.PerformClick()
        End Using
        Assert.Empty(wl_mensagens)
        ' The access key saved by the emission names the PDF file, as the key followed by
        ' "-nfe.pdf".
        Dim wc_chave As String = consulta("select chaveacesso from nfe_cabec where codigo=" & VariaveisPublicas.stNFE.codnota).Rows(0)("chaveacesso")

        pela_ribbon("BarButtonItem222", Sub(f)
                                            If TypeOf f Is frmNFE_Painel Then
                                                ' The Painel searches by the note number, focuses
                                                ' the first result row and asks for the DANFE.
                                                ' Clicking lblPDF on the DANFE form then writes the
                                                ' file.
                                                CType(f, frmNFE_Painel).spNota.Value = wn_nota
                                                CType(f, frmNFE_Painel).SimpleButton2.PerformClick()
                                                CType(f, frmNFE_Painel).GridView1.FocusedRowHandle = 0
                                                CType(f, frmNFE_Painel).cmdDANFE.PerformClick()
                                            ElseIf TypeOf f Is frmNFE_Danfe Then
                                                evento(CType(f, frmNFE_Danfe).lblPDF, "OnClick", EventArgs.Empty)
                                            End If
                                        End Sub)
        ' The file is read as text, and the assertions expect the PDF header and the product and
        ' note number texts in it.
        Dim wc_pdf As String = IO.File.ReadAllText(IO.Path.Combine(wc_pasta, wc_chave & "-nfe.pdf"))
        Assert.StartsWith("%PDF", wc_pdf)
        Assert.Contains("CAMISA AZUL / 2 /", wc_pdf)
        Assert.Contains("Numero: " & wn_nota, wc_pdf)
    End Sub

End Class
