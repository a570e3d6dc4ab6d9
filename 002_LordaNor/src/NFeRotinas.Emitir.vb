Partial Module NFeRotinas

    ' Emits note wn_codnota through frmNFE_Emitir. stNFE carries the rest of the input and, after
    ' the call, the SEFAZ return (codstatus, chaveacesso, codigosefaz, mensagemsefaz, dataemissao).
    ' A marketplace note (stNFE.notamarketplace) is sent as the form loads, with no click; wc_modo
    ' "off" is the automatic run. The first row says whether the note was authorized (status 3).
    Public Function NFeEmitir(ByVal wn_codnota As Integer, ByVal wc_modo As String) As DataTable
        Dim tbRet As New dsRetornoWeb.retornoDataTable
        tbRet.Rows.Add()
        tbRet.Rows(0)("vf") = False
        tbRet.Rows(0)("mensagem") = ""

        stNFE.codnota = wn_codnota
        stNFE.tipoemissao = "N"
        stNFE.codstatus = 0
        stNFE.mensagemsefaz = ""

        ' The form disposes itself as it loads when it cannot go on, and after a marketplace note.
        Dim wc_erro As String = ""
        Try
            Dim frm As New frmNFE_Emitir
            frm.ShowDialog()
            If Not frm.IsDisposed Then frm.Dispose()
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            wc_erro = ex.Message
        End Try

        If stNFE.codstatus = 3 Then
            tbRet.Rows(0)("vf") = True
        ElseIf Trim(stNFE.mensagemsefaz & "") <> "" Then
            tbRet.Rows(0)("mensagem") = stNFE.mensagemsefaz
        ElseIf wc_erro <> "" Then
            tbRet.Rows(0)("mensagem") = wc_erro
        Else
            tbRet.Rows(0)("mensagem") = "Nota Fiscal não emitida."
        End If
        Return tbRet
    End Function

End Module
