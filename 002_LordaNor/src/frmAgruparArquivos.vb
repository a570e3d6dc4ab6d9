' Lets the user build a list of .txt files, drop entries from it, and merge every listed file into
' one output file. The arquivos table of DsInventario holds the list: it is emptied when the form
' loads, then filled by listar_arquivos each time a folder is chosen. Rows are deleted
' individually from the grid. The generate link needs at least two rows, asks for a destination
' folder, and hands the path to agrupar_e_gravar, which copies the non-blank lines of each listed
' file in table order.
Imports System.IO

Public Class frmAgruparArquivos

    Private Sub frmAgruparArquivos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DsInventario.arquivos.Rows.Clear()


    End Sub

    ''' <summary>
    ''' Takes only the .txt files directly inside the folder, not its subfolders, and appends one
    ''' row per file holding its full path. Rows are never cleared here, so choosing the same folder
    ''' twice lists its files twice. The function always returns True.
    ''' </summary>
    Function listar_arquivos(wc_nomepasta As String) As Boolean
        Dim folder As New DirectoryInfo(wc_nomepasta)
        Dim lista_txt As FileInfo() = folder.GetFiles("*.txt")
        Dim item_file As FileInfo

        For Each item_file In lista_txt
            DsInventario.arquivos.Rows.Add()
            With DsInventario.arquivos.Rows(DsInventario.arquivos.Rows.Count - 1)
                .item("nome") = item_file.FullName
            End With


        Next
        Return True
    End Function


    Private Sub navSelecionarPasta_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionarPasta.LinkClicked
        With Me.FolderBrowserDialog1
            .Description = "Selecione uma Pasta para Leitura"
            .RootFolder = Environment.SpecialFolder.MyComputer
            .ShowNewFolderButton = True

            If .ShowDialog = DialogResult.OK Then

                listar_arquivos(Me.FolderBrowserDialog1.SelectedPath)
            End If


        End With
    End Sub

    Private Sub navExcluirLista_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluirLista.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' The index from wn_linhadev is used both to name the file in the prompt and to delete
        ' that row.
        If Not confirma("Excluir", "Pode excluir o arquivo " & Me.DsInventario.arquivos.Rows(wn_linhadev(GridView1)).Item("nome") & " da lista ?") Then
            Exit Sub
        End If

        Me.DsInventario.arquivos.Rows(wn_linhadev(GridView1)).Delete()
        ' AcceptChanges removes the Deleted row from Rows. Without it, the count check and the
        ' merge loop would still see the row, and reading its Item would throw.
        Me.DsInventario.arquivos.AcceptChanges()
    End Sub

    Private Sub navGerarArquivo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navGerarArquivo.LinkClicked
        If Me.DsInventario.arquivos.Rows.Count < 2 Then
            mensagem("Atenção!", "Você deve selecionar pelo menos 2 arquivos para agrupar.")
            Exit Sub
        End If

        ' For example, if siglaloja is ABC, the output is AGRUPADO_ABC.txt in the chosen folder.
        Dim wc_nome As String = "AGRUPADO_" & stLoja.siglaloja & ".txt"
        With Me.FolderBrowserDialog1
            .Description = "Selecione uma Pasta para Gravação"
            .RootFolder = Environment.SpecialFolder.MyComputer
            .ShowNewFolderButton = True
            Dim wn_l As Integer = 0
            If .ShowDialog = DialogResult.OK Then
                wc_nome = .SelectedPath & "\" & wc_nome


                If Not confirma("Gerar", "Pode gerar o arquivo " & wc_nome & " ?") Then
                    Exit Sub
                End If


                wn_l = agrupar_e_gravar(wc_nome)
                ' A result of 0 covers both a failure and a merge that found no non-blank lines,
                ' so no success message appears in either case.
                If wn_l <> 0 Then mensagem("Atenção!", "Arquivos agrupados com sucesso. Total de linhas: " & wn_l & ".")

            End If


        End With

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Function agrupar_e_gravar(wc_nome As String) As Integer
        Dim wn_li As Integer = 0

        Dim w As StreamWriter
        Try
            ' Creates the file or overwrites an existing one at that path.
            w = New StreamWriter(wc_nome)
        Catch ex As Exception
            erro_comum(ex.Message)
            ' False converts to 0 because the function returns Integer.
            Return False
        End Try
        Dim wr As StreamReader
        Dim wc_nomearquivo As String
        Dim wc_l As String
        Dim wl_isdbnull As Boolean
        For wn_i As Integer = 0 To Me.DsInventario.arquivos.Rows.Count - 1
            With Me.DsInventario.arquivos(wn_i)
                Try
                    wc_nomearquivo = .item("nome")
                    wr = New StreamReader(wc_nomearquivo)
                    Do
                        wc_l = wr.ReadLine()
                        wl_isdbnull = True
                        If IsDBNull(wc_l) Then wl_isdbnull = False
                        ' In VB, Nothing compares equal to "", so blank lines and the end-of-file
                        ' Nothing are both skipped before the loop exits. For example, files with
                        ' 3 and 2 non-blank lines give a total of 5.
                        If wc_l = "" Then wl_isdbnull = False

                        If wl_isdbnull Then
                            wn_li += 1
                            w.Write(wc_l & vbNewLine)
                        End If

                    Loop Until wc_l Is Nothing
                    wr.Close()
                Catch ex As Exception
                    ' If a file cannot be read, the lines already written stay in the closed
                    ' output file and 0 is returned.
                    erro_comum(ex.Message)
                    w.Close()
                    Return False
                End Try

            End With
        Next
        w.Close()

        Return wn_li
    End Function
End Class
