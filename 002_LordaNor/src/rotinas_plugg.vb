Imports System.IO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports RestSharp

Module rotinas_plugg

    ' Address of the marketplace hub: LN_PLUGG_URL, or the stand-in on this machine.
    Private ReadOnly wc_urlplugg As String = If(Environment.GetEnvironmentVariable("LN_PLUGG_URL"), "http://127.0.0.1:8091/plugg")

    ''' <summary>
    ''' Turns stored multi-line text into HTML line breaks for the hub's description field. After
    ''' trimming, it copies the text one character at a time and writes "&lt;br&gt;" in place of
    ''' every carriage return (13) and every line feed (10). A Windows line end is two characters,
    ''' so "a" CR LF "b" becomes "a&lt;br&gt;&lt;br&gt;b". Trim removes only leading and trailing
    ''' spaces, so a text that ends in a line break keeps a trailing "&lt;br&gt;". An empty or
    ''' Nothing text gives "", because Trim returns an empty string for both and the loop does not
    ''' run.
    ''' </summary>
    Public Function incluir_tag_BR(ByVal wc_texto As String) As String

        Dim wn, WH_length, wh_asc As Integer
        Dim wc_temp, wc_mid As String
        wc_temp = ""
        wc_texto = Trim(wc_texto)
        WH_length = Len(wc_texto)
        ' Mid is 1-based, so wn runs from 1 to the length and each step reads exactly one
        ' character.
        For wn = 1 To WH_length
            wc_mid = Mid(wc_texto, wn, 1)
            wh_asc = Asc(wc_mid)
            ' The two break codes are tested separately and never merged, which is why a CR LF
            ' pair yields two tags rather than one.
            If wh_asc <> 13 And wh_asc <> 10 Then
                wc_temp = wc_temp + wc_mid
            Else
                wc_temp = wc_temp + "<br>"
            End If
        Next
        incluir_tag_BR = wc_temp

    End Function

    ''' <summary>
    ''' Deletes a marketplace model from the hub. It first reads the mp_modelo row whose codigo is
    ''' wn_codmodelomp together with its joined mp_modelo_cor rows. No rows or a failed query return
    ''' False, and the warning is shown only when wl_mensagens is True. Otherwise the SKU or SKUs to
    ''' delete are chosen from those rows, and apagar_produto_pluggto sends the DELETE. The hub's
    ''' answer is left in stMarketPlace.StatusCode; the True returned here means the DELETE calls
    ''' ran.
    ''' </summary>
    Public Function apagar_produto_completo_plugg(ByVal wn_codmodelo As Integer, ByVal wn_codmodelomp As Integer, ByVal wl_mensagens As Boolean) As Boolean

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")

        ' The SELECT is described as data in the six tables. They name one source, mp_modelo, with
        ' six columns, an inner join that adds one result row per colour row of the model, and an
        ' equality filter on mp_modelo.codigo. tbOrder and tbGroup stay empty, so the row order is
        ' whatever the service returns.
        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        tabelas_SELECT_inserirtabela(tbTabelas, "mp_modelo", "mp_modelo", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo.cod_modelo")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo_cor.codigo as cod_modelocormp")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo_cor.cod_modelocor")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo.usarskuantigo")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo.skuantigo")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo_cor.skucorantigo")
        tabelas_SELECT_inserirjoin(tbJoin, "mp_modelo", "inner join mp_modelo_cor on mp_modelo.codigo=mp_modelo_cor.cod_modelomp")
        tabelas_SELECT_inserirwhere(tbWhere, "mp_modelo", "mp_modelo.codigo", "Int", wn_codmodelomp, Today, "", 0, False, "=")

        Dim dt As New DataTable
        Try
            ' The waiting display opened here is closed on both the success path and the exception
            ' path, before any message is shown.
            exibir_aguardando()
            ' Access mode "D" calls WebServiceLocal directly; any other mode goes through the SOAP
            ' service. The client made by New is replaced by the one criar_obj_web(0) returns, so
            ' that call decides which endpoint is used.
            If wc_tipoacesso = "D" Then
                dt = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dt = ws.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If
            fechar_aguardando()
            If tb_Vazia(dt) Then
                If wl_mensagens Then
                    mensagem("Atenção!", "Produto não foi atualizado. Verifique a atualização do produto na Rotina de Produtos Pendentes de Atualização.")
                End If
                Return False
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            If wl_mensagens Then
                mensagem("Atenção!", "Produto não foi atualizado. Verifique a atualização do produto na Rotina de Produtos Pendentes de Atualização.")
            End If
            Return False
        End Try
        ' Guards dt.Rows(0) below. The usarskuantigo and skuantigo values are read from the first
        ' joined row. That is valid because the filter selects a single mp_modelo row, so every
        ' joined row carries the same mp_modelo columns.
        If dt.Rows.Count = 0 Then
            If wl_mensagens Then
                mensagem("Atenção!", "Produto não foi atualizado. Verifique a atualização do produto na Rotina de Produtos Pendentes de Atualização.")
            End If
            Return False
        End If

        ' The marker "NETV_COR_DIFERENTE" in skuantigo, together with usarskuantigo, puts each
        ' colour on the hub as its own parent under the colour's skucorantigo. Without the marker
        ' the model has one parent SKU for all its colours.
        Dim wl_nova_rotina_usarskuantigo As Boolean = False

        If dt.Rows(0).Item("usarskuantigo") = True Then
            If dt.Rows(0).Item("skuantigo") = "NETV_COR_DIFERENTE" Then wl_nova_rotina_usarskuantigo = True
        End If

        If wl_nova_rotina_usarskuantigo = False Then
            Try
                ' Parent SKU: the model code as text, so 1520 becomes "1520". When usarskuantigo
                ' is set, the stored skuantigo replaces it.
                Dim wc_sku As String = wn_codmodelo.ToString
                If dt.Rows(0).Item("usarskuantigo") = True Then
                    wc_sku = dt.Rows(0).Item("skuantigo")
                End If
                apagar_produto_pluggto(wc_sku)
                Return True
            Catch ex As Exception
                ' Err.Description holds the text of the exception just caught, so it carries the
                ' same message as ex.Message in this Catch.
                If wl_mensagens Then erro_comum(Err.Description)
                Return False
            End Try
        Else
            Try
                Dim wn As Integer
                ' Sends one DELETE per joined colour row, using that row's skucorantigo.
                ' apagar_produto_pluggto catches its own request errors and returns False, and
                ' that value is not checked here. The loop therefore goes on to the next colour
                ' and True is returned; StatusCode then holds the last colour's result.
                For wn = 0 To dt.Rows.Count - 1
                    apagar_produto_pluggto(dt.Rows(wn).Item("skucorantigo"))
                Next
                Return True
            Catch ex As Exception
                If wl_mensagens Then erro_comum(Err.Description)
                Return False
            End Try
        End If
    End Function

    ''' <summary>
    ''' Sends a marketplace model's full product data to the hub. It runs the same model-and-colours
    ''' query as apagar_produto_completo_plugg, plus each colour's cormp, and stops with False when
    ''' nothing is found. It then builds JSON with criar_json_produto and hands it to
    ''' enviar_pai_unico, which sends it and updates the atualizado and novoestoque flags. With one
    ''' parent SKU a single JSON covers every colour; with the per-colour marker one JSON is built
    ''' and sent per colour row.
    ''' </summary>
    Public Function atualizar_produto_completo_plugg(ByVal wn_codmodelo As Integer, ByVal wn_codmodelomp As Integer, ByVal wl_mensagens As Boolean) As Boolean

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")

        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        tabelas_SELECT_inserirtabela(tbTabelas, "mp_modelo", "mp_modelo", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo.cod_modelo")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo_cor.codigo as cod_modelocormp")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo_cor.cod_modelocor")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo.usarskuantigo")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo.skuantigo")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo_cor.skucorantigo")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo_cor.cormp")
        tabelas_SELECT_inserirjoin(tbJoin, "mp_modelo", "inner join mp_modelo_cor on mp_modelo.codigo=mp_modelo_cor.cod_modelomp")
        tabelas_SELECT_inserirwhere(tbWhere, "mp_modelo", "mp_modelo.codigo", "Int", wn_codmodelomp, Today, "", 0, False, "=")

        Dim dt As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dt = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dt = ws.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If
            fechar_aguardando()
            If tb_Vazia(dt) Then
                If wl_mensagens Then
                    mensagem("Atenção!", "Produto não foi atualizado. Verifique a atualização do produto na Rotina Marketplace/Comunicação/Produtos.")
                End If
                Return False
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            If wl_mensagens Then
                mensagem("Atenção!", "Produto não foi atualizado. Verifique a atualização do produto na Rotina Marketplace/Comunicação/Produtos.")
            End If
            Return False
        End Try
        If dt.Rows.Count = 0 Then
            If wl_mensagens Then
                mensagem("Atenção!", "Produto não foi atualizado. Verifique a atualização do produto na Rotina Marketplace/Comunicação/Produtos.")
            End If
            Return False
        End If

        Dim wl_nova_rotina_usarskuantigo As Boolean = False

        If dt.Rows(0).Item("usarskuantigo") = True Then
            If dt.Rows(0).Item("skuantigo") = "NETV_COR_DIFERENTE" Then wl_nova_rotina_usarskuantigo = True
        End If

        Dim wc_json As String = ""

        If wl_nova_rotina_usarskuantigo = False Then
            Try
                ' Passing 0, 0 and "" asks criar_json_produto for every colour and every size of
                ' the model, with no colour added to the product name. On failure it returns "",
                ' which makes JObject.Parse in enviar_produto_pluggto throw. That method reports
                ' the error and returns False, and enviar_pai_unico then shows its warning when
                ' wl_mensagens is True.
                wc_json = criar_json_produto(wn_codmodelo, wn_codmodelomp, 0, 0, "")
                Dim wc_sku As String = wn_codmodelo.ToString
                If dt.Rows(0).Item("usarskuantigo") = True Then
                    wc_sku = dt.Rows(0).Item("skuantigo")
                End If
                ' The 0 passed as wn_codigomodelocor makes novoestoque_modelo_cor_0 update all
                ' colour rows of the marketplace model after a success. True is returned whatever
                ' enviar_pai_unico reports, so it means the steps ran, not that the hub accepted
                ' the data.
                enviar_pai_unico(wc_json, wc_sku, wn_codmodelomp, wl_mensagens, 0)
                Return True
            Catch ex As Exception
                If wl_mensagens Then erro_comum(Err.Description)
                Return False
            End Try
        Else
            Try
                Dim wn As Integer
                For wn = 0 To dt.Rows.Count - 1
                    Dim dr As DataRow
                    dr = dt.Rows(wn)
                    ' For one colour, criar_json_produto narrows mp_modelo_cor to the row whose
                    ' codigo is cod_modelocormp and narrows produto to cod_modelocor. It also
                    ' appends cormp to the product name after a space. Each colour therefore goes
                    ' up as its own product, with its skucorantigo as SKU, and only that colour's
                    ' novoestoque is updated afterwards.
                    wc_json = criar_json_produto(wn_codmodelo, wn_codmodelomp, dr.Item("cod_modelocor"), dr.Item("cod_modelocormp"), dr.Item("cormp"))
                    enviar_pai_unico(wc_json, dr.Item("skucorantigo"), wn_codmodelomp, wl_mensagens, dr.Item("cod_modelocor"))
                    dr = Nothing
                Next
                Return True
            Catch ex As Exception
                If wl_mensagens Then erro_comum(Err.Description)
                Return False
            End Try
        End If
    End Function

    ''' <summary>
    ''' Sends one parent product JSON and records the outcome in the database.
    ''' enviar_produto_pluggto runs the PUT and leaves the HTTP code in stMarketPlace.StatusCode. On
    ''' 200 or 201 the model is marked through marcar_produto_mp_atualizado, and novoestoque is
    ''' updated for the whole model (wn_codigomodelocor 0) or for one colour. Other codes, including
    ''' 0 when the request never got an answer, only warn. True is returned unless an exception
    ''' escapes, even when the send itself reported False.
    ''' </summary>
    Public Function enviar_pai_unico(ByVal wc_json As String, ByVal wc_skupai As String, ByVal wn_codmodelomp As Integer, ByVal wl_mensagens As Boolean, ByVal wn_codigomodelocor As Integer) As Boolean

        Try
            If enviar_produto_pluggto(wc_skupai, wc_json) = True Then
                Select Case stMarketPlace.StatusCode
                    Case 200, 201
                        If Not marcar_produto_mp_atualizado(wn_codmodelomp) Then
                            If wl_mensagens Then
                                mensagem("Atenção!", "Produto foi atualizado na Plataforma de Integração, mas não teve seu status atualizado no LordaNor. Verifique a atualização do produto na Rotina de Produtos Pendentes de Atualização.")
                            End If
                        End If
                        novoestoque_modelo_cor_0(wn_codmodelomp, wn_codigomodelocor)
                    ' A 400 reply takes the same two database updates as 200 and 201, but no
                    ' warning is shown if the mark fails.
                    Case 400
                        marcar_produto_mp_atualizado(wn_codmodelomp)
                        novoestoque_modelo_cor_0(wn_codmodelomp, wn_codigomodelocor)
                    Case Else
                        If wl_mensagens Then
                            mensagem("Atenção!", "Retorno não identificado código " & stMarketPlace.StatusCode & ". Verifique a atualização do produto na Rotina de Produtos Pendentes de Atualização.")
                        End If
                End Select
            Else
                If wl_mensagens Then
                    mensagem("Atenção!", "Produto não foi atualizado. Verifique a atualização do produto na Rotina de Produtos Pendentes de Atualização.")
                End If
            End If
            ' Reached after every non-exception path, including a failed send and an unknown code,
            ' so the Boolean only tells whether an exception escaped.
            Return True
        Catch ex As Exception
            If wl_mensagens Then erro_comum(Err.Description)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Writes the atualizado flag of the mp_modelo row whose codigo is wn_codigomodelo. It uses the
    ''' same local-or-SOAP split as the SELECTs, but with the update service
    ''' atualizar_tabelas_padrao. The reply's first row carries vf and mensagem; vf False sends
    ''' mensagem to erro_comum and returns False. A thrown call sets wl_servidor to False and shows
    ''' a fixed connection warning. That warning cannot be silenced, because this method takes no
    ''' wl_mensagens argument.
    ''' </summary>
    Public Function marcar_produto_mp_atualizado(ByVal wn_codigomodelo As Integer) As Boolean
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        tabelas_IUD_criar(tbTabelas, tbCampos)
        ' The update is described as data: the statement kind "update", table mp_modelo, key
        ' column codigo with wn_codigomodelo as its value, and one Bit field, atualizado.
        tabelas_IUD_inserirtabela(tbTabelas, "update", "mp_modelo", "codigo", wn_codigomodelo)
        tabelas_IUD_inserircampo(tbCampos, "mp_modelo", "atualizado", "Bit", 0, Today, "", 0, True)
        Dim dt As New DataTable
        Dim wl_servidor As Boolean = True
        If wc_tipoacesso = "D" Then
            ' The inner Try turns any exception into wl_servidor = False. The outer Finally closes
            ' the waiting display whether or not the call threw, so the display is closed before
            ' the message below appears.
            Try
                Try
                    exibir_aguardando()
                    dt = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
                Catch ex As Exception
                    wl_servidor = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                Try
                    exibir_aguardando()
                    Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    ws = criar_obj_web(0)
                    dt = ws.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
                Catch ex As Exception
                    wl_servidor = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_servidor = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            ' Rows(0) relies on the service answering with at least one row whenever the call
            ' itself did not throw.
            If dt.Rows(0).Item("vf") = False Then
                erro_comum(dt.Rows(0).Item("mensagem"))
                Return False
            End If
        End If
        Return True
    End Function
    ''' <summary>
    ''' Writes the novoestoque column of mp_modelo_cor after a product has been sent. Error handling
    ''' and the return value follow marcar_produto_mp_atualizado, including the unconditional
    ''' connection warning.
    ''' </summary>
    Public Function novoestoque_modelo_cor_0(ByVal wn_codigomodelomp As Integer, ByVal wn_codmodelocor As Integer) As Boolean
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        tabelas_IUD_criar(tbTabelas, tbCampos)
        ' With wn_codmodelocor = 0 the update is keyed on cod_modelomp, so all colour rows of the
        ' marketplace model change. With a colour code it is keyed on cod_modelocor, so only that
        ' colour's rows change. For example, enviar_pai_unico passes 0 from the single-parent path
        ' and the colour's cod_modelocor from the per-colour path.
        If wn_codmodelocor = 0 Then
            tabelas_IUD_inserirtabela(tbTabelas, "update", "mp_modelo_cor", "cod_modelomp", wn_codigomodelomp)
            tabelas_IUD_inserircampo(tbCampos, "mp_modelo_cor", "novoestoque", "Bit", 0, Today, "", 0, False)
        Else
            tabelas_IUD_inserirtabela(tbTabelas, "update", "mp_modelo_cor", "cod_modelocor", wn_codmodelocor)
            tabelas_IUD_inserircampo(tbCampos, "mp_modelo_cor", "novoestoque", "Bit", 0, Today, "", 0, False)
        End If
        Dim dt As New DataTable
        Dim wl_servidor As Boolean = True
        If wc_tipoacesso = "D" Then
            Try
                Try
                    exibir_aguardando()
                    dt = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
                Catch ex As Exception
                    wl_servidor = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                Try
                    exibir_aguardando()
                    Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    ws = criar_obj_web(0)
                    dt = ws.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
                Catch ex As Exception
                    wl_servidor = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_servidor = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            If dt.Rows(0).Item("vf") = False Then
                erro_comum(dt.Rows(0).Item("mensagem"))
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Obtains or reuses the bearer token for the hub and records the outcome in
    ''' stMarketPlace.autenticacao_ok. Otherwise it posts a password-grant form to /oauth/token. On
    ''' success it stores access_token and the issue time; on failure it stores the server's message
    ''' in erroautenticacao and empties the token. wl_teste sends the test credentials and stores no
    ''' token, so it checks them without replacing the live one.
    ''' </summary>
    Public Function autenticar_pluggto(ByVal wl_forcar_autenticacao As Boolean, ByVal wl_exibir_aguardando As Boolean, Optional ByVal wl_teste As Boolean = False) As Boolean

        Try

            If wl_forcar_autenticacao = False Then

                If Not IsDBNull(stMarketPlace.token) Then
                    If Not IsNothing(stMarketPlace.token) Then
                        If stMarketPlace.token <> "" Then
                            If Not IsDBNull(stMarketPlace.hora_token) Then
                                ' Unless wl_forcar_autenticacao is set, a non-empty token issued
                                ' less than 50 minutes ago is reused with no request, so a token
                                ' taken at 10:00 serves calls until 10:50. After a 401 the callers
                                ' pass True to skip this check, because the stored issue time no
                                ' longer shows that the token works.
                                If stMarketPlace.hora_token.AddMinutes(50) > Now Then
                                    stMarketPlace.autenticacao_ok = True
                                    Return True
                                End If
                            End If
                        End If
                    End If
                End If

            End If

            If wl_exibir_aguardando Then exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/oauth/token")
            Dim request As New RestRequest(wc_urlplugg & "/oauth/token", Method.POST)

            ' RequestFormat is set to Json, but the body added below is a form-encoded string.
            ' With ParameterType.RequestBody, RestSharp takes the parameter name as the body's
            ' content type, so the string goes out as application/x-www-form-urlencoded.
            request.RequestFormat = DataFormat.Json

            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/x-www-form-urlencoded")
            If wl_teste = True Then
                ' The form carries the client id and secret plus the API user and secret, with
                ' grant_type=password. wl_teste selects the test set of stMarketPlace fields
                ' instead of the live set.
                request.AddParameter("application/x-www-form-urlencoded", "client_id=" & stMarketPlace.testeclienteid & "&client_secret=" & stMarketPlace.testeclientsecret & "&username=" & stMarketPlace.testeapiuser & "&password=" & stMarketPlace.testeapisecret & "&grant_type=password", ParameterType.RequestBody)
            Else
                request.AddParameter("application/x-www-form-urlencoded", "client_id=" & stMarketPlace.clienteid & "&client_secret=" & stMarketPlace.clientsecret & "&username=" & stMarketPlace.apiuser & "&password=" & stMarketPlace.apisecret & "&grant_type=password", ParameterType.RequestBody)
            End If

            Dim response As IRestResponse = client.Execute(request)
            ' IsSuccessful is True only for a completed request with a 2xx code, so a network
            ' failure counts as failed authentication and takes the error-body branch. If that
            ' reply has no body, DeserializeObject returns Nothing, reading message throws, and
            ' the Catch below reports the error instead.
            stMarketPlace.autenticacao_ok = response.IsSuccessful
            If stMarketPlace.autenticacao_ok Then
                If wl_teste = False Then
                    Dim at As New AutenticacaoPlugg.Token
                    ' Only the live credentials store a token. hora_token is the local clock at
                    ' receipt, and the 50-minute check above measures from it.
                    at = JsonConvert.DeserializeObject(Of AutenticacaoPlugg.Token)(response.Content)
                    stMarketPlace.token = at.access_token
                    stMarketPlace.hora_token = Now
                End If
            Else
                Dim ea As New AutenticacaoPlugg.ErroAutenticacao
                ea = JsonConvert.DeserializeObject(Of AutenticacaoPlugg.ErroAutenticacao)(response.Content)
                stMarketPlace.erroautenticacao = ea.message
                stMarketPlace.token = ""
            End If

            ' On failure the waiting display is closed whether or not this call opened it. The
            ' stored server message is shown only when wl_exibir_aguardando is True.
            If wl_exibir_aguardando Then fechar_aguardando()

            If stMarketPlace.autenticacao_ok = False Then
                fechar_aguardando()
                If wl_exibir_aguardando Then mensagem("Atenção!", stMarketPlace.erroautenticacao)
                Return False
            End If

            Return True
        Catch ex As Exception
            ' Any exception, including one from reading the reply, leaves autenticacao_ok False,
            ' and that flag is what the callers in this module test after this call.
            fechar_aguardando()
            stMarketPlace.autenticacao_ok = False
            If wl_exibir_aguardando Then erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends a full product JSON with PUT /skus/{wc_skupai}. True means the PUT was carried out,
    ''' not that the hub accepted it. The hub's code is in stMarketPlace.StatusCode, and RestSharp
    ''' reports a request that never got an answer as 0 without throwing.
    ''' </summary>
    Public Function enviar_produto_pluggto(ByVal wc_skupai As String, ByVal wc_json As String) As Boolean

        ' Resetting StatusCode and autenticacao_ok before authenticating means a failed
        ' authentication returns False with no stale code left over from an earlier call.
        stMarketPlace.StatusCode = 0

        stMarketPlace.autenticacao_ok = False

        autenticar_pluggto(False, True)

        If stMarketPlace.autenticacao_ok = False Then Return False

        Try
            exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/skus/" & wc_skupai)
            Dim request As New RestRequest(wc_urlplugg & "/skus/" & wc_skupai, Method.PUT)

            request.RequestFormat = DataFormat.Json

            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")

            ' JObject.Parse accepts the single-quoted JSON that this module's builders produce.
            ' Because it runs inside the Try, a malformed or empty string is reported by
            ' erro_comum before anything is sent.
            Dim jsonObject As Object = Newtonsoft.Json.Linq.JObject.Parse(wc_json)
            request.AddParameter("application/json", jsonObject, ParameterType.RequestBody)

            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode

            fechar_aguardando()

            ' A 401 gets one forced re-authentication and a single resend of the same request with
            ' its Authorization header replaced. A second 401 is not retried; it is returned in
            ' StatusCode along with True.
            If stMarketPlace.StatusCode = 401 Then
                stMarketPlace.autenticacao_ok = False
                autenticar_pluggto(True, True)
                If stMarketPlace.autenticacao_ok = False Then
                    Return False
                End If
                ' AddOrUpdateHeader replaces the Bearer value already on the request, so the
                ' resend carries only the new token.
                request.AddOrUpdateHeader("Authorization", "Bearer " & stMarketPlace.token)
                exibir_aguardando_marketplace()
                response = client.Execute(request)
                stMarketPlace.StatusCode = response.StatusCode
                fechar_aguardando()
            End If

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(Err.Description)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Sets the stock of one child SKU with PUT /skus/{sku}/stock. It neither authenticates nor
    ''' retries on 401, so the caller must already have a current token in stMarketPlace.token. With
    ''' wn_tipomensagem 0 the code is left as received and nothing is shown.
    ''' </summary>
    Public Function atualizar_estoque_pluggto(ByVal wc_skufilho As String, ByVal wc_quantity As String, ByVal wn_tipomensagem As Integer) As Boolean

        stMarketPlace.StatusCode = 0

        Try

            Dim client As New RestClient(wc_urlplugg & "/skus/" & wc_skufilho & "/stock")
            Dim request As New RestRequest(wc_urlplugg & "/skus/" & wc_skufilho & "/stock", Method.PUT)

            request.RequestFormat = DataFormat.Json

            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")

            ' wc_quantity goes into the JSON unquoted, so it must be numeric text. Quantity "7"
            ' and SKU "123" give {'action':'update','quantity':7,'sku':'123'}. Text such as "7,5"
            ' would make Parse fail, and the method would return False.
            Dim wc_json As String = "{'action':'update','quantity':" & wc_quantity & ",'sku':'" & wc_skufilho & "'}"
            Dim jsonObject As Object = Newtonsoft.Json.Linq.JObject.Parse(wc_json)
            request.AddParameter("application/json", jsonObject, ParameterType.RequestBody)

            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode

            ' Mode 2 shows the status code and up to 500 characters of the raw reply. It also
            ' fills the module's message title and body fields.
            If wn_tipomensagem = 2 Then
                wc_mensagem_corpo = "Código: " & stMarketPlace.StatusCode & vbCrLf & Mid(response.Content, 1, 500)
                wc_mensagem_titulo = "Retorno"
                MsgBox(wc_mensagem_corpo)
            End If

            ' In modes 1 and 2 the reply is upper-cased, so the text test ignores case. A 400
            ' whose text says the changes were not found in the document, or a 404 whose text says
            ' the product was not found, is recorded as 200, so the caller treats both as done.
            If wn_tipomensagem = 1 Or wn_tipomensagem = 2 Then
                Dim wc_resposta As String = response.Content
                wc_resposta = UCase(wc_resposta)
                Select Case stMarketPlace.StatusCode
                    Case 400
                        If verificar_texto_existe_string(wc_resposta, "CHANGES NOT FOUND IN THE DOCUMENT") = True Then
                            stMarketPlace.StatusCode = 200
                        End If
                    Case 404
                        If verificar_texto_existe_string(wc_resposta, "PRODUCT NOT FOUND") = True Then
                            stMarketPlace.StatusCode = 200
                        End If
                End Select
            End If

            Return True

        Catch ex As Exception
            ' On an exception the waiting display is closed in modes 1 and 2, and the error is
            ' shown only in mode 2. Mode 0 fails silently with False.
            If wn_tipomensagem = 1 Or wn_tipomensagem = 2 Then fechar_aguardando()

            If wn_tipomensagem = 2 Then erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Deletes a SKU with DELETE /skus/{wc_skupai}. It uses the same sequence as
    ''' enviar_produto_pluggto: reset, authenticate, send, and one resend on 401. The outcome is in
    ''' stMarketPlace.StatusCode; True means the request was carried out.
    ''' </summary>
    Public Function apagar_produto_pluggto(ByVal wc_skupai As String) As Boolean

        stMarketPlace.StatusCode = 0

        stMarketPlace.autenticacao_ok = False

        autenticar_pluggto(False, True)

        If stMarketPlace.autenticacao_ok = False Then Return False

        Try
            exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/skus/" & wc_skupai)
            Dim request As New RestRequest(wc_urlplugg & "/skus/" & wc_skupai, Method.DELETE)

            request.RequestFormat = DataFormat.Json

            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")

            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode

            fechar_aguardando()

            If stMarketPlace.StatusCode = 401 Then
                stMarketPlace.autenticacao_ok = False
                autenticar_pluggto(True, True)
                If stMarketPlace.autenticacao_ok = False Then
                    Return False
                End If
                request.AddOrUpdateHeader("Authorization", "Bearer " & stMarketPlace.token)
                exibir_aguardando_marketplace()
                response = client.Execute(request)
                stMarketPlace.StatusCode = response.StatusCode
                fechar_aguardando()
            End If

            Return True

        Catch ex As Exception

            fechar_aguardando()

            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Asks the hub to drop one photo from a SKU. Like atualizar_estoque_pluggto, it uses the
    ''' stored token with no authentication step and no 401 retry, and it opens no waiting display.
    ''' </summary>
    Public Function apagar_imagem_pluggto(ByVal wc_skupai As String, ByVal wc_link As String) As Boolean

        stMarketPlace.StatusCode = 0

        Try
            Dim client As New RestClient(wc_urlplugg & "/skus/" & wc_skupai)
            Dim request As New RestRequest(wc_urlplugg & "/skus/" & wc_skupai, Method.PUT)

            request.RequestFormat = DataFormat.Json

            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")

            ' The body lists the photo's url with remove set to true inside the photos array; the
            ' link is placed between single quotes as it is.
            Dim wc_json As String = "{'photos':[{'url': '" & wc_link & "','remove': true}]}"
            Dim jsonObject As Object = Newtonsoft.Json.Linq.JObject.Parse(wc_json)
            request.AddParameter("application/json", jsonObject, ParameterType.RequestBody)

            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends a price JSON built by the caller with PUT /skus/{wc_skupai}. The sequence is the same
    ''' as enviar_produto_pluggto: StatusCode reset, authentication, the single 401 retry, and True
    ''' meaning only that the request ran.
    ''' </summary>
    Public Function atualizar_preco_pluggto(ByVal wc_skupai As String, ByVal wc_json As String) As Boolean

        stMarketPlace.StatusCode = 0

        stMarketPlace.autenticacao_ok = False

        autenticar_pluggto(False, True)

        If stMarketPlace.autenticacao_ok = False Then Return False

        Try
            exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/skus/" & wc_skupai)
            Dim request As New RestRequest(wc_urlplugg & "/skus/" & wc_skupai, Method.PUT)

            request.RequestFormat = DataFormat.Json

            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")

            Dim jsonObject As Object = Newtonsoft.Json.Linq.JObject.Parse(wc_json)
            request.AddParameter("application/json", jsonObject, ParameterType.RequestBody)

            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode

            fechar_aguardando()

            If stMarketPlace.StatusCode = 401 Then
                stMarketPlace.autenticacao_ok = False
                autenticar_pluggto(True, True)
                If stMarketPlace.autenticacao_ok = False Then
                    Return False
                End If
                request.AddOrUpdateHeader("Authorization", "Bearer " & stMarketPlace.token)
                exibir_aguardando_marketplace()
                response = client.Execute(request)
                stMarketPlace.StatusCode = response.StatusCode
                fechar_aguardando()
            End If

            Return True

        Catch ex As Exception
            fechar_aguardando()

            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Feeds retorna_pedidos from a saved reply instead of from the hub. wn_numerojson 1 or 2 picks
    ''' one of two fixed local files. Any other number leaves the path empty, FileInfo throws, and
    ''' the Catch shows the error and returns an empty DataSet. original_id is taken as it stands,
    ''' because mode 1 is passed to retorna_pedidos.
    ''' </summary>
    Public Function receber_pedidos_pluggto_testes_arquivo_texto(ByVal wc_status As String, ByVal tbCanalAux As DataTable, ByVal wn_numerojson As Integer) As DataSet

        Dim dsAux As New DataSet

        Dim wc_json As String = ""
        Select Case wn_numerojson
            Case 1
                wc_json = "d:\temp\LordaNor850\json\strTESTE01.txt"
            Case 2
                wc_json = "d:\temp\LordaNor850\json\strTESTE02.txt"
        End Select
        Try
            Dim fi As New System.IO.FileInfo(wc_json)
            If fi.Exists Then
                Dim sr As System.IO.StreamReader = New System.IO.StreamReader(wc_json)
                ' Only the first line of the file is read, so the saved reply must be stored on
                ' one line.
                Dim wc_strjson As String = sr.ReadLine()
                sr.Close()
                Dim wc_retorno As String = wc_strjson
                dsAux = retorna_pedidos(wc_retorno, tbCanalAux, 1)
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(Err.Description)
            dsAux.Tables.Clear()
        End Try
        Return dsAux
    End Function

    ''' <summary>
    ''' Fetches orders that have not been acknowledged and parses them with retorna_pedidos. When
    ''' authentication fails, when the forced re-authentication fails, or when an exception occurs,
    ''' the DataSet comes back with no tables.
    ''' </summary>
    Public Function receber_pedidos_pluggto(ByVal wc_status As String, ByVal wc_intervalo As String, ByVal tbCanalAux As DataTable, ByVal wn_campo_originalid As Integer) As DataSet

        Dim dsAux As New DataSet

        stMarketPlace.StatusCode = 0

        stMarketPlace.autenticacao_ok = False

        autenticar_pluggto(False, True)

        If stMarketPlace.autenticacao_ok = False Then Return dsAux
        Try
            If wc_status = "" Then
                ' ack=false is added to the query every time, so orders confirmed through
                ' confirmar_integracao_pedido_pluggto drop out of this list. With wc_status "" and
                ' wc_intervalo "" the query is /orders?ack=false. With wc_status "status=paid" and
                ' an interval X it becomes /orders?status=paid&ack=false&created=X.
                wc_status = "ack=false"
            Else
                wc_status = wc_status & "&ack=false"
            End If

            ' An empty interval adds nothing. Otherwise it goes in as created=, in the same
            ' from-to text that receber_pedidos_pluggto_cancelados builds.
            If wc_intervalo = "" Then
            Else
                wc_intervalo = "&created=" & wc_intervalo
                wc_status = wc_status & wc_intervalo
            End If

            exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/orders")
            Dim request As New RestRequest(wc_urlplugg & "/orders?" & wc_status, Method.GET)

            request.RequestFormat = DataFormat.Json

            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")

            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode

            fechar_aguardando()

            If stMarketPlace.StatusCode = 401 Then
                stMarketPlace.autenticacao_ok = False
                autenticar_pluggto(True, True)
                If stMarketPlace.autenticacao_ok = False Then
                    dsAux.Tables.Clear()
                    Return dsAux
                End If
                request.AddOrUpdateHeader("Authorization", "Bearer " & stMarketPlace.token)
                exibir_aguardando_marketplace()
                response = client.Execute(request)
                stMarketPlace.StatusCode = response.StatusCode
                fechar_aguardando()
            End If

            Dim wc_retorno As String = response.Content
            dsAux = retorna_pedidos(wc_retorno, tbCanalAux, wn_campo_originalid)

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(Err.Description)
            dsAux.Tables.Clear()
        End Try
        Return dsAux

    End Function

    ''' <summary>
    ''' Returns the external codes of orders cancelled within a date window, restricted to
    ''' delivery_type fulfillment. The result is a one-column table, codigo, built by
    ''' retorna_pedidos_cancelados. On authentication failure the table comes back with no columns;
    ''' on later failures it has no rows.
    ''' </summary>
    Public Function receber_pedidos_pluggto_cancelados(ByVal wn_diasbusca As Integer) As DataTable

        Dim dtAux As New DataTable

        ' Multiplying by -1 turns the day count into a backward AddDays offset.
        Dim wn_ajuste As Integer = wn_diasbusca * -1
        Dim wc_diaini, wc_diafim, wc_dia, wc_c As String
        Dim wdt As Date = Today
        wdt = wdt.AddDays(wn_ajuste)
        wc_diaini = wdt.ToString("yyyy-MM-dd")
        wdt = Today
        wdt = wdt.AddDays(1)
        wc_diafim = wdt.ToString("yyyy-MM-dd")
        ' The window runs from today minus wn_diasbusca to tomorrow. Each end is written as
        ' yyyy-MM-dd, and the two are joined by the literal "to". For example, wn_diasbusca = 3
        ' gives a range from three days ago to tomorrow.
        wc_dia = wc_diaini & "to" & wc_diafim
        wc_c = "status=canceled&created=" & wc_dia & "&delivery_type=fulfillment"
        stMarketPlace.StatusCode = 0
        stMarketPlace.autenticacao_ok = False
        autenticar_pluggto(False, True)
        If stMarketPlace.autenticacao_ok = False Then Return dtAux
        Try
            exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/orders")
            Dim request As New RestRequest(wc_urlplugg & "/orders?" & wc_c, Method.GET)
            request.RequestFormat = DataFormat.Json
            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")
            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode
            fechar_aguardando()
            If stMarketPlace.StatusCode = 401 Then
                stMarketPlace.autenticacao_ok = False
                autenticar_pluggto(True, True)
                If stMarketPlace.autenticacao_ok = False Then
                    dtAux.Rows.Clear()
                    Return dtAux
                End If
                request.AddOrUpdateHeader("Authorization", "Bearer " & stMarketPlace.token)
                exibir_aguardando_marketplace()
                response = client.Execute(request)
                stMarketPlace.StatusCode = response.StatusCode
                fechar_aguardando()
            End If
            Dim wc_retorno As String = response.Content
            dtAux = retorna_pedidos_cancelados(wc_retorno)
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(Err.Description)
            dtAux.Rows.Clear()
        End Try
        Return dtAux

    End Function

    ''' <summary>
    ''' Fetches one order by its hub id with GET /orders/{wc_ID}. It parses the reply with
    ''' retorna_pedidos, the same as a list reply, so it returns the same dsPedidoPlugg shape as
    ''' receber_pedidos_pluggto. Authentication failures and exceptions give a DataSet with no
    ''' tables.
    ''' </summary>
    Public Function receber_pedidos_pluggto_ID(ByVal wc_ID As String, ByVal tbCanalAux As DataTable, ByVal wn_campo_originalid As Integer) As DataSet
        Dim dsAux As New DataSet
        stMarketPlace.StatusCode = 0
        stMarketPlace.autenticacao_ok = False
        autenticar_pluggto(False, True)
        If stMarketPlace.autenticacao_ok = False Then Return dsAux
        Try
            exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/orders")
            Dim request As New RestRequest(wc_urlplugg & "/orders/" & wc_ID, Method.GET)
            request.RequestFormat = DataFormat.Json
            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")
            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode
            fechar_aguardando()
            If stMarketPlace.StatusCode = 401 Then
                stMarketPlace.autenticacao_ok = False
                autenticar_pluggto(True, True)
                If stMarketPlace.autenticacao_ok = False Then
                    dsAux.Tables.Clear()
                    Return dsAux
                End If
                request.AddOrUpdateHeader("Authorization", "Bearer " & stMarketPlace.token)
                exibir_aguardando_marketplace()
                response = client.Execute(request)
                stMarketPlace.StatusCode = response.StatusCode
                fechar_aguardando()
            End If
            Dim wc_retorno As String = response.Content
            dsAux = retorna_pedidos(wc_retorno, tbCanalAux, wn_campo_originalid)
            ' Under the VELMEREX user the raw reply is copied to the clipboard. Clipboard needs an
            ' STA thread, as the Windows Forms UI thread is.
            If stUsuario.descricao = "VELMEREX" Then
                Clipboard.SetText(wc_retorno)
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(Err.Description)
            dsAux.Tables.Clear()
        End Try
        Return dsAux
    End Function

    ''' <summary>
    ''' Converts the hub's order reply into a dsPedidoPlugg: one pai row per parsed order, keyed by
    ''' chave, plus filho rows for each distinct SKU of that order carrying the same chave. It does
    ''' not parse the whole reply at once. Instead it cuts the text at each {"Order": marker,
    ''' rebuilds one order's JSON, parses it with retorna_uma_ordem and copies the fields across. It
    ''' then cuts the reply past the first marker and repeats until no order text is left. An
    ''' exception empties the result and shows the error.
    ''' </summary>
    Public Function retorna_pedidos(ByVal wc_json As String, ByVal tbCanalAux As DataTable, ByVal wn_campo_originalid As Integer) As DataSet

        Dim dsPai As New dsPedidoPlugg
        Dim wc_unicojson As String
        Dim wn_linha_principal As Integer = 1
        Dim ds As New DataSet
        Dim wm As Integer
        Dim wc_sku As String
        Dim wn_preco_unitario As Single
        Dim wn_achoufilho As Integer
        Dim wc_marketplacesku As String
        Dim wc_label As String = ""

        exibir_aguardando()

        Try

            Do While True

                ' Each pass takes the text between the first marker and the next one, which is one
                ' order plus the comma before the following order. The last order has no following
                ' marker, so the end of the array ("}}]}") is tried, then "}}". Those end texts
                ' cut off a closing brace, so one "}" is put back.
                wc_unicojson = conteudo_linha_entretexto(wc_json, "{""Order"":", "{""Order"":")
                If wc_unicojson = "" Then
                    wc_unicojson = conteudo_linha_entretexto(wc_json, "{""Order"":", "}}]}")
                    If wc_unicojson <> "" Then
                        wc_unicojson = wc_unicojson & "}"
                    End If

                    If wc_unicojson = "" Then
                        wc_unicojson = conteudo_linha_entretexto(wc_json, "{""Order"":", "}}")
                        If wc_unicojson <> "" Then
                            wc_unicojson = wc_unicojson & "}"
                        End If
                    End If

                End If
                If wc_unicojson = "" Then Exit Do
                ' A middle order ends with the comma that separated it from the next order.
                ' Removing the comma and putting the marker back in front gives a complete
                ' {"Order":...} text.
                If Mid(wc_unicojson, Len(wc_unicojson), 1) = "," Then
                    wc_unicojson = Mid(wc_unicojson, 1, Len(wc_unicojson) - 1)
                End If
                wc_unicojson = "{""Order"":" & wc_unicojson

                ' retorna_uma_ordem returns a DataSet with no tables when the text does not parse,
                ' and that order is skipped. wn_linha_principal still advances, so chave values
                ' can have gaps.
                ds = retorna_uma_ordem(wc_unicojson)

                If ds.Tables.Count <> 0 Then

                    dsPai.Tables("pai").Rows.Add()
                    With dsPai.Tables("pai").Rows(dsPai.Tables("pai").Rows.Count - 1)

                        ' chave starts at 1 and is what links this pai row to its filho rows.
                        .Item("chave") = wn_linha_principal
                        .Item("id") = ds.Tables("order").Rows(0).Item("id")
                        .Item("original_id") = retornar_original_id(wn_campo_originalid, ds)
                        ' ack arrives as the XML text of the JSON boolean, so "false" maps to
                        ' False and any other text maps to True.
                        If ds.Tables("order").Rows(0).Item("ack") = "false" Then
                            .Item("ack") = False
                        Else
                            .Item("ack") = True
                        End If

                        .Item("marketplace") = ds.Tables("order").Rows(0).Item("channel")
                        ' channel_account, discount, payer_cnpj, payer_cpf and the complement
                        ' fields may be missing from a reply. Columns.Contains checks them because
                        ' DataSet inference creates a column only for elements that actually
                        ' appear.
                        If ds.Tables("order").Columns.Contains("channel_account") Then
                            If IsDBNull(ds.Tables("order").Rows(0).Item("channel_account")) Then
                                .Item("conta_canal") = ""
                            Else
                                .Item("conta_canal") = ds.Tables("order").Rows(0).Item("channel_account")
                            End If
                        Else
                            .Item("conta_canal") = ""
                        End If
                        .Item("dtcriacao") = retorna_data_mp(ds.Tables("order").Rows(0).Item("created"))
                        .Item("status") = ds.Tables("order").Rows(0).Item("status")
                        Dim wn_acrescimo As Single = 0
                        Dim wc_vtotal As String = retorna_valor_mp(ds.Tables("order").Rows(0).Item("total"))
                        Dim wc_totalpago As String = retorna_valor_mp(ds.Tables("order").Rows(0).Item("total_paid"))
                        ' When total and total_paid differ, total_paid wins. If more was paid, the
                        ' difference goes to outras and the paid amount becomes total. If less was
                        ' paid, total becomes the paid amount. A paid amount of 0 leaves total
                        ' alone. Example: "100.00" and "105.50" give outras 5.5 and total 105.5.
                        ' CSng and CStr use the current culture, so they read and write the comma
                        ' form.
                        If wc_vtotal <> wc_totalpago Then
                            Dim w_Vtotal As Single = Math.Round(CSng(wc_vtotal), 2)
                            Dim w_totalpago As Single = Math.Round(CSng(wc_totalpago), 2)
                            If w_totalpago > w_Vtotal Then
                                wn_acrescimo = Math.Round(w_totalpago - w_Vtotal, 2)
                                wc_vtotal = CStr(w_totalpago)
                            ElseIf w_totalpago = 0 Then
                            ElseIf w_totalpago < w_Vtotal Then
                                wc_vtotal = CStr(w_totalpago)
                            End If
                        End If

                        ' An empty subtotal falls back to the total, after any adjustment made
                        ' above.
                        If ds.Tables("order").Rows(0).Item("subtotal") = "" Then
                            .Item("subtotal") = wc_vtotal
                        Else
                            .Item("subtotal") = retorna_valor_mp(ds.Tables("order").Rows(0).Item("subtotal"))
                        End If

                        .Item("frete") = retorna_valor_mp(ds.Tables("order").Rows(0).Item("shipping"))
                        If ds.Tables("order").Columns.Contains("discount") Then
                            .Item("desconto") = retorna_valor_mp(ds.Tables("order").Rows(0).Item("discount"))
                        Else
                            .Item("desconto") = 0
                        End If
                        .Item("outras") = wn_acrescimo
                        .Item("total") = wc_vtotal
                        ' Tax id rules. With a payer_cnpj column and no payer_cpf column, the CNPJ
                        ' is used. With both columns, an empty CPF and a non-empty CNPJ pick the
                        ' CNPJ; any other combination picks the CPF. With no payer_cnpj column,
                        ' the CPF is used. ie is left empty in every branch.
                        If ds.Tables("order").Columns.Contains("payer_cnpj") Then
                            If Not ds.Tables("order").Columns.Contains("payer_cpf") Then
                                .Item("fcpf") = ""
                                .Item("cnpj") = retorna_cnpj_padrao(ds.Tables("order").Rows(0).Item("payer_cnpj"))
                                .Item("ie") = ""
                            Else
                                If ds.Tables("order").Rows(0).Item("payer_cpf") = "" And ds.Tables("order").Rows(0).Item("payer_cnpj") <> "" Then
                                    .Item("fcpf") = ""
                                    .Item("cnpj") = retorna_cnpj_padrao(ds.Tables("order").Rows(0).Item("payer_cnpj"))
                                    .Item("ie") = ""
                                Else
                                    .Item("fcpf") = retorna_cpf_padrao(ds.Tables("order").Rows(0).Item("payer_cpf"))
                                    .Item("cnpj") = ""
                                    .Item("ie") = ""
                                End If
                            End If
                        Else
                            .Item("fcpf") = retorna_cpf_padrao(ds.Tables("order").Rows(0).Item("payer_cpf"))
                            .Item("cnpj") = ""
                            .Item("ie") = ""
                        End If
                        .Item("fnome") = Trim(ds.Tables("order").Rows(0).Item("payer_name")) & " " & Trim(ds.Tables("order").Rows(0).Item("payer_lastname"))
                        .Item("fendereco") = Trim(ds.Tables("order").Rows(0).Item("payer_address"))
                        .Item("fnumero") = Trim(ds.Tables("order").Rows(0).Item("payer_address_number"))
                        wc_label = ""
                        If ds.Tables("order").Columns.Contains("payer_address_complement") Then
                            wc_label = Trim(ds.Tables("order").Rows(0).Item("payer_address_complement"))
                        End If
                        ' A complement containing "<" or ">" is dropped entirely rather than
                        ' stored with markup-like text.
                        If verificar_texto_existe_string_2(wc_label, "<", ">") = True Then
                            wc_label = ""
                        End If
                        .Item("fcomplemento") = wc_label

                        .Item("fbairro") = Trim(ds.Tables("order").Rows(0).Item("payer_neighborhood"))
                        .Item("fcidade") = Trim(ds.Tables("order").Rows(0).Item("payer_city"))
                        .Item("festado") = Trim(ds.Tables("order").Rows(0).Item("payer_state"))
                        .Item("fcep") = retorna_cep_padrao(ds.Tables("order").Rows(0).Item("payer_zipcode"))
                        .Item("fddd") = Trim(ds.Tables("order").Rows(0).Item("payer_phone_area"))
                        .Item("ffone") = Trim(ds.Tables("order").Rows(0).Item("payer_phone"))

                        .Item("enome") = Trim(ds.Tables("order").Rows(0).Item("receiver_name")) & " " & Trim(ds.Tables("order").Rows(0).Item("receiver_lastname"))
                        .Item("eendereco") = Trim(ds.Tables("order").Rows(0).Item("receiver_address"))
                        .Item("enumero") = Trim(ds.Tables("order").Rows(0).Item("receiver_address_number"))

                        wc_label = ""
                        If ds.Tables("order").Columns.Contains("receiver_address_complement") Then
                            wc_label = Trim(ds.Tables("order").Rows(0).Item("receiver_address_complement"))
                        End If
                        If verificar_texto_existe_string_2(wc_label, "<", ">") = True Then
                            wc_label = ""
                        End If
                        .Item("ecomplemento") = wc_label

                        .Item("ebairro") = Trim(ds.Tables("order").Rows(0).Item("receiver_neighborhood"))
                        .Item("ecidade") = Trim(ds.Tables("order").Rows(0).Item("receiver_city"))
                        .Item("eestado") = Trim(ds.Tables("order").Rows(0).Item("receiver_state"))
                        .Item("ecep") = retorna_cep_padrao(ds.Tables("order").Rows(0).Item("receiver_zipcode"))
                        .Item("eddd") = Trim(ds.Tables("order").Rows(0).Item("receiver_phone_area"))
                        .Item("efone") = Trim(ds.Tables("order").Rows(0).Item("receiver_phone"))

                        ' The tracking code comes from the first shipments row. It is "" when the
                        ' reply has no shipments table or no track_code column.
                        If ds.Tables.Contains("shipments") Then
                            If ds.Tables("shipments").Columns.Contains("track_code") Then
                                .Item("track_code") = Trim(ds.Tables("shipments").Rows(0).Item("track_code"))
                            Else
                                .Item("track_code") = ""
                            End If
                        Else
                            .Item("track_code") = ""
                        End If

                        If IsDBNull(ds.Tables("order").Rows(0).Item("delivery_type")) = False Then
                            .Item("delivery_type") = Trim(ds.Tables("order").Rows(0).Item("delivery_type"))
                        Else
                            .Item("delivery_type") = ""
                        End If

                        ' Channels listed in tbCanalAux name their own nested table for item SKUs;
                        ' any other channel uses "items".
                        wc_marketplacesku = retonar_tabela_sku(ds.Tables("order").Rows(0).Item("channel"), tbCanalAux)

                        Dim wc_linketiqueta As String = ""
                        ' The label link is looked up only when a documents table with a type
                        ' column has rows; retorna_link_label decides which link wins.
                        If ds.Tables.Contains("documents") Then
                            If ds.Tables("documents").Columns.Contains("type") Then
                                If ds.Tables("documents").Rows.Count <> 0 Then
                                    wc_linketiqueta = retorna_link_label(ds.Tables("documents"))
                                End If
                            End If
                        End If
                        .Item("linketiqueta") = wc_linketiqueta

                    End With

                    wn_preco_unitario = 0
                    Dim wn_desconto As Single = 0
                    ' Items are read by position: row wm of the channel's SKU table is paired with
                    ' row wm of items, and a blank SKU falls back to items.sku. A SKU already
                    ' listed under this chave only adds its quantity. Two lines of SKU 789 with 1
                    ' and 2 units therefore become one filho row with quantity 3, priced from the
                    ' first line.
                    For wm = 0 To ds.Tables("items").Rows.Count - 1
                        wc_sku = Trim(ds.Tables(wc_marketplacesku).Rows(wm).Item("sku"))
                        If wc_sku = "" Then
                            wc_sku = Trim(ds.Tables("items").Rows(wm).Item("sku"))
                        End If
                        wn_achoufilho = verifica_filho_existe(dsPai.Tables("filho"), wc_sku, wn_linha_principal)
                        If wn_achoufilho = -1 Then
                            ' The unit price is the item price less the item discount, when a
                            ' discount is present and is not "0". For example, "50.00" with
                            ' discount "5.00" stores 45. The comma string from retorna_valor_mp is
                            ' converted to Single with the current culture on assignment.
                            wn_preco_unitario = retorna_valor_mp(ds.Tables("items").Rows(wm).Item("price"))

                            wn_desconto = 0
                            If ds.Tables("items").Columns.Contains("discount") Then
                                If IsDBNull(ds.Tables("items").Rows(wm).Item("discount")) = False Then
                                    If ds.Tables("items").Rows(wm).Item("discount") <> "" Then
                                        If ds.Tables("items").Rows(wm).Item("discount") <> "0" Then
                                            wn_desconto = retorna_valor_mp(ds.Tables("items").Rows(wm).Item("discount"))
                                        End If
                                    End If
                                End If
                            End If
                            If wn_desconto <> 0 Then
                                wn_preco_unitario = wn_preco_unitario - wn_desconto
                            End If
                            dsPai.Tables("filho").Rows.Add()
                            With dsPai.Tables("filho").Rows(dsPai.Tables("filho").Rows.Count - 1)
                                .Item("chave") = wn_linha_principal
                                .Item("sku") = wc_sku
                                .Item("descricao") = ds.Tables("items").Rows(wm).Item("name")
                                .Item("qtd") = ds.Tables("items").Rows(wm).Item("quantity")
                                .Item("preco") = wn_preco_unitario
                            End With
                        Else
                            With dsPai.Tables("filho").Rows(wn_achoufilho)
                                ' A repeated SKU keeps its first price and description; only qtd
                                ' grows.
                                .Item("qtd") = .Item("qtd") + ds.Tables("items").Rows(wm).Item("quantity")
                            End With
                        End If
                    Next
                End If

                wn_linha_principal = wn_linha_principal + 1

                ' The reply is cut past its first marker, so the next pass starts at the following
                ' order. The loop ends when no order text can be taken from what remains.
                wc_json = conteudo_linha_apostexto(wc_json, "{""Order"":")

            Loop

        Catch ex As Exception
            Dim wcid As String = ds.Tables("order").Rows(0).Item("id")
            dsPai.Tables.Clear()
            MsgBox(Err.Description)
        End Try

        fechar_aguardando()

        Return dsPai

    End Function

    ''' <summary>
    ''' Reads a cancelled-orders reply with the same marker split as retorna_pedidos. For each
    ''' parsed order it keeps the non-blank external value in an Integer column, codigo. external
    ''' holds the code written by confirmar_integracao_pedido_pluggto, so the rows point at local
    ''' orders. A non-numeric external fails the Integer conversion; the Catch then clears the rows
    ''' and shows the error.
    ''' </summary>
    Public Function retorna_pedidos_cancelados(ByVal wc_json As String) As DataTable

        Dim dtPai As New DataTable

        dtPai.Columns.Add("codigo", GetType(Integer))

        Dim wc_unicojson As String

        Dim ds As New DataSet

        exibir_aguardando()

        Try

            Do While True

                wc_unicojson = conteudo_linha_entretexto(wc_json, "{""Order"":", "{""Order"":")
                If wc_unicojson = "" Then
                    wc_unicojson = conteudo_linha_entretexto(wc_json, "{""Order"":", "}}]}")
                    If wc_unicojson <> "" Then
                        wc_unicojson = wc_unicojson & "}"
                    End If

                    If wc_unicojson = "" Then
                        wc_unicojson = conteudo_linha_entretexto(wc_json, "{""Order"":", "}}")
                        If wc_unicojson <> "" Then
                            wc_unicojson = wc_unicojson & "}"
                        End If
                    End If

                End If
                If wc_unicojson = "" Then Exit Do
                If Mid(wc_unicojson, Len(wc_unicojson), 1) = "," Then
                    wc_unicojson = Mid(wc_unicojson, 1, Len(wc_unicojson) - 1)
                End If
                wc_unicojson = "{""Order"":" & wc_unicojson

                ds = retorna_uma_ordem(wc_unicojson)

                If ds.Tables.Count <> 0 Then
                    ' Orders that were never confirmed have no external value, or a blank one, and
                    ' add no row.
                    If Not IsDBNull(ds.Tables("order").Rows(0).Item("external")) Then
                        If Trim(ds.Tables("order").Rows(0).Item("external")) <> "" Then
                            dtPai.Rows.Add()
                            With dtPai.Rows(dtPai.Rows.Count - 1)

                                .Item("codigo") = ds.Tables("order").Rows(0).Item("external")

                            End With
                        End If
                    End If
                End If

                wc_json = conteudo_linha_apostexto(wc_json, "{""Order"":")

            Loop

        Catch ex As Exception
            Dim wcid As String = ds.Tables("order").Rows(0).Item("id")
            dtPai.Rows.Clear()
            MsgBox(Err.Description)
        End Try

        fechar_aguardando()

        Return dtPai

    End Function

    ''' <summary>
    ''' Chooses the order number to store as original_id. Mode 2 searches other_ids: first for a
    ''' code equal to original_id, then for the first code that appears inside it, and otherwise
    ''' falls back to original_id itself. Other modes return original_id unchanged. Example:
    ''' original_id "AB-123" with codes "999" and "123" has no exact match, but "123" is found
    ''' inside it, so "123" is returned.
    ''' </summary>
    Public Function retornar_original_id(ByVal wm_campo_originalid As Integer, ByVal ds As DataSet) As String
        Dim wc_retorno As String = ""
        Dim wc_original_id As String = ds.Tables("order").Rows(0).Item("original_id")
        If wm_campo_originalid = 2 Then
            Dim wm As Integer
            If ds.Tables.Contains("other_ids") Then
                If ds.Tables("other_ids").Rows.Count <> 0 Then
                    For wm = 0 To ds.Tables("other_ids").Rows.Count - 1
                        With ds.Tables("other_ids").Rows(wm)
                            If .Item("code") = wc_original_id Then
                                wc_retorno = wc_original_id
                                Exit For
                            End If
                        End With
                    Next
                    If wc_retorno = "" Then
                        For wm = 0 To ds.Tables("other_ids").Rows.Count - 1
                            With ds.Tables("other_ids").Rows(wm)
                                If verificar_texto_existe_string(wc_original_id, .Item("code")) = True Then
                                    wc_retorno = .Item("code")
                                    Exit For
                                End If
                            End With
                        Next
                    End If
                End If
            End If
            If wc_retorno = "" Then wc_retorno = wc_original_id
        Else
            wc_retorno = wc_original_id
        End If
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Returns the url of a document whose type is "label" and whose url contains ".PDF" or ".pdf".
    ''' The loop does not stop at a match, so with several such rows the last one wins. No match
    ''' gives "".
    ''' </summary>
    Public Function retorna_link_label(ByVal tb As DataTable) As String
        Dim wc_retorno As String = ""
        Dim wn As Integer
        Dim wc_label As String = ""
        For wn = 0 To tb.Rows.Count - 1
            With tb.Rows(wn)
                If IsDBNull(.Item("type")) = False Then
                    If .Item("type") = "label" Then
                        If IsDBNull(.Item("url")) = False Then
                            wc_label = Trim(.Item("url"))
                            If verificar_texto_existe_string_2(wc_label, ".PDF", ".pdf") = True Then
                                wc_retorno = wc_label
                            End If
                        End If
                    End If
                End If
            End With
        Next
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Finds the filho row already added for this order (chave) with this SKU and returns its
    ''' index, or -1. Matching on chave as well keeps the same SKU in two different orders in
    ''' separate rows.
    ''' </summary>
    Public Function verifica_filho_existe(ByVal tb As DataTable, ByVal wc_sku As String, ByVal wn_chave As Integer) As Integer
        Dim wn_retorno As Integer = -1
        Dim wn As Integer
        For wn = 0 To tb.Rows.Count - 1
            With tb.Rows(wn)
                If .Item("sku") = wc_sku And .Item("chave") = wn_chave Then
                    wn_retorno = wn
                    Exit For
                End If
            End With
        Next
        Return wn_retorno
    End Function

    ''' <summary>
    ''' Sends a per-channel price JSON to a parent SKU with PUT. It authenticates first, but it sets
    ''' no explicit Content-Type header (the body parameter's name supplies application/json). It
    ''' also has no 401 retry, so a 401 is simply left in StatusCode and True is returned.
    ''' </summary>
    Public Function tabela_precos_por_canal(ByVal wc_skupai As String, ByVal wc_json As String) As Boolean

        stMarketPlace.StatusCode = 0

        stMarketPlace.autenticacao_ok = False

        autenticar_pluggto(False, True)

        If stMarketPlace.autenticacao_ok = False Then Return False

        Try
            exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/skus/" & wc_skupai)
            Dim request As New RestRequest(wc_urlplugg & "/skus/" & wc_skupai, Method.PUT)

            request.RequestFormat = DataFormat.Json

            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")

            Dim jsonObject As Object = Newtonsoft.Json.Linq.JObject.Parse(wc_json)
            request.AddParameter("application/json", jsonObject, ParameterType.RequestBody)

            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode

            fechar_aguardando()
            Return True

        Catch ex As Exception
            fechar_aguardando()

            erro_comum(Err.Description)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Same request as tabela_precos_por_canal, aimed at a child SKU, and likewise without a 401
    ''' retry.
    ''' </summary>
    Public Function tabela_precos_por_canal_filho(ByVal wc_skufilho As String, ByVal wc_json As String) As Boolean

        stMarketPlace.StatusCode = 0

        stMarketPlace.autenticacao_ok = False

        autenticar_pluggto(False, True)

        If stMarketPlace.autenticacao_ok = False Then Return False

        Try
            exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/skus/" & wc_skufilho)
            Dim request As New RestRequest(wc_urlplugg & "/skus/" & wc_skufilho, Method.PUT)

            request.RequestFormat = DataFormat.Json

            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")

            Dim jsonObject As Object = Newtonsoft.Json.Linq.JObject.Parse(wc_json)
            request.AddParameter("application/json", jsonObject, ParameterType.RequestBody)

            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode

            fechar_aguardando()
            Return True

        Catch ex As Exception
            fechar_aguardando()

            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Acknowledges an imported order on the hub. PUT /orders/{id} sets external to the local order
    ''' number and ack to true, so the order no longer matches the ack=false query in
    ''' receber_pedidos_pluggto. Example: wn_codpedido 4711 sends {'external':'4711','ack':true}.
    ''' Authentication, the single 401 retry and the meaning of True follow enviar_produto_pluggto.
    ''' </summary>
    Public Function confirmar_integracao_pedido_pluggto(ByVal wc_idplugg As String, ByVal wn_codpedido As Integer) As Boolean

        Dim wc_codpedido As String = wn_codpedido.ToString

        stMarketPlace.StatusCode = 0

        stMarketPlace.autenticacao_ok = False

        autenticar_pluggto(False, True)

        If stMarketPlace.autenticacao_ok = False Then Return False

        Dim wc_json As String = "{'external':'" & wc_codpedido & "','ack':true}"

        Try
            exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/orders/" & wc_idplugg)
            Dim request As New RestRequest(wc_urlplugg & "/orders/" & wc_idplugg, Method.PUT)

            request.RequestFormat = DataFormat.Json

            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")

            Dim jsonObject As Object = Newtonsoft.Json.Linq.JObject.Parse(wc_json)
            request.AddParameter("application/json", jsonObject, ParameterType.RequestBody)

            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode

            fechar_aguardando()

            If stMarketPlace.StatusCode = 401 Then
                stMarketPlace.autenticacao_ok = False
                autenticar_pluggto(True, True)
                If stMarketPlace.autenticacao_ok = False Then
                    Return False
                End If
                request.AddOrUpdateHeader("Authorization", "Bearer " & stMarketPlace.token)
                exibir_aguardando_marketplace()
                response = client.Execute(request)
                stMarketPlace.StatusCode = response.StatusCode
                fechar_aguardando()
            End If

            Return True

        Catch ex As Exception
            fechar_aguardando()

            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reverses confirmar_integracao_pedido_pluggto: external is emptied and ack is set to false,
    ''' so the order is returned again by the ack=false query in receber_pedidos_pluggto.
    ''' </summary>
    Public Function desfazer_integracao_pedido_pluggto(ByVal wc_idplugg As String) As Boolean

        stMarketPlace.StatusCode = 0

        stMarketPlace.autenticacao_ok = False

        autenticar_pluggto(False, True)

        If stMarketPlace.autenticacao_ok = False Then Return False

        Dim wc_json As String = "{'external':'','ack':false}"

        Try
            exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/orders/" & wc_idplugg)
            Dim request As New RestRequest(wc_urlplugg & "/orders/" & wc_idplugg, Method.PUT)

            request.RequestFormat = DataFormat.Json

            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")

            Dim jsonObject As Object = Newtonsoft.Json.Linq.JObject.Parse(wc_json)
            request.AddParameter("application/json", jsonObject, ParameterType.RequestBody)

            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode

            fechar_aguardando()

            If stMarketPlace.StatusCode = 401 Then
                stMarketPlace.autenticacao_ok = False
                autenticar_pluggto(True, True)
                If stMarketPlace.autenticacao_ok = False Then
                    Return False
                End If
                request.AddOrUpdateHeader("Authorization", "Bearer " & stMarketPlace.token)
                exibir_aguardando_marketplace()
                response = client.Execute(request)
                stMarketPlace.StatusCode = response.StatusCode
                fechar_aguardando()
            End If

            Return True

        Catch ex As Exception
            fechar_aguardando()

            erro_comum(Err.Description)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Reads an order and extracts a shipment id by text search, not by parsing. An empty result at
    ''' any step ends the search with "", and authentication failures and exceptions also return "".
    ''' The result therefore depends on those keys appearing in that order in the reply text.
    ''' </summary>
    Public Function retornar_idshipment_plug(ByVal wc_idplugg As String) As String

        Dim wc_retorno As String = ""
        stMarketPlace.StatusCode = 0

        stMarketPlace.autenticacao_ok = False

        autenticar_pluggto(False, True)

        If stMarketPlace.autenticacao_ok = False Then Return ""

        Try
            exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/orders/" & wc_idplugg)
            Dim request As New RestRequest(wc_urlplugg & "/orders/" & wc_idplugg, Method.GET)

            request.RequestFormat = DataFormat.Json

            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")

            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode

            fechar_aguardando()

            If stMarketPlace.StatusCode = 401 Then
                stMarketPlace.autenticacao_ok = False
                autenticar_pluggto(True, True)
                If stMarketPlace.autenticacao_ok = False Then
                    Return ""
                End If
                request.AddOrUpdateHeader("Authorization", "Bearer " & stMarketPlace.token)
                exibir_aguardando_marketplace()
                response = client.Execute(request)
                stMarketPlace.StatusCode = response.StatusCode
                fechar_aguardando()
            End If
            Dim wc_unico As String = response.Content
            ' The search moves past "label_info", then past "cfops":, then past "id":, and finally
            ' takes the text between the next pair of double quotes.
            wc_unico = conteudo_linha_apostexto(wc_unico, "label_info")
            If wc_unico <> "" Then
                wc_unico = conteudo_linha_apostexto(wc_unico, """cfops"":")
                wc_unico = Trim(wc_unico)
                If wc_unico <> "" Then
                    wc_unico = conteudo_linha_apostexto(wc_unico, """id"":")
                    wc_unico = Trim(wc_unico)
                    If wc_unico <> "" Then
                        wc_unico = conteudo_linha_entretexto(wc_unico, """", """")
                        wc_unico = Trim(wc_unico)
                        If wc_unico <> "" Then
                            wc_retorno = wc_unico
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(Err.Description)
            wc_retorno = ""
        End Try
        Return wc_retorno

    End Function

    ''' <summary>
    ''' Appends a message to the order's log_history on the hub, dated today as yyyy-MM-dd by
    ''' retorna_data_padrao_json. Authentication, the 401 retry and the meaning of True follow
    ''' enviar_produto_pluggto.
    ''' </summary>
    Public Function enviar_erro_pedido_pluggto(ByVal wc_idplugg As String, ByVal wc_mensagemerro As String) As Boolean

        Dim wc_data As String = retorna_data_padrao_json(Today)

        stMarketPlace.StatusCode = 0

        stMarketPlace.autenticacao_ok = False

        autenticar_pluggto(False, True)

        If stMarketPlace.autenticacao_ok = False Then Return False

        ' The message text is placed between single quotes as it is, inside a one-entry
        ' log_history array.
        Dim wc_json As String = "{'log_history': [{'message': '" & wc_mensagemerro & "','date': '" & wc_data & "'}]}"

        Try
            exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/orders/" & wc_idplugg)
            Dim request As New RestRequest(wc_urlplugg & "/orders/" & wc_idplugg, Method.PUT)

            request.RequestFormat = DataFormat.Json

            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")

            Dim jsonObject As Object = Newtonsoft.Json.Linq.JObject.Parse(wc_json)
            request.AddParameter("application/json", jsonObject, ParameterType.RequestBody)

            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode

            fechar_aguardando()

            If stMarketPlace.StatusCode = 401 Then
                stMarketPlace.autenticacao_ok = False
                autenticar_pluggto(True, True)
                If stMarketPlace.autenticacao_ok = False Then
                    Return False
                End If
                request.AddOrUpdateHeader("Authorization", "Bearer " & stMarketPlace.token)
                exibir_aguardando_marketplace()
                response = client.Execute(request)
                stMarketPlace.StatusCode = response.StatusCode
                fechar_aguardando()
            End If

            Return True

        Catch ex As Exception
            fechar_aguardando()

            erro_comum(Err.Description)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Posts invoice data to an order's shipment: NF-e key, link, number, series, date, CFOP, and
    ''' optionally a new status. The shipment id comes from retornar_idshipment_plug, which
    ''' authenticates again and reuses the token just checked. Without an id the method returns
    ''' False before any JSON is built. Exceptions return False with no message.
    ''' </summary>
    Public Function informar_nfe_plugg(ByVal wc_idorder As String, ByVal wc_chaveacesso As String, ByVal wc_link As String, ByVal wc_nota As String, ByVal wc_serie As String, ByVal wd_data As Date, ByVal wc_cfop As String, ByVal wc_statusplugg As String) As Boolean
        stMarketPlace.StatusCode = 0
        stMarketPlace.autenticacao_ok = False
        autenticar_pluggto(False, True)

        If stMarketPlace.autenticacao_ok = False Then Return False
        Dim wc_idshipment As String = retornar_idshipment_plug(wc_idorder)

        If wc_idshipment = "" Then Return False
        Dim wc_json As String = criar_json_nfe(wc_idshipment, wc_chaveacesso, wc_link, wc_nota, wc_serie, wd_data, wc_cfop, wc_statusplugg)
        Try
            exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/orders")
            Dim request As New RestRequest(wc_urlplugg & "/orders/" & wc_idorder, Method.PUT)

            request.RequestFormat = DataFormat.Json

            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")

            Dim jsonObject As Object = Newtonsoft.Json.Linq.JObject.Parse(wc_json)
            request.AddParameter("application/json", jsonObject, ParameterType.RequestBody)

            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode

            fechar_aguardando()

            If stMarketPlace.StatusCode = 401 Then
                stMarketPlace.autenticacao_ok = False
                autenticar_pluggto(True, True)
                If stMarketPlace.autenticacao_ok = False Then
                    Return False
                End If
                request.AddOrUpdateHeader("Authorization", "Bearer " & stMarketPlace.token)
                exibir_aguardando_marketplace()
                response = client.Execute(request)
                stMarketPlace.StatusCode = response.StatusCode
                fechar_aguardando()
            End If

            ' For a 400, the reply text after "details" and then after ":" is kept in Resposta400
            ' for the caller to show. Any other code empties it, so stale text from an earlier
            ' call does not remain.
            If stMarketPlace.StatusCode = 400 Then
                stMarketPlace.Resposta400 = response.Content
                stMarketPlace.Resposta400 = conteudo_linha_apostexto(stMarketPlace.Resposta400, "details")
                stMarketPlace.Resposta400 = conteudo_linha_apostexto(stMarketPlace.Resposta400, ":")
            Else
                stMarketPlace.Resposta400 = ""
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Changes only the order's status with PUT /orders/{id} and a {'status':...} body.
    ''' Authentication and the 401 retry are the same as the other order calls, and exceptions
    ''' return False silently.
    ''' </summary>
    Public Function alterar_status_order_plugg(ByVal wc_idorder As String, ByVal wc_statusplugg As String) As Boolean
        stMarketPlace.StatusCode = 0
        stMarketPlace.autenticacao_ok = False
        autenticar_pluggto(False, True)

        If stMarketPlace.autenticacao_ok = False Then Return False

        Dim wc_json As String = "{'status':'" & wc_statusplugg & "'}"
        Try
            exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/orders")
            Dim request As New RestRequest(wc_urlplugg & "/orders/" & wc_idorder, Method.PUT)

            request.RequestFormat = DataFormat.Json

            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")

            Dim jsonObject As Object = Newtonsoft.Json.Linq.JObject.Parse(wc_json)
            request.AddParameter("application/json", jsonObject, ParameterType.RequestBody)

            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode

            fechar_aguardando()

            If stMarketPlace.StatusCode = 401 Then
                stMarketPlace.autenticacao_ok = False
                autenticar_pluggto(True, True)
                If stMarketPlace.autenticacao_ok = False Then
                    Return False
                End If
                request.AddOrUpdateHeader("Authorization", "Bearer " & stMarketPlace.token)
                exibir_aguardando_marketplace()
                response = client.Execute(request)
                stMarketPlace.StatusCode = response.StatusCode
                fechar_aguardando()
            End If

            Return True
        Catch ex As Exception
            fechar_aguardando()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends tracking data for an order: the new status, plus the shipment found by
    ''' retornar_idshipment_plug with track_code, track_url and date_shipped as yyyy-MM-dd. With no
    ''' shipment id it returns False and sends nothing.
    ''' </summary>
    Public Function enviar_dados_rastreamento_plugg(ByVal wc_idorder As String, ByVal wc_statusplugg As String, ByVal wc_codigorastreio As String, ByVal wc_linkrastreio As String, ByVal wd_data As Date) As Boolean
        stMarketPlace.StatusCode = 0
        stMarketPlace.autenticacao_ok = False
        autenticar_pluggto(False, True)
        If stMarketPlace.autenticacao_ok = False Then Return False
        Dim wc_idshipment As String = retornar_idshipment_plug(wc_idorder)
        If wc_idshipment = "" Then Return False
        Dim wc_data As String = retorna_data_padrao_json(wd_data)
        Dim wc_json As String = "{'status':'" & wc_statusplugg & "','shipments':[{'id':'" & wc_idshipment & "','track_code':'" & wc_codigorastreio & "','track_url':'" & wc_linkrastreio & "','date_shipped':'" & wc_data & "'}]}"
        Try
            exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/orders")
            Dim request As New RestRequest(wc_urlplugg & "/orders/" & wc_idorder, Method.PUT)
            request.RequestFormat = DataFormat.Json
            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")
            Dim jsonObject As Object = Newtonsoft.Json.Linq.JObject.Parse(wc_json)
            request.AddParameter("application/json", jsonObject, ParameterType.RequestBody)
            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode
            fechar_aguardando()
            If stMarketPlace.StatusCode = 401 Then
                stMarketPlace.autenticacao_ok = False
                autenticar_pluggto(True, True)
                If stMarketPlace.autenticacao_ok = False Then
                    Return False
                End If
                request.AddOrUpdateHeader("Authorization", "Bearer " & stMarketPlace.token)
                exibir_aguardando_marketplace()
                response = client.Execute(request)
                stMarketPlace.StatusCode = response.StatusCode
                fechar_aguardando()
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Collects PDF label links for several orders into the module table tbLinksPdf. That table is
    ''' reset, columns and rows, at the start, so the caller reads tbLinksPdf after a True.
    ''' Authentication failures, a 400 and exceptions return False.
    ''' </summary>
    Public Function retornar_label_plug(ByVal tbIDs As DataTable) As Boolean

        tbLinksPdf.Columns.Clear()
        tbLinksPdf.Rows.Clear()
        tbLinksPdf.Columns.Add("linkpdf", GetType(String))
        stMarketPlace.StatusCode = 0
        stMarketPlace.autenticacao_ok = False
        autenticar_pluggto(False, True)
        If stMarketPlace.autenticacao_ok = False Then Return False
        Dim wm As Integer
        Dim wc_idplugg As String = ""
        For wm = 0 To tbIDs.Rows.Count - 1
            With tbIDs.Rows(wm)
                ' The orders' idPlugg values are joined with commas into one query, so ids A and B
                ' request /labels?orders=A,B.
                If wc_idplugg = "" Then
                    wc_idplugg = .Item("idPlugg")
                Else
                    wc_idplugg = wc_idplugg & "," & .Item("idPlugg")
                End If
            End With
        Next
        Try
            exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/labels")
            Dim request As New RestRequest(wc_urlplugg & "/labels?orders=" & wc_idplugg, Method.GET)
            request.RequestFormat = DataFormat.Json
            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")
            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode
            fechar_aguardando()
            ' A 400 returns False at once, before the 401 check. An empty tbIDs gives an empty
            ' orders parameter, and the hub's answer to that decides the path.
            If stMarketPlace.StatusCode = 400 Then
                Return False
            End If
            If stMarketPlace.StatusCode = 401 Then
                stMarketPlace.autenticacao_ok = False
                autenticar_pluggto(True, True)
                If stMarketPlace.autenticacao_ok = False Then
                    Return False
                End If
                request.AddOrUpdateHeader("Authorization", "Bearer " & stMarketPlace.token)
                exibir_aguardando_marketplace()
                response = client.Execute(request)
                stMarketPlace.StatusCode = response.StatusCode
                fechar_aguardando()
            End If
            Dim wc_json As String = response.Content
            ' The JSON reply is turned into XML under root Rootobject and read into a DataSet.
            ' Depending on how ReadXml infers the schema, the links land either in a urls table
            ' with the text in urls_Text or in a urls column of Rootobject. Both shapes are
            ' handled, and only links containing .PDF or .pdf are kept.
            Dim xmlAux As Xml.Linq.XDocument = JsonConvert.DeserializeXNode(wc_json, "Rootobject")
            Dim ds As New DataSet
            ds.ReadXml(New StringReader(xmlAux.ToString))
            Dim wc_linkunico As String = ""
            If ds.Tables.Contains("urls") Then
                If ds.Tables("urls").Rows.Count <> 0 Then
                    For wm = 0 To ds.Tables("urls").Rows.Count - 1
                        wc_linkunico = Trim(ds.Tables("urls").Rows(wm).Item("urls_Text"))
                        If verificar_texto_existe_string_2(wc_linkunico, ".PDF", ".pdf") Then
                            tbLinksPdf.Rows.Add()
                            tbLinksPdf.Rows(tbLinksPdf.Rows.Count - 1).Item("linkpdf") = ds.Tables("urls").Rows(wm).Item("urls_Text")
                        End If
                    Next
                End If
            Else
                If ds.Tables.Contains("Rootobject") Then
                    If ds.Tables("Rootobject").Rows.Count <> 0 Then
                        For wm = 0 To ds.Tables("Rootobject").Rows.Count - 1
                            wc_linkunico = Trim(ds.Tables("Rootobject").Rows(wm).Item("urls"))
                            If verificar_texto_existe_string_2(wc_linkunico, ".PDF", ".pdf") Then
                                tbLinksPdf.Rows.Add()
                                tbLinksPdf.Rows(tbLinksPdf.Rows.Count - 1).Item("linkpdf") = ds.Tables("Rootobject").Rows(wm).Item("urls")
                            End If
                        Next
                    End If
                End If
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the raw text of GET /products, or "" when authentication fails or an exception
    ''' occurs. The text is returned whatever StatusCode says, so callers check StatusCode before
    ''' using it.
    ''' </summary>
    Public Function receber_catalogo_produtos_Plugg() As String

        Dim wc_retorno As String = ""
        stMarketPlace.StatusCode = 0
        stMarketPlace.autenticacao_ok = False
        autenticar_pluggto(False, True)
        If stMarketPlace.autenticacao_ok = False Then Return wc_retorno
        Try
            exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/products")
            Dim request As New RestRequest(wc_urlplugg & "/products", Method.GET)
            request.RequestFormat = DataFormat.Json
            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")
            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode
            fechar_aguardando()
            If stMarketPlace.StatusCode = 401 Then
                stMarketPlace.autenticacao_ok = False
                autenticar_pluggto(True, True)
                If stMarketPlace.autenticacao_ok = False Then
                    wc_retorno = ""
                    Return wc_retorno
                End If
                request.AddOrUpdateHeader("Authorization", "Bearer " & stMarketPlace.token)
                exibir_aguardando_marketplace()
                response = client.Execute(request)
                stMarketPlace.StatusCode = response.StatusCode
                fechar_aguardando()
            End If
            wc_retorno = response.Content
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(Err.Description)
            wc_retorno = ""
        End Try
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Looks up one SKU with GET /skus/{sku}. The reply body is not kept, so the caller learns the
    ''' outcome, such as 200 or 404, from stMarketPlace.StatusCode.
    ''' </summary>
    Public Function receber_unico_produtos_Plugg(ByVal wc_skupai As String) As Boolean

        stMarketPlace.StatusCode = 0
        stMarketPlace.autenticacao_ok = False
        autenticar_pluggto(False, True)
        If stMarketPlace.autenticacao_ok = False Then Return False

        Try
            exibir_aguardando_marketplace()
            Dim client As New RestClient(wc_urlplugg & "/skus/" & wc_skupai)
            Dim request As New RestRequest(wc_urlplugg & "/skus/" & wc_skupai, Method.GET)
            request.RequestFormat = DataFormat.Json
            request.AddHeader("Authorization", "Bearer " & stMarketPlace.token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")
            Dim response As IRestResponse = client.Execute(request)
            stMarketPlace.StatusCode = response.StatusCode
            fechar_aguardando()
            If stMarketPlace.StatusCode = 401 Then
                stMarketPlace.autenticacao_ok = False
                autenticar_pluggto(True, True)
                If stMarketPlace.autenticacao_ok = False Then
                    Return False
                End If
                request.AddOrUpdateHeader("Authorization", "Bearer " & stMarketPlace.token)
                exibir_aguardando_marketplace()
                response = client.Execute(request)
                stMarketPlace.StatusCode = response.StatusCode
                fechar_aguardando()
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Normalises a postal code. It trims the text, filters it with
    ''' conteudo_linha_caracteres_validos_string against the digit set, and formats exactly eight
    ''' characters as five, a hyphen, then three. For example, "12345678" gives "12345-678". Any
    ''' other length gives "", so a short or long code is stored empty.
    ''' </summary>
    Public Function retorna_cep_padrao(ByVal wc_cep As String) As String

        Dim wc_retorno As String
        wc_retorno = Trim(wc_cep)
        wc_retorno = conteudo_linha_caracteres_validos_string(wc_retorno, "0123456789")
        If Len(wc_retorno) <> 8 Then
            wc_retorno = ""
        Else
            wc_retorno = Mid(wc_retorno, 1, 5) & "-" & Mid(wc_retorno, 6, 3)
        End If
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Prepares a number from the hub for this module's culture-based conversions. Empty becomes
    ''' "0", and the decimal point becomes a comma, so "12.50" returns "12,50". The result is still
    ''' a string; callers convert it with CSng or by assigning it to a numeric field.
    ''' </summary>
    Public Function retorna_valor_mp(ByVal wc_valor As String) As String

        Dim wc_retorno As String

        wc_retorno = wc_valor
        If wc_retorno = "" Then
            wc_retorno = "0"
        End If
        wc_retorno = wc_retorno.Replace(".", ",")
        Return wc_retorno

    End Function

    ''' <summary>
    ''' Returns wc_data converted to Date by Visual Basic's implicit string conversion.
    ''' DateTime.Parse runs first on the same text, so text it cannot read throws here and ends
    ''' retorna_pedidos through its Catch.
    ''' </summary>
    Public Function retorna_data_mp(ByVal wc_data As String) As Date

        Dim wd_retorno As Date
        Dim dt As Date = DateTime.Parse(wc_data).ToUniversalTime
        Dim utcAsLocal As Date = dt.ToLocalTime()

        wd_retorno = utcAsLocal
        wd_retorno = wc_data
        Return wd_retorno

    End Function

    ''' <summary>
    ''' Formats a date as year, month and day joined by hyphens, with strzeron padding month and day
    ''' to width 2. This is the date-only form used in the order log and tracking bodies.
    ''' </summary>
    Public Function retorna_data_padrao_json(ByVal wd_data As Date) As String
        Return wd_data.Year & "-" & strzeron(wd_data.Month, 2) & "-" & strzeron(wd_data.Day, 2)
    End Function

    ''' <summary>
    ''' Builds a timestamp from the date part of wd_data and the current clock time, in the form
    ''' yyyy-MM-ddTHH:mm:ss followed by the local UTC offset from zzz. A result might end in
    ''' T14:05:09-03:00. The T is not a format specifier, so it is written literally.
    ''' </summary>
    Public Function retorna_data_padrao_json_hora(ByVal wd_data As Date) As String
        Dim wc_retorno As String
        Dim wda As New Date(wd_data.Year, wd_data.Month, wd_data.Day, Now.Hour, Now.Minute, Now.Second, Now.Millisecond)
        wc_retorno = wda.ToString("yyyy-MM-ddTHH:mm:sszzz")
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Parses one order's JSON by converting it to XML under root Rootobject and letting
    ''' DataSet.ReadXml infer the tables. Nested objects and arrays become tables such as order,
    ''' items, shipments, documents and other_ids, which retorna_pedidos reads by name. On failure
    ''' the DataSet has no tables, and callers treat that as an order to skip.
    ''' </summary>
    Public Function retorna_uma_ordem(ByVal wc_json As String) As DataSet

        Dim ds As New DataSet
        Try
            Dim xmlAux As Xml.Linq.XDocument = JsonConvert.DeserializeXNode(wc_json, "Rootobject")
            ds.ReadXml(New StringReader(xmlAux.ToString))
        Catch ex As Exception
            ds.Tables.Clear()
            ' Under VELMEREX the failing JSON is shown in a modal dialog. ShowDialog blocks until
            ' the dialog is closed.
            If stUsuario.descricao = "VELMEREX" Then
                stMarketPlace.wc_errointegracaopedido = wc_json
                frmMP_ExibirTextoPedidoErro.ShowDialog()
            Else
                erro_comum("Existem pedidos com dados inválidos. Verificar na plataforma.")
            End If
        End Try
        Return ds

    End Function

    ''' <summary>
    ''' Returns the name of the table that holds item SKUs for a channel. It is the nometabelasku of
    ''' the first tbCanalAux row whose descricaomp equals the channel, or "items" when none matches.
    ''' </summary>
    Public Function retonar_tabela_sku(ByVal wc_marketplace As String, ByVal tbCanalAux As DataTable) As String
        Dim wc_retorno As String = "items"
        Dim wn As Integer
        For wn = 0 To tbCanalAux.Rows.Count - 1
            With tbCanalAux.Rows(wn)
                If wc_marketplace = .Item("descricaomp") Then
                    wc_retorno = .Item("nometabelasku")
                    Exit For
                End If
            End With
        Next
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Loads everything JSON_produto_pai needs in one multi-table SELECT and returns the product
    ''' JSON. It returns "" when the query throws or returns no tables. Each inserted source comes
    ''' back as a DataTable of the same name in ds. The attribute tables mp_atrib01 to mp_atrib08
    ''' and mp_parametros are read whole.
    ''' </summary>
    Public Function criar_json_produto(ByVal wn_codmodelo As Integer, ByVal wn_codmodelomp As Integer, ByVal wn_codmodelocor As Integer, ByVal wn_codmodelocormp As Integer, ByVal wc_cormp As String) As String

        Dim wc_retorno As String = ""

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")

        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        tabelas_SELECT_inserirtabela(tbTabelas, "mp_modelo", "mp_modelo", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "*")
        tabelas_SELECT_inserirwhere(tbWhere, "mp_modelo", "cod_modelo", "Int", wn_codmodelo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirtabela(tbTabelas, "modelo", "modelo", 0)
        tabelas_SELECT_inserircampos(tbCampos, "modelo", "*")
        tabelas_SELECT_inserirwhere(tbWhere, "modelo", "codigo", "Int", wn_codmodelo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_modelo_cor", "mp_modelo_cor", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "mp_modelo_cor.*")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "modelo_cor.precocusto")
        ' isnull turns missing image links into "", so JSON_fotos_filho can Trim them without
        ' meeting DBNull.
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg01,'') as linkimg01")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg02,'') as linkimg02")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg03,'') as linkimg03")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg04,'') as linkimg04")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg05,'') as linkimg05")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg06,'') as linkimg06")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg07,'') as linkimg07")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg08,'') as linkimg08")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg09,'') as linkimg09")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg10,'') as linkimg10")
        tabelas_SELECT_inserirjoin(tbJoin, "mp_modelo_cor", "inner join modelo_cor on mp_modelo_cor.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "mp_modelo_cor", "left join modelo_cor_fotos on mp_modelo_cor.cod_modelocor=modelo_cor_fotos.cod_modelocor")

        ' With wn_codmodelocormp = 0 every colour row of the marketplace model is read; otherwise
        ' only that one row is read.
        If wn_codmodelocormp = 0 Then
            tabelas_SELECT_inserirwhere(tbWhere, "mp_modelo_cor", "mp_modelo_cor.cod_modelomp", "Int", wn_codmodelomp, Today, "", 0, False, "=")
        Else
            tabelas_SELECT_inserirwhere(tbWhere, "mp_modelo_cor", "mp_modelo_cor.codigo", "Int", wn_codmodelocormp, Today, "", 0, False, "=")
        End If
        ' Colour rows come in codigo order. JSON_produto_pai uses row 0 as the default price row,
        ' and in per-colour mode as the source of the parent SKU.
        tabelas_SELECT_inserirorder(tbOrder, "mp_modelo_cor", "mp_modelo_cor.codigo")

        tabelas_SELECT_inserirtabela(tbTabelas, "produto", "produto", 0)
        tabelas_SELECT_inserircampos(tbCampos, "produto", "produto.cod_modelocor,produto.codbarras,produto.codEAN,tamanho.descricao")
        tabelas_SELECT_inserirjoin(tbJoin, "produto", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "produto", "inner join tamanho  on produto.cod_tamanho =tamanho.codigo")
        ' With wn_codmodelocor = 0 all sizes of the model are read; otherwise only that colour's
        ' sizes.
        If wn_codmodelocor = 0 Then
            tabelas_SELECT_inserirwhere(tbWhere, "produto", "cod_modelo", "Int", wn_codmodelo, Today, "", 0, False, "=")
        Else
            tabelas_SELECT_inserirwhere(tbWhere, "produto", "modelo_cor.codigo", "Int", wn_codmodelocor, Today, "", 0, False, "=")
        End If

        ' Products are ordered by colour and then by tamanho.ordem, so each colour's variations
        ' appear in size order.
        tabelas_SELECT_inserirorder(tbOrder, "produto", "produto.cod_modelocor")
        tabelas_SELECT_inserirorder(tbOrder, "produto", "tamanho.ordem")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_atrib01", "mp_atrib01", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_atrib01", "*")
        tabelas_SELECT_inserirorder(tbOrder, "mp_atrib01", "descricao")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_atrib02", "mp_atrib02", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_atrib02", "*")
        tabelas_SELECT_inserirorder(tbOrder, "mp_atrib02", "descricao")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_atrib03", "mp_atrib03", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_atrib03", "*")
        tabelas_SELECT_inserirorder(tbOrder, "mp_atrib03", "descricao")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_atrib04", "mp_atrib04", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_atrib04", "*")
        tabelas_SELECT_inserirorder(tbOrder, "mp_atrib04", "descricao")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_atrib05", "mp_atrib05", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_atrib05", "*")
        tabelas_SELECT_inserirorder(tbOrder, "mp_atrib05", "descricao")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_atrib06", "mp_atrib06", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_atrib06", "*")
        tabelas_SELECT_inserirorder(tbOrder, "mp_atrib06", "descricao")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_atrib07", "mp_atrib07", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_atrib07", "*")
        tabelas_SELECT_inserirorder(tbOrder, "mp_atrib07", "descricao")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_atrib08", "mp_atrib08", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_atrib08", "*")
        tabelas_SELECT_inserirorder(tbOrder, "mp_atrib08", "descricao")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_parametros", "mp_parametros", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_parametros", "*")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_filhoantigo", "mp_filhoantigo", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_filhoantigo", "*")
        tabelas_SELECT_inserirwhere(tbWhere, "mp_filhoantigo", "cod_modelo", "Int", wn_codmodelo, Today, "", 0, False, "=")

        Dim ds As New DataSet
        Dim wl_servidor As Boolean = True
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                ds = ws.select_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If
            fechar_aguardando()
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar informações do produto PAI.")
                wl_servidor = False
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            wl_servidor = False
        End Try
        If wl_servidor = False Then
            wc_retorno = ""
        Else
            wc_retorno = JSON_produto_pai(ds, wc_cormp)
        End If

        Return wc_retorno
    End Function

    ''' <summary>
    ''' Builds the parent JSON with single-quoted keys and values, which JObject.Parse accepts; the
    ''' product's own texts are written as escaped JSON strings, so an apostrophe in them is kept.
    ''' Parent prices and photos come from the padrao colour row, or row 0 when no row is padrao.
    ''' </summary>
    Public Function JSON_produto_pai(ByVal ds As DataSet, ByVal wc_cormp As String) As String
        Dim wc_retorno As String = ""
        Dim wc_json_filhos As String = ""
        Dim wc_json_attributes As String = ""
        Dim wc_json_photos As String = ""
        Dim wc_json_variations As String = ""
        Dim wn As Integer
        Dim wc_codpai As String
        Dim wn_linhapadrao As Integer = 0
        wc_cormp = Trim(wc_cormp)
        ' A colour name gets a leading space so it can be appended to the product name: "Azul"
        ' turns "Camiseta" into "Camiseta Azul". An empty cormp leaves the name unchanged.
        If wc_cormp <> "" Then wc_cormp = " " & wc_cormp
        wc_codpai = ds.Tables("mp_modelo").Rows(0).Item("cod_modelo")
        ' The parent SKU is the model code. With usarskuantigo it is the stored skuantigo. With
        ' the per-colour marker it is the single colour row's skucorantigo, and that row also
        ' supplies prices and photos. Otherwise the first colour row flagged padrao supplies them,
        ' or row 0 when no row is flagged.
        If ds.Tables("mp_modelo").Rows(0).Item("usarskuantigo") = True Then
            If ds.Tables("mp_modelo").Rows(0).Item("skuantigo") = "NETV_COR_DIFERENTE" Then
                wc_codpai = ds.Tables("mp_modelo_cor").Rows(0).Item("skucorantigo")
                wn_linhapadrao = 0
            Else
                wc_codpai = ds.Tables("mp_modelo").Rows(0).Item("skuantigo")
                For wn = 0 To ds.Tables("mp_modelo_cor").Rows.Count - 1
                    With ds.Tables("mp_modelo_cor").Rows(wn)
                        If .Item("padrao") = True Then
                            wn_linhapadrao = wn
                            Exit For
                        End If
                    End With
                Next
            End If
        Else
            For wn = 0 To ds.Tables("mp_modelo_cor").Rows.Count - 1
                With ds.Tables("mp_modelo_cor").Rows(wn)
                    If .Item("padrao") = True Then
                        wn_linhapadrao = wn
                        Exit For
                    End If
                End With
            Next
        End If

        With ds.Tables("mp_modelo").Rows(0)
            wc_retorno = wc_retorno & "{'sku':'" & wc_codpai & "',"
            wc_retorno = wc_retorno & " 'ncm':'" & ds.Tables("modelo").Rows(0).Item("ncm") & "',"
            wc_retorno = wc_retorno & " 'cest':'" & Trim(.Item("cest")) & "',"

            wc_retorno = wc_retorno & " 'name':" & JsonConvert.ToString(.Item("produtomp") & wc_cormp) & ","
            ' Prices go through retorna_valor_string with 2 decimals and are written unquoted, as
            ' JSON numbers.
            wc_retorno = wc_retorno & "'special_price':" & retorna_valor_string(ds.Tables("mp_modelo_cor").Rows(wn_linhapadrao).Item("precoesp"), 2) & ","
            wc_retorno = wc_retorno & "'price':" & retorna_valor_string(ds.Tables("mp_modelo_cor").Rows(wn_linhapadrao).Item("preco"), 2) & ","
            wc_retorno = wc_retorno & "'cost':" & retorna_valor_string(ds.Tables("mp_modelo_cor").Rows(wn_linhapadrao).Item("precocusto"), 2) & ","

            ' Free texts go through JsonConvert.ToString, which adds double quotes and escapes.
            ' Codes such as sku, ncm and cest are placed between single quotes as they are.
            wc_retorno = wc_retorno & " 'description': " & JsonConvert.ToString(incluir_tag_BR(.Item("descricaomp"))) & ","
            wc_retorno = wc_retorno & " 'brand':" & JsonConvert.ToString(.Item("marca") & "") & ","
            wc_retorno = wc_retorno & " 'model':" & JsonConvert.ToString(.Item("modelo") & "") & ","
            ' warranty_time and handling_time are inserted unquoted, so their stored values must
            ' be numbers for the later JObject.Parse to succeed.
            wc_retorno = wc_retorno & " 'warranty_time':" & .Item("garantia") & ","
            wc_retorno = wc_retorno & " 'warranty_message':" & JsonConvert.ToString(.Item("garantiadescr") & "") & ","
            wc_retorno = wc_retorno & " 'handling_time':" & ds.Tables("mp_parametros").Rows(0).Item("prazomanuseio") & ","


            wc_json_filhos = JSON_categoria_pai(.Item("categoria1"), .Item("categoria2"), .Item("categoria3"))
            If wc_json_filhos <> "" Then
                wc_retorno = wc_retorno & wc_json_filhos
            End If

            ' peso is held as an Integer. With converter_kg it is divided by 1000 and rounded to
            ' two places, so 1250 becomes 1.25 before retorna_valor_string formats it. Without
            ' converter_kg, 1250 is sent as the integer 1250.
            Dim wn_peso As Integer = .Item("peso")
            Dim wc_peso As String = wn_peso.ToString
            If ds.Tables("mp_parametros").Rows(0).Item("converter_kg") = True Then
                Dim wn_pesokg As Single
                wn_pesokg = wn_peso / 1000
                wn_pesokg = Math.Round(wn_pesokg, 2)
                wc_peso = retorna_valor_string(wn_pesokg, 2)
            End If
            wc_retorno = wc_retorno & "'dimension':{"
            wc_retorno = wc_retorno & "'length':" & .Item("comprimento") & ","
            wc_retorno = wc_retorno & "'width':" & .Item("largura") & ","
            wc_retorno = wc_retorno & "'height':" & .Item("altura") & ","
            wc_retorno = wc_retorno & "'weight':" & wc_peso & ""
            wc_retorno = wc_retorno & "},"

            wc_json_attributes = JSON_atributos_pai(ds)
            If wc_json_attributes <> "" Then
                wc_retorno = wc_retorno & wc_json_attributes
            End If

            ' The parent's photos are those of the price row. JSON_fotos_filho returns the photos
            ' key with no trailing comma, so one is added here before the variations.
            wc_json_photos = JSON_fotos_filho(ds.Tables("mp_modelo_cor"), wn_linhapadrao) & ","
            If wc_json_photos <> "" Then
                wc_retorno = wc_retorno & wc_json_photos
            End If

        End With

        Dim wl_skuantigo As Boolean = False
        ' mp_parametros.skuantigo switches child SKUs from the barcode to the value mapped in
        ' mp_filhoantigo; see retornar_skuantigo_filho.
        If ds.Tables("mp_parametros").Rows(0).Item("skuantigo") = True Then
            wl_skuantigo = True
        End If
        wc_retorno = wc_retorno & "'variations':["

        ' Each colour row adds its variations, and each variation ends with a comma; two sizes
        ' give {...},{...}, for example.
        For wn = 0 To ds.Tables("mp_modelo_cor").Rows.Count - 1

            With ds.Tables("mp_modelo_cor").Rows(wn)

                wc_json_variations = JSON_filhos(.Item("cod_modelocor"), wn, ds.Tables("mp_modelo").Rows(0).Item("produtomp"), wl_skuantigo, ds.Tables("mp_modelo_cor"), ds.Tables("produto"), ds.Tables("mp_filhoantigo"), .Item("novoestoque"))
                wc_retorno = wc_retorno & wc_json_variations

            End With

        Next

        ' The final comma is removed before the array is closed. With no variations the text ends
        ' in "[", nothing is removed, and the result is an empty variations array.
        Dim wm1 As Integer = Len(wc_retorno)
        If Mid(wc_retorno, wm1, 1) = "," Then
            wc_retorno = Mid(wc_retorno, 1, wm1 - 1)
        End If

        wc_retorno = wc_retorno & "]"

        wc_retorno = wc_retorno & "}"

        Return wc_retorno
    End Function
    ''' <summary>
    ''' Builds the categories entry from up to three names, skipping empty ones and placing commas
    ''' only between the names present. "", "B", "C" give 'categories':[{'name':'B'},{'name':'C'}],
    ''' with a trailing comma for the next key. When all three are empty the result is "", so the
    ''' key is left out.
    ''' </summary>
    Public Function JSON_categoria_pai(ByVal wc_categoria1 As String, ByVal wc_categoria2 As String, ByVal wc_categoria3 As String) As String

        Dim wc_retorno As String = ""
        If wc_categoria1 = "" And wc_categoria2 = "" And wc_categoria3 = "" Then
            Return ""
        Else
            wc_retorno = wc_retorno & " 'categories':["
            If wc_categoria1 <> "" Then
                wc_retorno = wc_retorno & "{'name':'" & wc_categoria1 & "'}"
            End If
            If wc_categoria2 <> "" Then
                If Right(wc_retorno, 1) = "[" Then
                    wc_retorno = wc_retorno & "{'name':'" & wc_categoria2 & "'}"
                Else
                    wc_retorno = wc_retorno & ",{'name':'" & wc_categoria2 & "'}"
                End If
            End If
            If wc_categoria3 <> "" Then
                If Right(wc_retorno, 1) = "[" Then
                    wc_retorno = wc_retorno & "{'name':'" & wc_categoria3 & "'}"
                Else
                    wc_retorno = wc_retorno & ",{'name':'" & wc_categoria3 & "'}"
                End If
            End If
            wc_retorno = wc_retorno & "],"
            Return wc_retorno
        End If
    End Function

    ''' <summary>
    ''' Builds the attributes entry. Gênero and Categoria come from mp_modelo under fixed labels.
    ''' Eight configurable slots follow: each value is the descricao found by code in mp_atrib01 to
    ''' mp_atrib08, and each label is the matching nomeatrib name in mp_parametros. Empty values are
    ''' skipped.
    ''' </summary>
    Public Function JSON_atributos_pai(ByVal ds As DataSet) As String

        Dim wc_retorno As String = ""

        Dim wc_label As String = ""
        Dim wc_valor As String = ""

        wc_valor = ds.Tables("mp_modelo").Rows(0).Item("genero")
        wc_label = "Gênero"
        If wc_valor <> "" Then
            ' The text built so far is passed along so JSON_atributos_pai_detalhe knows whether to
            ' start with a comma.
            wc_retorno = wc_retorno & JSON_atributos_pai_detalhe(wc_retorno, wc_label, wc_valor)
        End If

        wc_valor = ds.Tables("mp_modelo").Rows(0).Item("categoria")
        wc_label = "Categoria"
        If wc_valor <> "" Then
            wc_retorno = wc_retorno & JSON_atributos_pai_detalhe(wc_retorno, wc_label, wc_valor)
        End If

        wc_valor = Trim(find_dataset(ds.Tables("mp_atrib01"), "codigo", "descricao", ds.Tables("mp_modelo").Rows(0).Item("cod_atrib01")))
        wc_label = ds.Tables("mp_parametros").Rows(0).Item("nomeatrib01")
        If wc_valor <> "" Then
            wc_retorno = wc_retorno & JSON_atributos_pai_detalhe(wc_retorno, wc_label, wc_valor)
        End If

        wc_valor = Trim(find_dataset(ds.Tables("mp_atrib02"), "codigo", "descricao", ds.Tables("mp_modelo").Rows(0).Item("cod_atrib02")))
        wc_label = ds.Tables("mp_parametros").Rows(0).Item("nomeatrib02")
        If wc_valor <> "" Then
            wc_retorno = wc_retorno & JSON_atributos_pai_detalhe(wc_retorno, wc_label, wc_valor)
        End If

        wc_valor = Trim(find_dataset(ds.Tables("mp_atrib03"), "codigo", "descricao", ds.Tables("mp_modelo").Rows(0).Item("cod_atrib03")))
        wc_label = ds.Tables("mp_parametros").Rows(0).Item("nomeatrib03")
        If wc_valor <> "" Then
            wc_retorno = wc_retorno & JSON_atributos_pai_detalhe(wc_retorno, wc_label, wc_valor)
        End If

        wc_valor = Trim(find_dataset(ds.Tables("mp_atrib04"), "codigo", "descricao", ds.Tables("mp_modelo").Rows(0).Item("cod_atrib04")))
        wc_label = ds.Tables("mp_parametros").Rows(0).Item("nomeatrib04")
        If wc_valor <> "" Then
            wc_retorno = wc_retorno & JSON_atributos_pai_detalhe(wc_retorno, wc_label, wc_valor)
        End If

        wc_valor = Trim(find_dataset(ds.Tables("mp_atrib05"), "codigo", "descricao", ds.Tables("mp_modelo").Rows(0).Item("cod_atrib05")))
        wc_label = ds.Tables("mp_parametros").Rows(0).Item("nomeatrib05")
        If wc_valor <> "" Then
            wc_retorno = wc_retorno & JSON_atributos_pai_detalhe(wc_retorno, wc_label, wc_valor)
        End If

        wc_valor = Trim(find_dataset(ds.Tables("mp_atrib06"), "codigo", "descricao", ds.Tables("mp_modelo").Rows(0).Item("cod_atrib06")))
        wc_label = ds.Tables("mp_parametros").Rows(0).Item("nomeatrib06")
        If wc_valor <> "" Then
            wc_retorno = wc_retorno & JSON_atributos_pai_detalhe(wc_retorno, wc_label, wc_valor)
        End If

        wc_valor = Trim(find_dataset(ds.Tables("mp_atrib07"), "codigo", "descricao", ds.Tables("mp_modelo").Rows(0).Item("cod_atrib07")))
        wc_label = ds.Tables("mp_parametros").Rows(0).Item("nomeatrib07")
        If wc_valor <> "" Then
            wc_retorno = wc_retorno & JSON_atributos_pai_detalhe(wc_retorno, wc_label, wc_valor)
        End If

        wc_valor = Trim(find_dataset(ds.Tables("mp_atrib08"), "codigo", "descricao", ds.Tables("mp_modelo").Rows(0).Item("cod_atrib08")))
        wc_label = ds.Tables("mp_parametros").Rows(0).Item("nomeatrib08")
        If wc_valor <> "" Then
            wc_retorno = wc_retorno & JSON_atributos_pai_detalhe(wc_retorno, wc_label, wc_valor)
        End If

        ' The entry is returned even when no attribute was added, as 'attributes':[], with a
        ' trailing comma for the next key.
        wc_retorno = " 'attributes':[" & wc_retorno & "],"

        Return wc_retorno

    End Function
    ''' <summary>
    ''' Formats one attribute object. The attribute name is used as both code and label, and the
    ''' value text as both value code and value label. A leading comma is added when wc_retornoatual
    ''' already holds an attribute.
    ''' </summary>
    Public Function JSON_atributos_pai_detalhe(ByVal wc_retornoatual As String, ByVal wc_nomeatributo As String, ByVal wc_decricaoatributo As String) As String

        Dim wc_retorno As String = ""
        If wc_retornoatual = "" Then
            wc_retorno = "{'code':'" & wc_nomeatributo & "','label':'" & wc_nomeatributo & "','value':{'code':'" & wc_decricaoatributo & "','label':'" & wc_decricaoatributo & "'}}"
        Else
            wc_retorno = ",{'code':'" & wc_nomeatributo & "','label':'" & wc_nomeatributo & "','value':{'code':'" & wc_decricaoatributo & "','label':'" & wc_decricaoatributo & "'}}"
        End If
        Return wc_retorno
    End Function
    ''' <summary>
    ''' Builds a photos entry with a single photo: the linkimg01 of the first colour row, in table
    ''' order, that has one, with order 1. When no row has a link the result is an empty photos
    ''' list. The result ends with a comma.
    ''' </summary>
    Public Function JSON_foto_pai(ByVal tb As DataTable, ByVal wn_linhapadrao As Integer) As String
        Dim wn As Integer
        Dim wc_retorno As String = ""
        Dim wc_foto As String = ""
        wc_foto = ""
        For wn = 0 To tb.Rows.Count - 1
            With tb.Rows(wn)
                If Trim(.Item("linkimg01")) <> "" Then
                    wc_foto = Trim(.Item("linkimg01"))
                    Exit For
                End If
            End With
        Next
        If wc_foto = "" Then
            wc_retorno = "'photos':[],"
        Else
            wc_retorno = "'photos':[{'url': '" & wc_foto & "','order': 1}],"
        End If
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Builds the variation objects for one colour: one object per produto row of that colour, each
    ''' ending with "},". Each object holds the SKU, EAN, name, prices, the Cor and Tamanho
    ''' attributes and the colour's photos. The child SKU is the barcode, or its mp_filhoantigo
    ''' mapping when wl_skuantigo is set. quantity 0 is included only when the colour row's
    ''' novoestoque is set.
    ''' </summary>
    Public Function JSON_filhos(ByVal wn_codmodelocor As Integer, ByVal wn_linhamodelocor As Integer, ByVal wc_nomepai As String, ByVal wl_skuantigo As Boolean, ByVal tbModeloCor As DataTable, ByVal tbProduto As DataTable, ByVal tbFilhoAntigo As DataTable, ByVal wl_novoestoque As Boolean) As String
        Dim wc_retorno As String = ""
        Dim wn As Integer
        Dim wc_codfilho As String
        For wn = 0 To tbProduto.Rows.Count - 1

            With tbProduto.Rows(wn)
                If .Item("cod_modelocor") = wn_codmodelocor Then
                    wc_codfilho = .Item("codbarras")
                    If wl_skuantigo = True Then
                        wc_codfilho = retornar_skuantigo_filho(wc_codfilho, tbFilhoAntigo)
                    End If
                    wc_retorno = wc_retorno & "{"
                    wc_retorno = wc_retorno & "'sku':'" & wc_codfilho & "',"
                    wc_retorno = wc_retorno & "'ean':'" & .Item("codEAN") & "',"
                    ' The name joins parent name, colour and size with spaces, so it reads like
                    ' "Camiseta Azul M". JsonConvert.ToString escapes it.
                    wc_retorno = wc_retorno & "'name':" & JsonConvert.ToString(wc_nomepai & " " & tbModeloCor.Rows(wn_linhamodelocor).Item("cormp") & " " & .Item("descricao")) & ","
                    If wl_novoestoque Then wc_retorno = wc_retorno & "'quantity':0,"
                    wc_retorno = wc_retorno & "'special_price':" & retorna_valor_string(tbModeloCor.Rows(wn_linhamodelocor).Item("precoesp"), 2) & ","
                    wc_retorno = wc_retorno & "'price':" & retorna_valor_string(tbModeloCor.Rows(wn_linhamodelocor).Item("preco"), 2) & ","
                    wc_retorno = wc_retorno & "'cost':" & retorna_valor_string(tbModeloCor.Rows(wn_linhamodelocor).Item("precocusto"), 2) & ","

                    wc_retorno = wc_retorno & "'attributes':"
                    wc_retorno = wc_retorno & "["
                    wc_retorno = wc_retorno & "{"
                    wc_retorno = wc_retorno & "'code':'Cor','label':'Cor','value':{'code':'" & tbModeloCor.Rows(wn_linhamodelocor).Item("cormp") & "','label':'" & tbModeloCor.Rows(wn_linhamodelocor).Item("cormp") & "'}"
                    wc_retorno = wc_retorno & "}"
                    wc_retorno = wc_retorno & ","
                    wc_retorno = wc_retorno & "{"
                    wc_retorno = wc_retorno & "'code':'Tamanho','label':'Tamanho','value':{'code':'" & .Item("descricao") & "','label':'" & .Item("descricao") & "'}"
                    wc_retorno = wc_retorno & "}"
                    wc_retorno = wc_retorno & "],"
                    wc_retorno = wc_retorno & JSON_fotos_filho(tbModeloCor, wn_linhamodelocor)
                    wc_retorno = wc_retorno & "},"
                End If
            End With
        Next
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Maps a barcode to its stored old SKU: the skuantigo of the first mp_filhoantigo row with
    ''' that codbarras, or the barcode itself when none matches.
    ''' </summary>
    Public Function retornar_skuantigo_filho(ByVal wc_codbarras As String, ByVal tbFilhoAntigo As DataTable) As String
        Dim wn As Integer
        Dim wc_retorno As String = wc_codbarras
        For wn = 0 To tbFilhoAntigo.Rows.Count - 1
            With tbFilhoAntigo.Rows(wn)
                If .Item("codbarras") = wc_codbarras Then
                    wc_retorno = .Item("skuantigo")
                    Exit For
                End If
            End With
        Next
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Builds the photos entry for colour row wnl from linkimg01 to linkimg10, in that order. Blank
    ''' links are skipped and only the kept ones are numbered, so links in 01 and 03 with 02 blank
    ''' get orders 1 and 2. With no links the result is 'photos':[]. No trailing comma is added;
    ''' callers add whatever follows.
    ''' </summary>
    Public Function JSON_fotos_filho(ByVal tb As DataTable, ByVal wnl As Integer) As String

        Dim wc_retorno As String = ""
        Dim wN_cont As Integer = 1
        Dim wc_foto As String = ""
        Dim wc_linha As String = ""

        If Trim(tb.Rows(wnl).Item("linkimg01")) <> "" Then
            If wc_retorno <> "" Then wc_retorno = wc_retorno & ","
            wc_retorno = wc_retorno & "{"
            wc_retorno = wc_retorno & "'url': '" & Trim(tb.Rows(wnl).Item("linkimg01")) & "',"
            wc_retorno = wc_retorno & "'order': " & wN_cont
            wc_retorno = wc_retorno & "}"
            wN_cont = wN_cont + 1
        End If

        If Trim(tb.Rows(wnl).Item("linkimg02")) <> "" Then
            If wc_retorno <> "" Then wc_retorno = wc_retorno & ","
            wc_retorno = wc_retorno & "{"
            wc_retorno = wc_retorno & "'url': '" & Trim(tb.Rows(wnl).Item("linkimg02")) & "',"
            wc_retorno = wc_retorno & "'order': " & wN_cont
            wc_retorno = wc_retorno & "}"
            wN_cont = wN_cont + 1
        End If

        If Trim(tb.Rows(wnl).Item("linkimg03")) <> "" Then
            If wc_retorno <> "" Then wc_retorno = wc_retorno & ","
            wc_retorno = wc_retorno & "{"
            wc_retorno = wc_retorno & "'url': '" & Trim(tb.Rows(wnl).Item("linkimg03")) & "',"
            wc_retorno = wc_retorno & "'order': " & wN_cont
            wc_retorno = wc_retorno & "}"
            wN_cont = wN_cont + 1
        End If

        If Trim(tb.Rows(wnl).Item("linkimg04")) <> "" Then
            If wc_retorno <> "" Then wc_retorno = wc_retorno & ","
            wc_retorno = wc_retorno & "{"
            wc_retorno = wc_retorno & "'url': '" & Trim(tb.Rows(wnl).Item("linkimg04")) & "',"
            wc_retorno = wc_retorno & "'order': " & wN_cont
            wc_retorno = wc_retorno & "}"
            wN_cont = wN_cont + 1
        End If

        If Trim(tb.Rows(wnl).Item("linkimg05")) <> "" Then
            If wc_retorno <> "" Then wc_retorno = wc_retorno & ","
            wc_retorno = wc_retorno & "{"
            wc_retorno = wc_retorno & "'url': '" & Trim(tb.Rows(wnl).Item("linkimg05")) & "',"
            wc_retorno = wc_retorno & "'order': " & wN_cont
            wc_retorno = wc_retorno & "}"
            wN_cont = wN_cont + 1
        End If

        If Trim(tb.Rows(wnl).Item("linkimg06")) <> "" Then
            If wc_retorno <> "" Then wc_retorno = wc_retorno & ","
            wc_retorno = wc_retorno & "{"
            wc_retorno = wc_retorno & "'url': '" & Trim(tb.Rows(wnl).Item("linkimg06")) & "',"
            wc_retorno = wc_retorno & "'order': " & wN_cont
            wc_retorno = wc_retorno & "}"
            wN_cont = wN_cont + 1
        End If

        If Trim(tb.Rows(wnl).Item("linkimg07")) <> "" Then
            If wc_retorno <> "" Then wc_retorno = wc_retorno & ","
            wc_retorno = wc_retorno & "{"
            wc_retorno = wc_retorno & "'url': '" & Trim(tb.Rows(wnl).Item("linkimg07")) & "',"
            wc_retorno = wc_retorno & "'order': " & wN_cont
            wc_retorno = wc_retorno & "}"
            wN_cont = wN_cont + 1
        End If

        If Trim(tb.Rows(wnl).Item("linkimg08")) <> "" Then
            If wc_retorno <> "" Then wc_retorno = wc_retorno & ","
            wc_retorno = wc_retorno & "{"
            wc_retorno = wc_retorno & "'url': '" & Trim(tb.Rows(wnl).Item("linkimg08")) & "',"
            wc_retorno = wc_retorno & "'order': " & wN_cont
            wc_retorno = wc_retorno & "}"
            wN_cont = wN_cont + 1
        End If

        If Trim(tb.Rows(wnl).Item("linkimg09")) <> "" Then
            If wc_retorno <> "" Then wc_retorno = wc_retorno & ","
            wc_retorno = wc_retorno & "{"
            wc_retorno = wc_retorno & "'url': '" & Trim(tb.Rows(wnl).Item("linkimg09")) & "',"
            wc_retorno = wc_retorno & "'order': " & wN_cont
            wc_retorno = wc_retorno & "}"
            wN_cont = wN_cont + 1
        End If

        If Trim(tb.Rows(wnl).Item("linkimg10")) <> "" Then
            If wc_retorno <> "" Then wc_retorno = wc_retorno & ","
            wc_retorno = wc_retorno & "{"
            wc_retorno = wc_retorno & "'url': '" & Trim(tb.Rows(wnl).Item("linkimg10")) & "',"
            wc_retorno = wc_retorno & "'order': " & wN_cont
            wc_retorno = wc_retorno & "}"
            wN_cont = wN_cont + 1
        End If

        wc_retorno = "'photos':[" & wc_retorno & "]"
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Builds the invoice JSON for an order's shipment in one of four shapes: with or without the
    ''' shipment id, and with or without a top-level status. The date carries the current time and
    ''' local offset from retorna_data_padrao_json_hora. All values are placed between single quotes
    ''' as they are.
    ''' </summary>
    Public Function criar_json_nfe(ByVal wc_idshipment As String, ByVal wc_chaveacesso As String, ByVal wc_link As String, ByVal wc_numeronota As String, ByVal wc_serienota As String, ByVal wd_data As Date, ByVal wc_cfop As String, ByVal wc_statusplugg As String) As String
        Dim wc_data As String = retorna_data_padrao_json_hora(wd_data)
        Dim wc_retorno As String = ""
        wc_statusplugg = Trim(wc_statusplugg)
        If wc_idshipment = "" Then
            If wc_statusplugg <> "" Then
                wc_retorno = "{'status':'" & wc_statusplugg & "','shipments':[{'nfe_key':'" & wc_chaveacesso & "','nfe_link':'" & wc_link & "','nfe_number':'" & wc_numeronota & "','nfe_serie':'" & wc_serienota & "','nfe_date':'" & wc_data & "','cfops':'" & wc_cfop & "'}]}"
            Else
                wc_retorno = "{'shipments':[{'nfe_key':'" & wc_chaveacesso & "','nfe_link':'" & wc_link & "','nfe_number':'" & wc_numeronota & "','nfe_serie':'" & wc_serienota & "','nfe_date':'" & wc_data & "','cfops':'" & wc_cfop & "'}]}"
            End If
        Else
            If wc_statusplugg <> "" Then
                wc_retorno = "{'status':'" & wc_statusplugg & "','shipments':[{'nfe_key':'" & wc_chaveacesso & "','id':'" & wc_idshipment & "','nfe_link':'" & wc_link & "','nfe_number':'" & wc_numeronota & "','nfe_serie':'" & wc_serienota & "','nfe_date':'" & wc_data & "','cfops':'" & wc_cfop & "'}]}"
            Else
                wc_retorno = "{'shipments':[{'nfe_key':'" & wc_chaveacesso & "','id':'" & wc_idshipment & "','nfe_link':'" & wc_link & "','nfe_number':'" & wc_numeronota & "','nfe_serie':'" & wc_serienota & "','nfe_date':'" & wc_data & "','cfops':'" & wc_cfop & "'}]}"
            End If
        End If
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Runs the same multi-table query as criar_json_produto, but for the whole model with no
    ''' per-colour narrowing. It returns the photos-only JSON from JSON_produto_pai_sofoto, or ""
    ''' when the query fails.
    ''' </summary>
    Public Function criar_json_produto_sofoto(ByVal wn_codmodelo As Integer, ByVal wn_codmodelomp As Integer) As String

        Dim wc_retorno As String = ""

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")

        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        tabelas_SELECT_inserirtabela(tbTabelas, "mp_modelo", "mp_modelo", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "*")
        tabelas_SELECT_inserirwhere(tbWhere, "mp_modelo", "cod_modelo", "Int", wn_codmodelo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirtabela(tbTabelas, "modelo", "modelo", 0)
        tabelas_SELECT_inserircampos(tbCampos, "modelo", "*")
        tabelas_SELECT_inserirwhere(tbWhere, "modelo", "codigo", "Int", wn_codmodelo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_modelo_cor", "mp_modelo_cor", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "mp_modelo_cor.*")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "modelo_cor.precocusto")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg01,'') as linkimg01")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg02,'') as linkimg02")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg03,'') as linkimg03")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg04,'') as linkimg04")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg05,'') as linkimg05")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg06,'') as linkimg06")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg07,'') as linkimg07")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg08,'') as linkimg08")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg09,'') as linkimg09")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo_cor", "isnull(linkimg10,'') as linkimg10")
        tabelas_SELECT_inserirjoin(tbJoin, "mp_modelo_cor", "inner join modelo_cor on mp_modelo_cor.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "mp_modelo_cor", "left join modelo_cor_fotos on mp_modelo_cor.cod_modelocor=modelo_cor_fotos.cod_modelocor")
        tabelas_SELECT_inserirwhere(tbWhere, "mp_modelo_cor", "cod_modelomp", "Int", wn_codmodelomp, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(tbOrder, "mp_modelo_cor", "mp_modelo_cor.codigo")

        tabelas_SELECT_inserirtabela(tbTabelas, "produto", "produto", 0)
        tabelas_SELECT_inserircampos(tbCampos, "produto", "produto.cod_modelocor,produto.codbarras,produto.codEAN,tamanho.descricao")
        tabelas_SELECT_inserirjoin(tbJoin, "produto", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "produto", "inner join tamanho  on produto.cod_tamanho =tamanho.codigo")
        tabelas_SELECT_inserirwhere(tbWhere, "produto", "cod_modelo", "Int", wn_codmodelo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(tbOrder, "produto", "produto.cod_modelocor")
        tabelas_SELECT_inserirorder(tbOrder, "produto", "tamanho.ordem")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_atrib01", "mp_atrib01", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_atrib01", "*")
        tabelas_SELECT_inserirorder(tbOrder, "mp_atrib01", "descricao")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_atrib02", "mp_atrib02", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_atrib02", "*")
        tabelas_SELECT_inserirorder(tbOrder, "mp_atrib02", "descricao")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_atrib03", "mp_atrib03", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_atrib03", "*")
        tabelas_SELECT_inserirorder(tbOrder, "mp_atrib03", "descricao")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_atrib04", "mp_atrib04", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_atrib04", "*")
        tabelas_SELECT_inserirorder(tbOrder, "mp_atrib04", "descricao")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_atrib05", "mp_atrib05", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_atrib05", "*")
        tabelas_SELECT_inserirorder(tbOrder, "mp_atrib05", "descricao")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_atrib06", "mp_atrib06", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_atrib06", "*")
        tabelas_SELECT_inserirorder(tbOrder, "mp_atrib06", "descricao")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_atrib07", "mp_atrib07", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_atrib07", "*")
        tabelas_SELECT_inserirorder(tbOrder, "mp_atrib07", "descricao")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_atrib08", "mp_atrib08", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_atrib08", "*")
        tabelas_SELECT_inserirorder(tbOrder, "mp_atrib08", "descricao")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_parametros", "mp_parametros", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_parametros", "*")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_filhoantigo", "mp_filhoantigo", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_filhoantigo", "*")
        tabelas_SELECT_inserirwhere(tbWhere, "mp_filhoantigo", "cod_modelo", "Int", wn_codmodelo, Today, "", 0, False, "=")

        Dim ds As New DataSet
        Dim wl_servidor As Boolean = True
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                ds = ws.select_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If
            fechar_aguardando()
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar informações do produto PAI.")
                wl_servidor = False
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            wl_servidor = False
        End Try
        If wl_servidor = False Then
            wc_retorno = ""
        Else
            wc_retorno = JSON_produto_pai_sofoto(ds)
        End If

        Return wc_retorno
    End Function

    ''' <summary>
    ''' Builds a photos-only update: the parent SKU with the padrao row's photos, plus variations
    ''' that hold just the SKU and photos for each size. Unlike JSON_produto_pai, it uses skuantigo
    ''' as it stands whenever usarskuantigo is set, with no per-colour case. The padrao row is
    ''' chosen in every SKU mode.
    ''' </summary>
    Public Function JSON_produto_pai_sofoto(ByVal ds As DataSet) As String
        Dim wc_retorno As String = ""
        Dim wc_json_filhos As String = ""
        Dim wc_json_attributes As String = ""
        Dim wc_json_photos As String = ""
        Dim wc_json_variations As String = ""
        Dim wn As Integer
        Dim wn_linhapadrao As Integer = 0

        For wn = 0 To ds.Tables("mp_modelo_cor").Rows.Count - 1
            With ds.Tables("mp_modelo_cor").Rows(wn)
                If .Item("padrao") = True Then
                    wn_linhapadrao = wn
                    Exit For
                End If
            End With
        Next
        Dim wc_codpai As String = ""
        With ds.Tables("mp_modelo").Rows(0)

            wc_codpai = .Item("cod_modelo")
            If .Item("usarskuantigo") = True Then
                wc_codpai = .Item("skuantigo")
            End If

            wc_retorno = wc_retorno & "{'sku':'" & wc_codpai & "',"

            wc_json_photos = JSON_fotos_filho(ds.Tables("mp_modelo_cor"), wn_linhapadrao) & ","
            If wc_json_photos <> "" Then
                wc_retorno = wc_retorno & wc_json_photos
            End If

        End With

        Dim wl_skuantigo As Boolean = False
        If ds.Tables("mp_parametros").Rows(0).Item("skuantigo") = True Then
            wl_skuantigo = True
        End If
        wc_retorno = wc_retorno & "'variations':["

        For wn = 0 To ds.Tables("mp_modelo_cor").Rows.Count - 1

            With ds.Tables("mp_modelo_cor").Rows(wn)

                wc_json_variations = JSON_filhos_sofoto(.Item("cod_modelocor"), wn, ds.Tables("mp_modelo").Rows(0).Item("produtomp"), wl_skuantigo, ds.Tables("mp_modelo_cor"), ds.Tables("produto"), ds.Tables("mp_filhoantigo"), .Item("novoestoque"))
                wc_retorno = wc_retorno & wc_json_variations

            End With

        Next

        Dim wm1 As Integer = Len(wc_retorno)
        If Mid(wc_retorno, wm1, 1) = "," Then
            wc_retorno = Mid(wc_retorno, 1, wm1 - 1)
        End If

        wc_retorno = wc_retorno & "]"

        wc_retorno = wc_retorno & "}"

        Return wc_retorno
    End Function

    ''' <summary>
    ''' Builds variation objects that carry only the child SKU, resolved as in JSON_filhos, and that
    ''' colour's photos; each object ends with "},".
    ''' </summary>
    Public Function JSON_filhos_sofoto(ByVal wn_codmodelocor As Integer, ByVal wn_linhamodelocor As Integer, ByVal wc_nomepai As String, ByVal wl_skuantigo As Boolean, ByVal tbModeloCor As DataTable, ByVal tbProduto As DataTable, ByVal tbFilhoAntigo As DataTable, ByVal wl_novoestoque As Boolean) As String
        Dim wc_retorno As String = ""
        Dim wn As Integer
        Dim wc_codfilho As String
        For wn = 0 To tbProduto.Rows.Count - 1

            With tbProduto.Rows(wn)
                If .Item("cod_modelocor") = wn_codmodelocor Then
                    wc_codfilho = .Item("codbarras")
                    If wl_skuantigo = True Then
                        wc_codfilho = retornar_skuantigo_filho(wc_codfilho, tbFilhoAntigo)
                    End If
                    wc_retorno = wc_retorno & "{"
                    wc_retorno = wc_retorno & "'sku':'" & wc_codfilho & "',"
                    wc_retorno = wc_retorno & JSON_fotos_filho(tbModeloCor, wn_linhamodelocor)
                    wc_retorno = wc_retorno & "},"
                End If
            End With
        Next
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Sends only a model's description, with line breaks turned into &lt;br&gt;. It goes to the
    ''' parent SKU, or to each colour's skucorantigo in per-colour mode. The query is the same as in
    ''' the other model routines, plus descricaomp. Messages here are shown every time, since there
    ''' is no wl_mensagens switch.
    ''' </summary>
    Public Function atualizar_produto_descricaocompleta_plugg(ByVal wn_codmodelo As Integer, ByVal wn_codmodelomp As Integer) As Boolean

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")

        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        tabelas_SELECT_inserirtabela(tbTabelas, "mp_modelo", "mp_modelo", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo.cod_modelo")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo.descricaomp")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo_cor.codigo as cod_modelocormp")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo_cor.cod_modelocor")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo.usarskuantigo")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo.skuantigo")
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "mp_modelo_cor.skucorantigo")
        tabelas_SELECT_inserirjoin(tbJoin, "mp_modelo", "inner join mp_modelo_cor on mp_modelo.codigo=mp_modelo_cor.cod_modelomp")
        tabelas_SELECT_inserirwhere(tbWhere, "mp_modelo", "mp_modelo.codigo", "Int", wn_codmodelomp, Today, "", 0, False, "=")

        Dim dt As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dt = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dt = ws.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If
            fechar_aguardando()
            If tb_Vazia(dt) Then
                mensagem("Atenção!", "Produto não foi atualizado. Verifique a atualização do produto na Rotina de Produtos Pendentes de Atualização.")
                Return False
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            mensagem("Atenção!", "Produto não foi atualizado. Verifique a atualização do produto na Rotina de Produtos Pendentes de Atualização.")
            Return False
        End Try
        If dt.Rows.Count = 0 Then
            mensagem("Atenção!", "Produto não foi atualizado. Verifique a atualização do produto na Rotina de Produtos Pendentes de Atualização.")
            Return False
        End If

        Dim wl_nova_rotina_usarskuantigo As Boolean = False
        Dim wc_sku As String
        Dim wc_descricao As String
        wc_sku = wn_codmodelo.ToString
        ' The description comes from the first row; every joined row carries the same model's
        ' descricaomp.
        wc_descricao = incluir_tag_BR(dt.Rows(0).Item("descricaomp"))
        If dt.Rows(0).Item("usarskuantigo") = True Then
            wc_sku = dt.Rows(0).Item("skuantigo")
            If dt.Rows(0).Item("skuantigo") = "NETV_COR_DIFERENTE" Then wl_nova_rotina_usarskuantigo = True
        End If

        Dim wc_json As String = ""

        If wl_nova_rotina_usarskuantigo = False Then
            Try
                wc_json = "{'sku':'" & wc_sku & "','description': " & JsonConvert.ToString(wc_descricao) & "}"
                enviar_pai_unico_descricaoQG(wc_json, wc_sku)
                Return True
            Catch ex As Exception
                erro_comum(Err.Description)
                Return False
            End Try
        Else
            Try
                Dim wn As Integer
                For wn = 0 To dt.Rows.Count - 1
                    ' Each colour parent gets the same description text, placed next to its own
                    ' skucorantigo.
                    wc_json = "{'sku':'" & dt.Rows(wn).Item("skucorantigo") & "','description': " & JsonConvert.ToString(wc_descricao) & "}"
                    enviar_pai_unico_descricaoQG(wc_json, dt.Rows(wn).Item("skucorantigo"))
                Next
                Return True
            Catch ex As Exception
                erro_comum(Err.Description)
                Return False
            End Try
        End If
    End Function

    ''' <summary>
    ''' Sends a description-only JSON through enviar_produto_pluggto. 200, 201 and 400 pass
    ''' silently; other codes and a failed send show a warning. Unlike enviar_pai_unico, no database
    ''' flag is changed.
    ''' </summary>
    Public Function enviar_pai_unico_descricaoQG(ByVal wc_json As String, ByVal wc_skupai As String) As Boolean
        Try
            If enviar_produto_pluggto(wc_skupai, wc_json) = True Then
                Select Case stMarketPlace.StatusCode
                    Case 200, 201
                    Case 400
                    Case Else
                        mensagem("Atenção!", "Retorno não identificado código " & stMarketPlace.StatusCode & ". Verifique a atualização do produto na Rotina de Produtos Pendentes de Atualização.")
                End Select
            Else
                mensagem("Atenção!", "Produto não foi atualizado. Verifique a atualização do produto na Rotina de Produtos Pendentes de Atualização.")
            End If
            Return True
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ' True when the text holds either of the two.
    Private Function verificar_texto_existe_string_2(ByVal wc_texto As String, ByVal wc_procura1 As String, ByVal wc_procura2 As String) As Boolean
        Return verificar_texto_existe_string(wc_texto, wc_procura1) Or verificar_texto_existe_string(wc_texto, wc_procura2)
    End Function

End Module
