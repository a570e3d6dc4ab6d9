' Store credit from the ribbon: the credit customer form, the customer's contracts screen, the credit analysis and the credit queries.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Tests open screens through the ribbon of TesteRibbon. Each one builds its own customer and plan
''' under a time-stamped name, so earlier runs' rows don't interfere.
''' </summary>
Public Class CrediarioTests
    Inherits TesteRibbon

    ''' <summary>
    ''' Quoted ISO date literal for the SQL strings built below.
    ''' </summary>
    Private Function data(wd As Date) As String
        Return "'" & Format(wd, "yyyy-MM-dd") & "'"
    End Function

    ' A customer with the point-of-sale program's contract of 3 instalments of 110 (the first paid 40 days ago, the second
    ' 10 days overdue) and its contract of 5 with a paid entry of 50, under a plan of their own.
    Private Function cliente_com_contratos(ByRef wn_plano As Integer) As Integer
        ' Milliseconds make the name unique, and the customer's code is read back by that name.
        Dim wc_nome As String = "CRED " & Format(Now, "HHmmssfff")
        consulta("insert into clientes (nome, cpf, codpessoa, cod_lojacadastro, exclusaolgpd) values ('" & wc_nome & "', '" & cpf() & "', 1, 1, 0)")
        Dim wn_cli As Integer = consulta("select codigo from clientes where nome='" & wc_nome & "'").Rows(0)("codigo")
        ' The plan carries the same name to be found the same way. It has 3 instalments, no entry,
        ' and no fees or interest.
        consulta("insert into cred_planos (codstatus, coefprimeiraparcela, descricao, incidetac1, incidetac2, jurosnovo, jurosrenova, qtdparcelas, tementrada, usartac1, usartac2, vlentrada1, vlentrada2, vltac1, vltac2) values (1, 0, '" & wc_nome & "', 1, 1, 0, 0, 3, 'N', 'N', 'N', 0, 0, 0, 0)")
        wn_plano = consulta("select codigo from cred_planos where descricao='" & wc_nome & "'").Rows(0)("codigo")
        For Each wn_qtd As Integer In {3, 5}
            ' Both contracts date from 70 days ago, with status 2 and total 330. ncontrato is the
            ' customer code, a dash and the count, for example "57-3", which focar matches with
            ' like '%-3'.
            consulta("insert into cred_contrato (codcli, codloja, codplano, codstatus, codusuario, dtemissao, ncontrato, qtdparcelas, tipoacordo, vlcompra, vlentrada, vljuros, vlsaldo, vltac, vltotal) values (" &
                     wn_cli & ", 1, " & wn_plano & ", 2, 1, " & data(Today.AddDays(-70)) & ", '" & wn_cli & "-" & wn_qtd & "', " & wn_qtd & ", 0, 330, 0, 0, 330, 0, 330)")
            Dim wn_contrato As Integer = consulta("select max(codigo) as codigo from cred_contrato").Rows(0)("codigo")
            ' Only the contract of 5 has an entry: instalment 0, due and paid today, 50.
            If wn_qtd = 5 Then consulta("insert into cred_parcela (codcontrato, codstatus, descrparcela, dtvencimento, dtpagamento, nparcela, tipoentrada, valor, vlpago, liberamulta, liberajuros) values (" &
                                        wn_contrato & ", 2, 'ENTRADA', " & data(Today) & ", " & data(Today) & ", 0, 1, 50, 50, 0, 0)")
            For n = 1 To wn_qtd
                ' The contract of 3 falls due every 30 days from issue, on days −40, −10 and +20.
                ' The contract of 5 falls due from next month on.
                Dim wd_vence As Date = If(wn_qtd = 3, Today.AddDays(-70 + 30 * n), Today.AddMonths(n))
                ' Instalment 1/3 is paid (status 3, 110 paid on its due date). All others are open
                ' with status 1 and nothing paid. That leaves 2×110 + 5×110 = 770 open.
                consulta("insert into cred_parcela (codcontrato, codstatus, descrparcela, dtvencimento, dtpagamento, nparcela, tipoentrada, valor, vlpago, liberamulta, liberajuros) values (" &
                         wn_contrato & ", " & If(wn_qtd = 3 And n = 1, 3, 1) & ", '" & n & "/" & wn_qtd & "', " & data(wd_vence) & ", " & If(wn_qtd = 3 And n = 1, data(wd_vence), "null") & ", " & n & ", 0, 110, " & If(wn_qtd = 3 And n = 1, 110, 0) & ", 0, 0)")
            Next
        Next
        Return wn_cli
    End Function

    ' Opens the customer's contracts screen through Vendas › Cadastro de Clientes and runs wp on it.
    Private Sub nos_contratos(wn_cli As Integer, wp As Action(Of Form))
        pela_ribbon("BarButtonItem45", Sub(f)
                                           If TypeOf f Is frmClientesCrediario Then
                                               CType(f, frmClientesCrediario).busca_clienteCODIGO(wn_cli)
                                               CType(f, frmClientesCrediario).cmdEditarContratos.PerformClick()
                                           Else
                                               wp(f)
                                           End If
                                       End Sub)
    End Sub

    ''' <summary>
    ''' Focuses the grid row of an open instalment picked by description and contract count.
    ''' GetRowHandle turns the table index into a row handle, so the grid's sorting doesn't matter.
    ''' </summary>
    Private Sub focar(frm As frmCredContratosCliente, wc_descrparcela As String, wn_qtd As Integer)
        Dim tb As DataTable = frm.dsTabelas.Tables("cred_parcelaaberto")
        ' Indexing the empty result throws when no open row matches, for example a paid
        ' instalment.
        Dim rw As DataRow = tb.Select("descrparcela='" & wc_descrparcela & "' and ncontrato like '%-" & wn_qtd & "'")(0)
        frm.GridView2.FocusedRowHandle = frm.GridView2.GetRowHandle(tb.Rows.IndexOf(rw))
    End Sub

    ' A new customer is saved from the credit file, by the head office and by a store's user (whose store the list takes).
    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    Public Sub Ficha_de_credito_salva_cliente_novo(wn_lojausuario As Integer)
        ' The deposit store the form registers the customer in, as Lojas saves it.
        consulta("update loja set deposito=1 where codigo=1")
        ' In both cases the customer is expected in store 1: the deposit store for the head office
        ' (0), the user's own store for 1.
        VariaveisPublicas.stUsuario.cod_loja = wn_lojausuario
        Dim wc_cpf As String = cpf()
        ' The path runs list, then Incluir, then the CPF form, then the credit file. The file's
        ' single row already carries the typed CPF, and only the name is filled before saving.
        pela_ribbon("BarButtonItem45", Sub(f)
                                           Select Case True
                                               Case TypeOf f Is frmClientesCrediario
                                                   CType(f, frmClientesCrediario).cmdIncluir.PerformClick()
                                               Case TypeOf f Is frmCPFClienteCrediario
                                                   CType(f, frmCPFClienteCrediario).txtCPF.Text = wc_cpf
                                                   CType(f, frmCPFClienteCrediario).SimpleButton1.PerformClick()
                                               Case TypeOf f Is frmFichaClienteCrediario
                                                   Dim frm = CType(f, frmFichaClienteCrediario)
                                                   Assert.Equal(wc_cpf, frm.dsTabelas.Tables("clientes").Rows(0)("cpf"))
                                                   frm.dsTabelas.Tables("clientes").Rows(0)("nome") = "CLIENTE " & wc_cpf
                                                   clicar(frm, frm.navSalvar)
                                           End Select
                                       End Sub)
        ' Exactly one row proves the save. Otherwise the program's messages become the failure
        ' text.
        Dim tb As DataTable = consulta("select nome, cod_statuscrediario, cod_lojacadastro from clientes where cpf='" & wc_cpf & "'")
        Assert.True(tb.Rows.Count = 1, String.Join(vbLf, wl_mensagens))
        ' A customer saved this way gets credit status 1.
        Assert.Equal(1, tb.Rows(0)("cod_statuscrediario"))
        Assert.Equal(1, tb.Rows(0)("cod_lojacadastro"))
    End Sub

    ' With the analysis of new customers only (2), an existing customer without RG or address is saved.
    <Fact>
    Public Sub Ficha_de_credito_altera_cliente_com_analise_so_de_novos()
        Dim wc_nome As String = "CRED " & Format(Now, "HHmmssfff")
        Dim wn_cli As Integer = novo("insert into clientes (nome, cpf, codpessoa, cod_lojacadastro, exclusaolgpd) values (@p0, @p1, 1, 1, 0)", "clientes", wc_nome, cpf())
        ' Keeps the current analysis type so the Finally block restores it for other tests. A null
        ' is written back as SQL null.
        Dim wo_tipoanalise As Object = sql("select tipoanalisecliente from cred_parametros")
        consulta("update cred_parametros set tipoanalisecliente=2")
        Try
            pela_ribbon("BarButtonItem45", Sub(f)
                                               Select Case True
                                                   Case TypeOf f Is frmClientesCrediario
                                                       CType(f, frmClientesCrediario).busca_clienteCODIGO(wn_cli)
                                                       CType(f, frmClientesCrediario).cmdAlterar.PerformClick()
                                                   Case TypeOf f Is frmFichaClienteCrediario
                                                       Dim frm = CType(f, frmFichaClienteCrediario)
                                                       frm.dsTabelas.Tables("clientes").Rows(0)("nome") = wc_nome & " B"
                                                       clicar(frm, frm.navSalvar)
                                               End Select
                                           End Sub)
        Finally
            ' Runs even when the form flow fails, so the setting never stays at 2.
            consulta("update cred_parametros set tipoanalisecliente=" & If(IsDBNull(wo_tipoanalise), "null", wo_tipoanalise))
        End Try
        ' The name with " B" proves the change was saved despite the missing RG and address.
        Assert.True(wc_nome & " B" = CStr(sql("select nome from clientes where codigo=@p0", wn_cli)), String.Join(vbLf, wl_mensagens))
    End Sub

    <Fact>
    Public Sub Contratos_baixa_protesto_abertura_e_vencimento()
        Dim wn_plano As Integer
        Dim wn_cli As Integer = cliente_com_contratos(wn_plano)
        ' A 2 % fine from the first day late, counted from day 0. Instalment 2/3, 10 days late,
        ' corrects to 110 × 1.02 = 112.20.
        consulta("update cred_parametros set vlmulta=2, vldiasmulta=0, vliniciocontagem=0")
        Dim wd_novo As Date = Today.AddDays(5)
        ' Set by the handler, so the test can tell whether the contracts screen opened at all.
        Dim frm As frmCredContratosCliente = Nothing
        nos_contratos(wn_cli, Sub(f)
                                  Select Case True
                                      Case TypeOf f Is frmCredContratosCliente
                                          frm = f
                                          Dim tb As DataTable = frm.dsTabelas.Tables("cred_parcelaaberto")
                                          ' Days late and the corrected value (2 % fine) only for open rows.
                                          Assert.Equal(0, tb.Select("descrparcela='1/3'")(0)("diasatraso"))
                                          ' 1/3 is paid, so it shows no days late; 2/3 fell due 10
                                          ' days ago.
                                          Assert.Equal(10, tb.Select("descrparcela='2/3'")(0)("diasatraso"))
                                          Assert.Equal(112.2D, tb.Select("descrparcela='2/3'")(0)("valorcorrigido"))
                                          Assert.Equal("R$ 112,20", frm.DsCrediario.analise_campos.Select("descricao='VALOR ATRASADO CORRIGIDO'")(0)("conteudo"))
                                          ' Protest on 2/3, then a new due date for 3/3, then a
                                          ' write-off of 2/3, then reopening 1/3. Each button
                                          ' opens one of the forms handled below, except
                                          ' reopening.
                                          focar(frm, "2/3", 3)
                                          frm.cmdProtesto.PerformClick()
                                          focar(frm, "3/3", 3)
                                          frm.cmdAlteraVencimento.PerformClick()
                                          focar(frm, "2/3", 3)
                                          frm.cmdBaixarParcela.PerformClick()
                                          focar(frm, "1/3", 3)
                                          frm.cmdAbrirParcela.PerformClick()
                                      Case TypeOf f Is frmCrediarioProtesto
                                          ' Protest type 2, checked afterwards in the protesto
                                          ' column.
                                          CType(f, frmCrediarioProtesto).optProtesto.EditValue = 2
                                          CType(f, frmCrediarioProtesto).cmdConfirma.PerformClick()
                                      Case TypeOf f Is frmPegaDataUnica
                                          CType(f, frmPegaDataUnica).dtInicio.DateTime = wd_novo
                                          CType(f, frmPegaDataUnica).cmdConfirma.PerformClick()
                                      Case TypeOf f Is frmCredBaixarParcela
                                          ' The write-off form proposes the corrected 112.20,
                                          ' which is confirmed as is.
                                          Assert.Equal(112.2D, CType(f, frmCredBaixarParcela).calValor.Value)
                                          CType(f, frmCredBaixarParcela).cmdConfirma.PerformClick()
                                  End Select
                              End Sub)
        Assert.True(frm IsNot Nothing, String.Join(vbLf, wl_mensagens))
        Dim tbP As DataTable = consulta("select cred_parcela.codstatus, protesto, dtvencimento, vlpago, cred_parcela.vljuros from cred_parcela inner join cred_contrato on cred_parcela.codcontrato=cred_contrato.codigo where codcli=" & wn_cli & " and cred_contrato.qtdparcelas=3 order by nparcela")
        ' 1/3 is reopened to 1, 2/3 is written off to 3, and 3/3 stays open at 1.
        Assert.Equal({1, 3, 1}, tbP.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("codstatus"))).ToArray())
        Assert.Equal(2, CInt(tbP.Rows(1)("protesto")))
        Assert.Equal(112.2D, CDec(tbP.Rows(1)("vlpago")))
        ' The 2.20 above the face value of 110 is stored as interest.
        Assert.Equal(2.2D, CDec(tbP.Rows(1)("vljuros")))
        ' 3/3 now falls due five days from today, the date typed into frmPegaDataUnica.
        Assert.Equal(wd_novo, CDate(tbP.Rows(2)("dtvencimento")))
        ' No step raised a message.
        Assert.Empty(wl_mensagens)
    End Sub

    ' The shipped plans price the analysis of a customer of the default status, and the shipped agreement plans an agreement.
    <Fact>
    Public Sub Analise_e_acordo_com_os_planos_de_partida()
        Dim wn_plano As Integer
        Dim wn_cli As Integer = cliente_com_contratos(wn_plano)
        ' Fixed limits and agreements from 1 day late, as Parâmetros Gerais de Crédito saves them.
        consulta("update cred_parametros set tipocalculo=3, limite1c=1000, limite1s=1000, validadeconsulta=30, facordoparcelado=1, vacordoparcelado=1, vlmulta=0")
        ' Filled inside the handler and compared after the ribbon flow returns.
        Dim wn_vlparcela As Single = 0
        Dim wc_acordo As String = ""
        pela_ribbon("BarButtonItem45", Sub(f)
                                           Select Case True
                                               Case TypeOf f Is frmClientesCrediario
                                                   CType(f, frmClientesCrediario).busca_clienteCODIGO(wn_cli)
                                                   ' Autorizações opens the credit analysis and Fazer
                                                   ' Acordo the agreement screen, both from the same
                                                   ' list row.
                                                   CType(f, frmClientesCrediario).cmdAutorizacoes.PerformClick()
                                                   CType(f, frmClientesCrediario).cmdFazerAcordo.PerformClick()
                                               Case TypeOf f Is frmCredAnaliseCredito
                                                   Dim frm = CType(f, frmCredAnaliseCredito)
                                                   frm.cmdAnalise.PerformClick()
                                                   ' The shipped 3X SEM ENTRADA plan splits what is
                                                   ' left of the fixed limit: (1000 − 770) / 3 = 76.67.
                                                   wn_vlparcela = frm.DsCrediario.cred_planoss.Select("descricao='3X SEM ENTRADA'")(0)("vlparcelas")
                                               Case TypeOf f Is frmCredAcordo
                                                   ' Simulating opens the plan choice, whose first row
                                                   ' is the shipped agreement plan.
                                                   clicar(f, CType(f, frmCredAcordo).navSimular)
                                               Case TypeOf f Is frmCredAcordoEscolherPlano
                                                   Dim rw As DataRow = CType(f, frmCredAcordoEscolherPlano).DsCrediario.cred_planoss.Rows(0)
                                                   ' Only the late contract of 3 qualifies, so its two
                                                   ' open instalments of 110 give 220 / 3 = 73.33,
                                                   ' formatted pt-BR with two decimals.
                                                   wc_acordo = rw("descricao") & " " & Format(rw("vlparcelas"), "n2")
                                           End Select
                                       End Sub)
        ' 1000 less the 770 still open, in 3 instalments.
        Assert.True(Format(wn_vlparcela, "n2") = "76,67", String.Join(vbLf, wl_mensagens))
        ' The two open instalments of the contract that is late, in 3.
        Assert.Equal("ACORDO 3X SEM ENTRADA 73,33", wc_acordo)
    End Sub

    <Fact>
    Public Sub Posicao_geral_sem_entradas_e_consulta_agrupado_em_aberto()
        Dim wn_plano As Integer
        Dim wn_cli As Integer = cliente_com_contratos(wn_plano)
        ' Starts at −1 so a value never read fails the assertion.
        Dim wn_inadimplencia As Single = -1
        pela_ribbon("BarButtonItem114", Sub(f)
                                            Dim frm = CType(f, frmCredGeralPlano)
                                            ' The window holds 1/3 (day −40, paid), 2/3 (day −10,
                                            ' open) and the paid entry of the contract of 5 due
                                            ' today.
                                            frm.dtVence1.DateTime = Today.AddDays(-60)
                                            frm.dtVence2.DateTime = Today
                                            frm.SimpleButton5.PerformClick()
                                            ' The row is chosen by codloja equal to the plan's
                                            ' code.
                                            wn_inadimplencia = frm.DsCrediarioConsulta.geral_crediarioloja.Select("codloja=" & wn_plano)(0)("inadimplencia")
                                        End Sub)
        ' One open of two instalments gives 50. Counting the entry too would give one of three, so
        ' the entry is left out.
        Assert.Equal(50, wn_inadimplencia)

        ' A session that listed paid instalments before.
        stCrediario.tipoconsulta = "P"
        ' Filled by the handler with the screen's contract table.
        Dim tb As DataTable = Nothing
        ' Button 104 opens the grouped query, which is searched over the same window.
        pela_ribbon("BarButtonItem104", Sub(f)
                                            Dim frm = CType(f, frmCredConsultaAgrupado)
                                            frm.dtVence1.DateTime = Today.AddDays(-60)
                                            frm.dtVence2.DateTime = Today
                                            frm.SimpleButton5.PerformClick()
                                            tb = frm.tbContratos
                                        End Sub)
        ' The screen sets the query type to "A" (open) whatever the previous session left.
        Assert.Equal("A", stCrediario.tipoconsulta)
        ' The open instalment due 10 days ago is listed. DataTable.Select date literals need
        ' #MM/dd/yyyy# in invariant form, whatever the thread culture.
        Assert.NotEmpty(tb.Select("dataexibe=#" & Today.AddDays(-10).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"))
    End Sub

End Class
