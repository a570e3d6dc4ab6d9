' Central de Lançamentos and Contas à Pagar: the instalments of an XML entry listed for payment,
' Conferido Retaguarda on a new title, a bill deleted with its instalments and purchase order links, and an
' instalment edited keeping its cents.
Imports LordaNor

''' <summary>
''' Drives the accounts payable screens through the ribbon and checks the database afterwards. Each
''' test first calls contas_a_pagar to create this run's cost centre, group, subgroup and supplier.
''' Their codes are kept in fields that conta_gravada, the XML entry and the supplier filter read,
''' so that call has to come first. Names carry wc_sufixo, taken once per instance from the clock,
''' so rows of one run are told apart from earlier ones. Contas à Pagar is reached with
''' stFornecedor.codigo set to the run's supplier, and each test fails with the collected
''' wl_mensagens if any message appeared.
''' </summary>
Public Class ContasPagarTitulosTests
    Inherits TesteRibbon

    ''' <summary>
    ''' "2" plus minutes, seconds and milliseconds, e.g. 10:34:56.789 gives "23456789": eight digits
    ''' with a nonzero lead, so CInt of it fits an Integer and keeps all eight digits when used as
    ''' order codes.
    ''' </summary>
    Private wc_sufixo As String = "2" & Format(Now, "mmssfff")
    ''' <summary>
    ''' Filled by contas_a_pagar; they stay zero until it runs.
    ''' </summary>
    Private wn_ccusto, wn_subgrupo, wn_fornecedor As Integer
    ''' <summary>
    ''' Fourteen digits: "33", the eight-digit suffix and "0001".
    ''' </summary>
    Private wc_cnpj As String

    ' Cost centre, group and subgroup as their screens save them; a supplier of this run with one CNPJ.
    Private Sub contas_a_pagar()
        WebServiceLocal.frmCP_CentroCustoManutencao_UINovo(1, 0, "CC " & wc_sufixo, 1, False, 0, 0)
        ' Read back by description because the save call's result isn't used; the suffix makes the
        ' description unique to this run.
        wn_ccusto = consulta("select codigo from cp_ccusto where descricao='CC " & wc_sufixo & "'").Rows(0)("codigo")
        WebServiceLocal.frmCP_GrupoManutencao_UI(1, 0, "GRUPO " & wc_sufixo, 0)
        WebServiceLocal.frmCP_SubgrupoManutencao_UI(1, 0, "SUB " & wc_sufixo, consulta("select codigo from cp_grupo where descricao='GRUPO " & wc_sufixo & "'").Rows(0)("codigo"), False, 0, 1)
        wn_subgrupo = consulta("select codigo from cp_subgrupo where descricao='SUB " & wc_sufixo & "'").Rows(0)("codigo")
        consulta("insert into fornecedor (fantasia, razao) values ('FORN " & wc_sufixo & "', 'FORN " & wc_sufixo & " LTDA')")
        ' The newest supplier code is taken as the one just inserted.
        wn_fornecedor = consulta("select max(codigo) as c from fornecedor").Rows(0)("c")
        wc_cnpj = "33" & wc_sufixo & "0001"
        ' The address row holds the CNPJ as retorna_cnpj_padrao formats it, while the XML of the
        ' first test carries the bare digits.
        consulta("insert into fornecedor_endereco (cod_fornecedor, cnpj, razao) values (" & wn_fornecedor & ", '" & RotinasNFE.retorna_cnpj_padrao(wc_cnpj) & "', 'FORN " & wc_sufixo & " LTDA')")
    End Sub

    ' A bill of two instalments at location 1 saved by the entry screen's own save, linked to the order codes given.
    Private Function conta_gravada(ParamArray wn_pedidos() As Integer) As Integer
        Dim tbCab As New DataTable("cabecalho")
        For Each wc In "nota,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,dtemissao,vlliquido".Split(","c)
            ' Column type follows the name: nota is String, dtemissao is Date, every other column
            ' is Integer.
            tbCab.Columns.Add(wc, If(wc = "nota", GetType(String), If(wc = "dtemissao", GetType(Date), GetType(Integer))))
        Next
        ' The group is read from the subgroup so header and subgroup agree; vlliquido 200 equals
        ' the two instalments of 100 added below.
        tbCab.Rows.Add("N" & wc_sufixo, wn_ccusto, wn_fornecedor, consulta("select cod_grupo from cp_subgrupo where codigo=" & wn_subgrupo).Rows(0)(0), wn_subgrupo, Today, 200)
        Dim tbTit As New DataTable("tituloincluir")
        tbTit.Columns.Add("nparcela", GetType(Integer))
        tbTit.Columns.Add("cod_local", GetType(Integer))
        tbTit.Columns.Add("dtvencimento", GetType(Date))
        tbTit.Columns.Add("vloriginal", GetType(Decimal))
        For n = 1 To 2
            ' Instalment n is due 30·n days from today, so 30 and 60 days, both at location 1.
            tbTit.Rows.Add(n, 1, Today.AddDays(30 * n), 100D)
        Next
        Dim tbPedido As New DataTable("pedido")
        tbPedido.Columns.Add("cod_pedido", GetType(Integer))
        ' With no arguments this table stays empty and the bill is saved with no order links.
        For Each wn In wn_pedidos
            tbPedido.Rows.Add(wn)
        Next
        ' The first row's codigo of the save result is the bill's code, which callers use to query
        ' cp_titulo, cp_nota and cp_notapedido.
        Return WebServiceLocal.frmNotasLancar_Salvar(1, 0, True, True, True, tbCab, tbTit, New DataTable, New DataTable, tbPedido, False).Rows(0)("codigo")
    End Function

    ' Contas à Pagar for the supplier of this run; wp then works on the listed titles.
    Private Sub contas_a_pagar_do_fornecedor(wp As Action(Of frmTitulo_Pagar))
        ' Set before the ribbon click; every test that lists titles sets it the same way.
        stFornecedor.codigo = wn_fornecedor
        ' This callback casts without checking the type, so only frmTitulo_Pagar is expected to
        ' reach it.
        pela_ribbon("BarButtonItem81", Sub(f)
                                           Dim frm = CType(f, frmTitulo_Pagar)
                                           frm.radioFornecedor.EditValue = 1
                                           frm.radioVence.EditValue = 2
                                           ' The filters are set before SimpleButton5, so the grid
                                           ' is filled with them before wp reads tbTitulo or the
                                           ' focused row.
                                           frm.SimpleButton5.PerformClick()
                                           wp(frm)
                                       End Sub)
    End Sub

    ' A start row: an XML entry's instalments get the location marked pending, so Contas à Pagar lists them.
    <Fact>
    Public Sub Parcelas_do_lancamento_por_XML_listadas_no_contas_a_pagar()
        contas_a_pagar()
        ' 43 digits: 6 fixed, the 14-digit CNPJ, 5 fixed, the suffix padded to 9 and 9 fixed; the
        ' loop below supplies the 44th.
        Dim wc_chave As String = "352612" & wc_cnpj & "55001" & wc_sufixo.PadLeft(9, "0"c) & "112345678"
        ' Appends the first digit 0 to 9 that validachavenfe accepts; if none is accepted, the key
        ' stays at 43 digits.
        For dv = 0 To 9
            If RotinasNFE.validachavenfe(wc_chave & dv) Then wc_chave &= dv : Exit For
        Next
        ' The file lives in the temp folder, and its name carries the key.
        Dim arq As String = IO.Path.Combine(IO.Path.GetTempPath(), "nfe" & wc_chave & ".xml")
        IO.File.WriteAllText(arq,
            "<?xml version=""1.0"" encoding=""UTF-8""?><nfeProc xmlns=""http://www.portalfiscal.inf.br/nfe""><NFe><infNFe Id=""NFe" & wc_chave & """ versao=""4.00"">" &
            "<ide><nNF>" & wc_sufixo & "</nNF><serie>1</serie><dhEmi>" & Format(Today, "yyyy-MM-dd") & "T10:15:00-03:00</dhEmi></ide>" &
            "<emit><CNPJ>" & wc_cnpj & "</CNPJ><xNome>FORN " & wc_sufixo & " LTDA</xNome></emit><dest><CNPJ>98765432000198</CNPJ></dest>" &
            "<total><ICMSTot><vProd>200.00</vProd><vDesc>0.00</vDesc><vNF>200.00</vNF></ICMSTot></total><cobr>" &
            "<dup><nDup>001</nDup><dVenc>" & Format(Today.AddDays(30), "yyyy-MM-dd") & "</dVenc><vDup>100.00</vDup></dup>" &
            "<dup><nDup>002</nDup><dVenc>" & Format(Today.AddDays(60), "yyyy-MM-dd") & "</dVenc><vDup>100.00</vDup></dup></cobr></infNFe></NFe></nfeProc>")
        ' The callback branches on form type: frmNotas imports the file, then frmNotasLancar gets
        ' the cost centre and subgroup before its save, since the XML carries neither.
        pela_ribbon("BarButtonItem217", Sub(f)
                                            If TypeOf f Is frmNotas Then
                                                CType(f, frmNotas).lancar_xml(arq)
                                            ElseIf TypeOf f Is frmNotasLancar Then
                                                With CType(f, frmNotasLancar)
                                                    .LookUpEdit1.EditValue = wn_ccusto
                                                    .SearchLookUpEdit1.EditValue = wn_subgrupo
                                                    clicar(f, .navSalvar)
                                                End With
                                            End If
                                        End Sub)
        Dim wc_listados As String = ""
        ' Each listed title becomes "titulo location", joined with ";" in grid order.
        contas_a_pagar_do_fornecedor(Sub(frm) wc_listados = String.Join(";", frm.tbTitulo.Rows.Cast(Of DataRow).Select(Function(r) r("titulo") & " " & r("localtitulo_descricao"))))
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        ' Both duplicates must be listed, numbered as their nDup gives them and with location
        ' GERAL.
        Assert.Equal("001 GERAL;002 GERAL", wc_listados)
    End Sub

    ' A default: Conferido Retaguarda on a title just saved marks it checked.
    <Fact>
    Public Sub Conferido_retaguarda_em_titulo_novo()
        contas_a_pagar()
        ' Saved with no orders, so the bill has only its two instalments.
        Dim wn_nota As Integer = conta_gravada()
        contas_a_pagar_do_fornecedor(Sub(frm)
                                         ' Row 0 is focused so that Conferido Retaguarda acts on a
                                         ' single title.
                                         frm.GridView1.FocusedRowHandle = 0
                                         frm.cmdConferidoRetaguarda.PerformClick()
                                     End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        ' Ordered by due date descending, so "0,1" means the 60-day title stays at 0 and the
        ' 30-day one is marked 1.
        Assert.Equal("0,1", String.Join(",", consulta("select cod_statusconferenciatitulo as s from cp_titulo where cod_nota=" & wn_nota & " order by dtvencimento desc").Rows.Cast(Of DataRow).Select(Function(r) r("s"))))
    End Sub

    ' The supplier picker opened again and cancelled keeps the supplier shown, and the search lists its titles.
    <Fact>
    Public Sub Fornecedor_mantido_ao_cancelar_nova_escolha()
        contas_a_pagar()
        conta_gravada()
        stFornecedor.codigo = wn_fornecedor
        ' Stays -1 if frmTitulo_Pagar never reaches the callback, which makes the count check
        ' fail.
        Dim wn_titulos As Integer = -1
        pela_ribbon("BarButtonItem81", Sub(f)
                                           If TypeOf f Is frmTitulo_Pagar Then
                                               Dim frm = CType(f, frmTitulo_Pagar)
                                               frm.radioFornecedor.EditValue = 1
                                               frm.radioVence.EditValue = 2
                                               Dim hb = frm.GroupControl1.CustomHeaderButtons(0)
                                               ' The group's first custom header button is matched
                                               ' to the WinForms Button whose Tag holds it,
                                               ' searched among all the group's controls, and that
                                               ' button is clicked.
                                               todos(frm.GroupControl1).OfType(Of System.Windows.Forms.Button).First(Function(b) b.Tag Is hb).PerformClick()
                                               frm.SimpleButton5.PerformClick()
                                               wn_titulos = frm.tbTitulo.Rows.Count
                                           End If
                                       End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        ' Two, the instalments that conta_gravada saved.
        Assert.Equal(2, wn_titulos)
    End Sub

    ' A deletion: Excluir Lançamento takes the bill's instalments and purchase order links with it.
    <Fact>
    Public Sub Lancamento_excluido_leva_parcelas_e_pedidos()
        contas_a_pagar()
        ' Two order codes built from the suffix, e.g. 23456789 and 23456790, so the links belong
        ' to this run.
        Dim wn_nota As Integer = conta_gravada(CInt(wc_sufixo), CInt(wc_sufixo) + 1)
        pela_ribbon("BarButtonItem217", Sub(f)
                                            With CType(f, frmNotas)
                                                .txtLancamento.Text = wn_nota
                                                .SimpleButton2.PerformClick()
                                                .cmdExcluirLanca.PerformClick()
                                            End With
                                        End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        ' Each string names a table and key column, and the query appends "=" and the bill code,
        ' e.g. "select count(*) as n from cp_titulo where cod_nota=57"; all three counts must be
        ' 0.
        Assert.Equal("0 0 0", String.Join(" ", {"cp_nota where codigo", "cp_titulo where cod_nota", "cp_notapedido where cod_nota"}.Select(Function(w) consulta("select count(*) as n from " & w & "=" & wn_nota).Rows(0)("n"))))
    End Sub

    ' An instalment in the hundreds of thousands keeps its cents, edited by both edit functions, and then by
    ' Contas à Pagar › Editar Título changing only its document.
    <Fact>
    Public Sub Parcela_editada_guarda_os_centavos()
        contas_a_pagar()
        Dim wn_nota As Integer = conta_gravada()
        ' Title codes in instalment order: t(0) is instalment 1 and t(1) is instalment 2.
        Dim t = consulta("select codigo from cp_titulo where cod_nota=" & wn_nota & " order by nparcela").Rows
        ' Both edit functions get the same three amounts, each with cents, which are expected back
        ' as vloriginal, vldesconto and vljuros.
        WebServiceLocal.frmCP_TituloEditar(1, t(0)("codigo"), 1, "001", Today.AddDays(30), 123456.78D, 100000.01D, 200000.02D, 1, "", "", Today.AddDays(30))
        WebServiceLocal.frmCP_TituloEditar_com_Nota(1, t(1)("codigo"), 2, "002", Today.AddDays(60), 123456.78D, 100000.01D, 200000.02D, 1, "", "", Today.AddDays(60), wn_nota, "N" & wc_sufixo)
        stFornecedor.codigo = wn_fornecedor
        pela_ribbon("BarButtonItem81", Sub(f)
                                           If TypeOf f Is frmTitulo_Pagar Then
                                               With CType(f, frmTitulo_Pagar)
                                                   .radioFornecedor.EditValue = 1
                                                   .radioVence.EditValue = 2
                                                   .SimpleButton5.PerformClick()
                                                   ' Row 0 is focused, so Editar Título changes one
                                                   ' title only and the other keeps an empty document.
                                                   .GridView1.FocusedRowHandle = 0
                                                   .cmdEditarTitulo.PerformClick()
                                               End With
                                           ElseIf TypeOf f Is frmTitulo_Editar Then
                                               ' Only the document changes here; the amounts the
                                               ' dialog shows must survive the confirm.
                                               CType(f, frmTitulo_Editar).txtDocumento.Text = "DOC"
                                               CType(f, frmTitulo_Editar).cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        ' Format uses the culture's decimal separator, so commas are expected; the second row
        ' starts with a space because its document is empty.
        Assert.Equal("DOC 123456,78 100000,01 200000,02; 123456,78 100000,01 200000,02", String.Join(";", consulta("select documento, vloriginal, vldesconto, vljuros from cp_titulo where cod_nota=" & wn_nota & " order by nparcela").Rows.Cast(Of DataRow).Select(Function(r) r("documento") & " " & Format(r("vloriginal"), "0.00") & " " & Format(r("vldesconto"), "0.00") & " " & Format(r("vljuros"), "0.00"))))
    End Sub

End Class
