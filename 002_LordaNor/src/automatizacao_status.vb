' Drives a marketplace order automatically through its status pipeline and validates order data
' for the first step. automatizar_pedidos_markeplace loops over the order: it re-reads the current
' status, runs the routine for that status (data validation, fulfillment or routing, confirmation,
' NF-e emission, NF integration), and stops when a routine fails, the status stops changing, or no
' routine matches. For status 1, mp_validardados builds a multi-table SELECT description and
' fetches it through the local or the SOAP web service, chosen by wc_tipoacesso. It then checks
' the customer, address, field lengths and price divergence, and hands the IBGE city code to
' mp_validardados_ibgestatus, which asks the service to advance the status. Failures are recorded
' through mp_ocorrencia_erro. The routines share the global stMarketPlace, wc_tipoacesso,
' wn_wregcliente and stUsuario values.
Partial Module automatizacao_status

    ''' <summary>
    ''' Returns False only when the advanced marketplace flag is off or the parameters table has no
    ''' columns; otherwise it returns True even if a step failed midway, so callers cannot tell how
    ''' far the order got. wl_fulfillment selects the branch taken at status 2, and wc_tipofatura is
    ''' passed through to NF-e emission.
    ''' </summary>
    Public Function automatizar_pedidos_markeplace(ByVal wn_codigopedido As Integer, ByVal wl_fulfillment As Boolean, ByVal wc_tipofatura As String) As Boolean
        Dim lc_processo As Boolean

        If stMarketPlace.marketplaceavancado = False Then
            Return False
        End If

        Dim ldt_parametros As New DataTable
        ldt_parametros = carregar_mp_parametros()

        ' A parameters table without columns is treated as a failed load. Later reads of Rows(0)
        ' at status 2 assume the table also has at least one row.
        If ldt_parametros.Columns.Count = 0 Then
            Return False
        End If

        lc_processo = True

        Dim wn_codstatus As Integer = 0
        ' Starts at 0, and status 0 already ends the loop, so the stall check can never match on
        ' the first pass.
        Dim wn_ultimastatus As Integer = 0
        Dim ldt_dadosNFE As New DataTable
        Dim ldt_dadosPedido As New DataTable

        ' The wait indicator is closed after the loop; every Exit Do jumps to the statement after
        ' Loop, so all normal exits reach fechar_aguardando.
        Call exibir_aguardando()

        Do While True

            ' The status is reloaded on every pass because each step changes it on the server
            ' side; Rows(0) assumes the order row exists.
            ldt_dadosPedido = carregar_mp_status_atual_pedido(wn_codigopedido)
            wn_codstatus = ldt_dadosPedido.Rows(0).Item("cod_status")

            If wn_codstatus = 0 Then
                Exit Do
            End If

            ' Orders flagged nao_automatizar leave the pipeline untouched from this point on.
            If ldt_dadosPedido.Rows(0).Item("nao_automatizar") = True Then
                Exit Do
            End If

            ' Stall guard: if a step reported success but the reloaded status is unchanged,
            ' running the same step again could loop forever. For example, status 2 succeeds, the
            ' reload still shows 2, and the loop exits.
            If wn_codstatus = wn_ultimastatus Then
                Exit Do
            End If

            ' Copied into the shared stMarketPlace before the step runs, so whatever the step
            ' reads there reflects the current order.
            stMarketPlace.enviararquivoxml = ldt_dadosPedido.Rows(0).Item("enviararquivoxml")

            ' Each successful case records the status as handled so the stall guard can detect no
            ' progress; any failure ends the loop and leaves the order at its current status.
            Select Case wn_codstatus

                Case 1 'PEDIDO SEM TRATAMENTO - 1
                    lc_processo = mp_validardados(wn_codigopedido)

                    If lc_processo = False Then
                        Exit Do
                    Else
                        wn_ultimastatus = wn_codstatus
                    End If

                ' Fulfillment orders go to MP_AutoProcessoFulfillment only if auto_fulfillment is
                ' on. Other orders are routed only if auto_direcionapedido is on. When the
                ' relevant switch is off, the loop ends and the order stays at status 2 for manual
                ' handling.
                Case 2 'AGUARDANDO PROCESSAMENTO - 2

                    If wl_fulfillment = True Then

                        If ldt_parametros.Rows(0).Item("auto_fulfillment") = True Then
                            lc_processo = MP_AutoProcessoFulfillment(wn_codigopedido)
                        Else
                            Exit Do
                        End If

                        If lc_processo = False Then
                            Exit Do
                        Else
                            wn_ultimastatus = wn_codstatus
                        End If

                    Else

                        If ldt_parametros.Rows(0).Item("auto_direcionapedido") = True Then
                            ' Called with False here and with True for statuses 10 and 11.
                            lc_processo = mp_direcionar_pedido(wn_codigopedido, False)
                        Else
                            Exit Do
                        End If

                        If lc_processo = False Then
                            Exit Do
                        Else
                            wn_ultimastatus = wn_codstatus
                        End If

                    End If

                Case 4 'FULFILLMENT - CONFIRMAÇÃO
                    lc_processo = mp_auto_confirma_atendimento(wn_codigopedido)

                    If lc_processo = False Then
                        Exit Do
                    Else
                        wn_ultimastatus = wn_codstatus
                    End If


                Case 10, 11 'DIRECIONADO - 11 TROCA DIRECIONAMENTO - 10

                    lc_processo = mp_direcionar_pedido(wn_codigopedido, True)

                    If lc_processo = False Then
                        Exit Do
                    Else
                        wn_ultimastatus = wn_codstatus
                    End If

                Case 6, 9 'EMISSÃO NFE - 6,9
                    ldt_dadosNFE.Rows.Clear()
                    ldt_dadosNFE.Columns.Clear()
                    ' Emission returns a table whose first row carries the success flag in column
                    ' vf.
                    ldt_dadosNFE = MP_AutoEmissaoNFE(wn_codigopedido, wc_tipofatura, False)

                    ' Reset first, so a table with no columns or no rows counts as a failed
                    ' emission.
                    lc_processo = False

                    If ldt_dadosNFE.Columns.Count <> 0 Then
                        If ldt_dadosNFE.Rows.Count <> 0 Then
                            lc_processo = ldt_dadosNFE.Rows(0).Item("vf")
                        End If
                    End If

                    If lc_processo = False Then
                        Exit Do
                    Else
                        wn_ultimastatus = wn_codstatus
                    End If

                Case 12 'PRONTO PARA POSTAGEM
                    lc_processo = MP_Auto_IntegraNF(wn_codigopedido)
                    If lc_processo = False Then
                        Exit Do
                    Else
                        wn_ultimastatus = wn_codstatus
                    End If

                ' Any status code not listed above, such as 3, 5, 7, 8 or above 12, stops
                ' automation.
                Case Else
                    Exit Do

            End Select

        Loop

        Call fechar_aguardando()

        ' Reached after every loop exit, whatever the last step's result was.
        Return True

    End Function

    ''' <summary>
    ''' Returns True only when every check passes and the server-side status change succeeds. Each
    ''' check runs only while lc_processo is still True, so lc_msg holds the message of the first
    ''' failure. On failure, the message is recorded as an occurrence only if the channel's
    ''' auto_confirmadados flag was read as True.
    ''' </summary>
    Function mp_validardados(ByVal wn_codpedido As Integer) As Boolean

        Dim lc_processo As Boolean = True
        Dim lc_msg As String = ""
        Dim wn_codigoibge As Integer = 0
        ' Boolean despite its prefix. It stays False if the load fails before the channel lookup,
        ' which suppresses the error log at the end.
        Dim wn_autoconfirmadados As Boolean = False

        Dim ds As New DataSet
        Dim dt_tabelas As New DataTable("tabelas")
        Dim dt_campos As New DataTable("campos")
        Dim dt_join As New DataTable("join")
        Dim dt_where As New DataTable("where")
        Dim dt_order As New DataTable("order")
        Dim dt_group As New DataTable("group")

        ' The six named tables describe a SELECT (tables, columns, joins, filters, ordering,
        ' grouping). tabelas_SELECT_criar prepares them, the inserts below fill them, and
        ' select_tabelas_padrao receives them.
        Call tabelas_SELECT_criar(dt_tabelas, dt_campos, dt_join, dt_where, dt_order, dt_group)

        Call tabelas_SELECT_inserirtabela(dt_tabelas, "mp_pedido", "mp_pedido", 0)
        Call tabelas_SELECT_inserircampos(dt_campos, "mp_pedido", "*")
        Call tabelas_SELECT_inserirwhere(dt_where, "mp_pedido", "mp_pedido.codigo", "Int", wn_codpedido, Today, "", 0, False, "=")

        Call tabelas_SELECT_inserirtabela(dt_tabelas, "mp_pedidoitem", "mp_pedidoitem", 0)
        ' A constant zero column gives each item row a divergencia slot, which the price loop
        ' below overwrites with the computed percentage.
        Call tabelas_SELECT_inserircampos(dt_campos, "mp_pedidoitem", "cast(0 as decimal) as divergencia")
        ' Aliased so the price actually sold can be told apart from the catalog preco and precoesp
        ' joined in from mp_modelo_cor.
        Call tabelas_SELECT_inserircampos(dt_campos, "mp_pedidoitem", "mp_pedidoitem.preco as precovendido")
        Call tabelas_SELECT_inserircampos(dt_campos, "mp_pedidoitem", "mp_modelo_cor.preco")
        Call tabelas_SELECT_inserircampos(dt_campos, "mp_pedidoitem", "mp_modelo_cor.precoesp")
        Call tabelas_SELECT_inserirjoin(dt_join, "mp_pedidoitem", "inner join produto on mp_pedidoitem.cod_produto=produto.codigo")
        Call tabelas_SELECT_inserirjoin(dt_join, "mp_pedidoitem", "inner join mp_modelo_cor on produto.cod_modelocor=mp_modelo_cor.cod_modelocor")
        Call tabelas_SELECT_inserirwhere(dt_where, "mp_pedidoitem", "mp_pedidoitem.cod_pedido", "Int", wn_codpedido, Today, "", 0, False, "=")

        ' mp_parametros and mp_canal get no where filter, so all their rows come back. Only the
        ' first parameters row is used, and the channel is found by matching codigo.
        Call tabelas_SELECT_inserirtabela(dt_tabelas, "mp_parametros", "mp_parametros", 0)
        Call tabelas_SELECT_inserircampos(dt_campos, "mp_parametros", "percentualdivergencia")

        Call tabelas_SELECT_inserirtabela(dt_tabelas, "mp_canal", "mp_canal", 0)
        Call tabelas_SELECT_inserircampos(dt_campos, "mp_canal", "codigo")
        Call tabelas_SELECT_inserircampos(dt_campos, "mp_canal", "auto_confirmadados")

        Try
            ' Access type "D" calls the local service object directly; any other value builds a
            ' SOAP client through criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, dt_tabelas, dt_campos, dt_where, dt_join, dt_order, dt_group)
            Else

                Dim ows As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ows = criar_obj_web(0)
                ds = ows.select_tabelas_padrao(wn_wregcliente, dt_tabelas, dt_campos, dt_where, dt_join, dt_order, dt_group)

            End If

            If ds.Tables.Count = 0 Then
                lc_msg = "Não foi possível carregar pedido."
                lc_processo = False
            End If

            If lc_processo = True Then
                If ds.Tables("mp_pedido").Rows.Count = 0 Then
                    lc_msg = "Pedido não encontrado."
                    lc_processo = False
                End If
            End If

            If lc_processo = True Then
                If ds.Tables("mp_pedidoitem").Rows.Count = 0 Then
                    lc_msg = "Pedido sem itens."
                    lc_processo = False
                End If
            End If

            If lc_processo = True Then

                ' Looks up the mp_canal row whose codigo equals the order's cod_canal and reads
                ' its auto_confirmadados flag; channels without the flag fail validation here.
                wn_autoconfirmadados = find_dataset_boolean(ds.Tables("mp_canal"), "codigo", "auto_confirmadados", ds.Tables("mp_pedido").Rows(0).Item("cod_canal"))

                If wn_autoconfirmadados = False Then
                    lc_msg = "Status inválido para o processo."
                    lc_processo = False
                End If

            End If

            If lc_processo = True Then
                With ds.Tables("mp_pedido").Rows(0)
                    ' Only orders still at status 1 may be validated; the trimmed value is
                    ' compared to the number 1 through VB's implicit conversion.
                    If Trim(.Item("cod_status")) <> 1 Then
                        lc_msg = "Status inválido para o processo."
                        lc_processo = False
                    End If
                End With
            End If

            If lc_processo = True Then
                With ds.Tables("mp_pedido").Rows(0)
                    ' Customer and address checks run only when cod_contafull is null; orders with
                    ' a value skip all of them and later use IBGE code 0.
                    If IsDBNull(.Item("cod_contafull")) = True Then
                        If lc_processo = True Then
                            If Trim(.Item("fnome")) = "" Then
                                lc_msg = "Nome do cliente não informado."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            If Trim(.Item("fcpf")) = "" Then
                                lc_msg = "CPF não informado."
                                lc_processo = False
                            End If
                        End If

                        ' An empty cnpj means a person, so the CPF is validated; otherwise the
                        ' buyer is a company, and both a valid CNPJ and a non-empty IE are
                        ' required.
                        If lc_processo = True Then
                            If Trim(.Item("cnpj")) = "" Then
                                If Valida_CPF(.Item("fcpf")) = False Then
                                    lc_msg = "CPF inválido."
                                    lc_processo = False
                                End If
                            Else
                                If Valida_CNPJ(.Item("cnpj")) = False Then
                                    lc_msg = "CNPJ inválido."
                                    lc_processo = False
                                End If

                                If lc_processo = True Then
                                    If Trim(.Item("ie")) = "" Then
                                        lc_msg = "IE inválida."
                                        lc_processo = False
                                    End If
                                End If

                            End If
                        End If

                        If lc_processo = True Then
                            ' The CEP must be exactly nine characters, which matches the
                            ' hyphenated pattern 00000-000; an unformatted eight-digit CEP fails
                            ' here.
                            If Len(.Item("fcep")) <> 9 Then
                                lc_msg = "CEP de faturamento em formato inválido."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            ' These emptiness checks do not trim, so a value made only of spaces
                            ' passes them; the length checks below do trim.
                            If .Item("fendereco") = "" Then
                                lc_msg = "Endereço faturamento inválido."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            If .Item("fnumero") = "" Then
                                lc_msg = "Número do endereço faturamento inválido."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            If .Item("fbairro") = "" Then
                                lc_msg = "Bairro faturamento inválido."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            If .Item("fcidade") = "" Then
                                lc_msg = "Cidade faturamento inválido."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            If .Item("festado") = "" Then
                                lc_msg = "Estado faturamento inválido."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            If .Item("enome") = "" Then
                                lc_msg = "Nome para envio inválido."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            If Len(.Item("ecep")) <> 9 Then
                                lc_msg = "CEP de envio em formato inválido."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            If .Item("eendereco") = "" Then
                                lc_msg = "Endereço envio inválido."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            If .Item("enumero") = "" Then
                                lc_msg = "Número do endereço envio inválido."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            If .Item("ebairro") = "" Then
                                lc_msg = "Bairro envio inválido."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            If .Item("ecidade") = "" Then
                                lc_msg = "Cidade envio inválido."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            If .Item("eestado") = "" Then
                                lc_msg = "Estado envio inválido."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            ' Length limits: name 60, address 60, number 10, complement 150,
                            ' district 60, city 40. A limit is inclusive, so a 60-character name
                            ' passes and 61 fails.
                            If verifica_limite(Trim(.Item("fnome")), 60) = False Then
                                lc_msg = "Nome do cliente excede tamanho."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            If verifica_limite(Trim(.Item("fnome")), 60) = False Then
                                lc_msg = "Nome do cliente excede tamanho."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            If verifica_limite(Trim(.Item("fendereco")), 60) = False Then
                                lc_msg = "Endereço do cliente excede tamanho."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            If verifica_limite(Trim(.Item("fnumero")), 10) = False Then
                                lc_msg = "Número do endereço excede tamanho."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            If verifica_limite(Trim(.Item("fcomplemento")), 150) = False Then
                                lc_msg = "Complemento do endereço excede tamanho."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            If verifica_limite(Trim(.Item("fbairro")), 60) = False Then
                                lc_msg = "Bairro excede tamanho."
                                lc_processo = False
                            End If
                        End If

                        If lc_processo = True Then
                            If verifica_limite(Trim(.Item("fcidade")), 40) = False Then
                                lc_msg = "Cidade excede tamanho."
                                lc_processo = False
                            End If
                        End If

                    End If
                End With
            End If

            If lc_processo = True Then

                ' The allowed divergence, in percent, comes from the first parameters row.
                Dim wn_percentuaismargem As Single = ds.Tables("mp_parametros").Rows(0).Item("percentualdivergencia")
                Dim rfPrecoVenda As Single = 0
                Dim rfPercentual As Single = 0

                ' For each item, the reference price is the lower of preco and precoesp. If the
                ' sold price is below it, the discount is (1 − sold/reference) × 100, rounded to 2
                ' places. For example, preco 100, precoesp 80 and sold 72 give reference 80, 72/80
                ' = 0.9, and 10%, which fails a margin of 5.
                For n As Integer = 0 To ds.Tables("mp_pedidoitem").Rows.Count - 1
                    With ds.Tables("mp_pedidoitem").Rows(n)

                        If .Item("preco") < .Item("precoesp") Then
                            rfPrecoVenda = .Item("preco")
                        Else
                            rfPrecoVenda = .Item("precoesp")
                        End If

                        If .Item("precovendido") < rfPrecoVenda Then
                            ' A zero or negative reference price is treated as a full 100%
                            ' divergence, which also avoids dividing by zero.
                            If rfPrecoVenda <= 0 Then
                                rfPercentual = 100
                            Else
                                rfPercentual = .Item("precovendido") / rfPrecoVenda
                                rfPercentual = 1 - rfPercentual
                                rfPercentual = rfPercentual * 100
                                rfPercentual = Math.Round(rfPercentual, 2)
                            End If
                        End If

                        .Item("divergencia") = rfPercentual

                        ' The loop keeps going after a failing item, so every item's divergencia
                        ' is still written; the message is the same for all items.
                        If rfPercentual > wn_percentuaismargem Then
                            lc_msg = "Divergência preço Pedido e preço Marketplace."
                            lc_processo = False
                        End If

                    End With
                Next

            End If


            If lc_processo = True Then
                With ds.Tables("mp_pedido").Rows(0)
                    If IsDBNull(.Item("cod_contafull")) = True Then
                        ' The billing CEP is resolved to a city through popular_tabela_cep, and
                        ' the first row's cidadeibge becomes the IBGE code sent with the status
                        ' change.
                        Dim wc_cep As String = .Item("fcep")
                        If Len(Trim(wc_cep)) = 9 Then
                            Dim lds_cep As New dsFornecedor.completa_cepDataTable
                            Call popular_tabela_cep(wc_cep, 1, lds_cep)

                            If lds_cep.Rows.Count = 0 Then
                                lc_msg = "CEP não encontrado."
                                lc_processo = False
                            Else
                                wn_codigoibge = lds_cep.Rows(0).Item("cidadeibge")
                            End If
                        Else
                            lc_msg = "CEP inválido."
                            lc_processo = False
                        End If
                    Else
                        wn_codigoibge = 0
                    End If
                End With
            End If

        Catch ex As Exception
            ' Any exception in loading or checking, including a missing table or column, becomes
            ' the failure message.
            lc_msg = ex.Message
            lc_processo = False
        End Try

        If lc_processo = True Then

            ' The status change happens only after validation passes; if it fails, it records its
            ' own occurrence and this function returns False.
            If mp_validardados_ibgestatus(wn_codpedido, ds.Tables("mp_pedido").Rows(0).Item("cod_status"), wn_codigoibge) = False Then
                lc_processo = False
            End If

        Else
            If wn_autoconfirmadados = True Then
                ' The occurrence is tagged with the status read from the loaded order row.
                Call mp_ocorrencia_erro(wn_codpedido, ds.Tables("mp_pedido").Rows(0).Item("cod_status"), lc_msg)
            End If
        End If

        Return lc_processo

    End Function

    ''' <summary>
    ''' Asks the service, local or SOAP by wc_tipoacesso, to store the IBGE code and change the
    ''' order status. It passes the current user's code, the fixed values 1 and 2, and the
    ''' observation text. It returns False and records an occurrence when the call throws or the
    ''' reply's first row has vf False.
    ''' </summary>
    Function mp_validardados_ibgestatus(ByVal wn_codigopedido As Integer, ByVal wn_codstatus As Integer, ByVal wn_codigoibge As Integer) As Boolean

        Dim lc_processo As Boolean = True
        Dim wn_tabela As New DataTable
        Dim lc_obs As String = "PROCESSO AUTOMÁTICO"

        If wc_tipoacesso = "D" Then
            Try
                wn_tabela = WebServiceLocal.mp_validardados_ibgestatus_web(wn_wregcliente, wn_codigopedido, wn_codigoibge, stUsuario.codigo, 1, 2, lc_obs)
            Catch ex As Exception
                ' The exception detail is dropped; only the generic status-change message is
                ' logged below.
                lc_processo = False
            Finally

            End Try
        Else
            Try
                Dim ows As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ows = criar_obj_web(0)
                wn_tabela = ows.mp_validardados_ibgestatus_web(wn_wregcliente, wn_codigopedido, wn_codigoibge, stUsuario.codigo, 1, 2, lc_obs)
            Catch ex As Exception
                lc_processo = False
            Finally

            End Try
        End If

        If lc_processo = False Then
            Call mp_ocorrencia_erro(wn_codigopedido, wn_codstatus, "ERRO NA TROCA DE STATUS")
            Return False
        End If

        ' Expects the reply to have at least one row with vf and mensagem columns; the service's
        ' own message is logged on refusal.
        If wn_tabela.Rows(0).Item("vf") = False Then
            Call mp_ocorrencia_erro(wn_codigopedido, wn_codstatus, wn_tabela.Rows(0).Item("mensagem"))
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' True when the text's length is within the limit, inclusive; an empty string has length 0 and
    ''' always passes a non-negative limit.
    ''' </summary>
    Public Function verifica_limite(ByVal wc_texto As String, ByVal wn_limite As Integer) As Boolean
        If Len(wc_texto) > wn_limite Then
            Return False
        Else
            Return True
        End If
    End Function

End Module
