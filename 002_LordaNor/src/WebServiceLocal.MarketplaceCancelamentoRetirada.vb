' Cancels marketplace fulfillment orders and maintains "retiradafull" records with their item
' lists, all through one-off SQL Server connections built from string_conexao(wn_registro). The
' write routines share one pattern: open the connection and bind every command to a single
' transaction; run the statements; commit, or roll back on any exception. Each writer reports
' through a one-row dsRetornoWeb.retornoDataTable whose "vf" column is True only after a
' successful commit, with "mensagem" carrying the error text. Cancellation moves each eligible
' order to status 20 and logs the change. It deletes the sale the order points to, puts the item
' quantities back into estoquefull and records each return in estoqueccfull.
Imports System.Data.SqlClient
Partial Module WebServiceLocal

    ''' <summary>
    ''' Every qualifying order in tbPedidos is cancelled inside one transaction, so one failing
    ''' order rolls back all the others too. An order qualifies only if it exists, has cod_status 19
    ''' and has a non-null cod_contafull. Orders that do not qualify are skipped without any
    ''' message. With an empty tbPedidos the loop does nothing, the empty transaction commits and vf
    ''' comes back True.
    ''' </summary>
    Function frmMP_VendaFulFillmentCancelamento(ByVal wn_registro As Integer, ByVal wn_usuario As Integer, ByVal tbPedidos As DataTable) As DataTable
        Dim cn As New SqlConnection
        Dim tb As dsRetornoWeb.retornoDataTable
        Dim cm_pedido_select As SqlClient.SqlCommand
        Dim cm_pedidoitem_select As SqlClient.SqlCommand
        Dim cm_pedido_update_status_cancelado As SqlClient.SqlCommand
        Dim cm_financeiro_del As SqlClient.SqlCommand
        Dim cm_itemvenda_del As SqlClient.SqlCommand
        Dim cm_vendacabec_del As SqlClient.SqlCommand
        Dim cm_estoquefull_select_pedido_produto As SqlClient.SqlCommand
        Dim cm_estoquefull_insert As SqlClient.SqlCommand
        Dim cm_estoquefull_update As SqlClient.SqlCommand
        Dim cm_estoqueccfull_insert As SqlClient.SqlCommand
        Dim cm_historico_insert As SqlClient.SqlCommand

        cn.ConnectionString = string_conexao(wn_registro)
        tb = New dsRetornoWeb.retornoDataTable
        ' The result row is created up front with vf False, so every early return reports failure
        ' unless the success path overwrites it.
        tb.Rows.Add()
        tb.Rows(0).Item("mensagem") = ""
        tb.Rows(0).Item("vf") = False

        cm_pedido_select = New SqlClient.SqlCommand
        cm_pedido_select.Connection = cn
        cm_pedido_select.CommandText = "select * from mp_pedido where codigo=@pcodigo"
        cm_pedido_select.Parameters.Add("pcodigo", SqlDbType.Int)

        cm_pedidoitem_select = New SqlClient.SqlCommand
        cm_pedidoitem_select.Connection = cn
        cm_pedidoitem_select.CommandText = "select * from mp_pedidoitem where cod_pedido=@pcod_pedido"
        cm_pedidoitem_select.Parameters.Add("pcod_pedido", SqlDbType.Int)

        cm_pedido_update_status_cancelado = New SqlClient.SqlCommand
        cm_pedido_update_status_cancelado.Connection = cn
        ' Clearing cod_venda removes the order's link to the sale that is deleted further down.
        ' The deletes still work because tb_pedido was filled before this update and keeps the old
        ' cod_venda value.
        cm_pedido_update_status_cancelado.CommandText = "update mp_pedido set cod_status=20,cod_venda=null where codigo=@pcodigo"
        cm_pedido_update_status_cancelado.Parameters.Add("pcodigo", SqlDbType.Int)

        cm_financeiro_del = New SqlClient.SqlCommand
        cm_financeiro_del.Connection = cn
        cm_financeiro_del.CommandText = "delete from venda_financeiro where cod_chavevenda=@pcod_chavevenda"
        cm_financeiro_del.Parameters.Add("pcod_chavevenda", SqlDbType.Int)

        cm_itemvenda_del = New SqlClient.SqlCommand
        cm_itemvenda_del.Connection = cn
        cm_itemvenda_del.CommandText = "delete from venda_item where cod_venda=@pcod_venda"
        cm_itemvenda_del.Parameters.Add("pcod_venda", SqlDbType.Int)

        cm_vendacabec_del = New SqlClient.SqlCommand
        cm_vendacabec_del.Connection = cn
        cm_vendacabec_del.CommandText = "delete from venda_cabec where codigo=@pcodigo"
        cm_vendacabec_del.Parameters.Add("pcodigo", SqlDbType.Int)

        cm_estoquefull_select_pedido_produto = New SqlClient.SqlCommand
        cm_estoquefull_select_pedido_produto.Connection = cn
        ' Stock is keyed only by account and product; cod_modelo is written on insert but never
        ' used to find the row.
        cm_estoquefull_select_pedido_produto.CommandText = "select codigo from estoquefull where cod_contafull=@pcod_contafull and cod_produto=@pcod_produto"
        cm_estoquefull_select_pedido_produto.Parameters.Add("pcod_contafull", SqlDbType.Int)
        cm_estoquefull_select_pedido_produto.Parameters.Add("pcod_produto", SqlDbType.Int)
        ' The reader is closed before the next command runs, because an open reader on this
        ' connection would block the insert or update that follows.
        Dim dr_estoquefull As SqlClient.SqlDataReader

        cm_estoquefull_insert = New SqlClient.SqlCommand
        cm_estoquefull_insert.Connection = cn
        cm_estoquefull_insert.CommandText = "insert into estoquefull (cod_contafull,cod_produto,cod_modelo,qtde) values (@pcod_contafull,@pcod_produto,@pcod_modelo,@pqtde)"
        cm_estoquefull_insert.Parameters.Add("pcod_contafull", SqlDbType.Int)
        cm_estoquefull_insert.Parameters.Add("pcod_produto", SqlDbType.Int)
        cm_estoquefull_insert.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cm_estoquefull_insert.Parameters.Add("pqtde", SqlDbType.Int)

        cm_estoquefull_update = New SqlClient.SqlCommand
        cm_estoquefull_update.Connection = cn
        ' The update adds to the stored quantity instead of replacing it. For example, a stored
        ' qtde of 3 plus an item qtd of 2 leaves 5.
        cm_estoquefull_update.CommandText = "update estoquefull set qtde=qtde+@pqtde where codigo=@pcodigo"
        cm_estoquefull_update.Parameters.Add("pqtde", SqlDbType.Int)
        cm_estoquefull_update.Parameters.Add("pcodigo", SqlDbType.Int)

        cm_estoqueccfull_insert = New SqlClient.SqlCommand
        cm_estoqueccfull_insert.Connection = cn
        ' A ledger row is written for every returned item, whether the stock row was inserted or
        ' updated.
        cm_estoqueccfull_insert.CommandText = "insert into estoqueccfull (dtmovimento,cod_contafull,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values (@pdtmovimento,@pcod_contafull,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        cm_estoqueccfull_insert.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cm_estoqueccfull_insert.Parameters.Add("pcod_contafull", SqlDbType.Int)
        cm_estoqueccfull_insert.Parameters.Add("pcod_produto", SqlDbType.Int)
        cm_estoqueccfull_insert.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cm_estoqueccfull_insert.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cm_estoqueccfull_insert.Parameters.Add("pqtde", SqlDbType.Int)
        cm_estoqueccfull_insert.Parameters.Add("pcod_relacao", SqlDbType.Int)

        cm_historico_insert = New SqlClient.SqlCommand
        cm_historico_insert.Connection = cn

        cm_historico_insert.CommandText = "insert into mp_statuspedidohistorico (cod_pedido,cod_usuario,cod_statusde,cod_statuspara,dtmovimento,obs) values (@pcod_pedido,@pcod_usuario,@pcod_statusde,@pcod_statuspara,@pdtmovimento,@pobs)"
        cm_historico_insert.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cm_historico_insert.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm_historico_insert.Parameters.Add("pcod_statusde", SqlDbType.Int)
        cm_historico_insert.Parameters.Add("pcod_statuspara", SqlDbType.Int)
        cm_historico_insert.Parameters.Add("pdtmovimento", SqlDbType.Date)
        cm_historico_insert.Parameters.Add("pobs", SqlDbType.VarChar)
        ' Only pcod_pedido changes from order to order, so the user, the status pair 19→20,
        ' today's date and the note are set once here.
        cm_historico_insert.Parameters("pcod_usuario").Value = wn_usuario
        cm_historico_insert.Parameters("pcod_statusde").Value = 19
        cm_historico_insert.Parameters("pcod_statuspara").Value = 20
        cm_historico_insert.Parameters("pdtmovimento").Value = Today
        cm_historico_insert.Parameters("pobs").Value = "CANCELAMENTO AUTOMÁTICO FULFILLMENT"

        Dim tr As SqlClient.SqlTransaction
        Dim da_pedido As SqlClient.SqlDataAdapter
        Dim wn_pedido As Integer
        Dim wn_item As Integer
        Dim tb_pedido As New DataTable
        Dim tb_pedidoitem As New DataTable
        Dim vb_cancelar As Boolean
        Dim wn_estoque As Integer


        ' Each command must be attached to tr. SqlClient refuses to run a command without the
        ' pending transaction on a connection that has one open.
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm_pedido_select.Transaction = tr
            cm_pedidoitem_select.Transaction = tr
            cm_pedido_update_status_cancelado.Transaction = tr
            cm_financeiro_del.Transaction = tr
            cm_itemvenda_del.Transaction = tr
            cm_vendacabec_del.Transaction = tr
            cm_estoquefull_select_pedido_produto.Transaction = tr
            cm_estoquefull_insert.Transaction = tr
            cm_estoquefull_update.Transaction = tr
            cm_estoqueccfull_insert.Transaction = tr
            cm_historico_insert.Transaction = tr
        Catch ex As System.Exception
            fechar_cn(cn)
            tb.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0).Item("vf") = False
            Return tb
        End Try

        Try
            For wn_pedido = 0 To tbPedidos.Rows.Count - 1
                vb_cancelar = False
                ' Rows are cleared because Fill appends to a table. Without this, Rows(0) would
                ' still be the first order on every pass.
                tb_pedido.Rows.Clear()
                cm_pedido_select.Parameters("pcodigo").Value = tbPedidos.Rows(wn_pedido).Item("codigo")
                da_pedido = New SqlClient.SqlDataAdapter(cm_pedido_select)
                da_pedido.Fill(tb_pedido)
                ' The three checks are nested so that Rows(0) is read only after the order is
                ' known to exist.
                If tb_pedido.Rows.Count <> 0 Then
                    If tb_pedido.Rows(0).Item("cod_status") = 19 Then
                        If Not IsDBNull(tb_pedido.Rows(0).Item("cod_contafull")) Then
                            vb_cancelar = True
                        End If
                    End If
                End If

                ' Status change and history come first. Then the linked sale is removed, and
                ' finally the stock is put back.
                If vb_cancelar = True Then
                    cm_pedido_update_status_cancelado.Parameters("pcodigo").Value = tb_pedido.Rows(0).Item("codigo")
                    cm_pedido_update_status_cancelado.ExecuteNonQuery()

                    cm_historico_insert.Parameters("pcod_pedido").Value = tb_pedido.Rows(0).Item("codigo")
                    cm_historico_insert.ExecuteNonQuery()

                    ' Deletes run only when the order had a sale. Financial rows and sale items
                    ' are removed before the sale header whose code they reference.
                    If Not IsDBNull(tb_pedido.Rows(0).Item("cod_venda")) Then
                        cm_financeiro_del.Parameters("pcod_chavevenda").Value = tb_pedido.Rows(0).Item("cod_venda")
                        cm_financeiro_del.ExecuteNonQuery()

                        cm_itemvenda_del.Parameters("pcod_venda").Value = tb_pedido.Rows(0).Item("cod_venda")
                        cm_itemvenda_del.ExecuteNonQuery()

                        cm_vendacabec_del.Parameters("pcodigo").Value = tb_pedido.Rows(0).Item("cod_venda")
                        cm_vendacabec_del.ExecuteNonQuery()
                    End If

                    ' Items are reloaded per order into a cleared table, for the same append
                    ' reason as tb_pedido.
                    tb_pedidoitem.Rows.Clear()
                    cm_pedidoitem_select.Parameters("pcod_pedido").Value = tb_pedido.Rows(0).Item("codigo")
                    da_pedido = New SqlClient.SqlDataAdapter(cm_pedidoitem_select)
                    da_pedido.Fill(tb_pedidoitem)
                    For wn_item = 0 To tb_pedidoitem.Rows.Count - 1
                        With tb_pedidoitem.Rows(wn_item)
                            ' The reset is what routes a product with no stock row to the insert.
                            ' Without it, a product following one with stock row 15 would wrongly
                            ' update row 15. It also assumes no estoquefull row has codigo 0.
                            wn_estoque = 0
                            cm_estoquefull_select_pedido_produto.Parameters("pcod_contafull").Value = tb_pedido.Rows(0).Item("cod_contafull")
                            cm_estoquefull_select_pedido_produto.Parameters("pcod_produto").Value = .Item("cod_produto")
                            dr_estoquefull = cm_estoquefull_select_pedido_produto.ExecuteReader
                            ' Only the first matching stock row is used if more than one exists
                            ' for the account and product.
                            If dr_estoquefull.Read = True Then
                                wn_estoque = dr_estoquefull.GetInt32(0)
                            End If
                            dr_estoquefull.Close()
                            ' wn_estoque still 0 means no stock row was found, so a new row is
                            ' created holding just the returned quantity.
                            If wn_estoque = 0 Then
                                cm_estoquefull_insert.Parameters("pcod_contafull").Value = tb_pedido.Rows(0).Item("cod_contafull")
                                cm_estoquefull_insert.Parameters("pcod_produto").Value = .Item("cod_produto")
                                cm_estoquefull_insert.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                                cm_estoquefull_insert.Parameters("pqtde").Value = .Item("qtd")
                                cm_estoquefull_insert.ExecuteNonQuery()
                            Else
                                cm_estoquefull_update.Parameters("pqtde").Value = .Item("qtd")
                                cm_estoquefull_update.Parameters("pcodigo").Value = wn_estoque
                                cm_estoquefull_update.ExecuteNonQuery()
                            End If

                            cm_estoqueccfull_insert.Parameters("pdtmovimento").Value = Today
                            cm_estoqueccfull_insert.Parameters("pcod_contafull").Value = tb_pedido.Rows(0).Item("cod_contafull")
                            cm_estoqueccfull_insert.Parameters("pcod_produto").Value = .Item("cod_produto")
                            cm_estoqueccfull_insert.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                            ' Each ledger row carries movement type 6, the returned quantity and
                            ' the order code in cod_relacao, which ties the movement to its order.
                            cm_estoqueccfull_insert.Parameters("pcod_tipo").Value = 6
                            cm_estoqueccfull_insert.Parameters("pqtde").Value = .Item("qtd")
                            cm_estoqueccfull_insert.Parameters("pcod_relacao").Value = tb_pedido.Rows(0).Item("codigo")
                            cm_estoqueccfull_insert.ExecuteNonQuery()
                        End With
                    Next
                End If
            Next

            ' Success is written before Commit. If Commit throws, the catch below overwrites these
            ' values with a failure.
            tb.Rows(0).Item("mensagem") = ""
            tb.Rows(0).Item("vf") = True

            tr.Commit()
            fechar_cn(cn)
        Catch ex As System.Exception
            ' The rollback sits in its own Try. If it also fails, for example because the
            ' connection dropped, the caller gets a generic communication message instead of the
            ' original error.
            Try
                tr.Rollback()
                fechar_cn(cn)

                tb.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0).Item("vf") = False
                ' The failure path also resets codigo and codigo2; the success path never sets
                ' them.
                tb.Rows(0).Item("codigo") = 0
                tb.Rows(0).Item("codigo2") = 0
            Catch ex2 As System.Exception
                fechar_cn(cn)
                tb.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0).Item("vf") = False
                tb.Rows(0).Item("codigo") = 0
                tb.Rows(0).Item("codigo2") = 0
            End Try
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Lists every retiradafull header that has at least one item whose product belongs to the
    ''' model wn_codigo, going through produto.cod_modelocor to modelo_cor.cod_modelo. Results are
    ''' ordered by codigo. The extra qtd_transferida column starts at 0 in every row and is never
    ''' filled here. The adapter opens and closes the connection itself, so no explicit open is
    ''' needed. On any error the columns are cleared, so the caller receives a table with no
    ''' columns.
    ''' </summary>
    Public Function dsRetiradafull_transferencia_modelo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb As New DataTable("retorno")

        Dim da_tabela As SqlClient.SqlDataAdapter

        Dim cm_select As New SqlClient.SqlCommand
        cm_select.Connection = cn
        cm_select.CommandText = "select *,cast(0 as int) as qtd_transferida from retiradafull WHERE codigo in (select cod_retirada from retiradafull_item where cod_produto in (select produto.codigo from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where modelo_cor.cod_modelo=@pcod_modelo)) ORDER BY codigo"
        cm_select.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cm_select.Parameters("pcod_modelo").Value = wn_codigo
        Try
            da_tabela = New SqlClient.SqlDataAdapter(cm_select)
            da_tabela.Fill(tb)
        Catch ex As System.Exception
            tb.Columns.Clear()
        End Try
        Return tb
    End Function
    ''' <summary>
    ''' Deletes the retiradafull header wn_codigotransferencia together with its items, in one
    ''' transaction. vf is True after a commit even when no rows matched, because the affected-row
    ''' counts are ignored.
    ''' </summary>
    Function frmMP_Excluir_RetiradaFull(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer) As DataTable
        Dim cn As New SqlConnection
        Dim tb As dsRetornoWeb.retornoDataTable

        cn.ConnectionString = string_conexao(wn_registro)
        tb = New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0).Item("mensagem") = ""
        tb.Rows(0).Item("vf") = False


        Dim cm_deli As New SqlClient.SqlCommand
        cm_deli.Connection = cn
        cm_deli.CommandText = "delete from retiradafull_item  where cod_retirada=@pcod_retirada"
        cm_deli.Parameters.Add("pcod_retirada", SqlDbType.Int)
        cm_deli.Parameters("pcod_retirada").Value = wn_codigotransferencia

        Dim cm_del As New SqlClient.SqlCommand
        cm_del.Connection = cn
        cm_del.CommandText = "delete from retiradafull where codigo=@pcodigo"
        cm_del.Parameters.Add("pcodigo", SqlDbType.Int)
        cm_del.Parameters("pcodigo").Value = wn_codigotransferencia

        Dim vtr As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)
            vtr = cn.BeginTransaction
            ' Both deletes are bound to vtr so they commit or roll back together.
            cm_del.Transaction = vtr
            cm_deli.Transaction = vtr
        Catch ex As System.Exception
            fechar_cn(cn)
            tb.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0).Item("vf") = False
            Return tb
        End Try

        Try
            ' Items go first, before the header row that they reference through cod_retirada.
            cm_deli.ExecuteNonQuery()
            cm_del.ExecuteNonQuery()

            vtr.Commit()
            fechar_cn(cn)

            tb.Rows(0).Item("mensagem") = ""
            tb.Rows(0).Item("vf") = True
        Catch ex As System.Exception
            Try
                vtr.Rollback()
                fechar_cn(cn)

                tb.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0).Item("vf") = False
            Catch ex2 As System.Exception
                fechar_cn(cn)
                tb.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0).Item("vf") = False
            End Try
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Replaces the whole item list of a retirada with tbItens, recomputes the header's qtde_total
    ''' from the stored items and returns that total in the result's codigo column. Rows of tbItens
    ''' are inserted as given, so a product listed twice becomes two rows and both count toward the
    ''' total. For example, items with qtde 2 and 5 give a qtde_total and codigo of 7; an empty
    ''' tbItens leaves no items and a total of 0.
    ''' </summary>
    Function frmMP_Incluir_Itens_RetiradaFull(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer, ByVal tbItens As DataTable) As DataTable
        Dim cn As New SqlConnection
        Dim tb As dsRetornoWeb.retornoDataTable
        Dim wn_qtde_total As Integer = 0
        Dim wn_item As Integer

        cn.ConnectionString = string_conexao(wn_registro)
        tb = New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0).Item("mensagem") = ""
        tb.Rows(0).Item("vf") = False
        ' codigo defaults to 0 and is set to the new total only after a successful commit.
        tb.Rows(0).Item("codigo") = 0


        Dim cm_deli As New SqlClient.SqlCommand
        cm_deli.Connection = cn
        cm_deli.CommandText = "delete from retiradafull_item  where cod_retirada=@pcod_retirada"
        cm_deli.Parameters.Add("pcod_retirada", SqlDbType.Int)
        cm_deli.Parameters("pcod_retirada").Value = wn_codigotransferencia

        Dim cm_insert As New SqlClient.SqlCommand
        cm_insert.Connection = cn
        cm_insert.CommandText = "insert into retiradafull_item (cod_retirada,cod_produto,qtde) values (@pcod_retirada,@pcod_produto,@pqtde)"
        cm_insert.Parameters.Add("pcod_retirada", SqlDbType.Int)
        cm_insert.Parameters.Add("pcod_produto", SqlDbType.Int)
        cm_insert.Parameters.Add("pqtde", SqlDbType.Int)

        Dim cm_qtde_total As New SqlClient.SqlCommand
        cm_qtde_total.Connection = cn
        ' isnull turns the empty-sum NULL into 0, so CInt below does not fail when the retirada
        ' ends up with no items.
        cm_qtde_total.CommandText = "select isnull(sum(qtde),0) as qtde_total from retiradafull_item  where cod_retirada=@pcod_retirada"
        cm_qtde_total.Parameters.Add("pcod_retirada", SqlDbType.Int)
        cm_qtde_total.Parameters("pcod_retirada").Value = wn_codigotransferencia

        Dim cm_update As New SqlClient.SqlCommand
        cm_update.Connection = cn
        cm_update.CommandText = "update retiradafull set qtde_total=@pqtde_total where codigo=@pcodigo"
        cm_update.Parameters.Add("pqtde_total", SqlDbType.Int)
        cm_update.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim vtr As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)
            vtr = cn.BeginTransaction
            cm_deli.Transaction = vtr
            cm_insert.Transaction = vtr
            cm_qtde_total.Transaction = vtr
            cm_update.Transaction = vtr
        Catch ex As System.Exception
            fechar_cn(cn)
            tb.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0).Item("vf") = False
            Return tb
        End Try

        Try
            ' Existing items are deleted first, so the call replaces the list rather than adding
            ' to it. Running it twice with the same tbItens gives the same result.
            cm_deli.ExecuteNonQuery()

            For wn_item = 0 To tbItens.Rows.Count - 1
                With tbItens.Rows(wn_item)
                    cm_insert.Parameters("pcod_retirada").Value = wn_codigotransferencia
                    cm_insert.Parameters("pcod_produto").Value = .Item("cod_produto")
                    cm_insert.Parameters("pqtde").Value = .Item("qtde")
                    cm_insert.ExecuteNonQuery()
                End With
            Next

            ' The sum runs inside the same transaction, so it includes the rows inserted just
            ' above. It reads the stored qtde values instead of adding up tbItens in memory.
            wn_qtde_total = CInt(cm_qtde_total.ExecuteScalar)

            cm_update.Parameters("pqtde_total").Value = wn_qtde_total
            cm_update.Parameters("pcodigo").Value = wn_codigotransferencia
            cm_update.ExecuteNonQuery()


            vtr.Commit()
            fechar_cn(cn)

            tb.Rows(0).Item("mensagem") = ""
            tb.Rows(0).Item("vf") = True
            tb.Rows(0).Item("codigo") = wn_qtde_total
        Catch ex As System.Exception
            Try
                ' A failed rollback falls through to the generic message, as in the other
                ' routines; the codigo column keeps its default of 0.
                vtr.Rollback()
                fechar_cn(cn)

                tb.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0).Item("vf") = False
            Catch ex2 As System.Exception
                fechar_cn(cn)
                tb.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0).Item("vf") = False
            End Try
        End Try
        Return tb
    End Function


End Module
