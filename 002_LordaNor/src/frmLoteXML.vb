' Collects the .xml files of a chosen folder into the arquivos table of DsInventario. It then
' either splits them into one output file per CFe or CFeCanc document, or builds an update script
' from the whole files. The folder link fills the table through listar_arquivos. The generate link
' asks for a target folder and a confirmation, then hands the path to agrupar_e_gravar, which
' walks the table rows in order. The table is the only state the handlers share, so both actions
' work only on files listed before them.
Imports DevExpress.XtraEditors
Imports System.IO
Public Class frmLoteXML
    Private Sub frmLoteXML_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starts each opening of the form with an empty list, since listar_arquivos only appends
        ' rows.
        DsInventario.Tables("arquivos").Rows.Clear()
    End Sub
    ''' <summary>
    ''' Adds the full path of each .xml file directly inside the folder as a new row; subfolders are
    ''' not searched. Rows from an earlier pick are kept, so picking the same folder twice lists its
    ''' files twice. Always returns True; a missing folder throws out of GetFiles to the caller.
    ''' </summary>
    Function listar_arquivos(ByVal wc_nomepasta As String) As Boolean

        Dim m_info As _
             New System.IO.DirectoryInfo(wc_nomepasta)
        Dim m_arquivos() As System.IO.FileInfo
        m_arquivos = m_info.GetFiles("*.xml")
        For Each m_arquivo As FileInfo In m_arquivos
            DsInventario.Tables("arquivos").Rows.Add()
            ' The row just added is the last one, so Count - 1 addresses it.
            With DsInventario.Tables("arquivos").Rows(DsInventario.Tables("arquivos").Rows.Count - 1)
                .Item("nome") = m_arquivo.FullName
            End With
        Next


        Return True
    End Function

    Private Sub navSelecionarPasta_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionarPasta.LinkClicked
        FolderBrowserDialog1.Description = "Selecione uma Pasta para Leitura"
        FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        FolderBrowserDialog1.ShowNewFolderButton = True
        ' Cancelling the dialog leaves the list unchanged.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            listar_arquivos(FolderBrowserDialog1.SelectedPath)
        End If

    End Sub

    Private Sub navGerarArquivo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navGerarArquivo.LinkClicked
        ' With nothing listed there is nothing to split, so the dialogs are skipped.
        If DsInventario.Tables("arquivos").Rows.Count = 0 Then Exit Sub
        Dim wc_destino As String = ""
        FolderBrowserDialog1.Description = "Selecione uma Pasta para Gravação"
        FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        FolderBrowserDialog1.ShowNewFolderButton = True
        Dim wi_qtdearq As Integer = 0
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ' The trailing backslash makes the full destination path end in a separator. Because
            ' of that, the prefix check in agrupar_e_gravar cannot accept a sibling folder whose
            ' name only starts the same way, such as C:\out2 against C:\out\.
            wc_destino = FolderBrowserDialog1.SelectedPath & "\"
            If Rotinas.confirma("Gerar", "Pode gerar os arquivos XML ?") Then
                wi_qtdearq = agrupar_e_gravar(wc_destino)
                ' A zero count means either an error already reported or no document found; in
                ' both cases the form stays open.
                If wi_qtdearq <> 0 Then
                    Rotinas.mensagem("Atenção!", "Total de arquivos gerados: " &
                                     wi_qtdearq & ".")
                    Me.Dispose()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns the number of output files written, or 0 as soon as any input file fails; files
    ''' written before the failure stay on disk. The wait indicator is closed on both exits.
    ''' </summary>
    Function agrupar_e_gravar(ByVal wc_destino As String) As Integer
        Dim wi_qtde As Integer = 0
        Dim i As Integer
        Dim w_conteudo As String
        Dim wc_arquivo As String = ""
        Dim wr_arquivo As StreamReader
        Dim w_linha As String
        Dim w_algumacoisa As Boolean
        Dim w_cancelado As Boolean
        Dim w_chave As String
        Dim w_linha2 As String
        Dim ws_saida As StreamWriter
        Dim w_conteudo2 As String
        rotinas.exibir_aguardando()
        For i = 0 To DsInventario.Tables("arquivos").Rows.Count - 1
            With DsInventario.Tables("arquivos").Rows(i)
                Try
                    wc_arquivo = .Item("nome")
                    wr_arquivo = New System.IO.StreamReader(wc_arquivo)
                    w_conteudo = ""
                    ' Blank lines are dropped and the rest rejoined with CRLF. At end of file
                    ' ReadLine returns Nothing, which also compares equal to "" and so is never
                    ' appended.
                    Do
                        'Leio a primeira linha
                        w_linha = wr_arquivo.ReadLine()
                        w_algumacoisa = True
                        If IsDBNull(w_linha) Then w_algumacoisa = False
                        If w_linha = "" Then w_algumacoisa = False
                        If w_algumacoisa Then w_conteudo = w_conteudo & w_linha & vbCrLf
                    Loop Until w_linha Is Nothing
                    wr_arquivo.Close()
                    If w_conteudo <> "" Then
                        ' Each pass writes one document from w_conteudo and then cuts w_conteudo
                        ' after that document's closing tag. The loop ends when the marker search
                        ' returns empty text.
                        Do
                            w_linha = RotinasTexto.conteudo_linha_entretexto(w_conteudo,
                                                                 "<infCFe Id=", "versao")
                            If w_linha = "" Then Exit Do
                            'Verifico se é cancelamento.
                            w_cancelado = False
                            ' Text containing chCanc= marks the document as a cancellation, and
                            ' the text is cut at that point before the file name is taken from it.
                            If RotinasTexto.verificar_texto_existe_string(w_linha, "chCanc=") Then
                                w_cancelado = True
                                w_linha = RotinasTexto.conteudo_linha_antestexto(w_linha, "chCanc=",
                                                                    True)
                            End If
                            w_linha = Trim(w_linha)
                            ' Drops the first and last characters, for example "AB12" in quotes
                            ' becomes AB12. Text shorter than two characters gives Mid a negative
                            ' length, which throws and ends the run through the Catch.
                            w_linha = Mid(w_linha, 2, Len(w_linha) - 2)
                            Dim wc_pastadestino As String = Path.GetFullPath(wc_destino)
                            w_linha2 = Path.GetFullPath(Path.Combine(wc_pastadestino, w_linha & ".xml"))
                            ' A name that resolves outside the chosen folder, through .. or a
                            ' rooted path, raises an error instead of being written.
                            If Not w_linha2.StartsWith(wc_pastadestino, StringComparison.OrdinalIgnoreCase) Then
                                Throw New IOException("Nome de arquivo inválido: " & w_linha)
                            End If
                            If w_cancelado Then
                                ' The content comes from the whole remaining text, not from the
                                ' part holding the current Id, and is wrapped again in its opening
                                ' and closing tags.
                                w_conteudo2 = RotinasTexto.conteudo_linha_entretexto(w_conteudo, "<CFeCanc>", "</CFeCanc>")
                                w_conteudo2 = "<CFeCanc>" & w_conteudo2 & "</CFeCanc>"
                            Else
                                w_conteudo2 = RotinasTexto.conteudo_linha_entretexto(w_conteudo, "<CFe>", "</CFe>")
                                w_conteudo2 = "<CFe>" & w_conteudo2 & "</CFe>"
                            End If

                            ' An existing file with the same name is overwritten.
                            ws_saida = New System.IO.StreamWriter(w_linha2)
                            ws_saida.Write(w_conteudo2)
                            ws_saida.Close()
                            wi_qtde += 1
                            If w_cancelado Then
                                w_conteudo = RotinasTexto.conteudo_linha_apostexto(w_conteudo, "</CFeCanc>")
                            Else
                                w_conteudo = RotinasTexto.conteudo_linha_apostexto(w_conteudo, "</CFe>")
                            End If

                        Loop
                    End If
                Catch ex As Exception
                    rotinas.fechar_aguardando()
                    rotinas.erro_comum(ex.Message & " - Arquivo: " & wc_arquivo)
                    ' Stops at the first failing file instead of moving on to the next row.
                    Return 0
                End Try
            End With
        Next

        rotinas.fechar_aguardando()
        Return wi_qtde
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Builds one update per non-empty batch file with its whole content. The key is the text after
    ''' "CFe" in the file name, digits only. For example, C:\x\CFe123.xml gives 123. An error here skips
    ''' that file and goes on to the next.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim w_qtde As Integer = 0
        Dim i As Integer
        Dim w_conteudo As String
        Dim wc_arquivo As String = ""
        Dim wr_arquivo As StreamReader
        Dim w_linha As String
        Dim w_algumacoisa As Boolean
        Dim wc_comando As String = ""
        rotinas.exibir_aguardando()
        For i = 0 To DsInventario.Tables("arquivos").Rows.Count - 1
            With DsInventario.Tables("arquivos").Rows(i)
                Try
                    wc_arquivo = .Item("nome")
                    wr_arquivo = New System.IO.StreamReader(wc_arquivo)
                    w_conteudo = ""
                    Do
                        'Leio a primeira linha
                        w_linha = wr_arquivo.ReadLine()
                        w_algumacoisa = True
                        If IsDBNull(w_linha) Then w_algumacoisa = False
                        If w_linha = "" Then w_algumacoisa = False
                        If w_algumacoisa Then w_conteudo = w_conteudo & w_linha & vbCrLf
                    Loop Until w_linha Is Nothing
                    wr_arquivo.Close()
                    If w_conteudo <> "" Then
                        Dim wc_chave As String = Path.GetFileName(wc_arquivo)
                        wc_chave = RotinasTexto.conteudo_linha_apostexto(wc_chave, "CFe")
                        wc_chave = RotinasTexto.conteudo_linha_caracteres_validos_string(wc_chave, "0123456789")
                        ' Single quotes in the content are doubled so the SQL literal stays
                        ' closed, and the key holds digits only. Each statement is followed by a
                        ' go line, which splits the script into separate batches.
                        wc_comando &= "update repositoriosat set xmlsat = '" & Replace(w_conteudo, "'", "''") & "' where sat_chaveacesso = '" & wc_chave & "'"
                        wc_comando &= vbCrLf
                        wc_comando &= " go"
                        wc_comando &= vbCrLf
                    End If
                Catch ex As Exception
                    rotinas.fechar_aguardando()
                    rotinas.erro_comum(ex.Message)
                End Try


            End With
        Next
        rotinas.fechar_aguardando()
        ' The script is only placed in txtcomando; nothing here runs it.
        txtcomando.Text = wc_comando
    End Sub
End Class
