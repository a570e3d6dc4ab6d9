' Shows, adds and removes one employee's photo, kept either in a local folder or on Google Drive
' depending on stDigital.arquivosonline. On load, carrega_dataset fetches the photo row and the
' photo document type through the web service, then the matching loader fills pctLogoImp or falls
' back to the placeholder image. Adding a photo inserts a database row first, then copies or
' uploads the file under a name built from the new row's codigo, and deletes the row again if that
' step fails. tbFoto, wl_temfoto and wn_codigotipofoto hold the state that the load, add and
' delete paths share.
Imports DevExpress.XtraNavBar
Imports MimeTypes
Imports System.IO
Imports Google.Apis.Upload
Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data

Public Class frmFotoFuncionario

    ''' <summary>
    ''' Holds the current photo row; only Rows(0) is ever read, and its codigo and extensao columns
    ''' produce the stored file name.
    ''' </summary>
    Dim tbFoto As New DataTable
    ''' <summary>
    ''' True while a photo is treated as present; it blocks a second inclusion and allows deletion.
    ''' </summary>
    Dim wl_temfoto As Boolean
    ''' <summary>
    ''' Document type code used when inserting a photo row; 0 means the server found no photo type.
    ''' </summary>
    Dim wn_codigotipofoto As Integer


    Private Sub frmFotoFuncionario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clearing the authentication flag makes the Drive helpers authenticate again each time
        ' this form opens.
        wl_temfoto = False
        stDigital.autenticacaoefetuada = False

        LabelControl1.Text = stFuncionario.nome

        ' Without the row and the type code the form cannot work, so it disposes itself.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        If stDigital.arquivosonline = True Then
            Me.Text = "Foto do Funcionário - (Online)"
            carrega_foto_funcionario_online()
            If carrega_foto_funcionario_online() = False Then
                Me.Dispose()
                Exit Sub
            End If

        Else
            Me.Text = "Foto do Funcionário"
            carrega_foto_funcionario()
        End If


    End Sub

    ''' <summary>
    ''' Builds a SELECT through the tabelas_SELECT helpers and runs it plus a type-code lookup on
    ''' the server chosen by wc_tipoacesso; returns False after showing an error when either result
    ''' is unusable.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbFoto.Rows.Clear()

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")

        tabelas_SELECT_criar(tbTabelas, tbcampos, tbJoin, tbwhere, tbOrder, tbGroup)

        tabelas_SELECT_inserirtabela(tbTabelas, "digital_funcionario", "digital_funcionario", 0)

        tabelas_SELECT_inserircampos(tbcampos, "digital_funcionario", "digital_funcionario.codigo")
        tabelas_SELECT_inserircampos(tbcampos, "digital_funcionario", "digital_funcionario.extensao")

        tabelas_SELECT_inserirjoin(tbJoin, "digital_funcionario", "inner join digital_tipodoc on digital_funcionario.cod_tipodoc=digital_tipodoc.codigo")


        tabelas_SELECT_inserirwhere(tbwhere, "digital_funcionario", "digital_funcionario.codfunc", "Int", stFuncionario.codigo, Today, "", 0, False, "=") 'filtro padrão
        tabelas_SELECT_inserirwhere(tbwhere, "digital_funcionario", "digital_tipodoc.tipofoto", "Int", 1, Today, "", 0, False, "=") 'filtro padrão
        tabelas_SELECT_inserirwhere(tbwhere, "digital_funcionario", "digital_tipodoc.tipo", "Int", 2, Today, "", 0, False, "=") 'filtro padrão


        wn_codigotipofoto = 0

        Try

            exibir_aguardando()
            ' Access mode "D" goes through WebServiceLocal; any other mode gets a SOAP client from
            ' criar_obj_web(0); both calls have the same signatures.
            If wc_tipoacesso = "D" Then
                tbFoto = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbcampos, tbwhere, tbJoin, tbOrder, tbGroup)
                wn_codigotipofoto = WebServiceLocal.frmDigitalFuncionario_CodigoTipoFoto(wn_wregcliente)
            Else
                Dim WebServiceSQL As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WebServiceSQL = criar_obj_web(0)
                tbFoto = WebServiceSQL.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbcampos, tbwhere, tbJoin, tbOrder, tbGroup)
                wn_codigotipofoto = WebServiceSQL.frmDigitalFuncionario_CodigoTipoFoto(wn_wregcliente)
            End If
            fechar_aguardando()

            ' Loading stops when tb_Vazia flags the returned table.
            If tb_Vazia(tbFoto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Without a photo document type, incluir_foto would have no cod_tipodoc to store, so
            ' loading fails here.
            If wn_codigotipofoto = 0 Then
                erro_comum("Não foi encontrado um tipo de documento FOTO.")
                Return False
            End If

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Local mode: loads the file named after the first row from stDigital.pasta_funcionarios;
    ''' returns False and shows the placeholder when no folder is configured or no row exists.
    ''' </summary>
    Public Function carrega_foto_funcionario() As Boolean


        verifica_nomes_pastas_digitais()

        If stDigital.pasta_funcionarios = "" Then
            pctLogoImp.Image = My.Resources.fotovazio2
            Return False
        End If

        If tbFoto.Rows.Count = 0 Then
            pctLogoImp.Image = My.Resources.fotovazio2
            Return False
        End If

        Dim drwfunc As DataRow
        drwfunc = tbFoto.Rows(0)

        Dim wc_nome_doc As String
        ' Naming rule shared by loading, saving and deleting: "F" & strzeron(codigo, 10) & "." &
        ' extension; codigo 42 with extensao "JPG" gives "F" & strzeron(42, 10) & ".JPG".
        wc_nome_doc = "F" & strzeron(drwfunc("codigo"), 10) & "." & Trim(drwfunc("extensao"))
        drwfunc = Nothing

        ' The flag is set before the load attempt, so a missing or unreadable file still counts as
        ' a present photo and must be deleted before a new one is added.
        wl_temfoto = True

        Try
            pctLogoImp.Load(stDigital.pasta_funcionarios & "\" & wc_nome_doc)
        Catch ex As Exception
        End Try


        Return True
    End Function

    ''' <summary>
    ''' Online mode: downloads the photo from Drive to a temporary file and shows it; an employee
    ''' with no photo row is not an error and returns True.
    ''' </summary>
    Public Function carrega_foto_funcionario_online() As Boolean

        If tbFoto.Rows.Count = 0 Then
            pctLogoImp.Image = My.Resources.fotovazio2
            Return True
        End If

        If stDigital.autenticacaoefetuada = False Then
            If AutenticarGoogleDrive(True) = False Then Return False
        End If
        Dim drwfunc As DataRow
        drwfunc = tbFoto.Rows(0)

        Dim wc_nome_doc As String
        Dim wc_local As String
        Dim wc_extensao As String
        wc_extensao = Trim(drwfunc("extensao"))
        wc_nome_doc = "F" & strzeron(drwfunc("codigo"), 10) & "." & wc_extensao
        ' A fixed temporary name under tempdigital in the current directory is reused on every
        ' load, keeping the real extension.
        wc_local = CurDir() + "\tempdigital\" & "tempfuncionario001" & "." & wc_extensao
        drwfunc = Nothing


        Dim arquivo As New System.IO.FileInfo(wc_local)


        If DownloadGoogleDrive(wc_nome_doc, wc_local) Then
            Try
                Dim bytes() As Byte
                ' The bitmap is built from bytes in memory rather than from the path, so the
                ' temporary file is not held open and can be deleted right after.
                bytes = retorna_byte(wc_local)

                Dim ms As New MemoryStream(bytes)
                Dim bm As New Bitmap(ms)

                pctLogoImp.Image = bm

                Try
                    arquivo.Delete()
                Catch ex As Exception

                End Try

                wl_temfoto = True
            Catch ex As Exception
                erro_comum(Err.Description)
                pctLogoImp.Image = My.Resources.fotovazio2
                Return False
            End Try


        Else
            pctLogoImp.Image = My.Resources.fotovazio2
            Return False
        End If


        Return True
    End Function

    ''' <summary>
    ''' Adds a photo only when none is present; the database row is inserted first because its
    ''' generated codigo names the file.
    ''' </summary>
    Private Sub navIncluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        If wl_temfoto Then
            mensagem("Atenção!", "Já foi incluida foto. Para incluir uma nova, você deve excluir a foto atual.")
            Exit Sub
        End If


        OpenFileDialog1.InitialDirectory = "C:"
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.FileName = "*.JPG;*.BMP;*.GIF;*.PNG;*.TIF;*.JPEG;*.TIFF"

        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.ShowDialog()

        If OpenFileDialog1.FileName.ToString = "" Then
            Exit Sub
        End If

        Dim wc_nomecompletoarquivo As String = ""
        Dim wc_extensao As String = ""


        wc_nomecompletoarquivo = OpenFileDialog1.FileName

        If wc_nomecompletoarquivo = "*.JPG;*.BMP;*.GIF;*.PNG;*.TIF;*.JPEG;*.TIFF" Then
            Exit Sub
        End If

        wc_extensao = Path.GetExtension(OpenFileDialog1.FileName)
        wc_extensao = Trim(wc_extensao)
        ' Strips the leading dot and upper-cases, so ".jpg" becomes "JPG" before the whitelist
        ' check and before it is stored.
        wc_extensao = Mid(wc_extensao, 2)
        wc_extensao = UCase(wc_extensao)

        If wc_extensao <> "JPG" And
           wc_extensao <> "BMP" And
           wc_extensao <> "GIF" And
           wc_extensao <> "PNG" And
           wc_extensao <> "TIF" And
           wc_extensao <> "JPEG" And
           wc_extensao <> "TIFF" Then

            mensagem("Atenção!", "Tipo de Arquivo inválido.")
            Exit Sub
        End If

        ' tamanho_do_arquivo decides by the online flag whether the chosen file may be used; False
        ' ends the inclusion.
        If tamanho_do_arquivo(wc_nomecompletoarquivo, stDigital.arquivosonline) = False Then
            Exit Sub
        End If


        ' -1 is the failure sentinel returned by incluir_foto.
        Dim wn_codigoinclusao As Integer = -1
        wn_codigoinclusao = incluir_foto(stFuncionario.codigo, wn_codigotipofoto, wc_extensao)
        If wn_codigoinclusao = -1 Then
            Exit Sub
        End If

        Dim wl_arquivocopiado As Boolean = False

        If stDigital.arquivosonline Then
            wl_arquivocopiado = gravar_aqruivo_foto_online(wn_codigoinclusao, wc_nomecompletoarquivo, wc_extensao)
        Else
            wl_arquivocopiado = gravar_aqruivo_foto_local(wn_codigoinclusao, wc_nomecompletoarquivo, wc_extensao)
        End If


        ' The file could not be stored, so the just-inserted row is removed to keep the database
        ' from pointing at a missing file.
        If wl_arquivocopiado = False Then
            excluir_foto(wn_codigoinclusao)
            mensagem("Atenção!", "Não foi possível incluir a foto.")
            Exit Sub

        End If


        Dim wc_nomearquivo As String

        wc_nomearquivo = "F" & strzeron(wn_codigoinclusao, 10) & "." & wc_extensao
        ' Inclusion is only reached when no photo is present, so the table is expected to be empty
        ' and Rows(0) is the row just added.
        tbFoto.Rows.Add()
        tbFoto.Rows(0)("codigo") = wn_codigoinclusao
        tbFoto.Rows(0)("extensao") = wc_extensao
        tbFoto.AcceptChanges()

        wl_temfoto = True

        Try
            If stDigital.arquivosonline = True Then
                ' Online the stored copy lives on Drive, so the chosen original is shown; locally
                ' the copy in the employee folder is loaded.
                pctLogoImp.Load(wc_nomecompletoarquivo)
            Else
                pctLogoImp.Load(stDigital.pasta_funcionarios & "\" & wc_nomearquivo)
            End If
        Catch ex As Exception
        End Try

        'Registro incluido
    End Sub


    ''' <summary>
    ''' Copies the chosen file into the employee folder under the standard name, overwriting any
    ''' file of that name; any exception yields False.
    ''' </summary>
    Function gravar_aqruivo_foto_local(ByVal wn_codigoinclusao As Integer, ByVal wc_nomearquivoescolhido As String, ByVal wc_extensaoarquivo As String) As Boolean

        Dim wl_copiado As Boolean = False
        Try
            Dim wc_novonomearquivo As String
            Dim filearquivo As New System.IO.FileInfo(wc_nomearquivoescolhido)

            wc_novonomearquivo = "F" & strzeron(wn_codigoinclusao, 10) & "." & wc_extensaoarquivo
            filearquivo.CopyTo(stDigital.pasta_funcionarios & "\" & wc_novonomearquivo, True)
            wl_copiado = True
        Catch ex As Exception
        End Try

        Return wl_copiado
    End Function


    ''' <summary>
    ''' Copies the file to tempdigital under the standard name and uploads it into the
    ''' stDigital.pasta_google folder, so the Drive name matches what download and delete look up.
    ''' </summary>
    Function gravar_aqruivo_foto_online(ByVal wn_codigoinclusao As Integer, ByVal wc_nomearquivoescolhido As String, ByVal wc_extensaoarquivo As String) As Boolean

        Dim wl_copiado As Boolean = False


        exibir_aguardando()
        Try
            Dim wc_novonomearquivo As String
            Dim filearquivo As New System.IO.FileInfo(wc_nomearquivoescolhido)

            wc_novonomearquivo = "F" & strzeron(wn_codigoinclusao, 10) & "." & wc_extensaoarquivo
            filearquivo.CopyTo(CurDir() + "\tempdigital\" & wc_novonomearquivo, True)
            wc_novonomearquivo = CurDir() + "\tempdigital\" & wc_novonomearquivo


            'Iniciando códigos do Google
            If stDigital.autenticacaoefetuada = False Then
                If AutenticarGoogleDrive(False) = False Then Return False
            End If

            Dim filePath As String = wc_novonomearquivo
            Dim body As New Data.File

            Dim parentIds As New List(Of String)
            Dim request As ResumableUpload(Of Data.File, Data.File)
            Dim listId() As String

            parentIds.Add(stDigital.pasta_google)
            body.Name = Path.GetFileName(filePath)
            ' MimeTypeMap turns the extension (with its dot) into a MIME type for the upload
            ' metadata.
            body.MimeType = MimeTypeMap.GetMimeType(Path.GetExtension(filePath))
            body.Parents = parentIds


            Using stream As New FileStream(filePath, FileMode.Open, FileAccess.Read)
                ' When a Drive file with this name already exists, its first id is updated in
                ' place; otherwise a new file is created.
                listId = ProcurarArquivoIdGoogleDrive(body.Name, False)

                If (listId Is Nothing OrElse Not listId.Any()) Then
                    request = servico.Files.Create(body, stream, body.MimeType)
                Else
                    request = servico.Files.Update(body, listId.First(), stream, body.MimeType)
                End If

                request.Upload()
            End Using
            wl_copiado = True
        Catch ex As Exception
            wl_copiado = False
        End Try
        fechar_aguardando()
        Return wl_copiado
    End Function


    ''' <summary>
    ''' Inserts a digital_funcionario row with employee, document type, extension and an empty obs;
    ''' returns the codigo the server generated, or -1 on connection or server failure.
    ''' </summary>
    Function incluir_foto(ByVal wn_codfunc As Integer, ByVal wn_tipodoc As Integer, ByVal wc_extensao As String) As Integer

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")

        tabelas_IUD_criar(tbTabelas, tbcampos)

        tabelas_IUD_inserirtabela(tbTabelas, "insert", "digital_funcionario", "", 0)

        tabelas_IUD_inserircampo(tbcampos, "digital_funcionario", "codfunc", "Int", wn_codfunc, Today, "", 0, False)
        tabelas_IUD_inserircampo(tbcampos, "digital_funcionario", "cod_tipodoc", "Int", wn_tipodoc, Today, "", 0, False)
        tabelas_IUD_inserircampo(tbcampos, "digital_funcionario", "extensao", "String", 0, Today, wc_extensao, 0, False)
        tabelas_IUD_inserircampo(tbcampos, "digital_funcionario", "obs", "String", 0, Today, "", 0, False)

        Dim wlDeuCerto As Boolean = True
        Dim vTb As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                vTb = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbcampos, "digital_funcionario", "codigo", 0)
            Catch ex As Exception
                wlDeuCerto = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim WebServiceSQL As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WebServiceSQL = criar_obj_web(0)
                vTb = WebServiceSQL.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbcampos, "digital_funcionario", "codigo", 0)
            Catch ex As Exception
                wlDeuCerto = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If wlDeuCerto = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return -1
        Else
            ' The server answers with a row whose vf column tells success and whose mensagem
            ' column holds the error text.
            If vTb.Rows(0)("vf") = False Then
                erro_comum(vTb.Rows(0)("mensagem"))
                Return -1
            Else

                Return vTb.Rows(0)("codigo")
            End If
        End If

    End Function


    ''' <summary>
    ''' Deletes the current photo after confirmation: the database row first, then, in online mode,
    ''' the Drive file.
    ''' </summary>
    Private Sub navExcluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If wl_temfoto = False Then
            mensagem("Atenção!", "Não existe foto para ser excluída.")
            Exit Sub
        End If

        If confirma("Excluir Foto", "Deseja excluir a foto do funcionário ?") = False Then Exit Sub


        Dim wn_codigo As Integer
        wn_codigo = tbFoto.Rows(0)("codigo")

        Dim wc_nome_doc As String
        Dim wc_extensao As String

        Dim drwfunc As DataRow
        drwfunc = tbFoto.Rows(0)
        wc_extensao = Trim(drwfunc("extensao"))

        ' The file name is built before deleting because tbFoto is cleared on success and the row
        ' would no longer be readable.
        wc_nome_doc = "F" & strzeron(drwfunc("codigo"), 10) & "." & wc_extensao
        drwfunc = Nothing

        If excluir_foto(wn_codigo) Then
            pctLogoImp.Image = My.Resources.fotovazio2
            tbFoto.Rows.Clear()
            tbFoto.AcceptChanges()
            wl_temfoto = False
        End If

        If stDigital.arquivosonline = True Then
            ExcluirGoogleDrive(wc_nome_doc)
        End If

    End Sub

    ''' <summary>
    ''' Deletes the digital_funcionario row by codigo through the same server choice as the insert;
    ''' True only when the server's vf is true.
    ''' </summary>
    Function excluir_foto(ByVal wn_codigo As Integer) As Boolean
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")

        tabelas_IUD_criar(tbTabelas, tbcampos)

        tabelas_IUD_inserirtabela(tbTabelas, "delete", "digital_funcionario", "codigo", wn_codigo)

        Dim wlDeuCerto As Boolean = True
        Dim vTb As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                vTb = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbcampos, "", "", 0)
            Catch ex As Exception
                wlDeuCerto = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim WebServiceSQL As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WebServiceSQL = criar_obj_web(0)
                vTb = WebServiceSQL.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbcampos, "", "", 0)
            Catch ex As Exception
                wlDeuCerto = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If wlDeuCerto = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            If vTb.Rows(0)("vf") = False Then
                erro_comum(vTb.Rows(0)("mensagem"))
                Return False
            Else
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Disposing closes the form.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
