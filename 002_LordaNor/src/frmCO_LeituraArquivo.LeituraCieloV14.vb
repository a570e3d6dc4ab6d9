' Reads acquirer settlement text files line by line into a transient table keyed by each line's
' leading type code, then fills the form's shared tbArquivo, tbTransacao and tbParcelas tables.
' Each ler_arquivo_ function clears those three tables, scans the lines to note the header and
' trailer positions, and hands records to a ler_registro_ counterpart. Only after that does it
' build the single tbArquivo row. A file whose header date is on or before 29 February 2020 is
' rejected after parsing, which leaves the transaction and installment tables empty. Field
' positions are 1-based Mid offsets into fixed-width lines, monetary fields are digit strings with
' implied decimals, and tbAdm row 0 supplies the administrator code throughout.
Imports System.IO

Partial Public Class frmCO_LeituraArquivo
    Inherits DevExpress.XtraEditors.XtraForm

#Region "ROTINAS DE LEITURA DO ARQUIVO CIELO / TRANSAÇÃO"

    ''' <summary>
    ''' Returns True after filling the shared tables, and False when the file is dated too early or
    ''' any exception occurs; the wait indicator is closed on each of these paths.
    ''' </summary>
    Function ler_arquivo_CIELO_TRANSACAO_V14(wc_nomearquivo As String, wc_nomeresumido As String) As Boolean

        ' Holds every non-empty line with its first character as an integer type code, so later
        ' passes can reach records by index and look ahead from a starting row to its detail rows.
        Dim tbleitura As New DataTable
        tbleitura.Columns.Add("tipo", GetType(System.Int32))
        tbleitura.Columns.Add("linha", GetType(System.String))

        ' Row indexes of the type-0 header and the type-9 trailer; if either is absent it stays 0,
        ' and the first line is read in its place.
        Dim wn_linha1 As Integer
        Dim wn_linha2 As Integer

        Rotinas.exibir_aguardando()

        Try

            Using sr As New StreamReader(wc_nomearquivo)

            Dim line As String
            Do
                line = sr.ReadLine()

                Dim validar As Boolean = True

                If IsDBNull(line) Then validar = False
                ' In VB, Nothing compared with "" is True, so the final ReadLine result at end of
                ' file is not added; blank lines are skipped too.
                If line = "" Then validar = False

                If validar Then
                    tbleitura.Rows.Add()
                    ' The one-character code is converted into the Int32 column; a non-digit first
                    ' character throws, lands in the Catch and fails the whole read.
                    tbleitura.Rows(tbleitura.Rows.Count - 1)("tipo") = Mid(line, 1, 1)
                    tbleitura.Rows(tbleitura.Rows.Count - 1)("linha") = line
                End If

            Loop Until line Is Nothing
            End Using

            ' The three form tables are cleared before parsing so rows from a previous file never
            ' mix with this one.
            tbArquivo.Rows.Clear()
            tbTransacao.Rows.Clear()
            tbParcelas.Rows.Clear()

            ' PERCORRER O ARQUIVO
            For wn_x As Integer = 0 To tbleitura.Rows.Count - 1

                Dim drl As DataRow = tbleitura.Rows(wn_x)

                If drl("tipo") = 0 Then wn_linha1 = wn_x
                If drl("tipo") = 9 Then wn_linha2 = wn_x

                ' A transaction starts only at a type-1 line whose characters 19–20 are blank or
                ' "01" and whose characters 24–25 are "01"; type-1 lines with other values at
                ' 19–20 are picked up by ler_registro_ as further due-date rows of the record
                ' above them.
                If drl("tipo") = 1 _
                    And (Mid(drl("linha"), 19, 2) = "  " Or Mid(drl("linha"), 19, 2) = "01") _
                    And Mid(drl("linha"), 24, 2) = "01" Then
                    ler_registro_CIELO_TRANSACAO_V14(wn_x, tbleitura)
                End If

                drl = Nothing

            Next

            Dim wd_primeiro As Date
            ' The header's six characters from position 14 give the file date; this check runs
            ' only after every record has been parsed.
            wd_primeiro = Rotinas.data_concilia(Mid(tbleitura.Rows(wn_linha1)("linha"), 14, 6))
            ' For a date on or before 29 February 2020, parsed transactions and installments are
            ' discarded, and tbArquivo stays empty because its row is added only after this check.
            If wd_primeiro <= New Date(2020, 2, 29) Then
                Rotinas.mensagem("Atenção!", "Data do arquivo deve ser a partir de Março/2020")
                tbTransacao.Rows.Clear()
                tbParcelas.Rows.Clear()
                ler_arquivo_CIELO_TRANSACAO_V14 = False
                Rotinas.fechar_aguardando()
                Exit Function
            End If

            ' CARREGAR TABELA ARQUIVO
            tbArquivo.Rows.Add()
            tbArquivo.Rows(0)("nome") = wc_nomeresumido
            tbArquivo.Rows(0)("cod_usuario") = VariaveisPublicas.stUsuario.codigo
            tbArquivo.Rows(0)("cod_tipo") = 1
            tbArquivo.Rows(0)("cod_adm") = tbAdm.Rows(0)("cod_adm")
            tbArquivo.Rows(0)("cod_status") = 1
            tbArquivo.Rows(0)("dtleitura") = Today
            tbArquivo.Rows(0)("dtarquivo") = Rotinas.data_concilia(Mid(tbleitura.Rows(wn_linha1)("linha"), 14, 6))
            ' The declared record count comes from the trailer (11 characters from position 31),
            ' not from the number of transactions actually added.
            tbArquivo.Rows(0)("qtd") = Val(Mid(tbleitura.Rows(wn_linha2)("linha"), 31, 11))
            tbArquivo.Rows(0)("qtdconciliado") = 0
            tbArquivo.Rows(0)("vlconciliado") = 0

            ' Both helpers are called only once all three tables hold this file's data.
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
    ''' Expands the starting record at wn_linha into transactions and installments, using the
    ''' wn_periodos rows directly after it as detail lines and collecting due dates from the
    ''' starting row plus following type-1 continuation rows. Returns True in every case; failures
    ''' surface as exceptions in the caller's Try.
    ''' </summary>
    Function ler_registro_CIELO_TRANSACAO_V14(wn_linha As Integer, tb As DataTable) As Boolean

        Dim wn_qtdparcelas As Integer = 0
        Dim wn_vltransacao As Double = 0
        Dim wn_taxa As Double = 0
        Dim wn_vltaxa As Double = 0
        Dim wn_soma As Double = 0
        Dim wn_soma_taxa As Double = 0
        Dim wn_loja As Integer
        Dim wn_periodos As Integer

        ' Due dates in file order; installment n uses row n−1, so the first installment takes the
        ' starting record's own date at position 32.
        Dim tbperiodos As New DataTable
        tbperiodos.Columns.Add("vencimento", GetType(Date))

        tbperiodos.Rows.Add()
        tbperiodos.Rows(0)("vencimento") = Rotinas.data_concilia(Mid(tb.Rows(wn_linha)("linha"), 32, 6))

        Dim wn_posit As Integer = wn_linha + 1
        Dim drl As DataRow
        ' Scans forward until the trailer or the next starting record; with no type-9 row after
        ' it, indexing past the last row throws into the caller's Catch.
        Do

            drl = tb.Rows(wn_posit)

            If drl("tipo") = 9 Then Exit Do
            If drl("tipo") = 1 _
                And (Mid(drl("linha"), 19, 2) = "  " Or Mid(drl("linha"), 19, 2) = "01") Then Exit Do

            If drl("tipo") = 1 Then

                tbperiodos.Rows.Add()
                tbperiodos.Rows(tbperiodos.Rows.Count - 1)("vencimento") = Rotinas.data_concilia(Mid(drl("linha"), 32, 6))

            End If

            wn_posit = wn_posit + 1

            drl = Nothing

        Loop

        ' Number of detail rows (six characters at position 125); each row wn_linha + wn_y yields
        ' one transaction with its own card number, NSU and values.
        wn_periodos = Val(Mid(tb.Rows(wn_linha)("linha"), 125, 6))

        For wn_y As Integer = 1 To wn_periodos

            ' The store is resolved from the 10 characters at position 2; a result of 0 skips that
            ' detail row without adding anything.
            wn_loja = retorna_codigo_loja(tbAdm.Rows(0)("cod_adm"), Mid(tb.Rows(wn_linha)("linha"), 2, 10))

            If wn_loja <> 0 Then

                tbTransacao.Rows.Add()
                With tbTransacao.Rows(tbTransacao.Rows.Count - 1)

                    .Item("cod_status") = 1

                    .Item("cod_loja") = wn_loja

                    ' The three characters at 185 are what is passed to retorna_codigo_bandeira;
                    ' the same variable is reused below for the installment count read from the
                    ' detail row.
                    wn_qtdparcelas = Val(Mid(tb.Rows(wn_linha)("linha"), 185, 3))

                    .Item("cod_bandeira") = retorna_codigo_bandeira(tbAdm.Rows(0)("cod_adm"), wn_qtdparcelas)

                    .Item("dtemissao") = Rotinas.data_concilia(Mid(tb.Rows(wn_linha)("linha"), 13, 6))

                    ' Character 12 of the starting record sets the debit/credit flag: "5" gives
                    ' "D", anything else "C".
                    If Mid(tb.Rows(wn_linha)("linha"), 12, 1) = "5" Then
                        .Item("dc") = "D"
                    Else
                        .Item("dc") = "C"
                    End If

                    .Item("ncartao") = Mid(tb.Rows(wn_linha + wn_y)("linha"), 19, 19)

                    .Item("nsu") = Mid(tb.Rows(wn_linha + wn_y)("linha"), 93, 6)

                    If Mid(tb.Rows(wn_linha)("linha"), 223, 2) = "02" Then
                        .Item("tipoTEF") = "S"
                    Else
                        .Item("tipoTEF") = "N"
                    End If

                    ' A blank or zero installment count is treated as one payment, so each added
                    ' transaction gets at least one installment row.
                    wn_qtdparcelas = Val(Mid(tb.Rows(wn_linha + wn_y)("linha"), 62, 2))
                    If wn_qtdparcelas = 0 Then wn_qtdparcelas = 1

                    .Item("qtdparcelas") = wn_qtdparcelas

                    ' Single payments take the value at position 47; plans of two or more take the
                    ' 13 characters at position 114 as the transaction value.
                    If wn_qtdparcelas = 1 Then
                        wn_vltransacao = Val(Mid(tb.Rows(wn_linha + wn_y)("linha"), 47, 13))
                    Else
                        wn_vltransacao = Val(Mid(tb.Rows(wn_linha + wn_y)("linha"), 114, 13))
                    End If

                    ' Values carry two implied decimals, e.g. "0000000012345" → 12345 / 100 =
                    ' 123.45.
                    wn_vltransacao = wn_vltransacao / 100
                    wn_vltransacao = Math.Round(wn_vltransacao, 2)
                    .Item("vltransacao") = wn_vltransacao

                    ' The rate is four digits with two implied decimals, e.g. "0250" → 2.50, used
                    ' as a percentage in the fee step.
                    wn_taxa = Val(Mid(tb.Rows(wn_linha)("linha"), 210, 4))
                    wn_taxa = wn_taxa / 100
                    wn_taxa = Math.Round(wn_taxa, 2)
                    .Item("taxa") = wn_taxa

                    ' Running totals of net value and fee across installments; the transaction's
                    ' vlliquido and vltaxa are these sums, so they match its installments exactly
                    ' instead of being recomputed from the gross.
                    wn_soma = 0
                    wn_soma_taxa = 0
                    For wn_z As Integer = 1 To wn_qtdparcelas
                        tbParcelas.Rows.Add()
                        ' Links the installment to the transaction row just added through its
                        ' codigo column.
                        tbParcelas.Rows(tbParcelas.Rows.Count - 1)("cod_transacao") = .Item("codigo")
                        tbParcelas.Rows(tbParcelas.Rows.Count - 1)("nparcela") = wn_z
                        tbParcelas.Rows(tbParcelas.Rows.Count - 1)("plano") = wn_qtdparcelas

                        ' The first installment's gross comes from position 47, and every later
                        ' one from position 127.
                        If wn_z = 1 Then
                            wn_vltransacao = Val(Mid(tb.Rows(wn_linha + wn_y)("linha"), 47, 13))
                        Else
                            wn_vltransacao = Val(Mid(tb.Rows(wn_linha + wn_y)("linha"), 127, 13))
                        End If

                        wn_vltransacao = wn_vltransacao / 100
                        wn_vltransacao = Math.Round(wn_vltransacao, 2)
                        tbParcelas.Rows(tbParcelas.Rows.Count - 1)("vlbruto") = wn_vltransacao
                        tbParcelas.Rows(tbParcelas.Rows.Count - 1)("taxa") = wn_taxa
                        ' The fee is rounded per installment: 123.45 at 2.50 gives 3.08625 → 3.09,
                        ' so the net is 120.36.
                        wn_vltaxa = Math.Round(wn_vltransacao * wn_taxa / 100, 2)
                        tbParcelas.Rows(tbParcelas.Rows.Count - 1)("vltaxa") = wn_vltaxa
                        tbParcelas.Rows(tbParcelas.Rows.Count - 1)("vlliquido") = Math.Round(wn_vltransacao - wn_vltaxa, 2)

                        ' Needs at least as many collected due dates as installments; a shorter
                        ' list throws an index error into the caller's Catch.
                        tbParcelas.Rows(tbParcelas.Rows.Count - 1)("dtvencimento") = tbperiodos.Rows(wn_z - 1)("vencimento")

                        wn_soma = wn_soma + Math.Round(wn_vltransacao - wn_vltaxa, 2)
                        wn_soma_taxa = wn_soma_taxa + wn_vltaxa

                    Next

                    .Item("vlliquido") = Math.Round(wn_soma, 2)
                    .Item("vltaxa") = Math.Round(wn_soma_taxa, 2)

                End With

            End If

        Next

        Return True

    End Function

#End Region

#Region "ROTINAS DE LEITURA DO ARQUIVO CIELO / TRANSAÇÃO PIX"

    ''' <summary>
    ''' Same flow as the card reader, but every type-8 line is a record and the trailer count is
    ''' read from position 2.
    ''' </summary>
    Function ler_arquivo_CIELO_TRANSACAO_PIX_V14(wc_nomearquivo As String, wc_nomeresumido As String) As Boolean

        Dim tbleitura As New DataTable
        tbleitura.Columns.Add("tipo", GetType(System.Int32))
        tbleitura.Columns.Add("linha", GetType(System.String))

        Dim wn_linha1 As Integer
        Dim wn_linha2 As Integer

        Rotinas.exibir_aguardando()

        Try

            Dim sr As StreamReader
            sr = New StreamReader(wc_nomearquivo)

            Dim line As String
            Do
                line = sr.ReadLine()

                Dim validar As Boolean = True

                If IsDBNull(line) Then validar = False
                If line = "" Then validar = False

                If validar Then
                    tbleitura.Rows.Add()
                    tbleitura.Rows(tbleitura.Rows.Count - 1)("tipo") = Mid(line, 1, 1)
                    tbleitura.Rows(tbleitura.Rows.Count - 1)("linha") = line
                End If

            Loop Until line Is Nothing
            sr.Close()

            tbArquivo.Rows.Clear()
            tbTransacao.Rows.Clear()
            tbParcelas.Rows.Clear()

            ' PERCORRER O ARQUIVO
            For wn_x As Integer = 0 To tbleitura.Rows.Count - 1

                Dim drl As DataRow = tbleitura.Rows(wn_x)

                If drl("tipo") = 0 Then wn_linha1 = wn_x
                If drl("tipo") = 9 Then wn_linha2 = wn_x

                ' Every type-8 line is handed over; the record reader itself drops those without
                ' "01" at positions 12–13.
                If drl("tipo") = 8 Then
                    ler_registro_CIELO_TRANSACAO_PIX_V14(wn_x, tbleitura)
                End If

                drl = Nothing

            Next

            Dim wd_primeiro As Date
            wd_primeiro = Rotinas.data_concilia(Mid(tbleitura.Rows(wn_linha1)("linha"), 14, 6))
            If wd_primeiro <= New Date(2020, 2, 29) Then
                Rotinas.mensagem("Atenção!", "Data do arquivo deve ser a partir de Março/2020")
                tbTransacao.Rows.Clear()
                tbParcelas.Rows.Clear()
                ler_arquivo_CIELO_TRANSACAO_PIX_V14 = False
                Rotinas.fechar_aguardando()
                Exit Function
            End If

            ' CARREGAR TABELA ARQUIVO
            tbArquivo.Rows.Add()
            tbArquivo.Rows(0)("nome") = wc_nomeresumido
            tbArquivo.Rows(0)("cod_usuario") = VariaveisPublicas.stUsuario.codigo
            tbArquivo.Rows(0)("cod_tipo") = 1
            tbArquivo.Rows(0)("cod_adm") = tbAdm.Rows(0)("cod_adm")
            tbArquivo.Rows(0)("cod_status") = 1
            tbArquivo.Rows(0)("dtleitura") = Today
            tbArquivo.Rows(0)("dtarquivo") = Rotinas.data_concilia(Mid(tbleitura.Rows(wn_linha1)("linha"), 14, 6))
            ' Eleven characters from position 2 of the trailer.
            tbArquivo.Rows(0)("qtd") = Val(Mid(tbleitura.Rows(wn_linha2)("linha"), 2, 11))
            tbArquivo.Rows(0)("qtdconciliado") = 0
            tbArquivo.Rows(0)("vlconciliado") = 0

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
    ''' Maps one type-8 line to one debit transaction with exactly one installment. Returns False
    ''' only when positions 12–13 are not "01", and True otherwise, including when the store is
    ''' unknown and nothing is added.
    ''' </summary>
    Function ler_registro_CIELO_TRANSACAO_PIX_V14(wn_linha As Integer, tb As DataTable) As Boolean

        If Mid(tb.Rows(wn_linha)("linha"), 12, 2) <> "01" Then Return False

        Dim wn_loja As Integer = retorna_codigo_loja(tbAdm.Rows(0)("cod_adm"), Mid(tb.Rows(wn_linha)("linha"), 2, 10))

        If wn_loja <> 0 Then

            tbTransacao.Rows.Add()
            With tbTransacao.Rows(tbTransacao.Rows.Count - 1)

                .Item("cod_status") = 1

                .Item("cod_loja") = wn_loja

                ' A fixed code 50050 is passed to retorna_codigo_bandeira instead of a field from
                ' the line.
                .Item("cod_bandeira") = retorna_codigo_bandeira(tbAdm.Rows(0)("cod_adm"), 50050)

                .Item("dtemissao") = Rotinas.data_concilia(Mid(tb.Rows(wn_linha)("linha"), 14, 6))

                .Item("dc") = "D"

                .Item("ncartao") = ""

                ' The NSU is 15 characters from position 47, wider than the six used by the card
                ' reader.
                .Item("nsu") = Mid(tb.Rows(wn_linha)("linha"), 47, 15)

                If Mid(tb.Rows(wn_linha)("linha"), 160, 2) = "02" Then
                    .Item("tipoTEF") = "S"
                Else
                    .Item("tipoTEF") = "N"
                End If

                .Item("qtdparcelas") = 1

                ' Amounts are parsed with two implied decimals, and the rate with three.
                .Item("vltransacao") = retorna_valor_CIELO(Mid(tb.Rows(wn_linha)("linha"), 75, 13), 2)
                .Item("taxa") = retorna_valor_CIELO(Mid(tb.Rows(wn_linha)("linha"), 151, 5), 3)
                .Item("vlliquido") = retorna_valor_CIELO(Mid(tb.Rows(wn_linha)("linha"), 103, 13), 2)
                .Item("vltaxa") = retorna_valor_CIELO(Mid(tb.Rows(wn_linha)("linha"), 89, 13), 2)

            End With

            ' The installment repeats the transaction's gross, rate, net and fee fields, and takes
            ' its due date from six characters at position 68.
            tbParcelas.Rows.Add()
            With tbParcelas.Rows(tbTransacao.Rows.Count - 1)
                tbParcelas.Rows(tbParcelas.Rows.Count - 1)("cod_transacao") = tbTransacao.Rows(tbTransacao.Rows.Count - 1)("codigo")
                tbParcelas.Rows(tbParcelas.Rows.Count - 1)("nparcela") = 1
                tbParcelas.Rows(tbParcelas.Rows.Count - 1)("plano") = 1
                tbParcelas.Rows(tbParcelas.Rows.Count - 1)("vlbruto") = retorna_valor_CIELO(Mid(tb.Rows(wn_linha)("linha"), 75, 13), 2)
                tbParcelas.Rows(tbParcelas.Rows.Count - 1)("taxa") = retorna_valor_CIELO(Mid(tb.Rows(wn_linha)("linha"), 151, 5), 3)
                tbParcelas.Rows(tbParcelas.Rows.Count - 1)("vlliquido") = retorna_valor_CIELO(Mid(tb.Rows(wn_linha)("linha"), 103, 13), 2)
                tbParcelas.Rows(tbParcelas.Rows.Count - 1)("vltaxa") = retorna_valor_CIELO(Mid(tb.Rows(wn_linha)("linha"), 89, 13), 2)
                tbParcelas.Rows(tbParcelas.Rows.Count - 1)("dtvencimento") = Rotinas.data_concilia(Mid(tb.Rows(wn_linha)("linha"), 68, 6))

            End With

        End If

        Return True

    End Function

    ''' <summary>
    ''' Turns an implied-decimal digit string into a number by dividing by 10 to the power of the
    ''' given decimals, then rounds to two places and returns a Single.
    ''' </summary>
    Function retorna_valor_CIELO(wc_valor As String, wn_casasdecimais As Integer) As Single

        Dim wn_ret As Single = 0

        Dim wn_valor As Double = 0
        Dim wn_divisor As Integer

        ' Only counts from 0 to 5 set a divisor; any other count leaves it at 0.
        Select Case wn_casasdecimais
            Case 0 : wn_divisor = 1
            Case 1 : wn_divisor = 10
            Case 2 : wn_divisor = 100
            Case 3 : wn_divisor = 1000
            Case 4 : wn_divisor = 10000
            Case 5 : wn_divisor = 100000
        End Select

        wn_valor = Val(wc_valor)
        wn_valor = wn_valor / wn_divisor
        ' Rounding to two places applies even to three-decimal rates, e.g. "01234" with 3 → 1.234
        ' → 1.23.
        wn_valor = Math.Round(wn_valor, 2)
        wn_ret = wn_valor

        Return wn_ret

    End Function

#End Region

#Region "ROTINAS DE LEITURA DO ARQUIVO CREDSYSTEM / TRANSAÇÃO"

    ''' <summary>
    ''' The type is the first two characters kept as text, with "A0" for the header and "L9" for the
    ''' trailer, and all record parsing goes to a single call that receives the whole table.
    ''' </summary>
    Function ler_arquivo_CREDSYSTEM_TRANSACAO(wc_nomearquivo As String, wc_nomeresumido As String) As Boolean

        Dim tbleitura As New DataTable
        tbleitura.Columns.Add("tipo", GetType(System.String))
        tbleitura.Columns.Add("linha", GetType(System.String))

        Dim wn_linha1 As Integer
        Dim wn_linha2 As Integer

        Rotinas.exibir_aguardando()

        Try

            Dim sr As StreamReader
            sr = New StreamReader(wc_nomearquivo)

            Dim line As String
            Do
                line = sr.ReadLine()

                Dim validar As Boolean = True

                If IsDBNull(line) Then validar = False
                If line = "" Then validar = False

                If validar Then
                    tbleitura.Rows.Add()
                    tbleitura.Rows(tbleitura.Rows.Count - 1)("tipo") = Mid(line, 1, 2)
                    tbleitura.Rows(tbleitura.Rows.Count - 1)("linha") = line
                End If

            Loop Until line Is Nothing
            sr.Close()

            tbArquivo.Rows.Clear()
            tbTransacao.Rows.Clear()
            tbParcelas.Rows.Clear()

            ' PERCORRER O ARQUIVO
            For wn_x As Integer = 0 To tbleitura.Rows.Count - 1

                Dim drl As DataRow = tbleitura.Rows(wn_x)

                ' Only the header and trailer positions are recorded here; each stays 0 if absent.
                If drl("tipo") = "A0" Then wn_linha1 = wn_x
                If drl("tipo") = "L9" Then wn_linha2 = wn_x

                drl = Nothing

            Next

            ' TRANSACOES
            ler_registro_CREDSYSTEM_TRANSACAO(tbleitura)

            Dim wd_primeiro As Date
            ' The header date is eight characters from position 9, read with
            ' data_concilia_credsystem instead of the six-character form.
            wd_primeiro = Rotinas.data_concilia_credsystem(Mid(tbleitura.Rows(wn_linha1)("linha"), 9, 8))
            If wd_primeiro <= New Date(2020, 2, 29) Then
                Rotinas.mensagem("Atenção!", "Data do arquivo deve ser a partir de Março/2020")
                tbTransacao.Rows.Clear()
                tbParcelas.Rows.Clear()
                ler_arquivo_CREDSYSTEM_TRANSACAO = False
                Rotinas.fechar_aguardando()
                Exit Function
            End If

            ' CARREGAR TABELA ARQUIVO
            tbArquivo.Rows.Add()
            tbArquivo.Rows(0)("nome") = wc_nomeresumido
            tbArquivo.Rows(0)("cod_usuario") = VariaveisPublicas.stUsuario.codigo
            tbArquivo.Rows(0)("cod_tipo") = 1
            tbArquivo.Rows(0)("cod_adm") = tbAdm.Rows(0)("cod_adm")
            tbArquivo.Rows(0)("cod_status") = 1
            tbArquivo.Rows(0)("dtleitura") = Today
            tbArquivo.Rows(0)("dtarquivo") = Rotinas.data_concilia_credsystem(Mid(tbleitura.Rows(wn_linha1)("linha"), 9, 8))
            ' The declared count is the number of transactions actually added, since no trailer
            ' count is read.
            tbArquivo.Rows(0)("qtd") = tbTransacao.Rows.Count
            tbArquivo.Rows(0)("qtdconciliado") = 0
            tbArquivo.Rows(0)("vlconciliado") = 0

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

#End Region

End Class
