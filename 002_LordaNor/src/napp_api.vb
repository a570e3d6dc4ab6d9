' Wraps the Napp HTTP API with RestSharp: a login call returns a bearer token, and every other
' call sends that token in the Authorization header. A sales upload takes three steps: get the
' token, ask for an upload slot for a file name to receive a URL, then PUT the local sales file to
' that URL. Listing files and asking for download URLs use the same token. Each public call
' catches its own exceptions and signals failure through its result: an empty string, False, or a
' DataTable that keeps its columns but has no rows. JSON replies are turned into XML and read into
' a DataSet, so each nested array becomes a table named after its property.
Imports System.IO
Imports System.Net
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports RestSharp

Module napp_api
    ' Address of the Napp service: LN_NAPP_URL, or the stand-in on this machine.
    Private ReadOnly wc_urlnapp As String = If(Environment.GetEnvironmentVariable("LN_NAPP_URL"), "http://127.0.0.1:8091/napp")

    ''' <summary>
    ''' Returns the access_token field of a 200 reply through retorna_campo_json, and an empty
    ''' string for any other status or any exception.
    ''' </summary>
    Public Function napp_autenticar_usuario(ByVal wc_usuario As String, ByVal wc_senha As String) As String
        Dim statusCode As Integer = 0
        napp_autenticar_usuario = ""

        Try
            'cria objeto cliente
            Dim cliente As RestClient = New RestClient(wc_urlnapp & "/api/auth")

            'cria objeto solicitação
            Dim request As RestRequest = New RestRequest(wc_urlnapp & "/api/auth", Method.POST)

            'define formato padrão Json
            request.RequestFormat = DataFormat.Json

            'informa o cabeçalho do protocolo
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")

            'cria o corpo da requisição (passar parametros na forma definida no protocolo)
            Dim wc_json As String = "{'username':" & JsonConvert.ToString(wc_usuario) & ",'password':" & JsonConvert.ToString(wc_senha) & "}"

            ' JObject.Parse accepts the single-quoted text. The username and password are written
            ' as escaped JSON strings, so quotes in them stay part of the values.
            Dim obj As Object = JObject.Parse(wc_json)

            'preenche o corpo da requisição
            request.AddParameter("application/json", obj, ParameterType.RequestBody)

            'executa a solicitação
            Dim response As IRestResponse = cliente.Execute(request)
            ' StatusCode is an enum, so assigning it to an Integer gives the numeric HTTP code. A
            ' request that gets no reply has status 0, which leaves the result empty.
            statusCode = response.StatusCode

            If statusCode = 200 Then napp_autenticar_usuario = retorna_campo_json(response.Content, "access_token")
        Catch ex As Exception
            napp_autenticar_usuario = ""
        End Try

        Return napp_autenticar_usuario
    End Function

    ''' <summary>
    ''' Asks the service for an upload slot for one file of type 'vendas'. The table gets at most
    ''' one row, holding the name and url of the first uploadFiles entry, and only when that url is
    ''' not null. That url is what napp_enviar_arquivo expects.
    ''' </summary>
    Public Function napp_autenticar_token(ByVal wc_token As String, ByVal wc_nomearquivo As String) As DataTable
        napp_autenticar_token = New DataTable
        With napp_autenticar_token
            .Columns.Add("nomearquivo", GetType(String))
            .Columns.Add("url", GetType(String))
        End With

        Dim statusCode As Integer = 0
        Try
            'cria objeto cliente
            Dim cliente As RestClient = New RestClient(wc_urlnapp & "/api/upload")

            'cria objeto solicitação
            Dim request As RestRequest = New RestRequest(wc_urlnapp & "/api/upload", Method.POST)

            'define formato padrão Json
            request.RequestFormat = DataFormat.Json

            'informa o cabeçalho do protocolo
            request.AddHeader("Authorization", "Bearer " & wc_token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")

            'cria o corpo da requisição (passar parametros na forma definida no protocolo)
            Dim wc_json As String
            ' Unlike the login body, the file name goes in raw between single quotes. A name that
            ' contains a quote makes JObject.Parse throw, and the catch then returns the empty
            ' table.
            wc_json = "{'files':[" &
                      "{'type': 'vendas'," &
                      "'name': '" & wc_nomearquivo & "'}" &
                      "]}"

            Dim obj As Object = JObject.Parse(wc_json)

            'preenche o corpo da requisição
            request.AddParameter("application/json", obj, ParameterType.RequestBody)

            'executa a solicitação
            Dim response As IRestResponse = cliente.Execute(request)
            statusCode = response.StatusCode

            If statusCode = 200 Then
                ' DeserializeXNode wraps the reply in a Rootobject element and writes each array
                ' item as a repeated element. ReadXml infers a table per repeated element. For
                ' example, {"uploadFiles":[{"name":"a","url":"u"}]} becomes a table uploadFiles
                ' with one row.
                Dim doc As XDocument = JsonConvert.DeserializeXNode(response.Content, "Rootobject")
                Dim ds As DataSet = New DataSet
                ds.ReadXml(New StringReader(doc.ToString), XmlReadMode.Auto)

                If ds.Tables.Count <> 0 Then
                    If ds.Tables.Contains("uploadFiles") Then
                        If ds.Tables("uploadFiles").Rows.Count <> 0 Then
                            ' If the reply has no url field, the column does not exist and Item
                            ' throws instead of returning DBNull. The catch then clears the table.
                            If Not IsDBNull(ds.Tables("uploadFiles").Rows(0).Item("url")) Then
                                ' Rows.Add() with no values appends an empty row. Index 0 is that
                                ' row because the table was created empty at the start.
                                napp_autenticar_token.Rows.Add()
                                napp_autenticar_token.Rows(0).Item("nomearquivo") = Trim(ds.Tables("uploadFiles").Rows(0).Item("name"))
                                napp_autenticar_token.Rows(0).Item("url") = Trim(ds.Tables("uploadFiles").Rows(0).Item("url"))
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            napp_autenticar_token.Rows.Clear()
        End Try

    End Function

    ''' <summary>
    ''' PUTs the bytes of the fixed file c:/napp/vendas.json to the full URL given, so the client
    ''' needs no base address. Returns True only on status 200. A missing file throws inside the Try
    ''' and gives False.
    ''' </summary>
    Public Function napp_enviar_arquivo(ByVal wc_url As String) As Boolean
        napp_enviar_arquivo = False
        Try
            'cria objeto cliente
            Dim cliente As RestClient = New RestClient

            'cria objeto solicitação
            Dim request As RestRequest = New RestRequest(wc_url, Method.PUT)

            Dim fileBytes As Byte() = IO.File.ReadAllBytes("c:/napp/vendas.json")

            'informa o cabeçalho do protocolo
            request.AddHeader("Content-Type", "plain/text")

            ' The byte array is sent as the body exactly as read, with no JSON serialization.
            request.AddParameter("application/octet-stream", fileBytes, ParameterType.RequestBody)
            'envia arquivo 
            Dim response As IRestResponse = cliente.Execute(request)

            If response.StatusCode = 200 Then napp_enviar_arquivo = True

        Catch ex As Exception
            napp_enviar_arquivo = False
        End Try
    End Function

    Private Function UnicodeStringToBytes(ByVal str As String) As Byte()
        Return System.Text.Encoding.Unicode.GetBytes(str)
    End Function

    ''' <summary>
    ''' Returns one row per entry of the files array in the reply, holding the trimmed file field.
    ''' The access query value is fixed in the request URL.
    ''' </summary>
    Public Function napp_listar_arquivos(ByVal wc_token As String) As DataTable
        napp_listar_arquivos = New DataTable
        With napp_listar_arquivos
            .Columns.Add("nomearquivo", GetType(String))
        End With

        Dim statusCode As Integer = 0
        Dim wc_inform As Integer = 0

        Dim dr As DataRow
        Try
            'cria objeto cliente
            Dim cliente As RestClient = New RestClient(wc_urlnapp & "/api/files/list")
            'cria objeto solicitação
            Dim request As RestRequest = New RestRequest(wc_urlnapp & "/api/files/list?access=loja.exemplo_centro", Method.GET)

            'define formato padrão Json
            request.RequestFormat = DataFormat.Json

            'informa o cabeçalho do protocolo
            request.AddHeader("Authorization", "Bearer " & wc_token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")

            'executa a solicitação
            Dim response As IRestResponse = cliente.Execute(request)
            statusCode = response.StatusCode

            If statusCode = 200 Then
                Dim doc As XDocument = JsonConvert.DeserializeXNode(response.Content, "Rootobject")
                Dim ds As DataSet = New DataSet
                ds.ReadXml(New StringReader(doc.ToString), XmlReadMode.Auto)

                If ds.Tables.Count <> 0 Then
                    If ds.Tables.Contains("files") Then
                        ' When the table is empty the upper bound is -1, so the loop does not run
                        ' and the result stays empty.
                        For wc_inform = 0 To ds.Tables("files").Rows.Count - 1
                            dr = ds.Tables("files").Rows(wc_inform)

                            napp_listar_arquivos.Rows.Add()
                            ' Rows.Count - 1 addresses the row that Rows.Add just created.
                            napp_listar_arquivos.Rows(napp_listar_arquivos.Rows.Count - 1).Item("nomearquivo") = Trim(dr.Item("file"))

                            dr = Nothing
                        Next
                    End If
                End If
            End If
        Catch ex As Exception
            ' A failure partway through the loop also discards the rows already added, so callers
            ' never get a partial list.
            napp_listar_arquivos.Rows.Clear()
        End Try
        Return napp_listar_arquivos
    End Function

    ''' <summary>
    ''' Same pattern as the upload-slot request, but the body also carries storeAccess, taken from
    ''' wc_usuario. The result has one url row per downloadUrls entry. There is no explicit Return,
    ''' so the function-name variable is the value returned.
    ''' </summary>
    Public Function napp_download_arquivos(ByVal wc_token As String, ByVal wc_usuario As String, ByVal wc_nomearquivo As String) As DataTable
        napp_download_arquivos = New DataTable
        With napp_download_arquivos
            .Columns.Add("url", GetType(String))
        End With

        Dim statusCode As Integer = 0

        Try
            'cria objeto cliente
            Dim cliente As RestClient = New RestClient(wc_urlnapp & "/api/files/download")
            'cria objeto solicitação
            Dim request As RestRequest = New RestRequest(wc_urlnapp & "/api/files/download", Method.POST)

            'define formato padrão Json
            request.RequestFormat = DataFormat.Json

            'informa o cabeçalho do protocolo
            request.AddHeader("Authorization", "Bearer " & wc_token)
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Content-Type", "application/json")

            'cria o corpo da requisição (passar parametros na forma definida no protocolo)
            Dim wc_json As String
            ' The store and file names are joined into the body raw, so a single quote in either
            ' one stops the parse and gives an empty table.
            wc_json = "{'storeAccess': '" & wc_usuario & "'," &
                      "'files': [{'type': 'vendas'," &
                      "'name': '" & wc_nomearquivo & "'}" &
                      "]}"

            Dim obj As Object = JObject.Parse(wc_json)

            'preenche o corpo da requisição
            request.AddParameter("application/json", obj, ParameterType.RequestBody)

            'executa a solicitação
            Dim response As IRestResponse = cliente.Execute(request)
            statusCode = response.StatusCode

            If statusCode = 200 Then
                Dim doc As XDocument = JsonConvert.DeserializeXNode(response.Content, "Rootobject")
                Dim ds As DataSet = New DataSet
                ds.ReadXml(New StringReader(doc.ToString), XmlReadMode.Auto)

                If ds.Tables.Count <> 0 Then
                    If ds.Tables.Contains("downloadUrls") Then
                        ' If downloadUrls is not present as a table, the result keeps its column
                        ' and has no rows. No error is raised.
                        For wc_inform As Integer = 0 To ds.Tables("downloadUrls").Rows.Count - 1
                            Dim dr As DataRow = ds.Tables("downloadUrls").Rows(wc_inform)

                            napp_download_arquivos.Rows.Add()
                            napp_download_arquivos.Rows(napp_download_arquivos.Rows.Count - 1).Item("url") = Trim(dr.Item("url"))

                            dr = Nothing
                        Next

                    End If
                End If
            End If
        Catch ex As Exception
            napp_download_arquivos.Rows.Clear()
        End Try
    End Function

    ''' <summary>
    ''' Parses the text as a JSON object and returns the named top-level field as a string. For
    ''' example, {"access_token":"abc"} with "access_token" gives "abc". Text that is not a JSON
    ''' object makes Parse throw, and the result is then an empty string.
    ''' </summary>
    Public Function retorna_campo_json(ByVal wc_stringjson As String, ByVal wc_campo As String) As String
        retorna_campo_json = ""
        Try
            Dim jsonObj As JObject
            jsonObj = JObject.Parse(wc_stringjson)

            retorna_campo_json = CStr(jsonObj(wc_campo))
        Catch ex As Exception
            retorna_campo_json = ""
        End Try
    End Function


End Module
