' Builds a per-store sales summary for a date range by running seven aggregate queries against the
' database chosen by wn_registro and merging them into one DataTable. The totals query sets the
' result rows, one per cod_loja, with zero placeholder columns. The cash, term, percentage-base
' and card queries each return (valor_total, cod_loja) pairs, and each pair is copied into the
' result row with the same store code. Percentages are computed only after the values they read
' have been copied in, so the order of the merge loops matters. Any exception leaves the caller a
' table with its columns removed instead of a thrown error.
Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' wl_outrasoperacoes only affects the three card queries, where it also counts cod_tipo 5
    ''' entries. The dates bound every query, but the card queries filter on the payment date rather
    ''' than the sale date.
    ''' </summary>
    Public Function dsVendaVistaPrazo(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wl_outrasoperacoes As Boolean) As DataTable
        Dim rsql As New SqlConnection

        ' The connection is configured here but never opened explicitly. Each SqlDataAdapter.Fill
        ' below opens it if it is closed and closes it again after filling.
        rsql.ConnectionString = string_conexao(wn_registro)

        ' retorno is the only table returned. The other six are scratch tables whose rows are
        ' looked up by cod_loja and copied into it.
        Dim retorno As New DataTable("retorno")
        Dim venda_vista As New DataTable("vista")
        Dim venda_prazo As New DataTable("prazo")
        Dim venda_base As New DataTable("base")
        Dim venda_cartao As New DataTable("cartao")
        Dim venda_cartaocredito As New DataTable("cartaocredito")
        Dim venda_cartaodebito As New DataTable("cartaodebito")

        Dim adapter As SqlDataAdapter
        Dim i_retorno As Integer
        Dim i_externo As Integer

        Dim rcmd_totalgeral As New SqlCommand
        rcmd_totalgeral.Connection = rsql
        ' The timeout is in seconds, and all seven commands use the same value.
        rcmd_totalgeral.CommandTimeout = 1000
        ' Defines the result rows: one per store with sales in the range. The zero casts create
        ' the columns the later loops fill, so a store with no cash, term or card rows keeps 0
        ' there rather than DBNull. A store that appears only in venda_financeiro gets no row
        ' here, so its card totals are not carried into the result.
        rcmd_totalgeral.CommandText = "select " &
                                        "sum(venda_cabec.vlliquido) as valor_total," &
                                        "CAST(0 AS decimal) AS valor_vista," &
                                        "CAST(0 AS decimal) AS valor_prazo," &
                                        "CAST(0 AS decimal) AS valor_basecalculo," &
                                        "CAST(0 AS decimal) AS valor_porcentagem," &
                                        "CAST(0 AS decimal) AS valor_cartao," &
                                        "CAST(0 AS decimal) AS valor_cartaocredito," &
                                        "CAST(0 AS decimal) AS valor_cartaodebito," &
                                        "CAST(0 AS decimal) AS porcentagem_cartao," &
                                        "CAST(0 AS decimal) AS porcentagem_cartaocredito," &
                                        "venda_cabec.cod_loja " &
                                        "from venda_cabec where " &
                                        "venda_cabec.dtvenda>=@pinicio and " &
                                        "venda_cabec.dtvenda<=@pfinal " &
                                        "group by venda_cabec.cod_loja"
        ' Typing the parameters as Date sends only the date part of wd_inicio and wd_final, and
        ' both bounds are inclusive.
        rcmd_totalgeral.Parameters.Add("pinicio", SqlDbType.Date)
        rcmd_totalgeral.Parameters.Add("pfinal", SqlDbType.Date)
        rcmd_totalgeral.Parameters("pinicio").Value = wd_inicio
        rcmd_totalgeral.Parameters("pfinal").Value = wd_final

        Dim rcmd_vendalocal As New SqlCommand
        rcmd_vendalocal.Connection = rsql
        rcmd_vendalocal.CommandTimeout = 1000
        ' One command serves both the cash and the term totals. ptiposn is left unset here and
        ' assigned just before each Fill: False for the vista table and True for the prazo table.
        rcmd_vendalocal.CommandText = "select " &
                                        "sum(venda_cabec.vlliquido) as valor_total," &
                                        "venda_cabec.cod_loja " &
                                        "from venda_cabec where " &
                                        "venda_cabec.dtvenda>=@pinicio and " &
                                        "venda_cabec.dtvenda<=@pfinal and " &
                                        "venda_cabec.tiposn=@ptiposn " &
                                        "group by venda_cabec.cod_loja"
        rcmd_vendalocal.Parameters.Add("pinicio", SqlDbType.Date)
        rcmd_vendalocal.Parameters.Add("pfinal", SqlDbType.Date)
        ' As a Bit parameter, ptiposn matches the tiposn flag directly, so no other values reach
        ' the filter.
        rcmd_vendalocal.Parameters.Add("ptiposn", SqlDbType.Bit)
        rcmd_vendalocal.Parameters("pinicio").Value = wd_inicio
        rcmd_vendalocal.Parameters("pfinal").Value = wd_final

        Dim rcmd_baseporcentagem As New SqlCommand
        rcmd_baseporcentagem.Connection = rsql
        rcmd_baseporcentagem.CommandTimeout = 1000
        ' Base for the percentages: item quantity times net price for sales with tiposn 0,
        ' skipping lines whose quantity is zero or negative. Because it sums item lines, it can
        ' differ from the header vlliquido of the same sales.
        rcmd_baseporcentagem.CommandText = "select " &
                                           "sum(venda_item.qtde * venda_item.precoliquido) as valor_total," &
                                           "venda_cabec.cod_loja " &
                                           "from venda_item " &
                                           "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo " &
                                           "where " &
                                           "venda_cabec.dtvenda>=@pinicio and " &
                                           "venda_cabec.dtvenda<=@pfinal and " &
                                           "qtde>0 and " &
                                           "venda_cabec.tiposn=0 " &
                                           "group by venda_cabec.cod_loja"
        rcmd_baseporcentagem.Parameters.Add("pinicio", SqlDbType.Date)
        rcmd_baseporcentagem.Parameters.Add("pfinal", SqlDbType.Date)
        rcmd_baseporcentagem.Parameters("pinicio").Value = wd_inicio
        rcmd_baseporcentagem.Parameters("pfinal").Value = wd_final

        Dim vtipo_filtro As String

        ' Without the flag, only cod_tipo values up to 3 are summed; with it, cod_tipo 5 is added.
        ' The fragment is a fixed literal spliced into the card query text, not a parameter.
        If Not wl_outrasoperacoes Then
            vtipo_filtro = " and venda_financeiro.cod_tipo<=3 "
        Else
            vtipo_filtro = " and (venda_financeiro.cod_tipo<=3 or venda_financeiro.cod_tipo=5)"
        End If

        Dim rcmd_cartao As New SqlCommand
        rcmd_cartao.Connection = rsql
        rcmd_cartao.CommandTimeout = 1000
        ' Combined card total: payments whose group is 3 or 4, dated by venda_financeiro.data and
        ' grouped by the store on the financial row.
        rcmd_cartao.CommandText = "select " &
                                  "sum(valor) as valor_total," &
                                  "venda_financeiro.cod_loja " &
                                  "from venda_financeiro " &
                                  "inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo " &
                                  "inner join venda_pagtogrupo on venda_pagto.cod_grupo=venda_pagtogrupo.codigo " &
                                  "where " &
                                  "venda_financeiro.data>=@pinicio and " &
                                  "venda_financeiro.data<=@pfinal " & vtipo_filtro & " and " &
                                  "(venda_pagtogrupo.codigo=3 or venda_pagtogrupo.codigo=4) " &
                                  "group by venda_financeiro.cod_loja"
        rcmd_cartao.Parameters.Add("pinicio", SqlDbType.Date)
        rcmd_cartao.Parameters.Add("pfinal", SqlDbType.Date)
        rcmd_cartao.Parameters("pinicio").Value = wd_inicio
        rcmd_cartao.Parameters("pfinal").Value = wd_final

        Dim rcmd_cartaocredito As New SqlCommand
        rcmd_cartaocredito.Connection = rsql
        rcmd_cartaocredito.CommandTimeout = 1000
        ' Same query restricted to group 3. The debit variant below uses group 4, so for each
        ' store the combined total equals credit plus debit.
        rcmd_cartaocredito.CommandText = "select " &
                                         "sum(valor) as valor_total," &
                                         "venda_financeiro.cod_loja " &
                                         "from venda_financeiro " &
                                         "inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo " &
                                         "inner join venda_pagtogrupo on venda_pagto.cod_grupo=venda_pagtogrupo.codigo " &
                                         "where " &
                                         "venda_financeiro.data>=@pinicio and " &
                                         "venda_financeiro.data<=@pfinal " & vtipo_filtro & " and " &
                                         "(venda_pagtogrupo.codigo=3) " &
                                         "group by venda_financeiro.cod_loja"
        rcmd_cartaocredito.Parameters.Add("pinicio", SqlDbType.Date)
        rcmd_cartaocredito.Parameters.Add("pfinal", SqlDbType.Date)
        rcmd_cartaocredito.Parameters("pinicio").Value = wd_inicio
        rcmd_cartaocredito.Parameters("pfinal").Value = wd_final

        Dim rcmd_cartaodebito As New SqlCommand
        rcmd_cartaodebito.Connection = rsql
        rcmd_cartaodebito.CommandTimeout = 1000
        rcmd_cartaodebito.CommandText = "select " &
                                        "sum(valor) as valor_total," &
                                        "venda_financeiro.cod_loja " &
                                        "from venda_financeiro " &
                                        "inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo " &
                                        "inner join venda_pagtogrupo on venda_pagto.cod_grupo=venda_pagtogrupo.codigo " &
                                        "where " &
                                        "venda_financeiro.data>=@pinicio and " &
                                        "venda_financeiro.data<=@pfinal " & vtipo_filtro & " and " &
                                        "(venda_pagtogrupo.codigo=4) " &
                                        "group by venda_financeiro.cod_loja"
        rcmd_cartaodebito.Parameters.Add("pinicio", SqlDbType.Date)
        rcmd_cartaodebito.Parameters.Add("pfinal", SqlDbType.Date)
        rcmd_cartaodebito.Parameters("pinicio").Value = wd_inicio
        rcmd_cartaodebito.Parameters("pfinal").Value = wd_final

        Try

            ' Each Fill uses its own adapter. The totals table is filled first because every merge
            ' loop iterates only its rows.
            adapter = New SqlDataAdapter(rcmd_totalgeral)
            adapter.Fill(retorno)

            ' The parameter value is changed on the shared command before it is wrapped again, so
            ' vista receives the False totals and prazo the True totals.
            rcmd_vendalocal.Parameters("ptiposn").Value = False
            adapter = New SqlDataAdapter(rcmd_vendalocal)
            adapter.Fill(venda_vista)

            rcmd_vendalocal.Parameters("ptiposn").Value = True
            adapter = New SqlDataAdapter(rcmd_vendalocal)
            adapter.Fill(venda_prazo)

            adapter = New SqlDataAdapter(rcmd_baseporcentagem)
            adapter.Fill(venda_base)

            adapter = New SqlDataAdapter(rcmd_cartao)
            adapter.Fill(venda_cartao)

            adapter = New SqlDataAdapter(rcmd_cartaocredito)
            adapter.Fill(venda_cartaocredito)

            adapter = New SqlDataAdapter(rcmd_cartaodebito)
            adapter.Fill(venda_cartaodebito)

            ' Each merge loop scans the source table linearly for the first row with the same
            ' cod_loja and copies its valor_total. The comparison is late-bound on Object values.
            ' Stores with no matching source row keep their placeholder 0.
            For i_retorno = 0 To retorno.Rows.Count - 1
                Dim dr_retorno As DataRow = retorno.Rows(i_retorno)

                For i_externo = 0 To venda_vista.Rows.Count - 1
                    If dr_retorno.Item("cod_loja") = venda_vista.Rows(i_externo).Item("cod_loja") Then
                        dr_retorno.Item("valor_vista") = venda_vista.Rows(i_externo).Item("valor_total")
                        Exit For
                    End If
                Next
                ' Clearing dr_retorno only drops the local reference; the row itself stays in
                ' retorno.
                dr_retorno = Nothing
            Next

            For i_retorno = 0 To retorno.Rows.Count - 1
                Dim dr_retorno As DataRow = retorno.Rows(i_retorno)

                For i_externo = 0 To venda_prazo.Rows.Count - 1
                    If dr_retorno.Item("cod_loja") = venda_prazo.Rows(i_externo).Item("cod_loja") Then
                        dr_retorno.Item("valor_prazo") = venda_prazo.Rows(i_externo).Item("valor_total")
                        Exit For
                    End If
                Next
                dr_retorno = Nothing
            Next

            ' This merge must finish before the percentage loop below, because that loop reads
            ' valor_basecalculo.
            For i_retorno = 0 To retorno.Rows.Count - 1
                Dim dr_retorno As DataRow = retorno.Rows(i_retorno)

                For i_externo = 0 To venda_base.Rows.Count - 1
                    If dr_retorno.Item("cod_loja") = venda_base.Rows(i_externo).Item("cod_loja") Then
                        dr_retorno.Item("valor_basecalculo") = venda_base.Rows(i_externo).Item("valor_total")
                        Exit For
                    End If
                Next
                dr_retorno = Nothing
            Next

            ' Example: valor_total 2000 and valor_basecalculo 1500 give Math.Round(1500 * 100 /
            ' 2000, 2) = 75. If either value is 0, the result is set to 0 and the division is not
            ' attempted.
            For i_retorno = 0 To retorno.Rows.Count - 1
                Dim dr_retorno As DataRow = retorno.Rows(i_retorno)

                If dr_retorno.Item("valor_total") = 0 Or dr_retorno.Item("valor_basecalculo") = 0 Then
                    dr_retorno.Item("valor_porcentagem") = 0
                Else
                    dr_retorno.Item("valor_porcentagem") = Math.Round((((dr_retorno.Item("valor_basecalculo") * 100) / dr_retorno.Item("valor_total"))), 2)
                End If
                dr_retorno = Nothing
            Next

            ' This merge must finish before porcentagem_cartao is computed, because that loop
            ' divides by valor_cartao.
            For i_retorno = 0 To retorno.Rows.Count - 1
                Dim dr_retorno As DataRow = retorno.Rows(i_retorno)

                For i_externo = 0 To venda_cartao.Rows.Count - 1
                    If dr_retorno.Item("cod_loja") = venda_cartao.Rows(i_externo).Item("cod_loja") Then
                        dr_retorno.Item("valor_cartao") = venda_cartao.Rows(i_externo).Item("valor_total")
                        Exit For
                    End If
                Next
                dr_retorno = Nothing
            Next

            ' Uses valor_basecalculo as the numerator and the combined card total as the divisor,
            ' rounded to two places. For example, base 1500 and card 600 give 1500 * 100 / 600 =
            ' 250. A zero card total or zero base yields 0.
            For i_retorno = 0 To retorno.Rows.Count - 1
                Dim dr_retorno As DataRow = retorno.Rows(i_retorno)

                If dr_retorno.Item("valor_cartao") = 0 Or dr_retorno.Item("valor_basecalculo") = 0 Then
                    dr_retorno.Item("porcentagem_cartao") = 0
                Else
                    dr_retorno.Item("porcentagem_cartao") = Math.Round((((dr_retorno.Item("valor_basecalculo") * 100) / dr_retorno.Item("valor_cartao"))), 2)
                End If
                dr_retorno = Nothing
            Next

            ' The credit merge must finish before the credit percentage loop that follows it.
            For i_retorno = 0 To retorno.Rows.Count - 1
                Dim dr_retorno As DataRow = retorno.Rows(i_retorno)

                For i_externo = 0 To venda_cartaocredito.Rows.Count - 1
                    If dr_retorno.Item("cod_loja") = venda_cartaocredito.Rows(i_externo).Item("cod_loja") Then
                        dr_retorno.Item("valor_cartaocredito") = venda_cartaocredito.Rows(i_externo).Item("valor_total")
                        Exit For
                    End If
                Next
                dr_retorno = Nothing
            Next

            ' Same calculation as the card percentage, with the credit-card total as the divisor.
            For i_retorno = 0 To retorno.Rows.Count - 1
                Dim dr_retorno As DataRow = retorno.Rows(i_retorno)

                If dr_retorno.Item("valor_cartaocredito") = 0 Or dr_retorno.Item("valor_basecalculo") = 0 Then
                    dr_retorno.Item("porcentagem_cartaocredito") = 0
                Else
                    dr_retorno.Item("porcentagem_cartaocredito") = Math.Round((((dr_retorno.Item("valor_basecalculo") * 100) / dr_retorno.Item("valor_cartaocredito"))), 2)
                End If
                dr_retorno = Nothing
            Next

            ' The debit total is copied into its column but is not used in any percentage.
            For i_retorno = 0 To retorno.Rows.Count - 1
                Dim dr_retorno As DataRow = retorno.Rows(i_retorno)

                For i_externo = 0 To venda_cartaodebito.Rows.Count - 1
                    If dr_retorno.Item("cod_loja") = venda_cartaodebito.Rows(i_externo).Item("cod_loja") Then
                        dr_retorno.Item("valor_cartaodebito") = venda_cartaodebito.Rows(i_externo).Item("valor_total")
                        Exit For
                    End If
                Next
                dr_retorno = Nothing
            Next
            ' Marks every row Unchanged, so the edits made by the loops are not reported to the
            ' caller as pending modifications.
            retorno.AcceptChanges()

        Catch ex As Exception
            ' On any failure the columns are removed, so callers detect an error by the missing
            ' columns rather than by catching an exception. The exception itself is discarded.
            retorno.Columns.Clear()
        End Try

        Return retorno
    End Function

End Module
