' Marketplace screens once configured: a product listed through the marketplace product screen shows in
' Listagem Geral de SKU and in Atualizar Estoque, and Produtos Marketplace queues its stock; a channel made in Canais de Venda lets Pedidos
' Marketplace - Loja open; Conciliar XML de Pedido de Compra lists its statuses. Through the ribbon and the screens' own handlers, against the SQL Server stand-in.
Imports System.Windows.Forms
Imports LordaNor

Public Class MarketplaceConfiguradoTests
    Inherits TesteRibbon

    Private Function primeiro(wc_tabela As String) As Object
        Return consulta("select min(codigo) as c from " & wc_tabela).Rows(0)("c")
    End Function

    ' A new model with its colour, listed through Listagem de Produtos and the product screen (which opens
    ' on a new listing), is in Listagem Geral de SKU with its model as parent SKU; with 3 pairs in stock,
    ' Atualizar Estoque lists it to send, nothing having been sent before.
    <Fact>
    Public Sub Produto_anunciado_no_SKU_e_no_estoque_a_enviar()
        ' The marketplace parameters as Parametros Marketplace saves them, the shipped store virtual and using stock.
        consulta("update mp_parametros set cod_lojavirtual=" & primeiro("loja") & ", padraodescricao=3, garantia=0, garantiadescr='', comprimento=0, largura=0, altura=0, peso=0, margempadrao=0, usarmargemdif='N', margemdif=0, igualarprecos=0")
        consulta("update loja set ativo=1, usaestoquemp=1 where codigo=" & primeiro("loja"))
        Dim wc_marca As String = "MP" & Format(Now, "HHmmssfff")
        consulta("insert into marca (descricao) values ('" & wc_marca & "')")
        Dim wn_marca As Integer = consulta("select codigo from marca where descricao='" & wc_marca & "'").Rows(0)("codigo")
        If consulta("select count(*) as n from fornecedor").Rows(0)("n") = 0 Then consulta("insert into fornecedor (fantasia, razao) values ('FORN MP', 'FORN MP')")
        If consulta("select count(*) as n from unidade").Rows(0)("n") = 0 Then consulta("insert into unidade (codigo, descricao) values (1, 'PAR')")
        consulta("insert into grade (descricao, nome) values ('UNICO', '" & wc_marca & "')")
        Dim wn_grade As Integer = consulta("select codigo from grade where nome='" & wc_marca & "'").Rows(0)("codigo")
        consulta("insert into gradetamanho (cod_grade, cod_tamanho, qtde) values (" & wn_grade & ", " & primeiro("tamanho") & ", 1)")
        pela_ribbon("BarButtonItem212", Sub(f)
                                            If TypeOf f Is frmModelos Then
                                                CType(f, frmModelos).cmdNovoProduto.PerformClick()
                                            ElseIf TypeOf f Is frmProduto Then
                                                Dim frm = CType(f, frmProduto)
                                                frm.TextEdit1.Text = "TENIS " & wc_marca
                                                escolher(frm.LookUpEdit1, wn_marca)
                                                escolher(frm.LookUpEdit2, primeiro("grupo"))
                                                escolher(frm.LookUpEdit3, primeiro("genero"))
                                                escolher(frm.LookUpEdit6, primeiro("categoria"))
                                                frm.LookUpEdit8.EditValue = wn_grade
                                                frm.cmdBotaoGrade.PerformClick()
                                                frm.cmbCor.EditValue = primeiro("cor")
                                                frm.txtCor.Text = "PRETO"
                                                frm.SimpleButton3.PerformClick()
                                                frm.SimpleButton1.PerformClick()
                                            End If
                                        End Sub)
        Dim wn_modelo As Integer = stProduto.cod_modelo

        pela_ribbon("BarButtonItem140", Sub(f)
                                            If TypeOf f Is frmMP_Estoque Then
                                                Dim frm = CType(f, frmMP_Estoque)
                                                frm.LookUpEdit1.EditValue = wn_marca
                                                frm.optEAN.EditValue = 3
                                                frm.SimpleButton5.PerformClick()
                                                frm.GridView1.FocusedRowHandle = 0
                                                clicar(frm, frm.navIncluirEditar)
                                            ElseIf TypeOf f Is frmMP_ProdutosManutencao Then
                                                Dim frm = CType(f, frmMP_ProdutosManutencao)
                                                frm.SimpleButton4.PerformClick()
                                                clicar(frm, frm.navSalvar)
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.Equal("TENIS " & wc_marca, consulta("select produtomp from mp_modelo where cod_modelo=" & wn_modelo).Rows(0)(0).ToString, ignoreCase:=True)

        Dim wc_sku As String = ""
        pela_ribbon("BarButtonItem141", Sub(f)
                                            Dim tb As DataTable = CType(CType(f, frmMP_ProdutosAtrelamentoGeral).AtrelamentoprodutosBindingSource.DataSource, DataTable)
                                            wc_sku = String.Join(";", tb.Select("cod_modelo=" & wn_modelo).Select(Function(r) r("sku_pai").ToString))
                                        End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.Equal(wn_modelo.ToString, wc_sku)

        Dim wn_produto As Integer = consulta("select produto.codigo from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where modelo_cor.cod_modelo=" & wn_modelo).Rows(0)(0)
        consulta("insert into estoque (cod_loja, cod_produto, qtde) values (" & primeiro("loja") & ", " & wn_produto & ", 3)")
        Dim wn_diferenca As Object = Nothing
        pela_ribbon("BarButtonItem131", Sub(f)
                                            Dim frm = CType(f, frmMP_AtualizarEstoque)
                                            frm.SimpleButton1.PerformClick()
                                            Dim tb As DataTable = CType(frm.AtualizarestoqueBindingSource.DataSource, DataTable)
                                            wn_diferenca = tb.Select("codigo=" & wn_produto)(0)("qtddiferenca")
                                        End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.Equal(-3, CInt(wn_diferenca))
    End Sub

    ' A model with one colour and one size (3 in the first store), listed through Listagem de Produtos and the
    ' product screen, which wp_tela handles before Salvar; returns the model's code.
    Private Function anunciar(wp_tela As Action(Of frmMP_ProdutosManutencao)) As Integer
        consulta("update mp_parametros set cod_lojavirtual=" & primeiro("loja") & ", padraodescricao=3, garantia=0, garantiadescr='', comprimento=0, largura=0, altura=0, peso=0, margempadrao=0, usarmargemdif='N', margemdif=0, igualarprecos=0")
        Dim wc_marca As String = "AN" & Format(Now, "HHmmssfff")
        consulta("insert into marca (descricao) values ('" & wc_marca & "')")
        Dim wn_marca As Integer = consulta("select codigo from marca where descricao='" & wc_marca & "'").Rows(0)("codigo")
        consulta("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria, cod_subcategoria, cod_colecao, ativo) values ('BLUSA " & wc_marca & "', " & wn_marca & ", " & primeiro("grupo") & ", " & primeiro("genero") & ", " & primeiro("categoria") & ", " & primeiro("subcategoria") & ", " & primeiro("colecao") & ", 1)")
        Dim wn_modelo As Integer = consulta("select codigo from modelo where cod_marca=" & wn_marca).Rows(0)("codigo")
        consulta("insert into modelo_cor (cod_modelo, cod_cor, cor_aux, precovenda, precocusto) values (" & wn_modelo & ", " & primeiro("cor") & ", 'VERDE', 49.9, 20)")
        Dim wn_modelocor As Integer = consulta("select codigo from modelo_cor where cod_modelo=" & wn_modelo).Rows(0)("codigo")
        consulta("insert into produto (cod_modelocor, cod_tamanho, codbarras) values (" & wn_modelocor & ", " & primeiro("tamanho") & ", '" & wc_marca & "')")
        pela_ribbon("BarButtonItem140", Sub(f)
                                            If TypeOf f Is frmMP_Estoque Then
                                                Dim frm = CType(f, frmMP_Estoque)
                                                frm.LookUpEdit1.EditValue = wn_marca
                                                frm.optEAN.EditValue = 3
                                                frm.SimpleButton5.PerformClick()
                                                frm.GridView1.FocusedRowHandle = 0
                                                clicar(frm, frm.navIncluirEditar)
                                            ElseIf TypeOf f Is frmMP_ProdutosManutencao Then
                                                Dim frm = CType(f, frmMP_ProdutosManutencao)
                                                frm.SimpleButton4.PerformClick()
                                                wp_tela(frm)
                                                clicar(frm, frm.navSalvar)
                                            ElseIf TypeOf f Is frmMP_FotosCor Then
                                                ' The photo links of the colour: one typed, validated and saved.
                                                Dim frm = CType(f, frmMP_FotosCor)
                                                frm.MemoEdit1.Text = wc_foto
                                                todos(frm.fraLink01).OfType(Of Button).First(Function(b) TypeOf b.Tag Is DevExpress.XtraEditors.ButtonsPanelControl.BaseButton).PerformClick()
                                                clicar(frm, frm.navSalvar)
                                            End If
                                        End Sub)
        Return wn_modelo
    End Function
    Private wc_foto As String = ""

    ' A listed model's legacy child SKU (mp_filhoantigo) shows in Listagem Geral de SKU, which lists every model,
    ' whatever model the marketplace screens last held.
    <Fact>
    Public Sub SKU_filho_antigo_na_listagem_geral()
        Dim wn_modelo As Integer = anunciar(Sub(frm)
                                            End Sub)
        Dim wc_codbarras As String = consulta("select produto.codbarras from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where modelo_cor.cod_modelo=" & wn_modelo).Rows(0)(0)
        sql("insert into mp_filhoantigo (codbarras, cod_modelo, skuantigo) values (@p0, @p1, @p2)", wc_codbarras, wn_modelo, "ANT" & wc_codbarras)
        VariaveisPublicas.stMarketPlace.codmodelo = 0
        Dim wc_sku As String = ""
        pela_ribbon("BarButtonItem141", Sub(f)
                                            Dim tb As DataTable = CType(CType(f, frmMP_ProdutosAtrelamentoGeral).AtrelamentoprodutosBindingSource.DataSource, DataTable)
                                            wc_sku = String.Join(";", tb.Select("cod_modelo=" & wn_modelo).Select(Function(r) r("sku_filho").ToString))
                                        End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.Equal("ANT" & wc_codbarras, wc_sku)
    End Sub

    ' A listed colour's photos are linked from its Fotos cell in the product screen (the only route for a colour in
    ' use in the marketplace): the click opens Link para Fotos, whose validated link the product's Salvar keeps.
    <Fact>
    Public Sub Fotos_da_cor_anunciada_pela_celula_do_produto()
        wc_foto = IO.Path.Combine(IO.Path.GetTempPath(), "foto" & Format(Now, "HHmmssfff") & ".png")
        Using bmp As New System.Drawing.Bitmap(40, 40)
            bmp.Save(wc_foto, System.Drawing.Imaging.ImageFormat.Png)
        End Using
        Dim wn_modelo As Integer = anunciar(Sub(frm)
                                                Dim tabela = todos(frm.GridControl3).OfType(Of DataGridView).First(Function(t) t.Visible)
                                                Dim wn_coluna As Integer = tabela.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.HeaderText = "Fotos").Index
                                                GetType(DataGridView).GetMethod("OnCellMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(tabela, {New DataGridViewCellMouseEventArgs(wn_coluna, 0, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))})
                                            End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.Equal(wc_foto, consulta("select linkimg01 from modelo_cor_fotos inner join modelo_cor on modelo_cor_fotos.cod_modelocor=modelo_cor.codigo where modelo_cor.cod_modelo=" & wn_modelo).Rows(0)(0).ToString)
    End Sub

    ' A listing made in the product screen (whose insert gives no modelo_ativo) is active: Produtos Marketplace's
    ' Atualizar Estoque queues its product, with its creation time, instead of failing on an empty active flag.
    <Fact>
    Public Sub Produto_anunciado_atualiza_estoque_pela_fila()
        Dim wn_modelo As Integer = anunciar(Sub(frm)
                                            End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Dim wn_mp As Integer = sql("select codigo from mp_modelo where cod_modelo=@p0", wn_modelo)
        pela_ribbon("BarButtonItem149", Sub(f)
                                            Dim frm = CType(f, frmMP_Produtos)
                                            frm.cmdBuscaTodos.PerformClick()
                                            frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbMPModelo.Rows.IndexOf(frm.tbMPModelo.Select("codigo=" & wn_mp)(0)))
                                            frm.BarButtonItem2.PerformClick()
                                        End Sub)
        Assert.Equal("Estoque direcionado para fila de atualização automática.", String.Join(" | ", wl_mensagens))
        Assert.True(CDate(sql("select max(datacriacao) from mp_autofilaestoque inner join produto on mp_autofilaestoque.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where modelo_cor.cod_modelo=@p0", wn_modelo)) > Now.AddMinutes(-5))
    End Sub

    ' A product listed through the product screen is sent to the hub by Comunicação de Produtos: its colour, new to
    ' the listing, goes as new stock (quantity 0), and the product leaves the pending list.
    <Fact>
    Public Sub Produto_anunciado_enviado_pela_comunicacao()
        VariaveisPublicas.stMarketPlace.clienteid = "cliente"
        VariaveisPublicas.stMarketPlace.clientsecret = "segredo"
        VariaveisPublicas.stMarketPlace.apiuser = "usuario"
        VariaveisPublicas.stMarketPlace.apisecret = "senha"
        Dim wn_modelo As Integer = anunciar(Sub(frm)
                                            End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.False(CBool(consulta("select atualizado from mp_modelo where cod_modelo=" & wn_modelo).Rows(0)(0)))
        pela_ribbon("BarButtonItem134", Sub(f) clicar(f, CType(f, frmMP_ComunicaProduto).navComunicar))
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.True(CBool(consulta("select atualizado from mp_modelo where cod_modelo=" & wn_modelo).Rows(0)(0)))
        Assert.True(rotinas_plugg.autenticar_pluggto(True, False), "no answer from the marketplace stand-in")
        Assert.Equal(0, CInt(hub("/skus/" & wn_modelo)("Product")("variations")(0)("quantity")))
    End Sub

    ' A channel included in Canais de Venda (by the VELMEREX user) has no SKU table name, which
    ' Pedidos Marketplace - Loja takes as "items": the screen opens and lists; the orders screen opens
    ' with the shipped way of reading the order id.
    <Fact>
    Public Sub Canal_incluido_abre_pedidos_da_loja()
        consulta("update mp_parametros set cod_lojavirtual=" & primeiro("loja") & ", mp_avancado=0")
        Dim wn_canal As Integer = consulta("select isnull(max(codigo),0)+1 as c from mp_canal").Rows(0)("c")
        stUsuario.descricao = "VELMEREX"
        pela_ribbon("BarButtonItem132", Sub(f)
                                            If TypeOf f Is frmMP_Canal Then
                                                clicar(f, CType(f, frmMP_Canal).navIncluir)
                                            ElseIf TypeOf f Is frmMP_CanalIncluir Then
                                                Dim frm = CType(f, frmMP_CanalIncluir)
                                                frm.spinCodigo.Value = wn_canal
                                                frm.txtDescricao.Text = "CANAL " & wn_canal
                                                frm.txtDescricaoMP.Text = "canal" & wn_canal
                                                frm.cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        stUsuario.descricao = "ADMIN"
        Assert.Equal(1, consulta("select count(*) from mp_canal where codigo=" & wn_canal).Rows(0)(0))

        Dim wl_aberta As Boolean = False
        pela_ribbon("BarButtonItem224", Sub(f)
                                            wl_aberta = TypeOf f Is frmMP_PedidosLoja
                                            CType(f, frmMP_PedidosLoja).SimpleButton5.PerformClick()
                                        End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.True(wl_aberta)

        consulta("update mp_parametros set campo_originalid=default")
        Using tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, Sub()
                                    For Each f In Application.OpenForms.OfType(Of frmMensagem)().ToList()
                                        wl_mensagens.Add(wc_mensagem_corpo)
                                        f.cmdOk.PerformClick()
                                    Next
                                End Sub
            tm.Start()
            Using frm As New frmMP_Pedidos
                frm.Show()
            End Using
        End Using
        Assert.Equal("", String.Join(" | ", wl_mensagens))
    End Sub

    ' With receiving set to XML reconciliation (Outros Parâmetros), Conciliar XML de Pedido de Compra opens
    ' on the pending XMLs, its status list naming the statuses the screen checks.
    <Fact>
    Public Sub Conciliar_XML_abre_com_os_status()
        consulta("update parametros set recebimentocompleto='C'")
        Dim wc_status As String = ""
        pela_ribbon("BarButtonItem41", Sub(f)
                                           Dim frm = CType(f, frmCompraXML)
                                           wc_status = String.Join(";", CType(frm.RepositorionfestatusBindingSource.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("codigo") & "=" & r("descricao")))
                                       End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.Equal("1=PENDENTE;2=CONCILIADO;5=RECEBIDO", wc_status)
    End Sub

    ' An attribute named in the marketplace parameters opens its register from the ribbon, titled with its name, and a value is added.
    <Fact>
    Public Sub Atributo_nomeado_cadastrado_pela_ribbon()
        consulta("update mp_parametros set nomeatrib01='TECIDO'")
        Dim wc_valor As String = "LINHO " & Format(Now, "HHmmssfff")
        Dim wc_titulo As String = ""
        pela_ribbon("ribatrib01", Sub(f)
                                      If TypeOf f Is frmCadastroPadrao Then
                                          wc_titulo = f.Text
                                          clicar(f, CType(f, frmCadastroPadrao).navIncluir)
                                      ElseIf TypeOf f Is frmCadastroPadraoManutencao Then
                                          CType(f, frmCadastroPadraoManutencao).txtDescricao.Text = wc_valor
                                          CType(f, frmCadastroPadraoManutencao).cmdConfirma.PerformClick()
                                      End If
                                  End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        Assert.Equal("TECIDO", wc_titulo)
        Assert.Equal(1, consulta("select count(*) as n from mp_atrib01 where descricao='" & wc_valor & "'").Rows(0)("n"))
    End Sub

End Class
