''' <summary>
''' Reconciles administrator transactions (co_transacao) against the system's own financial entries
''' (venda_financeiro) for one file and store, and shows each side in its own grid. On load,
''' carrega_dataset fetches every table, derives the D/C flag, runs automatic matching and sends the
''' resulting transaction statuses, and grava_conciliados then saves the pairs that matching queued
''' in tbNovosConciliados. Every server call uses WebServiceLocal when wc_tipoacesso is "D" and
''' otherwise a SOAP client from criar_obj_web(0). The manual actions (detail dialogs, individual
''' match, batch tolerance match, NSU association) pass selections to other forms through the global
''' stConcilia. They end by either reloading from the server or re-running matching on the loaded
''' tables, and then saving again.
''' </summary>
Public Class frmCO_Conciliar
    ''' <summary>
    ''' Holds every table the server returns for the current file. carrega_dataset replaces the
    ''' whole object on each load, so tables are always looked up by name and the binding sources
    ''' are reassigned after each reload.
    ''' </summary>
    Public ds As New DataSet
    ''' <summary>
    ''' Batch sent by navConciliarTolerancia: a cabec table and an item table whose columns
    ''' criar_dataset_auxiliar defines once per form instance.
    ''' </summary>
    Public dsConciliar As New DataSet
    ''' <summary>
    ''' Holds pairs found by verificacao_conciliacao that are not yet saved. grava_conciliados sends
    ''' it and clears it only on success, so after a failed save the rows stay and a later call
    ''' resends them together with any new ones.
    ''' </summary>
    Dim tbNovosConciliados As New DataTable("novosconciliados")

    Private Sub frmCO_Conciliar_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Layouts are keyed by the form name plus _1 or _2, the same keys that
        ' cmdSalvarLayout_Click and cmdExcluirLayout_Click use.
        carregar_layout_grid(GridView1, Me.Name & "_1")
        carregar_layout_grid(GridView2, Me.Name & "_2")

        ' Deleting entries is offered only to the user whose description is "VELMEREX".
        If stUsuario.descricao <> "VELMEREX" Then
            Me.navVelmerex.Visible = False
        End If

        ' In wbuy mode the batch tolerance match and both NSU actions are hidden and the
        ' marketplace order lookup is shown; the other mode shows the reverse, and individual
        ' matching is visible in both.
        If stConcilia.conciliacaowbuy Then
            Me.navConciliarTolerancia.Visible = False
            Me.navConciliaIndividual.Visible = True
            Me.navAssociarNSU.Visible = False
            Me.navAssociarTodosNSU.Visible = False
            Me.navPedidosMarketplace.Visible = True
        Else
            Me.navConciliarTolerancia.Visible = True
            Me.navConciliaIndividual.Visible = True
            Me.navAssociarNSU.Visible = True
            Me.navAssociarTodosNSU.Visible = True
            Me.navPedidosMarketplace.Visible = False
        End If

        Me.LabelControl1.Text = "Arquivo: " & stConcilia.nomearquivo & " - Loja: " & stConcilia.nomeloja

        ' Clearing the columns first means that adding them again on a later load of the same
        ' instance does not fail with a duplicate column name. These five columns are the shape
        ' that the relacionar_registros call receives.
        If tbNovosConciliados.Columns.Count <> 0 Then tbNovosConciliados.Columns.Clear()
        tbNovosConciliados.Columns.Add("cod_concilia", Type.GetType("System.Int32"))
        tbNovosConciliados.Columns.Add("cod_statusconcilia", Type.GetType("System.Int32"))
        tbNovosConciliados.Columns.Add("cod_arquivo", Type.GetType("System.Int32"))
        tbNovosConciliados.Columns.Add("nsu", Type.GetType("System.String"))
        tbNovosConciliados.Columns.Add("codigo", Type.GetType("System.Int32"))

        ' Must run before any batch match, because navConciliarTolerancia clears the rows of cabec
        ' and item directly and would fail if those tables did not exist.
        criar_dataset_auxiliar()

        ' A failed load, or a failed save of the pairs found during the load, disposes the form.
        ' The grouping below needs co_transacao to be bound, so it runs only after both steps
        ' succeed.
        If Not carrega_dataset() Then
            Me.Dispose()
        Else
            If Not grava_conciliados() Then
                Me.Dispose()
            Else
                ' ClearGrouping drops any grouping the restored layout brought, so cod_status is
                ' the only group and matched and unmatched transactions fall into separate
                ' collapsed groups.
                GridView1.ClearGrouping()
                GridView1.Columns.Item("cod_status").Group()

                GridView1.CollapseAllGroups()
                GridView2.CollapseAllGroups()
            End If
        End If
    End Sub

    Public Function carrega_dataset() As Boolean
        ' Clearing first means that if the server call below throws, ds is left with no tables
        ' rather than with stale ones.
        ds.Tables.Clear()

        Try

            exibir_aguardando()
            ' Both branches send the same arguments, and stConcilia.conciliacaowbuy selects the
            ' wbuy variant of the load. The same two-branch pattern repeats for every server call
            ' in this form.
            If wc_tipoacesso = "D" Then
                If stConcilia.conciliacaowbuy Then
                    ds = WebServiceLocal.frmConciliacao_carregaconciliacao_wbuy(wn_wregcliente, stConcilia.codigoarquivo, stConcilia.codigoloja, stConcilia.datainicio, stConcilia.datafinal, stConcilia.codadm)
                Else
                    ds = WebServiceLocal.frmConciliacao_carregaconciliacao(wn_wregcliente, stConcilia.codigoarquivo, stConcilia.codigoloja, stConcilia.datainicio, stConcilia.datafinal, stConcilia.codadm)
                End If
            Else
                Dim objNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                objNV = criar_obj_web(0)
                If stConcilia.conciliacaowbuy Then
                    ds = objNV.frmConciliacao_carregaconciliacao_wbuy(wn_wregcliente, stConcilia.codigoarquivo, stConcilia.codigoloja, stConcilia.datainicio, stConcilia.datafinal, stConcilia.codadm)
                Else
                    ds = objNV.frmConciliacao_carregaconciliacao(wn_wregcliente, stConcilia.codigoarquivo, stConcilia.codigoloja, stConcilia.datainicio, stConcilia.datafinal, stConcilia.codadm)
                End If
            End If
            fechar_aguardando()

            ' A DataSet with no tables means the server produced nothing usable. Returning here
            ' skips binding and matching, and Load then disposes the form.
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor para CARREGAR TABELAS.")
                Return False
            End If

            ' Rebinding is needed on every load because ds now points to a new DataSet; without it
            ' the sources would keep showing the previous tables.
            Me.CotransacaoBindingSource.DataSource = ds.Tables("co_transacao")
            Me.CostatustransacaoBindingSource.DataSource = ds.Tables("co_statustransacao")
            Me.CobandeiraBindingSource.DataSource = ds.Tables("co_bandeira")
            Me.VendafinanceiroBindingSource.DataSource = ds.Tables("venda_financeiro")
            Me.VendapagtoBindingSource.DataSource = ds.Tables("venda_pagto")

            ' The order matters. acerto_campos_LordaNor fills the store "dc" that
            ' verificacao_conciliacao compares, and acerta_status_transacao then sends the
            ' statuses that matching has set.
            acerto_campos_LordaNor()
            verificacao_conciliacao()
            acerta_status_transacao()

            Return True
        Catch ex As Exception
            ' fechar_aguardando is called again here because an exception thrown by the server
            ' call skips the call above. Any failure, including one raised during matching or
            ' status sending, returns False.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Public Function grava_conciliados() As Boolean
        ' Having nothing new to save counts as success, so Load and the manual actions can call
        ' this without checking first.
        If tbNovosConciliados.Rows.Count = 0 Then Return True

        Dim vf As Boolean = True
        Dim aux As New DataTable

        ' A failure inside the call only sets vf. fechar_aguardando runs in Finally, so the
        ' waiting indicator closes whether the call succeeds or fails.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                aux = WebServiceLocal.frmConciliacao_relacionar_registros(wn_wregcliente, tbNovosConciliados)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                Dim objNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                objNV = criar_obj_web(0)
                aux = objNV.frmConciliacao_relacionar_registros(wn_wregcliente, tbNovosConciliados)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' A connection failure is reported apart from a server refusal. In both cases
        ' tbNovosConciliados keeps its rows.
        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor para GRAVAÇÃO DE CONCILIADOS.")
            Return False
        End If

        ' The server reports its outcome in the first row of the returned table: column vf False
        ' means it refused, and column mensagem holds the text shown to the user.
        If aux.Rows(0)("vf") = False Then
            erro_comum(aux.Rows(0)("mensagem"))
            Return False
        End If

        ' The pairs are saved: only pairs found from now on are sent the next time.
        tbNovosConciliados.Rows.Clear()

        ' Refreshes the header of the current file only after the pairs are stored. wl_confirma is
        ' a global flag that is set only on a successful save.
        atualiza_cabec_arquivo(stConcilia.codigoarquivo)

        wl_confirma = True

        Return True
    End Function

    Public Function acerta_status_transacao() As Boolean
        ' Sends the status of every administrator transaction, not only the changed ones, as a
        ' two-column table of codigo and cod_status in the same row order as co_transacao.
        Dim tb As New DataTable("transacao")
        tb.Columns.Add("codigo", Type.GetType("System.Int32"))
        tb.Columns.Add("cod_status", Type.GetType("System.Int32"))

        Dim i As Integer
        For i = 0 To ds.Tables("co_transacao").Rows.Count - 1
            With ds.Tables("co_transacao").Rows(i)
                ' Rows.Add() with no values appends a blank row at index i. Indexing tb by i works
                ' because tb starts empty and gains exactly one row on each pass of the loop.
                tb.Rows.Add()
                tb.Rows(i)("codigo") = .Item("codigo")
                tb.Rows(i)("cod_status") = .Item("cod_status")
            End With
        Next
        tb.AcceptChanges()

        Dim vf As Boolean = True
        Dim aux As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                aux = WebServiceLocal.frmConciliacao_acertar_status_transacao(wn_wregcliente, tb)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                Dim objNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                objNV = criar_obj_web(0)
                aux = objNV.frmConciliacao_acertar_status_transacao(wn_wregcliente, tb)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' carrega_dataset does not check this function's result, so a failure here shows a message
        ' but does not stop the load.
        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor para GRAVAÇÃO DE CONCILIADOS.")
            Return False
        End If

        If aux.Rows(0)("vf") = False Then
            erro_comum(aux.Rows(0)("mensagem"))
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Derives the D/C flag that matching compares against co_transacao.dc from the payment group:
    ''' groups 3 and 5 give C, group 4 gives D, and any other group gives an empty string. For
    ''' example, a row with cod_grupo 4 gets dc D and can pair only with a transaction whose dc is
    ''' D. It must run before verificacao_conciliacao on every load, because it writes into the
    ''' freshly loaded rows.
    ''' </summary>
    Public Function acerto_campos_LordaNor() As Boolean
        Dim i As Integer

        For i = 0 To ds.Tables("venda_financeiro").Rows.Count - 1
            With ds.Tables("venda_financeiro").Rows(i)
                Select Case .Item("cod_grupo")
                    Case 3 : .Item("dc") = "C"
                    Case 4 : .Item("dc") = "D"
                    Case 5 : .Item("dc") = "C"
                    Case Else : .Item("dc") = ""
                End Select
            End With
        Next

        Return True
    End Function

    Public Function criar_dataset_auxiliar() As Boolean
        ' The first call creates both tables through criar_tabela and adds their columns. Later
        ' calls find the tables already there and only empty them, so the schema is built once per
        ' form instance.
        If dsConciliar.Tables.Count <> 0 Then
            dsConciliar.Tables("cabec").Rows.Clear()
            dsConciliar.Tables("item").Rows.Clear()
        Else
            criar_tabela("cabec", dsConciliar)
            dsConciliar.Tables("cabec").Columns.Add("codigoarquivo", Type.GetType("System.Int32"))
            dsConciliar.Tables("cabec").Columns.Add("codigotransacao", Type.GetType("System.Int32"))
            dsConciliar.Tables("cabec").Columns.Add("codigofinanceiro", Type.GetType("System.Int32"))
            dsConciliar.Tables("cabec").Columns.Add("valor", Type.GetType("System.Single"))
            dsConciliar.Tables("cabec").Columns.Add("cod_venda", Type.GetType("System.Int32"))
            dsConciliar.Tables("cabec").Columns.Add("cod_conta", Type.GetType("System.Int32"))
            dsConciliar.Tables("cabec").Columns.Add("cod_status", Type.GetType("System.Int32"))
            dsConciliar.Tables("cabec").Columns.Add("cod_operacao", Type.GetType("System.Int32"))
            dsConciliar.Tables("cabec").Columns.Add("cod_tipooperacao", Type.GetType("System.Int32"))
            dsConciliar.Tables("cabec").Columns.Add("qtdparcelas", Type.GetType("System.Int32"))
            dsConciliar.Tables("cabec").Columns.Add("taxa", Type.GetType("System.Single"))
            dsConciliar.Tables("cabec").Columns.Add("nsu", Type.GetType("System.String"))
            dsConciliar.Tables("cabec").Columns.Add("data", Type.GetType("System.DateTime"))
            dsConciliar.Tables("cabec").Columns.Add("cod_pagto", Type.GetType("System.Int32"))

            criar_tabela("item", dsConciliar)
            dsConciliar.Tables("item").Columns.Add("codigotransacao", Type.GetType("System.Int32"))
            dsConciliar.Tables("item").Columns.Add("nparcela", Type.GetType("System.Int32"))
            dsConciliar.Tables("item").Columns.Add("vencimento", Type.GetType("System.DateTime"))
            dsConciliar.Tables("item").Columns.Add("vlbruto", Type.GetType("System.Single"))
            dsConciliar.Tables("item").Columns.Add("vlliquido", Type.GetType("System.Single"))
        End If

        Return True
    End Function

    Public Function verificacao_conciliacao() As Boolean
        Dim i, ii, statusconciliacao As Integer

        Try
            ' For each administrator transaction, every financial entry is scanned. An entry still
            ' at status 1 is a candidate for automatic matching. Any other entry is already
            ' paired, and its status is copied onto the transaction whose codigo equals its
            ' cod_concilia, so statuses held on the financial side also show on the administrator
            ' side after a reload.
            For i = 0 To ds.Tables("co_transacao").Rows.Count - 1
                With ds.Tables("co_transacao").Rows(i)
                    For ii = 0 To ds.Tables("venda_financeiro").Rows.Count - 1

                        ' Automatic matching needs all of these: the same store, an emission date
                        ' equal to the entry date, a non-null brand on the entry equal to the
                        ' transaction brand, the same D/C flag, an exactly equal amount, and an
                        ' equal NSU. Entries with no brand are never matched here; only the manual
                        ' actions accept them.
                        If ds.Tables("venda_financeiro").Rows(ii)("cod_statusconcilia") = 1 Then
                            If .Item("cod_loja") = ds.Tables("venda_financeiro").Rows(ii)("cod_loja") Then
                                If .Item("dtemissao") = ds.Tables("venda_financeiro").Rows(ii)("data") Then
                                    If Not IsDBNull(ds.Tables("venda_financeiro").Rows(ii)("cod_bandeiraconcilia")) Then
                                        If .Item("cod_bandeira") = ds.Tables("venda_financeiro").Rows(ii)("cod_bandeiraconcilia") Then
                                            If .Item("dc") = ds.Tables("venda_financeiro").Rows(ii)("dc") Then
                                                If .Item("vltransacao") = ds.Tables("venda_financeiro").Rows(ii)("valor") Then
                                                    Dim blnNSU As Boolean = False
                                                    Dim wn_nsu, wn_nsu1 As Int64
                                                    ' NSUs are compared as numbers when my_isnumeric
                                                    ' accepts both values, so leading zeros are ignored:
                                                    ' 000123 and 123 both become 123 through Val and
                                                    ' match. Otherwise the raw values are compared as
                                                    ' they are.
                                                    If my_isnumeric(.Item("nsu")) And my_isnumeric(ds.Tables("venda_financeiro").Rows(ii)("nsu")) Then
                                                        wn_nsu = Val(.Item("nsu"))
                                                        wn_nsu1 = Val(ds.Tables("venda_financeiro").Rows(ii)("nsu"))
                                                        If wn_nsu = wn_nsu1 Then
                                                            blnNSU = True
                                                        End If
                                                    Else
                                                        If .Item("nsu") = ds.Tables("venda_financeiro").Rows(ii)("nsu") Then
                                                            blnNSU = True
                                                        End If
                                                    End If

                                                    If blnNSU Then
                                                        ' The parcel comparison result maps to a status: 1
                                                        ' (all parcels identical) gives 2, 2 (all parcels
                                                        ' within tolerance) gives 4, which
                                                        ' navConciliarTolerancia later batches, and 3 (the
                                                        ' parcels do not fit) gives 3.
                                                        Select Case verifica_compatibilidade_parcelas(.Item("codigo"), ds.Tables("venda_financeiro").Rows(ii)("codigo"))
                                                            Case 1
                                                                statusconciliacao = 2
                                                            Case 2
                                                                statusconciliacao = 4
                                                            Case 3
                                                                statusconciliacao = 3
                                                        End Select

                                                        .Item("cod_status") = statusconciliacao

                                                        ' For administrator 2 and client record 2054000, a
                                                        ' pair that is not already at status 3 is downgraded
                                                        ' to 3 when verifica_compatibilidade_credsystem
                                                        ' rejects the installment count or the payment code.
                                                        If stConcilia.codadm = 2 Then
                                                            If statusconciliacao <> 3 Then
                                                                If wn_registrocliente = 2054000 Then
                                                                    If verifica_compatibilidade_credsystem(.Item("qtdparcelas"), ds.Tables("venda_financeiro").Rows(ii)("parcelas"), ds.Tables("venda_financeiro").Rows(ii)("cod_pagto")) = False Then
                                                                        statusconciliacao = 3
                                                                    End If
                                                                End If
                                                            End If
                                                        End If

                                                        ' Setting the entry to a status other than 1 removes
                                                        ' it from the candidate set, so later transactions
                                                        ' in the outer loop cannot claim it. The transaction
                                                        ' NSU is copied onto the entry so both sides carry
                                                        ' the same text.
                                                        ds.Tables("venda_financeiro").Rows(ii)("cod_statusconcilia") = statusconciliacao
                                                        ds.Tables("venda_financeiro").Rows(ii)("cod_concilia") = .Item("codigo")
                                                        ds.Tables("venda_financeiro").Rows(ii)("nsu") = .Item("nsu")

                                                        ' Each new pair is queued with the file code for
                                                        ' grava_conciliados; nothing is saved to the server
                                                        ' here.
                                                        tbNovosConciliados.Rows.Add()
                                                        tbNovosConciliados.Rows(tbNovosConciliados.Rows.Count - 1)("cod_concilia") = .Item("codigo")
                                                        tbNovosConciliados.Rows(tbNovosConciliados.Rows.Count - 1)("cod_statusconcilia") = statusconciliacao
                                                        tbNovosConciliados.Rows(tbNovosConciliados.Rows.Count - 1)("nsu") = .Item("nsu")
                                                        tbNovosConciliados.Rows(tbNovosConciliados.Rows.Count - 1)("cod_arquivo") = stConcilia.codigoarquivo
                                                        tbNovosConciliados.Rows(tbNovosConciliados.Rows.Count - 1)("codigo") = ds.Tables("venda_financeiro").Rows(ii)("codigo")
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If

                        Else
                            If Not IsDBNull(ds.Tables("venda_financeiro").Rows(ii)("cod_concilia")) Then
                                If .Item("codigo") = ds.Tables("venda_financeiro").Rows(ii)("cod_concilia") Then
                                    .Item("cod_status") = ds.Tables("venda_financeiro").Rows(ii)("cod_statusconcilia")
                                End If
                            End If
                        End If
                    Next
                End With
            Next

        Catch ex As Exception
            ' An error stops the scan where it occurred and leaves the pairs already queued in
            ' place. The function still returns True.
            erro_comum(Err.Description)
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Compares the parcels of one administrator transaction with those of one financial entry. It
    ''' returns 1 when every parcel matches exactly, 2 when the worst parcel is only within
    ''' tolerance, and 3 when the counts differ or a parcel cannot be paired. The value tolerance
    ''' always comes from column valor, while the day tolerance depends on stConcilia.codadm.
    ''' </summary>
    Public Function verifica_compatibilidade_parcelas(wn_codtransacao As Integer, wn_codfinanceiro As Integer) As Integer
        Dim retorno As Integer = 1
        Dim i, ii As Integer
        Dim wn_tolerancia As Single = ds.Tables("co_tolerancia").Rows(0).Item("valor")
        Dim wn_tolerancia_dias As Integer
        ' Administrators 1, 2 and 3 read dias, dias02 and dias03, and any other code falls back to
        ' dias. Only the first co_tolerancia row is read.
        Select Case stConcilia.codadm
            Case 1 : wn_tolerancia_dias = ds.Tables("co_tolerancia").Rows(0).Item("dias")
            Case 2 : wn_tolerancia_dias = ds.Tables("co_tolerancia").Rows(0).Item("dias02")
            Case 3 : wn_tolerancia_dias = ds.Tables("co_tolerancia").Rows(0).Item("dias03")
            Case Else : wn_tolerancia_dias = ds.Tables("co_tolerancia").Rows(0).Item("dias")
        End Select


        Dim wn_dias As Integer = 0
        Dim wn_diferenca As Single = 0

        Dim co_parcelas As New DataTable
        co_parcelas.Columns.Add("nparcela", Type.GetType("System.Int32"))
        co_parcelas.Columns.Add("vencimento", Type.GetType("System.DateTime"))
        co_parcelas.Columns.Add("bruto", Type.GetType("System.Single"))
        co_parcelas.Columns.Add("liquido", Type.GetType("System.Single"))

        Dim vd_parcelas As New DataTable
        vd_parcelas.Columns.Add("nparcela", Type.GetType("System.Int32"))
        vd_parcelas.Columns.Add("vencimento", Type.GetType("System.DateTime"))
        vd_parcelas.Columns.Add("bruto", Type.GetType("System.Single"))
        vd_parcelas.Columns.Add("liquido", Type.GetType("System.Single"))
        ' Every financial parcel starts at 3 and can only improve. A parcel that never meets a
        ' parcel with the same number stays at 3.
        vd_parcelas.Columns.Add("retorno", Type.GetType("System.Int32"))

        With ds.Tables("co_parcelas")
            For i = 0 To .Rows.Count - 1
                With .Rows(i)
                    If .Item("cod_transacao") = wn_codtransacao Then
                        co_parcelas.Rows.Add()
                        co_parcelas.Rows(co_parcelas.Rows.Count - 1)("nparcela") = .Item("nparcela")
                        co_parcelas.Rows(co_parcelas.Rows.Count - 1)("vencimento") = .Item("dtvencimento")
                        co_parcelas.Rows(co_parcelas.Rows.Count - 1)("bruto") = .Item("vlbruto")
                        co_parcelas.Rows(co_parcelas.Rows.Count - 1)("liquido") = .Item("vlliquido")
                    End If
                End With
            Next
        End With

        With ds.Tables("venda_parcelas")
            For i = 0 To .Rows.Count - 1
                With .Rows(i)
                    If .Item("cod_financeiro") = wn_codfinanceiro Then
                        vd_parcelas.Rows.Add()
                        vd_parcelas.Rows(vd_parcelas.Rows.Count - 1)("nparcela") = .Item("nparcela")
                        vd_parcelas.Rows(vd_parcelas.Rows.Count - 1)("vencimento") = .Item("vencimento")
                        vd_parcelas.Rows(vd_parcelas.Rows.Count - 1)("bruto") = .Item("valorbruto")
                        vd_parcelas.Rows(vd_parcelas.Rows.Count - 1)("liquido") = .Item("valorliquido")
                        vd_parcelas.Rows(vd_parcelas.Rows.Count - 1)("retorno") = 3
                    End If
                End With
            Next
        End With

        ' Different parcel counts are rejected before any comparison. Two empty parcel lists have
        ' equal counts, and the final scan then returns the starting value 1.
        If co_parcelas.Rows.Count <> vd_parcelas.Rows.Count Then Return 3

        For i = 0 To co_parcelas.Rows.Count - 1
            For ii = 0 To vd_parcelas.Rows.Count - 1
                ' Only parcels with the same number are compared. A pair identical in due date,
                ' gross and net is marked 1; otherwise it is tested against the tolerances below.
                If co_parcelas.Rows(i)("nparcela") = vd_parcelas.Rows(ii)("nparcela") Then
                    If co_parcelas.Rows(i)("vencimento") = vd_parcelas.Rows(ii)("vencimento") Then
                        If co_parcelas.Rows(i)("bruto") = vd_parcelas.Rows(ii)("bruto") Then
                            If co_parcelas.Rows(i)("liquido") = vd_parcelas.Rows(ii)("liquido") Then
                                vd_parcelas.Rows(ii)("retorno") = 1
                            End If
                        End If
                    End If

                    If vd_parcelas.Rows(ii)("retorno") <> 1 Then
                        ' The distance in days is taken as an absolute value. If it exceeds the
                        ' day tolerance, or either amount differs by more than the value
                        ' tolerance, the inner loop ends and the parcel stays at 3. Example: due
                        ' dates two days apart, gross 100.00 on both sides, net 97.00 against
                        ' 96.90, with tolerances of 3 days and 0.50. Two days, a gross difference
                        ' of 0 and a net difference of 0.10 all pass, so the parcel becomes 2.
                        wn_dias = DateDiff(DateInterval.Day, co_parcelas.Rows(i)("vencimento"), vd_parcelas.Rows(ii)("vencimento"))
                        If wn_dias < 0 Then wn_dias = wn_dias * (-1)
                        If wn_dias > wn_tolerancia_dias Then
                            Exit For
                        End If

                        wn_diferenca = co_parcelas.Rows(i)("bruto") - vd_parcelas.Rows(ii)("bruto")
                        If wn_diferenca < 0 Then wn_diferenca = wn_diferenca * (-1)
                        If wn_diferenca > wn_tolerancia Then
                            Exit For
                        End If

                        wn_diferenca = co_parcelas.Rows(i)("liquido") - vd_parcelas.Rows(ii)("liquido")
                        If wn_diferenca < 0 Then wn_diferenca = wn_diferenca * (-1)
                        If wn_diferenca > wn_tolerancia Then
                            Exit For
                        End If

                        vd_parcelas.Rows(ii)("retorno") = 2
                    End If

                End If
            Next
        Next

        ' The result is the worst parcel, with 3 worse than 2 and 2 worse than 1, so a single
        ' parcel at 3 makes the whole pair 3.
        For i = 0 To vd_parcelas.Rows.Count - 1
            With vd_parcelas.Rows(i)
                If .Item("retorno") > retorno Then retorno = .Item("retorno")
            End With
        Next

        Return retorno
    End Function

    ''' <summary>
    ''' Accepts a pair only when the administrator and financial installment counts are equal and
    ''' the payment code fits the count: 1 to 5 installments require code 19, and any other count
    ''' requires 20. For example, 6 and 6 with code 19 gives False, while 3 and 3 with code 19 gives
    ''' True. Zero installments fall into the second branch and need code 20.
    ''' </summary>
    Public Function verifica_compatibilidade_credsystem(wn_qtdparcelas As Integer, wn_parcelas As Integer, wn_codpagto As Integer) As Boolean
        Dim retorno As Boolean = True

        If wn_qtdparcelas <> wn_parcelas Then
            retorno = False
        Else
            If wn_qtdparcelas >= 1 And wn_qtdparcelas <= 5 Then
                If wn_codpagto <> 19 Then retorno = False
            Else
                If wn_codpagto <> 20 Then retorno = False
            End If
        End If

        Return retorno
    End Function

    Private Sub frmCO_Conciliar_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Keeps the splitter near the middle of the form: a width of 1200 puts it at 590.
        splitConcilia.SplitterPosition = Math.Round(Me.Size.Width / 2, 0) - 10
    End Sub

    ''' <summary>
    ''' Opens the parcel detail dialog for the selected administrator transaction. frmCO_VerParcela
    ''' reads its inputs from stConcilia and reports confirmation back through stConcilia.confirma.
    ''' </summary>
    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        If Not linha_valida(GridView1) Then Exit Sub

        stConcilia.auxtipo = "ADM"
        With ds.Tables("co_transacao").Rows(wn_linhadev(GridView1))
            ' codigotransacao must be set before retorna_codigo_financeiro and
            ' retorna_codpagto_financeiro run, because both search for the entry whose
            ' cod_concilia equals it. An unmatched transaction (status 1) gets financial code 0
            ' instead, and a search that finds nothing returns -1.
            stConcilia.codigotransacao = .Item("codigo")
            If .Item("cod_status") = 1 Then
                stConcilia.codigofinanceiro = 0
            Else
                stConcilia.codigofinanceiro = retorna_codigo_financeiro()
            End If
            stConcilia.codstatus = .Item("cod_status")
            stConcilia.descrstatus = find_dataset(ds.Tables("co_statustransacao"), "codigo", "descricao", .Item("cod_status"))

            stConcilia.zenmetec_codcorreto = 0
            stConcilia.zenmetec_codlancado = 0
            stConcilia.zenmetec_descrcorreto = ""
            stConcilia.zenmetec_descrlancado = ""

            ' For administrator 2 and client 2054000, the dialog also gets the expected payment
            ' code (19 for up to 5 installments, otherwise 20), the code on the paired entry, and
            ' their descriptions from venda_pagto. In every other case these fields stay zero and
            ' empty.
            If stConcilia.codadm = 2 Then
                If wn_registrocliente = 2054000 Then
                    If .Item("qtdparcelas") <= 5 Then
                        stConcilia.zenmetec_codcorreto = 19
                    Else
                        stConcilia.zenmetec_codcorreto = 20
                    End If
                    stConcilia.zenmetec_codlancado = retorna_codpagto_financeiro()
                    stConcilia.zenmetec_descrcorreto = find_dataset(ds.Tables("venda_pagto"), "codigo", "descricao", stConcilia.zenmetec_codcorreto)
                    stConcilia.zenmetec_descrlancado = find_dataset(ds.Tables("venda_pagto"), "codigo", "descricao", stConcilia.zenmetec_codlancado)
                End If
            End If
        End With

        ' confirma is reset before the dialog so that a True left by an earlier dialog cannot
        ' trigger the reload. After a confirmed change everything is reloaded from the server and
        ' the new automatic pairs are saved.
        stConcilia.confirma = False
        My.Forms.frmCO_VerParcela.ShowDialog()
        If stConcilia.confirma Then
            carrega_dataset()
            grava_conciliados()
            atualiza_cabec_arquivo(stConcilia.codigoarquivo)
            GridView1.CollapseAllGroups()
            GridView2.CollapseAllGroups()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the administrator-side handler but starts from the selected financial entry. Its
    ''' cod_concilia gives the paired transaction, and status 1 means it has no pair, so the
    ''' transaction code is 0.
    ''' </summary>
    Private Sub GroupControl1_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl1.CustomButtonClick
        If Not linha_valida(GridView2) Then Exit Sub

        stConcilia.auxtipo = "LORDANOR"
        With ds.Tables("venda_financeiro").Rows(wn_linhadev(GridView2))
            stConcilia.codigofinanceiro = .Item("codigo")
            If .Item("cod_statusconcilia") = 1 Then
                stConcilia.codigotransacao = 0
            Else
                stConcilia.codigotransacao = .Item("cod_concilia")
            End If
            stConcilia.codstatus = .Item("cod_statusconcilia")
            stConcilia.descrstatus = find_dataset(ds.Tables("co_statustransacao"), "codigo", "descricao", .Item("cod_statusconcilia"))

            stConcilia.zenmetec_codcorreto = 0
            stConcilia.zenmetec_codlancado = 0
            stConcilia.zenmetec_descrcorreto = ""
            stConcilia.zenmetec_descrlancado = ""

            If stConcilia.codadm = 2 Then
                If wn_registrocliente = 2054000 Then
                    ' With no pair the code is 0. retorna_qtdparcelas_adm then finds no
                    ' transaction with that code and returns 0, which is at most 5, so the
                    ' expected payment code becomes 19.
                    Dim wn_qtdparcelas As Integer = retorna_qtdparcelas_adm(stConcilia.codigotransacao)
                    If wn_qtdparcelas <= 5 Then
                        stConcilia.zenmetec_codcorreto = 19
                    Else
                        stConcilia.zenmetec_codcorreto = 20
                    End If
                    stConcilia.zenmetec_codlancado = .Item("cod_pagto")
                    stConcilia.zenmetec_descrcorreto = find_dataset(ds.Tables("venda_pagto"), "codigo", "descricao", stConcilia.zenmetec_codcorreto)
                    stConcilia.zenmetec_descrlancado = find_dataset(ds.Tables("venda_pagto"), "codigo", "descricao", stConcilia.zenmetec_codlancado)
                End If
            End If
        End With

        stConcilia.confirma = False
        My.Forms.frmCO_VerParcela.ShowDialog()
        If stConcilia.confirma Then
            carrega_dataset()
            grava_conciliados()
            atualiza_cabec_arquivo(stConcilia.codigoarquivo)
            GridView1.CollapseAllGroups()
            GridView2.CollapseAllGroups()
        End If
    End Sub

    ''' <summary>
    ''' Returns the codigo of the first entry paired with stConcilia.codigotransacao, or -1 when no
    ''' entry is paired with it. Entries whose cod_concilia is null are skipped before the
    ''' comparison, so DBNull is never compared.
    ''' </summary>
    Public Function retorna_codigo_financeiro() As Integer
        Dim retorno As Integer = -1
        Dim i As Integer

        For i = 0 To ds.Tables("venda_financeiro").Rows.Count - 1
            With ds.Tables("venda_financeiro").Rows(i)
                If Not IsDBNull(.Item("cod_concilia")) Then
                    If .Item("cod_concilia") = stConcilia.codigotransacao Then
                        retorno = .Item("codigo")
                        Exit For
                    End If
                End If
            End With
        Next

        Return retorno
    End Function

    ''' <summary>
    ''' Uses the same search as retorna_codigo_financeiro but returns the entry's cod_pagto, and -1
    ''' when no entry is paired with stConcilia.codigotransacao.
    ''' </summary>
    Public Function retorna_codpagto_financeiro() As Integer
        Dim retorno As Integer = -1
        Dim i As Integer

        For i = 0 To ds.Tables("venda_financeiro").Rows.Count - 1
            With ds.Tables("venda_financeiro").Rows(i)
                If Not IsDBNull(.Item("cod_concilia")) Then
                    If .Item("cod_concilia") = stConcilia.codigotransacao Then
                        retorno = .Item("cod_pagto")
                        Exit For
                    End If
                End If
            End With
        Next

        Return retorno
    End Function

    ''' <summary>
    ''' Returns qtdparcelas of the first administrator transaction with the given codigo, or 0 when
    ''' no transaction has that codigo.
    ''' </summary>
    Public Function retorna_qtdparcelas_adm(wn_codigotransacao As Object) As Integer
        Dim retorno As Integer = 0
        Dim i As Integer

        For i = 0 To ds.Tables("co_transacao").Rows.Count - 1
            With ds.Tables("co_transacao").Rows(i)
                If .Item("codigo") = wn_codigotransacao Then
                    retorno = .Item("qtdparcelas")
                    Exit For
                End If
            End With
        Next

        Return retorno
    End Function

    ''' <summary>
    ''' Batch match for every financial entry at status 4, the status automatic matching gives when
    ''' the parcels are only within tolerance. Each such entry and its paired transaction are passed
    ''' to criar_ds_conciliacao together with the parcel tables. dsConciliar is then sent in one
    ''' call after the user confirms the count.
    ''' </summary>
    Private Sub navConciliarTolerancia_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConciliarTolerancia.LinkClicked
        Dim i As Integer
        Dim wn_qtd As Integer = 0

        ' Rows are cleared at the start so that a previous batch is never sent again.
        dsConciliar.Tables("cabec").Rows.Clear()
        dsConciliar.Tables("item").Rows.Clear()

        Dim vf As Boolean = True

        For i = 0 To ds.Tables("venda_financeiro").Rows.Count - 1
            With ds.Tables("venda_financeiro").Rows(i)
                If .Item("cod_statusconcilia") = 4 Then
                    ' A failing entry only sets vf and the loop continues. If any entry failed,
                    ' the whole batch is dropped below.
                    If Not criar_ds_conciliacao(stConcilia.codigoarquivo, .Item("cod_concilia"), .Item("codigo"), 0, 0, ds.Tables("co_transacao"), ds.Tables("co_parcelas"), ds.Tables("venda_financeiro"), ds.Tables("venda_parcelas")) Then vf = False
                    wn_qtd += 1
                End If
            End With
        Next

        If Not vf Then
            mensagem("Atenção!", "Não foi possível gerar tabela de conciliação.")
            Exit Sub
        End If

        ' Nothing is sent if either the cabec table or the item table is empty.
        If dsConciliar.Tables("cabec").Rows.Count = 0 Or dsConciliar.Tables("item").Rows.Count = 0 Then
            mensagem("Atenção!", "Não foi possível gerar tabela de conciliação.")
            Exit Sub
        End If

        If wn_qtd = 0 Then
            mensagem("Atenção!", "Não existem lançamento DENTRO TOLERÂNCIA para conciliação.")
            Exit Sub
        End If

        Dim wc_mensagem As String = ""
        ' Example: three entries at status 4 give the question "Deseja conciliar 3 lançamentos ?".
        If wn_qtd = 1 Then
            wc_mensagem = "Deseja conciliar um lançamento ?"
        Else
            wc_mensagem = "Deseja conciliar " & wn_qtd & " lançamentos ?"
        End If

        If Not confirma("Conciliar", wc_mensagem) Then Exit Sub

        Dim vfConexao As Boolean = True
        Dim aux As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                aux = WebServiceLocal.frmConciliacao_conciliar(wn_wregcliente, dsConciliar)
            Catch ex As Exception
                vfConexao = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                Dim objNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                objNV = criar_obj_web(0)
                aux = objNV.frmConciliacao_conciliar(wn_wregcliente, dsConciliar)
            Catch ex As Exception
                vfConexao = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not vfConexao Then
            mensagem("Atenção!", "Não foi possível conectar Servidor para GRAVAÇÃO DE CONCILIADOS.")
            Exit Sub
        End If

        If aux.Rows(0)("vf") = False Then
            erro_comum(aux.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' After the server accepts the batch, everything is reloaded so the grids and the
        ' automatic matching reflect the stored state, and the pairs the matching finds are saved.
        carrega_dataset()
        grava_conciliados()
        atualiza_cabec_arquivo(stConcilia.codigoarquivo)
        GridView1.CollapseAllGroups()
        GridView2.CollapseAllGroups()
    End Sub

    ''' <summary>
    ''' Pairs one selected transaction with one selected entry by hand. Both must still be unmatched
    ''' (status 1). Compatibility needs the same store, the same date and the same D/C flag. Outside
    ''' wbuy mode the entry brand must also be null or equal to the transaction brand, while wbuy
    ''' mode ignores brand. The amount only needs to be within tolerance, not equal.
    ''' </summary>
    Private Sub navConciliaIndividual_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConciliaIndividual.LinkClicked
        If Not linha_valida(GridView1) Then
            mensagem("Atenção!", "Escolha a Transação da Administradora.")
            Exit Sub
        End If

        If Not linha_valida(GridView2) Then
            mensagem("Atenção!", "Escolha a Transação do LordaNor.")
            Exit Sub
        End If

        Dim wn_linhaadm As Integer = wn_linhadev(GridView1)
        Dim wn_linhafinanceiro As Integer = wn_linhadev(GridView2)
        Dim blnTolerancia As Boolean = False
        Dim blnCompativel As Boolean = False
        Dim wn_diferenca, wn_tolerancia As Single

        ' Unlike verifica_compatibilidade_parcelas, this tolerance depends on the administrator:
        ' valor, valor02 or valor03 for codes 1, 2 and 3, and valor for any other code.
        Select Case stConcilia.codadm
            Case 1 : wn_tolerancia = ds.Tables("co_tolerancia").Rows(0).Item("valor")
            Case 2 : wn_tolerancia = ds.Tables("co_tolerancia").Rows(0).Item("valor02")
            Case 3 : wn_tolerancia = ds.Tables("co_tolerancia").Rows(0).Item("valor03")
            Case Else : wn_tolerancia = ds.Tables("co_tolerancia").Rows(0).Item("valor")
        End Select

        ' The status checks run before the compatibility tests, so an already paired row is
        ' refused with a message before any comparison.
        If ds.Tables("co_transacao").Rows(wn_linhaadm)("cod_status") <> 1 Then
            mensagem("Atenção!", "Lançamento da Administradora já está conciliado.")
            Exit Sub
        End If

        If ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("cod_statusconcilia") <> 1 Then
            mensagem("Atenção!", "Lançamento do LordaNor já está conciliado.")
            Exit Sub
        End If

        With ds.Tables("co_transacao").Rows(wn_linhaadm)
            If .Item("cod_loja") = ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("cod_loja") Then
                If .Item("dtemissao") = ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("data") Then
                    If stConcilia.conciliacaowbuy Then
                        If .Item("dc") = ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("dc") Then
                            blnCompativel = True
                            wn_diferenca = .Item("vltransacao") - ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("valor")
                            If wn_diferenca < 0 Then wn_diferenca = wn_diferenca * (-1)
                            ' Example: a transaction of 100.00 against an entry of 99.80, with a
                            ' tolerance of 0.50, gives a difference of 0.20, so blnTolerancia
                            ' becomes True. Against 99.00 the difference is 1.00, so the pair is
                            ' compatible but out of tolerance.
                            If wn_diferenca <= wn_tolerancia Then blnTolerancia = True
                        End If
                    Else
                        ' A payment form with no brand (no screen sets cod_bandeiraconcilia) is matched by the user on D/C and value.
                        If IsDBNull(ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("cod_bandeiraconcilia")) OrElse .Item("cod_bandeira") = ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("cod_bandeiraconcilia") Then
                            If .Item("dc") = ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("dc") Then
                                blnCompativel = True
                                wn_diferenca = .Item("vltransacao") - ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("valor")
                                If wn_diferenca < 0 Then wn_diferenca = wn_diferenca * (-1)
                                If wn_diferenca <= wn_tolerancia Then blnTolerancia = True
                            End If
                        End If
                    End If
                End If
            End If
        End With

        ' wbuy mode lets the user go on after a confirmation even when the pair is incompatible.
        ' The other mode blocks incompatible pairs and asks for confirmation only for
        ' out-of-tolerance ones.
        If stConcilia.conciliacaowbuy Then
            If Not blnTolerancia Then
                If Not confirma("Atenção!", "Transações Incompatíveis. Deseja continuar ?") Then Exit Sub
            End If
        Else
            If Not blnTolerancia Then
                If Not blnCompativel Then
                    mensagem("Atenção!", "Transações incompatíveis.")
                    Exit Sub
                End If
                If Not confirma("Fora de Tolerância", "Lançamento FORA DE TOLERÂNCIA. Deseja continuar ?") Then Exit Sub
            End If
        End If

        ' The dialog is told that the pair is still at status 1, with auxtipo INDIVIDUAL, and both
        ' codes identify the rows it works on.
        stConcilia.auxtipo = "INDIVIDUAL"
        stConcilia.codigofinanceiro = ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("codigo")
        stConcilia.codigotransacao = ds.Tables("co_transacao").Rows(wn_linhaadm)("codigo")
        stConcilia.codstatus = 1
        stConcilia.descrstatus = find_dataset(ds.Tables("co_statustransacao"), "codigo", "descricao", 1)
        stConcilia.confirma = False

        stConcilia.zenmetec_codcorreto = 0
        stConcilia.zenmetec_codlancado = 0
        stConcilia.zenmetec_descrcorreto = ""
        stConcilia.zenmetec_descrlancado = ""

        ' In wbuy mode the expected payment form is looked up from the administrator, the
        ' transaction brand and the D/C flag, and the dialog shows it beside the form recorded on
        ' the entry.
        If stConcilia.conciliacaowbuy Then
            Dim wn_codpagto As Integer = ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("cod_pagto")
            Dim wn_bandeira As Integer = ds.Tables("co_transacao").Rows(wn_linhaadm)("cod_bandeira")
            Dim wc_dc As String = ds.Tables("co_transacao").Rows(wn_linhaadm)("dc")
            stConcilia.zenmetec_codcorreto = retorna_forma_correta_wbuy(wn_codpagto, stConcilia.codadm, wn_bandeira, wc_dc)
            stConcilia.zenmetec_codlancado = wn_codpagto
            stConcilia.zenmetec_descrcorreto = find_dataset(ds.Tables("venda_pagto"), "codigo", "descricao", stConcilia.zenmetec_codcorreto)
            stConcilia.zenmetec_descrlancado = find_dataset(ds.Tables("venda_pagto"), "codigo", "descricao", stConcilia.zenmetec_codlancado)
        End If

        ' For administrator 2 and client 2054000 these values are overwritten with the 19 or 20
        ' rule. This happens even in wbuy mode, because this block runs after the wbuy block.
        If stConcilia.codadm = 2 Then
            If wn_registrocliente = 2054000 Then
                Dim wn_qtdparcelas As Integer = retorna_qtdparcelas_adm(stConcilia.codigotransacao)
                If wn_qtdparcelas <= 5 Then
                    stConcilia.zenmetec_codcorreto = 19
                Else
                    stConcilia.zenmetec_codcorreto = 20
                End If
                stConcilia.zenmetec_codlancado = retorna_codpagto_financeiro()
                stConcilia.zenmetec_descrcorreto = find_dataset(ds.Tables("venda_pagto"), "codigo", "descricao", stConcilia.zenmetec_codcorreto)
                stConcilia.zenmetec_descrlancado = find_dataset(ds.Tables("venda_pagto"), "codigo", "descricao", stConcilia.zenmetec_codlancado)
            End If
        End If

        My.Forms.frmCO_VerParcela.ShowDialog()
        If stConcilia.confirma Then
            carrega_dataset()
            grava_conciliados()
            atualiza_cabec_arquivo(stConcilia.codigoarquivo)
            GridView1.CollapseAllGroups()
            GridView2.CollapseAllGroups()
        End If
    End Sub

    ''' <summary>
    ''' Finds the payment form whose administrator, reconciliation brand and group all match. The
    ''' group is 4 for D and 3 for anything else, the same grouping acerto_campos_LordaNor reads.
    ''' Nulls are read as 0 and the first match wins; with no match, the current form is returned
    ''' unchanged. Example: administrator 1, brand 5 and D pick the first venda_pagto row with
    ''' cod_adm 1, cod_bandeiraconcilia 5 and cod_grupo 4.
    ''' </summary>
    Public Function retorna_forma_correta_wbuy(wn_formaatual As Integer, wn_adm As Integer, wn_bandeira As Integer, wc_dc As String) As Integer
        Dim i As Integer
        Dim wn_grupo As Integer = 3
        Dim retorno As Integer = wn_formaatual

        If wc_dc = "D" Then wn_grupo = 4

        Dim wn_admpagto As Integer = 0
        Dim wn_bandeirapagto As Integer = 0
        Dim wn_grupopagto As Integer = 0

        For i = 0 To ds.Tables("venda_pagto").Rows.Count - 1
            With ds.Tables("venda_pagto").Rows(i)
                wn_admpagto = 0
                wn_bandeirapagto = 0
                wn_grupopagto = 0
                If Not IsDBNull(.Item("cod_adm")) Then wn_admpagto = .Item("cod_adm")
                If Not IsDBNull(.Item("cod_bandeiraconcilia")) Then wn_bandeirapagto = .Item("cod_bandeiraconcilia")
                If Not IsDBNull(.Item("cod_grupo")) Then wn_grupopagto = .Item("cod_grupo")

                If wn_admpagto = wn_adm And wn_bandeirapagto = wn_bandeira And wn_grupopagto = wn_grupo Then
                    retorno = .Item("codigo")
                    Exit For
                End If
            End With
        Next

        Return retorno
    End Function

    ''' <summary>
    ''' Lets the user copy the administrator NSU onto a financial entry that agrees on store, date,
    ''' brand (or has no brand), D/C flag and exact amount. The NSU is then the only criterion still
    ''' differing, so after the copy automatic matching can pair them.
    ''' </summary>
    Private Sub navAssociarNSU_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAssociarNSU.LinkClicked
        If Not linha_valida(GridView1) Then
            mensagem("Atenção!", "Escolha a Transação da Administradora.")
            Exit Sub
        End If

        If Not linha_valida(GridView2) Then
            mensagem("Atenção!", "Escolha a Transação do LordaNor.")
            Exit Sub
        End If

        Dim wn_linhaadm As Integer = wn_linhadev(GridView1)
        Dim wn_linhafinanceiro As Integer = wn_linhadev(GridView2)
        Dim vf As Boolean = False

        With ds.Tables("co_transacao").Rows(wn_linhaadm)
            If .Item("cod_loja") = ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("cod_loja") Then
                If .Item("dtemissao") = ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("data") Then
                    If IsDBNull(ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("cod_bandeiraconcilia")) OrElse .Item("cod_bandeira") = ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("cod_bandeiraconcilia") Then
                        If .Item("dc") = ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("dc") Then
                            If .Item("vltransacao") = ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("valor") Then
                                vf = True
                            End If
                        End If
                    End If
                End If
            End If
        End With

        If Not vf Then
            mensagem("Atenção!", "Transações incompatíveis.")
            Exit Sub
        End If

        ' frmCO_AssociarNSU receives the NSU and the entry code through stConcilia and may change
        ' stConcilia.nsu before confirming. The value written back is whatever the dialog leaves
        ' there.
        stConcilia.confirma = False
        stConcilia.nsu = ds.Tables("co_transacao").Rows(wn_linhaadm)("nsu")
        stConcilia.codigofinanceiro = ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("codigo")
        My.Forms.frmCO_AssociarNSU.ShowDialog()

        If stConcilia.confirma Then
            ' Both rows are reset to status 1 and the entry loses its pair, so
            ' verificacao_conciliacao treats them as new candidates. This works on the loaded
            ' tables without a reload, then sends the statuses and saves the new pairs.
            ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("nsu") = stConcilia.nsu
            ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("cod_concilia") = DBNull.Value
            ds.Tables("venda_financeiro").Rows(wn_linhafinanceiro)("cod_statusconcilia") = 1
            ds.Tables("co_transacao").Rows(wn_linhaadm)("cod_status") = 1

            verificacao_conciliacao()
            acerta_status_transacao()
            grava_conciliados()

            GridView1.CollapseAllGroups()
            GridView2.CollapseAllGroups()
        End If
    End Sub

    ''' <summary>
    ''' Bulk version of NSU association. For each unmatched transaction it counts the unmatched
    ''' entries that agree on everything except the NSU, stopping at two, and copies the NSU only
    ''' when exactly one such entry exists, so ambiguous cases are left alone. Example: two entries
    ''' with the same store, date, brand, D/C flag and amount give a count of 2, and neither
    ''' receives an NSU.
    ''' </summary>
    Private Sub navAssociarTodosNSU_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAssociarTodosNSU.LinkClicked
        Dim i, ii As Integer
        Dim wn_qtd As Integer = 0
        Dim wn_linha As Integer

        ' This first pass only counts unmatched transactions to decide whether there is anything
        ' to ask about. wn_qtd is then reused below as a candidate counter for each transaction.
        For i = 0 To ds.Tables("co_transacao").Rows.Count - 1
            With ds.Tables("co_transacao").Rows(i)
                If .Item("cod_status") = 1 Then wn_qtd += 1
            End With
        Next

        If wn_qtd = 0 Then
            mensagem("Atenção!", "Não existem lançamentos com status NÃO CONCILIADO.")
            Exit Sub
        End If

        If Not confirma("NSU", "Confirma associação dos NSU pendentes ?") Then Exit Sub

        For i = 0 To ds.Tables("co_transacao").Rows.Count - 1
            With ds.Tables("co_transacao").Rows(i)
                If .Item("cod_status") = 1 Then
                    wn_qtd = 0
                    wn_linha = -1
                    For ii = 0 To ds.Tables("venda_financeiro").Rows.Count - 1
                        If ds.Tables("venda_financeiro").Rows(ii)("cod_statusconcilia") = 1 Then
                            If .Item("cod_loja") = ds.Tables("venda_financeiro").Rows(ii)("cod_loja") Then
                                If .Item("dtemissao") = ds.Tables("venda_financeiro").Rows(ii)("data") Then
                                    If Not IsDBNull(ds.Tables("venda_financeiro").Rows(ii)("cod_bandeiraconcilia")) Then
                                        If .Item("cod_bandeira") = ds.Tables("venda_financeiro").Rows(ii)("cod_bandeiraconcilia") Then
                                            If .Item("dc") = ds.Tables("venda_financeiro").Rows(ii)("dc") Then
                                                If .Item("vltransacao") = ds.Tables("venda_financeiro").Rows(ii)("valor") Then
                                                    wn_linha = ii
                                                    wn_qtd += 1
                                                    If wn_qtd > 1 Then
                                                        Exit For
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Next

                    ' Writing the NSU and keeping both rows at status 1 makes the pair a candidate
                    ' for verificacao_conciliacao below, whose remaining criteria this loop has
                    ' already checked.
                    If wn_qtd = 1 Then
                        ds.Tables("venda_financeiro").Rows(wn_linha)("nsu") = .Item("nsu")
                        ds.Tables("venda_financeiro").Rows(wn_linha)("cod_concilia") = DBNull.Value
                        ds.Tables("venda_financeiro").Rows(wn_linha)("cod_statusconcilia") = 1
                        .Item("cod_status") = 1
                    End If
                End If
            End With
        Next

        ' Matching then pairs the rows whose NSU now agrees, and the statuses and the new pairs
        ' are sent to the server.
        verificacao_conciliacao()
        acerta_status_transacao()
        grava_conciliados()

        GridView1.CollapseAllGroups()
        GridView2.CollapseAllGroups()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Saves both grid layouts under the same keys that Load reads.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name & "_1", True)
        salvar_layout_grid(GridView2, Me.Name & "_2", True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name & "_1", True)
        excluir_layout_grid(Me.Name & "_2", True)
    End Sub

    ''' <summary>
    ''' Deletes the selected financial entry on the server through the generic delete request.
    ''' Entries with an order number (pedido not null) are refused.
    ''' </summary>
    Private Sub navVelmerex_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVelmerex.LinkClicked
        If Not linha_valida(GridView2) Then Exit Sub

        With ds.Tables("venda_financeiro").Rows(wn_linhadev(GridView2))
            If Not IsDBNull(.Item("pedido")) Then
                mensagem("Atenção!", "Lançamentos com número de pedido válido não podem ser excluidos.")
                Exit Sub
            End If
            stConcilia.codigofinanceiro = .Item("codigo")
        End With

        If Not confirma("Excluir", "Deseja excluir o lançamento ?") Then Exit Sub

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        ' The two tables describe a single delete of venda_financeiro where codigo equals the
        ' selected entry's code.
        tabelas_IUD_criar(tabelas, campos)
        tabelas_IUD_inserirtabela(tabelas, "delete", "venda_financeiro", "codigo", stConcilia.codigofinanceiro)

        Dim vf As Boolean = True
        Dim aux As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                aux = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                Dim objNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                objNV = criar_obj_web(0)
                aux = objNV.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If aux.Rows(0)("vf") = False Then
            erro_comum(aux.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' The local row is removed only after the server confirms. AcceptChanges completes the
        ' deletion, so the row leaves the table instead of staying marked Deleted, and the grid
        ' drops it without a reload.
        ds.Tables("venda_financeiro").Rows(wn_linhadev(GridView2)).Delete()
        ds.Tables("venda_financeiro").AcceptChanges()
        mensagem("Atenção!", "Lançamento excluído com sucesso!")
    End Sub

    ''' <summary>
    ''' Fills a pedidomarketplace column on the administrator transactions. The column is added on
    ''' first use and blanked on later uses, so results from an earlier lookup do not remain. Each
    ''' transaction with a non-blank codigoauxiliar costs one server query, and a row whose query
    ''' fails or finds nothing gets an empty string.
    ''' </summary>
    Private Sub navPedidosMarketplace_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPedidosMarketplace.LinkClicked
        Dim i As Integer

        If Not ds.Tables("co_transacao").Columns.Contains("pedidomarketplace") Then
            ds.Tables("co_transacao").Columns.Add("pedidomarketplace", Type.GetType("System.String"))
        Else
            For i = 0 To ds.Tables("co_transacao").Rows.Count - 1
                ds.Tables("co_transacao").Rows(i)("pedidomarketplace") = ""
            Next
        End If

        exibir_aguardando()
        For i = 0 To ds.Tables("co_transacao").Rows.Count - 1
            With ds.Tables("co_transacao").Rows(i)
                If Not IsDBNull(.Item("codigoauxiliar")) Then
                    If Trim(.Item("codigoauxiliar")) <> "" Then
                        .Item("pedidomarketplace") = retorna_numero_pedido_marketplace(Trim(.Item("codigoauxiliar")))
                    End If
                End If
            End With
        Next
        fechar_aguardando()
    End Sub

    ''' <summary>
    ''' Builds a SELECT description for mp_pedido.codigo where mp_pedido.original_id equals the
    ''' given text, and runs it through select_tabelas_padrao_unica. Returns the codigo of the first
    ''' row, or an empty string when there are no rows or when any error occurs, because the Catch
    ''' discards exceptions.
    ''' </summary>
    Public Function retorna_numero_pedido_marketplace(wc_originalid As String) As String
        Dim retorno As String = ""

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, tbJoin, tbWhere, tbOrder, tbGroup)
        tabelas_SELECT_inserirtabela(tabelas, "mp_pedido", "mp_pedido", 0)
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "mp_pedido.codigo")
        tabelas_SELECT_inserirwhere(tbWhere, "mp_pedido", "mp_pedido.original_id", "String", 0, Today, wc_originalid, 0, False, "=")

        Dim aux As New DataTable("aux")
        Try
            If wc_tipoacesso = "D" Then
                aux = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim objNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                objNV = criar_obj_web(0)
                aux = objNV.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If

            If Not tb_Vazia(aux) Then
                If aux.Rows.Count <> 0 Then retorno = aux.Rows(0)("codigo")
            End If
        Catch ex As Exception
        End Try

        Return retorno
    End Function

End Class
