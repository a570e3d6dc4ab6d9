Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' Builds and runs one SELECT per row of tbTabelas and returns each result in its own DataTable
    ''' of the DataSet, named by that row's tabelaretorno. A row of tbCampos, tbWhere, tbJoin,
    ''' tbGroup or tbOrder joins a query when its tabela column equals that tabelaretorno. The
    ''' tabela column of tbTabelas itself is the text placed after FROM.
    ''' </summary>
    Public Function select_tabelas_padrao(ByVal wn_registro As Integer, ByVal tbTabelas As DataTable,
                                          ByVal tbCampos As DataTable, ByVal tbWhere As DataTable, ByVal tbJoin As DataTable,
                                          ByVal tbOrder As DataTable, ByVal tbGroup As DataTable) As DataSet

        Dim cnn As New SqlConnection
        ' No explicit Open is needed because SqlDataAdapter.Fill opens a closed connection and
        ' closes it again after each fill.
        cnn.ConnectionString = string_conexao(wn_registro)
        Dim indcampo, indtabela, indcontwhere As Integer
        Dim cmdtext As String
        Dim ncont As Integer = 0
        ' Set when a where row has a tipo outside the handled cases. Once set, it ends the whole
        ' loop over tbTabelas, not just the current table.
        Dim corrigirparametros As Boolean
        corrigirparametros = False

        Dim ds As New DataSet

        ' If any clause row points at a tabelaretorno missing from tbTabelas, the call returns an
        ' empty DataSet before touching the database.
        If verificar_integridade_tabelas_padrao(tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup) = False Then Return ds
        ' criar_tabela is called for every tabelaretorno before any query runs. The fill further
        ' down looks up ds.Tables by that same name.
        For indtabela = 0 To tbTabelas.Rows.Count - 1
            Dim trow As DataRow = tbTabelas.Rows(indtabela)
            Call criar_tabela(trow("tabelaretorno"), ds)
            trow = Nothing
        Next indtabela
        ' One SqlCommand is reused for every table, so its parameters must be cleared at the start
        ' of each pass. Otherwise @ptop or where parameters from the previous table would clash or
        ' linger.
        Dim cmd As New SqlCommand
        cmd.Connection = cnn
        Try
            For indtabela = 0 To tbTabelas.Rows.Count - 1
                cmd.Parameters.Clear()
                Dim trow As DataRow = tbTabelas.Rows(indtabela)
                ' An ntop of 0 means no row limit. Any other value becomes the @ptop parameter of
                ' TOP; for example, ntop 50 gives select top (@ptop) with @ptop = 50.
                If trow("ntop") = 0 Then
                    cmdtext = "select "
                Else
                    cmdtext = "select top (@ptop) "
                    cmd.Parameters.Add("ptop", SqlDbType.Int)
                    cmd.Parameters("ptop").Value = trow("ntop")
                End If
                ncont = 0
                ' Fields are appended in tbCampos row order, the first after a space and the rest
                ' after commas. Campos id and nome for this tabelaretorno give "select  id,nome".
                For indcampo = 0 To tbCampos.Rows.Count - 1
                    If trow("tabelaretorno") = tbCampos.Rows(indcampo)("tabela") Then
                        If ncont = 0 Then
                            cmdtext = cmdtext & " " & tbCampos.Rows(indcampo)("campo")
                            ncont = 1
                        Else
                            cmdtext = cmdtext & "," & tbCampos.Rows(indcampo)("campo")
                        End If
                    End If
                Next

                ' The tabela value goes in as literal text after FROM. Every matching textojoin is
                ' then appended in tbJoin order, each preceded by a space.
                cmdtext = cmdtext & " from " & trow("tabela") & " "
                'se a tabela for join, acrescentar join ao comando
                For indcampo = 0 To tbJoin.Rows.Count - 1
                    If trow("tabelaretorno") = tbJoin.Rows(indcampo)("tabela") Then cmdtext = cmdtext & " " & tbJoin.Rows(indcampo)("textojoin")
                Next

                ncont = 0
                ' Matching where rows are joined with and; each adds campo, then sinal as the
                ' operator, then a parameter. The parameter name is p plus nomecampopadrao of
                ' campo with this row's index in the whole tbWhere appended, so a column filtered
                ' twice still gets two names. For example, campo valor with sinal >= at index 3
                ' gives "valor>=@pvalor3".
                For indcontwhere = 0 To tbWhere.Rows.Count - 1
                    If trow("tabelaretorno") = tbWhere.Rows(indcontwhere)("tabela") Then
                        If ncont = 0 Then
                            cmdtext = cmdtext + " where "
                            cmdtext = cmdtext & " " & tbWhere.Rows(indcontwhere)("campo") & tbWhere.Rows(indcontwhere)("sinal") &
                                "@p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo") & indcontwhere)
                            ncont = 1
                        Else
                            cmdtext = cmdtext & " and " & tbWhere.Rows(indcontwhere)("campo") & tbWhere.Rows(indcontwhere)("sinal") &
                                "@p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo") & indcontwhere)
                        End If
                        ' tipo chooses both the SqlDbType and the value column that is read:
                        ' vlint, vldate, vlstring, vldecimal or vlbit. The Time case also reads
                        ' vlstring.
                        Select Case tbWhere.Rows(indcontwhere)("tipo")
                            Case "Int"
                                cmd.Parameters.Add("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo") & indcontwhere), SqlDbType.Int)
                                cmd.Parameters("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo")) & indcontwhere).Value = tbWhere.Rows(indcontwhere)("vlint")
                            Case "Date"
                                cmd.Parameters.Add("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo") & indcontwhere), SqlDbType.Date)
                                cmd.Parameters("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo")) & indcontwhere).Value = tbWhere.Rows(indcontwhere)("vldate")
                            Case "String"
                                cmd.Parameters.Add("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo") & indcontwhere), SqlDbType.VarChar)
                                cmd.Parameters("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo")) & indcontwhere).Value = tbWhere.Rows(indcontwhere)("vlstring")
                            Case "Decimal"
                                cmd.Parameters.Add("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo") & indcontwhere), SqlDbType.Decimal)
                                cmd.Parameters("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo")) & indcontwhere).Value = tbWhere.Rows(indcontwhere)("vldecimal")
                            Case "Bit"
                                cmd.Parameters.Add("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo") & indcontwhere), SqlDbType.Bit)
                                cmd.Parameters("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo")) & indcontwhere).Value = tbWhere.Rows(indcontwhere)("vlbit")
                            Case "Time"
                                cmd.Parameters.Add("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo") & indcontwhere), SqlDbType.Time)
                                cmd.Parameters("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo")) & indcontwhere).Value = tbWhere.Rows(indcontwhere)("vlstring")
                            ' An unrecognised tipo sets the flag and leaves only this where loop.
                            ' The check after the loop then ends the table loop: this table and
                            ' later ones are never queried, while tables filled earlier keep their
                            ' rows.
                            Case Else
                                corrigirparametros = True
                                Exit For
                        End Select

                    End If
                Next
                If corrigirparametros = True Then Exit For
                'Montar comando group
                ncont = 0
                ' Group by columns come before order by, so the clauses appear in SQL's required
                ' order. They are joined by commas like the select list.
                For indcontwhere = 0 To tbGroup.Rows.Count - 1
                    If trow("tabelaretorno") = tbGroup.Rows(indcontwhere)("tabela") Then
                        If ncont = 0 Then
                            cmdtext = cmdtext + " group by "
                            cmdtext = cmdtext & " " & tbGroup.Rows(indcontwhere)("campo")
                            ncont = 1
                        Else
                            cmdtext = cmdtext & "," & tbGroup.Rows(indcontwhere)("campo")
                        End If
                    End If
                Next
                'Montar comando ordenação
                ncont = 0
                ' Order by columns are appended last, in tbOrder row order, the first after a
                ' space and the rest after commas.
                For indcontwhere = 0 To tbOrder.Rows.Count - 1
                    If trow("tabelaretorno") = tbOrder.Rows(indcontwhere)("tabela") Then
                        If ncont = 0 Then
                            cmdtext = cmdtext + " order by "
                            cmdtext = cmdtext & " " & tbOrder.Rows(indcontwhere)("campo")
                            ncont = 1
                        Else
                            cmdtext = cmdtext & "," & tbOrder.Rows(indcontwhere)("campo")
                        End If
                    End If
                Next

                cmd.CommandText = cmdtext
                Dim da As New SqlDataAdapter(cmd)
                ' Each tbTabelas row fills the table with its own tabelaretorno name, so results
                ' from different queries stay in separate tables.
                da.Fill(ds.Tables(trow("tabelaretorno")))
                trow = Nothing
            Next

        Catch ex As Exception
            ' Any exception, whether in building the text or in the database, removes every table
            ' from ds, including those already filled. The caller then gets an empty DataSet
            ' rather than an exception.
            ds.Tables.Clear()
        End Try


        Return ds
    End Function

    ''' <summary>
    ''' Builds the same queries as select_tabelas_padrao, but every query fills the one DataTable
    ''' named retorno, and each command gets a 600-second timeout.
    ''' </summary>
    Public Function select_tabelas_padrao_unica(ByVal wn_registro As Integer, ByVal tbTabelas As DataTable,
                                         ByVal tbCampos As DataTable, ByVal tbWhere As DataTable, ByVal tbJoin As DataTable,
                                         ByVal tbOrder As DataTable, ByVal tbGroup As DataTable) As DataTable

        Dim cnn As New SqlConnection
        cnn.ConnectionString = string_conexao(wn_registro)
        Dim indtabela, indcontwhere, indcampo As Integer
        Dim cmdtext As String
        Dim ncont As Integer = 0
        Dim corrigirparametros As Boolean
        corrigirparametros = False

        ' All tbTabelas rows fill this single table. Fill appends rows and by default adds columns
        ' it has not seen yet, so several queries give the union of their columns. Rows from one
        ' query hold DBNull in columns that only another query returned.
        Dim tbRetorno As New DataTable("retorno")

        ' A failed integrity check returns this empty table without running any query.
        If verificar_integridade_tabelas_padrao(tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup) = False Then Return tbRetorno
        Dim cmd As New SqlCommand
        cmd.Connection = cnn
        Try
            For indtabela = 0 To tbTabelas.Rows.Count - 1
                ' Parameters are cleared for each query because the same command object is reused
                ' across tbTabelas rows.
                cmd.Parameters.Clear()
                Dim trow As DataRow = tbTabelas.Rows(indtabela)
                If trow("ntop") = 0 Then
                    cmdtext = "select "
                Else
                    cmdtext = "select top (@ptop) "
                    cmd.Parameters.Add("ptop", SqlDbType.Int)
                    cmd.Parameters("ptop").Value = trow("ntop")
                End If
                ncont = 0
                For indcampo = 0 To tbCampos.Rows.Count - 1
                    If trow("tabelaretorno") = tbCampos.Rows(indcampo)("tabela") Then
                        If ncont = 0 Then
                            cmdtext = cmdtext & " " & tbCampos.Rows(indcampo)("campo")
                            ncont = 1
                        Else
                            cmdtext = cmdtext & "," & tbCampos.Rows(indcampo)("campo")
                        End If
                    End If
                Next

                cmdtext = cmdtext & " from " & trow("tabela") & " "
                'se a tabela for join, acrescentar join ao comando
                For indcampo = 0 To tbJoin.Rows.Count - 1
                    If trow("tabelaretorno") = tbJoin.Rows(indcampo)("tabela") Then cmdtext = cmdtext & " " & tbJoin.Rows(indcampo)("textojoin")
                Next

                ncont = 0
                ' Same where building as in select_tabelas_padrao. Parameter names carry the row's
                ' index in tbWhere, so they are unique across the whole tbWhere.
                For indcontwhere = 0 To tbWhere.Rows.Count - 1
                    If trow("tabelaretorno") = tbWhere.Rows(indcontwhere)("tabela") Then
                        If ncont = 0 Then
                            cmdtext = cmdtext + " where "
                            cmdtext = cmdtext & " " & tbWhere.Rows(indcontwhere)("campo") & tbWhere.Rows(indcontwhere)("sinal") &
                                "@p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo") & indcontwhere)
                            ncont = 1
                        Else
                            cmdtext = cmdtext & " and " & tbWhere.Rows(indcontwhere)("campo") & tbWhere.Rows(indcontwhere)("sinal") &
                                "@p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo") & indcontwhere)
                        End If
                        Select Case tbWhere.Rows(indcontwhere)("tipo")
                            Case "Int"
                                cmd.Parameters.Add("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo") & indcontwhere), SqlDbType.Int)
                                cmd.Parameters("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo")) & indcontwhere).Value = tbWhere.Rows(indcontwhere)("vlint")
                            Case "Date"
                                cmd.Parameters.Add("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo") & indcontwhere), SqlDbType.Date)
                                cmd.Parameters("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo")) & indcontwhere).Value = tbWhere.Rows(indcontwhere)("vldate")
                            Case "String"
                                cmd.Parameters.Add("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo") & indcontwhere), SqlDbType.VarChar)
                                cmd.Parameters("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo")) & indcontwhere).Value = tbWhere.Rows(indcontwhere)("vlstring")
                            Case "Decimal"
                                cmd.Parameters.Add("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo") & indcontwhere), SqlDbType.Decimal)
                                cmd.Parameters("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo")) & indcontwhere).Value = tbWhere.Rows(indcontwhere)("vldecimal")
                            Case "Bit"
                                cmd.Parameters.Add("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo") & indcontwhere), SqlDbType.Bit)
                                cmd.Parameters("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo")) & indcontwhere).Value = tbWhere.Rows(indcontwhere)("vlbit")
                            Case "Time"
                                cmd.Parameters.Add("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo") & indcontwhere), SqlDbType.Time)
                                cmd.Parameters("p" & nomecampopadrao(tbWhere.Rows(indcontwhere)("campo")) & indcontwhere).Value = tbWhere.Rows(indcontwhere)("vlstring")
                            Case Else
                                corrigirparametros = True
                                Exit For
                        End Select

                    End If
                Next
                ' As in select_tabelas_padrao, an unknown tipo stops all remaining queries, and
                ' rows from earlier queries stay in tbRetorno.
                If corrigirparametros = True Then Exit For
                'Montar comando group by
                ncont = 0
                For indcontwhere = 0 To tbGroup.Rows.Count - 1
                    If trow("tabelaretorno") = tbGroup.Rows(indcontwhere)("tabela") Then
                        If ncont = 0 Then
                            cmdtext = cmdtext + " group by "
                            cmdtext = cmdtext & " " & tbGroup.Rows(indcontwhere)("campo")
                            ncont = 1
                        Else
                            cmdtext = cmdtext & "," & tbGroup.Rows(indcontwhere)("campo")
                        End If
                    End If
                Next
                'Montar comando order by
                ncont = 0
                For indcontwhere = 0 To tbOrder.Rows.Count - 1
                    If trow("tabelaretorno") = tbOrder.Rows(indcontwhere)("tabela") Then
                        If ncont = 0 Then
                            cmdtext = cmdtext + " order by "
                            cmdtext = cmdtext & " " & tbOrder.Rows(indcontwhere)("campo")
                            ncont = 1
                        Else
                            cmdtext = cmdtext & "," & tbOrder.Rows(indcontwhere)("campo")
                        End If
                    End If
                Next

                cmd.CommandText = cmdtext
                ' The timeout is 600 seconds, where select_tabelas_padrao keeps the SqlCommand
                ' default of 30.
                cmd.CommandTimeout = 600
                Dim da As New SqlDataAdapter(cmd)
                ' No table name is passed to Fill here, so each query's rows go into tbRetorno
                ' after those of the previous query.
                da.Fill(tbRetorno)
                trow = Nothing
            Next

        Catch ex As Exception
            ' On any exception the handler clears the columns of tbRetorno and does not rethrow;
            ' the table is still returned below.
            tbRetorno.Columns.Clear()
        End Try


        Return tbRetorno
    End Function

    Public Function nomecampopadrao(ByVal wc_texto As String) As String
        If InStr(wc_texto, ".") <> 0 Then wc_texto = RotinasTexto.conteudo_linha_apostexto(wc_texto, ".")
        Return wc_texto
    End Function
    ''' <summary>
    ''' Returns True only when every row of tbCampos, tbWhere, tbJoin, tbOrder and tbGroup has a
    ''' tabela equal to the tabelaretorno of some tbTabelas row. Empty clause tables pass. tbTabelas
    ''' itself is not checked for duplicate tabelaretorno values.
    ''' </summary>
    Public Function verificar_integridade_tabelas_padrao(ByVal tbTabelas As DataTable,
                                          ByVal tbCampos As DataTable, ByVal tbWhere As DataTable, ByVal tbJoin As DataTable,
                                          ByVal tbOrder As DataTable, ByVal tbGroup As DataTable) As Boolean


        Dim indcontwhere, indcampo, indtabela As Integer
        Dim blachou As Boolean

        ' Each block searches tbTabelas linearly for every clause row and stops at the first
        ' match. The cost grows as clause rows times tables.
        For indcampo = 0 To tbCampos.Rows.Count - 1
            blachou = False
            For indtabela = 0 To tbTabelas.Rows.Count - 1
                If tbCampos.Rows(indcampo)("tabela") = tbTabelas.Rows(indtabela)("tabelaretorno") Then
                    blachou = True
                    Exit For
                End If
            Next
            ' The first orphan row ends the check. A tbCampos row with tabela "x" fails unless
            ' some tbTabelas row has tabelaretorno "x".
            If blachou = False Then Return False
        Next
        ' Where rows are checked the same way, so a filter for a tabelaretorno missing from
        ' tbTabelas rejects the whole request.
        For indcontwhere = 0 To tbWhere.Rows.Count - 1
            blachou = False
            For indtabela = 0 To tbTabelas.Rows.Count - 1
                If tbWhere.Rows(indcontwhere)("tabela") = tbTabelas.Rows(indtabela)("tabelaretorno") Then
                    blachou = True
                    Exit For
                End If
            Next
            If blachou = False Then Return False
        Next
        ' Join rows are checked the same way, so join text is never left attached to an unknown
        ' result table.
        For indcontwhere = 0 To tbJoin.Rows.Count - 1
            blachou = False
            For indtabela = 0 To tbTabelas.Rows.Count - 1
                If tbJoin.Rows(indcontwhere)("tabela") = tbTabelas.Rows(indtabela)("tabelaretorno") Then
                    blachou = True
                    Exit For
                End If
            Next
            If blachou = False Then Return False
        Next
        ' Order rows are checked the same way, against tabelaretorno and not against the source
        ' table text.
        For indcontwhere = 0 To tbOrder.Rows.Count - 1
            blachou = False
            For indtabela = 0 To tbTabelas.Rows.Count - 1
                If tbOrder.Rows(indcontwhere)("tabela") = tbTabelas.Rows(indtabela)("tabelaretorno") Then
                    blachou = True
                    Exit For
                End If
            Next
            If blachou = False Then Return False
        Next
        ' Group rows are checked the same way. If tbTabelas is empty, any clause row at all makes
        ' the check fail.
        For indcontwhere = 0 To tbGroup.Rows.Count - 1
            blachou = False
            For indtabela = 0 To tbTabelas.Rows.Count - 1
                If tbGroup.Rows(indcontwhere)("tabela") = tbTabelas.Rows(indtabela)("tabelaretorno") Then
                    blachou = True
                    Exit For
                End If
            Next
            If blachou = False Then Return False
        Next


        ' Reached only when every clause row matched, including the case where all five clause
        ' tables are empty.
        Return True
    End Function

End Module
