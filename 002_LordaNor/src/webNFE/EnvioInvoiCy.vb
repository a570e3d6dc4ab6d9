Imports System.IO
Imports System.Net
Imports System.Runtime.Serialization
Imports System.Text
Imports System.Xml

' Sends the NF-e issuing request (SOAP 1.1, action InvoiCyaction/ARECEPCAO.Execute) and reads the
' reply; used by the recepcaoSoapPortClient of webNFE and of webHomologacao.
Module EnvioInvoiCy
    Private Const wc_soap As String = "http://schemas.xmlsoap.org/soap/envelope/"

    ' The address comes from the environment variable named by the client.
    Public Function endereco_servico(ByVal wc_variavel As String) As String
        Dim wc_endereco As String = Environment.GetEnvironmentVariable(wc_variavel)
        ' Nothing and an empty value both count as unset. The message names the variable, so the
        ' missing setting can be found.
        If String.IsNullOrEmpty(wc_endereco) Then
            Throw New InvalidOperationException("Endereço do serviço de NF-e não configurado (" & wc_variavel & ").")
        End If
        Return wc_endereco
    End Function

    Public Function executar(Of TRetorno)(ByVal wc_endereco As String, ByVal wo_invoicy As Object) As TRetorno
        Dim wo_envio As New MemoryStream()
        ' UTF8Encoding(False) writes no byte-order mark, so the bytes agree with the charset in
        ' the Content-Type header.
        Using xw As XmlWriter = XmlWriter.Create(wo_envio, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
            xw.WriteStartElement("soap", "Envelope", wc_soap)
            xw.WriteStartElement("soap", "Body", wc_soap)
            xw.WriteStartElement("Execute", "InvoiCy")
            ' The serializer uses the runtime type of wo_invoicy with the root name Invoicy in
            ' namespace InvoiCy, giving Envelope/Body/Execute/Invoicy.
            Dim wo_serializador As New DataContractSerializer(wo_invoicy.GetType(), "Invoicy", "InvoiCy")
            wo_serializador.WriteObject(xw, wo_invoicy)
            xw.WriteEndElement()
            xw.WriteEndElement()
            ' These three calls close Execute, Body and Envelope. The writer flushes into wo_envio
            ' when the Using block disposes it, which is why ToArray is called only after the
            ' block.
            xw.WriteEndElement()
        End Using

        Dim wo_web As New WebClient()
        wo_web.Headers(HttpRequestHeader.ContentType) = "text/xml; charset=utf-8"
        ' SOAP 1.1 sends the action as a quoted string.
        wo_web.Headers("SOAPAction") = """InvoiCyaction/ARECEPCAO.Execute"""
        Dim wb_resposta As Byte()
        Try
            wb_resposta = wo_web.UploadData(wc_endereco, "POST", wo_envio.ToArray())
        Catch ex As WebException When ex.Response IsNot Nothing
            ' A SOAP fault comes with status 500; its text is the error.
            Using leitor As New StreamReader(ex.Response.GetResponseStream())
                ' Only errors that carry a response reach here. Timeouts and name failures have no
                ' response and propagate as the original WebException. A body that is not XML
                ' makes LoadXml throw.
                Dim wo_falha As New XmlDocument()
                wo_falha.LoadXml(leitor.ReadToEnd())
                Dim no_texto As XmlNode = wo_falha.SelectSingleNode("//*[local-name()='faultstring']")
                Throw New Exception(If(no_texto Is Nothing, ex.Message, no_texto.InnerText))
            End Using
        End Try

        Using xr As XmlReader = XmlReader.Create(New MemoryStream(wb_resposta))
            ' ReadToFollowing skips the envelope and stops at the first Invoicyretorno in the
            ' InvoiCy namespace, however deep it is nested.
            If Not xr.ReadToFollowing("Invoicyretorno", "InvoiCy") Then
                Throw New Exception("Resposta do serviço de NF-e sem Invoicyretorno.")
            End If
            Dim wo_leitor As New DataContractSerializer(GetType(TRetorno), "Invoicyretorno", "InvoiCy")
            Return CType(wo_leitor.ReadObject(xr), TRetorno)
        End Using
    End Function
End Module
