' Prepares the loaded tbSAT rows of issued fiscal coupons for display and exports or replaces the
' XML kept in their xmlsat column. acerto_de_campos runs over every row, calling
' verifica_se_cupom_tem_valor so that a coupon value is counted once per access key, and turns
' type codes into status text. The export and view buttons check the wl_baixarxml flag and the
' focused grid row, then pass a folder to agrupar_e_gravar, which builds each file name from the
' XML and writes the file. The replace button reads an XML file, sends an update to the server by
' one of two service paths, and only after a confirmed success copies the new text into tbSAT.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports System.IO
Imports System.Linq
Imports System.Data
Partial Public Class frmSatEmitido
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Changes tbSAT in place and always returns True. Each row is first deduplicated by access
    ''' key, then given a status, and for type "C" has its amounts negated so that cancellations
    ''' subtract in totals.
    ''' </summary>
    Public Function acerto_de_campos() As Boolean
        Dim wd As DataRow
        For i1 = 0 To tbSAT.Rows.Count - 1
            wd = tbSAT.Rows(i1)
            ' Rescans the whole table for every row, so each key is handled once per occurrence.
            ' With three rows sharing one key, the first row in table order keeps valorcupomsat
            ' and the other two get 0 on the first pass; later passes change nothing.
            Call verifica_se_cupom_tem_valor(wd("sat_chaveacesso"))
            Select Case wd("tipo")
                Case "C"
                    ' Runs after the dedupe call, so a duplicate cancelled row is still 0 after
                    ' negation. A value of 50 on the first cancelled row becomes -50.
                    wd("valortotal") = wd("valortotal") * (-1)
                    wd("valorcupomsat") = wd("valorcupomsat") * (-1)
                    wd("status") = "CANCELADO"
                Case "A"
                    wd("status") = "AUTORIZADO"
                Case "I"
                    wd("status") = "INUTILIZADO"
                Case "S"
                    wd("status") = "CANCELADO POR SUBSTITUIÇÃO"
                Case "Y"
                    wd("status") = "TESTE ADM"
                Case "X"
                    wd("status") = "CANCELADO ADM"
            End Select
            ' Rows with sale code 0 are flagged here so the grid shows that no sale is linked.
            If wd("codigovenda") = 0 Then
                wd("obsvenda") = "SEM VENDA RELACIONADA"
            End If
            wd = Nothing
        Next i1
        Return True
    End Function

    ''' <summary>
    ''' Leaves valorcupomsat on the first row in table order that matches wc_chaveacesso and sets it
    ''' to 0 on every later match; always returns True.
    ''' </summary>
    Public Function verifica_se_cupom_tem_valor(ByVal wc_chaveacesso As String) As Boolean
        Dim wd As DataRow
        Dim wn_existe As Integer = 0
        For i1 = 0 To tbSAT.Rows.Count - 1
            wd = tbSAT.Rows(i1)
            If wc_chaveacesso = wd("sat_chaveacesso") Then
                If wn_existe <> 0 Then
                    wd("valorcupomsat") = 0
                Else
                    wn_existe += 1
                End If
            End If
            wd = Nothing
        Next i1
        Return True
    End Function

    ''' <summary>
    ''' Writes the xmlsat text of tbSAT rows to files under wc_destino, which must already end in a
    ''' separator because names are appended to it directly. It returns how many files were written,
    ''' or 0 if any row raises an exception; files written before that error stay on disk.
    ''' </summary>
    Public Function agrupar_e_gravar(ByVal wc_destino As String, ByVal wl_todos As Boolean, ByVal wc_nomefixo As String) As Integer

        Dim xp As Integer
        Dim cp As Integer
        Dim wn_contxml As Integer = 0
        Dim wc_cxmlemiti As String
        Dim wc_grava As String
        Dim wc_nome As String
        Dim sw As StreamWriter

        Dim wn_linhainicio As Integer = 0
        Dim wn_linhafim As Integer = tbSAT.Rows.Count - 1

        ' With wl_todos False the loop covers one index, the one wn_linhadev gives for the focused
        ' grid row.
        If wl_todos = False Then
            wn_linhainicio = Rotinas.wn_linhadev(GridView1)
            wn_linhafim = Rotinas.wn_linhadev(GridView1)
        End If

        exibir_aguardando()

        For xp = wn_linhainicio To wn_linhafim
            Dim dRow As DataRow = tbSAT.Rows(xp)
            Try
                If IsDBNull(dRow("xmlsat")) = True Then
                    wc_cxmlemiti = ""
                Else
                    wc_cxmlemiti = Trim(dRow("xmlsat"))
                End If

                ' Rows with no stored XML are skipped and are not counted.
                If wc_cxmlemiti <> "" Then

                    ' The presence of cnpjemissor chooses the naming scheme: the chNFe tag for
                    ' these rows, the Id attribute of infCFe for the others.
                    If IsDBNull(dRow("cnpjemissor")) = False Then
                        wc_nome = conteudo_linha_entretexto(wc_cxmlemiti, "<chNFe>", "</chNFe>")
                        If wc_nome = "" Then
                            wc_nome = Trim(dRow("sat_chaveacesso"))
                        End If

                        ' Cancellations get a prefix so their file does not overwrite the file of
                        ' the authorised document with the same key. For type "I", the nProt tag
                        ' is tried only when both the chNFe tag and sat_chaveacesso were empty.
                        If dRow("tipo") = "C" Then
                            wc_nome = "Cancelamento_" & wc_nome
                        Else
                            If dRow("tipo") = "I" Then
                                If wc_nome = "" Then
                                    wc_nome = conteudo_linha_entretexto(wc_cxmlemiti, "<nProt>", "</nProt>")
                                End If

                            End If
                        End If
                        wc_nome = Trim(wc_nome)
                        wc_nome = "NFCe" & wc_nome
                        wc_nome = wc_destino & wc_nome & ".xml"
                        wc_nome = Trim(wc_nome)
                    Else
                        ' For cancellations the Id is searched up to chCanc=, then up to versao,
                        ' then between chCanc= and Id=, the first non-empty result winning.
                        If dRow("tipo") = "C" Then
                            wc_nome = conteudo_linha_entretexto(wc_cxmlemiti, "<infCFe Id=", "chCanc=")
                            If wc_nome = "" Then
                                wc_nome = conteudo_linha_entretexto(wc_cxmlemiti, "Id=", "versao")
                            End If
                            If wc_nome = "" Then
                                wc_nome = conteudo_linha_entretexto(wc_cxmlemiti, "chCanc=", "Id=")
                            End If
                        Else
                            wc_nome = conteudo_linha_entretexto(wc_cxmlemiti, "<infCFe Id=", "versao")
                            If wc_nome = "" Then
                                wc_nome = conteudo_linha_entretexto(wc_cxmlemiti, "Id=", "versao")
                            End If
                        End If
                        wc_nome = Trim(wc_nome)
                        wc_nome = bloco_da_linha(wc_nome, 1)
                        ' Drops the first and last characters of the first block, such as the
                        ' quotes around an attribute value: "CFe123" gives CFe123. A result
                        ' shorter than two characters gives Mid a negative length, which throws
                        ' and ends the whole run through the Catch with 0.
                        wc_nome = Mid(wc_nome, 2, Len(wc_nome) - 2)
                        wc_nome = wc_destino & wc_nome & ".xml"
                        wc_nome = Trim(wc_nome)

                    End If

                    wc_grava = wc_cxmlemiti

                    ' A fixed name sends every row to the same path, so with wl_todos True each
                    ' file replaces the one before; only the single-row view call passes one.
                    If wc_nomefixo <> "" Then
                        wc_nome = wc_destino & wc_nomefixo & ".xml"
                    End If

                    ' StreamWriter creates or overwrites the file with UTF-8 encoding and throws
                    ' if the folder does not exist.
                    sw = New System.IO.StreamWriter(wc_nome)

                    sw.Write(wc_grava)
                    sw.Close()
                    wn_contxml += 1
                End If

            Catch ex As Exception
                ' The waiting indicator is closed before the error message so it does not stay
                ' open over the error box.
                fechar_aguardando()
                erro_comum(ex.Message)
                wn_contxml = 0
                Return 0
            End Try
            dRow = Nothing
        Next xp

        fechar_aguardando()

        Return wn_contxml
    End Function


    ''' <summary>
    ''' Opens the sale detail dialog for the focused row only when a linked sale exists. Rows of
    ''' type I, S, Y or X, or rows whose cod_venda column is 0, get a warning instead.
    ''' </summary>
    Private Sub cmdDetalhes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDetalhes.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim wd As DataRow

        wd = tbSAT.Rows(wn_linhadev(GridView1))

        If wd("tipo") = "I" Or wd("tipo") = "S" Or wd("tipo") = "Y" Or wd("tipo") = "X" Then
            mensagem("Atenção!", "Não existe venda relacionada a esta operação.")
            Exit Sub
        End If

        If wd("cod_venda") = 0 Then
            mensagem("Atenção!", "Não existe venda relacionada a esta operação.")
            Exit Sub
        End If
        wd = Nothing

        ' The detail form gets no row from this handler.
        frmSatEmitidoDetalhe.ShowDialog()


    End Sub


    ''' <summary>
    ''' Prints the grid as it is currently laid out, under the title "NFC-e Emitidas".
    ''' </summary>
    Private Sub cmdImprimirLista_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirLista.ItemClick
        Call ImpressaoDev.botao_imprimir(GridControl1, GridView1, "NFC-e Emitidas", True)
    End Sub

    Private Sub cmdSelecionado_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSelecionado.ItemClick
        Dim wc_cxmlemiti As String
        Dim wc_pasta As String
        Dim wn_gerados As Integer

        ' All three XML buttons refuse to run until the form's wl_baixarxml option is set.
        If wl_baixarxml = False Then
            mensagem("Atenção!", "Você deve selecionar a opção para baixar Arquivos XML.")
            Exit Sub
        End If

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim dRow As DataRow = tbSAT.Rows(wn_linhadev(GridView1))
        If IsDBNull(dRow("xmlsat")) = True Then
            wc_cxmlemiti = ""
        Else
            wc_cxmlemiti = Trim(dRow("xmlsat"))
        End If

        dRow = Nothing

        ' An empty XML is treated as expired and stops here, before any folder dialog opens.
        If wc_cxmlemiti = "" Then
            mensagem("Atenção!", "Este XML não está mais disponível. Apenas arquivos dos últimos 3 meses estão disponíveis para download.")
            Exit Sub
        End If

        wc_pasta = ""
        FolderBrowserDialog1.Description = "Selecione uma Pasta para Gravação"
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
        FolderBrowserDialog1.ShowNewFolderButton = True
        wn_gerados = 0
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The trailing backslash is needed because agrupar_e_gravar joins the folder and file
            ' name without a separator.
            wc_pasta = FolderBrowserDialog1.SelectedPath & "\"
            If confirma("Gerar", "Pode gerar o arquivo XML ?") = True Then
                wn_gerados = agrupar_e_gravar(wc_pasta, False, "")
                ' A result of 0 covers both a failed write and a row with no XML; either way no
                ' success message is shown.
                If wn_gerados <> 0 Then
                    mensagem("Atenção!", "Arquivo gerado com sucesso.")
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Exports every row of tbSAT to a chosen folder. The focused-row check still applies, so an
    ''' empty grid stops the export.
    ''' </summary>
    Private Sub cmdTodos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTodos.ItemClick
        Dim wc_pasta As String
        Dim wn_gerados As Integer

        If wl_baixarxml = False Then
            mensagem("Atenção!", "Você deve selecionar a opção para baixar Arquivos XML.")
            Exit Sub
        End If

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If tbSAT.Rows.Count = 0 Then
            Exit Sub
        End If

        wc_pasta = ""
        FolderBrowserDialog1.Description = "Selecione uma Pasta para Gravação"
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
        FolderBrowserDialog1.ShowNewFolderButton = True
        wn_gerados = 0
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            wc_pasta = FolderBrowserDialog1.SelectedPath & "\"
            If confirma("Gerar", "Pode gerar os arquivos XML ?") = True Then
                wn_gerados = agrupar_e_gravar(wc_pasta, True, "")
                If wn_gerados <> 0 Then
                    mensagem("Atenção!", "Total de arquivos gerados: " & wn_gerados & ".")
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Writes the focused row's XML to XML\nfeExibirNFCe.xml under the current directory and opens
    ''' it with the program Windows associates with .xml files. Each view overwrites that same file.
    ''' </summary>
    Private Sub cmdVerXML_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerXML.ItemClick
        Dim wc_cxmlemiti As String
        Dim wc_pasta As String
        Dim wn_gerados As Integer

        If wl_baixarxml = False Then
            mensagem("Atenção!", "Você deve selecionar a opção para baixar Arquivos XML.")
            Exit Sub
        End If

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim dRow As DataRow = tbSAT.Rows(wn_linhadev(GridView1))
        If IsDBNull(dRow("xmlsat")) = True Then
            wc_cxmlemiti = ""
        Else
            wc_cxmlemiti = Trim(dRow("xmlsat"))
        End If

        dRow = Nothing

        If wc_cxmlemiti = "" Then
            mensagem("Atenção!", "Este XML não está mais disponível. Apenas arquivos dos últimos 3 meses estão disponíveis para download.")
            Exit Sub
        End If

        wc_pasta = ""
        ' CurDir depends on the process working directory, and the XML subfolder must already
        ' exist for the write to succeed.
        wc_pasta = CurDir() & "\XML\"

        wn_gerados = agrupar_e_gravar(wc_pasta, False, "nfeExibirNFCe")

        If wn_gerados <> 0 Then

            Try
                System.Diagnostics.Process.Start(wc_pasta & "nfeExibirNFCe" & ".xml")
            Catch ex As Exception
                erro_comum(ex.Message)
            End Try


        End If

    End Sub

    ''' <summary>
    ''' Grid layouts are saved and deleted under this form's name as the key.
    ''' </summary>
    Private Sub cmdSalvaL_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaL.ItemClick
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmExcluirL_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmExcluirL.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    ''' <summary>
    ''' Disposing the form closes it.
    ''' </summary>
    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Replaces the stored XML of the focused row with the contents of a chosen file, on the server
    ''' first and then in tbSAT.
    ''' </summary>
    Private Sub cmdTrocaXML_Velmerex_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTrocaXML_Velmerex.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        OpenFileDialog1.InitialDirectory = "C:"
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.FileName = "*.XML"
        OpenFileDialog1.RestoreDirectory = True
        ' The dialog result is ignored. On cancel, FileName keeps the preset "*.XML", which the
        ' check below treats as no choice.
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName.ToString = "" Then Exit Sub

        Dim wc_nomearquivo As String = ""
        Dim wc_extensao As String = ""

        wc_nomearquivo = OpenFileDialog1.FileName

        If wc_nomearquivo = "*.XML" Then
            Exit Sub
        End If

        ' GetExtension returns ".xml" with the dot; Mid from 2 removes the dot and UCase makes the
        ' test case-insensitive, so "a.Xml" passes.
        wc_extensao = Path.GetExtension(OpenFileDialog1.FileName)

        wc_extensao = Trim(wc_extensao)
        wc_extensao = Mid(wc_extensao, 2)
        wc_extensao = UCase(wc_extensao)

        If wc_extensao <> "XML" Then
            mensagem("Atenção!", "Tipo de Arquivo inválido.")
            Exit Sub
        End If

        Dim wc_xml As String = ""

        wc_xml = LerArquivoXML(wc_nomearquivo)

        ' An empty result means LerArquivoXML has already shown its own message.
        If wc_xml = "" Then
            Exit Sub
        End If

        If confirma("Alterar", "Deseja alterar o XML ?") = False Then
            Exit Sub
        End If

        Dim tbtabelas_wora As New DataTable("tabelas")
        Dim tbcampos_wora As New DataTable("campos")

        ' Builds the update description: one update on repositoriosatxml where cod_cabec equals
        ' the row's codigo, setting only the xmlsat column to the new text.
        tabelas_IUD_criar(tbtabelas_wora, tbcampos_wora)

        Dim wn_codigonf As Integer = tbSAT.Rows(wn_linhadev(GridView1))("codigo")

        Call tabelas_IUD_inserirtabela(tbtabelas_wora, "update", "repositoriosatxml", "cod_cabec", wn_codigonf)
        Call tabelas_IUD_inserircampo(tbcampos_wora, "repositoriosatxml", "xmlsat", "String", 0, Today, wc_xml, 0, False)


        Dim wl_2 As Boolean = True
        Dim retorno_tb As New DataTable

        ' Access type "D" calls the local service object; any other value goes through the web
        ' service client from criar_obj_web. Both paths send the same tables and set wl_2 to False
        ' on an exception.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                retorno_tb = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tbtabelas_wora, tbcampos_wora, "", "", 0)
            Catch ex As Exception
                wl_2 = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()
                Dim Ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Ws = criar_obj_web(0)
                retorno_tb = Ws.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tbtabelas_wora, tbcampos_wora, "", "", 0)
            Catch ex As Exception
                wl_2 = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_2 = False Then
            erro_comum("Falha ao conectar.")
            Exit Sub
        End If

        ' The first row's vf column reports whether the server saved the change.
        If retorno_tb.Rows(0)("vf") = False Then
            erro_comum("Falha ao gravar XML.")
            Exit Sub
        End If

        ' The local row changes only after the server confirms the save. AcceptChanges then marks
        ' the table unchanged, so the edit is not seen as pending.
        tbSAT.Rows(wn_linhadev(GridView1))("xmlsat") = wc_xml

        tbSAT.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Returns the file text read as UTF-8, or "" after a message when the file is missing or
    ''' cannot be read, so callers only need to test for "".
    ''' </summary>
    Public Function LerArquivoXML(ByVal caminhoArquivo As String) As String
        Dim conteudo As String
        conteudo = ""
        Try

            If System.IO.File.Exists(caminhoArquivo) = False Then
                mensagem("Atenção!", "Arquivo não encontrado.")
                Return ""
            Else
                conteudo = System.IO.File.ReadAllText(caminhoArquivo, System.Text.Encoding.UTF8)
            End If

        Catch ex As Exception
            mensagem("Atenção!", "Erro ao ler arquivo.")
            Return ""
        End Try
        Return conteudo
    End Function

End Class
