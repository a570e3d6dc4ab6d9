' Loads two code lists, tables "lordanor" and "proprio", from either an in-process service or a
' SOAP client, binds them to grids, and writes them to a text file. Generating depends on an
' earlier load, since only the load handler fills dsCodigos. The public fields wn_codigos and
' wn_campos are reset before frmArquivoCodigosOpcoes is shown and read by gravar_arquivo
' afterward, so their values when the dialog closes decide what is written.
Imports System.IO
Imports LordaNor.webLordaNorRetaguarda

Public Class frmArquivoCodigos
    Dim dsCodigos As New DataSet
    Public wn_codigos As Integer
    Public wn_campos As Integer
    Private Sub frmArquivoCodigos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DsProduto.codigoslordanor.Rows.Clear()
        DsProduto.codigosproprios.Rows.Clear()

    End Sub
    Private Sub navCarregar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCarregar.LinkClicked

        If Not Rotinas.confirma("Carregar", "Deseja carregar produtos ?") Then Exit Sub
        ' If the service call throws, dsCodigos keeps zero tables, and the generate handler then
        ' exits at its first check.
        dsCodigos.Tables.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly. Any other type goes through the SOAP
            ' client returned by Rotinas.criar_obj_web(0), which replaces the instance created
            ' just before it.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsCodigos = WebServiceLocal.frmInventario_ArquivoCodigos(VariaveisPublicas.wn_wregcliente)
            Else
                Dim ws As New ServiceNVRetaguardaSoapClient
                ws = Rotinas.criar_obj_web(0)
                dsCodigos = ws.frmInventario_ArquivoCodigos(VariaveisPublicas.wn_wregcliente)
            End If
            Rotinas.fechar_aguardando()
            If dsCodigos.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            CodigoslordanorBindingSource.DataSource = dsCodigos.Tables("lordanor")
            CodigospropriosBindingSource.DataSource = dsCodigos.Tables("proprio")

        Catch ex As Exception
            ' The wait indicator must be closed here too, because a throwing call skips the close
            ' after the service call.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub navGerarArquivo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navGerarArquivo.LinkClicked
        If dsCodigos.Tables.Count = 0 Then Exit Sub
        ' Both lists must be loaded as tables named "lordanor" and "proprio", since And evaluates
        ' both sides. It exits only when both are empty.
        If dsCodigos.Tables("lordanor").Rows.Count = 0 And dsCodigos.Tables("proprio").Rows.Count = 0 Then Exit Sub
        ' These defaults mean both lists, codes only.
        wn_codigos = 0
        wn_campos = 1
        ' Reset so a True left from an earlier dialog cannot let generation proceed after a
        ' cancel.
        VariaveisPublicas.wl_confirma = False
        frmArquivoCodigosOpcoes.ShowDialog()
        If Not VariaveisPublicas.wl_confirma Then Exit Sub
        FolderBrowserDialog1.Description = "Selecione uma Pasta"
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
        FolderBrowserDialog1.ShowNewFolderButton = True
        If FolderBrowserDialog1.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub

        If Not Rotinas.confirma("Gerar", "Pode gerar arquivo de codigos ?") Then Exit Sub
        ' Two files generated on the same day get the same name, and StreamWriter(path) overwrites
        ' the existing file.
        Dim wc_arquivo As String = "CODIGOS_" + Rotinas.data_ddmmaaaa(Today) + ".txt"
        wc_arquivo = FolderBrowserDialog1.SelectedPath + "\" + wc_arquivo
        ' gravar_arquivo returns -1 on success and 0 on failure, so any nonzero result means the
        ' file was written.
        If gravar_arquivo(wc_arquivo) <> 0 Then
            Rotinas.mensagem("Atenção!", "Arquivo " + wc_arquivo + " gerado com sucesso.")
        End If
    End Sub
    Function gravar_arquivo(wc_nome As String) As Integer
        Dim fm As New StreamWriter(wc_nome)
        Dim linha As Integer

        Try
            Rotinas.exibir_aguardando()
            ' wn_codigos 0 writes both lists, 1 only "lordanor", 2 only "proprio". wn_campos 1
            ' writes codes only, otherwise "codigo;descricao".
            If wn_codigos = 0 Or wn_codigos = 1 Then
                For linha = 0 To dsCodigos.Tables("lordanor").Rows.Count - 1
                    Dim row As DataRow = dsCodigos.Tables("lordanor").Rows(linha)
                    If wn_campos = 1 Then
                        ' vbNewLine ends each code with a carriage return and line feed, so the
                        ' file has one code per line.
                        fm.Write(row.Item("codigo") & vbNewLine)
                    Else
                        fm.Write(row.Item("codigo") & ";" & row.Item("descricao") & vbNewLine)
                    End If
                    row = Nothing
                Next
            End If
            If wn_codigos = 0 Or wn_codigos = 2 Then
                For linha = 0 To dsCodigos.Tables("proprio").Rows.Count - 1
                    Dim row As DataRow = dsCodigos.Tables("proprio").Rows(linha)
                    If wn_campos = 1 Then
                        fm.Write(row.Item("codigo") & vbNewLine)
                    Else
                        fm.Write(row.Item("codigo") & ";" & row.Item("descricao") & vbNewLine)
                    End If
                    row = Nothing
                Next
            End If

            fm.Close()
            Rotinas.fechar_aguardando()
            ' -1 matches True in VB, which the caller treats as success.
            gravar_arquivo = -1

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(Err.Description)
            gravar_arquivo = 0
        End Try

    End Function
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form, and the loaded dsCodigos is discarded with it.
        Me.Dispose()
    End Sub
End Class
