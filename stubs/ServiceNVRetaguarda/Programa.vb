' Stands in for the program's own SOAP service ServiceNVRetaguarda: SOAP 1.1 on 127.0.0.1, each operation answered by the same-named function of part 002's WebServiceLocal.
Imports System.Net
Imports System.Reflection
Imports System.Xml.Serialization

Module Programa
    Const wc_soap As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Const wc_tempuri As String = "http://tempuri.org/"

    Private wc_conexao As String
    Private tipoFuncoes As Type
    Private tipoVariaveis As Type
    Private tipoCliente As Type

    ' usage: ServiceNVRetaguarda.exe [--porta N] [--conexao "...Initial Catalog=DB{0}..."]
    '   (or LN_RETAGUARDA_PORTA, default 8092; LN_RETAGUARDA_CONEXAO, {0} is the call's wn_registro)
    Sub Main(ByVal args As String())
        Dim wn_porta As Integer = CInt(If(Environment.GetEnvironmentVariable("LN_RETAGUARDA_PORTA"), "8092"))
        wc_conexao = If(Environment.GetEnvironmentVariable("LN_RETAGUARDA_CONEXAO"),
                        "User ID=sa;PWD=x;Initial Catalog=DB{0};Connect Timeout=5;Data Source=127.0.0.1," & If(Environment.GetEnvironmentVariable("LN_SQL_PORTA"), "1433"))
        For i As Integer = 0 To args.Length - 2
            If args(i) = "--porta" Then wn_porta = CInt(args(i + 1))
            If args(i) = "--conexao" Then wc_conexao = args(i + 1)
        Next

        Dim programa As Assembly = Assembly.Load("LordaNor")
        tipoFuncoes = programa.GetType("LordaNor.WebServiceLocal", True)
        tipoVariaveis = programa.GetType("LordaNor.VariaveisPublicas", True)
        tipoCliente = programa.GetType("LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient", True)
        ' The functions run as in direct mode.
        tipoVariaveis.GetField("wc_tipoacesso").SetValue(Nothing, "D")

        Dim ouvinte As New HttpListener()
        ouvinte.Prefixes.Add("http://127.0.0.1:" & wn_porta & "/")
        ouvinte.Start()
        Console.WriteLine("ServiceNVRetaguarda em http://127.0.0.1:" & wn_porta & "/ServiceNVRetaguarda.asmx")
        ' One call at a time: the functions share the program's public variables.
        Do
            atender(ouvinte.GetContext())
        Loop
    End Sub

    Private Sub atender(ByVal ctx As HttpListenerContext)
        Dim wn_status As Integer = 200
        Dim wc_resposta As String
        Try
            Dim wo_pedido As New XmlDocument()
            Using leitor As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
                wo_pedido.LoadXml(leitor.ReadToEnd())
            End Using
            Dim no_corpo As XmlElement = CType(wo_pedido.GetElementsByTagName("Body", wc_soap)(0), XmlElement)
            Dim no_operacao As XmlElement = no_corpo.ChildNodes.OfType(Of XmlElement)().First()
            wc_resposta = executar(no_operacao)
        Catch ex As Exception
            If TypeOf ex Is TargetInvocationException AndAlso ex.InnerException IsNot Nothing Then ex = ex.InnerException
            Console.WriteLine(ex.ToString())
            wn_status = 500
            wc_resposta = envelope("<soap:Fault><faultcode>soap:Server</faultcode><faultstring>" & System.Security.SecurityElement.Escape(ex.Message) & "</faultstring></soap:Fault>")
        End Try
        Dim wb As Byte() = New UTF8Encoding(False).GetBytes(wc_resposta)
        ctx.Response.StatusCode = wn_status
        ctx.Response.ContentType = "text/xml; charset=utf-8"
        ctx.Response.ContentLength64 = wb.Length
        ctx.Response.OutputStream.Write(wb, 0, wb.Length)
        ctx.Response.Close()
    End Sub

    ' Calls WebServiceLocal.<operation> with the request's arguments and writes its answer as the proxy reads it.
    Private Function executar(ByVal no_operacao As XmlElement) As String
        Dim wc_operacao As String = no_operacao.LocalName
        Console.WriteLine(Now.ToString("HH:mm:ss") & " " & wc_operacao)
        ' The operation is picked from the body's first element, matched case-insensitively, and
        ' the SOAPAction header is never read; an ASMX service routes requests by SOAPAction by
        ' default.
        Dim funcoes As MethodInfo() = tipoFuncoes.GetMethods(BindingFlags.Public Or BindingFlags.Static).Where(Function(m) String.Equals(m.Name, wc_operacao, StringComparison.OrdinalIgnoreCase)).ToArray()
        If funcoes.Length = 0 Then
            Throw New Exception("Operação " & wc_operacao & " não existe em WebServiceLocal.")
        End If
        ' The proxy's parameters name the request's elements, in the order of the function's parameters.
        Dim proxy As MethodInfo = tipoCliente.GetMethods().FirstOrDefault(Function(m) m.Name = wc_operacao AndAlso m.ReturnType IsNot GetType(Void))
        Dim nomes As List(Of String)
        If proxy IsNot Nothing Then
            nomes = proxy.GetParameters().Select(Function(p) p.Name).ToList()
        Else
            nomes = funcoes(0).GetParameters().Select(Function(p) p.Name).ToList()
        End If
        Dim funcao As MethodInfo = If(funcoes.FirstOrDefault(Function(m) m.GetParameters().Length = nomes.Count), funcoes(0))
        Dim parametros As ParameterInfo() = funcao.GetParameters()

        Dim valores(parametros.Length - 1) As Object
        For i As Integer = 0 To parametros.Length - 1
            Dim tipo As Type = tipo_do(parametros(i))
            If parametros(i).IsOptional Then
                valores(i) = parametros(i).DefaultValue
            ElseIf tipo.IsValueType Then
                valores(i) = Activator.CreateInstance(tipo)
            End If
        Next
        For Each no As XmlElement In no_operacao.ChildNodes.OfType(Of XmlElement)()
            Dim i As Integer = nomes.FindIndex(Function(n) String.Equals(n, no.LocalName, StringComparison.OrdinalIgnoreCase))
            If i < 0 OrElse i >= parametros.Length Then Continue For
            valores(i) = serializador(tipo_do(parametros(i)), no.LocalName).Deserialize(New XmlNodeReader(no))
        Next

        ' The call's registration picks the database, as string_conexao does in direct mode.
        tipoVariaveis.GetField("wc_cnDireta").SetValue(Nothing, String.Format(wc_conexao, If(valores.Length > 0, valores(0), "")))
        Dim resultado As Object = funcao.Invoke(Nothing, valores)

        Dim sb As New StringBuilder()
        Using xw As XmlWriter = XmlWriter.Create(sb, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            xw.WriteStartElement(wc_operacao & "Response", wc_tempuri)
            If TypeOf resultado Is IXmlSerializable Then
                ' DataTable / DataSet: schema and diffgram
                xw.WriteStartElement(wc_operacao & "Result", wc_tempuri)
                CType(resultado, IXmlSerializable).WriteXml(xw)
                xw.WriteEndElement()
            ElseIf resultado IsNot Nothing Then
                Dim tipo As Type = If(proxy IsNot Nothing, proxy.ReturnType, resultado.GetType())
                serializador(tipo, wc_operacao & "Result").Serialize(xw, CTypeDynamic(resultado, tipo))
            End If
            xw.WriteEndElement()
        End Using
        Return envelope(sb.ToString())
    End Function

    ' One serializer per type and element name (each new one builds code).
    Private serializadores As New Dictionary(Of String, XmlSerializer)
    Private Function serializador(ByVal tipo As Type, ByVal wc_elemento As String) As XmlSerializer
        Dim wc_chave As String = tipo.FullName & " " & wc_elemento
        If Not serializadores.ContainsKey(wc_chave) Then
            serializadores(wc_chave) = New XmlSerializer(tipo, New XmlRootAttribute(wc_elemento) With {.Namespace = wc_tempuri})
        End If
        Return serializadores(wc_chave)
    End Function

    Private Function tipo_do(ByVal p As ParameterInfo) As Type
        Return If(p.ParameterType.IsByRef, p.ParameterType.GetElementType(), p.ParameterType)
    End Function

    Private Function envelope(ByVal wc_corpo As String) As String
        Return "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & wc_soap & """ xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><soap:Body>" & wc_corpo & "</soap:Body></soap:Envelope>"
    End Function
End Module
