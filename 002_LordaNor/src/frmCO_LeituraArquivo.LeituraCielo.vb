' Reads fixed-width text files line by line into a temporary table, turns their detail records
' into rows of the form's shared tbTransacao and tbParcelas tables and adds one summary row to
' tbArquivo. Both readers clear those three tables first. They look up store and card-brand codes
' in the co_admloja and co_bandeira tables of dsTabelas and take the administrator code from the
' first row of tbAdm, so those tables must be loaded before reading. The card reader groups
' consecutive 'E' records that share a key into one transaction with one instalment per record,
' while ler_arquivo_CIELO_TRANSACAO_PIX turns each accepted '8' record into one transaction and
' one instalment. determina_arquivo_de_uma_loja works on the filled tbTransacao afterwards and
' sets wn_lojaarquivo.
Partial Public Class frmCO_LeituraArquivo
    Inherits DevExpress.XtraEditors.XtraForm

#Region "BANDEIRAS NUMERO...."
    ''' <summary>
    ''' Scans co_bandeira linearly for the first row matching both the administrator and the numeric
    ''' brand code and returns that row's codigo. If none matches, it warns the user and returns 0;
    ''' for example, an absent brand 999 shows a message and yields 0, which callers store as is.
    ''' </summary>
    Function retorna_codigo_bandeira(wn_codadm As Integer, wn_codbandeira As Integer) As Integer
        retorna_codigo_bandeira = 0
        For wn_i = 0 To dsTabelas.Tables("co_bandeira").Rows.Count - 1
            Dim row = dsTabelas.Tables("co_bandeira").Rows(wn_i)
            If row("cod_adm") = wn_codadm And row("cod_bandeira") = wn_codbandeira Then
                retorna_codigo_bandeira = row("codigo")
                Exit For
            End If
        Next
        If retorna_codigo_bandeira = 0 Then
            Rotinas.mensagem("Atenção!", "Bandeira não encontrada. Código: " & wn_codbandeira & ".")
        End If
    End Function
#End Region

#Region "BANDEIRAS DO TIPO DESCRIÇÃO...."
    ''' <summary>
    ''' Considers only this administrator's rows whose cod_bandeira is 0 and returns the codigo of
    ''' the first one for which verificar_texto_existe_string(input description, row description) is
    ''' True. Otherwise it warns and returns 0.
    ''' </summary>
    Function retorna_codigo_bandeira_descricao(wn_codadm As Integer, wc_descricao As String) As Integer
        retorna_codigo_bandeira_descricao = 0
        Dim dc_descricao = ""
        For wn_i = 0 To dsTabelas.Tables("co_bandeira").Rows.Count - 1
            Dim row = dsTabelas.Tables("co_bandeira").Rows(wn_i)
            If row("cod_adm") = wn_codadm And row("cod_bandeira") = 0 Then
                dc_descricao = row("descricao")
                If RotinasTexto.verificar_texto_existe_string(wc_descricao, dc_descricao) Then
                    retorna_codigo_bandeira_descricao = row("codigo")
                    Exit For
                End If
            End If
        Next
        If retorna_codigo_bandeira_descricao = 0 Then
            Rotinas.mensagem("Atenção!", "Bandeira não encontrada. Descrição: " & wc_descricao & ".")
        End If
    End Function
#End Region

#Region "BANDEIRAS DO TIPO LETRA...."
    ''' <summary>
    ''' Uses the same filter as the description lookup but tests the row's cod_bandeiraletra against
    ''' the given letter, with the arguments in the opposite order (row value first, input second).
    ''' The first hit wins, and a result of 0 triggers a warning quoting the letter.
    ''' </summary>
    Function retorna_codigo_bandeira_descricao_letra(wn_codadm As Integer, wc_letra As String) As Integer
        retorna_codigo_bandeira_descricao_letra = 0
        Dim dc_cod_bandeiraletra = ""
        For wn_i = 0 To dsTabelas.Tables("co_bandeira").Rows.Count - 1
            Dim row = dsTabelas.Tables("co_bandeira").Rows(wn_i)
            If row("cod_adm") = wn_codadm And row("cod_bandeira") = 0 Then
                dc_cod_bandeiraletra = row("cod_bandeiraletra")
                If RotinasTexto.verificar_texto_existe_string(dc_cod_bandeiraletra, wc_letra) Then
                    retorna_codigo_bandeira_descricao_letra = row("codigo")
                    Exit For
                End If
            End If
        Next
        If retorna_codigo_bandeira_descricao_letra = 0 Then
            Rotinas.mensagem("Atenção!", "Bandeira não encontrada. Código: " & wc_letra & ".")
        End If
    End Function
#End Region

#Region "CODIGO DA LOJA...."
    ''' <summary>
    ''' Matches the establishment string to co_admloja.estabelecimento by plain equality for the
    ''' given administrator, so padding and leading zeros must match the field exactly as the
    ''' readers slice it (10 characters in both).
    ''' </summary>
    Function retorna_codigo_loja(wn_codadm As Integer, wc_estabelecimento As String) As Integer
        retorna_codigo_loja = 0
        For wn_i = 0 To dsTabelas.Tables("co_admloja").Rows.Count - 1
            Dim row = dsTabelas.Tables("co_admloja").Rows(wn_i)
            If row("cod_adm") = wn_codadm And row("estabelecimento") = wc_estabelecimento Then
                retorna_codigo_loja = row("cod_loja")
                Exit For
            End If
        Next
        If retorna_codigo_loja = 0 Then
            ' wl_mensagemloja is set on every miss, so a message appears only while the flag is
            ' still False. Later unmatched stores still return 0, but silently.
            If Me.wl_mensagemloja = False Then
                Rotinas.mensagem("Atenção!", "Existe lançamento onde não foi encontrada a loja correspondente. Estabelecimento " & wc_estabelecimento & ".")
            End If
            Me.wl_mensagemloja = True
        End If
    End Function
    ''' <summary>
    ''' Counts changes of cod_loja between consecutive tbTransacao rows, starting from 0, and stops
    ''' once more than one store is seen. Example: 5,5,5 gives 1 and wn_lojaarquivo = 5, while 5,5,7
    ''' gives 2 and 0. Leading rows with store 0 are not counted, so 0,0,5 also yields 5, and an
    ''' empty table yields 0. The function always returns True.
    ''' </summary>
    Function determina_arquivo_de_uma_loja() As Boolean
        Dim wn_codlojaal = 0
        Dim wn_numerodelojas = 0
        For wn_i = 0 To tbTransacao.Rows.Count - 1
            Dim row = tbTransacao.Rows(wn_i)
            If row("cod_loja") <> wn_codlojaal Then
                wn_numerodelojas = wn_numerodelojas + 1
                wn_codlojaal = row("cod_loja")
            End If
            If wn_numerodelojas > 1 Then
                Exit For
            End If
        Next
        If wn_numerodelojas = 1 Then
            Me.wn_lojaarquivo = wn_codlojaal
        Else
            Me.wn_lojaarquivo = 0
        End If
        Return True
    End Function

#End Region

#Region "LEITURA DO CIELO....."
    ''' <summary>
    ''' Loads the whole file into tb before parsing anything. Any exception, such as a missing file
    ''' or an empty file with no row 0 to read the header from, is caught and reported through
    ''' erro_comum, and the function returns False with the wait indicator closed.
    ''' </summary>
    Function ler_arquivo_CIELO_TRANSACAO(wc_nomearquivo As String, wc_nomeresumido As String) As Boolean
        Dim tb As New DataTable
        tb.Columns.Add("tipo", GetType(String))
        tb.Columns.Add("linha", GetType(String))
        Rotinas.exibir_aguardando()
        Try
            Dim sr_StreamReader As New System.IO.StreamReader(wc_nomearquivo)
            ' Each non-empty line becomes a row whose tipo is its first character. Blank lines are
            ' skipped without ending the loop, which stops only when ReadLine returns Nothing at
            ' end of stream.
            Do
                Dim wc_texto As String = sr_StreamReader.ReadLine
                Dim wl_existe As Boolean = True
                If IsDBNull(wc_texto) Then wl_existe = False
                If wc_texto = "" Then wl_existe = False
                If wl_existe Then
                    tb.Rows.Add()
                    tb.Rows(tb.Rows.Count - 1)("tipo") = Mid(wc_texto, 1, 1)
                    tb.Rows(tb.Rows.Count - 1)("linha") = wc_texto
                End If
                If wc_texto Is Nothing Then Exit Do
            Loop
            sr_StreamReader.Close()
            ' Clearing happens only after reading succeeded, so a file that cannot be opened
            ' leaves the previous contents of the three tables untouched.
            tbArquivo.Rows.Clear()
            tbTransacao.Rows.Clear()
            tbParcelas.Rows.Clear()
            Dim wn_inicio_lote As Integer
            Dim wn_final_lote As Integer
            ' The last '0' row and the last '9' row win. With no '0' row, wn_inicio_lote stays 0
            ' and the first line is taken as the header.
            For wn_i = 0 To tb.Rows.Count - 1
                Dim row = tb.Rows(wn_i)
                If row("tipo") = "0" Then
                    wn_inicio_lote = wn_i
                End If
                If row("tipo") = "9" Then
                    wn_final_lote = wn_i
                End If
            Next
            ' Detail parsing runs over every line, regardless of the header and trailer positions
            ' found above.
            ler_registro_CIELO_TRANSACAO(tb)

            'ARQUIVO......
            Dim dt_arquivo As Date = Rotinas.data_concilia_cieloV15(Mid(tb.Rows(wn_inicio_lote)("linha"), 12, 8), "0")
            ' A rejected file has already been parsed, so its transactions and instalments are
            ' cleared and no file row is added.
            If dt_arquivo <= New Date(2020, 2, 29) Then
                Rotinas.mensagem("Atenção!", "Data do arquivo deve ser a partir de Março/2020")
                Me.tbTransacao.Rows.Clear()
                Me.tbParcelas.Rows.Clear()
                Rotinas.fechar_aguardando()
                Return False
            End If
            ' Writes to row 0, which relies on tbArquivo having been cleared above so that the new
            ' row is the only one.
            Me.tbArquivo.Rows.Add()
            Me.tbArquivo.Rows(0)("nome") = wc_nomeresumido
            Me.tbArquivo.Rows(0)("cod_usuario") = VariaveisPublicas.stUsuario.codigo
            Me.tbArquivo.Rows(0)("cod_tipo") = 1
            Me.tbArquivo.Rows(0)("cod_adm") = Me.tbAdm.Rows(0)("cod_adm")
            Me.tbArquivo.Rows(0)("cod_status") = 1
            Me.tbArquivo.Rows(0)("dtleitura") = Today
            Me.tbArquivo.Rows(0)("dtarquivo") = Rotinas.data_concilia_cieloV15(Mid(tb.Rows(wn_inicio_lote)("linha"), 12, 8), "0")
            ' qtd counts grouped transactions, not instalment rows.
            Me.tbArquivo.Rows(0)("qtd") = Me.tbTransacao.Rows.Count
            Me.tbArquivo.Rows(0)("qtdconciliado") = 0
            Me.tbArquivo.Rows(0)("vlconciliado") = 0
            ' These run only on the accepted path, after tbTransacao, tbParcelas and the file row
            ' are filled.
            determinar_periodo_emissao()
            determinar_valor_total_lido()
            Rotinas.fechar_aguardando()
            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Walks tb in order; consecutive valid 'E' records with the same 15-character key at column
    ''' 496 form one transaction, and each record adds an instalment. Net and fee sums are
    ''' accumulated per transaction and written back when the key changes or at the end. Example:
    ''' two records with gross 100.00 and net 97.50 give fees of 2.50 each, so the transaction gets
    ''' vlliquido 195.00 and vltaxa 5.00.
    ''' </summary>
    Function ler_registro_CIELO_TRANSACAO(tb As DataTable) As Boolean
        Dim wn_bandeira As Integer
        Dim wn_valordoliquido As Double = 0
        Dim wn_valordataxa As Double = 0
        Dim wn_valor_bruto As Double = 0
        Dim wn_valor_liquido As Double = 0
        Dim wn_valor_taxa As Double = 0
        Dim wc_nsuCIELO As String = ""
        For wn_i = 0 To tb.Rows.Count - 1
            If verificar_transacao_valida_cielo_v15(wn_i, tb) = True Then
                ' Only a change from the previous key opens a new transaction, so a key that
                ' reappears after a different key creates a second transaction.
                If wc_nsuCIELO <> Mid(tb.Rows(wn_i)("linha"), 496, 15) Then
                    wc_nsuCIELO = Mid(tb.Rows(wn_i)("linha"), 496, 15)
                    ' Flushes the sums of the transaction being closed before the new row becomes
                    ' the last one.
                    If Me.tbTransacao.Rows.Count <> 0 Then
                        Me.tbTransacao.Rows(Me.tbTransacao.Rows.Count - 1)("vlliquido") = Math.Round(wn_valordoliquido, 2)
                        Me.tbTransacao.Rows(Me.tbTransacao.Rows.Count - 1)("vltaxa") = Math.Round(wn_valordataxa, 2)
                        wn_valordoliquido = 0
                        wn_valordataxa = 0
                    End If
                    Me.tbTransacao.Rows.Add()
                    With Me.tbTransacao.Rows(Me.tbTransacao.Rows.Count - 1)
                        .Item("cod_status") = 1
                        .Item("cod_loja") = retorna_codigo_loja(Me.tbAdm.Rows(0)("cod_adm"), Mid(tb.Rows(wn_i)("linha"), 2, 10))
                        wn_bandeira = Val(Mid(tb.Rows(wn_i)("linha"), 12, 3))
                        .Item("cod_bandeira") = retorna_codigo_bandeira(Me.tbAdm.Rows(0)("cod_adm"), wn_bandeira)
                        .Item("dtemissao") = Rotinas.data_concilia_cieloV15(Mid(tb.Rows(wn_i)("linha"), 582, 8), "E")
                        ' The movement code at columns 28-29 decides the sign: '01' gives D, and
                        ' '02' and '03' give C. Code '03' also takes the instalment count from
                        ' columns 20-21.
                        If Mid(tb.Rows(wn_i)("linha"), 28, 2) = "01" Then
                            .Item("dc") = "D"
                        Else
                            .Item("dc") = "C"
                        End If
                        ' Keeps only the first 6 and last 4 card characters, around a fixed mask.
                        .Item("ncartao") = Mid(tb.Rows(wn_i)("linha"), 166, 6) & "****" & Mid(tb.Rows(wn_i)("linha"), 172, 4)
                        .Item("nsu") = Mid(tb.Rows(wn_i)("linha"), 176, 6)
                        If Mid(tb.Rows(wn_i)("linha"), 541, 3) = "008" Then
                            .Item("tipoTEF") = "S"
                        Else
                            .Item("tipoTEF") = "N"
                        End If
                        If Mid(tb.Rows(wn_i)("linha"), 28, 2) = "03" Then
                            .Item("qtdparcelas") = Val(Mid(tb.Rows(wn_i)("linha"), 20, 2))
                        Else
                            .Item("qtdparcelas") = 1
                        End If
                        ' vltransacao and taxa come from the first record of the group only; later
                        ' records contribute only to the instalment rows and to the net and fee
                        ' sums.
                        .Item("vltransacao") = Rotinas.valor_concilia_cieloV15(Mid(tb.Rows(wn_i)("linha"), 248, 13))
                        .Item("taxa") = Rotinas.valor_concilia_cieloV15(Mid(tb.Rows(wn_i)("linha"), 242, 5))
                        .Item("codigoauxiliar") = Trim(Mid(tb.Rows(wn_i)("linha"), 222, 10))
                    End With
                End If
                With Me.tbTransacao.Rows(Me.tbTransacao.Rows.Count - 1)
                    Me.tbParcelas.Rows.Add()
                    ' Links the instalment through the transaction's codigo, which this method
                    ' never assigns, so it holds whatever tbTransacao supplies after Rows.Add.
                    Me.tbParcelas.Rows(Me.tbParcelas.Rows.Count - 1)("cod_transacao") = .Item("codigo")
                    If Mid(tb.Rows(wn_i)("linha"), 28, 2) = "03" Then
                        ' For code '03', the instalment number comes from columns 18-19 and the
                        ' plan from columns 20-21; for example, '0210' gives instalment 2 of plan
                        ' 10. Other codes give a single instalment 1 of 1.
                        Me.tbParcelas.Rows(Me.tbParcelas.Rows.Count - 1)("nparcela") = Val(Mid(tb.Rows(wn_i)("linha"), 18, 2))
                        Me.tbParcelas.Rows(Me.tbParcelas.Rows.Count - 1)("plano") = Val(Mid(tb.Rows(wn_i)("linha"), 20, 2))
                    Else
                        Me.tbParcelas.Rows(Me.tbParcelas.Rows.Count - 1)("nparcela") = 1
                        Me.tbParcelas.Rows(Me.tbParcelas.Rows.Count - 1)("plano") = 1
                    End If
                    wn_valor_bruto = Rotinas.valor_concilia_cieloV15(Mid(tb.Rows(wn_i)("linha"), 262, 13))
                    wn_valor_liquido = Rotinas.valor_concilia_cieloV15(Mid(tb.Rows(wn_i)("linha"), 276, 13))
                    ' The fee is derived as gross minus net and rounded per instalment, rather
                    ' than read from the file.
                    wn_valor_taxa = Math.Round(wn_valor_bruto - wn_valor_liquido, 2)
                    wn_valordoliquido = wn_valordoliquido + wn_valor_liquido
                    wn_valordataxa = wn_valordataxa + wn_valor_taxa
                    Me.tbParcelas.Rows(Me.tbParcelas.Rows.Count - 1)("vlbruto") = wn_valor_bruto
                    Me.tbParcelas.Rows(Me.tbParcelas.Rows.Count - 1)("vlliquido") = wn_valor_liquido
                    Me.tbParcelas.Rows(Me.tbParcelas.Rows.Count - 1)("taxa") = Rotinas.valor_concilia_cieloV15(Mid(tb.Rows(wn_i)("linha"), 242, 5))
                    Me.tbParcelas.Rows(Me.tbParcelas.Rows.Count - 1)("vltaxa") = wn_valor_taxa
                    Me.tbParcelas.Rows(Me.tbParcelas.Rows.Count - 1)("dtvencimento") = Rotinas.data_concilia_cieloV15(Mid(tb.Rows(wn_i)("linha"), 630, 8), "E")
                End With
            End If
        Next
        ' Closes the last group, which no key change would otherwise flush.
        If Me.tbTransacao.Rows.Count <> 0 Then
            Me.tbTransacao.Rows(Me.tbTransacao.Rows.Count - 1)("vlliquido") = Math.Round(wn_valordoliquido, 2)
            Me.tbTransacao.Rows(Me.tbTransacao.Rows.Count - 1)("vltaxa") = Math.Round(wn_valordataxa, 2)
        End If
        Return True
    End Function
    ''' <summary>
    ''' Follows the same load, clear, date-check and file-row steps as the card reader, but parses
    ''' details inside the scan: each '8' row is passed to ler_registro_CIELO_TRANSACAO_PIX as soon
    ''' as it is met.
    ''' </summary>
    Function ler_arquivo_CIELO_TRANSACAO_PIX(wc_nomearquivo As String, wc_nomeresumido As String) As Boolean
        Dim tb As New DataTable
        tb.Columns.Add("tipo", GetType(String))
        tb.Columns.Add("linha", GetType(String))
        Rotinas.exibir_aguardando()
        Try
            Dim sr_StreamReader As New System.IO.StreamReader(wc_nomearquivo)
            Do
                Dim wc_texto As String = sr_StreamReader.ReadLine
                Dim wl_existe As Boolean = True
                If IsDBNull(wc_texto) Then wl_existe = False
                If wc_texto = "" Then wl_existe = False
                If wl_existe Then
                    tb.Rows.Add()
                    tb.Rows(tb.Rows.Count - 1)("tipo") = Mid(wc_texto, 1, 1)
                    tb.Rows(tb.Rows.Count - 1)("linha") = wc_texto
                End If
                If wc_texto Is Nothing Then Exit Do
            Loop
            sr_StreamReader.Close()
            Me.tbArquivo.Rows.Clear()
            Me.tbTransacao.Rows.Clear()
            Me.tbParcelas.Rows.Clear()
            Dim wn_inicio_lote As Integer
            Dim wn_final_lote As Integer
            For wn_i = 0 To tb.Rows.Count - 1
                Dim row = tb.Rows(wn_i)
                If row("tipo") = "0" Then
                    wn_inicio_lote = wn_i
                End If
                If row("tipo") = "9" Then
                    wn_final_lote = wn_i
                End If
                If row("tipo") = "8" Then
                    ler_registro_CIELO_TRANSACAO_PIX(wn_i, tb)
                End If
            Next


            'ARQUIVO......
            Dim dt_arquivo As Date = Rotinas.data_concilia_cieloV15(Mid(tb.Rows(wn_inicio_lote)("linha"), 12, 8), "0")
            If dt_arquivo <= New Date(2020, 2, 29) Then
                Rotinas.mensagem("Atenção!", "Data do arquivo deve ser a partir de Março/2020")
                Me.tbTransacao.Rows.Clear()
                Me.tbParcelas.Rows.Clear()
                Rotinas.fechar_aguardando()
                Return False
            End If
            Me.tbArquivo.Rows.Add()
            Me.tbArquivo.Rows(0)("nome") = wc_nomeresumido
            Me.tbArquivo.Rows(0)("cod_usuario") = VariaveisPublicas.stUsuario.codigo
            Me.tbArquivo.Rows(0)("cod_tipo") = 1
            Me.tbArquivo.Rows(0)("cod_adm") = Me.tbAdm.Rows(0)("cod_adm")
            Me.tbArquivo.Rows(0)("cod_status") = 1
            Me.tbArquivo.Rows(0)("dtleitura") = Today
            Me.tbArquivo.Rows(0)("dtarquivo") = Rotinas.data_concilia_cieloV15(Mid(tb.Rows(wn_inicio_lote)("linha"), 12, 8), "0")
            Me.tbArquivo.Rows(0)("qtd") = Me.tbTransacao.Rows.Count
            Me.tbArquivo.Rows(0)("qtdconciliado") = 0
            Me.tbArquivo.Rows(0)("vlconciliado") = 0
            determinar_periodo_emissao()
            determinar_valor_total_lido()
            Rotinas.fechar_aguardando()
            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Turns one '8' record into one transaction and one instalment, but only when columns 12-13
    ''' are '01'. The caller ignores the False returned for other records.
    ''' </summary>
    Function ler_registro_CIELO_TRANSACAO_PIX(wn_linha As Integer, tb As DataTable) As Boolean
        If Mid(tb.Rows(wn_linha)("linha"), 12, 2) <> "01" Then Return False
        ' Unlike the card reader, a record whose store is not found is dropped entirely, although
        ' retorna_codigo_loja may still have shown its warning.
        Dim wn_loja = retorna_codigo_loja(Me.tbAdm.Rows(0)("cod_adm"), Mid(tb.Rows(wn_linha)("linha"), 2, 10))
        If wn_loja <> 0 Then
            Me.tbTransacao.Rows.Add()
            With Me.tbTransacao.Rows(Me.tbTransacao.Rows.Count - 1)
                .Item("cod_status") = 1
                .Item("cod_loja") = wn_loja
                ' The brand is looked up with a fixed numeric code rather than a file field. If
                ' co_bandeira has no row for it under this administrator, every record gets brand
                ' 0 and a warning.
                .Item("cod_bandeira") = retorna_codigo_bandeira(Me.tbAdm.Rows(0)("cod_adm"), 50050)
                ' Dates here are 6-character fields parsed by Rotinas.data_concilia, not the
                ' 8-character routine used for the header date.
                .Item("dtemissao") = Rotinas.data_concilia(Mid(tb.Rows(wn_linha)("linha"), 14, 6))
                .Item("dc") = "D"
                .Item("ncartao") = ""
                .Item("nsu") = Mid(tb.Rows(wn_linha)("linha"), 43, 15)
                If Mid(tb.Rows(wn_linha)("linha"), 160, 2) = "00" Then
                    .Item("tipoTEF") = "S"
                Else
                    .Item("tipoTEF") = "N"
                End If
                .Item("qtdparcelas") = 1
                .Item("vltransacao") = Rotinas.valor_concilia_cieloV15(Mid(tb.Rows(wn_linha)("linha"), 75, 13))
                .Item("taxa") = Rotinas.valor_concilia_cieloV15(Mid(tb.Rows(wn_linha)("linha"), 151, 5))
                ' Net and fee are both read from the file (columns 103 and 89) rather than derived
                ' from gross.
                .Item("vlliquido") = Rotinas.valor_concilia_cieloV15(Mid(tb.Rows(wn_linha)("linha"), 103, 13))
                .Item("vltaxa") = Rotinas.valor_concilia_cieloV15(Mid(tb.Rows(wn_linha)("linha"), 89, 13))
            End With
            Me.tbParcelas.Rows.Add()
            With Me.tbParcelas.Rows(Me.tbTransacao.Rows.Count - 1)
                .Item("cod_transacao") = Me.tbTransacao.Rows(Me.tbTransacao.Rows.Count - 1)("codigo")
                .Item("nparcela") = 1
                .Item("plano") = 1
                .Item("vlbruto") = Rotinas.valor_concilia_cieloV15(Mid(tb.Rows(wn_linha)("linha"), 75, 13))
                .Item("taxa") = Rotinas.valor_concilia_cieloV15(Mid(tb.Rows(wn_linha)("linha"), 151, 5))
                .Item("vlliquido") = Rotinas.valor_concilia_cieloV15(Mid(tb.Rows(wn_linha)("linha"), 103, 13))
                .Item("vltaxa") = Rotinas.valor_concilia_cieloV15(Mid(tb.Rows(wn_linha)("linha"), 89, 13))
                .Item("dtvencimento") = Rotinas.data_concilia(Mid(tb.Rows(wn_linha)("linha"), 68, 6))
            End With
        End If
        Return True
    End Function
    ''' <summary>
    ''' Returns True only for 'E' records whose movement code at columns 28-29 is 01, 02 or 03.
    ''' Every other record, including the header '0' and trailer '9', is skipped by the card reader.
    ''' </summary>
    Function verificar_transacao_valida_cielo_v15(wn_linha As Integer, tb As DataTable) As Boolean
        verificar_transacao_valida_cielo_v15 = False
        With tb.Rows(wn_linha)
            If .Item("tipo") = "E" Then
                If Mid(.Item("linha"), 28, 2) = "01" Or Mid(.Item("linha"), 28, 2) = "02" Or Mid(.Item("linha"), 28, 2) = "03" Then
                    verificar_transacao_valida_cielo_v15 = True
                End If
            End If
        End With
    End Function
#End Region


End Class
