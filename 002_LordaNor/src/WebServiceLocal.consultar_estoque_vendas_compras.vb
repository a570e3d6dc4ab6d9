' Builds a stock-position report for one product model in one store, returned as a DataSet. It
' runs lookups for the store, the model's colour variants and the sizes, then loads current stock
' per product plus five movement figures: sales, goods received, open purchase balances, outgoing
' transfers and incoming transfers. Each movement result is merged into the "estoque" table by
' matching store and product code, and any unmatched product is appended as a new row. A final
' pass computes the net stock column. All commands share one connection, which the data adapters
' open and close around each Fill.
Partial Module WebServiceLocal

    ''' <summary>
    ''' Returns a DataSet with the tables "estoque", "tamanhos", "lojas" and "cores" for model
    ''' wn_codigomodelo and store wn_codloja. Each of the three date pairs bounds one movement
    ''' figure, inclusive at both ends. If any step throws, the returned DataSet has no tables at
    ''' all. Callers must check that a table exists before indexing it by name.
    ''' </summary>
    Function consultar_estoque_vendas_compras(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wd_vendasinicio As Date, ByVal wd_vendasfinal As Date, ByVal wd_recebidoinicio As Date, ByVal wd_recebidofinal As Date, ByVal wd_receberinicio As Date, ByVal wd_receberfinal As Date, ByVal wn_codloja As Integer) As DataSet
        Dim conn As New SqlClient.SqlConnection
        ' The connection string is chosen per call through string_conexao from wn_registro. The
        ' connection is never opened here, so each SqlDataAdapter.Fill below opens it and closes
        ' it again.
        conn.ConnectionString = string_conexao(wn_registro)
        Dim da As SqlClient.SqlDataAdapter
        ' These five tables are scratch results for the movement queries. They are never added to
        ' ds, and only their merged totals reach the caller.
        Dim dt_vendas As New DataTable("vendas")
        Dim dt_recebido As New DataTable("recebido")
        Dim dt_receber As New DataTable("receber")
        Dim dt_transferenciasair As New DataTable("transferenciasair")
        Dim dt_transferenciaentrar As New DataTable("transferenciaentrar")
        Dim ds As New DataSet
        ' The four tables are created empty and have no columns yet. Fill derives each table's
        ' columns from its query, and the merge loops rely on the "estoque" columns that its
        ' SELECT defines.
        ds.Tables.Add("estoque")
        ds.Tables.Add("tamanhos")
        ds.Tables.Add("lojas")
        ds.Tables.Add("cores")

        ' Every query and the whole merge run inside this Try. Any database or conversion error
        ' therefore ends in the Catch below rather than reaching the caller.
        Try
            Dim comando_tamanhos As New SqlClient.SqlCommand
            comando_tamanhos.Connection = conn
            ' Lists the size of each product belonging to a single colour variant, ordered by the
            ' size's display order. The @pcod_modelocor value is set only after the colours have
            ' been loaded.
            comando_tamanhos.CommandText = "select tamanho.codigo,tamanho.descricao from produto inner join tamanho on produto.cod_tamanho=tamanho.codigo where produto.cod_modelocor=@pcod_modelocor order by tamanho.ordem"
            comando_tamanhos.Parameters.Add("pcod_modelocor", SqlDbType.Int)

            Dim comando_lojas As New SqlClient.SqlCommand
            comando_lojas.Connection = conn
            ' The lookup is by primary store code, so "lojas" holds the matching store row, or no
            ' row if the code is unknown.
            comando_lojas.CommandText = "select loja.fantasia,loja.codigo from loja where codigo=@pcodigo"
            comando_lojas.Parameters.Add("pcodigo", SqlDbType.Int)
            comando_lojas.Parameters("pcodigo").Value = wn_codloja

            Dim comando_cores As New SqlClient.SqlCommand
            comando_cores.Connection = conn
            ' The colour variants are ordered by cor_aux. This order matters because the first row
            ' later decides which variant's products supply the size list.
            comando_cores.CommandText = "select modelo_cor.cor_aux,modelo_cor.codigo from modelo_cor where cod_modelo=@pcod_modelo order by modelo_cor.cor_aux"
            comando_cores.Parameters.Add("pcod_modelo", SqlDbType.Int)
            comando_cores.Parameters("pcod_modelo").Value = wn_codigomodelo

            Dim comando_estoque As New SqlClient.SqlCommand
            comando_estoque.Connection = conn
            ' Loads current stock for the model in the store, one row per product, ordered by
            ' size. The five movement columns and estoqueliquido are returned as integer zeros.
            ' This gives "estoque" typed columns that the merge loops can add into without a
            ' separate schema step.
            comando_estoque.CommandText = "select estoque.qtde as estoque,tamanho.codigo as cod_tamanho,cod_loja,cod_modelocor,produto.codigo as cod_produto,cast(0 as int) as vendas,cast(0 as int) as recebido,cast(0 as int) as receber,cast(0 as int) as transferenciasair,cast(0 as int) as transferenciaentrar,cast(0 as int) as estoqueliquido from estoque inner join produto on estoque.cod_produto=produto.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo where estoque.cod_modelo=@pcod_modelo and cod_loja=@pcod_loja order by tamanho.ordem"
            comando_estoque.Parameters.Add("pcod_modelo", SqlDbType.Int)
            comando_estoque.Parameters.Add("pcod_loja", SqlDbType.Int)
            comando_estoque.Parameters("pcod_modelo").Value = wn_codigomodelo
            comando_estoque.Parameters("pcod_loja").Value = wn_codloja


            Dim comando_vendas As New SqlClient.SqlCommand
            comando_vendas.Connection = conn
            ' Sums sold quantity per product for sales dated within the range. Both bounds are
            ' inclusive and passed as SqlDbType.Date, so only the date part counts. The result is
            ' grouped by size, store, colour variant and product, and the product code is what the
            ' merge uses as its key.
            comando_vendas.CommandText = "select sum(venda_item.qtde) as qtde,produto.cod_tamanho,venda_cabec.cod_loja,produto.cod_modelocor,venda_item.cod_produto from venda_item inner join produto on venda_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo where venda_cabec.dtvenda >= @pinicio and venda_cabec.dtvenda <= @pfinal and modelo_cor.cod_modelo=@pcod_modelo and venda_cabec.cod_loja=@pcod_loja group by cod_tamanho,venda_cabec.cod_loja,produto.cod_modelocor,venda_item.cod_produto"
            comando_vendas.Parameters.Add("pinicio", SqlDbType.Date)
            comando_vendas.Parameters.Add("pfinal", SqlDbType.Date)
            comando_vendas.Parameters.Add("pcod_modelo", SqlDbType.Int)
            comando_vendas.Parameters.Add("pcod_loja", SqlDbType.Int)
            comando_vendas.Parameters("pinicio").Value = wd_vendasinicio
            comando_vendas.Parameters("pfinal").Value = wd_vendasfinal
            comando_vendas.Parameters("pcod_modelo").Value = wn_codigomodelo
            comando_vendas.Parameters("pcod_loja").Value = wn_codloja

            Dim comando_recebido As New SqlClient.SqlCommand
            comando_recebido.Connection = conn
            ' Sums the quantity actually received per product, taken from receipt headers dated
            ' within the range, for this model and store. The columns are named to match the sales
            ' query so that the same merge logic applies.
            comando_recebido.CommandText = "select sum(pedcompra_recebeitens.recebido) as qtde,produto.cod_tamanho,pedcompra_recebecabec.cod_loja,produto.cod_modelocor,pedcompra_recebeitens.cod_produto from pedcompra_recebeitens inner join produto on pedcompra_recebeitens.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join pedcompra_recebecabec on pedcompra_recebeitens.cod_recebecabec=pedcompra_recebecabec.codigo where pedcompra_recebecabec.data >= @pinicio and pedcompra_recebecabec.data <= @pfinal and modelo_cor.cod_modelo=@pcod_modelo and pedcompra_recebecabec.cod_loja=@pcod_loja group by cod_tamanho,pedcompra_recebecabec.cod_loja,produto.cod_modelocor,pedcompra_recebeitens.cod_produto"
            comando_recebido.Parameters.Add("pinicio", SqlDbType.Date)
            comando_recebido.Parameters.Add("pfinal", SqlDbType.Date)
            comando_recebido.Parameters.Add("pcod_modelo", SqlDbType.Int)
            comando_recebido.Parameters.Add("pcod_loja", SqlDbType.Int)
            comando_recebido.Parameters("pinicio").Value = wd_recebidoinicio
            comando_recebido.Parameters("pfinal").Value = wd_recebidofinal
            comando_recebido.Parameters("pcod_modelo").Value = wn_codigomodelo
            comando_recebido.Parameters("pcod_loja").Value = wn_codloja

            Dim comando_receber As New SqlClient.SqlCommand
            comando_receber.Connection = conn
            ' Sums the remaining open balance (saldo) of purchase order items whose delivery date
            ' falls in the range. Here the store filter is on the item's cod_loja, not on the
            ' purchase order header.
            comando_receber.CommandText = "select sum(pedcompra_item.saldo) as qtde,produto.cod_tamanho,pedcompra_item.cod_loja,produto.cod_modelocor,pedcompra_item.cod_produto from pedcompra_item inner join produto on pedcompra_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo where pedcompra.dtentrega >= @pinicio and pedcompra.dtentrega <= @pfinal and modelo_cor.cod_modelo=@pcod_modelo and pedcompra_item.cod_loja=@pcod_loja group by produto.cod_tamanho,pedcompra_item.cod_loja,produto.cod_modelocor,pedcompra_item.cod_produto"

            comando_receber.Parameters.Add("pinicio", SqlDbType.Date)
            comando_receber.Parameters.Add("pfinal", SqlDbType.Date)
            comando_receber.Parameters.Add("pcod_modelo", SqlDbType.Int)
            comando_receber.Parameters.Add("pcod_loja", SqlDbType.Int)
            comando_receber.Parameters("pinicio").Value = wd_receberinicio
            comando_receber.Parameters("pfinal").Value = wd_receberfinal
            comando_receber.Parameters("pcod_modelo").Value = wn_codigomodelo
            comando_receber.Parameters("pcod_loja").Value = wn_codloja

            Dim comando_transferenciasair As New SqlClient.SqlCommand
            comando_transferenciasair.Connection = conn
            ' Sums the original quantity of transfers leaving this store that have status 2 or 3,
            ' with no date limit. The source store is aliased as cod_loja so the merge can match
            ' it against the stock rows like the other results.
            comando_transferenciasair.CommandText = "select sum(transferencia_item.qtde_original) as qtde,transferencia.cod_lojasaida as cod_loja,produto.cod_tamanho,produto.cod_modelocor,transferencia_item.cod_produto from  transferencia_item  inner join produto on transferencia_item.cod_produto=produto.codigo  inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join transferencia on transferencia_item.cod_transferencia=transferencia.codigo where (transferencia.cod_status=2 or transferencia.cod_status=3) and modelo_cor.cod_modelo=@pcod_modelo and transferencia.cod_lojasaida=@pcod_loja group by transferencia.cod_lojasaida,produto.cod_tamanho,produto.cod_modelocor,transferencia_item.cod_produto"

            comando_transferenciasair.Parameters.Add("pcod_modelo", SqlDbType.Int)
            comando_transferenciasair.Parameters.Add("pcod_loja", SqlDbType.Int)
            comando_transferenciasair.Parameters("pcod_modelo").Value = wn_codigomodelo
            comando_transferenciasair.Parameters("pcod_loja").Value = wn_codloja

            Dim comando_transferenciaentrar As New SqlClient.SqlCommand
            comando_transferenciaentrar.Connection = conn
            ' Builds the mirror of the outgoing query for transfers arriving at this store. It
            ' uses the same status filter, and the destination store is aliased as cod_loja.
            comando_transferenciaentrar.CommandText = "select sum(transferencia_item.qtde_original) as qtde,transferencia.cod_lojaentrada as cod_loja,produto.cod_tamanho,produto.cod_modelocor,transferencia_item.cod_produto from  transferencia_item  inner join produto on transferencia_item.cod_produto=produto.codigo  inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join transferencia on transferencia_item.cod_transferencia=transferencia.codigo where (transferencia.cod_status=2 or transferencia.cod_status=3) and modelo_cor.cod_modelo=@pcod_modelo and transferencia.cod_lojaentrada=@pcod_loja group by transferencia.cod_lojaentrada,produto.cod_tamanho,produto.cod_modelocor,transferencia_item.cod_produto"

            comando_transferenciaentrar.Parameters.Add("pcod_modelo", SqlDbType.Int)
            comando_transferenciaentrar.Parameters.Add("pcod_loja", SqlDbType.Int)
            comando_transferenciaentrar.Parameters("pcod_modelo").Value = wn_codigomodelo
            comando_transferenciaentrar.Parameters("pcod_loja").Value = wn_codloja


            ' The store and colour lookups must run before the size lookup, because the size
            ' query's parameter comes from the colour result.
            da = New SqlClient.SqlDataAdapter(comando_lojas)
            da.Fill(ds.Tables("lojas"))

            da = New SqlClient.SqlDataAdapter(comando_cores)
            da.Fill(ds.Tables("cores"))


            ' Only the first colour variant, the lowest by cor_aux, decides the size list. For
            ' example, if a model's colours sort as A, B, C, the sizes shown are those of A's
            ' products.
            If ds.Tables("cores").Rows.Count <> 0 Then
                comando_tamanhos.Parameters("pcod_modelocor").Value = ds.Tables("cores").Rows(0)("codigo")
            Else
                ' With no colour variants, 0 is passed so the size query still runs and usually
                ' yields an empty "tamanhos" table instead of failing on an unset parameter.
                comando_tamanhos.Parameters("pcod_modelocor").Value = 0
            End If

            da = New SqlClient.SqlDataAdapter(comando_tamanhos)
            da.Fill(ds.Tables("tamanhos"))

            ' "estoque" must be filled before the merges. The merge loops match against these rows
            ' and append to this table.
            da = New SqlClient.SqlDataAdapter(comando_estoque)
            da.Fill(ds.Tables("estoque"))

            ' Each movement query fills its own scratch table. Their order does not change the
            ' sums, but it decides the order in which unmatched products are appended.
            da = New SqlClient.SqlDataAdapter(comando_vendas)
            da.Fill(dt_vendas)

            da = New SqlClient.SqlDataAdapter(comando_recebido)
            da.Fill(dt_recebido)


            da = New SqlClient.SqlDataAdapter(comando_receber)
            da.Fill(dt_receber)

            da = New SqlClient.SqlDataAdapter(comando_transferenciasair)
            da.Fill(dt_transferenciasair)

            da = New SqlClient.SqlDataAdapter(comando_transferenciaentrar)
            da.Fill(dt_transferenciaentrar)


            Dim linha As DataRow
            Dim linhaest As DataRow
            Dim cont As Integer
            Dim contlinha As Integer
            Dim achou As Boolean

            'vendas
            For cont = 0 To dt_vendas.Rows.Count - 1
                ' For each result row, the loop searches the stock rows for one with the same
                ' store and product code. It is a linear scan per row, so the cost grows with the
                ' result count times the stock row count.
                linha = dt_vendas.Rows(cont)
                achou = False
                ' The inner loop does not stop at the first match. If two stock rows shared a
                ' store and product code, both would receive the quantity.
                For contlinha = 0 To ds.Tables("estoque").Rows.Count - 1
                    If (linha("cod_loja") = ds.Tables("estoque").Rows(contlinha)("cod_loja")) And (linha("cod_produto") = ds.Tables("estoque").Rows(contlinha)("cod_produto")) Then
                        ' The cells are Objects, so the addition is late-bound and depends on both
                        ' values being numeric. This is why every movement column starts at zero,
                        ' either from the query or from the new-row code below.
                        ds.Tables("estoque").Rows(contlinha)("vendas") = ds.Tables("estoque").Rows(contlinha)("vendas") + linha("qtde")
                        achou = True
                    End If
                Next

                ' A product with sales but no stock row is appended with stock 0 and its sale
                ' quantity. Such rows land after the size-ordered fetched rows. Later merges also
                ' match against them, so one product gathers all its movements in a single row.
                If achou = False Then
                    ds.Tables("estoque").Rows.Add()
                    ' Every numeric column of a new row is zeroed. Otherwise it would hold DBNull
                    ' and break the later additions and the net stock formula.
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("estoque") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("recebido") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("receber") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("transferenciasair") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("transferenciaentrar") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("estoqueliquido") = 0

                    ' The key and descriptive codes are copied from the result row so that later
                    ' merge passes can find this row by store and product.
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_tamanho") = linha("cod_tamanho")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_loja") = linha("cod_loja")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_modelocor") = linha("cod_modelocor")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_produto") = linha("cod_produto")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("vendas") = linha("qtde")
                    ' AcceptChanges sets the new row's state to Unchanged. This is the same state
                    ' as the rows loaded by Fill before any of them are modified.
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1).AcceptChanges()
                End If
            Next

            'recebido
            For cont = 0 To dt_recebido.Rows.Count - 1
                ' This pass merges received quantities into the "recebido" column using the same
                ' store-plus-product match as the sales pass.
                linha = dt_recebido.Rows(cont)
                achou = False
                For contlinha = 0 To ds.Tables("estoque").Rows.Count - 1
                    If (linha("cod_loja") = ds.Tables("estoque").Rows(contlinha)("cod_loja")) And (linha("cod_produto") = ds.Tables("estoque").Rows(contlinha)("cod_produto")) Then
                        ds.Tables("estoque").Rows(contlinha)("recebido") = ds.Tables("estoque").Rows(contlinha)("recebido") + linha("qtde")
                        achou = True
                    End If
                Next

                ' A product received but absent from stock, and absent from sales so far, gets a
                ' new row holding only its received quantity.
                If achou = False Then
                    ds.Tables("estoque").Rows.Add()
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("estoque") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("vendas") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("receber") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("transferenciasair") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("transferenciaentrar") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("estoqueliquido") = 0

                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_tamanho") = linha("cod_tamanho")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_loja") = linha("cod_loja")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_modelocor") = linha("cod_modelocor")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_produto") = linha("cod_produto")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("recebido") = linha("qtde")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1).AcceptChanges()
                End If
            Next

            'a receber
            For cont = 0 To dt_receber.Rows.Count - 1
                ' This pass merges open purchase balances into the "receber" column.
                linha = dt_receber.Rows(cont)
                achou = False
                For contlinha = 0 To ds.Tables("estoque").Rows.Count - 1
                    If (linha("cod_loja") = ds.Tables("estoque").Rows(contlinha)("cod_loja")) And (linha("cod_produto") = ds.Tables("estoque").Rows(contlinha)("cod_produto")) Then
                        ds.Tables("estoque").Rows(contlinha)("receber") = ds.Tables("estoque").Rows(contlinha)("receber") + linha("qtde")
                        achou = True
                    End If
                Next

                ' A product with an open purchase balance but no existing row is appended with
                ' that balance and zeros elsewhere.
                If achou = False Then
                    ds.Tables("estoque").Rows.Add()
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("estoque") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("recebido") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("vendas") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("transferenciasair") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("transferenciaentrar") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("estoqueliquido") = 0

                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_tamanho") = linha("cod_tamanho")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_loja") = linha("cod_loja")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_modelocor") = linha("cod_modelocor")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_produto") = linha("cod_produto")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("receber") = linha("qtde")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1).AcceptChanges()
                End If
            Next

            'transferencia a sair
            For cont = 0 To dt_transferenciasair.Rows.Count - 1
                ' This pass merges outgoing transfer totals into "transferenciasair". The match
                ' works because the query renamed the source store to cod_loja.
                linha = dt_transferenciasair.Rows(cont)
                achou = False
                For contlinha = 0 To ds.Tables("estoque").Rows.Count - 1
                    If (linha("cod_loja") = ds.Tables("estoque").Rows(contlinha)("cod_loja")) And (linha("cod_produto") = ds.Tables("estoque").Rows(contlinha)("cod_produto")) Then
                        ds.Tables("estoque").Rows(contlinha)("transferenciasair") = ds.Tables("estoque").Rows(contlinha)("transferenciasair") + linha("qtde")
                        achou = True
                    End If
                Next

                ' A product being transferred out with no existing row gets a new row with stock
                ' 0. Its net stock will therefore come out negative.
                If achou = False Then
                    ds.Tables("estoque").Rows.Add()
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("estoque") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("recebido") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("vendas") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("receber") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("transferenciaentrar") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("estoqueliquido") = 0

                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_tamanho") = linha("cod_tamanho")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_loja") = linha("cod_loja")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_modelocor") = linha("cod_modelocor")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_produto") = linha("cod_produto")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("transferenciasair") = linha("qtde")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1).AcceptChanges()
                End If
            Next


            'transferencia a entrar
            For cont = 0 To dt_transferenciaentrar.Rows.Count - 1
                ' This pass merges incoming transfer totals into "transferenciaentrar", matched on
                ' the destination store renamed to cod_loja.
                linha = dt_transferenciaentrar.Rows(cont)
                achou = False
                For contlinha = 0 To ds.Tables("estoque").Rows.Count - 1
                    If (linha("cod_loja") = ds.Tables("estoque").Rows(contlinha)("cod_loja")) And (linha("cod_produto") = ds.Tables("estoque").Rows(contlinha)("cod_produto")) Then
                        ds.Tables("estoque").Rows(contlinha)("transferenciaentrar") = ds.Tables("estoque").Rows(contlinha)("transferenciaentrar") + linha("qtde")
                        achou = True
                    End If
                Next

                ' A product only arriving by transfer is appended with its incoming quantity as
                ' the only non-zero movement.
                If achou = False Then
                    ds.Tables("estoque").Rows.Add()
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("estoque") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("recebido") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("vendas") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("receber") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("transferenciasair") = 0
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("estoqueliquido") = 0

                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_tamanho") = linha("cod_tamanho")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_loja") = linha("cod_loja")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_modelocor") = linha("cod_modelocor")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("cod_produto") = linha("cod_produto")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1)("transferenciaentrar") = linha("qtde")
                    ds.Tables("estoque").Rows(ds.Tables("estoque").Rows.Count - 1).AcceptChanges()
                End If
            Next

            ' Runs after all five merges so that each row, fetched or appended, has its final
            ' totals before the net figure is derived.
            For contlinha = 0 To ds.Tables("estoque").Rows.Count - 1
                linhaest = ds.Tables("estoque").Rows(contlinha)
                ' Net stock adds pending purchases and incoming transfers to current stock and
                ' subtracts outgoing transfers. Sales and received quantities are not part of this
                ' formula. For example, stock 10, receber 5, entrar 2, sair 3 and vendas 4 give 10
                ' + 5 + 2 − 3 = 14.
                linhaest("estoqueliquido") = linhaest("estoque") + linhaest("receber") + linhaest("transferenciaentrar") - linhaest("transferenciasair")
            Next

        Catch ex As Exception
            ' On any error, all four tables are removed, not merely emptied. The caller gets a
            ' DataSet with no tables and no exception or message.
            ds.Tables.Clear()
        End Try

        ' The same DataSet is returned on both paths, populated on success and table-less after an
        ' error.
        Return (ds)

    End Function


End Module
