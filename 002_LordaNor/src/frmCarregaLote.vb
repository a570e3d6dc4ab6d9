' Loads a text file of scanned product codes and quantities into the leitura table of
' frmInventario's dataset as a named batch, then resolves each code to product details. Parsing
' follows row 0 of the inventario_config table, which is loaded when the form opens and saved back
' when the user confirms. That row selects fixed-width columns, a configured separator, or a free
' form of a code with an optional quantity before a colon. Confirming runs validation and save,
' file reading, product lookup and, if the lookup fails, removal of the batch, in that order. The
' lookup goes through a SOAP service or, when wc_tipoacesso is "D", straight to SQL Server, where
' wn_sistema_anterior decides how each code is reshaped and which product column it is matched
' against.
Imports System.IO
Imports System.Data.SqlClient

Public Class frmCarregaLote
    ''' <summary>
    ''' Parsing configuration; only its row 0 is read anywhere here. Its tipo_leitura picks the
    ''' parser, and its position, length and separator fields drive it. It is also the data source
    ''' of inventario_configBindingSource1, so values edited on the form end up in this row.
    ''' </summary>
    Dim tbInventario_config As New DataTable
    ''' <summary>
    ''' Count of leitura rows before this load added any, so it is the index of the first row this
    ''' load adds. importar_produtos and deletar_lote both start from it, which keeps them from
    ''' touching rows of earlier loads.
    ''' </summary>
    Dim wn_linhainicio As Integer
    Dim wc_nomearquivo As String
    ''' <summary>
    ''' File name without its folder, taken from SafeFileName and written to the arquivo column of
    ''' each row read from the file.
    ''' </summary>
    Dim wc_nomearquivoresumido As String
    Dim wn_tabelaenvio As Integer
    Private Sub frmCarregaLote_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' If the configuration cannot be loaded, the form is disposed at once, so no later method
        ' runs against a tbInventario_config that has no row 0.
        If carrega_dataset() = False Then Me.Dispose()
    End Sub
    ''' <summary>
    ''' Fetches the configuration from the local service or the SOAP client depending on
    ''' wc_tipoacesso, binds it, sets a default batch name and shows the tab page that fits its
    ''' tipo_leitura. Returns False after a message on an exception or when no rows come back.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbInventario_config.Rows.Clear()
        Try
            Call Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbInventario_config = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "inventario_config", "codigo")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbInventario_config = ws.carrega_cadastro_padrao(wn_wregcliente, "inventario_config", "codigo")
            End If
            Call Rotinas.fechar_aguardando()
            ' An empty result is treated as failure because every later step reads row 0 without
            ' checking that it exists.
            If Rotinas.tb_Vazia(tbInventario_config) Then
                Call Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Binding here lets the position, length and separator editors on the tab pages show
            ' and edit row 0.
            inventario_configBindingSource1.DataSource = tbInventario_config
            ' Default batch name; consiste_campos rejects it only if the user clears it.
            txtNome.Text = "LOTE01"
            ' tipo_leitura 0 shows tab page 0, 1 shows tab page 1, and 2 hides the tab control,
            ' since mode 2 needs no settings. Any other value leaves the control as designed.
            Select Case tbInventario_config.Rows(0).Item("tipo_leitura")
                Case 0
                    XtraTabControl1.SelectedTabPageIndex = 0
                    XtraTabControl1.Visible = True
                Case 1
                    XtraTabControl1.SelectedTabPageIndex = 1
                    XtraTabControl1.Visible = True
                Case 2
                    XtraTabControl1.Visible = False
            End Select
            Return True
        Catch ex As Exception
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Each step runs only if the previous one returned True. When validation or file reading fails
    ''' the form stays open, so the user can try again. Once reading succeeds, the form is disposed
    ''' whether or not the lookup worked.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If consiste_campos() = False Then Return
        If carregar_arquivo() = False Then Return
        ' If the product lookup fails, every row this load added under this batch name is removed
        ' again, so a half-loaded batch is not left behind.
        If importar_produtos() = False Then
            Call deletar_lote(txtNome.Text)
        End If
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Asks for a .TXT file, asks for confirmation, and appends one leitura row per non-empty line
    ''' and then one row per movimento row, all tagged with the batch name from txtNome. Returns
    ''' False on a cancelled dialog, a missing file, a refused confirmation or an exception. Rows
    ''' added before an exception stay in leitura.
    ''' </summary>
    Function carregar_arquivo() As Boolean
        OpenFileDialog1.Filter = "Arquivos de Retorno|*.TXT"
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        ' A cancelled dialog leaves FileName empty, which ends the load before any row is added.
        If OpenFileDialog1.FileName.ToString = "" Then
            Return False
        End If
        wc_nomearquivo = Trim(OpenFileDialog1.FileName)
        wc_nomearquivoresumido = Trim(OpenFileDialog1.SafeFileName)
        Dim sr As StreamReader
        Dim linha As String
        Dim codigo As String
        Dim qtde As String
        Dim wn_qtde As Integer = 0
        ' The leitura index of the first row this load adds, so the lookup step only scans rows
        ' from this file onward. It points past the end when no row is added.
        wn_linhainicio = frmInventario.DsInventario.leitura.Rows.Count
        If File.Exists(wc_nomearquivo) Then
            If Rotinas.confirma("Carregar", "Confirma leitura do arquivo ?") = False Then
                Return False
            End If
            Call Rotinas.exibir_aguardando()
            Try
                Dim contalinha As Integer = 0
                sr = New StreamReader(wc_nomearquivo)
                ' The loop tests linha after the body, so the read at end of file still runs the
                ' body once with Nothing. Nothing compares equal to "" in Visual Basic, so wre is
                ' False and no row is added for it. Blank lines are skipped the same way.
                Do
                    linha = sr.ReadLine
                    Dim wre As Boolean = True
                    If IsDBNull(linha) Then wre = False
                    If linha = "" Then wre = False
                    If wre Then
                        ' Each row is added empty and then fetched as the last row so its columns
                        ' can be filled.
                        frmInventario.DsInventario.leitura.Rows.Add()
                        Dim dr As DataRow
                        dr = frmInventario.DsInventario.leitura.Rows(frmInventario.DsInventario.leitura.Rows.Count - 1)
                        ' Trim runs before the fixed-width length check, so leading or trailing
                        ' spaces do not count toward tamanho_linha and a space-padded line can
                        ' fail that check.
                        linha = Trim(linha)
                        dr.Item("lote") = txtNome.Text
                        dr.Item("arquivo") = wc_nomearquivoresumido
                        ' Every unreadable line is still kept as a row, with codigoleitura "ERRO
                        ' LEITURA", qtde 0, cor_erro "1" and the raw text in modelo. It therefore
                        ' shows up in the batch while the product lookup skips it.
                        Select Case tbInventario_config.Rows(0).Item("tipo_leitura")
                            Case 0
                                'LINHA COM TAMANHO FIXO
                                If Len(linha) <> tbInventario_config.Rows(0).Item("tamanho_linha") Then
                                    dr.Item("codigoleitura") = "ERRO LEITURA"
                                    dr.Item("modelo") = linha
                                    dr.Item("qtde") = 0
                                    dr.Item("cor_erro") = "1"
                                Else
                                    ' Mid is 1-based. With tamanho_linha 20, the code at position
                                    ' 1 with length 13 and the quantity at 14 with length 7, the
                                    ' line "12345678901230000005" gives code "1234567890123" and
                                    ' quantity "0000005", which Val stores as 5.
                                    codigo = Mid(linha, tbInventario_config.Rows(0).Item("codigo_pinicial"), tbInventario_config.Rows(0).Item("codigo_tamanho"))
                                    qtde = Mid(linha, tbInventario_config.Rows(0).Item("qtde_pinicial"), tbInventario_config.Rows(0).Item("qtde_tamanho"))
                                    ' Both parts must pass IsNumeric. The running total wn_qtde
                                    ' grows only for accepted rows, so error rows never count
                                    ' toward the expected-quantity check.
                                    If IsNumeric(codigo) And IsNumeric(qtde) Then
                                        dr.Item("codigoleitura") = codigo
                                        dr.Item("qtde") = Val(qtde)
                                        dr.Item("cor_erro") = "0"
                                        dr.Item("modelo") = ""
                                        wn_qtde = wn_qtde + Val(qtde)
                                    Else
                                        dr.Item("codigoleitura") = "ERRO LEITURA"
                                        dr.Item("modelo") = linha
                                        dr.Item("qtde") = 0
                                        dr.Item("cor_erro") = "1"
                                    End If
                                End If
                            Case 1
                                ' A line without the configured separator becomes an error row
                                ' without any split being tried.
                                If verificar_texto_existe_string(linha, tbInventario_config.Rows(0).Item("separador")) = False Then
                                    dr.Item("codigoleitura") = "ERRO LEITURA"
                                    dr.Item("modelo") = linha
                                    dr.Item("qtde") = 0
                                    dr.Item("cor_erro") = "1"
                                Else
                                    ' campo_inicio 0 means the code is the text before the
                                    ' separator and the quantity the text after it; any other
                                    ' value swaps them. With separator ";" and campo_inicio 0,
                                    ' "789123;3" gives code "789123" and quantity 3.
                                    If tbInventario_config.Rows(0).Item("campo_inicio") = 0 Then
                                        'codigo antes
                                        codigo = conteudo_linha_antestexto(linha, tbInventario_config.Rows(0).Item("separador"), False)
                                        qtde = conteudo_linha_apostexto(linha, tbInventario_config.Rows(0).Item("separador"))
                                    Else
                                        'quantidade antes
                                        qtde = conteudo_linha_antestexto(linha, tbInventario_config.Rows(0).Item("separador"), False)
                                        codigo = conteudo_linha_apostexto(linha, tbInventario_config.Rows(0).Item("separador"))
                                    End If
                                    If IsNumeric(codigo) And IsNumeric(qtde) Then
                                        dr.Item("codigoleitura") = codigo
                                        dr.Item("qtde") = Val(qtde)
                                        dr.Item("cor_erro") = "0"
                                        dr.Item("modelo") = ""
                                        wn_qtde = wn_qtde + Val(qtde)
                                    Else
                                        dr.Item("codigoleitura") = "ERRO LEITURA"
                                        dr.Item("modelo") = linha
                                        dr.Item("qtde") = 0
                                        dr.Item("cor_erro") = "1"
                                    End If
                                End If
                            Case 2
                                ' In this mode the separator is always ":", whatever the
                                ' configuration says. The text before it is stored as the quantity
                                ' and the text after it as the code, even though the local
                                ' variables carry the opposite names. For example, "5:789123"
                                ' stores qtde 5 and codigoleitura "789123".
                                If verificar_texto_existe_string(linha, ":") Then
                                    'QUANDO EXISTE SEPARADOR E QUANTIDADE PRIMEIRO
                                    codigo = conteudo_linha_antestexto(linha, ":", False)
                                    qtde = conteudo_linha_apostexto(linha, ":")
                                    If IsNumeric(codigo) And IsNumeric(qtde) Then
                                        dr.Item("qtde") = Val(codigo)
                                        dr.Item("codigoleitura") = qtde
                                        dr.Item("cor_erro") = "0"
                                        dr.Item("modelo") = ""
                                        wn_qtde = wn_qtde + Val(codigo)
                                    Else
                                        dr.Item("codigoleitura") = "ERRO LEITURA"
                                        dr.Item("modelo") = linha
                                        dr.Item("qtde") = 0
                                        dr.Item("cor_erro") = "1"
                                    End If
                                Else
                                    'QUANDO E SO APENAS O CODIGO
                                    codigo = linha
                                    If IsNumeric(codigo) Then
                                        dr.Item("qtde") = 1
                                        dr.Item("codigoleitura") = codigo
                                        dr.Item("cor_erro") = "0"
                                        dr.Item("modelo") = ""
                                        wn_qtde = wn_qtde + 1
                                    Else
                                        dr.Item("codigoleitura") = "ERRO LEITURA"
                                        dr.Item("modelo") = linha
                                        dr.Item("qtde") = 0
                                        dr.Item("cor_erro") = "1"
                                    End If
                                End If
                        End Select
                    End If
                Loop While linha IsNot Nothing
                sr.Close()
                ' Every row of frmInventario's movimento table is appended after the file rows on
                ' each load, marked "MOVIMENTO EXTRA" in arquivo. These rows always use the
                ' separator rule of mode 1, whatever mode the file was read in. Their quantities
                ' also add to wn_qtde. The If relies on a nonzero count converting to True.
                If frmInventario.DsInventario.movimento.Rows.Count Then
                    Dim pulalinha As Integer = frmInventario.DsInventario.movimento.Rows.Count - 1
                    Dim wse As String
                    For contalinha = 0 To pulalinha
                        wse = frmInventario.DsInventario.movimento.Rows(contalinha).Item("texto")
                        frmInventario.DsInventario.leitura.Rows.Add()
                        Dim dr As DataRow
                        dr = frmInventario.DsInventario.leitura.Rows(frmInventario.DsInventario.leitura.Rows.Count - 1)
                        dr.Item("lote") = txtNome.Text
                        dr.Item("arquivo") = "MOVIMENTO EXTRA"
                        If verificar_texto_existe_string(wse, tbInventario_config.Rows(0).Item("separador")) = False Then
                            dr.Item("codigoleitura") = "ERRO LEITURA"
                            dr.Item("modelo") = wse
                            dr.Item("qtde") = 0
                            dr.Item("cor_erro") = "1"
                        Else
                            If tbInventario_config.Rows(0).Item("campo_inicio") = 0 Then
                                'codigo antes
                                codigo = conteudo_linha_antestexto(wse, tbInventario_config.Rows(0).Item("separador"), False)
                                qtde = conteudo_linha_apostexto(wse, tbInventario_config.Rows(0).Item("separador"))
                            Else
                                'quantidade antes
                                qtde = conteudo_linha_antestexto(wse, tbInventario_config.Rows(0).Item("separador"), False)
                                codigo = conteudo_linha_apostexto(wse, tbInventario_config.Rows(0).Item("separador"))
                            End If
                            If IsNumeric(codigo) And IsNumeric(qtde) Then
                                dr.Item("codigoleitura") = codigo
                                dr.Item("qtde") = Val(qtde)
                                dr.Item("cor_erro") = "0"
                                dr.Item("modelo") = ""
                                wn_qtde = wn_qtde + Val(qtde)
                            Else
                                dr.Item("codigoleitura") = "ERRO LEITURA"
                                dr.Item("modelo") = wse
                                dr.Item("qtde") = 0
                                dr.Item("cor_erro") = "1"
                            End If
                        End If
                    Next
                End If
                Call Rotinas.fechar_aguardando()
                ' SpinEdit1 holds an expected total, and zero skips the check. A mismatch only
                ' warns, and the load still returns True. For example, an expected 120 against
                ' file and extra rows that add up to 118 shows the warning and keeps all rows.
                If SpinEdit1.Value Then
                    If SpinEdit1.Value <> wn_qtde Then
                        Call Rotinas.mensagem("Atenção!", "Quantidade informada diferente da quantidade do arquivo selecionado.")
                    End If
                End If
                Return True
            Catch errors As Exception
                Call Rotinas.fechar_aguardando()
                Call Rotinas.erro_comum(errors.Message)
                Return False
            End Try
        Else
            System.Windows.Forms.MessageBox.Show("Arquivo não existe")
            Return False
        End If
    End Function
    ''' <summary>
    ''' Collects the leitura position and code of each valid row from this load, sends them for
    ''' lookup, and writes the answers back into leitura. Returns False after a message when the
    ''' call throws or returns an empty table; cmdConfirma then removes the whole batch.
    ''' </summary>
    Function importar_produtos() As Boolean
        Call Rotinas.exibir_aguardando()
        Dim i As Integer
        Dim tbcodigo As New DataTable("leitura")
        Dim tbRetorno As New DataTable

        tbcodigo.Columns.Add("indice", GetType(Integer))
        tbcodigo.Columns.Add("codigoleitura", GetType(String))
        tbcodigo.Rows.Clear()
        tbRetorno.Rows.Clear()
        ' The scan starts at wn_linhainicio, so rows from earlier loads are not looked up again.
        ' If leitura held 40 rows before this load and the file added 10, i runs from 40 to 49.
        ' Each sent row carries its leitura position as indice so the answer can be matched back.
        For i = wn_linhainicio To frmInventario.DsInventario.leitura.Rows.Count - 1
            Dim dr As DataRow
            dr = frmInventario.DsInventario.leitura.Rows(i)
            If dr.Item("cor_erro") <> "1" And dr.Item("lote") = txtNome.Text Then
                tbcodigo.Rows.Add()
                tbcodigo.Rows(tbcodigo.Rows.Count - 1).Item("indice") = i
                tbcodigo.Rows(tbcodigo.Rows.Count - 1).Item("codigoleitura") = dr.Item("codigoleitura")
            End If
        Next
        Try
            If wc_tipoacesso = "D" Then
                tbRetorno = frmCarregarLote_LerProdutos_LocalBarra(wn_wregcliente, tbcodigo, wn_sistema_anterior)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(15)
                tbRetorno = ws.frmCarregarLote_LerProdutos(wn_wregcliente, tbcodigo, wn_sistema_anterior)
            End If
        Catch errors As Exception
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(errors.Message)
            Return False
        End Try
        ' Answers are written back before the empty check. If every row of the batch was a read
        ' error, tbcodigo is empty, the local lookup returns no rows, and the whole batch is
        ' treated as failed.
        If Rotinas.tb_Vazia(tbRetorno) = False Then
            Call preencher_tabela_local(tbRetorno)
        End If
        Call Rotinas.fechar_aguardando()
        If Rotinas.tb_Vazia(tbRetorno) = True Then
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Copies product fields from each answer row into the leitura row at its indice. An answer
    ''' whose cor_erro is not "0" sets modelo to "PRODUTO NÃO ENCONTRADO" and cor_erro to "1",
    ''' keeping the code and quantity read from the file. Always returns True.
    ''' </summary>
    Function preencher_tabela_local(tb As DataTable) As Boolean
        Dim pulalinha As Integer = tb.Rows.Count - 1
        Dim contalinha As Integer
        For contalinha = 0 To pulalinha
            Dim dr As DataRow
            ' indice must still be a valid leitura position, so leitura must not be reordered or
            ' shortened between collecting the codes and this write-back.
            dr = frmInventario.DsInventario.leitura.Rows(tb.Rows(contalinha).Item("indice"))
            If tb.Rows(contalinha).Item("cor_erro") = "0" Then
                dr.Item("modelo") = tb.Rows(contalinha).Item("modelo")
                dr.Item("coraux") = tb.Rows(contalinha).Item("coraux")
                dr.Item("cod_marca") = tb.Rows(contalinha).Item("cod_marca")
                dr.Item("cod_categoria") = tb.Rows(contalinha).Item("cod_categoria")
                dr.Item("cod_grupo") = tb.Rows(contalinha).Item("cod_grupo")
                dr.Item("cod_cor") = tb.Rows(contalinha).Item("cod_cor")
                dr.Item("cod_tamanho") = tb.Rows(contalinha).Item("cod_tamanho")
                dr.Item("cod_modelo") = tb.Rows(contalinha).Item("cod_modelo")
                dr.Item("cod_produto") = tb.Rows(contalinha).Item("cod_produto")
                dr.Item("codbarras") = tb.Rows(contalinha).Item("codbarras")
                dr.Item("codproprio") = tb.Rows(contalinha).Item("codproprio")
                dr.Item("cor_erro") = "0"
            Else
                dr.Item("modelo") = "PRODUTO NÃO ENCONTRADO"
                dr.Item("cor_erro") = "1"
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Walks leitura backwards from its last row down to wn_linhainicio and deletes rows with the
    ''' given batch name. Deleting a row that was only added removes it from the collection and
    ''' shifts the rows after it. Going backwards keeps the indexes still to be visited valid, while
    ''' a forward loop would skip rows and run past the end.
    ''' </summary>
    Function deletar_lote(wc_lote As String) As Boolean
        Dim pulalinha As Integer = frmInventario.DsInventario.leitura.Rows.Count - 1
        Dim contalinha As Integer
        For contalinha = pulalinha To wn_linhainicio Step -1
            Dim dr As DataRow
            dr = frmInventario.DsInventario.leitura.Rows(contalinha)
            ' Only rows with this batch name added by this load are removed. Rows from any earlier
            ' load that used the same name are kept.
            If dr.Item("lote") = wc_lote Then
                dr.Delete()
            End If
        Next
        ' AcceptChanges finalises the deletes and also marks every remaining leitura row as
        ' unchanged.
        frmInventario.DsInventario.leitura.AcceptChanges()
        Return True
    End Function
    ''' <summary>
    ''' Pushes pending edits, requires a batch name and the fields the chosen mode needs, then saves
    ''' row 0 of the configuration. For example, mode 0 with the quantity length left at 0 stops
    ''' with a message before any file dialog opens.
    ''' </summary>
    Function consiste_campos() As Boolean
        ' EndEdit moves pending edits from the bound controls into tbInventario_config before row
        ' 0 is checked and saved.
        inventario_configBindingSource1.EndEdit()
        txtNome.Text = Trim(txtNome.Text)
        If txtNome.Text = "" Then
            Call Rotinas.mensagem("Atenção!", "Informe o nome do lote.")
            Return False
        End If
        ' Mode 2 has no fields to check, because it always splits on ":" or takes the whole line.
        Select Case tbInventario_config.Rows(0).Item("tipo_leitura")
            Case 0
                If spinCodigoPInicial.Value = 0 Then
                    Call Rotinas.mensagem("Atenção!", "Informe a posição inicial do código do produto.")
                    Return False
                End If
                If spinCodigoTamanho.Value = 0 Then
                    Call Rotinas.mensagem("Atenção!", "Informe o tamanho em caracteres do código do produto.")
                    Return False
                End If
                If spinQtdePInicial.Value = 0 Then
                    Call Rotinas.mensagem("Atenção!", "Informe a posição inicial da quantidade.")
                    Return False
                End If
                If spinQtdeTamanho.Value = 0 Then
                    Call Rotinas.mensagem("Atenção!", "Informe o tamanho em caracteres da quantidade.")
                    Return False
                End If
                If spinTamanhoLinha.Value = 0 Then
                    Call Rotinas.mensagem("Atenção!", "Informe o tamanho padrão da linha.")
                    Return False
                End If
            Case 1
                ' The separator is checked through the editor's text rather than through row 0.
                If TextEdit1.Text = "" Then
                    Call Rotinas.mensagem("Atenção!", "Informe o separador para os campos.")
                    Return False
                End If
        End Select


        ' The configuration values just checked are sent back as an update of inventario_config,
        ' so the next time this form opens it starts with them.
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Call Rotinas.tabelas_IUD_criar(tbTabelas, tbCampos)
        Call Rotinas.tabelas_IUD_inserirtabela(tbTabelas, "update", "inventario_config", "", 0)
        Dim dr As DataRow
        dr = tbInventario_config.Rows(0)
        Call Rotinas.tabelas_IUD_inserircampo(tbCampos, "inventario_config", "tipo_leitura", "Int", dr.Item("tipo_leitura"), Today, "", 0, False)
        Call Rotinas.tabelas_IUD_inserircampo(tbCampos, "inventario_config", "codigo_pinicial", "Int", dr.Item("codigo_pinicial"), Today, "", 0, False)
        Call Rotinas.tabelas_IUD_inserircampo(tbCampos, "inventario_config", "codigo_tamanho", "Int", dr.Item("codigo_tamanho"), Today, "", 0, False)
        Call Rotinas.tabelas_IUD_inserircampo(tbCampos, "inventario_config", "qtde_pinicial", "Int", dr.Item("qtde_pinicial"), Today, "", 0, False)
        Call Rotinas.tabelas_IUD_inserircampo(tbCampos, "inventario_config", "qtde_tamanho", "Int", dr.Item("qtde_tamanho"), Today, "", 0, False)
        Call Rotinas.tabelas_IUD_inserircampo(tbCampos, "inventario_config", "tamanho_linha", "Int", dr.Item("tamanho_linha"), Today, "", 0, False)
        Call Rotinas.tabelas_IUD_inserircampo(tbCampos, "inventario_config", "separador", "String", 0, Today, dr.Item("separador"), 0, False)
        Call Rotinas.tabelas_IUD_inserircampo(tbCampos, "inventario_config", "campo_inicio", "Int", dr.Item("campo_inicio"), Today, "", 0, False)
        ' A failure while saving closes the wait indicator and is otherwise ignored. The function
        ' still returns True, so the file load goes ahead with the values in memory.
        Try
            Call Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                Call WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                Call ws.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            End If
            Call Rotinas.fechar_aguardando()
        Catch ex As Exception
            Call Rotinas.fechar_aguardando()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Closes the form without reading anything; rows from earlier loads stay as they are.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Applies the same tab rule as carrega_dataset when the user picks another reading mode in the
    ''' radio group.
    ''' </summary>
    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        Select Case RadioGroup2.SelectedIndex
            Case 0
                XtraTabControl1.Visible = True
                XtraTabControl1.SelectedTabPageIndex = 0
            Case 1
                XtraTabControl1.Visible = True
                XtraTabControl1.SelectedTabPageIndex = 1
            Case 2
                XtraTabControl1.Visible = False
        End Select
    End Sub
    ''' <summary>
    ''' Resolves codes directly against the database given by string_conexao. For each input row it
    ''' runs one or two parameterised queries and appends one answer row carrying the input indice,
    ''' either with product fields and cor_erro 0 or with the not-found text and cor_erro 1.
    ''' wn_sistemaanterior picks how each code is reshaped and whether it is matched by barcode or
    ''' by codproprio.
    ''' </summary>
    Function frmCarregarLote_LerProdutos_LocalBarra(wn_registro As Integer, tbCodigosLeitura As DataTable, wn_sistemaanterior As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = WebServiceLocal.string_conexao(wn_registro)

        Dim tbTotal As New DataTable("retorno")
        tbTotal.Columns.Add("indice", GetType(Integer))
        tbTotal.Columns.Add("cod_produto", GetType(Integer))
        tbTotal.Columns.Add("codbarras", GetType(String))
        tbTotal.Columns.Add("codproprio", GetType(String))
        tbTotal.Columns.Add("coraux", GetType(String))
        tbTotal.Columns.Add("cod_modelo", GetType(Integer))
        tbTotal.Columns.Add("modelo", GetType(String))
        tbTotal.Columns.Add("cod_cor", GetType(Integer))
        tbTotal.Columns.Add("cod_marca", GetType(Integer))
        tbTotal.Columns.Add("cod_categoria", GetType(Integer))
        tbTotal.Columns.Add("cod_grupo", GetType(Integer))
        tbTotal.Columns.Add("cod_tamanho", GetType(Integer))
        tbTotal.Columns.Add("cor_erro", GetType(Integer))
        tbTotal.Columns.Add("qtde", GetType(Integer))
        Dim dt As New DataTable
        Dim da As SqlDataAdapter
        Dim i As Integer
        'comando implementado para codbarras ou codean
        Dim cm As New SqlCommand
        cm.Connection = cn
        ' Matches codbarras or codEAN exactly.
        cm.CommandText = "select produto.codigo as produto_codigo,produto.codbarras,produto.codproprio,modelo_cor.cor_aux,modelo.codigo as modelo_codigo,modelo.descricao as modelo_descricao,modelo_cor.cod_cor,modelo.cod_marca,modelo.cod_categoria,modelo.cod_grupo,produto.cod_tamanho from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo where codbarras=@pcodbarras or codEAN=@pcodbarras"
        cm.Parameters.Add("pcodbarras", SqlDbType.VarChar)

        Dim cmbarra As New SqlCommand
        cmbarra.Connection = cn
        ' Matches codbarras exactly or any codEAN that contains the value, so one code can match
        ' several products; only the first row is used below.
        cmbarra.CommandText = "select produto.codigo as produto_codigo,produto.codbarras,produto.codproprio,modelo_cor.cor_aux,modelo.codigo as modelo_codigo,modelo.descricao as modelo_descricao,modelo_cor.cod_cor,modelo.cod_marca,modelo.cod_categoria,modelo.cod_grupo,produto.cod_tamanho from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo where codbarras=@pcodbarras or codEAN LIKE '%' + @pcodbarras + '%'"
        cmbarra.Parameters.Add("pcodbarras", SqlDbType.VarChar)

        'comando implementado para codproprio
        Dim cmP As New SqlCommand
        cmP.Connection = cn
        ' Matches codproprio exactly.
        cmP.CommandText = "select produto.codigo as produto_codigo,produto.codbarras,produto.codproprio,modelo_cor.cor_aux,modelo.codigo as modelo_codigo,modelo.descricao as modelo_descricao,modelo_cor.cod_cor,modelo.cod_marca,modelo.cod_categoria,modelo.cod_grupo,produto.cod_tamanho from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo where codproprio=@pcodproprio"
        cmP.Parameters.Add("pcodproprio", SqlDbType.VarChar)

        Dim wc_codigoaux As String = ""
        ' The progress bar advances one step per code, from 0 to the number of codes sent.
        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.Properties.PercentView = True
        ProgressBarControl1.Properties.Maximum = tbCodigosLeitura.Rows.Count
        ProgressBarControl1.Properties.Minimum = 0
        Try
            Dim wn_codigoaux As Integer
            ' SqlDataAdapter.Fill opens and closes the connection itself when it is closed, so no
            ' explicit Open is needed. dt is cleared before each fill so one code's result does
            ' not carry over to the next.
            For i = 0 To tbCodigosLeitura.Rows.Count - 1
                da = New SqlDataAdapter(cm)

                Select Case wn_sistemaanterior
                    Case 0
                        cm.Parameters("pcodbarras").Value = tbCodigosLeitura.Rows(i).Item("codigoleitura")
                        dt.Rows.Clear()
                        da = New SqlDataAdapter(cm)
                        da.Fill(dt)
                    ' A 13-character code goes to the barcode query and any other length to
                    ' codproprio, each unchanged.
                    Case 1
                        'VERIFICA SE E UM EAN ENTAO BUSCA CODBARRAS SENAO BUSCA CODPROPRIO
                        If Len(tbCodigosLeitura.Rows(i).Item("codigoleitura")) = 13 Then
                            cm.Parameters("pcodbarras").Value = tbCodigosLeitura.Rows(i).Item("codigoleitura")
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cm)
                            da.Fill(dt)
                        Else
                            cmP.Parameters("pcodproprio").Value = tbCodigosLeitura.Rows(i).Item("codigoleitura")
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cmP)
                            da.Fill(dt)
                        End If
                    Case 2
                        'EAN + O DIGITO A MAIS SE NAO PESQUISA POR CODPROPRIO
                        wc_codigoaux = Trim(tbCodigosLeitura.Rows(i).Item("codigoleitura"))
                        If Len(wc_codigoaux) = 12 And Mid(wc_codigoaux, 1, 3) <> "000" Then
                            cmP.Parameters("pcodproprio").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cmP)
                            da.Fill(dt)
                        Else
                            If Len(wc_codigoaux) = 12 Then wc_codigoaux = "0" + wc_codigoaux
                            cm.Parameters("pcodbarras").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cm)
                            da.Fill(dt)
                        End If
                    Case 3
                        'EAN PULANDO O PRIMEIRO DIGITO
                        wc_codigoaux = Trim(tbCodigosLeitura.Rows(i).Item("codigoleitura"))
                        If Len(wc_codigoaux) = 13 Then
                            If Mid(wc_codigoaux, 1, 4) <> "0000" Then
                                wc_codigoaux = Mid(wc_codigoaux, 2, 12)
                            End If
                        End If
                        If Len(wc_codigoaux) = 12 And Mid(wc_codigoaux, 1, 3) <> "000" Then
                            cmP.Parameters("pcodproprio").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cmP)
                            da.Fill(dt)
                        Else
                            If Len(wc_codigoaux) = 12 Then wc_codigoaux = "0" + wc_codigoaux
                            cm.Parameters("pcodbarras").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cm)
                            da.Fill(dt)
                        End If
                    Case 4
                        ' Only a 14-character code loses its first character and is matched on
                        ' codproprio. Every other code goes to the barcode query unchanged, with
                        ' no padding of 12-character codes.
                        wc_codigoaux = Trim(tbCodigosLeitura.Rows(i).Item("codigoleitura"))
                        If Len(wc_codigoaux) = 14 Then
                            wc_codigoaux = Mid(wc_codigoaux, 2, 13)
                            cmP.Parameters("pcodproprio").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cmP)
                            da.Fill(dt)
                        Else
                            cm.Parameters("pcodbarras").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cm)
                            da.Fill(dt)
                        End If
                    Case 5
                        ' A 14-character code keeps its first 13 characters for codproprio, so
                        ' "12345678901234" becomes "1234567890123". Otherwise a 12-character code
                        ' gets a leading "0" for the barcode query.
                        wc_codigoaux = Trim(tbCodigosLeitura.Rows(i).Item("codigoleitura"))
                        If Len(wc_codigoaux) = 14 Then
                            wc_codigoaux = Mid(wc_codigoaux, 1, 13)
                            cmP.Parameters("pcodproprio").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cmP)
                            da.Fill(dt)
                        Else
                            If Len(wc_codigoaux) = 12 Then wc_codigoaux = "0" + wc_codigoaux
                            cm.Parameters("pcodbarras").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cm)
                            da.Fill(dt)
                        End If
                    Case 6
                        ' Only a 15-character code is matched on codproprio, as read; otherwise
                        ' the barcode rule with 12-character padding applies.
                        wc_codigoaux = Trim(tbCodigosLeitura.Rows(i).Item("codigoleitura"))
                        If Len(wc_codigoaux) = 15 Then
                            cmP.Parameters("pcodproprio").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cmP)
                            da.Fill(dt)
                        Else
                            If Len(wc_codigoaux) = 12 Then wc_codigoaux = "0" + wc_codigoaux
                            cm.Parameters("pcodbarras").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cm)
                            da.Fill(dt)
                        End If
                    Case 7
                        ' A 13-character code not starting with "00" keeps its first 12 characters
                        ' for codproprio, so "7891234567895" becomes "789123456789".
                        wc_codigoaux = Trim(tbCodigosLeitura.Rows(i).Item("codigoleitura"))
                        If Len(wc_codigoaux) = 13 And Mid(wc_codigoaux, 1, 2) <> "00" Then
                            wc_codigoaux = Mid(wc_codigoaux, 1, 12)
                            cmP.Parameters("pcodproprio").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cmP)
                            da.Fill(dt)
                        Else
                            If Len(wc_codigoaux) = 12 Then wc_codigoaux = "0" + wc_codigoaux
                            cm.Parameters("pcodbarras").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cm)
                            da.Fill(dt)
                        End If
                    Case 8
                        ' A 12-character code not starting with "000", or any 14-character code,
                        ' is matched on codproprio as read.
                        wc_codigoaux = Trim(tbCodigosLeitura.Rows(i).Item("codigoleitura"))
                        If (Len(wc_codigoaux) = 12 And Mid(wc_codigoaux, 1, 3) <> "000") Or Len(wc_codigoaux) = 14 Then
                            cmP.Parameters("pcodproprio").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cmP)
                            da.Fill(dt)
                        Else
                            If Len(wc_codigoaux) = 12 Then wc_codigoaux = "0" + wc_codigoaux
                            cm.Parameters("pcodbarras").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cm)
                            da.Fill(dt)
                        End If
                    Case 9
                        ' Only a 16-character code is matched on codproprio, as read.
                        wc_codigoaux = Trim(tbCodigosLeitura.Rows(i).Item("codigoleitura"))
                        If Len(wc_codigoaux) = 16 Then
                            cmP.Parameters("pcodproprio").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cmP)
                            da.Fill(dt)
                        Else
                            If Len(wc_codigoaux) = 12 Then wc_codigoaux = "0" + wc_codigoaux
                            cm.Parameters("pcodbarras").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cm)
                            da.Fill(dt)
                        End If
                    Case 10
                        ' A 13-character code not starting with "00" is matched on codproprio
                        ' whole; unlike mode 7, it is not shortened.
                        wc_codigoaux = Trim(tbCodigosLeitura.Rows(i).Item("codigoleitura"))
                        If Len(wc_codigoaux) = 13 And Mid(wc_codigoaux, 1, 2) <> "00" Then
                            cmP.Parameters("pcodproprio").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cmP)
                            da.Fill(dt)
                        Else
                            If Len(wc_codigoaux) = 12 Then wc_codigoaux = "0" + wc_codigoaux
                            cm.Parameters("pcodbarras").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cm)
                            da.Fill(dt)
                        End If
                    Case 11
                        ' A 13-character code starting with "1" keeps characters 4 to 12. Val and
                        ' ToString then drop leading zeros before the codproprio match. For
                        ' example, "1000001234567" gives "000123456" and then "123456".
                        wc_codigoaux = Trim(tbCodigosLeitura.Rows(i).Item("codigoleitura"))
                        If Len(wc_codigoaux) = 13 And Mid(wc_codigoaux, 1, 1) = "1" Then
                            wn_codigoaux = Val(Mid(wc_codigoaux, 4, 9))
                            wc_codigoaux = wn_codigoaux.ToString
                            wc_codigoaux = Trim(wc_codigoaux)
                            cmP.Parameters("pcodproprio").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cmP)
                            da.Fill(dt)
                        Else
                            If Len(wc_codigoaux) = 12 Then wc_codigoaux = "0" + wc_codigoaux
                            cm.Parameters("pcodbarras").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cm)
                            da.Fill(dt)
                        End If
                    Case 12
                        ' A 13-character code not starting with "000" keeps characters 2 to 12 for
                        ' codproprio, so "7891234567895" becomes "89123456789".
                        wc_codigoaux = Trim(tbCodigosLeitura.Rows(i).Item("codigoleitura"))
                        If Len(wc_codigoaux) = 13 And Mid(wc_codigoaux, 1, 3) <> "000" Then
                            wc_codigoaux = Mid(wc_codigoaux, 2, 11)
                            cmP.Parameters("pcodproprio").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cmP)
                            da.Fill(dt)
                        Else
                            If Len(wc_codigoaux) = 12 Then wc_codigoaux = "0" + wc_codigoaux
                            cm.Parameters("pcodbarras").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cm)
                            da.Fill(dt)
                        End If
                    Case 13
                        ' Always uses the barcode query. Only a 12-character code starting with
                        ' "000" gets a leading "0".
                        wc_codigoaux = Trim(tbCodigosLeitura.Rows(i).Item("codigoleitura"))
                        If Len(wc_codigoaux) = 12 Then
                            If Mid(wc_codigoaux, 1, 3) = "000" Then
                                wc_codigoaux = "0" + wc_codigoaux
                            End If
                        End If
                        cm.Parameters("pcodbarras").Value = wc_codigoaux
                        dt.Rows.Clear()
                        da = New SqlDataAdapter(cm)
                        da.Fill(dt)
                    Case 14
                        ' Always uses the barcode query. A 12-character code not starting with
                        ' five zeros, and any 14- or 8-character code, reaches it unchanged. Any
                        ' other code starting with "0", or a 12-character code starting with five
                        ' zeros, is first rebuilt through strzeron from its numeric value with
                        ' width 13.
                        wc_codigoaux = Trim(tbCodigosLeitura.Rows(i).Item("codigoleitura"))
                        If Not (Len(wc_codigoaux) = 12 And Mid(wc_codigoaux, 1, 5) <> "00000") Then
                            If Not (Len(wc_codigoaux) = 14) And Not (Len(wc_codigoaux) = 8) Then
                                If Mid(wc_codigoaux, 1, 1) = "0" Then
                                    wc_codigoaux = strzeron(Val(wc_codigoaux), 13)
                                Else
                                    If Len(wc_codigoaux) = 12 Then
                                        wc_codigoaux = strzeron(Val(wc_codigoaux), 13)
                                    End If
                                End If
                            End If
                        Else
                            If Len(wc_codigoaux) = 8 Then
                                If (Mid(wc_codigoaux, 1, 2) <> "00") Then
                                    If Mid(wc_codigoaux, 1, 1) = "0" Then
                                        wc_codigoaux = strzeron(Val(wc_codigoaux), 13)
                                    Else
                                        If Len(wc_codigoaux) = 12 Then
                                            wc_codigoaux = strzeron(Val(wc_codigoaux), 13)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        cm.Parameters("pcodbarras").Value = wc_codigoaux
                        dt.Rows.Clear()
                        da = New SqlDataAdapter(cm)
                        da.Fill(dt)
                    Case 15
                        'PULA O PRIMEIRO 0 EAN + DIGITO SE NAO PESQUISA EM CODBARRAS E DEPOIS EM CODPROPRIO PESQUISANDO EM CODEAN SEM O PRIMEIO ZERO.
                        wc_codigoaux = Trim(tbCodigosLeitura.Rows(i).Item("codigoleitura"))
                        If Len(wc_codigoaux) = 13 And Mid(wc_codigoaux, 1, 3) <> "000" Then
                            wc_codigoaux = Mid(wc_codigoaux, 1, 12)
                            cmP.Parameters("pcodproprio").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cmP)
                            da.Fill(dt)
                            If dt.Rows.Count = 0 Then
                                cmbarra.Parameters("pcodbarras").Value = wc_codigoaux
                                da = New SqlDataAdapter(cmbarra)
                                da.Fill(dt)
                            End If
                        Else
                            If Len(wc_codigoaux) = 12 Then wc_codigoaux = "0" + wc_codigoaux
                            cmbarra.Parameters("pcodbarras").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cmbarra)
                            da.Fill(dt)
                        End If
                    Case 100
                        'procura diretamente no codigo de barras e se nao localizar procura no codproprio
                        wc_codigoaux = Trim(tbCodigosLeitura.Rows(i).Item("codigoleitura"))
                        cm.Parameters("pcodbarras").Value = wc_codigoaux
                        dt.Rows.Clear()
                        da = New SqlDataAdapter(cm)
                        da.Fill(dt)

                        If dt.Rows.Count = 0 Then
                            cmP.Parameters("pcodproprio").Value = wc_codigoaux
                            dt.Rows.Clear()
                            da = New SqlDataAdapter(cmP)
                            da.Fill(dt)
                        End If

                End Select
                tbTotal.Rows.Add()
                Dim dr As DataRow
                dr = tbTotal.Rows(tbTotal.Rows.Count - 1)
                ' When several products match, only the first returned row is used; the queries
                ' have no ORDER BY, so which row comes first is up to the server.
                If dt.Rows.Count Then
                    dr.Item("indice") = tbCodigosLeitura.Rows(i).Item("indice")
                    dr.Item("cod_produto") = dt.Rows(0).Item("produto_codigo")
                    dr.Item("codbarras") = dt.Rows(0).Item("codbarras")
                    dr.Item("codproprio") = dt.Rows(0).Item("codproprio")
                    dr.Item("coraux") = dt.Rows(0).Item("cor_aux")
                    dr.Item("cod_modelo") = dt.Rows(0).Item("modelo_codigo")
                    dr.Item("modelo") = dt.Rows(0).Item("modelo_descricao")
                    dr.Item("cod_cor") = dt.Rows(0).Item("cod_cor")
                    dr.Item("cod_marca") = dt.Rows(0).Item("cod_marca")
                    dr.Item("cod_categoria") = dt.Rows(0).Item("cod_categoria")
                    dr.Item("cod_grupo") = dt.Rows(0).Item("cod_grupo")
                    dr.Item("cod_tamanho") = dt.Rows(0).Item("cod_tamanho")
                    dr.Item("cor_erro") = "0"
                Else
                    dr.Item("indice") = tbCodigosLeitura.Rows(i).Item("indice")
                    dr.Item("modelo") = "PRODUTO NÃO ENCONTRADO"
                    dr.Item("cor_erro") = "1"
                End If

                ProgressBarControl1.PerformStep()
                ProgressBarControl1.Update()

            Next
        Catch ex As Exception
            ' Any exception ends the loop, and the partial table is returned with its columns
            ' removed.
            tbTotal.Columns.Clear()
        End Try
        Return tbTotal
    End Function

End Class
