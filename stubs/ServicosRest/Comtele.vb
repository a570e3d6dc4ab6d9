' Stands in for the Comtele SMS gateway (v2 send with an auth-key header): checks and accepts each message, and lists it on the console.
Module Comtele

    Public Sub atender(ByVal ctx As HttpListenerContext, ByVal wc_caminho As String)
        If wc_caminho <> "/api/v2/send" OrElse ctx.Request.HttpMethod <> "POST" Then
            responder(ctx, 404, New JObject From {{"Success", False}, {"Message", "Not found"}})
            Return
        End If
        If String.IsNullOrEmpty(ctx.Request.Headers("auth-key")) Then
            responder(ctx, 401, New JObject From {{"Success", False}, {"Object", Nothing}, {"Message", "Chave de autenticação inválida."}})
            Return
        End If
        Dim sms As JObject = ler_json(ler_corpo(ctx))
        Dim wc_para As String = CStr(sms("Receivers"))
        Dim wc_msg As String = CStr(sms("Content"))
        If String.IsNullOrEmpty(wc_msg) OrElse String.IsNullOrEmpty(wc_para) OrElse Not wc_para.All(AddressOf Char.IsDigit) Then
            responder(ctx, 400, New JObject From {{"Success", False}, {"Object", Nothing}, {"Message", "Destinatário ou conteúdo inválido."}})
            Return
        End If
        ' No SMS is sent: the stub only writes it to the console, where the real gateway delivers
        ' it.
        Console.WriteLine("SMS Comtele para " & wc_para & ": " & wc_msg)
        responder(ctx, 200, New JObject From {{"Success", True}, {"Object", New JObject From {{"requestUniqueId", Guid.NewGuid().ToString()}}}, {"Message", "Mensagem enviada."}})
    End Sub

End Module
