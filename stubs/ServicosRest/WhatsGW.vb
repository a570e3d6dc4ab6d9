' Stands in for the WhatsGW WhatsApp gateway (WhatsGw/Send with apikey and phone numbers): checks and accepts each message, and lists it on the console.
Module WhatsGW
    Private wn_ultimo As Integer

    Public Sub atender(ByVal ctx As HttpListenerContext, ByVal wc_caminho As String)
        ' WhatsGW: Any non-empty apikey and phone_number are accepted, whereas the real WhatsGW
        ' gateway checks the key against an account.
        If wc_caminho.TrimEnd("/"c) <> "/api/WhatsGw/Send" OrElse ctx.Request.HttpMethod <> "POST" Then
            responder(ctx, 404, New JObject From {{"result", "error"}, {"message", "Not found"}})
            Return
        End If
        Dim campos = System.Web.HttpUtility.ParseQueryString(ler_corpo(ctx))
        Dim wc_erro As String = ""
        If String.IsNullOrEmpty(campos("apikey")) Then
            wc_erro = "Invalid apikey"
        ElseIf String.IsNullOrEmpty(campos("phone_number")) Then
            wc_erro = "Invalid phone_number"
        ElseIf String.IsNullOrEmpty(campos("contact_phone_number")) OrElse Not campos("contact_phone_number").All(AddressOf Char.IsDigit) Then
            wc_erro = "Invalid contact_phone_number"
        ElseIf String.IsNullOrEmpty(campos("message_body")) Then
            wc_erro = "Empty message_body"
        End If
        If wc_erro <> "" Then
            responder(ctx, 200, New JObject From {{"result", "error"}, {"message", wc_erro}})
            Return
        End If
        wn_ultimo += 1
        Console.WriteLine("WhatsApp para " & campos("contact_phone_number") & ": " & campos("message_body"))
        responder(ctx, 200, New JObject From {{"result", "success"}, {"phone_state", "connected"}, {"message_id", wn_ultimo}, {"message_custom_id", campos("message_custom_id")}})
    End Sub

End Module
