' Gathers CFe*.xml files from a chosen folder and writes a copy of each to a second chosen folder
' under a new name. Picking a read folder calls listar_arquivos, which appends each full path to
' the arquivos table of DsInventario. Generating runs agrupar_e_gravar over that table. It reads
' each file without its empty lines and builds the output name from the text that
' conteudo_linha_entretexto extracts between "<infCFe Id=" and "versao". The table is cleared only
' on load, so rows from several picks pile up.
Imports System.IO

Public Class frmContingenciaXML

    Private Sub frmContingenciaXML_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DsInventario.arquivos.Rows.Clear()
    End Sub

    Public Function listar_arquivos(ByVal wc_nomepasta As String) As Boolean

        Dim Dir As DirectoryInfo = New DirectoryInfo(wc_nomepasta)
        ' Only the top level of the folder is searched, and only names starting with CFe and
        ' ending in .xml.
        Dim Files As FileInfo() = Dir.GetFiles("CFe*.xml")
        For Each Archivo As FileInfo In Files

            DsInventario.arquivos.Rows.Add()
            ' The row just added is the last one, so it is fetched by index to fill its nome
            ' column.
            Dim reg As DataRow = DsInventario.arquivos.Rows(DsInventario.arquivos.Rows.Count - 1)
            reg("nome") = Archivo.FullName
            reg = Nothing
        Next
        Return True
    End Function

    Private Sub navSelecionarPasta_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionarPasta.LinkClicked
        FolderBrowserDialog1.Description = "Selecione uma Pasta para Leitura"
        FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        FolderBrowserDialog1.ShowNewFolderButton = True
        If FolderBrowserDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' Rows are appended, not replaced. Picking the same folder twice lists each file
            ' twice, and the second write overwrites the first output.
            listar_arquivos(FolderBrowserDialog1.SelectedPath)
        End If
    End Sub

    Private Sub navGerarArquivo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navGerarArquivo.LinkClicked
        Dim wc_local As String = ""
        Dim wi_contador As Integer = 0
        ' With nothing listed, no destination dialog is shown.
        If DsInventario.arquivos.Rows.Count = 0 Then Exit Sub

        FolderBrowserDialog1.Description = "Selecione uma Pasta para Gravação"
        FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        FolderBrowserDialog1.ShowNewFolderButton = True
        If FolderBrowserDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' The trailing backslash is needed because agrupar_e_gravar joins the destination and
            ' file name with no separator.
            wc_local = FolderBrowserDialog1.SelectedPath & "\"

            If confirma("Gerar", "Pode gerar os arquivos XML ?") Then

                wi_contador = agrupar_e_gravar(wc_local)

                ' Zero means either nothing was written or a file failed. In both cases the form
                ' stays open.
                If wi_contador <> 0 Then
                    mensagem("Atenção!", "Total de arquivos gerados: " & wi_contador & ".")
                    Me.Dispose()
                End If

            End If
        End If
    End Sub

    Public Function agrupar_e_gravar(ByVal wc_destino As String) As Integer
        Dim wi_indice As Integer = 0
        Dim wi_contador As Integer = 0
        Dim wc_conteudo As String = ""
        Dim wc_cupom As String = ""
        Dim Rarquivo As StreamReader
        Dim Warquivo As StreamWriter
        Dim wc_arquivo As String = ""
        Dim wc_linha As String

        exibir_aguardando()

        For wi_indice = 0 To DsInventario.arquivos.Rows.Count - 1
            Dim reg As dsInventario.arquivosRow = DsInventario.arquivos(wi_indice)

            ' Reset for each file so one document's text never carries into the next.
            wc_cupom = ""
            Try
                wc_arquivo = reg("nome")
                Rarquivo = New System.IO.StreamReader(wc_arquivo)
                Using Rarquivo
                    Do
                        wc_linha = Rarquivo.ReadLine
                        Dim wb_adicionar_linha = True
                        If IsDBNull(wc_linha) Then wb_adicionar_linha = False
                        ' In VB a Nothing string equals "", so the end-of-stream Nothing is never
                        ' appended, and blank lines are dropped too.
                        If wc_linha = "" Then wb_adicionar_linha = False
                        If wb_adicionar_linha Then wc_cupom = wc_cupom & wc_linha & vbCrLf
                    Loop Until wc_linha Is Nothing
                    Rarquivo.Close()
                End Using

                If wc_cupom <> "" Then
                    wc_cupom = Trim(wc_cupom)
                    wc_conteudo = conteudo_linha_entretexto(wc_cupom, "<infCFe Id=", "versao")
                    Dim wb_exclusao As Boolean = False
                    ' A document that starts with <CFeCanc> is treated as a cancellation and gets
                    ' the ADC prefix instead of AD.
                    If Mid(wc_cupom, 1, 9) = "<CFeCanc>" Then
                        wb_exclusao = True
                        wc_conteudo = bloco_da_linha(wc_conteudo, 1)
                    End If

                    wc_conteudo = Trim(wc_conteudo)
                    ' This drops the first and last characters. For example, a trimmed value of
                    ' "CFe123" in quotes becomes CFe123, then AD123, and the file is written as
                    ' destination & "AD123.xml".
                    wc_conteudo = Mid(wc_conteudo, 2, Len(wc_conteudo) - 2)
                    If wb_exclusao Then
                        ' Replace changes every occurrence of CFe in the name, not only the
                        ' prefix.
                        wc_conteudo = wc_conteudo.Replace("CFe", "ADC")
                    Else
                        wc_conteudo = wc_conteudo.Replace("CFe", "AD")
                    End If
                    wc_conteudo = wc_destino & wc_conteudo & ".xml"
                    Warquivo = New System.IO.StreamWriter(wc_conteudo)
                    Using Warquivo
                        Warquivo.Write(wc_cupom)
                        Warquivo.Close()
                    End Using
                    wi_contador = wi_contador + 1
                End If

            Catch ex As Exception
                ' The return skips the close at the end, so the waiting display is closed here.
                ' Files already written stay on disk.
                fechar_aguardando()
                erro_comum(ex.Message & " - Arquivo: " & wc_arquivo)
                Return 0
            End Try

            reg = Nothing
        Next

        fechar_aguardando()
        Return wi_contador
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
