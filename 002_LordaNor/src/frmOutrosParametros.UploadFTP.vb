Imports DevExpress.Utils
Imports MimeTypeMap.List
Imports System.IO
Imports System.Net
Imports System.Security.Policy
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.TextEdit
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports LordaNor.VariaveisPublicas
Imports System.ComponentModel
Imports RestSharp
Imports Newtonsoft.Json

Imports System.Data.Common
Imports System.Diagnostics.Eventing
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports DevExpress.XtraBars
Imports System.ServiceModel
Imports System.Net.Http
Imports System.Management

Partial Public Class frmOutrosParametros
	Inherits DevExpress.XtraEditors.XtraForm

#Region "Rotina Cadastros"


	''' <summary>
	''' Lets the user pick an image and copies it under a fixed name into the tempdigital folder
	''' below the current directory. It then sends that copy by FTP using the form's FTP fields and,
	''' on success, shows the public link in txtTesteLink. Every early exit returns False.
	''' </summary>
	Function upload_imagem() As Boolean

		Dim wc_ftp_host As String = txtFTP_host.Text
		Dim wc_ftp_caminho As String = txtFTP_caminho.Text
		Dim wc_ftp_usuario As String = txtFTP_usuario.Text
		Dim wc_ftp_senha As String = txtFTP_senha.Text
		Dim wc_ftp_imagem As String = txtFTP_imagem.Text

		' Only an empty host stops the upload here; the path, user and password fields are used as
		' they are.
		If wc_ftp_host = "" Then
			mensagem("Atenção!", "Necessário fazer a configuração de FTP nos parametros do Marketplace.")
			upload_imagem = False
			Exit Function
		End If


		Dim caminho_inicial As String = "C:"
		' The dialog reopens the last folder kept in stMarketPlace and starts at C: when none is
		' kept.
		If Not IsDBNull(stMarketPlace.ultimocaminhofoto) Then
			If Not IsNothing(stMarketPlace.ultimocaminhofoto) Then
				caminho_inicial = stMarketPlace.ultimocaminhofoto
			End If
		End If

		'inicio das escolhas dos arquivos
		OpenFileDialog1.InitialDirectory = caminho_inicial
		OpenFileDialog1.FilterIndex = 2
		' Because FileName is preset with the pattern, a cancelled dialog leaves that pattern in
		' FileName rather than an empty string, and the check inside the Try handles that case.
		OpenFileDialog1.FileName = "*.JPG;*.BMP;*.GIF;*.PNG;*.TIF;*.JPEG;*.TIFF"
		OpenFileDialog1.RestoreDirectory = True
		OpenFileDialog1.ShowDialog()

		If OpenFileDialog1.FileName.ToString = "" Then
			upload_imagem = False
			Exit Function
		End If

		Dim wc_caminhoorigem As String
		Dim wc_arquivo As String
		Dim wc_caminhodestino As String
		Dim wc_caminhoftp As String
		Dim wc_extensao_arquivo As String

		Try

			'Gravar ultimo caminho
			stMarketPlace.ultimocaminhofoto = conteudo_linha_antestexto(OpenFileDialog1.FileName, OpenFileDialog1.SafeFileName, False)
			wc_caminhoorigem = OpenFileDialog1.FileName
			If wc_caminhoorigem = "*.JPG;*.BMP;*.GIF;*.PNG;*.TIF;*.JPEG;*.TIFF" Then
				'não seleciona nada
				upload_imagem = False
				Exit Function
			End If

			wc_extensao_arquivo = System.IO.Path.GetExtension(OpenFileDialog1.FileName)
			wc_extensao_arquivo = Trim(wc_extensao_arquivo)
			' Mid drops the leading dot, so ".Jpeg" becomes "Jpeg" and then "JPEG". A file with no
			' extension gives a length of -1, which Mid rejects, and the Catch below reports it.
			wc_extensao_arquivo = Mid(wc_extensao_arquivo, 2, Len(wc_extensao_arquivo) - 1)
			wc_extensao_arquivo = UCase(wc_extensao_arquivo)
			If wc_extensao_arquivo <> "JPG" And
				wc_extensao_arquivo <> "BMP" And
				wc_extensao_arquivo <> "GIF" And
				wc_extensao_arquivo <> "PNG" And
				wc_extensao_arquivo <> "TIF" And
				wc_extensao_arquivo <> "JPEG" And
				wc_extensao_arquivo <> "TIFF" Then
				mensagem("Atenção!", "Tipo de Arquivo inválido.")
				upload_imagem = False
				Exit Function
			End If


			' Every upload uses this same base name with the chosen extension, so a later upload
			' of the same type replaces both the local copy and the remote file.
			wc_arquivo = "teste_velmerex." & wc_extensao_arquivo
			wc_caminhodestino = CurDir() & "\tempdigital\" & wc_arquivo
		Catch ex As Exception
			erro_comum(Err.Description)
			upload_imagem = False
			Exit Function
		End Try

		Try
			Dim fileInfo As FileInfo = New FileInfo(wc_caminhoorigem)
			' Overwrite is allowed so the fixed temp name can be reused. If the tempdigital folder
			' does not exist, CopyTo throws and the upload ends with False.
			fileInfo.CopyTo(wc_caminhodestino, True)
		Catch ex As Exception
			erro_comum(Err.Description)
			upload_imagem = False
			Exit Function
		End Try

		' Host, path and file name are joined with no separators, so the path must start and end
		' with a slash. For example, host h, path /img/ and a PNG give h/img/teste_velmerex.PNG
		' after the ftp prefix.
		wc_caminhoftp = "ftp://" & wc_ftp_host & wc_ftp_caminho & wc_arquivo

		If upload_arquivos_FTP(wc_caminhoftp, wc_caminhodestino, wc_ftp_usuario, wc_ftp_senha) Then
			' The link joins the image base URL with the same file name, so txtFTP_imagem must
			' point at the folder the FTP path writes to.
			txtTesteLink.Text = wc_ftp_imagem & wc_arquivo
			mensagem("Atenção!", "Upload efetuado com sucesso.")
			upload_imagem = True
		Else
			upload_imagem = False
		End If
	End Function

	''' <summary>
	''' Uploads one local file to the given FTP URL in binary mode while the waiting indicator is
	''' shown. It returns True on success. On any exception it closes the indicator, shows the error
	''' text and returns False.
	''' </summary>
	Function upload_arquivos_FTP(wc_caminhoftp As String, wc_caminholocal As String, wc_usuario As String, wc_senha As String) As Boolean
		Dim wr_mensagem As String = ""
		Dim retorno As Boolean = True
		exibir_aguardando()
		Try

			Dim Adresse As New Uri(wc_caminhoftp)

			Dim var As String
			var = wc_caminholocal
			Dim FTPRequest As FtpWebRequest
			FTPRequest = CType(WebRequest.Create(Adresse), FtpWebRequest)
			FTPRequest.Method = WebRequestMethods.Ftp.UploadFile
			'necessario com imagens e pdfs. nao pode deixar true nos outros
			FTPRequest.UseBinary = True

			' read file information to upload
			Dim bytes As Byte()
			' The whole file is read into memory first, so ContentLength can be set before the
			' request stream is opened.
			Using stream As New FileStream(wc_caminholocal, FileMode.Open)
				Using reader As New BinaryReader(stream)
					bytes = reader.ReadBytes(stream.Length)
					reader.Close()
					stream.Close()
				End Using
			End Using

			' Request length setting
			FTPRequest.ContentLength = bytes.Length
			FTPRequest.Credentials = New System.Net.NetworkCredential(wc_usuario, wc_senha)

			' upload file
			Using _Stream As Stream = FTPRequest.GetRequestStream
				_Stream.Write(bytes, 0, bytes.Length)
				_Stream.Close()
			End Using

			Dim FTPResponse As FtpWebResponse
			' GetResponse completes the transfer, and a refusal from the server surfaces here as
			' an exception that the Catch handles.
			FTPResponse = FTPRequest.GetResponse

			' Free resource
			FTPResponse.Close()
			retorno = True
		Catch ex As Exception
			wr_mensagem = Err.Description
			retorno = False
		End Try

		' The indicator is closed on both paths, before any error message appears.
		fechar_aguardando()

		If retorno = False Then
			If wr_mensagem <> "" Then erro_comum(wr_mensagem)
		End If
		upload_arquivos_FTP = retorno

	End Function

#End Region

	''' <summary>
	''' After confirmation, fills the FTP fields with fixed alternative server settings and creates
	''' a customer folder on that server, with an nfe subfolder inside it.
	''' </summary>
	Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

		If confirma("FTP VELMEREX", "Confirma configuração do FTP Velmerex ALTERNATIVO ?") = False Then
			Exit Sub
		End If

		' The sum is computed first and then stored as text, so a register of 10 gives the folder
		' nv1234577.
		Dim wc_arquivo_compactado As String = wn_registrocliente + 1234567
		wc_arquivo_compactado = "nv" & wc_arquivo_compactado

		txtFTP_host.Text = "midia-loja.example"
		txtFTP_usuario.Text = "ftpuser@midia-loja.example"
		txtFTP_senha.Text = "<FTP_PASSWORD>"
		' The upload path and the public image URL end in the same folder, which matches how
		' upload_imagem joins them.
		txtFTP_caminho.Text = "/public_html/" & wc_arquivo_compactado & "/"
		txtFTP_imagem.Text = "https://midia-loja.example/" & wc_arquivo_compactado & "/"

		Dim wc_pasta_ftp As String = "ftp://midia-loja.example/public_html/" & wc_arquivo_compactado
		criar_pasta_FTP(wc_pasta_ftp, txtFTP_usuario.Text, txtFTP_senha.Text)
		' The nfe folder lives inside the first one, so it is requested only after its parent.
		wc_pasta_ftp = wc_pasta_ftp & "/nfe"
		criar_pasta_FTP(wc_pasta_ftp, txtFTP_usuario.Text, txtFTP_senha.Text)

	End Sub

	''' <summary>
	''' Sends an FTP MakeDirectory request for the given URL and reports success in a message.
	''' Errors are shown through erro_comum, and the result is True on every path.
	''' </summary>
	Function criar_pasta_FTP(wc_pasta As String, wc_usuario As String, wc_senha As String) As Boolean
		Try
			' código para criar uma pasta    
			Dim reqFTP As FtpWebRequest
			reqFTP = CType(FtpWebRequest.Create(wc_pasta), FtpWebRequest)
			' como a ação desejada é a criação de uma pasta tem que ser MakeDirectory
			reqFTP.Method = WebRequestMethods.Ftp.MakeDirectory
			' usuario e senha
			reqFTP.Credentials = New System.Net.NetworkCredential(wc_usuario, wc_senha)
			' pega o response da solicitação
			Using response As FtpWebResponse = CType(reqFTP.GetResponse(), FtpWebResponse)
				mensagem("Criar", "Pasta " & wc_pasta & " criado com sucesso!")
			End Using
		Catch ex As Exception
			erro_comum(Err.Description)
		End Try
		Return True
	End Function

End Class
