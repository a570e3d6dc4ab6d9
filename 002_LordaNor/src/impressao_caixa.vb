' Builds and prints a cash-closing report (rptFechamentoCaixa) from a DataSet that is fetched
' either by a local call, when wc_tipoacesso is "D", or through the retaguarda SOAP client. One
' function reports a single cash session by its code; the other reports a station on a given date
' for a store. Both follow the same order: fetch the data, fill one header row in caixa_cabec,
' build the caixa_dinheiro lines, then preview or print. They share the module-level wc_tipoacesso
' and wn_wregcliente, and they read the header from the row currently selected in
' frmListagemCaixa.GridView1.
Imports DevExpress.XtraReports.UI

Module impressao_caixa

    ''' <summary>
    ''' Returns False, after showing the message, when the fetch throws or the DataSet comes back
    ''' with no tables. Returns True once the report has been shown or sent to print.
    ''' </summary>
    Public Function impressao_relatorio_caixa(ByVal wn_codigocaixa As Integer, ByVal wl_preview As Boolean) As Boolean
        Dim Server As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

        Dim wk_dados As New DataSet
        Dim wk_rptCaixa As rptFechamentoCaixa
        Dim i As Integer

        Try
            exibir_aguardando()
            ' Both branches call an operation of the same name with the same arguments, so the
            ' rest of the method does not depend on which path supplied the data.
            If wc_tipoacesso = "D" Then
                wk_dados = frmListagemCaixaImprimeFechamento(wn_wregcliente, wn_codigocaixa)
            Else

                Server = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client used for the call is the one returned by criar_obj_web(0).
                Server = criar_obj_web(0)
                wk_dados = Server.frmListagemCaixaImprimeFechamento(wn_wregcliente, wn_codigocaixa)

            End If
            ' The wait indicator is closed before the table check, so the error message is not
            ' shown under it.
            fechar_aguardando()

            'Verifica se a consulta retornou dados
            If wk_dados.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
        Catch ex As Exception
            ' The wait indicator is closed here too, so a failed fetch does not leave it open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        'CABECALHO
        wk_dados.Tables("caixa_cabec").Rows.Add()
        ' Rows(0) is taken to be the row just added, which holds only if caixa_cabec comes back
        ' empty.
        With wk_dados.Tables("caixa_cabec").Rows(0)
            ' Every header field comes from the same grid row, the one returned by wn_linhadev for
            ' GridView1, so the user must have the printed cash session selected.
            .Item("sigla") = frmListagemCaixa.tbCaixaDia.Rows(wn_linhadev(frmListagemCaixa.GridView1))("fantasia")
            .Item("estacao") = frmListagemCaixa.tbCaixaDia.Rows(wn_linhadev(frmListagemCaixa.GridView1))("estacao")
            .Item("dtabre") = frmListagemCaixa.tbCaixaDia.Rows(wn_linhadev(frmListagemCaixa.GridView1))("dtabre")
            .Item("hrabre") = frmListagemCaixa.tbCaixaDia.Rows(wn_linhadev(frmListagemCaixa.GridView1))("hrabre")
            .Item("dtfecha") = frmListagemCaixa.tbCaixaDia.Rows(wn_linhadev(frmListagemCaixa.GridView1))("dtfecha")
            .Item("hrfecha") = frmListagemCaixa.tbCaixaDia.Rows(wn_linhadev(frmListagemCaixa.GridView1))("hrfecha")
            .Item("status") = frmListagemCaixa.tbCaixaDia.Rows(wn_linhadev(frmListagemCaixa.GridView1))("vendacaixastatus_descricao")
            .Item("usuario") = frmListagemCaixa.tbCaixaDia.Rows(wn_linhadev(frmListagemCaixa.GridView1))("usuario_descricao")
            ' Records when the report was generated, not any time belonging to the cash session.
            .Item("datahora") = format_data(Today) & " - " & hora_minuto()
        End With


        'DINHEIRO
        wk_dados.Tables("caixa_dinheiro").Rows.Add()
        ' With no dinheiro rows, a zero VENDAS/TROCAS line is still written, so that line is
        ' always the first line of caixa_dinheiro. Only the first dinheiro row is ever read.
        If wk_dados.Tables("dinheiro").Rows.Count = 0 Then
            wk_dados.Tables("caixa_dinheiro").Rows(0).Item("descricao") = "VENDAS/TROCAS"
            wk_dados.Tables("caixa_dinheiro").Rows(0).Item("qtd") = 0
            wk_dados.Tables("caixa_dinheiro").Rows(0).Item("valor") = 0
        Else
            wk_dados.Tables("caixa_dinheiro").Rows(0).Item("descricao") = "VENDAS/TROCAS"
            wk_dados.Tables("caixa_dinheiro").Rows(0).Item("qtd") = wk_dados.Tables("dinheiro").Rows(0).Item("qtd")
            wk_dados.Tables("caixa_dinheiro").Rows(0).Item("valor") = wk_dados.Tables("dinheiro").Rows(0).Item("valor")
        End If

        'OUTROS DINHEIRO
        For i = 0 To wk_dados.Tables("outras_dinheiro").Rows.Count - 1
            ' Each outras_dinheiro row is appended after the sales line. For example, one dinheiro
            ' row plus two outras_dinheiro rows gives three caixa_dinheiro rows.
            wk_dados.Tables("caixa_dinheiro").Rows.Add()
            With wk_dados.Tables("caixa_dinheiro").Rows(wk_dados.Tables("caixa_dinheiro").Rows.Count - 1)
                .Item("descricao") = wk_dados.Tables("outras_dinheiro").Rows(i).Item("descricao")
                .Item("qtd") = wk_dados.Tables("outras_dinheiro").Rows(i).Item("qtd")
                .Item("valor") = wk_dados.Tables("outras_dinheiro").Rows(i).Item("valor")
            End With
        Next


        wk_rptCaixa = New rptFechamentoCaixa
        wk_rptCaixa.DataSource = wk_dados
        wk_rptCaixa.ShowPrintMarginsWarning = False

        If wl_preview = True Then
            wk_rptCaixa.ShowPreview
        Else
            wk_rptCaixa.Print("")
        End If
        ' Exceptions after the Try block, such as a missing table or column, are not caught here
        ' and reach the caller.
        Return True
    End Function

    ''' <summary>
    ''' Same flow as impressao_relatorio_caixa, but the header comes mostly from the parameters, and
    ''' the report labels are retitled to match.
    ''' </summary>
    Public Function impressao_relatorio_caixa_estacaoes(ByVal wc_estacao As String, wd_data As Date, wn_loja As Integer, ByVal wl_preview As Boolean) As Boolean

        Dim Server As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

        Dim wk_dados As New DataSet
        Dim wk_rptCaixa As rptFechamentoCaixa
        Dim i As Integer

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then

                wk_dados = frmListagemCaixaImprimeFechamentoEstacoes(wn_wregcliente, wc_estacao, wd_data, wn_loja)
            Else

                Server = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Server = criar_obj_web(0)
                wk_dados = Server.frmListagemCaixaImprimeFechamentoEstacoes(wn_wregcliente, wc_estacao, wd_data, wn_loja)

            End If
            fechar_aguardando()

            'Verifica se a consulta retornou dados
            If wk_dados.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        'CABECALHO
        wk_dados.Tables("caixa_cabec").Rows.Add()
        With wk_dados.Tables("caixa_cabec").Rows(0)
            .Item("sigla") = frmListagemCaixa.tbCaixaDia.Rows(wn_linhadev(frmListagemCaixa.GridView1))("fantasia")
            ' Station and date come from the arguments, so the opening time, closing date and
            ' closing time are left blank or DBNull.
            .Item("estacao") = wc_estacao
            .Item("dtabre") = wd_data
            .Item("hrabre") = ""
            .Item("dtfecha") = DBNull.Value
            .Item("hrfecha") = ""
            ' The status field holds the grid row's user description, and lblTitulo1 is relabeled
            ' "USUÁRIO" below so the report captions that field correctly.
            .Item("status") = frmListagemCaixa.tbCaixaDia.Rows(wn_linhadev(frmListagemCaixa.GridView1))("usuario_descricao")
            .Item("usuario") = ""
            .Item("datahora") = format_data(Today) & " - " & hora_minuto()
        End With


        'DINHEIRO

        wk_dados.Tables("caixa_dinheiro").Rows.Add()
        If wk_dados.Tables("dinheiro").Rows.Count = 0 Then
            wk_dados.Tables("caixa_dinheiro").Rows(0).Item("descricao") = "VENDAS/TROCAS"
            wk_dados.Tables("caixa_dinheiro").Rows(0).Item("qtd") = 0
            wk_dados.Tables("caixa_dinheiro").Rows(0).Item("valor") = 0
        Else
            wk_dados.Tables("caixa_dinheiro").Rows(0).Item("descricao") = "VENDAS/TROCAS"
            wk_dados.Tables("caixa_dinheiro").Rows(0).Item("qtd") = wk_dados.Tables("dinheiro").Rows(0).Item("qtd")
            wk_dados.Tables("caixa_dinheiro").Rows(0).Item("valor") = wk_dados.Tables("dinheiro").Rows(0).Item("valor")
        End If

        'OUTROS DINHEIRO
        For i = 0 To wk_dados.Tables("outras_dinheiro").Rows.Count - 1
            wk_dados.Tables("caixa_dinheiro").Rows.Add()
            With wk_dados.Tables("caixa_dinheiro").Rows(wk_dados.Tables("caixa_dinheiro").Rows.Count - 1)
                .Item("descricao") = wk_dados.Tables("outras_dinheiro").Rows(i).Item("descricao")
                .Item("qtd") = wk_dados.Tables("outras_dinheiro").Rows(i).Item("qtd")
                .Item("valor") = wk_dados.Tables("outras_dinheiro").Rows(i).Item("valor")
            End With
        Next


        wk_rptCaixa = New rptFechamentoCaixa
        wk_rptCaixa.DataSource = wk_dados
        ' These label overrides must be set after the report is created and before it is shown,
        ' because they change what the reused header fields mean on the printed page.
        wk_rptCaixa.lblTitulo1.Text = "USUÁRIO"
        wk_rptCaixa.lblTitulo2.Text = ""
        wk_rptCaixa.lblTitulo3.Text = "DATA DO CAIXA"
        wk_rptCaixa.ShowPrintMarginsWarning = False

        If wl_preview = True Then
            wk_rptCaixa.ShowPreview
        Else
            wk_rptCaixa.Print("")
        End If
        Return True
    End Function

End Module
