' Stands in for Google.Apis.Drive.v3 (not served by any registry): the Drive service keeps its files in a local folder, LN_GOOGLEDRIVE_PASTA (by default GoogleDrive under the current folder).
Imports System.Net.Http
Imports Google.Apis.Http
Imports Google.Apis.Services

Namespace Google.Apis.Drive.v3
    Public Class DriveService
        Inherits BaseClientService

        ' Each file is <id> (content) and <id>.json (its Data.File) in Pasta.
        Public ReadOnly Property Pasta As String
        Public ReadOnly Property Files As FilesResource

        Public Sub New(ByVal initializer As BaseClientService.Initializer)
            ' Any HttpClientFactory the caller set on the initializer is replaced, and the
            ' initializer object itself is changed, so uploads never leave the machine, unlike the
            ' real Drive service, which sends them to the Google Drive API.
            MyBase.New(envio_local(initializer))
            Pasta = pasta_local()
            Directory.CreateDirectory(Pasta)
            Files = New FilesResource(Me)
        End Sub

        Private Shared Function pasta_local() As String
            Return If(Environment.GetEnvironmentVariable("LN_GOOGLEDRIVE_PASTA"), Path.Combine(Environment.CurrentDirectory, "GoogleDrive"))
        End Function

        ' Uploads are sent through the real resumable upload code to a handler that writes into the folder.
        Private Shared Function envio_local(ByVal initializer As BaseClientService.Initializer) As BaseClientService.Initializer
            initializer.HttpClientFactory = New FabricaLocal(pasta_local())
            Return initializer
        End Function

        Public Overrides ReadOnly Property Name As String
            Get
                Return "drive"
            End Get
        End Property
        Public Overrides ReadOnly Property BaseUri As String
            Get
                ' This is a fixed local address, unlike the real service's googleapis.com address,
                ' and abrir_envio builds the upload session URIs from it.
                Return "http://drive.local/"
            End Get
        End Property
        Public Overrides ReadOnly Property BasePath As String
            Get
                ' BasePath is empty here, unlike the real service's "drive/v3/" path.
                Return ""
            End Get
        End Property
        Public Overrides ReadOnly Property Features As IList(Of String)
            Get
                Return New String() {}
            End Get
        End Property

        Friend Function caminho(ByVal wc_id As String) As String
            Return Path.Combine(Pasta, wc_id)
        End Function

        Friend Function ler(ByVal wc_id As String) As Data.File
            If String.IsNullOrEmpty(wc_id) OrElse wc_id.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 OrElse Not IO.File.Exists(caminho(wc_id) & ".json") Then
                Throw New GoogleApiException(Name, "File not found: " & wc_id)
            End If
            Return Newtonsoft.Json.JsonConvert.DeserializeObject(Of Data.File)(IO.File.ReadAllText(caminho(wc_id) & ".json"))
        End Function

        ' Writes the metadata of a new file (wc_id Nothing) or of an existing one, and names the upload session.
        Friend Function abrir_envio(ByVal body As Data.File, ByVal wc_id As String) As Uri
            Dim arquivo As Data.File
            If wc_id Is Nothing Then
                arquivo = New Data.File With {.Id = Guid.NewGuid().ToString("N"), .Name = body.Name, .MimeType = body.MimeType, .Parents = body.Parents}
            Else
                arquivo = ler(wc_id)
                If body.Name IsNot Nothing Then arquivo.Name = body.Name
                If body.MimeType IsNot Nothing Then arquivo.MimeType = body.MimeType
            End If
            IO.File.WriteAllText(caminho(arquivo.Id) & ".json", Newtonsoft.Json.JsonConvert.SerializeObject(arquivo))
            Return New Uri(BaseUri & "upload/" & arquivo.Id)
        End Function
    End Class

    Friend Class FabricaLocal
        Implements IHttpClientFactory
        Private ReadOnly wc_pasta As String

        Public Sub New(ByVal pasta As String)
            wc_pasta = pasta
        End Sub

        Public Function CreateHttpClient(ByVal args As CreateHttpClientArgs) As ConfigurableHttpClient Implements IHttpClientFactory.CreateHttpClient
            Return New ConfigurableHttpClient(New ConfigurableMessageHandler(New EnvioLocal(wc_pasta)))
        End Function
    End Class

    ' The upload session's chunks (PUT upload/<id> with Content-Range): gathered in <id>.parte, which
    ' becomes <id> with the last one; the answer is then the file's Data.File.
    Friend Class EnvioLocal
        Inherits HttpMessageHandler
        Private ReadOnly wc_pasta As String

        Public Sub New(ByVal pasta As String)
            wc_pasta = pasta
        End Sub

        Protected Overrides Async Function SendAsync(ByVal request As HttpRequestMessage, ByVal cancellationToken As CancellationToken) As Task(Of HttpResponseMessage)
            Dim partes As String() = request.RequestUri.AbsolutePath.Trim("/"c).Split("/"c)
            If request.Method <> HttpMethod.Put OrElse partes.Length <> 2 OrElse partes(0) <> "upload" OrElse Not IO.File.Exists(Path.Combine(wc_pasta, partes(1) & ".json")) Then
                Return New HttpResponseMessage(Net.HttpStatusCode.NotFound) With {.RequestMessage = request}
            End If
            Dim wc_arquivo As String = Path.Combine(wc_pasta, partes(1))
            Dim faixa = request.Content.Headers.ContentRange
            Dim wb As Byte() = Await request.Content.ReadAsByteArrayAsync()
            Using fs As New FileStream(wc_arquivo & ".parte", If(faixa Is Nothing OrElse Not faixa.From.HasValue OrElse faixa.From.Value = 0, FileMode.Create, FileMode.Append))
                fs.Write(wb, 0, wb.Length)
            End Using
            Dim wn_recebido As Long = New FileInfo(wc_arquivo & ".parte").Length
            If faixa IsNot Nothing AndAlso (Not faixa.HasLength OrElse wn_recebido < faixa.Length.Value) Then
                Dim parcial As New HttpResponseMessage(CType(308, Net.HttpStatusCode)) With {.RequestMessage = request}
                If wn_recebido > 0 Then parcial.Headers.Add("Range", "bytes=0-" & (wn_recebido - 1))
                Return parcial
            End If
            If IO.File.Exists(wc_arquivo) Then IO.File.Delete(wc_arquivo)
            IO.File.Move(wc_arquivo & ".parte", wc_arquivo)
            Return New HttpResponseMessage(Net.HttpStatusCode.OK) With {.RequestMessage = request, .Content = New StringContent(IO.File.ReadAllText(wc_arquivo & ".json"), Text.Encoding.UTF8, "application/json")}
        End Function
    End Class
End Namespace
