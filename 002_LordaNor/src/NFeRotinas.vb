Module NFeRotinas

    ' PIS/COFINS base of an item: the product total, less the item's ICMS when the CFOP of the tax
    ' regime (1 Simples: S_, 2: Sub_, otherwise N_) says to exclude it.
    Public Function retorna_BC_PIS_COFINS(ByVal tbCFOP As DataTable, ByVal wn_regime As Integer, ByVal wn_total_icms As Single, ByVal wn_baseicms As Single, ByVal wn_totalproduto As Single, ByVal wn_reducaobase As Single) As Single
        Dim wc_prefixo As String = If(wn_regime = 1, "S_", If(wn_regime = 2, "Sub_", "N_"))
        Dim wn_base As Single = wn_totalproduto
        If tbCFOP.Rows.Count > 0 AndAlso tbCFOP.Columns.Contains(wc_prefixo & "excluirbasepiscofins") Then
            If Not IsDBNull(tbCFOP.Rows(0)(wc_prefixo & "excluirbasepiscofins")) AndAlso tbCFOP.Rows(0)(wc_prefixo & "excluirbasepiscofins") = True Then
                wn_base = wn_totalproduto - wn_total_icms
            End If
        End If
        Return wn_base
    End Function

    ' Public address of a note's XML under the given base address.
    Public Function montar_link_publico_xml(ByVal wc_chaveacesso As String, ByVal wc_base As String) As String
        Return (wc_base & "").TrimEnd("/"c) & "/" & Trim(wc_chaveacesso) & ".xml"
    End Function

    Public Function LerXmlDaInternet(ByVal wc_link As String) As String
        Using wc As New System.Net.WebClient
            wc.Encoding = System.Text.Encoding.UTF8
            Return wc.DownloadString(wc_link)
        End Using
    End Function

    ' Writes the logo of the issuer (row with codigo = wn_codemissor, or the only row) to
    ' XML\L<codigo>.JPG under the current folder; False when there is no logo.
    Public Function gravar_logo_danfe(ByVal tbEmissor As DataTable, ByVal wn_codemissor As Integer) As Boolean
        If tbEmissor Is Nothing OrElse tbEmissor.Rows.Count = 0 OrElse Not tbEmissor.Columns.Contains("logo") Then Return False
        Dim lin As DataRow = tbEmissor.Rows(0)
        If tbEmissor.Columns.Contains("codigo") Then
            For Each r As DataRow In tbEmissor.Rows
                If Not IsDBNull(r("codigo")) AndAlso r("codigo") = wn_codemissor Then lin = r
            Next
        End If
        If IsDBNull(lin("logo")) Then Return False
        Try
            IO.Directory.CreateDirectory(CurDir() & "\XML")
            IO.File.WriteAllBytes(CurDir() & "\XML\L" & Rotinas.strzeron(wn_codemissor, 5) & ".JPG", CType(lin("logo"), Byte()))
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ' Prints each note's DANFE to PDF through the NF-e library, from its XML (wc_xml, else the file at
    ' its public link wc_link), with the store's configuration text (wc_arquivoini); the PDF goes to
    ' the folder wc_nomearquivo, else to the configured one, and with wl_visualizar it is opened.
    Public Function impressao_danfe(ByVal tbXML As DataTable, ByVal wc_arquivoini As String, ByVal wc_nomearquivo As String, ByVal wl_visualizar As Boolean) As Boolean
        Try
            If Not ACBr_Inicializar("on", wc_arquivoini, 55, True, "") Then Return False
            If wc_nomearquivo <> "" AndAlso Not ACBr_GravarValor("DANFE", "PathPDF", wc_nomearquivo) Then Return False
            For Each lin As DataRow In tbXML.Rows
                Dim wc_xml As String = lin("wc_xml") & ""
                If Trim(wc_xml) = "" Then wc_xml = LerXmlDaInternet(lin("wc_link") & "")
                Dim sb As New System.Text.StringBuilder(1024)
                Dim wn_tamanho As Integer = 1024
                Dim wn_ret As Integer = ACbrClasse.NFE_LimparLista()
                If wn_ret = 0 Then wn_ret = ACbrClasse.NFE_CarregarXML(wc_xml)
                If wn_ret = 0 Then wn_ret = ACbrClasse.NFE_ImprimirPDF()
                ACbrClasse.NFE_UltimoRetorno(sb, wn_tamanho)
                Dim wc_retorno As String = ACBr_Resposta(sb, wn_tamanho)
                If wn_ret <> 0 Then
                    erro_comum(wc_retorno)
                    Return False
                End If
                If wl_visualizar Then
                    Try
                        Process.Start(wc_retorno)
                    Catch ex As Exception
                        ' No PDF viewer on this computer: the file is where the library saved it.
                        mensagem("DANFE", "PDF gravado em " & wc_retorno)
                    End Try
                End If
            Next
            ACBr_Finalizar("on", False)
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

End Module
