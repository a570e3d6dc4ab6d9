' Loads purchase-order and stock data into DataSets, saves buyer quotas, looks up the latest
' purchase order code, and reverses a receipt made without an order. Every function connects to
' the database that string_conexao gives for wn_registro. The readers fill tables that
' criar_tabela created under the same names; on any exception they clear every table and return
' the DataSet anyway. The writers use one shared pattern. They open the connection with
' abrir_cnSQL and begin a transaction, which must be attached to each command before it runs. They
' report the outcome in one return row: "vf" is True only after a commit, and "mensagem" carries
' the error text.
Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' Loads lookup tables plus one purchase order's header, items, models and colours into a
    ''' single DataSet. The connection is never opened explicitly; each SqlDataAdapter.Fill opens a
    ''' closed connection and closes it again, so every query runs on its own.
    ''' </summary>
    Function frmComprasCarregPedidoCompleto(ByVal wn_registro As Integer, ByVal wn_codigopedido As Integer) As DataSet

        Dim cn As New SqlConnection With {.ConnectionString = string_conexao(wn_registro)}
        Dim ds As New DataSet
        criar_tabela("Cor", ds)
        criar_tabela("Tamanho", ds)
        criar_tabela("Loja", ds)
        criar_tabela("Grade", ds)
        criar_tabela("Formapagto", ds)
        criar_tabela("Pedcompra_status", ds)
        criar_tabela("Modelo_cor", ds)
        criar_tabela("Modelo", ds)
        criar_tabela("Parametros", ds)
        criar_tabela("Pedcompra", ds)
        criar_tabela("Pedcompra_item", ds)
        criar_tabela("Genero", ds)
        criar_tabela("Categoria", ds)
        criar_tabela("NumeroPedido", ds)
        criar_tabela("Comprador", ds)
        criar_tabela("marca", ds)
        criar_tabela("grupo", ds)

        Dim cm As SqlCommand
        Dim da As SqlDataAdapter

        cm = New SqlCommand With {.Connection = cn}
        cm.CommandText = "select * from cor order by descricao"

        Dim cm_tamanho As SqlCommand = New SqlCommand With {.Connection = cn}
        cm_tamanho.CommandText = "SELECT * FROM tamanho order by ordem"

        Dim cm_loja As SqlCommand = New SqlCommand With {.Connection = cn}
        ' Only stores with ativoretaguarda=1 are listed; the stock function below filters on a
        ' different flag, ativo.
        cm_loja.CommandText = "select codigo,fantasia,siglaloja,prefixo_parcelamento from loja where ativoretaguarda=1 order by fantasia"

        Dim cm_grade As SqlCommand = New SqlCommand With {.Connection = cn}
        cm_grade.CommandText = "SELECT * FROM grade order by descricao"

        Dim cm_formapagto As SqlCommand = New SqlCommand With {.Connection = cn}
        cm_formapagto.CommandText = "select * from formapagto order by descricao"

        Dim cm_pedcompra_status As SqlCommand = New SqlCommand With {.Connection = cn}
        cm_pedcompra_status.CommandText = "select * from pedcompra_status"

        Dim cm_modelo_cor As SqlCommand = New SqlCommand With {.Connection = cn}
        ' Restricts colours to those that appear in this order's items, so for an order with no
        ' items this table comes back empty.
        cm_modelo_cor.CommandText = "SELECT modelo_cor.* FROM modelo_cor WHERE (codigo IN (SELECT cod_modelocor FROM pedcompra_item WHERE (cod_pedcompra = @pcod_pedcompra) GROUP BY cod_modelocor))"
        cm_modelo_cor.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        cm_modelo_cor.Parameters("pcod_pedcompra").Value = wn_codigopedido

        Dim cm_modelo As SqlCommand = New SqlCommand With {.Connection = cn}
        ' Same restriction for models: only models referenced by the order's items, sorted by
        ' description.
        cm_modelo.CommandText = "SELECT * FROM modelo WHERE (codigo IN (SELECT cod_modelo FROM pedcompra_item WHERE (cod_pedcompra = @pcod_pedcompra) GROUP BY cod_modelo)) order by modelo.descricao"
        cm_modelo.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        cm_modelo.Parameters("pcod_pedcompra").Value = wn_codigopedido

        Dim cm_parametros As SqlCommand = New SqlCommand With {.Connection = cn}
        cm_parametros.CommandText = "select * from parametros"

        Dim cm_pedidocab As SqlCommand = New SqlCommand With {.Connection = cn}
        cm_pedidocab.CommandText = "SELECT * FROM pedcompra WHERE (codigo = @pcodigo)"
        cm_pedidocab.Parameters.Add("pcodigo", SqlDbType.Int)
        cm_pedidocab.Parameters("pcodigo").Value = wn_codigopedido

        Dim cm_pedcompra_item As SqlCommand = New SqlCommand With {.Connection = cn}
        ' Joins modelo to add cod_genero and cod_categoria to each item. Because this is an inner
        ' join, an item whose cod_modelo has no modelo row is left out.
        cm_pedcompra_item.CommandText = "SELECT pedcompra_item.*,modelo.cod_genero,modelo.cod_categoria FROM pedcompra_item inner join modelo on pedcompra_item.cod_modelo=modelo.codigo WHERE (cod_pedcompra = @pcod_pedcompra) ORDER BY codigo"
        cm_pedcompra_item.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        cm_pedcompra_item.Parameters("pcod_pedcompra").Value = wn_codigopedido

        Dim cm_genero As SqlCommand = New SqlCommand With {.Connection = cn}
        cm_genero.CommandText = "select * from genero order by descricao"

        Dim cm_categoria As SqlCommand = New SqlCommand With {.Connection = cn}
        ' Sorts categories by ordem with the highest first, and breaks ties by description.
        cm_categoria.CommandText = "SELECT * FROM categoria order by ordem desc,descricao"

        Dim cmPedido As SqlCommand = New SqlCommand With {.Connection = cn}
        ' Takes the codigopedido of the order with the highest ordem_codigo; when pedcompra is
        ' empty, the NumeroPedido table stays empty.
        cmPedido.CommandText = "select top 1 codigopedido from pedcompra order by ordem_codigo desc"

        Dim cmComp As SqlCommand = New SqlCommand With {.Connection = cn}
        cmComp.CommandText = "select * from comprador order by descricao"

        Dim cmMarca As SqlCommand = New SqlCommand With {.Connection = cn}
        cmMarca.CommandText = "select codigo,descricao from marca"

        Dim cmGrupo As SqlCommand = New SqlCommand With {.Connection = cn}
        cmGrupo.CommandText = "select codigo,descricao from grupo"

        Try

            ' The fills run in this order and stop at the first failure, so later tables are not
            ' attempted.
            da = New SqlDataAdapter(cm)
            da.Fill(ds.Tables("Cor"))

            da = New SqlDataAdapter(cm_tamanho)
            da.Fill(ds.Tables("Tamanho"))

            da = New SqlDataAdapter(cm_loja)
            da.Fill(ds.Tables("Loja"))

            da = New SqlDataAdapter(cm_grade)
            da.Fill(ds.Tables("Grade"))

            da = New SqlDataAdapter(cm_formapagto)
            da.Fill(ds.Tables("Formapagto"))

            da = New SqlDataAdapter(cm_pedcompra_status)
            da.Fill(ds.Tables("Pedcompra_status"))

            da = New SqlDataAdapter(cm_modelo_cor)
            da.Fill(ds.Tables("Modelo_cor"))

            da = New SqlDataAdapter(cm_modelo)
            da.Fill(ds.Tables("Modelo"))

            da = New SqlDataAdapter(cm_parametros)
            da.Fill(ds.Tables("Parametros"))

            da = New SqlDataAdapter(cm_pedidocab)
            da.Fill(ds.Tables("Pedcompra"))

            da = New SqlDataAdapter(cm_pedcompra_item)
            da.Fill(ds.Tables("Pedcompra_item"))

            da = New SqlDataAdapter(cm_genero)
            da.Fill(ds.Tables("Genero"))

            da = New SqlDataAdapter(cm_categoria)
            da.Fill(ds.Tables("Categoria"))

            da = New SqlDataAdapter(cmPedido)
            da.Fill(ds.Tables("NumeroPedido"))

            da = New SqlDataAdapter(cmComp)
            da.Fill(ds.Tables("Comprador"))

            da = New SqlDataAdapter(cmMarca)
            da.Fill(ds.Tables("marca"))

            da = New SqlDataAdapter(cmGrupo)
            da.Fill(ds.Tables("grupo"))

        Catch ex As Exception
            ' Clearing removes the tables themselves, including ones already filled. The caller
            ' gets a DataSet with zero tables instead of partial data or an exception.
            ds.Tables.Clear()
        End Try
        Return ds
    End Function

    ''' <summary>
    ''' Replaces all buyer quotas for one month and year with the rows of tbCotas, as one
    ''' transaction. Each row must provide "cod_comprador" and "cota".
    ''' </summary>
    Function frmCotaComprador_Salvar(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbCotas As DataTable) As DataTable
        Dim cn As New SqlConnection With {.ConnectionString = string_conexao(wn_registro)}
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        ' The return row starts as a failure with an empty message; only the success path sets vf
        ' to True.
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False

        Dim cmInsert As SqlCommand = New SqlCommand With {.Connection = cn}
        cmInsert.CommandText = "insert into cota_comprador (cod_comprador,mes,ano,cota) values (@pcod_comprador,@pmes,@pano,@pcota)"
        cmInsert.Parameters.Add("pcod_comprador", SqlDbType.Int)
        cmInsert.Parameters.Add("pmes", SqlDbType.Int)
        cmInsert.Parameters.Add("pano", SqlDbType.Int)
        cmInsert.Parameters.Add("pcota", SqlDbType.Decimal)
        ' Month and year are set once and shared by every insert; buyer and quota change per row
        ' inside the loop.
        cmInsert.Parameters("pmes").Value = wn_mes
        cmInsert.Parameters("pano").Value = wn_ano


        Dim cmDelete As SqlCommand = New SqlCommand With {.Connection = cn}
        cmDelete.CommandText = "delete from cota_comprador where mes=@pmes and ano=@pano"
        cmDelete.Parameters.Add("pmes", SqlDbType.Int)
        cmDelete.Parameters.Add("pano", SqlDbType.Int)
        cmDelete.Parameters("pmes").Value = wn_mes
        cmDelete.Parameters("pano").Value = wn_ano

        Dim i As Integer
        Dim tbt As SqlTransaction
        Try
            ' If opening the connection or starting the transaction fails, nothing has been
            ' written yet, so the function returns at once with a connection message.
            abrir_cnSQL(cn)
            tbt = cn.BeginTransaction
            cmInsert.Transaction = tbt
            cmDelete.Transaction = tbt
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False
            Return tbRetorno
        End Try

        Try
            ' The delete runs before the inserts and inside the same transaction. If any insert
            ' fails, the rollback also restores the quotas that were deleted. With an empty
            ' tbCotas the commit leaves that month and year with no quotas at all.
            cmDelete.ExecuteNonQuery()
            ' Each row inserts one record and nothing checks for repeated cod_comprador values.
            ' For example, two rows for buyer 5 in month 3 give two inserts for the same buyer and
            ' period.
            For i = 0 To tbCotas.Rows.Count - 1
                With tbCotas.Rows(i)
                    cmInsert.Parameters("pcod_comprador").Value = .Item("cod_comprador")
                    cmInsert.Parameters("pcota").Value = .Item("cota")
                    cmInsert.ExecuteNonQuery()
                End With
            Next

            ' Commit comes before closing the connection; closing first would lose the uncommitted
            ' work.
            tbt.Commit()
            fechar_cn(cn)
            tbRetorno.Rows(0).Item("mensagem") = ""
            tbRetorno.Rows(0).Item("vf") = True

        Catch ex As Exception
            ' Rollback can itself throw, for example when the connection has dropped. The inner
            ' handler then still closes the connection and returns a generic message.
            Try
                tbt.Rollback()
                fechar_cn(cn)
                ' mensagem_erro_comum formats the database error text for the caller.
                tbRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbRetorno.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
            End Try
        End Try
        Return tbRetorno

    End Function
    ''' <summary>
    ''' Returns the codigopedido of the purchase order with the highest ordem_codigo. It builds its
    ''' own return table with mensagem, vf and codigopedido, because the shared return type lacks
    ''' the code column.
    ''' </summary>
    Function frmPedidos_retorna_ultimo_pedido(ByVal wn_registro As Integer) As DataTable
        Dim cn As New SqlConnection With {.ConnectionString = string_conexao(wn_registro)}

        Dim tbRetorno As New Data.DataTable("retorno")
        Dim col As Data.DataColumn
        col = tbRetorno.Columns.Add("mensagem", GetType(String))
        col = tbRetorno.Columns.Add("vf", GetType(Boolean))
        col = tbRetorno.Columns.Add("codigopedido", GetType(String))
        ' Defaults are failure with an empty code, so each error path only needs to set the
        ' message.
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False
        tbRetorno.Rows(0).Item("codigopedido") = ""

        Dim cm As SqlCommand = New SqlCommand With {.Connection = cn}
        cm.CommandText = "select top 1 codigopedido from pedcompra order by ordem_codigo desc"

        Dim tbTrans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            tbTrans = cn.BeginTransaction
            cm.Transaction = tbTrans
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False
            Return tbRetorno
        End Try

        Try
            Dim dr As SqlDataReader
            ' The read runs inside a transaction because a command on a connection with a pending
            ' transaction must be enlisted in it.
            dr = cm.ExecuteReader
            Dim ws_codigopedido As String = ""
            If dr.Read Then
                ' GetString throws when the stored value is NULL or not a string; that exception
                ' leads to the rollback path with vf False.
                ws_codigopedido = dr.GetString(0)
            End If
            ' The reader must be closed before Commit, because the connection cannot complete the
            ' transaction while a reader is still open. If no order exists, codigopedido stays ""
            ' but vf still becomes True.
            dr.Close()

            tbTrans.Commit()
            fechar_cn(cn)
            tbRetorno.Rows(0).Item("mensagem") = ""
            tbRetorno.Rows(0).Item("vf") = True
            tbRetorno.Rows(0).Item("codigopedido") = ws_codigopedido
        Catch ex As Exception
            Try
                tbTrans.Rollback()
                fechar_cn(cn)
                tbRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbRetorno.Rows(0).Item("vf") = False
                tbRetorno.Rows(0).Item("codigopedido") = ""
            Catch ex1 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
                tbRetorno.Rows(0).Item("codigopedido") = ""
            End Try
        End Try
        Return tbRetorno

    End Function

    ''' <summary>
    ''' Reverses a receipt recorded in sp_cabec/sp_itens. It marks the header with cod_status 2,
    ''' removes each item's quantity from the store's stock, and logs one negative estoquecc
    ''' movement per item, all in one transaction.
    ''' </summary>
    Function estorno_recebimento_sem_pedido(ByVal wn_registro As Integer, ByVal wn_codigocabec As Integer, ByVal wn_codloja As Integer) As DataTable
        Dim cn As New SqlConnection With {.ConnectionString = string_conexao(wn_registro)}
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False

        Dim tbItens As New DataTable("itens")
        Dim i As Integer
        Dim wn_codigoestoque As Integer = 0
        Dim wb_novo As Boolean = True
        Dim da As SqlDataAdapter

        Dim cmItens As SqlCommand = New SqlCommand With {.Connection = cn}
        ' Inner joins to produto and modelo_cor supply cod_modelo for stock and movement rows.
        ' Items whose product has no matching modelo_cor are not returned and so are not reversed.
        cmItens.CommandText = "select modelo_cor.cod_modelo as cod_modelo,sp_itens.cod_produto,sp_itens.qtd from sp_itens inner join produto on sp_itens.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where sp_itens.cod_cabec=@pcod_cabec order by sp_itens.codigo"
        cmItens.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmItens.Parameters("pcod_cabec").Value = wn_codigocabec

        Dim cmStatus As SqlCommand = New SqlCommand With {.Connection = cn}
        ' This update does not check how many rows it changed. An unknown wn_codigocabec changes
        ' nothing, loads no items, and still commits with vf True.
        cmStatus.CommandText = "update sp_cabec set cod_status=2  where codigo=@pcodigo"
        cmStatus.Parameters.Add("pcodigo", SqlDbType.Int)
        cmStatus.Parameters("pcodigo").Value = wn_codigocabec

        Dim cmEstoque As SqlCommand = New SqlCommand With {.Connection = cn}
        cmEstoque.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
        cmEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)

        Dim dr As SqlDataReader

        Dim cmInsEstoque As SqlCommand = New SqlCommand With {.Connection = cn}
        cmInsEstoque.CommandText = "insert into estoque (cod_loja,cod_produto,qtde,cod_modelo) values (@pcod_loja,@pcod_produto,@pqtde,@pcod_modelo)"
        cmInsEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmInsEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmInsEstoque.Parameters.Add("pqtde", SqlDbType.Int)
        cmInsEstoque.Parameters.Add("pcod_modelo", SqlDbType.Int)

        Dim cmUpdEstoque As SqlCommand = New SqlCommand With {.Connection = cn}
        ' Subtracts rather than sets, so other stock changes to the same row are kept. For
        ' example, qtde 10 with received 3 becomes 7.
        cmUpdEstoque.CommandText = "update estoque set qtde=qtde-@precebido where codigo=@pcodigo"
        cmUpdEstoque.Parameters.Add("precebido", SqlDbType.Int)
        cmUpdEstoque.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmEstoquecc As SqlCommand = New SqlCommand With {.Connection = cn}
        cmEstoquecc.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values (@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        cmEstoquecc.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmEstoquecc.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmEstoquecc.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmEstoquecc.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmEstoquecc.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmEstoquecc.Parameters.Add("pqtde", SqlDbType.Int)
        cmEstoquecc.Parameters.Add("pcod_relacao", SqlDbType.Int)

        Dim tbt As SqlTransaction
        Try
            abrir_cnSQL(cn)
            tbt = cn.BeginTransaction
            cmItens.Transaction = tbt
            cmStatus.Transaction = tbt
            cmEstoque.Transaction = tbt
            cmInsEstoque.Transaction = tbt
            cmUpdEstoque.Transaction = tbt
            cmEstoquecc.Transaction = tbt
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False
            Return tbRetorno
        End Try

        Try
            da = New SqlDataAdapter(cmItens)
            da.Fill(tbItens)
            ' The status changes before any stock row is touched; a failure on any later item
            ' rolls this update back as well.
            cmStatus.ExecuteNonQuery()
            For i = 0 To tbItens.Rows.Count - 1
                With tbItens.Rows(i)
                    ' Flags are reset per item so one product's stock row is never reused for the
                    ' next product.
                    wb_novo = True
                    wn_codigoestoque = 0
                    cmEstoque.Parameters("pcod_loja").Value = wn_codloja
                    cmEstoque.Parameters("pcod_produto").Value = .Item("cod_produto")
                    ' Looks up the stock row for this store and product. The reader must be closed
                    ' before the insert or update runs on the same connection.
                    dr = cmEstoque.ExecuteReader
                    If dr.Read Then
                        wb_novo = False
                        wn_codigoestoque = dr.GetInt32(0)
                    End If
                    dr.Close()
                    ' When the store has no stock row for the product, a new row is created
                    ' holding the negative quantity. For example, reversing 3 units gives qtde -3.
                    If wb_novo Then
                        cmInsEstoque.Parameters("pcod_loja").Value = wn_codloja
                        cmInsEstoque.Parameters("pcod_produto").Value = .Item("cod_produto")
                        cmInsEstoque.Parameters("pqtde").Value = .Item("qtd") * -1
                        cmInsEstoque.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                        cmInsEstoque.ExecuteNonQuery()
                    Else
                        cmUpdEstoque.Parameters("precebido").Value = .Item("qtd")
                        cmUpdEstoque.Parameters("pcodigo").Value = wn_codigoestoque
                        cmUpdEstoque.ExecuteNonQuery()
                    End If
                    ' Today carries no time part, so every movement from one reversal shares the
                    ' same date.
                    cmEstoquecc.Parameters("pdtmovimento").Value = Today
                    cmEstoquecc.Parameters("pcod_loja").Value = wn_codloja
                    cmEstoquecc.Parameters("pcod_produto").Value = .Item("cod_produto")
                    cmEstoquecc.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                    ' The movement row records cod_tipo 21 and links back to the header through
                    ' cod_relacao. Its quantity is negative whichever branch updated the stock.
                    cmEstoquecc.Parameters("pcod_tipo").Value = 21
                    cmEstoquecc.Parameters("pqtde").Value = .Item("qtd") * -1
                    cmEstoquecc.Parameters("pcod_relacao").Value = wn_codigocabec
                    cmEstoquecc.ExecuteNonQuery()
                End With
            Next

            tbt.Commit()
            fechar_cn(cn)
            tbRetorno.Rows(0).Item("mensagem") = ""
            tbRetorno.Rows(0).Item("vf") = True

        Catch ex As Exception
            Try
                tbt.Rollback()
                fechar_cn(cn)
                tbRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbRetorno.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
            End Try
        End Try
        Return tbRetorno

    End Function

    ''' <summary>
    ''' Gathers, for one model, the data to compare stock and sales: active stores, the model's
    ''' colours, sizes, stock per product and store, the product list, and quantities sold between
    ''' two dates.
    ''' </summary>
    Function frmCompraGradeLivre_Estoque(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As DataSet
        Dim cn As New SqlConnection With {.ConnectionString = string_conexao(wn_registro)}
        Dim ds As New DataSet
        criar_tabela("estoque_por_modelocor_loja", ds)
        criar_tabela("tamanhos_disponiveis", ds)
        criar_tabela("modelo_cor", ds)
        criar_tabela("loja", ds)
        criar_tabela("grade_loja_cor", ds)
        criar_tabela("lista_produtos", ds)
        criar_tabela("vendas_por_modelocor_loja", ds)

        Dim da As SqlDataAdapter

        Try
            Dim cmTamanhos As SqlCommand = New SqlCommand With {.Connection = cn}
            cmTamanhos.CommandText = "select tamanho.codigo,tamanho.descricao from produto inner join tamanho on produto.cod_tamanho=tamanho.codigo where produto.cod_modelocor=@pcod_modelocor order by tamanho.ordem"
            cmTamanhos.Parameters.Add("pcod_modelocor", SqlDbType.Int)

            Dim cmLoja As SqlCommand = New SqlCommand With {.Connection = cn}
            ' Stores are filtered on loja.ativo here, unlike the order loader, which uses
            ' ativoretaguarda.
            cmLoja.CommandText = "select loja.fantasia,loja.codigo from loja where loja.ativo=1 order by loja.fantasia"

            Dim cmModeloCor As SqlCommand = New SqlCommand With {.Connection = cn}
            cmModeloCor.CommandText = "select modelo_cor.cor_aux,modelo_cor.codigo as cod_modelocor,cod_cor from modelo_cor where cod_modelo=@pcod_modelo order by modelo_cor.cor_aux"
            cmModeloCor.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cmModeloCor.Parameters("pcod_modelo").Value = wn_codigomodelo

            Dim cmEstoque As SqlCommand = New SqlCommand With {.Connection = cn}
            ' Stock is selected by the cod_modelo stored on estoque itself, not through
            ' modelo_cor. It is ordered by size order so rows come out in size sequence.
            cmEstoque.CommandText = "select estoque.qtde,tamanho.codigo,cod_loja,cod_modelocor,produto.codigo as cod_produto from estoque inner join produto on estoque.cod_produto=produto.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo where estoque.cod_modelo=@pcod_modelo order by tamanho.ordem"
            cmEstoque.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cmEstoque.Parameters("pcod_modelo").Value = wn_codigomodelo

            Dim cmProdutos As SqlCommand = New SqlCommand With {.Connection = cn}
            cmProdutos.CommandText = "select produto.codigo,produto.cod_modelocor,produto.cod_tamanho from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where cod_modelo = @pcod_modelo"
            cmProdutos.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cmProdutos.Parameters("pcod_modelo").Value = wn_codigomodelo

            Dim cmVendas As SqlCommand = New SqlCommand With {.Connection = cn}
            ' Sales are summed per size, store, colour and product, counting headers whose dtvenda
            ' lies between the two bounds with both ends included. Combinations with no sales
            ' produce no row rather than a zero.
            cmVendas.CommandText = "select sum(venda_item.qtde) as qtde,tamanho.codigo,cod_loja,cod_modelocor,produto.codigo as cod_produto from  venda_item  inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo  inner join produto on venda_item.cod_produto=produto.codigo  inner join tamanho on produto.cod_tamanho=tamanho.codigo  inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo  where  modelo_cor.cod_modelo=@pcod_modelo and  venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal group by tamanho.codigo,cod_loja,cod_modelocor,produto.codigo"
            cmVendas.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cmVendas.Parameters.Add("pinicio", SqlDbType.Date)
            cmVendas.Parameters.Add("pfinal", SqlDbType.Date)
            cmVendas.Parameters("pcod_modelo").Value = wn_codigomodelo
            cmVendas.Parameters("pinicio").Value = wd_inicio
            cmVendas.Parameters("pfinal").Value = wd_final

            da = New SqlDataAdapter(cmLoja)
            da.Fill(ds.Tables("loja"))

            da = New SqlDataAdapter(cmModeloCor)
            da.Fill(ds.Tables("modelo_cor"))

            ' Sizes come only from the first colour row, the lowest cor_aux, so sizes that exist
            ' only on other colours are not listed. With no colours, code 0 is queried and the
            ' sizes table normally comes back empty.
            If ds.Tables("modelo_cor").Rows.Count <> 0 Then
                cmTamanhos.Parameters("pcod_modelocor").Value = ds.Tables("modelo_cor").Rows(0).Item("cod_modelocor")
            Else
                cmTamanhos.Parameters("pcod_modelocor").Value = 0
            End If

            ' This fill must come after the modelo_cor fill, because its parameter is taken from
            ' that table.
            da = New SqlDataAdapter(cmTamanhos)
            da.Fill(ds.Tables("tamanhos_disponiveis"))

            da = New SqlDataAdapter(cmEstoque)
            da.Fill(ds.Tables("estoque_por_modelocor_loja"))

            da = New SqlDataAdapter(cmProdutos)
            da.Fill(ds.Tables("lista_produtos"))

            da = New SqlDataAdapter(cmVendas)
            da.Fill(ds.Tables("vendas_por_modelocor_loja"))

        Catch ex As Exception
            ' As in the order loader, any failure removes all tables, including those already
            ' filled, and an empty DataSet is returned.
            ds.Tables.Clear()
        End Try
        Return ds
    End Function

End Module
