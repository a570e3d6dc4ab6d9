' Generic database routines for the module's web service. They run caller-supplied queries into
' DataTables, insert, update and delete single-description register rows in a table named by the
' caller, swap the display order of two rows, and report whether a model or product is referenced
' elsewhere. Each call opens its own SqlConnection from string_conexao(wn_registro), so the
' integer picks the database and no connection is shared between calls. Insert and update run
' inside one transaction that also writes one queue row per active store into a companion table
' and increments that store's comunica counter. Write routines return a one-row retorno table with
' mensagem, codigo and vf instead of throwing, while lookups signal failure with empty tables or
' -1.
Imports System.Data.SqlClient
Imports RestSharp
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Newtonsoft.Json
Imports DevExpress.XtraPrinting.Native.WebClientUIControl


Partial Module WebServiceLocal


    Public Function carrega_cadastro_query_int(ByVal wn_registro As Integer, ByVal wc_query As String, ByVal wn_valor As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb As New DataTable("retorno")
        Dim vc_aux As String
        Dim ad As SqlDataAdapter
        vc_aux = UCase(wc_query)

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = wc_query
        cm.Parameters.Add("pvalor", SqlDbType.Int)
        cm.Parameters("pvalor").Value = wn_valor

        Try
            ad = New SqlDataAdapter(cm)
            ad.Fill(tb)
        Catch ex As Exception
            tb.Columns.Clear()
        End Try

        Return tb
    End Function
    ''' <summary>
    ''' Works like carrega_cadastro_query_int but takes no parameters, so any values must already be
    ''' part of wc_query. A failure likewise yields a table named retorno with no columns.
    ''' </summary>
    Public Function carrega_cadastro_query(ByVal wn_registro As Integer, ByVal wc_query As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb As New DataTable("retorno")
        Dim vc_aux As String
        Dim ad As SqlDataAdapter
        vc_aux = UCase(wc_query)

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = wc_query

        Try
            ad = New SqlDataAdapter(cm)
            ad.Fill(tb)
        Catch ex As Exception
            tb.Columns.Clear()
        End Try

        Return tb
    End Function
    ''' <summary>
    ''' Inserts a row holding only wc_texto in the description column and returns its new identity
    ''' in codigo. The steps run in one transaction in this order: read the active stores, insert
    ''' the row, queue an 'I' row per store and increment its comunica when wl_atualizaloja is set,
    ''' then set the new row's ordem to the current maximum plus one when wl_temordem is set. Any
    ''' failure after the transaction starts rolls back every step, so a queued store row never
    ''' refers to an insert that was undone.
    ''' </summary>
    Public Function web_incluir_registro(ByVal wn_registro As Integer, ByVal wc_texto As String, ByVal wc_tabelasql As String, ByVal wc_campodescricao As String, ByVal wl_temordem As Boolean, ByVal wl_atualizaloja As Boolean) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet()

        Dim codigo_reg As Integer
        Dim i As Integer

        Dim ordem As Integer = 1

        ' The result row starts as a failure (codigo 0, vf False) and is switched to success only
        ' after Commit, so every early exit reports failure.
        Dim c_retorno As New dsRetornoWeb.retornoDataTable()
        c_retorno.Rows.Add()
        c_retorno.Rows(0).Item("mensagem") = ""
        c_retorno.Rows(0).Item("codigo") = 0
        c_retorno.Rows(0).Item("vf") = False

        ' criar_tabela must create the lojas table in ds before the adapter below fills
        ' ds.Tables("lojas").
        criar_tabela("lojas", ds)

        Dim cmInclui As New SqlCommand
        cmInclui.Connection = cn
        cmInclui.CommandText = "insert into " & identificador_sql(wc_tabelasql) & " (" & identificador_sql(wc_campodescricao) & ") values (@pdescricao); select cast(scope_identity() as int)"
        cmInclui.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmInclui.Parameters("pdescricao").Value = wc_texto

        Dim cmInsereAtualizar As New SqlCommand
        cmInsereAtualizar.Connection = cn
        ' The queue table and its key column are derived from wc_tabelasql. For tamanho, this
        ' writes into tamanho_atualiza, column cod_tamanho. The suffix and prefix are joined
        ' before quoting, so each name is bracketed as one identifier.
        cmInsereAtualizar.CommandText = "insert into " & identificador_sql(wc_tabelasql & "_atualiza") & " (loja," & identificador_sql("cod_" & wc_tabelasql) & ",operacao) values (@ploja,@pcodigo,'I')"
        cmInsereAtualizar.Parameters.Add("ploja", SqlDbType.Int)
        cmInsereAtualizar.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmLojas As New SqlCommand
        cmLojas.Connection = cn
        cmLojas.CommandText = "select codigo from loja where ativo=1"

        Dim cmOrdem As New SqlCommand
        cmOrdem.Connection = cn
        ' Reads the highest ordem in the table. Because it runs after the insert and inside the
        ' same transaction, it also sees the new row.
        cmOrdem.CommandText = "select top 1 ordem from " & identificador_sql(wc_tabelasql) & " order by ordem desc"


        Dim cmAtualizaOrdem As New SqlCommand
        cmAtualizaOrdem.Connection = cn
        cmAtualizaOrdem.CommandText = "update " & identificador_sql(wc_tabelasql) & " set ordem=@pordem where codigo=@pcodigo"
        cmAtualizaOrdem.Parameters.Add("pordem", SqlDbType.Int)
        cmAtualizaOrdem.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmAtualizaLoja As New SqlCommand
        cmAtualizaLoja.Connection = cn
        ' For each insert queued here, comunica grows by one per store. One call with
        ' wl_atualizaloja set adds 1 to every active store's counter.
        cmAtualizaLoja.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmAtualizaLoja.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tr As SqlTransaction

        Try
            abrir_cnSQL(cn)
            ' All six commands must be bound to this transaction, because SqlClient rejects a
            ' command on a connection that has a pending transaction unless its Transaction
            ' property is set.
            tr = cn.BeginTransaction()
            cmInclui.Transaction = tr
            cmInsereAtualizar.Transaction = tr
            cmLojas.Transaction = tr
            cmOrdem.Transaction = tr
            cmAtualizaOrdem.Transaction = tr
            cmAtualizaLoja.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            ' Opening the connection or starting the transaction failed, so there is nothing to
            ' roll back and a fixed message is returned.
            c_retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            c_retorno.Rows(0).Item("codigo") = 0
            c_retorno.Rows(0).Item("vf") = False
            web_incluir_registro = c_retorno
            Exit Function
        End Try

        Try
            Dim adt As New SqlDataAdapter(cmLojas)
            adt.Fill(ds.Tables("lojas"))

            ' The new record's code is the identity generated by this insert in this scope. It is
            ' read in the same statement batch as the insert, and both the store queue and the
            ' ordem update use this value.
            codigo_reg = cmInclui.ExecuteScalar()

            ' The store list is fetched whether or not wl_atualizaloja is set, and only the queue
            ' writes depend on the flag. Each active store gets one row, so with 3 active stores
            ' the queue table receives 3 'I' rows for the same codigo_reg.
            If wl_atualizaloja Then
                For i = 0 To ds.Tables("lojas").Rows.Count - 1
                    With ds.Tables("lojas").Rows(i)
                        cmInsereAtualizar.Parameters("ploja").Value = !codigo
                        cmInsereAtualizar.Parameters("pcodigo").Value = codigo_reg
                        cmInsereAtualizar.ExecuteNonQuery()
                        cmAtualizaLoja.Parameters("pcodigo").Value = !codigo
                        cmAtualizaLoja.ExecuteNonQuery()
                    End With
                Next
            End If

            If wl_temordem Then
                ' The scalar comes back as Object and is added to 1 with an implicit conversion.
                ' If the highest existing ordem is 7, the new row gets 8.
                ordem = cmOrdem.ExecuteScalar() + 1

                cmAtualizaOrdem.Parameters("pordem").Value = ordem
                cmAtualizaOrdem.Parameters("pcodigo").Value = codigo_reg
                cmAtualizaOrdem.ExecuteNonQuery()

            End If

            ' Commit has to come before fechar_cn, because closing a connection with an open
            ' transaction rolls that transaction back.
            tr.Commit()
            fechar_cn(cn)

            c_retorno.Rows(0).Item("mensagem") = ""
            c_retorno.Rows(0).Item("codigo") = codigo_reg
            c_retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            ' Rollback undoes the insert, the queue rows and the comunica increments together. The
            ' message is built by mensagem_erro_comum from the error text.
            tr.Rollback()
            fechar_cn(cn)

            c_retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, Err.Description, True)
            c_retorno.Rows(0).Item("codigo") = 0
            c_retorno.Rows(0).Item("vf") = False
        End Try
        Return c_retorno
    End Function
    ''' <summary>
    ''' Updates the description column of the row whose wc_campochave equals wn_campochave. When
    ''' wl_atualizaloja is set, it also queues a 'U' row for that key per active store and
    ''' increments comunica, all in one transaction. wn_campochave is written into the queue's cod_
    ''' column, so it must be the row's code. On success codigo stays 0, and vf is True whenever no
    ''' exception occurs, even if the update matched no row.
    ''' </summary>
    Public Function web_alterar_registro(ByVal wn_registro As Integer, ByVal wc_texto As String, ByVal wc_tabelasql As String, ByVal wc_campochave As String, ByVal wc_campodescricao As String, ByVal wn_campochave As Integer, ByVal wl_atualizaloja As Boolean) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet()

        Dim i As Integer

        Dim c_retorno As New dsRetornoWeb.retornoDataTable()
        c_retorno.Rows.Add()
        c_retorno.Rows(0).Item("mensagem") = ""
        c_retorno.Rows(0).Item("codigo") = 0
        c_retorno.Rows(0).Item("vf") = False

        criar_tabela("lojas", ds)

        Dim cmAltera As New SqlCommand
        cmAltera.Connection = cn
        ' Three identifiers come from the caller and each is bracket-quoted separately; only the
        ' text and the key travel as parameters.
        cmAltera.CommandText = "update " & identificador_sql(wc_tabelasql) & " set " & identificador_sql(wc_campodescricao) & "=@pdescricao where " & identificador_sql(wc_campochave) & "=@pchave"
        cmAltera.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmAltera.Parameters.Add("pchave", SqlDbType.VarChar)
        cmAltera.Parameters("pdescricao").Value = wc_texto
        cmAltera.Parameters("pchave").Value = wn_campochave

        Dim cmInsereAtualizar As New SqlCommand
        cmInsereAtualizar.Connection = cn
        cmInsereAtualizar.CommandText = "insert into " & identificador_sql(wc_tabelasql & "_atualiza") & " (loja," & identificador_sql("cod_" & wc_tabelasql) & ",operacao) values (@ploja,@pcodigo,'U')"
        cmInsereAtualizar.Parameters.Add("ploja", SqlDbType.Int)
        cmInsereAtualizar.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmLojas As New SqlCommand
        cmLojas.Connection = cn
        cmLojas.CommandText = "select codigo from loja where ativo=1"

        Dim cmAtualizaLoja As New SqlCommand
        cmAtualizaLoja.Connection = cn
        cmAtualizaLoja.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmAtualizaLoja.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tr As SqlTransaction

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            cmAltera.Transaction = tr
            cmInsereAtualizar.Transaction = tr
            cmLojas.Transaction = tr
            cmAtualizaLoja.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            c_retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            c_retorno.Rows(0).Item("codigo") = 0
            c_retorno.Rows(0).Item("vf") = False
            web_alterar_registro = c_retorno
            Exit Function
        End Try

        Try
            Dim adt As New SqlDataAdapter(cmLojas)
            adt.Fill(ds.Tables("lojas"))

            ' The update runs before the queue loop, so a failing update stops the transaction
            ' before any store row is written.
            cmAltera.ExecuteNonQuery()

            If wl_atualizaloja Then
                For i = 0 To ds.Tables("lojas").Rows.Count - 1
                    With ds.Tables("lojas").Rows(i)
                        cmInsereAtualizar.Parameters("ploja").Value = !codigo
                        cmInsereAtualizar.Parameters("pcodigo").Value = wn_campochave
                        cmInsereAtualizar.ExecuteNonQuery()

                        cmAtualizaLoja.Parameters("pcodigo").Value = !codigo
                        cmAtualizaLoja.ExecuteNonQuery()
                    End With
                Next
            End If

            tr.Commit()
            fechar_cn(cn)

            c_retorno.Rows(0).Item("mensagem") = ""
            c_retorno.Rows(0).Item("codigo") = 0
            ' Unlike the insert, a successful update reports codigo 0, so callers must use the key
            ' they passed rather than the result.
            c_retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            tr.Rollback()
            fechar_cn(cn)

            c_retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, Err.Description, True)
            c_retorno.Rows(0).Item("codigo") = 0
            c_retorno.Rows(0).Item("vf") = False
        End Try
        Return c_retorno
    End Function
    ''' <summary>
    ''' Deletes the rows whose wc_campochave equals wn_campochave with a single statement and no
    ''' transaction. Unlike insert and update, it writes no store queue rows and leaves comunica
    ''' untouched. Any database error, including a rejected delete, becomes the mensagem with vf
    ''' False.
    ''' </summary>
    Public Function web_excluir_registro(ByVal wn_registro As Integer, ByVal wc_tabelasql As String, ByVal wc_campochave As String, ByVal wn_campochave As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim c_retorno As New dsRetornoWeb.retornoDataTable()
        c_retorno.Rows.Add()
        c_retorno.Rows(0).Item("mensagem") = ""
        c_retorno.Rows(0).Item("codigo") = 0
        c_retorno.Rows(0).Item("vf") = False
        Try
            Dim cmExclui As New SqlCommand
            cmExclui.Connection = cn
            cmExclui.CommandText = "delete from " & identificador_sql(wc_tabelasql) & " where " & identificador_sql(wc_campochave) & "=@pchave"
            cmExclui.Parameters.Add("pchave", SqlDbType.Int)
            cmExclui.Parameters("pchave").Value = wn_campochave

            abrir_cnSQL(cn)
            cmExclui.ExecuteNonQuery()
            fechar_cn(cn)

            c_retorno.Rows(0).Item("mensagem") = ""
            c_retorno.Rows(0).Item("codigo") = 0
            c_retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            fechar_cn(cn)
            c_retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, Err.Description, True)
            c_retorno.Rows(0).Item("codigo") = 0
            c_retorno.Rows(0).Item("vf") = False
        End Try
        Return c_retorno
    End Function
    ''' <summary>
    ''' Swaps the order of two rows: the row with code wn_codigo2 receives wn_ordem1, and the row
    ''' with code wn_codigo1 receives wn_ordem2. For example, codes 10 at ordem 3 and 11 at ordem 4,
    ''' passed as (3, 4, 10, 11), end with 11 at 3 and 10 at 4. Returns True only when both updates
    ''' complete, otherwise False after closing the connection.
    ''' </summary>
    Public Function web_move_cima_baixo_dev(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campocodigo As String, ByVal wc_campoordem As String, ByVal wn_ordem1 As Integer, ByVal wn_ordem2 As Integer, ByVal wn_codigo1 As Integer, ByVal wn_codigo2 As Integer) As Boolean
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim cmAtualizaOrdem As New SqlCommand
        cmAtualizaOrdem.CommandText = "update " & identificador_sql(wc_nometabela) & " set " & identificador_sql(wc_campoordem) & "=@pOrdem where " & identificador_sql(wc_campocodigo) & "=@pCodigo"
        cmAtualizaOrdem.Connection = cn
        cmAtualizaOrdem.Parameters.Add("pOrdem", SqlDbType.Int)
        cmAtualizaOrdem.Parameters.Add("PCodigo", SqlDbType.Int)

        Try
            abrir_cnSQL(cn)
            ' One command is reused for both rows, and only its parameter values change between
            ' executions.
            cmAtualizaOrdem.Parameters("pOrdem").Value = wn_ordem1
            cmAtualizaOrdem.Parameters("pCodigo").Value = wn_codigo2
            cmAtualizaOrdem.ExecuteNonQuery()

            cmAtualizaOrdem.Parameters("pOrdem").Value = wn_ordem2
            cmAtualizaOrdem.Parameters("pCodigo").Value = wn_codigo1
            cmAtualizaOrdem.ExecuteNonQuery()

            fechar_cn(cn)
            web_move_cima_baixo_dev = True
        Catch ex As Exception
            fechar_cn(cn)
            web_move_cima_baixo_dev = False
        End Try

    End Function
    ''' <summary>
    ''' Returns the count of inventario_mod rows that use the model: 0 means unused, any positive
    ''' number means in use, and -1 means the query failed.
    ''' </summary>
    Public Function verifica_modelo_utilizado(ByVal wn_registro As Integer, ByVal wn_cod_modelo As Integer) As Integer
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim vn_contador As Integer = 0

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select top 1 count(cod_modelo) from inventario_mod where cod_modelo=@pcod_modelo"
        cm.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cm.Parameters("pcod_modelo").Value = wn_cod_modelo

        Try
            abrir_cnSQL(cn)
            vn_contador = cm.ExecuteScalar()
            fechar_cn(cn)
        Catch ex As Exception
            fechar_cn(cn)
            vn_contador = -1
        End Try

        Return vn_contador
    End Function
    ''' <summary>
    ''' Checks eight tables in a fixed order and returns the position of the first one that
    ''' references the product: 1 estoque, 2 venda_item, 3 pedcompra_item, 4 transferencia_item, 5
    ''' inventario_dif, 6 desconto_aprovacao, 7 pedcompra_recebeitens, 8 defeito_item. A product
    ''' found only in venda_item and defeito_item returns 2, because the search stops at the first
    ''' hit. 0 means no table has it, and -1 means a query failed.
    ''' </summary>
    Public Function verifica_produto_utilizado(ByVal wn_registro As Integer, ByVal wn_cod_produto As Integer) As Integer
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim vn_contador As Integer = 0

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.Parameters.Add("pcod_produto", SqlDbType.Int)
        cm.Parameters("pcod_produto").Value = wn_cod_produto

        Try
            abrir_cnSQL(cn)

            cm.CommandText = "select top 1 count(cod_produto) from estoque where cod_produto=@pcod_produto"
            vn_contador = cm.ExecuteScalar()
            ' The Integer count is used as a condition, so any nonzero count is True and 0 is
            ' False.
            If vn_contador Then
                fechar_cn(cn)
                Return 1
            End If

            cm.CommandText = "select top 1 count(cod_produto) from venda_item where cod_produto=@pcod_produto"
            vn_contador = cm.ExecuteScalar()
            If vn_contador Then
                fechar_cn(cn)
                Return 2
            End If

            cm.CommandText = "select top 1 count(cod_produto) from pedcompra_item where cod_produto=@pcod_produto"
            vn_contador = cm.ExecuteScalar()
            If vn_contador Then
                fechar_cn(cn)
                Return 3
            End If

            cm.CommandText = "select top 1 count(cod_produto) from transferencia_item where cod_produto=@pcod_produto"
            vn_contador = cm.ExecuteScalar()
            If vn_contador Then
                fechar_cn(cn)
                Return 4
            End If

            cm.CommandText = "select top 1 count(cod_produto) from inventario_dif where cod_produto=@pcod_produto"
            vn_contador = cm.ExecuteScalar()
            If vn_contador Then
                fechar_cn(cn)
                Return 5
            End If

            cm.CommandText = "select top 1 count(cod_produto) from desconto_aprovacao where cod_produto=@pcod_produto"
            vn_contador = cm.ExecuteScalar()
            If vn_contador Then
                fechar_cn(cn)
                Return 6
            End If

            cm.CommandText = "select top 1 count(cod_produto) from pedcompra_recebeitens where cod_produto=@pcod_produto"
            vn_contador = cm.ExecuteScalar()
            If vn_contador Then
                fechar_cn(cn)
                Return 7
            End If

            cm.CommandText = "select top 1 count(cod_produto) from defeito_item where cod_produto=@pcod_produto"
            vn_contador = cm.ExecuteScalar()
            If vn_contador Then
                fechar_cn(cn)
                Return 8
            End If

            ' Reaching this point means every count was 0, so the 0 left in vn_contador is what
            ' the function returns.
            fechar_cn(cn)

        Catch ex As Exception
            fechar_cn(cn)
            vn_contador = -1
        End Try

        Return vn_contador
    End Function
    ''' <summary>
    ''' Loads stock for one model into a dsEstoque. It fills active stores by name, the model's
    ''' colors by cor_aux, the sizes of the first color in size order, and every stock quantity of
    ''' the model with its size, store, color and product. The adapters open and close the
    ''' connection themselves, so it is never opened here.
    ''' </summary>
    Public Function consultar_estoque(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New dsEstoque

        Try
            Dim adt As SqlDataAdapter
            Dim cm_tamanhos_disponiveis = New SqlCommand
            cm_tamanhos_disponiveis.Connection = cn
            cm_tamanhos_disponiveis.CommandText = "select tamanho.codigo,tamanho.descricao from produto inner join tamanho on produto.cod_tamanho=tamanho.codigo where produto.cod_modelocor=@pcod_modelocor order by tamanho.ordem"
            cm_tamanhos_disponiveis.Parameters.Add("pcod_modelocor", SqlDbType.Int)

            Dim cm_get_lojas = New SqlCommand
            cm_get_lojas.Connection = cn
            cm_get_lojas.CommandText = "select loja.fantasia,loja.codigo from loja where loja.ativo=1 order by loja.fantasia"

            Dim cm_get_modelo_cores = New SqlCommand
            cm_get_modelo_cores.Connection = cn
            cm_get_modelo_cores.CommandText = "select modelo_cor.cor_aux,modelo_cor.codigo as cod_modelocor from modelo_cor where cod_modelo=@pcod_modelo order by modelo_cor.cor_aux"
            cm_get_modelo_cores.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cm_get_modelo_cores.Parameters("pcod_modelo").Value = wn_codigomodelo


            Dim cm_estoques = New SqlCommand
            cm_estoques.Connection = cn
            cm_estoques.CommandText = "select estoque.qtde,tamanho.codigo,cod_loja,cod_modelocor,produto.codigo as cod_produto from estoque inner join produto on estoque.cod_produto=produto.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo where estoque.cod_modelo=@pcod_modelo order by tamanho.ordem"
            cm_estoques.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cm_estoques.Parameters("pcod_modelo").Value = wn_codigomodelo


            ' The color table has to be filled before the size query, because that query's
            ' parameter is taken from its first row.
            adt = New SqlDataAdapter(cm_get_lojas)
            adt.Fill(ds.loja)

            adt = New SqlDataAdapter(cm_get_modelo_cores)
            adt.Fill(ds.modelo_cor)

            ' Rows.Count is used as a condition, so when the model has no colors the size query
            ' runs with code 0.
            If ds.modelo_cor.Rows.Count Then
                cm_tamanhos_disponiveis.Parameters("pcod_modelocor").Value = ds.modelo_cor.Rows(0).Item("cod_modelocor")
            Else
                cm_tamanhos_disponiveis.Parameters("pcod_modelocor").Value = 0
            End If
            adt = New SqlDataAdapter(cm_tamanhos_disponiveis)
            adt.Fill(ds.tamanhos_disponiveis)

            adt = New SqlDataAdapter(cm_estoques)
            adt.Fill(ds.estoque_por_modelocor_loja)
        Catch ex As Exception
            ' On error every table is removed from the dataset, so callers detect failure by a
            ' Tables count of zero rather than by an exception.
            ds.Tables.Clear()
        End Try
        Return ds
    End Function
    ''' <summary>
    ''' Runs the same eight checks as verifica_produto_utilizado for each row's codigo in
    ''' tbProdutos, checking all eight tables for one product before moving to the next. It returns
    ''' the table position of the first hit without saying which product matched. For example, with
    ''' rows A (unused) and B (in pedcompra_item), the result is 3. An empty list or no hits returns
    ''' 0, and an error returns -1.
    ''' </summary>
    Public Function verifica_produto_utilizado_lista(ByVal wn_registro As Integer, ByVal tbProdutos As DataTable) As Integer
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim vn_contador As Integer = 0
        Dim i As Integer

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.Parameters.Add("pcod_produto", SqlDbType.Int)

        Try
            abrir_cnSQL(cn)

            For i = 0 To tbProdutos.Rows.Count - 1
                With tbProdutos.Rows(i)
                    ' Each row of tbProdutos must have a codigo column holding a product code. The
                    ' same parameter is reused, and only its value changes per row.
                    cm.Parameters("pcod_produto").Value = !codigo

                    cm.CommandText = "select top 1 count(cod_produto) from estoque where cod_produto=@pcod_produto"
                    vn_contador = cm.ExecuteScalar()
                    If vn_contador Then
                        fechar_cn(cn)
                        Return 1
                    End If

                    cm.CommandText = "select top 1 count(cod_produto) from venda_item where cod_produto=@pcod_produto"
                    vn_contador = cm.ExecuteScalar()
                    If vn_contador Then
                        fechar_cn(cn)
                        Return 2
                    End If

                    cm.CommandText = "select top 1 count(cod_produto) from pedcompra_item where cod_produto=@pcod_produto"
                    vn_contador = cm.ExecuteScalar()
                    If vn_contador Then
                        fechar_cn(cn)
                        Return 3
                    End If

                    cm.CommandText = "select top 1 count(cod_produto) from transferencia_item where cod_produto=@pcod_produto"
                    vn_contador = cm.ExecuteScalar()
                    If vn_contador Then
                        fechar_cn(cn)
                        Return 4
                    End If

                    cm.CommandText = "select top 1 count(cod_produto) from inventario_dif where cod_produto=@pcod_produto"
                    vn_contador = cm.ExecuteScalar()
                    If vn_contador Then
                        fechar_cn(cn)
                        Return 5
                    End If

                    cm.CommandText = "select top 1 count(cod_produto) from desconto_aprovacao where cod_produto=@pcod_produto"
                    vn_contador = cm.ExecuteScalar()
                    If vn_contador Then
                        fechar_cn(cn)
                        Return 6
                    End If

                    cm.CommandText = "select top 1 count(cod_produto) from pedcompra_recebeitens where cod_produto=@pcod_produto"
                    vn_contador = cm.ExecuteScalar()
                    If vn_contador Then
                        fechar_cn(cn)
                        Return 7
                    End If

                    cm.CommandText = "select top 1 count(cod_produto) from defeito_item where cod_produto=@pcod_produto"
                    vn_contador = cm.ExecuteScalar()
                    If vn_contador Then
                        fechar_cn(cn)
                        Return 8
                    End If

                End With
            Next
            fechar_cn(cn)
        Catch ex As Exception
            fechar_cn(cn)
            vn_contador = -1
        End Try

        Return vn_contador

    End Function

    ''' <summary>
    ''' Quotes a table or column name with SqlCommandBuilder.QuoteIdentifier, which wraps it in
    ''' square brackets and doubles any closing bracket inside: ordem becomes [ordem] and a]b
    ''' becomes [a]]b]. The whole argument is treated as one identifier, so a dotted name such as
    ''' dbo.loja becomes a single bracketed name rather than a schema and a table.
    ''' </summary>
    Private Function identificador_sql(ByVal wc_nome As String) As String
        Using cb As New SqlCommandBuilder()
            Return cb.QuoteIdentifier(wc_nome)
        End Using
    End Function


End Module
