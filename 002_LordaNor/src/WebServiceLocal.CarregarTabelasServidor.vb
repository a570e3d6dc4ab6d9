' Server-side query functions that read from SQL Server, using the connection string that
' string_conexao returns for wn_registro, and return the results as DataTables or typed DataSets.
' Each function builds its own connection, parameterized commands and adapters. The simpler
' functions let SqlDataAdapter.Fill open and close the connection. On any exception they strip the
' result by clearing its columns or tables instead of throwing, so callers must check for an empty
' schema. carregar_tabelas_Servidor works differently: it opens the connection itself and runs a
' long series of read-then-mark steps for one store inside one transaction, and commits only when
' every step succeeds.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports LordaNor.Rotinas


Partial Module WebServiceLocal

    ''' <summary>
    ''' Lists sacola_cabec headers joined to the client name, with a zero resultado column for the
    ''' caller to fill. A nonzero wn_codcliente returns only that client's rows and ignores the
    ''' store, status and period filters. Otherwise each nonzero or true filter narrows the result.
    ''' </summary>
    Public Function dsSacolas_Painel(ByVal wn_registro As Integer, wn_loja As Integer, wn_status As Integer, wl_periodo As Boolean, wn_tipoperiodo As Integer, wd_inicio As Date, wd_final As Date, Optional wn_codcliente As Integer = 0) As System.Data.DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New DataTable("retorno")

        Dim ls_where As String
        ' Default ordering, used when no period filter applies or wn_tipoperiodo is not 1, 2 or 3.
        Dim ls_order As String = "order by codigo"

        ' Example: wn_codcliente=0, wn_loja=3, wn_status=0, wl_periodo=True and wn_tipoperiodo=2
        ' give a where clause on codigo<>0, cod_loja=@pcod_loja and dtprevisao between @pinicio
        ' and @pfinal, ordered by dtprevisao.
        If wn_codcliente <> 0 Then
            ls_where = "where sacola_cabec.codcliente=@pcodcliente "
        Else
            ' Always-true base condition, so each optional filter below can simply start with "
            ' and". The trailing spaces keep the text valid when ls_order is appended directly
            ' after it.
            ls_where = "where sacola_cabec.codigo<>0 "
            If wn_loja <> 0 Then
                ls_where &= " and sacola_cabec.cod_loja=@pcod_loja "
            End If

            If wn_status <> 0 Then
                ls_where &= " and sacola_cabec.cod_status=@pcod_status "
            End If

            If wl_periodo = True Then
                ' Any other wn_tipoperiodo adds no date condition and keeps the ordering by
                ' codigo. The date parameters are still added below but are not referenced in the
                ' text.
                Select Case wn_tipoperiodo
                    Case 1
                        ls_where &= " and sacola_cabec.dtsaida>=@pinicio and sacola_cabec.dtsaida<=@pfinal "
                        ls_order = "order by dtsaida"
                    Case 2
                        ls_where &= " and sacola_cabec.dtprevisao>=@pinicio and sacola_cabec.dtprevisao<=@pfinal "
                        ls_order = "order by dtprevisao"
                    Case 3
                        ls_where &= " and sacola_cabec.dtretorno>=@pinicio and sacola_cabec.dtretorno<=@pfinal "
                        ls_order = "order by dtretorno"
                End Select
            End If
        End If


        Dim cm As New SqlClient.SqlCommand
        Dim da As SqlClient.SqlDataAdapter
        cm.Connection = cn
        ' The inner join leaves out any sacola whose codcliente has no matching clientes row.
        cm.CommandText = "select sacola_cabec.*,clientes.nome,CAST(0 AS decimal) AS resultado from sacola_cabec inner join clientes on sacola_cabec.codcliente=clientes.codigo " & ls_where & ls_order

        ' These parameters must follow the same branches that built ls_where. If the text
        ' referenced a parameter that was not added, execution would fail and the catch would
        ' return a column-less table.
        If wn_codcliente <> 0 Then
            cm.Parameters.Add("pcodcliente", SqlDbType.Int)

            cm.Parameters("pcodcliente").Value = wn_codcliente
        Else

            If wn_loja <> 0 Then
                cm.Parameters.Add("pcod_loja", SqlDbType.Int)
                cm.Parameters("pcod_loja").Value = wn_loja
            End If

            If wn_status <> 0 Then
                cm.Parameters.Add("pcod_status", SqlDbType.Int)
                cm.Parameters("pcod_status").Value = wn_status
            End If

            If wl_periodo = True Then
                ' SqlDbType.Date sends only the date part of wd_inicio and wd_final.
                cm.Parameters.Add("pinicio", SqlDbType.Date)
                cm.Parameters.Add("pfinal", SqlDbType.Date)
                cm.Parameters("pinicio").Value = wd_inicio
                cm.Parameters("pfinal").Value = wd_final
            End If
        End If


        Try
            ' cn is still closed here, so Fill opens it for the query and closes it again
            ' afterwards.
            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(tb)
        Catch ex As Exception
            ' Clearing the columns tells the caller the query failed. A query that succeeds with
            ' no matches still returns the full column set.
            tb.Columns.Clear()
        End Try
        Return tb
    End Function
    ''' <summary>
    ''' Returns the items of every transfer whose code is listed in tbCodigos, with barcode, model,
    ''' color, size, brand, NCM, unit, category and prices. estoqueorigem and estoquedestino are
    ''' zero placeholders. transferir comes from qtde_original and transferido from qtde.
    ''' </summary>
    Public Function dsTransferencia_transferencia_incluir_varias(ByVal wn_registro As Integer, ByVal tbCodigos As DataTable) As System.Data.DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New DataTable("retorno")

        Dim cm As New SqlClient.SqlCommand
        Dim da As SqlClient.SqlDataAdapter
        cm.Connection = cn
        ' The inner joins drop any item whose product, color, model, size or brand row is missing.
        ' The ordering applies within each transfer's batch, not across the whole result.
        cm.CommandText = "select produto.codbarras,produto.codEAN,modelo.descricao as descricao_modelo,modelo_cor.cor_aux,tamanho.descricao as descricao_tamanho,produto.codigo as cod_produto,CAST(0 AS int) AS estoqueorigem,CAST(0 AS int) AS estoquedestino,transferencia_item.qtde_original as transferir,qtde as transferido,marca.descricao as descricao_marca,modelo.ncm,modelo.cod_unidade,modelo.cod_categoria,modelo_cor.precocusto,modelo_cor.precovenda from transferencia_item inner join produto on transferencia_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo inner join marca on modelo.cod_marca=marca.codigo where transferencia_item.cod_transferencia=@pcod_transferencia order by descricao_modelo,cor_aux"

        cm.Parameters.Add("pcod_transferencia", SqlDbType.Int)

        Try
            da = New SqlClient.SqlDataAdapter(cm)

            ' One command and adapter are reused, and only the parameter value changes on each
            ' pass. Each Fill appends to tb, so codes with 3 and 2 items give 5 rows, grouped by
            ' transfer in the order of tbCodigos.
            For i As Integer = 0 To tbCodigos.Rows.Count - 1 Step 1
                With tbCodigos.Rows(i)
                    ' tbCodigos must have a codigo column. If it has no rows, Fill never runs, and
                    ' tb comes back with no columns, the same shape as a failure.
                    cm.Parameters("pcod_transferencia").Value = .Item("codigo")
                    da.Fill(tb)
                End With
            Next

        Catch ex As Exception
            tb.Columns.Clear()
        End Try
        Return tb
    End Function
    ''' <summary>
    ''' Returns every transfer that contains at least one product of any color of model wn_codigo.
    ''' Because the match goes through nested IN subqueries, each transfer appears once however many
    ''' of its items match. qtd_transferida and valor_transferido are zero columns for the caller to
    ''' fill.
    ''' </summary>
    Public Function dsTransferencia_transferencia_modelo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New DataTable("retorno")

        Dim cm As New SqlClient.SqlCommand
        Dim da As SqlClient.SqlDataAdapter
        cm.Connection = cn
        cm.CommandText = "select *,cast(0 as int) as qtd_transferida,cast(0 as decimal) as valor_transferido from transferencia WHERE codigo in (select cod_transferencia from  transferencia_item where cod_produto in (select produto.codigo from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where modelo_cor.cod_modelo=@pcod_modelo)) ORDER BY codigo"

        cm.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cm.Parameters("pcod_modelo").Value = wn_codigo

        Try
            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(tb)
        Catch ex As Exception
            tb.Columns.Clear()
        End Try
        Return tb
    End Function
    ''' <summary>
    ''' Store goals (metas_loja) for one month and year, across all stores.
    ''' </summary>
    Public Function dsVenda_metas_loja_mes_ano(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As System.Data.DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New DataTable("retorno")

        Dim cm As New SqlClient.SqlCommand
        Dim da As SqlClient.SqlDataAdapter
        cm.Connection = cn
        cm.CommandText = "select * from metas_loja where mes=@pmes and ano=@pano"

        cm.Parameters.Add("pmes", SqlDbType.Int)
        cm.Parameters.Add("pano", SqlDbType.Int)
        cm.Parameters("pmes").Value = wn_mes
        cm.Parameters("pano").Value = wn_ano

        Try
            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(tb)
        Catch ex As Exception
            tb.Columns.Clear()
        End Try
        Return tb
    End Function
    Public Function dsVenda_metas_vendedor_loja_mes_ano(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As System.Data.DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New DataTable("retorno")

        Dim cm As New SqlClient.SqlCommand
        Dim da As SqlClient.SqlDataAdapter
        cm.Connection = cn
        ' wn_loja = 0 returns the sellers' goals of every store for the month. Any other value
        ' restricts the result to that store.
        If wn_loja = 0 Then
            cm.CommandText = "select * from metas_loja_vendedor where mes=@pmes and ano=@pano"
            cm.Parameters.Add("pmes", SqlDbType.Int)
            cm.Parameters.Add("pano", SqlDbType.Int)
            cm.Parameters("pmes").Value = wn_mes
            cm.Parameters("pano").Value = wn_ano

        Else
            cm.CommandText = "select * from metas_loja_vendedor where cod_loja=@pcod_loja and mes=@pmes and ano=@pano"
            cm.Parameters.Add("pcod_loja", SqlDbType.Int)
            cm.Parameters.Add("pmes", SqlDbType.Int)
            cm.Parameters.Add("pano", SqlDbType.Int)

            cm.Parameters("pcod_loja").Value = wn_loja
            cm.Parameters("pmes").Value = wn_mes
            cm.Parameters("pano").Value = wn_ano

        End If


        Try
            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(tb)
        Catch ex As Exception
            tb.Columns.Clear()
        End Try
        Return tb
    End Function
    ''' <summary>
    ''' Loads the data for a model's sales grid into a dsEstoque typed DataSet: active stores, the
    ''' model's colors, the sizes of one color, and the quantities sold per size, store, color and
    ''' product in the period.
    ''' </summary>
    Public Function dsVenda_GradeVendasModelo(ByVal wn_registro As Integer, wn_codigomodelo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataSet
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The typed DataSet supplies the loja, modelo_cor, tamanhos_disponiveis and
        ' estoque_por_modelocor_loja tables that the adapters below fill by property.
        Dim ds As New dsEstoque

        Try
            Dim da As SqlClient.SqlDataAdapter

            Dim cm_tamanhos_disponiveis As New SqlClient.SqlCommand
            cm_tamanhos_disponiveis.Connection = cn
            cm_tamanhos_disponiveis.CommandText = "select tamanho.codigo,tamanho.descricao from produto inner join tamanho on produto.cod_tamanho=tamanho.codigo where produto.cod_modelocor=@pcod_modelocor order by tamanho.ordem"
            cm_tamanhos_disponiveis.Parameters.Add("pcod_modelocor", SqlDbType.Int)


            Dim cm_sel_loja As New SqlClient.SqlCommand
            cm_sel_loja.Connection = cn
            cm_sel_loja.CommandText = "select loja.fantasia,loja.codigo from loja where loja.ativo=1 order by loja.fantasia"


            Dim cm_sel_cores As New SqlClient.SqlCommand
            cm_sel_cores.Connection = cn
            cm_sel_cores.CommandText = "select modelo_cor.cor_aux,modelo_cor.codigo as cod_modelocor from modelo_cor where cod_modelo=@pcod_modelo order by modelo_cor.cor_aux"

            cm_sel_cores.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cm_sel_cores.Parameters("pcod_modelo").Value = wn_codigomodelo

            Dim cm_estoque_por_modelocor_loja As New SqlClient.SqlCommand
            cm_estoque_por_modelocor_loja.Connection = cn
            ' Despite the command's name, this sums venda_item quantities sold between the two
            ' dates, both inclusive. It returns one row per size, store, color and product,
            ' ordered by the size's ordem.
            cm_estoque_por_modelocor_loja.CommandText = "select isnull(sum(venda_item.qtde),0) as qtde,tamanho.codigo,tamanho.ordem,cod_loja,cod_modelocor,produto.codigo as cod_produto from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo inner join produto on venda_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo where modelo_cor.cod_modelo=@pcod_modelo and dtvenda>=@pinicio and dtvenda<=@pfinal group by tamanho.codigo,tamanho.ordem,cod_loja,cod_modelocor,produto.codigo order by tamanho.ordem"
            cm_estoque_por_modelocor_loja.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cm_estoque_por_modelocor_loja.Parameters.Add("pinicio", SqlDbType.Date)
            cm_estoque_por_modelocor_loja.Parameters.Add("pfinal", SqlDbType.Date)
            cm_estoque_por_modelocor_loja.Parameters("pcod_modelo").Value = wn_codigomodelo
            cm_estoque_por_modelocor_loja.Parameters("pinicio").Value = wd_inicio
            cm_estoque_por_modelocor_loja.Parameters("pfinal").Value = wd_final


            da = New SqlClient.SqlDataAdapter(cm_sel_loja)
            da.Fill(ds.loja)

            da = New SqlClient.SqlDataAdapter(cm_sel_cores)
            da.Fill(ds.modelo_cor)

            ' The sizes are taken from the first color only, the first by cor_aux, so the colors
            ' must be filled before this step. A model with no colors queries with cod_modelocor
            ' 0.
            If ds.modelo_cor.Rows.Count <> 0 Then
                cm_tamanhos_disponiveis.Parameters("pcod_modelocor").Value = ds.modelo_cor.Rows(0).Item("cod_modelocor")
            Else
                cm_tamanhos_disponiveis.Parameters("pcod_modelocor").Value = 0
            End If

            da = New SqlClient.SqlDataAdapter(cm_tamanhos_disponiveis)
            da.Fill(ds.tamanhos_disponiveis)

            da = New SqlClient.SqlDataAdapter(cm_estoque_por_modelocor_loja)
            da.Fill(ds.estoque_por_modelocor_loja)
        Catch ex As Exception
            ' Removing every table is the failure signal. Tables filled before the error are
            ' discarded with the rest.
            ds.Tables.Clear()
        End Try

        Return ds
    End Function
    ''' <summary>
    ''' Fetches, for store wn_codigoloja, a set of cadastro, promotion, user, payment and access
    ''' tables into dsComunicacao, plus license, pending-transfer count, version parameters and
    ''' photo links. Each marked table is read and then marked inside the same transaction.
    ''' wl_cargatoral is passed to every select builder and also chooses between all photo rows or
    ''' only those queued for this store.
    ''' </summary>
    Public Function carregar_tabelas_Servidor(ByVal wn_registro As Integer, wn_codigoloja As Integer, wl_cargatoral As Boolean) As DataSet
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim ds As New dsComunicacao

        ' One select command is reused for every table. Only its text changes, and @ploja stays
        ' available to every generated statement.
        Dim cm_select As New SqlClient.SqlCommand
        cm_select.Connection = cn
        cm_select.Parameters.Add("ploja", SqlDbType.Int)
        cm_select.Parameters("ploja").Value = wn_codigoloja

        ' Runs the statement that montar_cm_basicas_marcar builds for each table, with the same
        ' @ploja value.
        Dim cm_marcar As New SqlClient.SqlCommand
        cm_marcar.Connection = cn
        cm_marcar.Parameters.Add("ploja", SqlDbType.Int)
        cm_marcar.Parameters("ploja").Value = wn_codigoloja

        Dim cm_licenca As New SqlClient.SqlCommand
        cm_licenca.Connection = cn
        cm_licenca.CommandText = "select licenca,serie from licenca where cod_loja=@ploja"
        cm_licenca.Parameters.Add("ploja", SqlDbType.Int)
        cm_licenca.Parameters("ploja").Value = wn_codigoloja


        Dim cm_transf As New SqlClient.SqlCommand
        cm_transf.Connection = cn
        ' Returns a single row whose total is the number of transfers leaving this store with
        ' cod_status 2.
        cm_transf.CommandText = "select count(codigo) as total from transferencia where cod_lojasaida=@pcod_lojasaida and cod_status=2"
        cm_transf.Parameters.Add("pcod_lojasaida", SqlDbType.Int)
        cm_transf.Parameters("pcod_lojasaida").Value = wn_codigoloja

        Dim cm_versao_loja As New SqlClient.SqlCommand
        cm_versao_loja.Connection = cn
        ' No store parameter here: parametros is read as a whole.
        cm_versao_loja.CommandText = "select versaoloja,link_atualizacao,stringcodigostef from parametros"

        Dim cm_modelo_cor_fotos_atualiza As New SqlClient.SqlCommand
        cm_modelo_cor_fotos_atualiza.Connection = cn
        ' On a full load every photo row is sent. Otherwise only the photos listed in
        ' modelo_cor_fotos_atualiza for this store are sent.
        If wl_cargatoral = True Then
            cm_modelo_cor_fotos_atualiza.CommandText = "select cod_modelocor,linkimg01 from modelo_cor_fotos"
        Else
            cm_modelo_cor_fotos_atualiza.CommandText = "select cod_modelocor,linkimg01 from modelo_cor_fotos inner join modelo_cor_fotos_atualiza on modelo_cor_fotos.cod_modelocor=modelo_cor_fotos_atualiza.cod_modelo_cor where loja=@ploja"
            cm_modelo_cor_fotos_atualiza.Parameters.Add("ploja", SqlDbType.Int)
            cm_modelo_cor_fotos_atualiza.Parameters("ploja").Value = wn_codigoloja
        End If

        Dim trans As SqlClient.SqlTransaction

        Try
            ' The connection is opened explicitly because a transaction needs an open connection.
            ' Fill leaves open a connection it did not open, so cn stays open for every step
            ' below.
            abrir_cnSQL(cn)

            trans = cn.BeginTransaction

            ' SqlClient rejects a command run on a connection with a pending local transaction
            ' unless the command's Transaction is set. That is why every command, including the
            ' read-only ones, is enlisted.
            cm_select.Transaction = trans
            cm_marcar.Transaction = trans
            cm_licenca.Transaction = trans
            cm_transf.Transaction = trans
            cm_versao_loja.Transaction = trans
            cm_modelo_cor_fotos_atualiza.Transaction = trans

        Catch ex As Exception
            ' Nothing has been executed yet, so this path closes the connection and returns an
            ' empty DataSet without a rollback.
            fechar_cn(cn)
            ds.Tables.Clear()
            Return ds
        End Try

        Dim da As SqlClient.SqlDataAdapter

        Try
            ' Each table follows the same pattern: set the select text, fill the matching typed
            ' table, then run the mark statement for that table name. The read therefore sees the
            ' rows as they stood before that table's mark statement ran.
            cm_select.CommandText = montar_select_pr_cabec(wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.pr_cabec)
            cm_marcar.CommandText = montar_cm_basicas_marcar("pr_cabec")
            ' This runs inside the transaction. Whatever it changes stays uncommitted until every
            ' later table has been read and marked.
            cm_marcar.ExecuteNonQuery()

            cm_select.CommandText = montar_select_pr_itens(wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.pr_itens)
            cm_marcar.CommandText = montar_cm_basicas_marcar("pr_itens")
            cm_marcar.ExecuteNonQuery()

            cm_select.CommandText = montar_select_pr_modelos(wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.pr_modelos)
            cm_marcar.CommandText = montar_cm_basicas_marcar("pr_modelos")
            cm_marcar.ExecuteNonQuery()

            cm_select.CommandText = montar_select_pr_cabecbrinde(wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.pr_cabecbrinde)
            cm_marcar.CommandText = montar_cm_basicas_marcar("pr_cabecbrinde")
            cm_marcar.ExecuteNonQuery()

            cm_select.CommandText = montar_select_pr_modelosbrinde(wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.pr_modelosbrinde)
            cm_marcar.CommandText = montar_cm_basicas_marcar("pr_modelosbrinde")
            cm_marcar.ExecuteNonQuery()


            cm_select.CommandText = montar_cm_marca_select("marca", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.marca)
            cm_marcar.CommandText = montar_cm_basicas_marcar("marca")
            cm_marcar.ExecuteNonQuery()


            cm_select.CommandText = montar_cm_basicas_select("grupo", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.grupo)
            cm_marcar.CommandText = montar_cm_basicas_marcar("grupo")
            cm_marcar.ExecuteNonQuery()

            cm_select.CommandText = montar_cm_basicas_select("genero", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.genero)
            cm_marcar.CommandText = montar_cm_basicas_marcar("genero")
            cm_marcar.ExecuteNonQuery()

            cm_select.CommandText = montar_cm_categoria_select("categoria", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.categoria)
            cm_marcar.CommandText = montar_cm_basicas_marcar("categoria")
            cm_marcar.ExecuteNonQuery()

            cm_select.CommandText = montar_cm_basicas_select("subcategoria", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.subcategoria)
            cm_marcar.CommandText = montar_cm_basicas_marcar("subcategoria")
            cm_marcar.ExecuteNonQuery()


            cm_select.CommandText = montar_cm_basicas_select("colecao", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.colecao)
            cm_marcar.CommandText = montar_cm_basicas_marcar("colecao")
            cm_marcar.ExecuteNonQuery()

            cm_select.CommandText = montar_cm_basicas_select("cor", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.cor)
            cm_marcar.CommandText = montar_cm_basicas_marcar("cor")
            cm_marcar.ExecuteNonQuery()

            cm_select.CommandText = montar_cm_tamanho_select("tamanho", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.tamanho)
            cm_marcar.CommandText = montar_cm_basicas_marcar("tamanho")
            cm_marcar.ExecuteNonQuery()

            cm_select.CommandText = montar_cm_basicas_select("unidade", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.unidade)
            cm_marcar.CommandText = montar_cm_basicas_marcar("unidade")
            cm_marcar.ExecuteNonQuery()

            ' modelo, modelo_cor and produto are read in that sequence, each with its own builder,
            ' and each is marked right after it is read.
            cm_select.CommandText = montar_cm_modelo_select("modelo", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.modelo)
            cm_marcar.CommandText = montar_cm_basicas_marcar("modelo")
            cm_marcar.ExecuteNonQuery()

            cm_select.CommandText = montar_cm_modelo_cor_select("modelo_cor", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.modelo_cor)
            cm_marcar.CommandText = montar_cm_basicas_marcar("modelo_cor")
            cm_marcar.ExecuteNonQuery()

            cm_select.CommandText = montar_cm_produto_select("produto", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.produto)
            cm_marcar.CommandText = montar_cm_basicas_marcar("produto")
            cm_marcar.ExecuteNonQuery()

            cm_select.CommandText = montar_cm_loja_select("loja", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.loja)
            cm_marcar.CommandText = montar_cm_basicas_marcar("loja")
            cm_marcar.ExecuteNonQuery()

            cm_select.CommandText = montar_cm_usuario_select("usuario", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.usuario)
            cm_marcar.CommandText = montar_cm_basicas_marcar("usuario")
            cm_marcar.ExecuteNonQuery()

            cm_select.CommandText = montar_cm_vendedor_select("vendedor", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.vendedor)
            cm_marcar.CommandText = montar_cm_basicas_marcar("vendedor")
            cm_marcar.ExecuteNonQuery()


            ' venda_pagto, venda_movimento and the two acesso tables follow the same
            ' read-then-mark pattern, each with a builder specific to that table.
            cm_select.CommandText = montar_cm_vendapagto_select("venda_pagto", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.venda_pagto)
            cm_marcar.CommandText = montar_cm_basicas_marcar("venda_pagto")
            cm_marcar.ExecuteNonQuery()

            cm_select.CommandText = montar_cm_vendamovimento_select("venda_movimento", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.venda_movimento)
            cm_marcar.CommandText = montar_cm_basicas_marcar("venda_movimento")
            cm_marcar.ExecuteNonQuery()

            cm_select.CommandText = montar_cm_acesso_opcoes_select("acesso_opcoes", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.acesso_opcoes)
            cm_marcar.CommandText = montar_cm_basicas_marcar("acesso_opcoes")
            cm_marcar.ExecuteNonQuery()

            cm_select.CommandText = montar_cm_acesso_botao_select("acesso_botao", wl_cargatoral)
            da = New SqlClient.SqlDataAdapter(cm_select)
            da.Fill(ds.acesso_botao)
            cm_marcar.CommandText = montar_cm_basicas_marcar("acesso_botao")
            cm_marcar.ExecuteNonQuery()


            ' The license, transfer-count and version reads have no mark step. They are plain
            ' snapshots taken inside the transaction.
            da = New SqlClient.SqlDataAdapter(cm_licenca)
            da.Fill(ds.licenca)

            da = New SqlClient.SqlDataAdapter(cm_transf)
            da.Fill(ds.transferencia_pendente)

            da = New SqlClient.SqlDataAdapter(cm_versao_loja)
            da.Fill(ds.versao_loja)

            da = New SqlClient.SqlDataAdapter(cm_modelo_cor_fotos_atualiza)
            ' The photo rows are then marked under the name modelo_cor_fotos, so the mark is tied
            ' to the rows just read in either mode.
            da.Fill(ds.modelo_cor_fotos)
            cm_marcar.CommandText = montar_cm_basicas_marcar("modelo_cor_fotos")
            cm_marcar.ExecuteNonQuery()


            ' The commit happens only after every read and mark has succeeded. All the mark
            ' statements then take effect together.
            trans.Commit()

            fechar_cn(cn)

        Catch ex As Exception
            Try
                ' A rollback can itself throw, for example when the connection has already
                ' dropped. That exception is swallowed so that the connection still gets closed
                ' and the DataSet still gets cleared.
                trans.Rollback()
            Catch exROLL As Exception
            End Try
            fechar_cn(cn)
            ' Any failure undoes every mark statement and returns a DataSet with no tables, even
            ' when some tables were already filled.
            ds.Tables.Clear()
        End Try
        Return ds
    End Function

End Module
