' Builds CRM effectiveness reports as DataTables by counting sales in a date range and splitting
' them into sales to customers registered on the sale day ("novos"), sales to customers registered
' on another day ("antigos"), and the rest ("semvinculo"). Each function runs a main grouped query
' whose zero-filled placeholder columns are then filled from separately fetched count tables,
' matched row by row on the grouping key, before percentages are worked out in memory. The first
' function groups one store's sales by the user who registered the customer. The second groups
' every store, optionally leaving one out, and adds cashback totals from cb_cabec. If querying or
' merging throws inside the Try, the returned table comes back with no columns instead of raising
' the error.
Imports System.Data.SqlClient
Imports System.Math
Partial Module WebServiceLocal
    ''' <summary>
    ''' Returns one row per cod_usuariocadastro for store wn_loja, with sale counts and percentages;
    ''' wd_inicio and wd_final are both inclusive bounds on dtvenda.
    ''' </summary>
    Public Function frmClientes_EfetividadeCadastroUsuario(wn_registro As Integer, wn_loja As Integer, wd_inicio As Date, wd_final As Date) As DataTable


        ' The connection is never opened here; each SqlDataAdapter.Fill opens and closes it, so
        ' the three queries run one after another on the same connection object.
        Dim lconexao As New SqlConnection
        lconexao.ConnectionString = string_conexao(wn_registro)

        ' retorno supplies the row set and layout of the result; novos and antigos are only lookup
        ' tables merged into it.
        Dim retorno As New DataTable("retorno")
        Dim novos As DataTable = New DataTable("novos")
        Dim antigos As DataTable = New DataTable("antigos")

        'vendas
        Dim dados As SqlDataAdapter
        Dim lcmd As New SqlCommand
        lcmd.Connection = lconexao

        ' The cast(0 ...) columns exist only to give retorno the columns that the loop below fills
        ' in. Because of the left joins, sales with no customer or no registering user still form
        ' a group whose cod_usuariocadastro is NULL.
        lcmd.CommandText = "select COUNT(venda_cabec.codigo) as qtdtotalvendas, cast(0 as int) as qtdnovo,cast(0 as int) as qtdantigo,cast(0 as int) as qtdsemvinculo,cast(0 as decimal) as pernovos,cast(0 as decimal) as pergeral,cast(0 as decimal) as persemvinculo,cod_usuariocadastro,usuario.descricao from venda_cabec left join clientes on venda_cabec.codcliente=clientes.codigo left join usuario on clientes.cod_usuariocadastro=usuario.codigo where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and venda_cabec.cod_loja=@pcod_loja group by cod_usuariocadastro,usuario.descricao order by cod_usuariocadastro"

        lcmd.Parameters.Add("pinicio", SqlDbType.Date)
        lcmd.Parameters.Add("pfinal", SqlDbType.Date)
        lcmd.Parameters.Add("pcod_loja", SqlDbType.Int)

        lcmd.Parameters("pinicio").Value = wd_inicio
        lcmd.Parameters("pfinal").Value = wd_final
        lcmd.Parameters("pcod_loja").Value = wn_loja

        Dim lcmd1 As New SqlCommand
        lcmd1.Connection = lconexao
        ' A sale counts as new when its date matches the customer's datacadastroincial by year,
        ' month and day, so any time of day on the registration date still matches.
        lcmd1.CommandText = "select COUNT(venda_cabec.codigo) as qtdnovo,cod_usuariocadastro from venda_cabec left join clientes on venda_cabec.codcliente=clientes.codigo where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and venda_cabec.cod_loja=@pcod_loja and year(datacadastroincial)=year(dtvenda) and month(datacadastroincial)=month(dtvenda) and day(datacadastroincial)=day(dtvenda) group by cod_usuariocadastro"

        lcmd1.Parameters.Add("pinicio", SqlDbType.Date)
        lcmd1.Parameters.Add("pfinal", SqlDbType.Date)
        lcmd1.Parameters.Add("pcod_loja", SqlDbType.Int)

        lcmd1.Parameters("pinicio").Value = wd_inicio
        lcmd1.Parameters("pfinal").Value = wd_final
        lcmd1.Parameters("pcod_loja").Value = wn_loja

        Dim lcmd2 As New SqlCommand
        lcmd2.Connection = lconexao
        ' When datacadastroincial is NULL, both the comparison and its not() give NULL, so that
        ' sale is left out of both novos and antigos. It then ends up in qtdsemvinculo.
        lcmd2.CommandText = "select COUNT(venda_cabec.codigo) as qtdantigo,cod_usuariocadastro from venda_cabec left join clientes on venda_cabec.codcliente=clientes.codigo where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and venda_cabec.cod_loja=@pcod_loja and not(year(datacadastroincial)=year(dtvenda) and month(datacadastroincial)=month(dtvenda) and day(datacadastroincial)=day(dtvenda)) group by cod_usuariocadastro"

        lcmd2.Parameters.Add("pinicio", SqlDbType.Date)
        lcmd2.Parameters.Add("pfinal", SqlDbType.Date)
        lcmd2.Parameters.Add("pcod_loja", SqlDbType.Int)

        lcmd2.Parameters("pinicio").Value = wd_inicio
        lcmd2.Parameters("pfinal").Value = wd_final
        lcmd2.Parameters("pcod_loja").Value = wn_loja


        Try
            dados = New SqlDataAdapter(lcmd)
            dados.Fill(retorno)

            dados = New SqlDataAdapter(lcmd1)
            dados.Fill(novos)

            dados = New SqlDataAdapter(lcmd2)
            dados.Fill(antigos)

            Dim ln As Integer
            Dim ln1 As Integer
            ' For each report row, scans every novos and antigos row for the same user. A user
            ' missing from either table keeps the 0 placeholder.
            For ln = 0 To retorno.Rows.Count - 1
                Dim lrow As DataRow = retorno.Rows(ln)

                'novos
                For ln1 = 0 To novos.Rows.Count - 1

                    ' Skipping DBNull keys leaves the NULL-user group with qtdnovo and qtdantigo
                    ' at 0, so all of its sales are reported as semvinculo.
                    If Not IsDBNull(lrow("cod_usuariocadastro")) AndAlso Not IsDBNull(novos.Rows(ln1)("cod_usuariocadastro")) Then
                        If lrow("cod_usuariocadastro") = novos.Rows(ln1)("cod_usuariocadastro") Then
                            lrow("qtdnovo") = novos.Rows(ln1)("qtdnovo")
                        End If
                    End If

                Next

                'antigos
                For ln1 = 0 To antigos.Rows.Count - 1

                    If Not IsDBNull(lrow("cod_usuariocadastro")) AndAlso Not IsDBNull(antigos.Rows(ln1)("cod_usuariocadastro")) Then
                        If lrow("cod_usuariocadastro") = antigos.Rows(ln1)("cod_usuariocadastro") Then
                            lrow("qtdantigo") = antigos.Rows(ln1)("qtdantigo")
                        End If
                    End If

                Next

                ' Example: 20 total sales, 5 new and 12 old gives qtdsemvinculo 3. That covers
                ' sales with no customer and customers with no registration date.
                lrow("qtdsemvinculo") = lrow("qtdtotalvendas") - (lrow("qtdnovo") + lrow("qtdantigo"))
                ' With the numbers above: pernovos 25, pergeral 85 and persemvinculo 15, each
                ' rounded to two decimals. There is no zero guard here; each group comes from at
                ' least one counted sale.
                lrow("pernovos") = Math.Round(lrow("qtdnovo") * 100 / lrow("qtdtotalvendas"), 2)
                lrow("pergeral") = Math.Round((lrow("qtdnovo") + lrow("qtdantigo")) * 100 / lrow("qtdtotalvendas"), 2)
                lrow("persemvinculo") = Math.Round(lrow("qtdsemvinculo") * 100 / lrow("qtdtotalvendas"), 2)
            Next


            ' Marks the values written in the loop as unchanged, so the caller gets a table with
            ' no pending row changes.
            retorno.AcceptChanges()
        Catch ex As Exception
            ' Removing the columns tells the caller the call failed: the table it gets has no
            ' schema at all.
            retorno.Columns.Clear()
        End Try
        Return retorno
    End Function 'tela clientes no crm
    ''' <summary>
    ''' Returns one row per store, ordered by fantasia, with sale splits, average ticket and
    ''' cashback figures. When wn_lojavirtual is nonzero, that store is left out of both the sales
    ''' and the cashback queries.
    ''' </summary>
    Public Function frmClientes_EfetividadeCashback(wn_registro As Integer, wd_inicio As Date, wd_final As Date, wn_lojavirtual As Integer) As DataTable

        Dim lconexao As New SqlConnection
        lconexao.ConnectionString = string_conexao(wn_registro)

        Dim retorno As New DataTable("retorno")
        Dim novos As DataTable = New DataTable("novos")
        Dim antigos As DataTable = New DataTable("antigos")
        Dim cash As DataTable = New DataTable("cash")


        'vendas
        Dim dados As SqlDataAdapter
        Dim lcmd As New SqlCommand

        Dim parte1 As String = ""
        Dim parte2 As String = ""
        ' parte1 filters venda_cabec.cod_loja and parte2 filters cb_cabec.cod_lojacb. Both stay
        ' empty when wn_lojavirtual is 0, so no store is excluded.
        If wn_lojavirtual <> 0 Then
            parte1 = " and cod_loja<>@pcod_loja "
            parte2 = " and cod_lojacb<>@pcod_loja "
        End If


        lcmd.Connection = lconexao
        ' The inner join with loja drops sales whose cod_loja has no loja row. vlvenda here is the
        ' sum of vlliquido and is later the divisor for cash_venda.
        lcmd.CommandText = "select COUNT(venda_cabec.codigo) as qtdtotalvendas, sum(venda_cabec.vlliquido) as vlvenda, cast(0 as int) as qtdnovo,cast(0 as int) as qtdantigo,cast(0 as int) as qtdsemvinculo,cast(0 as int) as qtdvinculo,cast(0 as decimal) as pernovos,cast(0 as decimal) as pergeral,cast(0 as decimal) as persemvinculo,cast(0 as decimal) as perrecorrente,cast(0 as decimal) as tmediovenda,cast(0 as int) as qtdecash,cast(0 as decimal) as vlcashback,cast(0 as decimal) as tmediocash,cast(0 as decimal) as cash_venda,cod_loja,fantasia from venda_cabec inner join loja on venda_cabec.cod_loja=loja.codigo where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal " & parte1 & "group by cod_loja,fantasia order by fantasia"

        lcmd.Parameters.Add("pinicio", SqlDbType.Date)
        lcmd.Parameters.Add("pfinal", SqlDbType.Date)

        lcmd.Parameters("pinicio").Value = wd_inicio
        lcmd.Parameters("pfinal").Value = wd_final
        ' pcod_loja is only added when the SQL text actually refers to @pcod_loja, which is the
        ' case only when parte1 or parte2 is not empty.
        If wn_lojavirtual <> 0 Then
            lcmd.Parameters.Add("pcod_loja", SqlDbType.Int)
            lcmd.Parameters("pcod_loja").Value = wn_lojavirtual
        End If


        Dim lcmd1 As New SqlCommand
        lcmd1.Connection = lconexao
        lcmd1.CommandText = "select COUNT(venda_cabec.codigo) as qtdnovo,cod_loja from venda_cabec left join clientes on venda_cabec.codcliente=clientes.codigo where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal " & parte1 & "and year(datacadastroincial)=year(dtvenda) and month(datacadastroincial)=month(dtvenda) and day(datacadastroincial)=day(dtvenda) group by cod_loja"

        lcmd1.Parameters.Add("pinicio", SqlDbType.Date)
        lcmd1.Parameters.Add("pfinal", SqlDbType.Date)

        lcmd1.Parameters("pinicio").Value = wd_inicio
        lcmd1.Parameters("pfinal").Value = wd_final
        If wn_lojavirtual <> 0 Then
            lcmd1.Parameters.Add("pcod_loja", SqlDbType.Int)
            lcmd1.Parameters("pcod_loja").Value = wn_lojavirtual
        End If


        Dim lcmd2 As New SqlCommand
        lcmd2.Connection = lconexao
        lcmd2.CommandText = "select COUNT(venda_cabec.codigo) as qtdantigo,cod_loja from venda_cabec left join clientes on venda_cabec.codcliente=clientes.codigo where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal " & parte1 & "and not(year(datacadastroincial)=year(dtvenda) and month(datacadastroincial)=month(dtvenda) and day(datacadastroincial)=day(dtvenda)) group by cod_loja"

        lcmd2.Parameters.Add("pinicio", SqlDbType.Date)
        lcmd2.Parameters.Add("pfinal", SqlDbType.Date)

        lcmd2.Parameters("pinicio").Value = wd_inicio
        lcmd2.Parameters("pfinal").Value = wd_final
        If wn_lojavirtual <> 0 Then
            lcmd2.Parameters.Add("pcod_loja", SqlDbType.Int)
            lcmd2.Parameters("pcod_loja").Value = wn_lojavirtual
        End If


        Dim lcmd3 As New SqlCommand
        lcmd3.Connection = lconexao
        ' Only cb_cabec rows with cod_status 3 and cod_tipo 1 are counted, filtered on dtefetiva
        ' rather than on the sale date. Their own sum of vlvenda is carried along separately from
        ' the sales total.
        lcmd3.CommandText = "select count(codigo) as qtdecash, sum(vlemissao) as vlcashback, sum(vlvenda) as vlvenda, cod_lojacb from  cb_cabec  where cod_status=3 and dtefetiva>=@pinicio and dtefetiva<=@pfinal and cod_tipo=1 " & parte2 & "group by  cod_lojacb"

        lcmd3.Parameters.Add("pinicio", SqlDbType.Date)
        lcmd3.Parameters.Add("pfinal", SqlDbType.Date)

        lcmd3.Parameters("pinicio").Value = wd_inicio
        lcmd3.Parameters("pfinal").Value = wd_final

        If wn_lojavirtual <> 0 Then
            lcmd3.Parameters.Add("pcod_loja", SqlDbType.Int)
            lcmd3.Parameters("pcod_loja").Value = wn_lojavirtual
        End If

        Try
            dados = New SqlDataAdapter(lcmd)
            dados.Fill(retorno)

            dados = New SqlDataAdapter(lcmd1)
            dados.Fill(novos)

            dados = New SqlDataAdapter(lcmd2)
            dados.Fill(antigos)

            dados = New SqlDataAdapter(lcmd3)
            dados.Fill(cash)

            Dim ln As Integer
            Dim ln1 As Integer
            For ln = 0 To retorno.Rows.Count - 1
                Dim lrow As DataRow = retorno.Rows(ln)
                'novos
                For ln1 = 0 To novos.Rows.Count - 1

                    ' Matches on cod_loja. A store missing from novos or antigos keeps 0 for that
                    ' count.
                    If lrow("cod_loja") = novos.Rows(ln1)("cod_loja") Then
                        lrow("qtdnovo") = novos.Rows(ln1)("qtdnovo")
                    End If

                Next
                'antigos
                For ln1 = 0 To antigos.Rows.Count - 1

                    If lrow("cod_loja") = antigos.Rows(ln1)("cod_loja") Then
                        lrow("qtdantigo") = antigos.Rows(ln1)("qtdantigo")
                    End If

                Next

                ' qtdvinculo is the number of sales placed in either the new or the old split.
                ' Example: 50 total, 10 new and 30 old gives qtdvinculo 40 and qtdsemvinculo 10.
                lrow("qtdvinculo") = (lrow("qtdnovo") + lrow("qtdantigo"))
                lrow("qtdsemvinculo") = (lrow("qtdtotalvendas") - (lrow("qtdnovo") + lrow("qtdantigo")))

                ' With the numbers above, the guards lead to pernovos 20, pergeral 80,
                ' persemvinculo 20 and perrecorrente 60. A zero total sets them all to 0 instead
                ' of dividing by zero.
                If lrow("qtdtotalvendas") <> 0 Then
                    lrow("tmediovenda") = lrow("vlvenda") / lrow("qtdtotalvendas")
                Else
                    lrow("tmediovenda") = 0
                End If

                If lrow("qtdtotalvendas") <> 0 Then
                    lrow("pernovos") = Math.Round(lrow("qtdnovo") * 100 / lrow("qtdtotalvendas"), 2)
                    lrow("pergeral") = Math.Round(lrow("qtdvinculo") * 100 / lrow("qtdtotalvendas"), 2)
                    lrow("persemvinculo") = Math.Round(lrow("qtdsemvinculo") * 100 / lrow("qtdtotalvendas"), 2)
                    lrow("perrecorrente") = Math.Round(lrow("qtdantigo") * 100 / lrow("qtdtotalvendas"), 2)
                Else
                    lrow("pernovos") = 0
                    lrow("pergeral") = 0
                    lrow("persemvinculo") = 0
                    lrow("perrecorrente") = 0
                End If


                'cash
                Dim ln2 As Integer
                ' Stores with no matching cashback row keep the zero placeholders for qtdecash,
                ' vlcashback, tmediocash and cash_venda, and keep the tmediovenda worked out from
                ' sales.
                For ln2 = 0 To cash.Rows.Count - 1
                    If lrow("cod_loja") = cash.Rows(ln2)("cod_lojacb") Then

                        If lrow("qtdtotalvendas") <> 0 Then
                            ' For stores that have cashback, this replaces the earlier average
                            ' ticket: the value now uses cb_cabec's summed vlvenda over the
                            ' store's sale count.
                            lrow("tmediovenda") = cash.Rows(ln2)("vlvenda") / lrow("qtdtotalvendas")
                        Else
                            lrow("tmediovenda") = 0
                        End If

                        ' These are copied straight from the grouped cashback row; the matching
                        ' loop above does not total them.
                        lrow("qtdecash") = cash.Rows(ln2)("qtdecash")
                        lrow("vlcashback") = cash.Rows(ln2)("vlcashback")

                        If lrow("qtdecash") <> 0 Then
                            ' Example: 500.00 of cashback over 40 cashback records gives
                            ' tmediocash 12.50, as the screen's total does.
                            lrow("tmediocash") = cash.Rows(ln2)("vlcashback") / cash.Rows(ln2)("qtdecash")
                        Else
                            lrow("tmediocash") = 0
                        End If

                        ' cash_venda is cashback as a percentage of the store's summed vlliquido.
                        ' Example: 500.00 cashback over 20000.00 in sales gives 2.5.
                        If lrow("vlvenda") <> 0 Then
                            lrow("cash_venda") = Math.Round(lrow("vlcashback") * 100 / lrow("vlvenda"), 2)
                        Else
                            lrow("cash_venda") = 0
                        End If

                    End If
                Next
            Next

            retorno.AcceptChanges()
        Catch ex As Exception
            ' Same failure handling as the per-user report: the caller gets a table with no
            ' columns instead of a partly filled one.
            retorno.Columns.Clear()
        End Try

        Return retorno
    End Function 'tela clientes no crm

End Module
