' Stands in for the outside REST services the program calls: one HTTP listener on 127.0.0.1 serving
' the PluggTo hub (/plugg), Napp (/napp), Zenvia (/zenvia) and Comtele (/comtele) SMS, and WhatsGW (/whatsgw).
Module Programa

    ' usage: ServicosRest.exe [--porta N]   (or LN_SERVICOSREST_PORTA; default 8091)
    Sub Main(ByVal args As String())
        Dim wn_porta As Integer = CInt(If(Environment.GetEnvironmentVariable("LN_SERVICOSREST_PORTA"), "8091"))
        If args.Length >= 2 AndAlso args(0) = "--porta" Then wn_porta = CInt(args(1))
        Dim ouvinte As New HttpListener()
        ouvinte.Prefixes.Add("http://127.0.0.1:" & wn_porta & "/")
        ouvinte.Start()
        Console.WriteLine("ServicosRest em http://127.0.0.1:" & wn_porta & "/")
        Do
            Dim ctx As HttpListenerContext = ouvinte.GetContext()
            Try
                Dim wc_caminho As String = ctx.Request.Url.AbsolutePath
                Dim wc_servico As String = wc_caminho.Split("/"c)(1).ToLowerInvariant()
                wc_caminho = wc_caminho.Substring(wc_servico.Length + 1)
                Select Case wc_servico
                    Case "plugg" : PluggTo.atender(ctx, wc_caminho)
                    Case "napp" : Napp.atender(ctx, wc_caminho)
                    Case "zenvia" : Zenvia.atender(ctx, wc_caminho)
                    Case "comtele" : Comtele.atender(ctx, wc_caminho)
                    Case "whatsgw" : WhatsGW.atender(ctx, wc_caminho)
                    Case Else : responder(ctx, 404, New JObject From {{"message", "Serviço desconhecido: " & wc_servico}})
                End Select
            Catch ex As Exception
                Console.WriteLine(ex.ToString())
                Try
                    responder(ctx, 500, New JObject From {{"message", ex.Message}})
                Catch
                End Try
            End Try
        Loop
    End Sub

    Public Function ler_corpo(ByVal ctx As HttpListenerContext) As String
        Using leitor As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
            Return leitor.ReadToEnd()
        End Using
    End Function

    ' JSON read without turning date text into dates, so it goes back out as it came in.
    Public Function ler_json(ByVal wc_texto As String) As JObject
        Using leitor As New JsonTextReader(New StringReader(wc_texto)) With {.DateParseHandling = DateParseHandling.None}
            Return JObject.Load(leitor)
        End Using
    End Function

    Public Sub responder(ByVal ctx As HttpListenerContext, ByVal wn_status As Integer, ByVal jo As JToken)
        responder(ctx, wn_status, Encoding.UTF8.GetBytes(jo.ToString(Formatting.None)), "application/json; charset=utf-8")
    End Sub

    Public Sub responder(ByVal ctx As HttpListenerContext, ByVal wn_status As Integer, ByVal wb As Byte(), ByVal wc_tipo As String)
        ctx.Response.StatusCode = wn_status
        ctx.Response.ContentType = wc_tipo
        ctx.Response.ContentLength64 = wb.Length
        ctx.Response.OutputStream.Write(wb, 0, wb.Length)
        ctx.Response.Close()
    End Sub

    ' Bearer token of the request, or "".
    Public Function token_pedido(ByVal ctx As HttpListenerContext) As String
        Dim wc As String = If(ctx.Request.Headers("Authorization"), "")
        Return If(wc.StartsWith("Bearer "), wc.Substring(7).Trim(), "")
    End Function

End Module
