' Lets the user pick a PFX certificate file and password, or, for one user, choose a configuration
' without NFC-e emission, and stores the result in stCertidicadoDigital. Saving reads the file as
' Base64, writes it and the password into ACBr settings, persists them, reads the stored password
' back from ACBrLib.ini, then asks ACBr for the certificate data. The form closes itself only when
' saving succeeds, so a failed step leaves the user on the form to correct it.
Imports System.IO
Imports System.Text

Public Class frmNFE_Certificado

    ''' <summary>
    ''' Starts with no file, an empty masked password and the placeholder option unchecked and
    ''' hidden.
    ''' </summary>
    Private Sub frmNFE_Certificado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.lblArquivoCertificado.Text = ""
        Me.txtSenha.Text = ""
        Me.txtSenha.Properties.PasswordChar = "*"
        Me.optDadosFicticios.Checked = False
        Me.optDadosFicticios.Visible = False
        ' Only the VELMEREX user can see the placeholder option.
        If stUsuario.descricao = "VELMEREX" Then
            Me.optDadosFicticios.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' FileName is preset to "*.PFX", so a cancelled dialog leaves that value and the check below
    ''' exits without changing the label.
    ''' </summary>
    Private Sub fraObservacoes_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraObservacoes.CustomButtonClick
        Me.OpenFileDialog1.InitialDirectory = "C:"
        Me.OpenFileDialog1.FilterIndex = 2
        Me.OpenFileDialog1.FileName = "*.PFX"
        Me.OpenFileDialog1.RestoreDirectory = True
        Me.OpenFileDialog1.ShowDialog()
        If Me.OpenFileDialog1.FileName.ToString = "" Then
            Exit Sub
        End If
        Dim diretorio As String = ""
        Dim stArquivo As String = ""
        Dim sExt As String = ""
        diretorio = Me.OpenFileDialog1.FileName
        If diretorio = "*.PFX" Then
            Exit Sub
        End If
        ' The extension is normalised before comparing, e.g. "C:\cert\a.pfx" gives ".pfx", then
        ' "pfx", then "PFX", which passes.
        sExt = System.IO.Path.GetExtension(Me.OpenFileDialog1.FileName)
        sExt = Trim(sExt)
        sExt = Mid(sExt, 2)
        sExt = UCase(sExt)
        If sExt <> "PFX" Then
            mensagem("Atenção!", "Tipo de Arquivo inválido.")
            Exit Sub
        End If
        Me.lblArquivoCertificado.Text = diretorio

    End Sub

    ''' <summary>
    ''' Toggles masking; Chr(0) as PasswordChar shows the password as plain text.
    ''' </summary>
    Private Sub GroupControl1_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl1.CustomButtonClick
        If CStr(Me.txtSenha.Properties.PasswordChar) = "*" Then
            Me.txtSenha.Properties.PasswordChar = Chr(0)
        Else
            Me.txtSenha.Properties.PasswordChar = "*"
        End If
    End Sub

    ''' <summary>
    ''' The form is disposed only when the chosen path succeeds, so on a failed save or a declined
    ''' confirmation it stays open.
    ''' </summary>
    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        If Me.optDadosFicticios.Checked = False Then
            If salvar_dados_reais() = True Then
                Me.Dispose()
            End If
        Else
            If confirma("Certificado", "Confirma configuração SEM EMISSÃO DE NFC-e para este CNPJ ?") = True Then
                With stCertidicadoDigital
                    ' The certificate CNPJ is copied from the registered one and validity is set
                    ' three years from today.
                    .cnpjcertificado = .cnpjcadastro
                    .validade = Today.AddYears(3)
                    .confirma = True
                    .alteroucertificado = True                                  ' indica que configurou novo certiifcado 
                    .dados = "XXYYZZ"
                    .senha = "ABC123"
                    .senhacrypto = "ABC123"
                End With
                Me.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True only after every step succeeds and stCertidicadoDigital is filled; each failure
    ''' shows a message or returns early, leaving the structure untouched.
    ''' </summary>
    Public Function salvar_dados_reais() As Boolean
        If Me.lblArquivoCertificado.Text = "" Then
            mensagem("Atenção!", "Selecione o arquivo com o Certificado Digital.")
            Return False
        End If
        ' The trimmed password is written back to the box, so the value sent to ACBr and later
        ' stored is the trimmed one.
        Me.txtSenha.Text = Trim(Me.txtSenha.Text)
        If Me.txtSenha.Text = "" Then
            mensagem("Atenção!", "Informe a senha do Certificado Digital.")
            Return False
        End If
        Dim stCertificadoConversao64 As String = ""
        Try
            Dim Caminho_Certificado As String = Me.lblArquivoCertificado.Text
            Dim Dados_Cetificado() As Byte = File.ReadAllBytes(Caminho_Certificado)
            stCertificadoConversao64 = Convert.ToBase64String(Dados_Cetificado)
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try
        If stCertificadoConversao64 = "" Then
            mensagem("Atenção!", "Não foi possível extrair os dados do Certificado Digital.")
            Return False
        End If
        ' Each ACBr call is checked in order and any False aborts the whole save.
        If ACBr_Inicializar("on", "", 65, True, "") = False Then
            Return False
        End If
        If ACBr_GravarValor("DFe", "SSLCryptLib", "1") = False Then
            Return False
        End If
        If ACBr_GravarValor("DFe", "SSLHttpLib", "3") = False Then
            Return False
        End If
        If ACBr_GravarValor("DFe", "SSLXmlSignLib", "4") = False Then
            Return False
        End If
        ' senha para acessar contéudo do certificado 
        If ACBr_GravarValor("DFe", "Senha", Me.txtSenha.Text) = False Then
            Return False
        End If
        ' dados binários do certificado
        If ACBr_GravarValor("DFe", "DadosPFX", stCertificadoConversao64) = False Then
            Return False
        End If
        If ACBr_Persistir() = False Then
            Return False
        End If
        ' This reads the Senha value back from ACBrLib.ini, so it runs only after ACBr_Persistir;
        ' "ERRO" is its failure marker.
        Dim stSenhaCripto As String = function_retorna_senha_cripto()
        If stSenhaCripto = "ERRO" Then
            Return False
        End If
        ' The certificate query fills a 10240-character buffer; any nonzero error code is reported
        ' as an invalid password.
        Dim stRetorno As New StringBuilder(10240)             ' preparar retorno 
        Dim buffLen As Int64 = 10240
        Dim errorCode As Int32 = ACbrClasse.NFE_ObterCertificados(stRetorno, buffLen)   ' obtém certificados da classe 
        Dim stTemp As String = ""
        If errorCode = 0 Then
            stTemp = stRetorno.ToString()
            Dim tem As String = stTemp
            ' The returned text is turned into bytes with the system default encoding and those
            ' bytes are decoded again as UTF-8.
            Dim bytes As Byte() = System.Text.Encoding.[Default].GetBytes(tem)
            Dim utf8 As String = System.Text.Encoding.UTF8.GetString(bytes)
            stTemp = utf8
        Else
            mensagem("Atenção!", "Senha do Certificado Inválida.")
            Return False
        End If
        ' alimenta classe 
        If stTemp = "" Then
            mensagem("Atenção!", "Não foi possível extrair dados de consistência.")
            Return False
        Else
            ' The reply is pipe-separated; its third and fourth fields become the certificate CNPJ
            ' and validity.
            stCertidicadoDigital.cnpjcertificado = pedaco_resposta_certificado(stTemp, 3)
            stCertidicadoDigital.validade = pedaco_resposta_certificado(stTemp, 4)
            ' The registered CNPJ is filtered against the digit set before only its first 10
            ' characters are compared with the certificate's.
            stCertidicadoDigital.cnpjcadastro = conteudo_linha_caracteres_validos_string(stCertidicadoDigital.cnpjcadastro, "0123456789")
            If Mid(stCertidicadoDigital.cnpjcadastro, 1, 10) <> Mid(stCertidicadoDigital.cnpjcertificado, 1, 10) Then
                mensagem("Atenção!", "Certificado selecionado não pertence a este CNPJ.")
                Return False
            End If
            With stCertidicadoDigital
                .confirma = True
                .alteroucertificado = True                                  ' indica que configurou novo certiifcado 
                .dados = stCertificadoConversao64
                .senha = Me.txtSenha.Text
                .senhacrypto = stSenhaCripto
            End With
            Return True
        End If
    End Function

    ''' <summary>
    ''' Scans ACBrLib.ini in the current directory, tracking whether the current line is inside the
    ''' [DFe] section.
    ''' </summary>
    Public Function function_retorna_senha_cripto() As String

        Dim stExtrato As String = ""
        Dim iSwProcura As Boolean = False
        Dim stSenha As String = ""
        Dim stLista() As String
        stLista = System.IO.File.ReadAllLines(CurDir() & "\ACBrLib.ini")
        For i As Int32 = 0 To stLista.Length - 1
            stExtrato = stLista(i)
            If stExtrato = "[DFe]" Then
                iSwProcura = True
            ElseIf Mid(stExtrato, 1, 1) = "[" Then
                iSwProcura = False
            End If
            ' The flag is reset at the next section, so only Senha= lines inside [DFe] match, and
            ' the last one wins.
            If Mid(stExtrato, 1, 6) = "Senha=" And iSwProcura = True Then
                stSenha = conteudo_linha_apostexto(stExtrato, "Senha=")
            End If
        Next
        ' An empty result returns "ERRO", which the caller checks instead of an empty string.
        If stSenha = "" Then
            mensagem("Atenção!", "Não foi possível extrair a senha do certificado.")
            Return "ERRO"
        End If
        Return stSenha
    End Function

    ''' <summary>
    ''' Returns the wn_pedaco-th pipe-separated field, trimmed. Wrapping adds pipes at both ends,
    ''' e.g. "A|B|C" becomes "|A|B|C|"; for wn_pedaco 3 the third pipe is at position 5, leaving
    ''' "|C|", and the text between its pipes gives "C".
    ''' </summary>
    Public Function pedaco_resposta_certificado(ByVal wc_linha As String, ByVal wn_pedaco As Integer) As String
        wc_linha = "|" & wc_linha & "|"
        Dim resultado As String = ""
        Dim i As Integer
        Dim iSwapara As Int32 = Len(wc_linha)
        Dim w_localaspa As Int32 = 0
        Dim w_ini_linha As String = ""
        For i = 1 To iSwapara
            If Mid(wc_linha, i, 1) = "|" Then
                w_localaspa = w_localaspa + 1
                If w_localaspa = wn_pedaco Then
                    ' encontrou 01
                    w_ini_linha = Mid(wc_linha, i, Len(wc_linha) - i + 1)
                    Exit For
                End If
            End If
        Next i
        ' If there are fewer pipes than wn_pedaco, no start is found and an empty string is
        ' returned.
        If w_ini_linha <> "" Then
            resultado = conteudo_linha_entretexto(w_ini_linha, "|", "|")
        End If
        resultado = Trim(resultado)
        Return resultado
    End Function

    ''' <summary>
    ''' Closes without touching stCertidicadoDigital.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Dispose()
    End Sub
End Class
