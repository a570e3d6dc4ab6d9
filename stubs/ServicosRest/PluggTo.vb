' Stands in for the PluggTo marketplace hub REST API (oauth token, skus, stock, products, orders, labels): products, stock and orders kept in memory.
Module PluggTo
    Private ReadOnly tokens As New HashSet(Of String)
    ''' <summary>
    ''' Products and orders live only in memory and are lost when the process stops.
    ''' </summary>
    Private ReadOnly produtos As New List(Of JObject)
    Private ReadOnly pedidos As New List(Of JObject)
    Private ReadOnly campos_pessoa As String() = (From wc_lado In {"payer", "receiver"}
                                                  From wc_campo In {"name", "lastname", "email", "phone_area", "phone", "phone2_area", "phone2", "address", "address_number", "address_complement",
                                                                    "address_reference", "additional_info", "neighborhood", "city", "state", "zipcode", "country", "cpf"}
                                                  Select wc_lado & "_" & wc_campo).Concat({"payer_cnpj", "payer_ie", "payer_company_name", "payer_razao_social", "payer_document"}).ToArray()

    Public Sub atender(ByVal ctx As HttpListenerContext, ByVal wc_caminho As String)
        Dim partes As String() = wc_caminho.Trim("/"c).Split("/"c)
        Dim wc_metodo As String = ctx.Request.HttpMethod
        If partes(0) = "oauth" Then
            autenticar(ctx)
            Return
        End If
        If Not tokens.Contains(token_pedido(ctx)) Then
            responder(ctx, 401, erro("Unauthorized"))
            Return
        End If
        Dim wc_id As String = If(partes.Length > 1, Uri.UnescapeDataString(partes(1)), "")
        Dim corpo As JObject = Nothing
        If wc_metodo = "PUT" OrElse wc_metodo = "POST" Then corpo = ler_json(ler_corpo(ctx))
        Select Case partes(0) & If(partes.Length > 2, "/" & partes(2), "") & ":" & wc_metodo
            Case "skus:PUT"
                Dim alvo As JObject = achar_sku(wc_id)
                If alvo Is Nothing Then
                    corpo("sku") = wc_id
                    corpo("id") = novo_id()
                    produtos.Add(corpo)
                    responder(ctx, 201, New JObject From {{"Product", corpo}})
                Else
                    mesclar(alvo, corpo)
                    responder(ctx, 200, New JObject From {{"Product", alvo}})
                End If
            Case "skus:GET"
                Dim alvo As JObject = achar_sku(wc_id)
                If alvo Is Nothing Then responder(ctx, 404, erro("Product not found")) Else responder(ctx, 200, New JObject From {{"Product", alvo}})
            Case "skus:DELETE"
                Dim alvo As JObject = produtos.FirstOrDefault(Function(p) CStr(p("sku")) = wc_id)
                If alvo Is Nothing Then
                    responder(ctx, 404, erro("Product not found"))
                Else
                    produtos.Remove(alvo)
                    responder(ctx, 200, New JObject From {{"Product", alvo}})
                End If
            Case "skus/stock:PUT"
                atualizar_estoque(ctx, wc_id, corpo)
            Case "products:GET"
                responder(ctx, 200, lista("Product", produtos))
            Case "orders:POST"
                Dim pedido As JObject = If(TryCast(corpo("Order"), JObject), corpo)
                pedido("id") = novo_id()
                If pedido("created") Is Nothing Then pedido("created") = Date.UtcNow.ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                If pedido("ack") Is Nothing Then pedido("ack") = False
                ' The hub's order carries every buyer and receiver field: one the channel did not give is answered as null.
                For Each wc_campo As String In campos_pessoa
                    If pedido(wc_campo) Is Nothing Then pedido(wc_campo) = JValue.CreateNull()
                Next
                ' Each shipment as the hub answers it: label_info first, then its fields, cfops, and its own id last.
                For Each envio As JObject In If(TryCast(pedido("shipments"), JArray), New JArray).OfType(Of JObject)()
                    If envio("label_info") Is Nothing Then envio.AddFirst(New JProperty("label_info", New JObject))
                    Dim wo_cfops As JToken = If(envio("cfops"), JValue.CreateNull()), wo_id As JToken = If(envio("id"), New JValue(novo_id()))
                    envio.Remove("cfops") : envio.Remove("id")
                    envio("cfops") = wo_cfops : envio("id") = wo_id
                Next
                pedidos.Add(pedido)
                responder(ctx, 201, New JObject From {{"Order", pedido}})
            Case "orders:GET"
                If wc_id = "" Then
                    responder(ctx, 200, lista("Order", filtrar_pedidos(ctx.Request.QueryString)))
                Else
                    ' One order is answered as a list of one, the form the program's reader (cut by the "{""Order"":" markers) takes.
                    Dim pedido As JObject = pedidos.FirstOrDefault(Function(p) CStr(p("id")) = wc_id)
                    If pedido Is Nothing Then responder(ctx, 404, erro("Order not found")) Else responder(ctx, 200, lista("Order", New List(Of JObject) From {pedido}))
                End If
            Case "orders:PUT"
                Dim pedido As JObject = pedidos.FirstOrDefault(Function(p) CStr(p("id")) = wc_id)
                If pedido Is Nothing Then
                    responder(ctx, 404, erro("Order not found"))
                Else
                    mesclar(pedido, corpo)
                    pedido("modified") = Date.UtcNow.ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                    responder(ctx, 200, New JObject From {{"Order", pedido}})
                End If
            Case "labels:GET"
                etiquetas(ctx, If(ctx.Request.QueryString("orders"), ""))
            Case Else
                responder(ctx, 404, erro("Not found"))
        End Select
    End Sub

    ' grant_type=password with client and user credentials filled in gives a new token.
    Private Sub autenticar(ByVal ctx As HttpListenerContext)
        Dim campos = System.Web.HttpUtility.ParseQueryString(ler_corpo(ctx))
        For Each wc_campo As String In {"client_id", "client_secret", "username", "password"}
            ' Any non-empty credentials are accepted here; the real hub checks them against its
            ' accounts.
            If String.IsNullOrEmpty(campos(wc_campo)) Then
                responder(ctx, 401, New JObject From {{"error", True}, {"type", "invalid_client"}, {"message", "Invalid credentials: " & wc_campo}})
                Return
            End If
        Next
        If campos("grant_type") <> "password" Then
            responder(ctx, 400, New JObject From {{"error", True}, {"type", "unsupported_grant_type"}, {"message", "Unsupported grant type"}})
            Return
        End If
        Dim wc_token As String = Guid.NewGuid().ToString("N")
        tokens.Add(wc_token)
        ' expires_in is sent, but nothing ever removes the token from tokens, so it stays valid
        ' here until the process stops.
        responder(ctx, 200, New JObject From {{"access_token", wc_token}, {"token_type", "Bearer"}, {"expires_in", 3600}, {"refresh_token", Guid.NewGuid().ToString("N")}})
    End Sub

    Private Sub atualizar_estoque(ByVal ctx As HttpListenerContext, ByVal wc_sku As String, ByVal corpo As JObject)
        Dim alvo As JObject = achar_sku(wc_sku)
        If alvo Is Nothing Then
            responder(ctx, 404, erro("Product not found"))
            Return
        End If
        Dim wn_atual As Decimal = If(alvo("quantity") Is Nothing, 0D, CDec(alvo("quantity")))
        Dim wn_qtd As Decimal = CDec(corpo("quantity"))
        Dim wn_novo As Decimal
        Select Case CStr(corpo("action"))
            Case "increase" : wn_novo = wn_atual + wn_qtd
            Case "decrease" : wn_novo = wn_atual - wn_qtd
            Case Else : wn_novo = wn_qtd
        End Select
        If wn_novo = wn_atual AndAlso alvo("quantity") IsNot Nothing Then
            responder(ctx, 400, erro("Changes not found in the document"))
            Return
        End If
        alvo("quantity") = If(wn_novo = Math.Truncate(wn_novo), New JValue(CLng(wn_novo)), New JValue(wn_novo))
        responder(ctx, 200, New JObject From {{"Product", alvo}})
    End Sub

    ' A product's sku, or one of its variations' sku.
    Private Function achar_sku(ByVal wc_sku As String) As JObject
        For Each p As JObject In produtos
            If CStr(p("sku")) = wc_sku Then Return p
            Dim variacoes As JArray = TryCast(p("variations"), JArray)
            If variacoes IsNot Nothing Then
                For Each v As JToken In variacoes
                    If TypeOf v Is JObject AndAlso CStr(v("sku")) = wc_sku Then Return CType(v, JObject)
                Next
            End If
        Next
        Return Nothing
    End Function

    ' Fields replace fields; array entries with a sku, id or url update the entry with the same key
    ' (or drop it when they carry remove: true); other entries are appended.
    Private Sub mesclar(ByVal destino As JObject, ByVal origem As JObject)
        For Each prop As JProperty In origem.Properties()
            Dim atual As JArray = TryCast(destino(prop.Name), JArray)
            If prop.Value.Type <> JTokenType.Array OrElse atual Is Nothing Then
                destino(prop.Name) = prop.Value.DeepClone()
                Continue For
            End If
            For Each item As JToken In CType(prop.Value, JArray)
                Dim wc_chave As String = {"sku", "id", "url"}.FirstOrDefault(Function(c) TypeOf item Is JObject AndAlso item(c) IsNot Nothing)
                Dim existente As JObject = Nothing
                If wc_chave IsNot Nothing Then existente = atual.OfType(Of JObject)().FirstOrDefault(Function(e) CStr(e(wc_chave)) = CStr(item(wc_chave)))
                If wc_chave IsNot Nothing AndAlso item("remove") IsNot Nothing AndAlso CBool(item("remove")) Then
                    If existente IsNot Nothing Then atual.Remove(existente)
                ElseIf existente IsNot Nothing Then
                    mesclar(existente, CType(item, JObject))
                Else
                    atual.Add(item.DeepClone())
                End If
            Next
        Next
    End Sub

    ' Query fields status, ack, created (fromtoto, yyyy-MM-dd) and delivery_type.
    Private Function filtrar_pedidos(ByVal q As Specialized.NameValueCollection) As List(Of JObject)
        Dim lista As IEnumerable(Of JObject) = pedidos
        If Not String.IsNullOrEmpty(q("status")) Then lista = lista.Where(Function(p) q("status").Split(","c).Contains(CStr(p("status"))))
        If Not String.IsNullOrEmpty(q("ack")) Then lista = lista.Where(Function(p) CBool(p("ack")) = (q("ack") = "true"))
        If Not String.IsNullOrEmpty(q("delivery_type")) Then lista = lista.Where(Function(p) CStr(p("delivery_type")) = q("delivery_type"))
        If Not String.IsNullOrEmpty(q("created")) Then
            Dim wc_datas As String() = q("created").Split(New String() {"to"}, StringSplitOptions.None)
            Dim wc_fim As String = wc_datas(wc_datas.Length - 1)
            lista = lista.Where(Function(p) Left(CStr(p("created")), 10) >= wc_datas(0) AndAlso Left(CStr(p("created")), 10) <= wc_fim)
        End If
        Return lista.ToList()
    End Function

    ' Links of the label documents of the orders named; 400 when an order is unknown or has none.
    Private Sub etiquetas(ByVal ctx As HttpListenerContext, ByVal wc_ids As String)
        Dim urls As New JArray
        For Each wc_id As String In wc_ids.Split(","c)
            Dim pedido As JObject = pedidos.FirstOrDefault(Function(p) CStr(p("id")) = wc_id)
            If pedido Is Nothing Then
                responder(ctx, 400, erro("Order not found: " & wc_id))
                Return
            End If
            Dim documentos As JArray = TryCast(pedido("documents"), JArray)
            If documentos IsNot Nothing Then
                For Each d As JToken In documentos
                    If CStr(d("type")) = "label" AndAlso d("url") IsNot Nothing Then urls.Add(d("url"))
                Next
            End If
        Next
        If urls.Count = 0 Then
            responder(ctx, 400, erro("Labels not found"))
            Return
        End If
        responder(ctx, 200, New JObject From {{"urls", urls}})
    End Sub

    ' The list goes last, as the hub sends it.
    Private Function lista(ByVal wc_tipo As String, ByVal itens As List(Of JObject)) As JObject
        Dim resultado As New JArray(itens.Select(Function(i) New JObject From {{wc_tipo, i}}))
        Return New JObject From {{"total", itens.Count}, {"showing", itens.Count}, {"limit", itens.Count}, {"result", resultado}}
    End Function

    Private Function erro(ByVal wc_mensagem As String) As JObject
        Return New JObject From {{"error", True}, {"message", wc_mensagem}}
    End Function

    Private Function novo_id() As String
        Return Guid.NewGuid().ToString("N").Substring(0, 24)
    End Function

End Module
