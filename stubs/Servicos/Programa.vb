' Stands in for the outside SOAP services the program calls: one HTTP listener on 127.0.0.1 serving
' the licence and NCM service, the postcode service and the NF-e issuing service (SOAP 1.1), and the
' credit bureau (plain text, BoaVista.vb).
Imports System.Net

Module Programa
    Public Const wc_soap As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Public Const wc_tempuri As String = "http://tempuri.org/"

    ' usage: Servicos.exe [--porta N]   (or LN_SERVICOS_PORTA; default 8090)
    Sub Main(ByVal args As String())
        Dim wn_porta As Integer = CInt(If(Environment.GetEnvironmentVariable("LN_SERVICOS_PORTA"), "8090"))
        If args.Length >= 2 AndAlso args(0) = "--porta" Then wn_porta = CInt(args(1))
        Dim ouvinte As New HttpListener()
        ouvinte.Prefixes.Add("http://127.0.0.1:" & wn_porta & "/")
        ouvinte.Start()
        Console.WriteLine("Servicos em http://127.0.0.1:" & wn_porta & "/")
        Do
            atender(ouvinte.GetContext())
        Loop
    End Sub

    Private Sub atender(ByVal ctx As HttpListenerContext)
        Dim wc_caminho As String = ctx.Request.Url.AbsolutePath.ToLowerInvariant()
        Dim wn_status As Integer = 200
        Dim wc_resposta As String
        Try
            If ctx.Request.HttpMethod = "GET" Then
                wc_resposta = InvoiCy.documento_guardado(wc_caminho)
                If wc_resposta Is Nothing Then wn_status = 404 : wc_resposta = ""
            ElseIf wc_caminho = "/boavista" Then
                Using leitor As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
                    wc_resposta = BoaVista.atender(leitor.ReadToEnd())
                End Using
            Else
                Dim wo_pedido As New XmlDocument()
                Using leitor As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
                    wo_pedido.LoadXml(leitor.ReadToEnd())
                End Using
                Dim no_operacao As XmlElement = CType(wo_pedido.GetElementsByTagName("Body", wc_soap)(0), XmlElement).FirstChild
                ' The service is chosen by path alone, and the operation by the body's first
                ' element; the SOAPAction header is ignored, whereas the .asmx services route by
                ' SOAPAction by default.
                Select Case wc_caminho
                    Case "/admservicenv.asmx"
                        wc_resposta = AdmServiceNV.atender(no_operacao)
                    Case "/dne/service.asmx"
                        wc_resposta = Dne.atender(no_operacao)
                    Case "/invoicy/producao", "/invoicy/homologacao"
                        wc_resposta = InvoiCy.atender(no_operacao, "http://" & ctx.Request.Url.Authority)
                    Case Else
                        Throw New Exception("Serviço desconhecido: " & wc_caminho)
                End Select
            End If
        Catch ex As Exception
            wn_status = 500
            wc_resposta = envelope("<soap:Fault><faultcode>soap:Server</faultcode><faultstring>" & System.Security.SecurityElement.Escape(ex.Message) & "</faultstring></soap:Fault>")
        End Try
        Dim wb As Byte() = Encoding.UTF8.GetBytes(wc_resposta)
        ctx.Response.StatusCode = wn_status
        ctx.Response.ContentType = If(wc_caminho = "/boavista", "text/plain", "text/xml") & "; charset=utf-8"
        ctx.Response.ContentLength64 = wb.Length
        ctx.Response.OutputStream.Write(wb, 0, wb.Length)
        ctx.Response.Close()
    End Sub

    Public Function envelope(ByVal wc_corpo As String) As String
        Return "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & wc_soap & """><soap:Body>" & wc_corpo & "</soap:Body></soap:Envelope>"
    End Function

    ' Value of a parameter of an ASMX-style (wrapped, document/literal) request.
    Public Function parametro(ByVal no_operacao As XmlElement, ByVal wc_nome As String) As String
        Dim no As XmlNode = no_operacao.Item(wc_nome, wc_tempuri)
        Return If(no Is Nothing, "", no.InnerText)
    End Function

    ' Answer of an ASMX-style operation: a plain value, or a DataTable/DataSet as schema + diffgram.
    Public Function resposta(ByVal wc_operacao As String, ByVal wo_valor As Object) As String
        Dim sb As New StringBuilder()
        Using xw As XmlWriter = XmlWriter.Create(sb, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            xw.WriteStartElement(wc_operacao & "Response", wc_tempuri)
            xw.WriteStartElement(wc_operacao & "Result", wc_tempuri)
            If TypeOf wo_valor Is System.Xml.Serialization.IXmlSerializable Then
                CType(wo_valor, System.Xml.Serialization.IXmlSerializable).WriteXml(xw)
            ElseIf TypeOf wo_valor Is Boolean Then
                xw.WriteString(If(CBool(wo_valor), "true", "false"))
            Else
                xw.WriteString(CStr(wo_valor))
            End If
            xw.WriteEndElement()
            xw.WriteEndElement()
        End Using
        Return envelope(sb.ToString())
    End Function
End Module
