' Central de Lançamentos - Contas a Pagar, from its ribbon item: a bill edited, a new bill after Filtrar,
' an instalment's cents, the XML and repository entries, the single open instalment and the digital archive.
Imports LordaNor

Public Class NotasLancamentoTests
    Inherits TesteRibbon

    ''' <summary>
    ''' "1" plus minutes, seconds and milliseconds, always 8 digits. At 12:05:09.042 it gives
    ''' "10509042". The leading 1 keeps it from starting with zero, so "11" &amp; suffix &amp;
    ''' "0001" is a 14-digit CNPJ. Names, note numbers and keys of one test all carry it, which
    ''' keeps that test's rows apart from earlier runs.
    ''' </summary>
    Private wc_sufixo As String = "1" & Format(Now, "mmssfff")
    ''' <summary>
    ''' Codes read back after the inserts in contas_a_pagar. The Facts and the helpers below use
    ''' them to find this run's rows.
    ''' </summary>
    Private wn_ccusto, wn_subgrupo, wn_fornecedor, wn_chavecnpj As Integer
    Private wc_cnpj As String

    ' Cost centre, group and subgroup as their screens save them; a supplier of this run with one CNPJ.
    Private Sub contas_a_pagar()
        WebServiceLocal.frmCP_CentroCustoManutencao_UINovo(1, 0, "CC " & wc_sufixo, 1, False, 0, 0)
        ' The screen call returns nothing used here, so the new cost centre is found by its
        ' description, which only this run's suffix makes unique.
        wn_ccusto = consulta("select codigo from cp_ccusto where descricao='CC " & wc_sufixo & "'").Rows(0)("codigo")
        WebServiceLocal.frmCP_GrupoManutencao_UI(1, 0, "GRUPO " & wc_sufixo, 0)
        ' The subgroup is saved under the group just created, found by description, so the pair
        ' group/subgroup used later in nota_gravada matches.
        WebServiceLocal.frmCP_SubgrupoManutencao_UI(1, 0, "SUB " & wc_sufixo, consulta("select codigo from cp_grupo where descricao='GRUPO " & wc_sufixo & "'").Rows(0)("codigo"), False, 0, 1)
        wn_subgrupo = consulta("select codigo from cp_subgrupo where descricao='SUB " & wc_sufixo & "'").Rows(0)("codigo")
        consulta("insert into fornecedor (fantasia, razao) values ('FORN " & wc_sufixo & "', 'FORN " & wc_sufixo & " LTDA')")
        ' The new supplier is taken as the highest code, which holds only while nothing else
        ' inserts into fornecedor between these two statements.
        wn_fornecedor = consulta("select max(codigo) as c from fornecedor").Rows(0)("c")
        wc_cnpj = "11" & wc_sufixo & "0001"
        ' The address stores the CNPJ in the form retorna_cnpj_padrao gives. The generated XML
        ' carries the bare 14 digits, so reading the XML depends on matching across both forms.
        consulta("insert into fornecedor_endereco (cod_fornecedor, cnpj, razao) values (" & wn_fornecedor & ", '" & RotinasNFE.retorna_cnpj_padrao(wc_cnpj) & "', 'FORN " & wc_sufixo & " LTDA')")
        wn_chavecnpj = consulta("select max(chave) as c from fornecedor_endereco").Rows(0)("c")
        ' These shared structures are preset so the screens opened afterwards start on this run's
        ' supplier.
        stFornecedor.fantasia = "FORN " & wc_sufixo
        stPagarNota.codigofornecedor = wn_fornecedor
    End Sub

    ' A supplier NF-e of this run (valid access key) with one instalment per due date.
    Private Function xml_nfe(ByRef wc_chave As String, ParamArray wd_vencimentos() As Date) As String
        ' 6 + 14 CNPJ digits + 5 + 9-digit number + 1 + 8 = 43 characters. For suffix "10509042"
        ' the number part is "010509042". The loop then appends the first check digit from 0 to 9
        ' that validachavenfe accepts, giving 44. If none passes, the key stays at 43 characters.
        wc_chave = "352611" & wc_cnpj & "55001" & wc_sufixo.PadLeft(9, "0"c) & "1" & "12345678"
        For dv = 0 To 9
            If RotinasNFE.validachavenfe(wc_chave & dv) Then wc_chave &= dv : Exit For
        Next
        ' One dup per due date, each of 100.00, numbered "00" & (i + 1), so the first three are
        ' 001, 002 and 003. vProd and vNF are set to count × 100 below, so three dates give 300.00
        ' and the instalments add up to the note total.
        Dim wc_dups As String = String.Join("", wd_vencimentos.Select(Function(d, i) "<dup><nDup>00" & (i + 1) & "</nDup><dVenc>" & Format(d, "yyyy-MM-dd") & "</dVenc><vDup>100.00</vDup></dup>"))
        ' The file goes to the temp folder under the key's name, and a file left from an earlier
        ' run with the same key is overwritten.
        Dim arq As String = IO.Path.Combine(IO.Path.GetTempPath(), "nfe" & wc_chave & ".xml")
        ' nNF is the run suffix, so titulos(wc_sufixo) later finds the bill saved from this XML.
        ' dest is a fixed CNPJ.
        IO.File.WriteAllText(arq,
            "<?xml version=""1.0"" encoding=""UTF-8""?><nfeProc xmlns=""http://www.portalfiscal.inf.br/nfe""><NFe><infNFe Id=""NFe" & wc_chave & """ versao=""4.00"">" &
            "<ide><nNF>" & wc_sufixo & "</nNF><serie>1</serie><dhEmi>" & Format(Today, "yyyy-MM-dd") & "T10:15:00-03:00</dhEmi></ide>" &
            "<emit><CNPJ>" & wc_cnpj & "</CNPJ><xNome>FORN " & wc_sufixo & " LTDA</xNome><enderEmit><xLgr>RUA A</xLgr><nro>1</nro><xBairro>CENTRO</xBairro><cMun>3550308</cMun><xMun>SAO PAULO</xMun><UF>SP</UF><CEP>01001000</CEP></enderEmit><IE>111</IE></emit>" &
            "<dest><CNPJ>98765432000198</CNPJ></dest>" &
            "<det nItem=""1""><prod><cProd>R1</cProd><cEAN>SEM GTIN</cEAN><xProd>TENIS</xProd><NCM>64041100</NCM><qCom>1.0000</qCom><vUnCom>" & wd_vencimentos.Length * 100 & ".00</vUnCom></prod><imposto><ICMS><ICMS00><vICMS>0</vICMS></ICMS00></ICMS></imposto></det>" &
            "<total><ICMSTot><vICMS>0</vICMS><vProd>" & wd_vencimentos.Length * 100 & ".00</vProd><vDesc>0.00</vDesc><vPIS>0</vPIS><vCOFINS>0</vCOFINS><vNF>" & wd_vencimentos.Length * 100 & ".00</vNF></ICMSTot></total>" &
            "<cobr>" & wc_dups & "</cobr></infNFe></NFe></nfeProc>")
        Return arq
    End Function

    Private Function titulos(wc_nota As String) As DataTable
        ' Instalments are matched by the bill's number text and this run's supplier, so rows of
        ' other runs with the same number are not counted.
        Return consulta("select cp_titulo.cod_status, cp_titulo.dtpagamento, cp_titulo.dtvencimento from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo where cp_nota.nota='" & wc_nota & "' and cp_nota.cod_fornecedor=" & wn_fornecedor)
    End Function

    ' One row of the values given, each column of its value's type.
    Private Function tabela(wc_nome As String, wc_campos As String, ParamArray wo_valores() As Object) As DataTable
        ' Each column takes the type of its value, so Decimal, Date and Integer arrive typed as
        ' the save expects. There must be as many values as names, or indexing wo_valores fails.
        Dim tb As New DataTable(wc_nome)
        Dim wc() As String = wc_campos.Split(","c)
        For i = 0 To wc.Length - 1
            tb.Columns.Add(wc(i), wo_valores(i).GetType())
        Next
        ' The ParamArray is passed whole as one row's item array, in the same order as the column
        ' names.
        tb.Rows.Add(wo_valores)
        Return tb
    End Function

    ' A bill saved by the entry screen's own save, to be opened again from the list.
    Private Function nota_gravada(wc_nota As String) As Integer
        ' The group is read from the chosen subgroup's row so header group and subgroup always
        ' agree. Gross 200, discount 0, net 200, matching the single instalment below.
        Dim tbCab As DataTable = tabela("cabecalho", "nota,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,dtemissao,vlbruto,vldesconto,vlliquido,cod_usuario,automatico,obs,chaveacesso,chavecnpj",
                                        wc_nota, wn_ccusto, wn_fornecedor, CInt(consulta("select cod_grupo from cp_subgrupo where codigo=" & wn_subgrupo).Rows(0)(0)), wn_subgrupo, Today, 200D, 0D, 200D, 1, "N", "", "", wn_chavecnpj)
        ' One instalment, number 1, of 200 due today, so the bill and its instalments balance.
        Dim tbTit As DataTable = tabela("tituloincluir", "nparcela,titulo,cod_local,extra,dtvencimento,vloriginal,vldesconto,vljuros,documento,cod_cc,dtincidencia",
                                        1, wc_nota, 1, "N", Today, 200D, 0D, 0D, "", 0, Today)
        ' The save's first row returns the new bill's codigo, which the tests type into the list
        ' to reopen it.
        Return WebServiceLocal.frmNotasLancar_Salvar(1, 0, True, True, False, tbCab, tbTit, New DataTable, New DataTable, New DataTable("pedido"), False).Rows(0)("codigo")
    End Function

    ' Editar Lançamento › Salvar changes the bill it opened.
    <Fact>
    Public Sub Lancamento_editado_fica_uma_linha_com_os_novos_valores()
        contas_a_pagar()
        Dim wc_nota As String = "E" & wc_sufixo
        Dim wn_nota As Integer = nota_gravada(wc_nota)
        ' The handler branches on form type, so one lambda drives each screen as it appears. The
        ' list comes first, then the entry screen that Editar Lançamento opens.
        pela_ribbon("BarButtonItem217", Sub(f)
                                            If TypeOf f Is frmNotas Then
                                                With CType(f, frmNotas)
                                                    ' The entry number is typed and the list loaded for
                                                    ' it before Editar Lançamento, so the edit opens
                                                    ' this bill and not whatever row was focused.
                                                    .txtLancamento.Text = wn_nota
                                                    .SimpleButton2.PerformClick()
                                                    .cmdEditarLancamento.PerformClick()
                                                End With
                                            ElseIf TypeOf f Is frmNotasLancar Then
                                                With CType(f, frmNotasLancar)
                                                    .TextEdit1.Text = wc_nota & "X"
                                                    .MemoEdit1.Text = "ALTERADA"
                                                    ' The navigator's save goes through the clicar
                                                    ' helper rather than PerformClick.
                                                    clicar(f, .navSalvar)
                                                End With
                                            End If
                                        End Sub)
        ' Any message the screens raised ends up in wl_mensagens, and joining them makes a failure
        ' show their text.
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Dim tb As DataTable = consulta("select codigo, nota, obs from cp_nota where cod_fornecedor=" & wn_fornecedor)
        ' Exactly one row for this supplier, with the original codigo, shows the save updated the
        ' bill in place instead of adding a second one.
        Assert.Equal(1, tb.Rows.Count)
        Assert.Equal(wn_nota, CInt(tb.Rows(0)("codigo")))
        Assert.Equal(wc_nota & "X", tb.Rows(0)("nota"))
        Assert.Equal("ALTERADA", tb.Rows(0)("obs"))
    End Sub

    ' An instalment edited in the hundreds of thousands on Editar Lançamento keeps its cents.
    <Fact>
    Public Sub Parcela_editada_guarda_os_centavos()
        contas_a_pagar()
        Dim wn_nota As Integer = nota_gravada("C" & wc_sufixo)
        pela_ribbon("BarButtonItem217", Sub(f)
                                            If TypeOf f Is frmNotas Then
                                                With CType(f, frmNotas)
                                                    .txtLancamento.Text = wn_nota
                                                    .SimpleButton2.PerformClick()
                                                    .cmdEditarLancamento.PerformClick()
                                                End With
                                            ElseIf TypeOf f Is frmNotasLancar Then
                                                With CType(f, frmNotasLancar)
                                                    ' Values above 100000 with cents, written straight
                                                    ' into the instalment table bound to the screen, so
                                                    ' the save must carry them from the grid's data.
                                                    .tbTitulo.Rows(0)("vloriginal") = 123456.78D
                                                    .tbTitulo.Rows(0)("vldesconto") = 100000.01D
                                                    .tbTitulo.Rows(0)("vljuros") = 200000.02D
                                                    clicar(f, .navSalvar)
                                                End With
                                            End If
                                        End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Dim r As DataRow = consulta("select vloriginal, vldesconto, vljuros from cp_titulo where cod_nota=" & wn_nota).Rows(0)
        ' With "0.00" the decimal separator comes from the thread culture. The expected text uses
        ' commas, so it checks the cents under a culture that formats with a comma, e.g. 123456.78
        ' as "123456,78".
        Assert.Equal("123456,78 100000,01 200000,02", Format(r("vloriginal"), "0.00") & " " & Format(r("vldesconto"), "0.00") & " " & Format(r("vljuros"), "0.00"))
    End Sub

    ' Another supplier chosen on the entry screen offers that supplier's CNPJ, not the first one's.
    <Fact>
    Public Sub Outro_fornecedor_oferece_o_seu_CNPJ()
        contas_a_pagar()
        Dim wn_nota As Integer = nota_gravada("T" & wc_sufixo)
        ' A second supplier with its own CNPJ, "22" plus the suffix plus "0001", and its address
        ' key read back by max(chave).
        consulta("insert into fornecedor (fantasia, razao) values ('OUTRO " & wc_sufixo & "', 'OUTRO " & wc_sufixo & " LTDA')")
        Dim wn_outro As Integer = consulta("select max(codigo) as c from fornecedor").Rows(0)("c")
        consulta("insert into fornecedor_endereco (cod_fornecedor, cnpj, razao) values (" & wn_outro & ", '" & RotinasNFE.retorna_cnpj_padrao("22" & wc_sufixo & "0001") & "', 'OUTRO " & wc_sufixo & " LTDA')")
        Dim wn_chaveoutro As Integer = consulta("select max(chave) as c from fornecedor_endereco").Rows(0)("c")
        Dim wc_chaves As String = ""
        pela_ribbon("BarButtonItem217", Sub(f)
                                            If TypeOf f Is frmNotas Then
                                                With CType(f, frmNotas)
                                                    .txtLancamento.Text = wn_nota
                                                    .SimpleButton2.PerformClick()
                                                    .cmdEditarLancamento.PerformClick()
                                                End With
                                            ElseIf TypeOf f Is frmNotasLancar Then
                                                With CType(f, frmNotasLancar)
                                                    ' This opens the supplier picker, which the
                                                    ' frmFornecedor branch answers. After it returns,
                                                    ' the binding source lists the addresses of
                                                    ' whichever supplier was chosen.
                                                    .SimpleButton1.PerformClick()
                                                    For Each r As DataRowView In .FornecedorenderecoBindingSource.List
                                                        ' Every listed address key is appended with ";".
                                                        ' Only the other supplier's key followed by ";"
                                                        ' passes, so any key of the first supplier still
                                                        ' listed fails the test.
                                                        wc_chaves &= r("chave") & ";"
                                                    Next
                                                End With
                                            ElseIf TypeOf f Is frmFornecedor Then
                                                Dim frm = CType(f, frmFornecedor)
                                                For k = 0 To frm.tbFornecedor.Rows.Count - 1
                                                    ' The grid's focused row is set to the handle of the
                                                    ' matching row's index, so Selecionar returns the
                                                    ' other supplier.
                                                    If frm.tbFornecedor.Rows(k)("codigo") = wn_outro Then frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(k)
                                                Next
                                                ' botao finds the button on the form by its caption.
                                                botao(f, "Selecionar").PerformClick()
                                            End If
                                        End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.Equal(wn_chaveoutro & ";", wc_chaves)
    End Sub

    ' A new bill saved after Filtrar joins the list with its purchase order, and Filtrar lists that order too.
    <Fact>
    Public Sub Lancamento_novo_depois_de_filtrar_lista_o_pedido()
        contas_a_pagar()
        Dim wc_nota As String = "F" & wc_sufixo
        ' "P" plus the last 8 suffix characters, 9 in all, kept unique to this run.
        Dim wc_pedido As String = "P" & Right(wc_sufixo, 8)
        ' A purchase order of this run's supplier with total 300, the same value typed into the
        ' entry screen below.
        consulta("insert into pedcompra (codigopedido, cod_fornecedor, dtemissao, vltotal) values ('" & wc_pedido & "', " & wn_fornecedor & ", '" & Format(Today, "yyyy-MM-dd") & "', 300)")
        Dim wc_salvo As String = "", wc_filtrado As String = ""
        pela_ribbon("BarButtonItem217", Sub(f)
                                            If TypeOf f Is frmNotas Then
                                                With CType(f, frmNotas)
                                                    ' Filtrar is clicked before cmdNovo1 so the list is
                                                    ' loaded. The new bill saved in the entry screen
                                                    ' must then appear in that list before filtering
                                                    ' again.
                                                    .SimpleButton5.PerformClick()
                                                    .cmdNovo1.PerformClick()
                                                    ' Select(...)(0) throws if the new bill is not in
                                                    ' the list, so this read also checks that the bill
                                                    ' joined it.
                                                    wc_salvo = .tbCPNota.Select("nota='" & wc_nota & "'")(0)("relacao_pedidos")
                                                    ' Filtering a second time reloads the list, so
                                                    ' relacao_pedidos and cnpj are read as the filter
                                                    ' query returns them, not as the save added them.
                                                    .SimpleButton5.PerformClick()
                                                    With .tbCPNota.Select("nota='" & wc_nota & "'")(0)
                                                        wc_filtrado = .Item("relacao_pedidos") & " " & .Item("cnpj")
                                                    End With
                                                End With
                                            ElseIf TypeOf f Is frmNotasLancar Then
                                                With CType(f, frmNotasLancar)
                                                    .TextEdit1.Text = wc_nota
                                                    .LookUpEdit1.EditValue = wn_ccusto
                                                    .SearchLookUpEdit1.EditValue = wn_subgrupo
                                                    ' The order matters: value 300, then SimpleButton2
                                                    ' opens the order search (frmNotasBuscarPedido
                                                    ' branch), then the instalment dialog
                                                    ' (frmNotasLancarParcelamento, option 1), then save.
                                                    .CalcEdit1.Value = 300
                                                    .SimpleButton2.PerformClick()
                                                    clicar(f, .navIncluirParcelas)
                                                    clicar(f, .navSalvar)
                                                End With
                                            ElseIf TypeOf f Is frmNotasBuscarPedido Then
                                                CType(f, frmNotasBuscarPedido).TextEdit1.Text = wc_pedido
                                                CType(f, frmNotasBuscarPedido).cmdConfirma.PerformClick()
                                            ElseIf TypeOf f Is frmNotasLancarParcelamento Then
                                                CType(f, frmNotasLancarParcelamento).LookUpEdit1.EditValue = 1
                                                CType(f, frmNotasLancarParcelamento).cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.Equal(wc_pedido, wc_salvo)
        ' The filtered row shows the supplier's CNPJ in the form retorna_cnpj_padrao gives, next
        ' to the linked order.
        Assert.Equal(wc_pedido & " " & RotinasNFE.retorna_cnpj_padrao(wc_cnpj), wc_filtrado)
    End Sub

    ' Lançamento por XML: a note with 3 due dates is saved with 3 instalments.
    <Fact>
    Public Sub Lancamento_por_XML_grava_uma_parcela_por_vencimento()
        contas_a_pagar()
        Dim wc_chave As String = ""
        ' Due in 30, 60 and 90 days: three dups of 100 and a note of 300.
        Dim arq As String = xml_nfe(wc_chave, Today.AddDays(30), Today.AddDays(60), Today.AddDays(90))
        pela_ribbon("BarButtonItem217", Sub(f)
                                            If TypeOf f Is frmNotas Then
                                                ' lancar_xml opens the entry screen, which the next
                                                ' branch fills. Cost centre and subgroup are chosen
                                                ' there because the XML carries neither.
                                                CType(f, frmNotas).lancar_xml(arq)
                                            ElseIf TypeOf f Is frmNotasLancar Then
                                                With CType(f, frmNotasLancar)
                                                    .LookUpEdit1.EditValue = wn_ccusto
                                                    .SearchLookUpEdit1.EditValue = wn_subgrupo
                                                    clicar(f, .navSalvar)
                                                End With
                                            End If
                                        End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        ' nNF in the XML is the suffix, so the saved bill's number is wc_sufixo and three rows
        ' mean one instalment per due date.
        Assert.Equal(3, titulos(wc_sufixo).Rows.Count)
    End Sub

    ' Lançamento por Repositório NF-e: the note found by its key opens in the entry screen with its instalments.
    <Fact>
    Public Sub Nota_do_repositorio_pela_chave_abre_o_lancamento()
        contas_a_pagar()
        Dim wc_chave As String = ""
        Dim ds As New DataSet
        ' The XML is first captured into the repository through frmCompraXML, so the key typed
        ' below finds a stored note.
        ds.ReadXml(xml_nfe(wc_chave, Today.AddDays(30), Today.AddDays(60)))
        Using frm As New frmCompraXML
            Assert.True(frm.capturar_arquivo_readxml(ds))
        End Using
        Dim wc_aberto As String = ""
        pela_ribbon("BarButtonItem217", Sub(f)
                                            If TypeOf f Is frmNotas Then
                                                ' cmdNovo5 opens the key prompt, which the
                                                ' frmCP_InformarChaveRepositorio branch answers.
                                                CType(f, frmNotas).cmdNovo5.PerformClick()
                                            ElseIf TypeOf f Is frmCP_InformarChaveRepositorio Then
                                                CType(f, frmCP_InformarChaveRepositorio).txtChaveAcesso.Text = wc_chave
                                                CType(f, frmCP_InformarChaveRepositorio).cmdConfirma.PerformClick()
                                            ElseIf TypeOf f Is frmNotasLancar Then
                                                With CType(f, frmNotasLancar)
                                                    ' Number, key, instalment count and total. Two dups
                                                    ' of 100 give "suffix key 2 200".
                                                    wc_aberto = .TextEdit1.Text & " " & .txtChaveAcesso.Text & " " & .tbTitulo.Rows.Count & " " & CInt(.CalcEdit3.Value)
                                                End With
                                            End If
                                        End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.Equal(wc_sufixo & " " & wc_chave & " 2 200", wc_aberto)
    End Sub

    ' Parcela Única em Aberto: one instalment, saved open and due on the date given.
    <Fact>
    Public Sub Parcela_unica_em_aberto_fica_em_aberto()
        contas_a_pagar()
        Dim wc_nota As String = "U" & wc_sufixo
        pela_ribbon("BarButtonItem217", Sub(f)
                                            If TypeOf f Is frmNotas Then
                                                ' cmdNovo2 opens the supplier picker first. Once
                                                ' this run's supplier is selected,
                                                ' frmNotasLancarPaga opens, and its branch fills and
                                                ' confirms it.
                                                CType(f, frmNotas).cmdNovo2.PerformClick()
                                            ElseIf TypeOf f Is frmFornecedor Then
                                                Dim frm = CType(f, frmFornecedor)
                                                For k = 0 To frm.tbFornecedor.Rows.Count - 1
                                                    If frm.tbFornecedor.Rows(k)("codigo") = wn_fornecedor Then frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(k)
                                                Next
                                                botao(f, "Selecionar").PerformClick()
                                            ElseIf TypeOf f Is frmNotasLancarPaga Then
                                                With CType(f, frmNotasLancarPaga)
                                                    .txtNota.Text = wc_nota
                                                    .LookUpEdit2.EditValue = wn_ccusto
                                                    .SearchLookUpEdit1.EditValue = wn_subgrupo
                                                    ' A value of 120 due in 20 days. The lookups all
                                                    ' take code 1 and optDescricaoExtrato takes 1.
                                                    .CalcEdit3.Value = 120
                                                    .DateEdit1.DateTime = Today.AddDays(20)
                                                    .LookUpEdit1.EditValue = 1
                                                    .LookUpEdit3.EditValue = 1
                                                    .LookUpEdit4.EditValue = 1
                                                    .optDescricaoExtrato.EditValue = 1
                                                    .cmdConfirma.PerformClick()
                                                End With
                                            End If
                                        End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Dim tb As DataTable = titulos(wc_nota)
        Assert.Equal(1, tb.Rows.Count)
        ' Status 1 with no payment date, together with the due date given, is what the Fact takes
        ' as an open single instalment.
        Assert.Equal(1, CInt(tb.Rows(0)("cod_status")))
        Assert.True(IsDBNull(tb.Rows(0)("dtpagamento")))
        Assert.Equal(Today.AddDays(20), CDate(tb.Rows(0)("dtvencimento")))
    End Sub

    ' Arquivo Digital opens the bill's documents where the payables folder is set (the photo folder left empty).
    <Fact>
    Public Sub Arquivo_digital_segue_a_pasta_de_contas_a_pagar()
        contas_a_pagar()
        Dim wn_nota As Integer = nota_gravada("D" & wc_sufixo)
        Dim wl_abriu As Boolean = False
        Try
            ' The first ribbon item saves the payables folder as the temp path. The second then
            ' opens the bill's documents, which needs that setting.
            pela_ribbon("BarButtonItem6", Sub(f)
                                              If TypeOf f Is frmPastaDigital Then
                                                  escolher(CType(f, frmPastaDigital).ButtonEdit2, IO.Path.GetTempPath())
                                                  CType(f, frmPastaDigital).cmdSalvar.PerformClick()
                                              End If
                                          End Sub)
            pela_ribbon("BarButtonItem217", Sub(f)
                                                If TypeOf f Is frmNotas Then
                                                    With CType(f, frmNotas)
                                                        .txtLancamento.Text = wn_nota
                                                        .SimpleButton2.PerformClick()
                                                        .cmdArquivoDigital.PerformClick()
                                                    End With
                                                ElseIf TypeOf f Is frmDigitalPagar Then
                                                    ' The flag is set only if frmDigitalPagar opens. It
                                                    ' is checked after the Finally, so the settings file
                                                    ' is removed even when a screen throws.
                                                    wl_abriu = True
                                                End If
                                            End Sub)
        Finally
            ' Deleting a missing file does not throw in .NET, so this runs safely whether or not
            ' the save wrote pastadigital.xml.
            IO.File.Delete(IO.Path.Combine(CurDir(), "pastadigital.xml"))
        End Try
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.True(wl_abriu)
    End Sub

End Class
