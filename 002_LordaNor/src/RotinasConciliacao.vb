''' <summary>
''' Builds and refreshes the in-memory data used to reconcile card transactions against sales
''' financial records. criar_ds_conciliacao looks up a transaction, its financial entry and that
''' entry's first installment in tables passed by the caller. It then appends one header row, plus
''' one item row per transaction installment, to the dsConciliar dataset of frmCO_Conciliar.
''' atualiza_cabec_arquivo and retorna_conta_corrente call the server through WebServiceLocal when
''' wc_tipoacesso is "D", otherwise through a SOAP client from criar_obj_web(0), showing the waiting
''' indicator around the call. retorna_conta_corrente yields 0 when no account is found, the same
''' value criar_ds_conciliacao treats as no account override.
''' </summary>
Module RotinasConciliacao
    ''' <summary>
    ''' Returns False when the transaction or financial entry is missing or any step throws; rows
    ''' appended before an exception stay in dsConciliar, since nothing here removes them.
    ''' </summary>
    Public Function criar_ds_conciliacao(wn_codigoarquivo As Integer, wn_codigotransacao As Integer, wn_codigofinanceiro As Integer, wn_codpagto As Integer, wn_codconta As Integer, tbCOTransacao As DataTable, tbCOParcelas As DataTable, tbVendaFinanceiro As DataTable, tbVendaParcelas As DataTable) As Boolean
        Dim nw As Integer
        ' -1 marks "not found"; n1, n2 and n3 index the matching rows of tbCOTransacao,
        ' tbVendaFinanceiro and tbVendaParcelas.
        Dim n1 As Integer = -1
        Dim n2 As Integer = -1
        Dim n3 As Integer = -1
        Try
            ' Each search keeps only the first match, so later rows with the same code are
            ' ignored.
            For nw = 0 To tbCOTransacao.Rows.Count - 1
                If tbCOTransacao.Rows.Item(nw).Item("codigo") = wn_codigotransacao Then
                    n1 = nw
                    Exit For
                End If
            Next
            For nw = 0 To tbVendaFinanceiro.Rows.Count - 1
                If tbVendaFinanceiro.Rows.Item(nw).Item("codigo") = wn_codigofinanceiro Then
                    n2 = nw
                    Exit For
                End If
            Next
            ' Installments are matched by cod_financeiro, so only the entry's first installment
            ' feeds the header's sale, account and status fields.
            For nw = 0 To tbVendaParcelas.Rows.Count - 1
                If tbVendaParcelas.Rows.Item(nw).Item("cod_financeiro") = wn_codigofinanceiro Then
                    n3 = nw
                    Exit For
                End If
            Next
            ' A missing installment (n3 = -1) is allowed; only the transaction and financial entry
            ' must exist before anything is added.
            If n1 = -1 Or n2 = -1 Then
                Return False
            End If
            ' Rows.Add() appends at the end, so the new row is reached through Count - 1.
            My.Forms.frmCO_Conciliar.dsConciliar.Tables("cabec").Rows.Add()
            With My.Forms.frmCO_Conciliar.dsConciliar.Tables("cabec").Rows(My.Forms.frmCO_Conciliar.dsConciliar.Tables("cabec").Rows.Count - 1)
                .Item("codigoarquivo") = wn_codigoarquivo
                .Item("codigotransacao") = wn_codigotransacao
                .Item("codigofinanceiro") = wn_codigofinanceiro
                .Item("valor") = tbCOTransacao.Rows.Item(n1).Item("vltransacao")
                .Item("data") = tbVendaFinanceiro.Rows.Item(n2).Item("data")
                .Item("cod_pagto") = wn_codpagto
                ' Without an installment, the sale code comes from the financial entry's
                ' cod_origem, and operation, status and operation type get the fixed values 0, 1
                ' and 1; cod_conta takes wn_codconta either way.
                If n3 = -1 Then
                    .Item("cod_venda") = tbVendaFinanceiro.Rows.Item(n2).Item("cod_origem")
                    If wn_codconta = 0 Then
                        .Item("cod_conta") = 0
                    Else
                        .Item("cod_conta") = wn_codconta
                    End If
                    .Item("cod_operacao") = 0
                    .Item("cod_status") = 1
                    .Item("cod_tipooperacao") = 1
                Else
                    If IsDBNull(tbVendaParcelas.Rows.Item(n3).Item("cod_venda")) Then
                        .Item("cod_venda") = 0
                    Else
                        .Item("cod_venda") = tbVendaParcelas.Rows.Item(n3).Item("cod_venda")
                    End If
                    ' A nonzero wn_codconta overrides the installment's account: with wn_codconta
                    ' = 0 and cod_conta = 7 the header gets 7, with wn_codconta = 3 it gets 3, and
                    ' a null cod_conta becomes 0.
                    If wn_codconta = 0 Then
                        If IsDBNull(tbVendaParcelas.Rows.Item(n3).Item("cod_conta")) Then
                            .Item("cod_conta") = 0
                        Else
                            .Item("cod_conta") = tbVendaParcelas.Rows.Item(n3).Item("cod_conta")
                        End If
                    Else
                        .Item("cod_conta") = wn_codconta
                    End If
                    If IsDBNull(tbVendaParcelas.Rows.Item(n3).Item("cod_operacao")) Then
                        .Item("cod_operacao") = 0
                    Else
                        .Item("cod_operacao") = tbVendaParcelas.Rows.Item(n3).Item("cod_operacao")
                    End If
                    ' Unlike the other installment fields, these two are copied without a DBNull
                    ' check.
                    .Item("cod_status") = tbVendaParcelas.Rows.Item(n3).Item("cod_status")
                    .Item("cod_tipooperacao") = tbVendaParcelas.Rows.Item(n3).Item("cod_tipooperacao")
                End If
                .Item("qtdparcelas") = tbCOTransacao.Rows.Item(n1).Item("qtdparcelas")
                .Item("taxa") = tbCOTransacao.Rows.Item(n1).Item("taxa")
                .Item("nsu") = tbCOTransacao.Rows.Item(n1).Item("nsu")
            End With
            ' Every tbCOParcelas row of the transaction becomes an item row carrying
            ' codigotransacao, which links the items to the header added above.
            For nw = 0 To tbCOParcelas.Rows.Count - 1
                If tbCOParcelas.Rows.Item(nw).Item("cod_transacao") = wn_codigotransacao Then
                    My.Forms.frmCO_Conciliar.dsConciliar.Tables("item").Rows.Add()
                    With My.Forms.frmCO_Conciliar.dsConciliar.Tables("item").Rows(My.Forms.frmCO_Conciliar.dsConciliar.Tables("item").Rows.Count - 1)
                        .Item("codigotransacao") = wn_codigotransacao
                        .Item("nparcela") = tbCOParcelas.Rows.Item(nw).Item("nparcela")
                        .Item("vencimento") = tbCOParcelas.Rows.Item(nw).Item("dtvencimento")
                        .Item("vlbruto") = tbCOParcelas.Rows.Item(nw).Item("vlbruto")
                        .Item("vlliquido") = tbCOParcelas.Rows.Item(nw).Item("vlliquido")
                    End With
                End If
            Next
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Asks the server to recompute the file header's status, reconciled count and value, then
    ''' mirrors them into the file list on frmCO_LeituraArquivo; the request sends
    ''' stConcilia.codigoarquivo, not wn_codarquivo.
    ''' </summary>
    Public Function atualiza_cabec_arquivo(wn_codarquivo As Integer) As Boolean
        ' wl_erro stays True unless the server call throws, so it works as a success flag.
        Dim wl_erro As Boolean = True, wTb As DataTable = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wTb = WebServiceLocal.frmConciliacao_atualiza_cabec_arquivo(wn_wregcliente, stConcilia.codigoarquivo)
            Catch ex As Exception
                wl_erro = False
            Finally
                ' The waiting indicator is closed whether the call succeeds or throws.
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsd As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsd = criar_obj_web(0)
                wTb = wsd.frmConciliacao_atualiza_cabec_arquivo(wn_wregcliente, stConcilia.codigoarquivo)
            Catch ex As Exception
                wl_erro = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_erro Then
            mensagem("Atenção!", "Não foi possível conectar Servidor para ATUALIZAR CABEÇALHO DO ARQUIVO.")
            Return False
        End If
        ' The first result row carries vf as the server's success flag and mensagem as its error
        ' text; these reads assume that row exists.
        If wTb.Rows.Item(0).Item("vf") = False Then
            erro_comum(wTb.Rows.Item(0).Item("mensagem"))
            Return False
        End If
        ' stConcilia.linhaarquivodataset must index this file's row in tbArquivos; AcceptChanges
        ' leaves the row unmodified, so these server values are not treated as pending local
        ' edits.
        With My.Forms.frmCO_LeituraArquivo.tbArquivos.Rows.Item(stConcilia.linhaarquivodataset)
            .Item("cod_status") = wTb.Rows.Item(0).Item("status")
            .Item("qtdconciliado") = wTb.Rows.Item(0).Item("qtd")
            .Item("vlconciliado") = wTb.Rows.Item(0).Item("valor")
            .AcceptChanges()
        End With
        ' wl_confirma is set only when the whole update succeeds.
        wl_confirma = True
        Return True
    End Function
    ''' <summary>
    ''' Looks up the current account configured for a store and payment method, returning 0 when
    ''' none is found or the call fails.
    ''' </summary>
    Public Function retorna_conta_corrente(wn_codloja As Integer, wn_codpagto As Integer) As Integer
        Dim wn_codconta As Integer = 0
        Dim tabelas As DataTable = New DataTable("tabelas")
        Dim campos As DataTable = New DataTable("campos")
        Dim joincampos As DataTable = New DataTable("join")
        Dim wheres As DataTable = New DataTable("where")
        Dim ordenar As DataTable = New DataTable("order")
        Dim agrupar As DataTable = New DataTable("group")
        ' The six descriptor tables describe a query on cp_contacorrenteconcilia that selects
        ' cod_conta and filters cod_loja and cod_vendapagto with "=".
        tabelas_SELECT_criar(tabelas, campos, joincampos, wheres, ordenar, agrupar)
        tabelas_SELECT_inserirtabela(tabelas, "cp_contacorrenteconcilia", "cp_contacorrenteconcilia", 0)
        tabelas_SELECT_inserircampos(campos, "cp_contacorrenteconcilia", "cp_contacorrenteconcilia.cod_conta")
        tabelas_SELECT_inserirwhere(wheres, "cp_contacorrenteconcilia", "cod_loja", "Int", wn_codloja, Today, "", 0.0F, False, "=")
        tabelas_SELECT_inserirwhere(wheres, "cp_contacorrenteconcilia", "cod_vendapagto", "Int", wn_codpagto, Today, "", 0.0F, False, "=")
        Dim tb As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, joincampos, ordenar, agrupar)
            Else
                Dim wsd As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsd = criar_obj_web(0)
                tb = wsd.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, joincampos, ordenar, agrupar)
            End If
            fechar_aguardando()
            ' An empty or rowless result yields 0; fechar_aguardando is called again on these
            ' paths.
            If tb_Vazia(tb) Then
                fechar_aguardando()
                Return 0
            End If
            If tb.Rows.Count = 0 Then
                fechar_aguardando()
                Return 0
            End If
            fechar_aguardando()
            ' When several rows match, only the first row's cod_conta is used.
            wn_codconta = tb.Rows(0).Item("cod_conta")
        Catch ex As Exception
            Call fechar_aguardando()
            Return 0
        End Try
        Return wn_codconta
    End Function
End Module
