''' <summary>
''' Gathers the program's shared helper routines: date parsing and formatting, Portuguese spelling
''' of money amounts, check-digit generation and validation (EAN, modulo 11, CNPJ, CPF),
''' discount-chain arithmetic, DataTable row builders and lookups, and UI helpers for message
''' dialogs, splash forms, grid layouts and per-user option blocking. Most text building leans on
''' strzeron for zero padding and on 1-based Mid slicing. The dialog helpers pass their text to the
''' forms through shared variables set just before ShowDialog. The access helpers combine the user
''' type in stUsuario with the blocked-option table loaded in frmInicial.dsAcesso. Config, folder
''' and layout files are read and written relative to CurDir, so their location follows the
''' process's current directory at call time.
''' </summary>
Module Rotinas
    ''' <summary>
    ''' Returns a numeric key derived from tomorrow's date. A seven-digit code is built from "7",
    ''' the zero-padded day, the zero-padded month and the last two year digits. A fixed constant
    ''' chosen by the day of month is then subtracted, and the difference is returned as text. For
    ''' example, a code of 7050324 falls on day 5, whose constant 5897412 leaves "1152912".
    ''' </summary>
    Public Function retornar_chave_LordaNor_suporte() As String
        Dim date_atual As Date
        date_atual = Today
        ' Both the digits and the day constant come from tomorrow, so on the last day of a month
        ' or year the key already reflects the next month or year.
        Dim nova_data As Date = Today.AddDays(1)
        Dim wc_retorno As String
        Dim wn_codigodia As Integer
        ' strzeron pads day and month to two characters and Mid takes characters 3–4 of the
        ' four-digit year, so the string is always seven digits and well inside Int32 range for
        ' the conversion below.
        Dim wc_codigo As String = "7" & strzeron(nova_data.Day, 2) & strzeron(nova_data.Month, 2) & Mid(nova_data.Year, 3, 2)
        ' Every day from 1 to 31 has a case, so wn_codigodia is always assigned. Each constant is
        ' smaller than the lowest possible code, 7010100, so the subtraction below never goes
        ' negative.
        Select Case nova_data.Day
            Case 1
                wn_codigodia = 1254879
            Case 2
                wn_codigodia = 2568971
            Case 3
                wn_codigodia = 3568971
            Case 4
                wn_codigodia = 4588521
            Case 5
                wn_codigodia = 5897412
            Case 6
                wn_codigodia = 3454781
            Case 7
                wn_codigodia = 1258971
            Case 8
                wn_codigodia = 2368777
            Case 9
                wn_codigodia = 3659872
            Case 10
                wn_codigodia = 4587890
            Case 11
                wn_codigodia = 2555698
            Case 12
                wn_codigodia = 5648781
            Case 13
                wn_codigodia = 1542255
            Case 14
                wn_codigodia = 5698780
            Case 15
                wn_codigodia = 3658780
            Case 16
                wn_codigodia = 2255669
            Case 17
                wn_codigodia = 1255689
            Case 18
                wn_codigodia = 6985470
            Case 19
                wn_codigodia = 5897015
            Case 20
                wn_codigodia = 4456970
            Case 21
                wn_codigodia = 2569771
            Case 22
                wn_codigodia = 2322115
            Case 23
                wn_codigodia = 4788778
            Case 24
                wn_codigodia = 3698521
            Case 25
                wn_codigodia = 2589632
            Case 26
                wn_codigodia = 1478523
            Case 27
                wn_codigodia = 5698798
            Case 28
                wn_codigodia = 2233489
            Case 29
                wn_codigodia = 2478512
            Case 30
                wn_codigodia = 4589936
            Case 31
                wn_codigodia = 3556677
        End Select
        ' The Integer difference becomes a String by assignment with no padding, so the key's
        ' length follows the size of the difference.
        wc_retorno = Convert.ToInt32(wc_codigo) - wn_codigodia
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Accepts only the characters 0–9. Each character is passed to verificar_texto_existe_string
    ''' together with the digit set, and the first False result ends the loop with False. Signs,
    ''' decimal separators and spaces are rejected, unlike IsNumeric. An empty string runs no
    ''' iterations and returns True.
    ''' </summary>
    Public Function my_isnumeric(ByVal wc_texto As String) As Boolean
        Dim wn_loop As Integer
        Dim wc_letra As String
        Dim wn_len As Integer
        Dim wl_is As Boolean = True
        wn_len = Len(wc_texto)
        For wn_loop = 1 To wn_len
            wc_letra = Mid(wc_texto, wn_loop, 1)
            If verificar_texto_existe_string("0123456789", wc_letra) = False Then
                wl_is = False
                Exit For
            End If
        Next
        Return wl_is
    End Function
    ''' <summary>
    ''' Defines the columns of the two tables that describe insert, update and delete requests: one
    ''' row per command in tbTabelas and one row per field value in tbCampos, linked by the tabela
    ''' text. It must run once, on tables without these columns, before tabelas_IUD_inserirtabela
    ''' and tabelas_IUD_inserircampo, which address the columns by name. A second call on the same
    ''' tables throws because the column names already exist.
    ''' </summary>
    Public Function tabelas_IUD_criar(ByRef tbTabelas As DataTable, ByRef tbCampos As DataTable) As Boolean
        tbTabelas.Columns.Add("comando", GetType(String)) '1- incluir 2- alterar 3-excluir
        tbTabelas.Columns.Add("tabela", GetType(String))
        tbTabelas.Columns.Add("where", GetType(String))
        tbTabelas.Columns.Add("vlwhere", GetType(Integer))

        tbCampos.Columns.Add("tabela", GetType(String))
        tbCampos.Columns.Add("campo", GetType(String))
        tbCampos.Columns.Add("tipo", GetType(String)) 'numerico, data, texto , decimal  , bit
        ' The field row has one value column per supported type. tipo records which one carries
        ' the field's value, and tabelas_IUD_inserircampo still fills the others with whatever the
        ' caller passes.
        tbCampos.Columns.Add("vlint", GetType(Integer))
        tbCampos.Columns.Add("vldate", GetType(Date))
        tbCampos.Columns.Add("vlstring", GetType(String))
        tbCampos.Columns.Add("vldecimal", GetType(Decimal))
        tbCampos.Columns.Add("vlbit", GetType(Boolean))
        Return True
    End Function

    Public Function tabelas_IUD_inserirtabela(ByRef tbTabelas As DataTable, ByVal wc_comando As String, ByVal wc_tabela As String,
                                              ByVal wc_where As String, ByVal wn_vlwhere As Integer) As Boolean

        ' Rows.Add() appends an empty row at the end, and every following line reaches it through
        ' the last index, Rows.Count - 1. A column name missing from the schema throws here
        ' instead of producing a False result.
        tbTabelas.Rows.Add()
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("comando") = wc_comando
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("tabela") = wc_tabela
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("where") = wc_where
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("vlwhere") = wn_vlwhere
        Return True
    End Function
    ''' <summary>
    ''' Appends one field row for a table already named through tabelas_IUD_inserirtabela. All five
    ''' typed values are required parameters, so callers pass placeholder values for the types that
    ''' tipo does not select.
    ''' </summary>
    Public Function tabelas_IUD_inserircampo(ByRef tbCampos As DataTable, ByVal wc_tabela As String, ByVal wc_campo As String,
                                             ByVal wc_tipo As String, ByVal wn_vlint As Integer, ByVal wd_vldate As Date,
                                             ByVal wc_vlstring As String, ByVal wn_vldecimal As Decimal, ByVal wl_vlbit As Boolean) As Boolean

        tbCampos.Rows.Add()
        tbCampos.Rows(tbCampos.Rows.Count - 1)("tabela") = wc_tabela
        tbCampos.Rows(tbCampos.Rows.Count - 1)("campo") = wc_campo
        tbCampos.Rows(tbCampos.Rows.Count - 1)("tipo") = wc_tipo
        tbCampos.Rows(tbCampos.Rows.Count - 1)("vlint") = wn_vlint
        tbCampos.Rows(tbCampos.Rows.Count - 1)("vldate") = wd_vldate
        tbCampos.Rows(tbCampos.Rows.Count - 1)("vlstring") = wc_vlstring
        tbCampos.Rows(tbCampos.Rows.Count - 1)("vldecimal") = wn_vldecimal
        tbCampos.Rows(tbCampos.Rows.Count - 1)("vlbit") = wl_vlbit
        Return True
    End Function
    ''' <summary>
    ''' Defines the columns of six tables that together describe a query. They hold source tables
    ''' with a return mode and top count, selected fields, raw join text, typed filter conditions
    ''' with a sinal column, order fields and group fields. The tabelas_SELECT_inserir* functions
    ''' fill them by these names, so this must run first. The filter table stores its decimal value
    ''' as Single, matching tabelas_SELECT_inserirwhere, whereas the IUD field table uses Decimal.
    ''' </summary>
    Public Function tabelas_SELECT_criar(ByRef tbTabelas As DataTable, ByRef tbCampos As DataTable, ByRef tbJoin As DataTable,
                                         ByRef tbWhere As DataTable, ByRef tbOrder As DataTable, ByRef tbGroup As DataTable) As Boolean
        tbTabelas.Columns.Add("tabela", GetType(String))
        tbTabelas.Columns.Add("tabelaretorno", GetType(String))    ' primeira, ultimo, todas
        tbTabelas.Columns.Add("ntop", GetType(Integer))

        tbCampos.Columns.Add("tabela", GetType(String))
        tbCampos.Columns.Add("campo", GetType(String))

        tbJoin.Columns.Add("tabela", GetType(String))
        tbJoin.Columns.Add("textojoin", GetType(String))

        tbWhere.Columns.Add("tabela", GetType(String))
        tbWhere.Columns.Add("campo", GetType(String))
        tbWhere.Columns.Add("tipo", GetType(String)) 'numerico, data, texto , decimal  , bit
        tbWhere.Columns.Add("vlint", GetType(Integer))
        tbWhere.Columns.Add("vldate", GetType(Date))
        tbWhere.Columns.Add("vlstring", GetType(String))
        tbWhere.Columns.Add("vldecimal", GetType(Single))
        tbWhere.Columns.Add("vlbit", GetType(Boolean))
        tbWhere.Columns.Add("sinal", GetType(String))

        tbOrder.Columns.Add("tabela", GetType(String))
        tbOrder.Columns.Add("campo", GetType(String))

        tbGroup.Columns.Add("tabela", GetType(String))
        tbGroup.Columns.Add("campo", GetType(String))

        Return True
    End Function

    ''' <summary>
    ''' Like the other inserters below, it appends an empty row, fills it through Rows.Count - 1 and
    ''' always returns True. ntop and tabelaretorno are stored as given, with no check between them.
    ''' </summary>
    Public Function tabelas_SELECT_inserirtabela(ByRef tbTabelas As DataTable, ByVal wc_tabela As String, ByVal wc_tabelaretorno As String, ByVal wn_top As Integer) As Boolean
        tbTabelas.Rows.Add()
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("tabela") = wc_tabela
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("tabelaretorno") = wc_tabelaretorno
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("ntop") = wn_top
        Return True
    End Function
    Public Function tabelas_SELECT_inserircampos(ByRef tbCampos As DataTable, ByVal wc_tabela As String, ByVal wc_campo As String) As Boolean

        tbCampos.Rows.Add()
        tbCampos.Rows(tbCampos.Rows.Count - 1)("tabela") = wc_tabela
        tbCampos.Rows(tbCampos.Rows.Count - 1)("campo") = wc_campo
        Return True
    End Function
    Public Function tabelas_SELECT_inserirjoin(ByRef tbJoin As DataTable, ByVal wc_tabela As String, ByVal wc_textojoin As String) As Boolean

        tbJoin.Rows.Add()
        tbJoin.Rows(tbJoin.Rows.Count - 1)("tabela") = wc_tabela
        tbJoin.Rows(tbJoin.Rows.Count - 1)("textojoin") = wc_textojoin
        Return True
    End Function
    Public Function tabelas_SELECT_inserirorder(ByRef tbOrder As DataTable, ByVal wc_tabela As String, ByVal wc_campo As String) As Boolean

        tbOrder.Rows.Add()
        tbOrder.Rows(tbOrder.Rows.Count - 1)("tabela") = wc_tabela
        tbOrder.Rows(tbOrder.Rows.Count - 1)("campo") = wc_campo
        Return True
    End Function
    Public Function tabelas_SELECT_inserirgroup(ByRef tbGroup As DataTable, ByVal wc_tabela As String, ByVal wc_campo As String) As Boolean

        tbGroup.Rows.Add()
        tbGroup.Rows(tbGroup.Rows.Count - 1)("tabela") = wc_tabela
        tbGroup.Rows(tbGroup.Rows.Count - 1)("campo") = wc_campo
        Return True
    End Function
    ''' <summary>
    ''' Appends one filter condition. As with the IUD field rows, all typed values are passed and
    ''' tipo identifies the one that applies, while wc_sinal is stored beside them unchanged.
    ''' </summary>
    Public Function tabelas_SELECT_inserirwhere(ByRef tbWhere As DataTable, ByVal wc_tabela As String, ByVal wc_campo As String,
                                             ByVal wc_tipo As String, ByVal wn_vlint As Integer, ByVal wd_vldate As Date,
                                             ByVal wc_vlstring As String, ByVal wn_vldecimal As Single, ByVal wl_vlbit As Boolean, ByVal wc_sinal As String) As Boolean

        tbWhere.Rows.Add()
        tbWhere.Rows(tbWhere.Rows.Count - 1)("tabela") = wc_tabela
        tbWhere.Rows(tbWhere.Rows.Count - 1)("campo") = wc_campo
        tbWhere.Rows(tbWhere.Rows.Count - 1)("tipo") = wc_tipo
        tbWhere.Rows(tbWhere.Rows.Count - 1)("vlint") = wn_vlint
        tbWhere.Rows(tbWhere.Rows.Count - 1)("vldate") = wd_vldate
        tbWhere.Rows(tbWhere.Rows.Count - 1)("vlstring") = wc_vlstring
        tbWhere.Rows(tbWhere.Rows.Count - 1)("vldecimal") = wn_vldecimal
        tbWhere.Rows(tbWhere.Rows.Count - 1)("vlbit") = wl_vlbit
        tbWhere.Rows(tbWhere.Rows.Count - 1)("sinal") = wc_sinal
        Return True
    End Function
    ''' <summary>
    ''' Spells a money amount in Portuguese words. The fraction becomes whole centavos, the integer
    ''' part is spelled by getInteger and the centavos by getDecimal, and both are trimmed because
    ''' those helpers leave trailing spaces. Example: 1234.56 gives 56 centavos and "Mil, Duzentos e
    ''' Trinta e Quatro Reais e Cinquenta e Seis Centavos". Any exception along the way returns an
    ''' empty string.
    ''' </summary>
    Public Function Extenso(ByVal number As Decimal) As String
        Dim Centavos As Integer
        Try
            ' Int floors, so for a positive amount number - Int(number) is its fraction.
            ' Multiplied by 100 and rounded half-to-even, it becomes whole centavos; for example,
            ' 0.125 gives 12.5 and then 12.
            Centavos = Convert.ToInt32(Math.Round((number - Int(number)) * 100, MidpointRounding.ToEven))
            number = Int(number)

            If Centavos > 0 Then
                ' Exactly one real takes the singular form. Every other integer part goes through
                ' getInteger with the plural "Reais".
                If number = 1 Then
                    ' IIf chooses the singular "Centavo" only when the centavos count is exactly
                    ' 1.
                    Return ("Um Real e " & Trim(getDecimal(Centavos))) + IIf(Centavos = 1, " Centavo", " Centavos")
                Else
                    Return (Trim(getInteger(number)) & " Reais e " & Trim(getDecimal(Centavos))) + IIf(Centavos = 1, " Centavo", " Centavos")
                End If
            Else
                If number = 1 Then
                    Return "Um Real"
                Else
                    Return Trim(getInteger(number)) & " Reais"

                End If
            End If
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Spells 0–99, the centavos range. The number of centavos arrives narrowed to Byte from the
    ''' Integer that Extenso computes. Values 1–19 come straight from a table, and tens above that
    ''' are joined to a non-zero unit with " e ". Each word ends in a space, so callers trim. Zero
    ''' and anything above 99 give "". Example: 47 gives "Quarenta e Sete " plus one more trailing
    ''' space from the outer call.
    ''' </summary>
    Public Function getDecimal(ByVal number As Byte) As String


        Try
            Select Case (number)
                Case 0
                    Return ""
                Case 1 To 19
                    Dim arrTeens As String() = {"Um", "Dois", "Três", "Quatro", "Cinco", "Seis", "Sete", "Oito", "Nove", "Dez", "Onze", "Doze", "Treze", "Quatorze", "Quinze", "Dezesseis", "Dezessete", "Dezoito", "Dezenove"}
                    Return arrTeens(number - 1) & " "
                Case 20 To 99
                    Dim arrTys As String() = {"Vinte", "Trinta", "Quarenta", "Cinquenta", "Sessenta", "Setenta", "Oitenta", "Noventa"}
                    If number Mod 10 = 0 Then
                        ' number \ 10 - 2 maps tens digit 2..9 onto indexes 0..7; for example, 70
                        ' gives index 5, "Setenta".
                        Return arrTys((number \ 10) - 2) & " "
                    Else
                        ' The unit digit recurses into the 1–19 case. CByte narrows the Mod result
                        ' back to the Byte parameter type.
                        Return arrTys((number \ 10) - 2) & " e " & getDecimal(CByte((number Mod 10))) & " "

                    End If
                Case Else
                    Return ""
            End Select
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Spells a whole number in Portuguese by recursion. The value is split at thousands, millions
    ''' or billions, the high part is spelled by a recursive call, and the remainder is appended
    ''' after " e " when it is 100 or less, or after ", " when larger. Words keep trailing spaces
    ''' that the callers trim. Any exception returns "".
    ''' </summary>
    Public Function getInteger(ByVal number As Decimal) As String

        Dim Modulo As Decimal

        Try
            ' Fractions are discarded by flooring, so 12.9 is spelled as 12.
            number = Int(number)
            Select Case (number)
                Case Is < 0
                    ' A negative value recurses on its absolute value with a "-" prefix. After the
                    ' flooring above, -3.2 becomes -4 and is spelled "-Quatro ".
                    Return "-" & getInteger(-number)
                Case 0
                    Return ""
                Case 1 To 19
                    Dim arrTeens As String() = {"Um", "Dois", "Três", "Quatro", "Cinco", "Seis", "Sete", "Oito", "Nove", "Dez", "Onze", "Doze", "Treze", "Quatorze", "Quinze", "Dezesseis", "Dezessete", "Dezoito", "Dezenove"}
                    ' number - 1 indexes the 19-entry array, so 1 gives "Um" and 19 gives
                    ' "Dezenove".
                    Return arrTeens(number - 1) & " "
                Case 20 To 99
                    Dim arrTys As String() = {"Vinte", "Trinta", "Quarenta", "Cinquenta", "Sessenta", "Setenta", "Oitenta", "Noventa"}
                    If number Mod 10 = 0 Then
                        Return arrTys((number \ 10) - 2) & " "
                    Else
                        Return arrTys((number \ 10) - 2) & " e " & getInteger(number Mod 10)
                    End If
                ' One hundred alone is "Cem". 101–199 use "Cento" from the next case, for example
                ' 150 gives "Cento e Cinquenta ".
                Case 100
                    Return "Cem "
                Case 101 To 999
                    Dim arrHnds As String() = {"Cento", "Duzentos", "Trezentos", "Quatrocentos", "Quinhentos", "Seiscentos", "Setecentos", "Oitocentos", "Novecentos"}
                    If number Mod 100 = 0 Then
                        ' number \ 100 - 1 maps the hundreds digit 1..9 onto the array; for
                        ' example, 300 gives index 2, "Trezentos".
                        Return arrHnds((number \ 100) - 1) & " "
                    Else
                        Return arrHnds(number \ 100 - 1) & " e " & getInteger(number Mod 100) & ""
                    End If
                ' One thousand takes "Mil" without a preceding "Um". For example, 1005 has
                ' remainder 5 ≤ 100 and gives "Mil e Cinco ", while 1250 gives "Mil, Duzentos e
                ' Cinquenta ".
                Case 1000 To 1999
                    Modulo = number Mod 1000
                    Select Case Modulo
                        Case 0
                            Return "Mil"
                        Case Is <= 100
                            Return "Mil e " & getInteger(number Mod 1000) & ""
                        Case Else
                            Return "Mil, " & getInteger(number Mod 1000) & ""
                    End Select
                ' The thousands count is spelled first and "Mil" is appended directly after its
                ' trailing space. For example, 45300 gives "Quarenta e Cinco Mil, Trezentos ".
                Case 2000 To 999999
                    Modulo = number Mod 1000
                    Select Case Modulo
                        Case 0
                            Return getInteger(number \ 1000) & "Mil"
                        Case Is <= 100
                            Return getInteger(number \ 1000) & "Mil e " & getInteger(number Mod 1000) & ""
                        Case Else
                            Return getInteger(number \ 1000) & "Mil, " & getInteger(number Mod 1000) & ""
                    End Select
                ' An exact million is "Um Milhão". Otherwise getInteger(1) supplies "Um " before
                ' "Milhão", so 1000050 gives "Um Milhão e Cinquenta ".
                Case 1000000 To 1999999
                    Modulo = number Mod 1000000
                    Select Case Modulo
                        Case 0
                            Return "Um Milhão"
                        Case Is <= 100
                            Return getInteger(number \ 1000000) & "Milhão e " & getInteger(number Mod 1000000) & ""
                        Case Else
                            Return getInteger(number \ 1000000) & "Milhão, " & getInteger(number Mod 1000000) & ""
                    End Select
                ' Plural millions follow the same split. For example, 3000500 has remainder 500 >
                ' 100 and gives "Três Milhões, Quinhentos ".
                Case 2000000 To 999999999
                    Modulo = number Mod 1000000
                    Select Case Modulo
                        Case 0
                            Return getInteger(number \ 1000000) & " Milhões"
                        Case Is <= 100
                            Return getInteger(number \ 1000000) & "Milhões e " & getInteger(number Mod 1000000) & ""
                        Case Else
                            Return getInteger(number \ 1000000) & "Milhões, " & getInteger(number Mod 1000000) & ""
                    End Select
                ' Billions repeat the pattern with divisor 1000000000. The remainder recurses
                ' through the smaller cases.
                Case 1000000000 To 1999999999
                    Modulo = number Mod 1000000000
                    Select Case Modulo
                        Case 0
                            Return "Um Bilião"
                        Case Is <= 100
                            Return getInteger(number \ 1000000000) & "Bilião e " & getInteger(number Mod 1000000000) & ""
                        Case Else
                            Return getInteger(number \ 1000000000) & "Bilião, " & getInteger(number Mod 1000000000) & ""
                    End Select
                ' Case Else covers 2000000000 and above, which a Decimal argument can reach. The
                ' count of billions itself is spelled by recursion.
                Case Else
                    Modulo = number Mod 1000000000
                    Select Case Modulo
                        Case 0
                            Return getInteger(number \ 1000000000) & " Biliões"
                        Case Is <= 100
                            Return getInteger(number \ 1000000000) & "Biliões e " & getInteger(number Mod 1000000000) & ""
                        Case Else
                            Return getInteger(number \ 1000000000) & "Biliões, " & getInteger(number Mod 1000000000) & ""
                    End Select
            End Select
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Suggests a default month as two digits. During the first six days of a month it returns the
    ''' previous month, otherwise the current one. AddMonths(-1) in January yields December.
    ''' </summary>
    Public Function mes_padrao_combo() As String
        Dim dtaux As Date
        If Today.Day > 6 Then
            mes_padrao_combo = strzeron(Today.Month, 2)
        Else
            dtaux = Today.AddMonths(-1)
            mes_padrao_combo = strzeron(dtaux.Month, 2)
        End If
    End Function
    ''' <summary>
    ''' Kept in step with mes_padrao_combo. Only when the day is 6 or less and the month is January
    ''' does the year step back, so the pair then names December of the previous year.
    ''' </summary>
    Public Function ano_padrao_combo() As String
        If Today.Day > 6 Then
            ano_padrao_combo = strzeron(Today.Year, 4)
        Else
            If Today.Month = 1 Then
                ano_padrao_combo = strzeron(Today.Year - 1, 4)
            Else
                ano_padrao_combo = strzeron(Today.Year, 4)
            End If
        End If
    End Function
    ''' <summary>
    ''' Thin wrapper over Directory.Exists, which returns False rather than throwing for empty or
    ''' invalid paths and for folders the process cannot access.
    ''' </summary>
    Public Function verificar_pasta_existe(ByVal wc_pasta As String) As Boolean
        If System.IO.Directory.Exists(wc_pasta) = True Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Drops the time of day by writing day, month and year as dd/MM/yyyy text and parsing it back
    ''' with that exact pattern. The result is midnight of the same date.
    ''' </summary>
    Public Function primeira_hora(ByVal wd_data As Date) As Date
        Dim wd_retorno As Date
        Dim wc_data As String = strzeron(wd_data.Day, 2) & "/" & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)

        wd_retorno = Date.ParseExact(wc_data, "dd/MM/yyyy", Nothing)
        Return wd_retorno
    End Function
    ''' <summary>
    ''' Same midnight value, moved to 23:59:59 of that day. It serves as the inclusive upper end of
    ''' a one-day range.
    ''' </summary>
    Public Function ultima_hora(ByVal wd_data As Date) As Date
        Dim wd_retorno As Date
        Dim wc_data As String = strzeron(wd_data.Day, 2) & "/" & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)

        wd_retorno = Date.ParseExact(wc_data, "dd/MM/yyyy", Nothing)
        wd_retorno = wd_retorno.AddHours(23)
        wd_retorno = wd_retorno.AddMinutes(59)
        wd_retorno = wd_retorno.AddSeconds(59)
        Return wd_retorno
    End Function
    ''' <summary>
    ''' Reads an amount written as whole cents and returns currency units; for example, "000001250"
    ''' becomes 1250, then 12.5. Val reads leading numeric characters and stops at the first it
    ''' cannot use, giving 0 when there are none.
    ''' </summary>
    Public Function valor_concilia_cieloV15(ByVal wc_valor As String) As Double
        Dim wn_valor As Double = 0
        Dim wn_retorno As Double = 0
        wn_valor = Val(wc_valor)
        wn_valor = wn_valor / 100
        wn_valor = Math.Round(wn_valor, 2)
        wn_retorno = wn_valor
        Return wn_retorno
    End Function
    ''' <summary>
    ''' Converts a date field whose layout depends on the record type. "0" reads yyyymmdd and "E"
    ''' reads ddmmyyyy. Both are rearranged into dd/mm/yyyy text. Any other record type leaves the
    ''' text empty, and converting empty text to Date throws.
    ''' </summary>
    Public Function data_concilia_cieloV15(ByVal wc_data As String, ByVal wc_tiporegistro As String) As Date
        Dim wc_retorno As String = ""
        Dim wd_retorno As Date
        Select Case wc_tiporegistro
            Case "0" ' tipo de registro header aaaammdd
                wc_retorno = Mid(wc_data, 7, 2) & "/" & Mid(wc_data, 5, 2) & "/" & Mid(wc_data, 1, 4)
            Case "E" '  tipo registro de rodape 
                wc_retorno = Mid(wc_data, 1, 2) & "/" & Mid(wc_data, 3, 2) & "/" & Mid(wc_data, 5, 4)
        End Select
        ' The String-to-Date assignment is an implicit conversion that follows the current
        ' culture, so the dd/mm/yyyy order is read correctly only where the day comes first.
        wd_retorno = wc_retorno
        Return wd_retorno
    End Function


    ''' <summary>
    ''' Reads a yymmdd field and places it in the 2000s. Characters 5–6 are the day, 3–4 the month
    ''' and 1–2 the year, prefixed with "20".
    ''' </summary>
    Public Function data_concilia(ByVal wc_data As String) As Date
        Dim wc_retorno As String
        Dim wd_retorno As Date
        wc_retorno = Mid(wc_data, 5, 2) & "/" & Mid(wc_data, 3, 2) & "/" & "20" & Mid(wc_data, 1, 2)
        wd_retorno = wc_retorno
        Return wd_retorno
    End Function

    ''' <summary>
    ''' Reads a yyyymmdd field: characters 7–8 are the day, 5–6 the month and 1–4 the year.
    ''' </summary>
    Public Function data_concilia_credsystem(ByVal wc_data As String) As Date
        Dim wc_retorno As String
        Dim wd_retorno As Date
        wc_retorno = Mid(wc_data, 7, 2) & "/" & Mid(wc_data, 5, 2) & "/" & Mid(wc_data, 1, 4)
        wd_retorno = wc_retorno
        Return wd_retorno
    End Function

    ''' <summary>
    ''' Reads a ddmmyyyy field with no separators.
    ''' </summary>
    Public Function data_concilia_sorocred(ByVal wc_data As String) As Date
        Dim wc_retorno As String
        Dim wd_retorno As Date
        wc_retorno = Mid(wc_data, 1, 2) & "/" & Mid(wc_data, 3, 2) & "/" & Mid(wc_data, 5, 4)
        wd_retorno = wc_retorno
        Return wd_retorno
    End Function

    ''' <summary>
    ''' The first ten characters are taken as already being a full date text, and anything after
    ''' them is ignored.
    ''' </summary>
    Public Function data_concilia_getnet(ByVal wc_data As String) As Date
        Dim wc_retorno As String
        Dim wd_retorno As Date
        wc_retorno = Mid(wc_data, 1, 10)
        wd_retorno = wc_retorno
        Return wd_retorno
    End Function

    ''' <summary>
    ''' Same ddmmyyyy layout as the parser two functions above.
    ''' </summary>
    Public Function data_concilia_getnetextrato(ByVal wc_data As String) As Date
        Dim wc_retorno As String
        Dim wd_retorno As Date
        wc_retorno = Mid(wc_data, 1, 2) & "/" & Mid(wc_data, 3, 2) & "/" & Mid(wc_data, 5, 4)
        wd_retorno = wc_retorno
        Return wd_retorno
    End Function
    ''' <summary>
    ''' The whole field is converted as it stands, so its text must already be a date that the
    ''' current culture can read.
    ''' </summary>
    Public Function data_concilia_rede(ByVal wc_data As String) As Date
        Dim wc_retorno As String
        Dim wd_retorno As Date
        wc_retorno = wc_data
        wd_retorno = wc_retorno
        Return wd_retorno
    End Function

    ''' <summary>
    ''' Like the ten-character parser above, it keeps only the first ten characters.
    ''' </summary>
    Public Function data_concilia_sipag(ByVal wc_data As String) As Date
        Dim wc_retorno As String
        Dim wd_retorno As Date
        wc_retorno = Mid(wc_data, 1, 10)
        wd_retorno = wc_retorno
        Return wd_retorno
    End Function

    ''' <summary>
    ''' Normalises a possibly null database value to noon of its date and returns DBNull unchanged,
    ''' so the result can be written back to a nullable column. Day, Month and Year are late-bound
    ''' calls on the Object argument, so a value without those members fails at run time. The Object
    ''' return type carries either a Date or DBNull.
    ''' </summary>
    Public Function data12(ByVal wd_data As Object)
        Dim wd_retorno As Object
        If IsDBNull(wd_data) = True Then
            wd_retorno = DBNull.Value
        Else
            Dim wc_data As String = strzeron(wd_data.Day, 2) & "/" & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)
            wd_retorno = Date.ParseExact(wc_data, "dd/MM/yyyy", Nothing)
            wd_retorno = wd_retorno.AddHours(12)
        End If
        Return wd_retorno

    End Function

    ''' <summary>
    ''' Age in whole years up to today. It takes the difference in years and subtracts one when this
    ''' year's anniversary has not come yet, either because the month is earlier or because the
    ''' month is the same and the day is earlier. Example: a birth on day 20 of month 6, checked on
    ''' day 10 of month 6, gives the same month and 10 &lt; 20, so one year is subtracted. A future
    ''' date returns 0.
    ''' </summary>
    Public Function calcula_idade(ByVal wd_data As Date) As Integer
        Dim wn_meses As Integer
        Dim wn_idade As Integer = -1
        If IsDate(wd_data) = True Then
            If data_1_menorigual_2(wd_data, Today) = True Then
                wn_meses = 0
                ' wn_meses is the one-year correction, set only when today is still before the
                ' anniversary in the current year.
                If DateAndTime.Month(Today) = DateAndTime.Month(wd_data) Then
                    If DateAndTime.Day(Today) < DateAndTime.Day(wd_data) Then
                        wn_meses = 1
                    End If
                Else
                    If DateAndTime.Month(Today) < DateAndTime.Month(wd_data) Then
                        wn_meses = 1
                    End If
                End If
                wn_idade = DateAndTime.Year(Today) - DateAndTime.Year(wd_data) - wn_meses
            End If
        End If
        ' A future wd_data skips the calculation and leaves the initial -1, which this maps to 0.
        If wn_idade = -1 Then
            wn_idade = 0
        End If
        Return wn_idade
    End Function
    ''' <summary>
    ''' True when DateDiff's day count from wd_data1 to wd_data2 is zero or more. Two times on the
    ''' same calendar day count 0 in either order and so return True.
    ''' </summary>
    Public Function data_1_menorigual_2(ByVal wd_data1 As Date, ByVal wd_data2 As Date) As Boolean
        If DateAndTime.DateDiff(DateInterval.Day, wd_data1, wd_data2) >= 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Trims spaces, then copies the text while dropping CR (13) and LF (10). With wl_espaco, each
    ''' CR becomes one space and LF is still dropped, so a CRLF pair becomes a single space.
    ''' Example: "a" CR LF "b" gives "ab", or "a b" with wl_espaco.
    ''' </summary>
    Public Function tira_enter(ByVal wc_texto As String, Optional ByVal wl_espaco As Boolean = False) As String
        Dim wn_loop As Integer
        Dim wc_retorno As String = ""
        Dim wc_letra As String
        wc_texto = Trim(wc_texto)
        For wn_loop = 1 To Len(wc_texto)
            wc_letra = Mid(wc_texto, wn_loop, 1)
            If Asc(Mid(wc_texto, wn_loop, 1)) <> 13 And Asc(Mid(wc_texto, wn_loop, 1)) <> 10 Then
                wc_retorno = wc_retorno & wc_letra
            Else
                If wl_espaco = True Then
                    ' Only CR produces the space, so a lone LF line break joins the two lines with
                    ' no separator even when wl_espaco is set.
                    If Asc(Mid(wc_texto, wn_loop, 1)) = 13 Then
                        wc_retorno = wc_retorno & " "
                    End If

                End If
            End If
        Next
        tira_enter = wc_retorno
    End Function
    ''' <summary>
    ''' Removes one trailing CR or LF after trimming spaces. For text ending in CRLF only the LF
    ''' goes and the CR remains last.
    ''' </summary>
    Public Function tira_ultimo_enter(ByVal wc_texto As String) As String
        Dim wc_retorno As String = ""
        Dim wc_letra As String
        Dim wn_tam As Integer
        wc_texto = Trim(wc_texto)
        wn_tam = Len(wc_texto)
        wc_letra = Mid(wc_texto, wn_tam, 1)
        If Asc(wc_letra) = 13 Or Asc(wc_letra) = 10 Then
            wc_retorno = Mid(wc_texto, 1, wn_tam - 1)
        Else
            wc_retorno = wc_texto
        End If
        tira_ultimo_enter = wc_retorno
    End Function

    ''' <summary>
    ''' Same scan as tira_enter, but each CR and each LF is replaced by "|", so a CRLF pair yields
    ''' "||" and the line structure stays visible in one line of text.
    ''' </summary>
    Public Function incluir_tag_enter(ByVal wc_texto As String) As String
        Dim wn_loop As Integer
        Dim wc_retorno As String = ""
        Dim wc_letra As String
        wc_texto = Trim(wc_texto)
        For wn_loop = 1 To Len(wc_texto)
            wc_letra = Mid(wc_texto, wn_loop, 1)
            If Asc(Mid(wc_texto, wn_loop, 1)) <> 13 And Asc(Mid(wc_texto, wn_loop, 1)) <> 10 Then
                wc_retorno = wc_retorno & wc_letra
            Else
                wc_retorno = wc_retorno & "|"
            End If
        Next
        incluir_tag_enter = wc_retorno
    End Function
    ''' <summary>
    ''' Returns part wn_parte of the line as produced by bloco_da_linha, with surrounding spaces
    ''' trimmed.
    ''' </summary>
    Public Function parte_variavel_config(ByVal wc_variavel As String, ByVal wn_parte As Integer) As String
        Dim wc_retorno As String = ""
        wc_retorno = bloco_da_linha(wc_variavel, wn_parte)
        wc_retorno = Trim(wc_retorno)
        Return wc_retorno
    End Function
    ''' <summary>
    ''' Writes to the directory current at call time. A write error returns False; otherwise the
    ''' result is True.
    ''' </summary>
    Public Function gravar_config() As Boolean
        ' A fresh dataset is filled with one row from stLocal and written out, so config.xml is
        ' replaced by exactly one config row. Any previous content of the file is lost.
        Dim ds As New dsLocal
        ds.config.Rows.Add()
        With ds.config.Rows(0)
            .Item("melhoresmarcas") = stLocal.melhoresmarcas
            .Item("melhoresmodelos") = stLocal.melhoresmodelos
        End With

        ds.config.AcceptChanges()
        Try
            ds.config.WriteXml(CurDir() + "\config.xml")
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Produces a code from wn_codigo padded to nine digits followed by three chained modulo-11
    ''' check digits, each computed over everything built so far, with leading zeros then stripped.
    ''' Example 123: "000000123" gives 6, "0000001236" gives 0 (remainder 1), "00000012360" gives 9,
    ''' and the result is "123609".
    ''' </summary>
    Public Function gerar_cancelamento_generico(wn_codigo As Integer) As String
        Dim wc_codigo As String = strzeron(wn_codigo, 9)
        Dim wc_digito As String
        Dim wc_retorno As String = ""
        Dim wn_loop As Integer
        Dim wl_tem_zero As Boolean = True
        wc_digito = gera_digito_modulo11(wc_codigo)
        wc_codigo = wc_codigo & wc_digito
        wc_digito = gera_digito_modulo11(wc_codigo)
        wc_codigo = wc_codigo & wc_digito
        wc_digito = gera_digito_modulo11(wc_codigo)
        wc_codigo = wc_codigo & wc_digito
        Dim wn_tam As Integer = Len(wc_codigo)
        ' Characters are skipped only while they are leading zeros. After the first non-zero
        ' digit, every character, zeros included, is kept.
        For wn_loop = 1 To wn_tam
            If wl_tem_zero = True Then
                If Mid(wc_codigo, wn_loop, 1) <> "0" Then
                    wl_tem_zero = False
                    wc_retorno = wc_retorno & Mid(wc_codigo, wn_loop, 1)
                End If
            Else
                wc_retorno = wc_retorno & Mid(wc_codigo, wn_loop, 1)
            End If
        Next
        gerar_cancelamento_generico = wc_retorno
    End Function

    ''' <summary>
    ''' Appends one query request to a table the caller built. The ten columns written here must
    ''' already exist, because nothing in this function creates them. The join text and string key
    ''' are optional and default to empty.
    ''' </summary>
    Public Function inserir_pedido_select(ByVal tb As DataTable, ByVal wc_tbselect As String, ByVal wc_tbretorno As String, ByVal wc_campos As String, ByVal wc_campochave As String, ByVal wn_valorchave As Integer,
                                          ByVal wc_campochave2 As String, ByVal wn_valorchave2 As Integer, ByVal wc_tborder As String, Optional wc_innerjoin As String = "",
                                          Optional wc_campochavestring As String = "") As Boolean
        tb.Rows.Add()
        tb.Rows(tb.Rows.Count - 1)("tbselect") = wc_tbselect
        tb.Rows(tb.Rows.Count - 1)("tbretorno") = wc_tbretorno
        tb.Rows(tb.Rows.Count - 1)("campos") = wc_campos
        tb.Rows(tb.Rows.Count - 1)("campochave") = wc_campochave
        tb.Rows(tb.Rows.Count - 1)("valorchave") = wn_valorchave
        tb.Rows(tb.Rows.Count - 1)("campochave2") = wc_campochave2
        tb.Rows(tb.Rows.Count - 1)("valorchave2") = wn_valorchave2
        tb.Rows(tb.Rows.Count - 1)("tborder") = wc_tborder
        tb.Rows(tb.Rows.Count - 1)("innerjoin") = wc_innerjoin
        tb.Rows(tb.Rows.Count - 1)("campochavestring") = wc_campochavestring
        Return True
    End Function
    ''' <summary>
    ''' Builds a yymmdd text from two year digits, then month and day. Within one century these
    ''' strings sort as text in date order.
    ''' </summary>
    Public Function data_inverso(ByVal wd_data As Date) As String
        Dim wc_ano As String
        Dim wc_retorno As String
        wc_ano = strzeron(wd_data.Year, 4)
        wc_ano = Mid(wc_ano, 3, 2)
        wc_retorno = wc_ano & strzeron(wd_data.Month, 2) & strzeron(wd_data.Day, 2)
        Return wc_retorno
    End Function
    ''' <summary>
    ''' Builds a ddmmyyyy text with no separators, the same layout that several of the date parsers
    ''' above read back.
    ''' </summary>
    Public Function data_ddmmaaaa(ByVal wd_data As Date) As String
        Dim wc_ano As String
        Dim wc_retorno As String
        wc_ano = strzeron(wd_data.Year, 4)
        wc_retorno = strzeron(wd_data.Day, 2) & strzeron(wd_data.Month, 2) & wc_ano
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Loads folder settings from pastadigital.xml in the current directory into stDigital. The
    ''' settings are cleared first, so a missing file leaves them empty. fotos, docpagar and
    ''' funcionarios are read from row 0 unconditionally, while xmlpagar and xmlrecebimento are
    ''' optional columns that may be null. The online flags and the marketplace photo type then
    ''' override the folders. Any exception, such as a file with no rows, returns False.
    ''' </summary>
    Public Function verifica_nomes_pastas_digitais() As Boolean
        Dim ds As New dsLocal
        Dim fs As System.IO.FileInfo
        stDigital.pasta_fotos = ""
        stDigital.pasta_docpagar = ""
        stDigital.pasta_funcionarios = ""
        stDigital.xmlpagar = ""
        stDigital.xmlrecebimento = ""
        Try
            fs = New System.IO.FileInfo(CurDir() + "\pastadigital.xml")
            If fs.Exists = True Then
                ds.pastadigital.ReadXml(CurDir() + "\pastadigital.xml")
                If stDigital.fotosonline = True Then
                    stDigital.pasta_fotos = "ONLINE"
                End If
                stDigital.pasta_fotos = ds.pastadigital.Rows(0)("fotos")
                stDigital.pasta_docpagar = ds.pastadigital.Rows(0)("docpagar")
                stDigital.pasta_funcionarios = ds.pastadigital.Rows(0)("funcionarios")
                If ds.pastadigital.Columns.Contains("xmlpagar") = True Then
                    If IsDBNull(ds.pastadigital.Rows(0)("xmlpagar")) = False Then
                        stDigital.xmlpagar = ds.pastadigital.Rows(0)("xmlpagar")
                    End If
                End If
                If ds.pastadigital.Columns.Contains("xmlrecebimento") = True Then
                    If IsDBNull(ds.pastadigital.Rows(0)("xmlrecebimento")) = False Then
                        stDigital.xmlrecebimento = ds.pastadigital.Rows(0)("xmlrecebimento")
                    End If
                End If
            End If
            ' These overrides run whether or not the file existed and after its values were read,
            ' so a set online flag always wins over the folder stored in the file.
            If stDigital.fotosonline = True Then
                stDigital.pasta_fotos = "ONLINE"
            End If
            If stDigital.pagaronline = True Then
                stDigital.pasta_docpagar = "ONLINE"
            End If
            If stDigital.funcionariosonline = True Then
                stDigital.pasta_funcionarios = "ONLINE"
            End If
            ' Checked after the online flags, so photo type 4 replaces even an "ONLINE" photo
            ' folder with "FTP".
            If stMarketPlace.tipofotoproduto = 4 Then
                stDigital.pasta_fotos = "FTP"
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Replaces nulls in the five folder columns of row 0 with empty strings. pastadigital.xml is
    ''' rewritten only when something changed. Unlike the reader above, this requires a row and all
    ''' five columns, including xmlpagar and xmlrecebimento, to exist.
    ''' </summary>
    Public Function verifica_corrige_pastadigital_xml(ByVal tb As DataTable) As Boolean
        Dim wl_alterado As Boolean = False
        With tb.Rows(0)
            If IsDBNull(.Item("fotos")) = True Then
                .Item("fotos") = ""
                wl_alterado = True
            End If
            If IsDBNull(.Item("docpagar")) = True Then
                .Item("docpagar") = ""
                wl_alterado = True
            End If
            If IsDBNull(.Item("funcionarios")) = True Then
                .Item("funcionarios") = ""
                wl_alterado = True
            End If
            If IsDBNull(.Item("xmlpagar")) = True Then
                .Item("xmlpagar") = ""
                wl_alterado = True
            End If
            If IsDBNull(.Item("xmlrecebimento")) = True Then
                .Item("xmlrecebimento") = ""
                wl_alterado = True
            End If
        End With
        If wl_alterado = True Then
            tb.WriteXml(CurDir() + "\pastadigital.xml")
        End If
        Return True
    End Function
    ''' <summary>
    ''' Sets which nav bar items are enabled. User type 1 gets every item. For other users, each
    ''' item is enabled and then disabled if its Tag, read as an Integer, equals any cod_opcao in
    ''' the acesso_usuario_opcao table. That table therefore lists blocked options, not granted
    ''' ones. An item with no Tag converts to 0.
    ''' </summary>
    Public Function liberar_bloquear_botoes(ByVal navControl As DevExpress.XtraNavBar.NavBarControl) As Boolean
        Dim wl_bloqueado As Boolean
        Dim wn_loop1 As Integer
        Dim wn_loop2 As Integer
        If stUsuario.cod_tipo = 1 Then
            For wn_loop1 = 0 To navControl.Items.Count - 1
                navControl.Items(wn_loop1).Enabled = True
            Next
        Else
            For wn_loop1 = 0 To navControl.Items.Count - 1
                navControl.Items(wn_loop1).Enabled = True
                wl_bloqueado = False
                ' Linear scan of the blocked list for each item, stopping at the first match, so
                ' the work grows with items × rows.
                For wn_loop2 = 0 To frmInicial.dsAcesso.Tables("acesso_usuario_opcao").Rows.Count - 1
                    If CType(navControl.Items(wn_loop1).Tag, Integer) = frmInicial.dsAcesso.Tables("acesso_usuario_opcao").Rows(wn_loop2).Item("cod_opcao") Then
                        wl_bloqueado = True
                        Exit For
                    End If
                Next
                If wl_bloqueado = True Then
                    navControl.Items(wn_loop1).Enabled = False
                End If
            Next
        End If
        Return True
    End Function
    ''' <summary>
    ''' Same enable-then-block rule as liberar_bloquear_botoes, applied to ribbon items.
    ''' </summary>
    Public Function liberar_bloquear_botoes_ribbon(ByVal ribControl As DevExpress.XtraBars.Ribbon.RibbonControl) As Boolean
        Dim wl_bloqueado As Boolean
        Dim wn_loop1 As Integer
        Dim wn_loop2 As Integer
        If stUsuario.cod_tipo = 1 Then
            For wn_loop1 = 0 To ribControl.Items.Count - 1
                ribControl.Items(wn_loop1).Enabled = True
            Next
        Else
            For wn_loop1 = 0 To ribControl.Items.Count - 1
                ribControl.Items(wn_loop1).Enabled = True
                wl_bloqueado = False
                For wn_loop2 = 0 To frmInicial.dsAcesso.Tables("acesso_usuario_opcao").Rows.Count - 1
                    If CType(ribControl.Items(wn_loop1).Tag, Integer) = frmInicial.dsAcesso.Tables("acesso_usuario_opcao").Rows(wn_loop2).Item("cod_opcao") Then
                        wl_bloqueado = True
                        Exit For
                    End If
                Next
                If wl_bloqueado = True Then
                    ribControl.Items(wn_loop1).Enabled = False
                End If
            Next
        End If
        Return True
    End Function

    ''' <summary>
    ''' Reports whether an option code is available to the current user. Type-1 users always pass,
    ''' and others fail when the code appears in acesso_usuario_opcao.
    ''' </summary>
    Public Function verifica_se_opcao_liberada(wn_codigo As Integer) As Boolean
        Dim wn_loop1 As Integer
        Dim wl_retorno As Boolean = True
        If stUsuario.cod_tipo = 1 Then
            wl_retorno = True
        Else
            For wn_loop1 = 0 To frmInicial.dsAcesso.Tables("acesso_usuario_opcao").Rows.Count - 1
                If wn_codigo = frmInicial.dsAcesso.Tables("acesso_usuario_opcao").Rows(wn_loop1).Item("cod_opcao") Then
                    wl_retorno = False
                    Exit For
                End If
            Next
        End If
        ' A refusal also shows a modal message here, so callers only need to act on the returned
        ' False.
        If wl_retorno = False Then
            mensagem("Atenção!", "Opção não disponível para este usuário.")
        End If
        Return wl_retorno
    End Function

    ''' <summary>
    ''' Builds a month label from the date's two-digit year and the Portuguese month abbreviation.
    ''' For month 3 in a year ending in 25, wl_mesduplo adds the numeric month and gives "2503MAR"
    ''' when inverted or "03MAR25" otherwise. Without it the results are "25MAR" or "MAR25".
    ''' </summary>
    Public Function retorna_mes_ano(ByVal wd_data As Date, ByVal wl_invertido As Boolean, ByVal wl_mesduplo As Boolean) As String
        Dim wc_retorno As String = ""
        Dim wc_ano As String = Mid(wd_data.Year.ToString, 3, 2)
        Dim wc_mes As String = strzeron(wd_data.Month, 2)
        If wl_mesduplo = True Then
            If wl_invertido = True Then
                wc_retorno = wc_ano & wc_mes & mes_abreviado(wd_data.Month)
            Else
                wc_retorno = wc_mes & mes_abreviado(wd_data.Month) & wc_ano
            End If
        Else
            If wl_invertido = True Then
                wc_retorno = wc_ano & mes_abreviado(wd_data.Month)
            Else
                wc_retorno = mes_abreviado(wd_data.Month) & wc_ano
            End If
        End If

        Return wc_retorno
    End Function

    ''' <summary>
    ''' Returns three-letter uppercase Portuguese abbreviations for months 1–12 and an empty string
    ''' for any other number.
    ''' </summary>
    Public Function mes_abreviado(ByVal wn_mes As Integer) As String

        Select Case wn_mes
            Case 1
                Return "JAN"
            Case 2
                Return "FEV"
            Case 3
                Return "MAR"
            Case 4
                Return "ABR"
            Case 5
                Return "MAI"
            Case 6
                Return "JUN"
            Case 7
                Return "JUL"
            Case 8
                Return "AGO"
            Case 9
                Return "SET"
            Case 10
                Return "OUT"
            Case 11
                Return "NOV"
            Case 12
                Return "DEZ"
            Case Else
                Return ""
        End Select

    End Function

    ''' <summary>
    ''' Returns full uppercase Portuguese month names for 1–12 and an empty string otherwise.
    ''' </summary>
    Public Function mes_completo(ByVal wn_mes As Integer) As String

        Select Case wn_mes
            Case 1
                Return "JANEIRO"
            Case 2
                Return "FEVEREIRO"
            Case 3
                Return "MARÇO"
            Case 4
                Return "ABRIL"
            Case 5
                Return "MAIO"
            Case 6
                Return "JUNHO"
            Case 7
                Return "JULHO"
            Case 8
                Return "AGOSTO"
            Case 9
                Return "SETEMBRO"
            Case 10
                Return "OUTUBRO"
            Case 11
                Return "NOVEMBRO"
            Case 12
                Return "DEZEMBRO"
            Case Else
                Return ""
        End Select

    End Function

    ''' <summary>
    ''' The numbering follows .NET DayOfWeek, with 0 for Sunday through 6 for Saturday, so a
    ''' DayOfWeek value converted to Integer can be passed directly. Any other number, including 7,
    ''' returns an empty string.
    ''' </summary>
    Public Function semana_completo(ByVal wn_semana As Integer) As String

        Select Case wn_semana
            Case 1
                Return "Segunda-feira"
            Case 2
                Return "Terça-feira"
            Case 3
                Return "Quarta-feira"
            Case 4
                Return "Quinta-feira"
            Case 5
                Return "Sexta-feira"
            Case 6
                Return "Sábado"
            Case 0
                Return "Domingo"

            Case Else
                Return ""
        End Select

    End Function

    ''' <summary>
    ''' Creates a new SOAP client aimed at the address in wc_cnWeb, with equal send and receive
    ''' timeouts in minutes; 0 is replaced by 2. The function has no declared return type, so
    ''' callers receive an Object and use it late-bound or cast it.
    ''' </summary>
    Public Function criar_obj_web(ByVal wn_minutos As Integer)
        If wn_minutos = 0 Then
            wn_minutos = 2
        End If
        Dim obj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

        obj.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
        obj.Endpoint.Binding.ReceiveTimeout = New TimeSpan(0, wn_minutos, 0)
        obj.Endpoint.Binding.SendTimeout = New TimeSpan(0, wn_minutos, 0)
        Return obj

    End Function

    ''' <summary>
    ''' Treats a table as empty only when it has no columns. A table with columns but zero rows
    ''' returns False.
    ''' </summary>
    Public Function tb_Vazia(ByVal tbEntrada As DataTable) As Boolean
        Dim wl_retorno As Boolean = False

        If tbEntrada.Columns.Count = 0 Then
            wl_retorno = True
        End If
        Return wl_retorno
    End Function

    ''' <summary>
    ''' Saves the grid layout to XML\&lt;form name&gt;.xml under the current directory. Nothing here
    ''' creates the XML folder. With wl_exibirmensagem, success and failure are reported in dialogs,
    ''' and either way the result says whether the save succeeded.
    ''' </summary>
    Public Function salvar_layout_grid(ByVal grid As DevExpress.XtraGrid.Views.Grid.GridView, ByVal wc_nomeform As String, Optional wl_exibirmensagem As Boolean = True) As Boolean
        Dim wc_local = CurDir() + "\XML\" + Trim(wc_nomeform) + ".xml"
        Try
            grid.SaveLayoutToXml(wc_local)
            If wl_exibirmensagem = True Then
                mensagem("Atenção!", "Layout salvo com sucesso.")
            End If

            Return True
        Catch ex As Exception
            If wl_exibirmensagem = True Then
                erro_comum("Não foi possível salvar o layout.")
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Restores the layout saved by salvar_layout_grid using the same path rule. A missing file or
    ''' a restore error returns False without any message.
    ''' </summary>
    Public Function carregar_layout_grid(ByVal gridDEV As DevExpress.XtraGrid.Views.Grid.GridView, ByVal wc_nomeform As String) As Boolean
        Dim wc_local = CurDir() + "\XML\" + Trim(wc_nomeform) + ".xml"
        Dim fs As System.IO.FileInfo
        fs = New System.IO.FileInfo(wc_local)

        If fs.Exists = False Then
            Return False
        Else
            Try
                gridDEV.RestoreLayoutFromXml(wc_local)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End If
    End Function


    ''' <summary>
    ''' Deletes the saved layout file. With wl_exibirmensagem, it reports a missing file, asks for
    ''' confirmation and reports the outcome; without it, the file is deleted with no prompts.
    ''' </summary>
    Public Function excluir_layout_grid(ByVal wc_nomeform As String, Optional wl_exibirmensagem As Boolean = True) As Boolean
        Dim wc_local = CurDir() + "\XML\" + Trim(wc_nomeform) + ".xml"
        Dim fs As System.IO.FileInfo
        fs = New System.IO.FileInfo(wc_local)

        If fs.Exists = False Then
            If wl_exibirmensagem = True Then
                mensagem("Atenção!", "Arquivo de layout não existe.")
            End If
            Return False
        Else
            If wl_exibirmensagem = True Then
                ' Declining the confirmation returns False, the same result as a failure, so
                ' callers cannot tell the two apart.
                If confirma("Excluir", "Pode excluir o layout ?") = False Then
                    Return False
                End If
            End If
            Try
                fs.Delete()
                If wl_exibirmensagem = True Then
                    mensagem("Atenção!", "Layout excluído com sucesso.")
                End If
                Return True
            Catch ex As Exception
                If wl_exibirmensagem = True Then
                    erro_comum("Não foi possível excluir o Arquivo de layout.")
                End If
                Return False
            End Try
        End If
    End Function


    ''' <summary>
    ''' Shows the waiting form through the DevExpress SplashScreenManager. Errors are swallowed and
    ''' True is always returned, so the result does not show whether the form appeared.
    ''' </summary>
    Public Function exibir_aguardando() As Boolean
        Try
            DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(GetType(frmAguardando))
        Catch ex As Exception

        End Try
        Return True
    End Function
    Public Function exibir_aguardando_marketplace() As Boolean
        Try
            DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(GetType(frmAguardandoMP))
        Catch ex As Exception

        End Try
        Return True
    End Function


    ''' <summary>
    ''' Closes whichever form the splash manager currently shows. fechar_splash makes the same call,
    ''' so either function closes the waiting forms or the startup splash.
    ''' </summary>
    Public Function fechar_aguardando() As Boolean
        Try
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm()
        Catch ex As Exception

        End Try
        Return True
    End Function

    Public Function exibir_splash() As Boolean
        Try
            DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(GetType(SplashScreen1))
        Catch ex As Exception

        End Try
        Return True
    End Function


    Public Function fechar_splash() As Boolean
        Try
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm()
        Catch ex As Exception

        End Try
        Return True
    End Function

    ''' <summary>
    ''' KeyPress filter: True means the key falls outside the accepted set. Char.IsNumber also
    ''' accepts Unicode numeric characters beyond 0–9. The mytext parameter is not read.
    ''' </summary>
    Public Function so_numeros_dev(mye As KeyPressEventArgs, mytext As DevExpress.XtraEditors.TextEdit) As Boolean

        'Verifica se o evento é de números e de outras teclas de funçao
        If Char.IsNumber(mye.KeyChar) = False And Convert.ToInt32(mye.KeyChar) <> 8 And
            Convert.ToInt32(mye.KeyChar) <> 46 Then
            'Se não for então retorna verdadeiro (true)
            Return True
        Else
            ' Code 46 is '.', which passes the first test only to be refused here. The keys
            ' accepted overall are therefore digits and backspace.
            If mye.KeyChar = "." Then
                Return True
            Else
                'Para estas segunda condição é feito o preechimento do parametro
                'passado pela rotina desta maneira caso a pessoa digite alguma 
                'tecla de função ela poderar ser utilizada livremente
                Return False
            End If
        End If

    End Function

    ''' <summary>
    ''' Same filter, but '.' (46) and code 22 are accepted as well as digits and backspace.
    ''' </summary>
    Public Function so_numeros_dev_ponto(mye As KeyPressEventArgs, mytext As DevExpress.XtraEditors.TextEdit) As Boolean
        'Verifica se o evento é de números e de outras teclas de funçao
        If Char.IsNumber(mye.KeyChar) = False And Convert.ToInt32(mye.KeyChar) <> 8 And
           Convert.ToInt32(mye.KeyChar) <> 46 And Convert.ToInt32(mye.KeyChar) <> 22 Then
            'Se não for então retorna verdadeiro (true)
            Return True
        Else
            'Para estas segunda condição é feito o preechimento do parametro
            'passado pela rotina desta maneira caso a pessoa digite alguma 
            'tecla de função ela poderar ser utilizada livremente
            Return False
        End If

    End Function

    ''' <summary>
    ''' Pads the code to twelve digits and appends its EAN-13 check digit. For example, 123 gives
    ''' "000000000123", whose digit is 6, so the result is "0000000001236".
    ''' </summary>
    Public Function codigocompleto_ean13(wn_codigo As Integer) As String
        Dim wc_codigo As String
        wc_codigo = strzeron(wn_codigo, 12)
        Return wc_codigo & digito_ean13(wc_codigo)
    End Function
    ''' <summary>
    ''' EAN-13 weighting: odd positions count once and even positions three times. For
    ''' "000000000123" this gives 1×3 + 2×1 + 3×3 = 14, and the check digit is 10 - 4 = 6, or 0 when
    ''' the units digit is already 0.
    ''' </summary>
    Public Function digito_ean13(ByVal wc_codigo As String) As String
        Dim wn_digit As Integer = 0
        Dim wc_str As String = ""
        Dim wc_retorno As String = ""
        wn_digit += Val(Mid(wc_codigo, 1, 1))
        wn_digit += Val(Mid(wc_codigo, 2, 1)) * (3)
        wn_digit += Val(Mid(wc_codigo, 3, 1))
        wn_digit += Val(Mid(wc_codigo, 4, 1)) * (3)
        wn_digit += Val(Mid(wc_codigo, 5, 1))
        wn_digit += Val(Mid(wc_codigo, 6, 1)) * (3)
        wn_digit += Val(Mid(wc_codigo, 7, 1))
        wn_digit += Val(Mid(wc_codigo, 8, 1)) * (3)
        wn_digit += Val(Mid(wc_codigo, 9, 1))
        wn_digit += Val(Mid(wc_codigo, 10, 1)) * (3)
        wn_digit += Val(Mid(wc_codigo, 11, 1))
        wn_digit += Val(Mid(wc_codigo, 12, 1)) * (3)

        ' Padding the sum to three digits and taking the third character extracts its units digit.
        ' The largest possible sum is 6×9 + 6×27 = 216, which fits in three digits.
        wc_str = strzeron(wn_digit, 3)
        wn_digit = Val(Mid(wc_str, 3, 1))
        If wn_digit = 0 Then
            wc_retorno = "0"
        Else
            wc_retorno = Trim(Str(10 - wn_digit))
        End If
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Pads the code to seven digits and appends its EAN-8 check digit.
    ''' </summary>
    Public Function codigocompleto_ean8(wn_codigo As Integer) As String
        Dim wc_codigo As String
        wc_codigo = strzeron(wn_codigo, 7)
        Return wc_codigo & digito_ean8(wc_codigo)
    End Function
    ''' <summary>
    ''' EAN-8 weighting starts with 3 on the first of the seven digits. For example, "1234567" sums
    ''' 3+2+9+4+15+6+21 = 60, whose units digit 0 gives check digit 0, so the full code is
    ''' "12345670".
    ''' </summary>
    Public Function digito_ean8(ByVal wc_codigo As String) As String
        Dim wn_digit As Integer = 0
        Dim wc_str As String = ""
        Dim wc_retorno As String = ""
        wn_digit += Val(Mid(wc_codigo, 1, 1)) * (3)
        wn_digit += Val(Mid(wc_codigo, 2, 1))
        wn_digit += Val(Mid(wc_codigo, 3, 1)) * (3)
        wn_digit += Val(Mid(wc_codigo, 4, 1))
        wn_digit += Val(Mid(wc_codigo, 5, 1)) * (3)
        wn_digit += Val(Mid(wc_codigo, 6, 1))
        wn_digit += Val(Mid(wc_codigo, 7, 1)) * (3)
        wc_str = strzeron(wn_digit, 3)
        wn_digit = Val(Mid(wc_str, 3, 1))
        If wn_digit = 0 Then
            wc_retorno = "0"
        Else
            wc_retorno = Trim(Str(10 - wn_digit))
        End If
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Appends a modulo-11 digit to the decimal text of wn_codigo and converts back, so the result
    ''' is wn_codigo × 10 plus the digit; 123 becomes 1236. A code above 214748364 overflows CInt
    ''' and throws.
    ''' </summary>
    Public Function codigocompleto_modulo11(wn_codigo As Integer) As Integer
        Dim wc_codigo As String
        Dim wn_retorno As Integer = 0
        wc_codigo = CType(wn_codigo, String)
        wc_codigo = Trim(wc_codigo)
        Dim wc_modulo As String = gera_digito_modulo11(wc_codigo)
        Dim wc_codigocompleto As String
        wc_codigocompleto = wc_codigo & wc_modulo
        wn_retorno = CInt(wc_codigocompleto)
        Return wn_retorno
    End Function

    ''' <summary>
    ''' Weights run 2..9 from the rightmost character leftwards and wrap back to 2 after 9. The
    ''' digit is 11 minus the sum mod 11, with 10 and 11 becoming 0. For "000000123", 3×2 + 2×3 +
    ''' 1×4 = 16, remainder 5, digit 6. Val counts non-digit characters as 0.
    ''' </summary>
    Public Function gera_digito_modulo11(ByVal codigoautorizacao As String) As String
        Dim wn_len As Integer
        Dim wn_peso As Integer
        Dim wn_total As Integer
        Dim wn_loop As Integer
        Dim wn_modulo As Integer
        wn_len = Len(codigoautorizacao)
        wn_peso = 2
        wn_total = 0
        For wn_loop = wn_len To 1 Step -1
            wn_total += Val(Mid(codigoautorizacao, wn_loop, 1)) * (wn_peso)
            If wn_peso = 9 Then
                wn_peso = 2
            Else
                wn_peso = wn_peso + 1
            End If
        Next
        ' total - Int(total / 11) * 11 is total mod 11 computed through floor division. A
        ' remainder of 0 or 1 gives 11 or 10, which the next test maps to 0.
        wn_modulo = 11 - (wn_total - Int((wn_total / 11)) * 11)
        If wn_modulo = 10 Or wn_modulo = 11 Then
            wn_modulo = 0
        End If
        gera_digito_modulo11 = CStr(wn_modulo)
    End Function

    ''' <summary>
    ''' Left-pads the decimal digits of wc_var with zeros to wn_len characters, e.g. strzeron(7, 2)
    ''' gives "07". Longer values come back whole rather than cut, so strzeron(2025, 2) gives
    ''' "2025". With no declared return type, the result is an Object holding a String.
    ''' </summary>
    Public Function strzeron(ByVal wc_var As Long, ByVal wn_len As Byte)
        Dim n1 As Byte
        Dim wc_anted As String = ""
        Dim wc_conv As String = wc_var.ToString

        ' Returns early when the number already fills or exceeds the width, so the padding loop
        ' below runs only with a positive count.
        If Len(wc_conv) > wn_len Then
            Return wc_conv
        End If

        n1 = wn_len - Len(Trim(Str(wc_var)))
        For n1 = 1 To wn_len - Len(Trim(Str(wc_var)))
            wc_anted = wc_anted & "0"
        Next
        Return wc_anted & Trim(wc_var)
    End Function
    ''' <summary>
    ''' Builds dd/MM/yyyy from the parts with a literal "/", so the text does not depend on culture
    ''' settings.
    ''' </summary>
    Public Function format_data(ByVal wd_data As Date) As String
        Return strzeron(wd_data.Day, 2) & "/" & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)
    End Function
    ''' <summary>
    ''' Format "g" is the current culture's short date followed by short time.
    ''' </summary>
    Public Function data_completa() As String
        Return Format(Now, "g")
    End Function
    ''' <summary>
    ''' 24-hour time with each part zero-padded, independent of culture.
    ''' </summary>
    Public Function hora_minuto_segundo() As String
        Return strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2) & ":" & strzeron(Second(Now), 2)
    End Function
    Public Function hora_minuto() As String
        Return strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
    End Function
    ''' <summary>
    ''' Drops the time like primeira_hora but converts with CDate, so the dd/mm/yyyy text is read
    ''' according to the current culture.
    ''' </summary>
    Public Function data_sem_hora(ByVal wd_data As Date) As Date
        Dim wc_data As String = strzeron(wd_data.Day, 2) & "/" & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)
        Return CDate(wc_data)
    End Function

    ''' <summary>
    ''' Returns sale price divided by cost as a multiplier, e.g. cost 40 and sale 60 give 1.5. If
    ''' either value is zero the result is 0, so there is no division by zero.
    ''' </summary>
    Public Function calcula_markup(ByVal wn_custo As Single, ByVal wn_venda As Single) As Single
        Dim wn_retorno As Single = 0
        If wn_custo = 0 Or wn_venda = 0 Then
            wn_retorno = 0
        Else
            wn_retorno = wn_venda / wn_custo
        End If

        Return wn_retorno
    End Function

    ''' <summary>
    ''' Applies up to five successive percentage discounts to wn_valor, skipping zeros, and rounds
    ''' the result to cents. Example: 100 with discounts 10 and 5 gives 100 × 0.9 × 0.95 = 85.5. The
    ''' factors multiply, so their order does not change the result.
    ''' </summary>
    Public Function calcula_bonificacao(ByVal wn_valor As Single, ByVal wn_desc1 As Single, ByVal wn_desc2 As Single, ByVal wn_desc3 As Single, ByVal wn_desc4 As Single, ByVal wn_desc5 As Single) As Single
        Dim wn_bonificacao As Single
        wn_bonificacao = wn_valor
        If wn_desc1 <> 0 Then
            ' Each factor is rounded to six decimals before multiplying, which limits the Single
            ' error in a factor such as (100 - 12.5) / 100 = 0.875.
            wn_bonificacao = wn_bonificacao * Math.Round((100 - wn_desc1) / 100, 6)
        End If
        If wn_desc2 <> 0 Then
            wn_bonificacao = wn_bonificacao * Math.Round((100 - wn_desc2) / 100, 6)
        End If
        If wn_desc3 <> 0 Then
            wn_bonificacao = wn_bonificacao * Math.Round((100 - wn_desc3) / 100, 6)
        End If
        If wn_desc4 <> 0 Then
            wn_bonificacao = wn_bonificacao * Math.Round((100 - wn_desc4) / 100, 6)
        End If
        If wn_desc5 <> 0 Then
            wn_bonificacao = wn_bonificacao * Math.Round((100 - wn_desc5) / 100, 6)
        End If
        wn_bonificacao = Math.Round(wn_bonificacao, 2)
        Return wn_bonificacao
    End Function
    ''' <summary>
    ''' Returns the combined multiplier of the same discount chain without applying it to a value,
    ''' and without final rounding. For example, discounts 10 and 5 give 0.855.
    ''' </summary>
    Public Function coeficiente_bonificacao(ByVal wn_desc1 As Single, ByVal wn_desc2 As Single, ByVal wn_desc3 As Single, ByVal wn_desc4 As Single, ByVal wn_desc5 As Single) As Single
        Dim wn_bonificacao As Single
        wn_bonificacao = 1
        ' A first discount of exactly 100 returns -1 instead of 0 and ignores the other four, so
        ' callers can tell this case apart from an ordinary product.
        If wn_desc1 = 100 Then
            wn_bonificacao = -1
        Else
            If wn_desc1 <> 0 Then
                wn_bonificacao = wn_bonificacao * Math.Round((100 - wn_desc1) / 100, 6)
            End If
            If wn_desc2 <> 0 Then
                wn_bonificacao = wn_bonificacao * Math.Round((100 - wn_desc2) / 100, 6)
            End If

            If wn_desc3 <> 0 Then
                wn_bonificacao = wn_bonificacao * Math.Round((100 - wn_desc3) / 100, 6)
            End If

            If wn_desc4 <> 0 Then
                wn_bonificacao = wn_bonificacao * Math.Round((100 - wn_desc4) / 100, 6)
            End If

            If wn_desc5 <> 0 Then
                wn_bonificacao = wn_bonificacao * Math.Round((100 - wn_desc5) / 100, 6)
            End If
        End If

        Return wn_bonificacao
    End Function
    ''' <summary>
    ''' Joins the non-zero discounts with "+", e.g. 10, 0, 5 gives "10+5". Single-to-String
    ''' conversion follows the current culture, so 2.5 may appear as "2,5".
    ''' calcula_bonificacao_string parses this text back.
    ''' </summary>
    Public Function exibe_bonificacao(ByVal wn_desc1 As Single, ByVal wn_desc2 As Single, ByVal wn_desc3 As Single, ByVal wn_desc4 As Single, ByVal wn_desc5 As Single) As String
        Dim wc_bonificacao As String
        wc_bonificacao = ""
        If wn_desc1 <> 0 Then
            wc_bonificacao = wc_bonificacao & wn_desc1 & "+"
        End If
        If wn_desc2 <> 0 Then
            wc_bonificacao = wc_bonificacao & wn_desc2 & "+"
        End If
        If wn_desc3 <> 0 Then
            wc_bonificacao = wc_bonificacao & wn_desc3 & "+"
        End If
        If wn_desc4 <> 0 Then
            wc_bonificacao = wc_bonificacao & wn_desc4 & "+"
        End If
        If wn_desc5 <> 0 Then
            wc_bonificacao = wc_bonificacao & wn_desc5
        End If

        ' A trailing "+" remains when the last non-zero discount is not the fifth one, so it is
        ' removed here. An all-zero chain stays empty.
        wc_bonificacao = Trim(wc_bonificacao)
        If wc_bonificacao <> "" Then
            If Mid(wc_bonificacao, Len(wc_bonificacao), 1) = "+" Then
                wc_bonificacao = Mid(wc_bonificacao, 1, Len(wc_bonificacao) - 1)
            End If
        End If
        Return wc_bonificacao
    End Function

    ''' <summary>
    ''' Parses a chain such as "12.5+10" into at most five percentages and applies them like
    ''' calcula_bonificacao, but without rounding each factor. For 100 this gives 100 × 0.875 × 0.9
    ''' = 78.75. An empty or blank chain returns wn_valor unchanged.
    ''' </summary>
    Public Function calcula_bonificacao_string(ByVal wn_valor As Single, ByVal wc_bonificacao As String) As Single
        Dim wn_bonificacao As Single
        ' wn_desconto(4) has five slots, indexes 0–4. A sixth value in the text would index past
        ' the end and throw.
        Dim wn_desconto(4) As Single
        Dim wn_loop As Integer
        Dim wn_cont As Integer = 0
        Dim wc_valor As String
        Dim wn_len As Integer

        wc_bonificacao = Trim(wc_bonificacao)
        wc_valor = ""
        wn_len = Len(wc_bonificacao)
        If wc_bonificacao = "" Then
            Return wn_valor
        End If

        wn_cont = 0
        For wn_loop = 1 To wn_len
            If Mid(wc_bonificacao, wn_loop, 1) = "+" Then
                wn_desconto(wn_cont) = wc_valor
                wc_valor = ""
                wn_cont = wn_cont + 1
            Else
                ' Each "." becomes "," before the implicit String-to-Single conversion, so
                ' decimals are read correctly under a culture whose decimal separator is a comma.
                If Mid(wc_bonificacao, wn_loop, 1) = "." Then
                    wc_valor = wc_valor & ","
                Else
                    wc_valor = wc_valor & Mid(wc_bonificacao, wn_loop, 1)
                End If
            End If
        Next
        ' The last value has no "+" after it, so it is stored here. A chain ending in "+" leaves
        ' wc_valor empty and stores nothing more.
        If wc_valor <> "" Then

            wn_desconto(wn_cont) = wc_valor
        End If

        wn_bonificacao = wn_valor
        For wn_loop = 0 To 4
            If wn_desconto(wn_loop) <> 0 Then
                wn_bonificacao = wn_bonificacao * ((100 - wn_desconto(wn_loop)) / 100)
            End If
        Next
        wn_bonificacao = Math.Round(wn_bonificacao, 2)
        Return wn_bonificacao
    End Function
    ''' <summary>
    ''' Moves back Day - 1 days to day 1 of the same month, keeping the time of day; for example,
    ''' day 17 goes back 16 days.
    ''' </summary>
    Public Function primeiro_dia(ByVal dtDate As Date) As Date
        Dim dtRetorno As Date

        dtRetorno = dtDate

        dtRetorno = dtRetorno.AddDays(-(dtRetorno.Day - 1))

        Return dtRetorno
    End Function

    ''' <summary>
    ''' Goes to day 1 of the next month and then back by that date's day number, which is 1, to land
    ''' on the month's last day at midnight. AddMonths handles differing month lengths and leap
    ''' years.
    ''' </summary>
    Public Function ultimo_dia(ByVal dtDate As Date) As Date

        Dim dtRetornoAux As New Date(dtDate.Year, dtDate.Month, 1)

        Dim dtRetorno = dtRetornoAux.AddMonths(1)
        ' dtRetorno.Day is always 1 here, so this subtracts exactly one day.
        dtRetorno = dtRetorno.AddDays(-dtRetorno.Day)

        Return dtRetorno
    End Function

    ''' <summary>
    ''' Retorna a data da primeira Segunda da semana da Data Informada na Funçao
    ''' </summary>
    ''' <param name="dtDate">data informada</param>
    ''' <returns>data da primeira segunda da semana</returns>
    ''' <remarks></remarks>
    Public Function primeira_segunda(ByVal dtDate As Date) As Date
        ' Walks back one day at a time until reaching a Monday, at most six steps. A Monday
        ' returns itself, and a Sunday maps to the Monday six days earlier, so weeks run Monday to
        ' Sunday.
        Dim dtRetorno As Date

        dtRetorno = dtDate

        If dtRetorno.DayOfWeek <> DayOfWeek.Monday Then
            Do
                dtRetorno = dtRetorno.AddDays(-1)
                If dtRetorno.DayOfWeek = DayOfWeek.Monday Then
                    Exit Do
                End If
            Loop
        End If

        Return dtRetorno
    End Function
    ''' <summary>
    ''' Walks forward to the next Sunday and returns a Sunday unchanged. Paired with
    ''' primeira_segunda, it bounds the Monday-to-Sunday week that contains a date.
    ''' </summary>
    Public Function proximo_domingo(ByVal dtDate As Date) As Date
        Dim dtRetorno As Date

        dtRetorno = dtDate

        If dtRetorno.DayOfWeek <> DayOfWeek.Sunday Then
            Do
                dtRetorno = dtRetorno.AddDays(1)
                If dtRetorno.DayOfWeek = DayOfWeek.Sunday Then
                    Exit Do
                End If
            Loop
        End If

        Return dtRetorno
    End Function
    ''' <summary>
    ''' Ensures a table with this name exists and is empty. An existing table keeps its columns and
    ''' loses its rows, while a new table starts with no columns.
    ''' </summary>
    Public Function criar_tabela(ByVal wc_nometabela As String, ByVal dsAux As DataSet) As Boolean
        If dsAux.Tables.Contains(wc_nometabela) Then
            dsAux.Tables(wc_nometabela).Clear()
        Else
            Dim dtTabela As New DataTable
            dtTabela.TableName = wc_nometabela
            dsAux.Tables.Add(dtTabela)
        End If

        Return True
    End Function

    ''' <summary>
    ''' Passes title, text and the blue colour to frmMensagem through shared variables, then blocks
    ''' on ShowDialog. The form takes no arguments here, so these variables are the only path for
    ''' its content.
    ''' </summary>
    Public Function mensagem(ByVal wc_titulo As String, ByVal wc_corpo As String) As Boolean
        wc_mensagem_corpo = wc_corpo
        wc_mensagem_titulo = wc_titulo
        wc_mensagem_cor = "azul"
        frmMensagem.ShowDialog()
        Return True
    End Function

    ''' <summary>
    ''' Shows the confirmation dialog and returns wl_mensagem_confirma as it stands after the dialog
    ''' closes. Resetting it to False first means the result stays False unless something during the
    ''' dialog sets it.
    ''' </summary>
    Public Function confirma(ByVal wc_titulo As String, ByVal wc_corpo As String) As Boolean
        wc_mensagem_corpo = wc_corpo
        wc_mensagem_titulo = wc_titulo
        wl_mensagem_confirma = False
        wc_mensagem_cor = "azul"
        frmConfirma.ShowDialog()
        Return wl_mensagem_confirma
    End Function

    ''' <summary>
    ''' Uses the same message form as mensagem, with a fixed "Erro" title and the red colour.
    ''' </summary>
    Public Function erro_comum(ByVal wc_corpo As String) As Boolean
        wc_mensagem_titulo = "Erro"
        wc_mensagem_cor = "vermelho"
        wc_mensagem_corpo = wc_corpo
        frmMensagem.ShowDialog()
        Return True
    End Function

    ''' <summary>
    ''' True only when the grid has rows and the focused row handle is non-negative. In the
    ''' DevExpress grid, negative handles mark group rows, the new-item row or an invalid handle, so
    ''' those count as no selected data row.
    ''' </summary>
    Public Function linha_valida(ByVal griddev As DevExpress.XtraGrid.Views.Grid.GridView) As Boolean
        If griddev.RowCount = 0 Then
            Return False
        Else
            If griddev.FocusedRowHandle < 0 Then
                Return False
            Else
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Converts the focused row handle into the index in the underlying data source, which differs
    ''' from the handle once the view is sorted or filtered. Call it after linha_valida returns
    ''' True.
    ''' </summary>
    Public Function wn_linhadev(ByVal griddev As DevExpress.XtraGrid.Views.Grid.GridView) As Integer
        Dim wn_retorno As Integer
        wn_retorno = griddev.GetDataSourceRowIndex(griddev.FocusedRowHandle)
        Return wn_retorno
    End Function
    ''' <summary>
    ''' Calls Open on the shared connection cn in every state except Open.
    ''' </summary>
    Public Function abrir_cn()
        If cn.State = ConnectionState.Open Then
        Else
            cn.Open()
        End If
        Return True
    End Function
    Public Function abrir_cnSQL(ByRef localCN As SqlClient.SqlConnection) As Boolean
        If localCN.State = ConnectionState.Open Then
        Else
            localCN.Open()
        End If
        Return True
    End Function

    ''' <summary>
    ''' Closes only an open connection, so it can be called repeatedly without error on a connection
    ''' that is already closed.
    ''' </summary>
    Public Function fechar_cn(ByRef localCN As SqlClient.SqlConnection) As Boolean

        If localCN.State = ConnectionState.Open Then
            localCN.Close()
        End If
        Return True
    End Function

    Public Function fechar_cnOLE(ByRef localCN As OleDb.OleDbConnection) As Boolean

        If localCN.State = ConnectionState.Open Then
            localCN.Close()
        End If
        Return True
    End Function

    ''' <summary>
    ''' Linear search that returns wc_camporetorno from the first row whose wc_campoprocura equals
    ''' wn_valor, or "" when no row matches. The comparison and the assignment are late-bound
    ''' conversions. Unlike most typed variants below, this one has no Try, so conversion errors
    ''' reach the caller.
    ''' </summary>
    Public Function find_dataset(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wn_valor As Integer) As String
        Dim wn_loop As Integer
        Dim wc_retorno = ""
        For wn_loop = 0 To tbTabela.Rows.Count - 1
            With tbTabela.Rows(wn_loop)
                If .Item(wc_campoprocura) = wn_valor Then
                    wc_retorno = .Item(wc_camporetorno)
                    Exit For
                End If
            End With
        Next
        Return wc_retorno
    End Function
    ''' <summary>
    ''' Same first-match search returning an Integer, with 0 when nothing matches. Any exception,
    ''' such as a missing column or a value that cannot convert, is swallowed and also yields 0.
    ''' </summary>
    Public Function find_dataset_int(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wn_valor As Integer) As Integer
        Dim wn_loop As Integer
        Dim wn_retorno As Integer = 0
        Try
            For wn_loop = 0 To tbTabela.Rows.Count - 1
                With tbTabela.Rows(wn_loop)
                    If .Item(wc_campoprocura) = wn_valor Then
                        wn_retorno = .Item(wc_camporetorno)
                        Exit For
                    End If
                End With
            Next
        Catch ex As Exception

        End Try
        Return wn_retorno
    End Function
    ''' <summary>
    ''' Single-valued variant; a miss or a swallowed error gives 0.
    ''' </summary>
    Public Function find_dataset_dec(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wn_valor As Integer) As Single
        Dim wn_loop As Integer
        Dim wn_retorno As Single = 0
        Try
            For wn_loop = 0 To tbTabela.Rows.Count - 1
                With tbTabela.Rows(wn_loop)
                    If .Item(wc_campoprocura) = wn_valor Then
                        wn_retorno = .Item(wc_camporetorno)
                        Exit For
                    End If
                End With
            Next
        Catch ex As Exception

        End Try
        Return wn_retorno
    End Function
    ''' <summary>
    ''' Matches on a string key instead of an integer one and returns a Single, with 0 on a miss or
    ''' error.
    ''' </summary>
    Public Function find_dataset_string_dec(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wc_valor As String) As Single
        Dim wn_loop As Integer
        Dim wn_retorno As Single = 0
        Try
            For wn_loop = 0 To tbTabela.Rows.Count - 1
                With tbTabela.Rows(wn_loop)
                    If .Item(wc_campoprocura) = wc_valor Then
                        wn_retorno = .Item(wc_camporetorno)
                        Exit For
                    End If
                End With
            Next
        Catch ex As Exception

        End Try
        Return wn_retorno
    End Function
    ''' <summary>
    ''' Boolean variant; a miss or error returns False.
    ''' </summary>
    Public Function find_dataset_boolean(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wn_valor As Integer) As Boolean
        Dim wn_loop As Integer
        Dim wl_retorno As Boolean = False
        Try
            For wn_loop = 0 To tbTabela.Rows.Count - 1
                With tbTabela.Rows(wn_loop)
                    If .Item(wc_campoprocura) = wn_valor Then
                        wl_retorno = .Item(wc_camporetorno)
                        Exit For
                    End If
                End With
            Next
        Catch ex As Exception

        End Try
        Return wl_retorno
    End Function
    ''' <summary>
    ''' Date variant with default Today, so a miss cannot be told apart from a row whose date is
    ''' today.
    ''' </summary>
    Public Function find_dataset_data(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wn_valor As Integer) As Date
        Dim wn_loop As Integer
        Dim wd_retorno As Date = Today
        Try
            For wn_loop = 0 To tbTabela.Rows.Count - 1
                With tbTabela.Rows(wn_loop)
                    If .Item(wc_campoprocura) = wn_valor Then
                        wd_retorno = .Item(wc_camporetorno)
                        Exit For
                    End If
                End With
            Next
        Catch ex As Exception

        End Try
        Return wd_retorno
    End Function
    ''' <summary>
    ''' Returns the index of the first matching row, or -1 when none matches. It has no Try, so
    ''' conversion errors reach the caller.
    ''' </summary>
    Public Function find_dataset_linha(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wn_valor As Integer) As Integer
        Dim wn_loop As Integer
        Dim wn_retorno As Integer = -1
        For wn_loop = 0 To tbTabela.Rows.Count - 1
            With tbTabela.Rows(wn_loop)
                If .Item(wc_campoprocura) = wn_valor Then
                    wn_retorno = wn_loop
                    Exit For
                End If
            End With
        Next
        Return wn_retorno
    End Function


    ''' <summary>
    ''' String key, string result; a miss or error returns "".
    ''' </summary>
    Public Function find_dataset_string_string(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wc_valor As String) As String
        Dim wn_loop As Integer
        Dim wc_retorno = ""
        Try
            For wn_loop = 0 To tbTabela.Rows.Count - 1
                With tbTabela.Rows(wn_loop)
                    If .Item(wc_campoprocura) = wc_valor Then
                        wc_retorno = .Item(wc_camporetorno)
                        Exit For
                    End If
                End With
            Next
        Catch ex As Exception

        End Try
        Return wc_retorno
    End Function
    ''' <summary>
    ''' String key, Integer result; a miss or error returns 0.
    ''' </summary>
    Public Function find_dataset_string_int(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wc_valor As String) As Integer
        Dim wn_loop As Integer
        Dim wn_retorno = 0
        Try
            For wn_loop = 0 To tbTabela.Rows.Count - 1
                With tbTabela.Rows(wn_loop)
                    If .Item(wc_campoprocura) = wc_valor Then
                        wn_retorno = .Item(wc_camporetorno)
                        Exit For
                    End If
                End With
            Next
        Catch ex As Exception

        End Try
        Return wn_retorno
    End Function


    ''' <summary>
    ''' Validates a number typed with its mask. The Mid calls keep characters 1–2, 4–6, 8–10, 12–15
    ''' and 17–18, which drops the separators of NN.NNN.NNN/NNNN-NN. Eight extracted digits get a
    ''' doubling-sum check on the eighth digit. Fourteen get the two weighted modulo-11 CNPJ digits.
    ''' Variables are Object, so the arithmetic is late-bound.
    ''' </summary>
    Public Function Valida_CNPJ_antigo(ByVal cnpj As String) As Boolean

        'pegar os numeros
        cnpj = Mid(cnpj, 1, 2) & Mid(cnpj, 4, 3) & Mid(cnpj, 8, 3) & Mid(cnpj, 12, 4) & Mid(cnpj, 17, 2)

        Dim Total As Object, i As Object, Res As Object, Digito As Object

        Dim Peso As Object
        Valida_CNPJ_antigo = False
        If Len(cnpj) = 8 And Val(cnpj) > 0 Then
            Total = 0
            Peso = 0
            Res = 0
            For i = 1 To 7
                Peso = Val(Mid$(cnpj, i, 1))
                ' Odd positions are doubled, and a two-digit product contributes the sum of its
                ' digits; for example, 7 becomes 14, which counts as 1 + 4 = 5.
                If i Mod 2 <> 0 Then Peso = Peso * 2
                If Peso > 9 Then
                    Total = Total + Int(Peso / 10) + Peso Mod 10
                Else
                    Total = Total + Peso
                End If
            Next i
            ' The expected digit raises the total to the next multiple of ten, e.g. total 23
            ' expects 7 and total 30 expects 0.
            Res = IIf(Total Mod 10 <> 0, 10 - (Total Mod 10), 0)
            If Res = Val(Mid(cnpj, 8, 1)) Then
                Valida_CNPJ_antigo = True
            Else
                Valida_CNPJ_antigo = False
            End If
        ElseIf Len(cnpj) = 14 And Val(cnpj) > 0 Then
                ' Fourteen-digit branch: the first check digit is computed over digits 1–12, and
                ' the second over digits 1–13, using the supplied thirteenth digit.
                Total = 0
                i = 0
                Res = 0
                Digito = 0
                Peso = 5
                For i = 1 To 12
                    Total = Total + (Val(Mid$(cnpj, i, 1)) * Peso)
                    ' IIf decreases the weight to 2 and then wraps to 9, giving
                    ' 5,4,3,2,9,8,7,6,5,4,3,2 across the twelve digits.
                    Peso = IIf(Peso > 2, Peso - 1, 9)
                Next i
                Total = Total Mod 11
                ' A remainder of 0 or 1 gives 0, otherwise 11 minus the remainder; for example,
                ' remainder 4 gives 7.
                Res = IIf(Total > 1, 11 - Total, 0)
                Total = 0
                i = 0
                Peso = 6
                For i = 1 To 13
                    Total = Total + (Val(Mid$(cnpj, i, 1)) * Peso)
                    Peso = IIf(Peso > 2, Peso - 1, 9)
                Next i
                Total = Total Mod 11
                Digito = IIf(Total > 1, 11 - Total, 0)
                If Res = Val(Mid(cnpj, 13, 1)) And Digito = Val(Mid(cnpj, 14, 1)) Then
                    Valida_CNPJ_antigo = True
                Else
                    Valida_CNPJ_antigo = False
                End If
            Else
                Valida_CNPJ_antigo = False
            End If


    End Function

    ''' <summary>
    ''' Validates a CNPJ with or without formatting, and accepts letters in the first twelve
    ''' positions.
    ''' </summary>
    Public Function Valida_CNPJ(ByVal CNPJ As String) As Boolean
        'valida o CNPJ que está com ou sem formatação
        If String.IsNullOrWhiteSpace(CNPJ) Then
            Return False 'mesmo em branco vai acusar erro de tamanho incorreto,
            'então achei melhor não acusar erro, mantenha ou não, depende da utilização
        End If

        ' Upper-casing first makes lower-case letters count like capitals, and the pattern then
        ' removes dots, slashes, hyphens, spaces and any other symbol.
        Dim strCNPJ = System.Text.RegularExpressions.Regex.Replace(CNPJ.ToUpper(), "[^A-Z0-9]", "")

        'verifica se o tamanho da string do CNPJ é igual a 14
        If Not strCNPJ.Length = 14 Then
            Return False
        End If

        'para consertar o flanco de valor não numérico nos dois últimos caracteres, basta alterar o strCNPJ.Substring(12, 2) para strCNPJ.Substring(0, 12)
        If Not IsNumeric(strCNPJ.Substring(12, 2)) Then
            Return False
        End If

        'dados que serão utilizados 
        Dim strCNPJCalc = strCNPJ.Substring(0, 12)
        ' Holds the two supplied check digits as text, compared at the end with the two computed
        ' digits joined.
        Dim strCNPJValidar = strCNPJ.Substring(12, 2)

        Dim pesos1() As Integer = {5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2}
        Dim pesos2() As Integer = {6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2}
        Dim mult As Integer = 0
        Dim modulo As Integer
        Dim strCNPJValidador1 As Integer
        Dim strCNPJValidador2 As Integer

        'faz a validação do primeiro dígito verificador, baseado na matemática do Módulo 11
        For i = 0 To 11
            Dim varTempoVal As Integer
            'pode ocorrer erro caso verifique um CNPJ em que haja letras no final
            'é como está no site da RFB, se visualizar o link dele, ele está dessa forma
            If Char.IsDigit(strCNPJCalc(i)) = True Then 'adicionei esse bloco de validação para a rotina não acusar exceção caso haja uma letra nos últimos dois dígitos
                varTempoVal = Asc(strCNPJCalc(i)) - &H30
            Else
                ' A letter is valued by its character code minus 48: A counts 17, B counts 18,
                ' and so on. A digit counts its own value.
                varTempoVal = Asc(strCNPJCalc(i)) - &H30
            End If

            mult += varTempoVal * pesos1(i)
        Next

        'atribui o módulo calculado do primeiro dígito verificador a variável para comprovação
        modulo = mult Mod 11

        ' A remainder below 2 gives 0, otherwise 11 minus the remainder, so the digit is always a
        ' single character from 0 to 9.
        strCNPJValidador1 = If(modulo < 2, 0, 11 - modulo)

        mult = 0
        ' The second pass runs over the twelve base characters plus the computed first digit, not
        ' the supplied thirteenth character. A wrong first digit is therefore caught by the final
        ' comparison.
        Dim cF = strCNPJCalc + strCNPJValidador1.ToString

        'faz a validação do segundo dígito verificador, baseado na matemática do Módulo 11
        For i = 0 To 12
            Dim varTempoVal As Integer
            'pode ocorrer erro caso verifique um CNPJ em que haja letras no final
            'é como está no site da RFB, se visualizar o link dele, ele está dessa forma
            If Char.IsDigit(cF(i)) = True Then 'adicionei esse bloco de validação para a rotina não acusar exceção caso haja uma letra nos últimos dois dígitos
                varTempoVal = Asc(cF(i)) - &H30
            Else
                varTempoVal = Asc(cF(i)) - &H30
            End If

            mult += varTempoVal * pesos2(i)
        Next

        'atribui o módulo calculado do segundo dígito verificador a variável para comprovação
        modulo = mult Mod 11

        strCNPJValidador2 = If(modulo < 2, 0, 11 - modulo)


        ' Joins both computed digits, e.g. 8 and 1 give "81", and compares them as text with the
        ' last two characters.
        Return strCNPJValidador1.ToString + strCNPJValidador2.ToString = strCNPJValidar

    End Function

    ''' <summary>
    ''' Validates a CPF typed as NNN.NNN.NNN-NN. Mid keeps characters 1–3, 5–7, 9–11 and 13–14, so
    ''' only masked input yields the eleven digits the length test requires.
    ''' </summary>
    Public Function Valida_CPF(ByVal CPF As String) As Boolean

        'pegar os numeros
        CPF = Mid(CPF, 1, 3) & Mid(CPF, 5, 3) & Mid(CPF, 9, 3) & Mid(CPF, 13, 2)

        Dim x As Integer, n As Integer, Dv1 As Integer
        Valida_CPF = False
        If Not Len(CPF) = 11 Then
            Exit Function
        End If

        'Calcula o 1º Digito Verificador
        x = 0
        n = 1
        While n <= 9

            ' First check digit: digits 1–9 are weighted 10 down to 2.
            x = x + (Val(Mid(CPF, n, 1)) * (11 - n))
            n = n + 1

        End While
        ' Computes 11 minus the sum mod 11 by floor division, with 10 and 11 becoming 0; for
        ' example, a sum of 162 has remainder 8 and gives digit 3.
        Dv1 = 11 - (x - Int(x / 11) * 11)
        If Dv1 = 10 Or Dv1 = 11 Then
            Dv1 = 0
        End If

        If Not Dv1 = Val(Mid(CPF, 10, 1)) Then
            Exit Function
        End If

        x = 0
        n = 1
        While n <= 10
            ' The second digit covers digits 1–10 with weights 11 down to 2, so it includes the
            ' first check digit as supplied.
            x = x + (Val(Mid(CPF, n, 1)) * (12 - n))
            n = n + 1

        End While

        Dv1 = 11 - (x - Int(x / 11) * 11)
        If Dv1 = 10 Or Dv1 = 11 Then
            Dv1 = 0
        End If
        If Not Dv1 = Val(Mid(CPF, 11, 1)) Then
            Exit Function
        End If

        Valida_CPF = True

    End Function

    Public Function carrega_combo_tipo_logradouro(ByVal cbmtl As DevExpress.XtraEditors.ComboBoxEdit) As Boolean
        Dim item As DevExpress.XtraEditors.Controls.ComboBoxItemCollection
        item = cbmtl.Properties.Items
        item.Clear()
        item.Add("RUA")
        item.Add("AV")
        item.Add("EST")
        item.Add("TV")
        item.Add("AL")
        item.Add("PÇA")
        item.Add("PQ")
        item.Add("QUADRA")
        item = Nothing
        Return True
    End Function

    ''' <summary>
    ''' Validates a ten-character licence as eight base characters plus two check digits, using the
    ''' same remainder rule as Valida_CPF. Val counts non-digit characters as 0.
    ''' </summary>
    Public Function Valida_licenca(ByVal licenca As String) As Boolean

        Valida_licenca = False
        If Not Len(licenca) = 10 Then
            Exit Function
        End If


        Dim x As Integer, n As Integer, Dv1 As Integer

        'Calcula o 1o Digito Verificador
        x = 0
        n = 1
        While n <= 8

            ' The first digit weights characters 1–8 from 9 down to 2.
            x = x + (Val(Mid(licenca, n, 1)) * (10 - n))
            n = n + 1

        End While

        Dv1 = 11 - (x - Int(x / 11) * 11)
        If Dv1 = 10 Or Dv1 = 11 Then
            Dv1 = 0
        End If
        If Not Dv1 = Val(Mid(licenca, 9, 1)) Then
            Exit Function
        End If

        x = 0
        n = 1
        While n <= 9
            ' The second digit weights characters 1–9 from 10 down to 2, so it includes the
            ' supplied ninth character.
            x = x + (Val(Mid(licenca, n, 1)) * (11 - n))
            n = n + 1


        End While

        Dv1 = 11 - (x - Int(x / 11) * 11)
        If Dv1 = 10 Or Dv1 = 11 Then
            Dv1 = 0
        End If
        If Not Dv1 = Val(Mid(licenca, 10, 1)) Then
            Exit Function
        End If
        Valida_licenca = True

    End Function
    ''' <summary>
    ''' Turns every "." into a space and passes the text to bloco_da_linha to pick part wn_parte, so
    ''' a dotted value is split like a space-separated one.
    ''' </summary>
    Public Function extrai_parte(ByVal wc_solicitacao As String, ByVal wn_parte As Integer) As String
        Dim wc_retorno As String = ""
        Dim wn_tam As Integer = Len(wc_solicitacao)
        Dim wn_loop As Integer
        Dim wc_string As String = ""
        For wn_loop = 1 To wn_tam
            If Mid(wc_solicitacao, wn_loop, 1) = "." Then
                wc_string = wc_string & " "
            Else
                wc_string = wc_string & Mid(wc_solicitacao, wn_loop, 1)
            End If
        Next
        wc_retorno = bloco_da_linha(wc_string, wn_parte)

        Return wc_retorno
    End Function
    ''' <summary>
    ''' Checks that wc_string is wn_tamanho base characters followed by wn_qtd check digits. Any
    ''' other total length fails at once. For bases up to eight characters the weights match
    ''' gera_digito_modulo11, which wraps after 9, while longer bases keep growing here.
    ''' </summary>
    Public Function Valida_Modulo_11_Geral(ByVal wc_string As String, ByVal wn_tamanho As Integer, ByVal wn_qtd As Integer) As Boolean
        Dim wn_len As Integer
        Dim wn_peso As Integer
        Dim wn_total As Integer
        Dim wn_loop As Integer
        Dim wn_modulo As Integer
        Dim wn_qtd_digitos As Integer
        Dim wc_digitos_calculados As String = ""
        Dim wc_aux As String = Mid(wc_string, 1, wn_tamanho)
        If Len(wc_string) <> wn_tamanho + wn_qtd Then
            Return False
        End If
        For wn_qtd_digitos = 1 To wn_qtd
            wn_total = 0
            wn_peso = 2
            wn_len = Len(wc_aux)
            For wn_loop = 1 To wn_len
                ' The weight wn_len + 2 - wn_loop gives the rightmost character 2 and each one to
                ' its left one more, without wrapping. For base "123": 1×4 + 2×3 + 3×2 = 16,
                ' remainder 5, digit 6.
                wn_total += Val(Mid(wc_aux, wn_loop, 1)) * (wn_len + 2 - wn_loop)
            Next
            wn_modulo = 11 - (wn_total - Int((wn_total / 11)) * 11)
            If wn_modulo = 10 Or wn_modulo = 11 Then
                wn_modulo = 0
            End If
            ' The computed digit, not the supplied one, is appended before the next pass, so a
            ' second digit is derived from the base plus the first computed digit.
            wc_aux = wc_aux + Trim(Str(wn_modulo))
            wc_digitos_calculados = wc_digitos_calculados & Trim(Str(wn_modulo))
        Next

        ' All computed digits are compared as one string with the supplied ones, so a mismatch in
        ' any position fails the check.
        If wc_digitos_calculados <> Mid(wc_string, wn_tamanho + 1, wn_qtd) Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Reads the volume serial number of drive C: through WMI's Win32_LogicalDisk and takes the
    ''' first result.
    ''' </summary>
    Public Function serial_hd() As String

        Dim serial As String = ""
        Try
            Dim objSearch As System.Management.ManagementObjectSearcher
            Dim objQuery As System.Management.ObjectQuery
            objQuery = New System.Management.ObjectQuery("SELECT VolumeSerialNumber FROM Win32_LogicalDisk WHERE Name = 'C:'")
            objSearch = New System.Management.ManagementObjectSearcher(objQuery)

            For Each objvol As System.Management.ManagementObject In objSearch.Get
                serial = objvol("VolumeSerialNumber").ToString
                Exit For
            Next
        Catch ex As Exception
            ' If WMI fails, the result falls back to the computer name written twice around "@".
            serial = SystemInformation.ComputerName.ToString + "@" + SystemInformation.ComputerName.ToString
        End Try
        Return serial
    End Function

    ''' <summary>
    ''' Returns the first ProcessorId reported by WMI's Win32_Processor. Unlike serial_hd, WMI
    ''' errors are not caught and reach the caller.
    ''' </summary>
    Public Function serial_placa() As String
        Dim objSearch As System.Management.ManagementObjectSearcher
        Dim objQuery As System.Management.ObjectQuery
        Dim serial As String = ""
        objQuery = New System.Management.ObjectQuery("SELECT ProcessorId FROM Win32_Processor")
        objSearch = New System.Management.ManagementObjectSearcher(objQuery)

        For Each objvol As System.Management.ManagementObject In objSearch.Get
            serial = objvol("ProcessorId").ToString
            Exit For
        Next

        Return serial
    End Function

    ''' <summary>
    ''' Returns two modulo-11 check digits as text for an eight-character input. The first uses
    ''' weights 2..9 from right to left. The second is recomputed over the input plus that digit.
    ''' Example "12345678": the sum 156 has remainder 2, giving 9. Over "123456789" the sum is 202,
    ''' with remainder 4, giving 7. The result is "97".
    ''' </summary>
    Public Function digitos_modulo_11(ByVal licenca As String) As String

        If Not Len(licenca) = 8 Then
            Return False
        End If


        Dim x As Integer, n As Integer, Dv1 As Integer

        'Calcula o 1o Digito Verificador
        x = 0
        Dim wn_peso As Integer
        wn_peso = 2
        Dim wc_digito_1 As String
        Dim wc_digito_2 As String
        ' Weights start at 2 on the rightmost character and wrap from 9 back to 2. In the
        ' nine-character second pass, the leftmost character therefore gets weight 2.
        For n = Len(licenca) To 1 Step -1

            x = x + (Val(Mid(licenca, n, 1)) * (wn_peso))

            If wn_peso = 9 Then
                wn_peso = 2
            Else
                wn_peso = wn_peso + 1
            End If
        Next

        Dv1 = 11 - (x - Int(x / 11) * 11)
        If Dv1 = 10 Or Dv1 = 11 Then
            Dv1 = 0
        End If

        ' The first digit is appended before the second pass, so the second digit depends on it.
        licenca = licenca + Trim(Str(Dv1))
        wc_digito_1 = Trim(Str(Dv1))
        x = 0
        wn_peso = 2
        For n = Len(licenca) To 1 Step -1

            x = x + (Val(Mid(licenca, n, 1)) * (wn_peso))

            If wn_peso = 9 Then
                wn_peso = 2
            Else
                wn_peso = wn_peso + 1
            End If
        Next

        Dv1 = 11 - (x - Int(x / 11) * 11)
        If Dv1 = 10 Or Dv1 = 11 Then
            Dv1 = 0
        End If

        licenca = licenca + Trim(Str(Dv1))
        wc_digito_2 = wc_digito_2 + Trim(Str(Dv1))

        Return wc_digito_1 & wc_digito_2
    End Function
    ''' <summary>
    ''' Generator counterpart of Valida_Modulo_11_Geral. It requires exactly wn_tamanho characters
    ''' and returns wn_qtd chained digits, each computed over the string extended by the previous
    ''' ones; for example, "123" with one digit gives "6". Its output placed after the base passes
    ''' Valida_Modulo_11_Geral with the same sizes.
    ''' </summary>
    Public Function digitos_modulo_11_geral(ByVal wc_string As String, ByVal wn_tamanho As Integer, ByVal wn_qtd As Integer) As String

        Dim wn_total As Integer
        Dim wn_peso As Integer
        Dim wn_len As Integer
        Dim wn_loop As Integer
        Dim wn_modulo As Integer
        Dim wn_qtd_digitos As Integer
        Dim wc_digitos_calculados As String = ""
        If Len(wc_string) <> wn_tamanho Then
            Return False
        End If
        For wn_qtd_digitos = 1 To wn_qtd
            wn_total = 0
            wn_peso = 2
            wn_len = Len(wc_string)
            For wn_loop = 1 To wn_len
                wn_total += Val(Mid(wc_string, wn_loop, 1)) * (wn_len + 2 - wn_loop)
            Next


            wn_modulo = 11 - (wn_total - Int((wn_total / 11)) * 11)
            If wn_modulo = 10 Or wn_modulo = 11 Then
                wn_modulo = 0
            End If

            ' Extending wc_string makes the next pass include this digit, with the weights shifted
            ' so the new rightmost character gets 2.
            wc_string = wc_string + Trim(Str(wn_modulo))
            wc_digitos_calculados = wc_digitos_calculados & Trim(Str(wn_modulo))
        Next


        Return wc_digitos_calculados
    End Function

End Module
