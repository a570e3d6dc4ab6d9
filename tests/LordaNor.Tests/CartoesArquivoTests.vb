' Card files read by Financeiro › Conciliação › Leitura de Arquivo (frmCO_LeituraArquivo), chosen in the screen's
' file dialog as the user does; the samples are in Dados.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Tests for the card-file reading screen, driven from the ribbon by `na_tela`. The helpers work
''' together: `amostra` copies a sample from `Dados` under a fresh name, and `codigo_loja` registers
''' the store's establishment number for the card administrator so the file can be matched to a
''' store. `ler` stores the chosen path in `wc_escolhido` and clicks the read button; `na_tela`'s
''' handler then answers the file dialog with that path. `arquivo` finds the file's row in the
''' screen's list. Each test then checks the list row, the transactions and installments in the
''' `co_` tables, and the messages in `wl_mensagens`.
''' </summary>
Public Class CartoesArquivoTests
    Inherits TesteRibbon

    ''' <summary>
    ''' Set by `ler` before each read and typed into the file dialog by `na_tela`, so it must hold
    ''' the path before the dialog opens.
    ''' </summary>
    Private wc_escolhido As String

    ' The sample under a name of its own (the screen refuses a name already read).
    Private Function amostra(wc_arquivo As String, wc_prefixo As String) As String
        ' Twelve hex characters of a new GUID give each copy a name never read before; the
        ' sample's prefix and the `.TXT` extension are kept.
        Dim wc_caminho = IO.Path.Combine(IO.Path.GetTempPath(), wc_prefixo & Guid.NewGuid().ToString("N").Substring(0, 12) & ".TXT")
        ' Samples are read from the `Dados` folder next to the test assembly, so they must be
        ' copied to the output with it.
        IO.File.Copy(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(CartoesArquivoTests).Assembly.Location), "Dados", wc_arquivo), wc_caminho)
        Return wc_caminho
    End Function

    ' The store's establishment number, saved as Lojas › Códigos de Conciliação saves it.
    Private Sub codigo_loja(wn_adm As Integer, wc_estabelecimento As String)
        ' One row pairing a card administrator code with its establishment number, in the table
        ' shape the service takes; the service's answer must carry `vf` True.
        Dim tb As New DataTable
        tb.Columns.Add("codigo", GetType(Integer))
        tb.Columns.Add("estabelecimento", GetType(String))
        tb.Rows.Add(wn_adm, wc_estabelecimento)
        Assert.True(WebServiceLocal.frmConciliacao_CodigosEstabelecimentos(2026570, 1, tb).Rows(0)("vf"))
    End Sub

    ' Opens the screen from the ribbon and runs wp_ler on it, and wp_outra on the program's other screens it opens;
    ' the file dialog gets wc_escolhido typed and Open clicked.
    Private Sub na_tela(wp_ler As Action(Of frmCO_LeituraArquivo), Optional wp_outra As Action(Of Form) = Nothing)
        ' The file dialog leaves the current folder at the file's; the other tests need the program's.
        Dim wc_pasta = Environment.CurrentDirectory
        ' There are three cases: the reading screen itself, other forms from the program's own
        ' assemblies (those not from the WinForms assembly) when `wp_outra` is given, and anything
        ' else, which is treated as the file dialog.
        pela_ribbon("BarButtonItem326", Sub(f)
                                            If TypeOf f Is frmCO_LeituraArquivo Then
                                                wp_ler(CType(f, frmCO_LeituraArquivo))
                                            ElseIf wp_outra IsNot Nothing AndAlso f.GetType().Assembly IsNot GetType(Form).Assembly Then
                                                wp_outra(f)
                                            Else
                                                abrir_arquivo(f, wc_escolhido)
                                            End If
                                        End Sub)
        ' The folder is restored after the ribbon item returns, however the dialogs changed it.
        Environment.CurrentDirectory = wc_pasta
    End Sub

    Private Sub ler(frm As frmCO_LeituraArquivo, wc_caminho As String)
        wc_escolhido = wc_caminho
        ' A new dialog is set before each read, so the second read in the Cielo test does not
        ' start from the first read's selection.
        frm.OpenFileDialog1 = New OpenFileDialog
        clicar(frm, frm.navLerNovo)
    End Sub

    Private Function arquivo(frm As frmCO_LeituraArquivo, wc_caminho As String) As DataRow
        ' The row is matched on the file name alone, since that is what the list stores; it
        ' returns Nothing when the file was not listed.
        Return frm.tbArquivos.Rows.Cast(Of DataRow).FirstOrDefault(Function(r) r("nome") = IO.Path.GetFileName(wc_caminho))
    End Function

    <Fact>
    Public Sub Cielo_lido_pela_tela_com_a_venda_parcelada_e_recusado_na_segunda_leitura()
        ' Administrator 1 gets the establishment number used in the Cielo sample, so its sales are
        ' assigned to store 1 (`cod_loja` 1 below).
        codigo_loja(1, "1234567890")
        Dim wc_caminho = amostra("CIELO03_AMOSTRA.TXT", "CIELO03_")
        Dim wr_lido As DataRow = Nothing, wl_segunda As Boolean = True
        na_tela(Sub(frm)
                    ler(frm, wc_caminho)
                    wr_lido = arquivo(frm, wc_caminho)
                    ' The row count is taken between the two reads; if it is unchanged after the
                    ' second read of the same name, the screen refused it.
                    Dim wn_linhas = frm.tbArquivos.Rows.Count
                    ler(frm, wc_caminho)
                    wl_segunda = frm.tbArquivos.Rows.Count <> wn_linhas
                End Sub)
        ' Messages about an exception, a brand or an establishment would mean the sample was not
        ' fully matched.
        Assert.Empty(wl_mensagens.Where(Function(m) m.Contains("Exception") Or m.Contains("Bandeira") Or m.Contains("Estabelecimento")))
        Assert.NotNull(wr_lido)
        ' The sample holds two sales with a net total of 390.
        Assert.Equal(2, CInt(wr_lido("qtd")))
        Assert.Equal(390D, CDec(wr_lido("vlliquido")))
        Assert.Equal(1, CInt(wr_lido("cod_loja")))
        Assert.False(wl_segunda)
        Assert.Contains(wl_mensagens, Function(m) m.StartsWith("Já existe um arquivo"))

        ' The inner joins keep only transactions that have a brand and at least one installment;
        ' grouping counts and sums the installments of each transaction.
        Dim tb = consulta("select t.nsu,t.dc,t.qtdparcelas,t.vltransacao,b.descricao,count(p.codigo) as parcelas,sum(p.vlliquido) as liquido from co_transacao t inner join co_bandeira b on b.codigo=t.cod_bandeira inner join co_parcelas p on p.cod_transacao=t.codigo where t.cod_arquivo=" & wr_lido("codigo") & " group by t.nsu,t.dc,t.qtdparcelas,t.vltransacao,b.descricao order by t.nsu")
        Assert.Equal(2, tb.Rows.Count)
        ' Because the rows are ordered by NSU, row 1 is sale `000102`, a credit of 300 in three
        ' installments whose net values add up to 292.50.
        With tb.Rows(1)
            Assert.Equal("000102", .Item("nsu"))
            Assert.Equal("C", .Item("dc"))
            Assert.Equal("MASTERCARD", .Item("descricao"))
            Assert.Equal(3, CInt(.Item("qtdparcelas")))
            Assert.Equal(3, CInt(.Item("parcelas")))
            Assert.Equal(300D, CDec(.Item("vltransacao")))
            Assert.Equal(292.5D, CDec(.Item("liquido")))
        End With
        ' The other sale is paid in a single installment.
        Assert.Equal(1, CInt(tb.Rows(0)("qtdparcelas")))
    End Sub

    ' The extract's product code (SM in the sample) is mapped by the program's own rows to a brand and to debit/credit.
    <Fact>
    Public Sub GetNet_extrato_lido_pelas_posicoes_do_layout()
        codigo_loja(4, "000000012345678")
        ' The brand and its debit/credit rows are inserted only when administrator 4 has none, so
        ' reruns keep one mapping of `SM` to MASTERCARD and credit.
        If consulta("select count(*) from co_bandeira where cod_adm=4").Rows(0)(0) = 0 Then
            consulta("insert into co_bandeira (cod_adm,cod_bandeira,descricao,cod_bandeiraletra) values (4,0,'MASTERCARD','SM')")
            consulta("insert into co_bandeiraletradc (codigo,descricao,cod_bandeiraletra,dc) values (1,'CRÉDITO','SM','C')")
        End If
        Dim wc_caminho = amostra("GETNETEXTRATO_AMOSTRA.TXT", "GETNETEXTRATO_")
        Dim wr_lido As DataRow = Nothing
        na_tela(Sub(frm)
                    ler(frm, wc_caminho)
                    wr_lido = arquivo(frm, wc_caminho)
                End Sub)
        Assert.Empty(wl_mensagens.Where(Function(m) m.Contains("Exception") Or m.Contains("Bandeira") Or m.Contains("Estabelecimento")))
        Assert.NotNull(wr_lido)
        Assert.Equal(2, CInt(wr_lido("qtd")))
        Assert.Equal(#11/10/2026#, CDate(wr_lido("dtarquivo")))

        Dim tb = consulta("select t.nsu,t.dc,t.qtdparcelas,t.vltransacao,t.vlliquido,t.dtemissao,b.descricao from co_transacao t inner join co_bandeira b on b.codigo=t.cod_bandeira where t.cod_arquivo=" & wr_lido("codigo") & " order by t.nsu")
        Assert.Equal(2, tb.Rows.Count)
        ' The extract's NSU is kept as a 12-digit string with leading zeros, unlike Cielo's 6
        ' digits.
        Assert.Equal("000000000201", tb.Rows(0)("nsu"))
        Assert.Equal(2, CInt(tb.Rows(0)("qtdparcelas")))
        Assert.Equal(150D, CDec(tb.Rows(0)("vltransacao")))
        Assert.Equal(147D, CDec(tb.Rows(0)("vlliquido")))
        Assert.Equal(#11/9/2026#, CDate(tb.Rows(0)("dtemissao")))
        Assert.Equal("MASTERCARD", tb.Rows(0)("descricao"))
        Assert.Equal(79.2D, CDec(tb.Rows(1)("vlliquido")))
        Dim tbP = consulta("select p.nparcela,p.vlbruto,p.dtvencimento from co_parcelas p inner join co_transacao t on t.codigo=p.cod_transacao where t.cod_arquivo=" & wr_lido("codigo") & " and t.nsu='000000000201' order by p.nparcela")
        Assert.Equal(2, tbP.Rows.Count)
        ' The sale of 150 is split into two installments of 75; the second one's due date is
        ' checked as read from the layout.
        Assert.Equal(75D, CDec(tbP.Rows(1)("vlbruto")))
        Assert.Equal(#1/8/2027#, CDate(tbP.Rows(1)("dtvencimento")))
    End Sub

    ' A card sale of the store, as the point-of-sale program writes it, on a payment form saved without a brand (no screen
    ' sets one): the file read today is listed by Filtrar (reading date) and the sale is reconciled by hand with its transaction.
    <Fact>
    Public Sub Venda_de_forma_sem_bandeira_conciliada_a_mao_com_o_arquivo_lido_hoje()
        codigo_loja(1, "1234567890")
        ' The new payment form belongs to administrator 1 and has no brand column set, which is
        ' the case this test covers.
        consulta("insert into venda_pagto (descricao,cod_adm,cod_grupo,controleativo) values ('CARTAO SB',1,3,1)")
        ' The sale is 300 in 3 installments with reconciliation status 1, the same amount and
        ' count as the file's `000102` transaction it is paired with below.
        consulta("insert into venda_financeiro (cod_loja,cod_pagto,cod_tipo,cod_origem,data,nsu,valor,parcelas,cod_statusconcilia) values (1,(select max(codigo) from venda_pagto),1,0,'2026-11-09','88102',300,3,1)")
        Dim wn_financeiro As Integer = consulta("select max(codigo) from venda_financeiro").Rows(0)(0)
        ' Three installments of 100 add up to the sale's 300.
        For i = 1 To 3
            consulta("insert into venda_parcelas (cod_financeiro,cod_status,cod_tipooperacao,nparcela,qtdparcelas,vencimento,valorbruto,valorliquido) values (" & wn_financeiro & ",1,1," & i & ",3,'2026-12-09',100,100)")
        Next
        Dim wc_caminho = amostra("CIELO03_AMOSTRA.TXT", "CIELO03_")
        Dim wl_listado As Boolean = False
        na_tela(Sub(frm)
                    ler(frm, wc_caminho)
                    ' Filtering after the read lists files by reading date, so the file read just
                    ' now must be found again in the refreshed table.
                    frm.SimpleButton5.PerformClick()
                    Dim wr = arquivo(frm, wc_caminho)
                    wl_listado = wr IsNot Nothing
                    ' `GetRowHandle` turns the table index into the grid's handle before the file
                    ' is focused for reconciling.
                    frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbArquivos.Rows.IndexOf(wr))
                    clicar(frm, frm.navConciliar)
                End Sub,
                Sub(f)
                    If TypeOf f Is frmCO_Conciliar Then
                        Dim frm = CType(f, frmCO_Conciliar)
                        ' Both grids are focused by data row: the file's transaction `000102` in
                        ' one, and this test's sale in the other.
                        frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.ds.Tables("co_transacao").Rows.IndexOf(frm.ds.Tables("co_transacao").Select("nsu='000102'")(0)))
                        frm.GridView2.FocusedRowHandle = frm.GridView2.GetRowHandle(frm.ds.Tables("venda_financeiro").Rows.IndexOf(frm.ds.Tables("venda_financeiro").Select("codigo=" & wn_financeiro)(0)))
                        clicar(frm, frm.navConciliaIndividual)
                    ElseIf TypeOf f Is frmCO_VerParcela Then
                        ' The installment view that opens during reconciliation is accepted as
                        ' shown.
                        CType(f, frmCO_VerParcela).cmdConfirma.PerformClick()
                    Else
                        ' Any other form fails the test, naming the form that was not expected.
                        Throw New InvalidOperationException(f.Name)
                    End If
                End Sub)
        Assert.Empty(wl_mensagens.Where(Function(m) m.Contains("Exception")))
        Assert.True(wl_listado)
        ' Status 1 set at the start is now 2, so the hand reconciliation was recorded on the sale.
        Assert.Equal(2, CInt(consulta("select cod_statusconcilia from venda_financeiro where codigo=" & wn_financeiro).Rows(0)(0)))
    End Sub

End Class
