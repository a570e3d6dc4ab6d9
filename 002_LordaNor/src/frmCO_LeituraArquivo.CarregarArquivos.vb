' Loads lookup tables and lists of stored return files from the server, reads a new
' card-administrator return file chosen by the user, and passes a selected file on to
' reconciliation. Every server call goes through WebServiceLocal when
' VariaveisPublicas.wc_tipoacesso is "D" and through the SOAP client from Rotinas.criar_obj_web(0)
' otherwise, with the wait indicator shown around it. To read a file, carregar_arquivo identifies
' the administrator and layout, rejects a name already stored, clears tbArquivo, tbTransacao and
' tbParcelas and calls the matching reader. gravar_arquivo_lido then sends those three tables to
' the server. tbArquivos feeds the grid through CoarquivoBindingSource, and the row selected
' there, together with store names from dsTabelas, is copied into stConcilia before
' frmCO_Conciliar opens.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports System.IO

Partial Public Class frmCO_LeituraArquivo
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function carregar_dataset() As Boolean
        ' Builds a request table of nine SELECT orders, ordered by codigo, and fetches them all in
        ' one server call; only "loja" is limited to codigo and fantasia, the two columns
        ' navConciliar looks up.
        Dim dt As New dsApoio.TabelasSelectDataTable

        Rotinas.inserir_pedido_select(dt, "usuario", "usuario", "*", "", 0, "", 0, "codigo", "", "")
        Rotinas.inserir_pedido_select(dt, "co_tipoarquivo", "co_tipoarquivo", "*", "", 0, "", 0, "codigo", "", "")
        Rotinas.inserir_pedido_select(dt, "co_adm", "co_adm", "*", "", 0, "", 0, "codigo", "", "")
        Rotinas.inserir_pedido_select(dt, "co_statusarquivo", "co_statusarquivo", "*", "", 0, "", 0, "codigo", "", "")
        Rotinas.inserir_pedido_select(dt, "co_bandeira", "co_bandeira", "*", "", 0, "", 0, "codigo", "", "")
        Rotinas.inserir_pedido_select(dt, "co_admloja", "co_admloja", "*", "", 0, "", 0, "codigo", "", "")
        Rotinas.inserir_pedido_select(dt, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "codigo", "", "")
        Rotinas.inserir_pedido_select(dt, "co_tolerancia", "co_tolerancia", "*", "", 0, "", 0, "codigo", "", "")
        Rotinas.inserir_pedido_select(dt, "co_bandeiraletraDC", "co_bandeiraletraDC", "*", "", 0, "", 0, "codigo", "", "")

        ' Cleared before the call, so a failed fetch leaves dsTabelas with no tables rather than
        ' stale ones.
        dsTabelas.Tables.Clear()

        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(VariaveisPublicas.wn_wregcliente, dt)
            Else
                Dim ws_ As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_ = Rotinas.criar_obj_web(0)
                dsTabelas = ws_.carrega_lista_tabelas(VariaveisPublicas.wn_wregcliente, dt)
            End If
            Rotinas.fechar_aguardando()

            ' An empty dataset is treated as a server failure; the caller gets False and the
            ' bindings keep their previous sources.
            If dsTabelas.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Only five of the nine fetched tables are bound here; co_bandeira, co_admloja,
            ' co_tolerancia and co_bandeiraletraDC stay in dsTabelas without a binding in this
            ' part of the form.
            UsuarioBindingSource.DataSource = dsTabelas.Tables("usuario")
            CotipoarquivoBindingSource.DataSource = dsTabelas.Tables("co_tipoarquivo")
            CoadmBindingSource.DataSource = dsTabelas.Tables("co_adm")
            CostatusarquivoBindingSource.DataSource = dsTabelas.Tables("co_statusarquivo")
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")

            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        carrega_arquivos()
    End Sub

    Private Sub cmdLido_Click(sender As Object, e As EventArgs) Handles cmdLido.Click
        carrega_lido_pendente(1) '1 = Lido  2 = pendente
    End Sub

    Private Sub cmdPendente_Click(sender As Object, e As EventArgs) Handles cmdPendente.Click
        carrega_lido_pendente(2) '1 = Lido  2 = pendente
    End Sub

    ''' <summary>
    ''' Lists stored files for the period in dtInicio to dtFinal, with times dropped, passing the
    ''' optData and optAdm values to the server as they are; the result replaces tbArquivos and is
    ''' rebound to the grid.
    ''' </summary>
    Public Function carrega_arquivos() As Boolean
        Dim wd_inicio As Date = Rotinas.data_sem_hora(dtInicio.DateTime)
        Dim wd_final As Date = Rotinas.data_sem_hora(dtFinal.DateTime)

        tbArquivos.Rows.Clear()
        Try
            exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbArquivos = WebServiceLocal.frmConciliacao_carrega_arquivos(VariaveisPublicas.wn_wregcliente, wd_inicio, wd_final, optData.EditValue, optAdm.EditValue)
            Else
                Dim ws_ As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_ = Rotinas.criar_obj_web(0)
                tbArquivos = ws_.frmConciliacao_carrega_arquivos(VariaveisPublicas.wn_wregcliente, wd_inicio, wd_final, optData.EditValue, optAdm.EditValue)
            End If
            Rotinas.fechar_aguardando()

            ' An empty result shows the same server error as a failed call and returns False
            ' without rebinding.
            If Rotinas.tb_Vazia(tbArquivos) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            CoarquivoBindingSource.DataSource = tbArquivos
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Lists stored files by status code (1 read, 2 pending) through the generic co_arquivo query;
    ''' the date fields are read but the server call receives only the status, so the period does
    ''' not restrict this list.
    ''' </summary>
    Public Function carrega_lido_pendente(wn_status As Integer) As Boolean
        Dim wd_inicio As Date = Rotinas.data_sem_hora(dtInicio.DateTime)
        Dim wd_final As Date = Rotinas.data_sem_hora(dtFinal.DateTime)

        tbArquivos.Rows.Clear()
        Try
            exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbArquivos = WebServiceLocal.carrega_cadastro_padrao_int(VariaveisPublicas.wn_wregcliente, "co_arquivo", "dtarquivo", "cod_status", wn_status)
            Else
                Dim ws_ As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_ = Rotinas.criar_obj_web(0)
                tbArquivos = ws_.carrega_cadastro_padrao_int(VariaveisPublicas.wn_wregcliente, "co_arquivo", "dtarquivo", "cod_status", wn_status)
            End If
            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbArquivos) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            CoarquivoBindingSource.DataSource = tbArquivos
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' wl_mensagemloja is reset before each read. A file whose reader added no transactions is not
    ''' saved. After a save the read list is reloaded from the server, replacing tbArquivos and the
    ''' row appended locally by gravar_arquivo_lido.
    ''' </summary>
    Private Sub navLerNovo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLerNovo.LinkClicked
        wl_mensagemloja = False
        If carregar_arquivo() Then
            If tbTransacao.Rows.Count = 0 Then
                mensagem("Atenção!", "Este arquivo não possui movimento.")
                Exit Sub
            End If

            gravar_arquivo_lido()

            carrega_lido_pendente(1)
        End If
    End Sub

    Private Sub navConciliar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConciliar.LinkClicked
        ' Rows are taken from tbArquivos directly at the index returned by Rotinas.wn_linhadev, so
        ' that index must address tbArquivos rows, not only the visible grid order.
        If Not Rotinas.linha_valida(GridView1) Then Exit Sub

        ' A file without a store makes the user pick one in frmCO_LojasSelecionar; codigoarquivo
        ' is set and confirmaloja reset first, and the flow goes on only if confirmaloja is True
        ' when the dialog closes.
        If IsDBNull(tbArquivos.Rows(Rotinas.wn_linhadev(GridView1))("cod_loja")) Then
            stConcilia.codigoarquivo = tbArquivos.Rows(Rotinas.wn_linhadev(GridView1))("codigo")
            stConcilia.confirmaloja = False
            frmCO_LojasSelecionar.ShowDialog()
            If Not stConcilia.confirmaloja Then Exit Sub
        Else
            stConcilia.codigoloja = tbArquivos.Rows(Rotinas.wn_linhadev(GridView1))("cod_loja")
        End If

        ' The store name comes from the "loja" table loaded by carregar_dataset, so that method
        ' must have succeeded before reconciliation starts.
        stConcilia.nomeloja = find_dataset(dsTabelas.Tables("loja"), "codigo", "fantasia", stConcilia.codigoloja)
        With tbArquivos.Rows(Rotinas.wn_linhadev(GridView1))
            stConcilia.nomearquivo = .Item("nome")
            stConcilia.codigoarquivo = .Item("codigo")
            stConcilia.datainicio = .Item("dtinicio")
            stConcilia.datafinal = .Item("dtfinal")
            stConcilia.codadm = .Item("cod_adm")
            stConcilia.linhaarquivodataset = Rotinas.wn_linhadev(GridView1)
        End With
        stConcilia.conciliacaowbuy = False

        frmCO_Conciliar.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sends the parsed header, transactions and installments to the server, then mirrors the saved
    ''' header as a new row in tbArquivos. Any exception from either call path is reduced to a
    ''' generic connection message.
    ''' </summary>
    Public Function gravar_arquivo_lido()
        ' Runs before the save so that the store code read below, wn_lojaarquivo, reflects the
        ' file just read.
        determina_arquivo_de_uma_loja()
        Dim wl_retorno As Boolean = True
        Dim dtAux As DataTable = New DataTable

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtAux = WebServiceLocal.frmConciliacao_Gravar_Arquivo(VariaveisPublicas.wn_wregcliente, wn_lojaarquivo, tbArquivo, tbTransacao, tbParcelas)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws_ As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_ = Rotinas.criar_obj_web(0)
                dtAux = ws_.frmConciliacao_Gravar_Arquivo(VariaveisPublicas.wn_wregcliente, wn_lojaarquivo, tbArquivo, tbTransacao, tbParcelas)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If Not wl_retorno Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The server replies with one row: vf False carries a message to show; otherwise codigo
        ' holds the key of the stored file.
        If dtAux.Rows(0)("vf") = False Then
            erro_comum(dtAux.Rows(0)("mensagem"))
            Return False
        End If

        tbArquivos.Rows.Add()
        With tbArquivos.Rows(tbArquivos.Rows.Count - 1)
            .Item("codigo") = dtAux.Rows(0)("codigo")
            .Item("nome") = tbArquivo.Rows(0)("nome")
            .Item("cod_usuario") = tbArquivo.Rows(0)("cod_usuario")
            .Item("cod_tipo") = tbArquivo.Rows(0)("cod_tipo")
            .Item("cod_adm") = tbArquivo.Rows(0)("cod_adm")
            .Item("cod_status") = tbArquivo.Rows(0)("cod_status")
            ' A store code of 0 is stored as DBNull, which navConciliar later treats as "ask the
            ' user for a store".
            .Item("cod_loja") = IIf(wn_lojaarquivo = 0, DBNull.Value, wn_lojaarquivo)
            .Item("dtleitura") = tbArquivo.Rows(0)("dtleitura")
            .Item("dtarquivo") = tbArquivo.Rows(0)("dtarquivo")
            .Item("dtinicio") = tbArquivo.Rows(0)("dtinicio")
            .Item("dtfinal") = tbArquivo.Rows(0)("dtfinal")
            .Item("qtd") = tbArquivo.Rows(0)("qtd")
            .Item("qtdconciliado") = tbArquivo.Rows(0)("qtdconciliado")
            .Item("vlliquido") = tbArquivo.Rows(0)("vlliquido")
            .Item("vlconciliado") = tbArquivo.Rows(0)("vlconciliado")

            ' Marks the appended row as unchanged so it counts as already stored rather than as a
            ' pending insert.
            .AcceptChanges()
        End With

        Return True
    End Function

    ''' <summary>
    ''' Returns True only when a recognised, not yet stored file was confirmed and its reader did
    ''' not report failure.
    ''' </summary>
    Public Function carregar_arquivo() As Boolean
        OpenFileDialog1.Filter = "Arquivos de Retorno|*.*"
        OpenFileDialog1.FilterIndex = 2

        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        ' Cancelling the dialog leaves FileName empty, which ends the read here.
        If OpenFileDialog1.FileName.ToString() = "" Then Return False

        Dim wc_nomecompleto As String = Trim(OpenFileDialog1.FileName)
        Dim wc_nome As String = Trim(OpenFileDialog1.SafeFileName)

        Dim wl_retorno As Boolean = True
        If File.Exists(wc_nomecompleto) Then
            tbAdm.Rows.Clear()
            tbAdm = determina_administradora(wc_nome, wc_nomecompleto)
            ' cod_adm 0 is the "not recognised" marker set up by determina_administradora.
            If tbAdm.Rows(0)("cod_adm") = 0 Then
                mensagem("Atenção!", "Arquivo não reconhecido.")
                Return False
            End If

            ' Duplicate detection is by file name only (SafeFileName, without the folder).
            If Not arquivo_existe(wc_nome) Then Return False

            If Not confirma("Carregar", "Confirma leitura do arquivo ?") Then Return False

            ' The three working tables are cleared only after all checks pass, so a rejected file
            ' leaves the previous read untouched.
            tbArquivo.Rows.Clear()
            tbTransacao.Rows.Clear()
            tbParcelas.Rows.Clear()

            ' An administrator and type pair with no case below keeps wl_retorno True with empty
            ' tables; navLerNovo then reports that the file has no movement.
            Select Case tbAdm.Rows(0)("cod_adm")
                Case 1 'Cielo
                    Select Case tbAdm.Rows(0)("cod_tipo")
                        Case 1 'Transação
                            wl_retorno = ler_arquivo_CIELO_TRANSACAO(wc_nomecompleto, wc_nome)
                        Case 3 'Transação PIX
                            wl_retorno = ler_arquivo_CIELO_TRANSACAO_PIX(wc_nomecompleto, wc_nome)
                    End Select
                Case 2 'CredSystem
                    Select Case tbAdm.Rows(0)("cod_tipo")
                        Case 1 'transação
                            wl_retorno = ler_arquivo_CREDSYSTEM_TRANSACAO(wc_nomecompleto, wc_nome)
                    End Select
                Case 3 'Sorocred
                    Select Case tbAdm.Rows(0)("cod_tipo")
                        Case 1 'transação
                            wl_retorno = ler_arquivo_SOROCRED_TRANSACAO(wc_nomecompleto, wc_nome)
                    End Select
                Case 4 'Getnet
                    Select Case tbAdm.Rows(0)("cod_tipo")
                        Case 1 'transação - nome Extrato
                            wl_retorno = ler_arquivo_GETNET_TRANSACAO(wc_nomecompleto, wc_nome)
                        Case 2 'transação - nome CSV
                            wl_retorno = ler_arquivo_GETNET_TRANSACAO_CSV(wc_nomecompleto, wc_nome)
                    End Select
                Case 5 'rede
                    Select Case tbAdm.Rows(0)("cod_tipo")
                        Case 1 'transação
                            wl_retorno = ler_arquivo_REDE_TRANSACAO_CSV(wc_nomecompleto, wc_nome)
                    End Select
                Case 6 'sipag
                    Select Case tbAdm.Rows(0)("cod_tipo")
                        Case 1 'transação
                            wl_retorno = ler_arquivo_SIPAG_TRANSACAO(wc_nomecompleto, wc_nome)
                    End Select
            End Select

            Return wl_retorno
        Else
            MessageBox.Show("Arquivo não existe")
            Return False
        End If
    End Function

    Public Function arquivo_existe(wc_nome As String) As Boolean
        Dim tb As New DataTable

        Try
            exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tb = WebServiceLocal.carrega_cadastro_padrao_string(VariaveisPublicas.wn_wregcliente, "co_arquivo", "codigo", "nome", wc_nome)
            Else
                Dim ws_ As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_ = Rotinas.criar_obj_web(0)
                tb = ws_.carrega_cadastro_padrao_string(VariaveisPublicas.wn_wregcliente, "co_arquivo", "codigo", "nome", wc_nome)
            End If
            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tb) Then
                Rotinas.erro_comum("Não foi possível verificar se o arquivo já existe.")
                Return False
            End If

            If tb.Rows.Count <> 0 Then
                Rotinas.mensagem("Atenção!", "Já existe um arquivo com data de " & Format(tb.Rows(0)("dtarquivo"), "d") & " com o mesmo nome do arquivo selecionado.")
                Return False
            End If
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Classifies a file by its upper-cased name, testing rules in a fixed order where the first
    ''' match wins; the returned single row holds cod_adm, cod_tipo and, for dated names, dtarquivo.
    ''' No match leaves cod_adm and cod_tipo at 0.
    ''' </summary>
    Public Function determina_administradora(wc_nome As String, wc_nomecompleto As String) As DataTable
        Dim wtb As New DataTable
        wtb.Columns.Add("cod_adm", GetType(Integer))
        wtb.Columns.Add("cod_tipo", GetType(Integer))
        wtb.Columns.Add("dtarquivo", GetType(Date))

        wtb.Rows.Add()

        wtb.Rows(0)("cod_adm") = 0
        wtb.Rows(0)("cod_tipo") = 0

        wc_nome = UCase(wc_nome)

        If RotinasTexto.verificar_texto_existe_string(wc_nome, "CIELO03") Then
            wtb.Rows(0)("cod_adm") = 1
            wtb.Rows(0)("cod_tipo") = 1
            Return wtb
        End If
        If RotinasTexto.verificar_texto_existe_string(wc_nome, "EXTVISA") Then
            wtb.Rows(0)("cod_adm") = 1
            wtb.Rows(0)("cod_tipo") = 1
            Return wtb
        End If
        If RotinasTexto.verificar_texto_existe_string(wc_nome, "CIELO04") Then
            wtb.Rows(0)("cod_adm") = 1
            wtb.Rows(0)("cod_tipo") = 3 'Pix
            Return wtb
        End If
        If RotinasTexto.verificar_texto_existe_string(wc_nome, "CIELO16") Then
            wtb.Rows(0)("cod_adm") = 1
            wtb.Rows(0)("cod_tipo") = 3 'Pix
            Return wtb
        End If

        ' Names starting with "CRED" are classified before the content check below, so such files
        ' are never opened to look for the marker.
        If Mid(wc_nome, 1, 4) = "CRED" Then
            wtb.Rows(0)("cod_adm") = 2
            wtb.Rows(0)("cod_tipo") = 1 'TRANSACAO
            Return wtb
        End If

        ' Reached only when no earlier name rule matched; this reads the whole file, so every
        ' later rule costs a file scan first.
        If verificar_se_sorocred(wc_nomecompleto) Then
            wtb.Rows(0)("cod_adm") = 3
            wtb.Rows(0)("cod_tipo") = 1 'TRANSACAO
            Return wtb
        End If

        If UCase(Mid(wc_nome, 1, 10)) = "GETNETEXTR" Then
            wtb.Rows(0)("cod_adm") = 4
            wtb.Rows(0)("cod_tipo") = 1 'TRANSACAO
            Return wtb
        End If

        ' The date comes from characters 11 to 18 read as DDMMYYYY and reshaped to DD/MM/YYYY. If
        ' it is not a valid date the method still returns here with code 0, so a name starting
        ' "GETNETCSV" never reaches the later rules.
        If UCase(Mid(wc_nome, 1, 9)) = "GETNETCSV" Then
            Dim wc_data As String
            wc_data = Mid(wc_nome, 11, 8)
            wc_data = Mid(wc_data, 1, 2) & "/" & Mid(wc_data, 3, 2) & "/" & Mid(wc_data, 5, 4)
            If IsDate(wc_data) Then
                wtb.Rows(0)("cod_adm") = 4
                wtb.Rows(0)("cod_tipo") = 2 'TRANSACAO CSV
                wtb.Rows(0)("dtarquivo") = wc_data
            End If
            Return wtb
        End If

        ' Same as above, with the date at characters 6 to 13, right after "REDE" and one separator
        ' character.
        If UCase(Mid(wc_nome, 1, 4)) = "REDE" Then
            Dim wc_data As String
            wc_data = Mid(wc_nome, 6, 8)
            wc_data = Mid(wc_data, 1, 2) & "/" & Mid(wc_data, 3, 2) & "/" & Mid(wc_data, 5, 4)
            If IsDate(wc_data) Then
                wtb.Rows(0)("cod_adm") = 5
                wtb.Rows(0)("cod_tipo") = 1 'TRANSACAO CSV
                wtb.Rows(0)("dtarquivo") = wc_data
            End If
            Return wtb
        End If

        If UCase(Mid(wc_nome, 1, 5)) = "SIPAG" Then
            Dim wc_data As String = ""
            ' Day, month and year are read from characters 7 to 8, 10 to 11 and 13 to 16, so the
            ' name needs single separators at positions 6, 9 and 12, in the form SIPAG_dd_mm_yyyy.
            wc_data = Mid(wc_nome, 7, 2) & "/" & Mid(wc_nome, 10, 2) & "/" & Mid(wc_nome, 13, 4)
            If IsDate(wc_data) Then
                wtb.Rows(0)("cod_adm") = 6
                wtb.Rows(0)("cod_tipo") = 1 'TRANSACAO
                wtb.Rows(0)("dtarquivo") = wc_data
            End If
            Return wtb
        End If

        Return wtb
    End Function

    ''' <summary>
    ''' Scans lines until one has "SOROCRED" in characters 3 to 10, stopping at the first hit. Empty
    ''' lines are skipped, and the loop ends when ReadLine returns Nothing at end of file. A read
    ''' error shows its message and returns False, so the name falls through to the later rules.
    ''' </summary>
    Public Function verificar_se_sorocred(wc_nomecompleto As String) As Boolean
        Dim wl_retorno As Boolean = False
        Dim wc_linha As String
        Try
            Dim objReader As New System.IO.StreamReader(wc_nomecompleto)
            Do
                wc_linha = objReader.ReadLine()
                Dim wl_executar As Boolean = True
                If IsDBNull(wc_linha) Then wl_executar = False
                If wc_linha = "" Then wl_executar = False
                If wl_executar Then
                    If Mid(wc_linha, 3, 8) = "SOROCRED" Then
                        wl_retorno = True
                        Exit Do
                    End If
                End If
            Loop Until wc_linha Is Nothing
            objReader.Close()
        Catch Ex As Exception
            erro_comum(Ex.Message)
            Return False
        End Try
        Return wl_retorno
    End Function

    ''' <summary>
    ''' Stores the earliest and latest dtemissao of tbTransacao in tbArquivo row 0, which must
    ''' already exist. For emission dates D2, D1, D3 with D1 &lt; D2 &lt; D3, dtinicio becomes D1
    ''' and dtfinal D3.
    ''' </summary>
    Public Function determinar_periodo_emissao() As Boolean
        Dim wn_i As Integer
        ' The start sentinel is later than the end sentinel, so with no transactions both are
        ' written unchanged and dtinicio ends up after dtfinal.
        Dim wd_inicio As Date = "01/01/2050"
        Dim wd_final As Date = "01/01/1980"
        For wn_i = 0 To tbTransacao.Rows.Count - 1
            With tbTransacao.Rows(wn_i)
                If .Item("dtemissao") < wd_inicio Then wd_inicio = .Item("dtemissao")
                If .Item("dtemissao") > wd_final Then wd_final = .Item("dtemissao")
            End With
        Next
        tbArquivo.Rows(0)("dtinicio") = wd_inicio
        tbArquivo.Rows(0)("dtfinal") = wd_final
        Return True
    End Function

    ''' <summary>
    ''' Sums vlliquido over all transactions as Double and rounds to 2 decimals once at the end. For
    ''' example, 0.1 + 0.2 gives 0.30000000000000004, which is stored as 0.3. tbArquivo row 0 must
    ''' exist.
    ''' </summary>
    Public Function determinar_valor_total_lido() As Boolean
        Dim wn_i As Integer
        Dim wdbl_valor As Double
        wdbl_valor = 0
        For wn_i = 0 To tbTransacao.Rows.Count - 1
            With tbTransacao.Rows(wn_i)
                wdbl_valor = wdbl_valor + .Item("vlliquido")
            End With
        Next
        tbArquivo.Rows(0)("vlliquido") = Math.Round(wdbl_valor, 2)

        Return True
    End Function

End Class
