' Credit documents printed from frmCredOpcoesImpressao, and the bureau detail screen, against the SQL Server stand-in.
Imports LordaNor

''' <summary>
''' There is no ribbon here. The constructor points the program at the direct test database under
''' pt-BR culture, so money prints as "R$ 101,00" and short dates as dd/MM/yyyy.
''' </summary>
Public Class CredImpressaoTests

    Public Sub New()
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
    End Sub

    ''' <summary>
    ''' Runs any SQL, reads and writes alike, through the program's own query routine with first
    ''' argument 1.
    ''' </summary>
    Private Function sql(wc_comando As String) As DataTable
        Return WebServiceLocal.carrega_cadastro_query(1, wc_comando)
    End Function

    ' A contract of store 1 with its installments (nparcela 0 is the entry), under the given
    ' document models.
    Private Function novo_contrato(wc_ncontrato As String, wn_tipoacordo As Integer, wn_nparcelas() As Integer) As Integer
        ' The start row keeps its other settings (other screens read them).
        sql("update cred_parametros set fimpcontrato=1, fimpautorizacao=1, fimpcarne=1, modelocontrato=1, modeloautorizacao=2, modelocarne=1, modelocontratoa=2, modeloautorizacaoa=1, modelocarnea=1, vlmulta=2, vldiasmulta=0, vliniciocontagem=0")
        ' Every contract gets a fresh customer with the same CPF. Its code is read back as
        ' max(codigo), the row just inserted.
        sql("insert into clientes (nome, cpf, cnpj, codpessoa, rg_numero, tipologradouro, logradouro, numero, complemento, bairro, cidade, estado, cep) values ('CLIENTE " & wc_ncontrato & "', '111.222.333-44', '', 1, '1234567', 'Rua', 'das Flores', '10', '', 'Centro', 'Santos', 'SP', '11000-000')")
        Dim wn_cli As Integer = sql("select max(codigo) as codigo from clientes").Rows(0)("codigo")
        ' The plan's instalment count is the length of the list, so {1,2,3} gives a plan of 3.
        sql("insert into cred_planos (descricao, qtdparcelas) values ('PLANO " & wc_ncontrato & "', " & wn_nparcelas.Length & ")")
        Dim wn_plano As Integer = sql("select max(codigo) as codigo from cred_planos").Rows(0)("codigo")
        ' Purchase, balance and total are 300 whatever the instalments. tipoacordo 0 or 1 selects
        ' the plain or the agreement document models set just above.
        sql("insert into cred_contrato (codcli, codloja, codplano, codstatus, dtemissao, ncontrato, qtdparcelas, tipoacordo, vlcompra, vlentrada, vljuros, vlsaldo, vltac, vltotal) values (" &
            wn_cli & ", 1, " & wn_plano & ", 1, '" & Format(Today, "yyyy-MM-dd") & "', '" & wc_ncontrato & "', " & wn_nparcelas.Length & ", " & wn_tipoacordo & ", 300, 0, 0, 300, 0, 300)")
        Dim wn_contrato As Integer = sql("select max(codigo) as codigo from cred_contrato").Rows(0)("codigo")
        ' Each listed number becomes an instalment described n/count, due n months from today,
        ' worth 100+n. For example, 2 in {1,2,3} gives "2/3" for 102.
        For Each wn_n As Integer In wn_nparcelas
            sql("insert into cred_parcela (codcontrato, codstatus, descrparcela, dtvencimento, liberajuros, liberamulta, nparcela, valor) values (" &
                wn_contrato & ", 1, '" & wn_n & "/" & wn_nparcelas.Length & "', '" & Format(Today.AddMonths(wn_n), "yyyy-MM-dd") & "', 0, 0, " & wn_n & ", " & (100 + wn_n) & ")")
        Next
        Return wn_contrato
    End Function

    ' Lines of the report preview of that title, closing it.
    Private Function linhas_da_visualizacao(wc_titulo As String) As String()
        ' The open forms are copied to a list first, because disposing one of them changes
        ' Application.OpenForms while it is being walked.
        For Each frm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
            If frm.Text = wc_titulo Then
                ' The preview holds the report as text in its first control, a TextBox, so each
                ' line of the list is one line of the document.
                Dim wc_linhas() As String = CType(frm.Controls(0), System.Windows.Forms.TextBox).Lines
                frm.Dispose()
                Return wc_linhas
            End If
        Next
        ' Fails the test when no preview of that title opened.
        Throw New Xunit.Sdk.XunitException("Visualização " & wc_titulo & " não aberta.")
    End Function

    Private Function abrir_impressao(wn_contrato As Integer) As frmCredOpcoesImpressao
        ' The form reads the contract from stCrediario.codigo, so the code is set before the form
        ' is created.
        stCrediario.codigo = wn_contrato
        Dim frm As New frmCredOpcoesImpressao
        frm.Show()
        ' All three documents are switched off and preview is chosen. Each test then turns on one
        ' document and reads it from the preview instead of a printer.
        frm.optContrato.EditValue = False
        frm.optAutorizacao.EditValue = False
        frm.optCarne.EditValue = False
        frm.optVisualizar.EditValue = True
        Return frm
    End Function

    <Fact>
    Public Sub Carne_modelo_01_imprime_as_parcelas_marcadas()
        ' The time stamp down to hundredths of a second keeps contract numbers distinct between
        ' runs.
        Dim wc_ncontrato As String = "CI" & Format(Now, "HHmmssff")
        Dim frm = abrir_impressao(novo_contrato(wc_ncontrato, 0, {1, 2, 3}))
        Try
            frm.optCarne.EditValue = True
            ' Unmarks instalment 2 in the form's own table, so only 1/3 and 3/3 should reach the
            ' carnê.
            frm.dsTabelas.Tables("cred_parcela").Select("nparcela=2")(0)("marcar") = False
            frm.SimpleButton1.PerformClick()
            Dim wc_linhas() As String = linhas_da_visualizacao("rptCredCarne01")
            Assert.Contains(wc_ncontrato, wc_linhas)
            ' Instalment 1 carries its contract, "1/3", the pt-BR short date one month ahead and
            ' 100+1.
            Assert.Contains(wc_linhas, Function(l) l.StartsWith(wc_ncontrato & "   1/3   " & Format(Today.AddMonths(1), "d") & "   R$ 101,00"))
            Assert.Contains(wc_linhas, Function(l) l.StartsWith(wc_ncontrato & "   3/3"))
            Assert.DoesNotContain(wc_linhas, Function(l) l.Contains("2/3"))
            Assert.Contains(wc_linhas, Function(l) l.StartsWith("CLIENTE " & wc_ncontrato & "   111.222.333-44"))
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Autorizacao_modelo_02_do_contrato()
        Dim wc_ncontrato As String = "CA" & Format(Now, "HHmmssff")
        ' The operator name that the authorization prints.
        stUsuario.descricao = "OPERADOR"
        Dim frm = abrir_impressao(novo_contrato(wc_ncontrato, 0, {1, 2}))
        Try
            frm.optAutorizacao.EditValue = True
            frm.SimpleButton1.PerformClick()
            ' Model 02 follows from modeloautorizacao=2, set in novo_contrato for tipoacordo 0.
            Dim wc_linhas() As String = linhas_da_visualizacao("rptCredAutorizacaoCompra02")
            ' Line 2 is the server's date and time.
            Assert.Equal({"LOJA 1", "OPERADOR", "CLIENTE " & wc_ncontrato, wc_ncontrato, "PLANO " & wc_ncontrato, "300,00", "0,00", "2", "101,00", wc_ncontrato},
                         wc_linhas.Take(1).Concat(wc_linhas.Skip(2)).ToArray())
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Contrato_de_acordo_a_vista_lista_os_contratos_quitados()
        ' Two old contracts of one instalment and a new agreement contract (tipoacordo 1) holding
        ' only instalment 0. Both cred_acordo rows point the old ones at the new one.
        Dim wc_antigo1 As String = "AA" & Format(Now, "HHmmssff")
        Dim wn_antigo1 As Integer = novo_contrato(wc_antigo1, 0, {1})
        Dim wc_antigo2 As String = "AB" & Format(Now, "HHmmssff")
        Dim wn_antigo2 As Integer = novo_contrato(wc_antigo2, 0, {1})
        Dim wn_novo As Integer = novo_contrato("AC" & Format(Now, "HHmmssff"), 1, {0})
        sql("insert into cred_acordo (codcontrato, codcontratonovo) values (" & wn_antigo1 & ", " & wn_novo & ")")
        sql("insert into cred_acordo (codcontrato, codcontratonovo) values (" & wn_antigo2 & ", " & wn_novo & ")")
        Dim frm = abrir_impressao(wn_novo)
        Try
            frm.optContrato.EditValue = True
            frm.SimpleButton1.PerformClick()
            ' The lines are joined so each assertion searches the whole document text.
            Dim wc_texto As String = String.Join(vbLf, linhas_da_visualizacao("rptCredContratoAcordo02"))
            Assert.Contains("dá quitação aos seguintes contratos do cliente:", wc_texto)
            ' The settled contracts are listed comma separated, in the order their agreement rows
            ' were inserted.
            Assert.Contains(wc_antigo1 & ", " & wc_antigo2, wc_texto)
            Assert.Contains("Vencimento da Entrada:", wc_texto)
            ' With instalment 0 as its only instalment, the agreement prints as paid in cash.
            Assert.Contains("A VISTA", wc_texto)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Detalhe_ACSP_mostra_a_restricao_da_analise()
        ' Position 58 is 0 (answer read), and the text carries a restriction record.
        stCrediario.acsp_restricao = New String("X"c, 57) & "0" & "129124RG DEBITO 150,00"
        ' The detail form reads stCrediario.acsp_restricao when shown. Row 0 holds the status and
        ' row 1 the raw answer text.
        Dim frm As New frmCredAnaliseACSP_Detalhe
        Try
            frm.Show()
            Dim tb As DataTable = frm.GridControl1.DataSource
            Assert.Equal("Com restrição", tb.Rows(0)("valor"))
            Assert.Equal(stCrediario.acsp_restricao, tb.Rows(1)("valor"))
        Finally
            frm.Dispose()
        End Try
        ' Same answer flag, but no restriction record in the text, so the status turns to none.
        stCrediario.acsp_restricao = New String("X"c, 57) & "0" & "NADA CONSTA"
        frm = New frmCredAnaliseACSP_Detalhe
        Try
            frm.Show()
            Assert.Equal("Sem restrição", CType(frm.GridControl1.DataSource, DataTable).Rows(0)("valor"))
        Finally
            frm.Dispose()
        End Try
    End Sub

End Class
