' Turns a raw INI-like DistribuicaoDFe text into a DistribuicaoDFeResultado. SanitizeText cleans
' the text, SplitLinesSafe splits it into LF lines, and ParseDistribuicaoDFeFromText walks those
' lines once. Section headers choose where later key=value lines go: the [DistribuicaoDFe]
' section, and any lines before the first section, fill the header. Every other section appends a
' new document. An XML= key starts a capture that collects the following unkeyed lines until a
' closing tag on the same line, a new key, a new section or the end of the text.
Imports System.Text
Imports System.Text.RegularExpressions

Module LeituraClasse

    ' ===========================================================
    '  LordaNor - Leitura de DistribuicaoDFe
    '  - Mantém atributos de cabeçalho no nível do resultado
    '  - XML aberto no fim do arquivo vai para o último doc
    ' ===========================================================

    Private ReadOnly KeyLineRegex As New Regex(
        "^(?<k>[A-Za-z][A-Za-z0-9]*)=(?<v>.*)$",
        RegexOptions.Compiled
    )

    ''' <summary>
    ''' A section line must be only a bracketed name plus optional trailing whitespace, so "[NFe01]
    ''' " gives sec "NFe01". KeyLineRegex above requires a letter-first alphanumeric key directly
    ''' before '=', so "NSU = 5" fails to match and is treated as a loose line.
    ''' </summary>
    Private ReadOnly SectionRegex As New Regex(
        "^\[(?<sec>[^\]]+)\]\s*$",
        RegexOptions.Compiled
    )

    ''' <summary>
    ''' Normaliza o texto bruto:
    ''' - Substitui &amp;vbcrlf&amp; por quebra de linha.
    ''' - Normaliza quebras para LF.
    ''' - Remove caracteres de controle proibidos.
    ''' </summary>
    Private Function SanitizeText(ByVal raw As String) As String
        ' The &vbcrlf& replacement runs first and also eats the surrounding whitespace. For
        ' example, "a & vbcrlf & b" becomes "a" CRLF "b". The next step then turns that CRLF into
        ' a single LF.
        Dim s As String = raw

        ' Substitui &vbcrlf& (com espaços opcionais) por quebra de linha
        s = System.Text.RegularExpressions.Regex.Replace(
            s,
            "\s*&\s*vbcrlf\s*&\s*",
            Environment.NewLine,
            System.Text.RegularExpressions.RegexOptions.IgnoreCase)

        ' Normaliza quebras para LF
        s = s.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf)

        ' Remove caracteres de controle não permitidos (mantém TAB 9, LF 10 e >= 32)
        s = System.Text.RegularExpressions.Regex.Replace(s, "[^\u0009\u000A\u0020-\uFFFF]", "")

        ' CR is already converted before this filter runs, so only tab, LF and characters from
        ' space upward survive.
        Return s
    End Function

    Private Function SplitLinesSafe(ByVal clean As String) As String()
        ' StringSplitOptions.None keeps empty entries, such as the one after a trailing LF. The
        ' parser loop skips them.
        Return clean.Split(New String() {vbLf}, StringSplitOptions.None)
    End Function

    Public Function ParseDistribuicaoDFeFromText(ByVal raw As String) As LordaNor.DistribuicaoDFeResultado
        Dim clean As String = SanitizeText(raw)
        Dim lines As String() = SplitLinesSafe(clean)

        Dim result As New LordaNor.DistribuicaoDFeResultado()

        ' Parser state. While current is Nothing, keys go to the header. inXml and xmlBuf hold an
        ' XML body still being collected for current.
        Dim current As DistribuicaoDFeDocumento = Nothing
        Dim inXml As Boolean = False
        Dim xmlBuf As New StringBuilder()

        For Each lnRaw As String In lines
            ' Only trailing whitespace is trimmed. An indented "  CStat=1" therefore fails
            ' KeyLineRegex and is kept only as XML text. Blank lines are skipped even inside an
            ' XML capture.
            Dim ln As String = (If(lnRaw, "")).TrimEnd()

            If ln = "" Then
                Continue For
            End If

            Dim msec As Match = SectionRegex.Match(ln)
            If msec.Success Then
                ' Any pending XML is flushed before current changes, so it stays with the document
                ' it started in.
                If inXml AndAlso current IsNot Nothing Then
                    current.XmlConteudo = xmlBuf.ToString()
                    xmlBuf.Clear()
                    inXml = False
                End If

                Dim sec As String = msec.Groups("sec").Value
                ' The header section name is matched case-insensitively. A later [DistribuicaoDFe]
                ' sends keys back to the header, overwriting earlier header values.
                If String.Equals(sec, "DistribuicaoDFe", StringComparison.OrdinalIgnoreCase) Then
                    current = Nothing ' seção de abertura
                Else
                    ' Every other section name creates a new document, even if the name repeats.
                    ' IdSecao keeps the name as written.
                    current = New DistribuicaoDFeDocumento With {.IdSecao = sec}
                    result.Documentos.Add(current)
                End If
                Continue For
            End If

            Dim mkv As Match = KeyLineRegex.Match(ln)
            If mkv.Success Then
                Dim k As String = mkv.Groups("k").Value
                Dim v As String = mkv.Groups("v").Value

                ' Fechamento "lógico" do XML se iniciar novo atributo
                If inXml AndAlso Not k.Equals("XML", StringComparison.OrdinalIgnoreCase) Then
                    ' Any key other than XML ends the capture. Another XML= line instead keeps
                    ' appending to the same buffer.
                    If current IsNot Nothing Then current.XmlConteudo = xmlBuf.ToString()
                    xmlBuf.Clear()
                    inXml = False
                End If

                ' DESTINO: se current é Nothing => cabeçalho; caso contrário, documento
                If current Is Nothing Then
                    ' Header keys not listed here are dropped without error.
                    Select Case k
                        Case "CStat" : result.Cabecalho.CStat = v
                        Case "CUF" : result.Cabecalho.CUF = v
                        Case "DhRecbto" : result.Cabecalho.DhRecbto = v
                        Case "Msg" : result.Cabecalho.Msg = v
                        Case "VerAplic" : result.Cabecalho.VerAplic = v
                        Case "Versao" : result.Cabecalho.Versao = v
                        Case "XMotivo" : result.Cabecalho.XMotivo = v
                        Case "arquivo" : result.Cabecalho.Arquivo = v
                        Case "dhResp" : result.Cabecalho.DhResp = v
                        Case "indCont" : result.Cabecalho.IndCont = v
                        Case "maxNSU" : result.Cabecalho.MaxNSU = v
                        Case "tpAmb" : result.Cabecalho.TpAmb = v
                        Case "ultNSU" : result.Cabecalho.UltNSU = v
                    End Select
                Else
                    ' Known keys go to properties, and unrecognised ones end up in Extras. Key
                    ' matching here is by exact name, so "cStat" falls into Extras rather than
                    ' CStat.
                    Select Case k
                        ' Campos conhecidos → mapeia para propriedades
                        Case "CNPJ" : current.CNPJ = v
                        Case "CNPJCPF" : current.CNPJCPF = v
                        Case "CNPJDest" : current.CNPJDest = v
                        Case "CStat" : current.CStat = v
                        Case "EmiCNPJ" : current.EmiCNPJ = v
                        Case "EmiIE" : current.EmiIE = v
                        Case "EmixNome" : current.EmixNome = v
                        Case "IE" : current.IE = v
                        Case "Id" : current.Id = v
                        Case "NSU" : current.NSU = v
                        Case "VerAplic" : current.VerAplic = v
                        Case "Versao" : current.Versao = v
                        Case "arquivo" : current.Arquivo = v

                        Case "cOrgao" : current.cOrgao = v
                        Case "cOrgaoAutor" : current.cOrgaoAutor = v
                        Case "cSitNFe" : current.cSitNFe = v
                        Case "chDFe" : current.chDFe = v
                        Case "cteChvCte" : current.cteChvCte = v
                        Case "cteDhRebcto" : current.cteDhRebcto = v
                        Case "cteDhemi" : current.cteDhemi = v
                        Case "cteModal" : current.cteModal = v
                        Case "cteNProt" : current.cteNProt = v
                        Case "descEvento" : current.descEvento = v
                        Case "dhEmi" : current.dhEmi = v
                        Case "dhEvento" : current.dhEvento = v
                        Case "dhRecbto" : current.dhRecbto = v
                        Case "dhRegEvento" : current.dhRegEvento = v
                        Case "digVal" : current.digVal = v
                        Case "emailDest" : current.emailDest = v
                        Case "nProt" : current.nProt = v
                        Case "nSeqEvento" : current.nSeqEvento = v
                        Case "schema" : current.schema = v
                        Case "tpAmb" : current.tpAmb = v
                        Case "tpEvento" : current.tpEvento = v
                        Case "tpNF" : current.tpNF = v
                        Case "vNF" : current.vNF = v
                        Case "verEvento" : current.verEvento = v
                        Case "xEvento" : current.xEvento = v
                        Case "xJust" : current.xJust = v
                        Case "xMotivo" : current.xMotivo = v
                        Case "xNome" : current.xNome = v
                            ' Captura de XML (documento atual)
                        Case "XML"
                            ' Início do XML
                            inXml = True
                            ' The first line is appended without a newline, but later loose lines
                            ' are added with AppendLine. For example, "XML=<a>" followed by "<b/>"
                            ' gives "<a><b/>" plus a line break.
                            xmlBuf.Append(v)

                            ' Tenta fechamento imediato (ex.: contém </resNFe> ou </procNFe>)
                            If v.IndexOf("</resNFe>", StringComparison.OrdinalIgnoreCase) >= 0 OrElse
                               v.IndexOf("</procNFe>", StringComparison.OrdinalIgnoreCase) >= 0 OrElse
                               v.IndexOf("</procEventoNFe>", StringComparison.OrdinalIgnoreCase) >= 0 Then
                                ' The closing-tag test is applied only to the XML= line itself.
                                ' Later loose lines never close the capture; only a key, a section
                                ' or the end of the text does.
                                current.XmlConteudo = xmlBuf.ToString()
                                xmlBuf.Clear()
                                inXml = False
                            End If
                        Case Else
                            ' Unrecognised document keys are stored in Extras under their exact
                            ' key.
                            current.Extras(k) = v
                    End Select
                End If

                Continue For
            End If

            ' Linha "solta": só acumula se estivermos dentro do XML
            If inXml Then
                ' Loose lines outside an XML capture are discarded.
                xmlBuf.AppendLine(ln)
            End If
        Next

        ' Emergência: se terminou arquivo com XML aberto, fecha no último doc
        If inXml AndAlso result.Documentos.Count > 0 Then
            ' inXml is only set while a document is current, and documents are only appended. So
            ' the last document is the one whose XML was still open.
            result.Documentos.Last().XmlConteudo = xmlBuf.ToString()
        End If

        ' The result object is always returned. Empty input yields an empty header and no
        ' documents.
        Return result
    End Function

End Module
