' Shows the XML text taken from frmNFE_Emitir.wc_tagenvio in an editable memo. The button writes
' the memo's current contents to nfeExibir.xml in an XML folder under the working directory, then
' opens that file through Process.Start.
Imports System.IO

Public Class frmTesteXML

    Private Sub frmTesteXML_Load(sender As Object, e As EventArgs) Handles Me.Load
        MemoEdit1.Text = frmNFE_Emitir.wc_tagenvio
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim wc_destino As String = ""
        ' CurDir is read at click time, so the folder follows the current working directory. The
        ' folder is not created here: if it is missing, the StreamWriter throws, the function
        ' returns False and nothing is opened.
        wc_destino = CurDir() & "\XML\"
        If agrupar_e_gravar(wc_destino) Then
            Try
                ' Abre o documento que acabou de ser criado 
                Process.Start(wc_destino & "nfeExibir.xml")
            Catch ex As Exception
                erro_comum(ex.Message)
            End Try
        End If
    End Sub

    Public Function agrupar_e_gravar(wc_destino As String) As Boolean
        Dim strArquivoDestino As String
        Dim strtextoagrupar As String
        Dim writer As StreamWriter
        Try
            strArquivoDestino = wc_destino & "nfeExibir.xml"

            ' Pega o conteudo 
            strtextoagrupar = MemoEdit1.Text
            ' Empty text writes nothing and returns False, so the caller opens no file.
            If strtextoagrupar = "" Then
                Return False
            Else
                writer = New StreamWriter(strArquivoDestino)
                writer.Write(strtextoagrupar)
                writer.Close()
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function
End Class
