''' <summary>
''' Edits the ten image links (linkimg01 to linkimg10) of the color row selected in
''' frmMP_ProdutosManutencao's GridView3, showing each link in a memo with a picture box preview.
''' Each slot's memo Enabled flag carries its state: enabled means the text is editable and not yet
''' validated, and disabled means the link was loaded, validated or uploaded. A slot becomes
''' disabled in one of two ways: validar_link confirms that a typed link loads an image, or
''' upload_imagem sends a local file over FTP and writes the public link. Saving is refused while
''' any slot holds enabled, non-empty text; otherwise all ten links are written back to the same
''' DataRow and the form is disposed. Clicking a filled, validated picture opens
''' frmMP_FotosCorVerFoto, passing the slot and link through the shared stMarketPlace fields.
''' </summary>
Public Class frmMP_FotosCor
    ''' <summary>
    ''' Color model code read from the row at load time; upload_imagem puts it into the uploaded
    ''' file name, so it must be set before any upload.
    ''' </summary>
    Dim wn_codmodelocor As Integer

    '###################################################
    Private Sub frmMP_FotosCor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The row is found by the index that wn_linhadev returns for GridView3; saving looks it up
        ' again the same way.
        Dim dr As DataRow
        dr = frmMP_ProdutosManutencao.dsProduto.Tables("mp_modelo_cor").Rows(wn_linhadev(frmMP_ProdutosManutencao.GridView3))

        wn_codmodelocor = dr("cod_modelocor")
        ' Assigning a DBNull column value to Text throws InvalidCastException, so these columns
        ' are expected to hold strings, with "" meaning an empty slot.
        MemoEdit1.Text = dr("linkimg01")
        MemoEdit2.Text = dr("linkimg02")
        MemoEdit3.Text = dr("linkimg03")
        MemoEdit4.Text = dr("linkimg04")
        MemoEdit5.Text = dr("linkimg05")
        MemoEdit6.Text = dr("linkimg06")
        MemoEdit7.Text = dr("linkimg07")
        MemoEdit8.Text = dr("linkimg08")
        MemoEdit9.Text = dr("linkimg09")
        MemoEdit10.Text = dr("linkimg10")

        ' A slot that already has a stored link starts locked, as if validated, so it is accepted
        ' on save without being validated again; only empty slots start editable.
        If dr("linkimg01") = "" Then MemoEdit1.Enabled = True Else MemoEdit1.Enabled = False
        If dr("linkimg02") = "" Then MemoEdit2.Enabled = True Else MemoEdit2.Enabled = False
        If dr("linkimg03") = "" Then MemoEdit3.Enabled = True Else MemoEdit3.Enabled = False
        If dr("linkimg04") = "" Then MemoEdit4.Enabled = True Else MemoEdit4.Enabled = False
        If dr("linkimg05") = "" Then MemoEdit5.Enabled = True Else MemoEdit5.Enabled = False
        If dr("linkimg06") = "" Then MemoEdit6.Enabled = True Else MemoEdit6.Enabled = False
        If dr("linkimg07") = "" Then MemoEdit7.Enabled = True Else MemoEdit7.Enabled = False
        If dr("linkimg08") = "" Then MemoEdit8.Enabled = True Else MemoEdit8.Enabled = False
        If dr("linkimg09") = "" Then MemoEdit9.Enabled = True Else MemoEdit9.Enabled = False
        If dr("linkimg10") = "" Then MemoEdit10.Enabled = True Else MemoEdit10.Enabled = False
        dr = Nothing

        ' The ten previews load synchronously, from a local path or a URL, so the wait indicator
        ' surrounds all of them instead of each one.
        exibir_aguardando()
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
    '###################################################

    '###################################################
    '###################################################
    Function preview_foto(wc_link As String, wc_picuture As PictureBox) As Boolean
        ' A blank or whitespace-only link clears the picture instead of trying to load it.
        If Trim(wc_link) = "" Then
            wc_picuture.Image = Nothing
        Else
            Try
                ' PictureBox.Load() reads ImageLocation synchronously and throws on a missing
                ' file, an unreachable URL or non-image data; the Catch turns any of these into an
                ' empty picture.
                wc_picuture.ImageLocation = wc_link
                wc_picuture.Load()
            Catch ex As Exception
                wc_picuture.Image = Nothing
            End Try
        End If
        ' The result is True on every path, so callers learn whether loading worked only from
        ' whether wc_picuture.Image is set afterwards.
        preview_foto = True
    End Function
    '###################################################
    '###################################################

    '###################################################
    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' Checks the slots in order and stops at the first memo that still holds unvalidated text,
        ' so the user sees one message and nothing is written.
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

        ' Fetches the row again by the current grid index, so the links go to whichever row that
        ' index gives at save time.
        Dim dr As DataRow = frmMP_ProdutosManutencao.dsProduto.Tables("mp_modelo_cor").Rows(wn_linhadev(frmMP_ProdutosManutencao.GridView3))
        dr("linkimg01") = MemoEdit1.Text
        dr("linkimg02") = MemoEdit2.Text
        dr("linkimg03") = MemoEdit3.Text
        dr("linkimg04") = MemoEdit4.Text
        dr("linkimg05") = MemoEdit5.Text
        dr("linkimg06") = MemoEdit6.Text
        dr("linkimg07") = MemoEdit7.Text
        dr("linkimg08") = MemoEdit8.Text
        dr("linkimg09") = MemoEdit9.Text
        dr("linkimg10") = MemoEdit10.Text
        ' AcceptChanges sets the row state back to Unchanged, so the new link values become the
        ' row's original values rather than pending modifications.
        dr.AcceptChanges()
        dr = Nothing
        ' Disposing closes the form, and its event handlers have already run.
        Me.Dispose()
    End Sub
    '###################################################
    '###################################################
    Function validar_salvar_links(wc_memo As DevExpress.XtraEditors.MemoEdit) As Boolean
        ' Trimming writes back into the memo, so saving also removes surrounding spaces from every
        ' link before it is stored.
        wc_memo.Text = Trim(wc_memo.Text)
        ' Enabled non-empty text is a link that was typed but never confirmed by validar_link; an
        ' empty slot or a locked slot passes.
        If wc_memo.Text <> "" And wc_memo.Enabled Then
            mensagem("Atenção!", "Os links informados devem ser validados.")
            validar_salvar_links = False
        Else
            validar_salvar_links = True
        End If
    End Function
    '###################################################

    '###################################################
    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        ' Cancelling only disposes the form; the DataRow is written only by navSalvar, so all
        ' edits and clears made here are dropped.
        If confirma("Sair", "Deseja sair sem salvar ?") Then Me.Dispose()
    End Sub
    '###################################################

    '###################################################
    '###################################################
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Each picture handler passes its own 1-based slot number, which upload_imagem uses as the
        ' two-digit suffix of the file name.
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
    '###################################################
    Function ampliar_upload_foto(wn_indice As Integer, wc_picture As PictureBox, wc_memo As DevExpress.XtraEditors.MemoEdit)
        ' Three cases. Unvalidated typed text is blocked with a message; an empty slot starts an
        ' upload; a validated link opens the viewer dialog. The Boolean result is ignored by every
        ' caller shown.
        wc_memo.Text = Trim(wc_memo.Text)
        If wc_memo.Text <> "" And wc_memo.Enabled Then
            mensagem("Atenção!", "Valide o link da foto.")
            ampliar_upload_foto = False
            Exit Function
        End If


        If wc_memo.Text = "" Then
            upload_imagem(wn_indice, wc_picture, wc_memo)
        Else
            ' The viewer form gets its input only through these shared fields and wc_nomeform, so
            ' they must be set before ShowDialog.
            stMarketPlace.indicefoto = wn_indice
            stMarketPlace.linkfoto = Trim(wc_memo.Text)
            wc_nomeform = Me.Name

            frmMP_FotosCorVerFoto.ShowDialog()
        End If
        ampliar_upload_foto = True
    End Function
    '###################################################
    '###################################################
    '###################################################
    '###################################################
    Function upload_imagem(wn_seq As Integer, wc_picture As PictureBox, wc_memo As DevExpress.XtraEditors.MemoEdit) As Boolean
        'Tratamento de nome de imagem 
        'Usar um padrão MP<CODMODELO 10 posicoes>_01.JPG

        Dim dr As DataRow = frmMP_ProdutosManutencao.dsProduto.Tables("mp_parametros").Rows(0)
        ' Reads the FTP settings from the first row of mp_parametros, so that table must already
        ' hold at least one row.
        Dim wctftp_host As String = dr("ftp_host")
        Dim wctftp_caminho As String = dr("ftp_caminho")
        Dim wctftp_usuario As String = dr("ftp_usuario")
        Dim wctftp_senha As String = dr("ftp_senha")
        Dim wctftp_preview As String = dr("ftp_imagem")
        Dim wlftp_compactar As Boolean = dr("ftp_compactar")
        dr = Nothing

        ' An empty host is treated as missing FTP configuration, and the function stops before the
        ' file dialog opens.
        If wctftp_host = "" Then
            mensagem("Atenção!", "Necessário fazer a configuração de FTP nos parametros do Marketplace.")
            upload_imagem = False
            Exit Function
        End If


        ' The dialog starts in the folder remembered from the previous upload and falls back to
        ' "C:" if none was stored.
        Dim wc_caminho As String = "C:"
        If IsDBNull(stMarketPlace.ultimocaminhofoto) = False Then
            If IsNothing(stMarketPlace.ultimocaminhofoto) = False Then
                wc_caminho = stMarketPlace.ultimocaminhofoto
            End If
        End If
        OpenFileDialog1.InitialDirectory = wc_caminho
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.RestoreDirectory = True
        ' FileName is seeded with the extension pattern, so the file name box shows it; if
        ' FileName still equals this pattern after the dialog, no real file was picked.
        OpenFileDialog1.FileName = "*.JPG;*.BMP;*.GIF;*.PNG;*.TIF;*.JPEG;*.TIFF"
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName.ToString = "" Then
            upload_imagem = False
            Exit Function
        End If



        '#######################################################
        'Primeiro move para pasta local de origem
        Dim wc_arquivoorigem As String
        Dim wc_novonome As String
        Dim wc_arquivodestino As String
        Try
            ' Stores the value that conteudo_linha_antestexto derives from the full path and the
            ' bare file name, so the next upload can start there.
            stMarketPlace.ultimocaminhofoto = conteudo_linha_antestexto(OpenFileDialog1.FileName, OpenFileDialog1.SafeFileName, False)
            wc_arquivoorigem = OpenFileDialog1.FileName
            ' If FileName still holds the seeded pattern, no file was chosen, and the function
            ' returns False without a message.
            Select Case wc_arquivoorigem
                Case "*.JPG;*.BMP;*.GIF;*.PNG;*.TIF;*.JPEG;*.TIFF"
                    upload_imagem = False
                    Exit Function
            End Select

            Dim wc_extensao As String = System.IO.Path.GetExtension(OpenFileDialog1.FileName)
            wc_extensao = Trim(wc_extensao)
            ' Drops the leading dot, so ".jpeg" becomes "JPEG" after UCase. A file with no
            ' extension gives a length of -1, which Mid rejects, and the Catch below reports it.
            wc_extensao = Mid(wc_extensao, 2, Len(wc_extensao) - 1)
            wc_extensao = UCase(wc_extensao)
            ' The extension check ignores case because the extension was upper-cased; any type
            ' outside these seven stops with a message and nothing is copied.
            If wc_extensao <> "JPG" And
                wc_extensao <> "BMP" And
                wc_extensao <> "GIF" And
                wc_extensao <> "PNG" And
                wc_extensao <> "TIF" And
                wc_extensao <> "JPEG" And
                wc_extensao <> "TIFF" Then
                mensagem("Atenção!", "Tipo de Arquivo inválido.")
                upload_imagem = False
                Exit Function
            End If
            ' Follows the pattern in the comment above: slot 3 with a ".png" file gives a name
            ' ending in "_03.PNG", so each color and slot pair always maps to the same remote
            ' name.
            wc_novonome = "MP" & strzeron(wn_codmodelocor, 10) & "_" & strzeron(wn_seq, 2) & "." & wc_extensao
            ' The working copy goes into a tempdigital folder under the current directory; if that
            ' folder is missing, the copy or save throws and the Catch below reports it.
            wc_arquivodestino = CurDir() & "\tempdigital\" & wc_novonome
        Catch ex As Exception
            erro_comum(Err.Description)
            upload_imagem = False
            Exit Function
        End Try

        Try
            ' With compression on, the image is decoded into pctFoto and re-encoded as JPEG at
            ' quality 50; with it off, the file is copied byte for byte.
            If wlftp_compactar Then
                pctFoto.Load(wc_arquivoorigem)
                SaveJpeg(wc_arquivodestino, pctFoto.Image, 50L)
            Else
                Dim fichorigem As New System.IO.FileInfo(wc_arquivoorigem)
                ' Overwrite is True, so a new upload to the same slot replaces the earlier working
                ' copy.
                fichorigem.CopyTo(wc_arquivodestino, True)
            End If
        Catch ex As Exception
            erro_comum(Err.Description)
            upload_imagem = False
            Exit Function
        End Try
        '#######################################################
        Dim wc_caminhoftp As String = "ftp://" & wctftp_host & wctftp_caminho & wc_novonome
        ' The preview, the link and the lock are updated only after a successful upload; on
        ' failure the slot stays empty and editable. The function still returns True in that case.
        If upload_arquivos_FTP(wc_caminhoftp, wc_arquivodestino, wctftp_usuario, wctftp_senha) Then
            ' The preview shows the local working copy, and the memo gets the public link built
            ' from ftp_imagem plus the same file name.
            preview_foto(wc_arquivodestino, wc_picture)
            wc_memo.Text = wctftp_preview & wc_novonome
            wc_memo.Enabled = False
        End If

        upload_imagem = True
    End Function
    '###################################################
    Public Shared Sub SaveJpeg(path As String, img As Image, quality As Long)
        ' Compresses and saves an Image in JPEG format

        Dim qualityParam = New Imaging.EncoderParameter(Imaging.Encoder.Quality, quality)
        ' Looks up the installed JPEG encoder by MIME type; the quality parameter is then passed
        ' as the only encoder parameter.
        Dim jpegCodec = GetEncoderInfo("image/jpeg")

        Dim encoderParams = New Imaging.EncoderParameters(1)
        encoderParams.Param(0) = qualityParam
        img.Save(path, jpegCodec, encoderParams)
    End Sub

    Private Shared Function GetEncoderInfo(mimeType As String) As Imaging.ImageCodecInfo
        Dim j As Integer
        Dim encoders As Imaging.ImageCodecInfo()
        encoders = Imaging.ImageCodecInfo.GetImageEncoders()
        ' Searches linearly through the GDI+ encoders and returns the first one whose MIME type
        ' matches exactly, or Nothing if none does.
        For j = 0 To encoders.Length - 1
            If encoders(j).MimeType = mimeType Then
                Return encoders(j)
            End If
        Next j
        Return Nothing
    End Function
    '###################################################
    Function upload_arquivos_FTP(wc_caminhoftp As String, wc_caminholocal As String, wc_usuario As String, wc_senha As String) As Boolean
        Dim wc_mensagem As String = ""
        Dim wc_resultado As Boolean = True
        exibir_aguardando()
        Try
            Dim ftpURI As System.Uri = New Uri(wc_caminhoftp) 'Caminho completo + nome do arquivo na URL onde o arquivo será salvo 

            Dim arqorigem As String = wc_caminholocal 'Caminho completo + nome do arquivo de origem 

            Dim ftpRequest As System.Net.FtpWebRequest = CType(System.Net.WebRequest.Create(ftpURI), Net.FtpWebRequest)
            ' UploadFile with binary mode sends the image bytes unchanged to the URI, which
            ' already includes the target file name.
            ftpRequest.Method = Net.WebRequestMethods.Ftp.UploadFile
            ftpRequest.UseBinary = True

            ' Reads the whole file into memory and closes it before the network transfer starts,
            ' so ContentLength can be set from the buffer's size.
            Dim stream As System.IO.FileStream = New System.IO.FileStream(wc_caminholocal, System.IO.FileMode.Open)
            Dim reader As New System.IO.BinaryReader(stream)
            Dim fileContents As Byte() = reader.ReadBytes(stream.Length)
            reader.Close()
            stream.Close()

            ftpRequest.ContentLength = fileContents.Length
            ftpRequest.Credentials = New System.Net.NetworkCredential(wc_usuario, wc_senha)

            ' Closing the request stream at the end of the Using block ends the data transfer;
            ' GetResponse then waits for the server's reply.
            Using requestStream As System.IO.Stream = ftpRequest.GetRequestStream()
                requestStream.Write(fileContents, 0, fileContents.Length)
            End Using

            Dim response As System.Net.FtpWebResponse = CType(ftpRequest.GetResponse(), Net.FtpWebResponse)

            response.Close()
            wc_resultado = True

        Catch ex As Exception
            wc_mensagem = Err.Description
            wc_resultado = False
        End Try
        ' The wait indicator is closed after the Try block, so it closes whether the upload works
        ' or fails.
        fechar_aguardando()
        If wc_resultado = False Then
            If wc_mensagem <> "" Then
                ' The error is shown only after the indicator closes, so the message is not hidden
                ' behind it.
                erro_comum(wc_mensagem)
            End If
        End If

        upload_arquivos_FTP = wc_resultado
    End Function
    '###################################################

    '###################################################
    '###################################################
    Private Sub fraLink01_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraLink01.CustomButtonClick
        ' Each link frame button validates its own memo against its matching picture box.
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
    '###################################################
    '###################################################
    Private Sub fraFoto01_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraFoto01.CustomButtonClick
        ' Each photo frame button clears its own slot, so the slot can take a new link or a new
        ' upload.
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
    '###################################################
    Function validar_link(wc_picture As PictureBox, wc_memo As DevExpress.XtraEditors.MemoEdit)
        Dim dr As DataRow = frmMP_ProdutosManutencao.dsProduto.Tables("mp_modelo_cor").Rows(wn_linhadev(frmMP_ProdutosManutencao.GridView3))
        ' A disabled memo means this slot was already accepted, so validating again is refused.
        If wc_memo.Enabled = False Then
            mensagem("Atenção!", "Link já foi validado.")
            validar_link = False
            Exit Function
        End If
        wc_memo.Text = Trim(wc_memo.Text)
        If wc_memo.Text = "" Then
            mensagem("Atenção!", "Informe o link para a foto.")
            wc_memo.Focus()
            validar_link = False
            Exit Function
        End If
        ' preview_foto returns True on every path, so this branch is never taken; the real test is
        ' the Image check that follows.
        If preview_foto(wc_memo.Text, wc_picture) = False Then
            mensagem("Atenção!", "Link inválido.")
            wc_memo.Focus()
            validar_link = False
            Exit Function
        End If
        ' A failed load leaves Image as Nothing, which is how a link that cannot be reached or
        ' read is detected.
        If IsNothing(wc_picture.Image) Then
            mensagem("Atenção!", "Link inválido.")
            wc_memo.Focus()
            validar_link = False
            Exit Function
        End If
        If IsDBNull(wc_picture.Image) Then
            mensagem("Atenção!", "Link inválido.")
            wc_memo.Focus()
            validar_link = False
            Exit Function
        End If

        ' Locking the memo marks the link as validated, so navSalvar accepts it and
        ' ampliar_upload_foto opens the viewer for this slot.
        wc_memo.Enabled = False
        dr = Nothing
        validar_link = True
    End Function
    '###################################################
    Function limpar_imagem(wc_picture As PictureBox, wc_memo As DevExpress.XtraEditors.MemoEdit)
        Dim dr As DataRow = frmMP_ProdutosManutencao.dsProduto.Tables("mp_modelo_cor").Rows(wn_linhadev(frmMP_ProdutosManutencao.GridView3))
        ' Unlocks the memo and clears both the text and the picture; the DataRow keeps the old
        ' link until navSalvar writes the empty text.
        wc_memo.Enabled = True
        wc_memo.Enabled = True
        wc_memo.Text = ""
        wc_picture.Image = Nothing
        wc_memo.Focus()
        dr = Nothing
        limpar_imagem = True
    End Function
    '###################################################
    '###################################################

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Copies the slot's link to the clipboard. Empty text is skipped because Clipboard.SetText
        ' throws ArgumentNullException for an empty string.
        If IsDBNull(MemoEdit1.Text) Then
            MemoEdit1.Text = ""
        End If
        If MemoEdit1.Text = "" Then
            Exit Sub
        End If
        My.Computer.Clipboard.SetText(MemoEdit1.Text)
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Same copy for slot 2; the empty check avoids the exception that Clipboard.SetText raises
        ' for an empty string.
        If IsDBNull(MemoEdit2.Text) Then
            MemoEdit2.Text = ""
        End If
        If MemoEdit2.Text = "" Then
            Exit Sub
        End If
        My.Computer.Clipboard.SetText(MemoEdit2.Text)
    End Sub
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Same copy for slot 3, skipped when the memo is empty.
        If IsDBNull(MemoEdit3.Text) Then
            MemoEdit3.Text = ""
        End If
        If MemoEdit3.Text = "" Then
            Exit Sub
        End If

        My.Computer.Clipboard.SetText(MemoEdit3.Text)
    End Sub
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' Same copy for slot 4, skipped when the memo is empty.
        If IsDBNull(MemoEdit4.Text) Then
            MemoEdit4.Text = ""
        End If
        If MemoEdit4.Text = "" Then
            Exit Sub
        End If
        My.Computer.Clipboard.SetText(MemoEdit4.Text)
    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Same copy for slot 5, skipped when the memo is empty.
        If IsDBNull(MemoEdit5.Text) Then
            MemoEdit5.Text = ""
        End If
        If MemoEdit5.Text = "" Then
            Exit Sub
        End If
        My.Computer.Clipboard.SetText(MemoEdit5.Text)
    End Sub
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Same copy for slot 6, skipped when the memo is empty.
        If IsDBNull(MemoEdit6.Text) Then
            MemoEdit6.Text = ""
        End If
        If MemoEdit6.Text = "" Then
            Exit Sub
        End If
        My.Computer.Clipboard.SetText(MemoEdit6.Text)
    End Sub
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Same copy for slot 7, skipped when the memo is empty.
        If IsDBNull(MemoEdit7.Text) Then
            MemoEdit7.Text = ""
        End If
        If MemoEdit7.Text = "" Then
            Exit Sub
        End If
        My.Computer.Clipboard.SetText(MemoEdit7.Text)
    End Sub
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        ' Same copy for slot 8, skipped when the memo is empty.
        If IsDBNull(MemoEdit8.Text) Then
            MemoEdit8.Text = ""
        End If
        If MemoEdit8.Text = "" Then
            Exit Sub
        End If
        My.Computer.Clipboard.SetText(MemoEdit8.Text)
    End Sub
    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        ' Same copy for slot 9, skipped when the memo is empty.
        If IsDBNull(MemoEdit9.Text) Then
            MemoEdit9.Text = ""
        End If
        If MemoEdit9.Text = "" Then
            Exit Sub
        End If
        My.Computer.Clipboard.SetText(MemoEdit9.Text)
    End Sub
    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        ' Same copy for slot 10, skipped when the memo is empty.
        If IsDBNull(MemoEdit10.Text) Then
            MemoEdit10.Text = ""
        End If
        If MemoEdit10.Text = "" Then
            Exit Sub
        End If
        My.Computer.Clipboard.SetText(MemoEdit10.Text)
    End Sub
End Class
