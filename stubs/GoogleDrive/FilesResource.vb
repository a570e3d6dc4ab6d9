' Stands in for Google.Apis.Drive.v3's FilesResource and Data types: create, update, list, get, download and delete on the local folder of DriveService.
Imports System.Text.RegularExpressions
Imports Google.Apis.Download
Imports Google.Apis.Upload

Namespace Google.Apis.Drive.v3
    Public Class FilesResource
        Private ReadOnly servico As DriveService

        Public Sub New(ByVal service As DriveService)
            servico = service
        End Sub

        Public Function Create(ByVal body As Data.File, ByVal stream As Stream, ByVal contentType As String) As CreateMediaUpload
            Return New CreateMediaUpload(servico, body, stream, contentType)
        End Function

        Public Function Update(ByVal body As Data.File, ByVal fileId As String, ByVal stream As Stream, ByVal contentType As String) As UpdateMediaUpload
            Return New UpdateMediaUpload(servico, body, fileId, stream, contentType)
        End Function

        Public Function List() As ListRequest
            Return New ListRequest(servico)
        End Function

        Public Function [Get](ByVal fileId As String) As GetRequest
            Return New GetRequest(servico, fileId)
        End Function

        Public Function Delete(ByVal fileId As String) As DeleteRequest
            Return New DeleteRequest(servico, fileId)
        End Function

        Public Class CreateMediaUpload
            Inherits ResumableUpload(Of Data.File, Data.File)

            Public Sub New(ByVal service As DriveService, ByVal body As Data.File, ByVal stream As Stream, ByVal contentType As String)
                MyBase.New(service, "upload", "POST", stream, contentType)
                Me.Body = body
            End Sub

            Public Overrides Function InitiateSessionAsync(Optional ByVal cancellationToken As CancellationToken = Nothing) As Task(Of Uri)
                ' The session is opened locally, with no HTTP request, and the cancellation token
                ' is ignored. The file's metadata is written before any content is sent, unlike
                ' the real service, which creates the file only when the upload completes.
                Return Task.FromResult(CType(Service, DriveService).abrir_envio(Body, Nothing))
            End Function
        End Class

        Public Class UpdateMediaUpload
            Inherits ResumableUpload(Of Data.File, Data.File)
            Public ReadOnly Property FileId As String

            Public Sub New(ByVal service As DriveService, ByVal body As Data.File, ByVal fileId As String, ByVal stream As Stream, ByVal contentType As String)
                MyBase.New(service, "upload", "PATCH", stream, contentType)
                Me.Body = body
                Me.FileId = fileId
            End Sub

            Public Overrides Function InitiateSessionAsync(Optional ByVal cancellationToken As CancellationToken = Nothing) As Task(Of Uri)
                Return Task.FromResult(CType(Service, DriveService).abrir_envio(Body, FileId))
            End Function
        End Class

        ' Q takes clauses joined by "and": name = / contains '…', mimeType = / != '…', '…' in parents, trashed = false.
        Public Class ListRequest
            Private ReadOnly servico As DriveService
            Public Property Q As String
            Public Property Fields As String
            Public Property Spaces As String
            Public Property PageSize As Integer?

            Public Sub New(ByVal service As DriveService)
                servico = service
            End Sub

            Public Function Execute() As Data.FileList
                ' There is no paging: NextPageToken is never set, so without PageSize every match
                ' comes back and with it the rest are dropped. Fields and Spaces are ignored,
                ' unlike the real request.
                Dim arquivos As IEnumerable(Of Data.File) = Directory.GetFiles(servico.Pasta, "*.json").OrderBy(Function(f) f).Select(Function(f) servico.ler(Path.GetFileNameWithoutExtension(f)))
                If Not String.IsNullOrWhiteSpace(Q) Then
                    ' Only "and" joins clauses here. "or", "not" and parentheses, which the real
                    ' query language accepts, reach condicao as part of a clause and are rejected
                    ' there.
                    For Each wc_clausula As String In Regex.Split(Q.Trim(), "\s+and\s+", RegexOptions.IgnoreCase)
                        arquivos = arquivos.Where(condicao(wc_clausula.Trim()))
                    Next
                End If
                If PageSize.HasValue Then arquivos = arquivos.Take(PageSize.Value)
                Return New Data.FileList With {.Files = arquivos.ToList()}
            End Function

            Private Function condicao(ByVal wc_clausula As String) As Func(Of Data.File, Boolean)
                Dim m As Match = Regex.Match(wc_clausula, "^(name|mimeType)\s*(=|!=|contains)\s*'((?:[^'\\]|\\.)*)'$")
                If m.Success Then
                    Dim wc_valor As String = Regex.Unescape(m.Groups(3).Value)
                    Dim campo As Func(Of Data.File, String) = If(m.Groups(1).Value = "name", Function(f As Data.File) f.Name, Function(f As Data.File) f.MimeType)
                    Select Case m.Groups(2).Value
                        Case "=" : Return Function(f) campo(f) = wc_valor
                        Case "!=" : Return Function(f) campo(f) <> wc_valor
                        Case Else : Return Function(f) If(campo(f), "").Contains(wc_valor)
                    End Select
                End If
                m = Regex.Match(wc_clausula, "^'((?:[^'\\]|\\.)*)'\s+in\s+parents$")
                If m.Success Then
                    Dim wc_pai As String = Regex.Unescape(m.Groups(1).Value)
                    Return Function(f) f.Parents IsNot Nothing AndAlso f.Parents.Contains(wc_pai)
                End If
                m = Regex.Match(wc_clausula, "^trashed\s*=\s*(true|false)$")
                If m.Success Then
                    Dim wl_lixeira As Boolean = m.Groups(1).Value = "true"
                    ' No file is ever trashed in this stub, so "trashed = false" keeps every file
                    ' and "trashed = true" keeps none.
                    Return Function(f) Not wl_lixeira
                End If
                Throw New GoogleApiException(servico.Name, "Invalid Value: " & wc_clausula)
            End Function
        End Class

        Public Class GetRequest
            Private ReadOnly servico As DriveService
            Public ReadOnly Property FileId As String

            Public Sub New(ByVal service As DriveService, ByVal fileId As String)
                servico = service
                Me.FileId = fileId
            End Sub

            Public Function Execute() As Data.File
                Return servico.ler(FileId)
            End Function

            Public Function Download(ByVal stream As Stream) As IDownloadProgress
                Try
                    servico.ler(FileId)
                    Dim wb As Byte() = IO.File.ReadAllBytes(servico.caminho(FileId))
                    stream.Write(wb, 0, wb.Length)
                    Return New Progresso With {.Status = DownloadStatus.Completed, .BytesDownloaded = wb.Length}
                Catch ex As Exception
                    Return New Progresso With {.Status = DownloadStatus.Failed, .Exception = ex}
                End Try
            End Function
        End Class

        Public Class DeleteRequest
            Private ReadOnly servico As DriveService
            Public ReadOnly Property FileId As String

            Public Sub New(ByVal service As DriveService, ByVal fileId As String)
                servico = service
                Me.FileId = fileId
            End Sub

            Public Function Execute() As String
                servico.ler(FileId)
                IO.File.Delete(servico.caminho(FileId))
                IO.File.Delete(servico.caminho(FileId) & ".json")
                Return ""
            End Function
        End Class

        Private Class Progresso
            Implements IDownloadProgress
            Public Property Status As DownloadStatus Implements IDownloadProgress.Status
            Public Property BytesDownloaded As Long Implements IDownloadProgress.BytesDownloaded
            Public Property Exception As Exception Implements IDownloadProgress.Exception
        End Class
    End Class

    Namespace Data
        Public Class File
            ''' <summary>
            ''' Only four of the real Data.File's properties exist, so the local JSON keeps just
            ''' these.
            ''' </summary>
            Public Property Id As String
            Public Property Name As String
            Public Property MimeType As String
            Public Property Parents As IList(Of String)
        End Class

        Public Class FileList
            Public Property Files As IList(Of File)
            Public Property NextPageToken As String
        End Class
    End Namespace
End Namespace
