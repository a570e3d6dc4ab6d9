''' <summary>
''' Shows and replaces the stored logo of the store selected in frmLojas. On load it reads that
''' row's code, fetches the store's record either directly (access type "D") or through the web
''' service client, and shows its logo bytes as a bitmap. txtLogoImp holds the pending change: a
''' file path to import, "X" to remove the logo, or empty to keep it. consiste_logo writes that
''' change into tbLoja, then salvar_logo sends the table with this store's code, or with code 0
''' after the user confirms the all-stores prompt. The form disposes itself after a successful save
''' or a failed load.
''' </summary>
Public Class frmLojaLogoTipo
    Dim tbLoja As New DataTable("loja")
    Dim wn_codigoloja As Integer

    Private Sub frmLojaLogoTipo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The code and the name shown in LabelControl6 both come from the row index that
        ' wn_linhadev returns for frmLojas.GridView1, so frmLojas must still hold its table.
        wn_codigoloja = frmLojas.tbLoja.Rows(wn_linhadev(frmLojas.GridView1))("codigo")
        LabelControl6.Text = frmLojas.tbLoja.Rows(wn_linhadev(frmLojas.GridView1))("fantasia")


        'Caregar os Datasets
        If carrega_datasets() = False Then
            ' Disposing inside Load closes the form before the user can use it when the record
            ' cannot be fetched.
            Me.Dispose()
            Exit Sub
        Else
            carregar_logo()
            ' Starting empty means saving without choosing a file leaves the stored logo
            ' unchanged.
            txtLogoImp.Text = ""
        End If

    End Sub

    Function carrega_datasets() As Boolean
        tbLoja.Rows.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                ' The returned table replaces tbLoja entirely, so the Clear above only matters if
                ' the fetch throws.
                tbLoja = carrega_cadastro_padrao_int(wn_wregcliente, "loja", "codigo", "codigo", wn_codigoloja)
            Else
                Dim wb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created by New is discarded and replaced by the one criar_obj_web(0)
                ' returns.
                wb = criar_obj_web(0)
                tbLoja = wb.carrega_cadastro_padrao_int(wn_wregcliente, "loja", "codigo", "codigo", wn_codigoloja)
            End If

            fechar_aguardando()

            ' An empty result is reported and treated as a load failure, just like an exception.
            If tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


    End Function

    Function carregar_logo() As Boolean

        Try
            ' A DBNull or unreadable logo makes this line or the Bitmap constructor throw, and the
            ' Catch clears the picture. The function returns True in every case.
            Dim byteImage As Byte() = tbLoja.Rows(0)("logo")
            Dim ms As New IO.MemoryStream(byteImage)
            Dim imagem As New Bitmap(ms)

            pctLogo710x355.Image = imagem

        Catch ex As Exception
            pctLogo710x355.Image = Nothing
            pctLogo710x355.Refresh()
        End Try

        Return True
    End Function

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        OpenFileDialog1.InitialDirectory = "c:\"
        OpenFileDialog1.Filter = "Imagens|(*.BMP;*.JPG;*.GIF;*.PNG;*.bmp;*.jpg;*.gif;*.png)"
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()

        ' Cancelling the dialog leaves FileName as "", because it was reset above.
        If OpenFileDialog1.FileName.ToString = "" Then Exit Sub

        ' This is only a preview. The bytes are read from the path in txtLogoImp when the user
        ' saves.
        Me.pctLogo710x355.Load(OpenFileDialog1.FileName)
        txtLogoImp.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' Besides validating, consiste_logo copies the chosen image, or DBNull, into tbLoja before
        ' it is sent.
        If consiste_logo() = False Then Exit Sub

        'Salvar Logo Impressa
        If salvar_logo(wn_codigoloja) = True Then Me.Dispose()

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If consiste_logo() = False Then Exit Sub
        If confirma("Salvar para Todas", "Deseja salvar este logotipo para TODAS as lojas?") = False Then Exit Sub
        'Ok, salvar para Todas

        If salvar_logo(0) = True Then Me.Dispose()

    End Sub

    Function salvar_logo(wn_codigo As Integer) As Boolean
        ' wvf becomes False only when the call throws. It is reported as a connection failure,
        ' separate from a refusal by the server.
        Dim wvf As Boolean = True
        Dim tbRetorno As New DataTable

        If wc_tipoacesso = "D" Then

            Try

                exibir_aguardando()
                tbRetorno = frmLojas_Logo(wn_wregcliente, wn_codigo, tbLoja)

            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()

            End Try

        Else

            Try

                exibir_aguardando()

                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                tbRetorno = web.frmLojas_Logo(wn_wregcliente, wn_codigo, tbLoja)

            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()

            End Try

        End If


        If wvf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The first row of the returned table carries a vf flag and a mensagem text that is shown
        ' when vf is False.
        If tbRetorno.Rows(0)("vf") = False Then
            erro_comum(tbRetorno.Rows(0)("mensagem"))
            Return False
        End If

        Return True

    End Function

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Me.pctLogo710x355.Image = Nothing
        ' "X" marks the logo for removal: consiste_logo stores DBNull when it sees it.
        Me.txtLogoImp.Text = "X"
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    Function consiste_logo() As Boolean

        'consistir Logo impressão
        If Trim(txtLogoImp.Text) <> "" And Trim(txtLogoImp.Text) <> "X" Then
            'Se informado o logo, verificar se arquivo existe
            Dim wuniFile As New IO.FileInfo(Trim(txtLogoImp.Text))
            ' The file is checked again at save time, because it may have been moved or deleted
            ' after it was chosen.
            If wuniFile.Exists = False Then
                mensagem("Atenção!", "O arquivo selecionado para logotipo de impressão não foi encontrado. Selecione outro arquivo.")
                Return False
            End If
            tbLoja.Rows(0)("logo") = retorna_byte(txtLogoImp.Text)
        Else
            If Trim(txtLogoImp.Text) = "X" Then tbLoja.Rows(0)("logo") = DBNull.Value
        End If

        Return True
    End Function

    Function retorna_byte(wc_nomearquivo) As Object
        Dim wuniFileStream As New IO.FileStream(wc_nomearquivo, IO.FileMode.Open, IO.FileAccess.Read)
        Dim wuniFileInfo As New IO.FileInfo(wc_nomearquivo)
        Dim wuniSize As Long = wuniFileInfo.Length
        Dim wi32Size As Long
        ' Convert.ToInt32 throws OverflowException for files larger than Int32.MaxValue bytes. For
        ' a 2048-byte file, the array covers indexes 0 to 2047.
        wi32Size = Convert.ToInt32(wuniSize)
        Dim wbyteImagem(wi32Size - 1) As Byte
        ' The whole file is read into the buffer with a single Read call, starting at offset 0.
        wuniFileStream.Read(wbyteImagem, 0, wi32Size)
        wuniFileStream.Close()

        Return wbyteImagem
    End Function
End Class
