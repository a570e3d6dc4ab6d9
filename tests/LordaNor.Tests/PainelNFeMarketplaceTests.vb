' The NF-e panel's Emitir and correction letter (NF-e service and NF-e library stand-ins) and the
' marketplace parameters screen whose credentials the order sync uses (hub stand-in), through the
' screens' own handlers against the SQL Server stand-in.
Imports LordaNor

Public Class PainelNFeMarketplaceTests
    Implements IDisposable

    Private Const wn_cfop As Integer = 95116
    Private ReadOnly wc_mensagens As New List(Of String)

    Public Sub New()
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        VariaveisPublicas.stUsuario.descricao = "ADMIN"
        VariaveisPublicas.stUsuario.cod_tipo = 1
        VariaveisPublicas.stUsuario.codigo = 1
        Dim wc_servicos As String = "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOS_PORTA"), "8090")
        VariaveisPublicas.wc_cnWebVelmerex = wc_servicos & "/admservicenv.asmx"
        Environment.SetEnvironmentVariable("LN_WEBHOMOLOGACAO_URL", wc_servicos & "/invoicy/homologacao")
    End Sub

    ' The panel's default instance is closed after each test, so the ribbon can open it as a dialog.
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each frm In System.Windows.Forms.Application.OpenForms.OfType(Of frmNFE_Painel)().ToList()
            frm.Close()
        Next
    End Sub

    Private Function sql(wc As String) As DataTable
        Return WebServiceLocal.carrega_cadastro_query(1, wc)
    End Function

    ' Answers the dialogs while a command runs: Sim to questions, Emitir in the emission window
    ' (closed once it has answered), the text of the correction letter or of the cancellation, the
    ' number to void (serie 1), keeping the messages' text.
    Private Function responder_dialogos(Optional wc_texto As String = "", Optional wn_numero As Integer = 0) As System.Windows.Forms.Timer
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
        Dim wo_vistas As New List(Of System.Windows.Forms.Form)
        AddHandler tm.Tick, Sub()
                                For Each frm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                    If TypeOf frm Is frmConfirma Then CType(frm, frmConfirma).cmdSim.PerformClick()
                                    If TypeOf frm Is frmMensagem Then
                                        wc_mensagens.Add(VariaveisPublicas.wc_mensagem_corpo)
                                        CType(frm, frmMensagem).cmdOk.PerformClick()
                                    End If
                                    If Not frm.Visible OrElse wo_vistas.Contains(frm) Then Continue For
                                    ' Posted, so that the timer goes on answering the dialogs the command opens; each once its Load has filled it
                                    ' (the Load's wait window lets the timer tick before).
                                    If TypeOf frm Is frmNFE_Emitir AndAlso CType(frm, frmNFE_Emitir).dsNota.Tables.Count > 0 Then
                                        wo_vistas.Add(frm)
                                        frm.BeginInvoke(New Action(Sub()
                                                                       CType(frm, frmNFE_Emitir).cmdEmitir.PerformClick()
                                                                       If Not frm.IsDisposed Then frm.Close()
                                                                   End Sub))
                                    ElseIf TypeOf frm Is frmNFE_CartaCorrecao AndAlso CType(frm, frmNFE_CartaCorrecao).lblNota.Text <> "999" Then
                                        wo_vistas.Add(frm)
                                        frm.BeginInvoke(New Action(Sub()
                                                                       CType(frm, frmNFE_CartaCorrecao).MemoEdit2.Text = wc_texto
                                                                       CType(frm, frmNFE_CartaCorrecao).SimpleButton1.PerformClick()
                                                                       If Not frm.IsDisposed Then frm.Close()
                                                                   End Sub))
                                    ElseIf TypeOf frm Is frmNFE_Inutilizar AndAlso CType(frm, frmNFE_Inutilizar).MemoEdit2.Text <> "" Then
                                        wo_vistas.Add(frm)
                                        frm.BeginInvoke(New Action(Sub()
                                                                       CType(frm, frmNFE_Inutilizar).spNota.Value = wn_numero
                                                                       CType(frm, frmNFE_Inutilizar).spSerie.Value = 1
                                                                       CType(frm, frmNFE_Inutilizar).SimpleButton1.PerformClick()
                                                                       If Not frm.IsDisposed Then frm.Close()
                                                                   End Sub))
                                    ElseIf TypeOf frm Is frmNFE_Cancelar AndAlso CType(frm, frmNFE_Cancelar).lblNota.Text <> "999" Then
                                        wo_vistas.Add(frm)
                                        frm.BeginInvoke(New Action(Sub()
                                                                       CType(frm, frmNFE_Cancelar).MemoEdit2.Text = wc_texto
                                                                       CType(frm, frmNFE_Cancelar).SimpleButton1.PerformClick()
                                                                       If Not frm.IsDisposed Then frm.Close()
                                                                   End Sub))
                                    End If
                                Next
                            End Sub
        tm.Start()
        Return tm
    End Function

    ' Shows the screen; a screen that closes itself while loading fails the test with the messages it showed.
    Private Sub abrir(frm As System.Windows.Forms.Form)
        Try
            frm.Show()
        Catch ex As ObjectDisposedException
            Assert.Fail(String.Join(" | ", wc_mensagens))
        End Try
    End Sub

    ' A CFOP of sale for the Simples regime.
    Private Sub preparar_cfop()
        If sql("select codigo from nfe_cfop where codigo=" & wn_cfop).Rows.Count = 0 Then
            sql("insert into nfe_cfop (codigo, descricao, natureza, devolucao, entrada, finnfe, s_icms_aliquota, s_icms_cst, s_icms_cstreducao, s_ipi_aliquota, s_ipi_cst, s_pis_aliquota, s_pis_cst, s_cofins_aliquota, s_cofins_cst, optbasesimplesicms, optbasesimplesipi, optbasesimplespis, optbasesimplescofins, ibptsimples, opticmstabelasimples, obs1simples, obs2simples, obs3simples, obs4simples) " &
                "values (" & wn_cfop & ", 'VENDA PAINEL', 'VENDA DE MERCADORIA', 0, 0, 1, 0, '102', '102', 0, '99', 0, '99', 0, '99', 3, 3, 1, 1, 0, 0, '', '', '', '')")
        End If
    End Sub

    ' A store of the Simples regime with its address, in homologation, whose NF-e library keeps its
    ' answers in a folder of its own; a CFOP of sale; a note of that store saved by frmNFE_Nota.
    Private Function nota_pronta() As Integer
        Dim wc_pasta As String = IO.Path.Combine(IO.Path.GetTempPath(), "nfe_" & Guid.NewGuid().ToString("N"))
        sql("insert into loja (fantasia, razaonfe, serie, ultimanota, cod_regime, ie, cnpj, homologacao, chaveacesso, codigoempresa, tipologradouro, logradouro, numero, complemento, bairro, cidade, cidadeibge, estado, cep, fone, ibgeuf, arquivoini) " &
            "values ('LOJA PAINEL', 'LOJA PAINEL LTDA', 1, 700, 1, '111222333444', '11.222.333/0001-81', 1, 'CHAVE-LOJA', 77, 'RUA', 'DAS FLORES', '10', '', 'CENTRO', 'SAO PAULO', 3550308, 'SP', '01001-000', '1133334444', 35, " &
            "'[NFe]" & vbCrLf & "PathEvento=" & wc_pasta & vbCrLf & "PathInu=" & wc_pasta & vbCrLf & "[DFe]" & vbCrLf & "UF=SP')")
        Dim wn_loja As Integer = sql("select max(codigo) as codigo from loja").Rows(0)("codigo")
        preparar_cfop()
        If sql("select codigo from a_estado where sigla='SP'").Rows.Count = 0 Then sql("insert into a_estado (codigo, sigla, descricao) values (9035, 'SP', 'SP')")
        If sql("select codigo from nfe_estados where sigla='SP'").Rows.Count = 0 Then sql("insert into nfe_estados (codigo, sigla, icms) values (9035, 'SP', 18)")
        If sql("select codigo from nfe_frete where codigo=9").Rows.Count = 0 Then sql("insert into nfe_frete (codigo, descricao) values (9, 'SEM FRETE')")
        sql("update parametros set descricaoitemnfe=1 where descricaoitemnfe is null")

        VariaveisPublicas.stNFE = New VariaveisPublicas.StructureNFE
        VariaveisPublicas.stNFE.procedencia = "N"
        VariaveisPublicas.stNFE.operacao = "I"
        VariaveisPublicas.stNFE.codemissor = wn_loja
        VariaveisPublicas.stNFE.codcfop = wn_cfop
        Using tm = responder_dialogos()
            Dim frm As New frmNFE_Nota
            abrir(frm)
            frm.optPessoa.EditValue = 1
            frm.txtRazao.Text = "CLIENTE DO PAINEL"
            frm.txtCPF.Text = "529.982.247-25"
            frm.txtCEP.Text = "01001-000"
            frm.txtLogradouro.Text = "PRACA DA SE"
            frm.txtNumero.Text = "1"
            frm.txtBairro.Text = "SE"
            frm.txtCidade.Text = "SAO PAULO"
            frm.SpinEdit1.EditValue = 3550308
            frm.cmbEstado.EditValue = "SP"
            Dim rw As DataRow = frm.DsNFE.nfe_itens.NewRow
            rw("codigoproduto") = "501"
            rw("descricaoproduto") = "CAMISA DO PAINEL"
            rw("ncm") = "61091000"
            rw("unidadeproduto") = "UN"
            rw("qtd") = 2
            rw("precobruto") = 50D
            rw("desconto") = 0D
            frm.DsNFE.nfe_itens.Rows.Add(rw)
            frm.BarButtonItem1.PerformClick()
        End Using
        Assert.True(VariaveisPublicas.stNFE.confirma, String.Join(" | ", wc_mensagens))
        Return VariaveisPublicas.stNFE.codnota
    End Function

    ' The panel (its default instance, which the dialogs read) with the note focused.
    Private Function painel(wn_codnota As Integer) As frmNFE_Painel
        Dim frm As frmNFE_Painel = LordaNor.My.MyProject.Forms.frmNFE_Painel
        abrir(frm)
        Assert.True(frm.carrega_notacodigo(wn_codnota))
        frm.GridView1.FocusedRowHandle = 0
        Return frm
    End Function

    ' Emitir of the panel builds the note of the focused row's store and CFOP, though stNFE still
    ' holds another store's (an earlier note's): the NF-e service authorizes it with code 100. An
    ' emitted note is not sent again.
    <Fact>
    Public Sub Emitir_do_painel_autoriza_a_nota_da_linha()
        Dim wn_codnota As Integer = nota_pronta()
        VariaveisPublicas.stNFE.codemissor = 999999
        VariaveisPublicas.stNFE.codcfop = 0
        Using tm = responder_dialogos()
            painel(wn_codnota).cmdEmitirSEFAZ.PerformClick()
        End Using
        Dim cab As DataRow = sql("select cod_status, codigosefaz, chaveacesso from nfe_cabec where codigo=" & wn_codnota).Rows(0)
        Assert.True(3 = CInt(cab("cod_status")), String.Join(" | ", wc_mensagens))
        Assert.Equal("100", cab("codigosefaz"))
        Assert.Equal(44, cab("chaveacesso").ToString().Length)

        wc_mensagens.Clear()
        Using tm = responder_dialogos()
            painel(wn_codnota).cmdEmitirSEFAZ.PerformClick()
        End Using
        Assert.Contains("Apenas Notas Fiscais com Status de PRONTA podem ser emitidas.", wc_mensagens)
    End Sub

    ' The correction letter of an emitted note is registered by the authority (135) with its
    ' sequence, and so is the note's cancellation; a text shorter than 15 characters is refused by
    ' the screen, and a letter from a store whose UF is not the key's by the authority.
    <Fact>
    Public Sub Carta_de_correcao_da_nota_emitida()
        Dim wn_codnota As Integer = nota_pronta()
        Using tm = responder_dialogos()
            painel(wn_codnota).cmdEmitirSEFAZ.PerformClick()
        End Using
        Assert.True(3 = CInt(sql("select cod_status from nfe_cabec where codigo=" & wn_codnota).Rows(0)(0)), String.Join(" | ", wc_mensagens))

        wc_mensagens.Clear()
        Using tm = responder_dialogos("curto")
            painel(wn_codnota).cmdCartaCorrecao.PerformClick()
        End Using
        Assert.Contains("Texto da CC-e deve ter pelo menos 15 caracteres.", wc_mensagens)

        wc_mensagens.Clear()
        Using tm = responder_dialogos("Endereco do destinatario: numero 10.")
            painel(wn_codnota).cmdCartaCorrecao.PerformClick()
        End Using
        Assert.Contains("Evento registrado e vinculado a NF-e", wc_mensagens)
        Assert.Equal(1, CInt(sql("select max(cceseq) from nfe_cabeclinks where cod_tipo=4 and cod_cabec=" & wn_codnota).Rows(0)(0)))

        ' A store whose UF code is not the one of the note's key: the authority refuses the letter.
        sql("update loja set ibgeuf=33 where codigo=" & VariaveisPublicas.stNFE.codemissor)
        wc_mensagens.Clear()
        Using tm = responder_dialogos("Endereco do destinatario: numero 12.")
            painel(wn_codnota).cmdCartaCorrecao.PerformClick()
        End Using
        Assert.Contains("Rejeicao: UF diverge da UF autorizadora", wc_mensagens)
        Assert.Equal(1, CInt(sql("select max(cceseq) from nfe_cabeclinks where cod_tipo=4 and cod_cabec=" & wn_codnota).Rows(0)(0)))

        wc_mensagens.Clear()
        Using tm = responder_dialogos("Venda desfeita pelo cliente.")
            painel(wn_codnota).cmdCancelarSEFAZ.PerformClick()
        End Using
        Assert.Contains("Evento registrado e vinculado a NF-e", wc_mensagens)
        Assert.NotEqual(3, CInt(sql("select cod_status from nfe_cabec where codigo=" & wn_codnota).Rows(0)(0)))
    End Sub

    ' A number of the focused note's store is voided by the authority (102) and kept as a voided
    ' note; the same number again is refused by the authority, and no number by the screen.
    <Fact>
    Public Sub Inutilizacao_de_numero_da_loja()
        Dim wn_codnota As Integer = nota_pronta()
        Dim wn_loja As Integer = VariaveisPublicas.stNFE.codemissor
        Using tm = responder_dialogos("", 0)
            painel(wn_codnota).cmdInutilizar.PerformClick()
        End Using
        Assert.Contains("Informe o número a ser inutilizado.", wc_mensagens)

        wc_mensagens.Clear()
        Using tm = responder_dialogos("", 900)
            painel(wn_codnota).cmdInutilizar.PerformClick()
        End Using
        Assert.Contains("Inutilizacao de numero homologado", wc_mensagens)
        Assert.Equal(1, sql("select codigo from nfe_cabec where cod_cfop is null and nota=900 and serie=1 and cod_emissor=" & wn_loja).Rows.Count)

        wc_mensagens.Clear()
        Using tm = responder_dialogos("", 900)
            painel(wn_codnota).cmdInutilizar.PerformClick()
        End Using
        Assert.Contains("Rejeicao: Ja existe pedido de Inutilizacao com a mesma faixa de inutilizacao", wc_mensagens)
        Assert.Equal(1, sql("select codigo from nfe_cabec where nota=900 and serie=1 and cod_emissor=" & wn_loja).Rows.Count)
    End Sub

    ' Clicks the button that shows a nav bar item, as the user does.
    Private Function clicar(pai As System.Windows.Forms.Control, item As DevExpress.XtraNavBar.NavBarItem) As Boolean
        For Each c As System.Windows.Forms.Control In pai.Controls
            Dim link = TryCast(c.Tag, DevExpress.XtraNavBar.NavBarItemLink)
            If TypeOf c Is System.Windows.Forms.Button AndAlso link IsNot Nothing AndAlso link.Item Is item Then
                CType(c, System.Windows.Forms.Button).PerformClick()
                Return True
            End If
            If clicar(c, item) Then Return True
        Next
        Return False
    End Function

    ' The hub credentials and the sync switches saved by Salvar of frmMP_Parametros are what the
    ' start reads; with them the order sync of frmMP_Pedidos brings the hub's order in. An empty
    ' attribute name is refused with the screen's message.
    <Fact>
    Public Sub Credenciais_salvas_sincronizam_pedidos()
        sql("update parametros set marketplace=1")
        sql("update mp_parametros set nomeatrib01='Atributo 1', pt_clientid='', pt_clientsecret='', pt_apiuser='', pt_apisecret='', cod_lojavirtual=1, campo_originalid=1, mp_avancado=0, skuantigo=0")
        If sql("select codigo from mp_canal where codigo=71").Rows.Count = 0 Then
            sql("insert into mp_canal (codigo, descricao, descricaomp, nometabelasku) values (71, 'CANAL TESTE', 'canalteste', '')")
        End If
        If sql("select codigo from venda_pagto").Rows.Count = 0 Then sql("insert into venda_pagto (descricao) values ('MARKETPLACE')")
        preparar_cfop()
        Dim wn_pagto As Integer = sql("select min(codigo) from venda_pagto").Rows(0)(0)

        Using tm = responder_dialogos()
            Using frm As New frmMP_Parametros
                abrir(frm)
                Assert.Equal("Atributo 1", frm.txtAtrib01.Text)
                frm.txtAtrib01.Text = " "
                Assert.True(clicar(frm, frm.navSalvar))
                Assert.Contains("Informe o nome do Atributo 01.", wc_mensagens)

                frm.txtAtrib01.Text = "Cor"
                frm.LookUpEdit1.EditValue = 1
                For Each cmb In {frm.cmbCFOPDentro, frm.cmbCFOPDentrost, frm.cmbCFOPFora, frm.cmbCFOPForast, frm.cmbCFOPDentroE, frm.cmbCFOPForaE}
                    cmb.EditValue = wn_cfop
                Next
                frm.cmbFormaPagto.EditValue = wn_pagto
                frm.txtClientID.Text = "cliente-mp"
                frm.txtClientScret.Text = "segredo-mp"
                frm.txtAPIUser.Text = "usuario-mp"
                frm.txtAPISecret.Text = "senha-mp"
                frm.optconsistenciapedidovenda.EditValue = False
                clicar(frm, frm.navSalvar)
                Assert.True(frm.IsDisposed, String.Join(" | ", wc_mensagens))
            End Using
        End Using
        Dim par As DataRow = sql("select nomeatrib01, pt_clientid, pt_apisecret, cod_formapagto, cfopdentroe from mp_parametros").Rows(0)
        Assert.Equal("Cor", par("nomeatrib01"))
        Assert.Equal("cliente-mp", par("pt_clientid"))
        Assert.Equal("senha-mp", par("pt_apisecret"))
        Assert.Equal(wn_pagto, CInt(par("cod_formapagto")))
        Assert.Equal(wn_cfop.ToString(), par("cfopdentroe"))

        VariaveisPublicas.stMarketPlace.clienteid = ""
        VariaveisPublicas.stMarketPlace.token = ""
        Using frm As New frmInicial
            Assert.True(frm.carregar_dataset())
        End Using
        Assert.Equal("cliente-mp", VariaveisPublicas.stMarketPlace.clienteid)

        Assert.True(rotinas_plugg.autenticar_pluggto(True, False), "no answer from the marketplace stand-in")
        Dim wc_nome As String = "SINC" & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper
        Dim wc_pessoa As String = ""
        For Each wc_lado As String In {"payer", "receiver"}
            wc_pessoa &= ",'" & wc_lado & "_name':'" & wc_nome & "','" & wc_lado & "_lastname':'SOUZA','" & wc_lado & "_address':'RUA B','" & wc_lado & "_address_number':'5','" & wc_lado & "_address_complement':''," &
                "'" & wc_lado & "_neighborhood':'CENTRO','" & wc_lado & "_city':'SANTOS','" & wc_lado & "_state':'SP','" & wc_lado & "_zipcode':'11010000','" & wc_lado & "_phone_area':'13','" & wc_lado & "_phone':'32220000'"
        Next
        Dim wc_json As String = ("{'channel':'canalteste','channel_account':'CONTA','original_id':'MKT-" & wc_nome & "','status':'approved','total':'40.00','total_paid':'40.00','subtotal':'40.00','shipping':'0','discount':'0'," &
            "'payer_cpf':'12345678909','delivery_type':'Normal'" & wc_pessoa & ",'items':[{'sku':'SKU-SINC','name':'BERMUDA','quantity':'1','price':'40.00'}]}").Replace("'", """")
        Using wc As New Net.WebClient
            wc.Headers.Add("Authorization", "Bearer " & VariaveisPublicas.stMarketPlace.token)
            wc.Headers.Add("Content-Type", "application/json")
            wc.UploadString("http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOSREST_PORTA"), "8091") & "/plugg/orders", wc_json)
        End Using

        wc_mensagens.Clear()
        Using frm As New frmMP_Pedidos, tm = responder_dialogos()
            abrir(frm)
            frm.cmdSincronizar.PerformClick()
            Assert.True(frm.dsPedido.Tables("mp_pedido").Select("fnome='" & wc_nome & " SOUZA'").Length = 1, String.Join(" | ", wc_mensagens))
        End Using
    End Sub

End Class
