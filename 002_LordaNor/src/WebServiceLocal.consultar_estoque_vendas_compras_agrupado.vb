' Builds a per-store stock report for one model, or for one model color when a nonzero color code
' is given, by running seven SQL queries on one connection and folding their results into a single
' table. The base query fills the estoque table with the stock quantity per store, plus integer
' columns that start at zero. Five more queries cover sales, receipts, pending purchase balances,
' outgoing transfers and incoming transfers. Each fills its own local table, and that table is
' merged into estoque row by row on cod_loja, with a zero-filled row appended for any store not
' yet present. A last pass computes estoqueliquido, a separate lojas table lists the active
' stores, and any exception leaves the returned DataSet with no tables.
Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' Returns a DataSet holding the tables "estoque" and "lojas". wn_codigomodelo only matters
    ''' when wn_codmodelocor is 0. Each of the three date pairs bounds one query and is inclusive at
    ''' both ends. The two transfer queries take no dates, so they always count every qualifying
    ''' transfer.
    ''' </summary>
    Function consultar_estoque_vendas_compras_agrupado(wn_registro As Integer, wn_codigomodelo As Integer, wd_vendasinicio As Date, wd_vendasfinal As Date, wd_recebidoinicio As Date, wd_recebidofinal As Date, wd_receberinicio As Date, wd_receberfinal As Date, wn_codmodelocor As Integer) As DataSet

        Dim wobjconexao As New SqlConnection
        ' The connection string comes from string_conexao for wn_registro. The connection is never
        ' opened here; each SqlDataAdapter.Fill below opens it when it is closed and closes it
        ' again afterwards.
        wobjconexao.ConnectionString = string_conexao(wn_registro)

        Dim wobjdataadapter As SqlDataAdapter
        ' These five tables only hold intermediate results and are never added to the returned
        ' DataSet. Each Fill creates their columns qtde and cod_loja from the query's select list.
        Dim wobjdtvendas As New DataTable("vendas")
        Dim wobjdtrecebido As New DataTable("recebido")
        Dim wobjdtreceber As New DataTable("receber")
        Dim wobjdttransferenciasair As New DataTable("transferenciasair")
        Dim wobjdttransferenciaentrar As New DataTable("transferenciaentrar")
        Dim wobjdataset As New DataSet
        ' Both tables are created with no columns; their schema comes entirely from the first Fill
        ' into each of them.
        wobjdataset.Tables.Add("estoque")
        wobjdataset.Tables.Add("lojas")
        Try
            Dim wni As Integer
            Dim wnj As Integer

            Dim wcmdlojas As New SqlCommand
            wcmdlojas.Connection = wobjconexao
            ' Active stores sorted by fantasia, loaded whatever the model filters are. The table
            ' is returned as is and takes no part in the merging below.
            wcmdlojas.CommandText = "select loja.fantasia,loja.codigo from loja where loja.ativo=1 order by loja.fantasia"

            Dim wcmd As New SqlCommand
            wcmd.Connection = wobjconexao
            ' A color code of 0 selects filtering by model. Any other value filters by
            ' produto.cod_modelocor and ignores wn_codigomodelo. The same test is repeated for
            ' every command, so all six quantity queries use the same filter.
            If wn_codmodelocor = 0 Then
                ' estoque carries cod_modelo itself, so no join is needed. The cast(0 as int)
                ' columns exist so that estoque already has every column the merge loops and the
                ' final formula write to. Grouping by cod_loja gives at most one row per store,
                ' which the merge relies on.
                wcmd.CommandText = "select sum(estoque.qtde) as estoque,cod_loja,cast(0 as int) as vendas,cast(0 as int) as recebido,cast(0 as int) as receber,cast(0 as int) as transferenciasair,cast(0 as int) as transferenciaentrar,cast(0 as int) as estoqueliquido from estoque where estoque.cod_modelo=@pcod_modelo group by cod_loja"
                wcmd.Parameters.Add("pcod_modelo", SqlDbType.Int)
                wcmd.Parameters("pcod_modelo").Value = wn_codigomodelo
            Else
                ' The color variant has to join produto to reach cod_modelocor, because the filter
                ' is on the product's color rather than on a column of estoque.
                wcmd.CommandText = "select sum(estoque.qtde) as estoque,cod_loja,cast(0 as int) as vendas,cast(0 as int) as recebido,cast(0 as int) as receber,cast(0 as int) as transferenciasair,cast(0 as int) as transferenciaentrar,cast(0 as int) as estoqueliquido from estoque inner join produto on estoque.cod_produto=produto.codigo where produto.cod_modelocor=@pcod_modelocor group by cod_loja"
                wcmd.Parameters.Add("pcod_modelocor", SqlDbType.Int)
                wcmd.Parameters("pcod_modelocor").Value = wn_codmodelocor

            End If


            Dim wcmdvendas As New SqlCommand
            wcmdvendas.Connection = wobjconexao
            ' Sales quantities are summed per store of the sale header and filtered on the sale
            ' date. Both parameters are typed Date, so any time of day in the passed values is
            ' dropped before the comparison.
            If wn_codmodelocor = 0 Then
                ' Model filtering goes from the item through produto to modelo_cor, because the
                ' sale item carries only the product code.
                wcmdvendas.CommandText = "select sum(venda_item.qtde) as qtde,venda_cabec.cod_loja from venda_item inner join produto on venda_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo where venda_cabec.dtvenda >= @pinicio and venda_cabec.dtvenda <= @pfinal and modelo_cor.cod_modelo=@pcod_modelo group by venda_cabec.cod_loja"
                wcmdvendas.Parameters.Add("pinicio", SqlDbType.Date)
                wcmdvendas.Parameters.Add("pfinal", SqlDbType.Date)
                wcmdvendas.Parameters.Add("pcod_modelo", SqlDbType.Int)
                wcmdvendas.Parameters("pinicio").Value = wd_vendasinicio
                wcmdvendas.Parameters("pfinal").Value = wd_vendasfinal
                wcmdvendas.Parameters("pcod_modelo").Value = wn_codigomodelo
            Else
                ' Same sales sum, but filtered directly on the product's cod_modelocor without the
                ' modelo_cor join.
                wcmdvendas.CommandText = "select sum(venda_item.qtde) as qtde,venda_cabec.cod_loja from venda_item inner join produto on venda_item.cod_produto=produto.codigo inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo where venda_cabec.dtvenda >= @pinicio and venda_cabec.dtvenda <= @pfinal and produto.cod_modelocor=@pcod_modelocor group by venda_cabec.cod_loja"
                wcmdvendas.Parameters.Add("pinicio", SqlDbType.Date)
                wcmdvendas.Parameters.Add("pfinal", SqlDbType.Date)
                wcmdvendas.Parameters.Add("pcod_modelocor", SqlDbType.Int)
                wcmdvendas.Parameters("pinicio").Value = wd_vendasinicio
                wcmdvendas.Parameters("pfinal").Value = wd_vendasfinal
                wcmdvendas.Parameters("pcod_modelocor").Value = wn_codmodelocor

            End If

            Dim wcmdrecebido As New SqlCommand
            wcmdrecebido.Connection = wobjconexao
            If wn_codmodelocor = 0 Then
                ' Received quantities are summed per store of the receipt header and filtered on
                ' that header's data column between the recebido dates.
                wcmdrecebido.CommandText = "select sum(pedcompra_recebeitens.recebido) as qtde,pedcompra_recebecabec.cod_loja from pedcompra_recebeitens inner join produto on pedcompra_recebeitens.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join pedcompra_recebecabec on pedcompra_recebeitens.cod_recebecabec=pedcompra_recebecabec.codigo where pedcompra_recebecabec.data >= @pinicio and pedcompra_recebecabec.data <= @pfinal and modelo_cor.cod_modelo=@pcod_modelo group by pedcompra_recebecabec.cod_loja"
                wcmdrecebido.Parameters.Add("pinicio", SqlDbType.Date)
                wcmdrecebido.Parameters.Add("pfinal", SqlDbType.Date)
                wcmdrecebido.Parameters.Add("pcod_modelo", SqlDbType.Int)
                wcmdrecebido.Parameters("pinicio").Value = wd_recebidoinicio
                wcmdrecebido.Parameters("pfinal").Value = wd_recebidofinal
                wcmdrecebido.Parameters("pcod_modelo").Value = wn_codigomodelo
            Else
                wcmdrecebido.CommandText = "select sum(pedcompra_recebeitens.recebido) as qtde,pedcompra_recebecabec.cod_loja from pedcompra_recebeitens inner join produto on pedcompra_recebeitens.cod_produto=produto.codigo inner join pedcompra_recebecabec on pedcompra_recebeitens.cod_recebecabec=pedcompra_recebecabec.codigo where pedcompra_recebecabec.data >= @pinicio and pedcompra_recebecabec.data <= @pfinal and produto.cod_modelocor=@pcod_modelocor group by pedcompra_recebecabec.cod_loja"
                wcmdrecebido.Parameters.Add("pinicio", SqlDbType.Date)
                wcmdrecebido.Parameters.Add("pfinal", SqlDbType.Date)
                wcmdrecebido.Parameters.Add("pcod_modelocor", SqlDbType.Int)
                wcmdrecebido.Parameters("pinicio").Value = wd_recebidoinicio
                wcmdrecebido.Parameters("pfinal").Value = wd_recebidofinal
                wcmdrecebido.Parameters("pcod_modelocor").Value = wn_codmodelocor
            End If

            Dim wcmdreceber As New SqlCommand
            wcmdreceber.Connection = wobjconexao
            If wn_codmodelocor = 0 Then
                ' Sums the open saldo of purchase order items whose order status is not 3 and
                ' whose delivery date falls in the receber range. The result is grouped by the
                ' item's own cod_loja, not by a column of the order header.
                wcmdreceber.CommandText = "select sum(pedcompra_item.saldo) as qtde,pedcompra_item.cod_loja from pedcompra_item inner join produto on pedcompra_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo where pedcompra.cod_status<>3 and pedcompra.dtentrega >= @pinicio and pedcompra.dtentrega <= @pfinal and modelo_cor.cod_modelo=@pcod_modelo group by pedcompra_item.cod_loja"
                wcmdreceber.Parameters.Add("pinicio", SqlDbType.Date)
                wcmdreceber.Parameters.Add("pfinal", SqlDbType.Date)
                wcmdreceber.Parameters.Add("pcod_modelo", SqlDbType.Int)
                wcmdreceber.Parameters("pinicio").Value = wd_receberinicio
                wcmdreceber.Parameters("pfinal").Value = wd_receberfinal
                wcmdreceber.Parameters("pcod_modelo").Value = wn_codigomodelo

            Else
                wcmdreceber.CommandText = "select sum(pedcompra_item.saldo) as qtde,pedcompra_item.cod_loja from pedcompra_item inner join produto on pedcompra_item.cod_produto=produto.codigo inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo where pedcompra.cod_status<>3 and pedcompra.dtentrega >= @pinicio and pedcompra.dtentrega <= @pfinal and produto.cod_modelocor=@pcod_modelocor group by pedcompra_item.cod_loja"
                wcmdreceber.Parameters.Add("pinicio", SqlDbType.Date)
                wcmdreceber.Parameters.Add("pfinal", SqlDbType.Date)
                wcmdreceber.Parameters.Add("pcod_modelocor", SqlDbType.Int)
                wcmdreceber.Parameters("pinicio").Value = wd_receberinicio
                wcmdreceber.Parameters("pfinal").Value = wd_receberfinal
                wcmdreceber.Parameters("pcod_modelocor").Value = wn_codmodelocor

            End If

            Dim wcmdtransferenciasair As New SqlCommand
            wcmdtransferenciasair.Connection = wobjconexao
            If wn_codmodelocor = 0 Then
                ' Outgoing transfers sum qtde_original per source store, aliased to cod_loja so
                ' the merge can match on the same column name as the other tables. Only transfers
                ' with status 2 or 3 are counted.
                wcmdtransferenciasair.CommandText = "select sum(transferencia_item.qtde_original) as qtde,transferencia.cod_lojasaida as cod_loja from " &
                                                    " transferencia_item  inner join produto on transferencia_item.cod_produto=produto.codigo " &
                                                    " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo" &
                                                    " inner join transferencia on transferencia_item.cod_transferencia=transferencia.codigo" &
                                                    " where (transferencia.cod_status=2 or transferencia.cod_status=3) and modelo_cor.cod_modelo=@pcod_modelo" &
                                                    " group by transferencia.cod_lojasaida"
                wcmdtransferenciasair.Parameters.Add("pcod_modelo", SqlDbType.Int)
                wcmdtransferenciasair.Parameters("pcod_modelo").Value = wn_codigomodelo

            Else
                wcmdtransferenciasair.CommandText = "select sum(transferencia_item.qtde_original) as qtde,transferencia.cod_lojasaida as cod_loja from" &
                                                    " transferencia_item inner join produto on transferencia_item.cod_produto=produto.codigo" &
                                                    " inner join transferencia on transferencia_item.cod_transferencia=transferencia.codigo" &
                                                    " where (transferencia.cod_status=2 or transferencia.cod_status=3) and produto.cod_modelocor=@pcod_modelocor" &
                                                    " group by transferencia.cod_lojasaida"
                wcmdtransferenciasair.Parameters.Add("pcod_modelocor", SqlDbType.Int)
                wcmdtransferenciasair.Parameters("pcod_modelocor").Value = wn_codmodelocor

            End If

            Dim wcmdtransferenciaentrar As New SqlCommand
            wcmdtransferenciaentrar.Connection = wobjconexao
            If wn_codmodelocor = 0 Then
                ' The same transfers counted from the destination side. A single transfer of 4
                ' units from store 1 to store 2 adds 4 to transferenciasair of store 1 and 4 to
                ' transferenciaentrar of store 2.
                wcmdtransferenciaentrar.CommandText = "select sum(transferencia_item.qtde_original) as qtde,transferencia.cod_lojaentrada as cod_loja from " &
                                                " transferencia_item  inner join produto on transferencia_item.cod_produto=produto.codigo " &
                                                " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo" &
                                                " inner join transferencia on transferencia_item.cod_transferencia=transferencia.codigo" &
                                                " where (transferencia.cod_status=2 or transferencia.cod_status=3) and modelo_cor.cod_modelo=@pcod_modelo" &
                                                " group by transferencia.cod_lojaentrada"
                wcmdtransferenciaentrar.Parameters.Add("pcod_modelo", SqlDbType.Int)
                wcmdtransferenciaentrar.Parameters("pcod_modelo").Value = wn_codigomodelo

            Else
                wcmdtransferenciaentrar.CommandText = "select sum(transferencia_item.qtde_original) as qtde,transferencia.cod_lojaentrada as cod_loja from" &
                                            " transferencia_item inner join produto on transferencia_item.cod_produto=produto.codigo" &
                                            " inner join transferencia on transferencia_item.cod_transferencia=transferencia.codigo" &
                                            " where (transferencia.cod_status=2 or transferencia.cod_status=3) and produto.cod_modelocor=@pcod_modelocor" &
                                            " group by transferencia.cod_lojaentrada"
                wcmdtransferenciaentrar.Parameters.Add("pcod_modelocor", SqlDbType.Int)
                wcmdtransferenciaentrar.Parameters("pcod_modelocor").Value = wn_codmodelocor

            End If

            ' The adapter variable is reused for each query. Every Fill is a separate open, query
            ' and close on the same connection, and any failure jumps straight to the Catch.
            wobjdataadapter = New SqlDataAdapter(wcmdlojas)
            wobjdataadapter.Fill(wobjdataset.Tables("lojas"))

            wobjdataadapter = New SqlDataAdapter(wcmd)
            ' The base stock has to be loaded before the merge loops, because they search and
            ' extend its rows.
            wobjdataadapter.Fill(wobjdataset.Tables("estoque"))

            wobjdataadapter = New SqlDataAdapter(wcmdvendas)
            wobjdataadapter.Fill(wobjdtvendas)

            wobjdataadapter = New SqlDataAdapter(wcmdrecebido)
            wobjdataadapter.Fill(wobjdtrecebido)

            wobjdataadapter = New SqlDataAdapter(wcmdreceber)
            wobjdataadapter.Fill(wobjdtreceber)

            wobjdataadapter = New SqlDataAdapter(wcmdtransferenciasair)
            wobjdataadapter.Fill(wobjdttransferenciasair)

            wobjdataadapter = New SqlDataAdapter(wcmdtransferenciaentrar)
            wobjdataadapter.Fill(wobjdttransferenciaentrar)

            ' wbexiste records whether the current source row found a store row in estoque. When
            ' it did not, a new row is appended.
            Dim wbexiste As Boolean
            ' For each sales row, every estoque row is scanned for the same cod_loja. The inner
            ' loop does not stop at a match, but both sides are grouped by store, so at most one
            ' row matches. Example: estoque holds store 1 with 10 and store 2 with 4, and sales
            ' hold store 2 with 3 and store 5 with 1. Store 2 gets vendas 3, and a new row for
            ' store 5 gets estoque 0 and vendas 1.
            For wni = 0 To wobjdtvendas.Rows.Count - 1
                With wobjdtvendas.Rows(wni)
                    wbexiste = False
                    For wnj = 0 To wobjdataset.Tables("estoque").Rows.Count - 1

                        ' Both sides are Object values, so this comparison and the += below are
                        ' resolved by late binding at run time.
                        If .Item("cod_loja") = wobjdataset.Tables("estoque").Rows(wnj).Item("cod_loja") Then

                            wobjdataset.Tables("estoque").Rows(wnj).Item("vendas") += .Item("qtde")
                            wbexiste = True
                        End If
                    Next
                    If wbexiste = False Then
                        ' Rows.Add() with no arguments appends a row whose columns are all DBNull.
                        ' Every numeric column is therefore set to 0, so later merges and the
                        ' final formula read numbers rather than DBNull.
                        wobjdataset.Tables("estoque").Rows.Add()
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("estoque") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("recebido") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("receber") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("transferenciasair") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("transferenciaentrar") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("estoqueliquido") = 0

                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("cod_loja") = .Item("cod_loja")
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("vendas") = .Item("qtde")
                        ' AcceptChanges sets the appended row to Unchanged, matching the rows
                        ' loaded by Fill, which are accepted on load by default.
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).AcceptChanges()
                    End If
                End With
            Next

            ' Receipts merge with the same pattern. Rows appended by the sales loop are searched
            ' too, so a store with sales and receipts but no stock still ends up with a single
            ' row.
            For wni = 0 To wobjdtrecebido.Rows.Count - 1
                With wobjdtrecebido.Rows(wni)
                    wbexiste = False
                    For wnj = 0 To wobjdataset.Tables("estoque").Rows.Count - 1

                        If .Item("cod_loja") = wobjdataset.Tables("estoque").Rows(wnj).Item("cod_loja") Then

                            wobjdataset.Tables("estoque").Rows(wnj).Item("recebido") += .Item("qtde")
                            wbexiste = True
                        End If
                    Next
                    If wbexiste = False Then
                        wobjdataset.Tables("estoque").Rows.Add()
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("estoque") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("vendas") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("receber") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("transferenciasair") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("transferenciaentrar") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("estoqueliquido") = 0

                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("cod_loja") = .Item("cod_loja")
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("recebido") = .Item("qtde")
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).AcceptChanges()

                    End If
                End With
            Next

            ' Pending purchase balances merge into receber. The new row zeroes every other numeric
            ' column before receber is set.
            For wni = 0 To wobjdtreceber.Rows.Count - 1
                With wobjdtreceber.Rows(wni)
                    wbexiste = False
                    For wnj = 0 To wobjdataset.Tables("estoque").Rows.Count - 1

                        If .Item("cod_loja") = wobjdataset.Tables("estoque").Rows(wnj).Item("cod_loja") Then

                            wobjdataset.Tables("estoque").Rows(wnj).Item("receber") += .Item("qtde")
                            wbexiste = True
                        End If
                    Next
                    If wbexiste = False Then
                        wobjdataset.Tables("estoque").Rows.Add()
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("estoque") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("recebido") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("vendas") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("transferenciasair") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("transferenciaentrar") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("estoqueliquido") = 0

                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("cod_loja") = .Item("cod_loja")
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("receber") = .Item("qtde")
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).AcceptChanges()

                    End If
                End With
            Next

            ' Outgoing transfer totals merge into transferenciasair. A store that only sends
            ' transfers gets its own row.
            For wni = 0 To wobjdttransferenciasair.Rows.Count - 1
                With wobjdttransferenciasair.Rows(wni)
                    wbexiste = False
                    For wnj = 0 To wobjdataset.Tables("estoque").Rows.Count - 1

                        If .Item("cod_loja") = wobjdataset.Tables("estoque").Rows(wnj).Item("cod_loja") Then

                            wobjdataset.Tables("estoque").Rows(wnj).Item("transferenciasair") += .Item("qtde")
                            wbexiste = True
                        End If
                    Next
                    If wbexiste = False Then
                        wobjdataset.Tables("estoque").Rows.Add()
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("estoque") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("recebido") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("vendas") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("receber") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("transferenciaentrar") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("estoqueliquido") = 0

                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("cod_loja") = .Item("cod_loja")
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("transferenciasair") = .Item("qtde")
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).AcceptChanges()

                    End If
                End With
            Next

            ' Incoming transfer totals merge last. By this point estoque contains every store
            ' returned by any of the six quantity queries.
            For wni = 0 To wobjdttransferenciaentrar.Rows.Count - 1
                With wobjdttransferenciaentrar.Rows(wni)
                    wbexiste = False
                    For wnj = 0 To wobjdataset.Tables("estoque").Rows.Count - 1

                        If .Item("cod_loja") = wobjdataset.Tables("estoque").Rows(wnj).Item("cod_loja") Then

                            wobjdataset.Tables("estoque").Rows(wnj).Item("transferenciaentrar") += .Item("qtde")
                            wbexiste = True
                        End If
                    Next
                    If wbexiste = False Then
                        wobjdataset.Tables("estoque").Rows.Add()
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("estoque") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("recebido") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("vendas") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("receber") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("transferenciasair") = 0
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("estoqueliquido") = 0

                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("cod_loja") = .Item("cod_loja")
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).Item("transferenciaentrar") = .Item("qtde")
                        wobjdataset.Tables("estoque").Rows(wobjdataset.Tables("estoque").Rows.Count - 1).AcceptChanges()

                    End If
                End With
            Next

            ' Runs over all rows, both those filled from the base query and those appended by the
            ' merges, so every row gets a computed value.
            For wnj = 0 To wobjdataset.Tables("estoque").Rows.Count - 1
                With wobjdataset.Tables("estoque").Rows(wnj)
                    ' Projected stock is current stock plus pending purchases plus incoming
                    ' transfers, minus outgoing transfers; vendas and recebido are not part of it.
                    ' Example: estoque 10, receber 5, transferenciaentrar 2 and transferenciasair
                    ' 3 give 14.
                    .Item("estoqueliquido") = .Item("estoque") + .Item("receber") + .Item("transferenciaentrar") - .Item("transferenciasair")

                End With
            Next

        Catch wex As Exception
            ' On any failure both tables are removed, so the caller receives an empty DataSet
            ' instead of partial results, and the exception goes no further. Looking up
            ' Tables("estoque") on that result returns Nothing.
            wobjdataset.Tables.Clear()

        End Try
        ' The same DataSet is returned on success and on failure; the only difference is whether
        ' its two tables are present.
        Return wobjdataset

    End Function

End Module
