' The NF-e note and panel, and the marketplace product screen, used as a user does: dialogs opened from
' dialogs, the Delete key, leaving a masked field, Edição Livre.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Implements IDisposable so xUnit calls Dispose after each test.
''' </summary>
Public Class NFeNotaUsoTests
    Implements IDisposable

    Private Const wn_cfop As Integer = 95102
    ''' <summary>
    ''' Gathers each message body and each exception from a timer action; asserts join it as their
    ''' failure text.
    ''' </summary>
    Private ReadOnly wc_mensagens As New List(Of String)
    ''' <summary>
    ''' Forms already handed to an action; a form stays here so it is never handed twice while it
    ''' remains open across ticks.
    ''' </summary>
    Private ReadOnly wo_vistas As New List(Of Form)

#Region "Nota referenciada e janela de produtos do marketplace"
    ' A key typed in the new item row of the referenced notes is saved with the note; the items grid,
    ' which has the same row, gets no blank item.
    <Fact>
    Public Sub Chave_referenciada_digitada_na_linha_nova_e_salva()
        Const wc_chave As String = "35260511222333000181550010000003011000003015"
        Using tm = responder(), frm As frmNFE_Nota = nova_nota()
            frm.Show()
            preencher(frm, "811")
            frm.XtraTabControl2.SelectedTabPage = frm.XtraTabPage4
            ' Of the DataGridViews inside GridControl2, the one without a DataSource is the
            ' new-row editor the test types into.
            Dim linha As DataGridView = frm.GridControl2.Controls.OfType(Of DataGridView)().First(Function(d) d.DataSource Is Nothing)
            linha.Focus()
            linha.CurrentCell = linha.Rows(0).Cells(0)
            ' BeginEdit creates EditingControl; the key is written there as typing would, and the
            ' edit is still open when Salvar is clicked, so saving has to commit it.
            linha.BeginEdit(True)
            linha.EditingControl.Text = wc_chave
            frm.BarButtonItem1.PerformClick()
        End Using
        Assert.True(VariaveisPublicas.stNFE.confirma, String.Join(" | ", wc_mensagens))
        Dim wn_nota As Integer = VariaveisPublicas.stNFE.codnota
        ' Exactly one referenced key is stored, equal to the one typed.
        Assert.Equal({wc_chave}, sql("select referencia from nfe_ref where cod_cabec=" & wn_nota).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
        ' Only item 811 is saved, so the typed row added no blank item.
        Assert.Equal(1, sql("select codigo from nfe_itens where cod_cabec=" & wn_nota).Rows.Count)
    End Sub

    ' Produtos Marketplace (from the ribbon) › Alterar › Cancelar: the product screen, a plain Form, ends and
    ' gives every window back. A window left disabled is closed after 30 s, so the test fails and does not hang.
    <Fact>
    Public Sub Produto_do_marketplace_cancelado_devolve_as_janelas()
        sql("insert into marca (descricao) values ('MARCA CANCELAR')")
        ' Each new row is read back through max(codigo) and used as the key of the next insert.
        sql("insert into modelo (descricao, cod_marca) values ('MODELO CANCELAR', " & sql("select max(codigo) from marca").Rows(0)(0) & ")")
        Dim wn_modelo As Integer = sql("select max(codigo) from modelo").Rows(0)(0)
        sql("insert into modelo_cor (cod_modelo, cor_aux) values (" & wn_modelo & ", 'AZUL')")
        ' The listing as the product screen saves it.
        sql("insert into mp_modelo (cod_modelo, produtomp, modelo, marca, genero, categoria, comprimento, largura, altura, peso, garantia, garantiadescr, cest, categoria1, categoria2, categoria3, descricaomp, modelo_ativo, bloqueioeditar) " &
            "values (" & wn_modelo & ", 'PRODUTO CANCELAR', '', '', '', '', 0, 0, 0, 0, 0, '', '', '', '', '', '', 1, 0)")
        Dim wn_produto As Integer = sql("select max(codigo) from mp_modelo").Rows(0)(0)
        ' A plain visible form whose Enabled state after the test shows whether the chain of modal
        ' windows gave control back.
        Dim dono As New Form With {.ShowInTaskbar = False}
        dono.Show()
        Dim wl_produtos As Boolean = False
        Dim acoes As New Dictionary(Of Type, Action(Of Form)) From {
            {GetType(frmMP_Produtos), Sub(f)
                                          Dim frm = CType(f, frmMP_Produtos)
                                          frm.cmdBuscaTodos.PerformClick()
                                          frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbMPModelo.Rows.IndexOf(frm.tbMPModelo.Select("codigo=" & wn_produto)(0)))
                                          frm.cmdAlterar.PerformClick()
                                          wl_produtos = frm.Enabled
                                          frm.Close()
                                      End Sub},
            {GetType(frmMP_ProdutosManutencao), Sub(f) invocar(f, "navCancelar_LinkClicked", Nothing, Nothing)}}
        ' limite fires once after 30000 ms: it records "janelas presas", then enables and closes
        ' every form but dono, which ends any modal loop still running.
        Using tm = responder(acoes), limite As New Timer With {.Interval = 30000}
            AddHandler limite.Tick, Sub()
                                        limite.Stop()
                                        wc_mensagens.Add("janelas presas")
                                        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x IsNot dono).ToList()
                                            f.Enabled = True
                                            f.DialogResult = DialogResult.Cancel
                                            f.Close()
                                        Next
                                    End Sub
            limite.Start()
            Using ini As New frmInicial
                ' BarButtonItem149 is read by reflection with both Public and NonPublic flags;
                ' clicking it opens the product list from the main form.
                CType(GetType(frmInicial).GetProperty("BarButtonItem149", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(ini), DevExpress.XtraBars.BarItem).PerformClick()
            End Using
        End Using
        ' Read before Dispose, while the owner still exists.
        Dim wl_dono As Boolean = dono.Enabled
        dono.Dispose()
        ' Both the product list after Alterar and the owner must be enabled.
        Assert.True(wl_produtos AndAlso wl_dono, String.Join(" | ", wc_mensagens))
    End Sub
#End Region

    ''' <summary>
    ''' Set anew for each test; unlike NFENotaTests, stUsuario cod_tipo and codigo are also set to 1
    ''' here.
    ''' </summary>
    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        VariaveisPublicas.stUsuario.cod_tipo = 1
        VariaveisPublicas.stUsuario.codigo = 1
        VariaveisPublicas.wc_cnWebVelmerex = "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOS_PORTA"), "8090") & "/admservicenv.asmx"
    End Sub

    ''' <summary>
    ''' The panel comes from My.Forms' default instance, which stays alive between tests while open;
    ''' closing it keeps the next test from reusing an old panel with notes already loaded.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each frm In Application.OpenForms.OfType(Of frmNFE_Painel)().ToList()
            frm.Close()
        Next
    End Sub

    Private Function sql(wc As String) As DataTable
        Return WebServiceLocal.carrega_cadastro_query(1, wc)
    End Function

    ' Answers Sim and Ok; each other screen of the given type, once shown and loaded, goes once to its action (run from the message loop).
    Private Function responder(Optional wo_acoes As Dictionary(Of Type, Action(Of Form)) = Nothing) As Timer
        Dim tm As New Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                    If TypeOf f Is frmConfirma Then CType(f, frmConfirma).cmdSim.PerformClick()
                                    If TypeOf f Is frmMensagem Then
                                        wc_mensagens.Add(VariaveisPublicas.wc_mensagem_corpo)
                                        CType(f, frmMensagem).cmdOk.PerformClick()
                                    End If
                                    ' A form reaches its action only when its exact type is in the
                                    ' dictionary, it is visible, and it was not handed before.
                                    If wo_acoes Is Nothing OrElse Not wo_acoes.ContainsKey(f.GetType()) OrElse Not f.Visible OrElse wo_vistas.Contains(f) Then Continue For
                                    ' Waits while a frmAguardando or frmMensagem is open, so an
                                    ' action never runs under a wait window or a message box.
                                    If Application.OpenForms.OfType(Of frmAguardando).Any() OrElse Application.OpenForms.OfType(Of frmMensagem).Any() Then Continue For
                                    wo_vistas.Add(f)
                                    Dim wp As Action(Of Form) = wo_acoes(f.GetType())
                                    ' BeginInvoke queues the action on the form's message loop, so
                                    ' the tick ends first and the action can open modal dialogs of
                                    ' its own while later ticks keep answering; an exception is
                                    ' recorded instead of reaching the message loop.
                                    f.BeginInvoke(New Action(Sub()
                                                                 Try
                                                                     wp(f)
                                                                 Catch ex As Exception
                                                                     wc_mensagens.Add(ex.ToString())
                                                                 End Try
                                                             End Sub))
                                Next
                            End Sub
        tm.Start()
        Return tm
    End Function

    ''' <summary>
    ''' Calls a non-public instance method by name; the tests fire event handlers this way.
    ''' </summary>
    Private Sub invocar(frm As Form, wc_metodo As String, ParamArray args As Object())
        frm.GetType().GetMethod(wc_metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, args)
    End Sub

    ' A store of regime 3 and a CFOP of sale; a new note of that store.
    Private Function nova_nota() As frmNFE_Nota
        ' Last number 300; unlike preparar_loja, state rates are not set and no parametros row is
        ' inserted, only a null descricaoitemnfe is filled.
        sql("insert into loja (fantasia, razaonfe, serie, ultimanota, cod_regime, ie, cnpj) values ('LOJA USO', 'LOJA USO LTDA', 1, 300, 3, 'ISENTO', '11.222.333/0001-81')")
        If sql("select codigo from nfe_cfop where codigo=" & wn_cfop).Rows.Count = 0 Then
            sql("insert into nfe_cfop (codigo, descricao, natureza, devolucao, n_icms_aliquota, n_icms_cst, n_icms_cstreducao, n_ipi_aliquota, n_ipi_cst, n_pis_aliquota, n_pis_cst, n_cofins_aliquota, n_cofins_cst, optbasenormalicms, opticmstabelanormal, obs1normal, obs2normal, obs3normal, obs4normal) " &
                "values (" & wn_cfop & ", 'VENDA USO', 'VENDA DE MERCADORIA', 0, 12, '00', '20', 0, '53', 1, '01', 3, '01', 1, 1, '', '', '', '')")
        End If
        sql("update parametros set descricaoitemnfe=1 where descricaoitemnfe is null")
        VariaveisPublicas.stNFE = New VariaveisPublicas.StructureNFE
        VariaveisPublicas.stNFE.procedencia = "N"
        VariaveisPublicas.stNFE.operacao = "I"
        ' The emitter is the highest store code, the store just inserted.
        VariaveisPublicas.stNFE.codemissor = sql("select max(codigo) from loja").Rows(0)(0)
        VariaveisPublicas.stNFE.codcfop = wn_cfop
        ' Returned without being shown, so each test picks Show or ShowDialog.
        Return New frmNFE_Nota
    End Function

    Private Sub preencher(frm As frmNFE_Nota, ParamArray wc_codigos As String())
        frm.optPessoa.EditValue = 1
        frm.txtRazao.Text = "CLIENTE USO"
        frm.txtCPF.Text = "529.982.247-25"
        frm.txtCEP.Text = "01001-000"
        frm.txtLogradouro.Text = "PRACA DA SE"
        frm.txtNumero.Text = "1"
        frm.txtBairro.Text = "SE"
        frm.txtCidade.Text = "SAO PAULO"
        frm.SpinEdit1.EditValue = 3550308
        ' Each code gives one item: qtd 1, price 40, no discount, NCM 61091000.
        For Each wc In wc_codigos
            Dim rw As DataRow = frm.DsNFE.nfe_itens.NewRow
            rw("codigoproduto") = wc
            rw("descricaoproduto") = "PRODUTO " & wc
            rw("ncm") = "61091000"
            rw("unidadeproduto") = "UN"
            rw("qtd") = 1
            rw("precobruto") = 40D
            rw("desconto") = 0D
            frm.DsNFE.nfe_itens.Rows.Add(rw)
        Next
        ' The state takes the items in (troca_estado accepts them), as items picked from inside the note are.
        frm.cmbEstado.EditValue = "SP"
    End Sub

    ' A carrier chosen in a dialog opened from the note (itself a dialog): the note is usable after, and its
    ' Sair ends it and gives its owner back.
    <Fact>
    Public Sub Dialogo_aberto_do_dialogo_devolve_a_nota_e_o_dono()
        sql("insert into nfe_transportadora (razaonfe) values ('TRANSPORTADORA USO')")
        Dim dono As New Form With {.ShowInTaskbar = False}
        dono.Show()
        Dim wc_transportadora As String = ""
        Dim acoes As New Dictionary(Of Type, Action(Of Form)) From {
            {GetType(frmNFE_Nota), Sub(f)
                                       Dim n = CType(f, frmNFE_Nota)
                                       n.cmdBuscarTransportadora.PerformClick()
                                       wc_transportadora = n.lblTransportadora.Text
                                       If n.Enabled Then n.cmdSair1.PerformClick()
                                   End Sub},
            {GetType(frmNFE_transportelista), Sub(f)
                                                  Dim l = CType(f, frmNFE_transportelista)
                                                  ' The row index in tbTransporte is used directly as
                                                  ' the focused row handle.
                                                  l.GridView1.FocusedRowHandle = l.tbTransporte.Rows.IndexOf(l.tbTransporte.Select("razaonfe='TRANSPORTADORA USO'")(0))
                                                  invocar(l, "navSelecionar_LinkClicked", Nothing, Nothing)
                                              End Sub}}
        Using tm = responder(acoes)
            ' ShowDialog with dono as owner disables dono until the note closes; the call returns
            ' when Sair ends the note.
            nova_nota().ShowDialog(dono)
        End Using
        ' dono enabled again shows the owner got control back after the nested dialogs.
        Assert.True(dono.Enabled, String.Join(" | ", wc_mensagens))
        dono.Dispose()
        Assert.Equal("TRANSPORTADORA USO", wc_transportadora)
    End Sub

    ' An item deleted with the Delete key leaves the others to be checked and saved.
    <Fact>
    Public Sub Item_apagado_com_Delete_e_nota_salva()
        Using tm = responder(), frm As frmNFE_Nota = nova_nota()
            frm.Show()
            preencher(frm, "801", "802")
            frm.GridView1.FocusedRowHandle = 0
            ' Calls the grid's key handler directly with Delete on focused row 0, so item 801 goes
            ' and only 802 is expected in the saved note.
            invocar(frm, "GridControl1_ProcessGridKey", frm.GridControl1, New KeyEventArgs(Keys.Delete))
            frm.BarButtonItem1.PerformClick()
        End Using
        Assert.True(VariaveisPublicas.stNFE.confirma, String.Join(" | ", wc_mensagens))
        Dim itens = sql("select codigoproduto from nfe_itens where cod_cabec=" & VariaveisPublicas.stNFE.codnota)
        Assert.Equal({"802"}, itens.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
    End Sub

    ' Digits typed in the CPF box take its mask; leaving the field marks an invalid CPF in red, and a valid one clears it.
    <Fact>
    Public Sub Cpf_digitado_e_conferido_ao_sair_do_campo()
        Using tm = responder(), frm As frmNFE_Nota = nova_nota()
            frm.Show()
            frm.optPessoa.EditValue = 1
            ' The first TextBox among the editor's descendants is the box that receives typed
            ' text.
            Dim caixa As TextBox = todos(frm.txtCPF).OfType(Of TextBox).First()
            ' Wrong check digit first, then the valid CPF, in the same box.
            For Each wc As String In {"52998224726", "52998224725"}
                caixa.Focus()
                caixa.Text = ""
                For Each c As Char In wc
                    ' Typing one character at a time through SelectedText lets the mask add its
                    ' dots and dash.
                    caixa.SelectedText = c
                Next
                ' Moving focus to txtRazao and pumping messages with DoEvents makes the CPF
                ' field's leave check run before the asserts.
                frm.txtRazao.Focus()
                Application.DoEvents()
                If wc.EndsWith("6") Then
                    Assert.Equal("529.982.247-26", frm.txtCPF.Text)
                    Assert.Equal("CPF inválido", frm.fraCPF.Text)
                    Assert.Equal(Drawing.Color.Red, caixa.BackColor)
                Else
                    ' The red goes once the CPF is valid (the field takes a transparent colour).
                    Assert.Equal("CPF", frm.fraCPF.Text)
                    Assert.NotEqual(Drawing.Color.Red, caixa.BackColor)
                End If
            Next
        End Using
    End Sub

    ''' <summary>
    ''' All descendant controls, depth-first, each one listed before its own children.
    ''' </summary>
    Private Function todos(c As Control) As List(Of Control)
        Dim l As New List(Of Control)
        For Each x As Control In c.Controls
            l.Add(x)
            l.AddRange(todos(x))
        Next
        Return l
    End Function

    ' Edição Livre: the total changed there is the one the panel shows after.
    <Fact>
    Public Sub Total_do_painel_depois_da_edicao_livre()
        Using tm = responder(), frm As frmNFE_Nota = nova_nota()
            frm.Show()
            preencher(frm, "951")
            ' The note is saved first so the panel can load it by codnota.
            frm.BarButtonItem1.PerformClick()
        End Using
        Dim wn_codnota As Integer = VariaveisPublicas.stNFE.codnota
        Dim acoes As New Dictionary(Of Type, Action(Of Form)) From {
            {GetType(frmNFE_EditarValoresLivre), Sub(f)
                                                     ' Sets tot_nota in the form's private tbCabec, read
                                                     ' by reflection, then invokes its non-public save
                                                     ' handler.
                                                     CType(f.GetType().GetField("tbCabec", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), DataTable).Rows(0)("tot_nota") = 55.5D
                                                     invocar(f, "navSalvar_LinkClicked", Nothing, Nothing)
                                                 End Sub}}
        ' My.Forms default instance; Dispose closes it after the test.
        Dim painel As frmNFE_Painel = LordaNor.My.MyProject.Forms.frmNFE_Painel
        Using tm = responder(acoes)
            painel.Show()
            Assert.True(painel.carrega_notacodigo(wn_codnota))
            ' carrega_notacodigo loads only this note, so row 0 is the note.
            painel.GridView1.FocusedRowHandle = 0
            painel.cmdEditarLivre.PerformClick()
        End Using
        ' The panel's own table holds 55.5 after Edição Livre, so the edited total reached the
        ' panel's row.
        Assert.Equal(55.5D, CDec(painel.tbNotas.Rows(0)("tot_nota")))
    End Sub

    ' Imprimir Espelho of a note not yet issued: the DANFE is made from the document its issue would send, and the wait window closes.
    <Fact>
    Public Sub Espelho_da_nota_nao_emitida()
        ' A unique temporary folder, so the single PDF found there belongs to this test.
        Dim wc_pasta As String = IO.Path.Combine(IO.Path.GetTempPath(), "espelho" & Guid.NewGuid().ToString("N"))
        Using tm = responder(), frm As frmNFE_Nota = nova_nota()
            ' The emitter gets an address, homologacao=1 and an arquivoini whose [DANFE] section
            ' sets PathPDF to the temporary folder where the PDF is written.
            sql("update loja set cidadeibge=3550308, estado='SP', ibgeuf=35, tipologradouro='RUA', logradouro='DAS FLORES', numero='10', complemento='', bairro='CENTRO', cidade='SAO PAULO', cep='01001-000', fone='1133334444', homologacao=1, arquivoini='[DANFE]" & vbLf & "PathPDF=" & wc_pasta & "' where codigo=" & VariaveisPublicas.stNFE.codemissor)
            sql("update nfe_cfop set entrada=0, finnfe=1, optbasenormalipi=3, optbasenormalpis=1, optbasenormalcofins=1, ibptnormal=0 where codigo=" & wn_cfop)
            frm.Show()
            preencher(frm, "961")
            frm.BarButtonItem1.PerformClick()
        End Using
        Dim painel As frmNFE_Painel = LordaNor.My.MyProject.Forms.frmNFE_Painel
        Dim wl_aguardando As Boolean
        Using tm = responder(), tm2 As New Timer With {.Interval = 100}
            ' tm2 closes each visible DANFE viewer through its non-public Sair handler, so the
            ' Imprimir Espelho click can return.
            AddHandler tm2.Tick, Sub()
                                     For Each f In Application.OpenForms.OfType(Of frmNFE_DanfePDF)().Where(Function(x) x.Visible).ToList()
                                         invocar(f, "cmdSair1_ItemClick", Nothing, Nothing)
                                     Next
                                 End Sub
            tm2.Start()
            painel.Show()
            Assert.True(painel.carrega_notacodigo(VariaveisPublicas.stNFE.codnota))
            painel.GridView1.FocusedRowHandle = 0
            painel.cmdImprimirEspelho.PerformClick()
        End Using
        ' Once the mirror has been shown and closed, no wait window is left open.
        wl_aguardando = DevExpress.XtraSplashScreen.SplashScreenManager.IsSplashFormVisible
        Assert.False(wl_aguardando, String.Join(" | ", wc_mensagens))
        ' Single demands exactly one *-nfe.pdf in the folder; its text must hold the item line
        ' built from code 961, its description and quantity 1.
        Dim wc_pdf As String = IO.File.ReadAllText(IO.Directory.GetFiles(wc_pasta, "*-nfe.pdf").Single())
        Assert.Contains("961 / PRODUTO 961 / 1", wc_pdf)
    End Sub

End Class
