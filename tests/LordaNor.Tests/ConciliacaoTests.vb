' Card-sales reconciliation (frmCO_Conciliar and its instalment view frmCO_VerParcela), through the screens' own code against the SQL Server stand-in.
Imports LordaNor

''' <summary>
''' Every test runs against client register 2026570: the constructor stores it in VariaveisPublicas,
''' and sql passes the same number to WebServiceLocal. Statuses on both sides use the codes seeded
''' in novo_arquivo: 1 not reconciled, 2 reconciled, 3 incompatible, 4 within tolerance.
''' </summary>
Public Class ConciliacaoTests

    ''' <summary>
    ''' xUnit creates a new instance for each test, so the culture, access mode, client register and
    ''' direct connection are set again before every test.
    ''' </summary>
    Public Sub New()
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
    End Sub

    ' Answers Sim/Ok to the program's own dialogs while a command runs.
    Private Function responder_dialogos() As System.Windows.Forms.Timer
        ' A Windows Forms timer ticks through the UI message loop. It fires while a screen or a
        ' modal dialog is pumping messages, which lets it click dialogs that would otherwise block
        ' the test.
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                ' ToList takes a copy of OpenForms first. Clicking Sim or Ok
                                ' closes a form, and that must not change the collection while it
                                ' is being walked.
                                For Each frm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                    If TypeOf frm Is frmConfirma Then CType(frm, frmConfirma).cmdSim.PerformClick()
                                    If TypeOf frm Is frmMensagem Then CType(frm, frmMensagem).cmdOk.PerformClick()
                                Next
                            End Sub
        tm.Start()
        ' The caller owns the timer and must stop it. Each test does this in its Finally block, so
        ' the timer never carries into the next test.
        Return tm
    End Function

    Private Function sql(wc_sql As String) As DataTable
        Return WebServiceLocal.carrega_cadastro_query(2026570, wc_sql)
    End Function

    Private Function ultimo_codigo(wc_tabela As String) As Integer
        ' The row just inserted is read back as the table's highest codigo. This holds only while
        ' nothing else inserts into the same table between the insert and this read.
        Return sql("select max(codigo) as codigo from " & wc_tabela).Rows(0)("codigo")
    End Function

    Private Function dia(wd As Date) As String
        ' The custom pattern writes hyphens as literal characters, so the date literal stays ISO
        ' even though the culture is pt-BR.
        Return "'" & Format(wd, "yyyy-MM-dd") & "'"
    End Function

    ' One acquirer transaction and one store entry with their instalments; returns their codes.
    Private Function par(wn_arquivo As Integer, wn_pagto As Integer, wd As Date, wc_nsuadm As String, wc_nsuloja As String, wn_valor As Decimal, parcelasadm As Decimal(), parcelasloja As Decimal()) As Integer()
        ' Str always writes a period as the decimal separator, so pt-BR commas never reach the
        ' SQL. Bandeira 5 matches the cod_bandeiraconcilia of novo_pagto. For a 100.00 sale the
        ' net amount is 98.00 and the fee is 2.00.
        sql("insert into co_transacao (cod_arquivo,cod_bandeira,cod_loja,cod_status,dc,dtemissao,nsu,qtdparcelas,taxa,vltransacao,vlliquido,vltaxa) values (" &
            wn_arquivo & ",5,1,1,'C'," & dia(wd) & ",'" & wc_nsuadm & "'," & parcelasadm.Length & ",2," & Str(wn_valor) & "," & Str(wn_valor * 0.98D) & "," & Str(wn_valor * 0.02D) & ")")
        Dim wn_transacao As Integer = ultimo_codigo("co_transacao")
        For i = 0 To parcelasadm.Length - 1
            ' Instalment i falls due 30*(i+1) days after the sale. With two instalments the due
            ' dates are the sale day plus 30 and plus 60. The net amount is again 98% of the
            ' gross.
            sql("insert into co_parcelas (cod_transacao,nparcela,dtvencimento,vlbruto,vlliquido) values (" & wn_transacao & "," & i + 1 & "," & dia(wd.AddDays(30 * (i + 1))) & "," & Str(parcelasadm(i)) & "," & Str(parcelasadm(i) * 0.98D) & ")")
        Next
        ' The store entry starts with cod_statusconcilia 1. It takes its own NSU and instalment
        ' count, so the two sides can be made to differ on purpose.
        sql("insert into venda_financeiro (cod_loja,cod_pagto,cod_tipo,cod_origem,data,nsu,valor,parcelas,cod_statusconcilia) values (1," &
            wn_pagto & ",1,0," & dia(wd) & ",'" & wc_nsuloja & "'," & Str(wn_valor) & "," & parcelasloja.Length & ",1)")
        Dim wn_financeiro As Integer = ultimo_codigo("venda_financeiro")
        For i = 0 To parcelasloja.Length - 1
            ' The store instalments use the same due-date rule as the acquirer's, so only the
            ' values and the count can differ between the sides.
            sql("insert into venda_parcelas (cod_financeiro,cod_status,cod_tipooperacao,nparcela,qtdparcelas,vencimento,valorbruto,valorliquido) values (" & wn_financeiro & ",1,1," & i + 1 & "," & parcelasloja.Length & "," & dia(wd.AddDays(30 * (i + 1))) & "," & Str(parcelasloja(i)) & "," & Str(parcelasloja(i) * 0.98D) & ")")
        Next
        ' Index 0 is the acquirer transaction and index 1 is the store venda_financeiro entry. The
        ' tests use this order throughout, for example avulso(0) and avulso(1).
        Return {wn_transacao, wn_financeiro}
    End Function

    Private Function status_financeiro(wn_financeiro As Integer) As Integer
        Return sql("select cod_statusconcilia from venda_financeiro where codigo=" & wn_financeiro).Rows(0)(0)
    End Function

    ' A file of store 1 with its own day, so earlier runs leave nothing for the load to pair.
    Private Function novo_arquivo(ByRef wd As Date) As Integer
        ' The status codes are seeded only on an empty table, so the first test to run creates
        ' them and later tests reuse them.
        If sql("select count(*) from co_statustransacao").Rows(0)(0) = 0 Then
            sql("insert into co_statustransacao (codigo,descricao) values (1,'NÃO CONCILIADO'),(2,'CONCILIADO'),(3,'INCOMPATÍVEL'),(4,'DENTRO TOLERÂNCIA')")
        End If
        If sql("select count(*) from co_tolerancia").Rows(0)(0) = 0 Then
            ' A tolerance of 0.05 and 2 days is seeded in all three slots. This is why an
            ' instalment 0.03 off in the later tests counts as within tolerance.
            sql("insert into co_tolerancia (codigo,valor,dias,valor02,dias02,valor03,dias03) values (1,0.05,2,0.05,2,0.05,2)")
        End If
        sql("insert into co_arquivo (cod_adm,cod_loja,cod_status,nome,qtd) values (1,1,1,'ARQUIVO CO',0)")
        Dim wn_arquivo As Integer = ultimo_codigo("co_arquivo")
        ' The day is derived from the file code. For example, file 37 gets 1 January 2001 plus 37
        ' days, which is 7 February 2001. Each file therefore has a period that no other file
        ' shares.
        wd = #1/1/2001#.AddDays(wn_arquivo)
        sql("update co_arquivo set dtinicio=" & dia(wd) & ",dtfinal=" & dia(wd) & ",dtarquivo=" & dia(wd) & " where codigo=" & wn_arquivo)

        ' The file list that frmCO_Conciliar refreshes after each save.
        With LordaNor.My.MyProject.Forms.frmCO_LeituraArquivo.tbArquivos
            ' The default form instance can outlive a single test. Columns are added only if they
            ' are missing, and the rows are cleared so that Rows(0) is always this file.
            If .Columns.Count = 0 Then
                .Columns.Add("codigo", GetType(Integer))
                .Columns.Add("cod_status", GetType(Integer))
                .Columns.Add("qtdconciliado", GetType(Integer))
                .Columns.Add("vlconciliado", GetType(Decimal))
            End If
            .Rows.Clear()
            .Rows.Add(wn_arquivo, 1, 0, 0)
        End With

        ' These stConcilia values describe the file to the screen: its code, store 1 and a period
        ' that starts and ends on the one day.
        stConcilia.codigoarquivo = wn_arquivo
        stConcilia.linhaarquivodataset = 0
        stConcilia.codigoloja = 1
        stConcilia.nomeloja = "LOJA 1"
        stConcilia.nomearquivo = "ARQUIVO CO"
        stConcilia.datainicio = wd
        stConcilia.datafinal = wd
        stConcilia.codadm = 1
        stConcilia.conciliacaowbuy = False
        Return wn_arquivo
    End Function

    Private Function novo_pagto() As Integer
        ' cod_bandeiraconcilia 5 and cod_adm 1 line up with the brand used by par and with the
        ' codadm set in novo_arquivo.
        sql("insert into venda_pagto (descricao,cod_adm,cod_grupo,cod_bandeiraconcilia,controleativo) values ('CARTAO CO',1,3,5,1)")
        Return ultimo_codigo("venda_pagto")
    End Function

    <Fact>
    Public Sub Conciliacao_pareia_ao_carregar_e_concilia_individual_pela_tela_de_parcelas()
        Dim wd As Date
        Dim wn_arquivo As Integer = novo_arquivo(wd)
        Dim wn_pagto As Integer = novo_pagto()
        ' Same NSU (as a number) and the same instalments: paired on load.
        Dim exato = par(wn_arquivo, wn_pagto, wd, "000123", "123", 100D, {50D, 50D}, {50D, 50D})
        ' Different NSU: left for the user to pair.
        Dim avulso = par(wn_arquivo, wn_pagto, wd, "555", "999", 80D, {40D, 40D}, {80D})

        Dim tm = responder_dialogos()
        Dim frm = LordaNor.My.MyProject.Forms.frmCO_Conciliar
        Try
            frm.Show()
            ' These database reads come straight after Show, so they rely on the pairs found by
            ' the load already being saved.
            Assert.Equal(2, status_financeiro(exato(1)))
            Assert.Equal(1, status_financeiro(avulso(1)))
            Assert.Equal(1, CInt(LordaNor.My.MyProject.Forms.frmCO_LeituraArquivo.tbArquivos.Rows(0)("qtdconciliado")))

            ' As navConciliaIndividual leaves it before opening the instalment view.
            stConcilia.auxtipo = "INDIVIDUAL"
            stConcilia.codigotransacao = avulso(0)
            stConcilia.codigofinanceiro = avulso(1)
            stConcilia.codstatus = 1
            ' The status description is looked up in the co_statustransacao table that
            ' frmCO_Conciliar loaded into its own dataset.
            stConcilia.descrstatus = find_dataset(frm.ds.Tables("co_statustransacao"), "codigo", "descricao", 1)
            stConcilia.zenmetec_codcorreto = 0
            ' confirma is reset first, so the later assert can only pass if the click on
            ' cmdConfirma set it.
            stConcilia.confirma = False
            Dim frmV = LordaNor.My.MyProject.Forms.frmCO_VerParcela
            frmV.Show()
            ' GridView1 lists the two acquirer instalments of 40, and GridView2 lists the single
            ' store instalment of 80.
            Assert.Equal(2, frmV.GridView1.RowCount)
            Assert.Equal(1, frmV.GridView2.RowCount)
            Assert.True(frmV.cmdConfirma.Enabled)
            frmV.cmdConfirma.PerformClick()
            Assert.True(stConcilia.confirma)
        Finally
            ' Disposing the default instance makes the next access through My.Forms create a fresh
            ' frmCO_Conciliar for the next test.
            frm.Dispose()
            tm.Stop()
        End Try

        ' The store entry now carries the acquirer's NSU and instalments.
        Dim tbF = sql("select cod_statusconcilia,cod_concilia,nsu,cod_arquivo from venda_financeiro where codigo=" & avulso(1))
        Assert.Equal(2, CInt(tbF.Rows(0)("cod_statusconcilia")))
        Assert.Equal(avulso(0), CInt(tbF.Rows(0)("cod_concilia")))
        ' The store NSU changes from "999" to the acquirer's "555". The following read shows that
        ' the single 80 became two instalments.
        Assert.Equal("555", tbF.Rows(0)("nsu"))
        Dim tbP = sql("select nparcela,valorbruto from venda_parcelas where cod_financeiro=" & avulso(1) & " order by nparcela")
        Assert.Equal(2, tbP.Rows.Count)
        Assert.Equal(40D, CDec(tbP.Rows(1)("valorbruto")))
    End Sub

    ''' <summary>
    ''' Searches the child controls depth first and returns the first Button whose text matches
    ''' exactly. If none matches, it returns Nothing.
    ''' </summary>
    Private Function botao(pai As System.Windows.Forms.Control, wc_texto As String) As System.Windows.Forms.Button
        For Each c As System.Windows.Forms.Control In pai.Controls
            If TypeOf c Is System.Windows.Forms.Button AndAlso c.Text = wc_texto Then Return c
            Dim b = botao(c, wc_texto)
            If b IsNot Nothing Then Return b
        Next
        Return Nothing
    End Function

    ' Focuses the acquirer transaction and opens its instalments with the group's "Ver Parcelas".
    Private Sub ver_parcelas_adm(frm As frmCO_Conciliar, wn_transacao As Integer)
        ' GetRowHandle turns the dataset row index into the grid's row handle, so the focus lands
        ' on the matching transaction whatever order the grid shows.
        For i = 0 To frm.ds.Tables("co_transacao").Rows.Count - 1
            If frm.ds.Tables("co_transacao").Rows(i)("codigo") = wn_transacao Then frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(i)
        Next
        botao(frm.GroupControl2, "Ver Parcelas").PerformClick()
    End Sub

    <Fact>
    Public Sub Dentro_da_tolerancia_e_incompativel_conciliados_pelos_comandos_da_tela()
        Dim wd As Date
        Dim wn_arquivo As Integer = novo_arquivo(wd)
        Dim wn_pagto As Integer = novo_pagto()
        ' Instalment 3 cents off, within the 0.05 tolerance.
        Dim tolerancia = par(wn_arquivo, wn_pagto, wd, "701", "701", 100D, {50D, 50D}, {50.03D, 49.97D})
        ' A different number of instalments.
        Dim incompativel = par(wn_arquivo, wn_pagto, wd, "702", "702", 80D, {40D, 40D}, {80D})

        ' The instalment view, answered as the user would: its counts and whether it offers to reconcile.
        Dim wl_podeconciliar As Boolean = True
        ' The counts start at -1, so a view that never opened cannot be mistaken for an empty one.
        Dim wn_linhasadm As Integer = -1, wn_linhasloja As Integer = -1
        Dim tmV As New System.Windows.Forms.Timer With {.Interval = 150}
        AddHandler tmV.Tick, Sub()
                                 For Each f As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                     If TypeOf f Is frmCO_VerParcela AndAlso f.Visible Then
                                         Dim v = CType(f, frmCO_VerParcela)
                                         wn_linhasadm = v.GridView1.RowCount
                                         wn_linhasloja = v.GridView2.RowCount
                                         wl_podeconciliar = v.cmdConfirma.Enabled
                                         ' The timer confirms when the view offers to and cancels
                                         ' otherwise. Either way the modal view closes, and the
                                         ' button click in the test returns.
                                         If v.cmdConfirma.Enabled Then v.cmdConfirma.PerformClick() Else v.cmdCancela.PerformClick()
                                     End If
                                 Next
                             End Sub
        Dim tm = responder_dialogos()
        tmV.Start()
        Dim frm = LordaNor.My.MyProject.Forms.frmCO_Conciliar
        Try
            frm.Show()
            ' On load, instalments of 50.03 and 49.97 against 50 and 50 differ by 0.03, within
            ' 0.05, giving status 4. Two instalments against one give status 3.
            Assert.Equal(4, status_financeiro(tolerancia(1)))
            Assert.Equal(3, status_financeiro(incompativel(1)))

            ' The doubled quotes put the literal quote marks of the button caption into the
            ' string.
            botao(frm.NavBarControl1, "Conciliar ""Dentro Tolerância""").PerformClick()
            Assert.Equal(2, status_financeiro(tolerancia(1)))
            Assert.Equal(3, status_financeiro(incompativel(1)))

            ' The incompatible pair is reconciled from its instalment view.
            ver_parcelas_adm(frm, incompativel(0))
            ' These values were captured by tmV while the modal view was open.
            Assert.Equal(2, wn_linhasadm)
            Assert.Equal(1, wn_linhasloja)
            Assert.True(wl_podeconciliar)
            Assert.Equal(2, status_financeiro(incompativel(1)))

            ' Once reconciled, the view only shows the instalments.
            ver_parcelas_adm(frm, incompativel(0))
            Assert.False(wl_podeconciliar)
            Assert.Equal(2, wn_linhasloja)
        Finally
            frm.Dispose()
            tmV.Stop()
            tm.Stop()
        End Try

        ' The store entries take the acquirer's instalments.
        Dim tbP = sql("select valorbruto from venda_parcelas where cod_financeiro=" & tolerancia(1) & " order by nparcela")
        Assert.Equal(50D, CDec(tbP.Rows(0)("valorbruto")))
        Assert.Equal(50D, CDec(tbP.Rows(1)("valorbruto")))
        ' The single 80 of the incompatible entry was replaced by the acquirer's two instalments.
        Assert.Equal(2, sql("select count(*) from venda_parcelas where cod_financeiro=" & incompativel(1)).Rows(0)(0))
    End Sub

    ' A pair saved on load and then reconciled within tolerance stays reconciled when Associar NSU saves the pair it makes.
    <Fact>
    Public Sub Par_gravado_ao_carregar_nao_e_regravado_ao_associar_NSU()
        Dim wd As Date
        Dim wn_arquivo As Integer = novo_arquivo(wd)
        Dim wn_pagto As Integer = novo_pagto()
        Dim tolerancia = par(wn_arquivo, wn_pagto, wd, "901", "901", 100D, {50D, 50D}, {50.03D, 49.97D})
        ' The store's NSU typed wrong: paired once the acquirer's NSU is associated.
        Dim avulso = par(wn_arquivo, wn_pagto, wd, "902", "209", 80D, {40D, 40D}, {40D, 40D})

        ' The NSU dialog, confirmed with the acquirer's NSU it opens with.
        Dim tmN As New System.Windows.Forms.Timer With {.Interval = 150}
        AddHandler tmN.Tick, Sub()
                                 For Each f In System.Windows.Forms.Application.OpenForms.OfType(Of frmCO_AssociarNSU)().ToList()
                                     If f.Visible Then f.cmdConfirma.PerformClick()
                                 Next
                             End Sub
        Dim tm = responder_dialogos()
        tmN.Start()
        Dim frm = LordaNor.My.MyProject.Forms.frmCO_Conciliar
        Try
            frm.Show()
            Assert.Equal(4, status_financeiro(tolerancia(1)))
            botao(frm.NavBarControl1, "Conciliar ""Dentro Tolerância""").PerformClick()
            Assert.Equal(2, status_financeiro(tolerancia(1)))

            ' Both grids are focused on the unpaired rows, because Associar NSU acts on the
            ' selected acquirer transaction and store entry.
            For i = 0 To frm.ds.Tables("co_transacao").Rows.Count - 1
                If frm.ds.Tables("co_transacao").Rows(i)("codigo") = avulso(0) Then frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(i)
            Next
            For i = 0 To frm.ds.Tables("venda_financeiro").Rows.Count - 1
                If frm.ds.Tables("venda_financeiro").Rows(i)("codigo") = avulso(1) Then frm.GridView2.FocusedRowHandle = frm.GridView2.GetRowHandle(i)
            Next
            botao(frm.NavBarControl1, "Associar NSU").PerformClick()
        Finally
            frm.Dispose()
            tmN.Stop()
            tm.Stop()
        End Try

        Assert.Equal(2, status_financeiro(avulso(1)))
        ' The tolerance pair is still status 2 after Associar NSU saved the new pair.
        Assert.Equal(2, status_financeiro(tolerancia(1)))
    End Sub

    ' A pair that only the reload after Conciliar "Dentro Tolerância" finds is saved on the store entry too.
    <Fact>
    Public Sub Par_achado_ao_recarregar_e_gravado()
        Dim wd As Date
        Dim wn_arquivo As Integer = novo_arquivo(wd)
        Dim wn_pagto As Integer = novo_pagto()
        par(wn_arquivo, wn_pagto, wd, "911", "911", 100D, {50D, 50D}, {50.03D, 49.97D})

        Dim novo As Integer()
        Dim tm = responder_dialogos()
        Dim frm = LordaNor.My.MyProject.Forms.frmCO_Conciliar
        Try
            frm.Show()
            ' Posted while the screen is open, as a sale of the store: only the reload can pair it.
            novo = par(wn_arquivo, wn_pagto, wd, "912", "912", 80D, {80D}, {80D})
            botao(frm.NavBarControl1, "Conciliar ""Dentro Tolerância""").PerformClick()
        Finally
            frm.Dispose()
            tm.Stop()
        End Try

        ' Both sides of the late pair are checked: the transaction status, the store status and
        ' the link through cod_concilia.
        Assert.Equal(2, CInt(sql("select cod_status from co_transacao where codigo=" & novo(0)).Rows(0)(0)))
        Assert.Equal(2, status_financeiro(novo(1)))
        Assert.Equal(novo(0), CInt(sql("select cod_concilia from venda_financeiro where codigo=" & novo(1)).Rows(0)(0)))
    End Sub

    ' A reconciled net amount in the hundreds of thousands keeps its cents in the file header.
    <Fact>
    Public Sub Valor_conciliado_alto_guarda_os_centavos()
        Dim wd As Date
        Dim wn_arquivo As Integer = novo_arquivo(wd)
        Dim wn_pagto As Integer = novo_pagto()
        ' Net amount 150000.37 * 0.98 = 147000.3626.
        par(wn_arquivo, wn_pagto, wd, "801", "801", 150000.37D, {150000.37D}, {150000.37D})

        Dim tm = responder_dialogos()
        Dim frm = LordaNor.My.MyProject.Forms.frmCO_Conciliar
        Try
            frm.Show()
        Finally
            frm.Dispose()
            tm.Stop()
        End Try

        ' The same 147000.3626 is expected in the database and in the Decimal column of
        ' tbArquivos, so no cents are lost in either place.
        Assert.Equal(147000.3626D, CDec(sql("select vlconciliado from co_arquivo where codigo=" & wn_arquivo).Rows(0)(0)))
        Assert.Equal(147000.3626D, CDec(LordaNor.My.MyProject.Forms.frmCO_LeituraArquivo.tbArquivos.Rows(0)("vlconciliado")))
    End Sub

End Class
