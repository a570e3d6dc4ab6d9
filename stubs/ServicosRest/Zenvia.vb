' Stands in for the Zenvia SMS gateway (send-sms with basic authentication): checks and accepts each message, and lists it on the console.
Module Zenvia

    Public Sub atender(ByVal ctx As HttpListenerContext, ByVal wc_caminho As String)
        If wc_caminho <> "/services/send-sms" OrElse ctx.Request.HttpMethod <> "POST" Then
            responder(ctx, 404, New JObject From {{"message", "Not found"}})
            Return
        End If
        Dim wc_aut As String = If(ctx.Request.Headers("Authorization"), "")
        Dim wc_usuario_senha As String = ""
        If wc_aut.StartsWith("Basic ") Then wc_usuario_senha = Encoding.UTF8.GetString(Convert.FromBase64String(wc_aut.Substring(6)))
        ' Zenvia: Any credentials are accepted as long as both the user part and the password part
        ' are non-empty, whereas the real Zenvia gateway checks them against an account.
        If wc_usuario_senha.StartsWith(":") OrElse wc_usuario_senha.EndsWith(":") OrElse Not wc_usuario_senha.Contains(":") Then
            responder(ctx, 401, New JObject From {{"sendSmsResponse", resposta("10", "Error", "900", "Authentication error")}})
            Return
        End If
        Dim sms As JObject = ler_json(ler_corpo(ctx))("sendSmsRequest")
        Dim wc_para As String = CStr(sms("to"))
        Dim wc_msg As String = CStr(sms("msg"))
        Dim jo As JObject
        If String.IsNullOrEmpty(wc_msg) Then
            jo = resposta("10", "Error", "010", "Empty message content")
        ElseIf wc_msg.Length > 160 Then
            jo = resposta("10", "Error", "012", "Message content overflow")
        ElseIf String.IsNullOrEmpty(wc_para) Then
            jo = resposta("10", "Error", "014", "Empty 'to' mobile number")
        ElseIf Not wc_para.All(AddressOf Char.IsDigit) OrElse wc_para.Length < 12 OrElse wc_para.Length > 13 Then
            jo = resposta("10", "Error", "013", "Incorrect or incomplete 'to' mobile number")
        Else
            Console.WriteLine("SMS Zenvia para " & wc_para & ": " & wc_msg)
            jo = resposta("00", "Ok", "000", "Message Sent")
        End If
        responder(ctx, 200, New JObject From {{"sendSmsResponse", jo}})
    End Sub

    Private Function resposta(ByVal wc_status As String, ByVal wc_descstatus As String, ByVal wc_detalhe As String, ByVal wc_descdetalhe As String) As JObject
        Return New JObject From {{"statusCode", wc_status}, {"statusDescription", wc_descstatus}, {"detailCode", wc_detalhe}, {"detailDescription", wc_descdetalhe}}
    End Function

End Module
