''' <summary>
''' Lists the .XML files of the receiving folder in a grid when the form loads, then on confirm
''' reads each listed file and hands it to one shared frmCompraXML for storage. Each row is marked
''' CAPTURADO or NÃO CAPTURADO. Rows already captured are skipped, so confirming again only retries
''' the failures.
''' </summary>
Public Class frmRepositorioNFE_Capturar

    Public tbArquivos As New DataTable

    ''' <summary>
    ''' Lists the XML files of the receiving folder (stDigital.xmlrecebimento, checked by the caller).
    ''' Capturar stores each one in the NF-e repository the way frmCompraXML includes a single file.
    ''' </summary>
    Private Sub frmRepositorioNFE_Capturar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tbArquivos.Columns.Add("arquivo", GetType(String))
        tbArquivos.Columns.Add("situacao", GetType(String))
        ' Only files directly in the folder are listed, not subfolders. The extension is
        ' upper-cased first, so .xml and .Xml both match.
        For Each wc_arquivo As String In System.IO.Directory.GetFiles(stDigital.xmlrecebimento)
            If UCase(System.IO.Path.GetExtension(wc_arquivo)) = ".XML" Then
                tbArquivos.Rows.Add(wc_arquivo, "")
            End If
        Next
        GridControl1.DataSource = tbArquivos
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If tbArquivos.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem arquivos XML na pasta " & stDigital.xmlrecebimento & ".")
            Exit Sub
        End If
        Dim wn_capturados As Integer = 0
        ' The Using block disposes the reading form after the loop, even if an exception escapes
        ' it.
        Using frmLeitura As New frmCompraXML
            For Each dr As DataRow In tbArquivos.Rows
                If dr("situacao") = "CAPTURADO" Then Continue For
                If capturar_arquivo(frmLeitura, dr("arquivo")) Then
                    dr("situacao") = "CAPTURADO"
                    wn_capturados += 1
                Else
                    dr("situacao") = "NÃO CAPTURADO"
                End If
            Next
        End Using
        ' The count covers this run only, while the total covers all rows. A first run that stores
        ' 3 of 5 files, followed by a retry that stores 1 more, shows "1 de 5".
        mensagem("Capturar", wn_capturados & " de " & tbArquivos.Rows.Count & " arquivo(s) capturado(s).")
    End Sub

    Function capturar_arquivo(frmLeitura As frmCompraXML, wc_arquivo As String) As Boolean
        Dim ds As DataSet
        Try
            ' A read error marks the file as not captured, and the loop moves on to the next file.
            ds = NFeRotinas.ler_xml_nfe(wc_arquivo)
        Catch ex As Exception
            Return False
        End Try
        ' The same tables frmCompraXML requires, checked without a message per file.
        For Each wc_tabela As String In {"infNFe", "emit", "enderEmit", "prod", "dest", "ICMSTot", "ide"}
            ' The check stops at the first missing table, and the file is not stored.
            If Not frmLeitura.consiste_leitura_xml(ds, wc_tabela) Then Return False
        Next
        Return frmLeitura.capturar_arquivo_readxml(ds)
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
