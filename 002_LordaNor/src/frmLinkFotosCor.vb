' This form lets the user attach up to ten photo links to the current model-color record
' (stModeloCor.cod_modelocor). On load it fetches the saved link row, the FTP parameters and the
' active stores, either from WebServiceLocal or from a SOAP client depending on wc_tipoacesso. It
' then fills ten MemoEdit/PictureBox pairs and previews each one. A memo's Enabled flag acts as
' the slot's "validated" marker. A slot is disabled when a typed link loads as an image
' (validar_link), when a local file is uploaded by FTP (upload_imagem), or when a stored link
' arrives on load; limpar_imagem re-enables it. Saving is refused while any enabled slot still has
' text. Otherwise the form chooses insert, delete or update and sends all ten links plus the store
' table to the server.
Imports DevExpress.XtraEditors.Controls
Imports System.IO
Imports System.Data.OleDb
Imports DevExpress.XtraTabbedMdi
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPdfViewer.Bars
Imports System.Management
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Math
Imports System.Data
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Net

Public Class frmLinkFotosCor

    ''' <summary>
    ''' Only row 0 is ever read or shown; it carries the codigo key and the ten linkimg columns of
    ''' modelo_cor_fotos.
    ''' </summary>
    Private tbLinks As New DataTable
    Private tbParametros As New DataTable
    Private tbLojas As New DataTable
    ''' <summary>
    ''' Key of the saved record, or 0 when none exists; the save handler uses it to choose between
    ''' insert ("I"), delete ("E") and update ("A").
    ''' </summary>
    Private wn_codigo As Integer
    ''' <summary>
    ''' Copied from stModeloCor on load and used only to build uploaded file names; saving reads
    ''' stModeloCor.cod_modelocor directly.
    ''' </summary>
    Private wn_codmodelocor As Integer

    Private Sub frmMP_FotosCor_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' If loading fails, carrega_dataset has already shown the error, so the form just disposes
        ' itself.
        If carrega_dataset() = False Then
            Me.Dispose() : Exit Sub
        End If
        '
        If tbLinks.Rows.Count = 0 Then
            ' With no saved row, a blank row is added so the code below can read row 0 the same
            ' way in both cases; wn_codigo stays 0, so a later save inserts.
            wn_codigo = 0
            tbLinks.Rows.Add()
            tbLinks.Rows(0)("linkimg01") = ""
            tbLinks.Rows(0)("linkimg02") = ""
            tbLinks.Rows(0)("linkimg03") = ""
            tbLinks.Rows(0)("linkimg04") = ""
            tbLinks.Rows(0)("linkimg05") = ""
            tbLinks.Rows(0)("linkimg06") = ""
            tbLinks.Rows(0)("linkimg07") = ""
            tbLinks.Rows(0)("linkimg08") = ""
            tbLinks.Rows(0)("linkimg09") = ""
            tbLinks.Rows(0)("linkimg10") = ""
        Else
            wn_codigo = tbLinks.Rows(0)("codigo")
        End If
        ''
        Dim _row As DataRow = tbLinks.Rows(0)
        ' Captured here so upload_imagem can name files after the model-color being edited.
        wn_codmodelocor = stModeloCor.cod_modelocor
        MemoEdit1.Text = CStr(_row("linkimg01"))
        MemoEdit2.Text = CStr(_row("linkimg02"))
        MemoEdit3.Text = CStr(_row("linkimg03"))
        MemoEdit4.Text = CStr(_row("linkimg04"))
        MemoEdit5.Text = CStr(_row("linkimg05"))
        MemoEdit6.Text = CStr(_row("linkimg06"))
        MemoEdit7.Text = CStr(_row("linkimg07"))
        MemoEdit8.Text = CStr(_row("linkimg08"))
        MemoEdit9.Text = CStr(_row("linkimg09"))
        MemoEdit10.Text = CStr(_row("linkimg10"))
        ''
        If _row("linkimg01") = "" Then
            MemoEdit1.Enabled = True
        Else
            MemoEdit1.Enabled = False
        End If
        If _row("linkimg02") = "" Then
            MemoEdit2.Enabled = True
        Else
            MemoEdit2.Enabled = False
        End If
        If _row("linkimg03") = "" Then
            MemoEdit3.Enabled = True
        Else
            MemoEdit3.Enabled = False
        End If
        If _row("linkimg04") = "" Then
            MemoEdit4.Enabled = True
        Else
            MemoEdit4.Enabled = False
        End If
        If _row("linkimg05") = "" Then
            MemoEdit5.Enabled = True
        Else
            MemoEdit5.Enabled = False
        End If
        If _row("linkimg06") = "" Then
            MemoEdit6.Enabled = True
        Else
            MemoEdit6.Enabled = False
        End If
        If _row("linkimg07") = "" Then
            MemoEdit7.Enabled = True
        Else
            MemoEdit7.Enabled = False
        End If
        If _row("linkimg08") = "" Then
            MemoEdit8.Enabled = True
        Else
            MemoEdit8.Enabled = False
        End If
        If _row("linkimg09") = "" Then
            MemoEdit9.Enabled = True
        Else
            MemoEdit9.Enabled = False
        End If
        If _row("linkimg10") = "" Then
            MemoEdit10.Enabled = True
        Else
            MemoEdit10.Enabled = False
        End If

        ' Agora exibir as fotos.

        exibir_aguardando()
        ' Each slot is previewed from its link; empty links or links that fail to load leave the
        ' picture blank.
        preview_foto(MemoEdit1.Text, PictureBox1)
        preview_foto(MemoEdit2.Text, PictureBox2)
        preview_foto(MemoEdit3.Text, PictureBox3)
        preview_foto(MemoEdit4.Text, PictureBox4)
        preview_foto(MemoEdit5.Text, PictureBox5)
        preview_foto(MemoEdit6.Text, PictureBox6)
        preview_foto(MemoEdit7.Text, PictureBox7)
        preview_foto(MemoEdit8.Text, PictureBox8)
        preview_foto(MemoEdit9.Text, PictureBox9)
        preview_foto(MemoEdit10.Text, PictureBox10)
        fechar_aguardando()

    End Sub

    ''' <summary>
    ''' Builds a SELECT description for modelo_cor_fotos filtered on the current model-color, then
    ''' loads three tables: the link row, the FTP settings and the active stores. It returns False
    ''' after showing an error when the calls throw or when tb_Vazia reports any table empty. Load
    ''' disposes the form in that case.
    ''' </summary>
    Function carrega_dataset() As Boolean

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
        tabelas_SELECT_inserirtabela(tabelas, "modelo_cor_fotos", "modelo_cor_fotos", 0)
        tabelas_SELECT_inserircampos(campos, "modelo_cor_fotos", "modelo_cor_fotos.*")

        ' Equality filter on the Int column cod_modelocor, using the model-color currently held in
        ' stModeloCor.
        tabelas_SELECT_inserirwhere(where, "modelo_cor_fotos", "cod_modelocor", "Int", stModeloCor.cod_modelocor, Today, "", 0, False, "=")
        '
        Try
            exibir_aguardando()

            ' "D" uses the WebServiceLocal object; any other value uses the client returned by
            ' criar_obj_web(0). Both branches make the same three calls with the same arguments,
            ' so a change to one must be mirrored in the other.
            If wc_tipoacesso = "D" Then
                tbLinks = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
                ' Row 0 of this table supplies host, user, password, remote path, image base and
                ' the compress flag that upload_imagem reads.
                tbParametros = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "ftp_host,ftp_usuario,ftp_senha,ftp_caminho,ftp_imagem,ftp_compactar", "codigo", "")
                ' tbLojas is not read on this form; it is only passed back to the server when
                ' saving.
                tbLojas = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)
            Else
                Dim WS = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WS = criar_obj_web(0)
                tbLinks = WS.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
                tbParametros = WS.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "ftp_host,ftp_usuario,ftp_senha,ftp_caminho,ftp_imagem,ftp_compactar", "codigo", "")
                tbLojas = WS.dsCadastros_loja_resumo_ativas(wn_wregcliente)
            End If
            fechar_aguardando()
            ' Or (not OrElse) evaluates all three emptiness checks; any single empty table fails
            ' the whole load.
            If tb_Vazia(tbLinks) = True Or tb_Vazia(tbParametros) = True Or tb_Vazia(tbLojas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False
            End If
            Return True
        Catch ex As Exception
            ' The wait indicator is closed here too, because an exception skips the close in the
            ' Try block.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' A blank or whitespace-only link clears the picture. Otherwise the picture loads
    ''' synchronously from the URL or local path, and any exception leaves Image as Nothing. The
    ''' return is True on every path, so callers detect failure by checking whether Image ended up
    ''' Nothing.
    ''' </summary>
    Public Function preview_foto(wc_link As String, wc_picuture As PictureBox) As Boolean

        If Trim(wc_link) = "" Then
            wc_picuture.Image = Nothing
        Else
            Try
                wc_picuture.ImageLocation = wc_link
                wc_picuture.Load()
            Catch ex As Exception
                wc_picuture.Image = Nothing
            End Try
        End If
        Return True

    End Function

    ''' <summary>
    ''' Runs in a fixed order: unvalidated slots abort first, then emptiness is checked, then the
    ''' routine is chosen. For example, no record with all slots empty closes the form without a
    ''' server call; no record with any link gives "I"; an existing record with all slots empty
    ''' gives "E"; an existing record with links gives "A".
    ''' </summary>
    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked

        ' Each call also trims its memo in place, so the emptiness checks below see trimmed text.
        If validar_salvar_links(MemoEdit1) = False Then Exit Sub
        If validar_salvar_links(MemoEdit2) = False Then Exit Sub
        If validar_salvar_links(MemoEdit3) = False Then Exit Sub
        If validar_salvar_links(MemoEdit4) = False Then Exit Sub
        If validar_salvar_links(MemoEdit5) = False Then Exit Sub
        If validar_salvar_links(MemoEdit6) = False Then Exit Sub
        If validar_salvar_links(MemoEdit7) = False Then Exit Sub
        If validar_salvar_links(MemoEdit8) = False Then Exit Sub
        If validar_salvar_links(MemoEdit9) = False Then Exit Sub
        If validar_salvar_links(MemoEdit10) = False Then Exit Sub
        '
        Dim wl_foto As Boolean = True
        If MemoEdit1.Text <> "" Then wl_foto = False
        If MemoEdit2.Text <> "" Then wl_foto = False
        If MemoEdit3.Text <> "" Then wl_foto = False
        If MemoEdit4.Text <> "" Then wl_foto = False
        If MemoEdit5.Text <> "" Then wl_foto = False
        If MemoEdit6.Text <> "" Then wl_foto = False
        If MemoEdit7.Text <> "" Then wl_foto = False
        If MemoEdit8.Text <> "" Then wl_foto = False
        If MemoEdit9.Text <> "" Then wl_foto = False
        If MemoEdit10.Text <> "" Then wl_foto = False
        ''
        If wn_codigo = 0 And wl_foto = True Then
            Me.Dispose() : Exit Sub
        End If
        ''
        Dim wc_rotina As String = ""
        If wn_codigo = 0 Then
            wc_rotina = "I"
        Else
            If wl_foto = True Then
                wc_rotina = "E"
            Else
                wc_rotina = "A"
            End If
        End If
        '
        Dim wc_tbFotos As New DataTable("fotos")
        wc_tbFotos.Columns.Add("linkimg01", GetType(String))
        wc_tbFotos.Columns.Add("linkimg02", GetType(String))
        wc_tbFotos.Columns.Add("linkimg03", GetType(String))
        wc_tbFotos.Columns.Add("linkimg04", GetType(String))
        wc_tbFotos.Columns.Add("linkimg05", GetType(String))
        wc_tbFotos.Columns.Add("linkimg06", GetType(String))
        wc_tbFotos.Columns.Add("linkimg07", GetType(String))
        wc_tbFotos.Columns.Add("linkimg08", GetType(String))
        wc_tbFotos.Columns.Add("linkimg09", GetType(String))
        wc_tbFotos.Columns.Add("linkimg10", GetType(String))

        wc_tbFotos.Rows.Add()
        Dim _row As DataRow = wc_tbFotos.Rows(0)
        _row("linkimg01") = MemoEdit1.Text
        _row("linkimg02") = MemoEdit2.Text
        _row("linkimg03") = MemoEdit3.Text
        _row("linkimg04") = MemoEdit4.Text
        _row("linkimg05") = MemoEdit5.Text
        _row("linkimg06") = MemoEdit6.Text
        _row("linkimg07") = MemoEdit7.Text
        _row("linkimg08") = MemoEdit8.Text
        _row("linkimg09") = MemoEdit9.Text
        _row("linkimg10") = MemoEdit10.Text
        '
        Dim wl_aux As Boolean
        ' wl_aux turns False only when the server call throws; the Finally blocks close the wait
        ' indicator either way.
        wl_aux = True
        Dim wc_tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Try
                    exibir_aguardando()
                    wc_tb = WebServiceLocal.frmDigital_ManutencaoFotos_FTP(wn_wregcliente, wc_rotina, wn_codigo, stModeloCor.cod_modelocor, wc_tbFotos, tbLojas)
                Catch ex As Exception
                    wl_aux = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                Try
                    exibir_aguardando()
                    Dim WS = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    WS = criar_obj_web(0)
                    wc_tb = WS.frmDigital_ManutencaoFotos_FTP(wn_wregcliente, wc_rotina, wn_codigo, stModeloCor.cod_modelocor, wc_tbFotos, tbLojas)
                Catch ex As Exception
                    wl_aux = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If
        '
        If wl_aux = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.") : Exit Sub
        Else
            ' The server replies with a table whose row 0 has a vf flag and a mensagem text. A
            ' False flag shows that message and keeps the form open so the user can retry.
            If wc_tb.Rows(0)("vf") = False Then
                erro_comum(CStr(wc_tb.Rows(0)("mensagem"))) : Exit Sub
            Else
                ' Success is signalled through stModeloCor.confirma before the form is disposed.
                stModeloCor.confirma = True
                Me.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Trims the memo in place. Text in a still-enabled memo means it was neither validated nor
    ''' uploaded, so saving is blocked. Empty or locked memos pass.
    ''' </summary>
    Public Function validar_salvar_links(wc_memo As MemoEdit) As Boolean

        wc_memo.Text = Trim(wc_memo.Text)
        If wc_memo.Text <> "" And wc_memo.Enabled = True Then
            mensagem("Atenção!", "Os links informados devem ser validados.")
            Return False
        End If
        Return True

    End Function

    ''' <summary>
    ''' Nothing has been sent to the server before Save, so leaving here discards every change,
    ''' including files already uploaded by FTP.
    ''' </summary>
    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        If confirma("Sair", "Deseja sair sem salvar ?") Then
            Me.Dispose() : Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Each picture passes its slot number 1 to 10; upload_imagem puts that number into the remote
    ''' file name.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ampliar_upload_foto(1, PictureBox1, MemoEdit1)
    End Sub
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ampliar_upload_foto(2, PictureBox2, MemoEdit2)
    End Sub
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        ampliar_upload_foto(3, PictureBox3, MemoEdit3)
    End Sub
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        ampliar_upload_foto(4, PictureBox4, MemoEdit4)
    End Sub
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        ampliar_upload_foto(5, PictureBox5, MemoEdit5)
    End Sub
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        ampliar_upload_foto(6, PictureBox6, MemoEdit6)
    End Sub
    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        ampliar_upload_foto(7, PictureBox7, MemoEdit7)
    End Sub
    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        ampliar_upload_foto(8, PictureBox8, MemoEdit8)
    End Sub
    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        ampliar_upload_foto(9, PictureBox9, MemoEdit9)
    End Sub
    Private Sub PictureBox10_Click(sender As Object, e As EventArgs) Handles PictureBox10.Click
        ampliar_upload_foto(10, PictureBox10, MemoEdit10)
    End Sub

    ''' <summary>
    ''' Handles three cases for a slot. Typed but unvalidated text is refused. An empty slot starts
    ''' a file upload. A locked link opens frmMP_FotosCorVerFoto, passing the link through
    ''' stMarketPlace.linkfoto and the caller name through wc_nomeform.
    ''' </summary>
    Public Function ampliar_upload_foto(wn_indice As Integer, wc_picture As PictureBox, wc_memo As MemoEdit)

        wc_memo.Text = Trim(wc_memo.Text)
        If wc_memo.Text <> "" And wc_memo.Enabled = True Then
            mensagem("Atenção!", "Valide o link da foto.") : Return False
        End If
        '
        If wc_memo.Text = "" Then
            upload_imagem(wn_indice, wc_picture, wc_memo)
        Else
            stMarketPlace.indicefoto = 0
            stMarketPlace.linkfoto = Trim(wc_memo.Text)
            wc_nomeform = "frmMP_FotosCor"
            frmMP_FotosCorVerFoto.ShowDialog()
        End If
        Return True

    End Function

    ''' <summary>
    ''' Reads the FTP settings, lets the user pick an image, and makes a local copy (re-encoded as
    ''' JPEG if compression is on). It then uploads that copy by FTP. On success the memo gets the
    ''' ftp_imagem base plus the file name and is locked. Returns False on the early exits. When the
    ''' FTP upload itself fails it still returns True and leaves the slot empty.
    ''' </summary>
    Function upload_imagem(wn_seq As Integer, wc_picture As PictureBox, wc_memo As MemoEdit) As Boolean

        Dim _rowParametro As DataRow = tbParametros.Rows(0)
        Dim wc_host As String = _rowParametro("ftp_host")
        Dim wc_caminho As String = _rowParametro("ftp_caminho")
        Dim wc_usuario As String = _rowParametro("ftp_usuario")
        Dim wc_senha As String = _rowParametro("ftp_senha")
        Dim wc_diretorio As String = _rowParametro("ftp_imagem")
        Dim wl_compactar As Boolean = _rowParametro("ftp_compactar")
        '
        If wc_host = "" Then
            mensagem("Atenção!", "Necessário fazer a configuração de FTP nos parametros do Marketplace.")
            Return False
        End If
        ''
        Dim wc_inicialdirectory As String = "C:"
        ' The dialog opens at the folder remembered from the previous pick, falling back to "C:".
        If IsDBNull(stMarketPlace.ultimocaminhofoto) = False Then
            If IsNothing(stMarketPlace.ultimocaminhofoto) = False Then
                wc_inicialdirectory = stMarketPlace.ultimocaminhofoto
            End If
        End If
        OpenFileDialog1.InitialDirectory = wc_inicialdirectory
        OpenFileDialog1.FilterIndex = 2
        ' This pattern is preset as FileName; if it is still unchanged after the dialog, the check
        ' further down treats it as no file chosen, so the two strings must stay identical.
        OpenFileDialog1.FileName = "*.JPG;*.BMP;*.GIF;*.PNG;*.TIF;*.JPEG;*.TIFF"
        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName.ToString = "" Then
            Return False
        End If
        '
        Dim wc_tipo As String
        Dim wc_arquivo As String
        Dim wc_nomearquivo As String
        Dim wc_caminholocal As String
        Dim wc_caminhoftp As String
        Try
            ' The value derived from the chosen full path and bare file name becomes the starting
            ' folder for the next dialog.
            stMarketPlace.ultimocaminhofoto = conteudo_linha_antestexto(OpenFileDialog1.FileName, OpenFileDialog1.SafeFileName, False)
            ''
            wc_arquivo = OpenFileDialog1.FileName
            If wc_arquivo = "*.JPG;*.BMP;*.GIF;*.PNG;*.TIF;*.JPEG;*.TIFF" Then
                Return False
            End If
            ' For example, a picked file ending in ".jpeg" gives ".jpeg", then "jpeg" once the
            ' leading dot is cut off, then "JPEG", which passes the allowed-type list.
            wc_tipo = System.IO.Path.GetExtension(OpenFileDialog1.FileName)
            wc_tipo = Trim(wc_tipo)
            wc_tipo = Mid(wc_tipo, 2, Len(wc_tipo) - 1)
            wc_tipo = UCase(wc_tipo)
            If wc_tipo <> "JPG" And wc_tipo <> "BMP" And wc_tipo <> "GIF" And wc_tipo <> "PNG" And wc_tipo <> "TIF" And wc_tipo <> "JPEG" And wc_tipo <> "TIFF" Then
                mensagem("Atenção!", "Tipo de Arquivo inválido.")
                Return False
            End If

            ' Built as "MP" & strzeron(wn_codmodelocor, 10) & "_" & strzeron(wn_seq, 2) & "." &
            ' type. For model-color 123, slot 4 and a JPG file that is "MP" & strzeron(123, 10) &
            ' "_" & strzeron(4, 2) & ".JPG". The same slot and extension always produce the same
            ' name.
            wc_nomearquivo = "MP" & strzeron(wn_codmodelocor, 10) & "_" & strzeron(wn_seq, 2) & "." & wc_tipo
            ' The local copy goes into the tempdigital folder under the current directory; the
            ' copy fails if that folder does not exist.
            wc_caminholocal = CurDir() & "\tempdigital\" & wc_nomearquivo
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try
        ''
        Try
            ' With compression on, the image is re-saved as JPEG at quality 50 through pctFoto.
            ' The name keeps the original extension even though the bytes are JPEG. Without
            ' compression, the file is copied byte for byte, overwriting any earlier copy.
            If wl_compactar Then
                pctFoto.Load(wc_arquivo)
                SaveJpeg(wc_caminholocal, pctFoto.Image, 50)
            Else
                Dim f As New FileInfo(wc_arquivo)
                f.CopyTo(wc_caminholocal, True)
            End If
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try
        '
        wc_caminhoftp = "ftp://" & wc_host & wc_caminho & wc_nomearquivo
        ' The memo is filled and locked only after a successful upload. The preview comes from the
        ' local copy, not the remote file.
        If upload_arquivos_FTP(wc_caminhoftp, wc_caminholocal, wc_usuario, wc_senha) = True Then
            preview_foto(wc_caminholocal, wc_picture)
            wc_memo.Text = wc_diretorio & wc_nomearquivo
            wc_memo.Enabled = False
        End If
        Return True

    End Function


    ''' <summary>
    ''' quality is passed to the JPEG encoder as its Quality parameter, on the usual 0 to 100 scale,
    ''' with lower values compressing harder.
    ''' </summary>
    Public Shared Sub SaveJpeg(ByVal path As String, ByVal img As System.Drawing.Image, ByVal quality As Long)

        Dim qualityParam As New EncoderParameter(Encoder.Quality, quality)
        Dim jpegCodec As ImageCodecInfo = GetEncoderInfo("image/jpeg")
        Dim encoderParams As New EncoderParameters(1)
        encoderParams.Param(0) = qualityParam
        img.Save(path, jpegCodec, encoderParams)

    End Sub

    ''' <summary>
    ''' Scans the installed GDI+ encoders for a matching MIME type and returns the first match, or
    ''' Nothing if none matches.
    ''' </summary>
    Private Shared Function GetEncoderInfo(ByVal mimeType As String) As ImageCodecInfo

        Dim j As Integer
        Dim encoders As ImageCodecInfo()
        encoders = ImageCodecInfo.GetImageEncoders()
        For j = 0 To encoders.Length - 1
            If encoders(j).MimeType = mimeType Then
                Return encoders(j)
            End If
        Next j
        Return Nothing

    End Function

    ''' <summary>
    ''' Reads the whole local file into memory, then sends it as a binary FTP upload with the given
    ''' credentials. Any exception, from the URI, the file or the server, is caught. The error is
    ''' then shown after the wait indicator closes, and the result is False.
    ''' </summary>
    Function upload_arquivos_FTP(wc_caminhoftp As String, wc_caminholocal As String, wc_usuario As String, wc_senha As String) As Boolean

        Dim wc_erro As String = ""
        Dim wl_OK As Boolean = True
        Dim request As FtpWebRequest
        exibir_aguardando()
        Try
            Dim URI As New System.Uri(wc_caminhoftp)
            Dim CminhoArq As String = wc_caminholocal
            request = DirectCast(WebRequest.Create(URI), FtpWebRequest)
            request.Method = WebRequestMethods.Ftp.UploadFile
            request.UseBinary = True
            Dim stream As New FileStream(wc_caminholocal, FileMode.Open)
            Dim reader As New BinaryReader(stream)
            ' CInt throws for files of 2 GB or more; that exception is caught below and reported
            ' as a failed upload.
            Dim bytes() As Byte = reader.ReadBytes(CInt(stream.Length))
            reader.Close()
            stream.Close()
            request.ContentLength = bytes.Length
            request.Credentials = New NetworkCredential(wc_usuario, wc_senha)
            Using reqStream As Stream = request.GetRequestStream()
                reqStream.Write(bytes, 0, bytes.Length)
            End Using
            ' Requesting the response completes the transfer; server-side rejections surface here
            ' as exceptions.
            Dim response As FtpWebResponse = DirectCast(request.GetResponse(), FtpWebResponse)
            response.Close()
            wl_OK = True
        Catch ex As Exception
            wc_erro = Err.Description
            wl_OK = False
        End Try
        fechar_aguardando()
        If wl_OK = False Then
            If wc_erro <> "" Then
                erro_comum(wc_erro)
            End If
        End If
        Return wl_OK

    End Function

    ''' <summary>
    ''' The custom button on each link frame validates the typed link of its own slot.
    ''' </summary>
    Private Sub fraLink01_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraLink01.CustomButtonClick
        validar_link(PictureBox1, MemoEdit1)
    End Sub
    Private Sub fraLink02_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraLink02.CustomButtonClick
        validar_link(PictureBox2, MemoEdit2)
    End Sub
    Private Sub fraLink03_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraLink03.CustomButtonClick
        validar_link(PictureBox3, MemoEdit3)
    End Sub
    Private Sub fraLink04_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraLink04.CustomButtonClick
        validar_link(PictureBox4, MemoEdit4)
    End Sub
    Private Sub fraLink05_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraLink05.CustomButtonClick
        validar_link(PictureBox5, MemoEdit5)
    End Sub
    Private Sub fraLink06_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraLink06.CustomButtonClick
        validar_link(PictureBox6, MemoEdit6)
    End Sub
    Private Sub fraLink07_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraLink07.CustomButtonClick
        validar_link(PictureBox7, MemoEdit7)
    End Sub
    Private Sub fraLink08_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraLink08.CustomButtonClick
        validar_link(PictureBox8, MemoEdit8)
    End Sub
    Private Sub fraLink09_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraLink09.CustomButtonClick
        validar_link(PictureBox9, MemoEdit9)
    End Sub
    Private Sub fraLink10_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraLink10.CustomButtonClick
        validar_link(PictureBox10, MemoEdit10)
    End Sub

    ''' <summary>
    ''' The custom button on each photo frame clears its own slot.
    ''' </summary>
    Private Sub fraFoto01_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraFoto01.CustomButtonClick
        limpar_imagem(PictureBox1, MemoEdit1)
    End Sub
    Private Sub fraFoto02_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraFoto02.CustomButtonClick
        limpar_imagem(PictureBox2, MemoEdit2)
    End Sub
    Private Sub fraFoto03_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraFoto03.CustomButtonClick
        limpar_imagem(PictureBox3, MemoEdit3)
    End Sub
    Private Sub fraFoto04_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraFoto04.CustomButtonClick
        limpar_imagem(PictureBox4, MemoEdit4)
    End Sub
    Private Sub fraFoto05_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraFoto05.CustomButtonClick
        limpar_imagem(PictureBox5, MemoEdit5)
    End Sub
    Private Sub fraFoto06_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraFoto06.CustomButtonClick
        limpar_imagem(PictureBox6, MemoEdit6)
    End Sub
    Private Sub fraFoto07_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraFoto07.CustomButtonClick
        limpar_imagem(PictureBox7, MemoEdit7)
    End Sub
    Private Sub fraFoto08_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraFoto08.CustomButtonClick
        limpar_imagem(PictureBox8, MemoEdit8)
    End Sub
    Private Sub fraFoto09_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraFoto09.CustomButtonClick
        limpar_imagem(PictureBox9, MemoEdit9)
    End Sub
    Private Sub fraFoto10_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraFoto10.CustomButtonClick
        limpar_imagem(PictureBox10, MemoEdit10)
    End Sub

    ''' <summary>
    ''' Refuses a slot that is already locked and asks for a link when the memo is empty. Otherwise
    ''' it previews the link and requires a loaded image. Success locks the memo, which is the only
    ''' way a typed link passes validar_salvar_links.
    ''' </summary>
    Public Function validar_link(wc_picture As PictureBox, wc_memo As MemoEdit)
        If wc_memo.Enabled = False Then
            mensagem("Atenção!", "Link já foi validado.") : Return False
        End If
        wc_memo.Text = Trim(wc_memo.Text)
        If wc_memo.Text = "" Then
            mensagem("Atenção!", "Informe o link para a foto.")
            wc_memo.Focus() : Return False
        End If
        If preview_foto(wc_memo.Text, wc_picture) = False Then
            mensagem("Atenção!", "Link inválido.")
            wc_memo.Focus() : Return False
        ElseIf IsNothing(wc_picture.Image) Then
            mensagem("Atenção!", "Link inválido.")
            wc_memo.Focus() : Return False
        ElseIf IsDBNull(wc_picture.Image) Then
            mensagem("Atenção!", "Link inválido.")
            wc_memo.Focus() : Return False
        Else
            wc_memo.Enabled = False
        End If
        Return True

    End Function

    ''' <summary>
    ''' Unlocks the slot and empties it. A cleared slot counts as empty when saving, so clearing
    ''' every slot of an existing record leads to the "E" routine.
    ''' </summary>
    Public Function limpar_imagem(wc_picture As PictureBox, wc_memo As MemoEdit)
        wc_memo.Enabled = True
        wc_memo.Enabled = True
        wc_memo.Text = ""
        wc_picture.Image = Nothing
        wc_memo.Focus()
        Return True
    End Function

End Class
