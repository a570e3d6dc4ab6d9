Imports Newtonsoft.Json.Linq
Imports RestSharp

' SMS through the Zenvia and Comtele gateways. The addresses come from LN_ZENVIA_URL and LN_COMTELE_URL
' (by default the stand-in on this machine). Both return "000" when the message was accepted.
Module sms_zenvia
    Private ReadOnly wc_urlzenvia As String = If(Environment.GetEnvironmentVariable("LN_ZENVIA_URL"), "http://127.0.0.1:8091/zenvia")
    Private ReadOnly wc_urlcomtele As String = If(Environment.GetEnvironmentVariable("LN_COMTELE_URL"), "http://127.0.0.1:8091/comtele")

    ''' <summary>
    ''' Returns Zenvia's detail code ("000" sent, others are looked up in cb_retornosms), or "XXX" and
    ''' the error text when there is no answer.
    ''' </summary>
    Public Function enviar_sms_zenvia_api_local(ByVal wc_fone As String, ByVal wc_mensagem As String, ByVal wc_senha As String, ByVal wc_usuario As String) As String
        Try
            Dim client As New RestClient(wc_urlzenvia & "/services/send-sms")
            client.Authenticator = New Authenticators.HttpBasicAuthenticator(wc_usuario, wc_senha)
            Dim request As New RestRequest(wc_urlzenvia & "/services/send-sms", Method.POST)
            request.AddHeader("Accept", "application/json")
            Dim jo As New JObject From {{"sendSmsRequest", New JObject From {{"to", wc_fone}, {"msg", wc_mensagem}, {"id", Now.ToString("yyyyMMddHHmmssfff")}}}}
            request.AddParameter("application/json", jo.ToString(), ParameterType.RequestBody)
            Dim response As IRestResponse = client.Execute(request)
            If response.StatusCode = 0 Then Return "XXX " & response.ErrorMessage
            Dim wc_codigo As String = CStr(JObject.Parse(response.Content).SelectToken("sendSmsResponse.detailCode"))
            If String.IsNullOrEmpty(wc_codigo) Then Return "XXX " & response.StatusCode & " " & response.Content
            Return wc_codigo
        Catch ex As Exception
            Return "XXX " & ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Comtele takes the key (wc_senha) in the auth-key header and the sender name (wc_usuario).
    ''' Returns "000" when sent, otherwise "XXX" and the gateway's message.
    ''' </summary>
    Public Function enviar_sms_comtele_api_local(ByVal wc_fone As String, ByVal wc_mensagem As String, ByVal wc_senha As String, ByVal wc_usuario As String) As String
        Try
            Dim client As New RestClient(wc_urlcomtele & "/api/v2/send")
            Dim request As New RestRequest(wc_urlcomtele & "/api/v2/send", Method.POST)
            request.AddHeader("auth-key", wc_senha)
            request.AddHeader("Accept", "application/json")
            Dim jo As New JObject From {{"Sender", wc_usuario}, {"Receivers", wc_fone}, {"Content", wc_mensagem}}
            request.AddParameter("application/json", jo.ToString(), ParameterType.RequestBody)
            Dim response As IRestResponse = client.Execute(request)
            If response.StatusCode = 0 Then Return "XXX " & response.ErrorMessage
            Dim resposta As JObject = JObject.Parse(response.Content)
            If CBool(resposta("Success")) Then Return "000"
            Return "XXX " & CStr(resposta("Message"))
        Catch ex As Exception
            Return "XXX " & ex.Message
        End Try
    End Function

End Module
