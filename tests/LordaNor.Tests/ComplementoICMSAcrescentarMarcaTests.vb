' The NF-e panel's ICMS complement and the note editor's Acrescentar Marca, through their own bar items against the SQL Server stand-in.
Imports LordaNor

''' <summary>
''' Runs without the ribbon base: the constructor sets the program's shared variables itself, and
''' the tests open frmNFE_Painel and frmNFE_Nota directly.
''' </summary>
Public Class ComplementoICMSAcrescentarMarcaTests

    ''' <summary>
    ''' The CFOP code given to every note these tests insert; the brand test adds it to nfe_cfop
    ''' only when no row with it exists.
    ''' </summary>
    Private Const wn_cfop As Integer = 95102

    Public Sub New()
        ' xUnit builds a new instance for each test, so this runs before every test. The pt-BR
        ' culture makes the program format numbers and dates the Brazilian way.
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        VariaveisPublicas.stUsuario.cod_tipo = 1
        VariaveisPublicas.wn_widthform = 1280
        VariaveisPublicas.wn_heightform = 800
    End Sub

    Private Function sql(wc As String) As DataTable
        ' Every query, select or insert, goes through WebServiceLocal.carrega_cadastro_query with
        ' 1 as its first argument; inserts are run only for their effect.
        Return WebServiceLocal.carrega_cadastro_query(1, wc)
    End Function

    Private Function ultimo_codigo(wc_tabela As String) As Integer
        ' Relies on the row just inserted into the table having the highest codigo.
        Return sql("select max(codigo) as codigo from " & wc_tabela).Rows(0)("codigo")
    End Function

    ' Answers Sim/Ok to the program's dialogs.
    Private Function responder_dialogos() As System.Windows.Forms.Timer
        ' A Forms timer ticks on the UI thread, so it also fires while a modal dialog runs. ToList
        ' copies OpenForms first because each click closes a form and changes that collection.
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                For Each frm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                    If TypeOf frm Is frmConfirma Then CType(frm, frmConfirma).cmdSim.PerformClick()
                                    If TypeOf frm Is frmMensagem Then CType(frm, frmMensagem).cmdOk.PerformClick()
                                Next
                            End Sub
        tm.Start()
        Return tm
    End Function

    ' Mono shows the InputBox on a thread of its own, so it is answered from a pool thread: wc_texto is typed and OK pressed.
    Private Function responder_inputbox(wc_texto As String) As System.Threading.Timer
        ' The first tick comes after 300 ms and then one every 300 ms. Only a form of exactly type
        ' Form with an AcceptButton is treated as the InputBox, and BeginInvoke types the text and
        ' clicks on that form's own thread. An InvalidOperationException on one tick is dropped,
        ' and the next tick tries again.
        Return New System.Threading.Timer(Sub(o)
                                              Try
                                                  For Each frm As System.Windows.Forms.Form In New ArrayList(System.Windows.Forms.Application.OpenForms)
                                                      If frm.GetType() Is GetType(System.Windows.Forms.Form) AndAlso frm.AcceptButton IsNot Nothing Then
                                                          frm.BeginInvoke(Sub()
                                                                              frm.Controls.OfType(Of System.Windows.Forms.TextBox).First().Text = wc_texto
                                                                              frm.AcceptButton.PerformClick()
                                                                          End Sub)
                                                      End If
                                                  Next
                                              Catch ex As InvalidOperationException
                                              End Try
                                          End Sub, Nothing, 300, 300)
    End Function

    ' The panel loads the stores and note statuses before it opens.
    Private Sub tabelas_do_painel()
        ' Rows are added only when the table is empty, so calling this before each test adds them
        ' at most once.
        If sql("select codigo from loja").Rows.Count = 0 Then sql("insert into loja (fantasia) values ('LOJA PAINEL')")
        If sql("select codigo from nfe_status").Rows.Count = 0 Then
            ' Status 3, EMITIDA, is the status the emitted-note test gives its note.
            sql("insert into nfe_status (codigo, descricao) values (2, 'PRONTA')")
            sql("insert into nfe_status (codigo, descricao) values (3, 'EMITIDA')")
        End If
    End Sub

    <Fact>
    Public Sub Complemento_de_ICMS_zera_valores_e_referencia_a_chave()
        tabelas_do_painel()
        Dim wc_chave As String = "35261112345678000195550010000001231000000018"
        ' A note of status 1 with totals of 100, ICMS 18 and nonzero PIS, COFINS and IBPT, plus
        ' one item of 100 with ICMS 18.
        sql("insert into nfe_cabec (cod_cfop, cod_emissor, cod_status, nota, serie, tot_bc, tot_produtos, tot_nota, tot_icms, tot_pis, tot_cofins, tot_ibpt) values (" & wn_cfop & ", 1, 1, 7001, 1, 100, 100, 100, 18, 1, 3, 5)")
        Dim wn_nota As Integer = ultimo_codigo("nfe_cabec")
        sql("insert into nfe_itens (cod_cabec, codigoproduto, descricaoproduto, qtd, precobruto, precoliquido, totalproduto, totalprodutobruto, baseicmstotal, baseicmsunitario, p_icms_valor) values (" & wn_nota & ", '1', 'ITEM', 1, 100, 100, 100, 100, 100, 100, 18)")

        ' The dialog responder lives as long as the panel; leaving Using disposes the form first
        ' and then the timer.
        Using tm = responder_dialogos(), frm As New frmNFE_Painel
            frm.Show()
            frm.carrega_notacodigo(wn_nota)
            frm.GridView1.FocusedRowHandle = 0
            ' The InputBox responder runs only around the click and types the access key that the
            ' complement is to reference.
            Using ti = responder_inputbox(wc_chave)
                frm.cmdComplementoICMS.PerformClick()
            End Using
        End Using

        Dim cabec As DataRow = sql("select tot_nota, tot_produtos, tot_icms from nfe_cabec where codigo=" & wn_nota).Rows(0)
        ' The complement zeroes the note total but keeps the ICMS of 18, and exactly one reference
        ' row holds the typed key.
        Assert.Equal(0D, CDec(cabec("tot_nota")))
        Assert.Equal(18D, CDec(cabec("tot_icms")))
        Dim refs As DataTable = sql("select referencia from nfe_ref where cod_cabec=" & wn_nota)
        Assert.Equal(1, refs.Rows.Count)
        Assert.Equal(wc_chave, refs.Rows(0)("referencia"))
    End Sub

    <Fact>
    Public Sub Complemento_de_ICMS_nao_aceita_nota_emitida()
        tabelas_do_painel()
        ' A note of status 3, EMITIDA. Only the dialog responder runs here, so no key is typed.
        sql("insert into nfe_cabec (cod_cfop, cod_emissor, cod_status, nota, serie, tot_nota, tot_icms) values (" & wn_cfop & ", 1, 3, 7002, 1, 100, 18)")
        Dim wn_nota As Integer = ultimo_codigo("nfe_cabec")
        Using tm = responder_dialogos(), frm As New frmNFE_Painel
            frm.Show()
            frm.carrega_notacodigo(wn_nota)
            frm.GridView1.FocusedRowHandle = 0
            frm.cmdComplementoICMS.PerformClick()
        End Using
        ' The total stays 100 and no reference is written: the emitted note is left as it was.
        Assert.Equal(100D, CDec(sql("select tot_nota from nfe_cabec where codigo=" & wn_nota).Rows(0)("tot_nota")))
        Assert.Equal(0, sql("select codigo from nfe_ref where cod_cabec=" & wn_nota).Rows.Count)
    End Sub

    <Fact>
    Public Sub Acrescentar_Marca_poe_a_marca_no_fim_da_descricao()
        ' Brand, model, colour and product are chained through each table's last code, so the
        ' product's barcode leads to the brand MARCAEVT.
        sql("insert into marca (descricao) values ('MARCAEVT')")
        sql("insert into modelo (descricao, cod_marca) values ('TENIS EVT', " & ultimo_codigo("marca") & ")")
        sql("insert into modelo_cor (cod_modelo) values (" & ultimo_codigo("modelo") & ")")
        ' The prefix 789 plus a millisecond time stamp gives a barcode that earlier runs did not
        ' use.
        Dim wc_barras As String = "789" & Format(Now, "HHmmssfff")
        sql("insert into produto (cod_modelocor, codbarras) values (" & ultimo_codigo("modelo_cor") & ", '" & wc_barras & "')")

        ' The emitting store with its NF-e fields; its code becomes stNFE.codemissor below.
        sql("insert into loja (fantasia, razaonfe, serie, ultimanota, cod_regime, ie, cnpj) values ('LOJA MARCA', 'LOJA MARCA LTDA', 1, 800, 3, 'ISENTO', '11.222.333/0001-81')")
        ' The CFOP, freight 9 and parametros rows are added only if missing, so repeated runs on
        ' one database don't insert them twice.
        If sql("select codigo from nfe_cfop where codigo=" & wn_cfop).Rows.Count = 0 Then
            sql("insert into nfe_cfop (codigo, descricao, natureza, devolucao, n_icms_aliquota, n_icms_cst, n_icms_cstreducao, n_ipi_aliquota, n_ipi_cst, n_pis_aliquota, n_pis_cst, n_cofins_aliquota, n_cofins_cst, optbasenormalicms, opticmstabelanormal, obs1normal, obs2normal, obs3normal, obs4normal) " &
                "values (" & wn_cfop & ", 'VENDA TESTE', 'VENDA DE MERCADORIA', 0, 12, '00', '20', 0, '53', 1, '01', 3, '01', 1, 1, '', '', '', '')")
        End If
        If sql("select codigo from nfe_frete where codigo=9").Rows.Count = 0 Then sql("insert into nfe_frete (codigo, descricao) values (9, 'SEM FRETE')")
        If sql("select descricaoitemnfe from parametros").Rows.Count = 0 Then sql("insert into parametros (descricaoitemnfe) values (1)")

        VariaveisPublicas.stNFE = New VariaveisPublicas.StructureNFE
        VariaveisPublicas.stNFE.procedencia = "N"
        VariaveisPublicas.stNFE.operacao = "I"
        VariaveisPublicas.stNFE.codemissor = ultimo_codigo("loja")
        VariaveisPublicas.stNFE.codcfop = wn_cfop
        Using frm As New frmNFE_Nota
            frm.Show()
            ' Item 0 carries the product's barcode and item 1 a code with no product; both rows
            ' are written straight into the form's data set.
            frm.DsNFE.nfe_itens.Rows.Add()
            frm.DsNFE.nfe_itens.Rows(0)("codigoproduto") = wc_barras
            frm.DsNFE.nfe_itens.Rows(0)("descricaoproduto") = "TENIS EVT PRETO 38"
            frm.DsNFE.nfe_itens.Rows.Add()
            frm.DsNFE.nfe_itens.Rows(1)("codigoproduto") = "SEMCADASTRO"
            frm.DsNFE.nfe_itens.Rows(1)("descricaoproduto") = "AVULSO"
            ' Acrescentar Marca appends a space and the brand to item 0's description and leaves
            ' the item without a product unchanged.
            frm.BarButtonItem27.PerformClick()
            Assert.Equal("TENIS EVT PRETO 38 MARCAEVT", frm.DsNFE.nfe_itens.Rows(0)("descricaoproduto"))
            Assert.Equal("AVULSO", frm.DsNFE.nfe_itens.Rows(1)("descricaoproduto"))
        End Using
    End Sub

End Class
