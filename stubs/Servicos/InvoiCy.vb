' Stands in for the NF-e issuing service (recepcao, Execute): authorizes each NF-e it receives
' (code 100, access key and links to the authorized XML: the document with its protocol), answers queries and events for the notes it
' holds, and answers 117 for what it does not know.
Module InvoiCy
    Private Const wc_ns As String = "InvoiCy"

    Private Class Nota
        Public chave As String
        Public xml As String
        Public dhaut As String
    End Class

    ' Notes by access key, and the key by issuer CNPJ|serie|number.
    Private ReadOnly notas As New Dictionary(Of String, Nota)
    Private ReadOnly chaves As New Dictionary(Of String, String)

    Public Function atender(ByVal no_operacao As XmlElement, ByVal wc_base As String) As String
        Dim sb As New StringBuilder("<ExecuteResponse xmlns=""InvoiCy""><Invoicyretorno><Mensagem>")
        For Each no_item As XmlElement In no_operacao.GetElementsByTagName("DadosItem", wc_ns)
            Dim wc_documento As String = no_item.Item("Documento", wc_ns).InnerText
            Dim wo_nota As Nota = Nothing
            Try
                Dim wo_doc As New XmlDocument()
                wo_doc.LoadXml(wc_documento)
                wo_nota = processar(wo_doc.DocumentElement, wc_documento)
            Catch ex As XmlException
            End Try
            If wo_nota Is Nothing Then
                sb.Append("<MensagemItem><Codigo>117</Codigo><Descricao>Documento não encontrado</Descricao><Documentos/></MensagemItem>")
            Else
                sb.Append("<MensagemItem><Codigo>100</Codigo><Descricao>Processado</Descricao><Documentos><DocumentosItem><Documento>")
                sb.Append(System.Security.SecurityElement.Escape(retorno_nota(wo_nota, wc_base)))
                sb.Append("</Documento></DocumentosItem></Documentos></MensagemItem>")
            End If
        Next
        sb.Append("</Mensagem></Invoicyretorno></ExecuteResponse>")
        Return envelope(sb.ToString())
    End Function

    ' The note an issue, query or event refers to; Nothing for what is not known.
    Private Function processar(ByVal raiz As XmlElement, ByVal wc_documento As String) As Nota
        If campo(raiz, "ModeloDocumento") <> "NFe" Then Return Nothing
        Dim wc_chave As String = Nothing
        Select Case raiz.Name
            Case "Envio"
                ' Any NF-e with a number and an issuer CNPJ is authorized with code 100, and no
                ' schema, signature or tax rule is checked. The real service passes the note to
                ' the tax authority, which can reject it.
                If campo(raiz, "nNF") = "" OrElse campo(raiz, "CNPJ_emit") = "" Then Return Nothing
                Dim wo_nota As New Nota With {.chave = chave_acesso(raiz), .dhaut = DateTime.Now.ToString("yyyy-MM-ddTHH:mm:ss") & "-03:00"}
                ' The authorized XML: the document with the authority's protocol.
                wo_nota.xml = "<nfeProc>" & raiz.OuterXml & "<protNFe><infProt><chNFe>" & wo_nota.chave & "</chNFe><dhRecbto>" & wo_nota.dhaut &
                              "</dhRecbto><nProt>1" & wo_nota.chave.Substring(0, 2) & wo_nota.chave.Substring(wo_nota.chave.Length - 12) & "</nProt><cStat>100</cStat>" &
                              "<xMotivo>Autorizado o uso da NF-e</xMotivo></infProt></protNFe></nfeProc>"
                notas(wo_nota.chave) = wo_nota
                chaves(indice(campo(raiz, "CNPJ_emit"), campo(raiz, "serie"), campo(raiz, "nNF"))) = wo_nota.chave
                Return wo_nota
            Case "Consulta"
                chaves.TryGetValue(indice(campo(raiz, "CnpjEmpresa"), campo(raiz, "Serie"), campo(raiz, "NumeroInicial")), wc_chave)
            Case "EnvioEvento"
                ' An event only finds the note and changes nothing in it, so a cancelled note is
                ' still answered as authorized (100). The real service records the event and
                ' reports its result.
                chaves.TryGetValue(indice(campo(raiz, "NtfCnpjEmissor"), campo(raiz, "NtfSerie"), campo(raiz, "NtfNumero")), wc_chave)
        End Select
        If wc_chave Is Nothing Then Return Nothing
        Return notas(wc_chave)
    End Function

    Private Function retorno_nota(ByVal wo_nota As Nota, ByVal wc_base As String) As String
        Dim wc_link As String = wc_base & "/invoicy/documentos/" & wo_nota.chave
        Return "<Documento><DocModelo>NFe</DocModelo><DocChaAcesso>" & wo_nota.chave & "</DocChaAcesso>" &
               "<DocDhAut>" & wo_nota.dhaut & "</DocDhAut>" &
               "<DocXMLDownload>" & wc_link & ".xml</DocXMLDownload><DocPDFDownload>" & wc_link & ".pdf</DocPDFDownload>" &
               "<DocXMLBase64>" & Convert.ToBase64String(Encoding.UTF8.GetBytes(wo_nota.xml)) & "</DocXMLBase64>" &
               "<Situacao><SitCodigo>100</SitCodigo><SitDescricao>Autorizado o uso da NF-e</SitDescricao></Situacao></Documento>"
    End Function

    ' GET of a stored note's XML link; Nothing for anything else.
    Public Function documento_guardado(ByVal wc_caminho As String) As String
        Const wc_pasta As String = "/invoicy/documentos/"
        If Not wc_caminho.StartsWith(wc_pasta) OrElse Not wc_caminho.EndsWith(".xml") Then Return Nothing
        Dim wo_nota As Nota = Nothing
        notas.TryGetValue(wc_caminho.Substring(wc_pasta.Length, wc_caminho.Length - wc_pasta.Length - 4), wo_nota)
        Return If(wo_nota Is Nothing, Nothing, wo_nota.xml)
    End Function

    ' 44 digits: cUF, year and month of issue, CNPJ, model, serie, number, issue type, cNF, check digit.
    Private Function chave_acesso(ByVal raiz As XmlElement) As String
        Dim wc_dhemi As String = campo(raiz, "dhEmi")
        Dim wc_aamm As String = If(wc_dhemi.Length >= 7, wc_dhemi.Substring(2, 2) & wc_dhemi.Substring(5, 2), DateTime.Now.ToString("yyMM"))
        Dim wc_mod As String = If(campo(raiz, "mod") = "", "55", campo(raiz, "mod"))
        Dim wc_tpemis As String = If(campo(raiz, "tpEmis") = "", "1", campo(raiz, "tpEmis"))
        Dim wc As String = numero(campo(raiz, "cUF"), 2) & wc_aamm & numero(campo(raiz, "CNPJ_emit"), 14) & numero(wc_mod, 2) &
                           numero(campo(raiz, "serie"), 3) & numero(campo(raiz, "nNF"), 9) & numero(wc_tpemis, 1) & numero(campo(raiz, "cNF"), 8)
        ' Modulus 11 with weights 2 to 9 from the right.
        Dim wn_soma As Integer = 0
        For i As Integer = 0 To wc.Length - 1
            wn_soma += CInt(wc(wc.Length - 1 - i).ToString()) * (2 + i Mod 8)
        Next
        Dim wn_dv As Integer = 11 - wn_soma Mod 11
        If wn_dv >= 10 Then wn_dv = 0
        Return wc & wn_dv
    End Function

    Private Function numero(ByVal wc As String, ByVal wn_tamanho As Integer) As String
        Dim wc_digitos As String = New String(wc.Where(Function(c) Char.IsDigit(c)).ToArray())
        Return Right(wc_digitos.PadLeft(wn_tamanho, "0"c), wn_tamanho)
    End Function

    Private Function campo(ByVal raiz As XmlElement, ByVal wc_nome As String) As String
        Dim lista As XmlNodeList = raiz.GetElementsByTagName(wc_nome)
        Return If(lista.Count = 0, "", lista(0).InnerText.Trim())
    End Function

    Private Function indice(ByVal wc_cnpj As String, ByVal wc_serie As String, ByVal wc_nota As String) As String
        Return numero(wc_cnpj, 14) & "|" & CInt("0" & wc_serie) & "|" & CInt("0" & wc_nota)
    End Function
End Module
