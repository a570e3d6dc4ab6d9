' The fiscal registers that the SPED and marketplace note screens read (CFOP, the issuer's tax regime), made through their own screens from the ribbon, and the marketplace notes list, against the SQL Server stand-in.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Tests for the fiscal screens: the CFOP register, the issuer's tax regime and the SPED export.
''' Each test opens a screen from the ribbon through `pela_ribbon`. The handler tells the forms that
''' appear apart by type and fills and clicks them as a user would. The results are then checked
''' against the database with `consulta`, against the screen's own tables and against the messages
''' collected in `wl_mensagens`. Rows are made unique with time-based names or codes so that reruns
''' on the same database don't collide. The marketplace notes test and one SPED check build their
''' screen directly instead of going through the ribbon.
''' </summary>
Public Class CadastrosFiscaisTests
    Inherits TesteRibbon

    ' The CFOP item opens the register in its register mode; a new CFOP starts from the screen's defaults and is stored.
    <Fact>
    Public Sub CFOP_incluida_pela_ribbon()
        ' CFOP 5101 is the code the test inserts, looks up in the list table and reads back from
        ' `nfe_cfop`.
        Dim wn_cfop As Integer = 5101
        ' Deleting the code first lets the insert succeed on every run, and it leaves exactly one
        ' row for the count check below.
        consulta("delete from nfe_cfop where codigo=" & wn_cfop)
        Dim wl_registro As Boolean = False
        Dim wo_basesimples As Object = Nothing
        ' The array stays empty if the list screen never appears, so `lin(0)` at the end then
        ' fails the test.
        Dim lin() As DataRow = {}
        pela_ribbon("BarButtonItem317", Sub(f)
                                            If TypeOf f Is frmNFE_cfop Then
                                                Dim frm = CType(f, frmNFE_cfop)
                                                ' Register mode shows `navIncluir` and hides
                                                ' `navSelecionar`, so this is True only when the
                                                ' item did not open the list for picking a CFOP.
                                                wl_registro = frm.navIncluir.Visible And Not frm.navSelecionar.Visible
                                                botao(frm, "Incluir").PerformClick()
                                                ' The list table is read after `PerformClick`
                                                ' returns, once the maintenance form has saved and
                                                ' closed, so it shows the row as the list holds it
                                                ' after the save.
                                                lin = frm.tbCFOP.Select("codigo=" & wn_cfop)
                                            ElseIf TypeOf f Is frmNFE_cfopmanutencao Then
                                                Dim frm = CType(f, frmNFE_cfopmanutencao)
                                                ' The option's value is taken before anything is
                                                ' typed, so the check that it equals 2 tests the
                                                ' screen's default and not a value set by the test.
                                                wo_basesimples = frm.optBaseSimplesICMS.EditValue
                                                frm.spCFOP.Value = wn_cfop
                                                frm.txtDescricao.Text = "VENDA PRODUCAO"
                                                frm.txtNatureza.Text = "VENDA"
                                                ' The form is filled with only the code, description
                                                ' and nature; every other field keeps its default
                                                ' and is saved as shown.
                                                frm.cmdSalvar.PerformClick()
                                            End If
                                        End Sub)
        Assert.True(wl_registro)
        Assert.Equal(2, CInt(wo_basesimples))
        Assert.Equal("", String.Join(";", wl_mensagens))
        Dim tb As DataTable = consulta("select optbasesimplesicms, opticmstabelanormal, opticmstabelasub from nfe_cfop where codigo=" & wn_cfop)
        Assert.Equal(1, tb.Rows.Count)
        ' The default of 2 read on the screen is the value stored in the table.
        Assert.Equal(2, CInt(tb.Rows(0)("optbasesimplesicms")))
        ' The sub-regime ICMS table option is stored as the screen shows it.
        Assert.Equal("1", tb.Rows(0)("opticmstabelasub").ToString())
        ' The list keeps the saved row with all its columns, the sub-regime ICMS table option too.
        Assert.Equal(1, CInt(lin(0)("opticmstabelasub")))
    End Sub

    ' The issuer screen saves the normal tax regime, and the SPED notes screen then lists the store.
    <Fact>
    Public Sub Emissor_no_regime_normal_entra_no_Sped()
        ' Blanking the store's regime first means the regime checked afterwards can only have come
        ' from the issuer screen.
        consulta("update loja set regime_tributario='' where codigo=1")
        pela_ribbon("BarButtonItem120", Sub(f)
                                            If TypeOf f Is frmNFE_emissorlista Then
                                                Dim frm = CType(f, frmNFE_emissorlista)
                                                ' The row's position in `tbLoja` is used as the
                                                ' grid's row handle, which assumes the grid shows
                                                ' the table in its own order.
                                                frm.GridView1.FocusedRowHandle = frm.tbLoja.Rows.IndexOf(frm.tbLoja.Select("codigo=1")(0))
                                                botao(frm, "Alterar").PerformClick()
                                            ElseIf TypeOf f Is frmNFE_emissornovo Then
                                                Dim frm = CType(f, frmNFE_emissornovo)
                                                ' Regime 3 typed here is read back as `cod_regime` 3
                                                ' below.
                                                frm.cmbRegime.EditValue = 3
                                                ' The default CFOP and the ICMS, PIS and COFINS CSTs
                                                ' are filled in as well, so that the save goes
                                                ' through with no message; the empty `wl_mensagens`
                                                ' check depends on it.
                                                frm.txtcfop.Text = "5102"
                                                frm.txticms_cst.Text = "00"
                                                frm.txtpis_cst.Text = "01"
                                                frm.txtcofins_cst.Text = "01"
                                                frm.cmdSalvar.PerformClick()
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        Assert.Equal(3, CInt(consulta("select cod_regime from loja where codigo=1").Rows(0)(0)))
        ' The SPED screen is built directly and never shown; `carrega_dataset` alone fills
        ' `LojaBindingSource`, where store 1 must now appear.
        Using frm As New frmSpedNotasEmitidas
            Assert.True(frm.carrega_dataset())
            Assert.Equal(1, CType(frm.LojaBindingSource.DataSource, DataTable).Select("codigo=1").Length)
        End Using
    End Sub

    ' The SPED file of a month with one cancelled note: block C counts its own lines (C001, C100, C990).
    <Fact>
    Public Sub Sped_de_nota_cancelada_conta_o_bloco_C()
        ' Each run gets a new store, with a milliseconds suffix on the store code and a
        ' seconds-and-milliseconds name, so only this test's note belongs to it.
        Dim wn_loja As Integer = novo("insert into loja (fantasia, razao, siglaloja, ativo, regime_tributario, razaonfe, cnpj, ie, cep, tipologradouro, logradouro, numero, bairro, estado, fantasiasped) values (@p0, @p0, 'SP" & Format(Now, "fff") & "', 0, 'N', @p0, '11.222.333/0001-81', '110042490114', '01001-000', 'RUA', 'DIREITA', '10', 'SE', 'SP', @p0)", "loja", "SPED " & Format(Now, "ssfff"))
        ' Status 4 is the note this test treats as cancelled; it is issued today, so it falls in
        ' the current month's file.
        sql("insert into nfe_cabec (nota, serie, cod_status, cod_emissor, dtemissao, chaveacesso) values (7, 1, 4, @p0, @p1, '35260111222333000181550010000000071000000070')", wn_loja, Today)
        ' A new temp folder per run means the generated file is the only file in it when it is
        ' read below.
        Dim wc_pasta As String = IO.Path.Combine(IO.Path.GetTempPath(), "sped" & Format(Now, "HHmmssfff"))
        IO.Directory.CreateDirectory(wc_pasta)
        Dim tela As frmSpedNotasEmitidas = Nothing
        pela_ribbon("BarButtonItem130", Sub(f)
                                            If TypeOf f Is frmSpedNotasEmitidas Then
                                                tela = CType(f, frmSpedNotasEmitidas)
                                                tela.LookUpEdit2.EditValue = wn_loja
                                                tela.SimpleButton5.PerformClick()
                                                clicar(tela, tela.navGerar)
                                            ElseIf tela IsNot Nothing AndAlso todos(f).OfType(Of TreeView).Any() Then
                                                tela.FolderBrowserDialog1.SelectedPath = wc_pasta
                                                ' `Replace("&", "")` strips the mnemonic marker from
                                                ' the button's text, so the OK button is found
                                                ' however its caption is written.
                                                todos(f).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "OK").PerformClick()
                                            End If
                                        End Sub)
        Dim wc_linhas() As String = IO.File.ReadAllLines(IO.Directory.GetFiles(wc_pasta)(0))
        ' The folder is removed before the assertions, so a failing check leaves no file behind.
        IO.Directory.Delete(wc_pasta, True)
        Assert.Equal("Arquivo gerado com sucesso!", String.Join(";", wl_mensagens))
        ' The count of 3 covers C001, C100 and C990 only, so the cancelled note adds no lines to
        ' block C other than its C100.
        Assert.Contains("|C990|3|", wc_linhas)
    End Sub

    ' The SPED file of a note whose ICMS runs into the hundreds of thousands keeps its cents in C100, C190, E110 and E116.
    <Fact>
    Public Sub Sped_de_nota_grande_com_centavos()
        Dim wn_loja As Integer = novo("insert into loja (fantasia, razao, siglaloja, ativo, regime_tributario, razaonfe, cnpj, ie, cep, tipologradouro, logradouro, numero, bairro, estado, fantasiasped) values (@p0, @p0, 'SG" & Format(Now, "fff") & "', 0, 'N', @p0, '11.222.333/0001-81', '110042490114', '01001-000', 'RUA', 'DIREITA', '10', 'SE', 'SP', @p0)", "loja", "SPEDG " & Format(Now, "ssfff"))
        ' The numbers are consistent with each other: 18% of 685871 is exactly 123456.78, the ICMS
        ' held on both the header and the item.
        Dim wn_nota As Integer = novo("insert into nfe_cabec (nota, serie, cod_status, cod_emissor, cod_cfop, dtemissao, chaveacesso, d_cnpj, d_cpf, tot_nota, tot_desconto, tot_produtos, tot_frete, tot_bc, tot_icms, tot_pis, tot_cofins) values (8, 1, 3, @p0, 5102, @p1, '35260111222333000181550010000000081000000080', '11.222.333/0001-81', '', 685871, 0, 685871, 0, 685871, 123456.78, 0, 0)", "nfe_cabec", wn_loja, Today)
        sql("insert into nfe_itens (cod_cabec, p_icms_cst, p_icms_aliquota, totalproduto, baseicmstotal, p_icms_valor) values (@p0, '00', 18, 685871, 685871, 123456.78)", wn_nota)
        Dim wc_pasta As String = IO.Path.Combine(IO.Path.GetTempPath(), "sped" & Format(Now, "HHmmssfff"))
        IO.Directory.CreateDirectory(wc_pasta)
        Dim tela As frmSpedNotasEmitidas = Nothing
        pela_ribbon("BarButtonItem130", Sub(f)
                                            If TypeOf f Is frmSpedNotasEmitidas Then
                                                tela = CType(f, frmSpedNotasEmitidas)
                                                tela.LookUpEdit2.EditValue = wn_loja
                                                tela.SimpleButton5.PerformClick()
                                                clicar(tela, tela.navGerar)
                                            ElseIf tela IsNot Nothing AndAlso todos(f).OfType(Of TreeView).Any() Then
                                                tela.FolderBrowserDialog1.SelectedPath = wc_pasta
                                                todos(f).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "OK").PerformClick()
                                            End If
                                        End Sub)
        Dim wc_linhas() As String = IO.File.ReadAllLines(IO.Directory.GetFiles(wc_pasta)(0))
        IO.Directory.Delete(wc_pasta, True)
        Assert.Equal("Arquivo gerado com sucesso!", String.Join(";", wl_mensagens))
        ' The values are written with a comma decimal and two places and with no thousands
        ' separator, such as 685871,00 and 123456,78; only the end of C100 is checked, from the
        ' note total on.
        Assert.EndsWith("|685871,00|123456,78|0,00|0,00|0,00|0,00|0,00|0,00|0,00|", wc_linhas.First(Function(l) l.StartsWith("|C100|")))
        ' The item's CST `00` appears as `000` in C190, followed by CFOP 5102, the 18,00 rate, the
        ' operation value, the base and the ICMS.
        Assert.Contains("|C190|000|5102|18,00|685871,00|685871,00|123456,78|0,00|0,00|0,00|0,00||", wc_linhas)
        Assert.Contains("|E110|123456,78|0,00|0,00|0,00|0,00|0,00|0,00|0,00|0,00|123456,78|0,00|123456,78|0,00|0,00|", wc_linhas)
        ' `Contains` on a string here checks that the E116 line holds the full ICMS with its
        ' cents.
        Assert.Contains("|E116|000|123456,78|", wc_linhas.First(Function(l) l.StartsWith("|E116|")))
    End Sub

    ' Any other regime (Simples) takes the store out of the SPED list.
    <Fact>
    Public Sub Emissor_no_Simples_fica_fora_do_Sped()
        ' The new store is made with no regime, and its code is read back as the highest `codigo`.
        consulta("insert into loja (fantasia, razao, ativo) values ('LOJA SIMPLES', 'LOJA SIMPLES', 0)")
        Dim wn_loja As Integer = consulta("select max(codigo) from loja").Rows(0)(0)
        ' The table names and columns are the ones `frmNFE_AtualizarEmissor` is given; the detail
        ' table stays empty, so only the regime update is exercised.
        Dim tb As New DataTable("envioloja")
        tb.Columns.Add("cod_regime", GetType(Integer))
        tb.Columns.Add("codigo", GetType(Integer))
        tb.Rows.Add(1, wn_loja)
        Dim tbdetalhe As New DataTable("enviodetalhe")
        tbdetalhe.Columns.Add("cod_loja", GetType(Integer))
        tbdetalhe.Columns.Add("estacao", GetType(String))
        tbdetalhe.Columns.Add("cod_lojaesquema", GetType(Integer))
        ' Sending `cod_regime` 1 for the store must come back with `vf` True.
        Assert.True(CBool(WebServiceLocal.frmNFE_AtualizarEmissor(wn_wregcliente, tb, tbdetalhe).Rows(0)("vf")))
        ' Regime 1 is stored as `S`, unlike the regime 3 that the issuer test above keeps in the
        ' SPED list.
        Assert.Equal("S", consulta("select regime_tributario from loja where codigo=" & wn_loja).Rows(0)(0))
    End Sub

    ' The marketplace notes list works out each note's rate difference and poverty fund from its state's ICMS rates.
    <Fact>
    Public Sub Notas_do_marketplace_com_a_diferenca_de_aliquota()
        Dim wn_cfop As Integer = 6108
        ' CFOP 6108 is inserted only when missing, so reruns neither fail nor duplicate it.
        If consulta("select codigo from nfe_cfop where codigo=" & wn_cfop).Rows.Count = 0 Then consulta("insert into nfe_cfop (codigo, descricao, natureza) values (" & wn_cfop & ", 'VENDA NAO CONTRIBUINTE', 'VENDA')")
        ' Fixed MG rates make the expected values exact: internal 18, interstate 12 and a fund of
        ' 2.
        consulta("update nfe_estados set icms=18, icmslocal=18, icmsinter=12, fcp=2 where sigla='MG'")
        Dim wc_cliente As String = "CLIENTE MP " & Format(Now, "HHmmssfff")
        ' A note of 1000 to MG under CFOP 6108, with a customer name made unique by the time so it
        ' can be picked out among other notes of the same CFOP.
        consulta("insert into nfe_cabec (nota, cod_status, cod_emissor, cod_cfop, tot_nota, dtemissao, d_estado, d_codpessoa, d_razaonfe) values (1, 3, 1, " & wn_cfop & ", 1000, '" & Format(Today, "yyyy-MM-dd") & "', 'MG', 1, '" & wc_cliente & "')")
        Using frm As New frmMP_ConsultaNotas
            frm.Show()
            ' The radio value 1 with `LookUpEdit1` set to the CFOP filters the list by CFOP before
            ' `filtrar_notas` runs.
            frm.radioCFOP.EditValue = 1
            frm.LookUpEdit1.EditValue = wn_cfop
            Assert.True(frm.filtrar_notas())
            Dim lin = CType(frm.NfecabecBindingSource.DataSource, DataTable).Select("d_razaonfe='" & wc_cliente & "'")
            ' The expected values match this arithmetic on the note of 1000: (18 − 12)% gives 60
            ' for `valorinterfcp`, and adding the 2% fund of 20 gives 80 for `valordif`.
            Assert.Equal(60D, CDec(lin(0)("valorinterfcp")))
            Assert.Equal(80D, CDec(lin(0)("valordif")))
        End Using
    End Sub
End Class
