Imports System.IO
Imports Google.Apis.Drive.v3
Imports Google.Apis.Download
Imports Google.Apis.Services

' Google Drive routines of the digital folder (employee photos): sign-in, search by name, download and delete.
Module GoogleDriveRotinas

    ''' <summary>
    ''' Opens the Drive service in Servico and marks stDigital.autenticacaoefetuada. With
    ''' wl_mensagem a failure is shown to the user.
    ''' </summary>
    Public Function AutenticarGoogleDrive(ByVal wl_mensagem As Boolean) As Boolean
        Try
            Servico = New DriveService(New BaseClientService.Initializer With {.HttpClientInitializer = Credenciais, .ApplicationName = "LordaNor"})
            stDigital.autenticacaoefetuada = True
            Return True
        Catch ex As Exception
            stDigital.autenticacaoefetuada = False
            If wl_mensagem Then erro_comum("Não foi possível conectar ao Google Drive. " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Ids of the files (or, with wl_pasta, of the folders) named wc_nome; an empty array when
    ''' there is none, Nothing on failure.
    ''' </summary>
    Public Function ProcurarArquivoIdGoogleDrive(ByVal wc_nome As String, ByVal wl_pasta As Boolean) As String()
        Try
            Dim request As FilesResource.ListRequest = Servico.Files.List()
            request.Q = "name = '" & wc_nome.Replace("\", "\\").Replace("'", "\'") & "' and mimeType " & If(wl_pasta, "=", "!=") & " 'application/vnd.google-apps.folder' and trashed = false"
            request.Fields = "files(id, name)"
            Return request.Execute().Files.Select(Function(f) f.Id).ToArray()
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Saves the first file named wc_nome to wc_destino. False when it is not found or the download fails.
    ''' </summary>
    Public Function DownloadGoogleDrive(ByVal wc_nome As String, ByVal wc_destino As String) As Boolean
        Dim listId() As String = ProcurarArquivoIdGoogleDrive(wc_nome, False)
        If listId Is Nothing OrElse listId.Length = 0 Then Return False
        Try
            Directory.CreateDirectory(Path.GetDirectoryName(wc_destino))
            Using stream As New FileStream(wc_destino, FileMode.Create, FileAccess.Write)
                Return Servico.Files.Get(listId(0)).Download(stream).Status = DownloadStatus.Completed
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Deletes every file named wc_nome. False when none is found or a delete fails.
    ''' </summary>
    Public Function ExcluirGoogleDrive(ByVal wc_nome As String) As Boolean
        If stDigital.autenticacaoefetuada = False Then
            If AutenticarGoogleDrive(False) = False Then Return False
        End If
        Dim listId() As String = ProcurarArquivoIdGoogleDrive(wc_nome, False)
        If listId Is Nothing OrElse listId.Length = 0 Then Return False
        Try
            For Each wc_id As String In listId
                Servico.Files.Delete(wc_id).Execute()
            Next
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ' Contents of a downloaded file.
    Public Function retorna_byte(ByVal wc_arquivo As String) As Byte()
        Return File.ReadAllBytes(wc_arquivo)
    End Function

    ''' <summary>
    ''' False, with a message, when the chosen file is missing or empty, or when it goes to Google
    ''' Drive (wl_online) and is larger than 10 MB.
    ''' </summary>
    Public Function tamanho_do_arquivo(ByVal wc_arquivo As String, ByVal wl_online As Boolean) As Boolean
        Dim arquivo As New FileInfo(wc_arquivo)
        If Not arquivo.Exists OrElse arquivo.Length = 0 Then
            mensagem("Atenção!", "Arquivo vazio ou não encontrado.")
            Return False
        End If
        If wl_online AndAlso arquivo.Length > 10 * 1024 * 1024 Then
            mensagem("Atenção!", "O arquivo tem mais de 10 MB.")
            Return False
        End If
        Return True
    End Function

End Module
