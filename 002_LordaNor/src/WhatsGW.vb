Imports Newtonsoft.Json.Linq
Imports RestSharp

' WhatsApp messages through the WhatsGW gateway. The address comes from LN_WHATSGW_URL (by default the
' stand-in on this machine).
Module WhatsGW
    Private ReadOnly wc_urlwhatsgw As String = If(Environment.GetEnvironmentVariable("LN_WHATSGW_URL"), "http://127.0.0.1:8091/whatsgw")

    ''' <summary>
    ''' Sends stSMS.mensagem to stSMS.fone (country code 55 added) from the number stSMS.phonenumber
    ''' with the key stSMS.apikey. Returns "000" when sent, otherwise "XXX" and the gateway's message.
    ''' </summary>
    Public Function enviarWhatsApp() As String
        Try
            Dim client As New RestClient(wc_urlwhatsgw & "/api/WhatsGw/Send")
            Dim request As New RestRequest(wc_urlwhatsgw & "/api/WhatsGw/Send", Method.POST)
            request.AddParameter("apikey", stSMS.apikey)
            request.AddParameter("phone_number", stSMS.phonenumber)
            request.AddParameter("contact_phone_number", "55" & RotinasTexto.conteudo_string_caracteres_validos(stSMS.fone, "0123456789"))
            request.AddParameter("message_custom_id", Now.ToString("yyyyMMddHHmmssfff"))
            request.AddParameter("message_type", "text")
            request.AddParameter("message_body", stSMS.mensagem)
            Dim response As IRestResponse = client.Execute(request)
            If response.StatusCode = 0 Then Return "XXX " & response.ErrorMessage
            Dim resposta As JObject = JObject.Parse(response.Content)
            If CStr(resposta("result")) = "success" Then Return "000"
            Return "XXX " & CStr(resposta("message"))
        Catch ex As Exception
            Return "XXX " & ex.Message
        End Try
    End Function

End Module
