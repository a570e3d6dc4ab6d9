''' <summary>
''' Runs a credit pre-analysis for the customer whose CPF is held in stCliente. On load, the form
''' fetches the parameter, score-band, plan and store tables into dsTabelas, and every later method
''' reads from that DataSet. cmdAnalise_Click checks the name and birth date, queries the bureau
''' first for restrictions and then for a score, maps the score to two credit limits, saves the
''' customer and then an analysis record, and lists the installment plans. The shared stCrediario
''' structure carries the query results and limits from one step to the next. Plans with a down
''' payment go into DsCrediario.cred_planosc and the rest into cred_planoss; calcular_parcelamento
''' prices each row and consiste_valores_maximos_minimos enables or disables it against the
''' configured bounds.
''' </summary>
Public Class frmCredPreAnaliseBoaVista

    ''' <summary>
    ''' Filled by carregar_dataset with the tables cred_parametros, cred_faixascore, cred_planos and
    ''' loja. gravar_cliente and gravar_nova_analise declare locals with the same name, so inside
    ''' those two methods the name means their own DataTable, not this field.
    ''' </summary>
    Dim dsTabelas As New DataSet
    ''' <summary>
    ''' Store code written into both the customer record and the analysis record; it is set once, on
    ''' load.
    ''' </summary>
    Dim wn_lojaanalise As Integer

    ''' <summary>
    ''' Resets the inputs and the plan grids, then closes the form if the tables cannot be loaded or
    ''' if the store is not flagged for the bureau integration.
    ''' </summary>
    Private Sub frmCredPreAnaliseBoaVista_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        txtNome.Text = ""
        ' The CPF comes from the current customer context; the name and birth date must be typed
        ' in by the user.
        txtCPF.Text = stCliente.cpf
        dtNascimento.EditValue = DBNull.Value

        ' Clearing both plan tables keeps rows from an earlier use of the shared DsCrediario out
        ' of the grids.
        DsCrediario.cred_planosc.Rows.Clear()
        DsCrediario.cred_planoss.Rows.Clear()

        cmdAnalise.Enabled = True

        lblLimiteTotalC.Text = ""
        lblLimiteTotalS.Text = ""

        ' Every later check reads dsTabelas, so the form is disposed right away if loading fails.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Reads the first row of the loja table; the same row also provides the bureau login
        ' fields used by both queries.
        If dsTabelas.Tables("loja").Rows(0)("boavistaintegrado") = False Then
            mensagem("Atenção!", "Sistema não integrado com Boa Vista/ACSP.")
            Me.Dispose()
            Exit Sub
        End If

        ' A user bound to a store (code other than 0) analyses for that store; a user with code 0
        ' falls back to the codigo of the first loaded loja row.
        If stUsuario.cod_loja <> 0 Then
            wn_lojaanalise = stUsuario.cod_loja
        Else
            wn_lojaanalise = dsTabelas.Tables("loja").Rows(0)("codigo")
        End If

    End Sub

    ''' <summary>
    ''' Sends one batched select request for four tables and stores the returned DataSet in
    ''' dsTabelas. It returns False, after showing an error, when the call throws or when no tables
    ''' come back.
    ''' </summary>
    Function carregar_dataset() As Boolean

        Dim dsApoio As New dsApoio.TabelasSelectDataTable

        inserir_pedido_select(dsApoio, "cred_parametros", "cred_parametros", "*", "", 0, "", 0, "", "", "")
        inserir_pedido_select(dsApoio, "cred_faixascore", "cred_faixascore", "*", "", 0, "", 0, "", "", "")
        ' The cred_planos request is the only one that passes a filter column, codstatus with
        ' value 1, plus the extra column name qtdparcelas.
        inserir_pedido_select(dsApoio, "cred_planos", "cred_planos", "*", "codstatus", 1, "", 0, "qtdparcelas", "", "")
        ' Only these columns of loja are requested, so the code can rely only on codigo, fantasia,
        ' the integration flag and the two login fields.
        inserir_pedido_select(dsApoio, "loja", "loja", "codigo,fantasia,boavistaintegrado,boavistausuario,boavistasenha", "", 0, "", 0, "", "", "")

        ' Clears the old tables first, so a failed call cannot leave stale data looking loaded.
        dsTabelas.Tables.Clear()

        Try

            exibir_aguardando()

            ' Access type "D" calls the service object in-process; any other value goes through
            ' the SOAP client built by criar_obj_web(0). The same split is repeated in each server
            ' call in this form.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, dsApoio)
            Else
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)

                dsTabelas = web.carrega_lista_tabelas(wn_wregcliente, dsApoio)

            End If

            fechar_aguardando()

            ' A call that returns normally but carries no tables still counts as a failure.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Validates the input, applies the minimum-age rule, runs the bureau queries after the user
    ''' confirms, and persists the results. Nothing is saved unless the queries succeed.
    ''' </summary>
    Private Sub cmdAnalise_Click(sender As Object, e As EventArgs) Handles cmdAnalise.Click

        Dim wn_idade As Integer
        Dim wl_consultou As Boolean

        txtNome.Text = Trim(txtNome.Text)

        ' The birth date is checked before the name, so when both are missing the focus goes to
        ' the date field.
        If dtNascimento.EditValue Is Nothing OrElse IsDBNull(dtNascimento.EditValue) Then
            mensagem("Atenção!", "Informe a data de nascimento.")
            dtNascimento.Focus()
            Exit Sub
        End If

        If txtNome.Text = "" Then
            mensagem("Atenção!", "Informe o nome do cliente.")
            txtNome.Focus()
            Exit Sub
        End If

        wn_idade = calcula_idade(dtNascimento.DateTime)

        ' The minimum age applies only when fidade is True. For example, with vidade 18, an age of
        ' 17 is rejected before any query runs, while 18 passes.
        With dsTabelas.Tables("cred_parametros").Rows(0)

            If .Item("fidade") = True Then
                If wn_idade < .Item("vidade") Then
                    mensagem("Atenção!", "Idade não permitida para contratar crediário.")
                    dtNascimento.Focus()
                    Exit Sub
                End If
            End If

        End With

        ' Zeroes the shared results, so a cancelled or failed query cannot leave limits from an
        ' earlier analysis; origemanalise 1 marks a record that did not come from an online query.
        stCrediario.pegarestricao = 0
        stCrediario.pegascore = 0
        stCrediario.acsp_restricao = ""
        stCrediario.acsp_score = ""
        stCrediario.limitec = 0
        stCrediario.limites = 0
        stCrediario.origemanalise = 1

        wl_consultou = False

        ' If the user declines, the method exits before the button is disabled, so the analysis
        ' can be started again.
        If confirma("Atenção!", "Confirma consulta na Base de Dados Boa Vista/ACSP ?") = False Then
            Exit Sub
        End If

        If consultar_boa_vista_online() = True Then

            ' Limits come from the score only for an unrestricted customer; a restricted one keeps
            ' limits of 0, so the limit labels stay blank and no plans are listed.
            If stCrediario.pegarestricao = 0 Then
                determinar_limites(1, stCrediario.pegascore, 0)
            End If

            ' Origin 2 is stored in the analysis record to mark a completed online query.
            stCrediario.origemanalise = 2

            wl_consultou = True

        End If

        If wl_consultou = True Then
            ' The customer must be inserted first, because gravar_nova_analise uses the code that
            ' gravar_cliente stores in stCliente.codigo.
            If gravar_cliente() = True Then
                gravar_nova_analise()
            End If
        End If

        ' Runs after any confirmed attempt, even a failed one, so each opening of the form allows
        ' one query.
        cmdAnalise.Enabled = False

    End Sub

    ''' <summary>
    ''' Inserts a new clients row through the generic table/field update service and stores the
    ''' generated codigo in stCliente.codigo. It returns False when the call throws or when the
    ''' service reports failure.
    ''' </summary>
    Function gravar_cliente() As Boolean

        ' These locals hide the form's dsTabelas, so inside this method that name means the
        ' request's table list.
        Dim dsTabelas As New DataTable("tabelas")
        Dim dsCampos As New DataTable("campos")

        tabelas_IUD_criar(dsTabelas, dsCampos)
        tabelas_IUD_inserirtabela(dsTabelas, "insert", "clientes", "", 0)

        tabelas_IUD_inserircampo(dsCampos, "clientes", "nome", "String", 0, Date.Today, txtNome.Text, 0, False)
        ' codpessoa is always sent as 1, and cod_lojacadastro uses the store chosen on load.
        tabelas_IUD_inserircampo(dsCampos, "clientes", "codpessoa", "Int", 1, Date.Today, "", 0, False)
        tabelas_IUD_inserircampo(dsCampos, "clientes", "cpf", "String", 0, Date.Today, txtCPF.Text, 0, False)
        tabelas_IUD_inserircampo(dsCampos, "clientes", "nascimento", "Date", 0, dtNascimento.DateTime, "", 0, False)
        tabelas_IUD_inserircampo(dsCampos, "clientes", "datacadastro", "Date", 0, Date.Today, "", 0, False)
        tabelas_IUD_inserircampo(dsCampos, "clientes", "cod_lojacadastro", "Int", wn_lojaanalise, Date.Today, "", 0, False)

        Dim wl_continua As Boolean = True
        Dim dsRetorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dsRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dsTabelas, dsCampos, "clientes", "codigo", 0)
            Catch ex As Exception
                wl_continua = False
                ' Unlike the bureau calls, this path shows only the error text, with no "could not
                ' connect" message.
                erro_comum(Err.Description)
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                dsRetorno = web.atualizar_tabelas_padrao(wn_wregcliente, dsTabelas, dsCampos, "clientes", "codigo", 0)
            Catch ex As Exception
                wl_continua = False
                erro_comum(Err.Description)
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_continua = False Then
            Return False
        End If

        ' When the first returned row's vf column is False, its mensagem is shown as the error;
        ' otherwise the same row carries the new codigo.
        If dsRetorno.Rows(0)("vf") = False Then
            erro_comum(dsRetorno.Rows(0)("mensagem"))
            Return False
        End If

        stCliente.codigo = dsRetorno.Rows(0)("codigo")

        Return True

    End Function

    ''' <summary>
    ''' Runs the restriction query and then, only for an unrestricted customer, the score query. It
    ''' returns False if either call fails.
    ''' </summary>
    Function consultar_boa_vista_online() As Boolean

        ' The restriction flag starts at 1, so if the restriction call fails the customer is
        ' treated as restricted and the score call is skipped.
        stCrediario.pegarestricao = 1
        stCrediario.pegascore = 0
        stCrediario.acsp_restricao = ""
        stCrediario.acsp_score = ""
        stCrediario.limitec = 0
        stCrediario.limites = 0

        If consultar_boa_vista_restricao() = False Then
            Return False
        End If

        If stCrediario.pegarestricao = 0 Then
            If consultar_boa_vista_score() = False Then
                Return False
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' Sends the CPF with the store's login fields to the restriction query, decides the
    ''' restriction flag from the reply, and keeps the raw reply text in stCrediario.acsp_restricao.
    ''' </summary>
    Function consultar_boa_vista_restricao() As Boolean
        Dim wl_continua As Boolean = True
        Dim dsRetorno As New DataTable

        Dim wc_cpf As String = txtCPF.Text
        Dim wc_boavistausuario As String = dsTabelas.Tables("loja").Rows(0)("boavistausuario")
        Dim wc_boavistasenha As String = dsTabelas.Tables("loja").Rows(0)("boavistasenha")
        Dim wc_retorno As String

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dsRetorno = WebServiceLocal.BoaVistaConsultaRestricao(wc_cpf, wc_boavistausuario, wc_boavistasenha)
            Catch ex As Exception
                wl_continua = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                dsRetorno = web.BoaVistaConsultaRestricao(wc_cpf, wc_boavistausuario, wc_boavistasenha)
            Catch ex As Exception
                wl_continua = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' Any exception during the call ends up here as a generic connection message; the
        ' exception text itself is not shown.
        If wl_continua = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        If dsRetorno.Rows(0)("vf") = False Then
            erro_comum(dsRetorno.Rows(0)("mensagem"))
            Return False
        End If

        ' Only a result of "S" sets the restriction flag; any other value clears it to 0, which
        ' lets the score query run.
        wc_retorno = valida_retorno_boavista_restricao(dsRetorno.Rows(0)("mensagem"))

        If wc_retorno = "S" Then
            mensagem("Atenção!", "Cliente com restrição..")
            stCrediario.pegarestricao = 1
        Else
            stCrediario.pegarestricao = 0
        End If

        stCrediario.acsp_restricao = dsRetorno.Rows(0)("mensagem")

        Return True

    End Function

    ''' <summary>
    ''' Sends the same CPF and login fields to the score query, then stores the parsed score in
    ''' pegascore and the raw reply in acsp_score.
    ''' </summary>
    Function consultar_boa_vista_score() As Boolean
        Dim wl_continua As Boolean = True
        Dim dsRetorno As New DataTable

        Dim wc_cpf As String = txtCPF.Text
        Dim wc_boavistausuario As String = dsTabelas.Tables("loja").Rows(0)("boavistausuario")
        Dim wc_boavistasenha As String = dsTabelas.Tables("loja").Rows(0)("boavistasenha")

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dsRetorno = WebServiceLocal.BoaVistaConsultaScore(wc_cpf, wc_boavistausuario, wc_boavistasenha)
            Catch ex As Exception
                wl_continua = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                dsRetorno = web.BoaVistaConsultaScore(wc_cpf, wc_boavistausuario, wc_boavistasenha)
            Catch ex As Exception
                wl_continua = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_continua = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        If dsRetorno.Rows(0)("vf") = False Then
            erro_comum(dsRetorno.Rows(0)("mensagem"))
            Return False
        End If

        stCrediario.pegascore = valida_retorno_boavista_score(dsRetorno.Rows(0)("mensagem"))
        stCrediario.acsp_score = dsRetorno.Rows(0)("mensagem")

        Return True

    End Function

    ''' <summary>
    ''' Only consulta type 1 (score bands) is handled; any other type leaves the limits and labels
    ''' unchanged. It always returns True.
    ''' </summary>
    Function determinar_limites(wn_tipoconsulta As Integer, wn_score As Integer, wn_renda As Single) As Boolean

        Dim wn_indice As Integer
        Dim wn_jurosmensal As Single = 0

        Select Case wn_tipoconsulta
            Case 1
                ' The first band whose inclusive range holds the score wins. For example, with a
                ' score of 650 and a band from 601 to 700, the limits are that band's l1com and
                ' l1sem. If no band matches, both limits stay at 0.
                For wn_indice = 0 To dsTabelas.Tables("cred_faixascore").Rows.Count - 1
                    With dsTabelas.Tables("cred_faixascore").Rows(wn_indice)
                        If wn_score >= .Item("inicio") And wn_score <= .Item("final") Then
                            stCrediario.limitec = .Item("l1com")
                            stCrediario.limites = .Item("l1sem")
                            Exit For
                        End If
                    End With
                Next
                ' The labels are refreshed even when no band matched, so they then show R$ 0,00.
                lblLimiteTotalC.Text = "R$ " & Format(stCrediario.limitec, "n2")
                lblLimiteTotalS.Text = "R$ " & Format(stCrediario.limites, "n2")
        End Select

        Return True

    End Function

    ''' <summary>
    ''' Inserts the cred_analise row with the customer, store, user, origin, flags, raw bureau
    ''' replies and both limits. Only after that insert succeeds does it build and price the plan
    ''' grids.
    ''' </summary>
    Function gravar_nova_analise() As Boolean

        Dim wl_continua As Boolean = True
        Dim dsRetorno As New DataTable

        ' The raw reply texts are passed through caracteres_validos_string before they are stored.
        stCrediario.acsp_restricao = caracteres_validos_string(stCrediario.acsp_restricao)
        stCrediario.acsp_score = caracteres_validos_string(stCrediario.acsp_score)

        ' These locals hide the form's dsTabelas, as in gravar_cliente.
        Dim dsTabelas As New DataTable("tabelas")
        Dim dsCampos As New DataTable("campos")

        tabelas_IUD_criar(dsTabelas, dsCampos)
        tabelas_IUD_inserirtabela(dsTabelas, "insert", "cred_analise", "", 0)

        tabelas_IUD_inserircampo(dsCampos, "cred_analise", "data", "Date", 0, Date.Today, "", 0, False)
        tabelas_IUD_inserircampo(dsCampos, "cred_analise", "codcli", "Int", stCliente.codigo, Date.Today, "", 0, False)
        tabelas_IUD_inserircampo(dsCampos, "cred_analise", "codloja", "Int", wn_lojaanalise, Date.Today, "", 0, False)
        tabelas_IUD_inserircampo(dsCampos, "cred_analise", "codusuario", "Int", stUsuario.codigo, Date.Today, "", 0, False)
        tabelas_IUD_inserircampo(dsCampos, "cred_analise", "codorigem", "Int", stCrediario.origemanalise, Date.Today, "", 0, False)
        tabelas_IUD_inserircampo(dsCampos, "cred_analise", "restricao", "Int", stCrediario.pegarestricao, Date.Today, "", 0, False)
        tabelas_IUD_inserircampo(dsCampos, "cred_analise", "score", "Int", stCrediario.pegascore, Date.Today, "", 0, False)
        tabelas_IUD_inserircampo(dsCampos, "cred_analise", "acsp_restricao", "String", 0, Date.Today, stCrediario.acsp_restricao, 0, False)
        tabelas_IUD_inserircampo(dsCampos, "cred_analise", "acsp_score", "String", 0, Date.Today, stCrediario.acsp_score, 0, False)
        ' Limits go in the decimal argument slot, while integer values use the earlier numeric
        ' slot.
        tabelas_IUD_inserircampo(dsCampos, "cred_analise", "limitec", "Decimal", 0, Date.Today, "", stCrediario.limitec, False)
        tabelas_IUD_inserircampo(dsCampos, "cred_analise", "limites", "Decimal", 0, Date.Today, "", stCrediario.limites, False)


        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dsRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dsTabelas, dsCampos, "cred_analise", "codigo", 0)
            Catch ex As Exception
                wl_continua = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                dsRetorno = web.atualizar_tabelas_padrao(wn_wregcliente, dsTabelas, dsCampos, "cred_analise", "codigo", 0)
            Catch ex As Exception
                wl_continua = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_continua = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        If dsRetorno.Rows(0)("vf") = False Then
            erro_comum(dsRetorno.Rows(0)("mensagem"))
            Return False
        End If

        exibir_planos_disponiveis()

        Return True

    End Function

    ''' <summary>
    ''' Copies the active plans into the two grids. Plans with tementrada "S" go to cred_planosc,
    ''' but only when the with-entry limit is positive; the others go to cred_planoss, but only when
    ''' the no-entry limit is positive. It then prices every row.
    ''' </summary>
    Function exibir_planos_disponiveis() As Boolean

        DsCrediario.cred_planosc.Rows.Clear()
        DsCrediario.cred_planoss.Rows.Clear()

        Dim wn_indice As Integer

        If stCrediario.limitec > 0 Then
            Dim wn_sub As Integer
            For wn_indice = 0 To dsTabelas.Tables("cred_planos").Rows.Count - 1
                With dsTabelas.Tables("cred_planos").Rows(wn_indice)
                    If .Item("tementrada") = "S" Then
                        DsCrediario.cred_planosc.Rows.Add()
                        wn_sub = DsCrediario.cred_planosc.Rows.Count - 1
                        DsCrediario.cred_planosc.Rows(wn_sub)("codigo") = dsTabelas.Tables("cred_planos").Rows(wn_indice)("codigo")
                        DsCrediario.cred_planosc.Rows(wn_sub)("descricao") = dsTabelas.Tables("cred_planos").Rows(wn_indice)("descricao")
                        DsCrediario.cred_planosc.Rows(wn_sub)("qtdparcelas") = dsTabelas.Tables("cred_planos").Rows(wn_indice)("qtdparcelas")
                        DsCrediario.cred_planosc.Rows(wn_sub)("vlentrada") = 0
                        DsCrediario.cred_planosc.Rows(wn_sub)("vlparcelas") = 0
                        ' pentrada holds the plan's entry percentage from vlentrada1; the actual
                        ' entry amount is computed later by calcular_parcelamento.
                        DsCrediario.cred_planosc.Rows(wn_sub)("pentrada") = dsTabelas.Tables("cred_planos").Rows(wn_indice)("vlentrada1")
                        ' The plan's fee from vltac1 is used only when usartac1 is "S"; otherwise
                        ' the fee is 0.
                        If .Item("usartac1") = "S" Then
                            DsCrediario.cred_planosc.Rows(wn_sub)("vtac") = dsTabelas.Tables("cred_planos").Rows(wn_indice)("vltac1")
                        Else
                            DsCrediario.cred_planosc.Rows(wn_sub)("vtac") = 0
                        End If
                        DsCrediario.cred_planosc.Rows(wn_sub)("juros") = dsTabelas.Tables("cred_planos").Rows(wn_indice)("jurosnovo")
                        DsCrediario.cred_planosc.Rows(wn_sub)("liberado") = True
                    End If
                End With
            Next
        End If

        If stCrediario.limites > 0 Then
            Dim wn_sub As Integer
            For wn_indice = 0 To dsTabelas.Tables("cred_planos").Rows.Count - 1
                With dsTabelas.Tables("cred_planos").Rows(wn_indice)
                    ' Any value of tementrada other than "S", including blank, places the plan in
                    ' the no-entry grid.
                    If .Item("tementrada") <> "S" Then
                        DsCrediario.cred_planoss.Rows.Add()
                        wn_sub = DsCrediario.cred_planoss.Rows.Count - 1
                        DsCrediario.cred_planoss.Rows(wn_sub)("codigo") = dsTabelas.Tables("cred_planos").Rows(wn_indice)("codigo")
                        DsCrediario.cred_planoss.Rows(wn_sub)("descricao") = dsTabelas.Tables("cred_planos").Rows(wn_indice)("descricao")
                        DsCrediario.cred_planoss.Rows(wn_sub)("qtdparcelas") = dsTabelas.Tables("cred_planos").Rows(wn_indice)("qtdparcelas")
                        DsCrediario.cred_planoss.Rows(wn_sub)("vlparcelas") = 0
                        If .Item("usartac1") = "S" Then
                            DsCrediario.cred_planoss.Rows(wn_sub)("vtac") = dsTabelas.Tables("cred_planos").Rows(wn_indice)("vltac1")
                        Else
                            DsCrediario.cred_planoss.Rows(wn_sub)("vtac") = 0
                        End If
                        DsCrediario.cred_planoss.Rows(wn_sub)("juros") = dsTabelas.Tables("cred_planos").Rows(wn_indice)("jurosnovo")
                        DsCrediario.cred_planoss.Rows(wn_sub)("liberado") = True
                    End If
                End With
            Next
        End If

        ' Row -1 and plan selector 0 price every row of both grids, with the entry taken from the
        ' percentage.
        calcular_parcelamento(False, 0, -1, 0)

        Return True

    End Function

    ''' <summary>
    ''' Prices plan rows. wl_manterentrada keeps the entry given in wn_valorentrada instead of
    ''' deriving it from pentrada. wn_linha restricts the with-entry grid to one row (-1 means all
    ''' rows), and wn_qualplanocalcular picks which grids to price: 0 for both, 1 for with-entry
    ''' only, 2 for no-entry only. The no-entry grid is always priced in full.
    ''' </summary>
    Function calcular_parcelamento(wl_manterentrada As Boolean, wn_valorentrada As Single, wn_linha As Integer, wn_qualplanocalcular As Integer) As Boolean

        Dim wn_indice As Integer
        Dim wn_valorfinanciar, wn_valorjuros As Single
        Dim wn_valortac, wn_valorparcela As Single
        Dim wn_vlentrada As Single
        Dim wn_dif As Single = 0
        Dim wn_vlaux As Single
        Dim wn_ini, wn_fim As Integer

        ' Computes how far the limit falls below its value rounded to 2 decimals. That positive
        ' difference is added to each derived entry; when rounding does not raise the limit,
        ' wn_dif stays 0.
        wn_vlaux = CDbl(stCrediario.limitec)
        wn_vlaux = Math.Round(wn_vlaux, 2)

        If wn_vlaux <> stCrediario.limitec Then
            If wn_vlaux > stCrediario.limitec Then
                wn_dif = wn_vlaux - stCrediario.limitec
                wn_dif = Math.Round(wn_dif, 2)
            End If
        End If

        wn_ini = 0
        ' With an empty grid, the end index is -1 and the loop does not run.
        wn_fim = DsCrediario.cred_planosc.Rows.Count - 1
        If wn_linha <> -1 Then
            wn_ini = wn_linha
            wn_fim = wn_linha
        End If

        If wn_qualplanocalcular = 0 Or wn_qualplanocalcular = 1 Then

            For wn_indice = wn_ini To wn_fim

                With DsCrediario.cred_planosc.Rows(wn_indice)

                    If wl_manterentrada = False Then
                        If wn_dif = 0 Then
                            ' Entry = limit × percentage / 100, rounded to cents. For example, a
                            ' limit of 1000 with pentrada 20 gives an entry of 200.00.
                            wn_vlentrada = Math.Round((stCrediario.limitec * .Item("pentrada")) / 100, 2)
                            .Item("vlentrada") = wn_vlentrada
                        Else
                            wn_vlentrada = Math.Round((stCrediario.limitec * .Item("pentrada")) / 100, 2)
                            wn_vlentrada = wn_vlentrada + wn_dif
                            wn_vlentrada = Math.Round(wn_vlentrada, 2)
                            .Item("vlentrada") = wn_vlentrada
                        End If

                    Else
                        wn_vlentrada = wn_valorentrada
                        .Item("vlentrada") = wn_valorentrada
                    End If

                    wn_valortac = .Item("vtac")

                    ' Continuing the example: 1000 − 200 = 800 is financed; juros 5 gives 40
                    ' interest; a fee of 10 brings the total to 850; with 10 installments, each
                    ' one is 85.
                    wn_valorfinanciar = stCrediario.limitec - wn_vlentrada
                    wn_valorjuros = (wn_valorfinanciar * .Item("juros")) / 100
                    wn_valorfinanciar = wn_valorfinanciar + wn_valorjuros + .Item("vtac")
                    wn_valorfinanciar = Math.Round(wn_valorfinanciar, 2)
                    ' The installment amount is not rounded here; a qtdparcelas of 0 would make
                    ' this division fail.
                    wn_valorparcela = wn_valorfinanciar / .Item("qtdparcelas")

                    .Item("vljuros") = Math.Round(wn_valorjuros, 2)
                    .Item("vlparcelas") = wn_valorparcela

                    ' Installments × installment amount, which is about the rounded total, is
                    ' checked against the bounds without showing messages, and the result sets the
                    ' row's liberado flag.
                    If consiste_valores_maximos_minimos(.Item("qtdparcelas") * wn_valorparcela, wn_valorparcela, False) = False Then
                        .Item("liberado") = False
                    Else
                        .Item("liberado") = True
                    End If

                End With

            Next
        End If

        If wn_qualplanocalcular = 0 Or wn_qualplanocalcular = 2 Then

            For wn_indice = 0 To DsCrediario.cred_planoss.Rows.Count - 1

                With DsCrediario.cred_planoss.Rows(wn_indice)

                    wn_valortac = .Item("vtac")

                    ' A plan without entry finances the whole no-entry limit, with the same
                    ' interest, fee and division steps as the with-entry plans.
                    wn_valorfinanciar = stCrediario.limites
                    wn_valorjuros = (wn_valorfinanciar * .Item("juros")) / 100
                    wn_valorfinanciar = wn_valorfinanciar + wn_valorjuros + .Item("vtac")
                    wn_valorfinanciar = Math.Round(wn_valorfinanciar, 2)
                    wn_valorparcela = wn_valorfinanciar / .Item("qtdparcelas")

                    .Item("vljuros") = Math.Round(wn_valorjuros, 2)
                    .Item("vlparcelas") = wn_valorparcela

                    If consiste_valores_maximos_minimos(.Item("qtdparcelas") * wn_valorparcela, wn_valorparcela, False) = False Then
                        .Item("liberado") = False
                    Else
                        .Item("liberado") = True
                    End If

                End With

            Next

        End If

        Return True

    End Function

    ''' <summary>
    ''' Checks a financed total and an installment amount against the bounds in cred_parametros, in
    ''' this order: maximum total, maximum installment, minimum total, minimum installment. It
    ''' returns False at the first bound broken, showing that bound in a message only when
    ''' wl_exibirmensagem is True.
    ''' </summary>
    Function consiste_valores_maximos_minimos(wn_valor As Single, wn_parcela As Single, wl_exibirmensagem As Boolean) As Boolean

        Dim wn_valormaximofinanciar, wn_valormaximoparcela As Single
        Dim wn_valorminimofinanciar, wn_valorminimoparcela As Single

        With dsTabelas.Tables("cred_parametros").Rows(0)
            wn_valormaximofinanciar = .Item("maxvalor")
            wn_valormaximoparcela = .Item("maxparcela")
            wn_valorminimofinanciar = .Item("minvalor")
            wn_valorminimoparcela = .Item("minparcela")
        End With

        ' The comparisons are strict, so a value equal to a bound passes. For example, with
        ' maxparcela 500, an installment of 500 is accepted and one of 520 fails.
        If wn_valor > wn_valormaximofinanciar Then
            If wl_exibirmensagem = True Then
                mensagem("Atenção!", "Valor financiado não pode ser maior que R$ " & Format(wn_valormaximofinanciar, "n2") & ".")
            End If
            Return False
        End If

        If wn_parcela > wn_valormaximoparcela Then
            If wl_exibirmensagem = True Then
                mensagem("Atenção!", "Valor da parcela mensal não pode ser maior que R$ " & Format(wn_valormaximoparcela, "n2") & ".")
            End If
            Return False
        End If

        If wn_valor < wn_valorminimofinanciar Then
            If wl_exibirmensagem = True Then
                mensagem("Atenção!", "Valor financiado não pode ser menor que R$ " & Format(wn_valorminimofinanciar, "n2") & ".")
            End If
            Return False
        End If

        If wn_parcela < wn_valorminimoparcela Then
            If wl_exibirmensagem = True Then
                mensagem("Atenção!", "Valor da parcela mensal não pode ser menor que R$ " & Format(wn_valorminimoparcela, "n2") & ".")
            End If
            Return False
        End If

        Return True

    End Function

End Class
