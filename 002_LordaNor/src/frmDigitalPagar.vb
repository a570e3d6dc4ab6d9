''' <summary>
''' Lists the files of one record kept in a shared digital folder, previews the focused one as an
''' image, and lets the user copy new files in or delete them. Load calls definir_pasta, which
''' subclasses may override, to set wc_pasta and wc_prefixo. listar_arquivos then fills the grid
''' with the files whose names start with that prefix and sets stDigital.temfoto. Each add or delete
''' lists the files again before calling registrar_arquivos, so an override reads the updated
''' temfoto. stDigital.so_exibir hides both edit buttons.
''' </summary>
Public Class frmDigitalPagar

    ' Os arquivos ficam na pasta digital com o nome começando pelo prefixo do registro.
    Dim tbArquivos As New DataTable
    Protected wc_pasta As String
    Protected wc_prefixo As String

    Private Sub frmDigitalPagar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        verifica_nomes_pastas_digitais()
        definir_pasta()
        cmdIncluir.Visible = Not stDigital.so_exibir
        cmdExcluir.Visible = Not stDigital.so_exibir
        tbArquivos.Columns.Add("arquivo", GetType(String))
        listar_arquivos()
    End Sub

    ' Payables, staff or credit documents, by stDigital.pagar_ou_funcionario.
    Protected Overridable Sub definir_pasta()
        ' Any pagar_ou_funcionario other than "P" or "F", including an empty one, selects the
        ' credit folder and the "C" prefix built from stCliente.codigo.
        wc_pasta = If(stDigital.pagar_ou_funcionario = "P", stDigital.pasta_docpagar, If(stDigital.pagar_ou_funcionario = "F", stDigital.pasta_funcionarios, stDigital.pasta_crediario))
        wc_prefixo = If(stDigital.pagar_ou_funcionario = "P", "P" & strzeron(stPagarNota.codnota, 10), If(stDigital.pagar_ou_funcionario = "F", "D" & strzeron(stFuncionario.codigo, 10), "C" & strzeron(stCliente.codigo, 10)))
    End Sub

    ' After a file is added or removed: the screens that keep a table of the files record it here.
    Protected Overridable Sub registrar_arquivos()
    End Sub

    Sub listar_arquivos()
        tbArquivos.Rows.Clear()
        ' With no folder, or a folder that does not exist, the grid is emptied, temfoto becomes
        ' False and the preview is cleared.
        If wc_pasta <> "" AndAlso System.IO.Directory.Exists(wc_pasta) Then
            For Each wc_arquivo As String In System.IO.Directory.GetFiles(wc_pasta, wc_prefixo & "*")
                tbArquivos.Rows.Add(System.IO.Path.GetFileName(wc_arquivo))
            Next
        End If
        GridControl1.DataSource = tbArquivos
        stDigital.temfoto = tbArquivos.Rows.Count > 0
        mostrar_arquivo()
    End Sub

    Sub mostrar_arquivo()
        PictureEdit1.Image = Nothing
        If tbArquivos.Rows.Count = 0 Then Exit Sub
        Try
            ' Any file that Image.FromFile cannot read, such as a non-image document, leaves the
            ' preview blank.
            PictureEdit1.Image = System.Drawing.Image.FromFile(System.IO.Path.Combine(wc_pasta, tbArquivos.Rows(wn_linhadev(GridView1)).Item("arquivo")))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        mostrar_arquivo()
    End Sub

    Private Sub cmdIncluir_Click(sender As Object, e As EventArgs) Handles cmdIncluir.Click
        If wc_pasta = "" OrElse Not System.IO.Directory.Exists(wc_pasta) Then
            mensagem("Atenção!", "Pasta digital não configurada.")
            Exit Sub
        End If
        Dim dlg As New OpenFileDialog
        If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim wn_seq As Integer = 1
        Dim wc_destino As String
        ' The first free sequence number is used. If prefix_001.jpg and prefix_002.jpg exist, 001
        ' and 002 are tried and 003 is taken. The extension comes from the chosen file, so
        ' prefix_001.pdf can exist beside prefix_001.jpg.
        Do
            wc_destino = System.IO.Path.Combine(wc_pasta, wc_prefixo & "_" & strzeron(wn_seq, 3) & System.IO.Path.GetExtension(dlg.FileName))
            wn_seq += 1
        Loop While System.IO.File.Exists(wc_destino)
        System.IO.File.Copy(dlg.FileName, wc_destino)
        listar_arquivos()
        ' The files are listed first, so registrar_arquivos records the folder's state after the
        ' copy.
        registrar_arquivos()
    End Sub

    Private Sub cmdExcluir_Click(sender As Object, e As EventArgs) Handles cmdExcluir.Click
        If Not linha_valida(GridView1) Then Exit Sub
        If Not confirma("Excluir", "Pode excluir o arquivo ?") Then Exit Sub
        PictureEdit1.Image = Nothing
        System.IO.File.Delete(System.IO.Path.Combine(wc_pasta, tbArquivos.Rows(wn_linhadev(GridView1)).Item("arquivo")))
        listar_arquivos()
        registrar_arquivos()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
