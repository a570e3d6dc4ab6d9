Partial Module RotinasDados

    ' Stores the note's XML and its public link for the marketplace (frmMP_InserirBloco64NFE).
    Public Function inserir_bloco64_xml_nfe(ByVal wn_codnota As Integer, ByVal wc_linkxml As String, ByVal wc_chaveacesso As String, ByVal wc_bloco64 As String) As Boolean
        Dim tbRet As DataTable
        Try
            ' With "D" the call runs in-process, otherwise through the web service.
            If wc_tipoacesso = "D" Then
                tbRet = WebServiceLocal.frmMP_InserirBloco64NFE(wn_wregcliente, wn_codnota, wc_linkxml, wc_chaveacesso, wc_bloco64)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbRet = ws.frmMP_InserirBloco64NFE(wn_wregcliente, wn_codnota, wc_linkxml, wc_chaveacesso, wc_bloco64)
            End If
            ' The result is the first row's vf. Any exception, whether from the call or from
            ' reading its table, gives False.
            Return tbRet.Rows(0)("vf")
        Catch ex As Exception
            Return False
        End Try
    End Function

End Module
