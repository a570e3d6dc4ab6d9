Imports Newtonsoft.Json
Imports DevExpress.XtraBars.Docking2010
Imports System.IO
Imports System.Net.Http
Imports System.Net

Partial Public Class frmMP_Parametros
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fields are trimmed in place, so the values the form holds afterwards have no surrounding
    ''' spaces. Checks stop at the first failure: a message is shown, the field gets focus and False
    ''' is returned.
    ''' </summary>
    Function consiste_campos() As Boolean
        txtAtrib01.Text = Trim(txtAtrib01.Text)
        txtAtrib02.Text = Trim(txtAtrib02.Text)
        txtAtrib03.Text = Trim(txtAtrib03.Text)
        txtAtrib04.Text = Trim(txtAtrib04.Text)
        txtAtrib05.Text = Trim(txtAtrib05.Text)
        txtAtrib06.Text = Trim(txtAtrib06.Text)
        txtAtrib07.Text = Trim(txtAtrib07.Text)
        txtAtrib08.Text = Trim(txtAtrib08.Text)

        txtFTP_host.Text = Trim(txtFTP_host.Text)
        txtFTP_usuario.Text = Trim(txtFTP_usuario.Text)
        txtFTP_senha.Text = Trim(txtFTP_senha.Text)
        txtFTP_caminho.Text = Trim(txtFTP_caminho.Text)
        txtFTP_imagem.Text = Trim(txtFTP_imagem.Text)

        ' The platform credentials are trimmed here but not required; blank credentials pass
        ' validation and are saved as they are.
        txtClientID.Text = Trim(txtClientID.Text)
        txtClientScret.Text = Trim(txtClientScret.Text)
        txtAPIUser.Text = Trim(txtAPIUser.Text)
        txtAPISecret.Text = Trim(txtAPISecret.Text)

        ' The eight attribute names are all mandatory and are checked in numeric order, so if 03
        ' and 05 are both blank, only 03 is reported.
        If txtAtrib01.Text = "" Then
            mensagem("Atenção", "Informe o nome do Atributo 01.")
            txtAtrib01.Focus()
            Return False
        End If

        If txtAtrib02.Text = "" Then
            mensagem("Atenção", "Informe o nome do Atributo 02.")
            txtAtrib02.Focus()
            Return False
        End If

        If txtAtrib03.Text = "" Then
            mensagem("Atenção", "Informe o nome do Atributo 03.")
            txtAtrib03.Focus()
            Return False
        End If

        If txtAtrib04.Text = "" Then
            mensagem("Atenção", "Informe o nome do Atributo 04.")
            txtAtrib04.Focus()
            Return False
        End If

        If txtAtrib05.Text = "" Then
            mensagem("Atenção", "Informe o nome do Atributo 05.")
            txtAtrib05.Focus()
            Return False
        End If

        If txtAtrib06.Text = "" Then
            mensagem("Atenção", "Informe o nome do Atributo 06.")
            txtAtrib06.Focus()
            Return False
        End If

        If txtAtrib07.Text = "" Then
            mensagem("Atenção", "Informe o nome do Atributo 07.")
            txtAtrib07.Focus()
            Return False
        End If

        If txtAtrib08.Text = "" Then
            mensagem("Atenção", "Informe o nome do Atributo 08.")
            txtAtrib08.Focus()
            Return False
        End If

        ' An unselected lookup can hold either DBNull or Nothing, so both are checked.
        If IsDBNull(LookUpEdit1.EditValue) Then
            mensagem("Atenção", "Selecione a Loja Virtual Padrão.")
            LookUpEdit1.Focus()
            Return False
        End If

        If IsNothing(LookUpEdit1.EditValue) Then
            mensagem("Atenção", "Selecione a Loja Virtual Padrão.")
            LookUpEdit1.Focus()
            Return False
        End If


        ' Each required lookup needs a selected key, and the checks run in the order written, so
        ' the message shown is for the first empty editor in that order.
        If IsDBNull(cmbCFOPDentro.EditValue) Then
            mensagem("Atenção", "Selecione a CFOP para vendas Dentro do Estado.")
            cmbCFOPDentro.Focus()
            Return False
        End If

        ' The substitution-tax CFOPs test DBNull and Nothing in one OrElse condition, so either
        ' state gives the same message.
        If IsDBNull(cmbCFOPDentrost.EditValue) OrElse IsNothing(cmbCFOPDentrost.EditValue) Then
            mensagem("Atenção", "Selecione a CFOP para vendas Dentro do Estado com Substituição Tributária.")
            cmbCFOPDentrost.Focus()
            Return False
        End If


        ' The Nothing test for cmbCFOPDentro comes after the substitution-tax check. If
        ' cmbCFOPDentro is Nothing and cmbCFOPDentrost is empty, the Dentrost message appears
        ' first and focus goes there.
        If IsNothing(cmbCFOPDentro.EditValue) Then
            mensagem("Atenção", "Selecione a CFOP para vendas Dentro do Estado.")
            cmbCFOPDentro.Focus()
            Return False
        End If

        If IsDBNull(cmbCFOPFora.EditValue) Then
            mensagem("Atenção", "Selecione a CFOP para vendas Fora do Estado.")
            cmbCFOPFora.Focus()
            Return False
        End If

        If IsDBNull(cmbCFOPForast.EditValue) OrElse IsNothing(cmbCFOPForast.EditValue) Then
            mensagem("Atenção", "Selecione a CFOP para vendas Fora do Estado com Substituição Tributária.")
            cmbCFOPForast.Focus()
            Return False
        End If


        ' As with the in-state pair, a Nothing cmbCFOPFora is reported only after cmbCFOPForast
        ' has passed.
        If IsNothing(cmbCFOPFora.EditValue) Then
            mensagem("Atenção", "Selecione a CFOP para vendas Fora do Estado.")
            cmbCFOPFora.Focus()
            Return False
        End If


        ' The entry CFOPs follow the sale CFOPs, and each is tested for DBNull and then Nothing
        ' before the next one is checked.
        If IsDBNull(cmbCFOPDentroE.EditValue) Then
            mensagem("Atenção", "Selecione a CFOP para entrada Dentro do Estado.")
            cmbCFOPDentroE.Focus()
            Return False
        End If

        If IsNothing(cmbCFOPDentroE.EditValue) Then
            mensagem("Atenção", "Selecione a CFOP para entrada Dentro do Estado.")
            cmbCFOPDentroE.Focus()
            Return False
        End If

        If IsDBNull(cmbCFOPForaE.EditValue) Then
            mensagem("Atenção", "Selecione a CFOP para entrada Fora do Estado.")
            cmbCFOPForaE.Focus()
            Return False
        End If

        If IsNothing(cmbCFOPForaE.EditValue) Then
            mensagem("Atenção", "Selecione a CFOP para entrada Fora do Estado.")
            cmbCFOPForaE.Focus()
            Return False
        End If


        ' The payment method is the last required lookup; after it only the optional FTP block
        ' remains.
        If IsDBNull(cmbFormaPagto.EditValue) Then
            mensagem("Atenção", "Selecione a Forma de Pagamento para vendas.")
            cmbFormaPagto.Focus()
            Return False
        End If

        If IsNothing(cmbFormaPagto.EditValue) Then
            mensagem("Atenção", "Selecione a Forma de Pagamento para vendas.")
            cmbFormaPagto.Focus()
            Return False
        End If


        ' The FTP settings are all-or-nothing. All blank is accepted, but once any field is
        ' filled, all five are required.
        If txtFTP_host.Text <> "" Or txtFTP_usuario.Text <> "" Or txtFTP_senha.Text <> "" Or txtFTP_caminho.Text <> "" Or txtFTP_imagem.Text <> "" Then
            ' Inside the block the fields are checked in the order host, user, password, folder,
            ' image path, so if only the host is filled, the user field is reported first.
            If txtFTP_host.Text = "" Then
                mensagem("Atenção", "Informe o Host para FTP.")
                txtFTP_host.Focus()
                Return False
            End If

            If txtFTP_usuario.Text = "" Then
                mensagem("Atenção", "Informe o Usuário para FTP.")
                txtFTP_usuario.Focus()
                Return False
            End If

            If txtFTP_senha.Text = "" Then
                mensagem("Atenção", "Informe a Senha para FTP.")
                txtFTP_senha.Focus()
                Return False
            End If

            If txtFTP_caminho.Text = "" Then
                mensagem("Atenção", "Informe o Caminho da Pasta para FTP.")
                txtFTP_caminho.Focus()
                Return False
            End If

            If txtFTP_imagem.Text = "" Then
                mensagem("Atenção", "Informe o Caminho da Imagem para FTP.")
                txtFTP_imagem.Focus()
                Return False
            End If

        End If

        ' Reaching here means every mandatory field passed, and the FTP fields are either all
        ' blank or all filled.
        Return True
    End Function

    ''' <summary>
    ''' Each field with the mp_parametros column it is loaded from and saved to. A column the
    ''' table lacks is skipped.
    ''' </summary>
    Function campos_parametros() As Dictionary(Of String, DevExpress.XtraEditors.BaseEdit)
        ' A new dictionary is built on each call, but it refers to the same editors every time.
        ' Load and save both iterate it, so a column added here is read and written in one place.
        Return New Dictionary(Of String, DevExpress.XtraEditors.BaseEdit) From {
            {"nomeatrib01", txtAtrib01}, {"nomeatrib02", txtAtrib02}, {"nomeatrib03", txtAtrib03}, {"nomeatrib04", txtAtrib04},
            {"nomeatrib05", txtAtrib05}, {"nomeatrib06", txtAtrib06}, {"nomeatrib07", txtAtrib07}, {"nomeatrib08", txtAtrib08},
            {"ftp_host", txtFTP_host}, {"ftp_usuario", txtFTP_usuario}, {"ftp_senha", txtFTP_senha}, {"ftp_caminho", txtFTP_caminho},
            {"ftp_imagem", txtFTP_imagem}, {"ftp_compactar", optCompactar},
            {"pt_clientid", txtClientID}, {"pt_clientsecret", txtClientScret}, {"pt_apiuser", txtAPIUser}, {"pt_apisecret", txtAPISecret},
            {"cod_lojavirtual", LookUpEdit1}, {"cod_formapagto", cmbFormaPagto},
            {"cfopdentro", cmbCFOPDentro}, {"cfopdentrost", cmbCFOPDentrost}, {"cfopfora", cmbCFOPFora}, {"cfopforast", cmbCFOPForast},
            {"cfopdentroe", cmbCFOPDentroE}, {"cfopforae", cmbCFOPForaE},
            {"motivorecusa", optmotivorecusa}, {"lojarecusatransferencia", optlojarecusatransferencia}, {"exibirvalordanfe", optexibirvalordanfe},
            {"lojaemitenfe", optLojaEmiteNFe}, {"tipoitemnfe", opttipoitemnfe}, {"verpdf", optverpdf}, {"itemdanfeetiqueta", optitemdanfeetiqueta},
            {"FonteEtiquetaPostagem", optFonteEtiquetaPostagem}, {"hub_integracao", opthub_integracao}, {"mp_avancado", optmp_avancado},
            {"dataregistrovenda", optdataregistrovenda}, {"consistenciapedidovenda", optconsistenciapedidovenda}, {"converter_kg", optconverter_kg},
            {"igualarprecos", optigualarprecos}, {"padraodescricao", optPadraoDescricao}, {"skuantigo", optSkuAntigo},
            {"carregarSI", optcarregarSI}, {"carregarINVOICED", optcarregarINVOICED}, {"tiposincronizacao", optTipoSincronizacao},
            {"usarmargemdif", optMargemDiferenciada}, {"margemdif", spMargemDiferenciada}, {"margempadrao", SpinEdit1},
            {"prazomanuseio", spManuseio}, {"percentualdivergencia", calpercentualdivergencia},
            {"garantia", spGarantia}, {"garantiadescr", txtGarantia}, {"peso", spPeso}, {"altura", spAltura}, {"largura", spLargura}, {"comprimento", spComprimento}}
    End Function

    ''' <summary>
    ''' All four tables come from the same source, chosen by wc_tipoacesso, and an exception on any
    ''' of them closes the form before anything is bound.
    ''' </summary>
    Private Sub frmMP_Parametros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbParametros = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "mp_parametros", "codigo")
                tbLoja = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "loja", "fantasia")
                tbCFOP = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "nfe_cfop", "codigo")
                tbFormaPagto = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "venda_pagto", "descricao")
            Else
                Dim svc As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tbParametros = svc.carrega_cadastro_padrao(wn_wregcliente, "mp_parametros", "codigo")
                tbLoja = svc.carrega_cadastro_padrao(wn_wregcliente, "loja", "fantasia")
                tbCFOP = svc.carrega_cadastro_padrao(wn_wregcliente, "nfe_cfop", "codigo")
                tbFormaPagto = svc.carrega_cadastro_padrao(wn_wregcliente, "venda_pagto", "descricao")
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            ' Disposing inside Load closes the form before the user sees it, and Exit Sub keeps
            ' the binding code below from running on a disposed form.
            Me.Dispose()
            Exit Sub
        End Try
        ' Only the first row of mp_parametros is used, so an empty table cannot be edited and the
        ' form closes.
        If tb_Vazia(tbParametros) Then
            erro_comum("Não foi possível carregar tabelas do Servidor.")
            Me.Dispose()
            Exit Sub
        End If
        LojaBindingSource.DataSource = tbLoja
        NfecfopBindingSource.DataSource = tbCFOP
        VendapagtoBindingSource.DataSource = tbFormaPagto
        For Each campo In campos_parametros()
            If tbParametros.Columns.Contains(campo.Key) Then
                ' A DBNull column leaves the editor with the value it already held, rather than
                ' clearing it.
                If Not IsDBNull(tbParametros.Rows(0)(campo.Key)) Then campo.Value.EditValue = tbParametros.Rows(0)(campo.Key)
            End If
        Next
    End Sub

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' Nothing is sent unless every check in consiste_campos passes, and the trimming done
        ' there also affects the values written below.
        If Not consiste_campos() Then Exit Sub
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        tabelas_IUD_criar(tbTabelas, tbCampos)
        ' The update targets the row whose codigo matches the one loaded, the only row the form
        ' edits.
        tabelas_IUD_inserirtabela(tbTabelas, "update", "mp_parametros", "codigo", tbParametros.Rows(0)("codigo"))
        For Each campo In campos_parametros()
            ' The same column check as in Load keeps the update from naming a column the table
            ' does not have.
            If tbParametros.Columns.Contains(campo.Key) Then
                Dim valor As Object = campo.Value.EditValue
                ' The slot used for each value is chosen from the column's .NET type in
                ' tbParametros, not from the editor type.
                Select Case Type.GetTypeCode(tbParametros.Columns(campo.Key).DataType)
                    Case TypeCode.Boolean
                        ' For Boolean columns the value is True when the editor holds "S" or
                        ' "True"; any other value, including "N" or an empty editor, sends False.
                        tabelas_IUD_inserircampo(tbCampos, "mp_parametros", campo.Key, "Bit", 0, Today, "", 0, valor & "" = "S" OrElse valor & "" = "True")
                    Case TypeCode.Int16, TypeCode.Int32, TypeCode.Int64, TypeCode.Byte
                        ' For integer columns an empty editor is sent as -123456789 in the integer
                        ' slot; otherwise the editor value is passed as it is.
                        tabelas_IUD_inserircampo(tbCampos, "mp_parametros", campo.Key, "Int", IIf(valor & "" = "", -123456789, valor), Today, "", 0, False)
                    Case TypeCode.Decimal, TypeCode.Double, TypeCode.Single
                        ' For floating or decimal columns an empty editor is sent as 0; for
                        ' example, if peso is a decimal column, a blank spPeso sends 0.
                        tabelas_IUD_inserircampo(tbCampos, "mp_parametros", campo.Key, "Decimal", 0, Today, "", IIf(valor & "" = "", 0, valor), False)
                    Case Else
                        ' Every other column is sent as text, and concatenating with an empty
                        ' string turns Nothing into "" instead of failing.
                        tabelas_IUD_inserircampo(tbCampos, "mp_parametros", campo.Key, "String", 0, Today, valor & "", 0, False)
                End Select
            End If
        Next

        Dim tbRetorno As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Else
                Dim svc As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tbRetorno = svc.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            ' Any exception, whatever its cause, is reported as a connection failure, and the form
            ' stays open.
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End Try
        ' A vf of False in the first result row shows the server's message and keeps the edits on
        ' screen for another attempt.
        If tbRetorno.Rows(0)("vf") = False Then
            erro_comum(tbRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If
        ' The form closes only after the server accepts the update.
        MyBase.Dispose()
    End Sub

    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        If confirma("Sair", "Pode sair sem salvar ?") Then
            ' This closes the form and discards unsaved edits.
            MyBase.Dispose()
        End If
    End Sub

    Private Sub GroupControl24_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl24.CustomButtonClick
        ' The credentials are trimmed in place before the test, just as consiste_campos does
        ' before saving.
        txtClientID.Text = Trim(txtClientID.Text)
        txtClientScret.Text = Trim(txtClientScret.Text)
        txtAPIUser.Text = Trim(txtAPIUser.Text)
        txtAPISecret.Text = Trim(txtAPISecret.Text)

        ' If any credential is blank, the test is skipped without a message.
        If txtClientID.Text = "" Or txtClientScret.Text = "" Or txtAPIUser.Text = "" Or txtAPISecret.Text = "" Then
            Exit Sub
        End If


        ' The flag is cleared first, so the success message reflects only this attempt. The
        ' credentials reach the login routine through the stMarketPlace test fields, not through
        ' parameters.
        stMarketPlace.autenticacao_ok = False
        stMarketPlace.testeclienteid = txtClientID.Text
        stMarketPlace.testeclientsecret = txtClientScret.Text
        stMarketPlace.testeapiuser = txtAPIUser.Text
        stMarketPlace.testeapisecret = txtAPISecret.Text

        rotinas_plugg.autenticar_pluggto(True, True, True)

        ' Only success is announced here; a failed login leaves autenticacao_ok False and shows
        ' nothing from this handler.
        If stMarketPlace.autenticacao_ok Then
            mensagem("Conexão", "Conexão com Plataforma efetuada com sucesso.")
        End If
    End Sub

    Private Sub optMargemDiferenciada_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optMargemDiferenciada.SelectedIndexChanged
        ' "S" is the only value that enables the margin field.
        If optMargemDiferenciada.EditValue = "S" Then
            spMargemDiferenciada.Enabled = True
        Else
            spMargemDiferenciada.Enabled = False
            ' The margin is reset to zero when it is not differentiated ("S"), so a stale value is
            ' not kept.
            spMargemDiferenciada.Value = 0
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        upload_imagem()
    End Sub

    Function upload_imagem() As Boolean
        Dim wc_arquivo As String
        Dim wc_foto As String
        Dim wc_destino As String
        Dim wc_caminho_servidor As String
        Dim wc_destinohttp As String

        ' The FTP settings are read from the text boxes, not from tbParametros, so a test upload
        ' uses unsaved edits as they stand, including surrounding spaces if consiste_campos has
        ' not run.
        Dim wc_caminhoftp As String = txtFTP_host.Text
        Dim wc_caminhopasta As String = txtFTP_caminho.Text
        Dim wc_usuario As String = txtFTP_usuario.Text
        Dim wc_senha As String = txtFTP_senha.Text
        Dim wc_pathimagem As String = txtFTP_imagem.Text

        ' Only the host is checked; a blank user, password or folder is passed on to the FTP
        ' request as it is.
        If wc_caminhoftp = "" Then
            mensagem("Atenção!", "Necessário fazer a configuração de FTP nos parametros do Marketplace.")
            Return False
        End If

        ' "C:" is used when no earlier image folder has been stored.
        Dim wc_ultimapasta As String = "C:"
        If Not IsDBNull(stMarketPlace.ultimocaminhofoto) Then
            If Not IsNothing(stMarketPlace.ultimocaminhofoto) Then
                wc_ultimapasta = stMarketPlace.ultimocaminhofoto
            End If
        End If

        ' RestoreDirectory makes the dialog put the process's current directory back when it
        ' closes, which matters because the copy target below is built from CurDir.
        OpenFileDialog1.InitialDirectory = wc_ultimapasta
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.RestoreDirectory = True
        ' FileName is preset to the filter pattern. If the dialog is cancelled, FileName keeps
        ' this pattern, and the check below catches that.
        OpenFileDialog1.FileName = "*.JPG;*.BMP;*.GIF;*.PNG;*.TIF;*.JPEG;*.TIFF"

        OpenFileDialog1.ShowDialog()

        ' An empty file name ends the upload with False before anything is copied.
        If OpenFileDialog1.FileName.ToString = "" Then
            Return False
        End If

        Try
            wc_arquivo = OpenFileDialog1.FileName
            If wc_arquivo = "*.JPG;*.BMP;*.GIF;*.PNG;*.TIF;*.JPEG;*.TIFF" Then
                Return False
            End If

            ' The folder chosen here becomes the starting folder the next time the dialog opens.
            stMarketPlace.ultimocaminhofoto = conteudo_linha_antestexto(OpenFileDialog1.FileName, OpenFileDialog1.SafeFileName, False)

            ' Path.GetExtension returns the extension with its leading dot, such as ".png" for
            ' "foto.png".
            wc_foto = Path.GetExtension(OpenFileDialog1.FileName)
            wc_foto = Trim(wc_foto)
            ' This drops the leading dot, so ".jpg" becomes "jpg" and then "JPG". A file with no
            ' extension gives a negative length to Mid, which throws and is reported by the Catch
            ' below.
            wc_foto = Mid(wc_foto, 2, Len(wc_foto) - 1)
            wc_foto = UCase(wc_foto)

            ' The comparison is made after UCase, so "foto.Png" gives "PNG" and is accepted; any
            ' extension outside the seven listed is rejected.
            If wc_foto <> "JPG" And wc_foto <> "BMP" And wc_foto <> "GIF" And wc_foto <> "PNG" And wc_foto <> "TIF" And wc_foto <> "JPEG" And wc_foto <> "TIFF" Then
                mensagem("Atenção!", "Tipo de Arquivo inválido.")
                Return False
            End If

            ' The remote name is always the same, so repeated tests overwrite one file. The local
            ' copy goes to "tempdigital" under the process's current directory. CopyTo fails if
            ' that folder does not exist.
            wc_destino = "teste_velmerex." + wc_foto
            ' wc_destinohttp keeps the bare file name for the remote URL and the link, while
            ' wc_destino becomes the full local path.
            wc_destinohttp = wc_destino
            wc_destino = CurDir() + "\tempdigital\" + wc_destino

        Catch ex As Exception
            ' Err holds the exception caught here, so Err.Description is its message.
            erro_comum(Err.Description)
            Return False
        End Try

        Try
            Dim wc_foto2 As New FileInfo(wc_arquivo)
            ' The copy overwrites any earlier test file of the same name, and the upload below
            ' reads this copy rather than the file the user picked.
            wc_foto2.CopyTo(wc_destino, True)
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try

        wc_caminho_servidor = "ftp://" + wc_caminhoftp + wc_caminhopasta + wc_destinohttp

        Dim wc_resultado As Boolean
        wc_resultado = upload_arquivos_FTP(wc_caminho_servidor, wc_destino, wc_usuario, wc_senha)

        If wc_resultado Then
            ' The public link is the image base URL plus the same file name, so the base must end
            ' with "/".
            txtTesteLink.Text = wc_pathimagem + wc_destinohttp
            mensagem("Atenção!", "Upload efetuado com sucesso.")
        End If

        ' True is returned once the upload has been attempted. Whether it succeeded shows only in
        ' txtTesteLink and the message.
        Return True

    End Function

    Function upload_arquivos_FTP(ByVal wc_caminhoftp As String, ByVal wc_caminholocal As String, ByVal wc_usuario As String, ByVal wc_senha As String) As Boolean
        Dim e As String = ""
        ' wc_ok starts True, but every path through the Try sets it explicitly.
        Dim wc_ok As Boolean = True
        ' The waiting indicator is closed after the Try in every case, because every exception is
        ' caught inside it.
        exibir_aguardando()

        Try
            Dim uri As New Uri(wc_caminhoftp)
            Dim zcaminholocal As String = wc_caminholocal

            ' For an ftp URI, WebRequest.Create returns an FtpWebRequest; a malformed address
            ' throws in the Uri constructor above and is caught below.
            Dim ftp As Net.FtpWebRequest = Net.WebRequest.Create(uri)
            ftp.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            ' Binary mode sends the image bytes unchanged.
            ftp.UseBinary = True

            Dim arquivostream As System.IO.FileStream = _
            New System.IO.FileStream(wc_caminholocal, IO.FileMode.Open)

            Dim arquivobinario As New IO.BinaryReader(arquivostream)

            ' The whole file is read into memory so that ContentLength can be set before the
            ' request stream is opened.
            Dim conteudo() As Byte = arquivobinario.ReadBytes(arquivostream.Length)

            ' The local file is closed before any network activity, so it is not held open while
            ' the upload runs.
            arquivobinario.Close()
            arquivostream.Close()

            ' ContentLength is the exact number of bytes read, for example 204800 for a 200 KB
            ' image.
            ftp.ContentLength = conteudo.Length
            ' The credentials come from the arguments, which upload_imagem takes from the form's
            ' FTP fields.
            ftp.Credentials = New System.Net.NetworkCredential(wc_usuario, wc_senha)

            Dim ftpConteudo As System.IO.Stream

            ftpConteudo = ftp.GetRequestStream()
            Try
                ftpConteudo.Write(conteudo, 0, conteudo.Length)
            Finally
                ' The request stream is closed even if Write throws, and the exception still
                ' reaches the outer Catch.
                ftpConteudo.Close()
            End Try

            Dim ftpresponse As System.Net.FtpWebResponse
            ' The upload completes only when the response is read, and server-side errors surface
            ' here.
            ftpresponse = ftp.GetResponse()
            ' Closing the response releases the connection. Its status is not inspected, because a
            ' failing status makes GetResponse throw instead.
            ftpresponse.Close()

            wc_ok = True

        Catch ex As Exception
            ' Err.Description holds the caught exception's message, which is kept so it can be
            ' shown after the waiting indicator closes.
            e = Err.Description
            wc_ok = False
        End Try

        fechar_aguardando()

        If Not wc_ok Then
            ' An error is shown only when an exception message was captured.
            If e <> "" Then
                erro_comum(e)
            End If
        End If

        ' False means an exception occurred and has already been shown; upload_imagem then skips
        ' the link and the success message.
        Return wc_ok

    End Function

    ''' <summary>
    ''' This always returns True. Failures are shown to the user, not returned. Each successful
    ''' creation shows its own message.
    ''' </summary>
    Function criar_pasta_FTP(ByVal wc_pasta As String, ByVal wc_usuario As String, ByVal wc_senha As String) As Boolean
        Try
            Dim ftp As Net.FtpWebRequest = Net.WebRequest.Create(wc_pasta)
            ftp.Method = System.Net.WebRequestMethods.Ftp.MakeDirectory
            ftp.Credentials = New System.Net.NetworkCredential(wc_usuario, wc_senha)

            ' Using disposes the response, and reaching the message means the server accepted the
            ' request.
            Using resposta As System.Net.FtpWebResponse = ftp.GetResponse()
                ' The message shows the full ftp URL of the folder just created.
                mensagem("Criar", "Pasta " + wc_pasta + " criado com sucesso!")
            End Using
        Catch ex As Exception
            erro_comum(Err.Description)
        End Try

        Return True

    End Function

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Declining leaves the five FTP fields untouched.
        If Not confirma("FTP VELMEREX", "Confirma configuração do FTP Velmerex OFICIAL ?") Then
            Exit Sub
        End If

        Dim codcliente As String
        ' The sum is computed as a number and then concatenated. For example, a registry number of
        ' 10 gives "nv1234577". SimpleButton3_Click and cmdPastasFTP_Click must derive this code
        ' the same way, so the folder they name matches.
        codcliente = wn_registrocliente + 1234567
        codcliente = "nv" + codcliente

        ' The fields are only filled in; nothing is saved until navSalvar, where consiste_campos
        ' finds all five FTP fields set and accepts the block.
        txtFTP_host.Text = "ftp-store.example"
        txtFTP_usuario.Text = "mpuser@ftp-store.example"
        txtFTP_senha.Text = "<FTP_PASSWORD>"
        ' The folder and the image base both end with "/", which the URL and link built in
        ' upload_imagem rely on.
        txtFTP_caminho.Text = "/public_html/" + codcliente + "/"
        txtFTP_imagem.Text = "https://ftp-store.example/" + codcliente + "/"

    End Sub

    Private Sub cmdPastasFTP_Click(sender As Object, e As EventArgs) Handles cmdPastasFTP.Click
        If Not confirma("Pastas FTP", "Confirma criação das Pastas de FTP ?") Then
            Exit Sub
        End If

        Dim wc_caminho As String
        Dim wc_usuario As String
        Dim wc_senha As String
        Dim wc_codigo As String


        wc_codigo = wn_registrocliente + 1234567
        wc_codigo = "nv" + wc_codigo
        ' Unlike txtFTP_caminho, this path has no trailing slash, so each later "/nfe" or "/label"
        ' append adds exactly one separator.
        wc_caminho = "ftp://ftp-store.example/public_html/" + wc_codigo
        wc_usuario = "mpuser@ftp-store.example"
        wc_senha = "<FTP_PASSWORD>"
        ' The credentials here are fixed in code rather than read from the text boxes, so edits in
        ' the FTP fields do not affect folder creation.
        criar_pasta_FTP(wc_caminho, wc_usuario, wc_senha)

        ' The path builds on the previous one, so "label" is created inside "nfe", not beside it.
        ' Each MakeDirectory creates one level, which is why the parent is created first. A failed
        ' step is reported, and the next one is still attempted.
        wc_caminho = wc_caminho + "/nfe"
        criar_pasta_FTP(wc_caminho, wc_usuario, wc_senha)

        wc_caminho = wc_caminho + "/label"
        criar_pasta_FTP(wc_caminho, wc_usuario, wc_senha)
    End Sub

    Private Sub fraTolerancia_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraTolerancia.CustomButtonClick
        Dim wc_descricao As String = ""
        ' This only shows help text for the tolerance setting; nothing on the form changes.
        wc_descricao = "Determina o Percentual máximo de diferença de preço entre o produto que consta no pedido e o valor do produto que foi informado no cadastro do Marketplace."
        mensagem("% Tolerância", wc_descricao)
    End Sub

    Private Sub fraConsistencia_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraConsistencia.CustomButtonClick
        Dim wc_descricao As String = ""
        ' This shows help text only, for the order-consistency option.
        wc_descricao = "Verifica se a somatória dos valores dos itens do pedido estão de acordo com o valor total do pedido."
        mensagem("Consistência do Pedido", wc_descricao)
    End Sub

End Class
