' The NF-e note editor (frmNFE_Nota) against the SQL Server stand-in: a new note saved through its Salvar button, and the rules of its checks and bar items.
Imports LordaNor

''' <summary>
''' Each test builds its own store with preparar_loja, so note numbers start from a known
''' ultimanota. State shared with the forms goes through VariaveisPublicas, which the constructor
''' and abrir_nota_nova set before any form is created.
''' </summary>
Public Class NFENotaTests

    ''' <summary>
    ''' CFOP code inserted into nfe_cfop only when absent, so every test and every run reuses the
    ''' same row; each note opened here gets it through stNFE.codcfop.
    ''' </summary>
    Private Const wn_cfop As Integer = 95101

    ''' <summary>
    ''' xUnit builds a new instance for each test, so these globals are set again before every test;
    ''' they must be in place before any form is constructed, since the forms read them.
    ''' </summary>
    Public Sub New()
        ' Sets pt-BR so decimal and date text in the forms and in Format calls follows Brazilian
        ' conventions whatever the machine's own culture.
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        ' Address of the web service the forms call: the port comes from LN_SERVICOS_PORTA, or
        ' 8090 when that variable is unset.
        VariaveisPublicas.wc_cnWebVelmerex = "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOS_PORTA"), "8090") & "/admservicenv.asmx"
    End Sub

    ''' <summary>
    ''' Every statement, select or not, goes through the application's own query helper; for inserts
    ''' and updates the returned table is simply ignored.
    ''' </summary>
    Private Function sql(wc As String) As DataTable
        Return WebServiceLocal.carrega_cadastro_query(1, wc)
    End Function

    ''' <summary>
    ''' A WinForms timer ticks only while a message loop runs, including the nested loop of a modal
    ''' dialog; so while a button holds a frmConfirma or frmMensagem open, a tick presses Sim or Ok
    ''' and the click can return. Callers wrap it in Using, which stops and disposes it.
    ''' </summary>
    Private Function responder_dialogos() As System.Windows.Forms.Timer
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                ' ToList copies OpenForms first, because pressing a button closes
                                ' its form and would change the collection during the loop.
                                For Each frm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                    If TypeOf frm Is frmConfirma Then CType(frm, frmConfirma).cmdSim.PerformClick()
                                    If TypeOf frm Is frmMensagem Then CType(frm, frmMensagem).cmdOk.PerformClick()
                                Next
                            End Sub
        tm.Start()
        Return tm
    End Function

    ' A store of regime 3 and a CFOP that takes ICMS from the state table.
    Private Function preparar_loja(wn_ultimanota As Integer) As Integer
        ' Each call adds a new store whose ultimanota is the given number, so its next note is
        ' expected to be that number plus one: 500 gives 501.
        sql("insert into loja (fantasia, razaonfe, serie, ultimanota, cod_regime, ie, cnpj) values ('LOJA NFE', 'LOJA NFE LTDA', 1, " & wn_ultimanota & ", 3, 'ISENTO', '11.222.333/0001-81')")
        ' The row's n_icms_cst '00' and n_icms_cstreducao '20' are the CSTs the tests expect
        ' without and with a base reduction; PIS 1% and COFINS 3% give the item values asserted
        ' later; the blank and padded observations test how infcpl is built.
        If sql("select codigo from nfe_cfop where codigo=" & wn_cfop).Rows.Count = 0 Then
            sql("insert into nfe_cfop (codigo, descricao, natureza, devolucao, n_icms_aliquota, n_icms_cst, n_icms_cstreducao, n_ipi_aliquota, n_ipi_cst, n_pis_aliquota, n_pis_cst, n_cofins_aliquota, n_cofins_cst, optbasenormalicms, opticmstabelanormal, obs1normal, obs2normal, obs3normal, obs4normal) " &
                "values (" & wn_cfop & ", 'VENDA TESTE', 'VENDA DE MERCADORIA', 0, 12, '00', '20', 0, '53', 1, '01', 3, '01', 1, 1, 'OBS UM', '', ' OBS TRES ', '')")
        End If
        ' The tests tell the two states apart by these rates, 18 for SP and 20 for RJ; a note
        ' whose state ends as RJ is expected to carry 20%.
        For Each wc_uf As String In {"SP", "RJ"}
            sql("update nfe_estados set icms=" & If(wc_uf = "SP", 18, 20) & " where sigla='" & wc_uf & "'")
        Next
        ' Makes sure parametros has a row and that descricaoitemnfe is not null; values already
        ' set are left unchanged.
        If sql("select descricaoitemnfe from parametros").Rows.Count = 0 Then sql("insert into parametros (descricaoitemnfe) values (1)")
        sql("update parametros set descricaoitemnfe=1 where descricaoitemnfe is null")
        ' The new store is taken as the highest codigo, which relies on codigo growing with each
        ' insert.
        Return sql("select max(codigo) as codigo from loja").Rows(0)("codigo")
    End Function

    ''' <summary>
    ''' stNFE is filled before the form exists because the form reads origin, operation, emitter and
    ''' CFOP from it; confirma and codnota are read back from it after saving. Show keeps the form
    ''' non-modal so the test keeps control.
    ''' </summary>
    Private Function abrir_nota_nova(wn_loja As Integer) As frmNFE_Nota
        VariaveisPublicas.stNFE = New VariaveisPublicas.StructureNFE
        VariaveisPublicas.stNFE.procedencia = "N"
        VariaveisPublicas.stNFE.operacao = "I"
        VariaveisPublicas.stNFE.codemissor = wn_loja
        VariaveisPublicas.stNFE.codcfop = wn_cfop
        Dim frm As New frmNFE_Nota
        frm.Show()
        Return frm
    End Function

    ''' <summary>
    ''' optPessoa 1 with a CPF gives a person as recipient; consiste_campos accepts this CPF, and
    ''' the third test makes it fail by changing its last digit.
    ''' </summary>
    Private Sub preencher_destinatario(frm As frmNFE_Nota)
        frm.optPessoa.EditValue = 1
        frm.txtRazao.Text = "CLIENTE DA NOTA"
        frm.txtCPF.Text = "529.982.247-25"
        frm.txtCEP.Text = "01001-000"
        frm.txtLogradouro.Text = "PRACA DA SE"
        frm.txtNumero.Text = "1"
        frm.txtBairro.Text = "SE"
        frm.txtCidade.Text = "SAO PAULO"
        frm.SpinEdit1.EditValue = 3550308
    End Sub

    ''' <summary>
    ''' Adds the row straight to the item table, not through the grid; the form computes totals and
    ''' taxes later from qtd, precobruto and desconto, a discount per unit: 100 less 10 gives
    ''' precoliquido 90.
    ''' </summary>
    Private Sub incluir_item(frm As frmNFE_Nota, wc_codigo As String, wc_ncm As String, wn_qtd As Integer, wn_preco As Decimal, wn_desconto As Decimal)
        Dim rw As DataRow = frm.DsNFE.nfe_itens.NewRow
        rw("codigoproduto") = wc_codigo
        rw("descricaoproduto") = "PRODUTO " & wc_codigo
        rw("ncm") = wc_ncm
        rw("unidadeproduto") = "UN"
        rw("qtd") = wn_qtd
        rw("precobruto") = wn_preco
        rw("desconto") = wn_desconto
        frm.DsNFE.nfe_itens.Rows.Add(rw)
    End Sub

    <Fact>
    Public Sub Nota_nova_salva_pelo_botao_Salvar()
        ' Last number 500, so the saved note must be 501.
        Dim wn_loja As Integer = preparar_loja(500)
        ' Using stops the dialog timer when the block ends, before the asserts run.
        Using tm = responder_dialogos()
            Dim frm As frmNFE_Nota = abrir_nota_nova(wn_loja)
            preencher_destinatario(frm)
            ' SP first, then the items, then RJ: the 20% asserted below shows a change of state
            ' gives the new state's rate to items already in the grid.
            frm.cmbEstado.EditValue = "SP"
            incluir_item(frm, "111", "61091000", 2, 100D, 10D)
            incluir_item(frm, "222", "62034200", 1, 50D, 0D)
            frm.cmbEstado.EditValue = "RJ"
            ' BarButtonItem1 saves the note; its confirmations and messages are answered by the
            ' timer.
            frm.BarButtonItem1.PerformClick()
        End Using
        Assert.True(VariaveisPublicas.stNFE.confirma)

        Dim cab As DataRow = sql("select * from nfe_cabec where codigo=" & VariaveisPublicas.stNFE.codnota).Rows(0)
        Assert.Equal(501, CInt(cab("nota")))
        Assert.Equal("CLIENTE DA NOTA", cab("d_razaonfe"))
        ' Blank observations are dropped and ' OBS TRES ' is trimmed before the rest are joined
        ' with CRLF.
        Assert.Equal("OBS UM" & vbCrLf & "OBS TRES", cab("infcpl"))
        ' Products 2×100 + 1×50 = 250; discount 2 units × 10 = 20; note 250 − 20 = 230.
        Assert.Equal(250D, CDec(cab("tot_produtos")))
        Assert.Equal(20D, CDec(cab("tot_desconto")))
        Assert.Equal(230D, CDec(cab("tot_nota")))
        ' Rio's 20% from the state table, on 180 + 50.
        Assert.Equal(46D, CDec(cab("tot_icms")))
        ' Saving also moves the store's ultimanota to the number just used.
        Assert.Equal(501, CInt(sql("select ultimanota from loja where codigo=" & wn_loja).Rows(0)("ultimanota")))
        ' Ordered by product code so row 0 is item 111.
        Dim itens As DataTable = sql("select * from nfe_itens where cod_cabec=" & VariaveisPublicas.stNFE.codnota & " order by codigoproduto")
        Assert.Equal(2, itens.Rows.Count)
        ' 100 less the unit discount of 10 is 90, times 2 units is 180.
        Assert.Equal(90D, CDec(itens.Rows(0)("precoliquido")))
        Assert.Equal(180D, CDec(itens.Rows(0)("totalproduto")))
        Assert.Equal(20D, CDec(itens.Rows(0)("p_icms_aliquota")))
        ' '00' is the CFOP's n_icms_cst, as this item has no base reduction.
        Assert.Equal("00", itens.Rows(0)("p_icms_cst"))
        ' PIS 1% and COFINS 3% on the product total.
        Assert.Equal(1.8D, CDec(itens.Rows(0)("p_pis_valor")))
        Assert.Equal(5.4D, CDec(itens.Rows(0)("p_cofins_valor")))
    End Sub

    <Fact>
    Public Sub Reducao_de_base_e_frete_entram_nos_valores()
        ' Each call creates its own store, so this test and the last one can both start from 700
        ' without sharing note numbers.
        Dim wn_loja As Integer = preparar_loja(700)
        Using tm = responder_dialogos()
            Using frm As frmNFE_Nota = abrir_nota_nova(wn_loja)
                preencher_destinatario(frm)
                frm.cmbEstado.EditValue = "SP"
                incluir_item(frm, "333", "64039990", 4, 25D, 0D)
                ' The item's ICMS rate is overridden with 18 and a 40% base reduction is set
                ' before any calculation runs.
                frm.DsNFE.nfe_itens.Rows(0)("P_icms_aliquota") = 18
                frm.DsNFE.nfe_itens.Rows(0)("reducaobase") = 40
                ' CalcEdit1 gets 15; the asserts show it joins the ICMS base as freight, cut by
                ' the same 40%.
                frm.CalcEdit1.EditValue = 15D
                ' Runs the steps of a save one by one without saving: consiste_campos, then
                ' acerta_valores, then transfere_itens; each returns True when it succeeds.
                Assert.True(frm.consiste_campos())
                Assert.True(frm.acerta_valores())
                Dim rw As DataRow = frm.DsNFE.nfe_itens.Rows(0)
                ' 25 less 40% gives a base of 15 a unit, 60 for four, and the freight 15 less 40% adds 9; ICMS 18% of it.
                Assert.Equal(15D, CDec(rw("baseicmsunitario")))
                Assert.Equal(69D, CDec(rw("baseicmstotal")))
                Assert.Equal(12.42D, CDec(rw("P_icms_valor")))
                ' The CST becomes the CFOP's n_icms_cstreducao '20' because a reduction is set.
                Assert.Equal("20", rw("P_icms_cst"))
                Assert.True(frm.transfere_itens())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Campos_e_NCM_invalidos_nao_deixam_salvar()
        Dim wn_loja As Integer = preparar_loja(800)
        Using tm = responder_dialogos()
            Using frm As frmNFE_Nota = abrir_nota_nova(wn_loja)
                preencher_destinatario(frm)
                frm.cmbEstado.EditValue = "SP"
                ' Each check returns False on the first rule that fails, so the fields are
                ' corrected in turn to reach the next rule: items, then CPF, then phone.
                Assert.False(frm.consiste_campos())          ' no items
                incluir_item(frm, "444", "12345678", 1, 10D, 0D)
                frm.txtCPF.Text = "529.982.247-26"
                Assert.False(frm.consiste_campos())          ' CPF check digit
                frm.txtCPF.Text = "529.982.247-25"
                frm.txtFone.Text = "123"
                Assert.False(frm.consiste_campos())          ' phone too short
                frm.txtFone.Text = "(11) 3333-4444"
                Assert.True(frm.consiste_campos())
                ' consiste_lista_ncm is a check apart from consiste_campos: the fields already
                ' pass while NCM 12345678 is still refused.
                Assert.False(frm.consiste_lista_ncm())       ' NCM the service does not know
                frm.DsNFE.nfe_itens.Rows(0)("ncm") = "4202220"
                Assert.False(frm.consiste_lista_ncm())       ' 7 digits
                frm.DsNFE.nfe_itens.Rows(0)("ncm") = "42022200"
                Assert.True(frm.consiste_lista_ncm())
            End Using
        End Using
        ' Nothing was saved, so no nfe_cabec row carries number 801.
        Assert.Equal(0, sql("select codigo from nfe_cabec where nota=801").Rows.Count)
    End Sub

    <Fact>
    Public Sub Numero_da_nota_e_itens_de_outra_nota()
        ' Last number 900, so the first note saved is 901.
        Dim wn_loja As Integer = preparar_loja(900)
        Using tm = responder_dialogos()
            Dim frm As frmNFE_Nota = abrir_nota_nova(wn_loja)
            preencher_destinatario(frm)
            frm.cmbEstado.EditValue = "SP"
            incluir_item(frm, "555", "61091000", 3, 40D, 0D)
            frm.BarButtonItem1.PerformClick()
        End Using
        ' codnota is the nfe_cabec codigo of the first note; the copy step below looks for it in
        ' the note list.
        Dim wn_primeira As Integer = VariaveisPublicas.stNFE.codnota
        ' Another note takes 901 meanwhile: Nº da Nota gives the next one.
        sql("update loja set ultimanota=905 where codigo=" & wn_loja)

        Using tm = responder_dialogos()
            Using frm As frmNFE_Nota = abrir_nota_nova(wn_loja)
                ' BarButtonItem2 reads ultimanota again, so the label shows 905 + 1 = 906 rather
                ' than a number kept since the form opened.
                frm.BarButtonItem2.PerformClick()
                Assert.Equal("906", frm.lblNota.Text)
                VariaveisPublicas.stNFE.transferenciadefeito = "N"
                ' A second timer, apart from the Sim/Ok one, answers the dialogs BarButtonItem22
                ' opens: it sets 901 in frmNFE_NumeroTransferencia and, in frmNFE_NumeroNota,
                ' focuses the first note's row before confirming.
                Dim tmNota As New System.Windows.Forms.Timer With {.Interval = 200}
                AddHandler tmNota.Tick, Sub()
                                            For Each f As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                                If TypeOf f Is frmNFE_NumeroTransferencia Then
                                                    CType(f, frmNFE_NumeroTransferencia).spTransferencia.Value = 901
                                                    CType(f, frmNFE_NumeroTransferencia).SimpleButton1.PerformClick()
                                                End If
                                                If TypeOf f Is frmNFE_NumeroNota Then
                                                    Dim fn As frmNFE_NumeroNota = CType(f, frmNFE_NumeroNota)
                                                    ' Every grid row is scanned because the note's
                                                    ' position in the list is unknown; if several
                                                    ' matched, the last would stay focused.
                                                    For h As Integer = 0 To fn.GridView1.RowCount - 1
                                                        If CInt(fn.GridView1.GetRowCellValue(h, "codigo")) = wn_primeira Then fn.GridView1.FocusedRowHandle = h
                                                    Next
                                                    fn.cmdConfirma.PerformClick()
                                                End If
                                            Next
                                        End Sub
                tmNota.Start()
                frm.BarButtonItem22.PerformClick()
                tmNota.Stop()
                ' One item, 555 with qtd 3, shows the first note's items were copied into the new
                ' one.
                Assert.Equal(1, frm.DsNFE.nfe_itens.Rows.Count)
                Assert.Equal("555", frm.DsNFE.nfe_itens.Rows(0)("codigoproduto"))
                Assert.Equal(3, CInt(frm.DsNFE.nfe_itens.Rows(0)("qtd")))
            End Using
        End Using
    End Sub

    ' The button that the nav bar stand-in draws for a link caption.
    Private Function botao(pai As System.Windows.Forms.Control, wc_texto As String) As System.Windows.Forms.Button
        ' Depth-first search through all nested controls; returns the first Button whose Text
        ' equals the caption, or Nothing when none does.
        For Each c As System.Windows.Forms.Control In pai.Controls
            If TypeOf c Is System.Windows.Forms.Button AndAlso c.Text = wc_texto Then Return c
            Dim b = botao(c, wc_texto)
            If b IsNot Nothing Then Return b
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Highest codigo of a table, read right after an insert to get the row just added; relies on
    ''' codigo growing with each insert.
    ''' </summary>
    Private Function ultimo(wc_tabela As String) As Integer
        Return sql("select max(codigo) as codigo from " & wc_tabela).Rows(0)("codigo")
    End Function

    <Fact>
    Public Sub Itens_da_venda_escolhida_pelo_botao_Venda()
        Dim wn_loja As Integer = preparar_loja(1000)
        ' cod_loja 0 in the user globals is set before the sale search opens.
        VariaveisPublicas.stUsuario.cod_loja = 0
        ' venda_tipo 1 and unidade 91 have fixed codes, so they are created only when missing; the
        ' other rows are new on each run and found through ultimo.
        If sql("select codigo from venda_tipo where codigo=1").Rows.Count = 0 Then sql("insert into venda_tipo (codigo, descricao) values (1, 'VENDA')")
        If sql("select codigo from unidade where codigo=91").Rows.Count = 0 Then sql("insert into unidade (codigo, descricao) values (91, 'PAR')")
        sql("insert into categoria (descricao) values ('CALCADO')")
        sql("insert into modelo (descricao, ncm, cod_unidade, cod_categoria) values ('SAPATO NOTA', '64039990', 91, " & ultimo("categoria") & ")")
        sql("insert into modelo_cor (cod_modelo, cor_aux, precocusto) values (" & ultimo("modelo") & ", 'PRETO', 30)")
        sql("insert into tamanho (descricao, ordem) values ('39', '39')")
        sql("insert into produto (cod_modelocor, cod_tamanho, codbarras, codEAN) values (" & ultimo("modelo_cor") & ", " & ultimo("tamanho") & ", 'NFV39', '7890000000390')")
        sql("insert into vendedor (descricao, ativo, cod_loja) values ('VEND NOTA', 1, " & wn_loja & ")")
        sql("insert into usuario (descricao, senha, ativo) values ('USU NOTA', '', 1)")
        ' vlliquido 170 matches the one item inserted below, 2 × 85; the sale is dated today.
        sql("insert into venda_cabec (cod_loja, dtvenda, hrvenda, vlliquido, cod_tipo, cod_usuario, cod_vendedor, pedido) values (" & wn_loja & ", '" & Format(Today, "yyyy-MM-dd") & "', '10:00:00', 170, 1, " & ultimo("usuario") & ", " & ultimo("vendedor") & ", 77)")
        Dim wn_venda As Integer = ultimo("venda_cabec")
        sql("insert into venda_item (cod_venda, cod_produto, qtde, precoliquido) values (" & wn_venda & ", " & ultimo("produto") & ", 2, 85)")

        Using tm = responder_dialogos()
            Using frm As frmNFE_Nota = abrir_nota_nova(wn_loja)
                ' Works inside the modal loop BarButtonItem17 opens: presses SimpleButton5,
                ' focuses the row of the sale just inserted, then presses the Selecionar button
                ' found with botao.
                Dim tmVenda As New System.Windows.Forms.Timer With {.Interval = 200}
                AddHandler tmVenda.Tick, Sub()
                                             For Each f As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                                 If TypeOf f Is frmOperacoesVendaNFE Then
                                                     Dim fv As frmOperacoesVendaNFE = CType(f, frmOperacoesVendaNFE)
                                                     fv.SimpleButton5.PerformClick()
                                                     For h As Integer = 0 To fv.GridView1.RowCount - 1
                                                         If CInt(fv.GridView1.GetRowCellValue(h, "codigo")) = wn_venda Then fv.GridView1.FocusedRowHandle = h
                                                     Next
                                                     botao(fv, "Selecionar").PerformClick()
                                                 End If
                                             Next
                                         End Sub
                tmVenda.Start()
                frm.BarButtonItem17.PerformClick()
                tmVenda.Stop()
                Assert.Equal(1, frm.DsNFE.nfe_itens.Rows.Count)
                ' The item takes its code from the product's codbarras, its NCM from the modelo,
                ' its unit from unidade 91 and its quantity and price from venda_item.
                With frm.DsNFE.nfe_itens.Rows(0)
                    Assert.Equal("NFV39", .Item("codigoproduto"))
                    Assert.Equal(2, CInt(.Item("qtd")))
                    Assert.Equal(85D, CDec(.Item("precobruto")))
                    Assert.Equal("64039990", .Item("ncm"))
                    Assert.Equal("PAR", .Item("unidadeproduto"))
                    Assert.Contains("SAPATO NOTA", CStr(.Item("descricaoproduto")))
                End With
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Destinatario_escolhido_abre_os_itens_e_da_a_aliquota_do_estado_aos_novos()
        Dim wn_loja As Integer = preparar_loja(700)
        ' A random suffix makes razaonfe unique, so the Select in the list finds this recipient
        ' even when earlier runs left others.
        Dim wc As String = "DESTINO " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper
        sql("insert into nfe_destino (codpessoa, razaonfe, cnpj, ie, cpf, rg, cep, tipologradouro, logradouro, numero, complemento, bairro, cidade, estado, cidadeibge, email) " &
            "values (1, '" & wc & "', '', '', '529.982.247-25', '', '20010-000', 'RUA', 'PRIMEIRO DE MARCO', '1', '', 'CENTRO', 'RIO DE JANEIRO', 'RJ', 3304557, '')")
        ' Two timers: tm answers Sim/Ok and tl picks the recipient; tl does nothing until
        ' tbDestino has rows, that is, until the list has loaded.
        Using tm = responder_dialogos(), tl As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler tl.Tick, Sub()
                                    For Each f As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                        If TypeOf f Is frmNFE_destinolista AndAlso CType(f, frmNFE_destinolista).tbDestino.Rows.Count > 0 Then
                                            With CType(f, frmNFE_destinolista)
                                                ' Turns the DataTable index of the row into a grid
                                                ' row handle, then calls the non-public
                                                ' navSelecionar_LinkClicked by reflection with null
                                                ' sender and arguments.
                                                .GridView1.FocusedRowHandle = .GridView1.GetRowHandle(.tbDestino.Rows.IndexOf(.tbDestino.Select("razaonfe='" & wc & "'")(0)))
                                                GetType(frmNFE_destinolista).GetMethod("navSelecionar_LinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {Nothing, Nothing})
                                            End With
                                        End If
                                    Next
                                End Sub
            tl.Start()
            Dim frm As frmNFE_Nota = abrir_nota_nova(wn_loja)
            ' The items tab stays disabled until a recipient is chosen through BarButtonItem5.
            Assert.False(frm.XtraTabPage3.Enabled)
            frm.BarButtonItem5.PerformClick()
            Assert.True(frm.XtraTabPage3.Enabled)
            ' Added after the RJ recipient was chosen, so the item gets RJ's 20%; its price is
            ' then raised to 150 to show the tax follows the current price: 20% of 150 = 30.
            incluir_item(frm, "333", "61091000", 1, 100D, 0D)
            frm.DsNFE.nfe_itens.Rows(0)("precobruto") = 150D
            frm.BarButtonItem1.PerformClick()
        End Using
        Assert.True(VariaveisPublicas.stNFE.confirma)
        ' Rio's 20% on the changed price.
        Assert.Equal(30D, CDec(sql("select tot_icms from nfe_cabec where codigo=" & VariaveisPublicas.stNFE.codnota).Rows(0)("tot_icms")))
    End Sub

End Class
