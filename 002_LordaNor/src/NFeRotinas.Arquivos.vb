Partial Module NFeRotinas

    ' An NF-e XML file read into a DataSet, with no DTD or outside resource (as frmCompraXML reads it).
    Public Function ler_xml_nfe(ByVal wc_arquivo As String) As DataSet
        Dim ds As New DataSet
        Dim configLeitura As New System.Xml.XmlReaderSettings
        configLeitura.DtdProcessing = System.Xml.DtdProcessing.Prohibit
        configLeitura.XmlResolver = Nothing
        Using leitor As System.Xml.XmlReader = System.Xml.XmlReader.Create(wc_arquivo, configLeitura)
            ds.ReadXml(leitor)
        End Using
        Return ds
    End Function

    ' Public address of a note's XML under the marketplace FTP host (mp_parametros.ftp_host).
    Public Function montar_link_publico_xml(ByVal wc_chaveacesso As String) As String
        Dim tbFtp As DataTable
        If wc_tipoacesso = "D" Then
            tbFtp = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "ftp_host", "codigo", "")
        Else
            Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
            ws = criar_obj_web(0)
            tbFtp = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "ftp_host", "codigo", "")
        End If
        Return montar_link_publico_xml(wc_chaveacesso, tbFtp.Rows(0)("ftp_host") & "")
    End Function

    ' Sends the local file wc_arquivolocal to the FTP host as <wc_nomearquivo>.xml, the name that
    ' montar_link_publico_xml gives its public link.
    Public Function fazer_upload_arquivo_xml(ByVal wc_nomearquivo As String, ByVal wc_arquivolocal As String, ByVal wc_host As String, ByVal wc_usuario As String, ByVal wc_senha As String) As Boolean
        Try
            enviar_arquivo_FTP("ftp://" & Trim(wc_host).TrimEnd("/"c) & "/" & Trim(wc_nomearquivo) & ".xml", wc_arquivolocal, wc_usuario, wc_senha)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ' Sends the local file to the FTP address wc_caminhoftp; a failure throws.
    Public Sub enviar_arquivo_FTP(ByVal wc_caminhoftp As String, ByVal wc_arquivolocal As String, ByVal wc_usuario As String, ByVal wc_senha As String)
        Dim ftp As Net.FtpWebRequest = Net.WebRequest.Create(New Uri(wc_caminhoftp))
        ftp.Method = System.Net.WebRequestMethods.Ftp.UploadFile
        ftp.UseBinary = True
        ftp.Credentials = New System.Net.NetworkCredential(wc_usuario, wc_senha)
        Dim conteudo() As Byte = IO.File.ReadAllBytes(wc_arquivolocal)
        ftp.ContentLength = conteudo.Length
        Using ftpConteudo As IO.Stream = ftp.GetRequestStream()
            ftpConteudo.Write(conteudo, 0, conteudo.Length)
        End Using
        ftp.GetResponse().Close()
    End Sub

    ' Adds one line of an ACBr INI text: "[SECAO]" alone, "chave=valor", or an empty line for an
    ' empty key. With wl_omitirvazio a key whose value is empty is left out.
    Public Sub criar_linha_nfeini(ByRef wc_conteudo As String, ByVal wc_chave As String, ByVal wc_valor As String, ByVal wl_omitirvazio As Boolean)
        If wc_chave = "" Then
            wc_conteudo += vbCrLf
        ElseIf wc_chave.StartsWith("[") Then
            wc_conteudo += wc_chave & vbCrLf
        ElseIf Not (wl_omitirvazio And Trim(wc_valor & "") = "") Then
            wc_conteudo += wc_chave & "=" & wc_valor & vbCrLf
        End If
    End Sub

    ' INI text of a recipient's manifest event for ACBr_EnviarEvento: 1 ciência da operação,
    ' 2 confirmação, 3 desconhecimento, 4 operação não realizada. It goes to the national
    ' environment (cOrgao 91).
    Public Function criar_ini_envento_manifesto(ByVal wn_tipo As Integer, ByVal wc_cnpj As String, ByVal wc_chaveacesso As String) As String
        Dim wc_conteudo As String = ""
        Dim wc_tpevento As String = Choose(wn_tipo, "210210", "210200", "210220", "210240")

        criar_linha_nfeini(wc_conteudo, "[EVENTO]", "", False)
        criar_linha_nfeini(wc_conteudo, "idLote", 1, False)
        criar_linha_nfeini(wc_conteudo, "", "", False)

        criar_linha_nfeini(wc_conteudo, "[EVENTO001]", "", False)
        criar_linha_nfeini(wc_conteudo, "cOrgao", "91", False)
        criar_linha_nfeini(wc_conteudo, "CNPJ", wc_cnpj, False)
        criar_linha_nfeini(wc_conteudo, "chNFe", wc_chaveacesso, False)
        criar_linha_nfeini(wc_conteudo, "dhEvento", DateTime.Now.ToString("dd/MM/yyyy HH:mm:ss"), False)
        criar_linha_nfeini(wc_conteudo, "tpEvento", wc_tpevento, False)
        criar_linha_nfeini(wc_conteudo, "nSeqEvento", 1, False)
        criar_linha_nfeini(wc_conteudo, "versaoEvento", "1.00", False)

        Return wc_conteudo
    End Function

    ' Writes wc_xml to <wc_pasta><wc_nomearquivo>.xml; False when it cannot be written.
    Public Function salvar_arquivo_xml(ByVal wc_xml As String, ByVal wc_pasta As String, ByVal wc_nomearquivo As String) As Boolean
        Try
            IO.File.WriteAllText(wc_pasta & wc_nomearquivo & ".xml", wc_xml)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ' Removes the temporary XML\<wc_nomearquivo>.xml written by salvar_arquivo_xml.
    Public Sub deletar_Arquivo_xml_provisorio(ByVal wc_nomearquivo As String)
        Try
            IO.File.Delete(CurDir() & "\XML\" & wc_nomearquivo & ".xml")
        Catch ex As Exception
        End Try
    End Sub

    ' Item description on the note, by the DescricaoItemNFE parameter: 1 Categoria/Modelo,
    ' 2 Categoria/Modelo/Cor/Tamanho, 3 Modelo/Cor/Tamanho.
    Public Function montar_descricao_item_nfe(ByVal wn_tipo As Integer, ByVal wc_categoria As String, ByVal wc_modelo As String, ByVal wc_cor As String, ByVal wc_tamanho As String) As String
        Dim wc_descricao As String
        Select Case wn_tipo
            Case 1
                wc_descricao = Trim(wc_categoria & "") & " " & Trim(wc_modelo & "")
            Case 3
                wc_descricao = Trim(wc_modelo & "") & " " & Trim(wc_cor & "") & " " & Trim(wc_tamanho & "")
            Case Else
                wc_descricao = Trim(wc_categoria & "") & " " & Trim(wc_modelo & "") & " " & Trim(wc_cor & "") & " " & Trim(wc_tamanho & "")
        End Select
        Return Trim(wc_descricao)
    End Function

End Module
