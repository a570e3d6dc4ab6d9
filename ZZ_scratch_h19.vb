Partial Public Class frmCO_LeituraArquivo
    Function ler_arquivo_SOROCRED_TRANSACAO(a As String, b As String) As Boolean
        Throw New NotImplementedException()
    End Function
    Function ler_arquivo_GETNET_TRANSACAO(a As String, b As String) As Boolean
        Throw New NotImplementedException()
    End Function
    Function ler_arquivo_GETNET_TRANSACAO_CSV(a As String, b As String) As Boolean
        Throw New NotImplementedException()
    End Function
    Function ler_arquivo_REDE_TRANSACAO_CSV(a As String, b As String) As Boolean
        Throw New NotImplementedException()
    End Function
    Function ler_arquivo_SIPAG_TRANSACAO(a As String, b As String) As Boolean
        Throw New NotImplementedException()
    End Function
    Function ler_registro_CREDSYSTEM_TRANSACAO(tb As DataTable) As Boolean
        Throw New NotImplementedException()
    End Function
End Class
Partial Class frmInicial
    Private Sub BarButtonItem245_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem245.ItemClick
        frmCO_LeituraArquivo.ShowDialog()
    End Sub
End Class
