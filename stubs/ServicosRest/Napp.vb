' Stands in for the Napp data exchange API (auth, upload links, file list, download links) and its file storage: files kept in memory.
Module Napp
    Private ReadOnly tokens As New HashSet(Of String)
    ''' <summary>
    ''' Files live only in this process's memory and are lost when it stops, unlike the real
    ''' storage.
    ''' </summary>
    Private ReadOnly arquivos As New Dictionary(Of String, Byte())

    Public Sub atender(ByVal ctx As HttpListenerContext, ByVal wc_caminho As String)
        Dim wc_base As String = "http://" & ctx.Request.Url.Authority & "/napp/arquivos/"
        If wc_caminho.StartsWith("/arquivos/") Then
            Dim wc_nome As String = Uri.UnescapeDataString(wc_caminho.Substring(10))
            If ctx.Request.HttpMethod = "PUT" Then
                Using ms As New MemoryStream()
                    ctx.Request.InputStream.CopyTo(ms)
                    arquivos(wc_nome) = ms.ToArray()
                End Using
                responder(ctx, 200, New JObject From {{"name", wc_nome}})
            ElseIf arquivos.ContainsKey(wc_nome) Then
                responder(ctx, 200, arquivos(wc_nome), "application/octet-stream")
            Else
                responder(ctx, 404, New JObject From {{"message", "File not found"}})
            End If
            Return
        End If
        If wc_caminho = "/api/auth" Then
            Dim corpo As JObject = ler_json(ler_corpo(ctx))
            ' Any non-empty username and password get a token here; the real service checks them.
            If String.IsNullOrEmpty(CStr(corpo("username"))) OrElse String.IsNullOrEmpty(CStr(corpo("password"))) Then
                responder(ctx, 401, New JObject From {{"message", "Invalid username or password"}})
                Return
            End If
            Dim wc_token As String = Guid.NewGuid().ToString("N")
            tokens.Add(wc_token)
            responder(ctx, 200, New JObject From {{"access_token", wc_token}})
            Return
        End If
        If Not tokens.Contains(token_pedido(ctx)) Then
            responder(ctx, 401, New JObject From {{"message", "Unauthorized"}})
            Return
        End If
        Select Case wc_caminho
            Case "/api/upload"
                Dim links As New JArray
                For Each f As JToken In ler_json(ler_corpo(ctx))("files")
                    links.Add(New JObject From {{"name", f("name")}, {"type", f("type")}, {"url", wc_base & Uri.EscapeDataString(CStr(f("name")))}})
                Next
                responder(ctx, 200, New JObject From {{"uploadFiles", links}})
            Case "/api/files/list"
                responder(ctx, 200, New JObject From {{"files", New JArray(arquivos.Keys.Select(Function(n) New JObject From {{"file", n}}))}})
            Case "/api/files/download"
                Dim links As New JArray
                For Each f As JToken In ler_json(ler_corpo(ctx))("files")
                    If arquivos.ContainsKey(CStr(f("name"))) Then links.Add(New JObject From {{"name", f("name")}, {"url", wc_base & Uri.EscapeDataString(CStr(f("name")))}})
                Next
                responder(ctx, 200, New JObject From {{"downloadUrls", links}})
            Case Else
                responder(ctx, 404, New JObject From {{"message", "Not found"}})
        End Select
    End Sub

End Module
