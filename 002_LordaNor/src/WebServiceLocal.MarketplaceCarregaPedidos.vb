' Builds DataSets of marketplace order data from SQL Server for three screens: a per-process count
' of pending orders, a filtered order list with items, and the orders ready for batch invoice
' issue. Each function picks its connection string from wn_registro, creates named empty tables,
' fills them with SqlDataAdapter and returns the DataSet. The later steps look tables up by name,
' so the names given to criar_tabela must match. On any exception the functions clear every table
' and return the DataSet with no tables instead of throwing, so callers must check for that case.
Imports System.Data.SqlClient
Imports LordaNor.Rotinas

Partial Module WebServiceLocal

    ''' <summary>
    ''' Returns tables "vendas" (sales per channel), "pendentes" (raw counts per status) and
    ''' "extra", plus "processos", which it builds itself by grouping the pending counts into up to
    ''' four named process buckets.
    ''' </summary>
    Function frmMP_AutoCarregarProcessos(wn_registro As Integer, wn_periodo As Integer) As DataSet

        ' The connection is never opened here; each SqlDataAdapter.Fill opens it and closes it
        ' again when it finds it closed.
        Dim conecta1 As New SqlConnection

        conecta1.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        Dim da As SqlDataAdapter

        criar_tabela("vendas", ds)
        criar_tabela("pendentes", ds)
        criar_tabela("processos", ds)
        criar_tabela("extra", ds)
        criar_tabela("canais", ds)

        ' "processos" is filled in code rather than by a query, so its two columns must be added
        ' before rows are created below.
        ds.Tables("processos").Columns.Add("descricao", GetType(String))
        ds.Tables("processos").Columns.Add("qtd", GetType(Integer))

        Dim dtInicio, dtFinal As Date

        ' Both bounds are today's date, so the vendas query counts only orders whose dtintegracao
        ' falls on that day.
        dtInicio = Today
        dtFinal = Today

        Select Case wn_periodo
            Case 1
            Case 2
            Case 3
        End Select

        Dim cmdVendas As New SqlCommand
        cmdVendas.Connection = conecta1
        ' Sums and counts orders per channel description over the inclusive dtintegracao range; a
        ' channel with no orders in the range has no row at all.
        cmdVendas.CommandText = "select sum(vltotal) as valortotal,sum(vlsubtotal) as valorsubtotal,count(mp_pedido.codigo) as qtdtotal,mp_canal.descricao from mp_pedido inner join mp_canal on mp_pedido.cod_canal=mp_canal.codigo where dtintegracao>=@pinicio and dtintegracao<=@pfinal group by mp_canal.descricao"
        cmdVendas.Parameters.Add("pinicio", SqlDbType.Date)
        cmdVendas.Parameters.Add("pfinal", SqlDbType.Date)
        cmdVendas.Parameters("pinicio").Value = dtInicio
        cmdVendas.Parameters("pfinal").Value = dtFinal

        Dim cmdpendentes As New SqlCommand
        cmdpendentes.Connection = conecta1
        ' Statuses 14, 16, 17, 19 and 20 are excluded here, so those orders never reach any bucket
        ' built below.
        cmdpendentes.CommandText = "select count(codigo) as qtd,cod_status from mp_pedido where (cod_status<>14 and cod_status<>16 and cod_status<>17 and cod_status<>19 and cod_status<>20) group by cod_status"

        Dim cmdExtra As New SqlCommand
        cmdExtra.Connection = conecta1
        ' An aggregate without GROUP BY always returns exactly one row, even when nothing matches,
        ' which is why Rows(0) can be read later without a row-count check.
        cmdExtra.CommandText = "select isnull(count(codigo),0) as qtd from mp_pedido where (transferenciamultipla=1 and mp_pedido.cod_status not in (0,1,2,10,11,12,13,18) and mp_pedido.codigo in (select cod_pedidomp from transferencia where cod_status=5))"

        ' All three fills and the bucket building share this Try, so a failure in any of them
        ' discards everything through the Catch.
        Try

            da = New SqlDataAdapter(cmdVendas)
            da.Fill(ds.Tables("vendas"))

            da = New SqlDataAdapter(cmdpendentes)
            da.Fill(ds.Tables("pendentes"))

            da = New SqlDataAdapter(cmdExtra)
            da.Fill(ds.Tables("extra"))

            Dim n_qtd As Integer
            Dim i As Integer
            Dim drp, drn As DataRow

            ' Each bucket pass reads every pendentes row and adds qtd for the statuses it owns; a
            ' status such as 3 or 15 belongs to no bucket and is left out of every total.
            n_qtd = 0
            For i = 0 To ds.Tables("pendentes").Rows.Count - 1
                drp = ds.Tables("pendentes").Rows(i)
                ' Example: pendentes rows (status 0, qtd 3) and (status 12, qtd 2) with extra qtd
                ' 1 give AGUARDANDO RETAGUARDA = 3 + 2 + 1 = 6.
                If drp("cod_status") = 0 Or drp("cod_status") = 1 Or drp("cod_status") = 2 Or drp("cod_status") = 10 Or drp("cod_status") = 11 Or drp("cod_status") = 12 Or drp("cod_status") = 13 Or drp("cod_status") = 18 Then
                    n_qtd += drp("qtd")
                End If
                drp = Nothing
            Next

            ' Orders with transferenciamultipla=1 whose transfer has status 5, and whose own status
            ' was not already counted above, are added to AGUARDANDO RETAGUARDA. This matches the
            ' group 1 filter in
            ' frmMP_CarregaPedidosOpcoes.
            n_qtd += ds.Tables("extra").Rows(0)("qtd")

            ' A bucket row is added only when its total is nonzero, so "processos" holds between
            ' zero and four rows, always in this fixed order.
            If n_qtd <> 0 Then
                ds.Tables("processos").Rows.Add()
                drn = ds.Tables("processos").Rows(ds.Tables("processos").Rows.Count - 1)
                drn("descricao") = "AGUARDANDO RETAGUARDA"
                drn("qtd") = n_qtd
                drn = Nothing
            End If

            ' Statuses 4, 5 and 7 form AGUARDANDO LOJA; with a pendentes row (status 4, qtd 5)
            ' this bucket gets 5.
            n_qtd = 0
            For i = 0 To ds.Tables("pendentes").Rows.Count - 1
                drp = ds.Tables("pendentes").Rows(i)
                If drp("cod_status") = 4 Or drp("cod_status") = 5 Or drp("cod_status") = 7 Then
                    n_qtd += drp("qtd")
                End If
                drp = Nothing
            Next

            If n_qtd <> 0 Then
                ds.Tables("processos").Rows.Add()
                drn = ds.Tables("processos").Rows(ds.Tables("processos").Rows.Count - 1)
                drn("descricao") = "AGUARDANDO LOJA"
                drn("qtd") = n_qtd
                drn = Nothing
            End If

            ' Only status 8 counts as in transit.
            n_qtd = 0
            For i = 0 To ds.Tables("pendentes").Rows.Count - 1
                drp = ds.Tables("pendentes").Rows(i)
                If drp("cod_status") = 8 Then
                    n_qtd += drp("qtd")
                End If
                drp = Nothing
            Next

            If n_qtd <> 0 Then
                ds.Tables("processos").Rows.Add()
                drn = ds.Tables("processos").Rows(ds.Tables("processos").Rows.Count - 1)
                drn("descricao") = "EM TRÂNSITO"
                drn("qtd") = n_qtd
                drn = Nothing
            End If


            ' Statuses 6 and 9 form the invoice-issue bucket, the same pair that
            ' frmMP_CarregaPedidosEmissaoNFELote loads.
            n_qtd = 0
            For i = 0 To ds.Tables("pendentes").Rows.Count - 1
                drp = ds.Tables("pendentes").Rows(i)
                If drp("cod_status") = 6 Or drp("cod_status") = 9 Then
                    n_qtd += drp("qtd")
                End If
                drp = Nothing
            Next

            If n_qtd <> 0 Then
                ds.Tables("processos").Rows.Add()
                drn = ds.Tables("processos").Rows(ds.Tables("processos").Rows.Count - 1)
                drn("descricao") = "EMITIR NF-e"
                drn("qtd") = n_qtd
                drn = Nothing
            End If


        Catch ex As Exception
            ' Clearing the tables collection drops partial results too, so the caller sees no
            ' tables rather than half-filled ones.
            ds.Tables.Clear()
        End Try

        Return ds

    End Function


    ''' <summary>
    ''' Loads the orders, their items, the item quantity per order and the store list, all filtered
    ''' by one WHERE clause chosen from wn_tipoconsulta and, for criteria queries, wn_codgrupo.
    ''' </summary>
    Function frmMP_CarregaPedidosOpcoes(wn_registro As Integer, wn_tipoconsulta As Integer, wn_codpedido As Integer, wn_codgrupo As Integer, wd_dtInicio As Date, wd_dtfinal As Date, wn_codstatus As Integer, wn_codloja As Integer, wn_codcanal As Integer) As DataSet

        Dim conecta1 As New SqlConnection

        conecta1.ConnectionString = string_conexao(wn_registro)

        Dim ds As New DataSet
        Dim da As SqlDataAdapter

        criar_tabela("mp_pedido", ds)
        criar_tabela("mp_pedidoitem", ds)
        criar_tabela("mp_qtditens", ds)
        criar_tabela("loja", ds)

        ' strwhere is pasted into three commands, so any @parameter it mentions must be added to
        ' each of those commands in the matching Select blocks further down; SQL Server rejects a
        ' query that references an undeclared parameter, and that error ends in the Catch.
        Dim strwhere As String = ""

        ' 1 lists active orders (status up to 14, or 18), 2 a single order, 3 a purchase-date
        ' range with an optional status, 4 a process group, 5 orders by source store, and 6 orders
        ' delivered on one day.
        Select Case wn_tipoconsulta
            Case 1 'Ativos
                strwhere = "mp_pedido.cod_status<=14 or mp_pedido.cod_status=18"
            Case 2 'Por Código
                strwhere = "mp_pedido.codigo=@pcodigo "
            Case 3 'Por Compra/Status
                strwhere = "mp_pedido.dtcompra>=@pdtinicio and mp_pedido.dtcompra<=@pdtfinal "
                If wn_codstatus <> 0 Then
                    strwhere = strwhere & " and mp_pedido.cod_status=@pcod_status "
                End If
            Case 4 'Por Criterio
                ' Groups 1 to 4 mirror the buckets counted by frmMP_AutoCarregarProcessos, with
                ' the multiple-transfer subqueries widening groups 1 and 2; only groups 6 and 7
                ' need a date range.
                Select Case wn_codgrupo
                    Case 1 'Aguardando Retaguarda
                        strwhere = "((mp_pedido.cod_status=0 or mp_pedido.cod_status=1 or mp_pedido.cod_status=2 or mp_pedido.cod_status=10 or mp_pedido.cod_status=11 or mp_pedido.cod_status=12 or mp_pedido.cod_status=13 or mp_pedido.cod_status=18) or (transferenciamultipla=1 and mp_pedido.codigo in (select cod_pedidomp from transferencia where cod_status=5))) "
                    Case 2 'Aguardando Loja
                        strwhere = "((mp_pedido.cod_status=4 or mp_pedido.cod_status=5 or mp_pedido.cod_status=7) or (transferenciamultipla=1 and mp_pedido.codigo in (select cod_pedidomp from transferencia where cod_status=2))) "
                    Case 3 'Em Transito
                        strwhere = "(mp_pedido.cod_status=8) "
                    Case 4 'Emitir Nota
                        strwhere = "(mp_pedido.cod_status=6 or mp_pedido.cod_status=9) "
                    Case 5 'Entre Lojas
                        strwhere = "mp_pedido.pedidoentrelojas=1 and mp_pedido.cod_status<=14 "
                    Case 6 'Por Canal
                        strwhere = "dtintegracao>=@pdtinicio and dtintegracao<=@pdtfinal and mp_pedido.cod_canal=@pcod_canal "
                    Case 7 'Conta Full
                        strwhere = "dtintegracao>=@pdtinicio and dtintegracao<=@pdtfinal and not mp_pedido.cod_contafull is null "
                End Select
                ' The store filter is appended after whichever group clause was chosen, so each
                ' group clause ends with a space to keep the SQL valid.
                If wn_codloja <> 0 Then
                    strwhere = strwhere & "and mp_pedido.cod_lojaacao=@plojaacao "
                End If
            Case 5 'Loja Origem
                ' Without a store, it takes every order in status 4 to 15 or 18; with one, it also
                ' takes multiple-transfer orders whose status-2 transfer leaves from that store.
                If wn_codloja = 0 Then
                    strwhere = "((mp_pedido.cod_status>=4 and mp_pedido.cod_status<=15) or mp_pedido.cod_status=18) "
                Else
                    strwhere = "(((mp_pedido.cod_status>=4 and mp_pedido.cod_status<=15) or mp_pedido.cod_status=18) and mp_pedido.cod_lojaacao=@plojaacao) or (transferenciamultipla=1 and mp_pedido.codigo in (select cod_pedidomp from transferencia where cod_status=2 and cod_lojasaida=@plojaacao)) "
                End If
            Case 6 'Pedidos Entregues
                ' Delivered orders are matched by a status-history entry moving to 19 on exactly
                ' the wd_dtInicio day; wd_dtfinal is not used in this mode.
                If wn_codloja = 0 Then
                    strwhere = "mp_pedido.cod_status=19 and mp_pedido.codigo in (select cod_pedido from mp_statuspedidohistorico where cod_statuspara=19 and dtmovimento=@pdtinicio) "
                Else
                    strwhere = "mp_pedido.cod_status=19 and cod_lojaacao=@plojaacao and mp_pedido.codigo in (select cod_pedido from mp_statuspedidohistorico where cod_statuspara=19 and dtmovimento=@pdtinicio) "
                End If
        End Select

        Dim cmdPedido As New SqlCommand
        cmdPedido.Connection = conecta1
        cmdPedido.CommandTimeout = 600
        ' qtditens and cormultipla come back as constant 0 columns; the real per-order item sums
        ' are returned separately in mp_qtditens keyed by cod_pedido. The inner join drops any
        ' order whose channel row is missing, while the left join keeps orders with no sales
        ' invoice.
        cmdPedido.CommandText = "select mp_pedido.*, mp_pedido.codigo as codigo2, mp_canal.logo, nfe_cabec.nota, cast(0 as int) as qtditens, cast(0 as int) as cormultipla from  mp_pedido " &
                                " inner join mp_canal on mp_pedido.cod_canal=mp_canal.codigo " &
                                " left join nfe_cabec on mp_pedido.cod_notavenda=nfe_cabec.codigo" &
                                 " where " & strwhere &
                                 "order by mp_pedido.dtcompra"
        ' Each case adds exactly the parameters its strwhere references; modes 1 and 5 without a
        ' store add none.
        Select Case wn_tipoconsulta
            Case 2 'Por Código
                cmdPedido.Parameters.Add("pcodigo", SqlDbType.Int)
                cmdPedido.Parameters("pcodigo").Value = wn_codpedido

            Case 3 'Por Data / Status
                cmdPedido.Parameters.Add("pdtinicio", SqlDbType.Date)
                cmdPedido.Parameters.Add("pdtfinal", SqlDbType.Date)
                cmdPedido.Parameters("pdtinicio").Value = wd_dtInicio
                cmdPedido.Parameters("pdtfinal").Value = wd_dtfinal
                If wn_codstatus <> 0 Then
                    cmdPedido.Parameters.Add("pcod_status", SqlDbType.Int)
                    cmdPedido.Parameters("pcod_status").Value = wn_codstatus
                End If
            Case 4 'Por Criterio
                If wn_codgrupo = 6 Then 'Por Canal
                    cmdPedido.Parameters.Add("pdtinicio", SqlDbType.Date)
                    cmdPedido.Parameters.Add("pdtfinal", SqlDbType.Date)
                    cmdPedido.Parameters.Add("pcod_canal", SqlDbType.Int)
                    cmdPedido.Parameters("pdtinicio").Value = wd_dtInicio
                    cmdPedido.Parameters("pdtfinal").Value = wd_dtfinal
                    cmdPedido.Parameters("pcod_canal").Value = wn_codcanal
                End If
                If wn_codgrupo = 7 Then 'Conta Full
                    cmdPedido.Parameters.Add("pdtinicio", SqlDbType.Date)
                    cmdPedido.Parameters.Add("pdtfinal", SqlDbType.Date)
                    cmdPedido.Parameters("pdtinicio").Value = wd_dtInicio
                    cmdPedido.Parameters("pdtfinal").Value = wd_dtfinal
                End If

                If wn_codloja <> 0 Then
                    cmdPedido.Parameters.Add("plojaacao", SqlDbType.Int)
                    cmdPedido.Parameters("plojaacao").Value = wn_codloja
                End If
            Case 5
                If wn_codloja <> 0 Then
                    cmdPedido.Parameters.Add("plojaacao", SqlDbType.Int)
                    cmdPedido.Parameters("plojaacao").Value = wn_codloja
                End If
            Case 6 'Entregues
                cmdPedido.Parameters.Add("pdtinicio", SqlDbType.Date)
                cmdPedido.Parameters("pdtinicio").Value = wd_dtInicio
                If wn_codloja <> 0 Then
                    cmdPedido.Parameters.Add("plojaacao", SqlDbType.Int)
                    cmdPedido.Parameters("plojaacao").Value = wn_codloja
                End If
        End Select

        Dim cmdPedidoItem As New SqlCommand
        cmdPedidoItem.Connection = conecta1
        cmdPedidoItem.CommandTimeout = 600
        ' Joining mp_pedido lets the same strwhere, which names mp_pedido columns, select the
        ' items of exactly the listed orders; the inner joins to produto, modelo and marca drop
        ' items lacking any of those rows.
        cmdPedidoItem.CommandText = "select mp_pedidoitem.*, produto.codproprio, modelo.descricao as descricao_modelo, marca.descricao as descricao_marca from  mp_pedidoitem " &
                                    " inner join produto on mp_pedidoitem.cod_produto=produto.codigo" &
                                    " inner join mp_pedido on mp_pedidoitem.cod_pedido=mp_pedido.codigo" &
                                    " inner join modelo on mp_pedidoitem.cod_modelo=modelo.codigo" &
                                    " inner join marca on modelo.cod_marca=marca.codigo" &
                                    " where " & strwhere &
                                    "order by mp_pedidoitem.descricao"
        Select Case wn_tipoconsulta
            Case 2 'Por Código
                cmdPedidoItem.Parameters.Add("pcodigo", SqlDbType.Int)
                cmdPedidoItem.Parameters("pcodigo").Value = wn_codpedido

            Case 3 'Por Data / Status
                cmdPedidoItem.Parameters.Add("pdtinicio", SqlDbType.Date)
                cmdPedidoItem.Parameters.Add("pdtfinal", SqlDbType.Date)
                cmdPedidoItem.Parameters("pdtinicio").Value = wd_dtInicio
                cmdPedidoItem.Parameters("pdtfinal").Value = wd_dtfinal
                If wn_codstatus <> 0 Then
                    cmdPedidoItem.Parameters.Add("pcod_status", SqlDbType.Int)
                    cmdPedidoItem.Parameters("pcod_status").Value = wn_codstatus
                End If
            Case 4 'Por Criterio
                If wn_codgrupo = 6 Then 'Por Canal
                    cmdPedidoItem.Parameters.Add("pdtinicio", SqlDbType.Date)
                    cmdPedidoItem.Parameters.Add("pdtfinal", SqlDbType.Date)
                    cmdPedidoItem.Parameters.Add("pcod_canal", SqlDbType.Int)
                    cmdPedidoItem.Parameters("pdtinicio").Value = wd_dtInicio
                    cmdPedidoItem.Parameters("pdtfinal").Value = wd_dtfinal
                    cmdPedidoItem.Parameters("pcod_canal").Value = wn_codcanal
                End If
                If wn_codgrupo = 7 Then 'Conta Full
                    cmdPedidoItem.Parameters.Add("pdtinicio", SqlDbType.Date)
                    cmdPedidoItem.Parameters.Add("pdtfinal", SqlDbType.Date)
                    cmdPedidoItem.Parameters("pdtinicio").Value = wd_dtInicio
                    cmdPedidoItem.Parameters("pdtfinal").Value = wd_dtfinal
                End If
                If wn_codloja <> 0 Then
                    cmdPedidoItem.Parameters.Add("plojaacao", SqlDbType.Int)
                    cmdPedidoItem.Parameters("plojaacao").Value = wn_codloja
                End If
            Case 5
                If wn_codloja <> 0 Then
                    cmdPedidoItem.Parameters.Add("plojaacao", SqlDbType.Int)
                    cmdPedidoItem.Parameters("plojaacao").Value = wn_codloja
                End If
            Case 6 'Entregues
                cmdPedidoItem.Parameters.Add("pdtinicio", SqlDbType.Date)
                cmdPedidoItem.Parameters("pdtinicio").Value = wd_dtInicio
                If wn_codloja <> 0 Then
                    cmdPedidoItem.Parameters.Add("plojaacao", SqlDbType.Int)
                    cmdPedidoItem.Parameters("plojaacao").Value = wn_codloja
                End If
        End Select

        ' Sums item quantities per order under the same filter, so an order with no items has no
        ' row here.
        Dim cmdQtdItens As New SqlCommand
        cmdQtdItens.Connection = conecta1
        cmdQtdItens.CommandTimeout = 600
        cmdQtdItens.CommandText = "select mp_pedidoitem.cod_pedido, sum(mp_pedidoitem.qtd) as qtditens from  mp_pedidoitem " &
                                  " inner join mp_pedido on mp_pedidoitem.cod_pedido=mp_pedido.codigo" &
                                  " where " & strwhere &
                                 "group by mp_pedidoitem.cod_pedido"
        Select Case wn_tipoconsulta
            Case 2 'Por Código
                cmdQtdItens.Parameters.Add("pcodigo", SqlDbType.Int)
                cmdQtdItens.Parameters("pcodigo").Value = wn_codpedido

            Case 3 'Por Data / Status
                cmdQtdItens.Parameters.Add("pdtinicio", SqlDbType.Date)
                cmdQtdItens.Parameters.Add("pdtfinal", SqlDbType.Date)
                cmdQtdItens.Parameters("pdtinicio").Value = wd_dtInicio
                cmdQtdItens.Parameters("pdtfinal").Value = wd_dtfinal
                If wn_codstatus <> 0 Then
                    cmdQtdItens.Parameters.Add("pcod_status", SqlDbType.Int)
                    cmdQtdItens.Parameters("pcod_status").Value = wn_codstatus
                End If
            Case 4 'Por Criterio
                If wn_codgrupo = 6 Then 'Por Canal
                    cmdQtdItens.Parameters.Add("pdtinicio", SqlDbType.Date)
                    cmdQtdItens.Parameters.Add("pdtfinal", SqlDbType.Date)
                    cmdQtdItens.Parameters.Add("pcod_canal", SqlDbType.Int)
                    cmdQtdItens.Parameters("pdtinicio").Value = wd_dtInicio
                    cmdQtdItens.Parameters("pdtfinal").Value = wd_dtfinal
                    cmdQtdItens.Parameters("pcod_canal").Value = wn_codcanal
                End If
                If wn_codgrupo = 7 Then 'Conta Full
                    cmdQtdItens.Parameters.Add("pdtinicio", SqlDbType.Date)
                    cmdQtdItens.Parameters.Add("pdtfinal", SqlDbType.Date)
                    cmdQtdItens.Parameters("pdtinicio").Value = wd_dtInicio
                    cmdQtdItens.Parameters("pdtfinal").Value = wd_dtfinal
                End If

                If wn_codloja <> 0 Then
                    cmdQtdItens.Parameters.Add("plojaacao", SqlDbType.Int)
                    cmdQtdItens.Parameters("plojaacao").Value = wn_codloja
                End If
            Case 5
                If wn_codloja <> 0 Then
                    cmdQtdItens.Parameters.Add("plojaacao", SqlDbType.Int)
                    cmdQtdItens.Parameters("plojaacao").Value = wn_codloja
                End If
            Case 6 'Entregues
                cmdQtdItens.Parameters.Add("pdtinicio", SqlDbType.Date)
                cmdQtdItens.Parameters("pdtinicio").Value = wd_dtInicio
                If wn_codloja <> 0 Then
                    cmdQtdItens.Parameters.Add("plojaacao", SqlDbType.Int)
                    cmdQtdItens.Parameters("plojaacao").Value = wn_codloja
                End If
        End Select

        Dim cmdLojas As New SqlCommand
        cmdLojas.Connection = conecta1
        ' The store list is unfiltered and uses the default command timeout, unlike the three
        ' order queries set to 600 seconds.
        cmdLojas.CommandText = "select codigo,fantasia,LojaMovEstoque from loja"


        ' Fills run in order with one adapter per command; a failure in a later fill still
        ' discards the tables filled before it.
        Try

            da = New SqlDataAdapter(cmdPedido)
            da.Fill(ds.Tables("mp_pedido"))
            da = New SqlDataAdapter(cmdPedidoItem)
            da.Fill(ds.Tables("mp_pedidoitem"))
            da = New SqlDataAdapter(cmdQtdItens)
            da.Fill(ds.Tables("mp_qtditens"))
            da = New SqlDataAdapter(cmdLojas)
            da.Fill(ds.Tables("loja"))


        Catch ex As Exception
            ' Same failure rule as the other functions: the caller gets a DataSet without tables.
            ds.Tables.Clear()
        End Try

        Return ds

    End Function


    ''' <summary>
    ''' Loads orders in status 6 or 9 together with the lookup tables needed to decide who issues
    ''' each invoice: stores, channels, channel accounts, statuses and parameters.
    ''' </summary>
    Function frmMP_CarregaPedidosEmissaoNFELote(wn_registro As Integer) As DataSet

        Dim conecta1 As New SqlConnection

        conecta1.ConnectionString = string_conexao(wn_registro)

        Dim ds As New DataSet
        Dim da As SqlDataAdapter

        criar_tabela("mp_pedido", ds)
        criar_tabela("loja", ds)
        criar_tabela("mp_canal", ds)
        criar_tabela("mp_contacanal", ds)
        criar_tabela("mp_statuspedido", ds)
        criar_tabela("mp_parametros", ds)

        Dim cmdPedido As New SqlCommand
        cmdPedido.Connection = conecta1
        cmdPedido.CommandTimeout = 600
        ' emitir starts false and mensagem and emissorexclusivo start empty, so these columns
        ' exist in the returned table before any selection or message is stored; they come first,
        ' ahead of every mp_pedido column.
        cmdPedido.CommandText = "select cast(0 as bit) as emitir,cast('' as varchar) as mensagem,cast('' as varchar) as emissorexclusivo,* from mp_pedido" &
                                 " where " & "(mp_pedido.cod_status=6 or mp_pedido.cod_status=9) " &
                                 "order by mp_pedido.dtcompra"


        Dim cmdLojas As New SqlCommand
        cmdLojas.Connection = conecta1
        ' emitenfemp is read per store alongside cod_lojaemissaonfe from mp_canal.
        cmdLojas.CommandText = "select codigo,fantasia,emitenfemp from loja"

        Dim cmdContas As New SqlCommand
        cmdContas.Connection = conecta1
        cmdContas.CommandText = "select * from mp_contacanal"

        Dim cmdCanais As New SqlCommand
        cmdCanais.Connection = conecta1
        cmdCanais.CommandText = "select codigo,descricao,cod_lojaemissaonfe from mp_canal"

        Dim cmdStatus As New SqlCommand
        cmdStatus.Connection = conecta1
        cmdStatus.CommandText = "select * from mp_statuspedido"

        Dim cmdParametros As New SqlCommand
        cmdParametros.Connection = conecta1
        ' Only cod_lojavirtual and itemdanfeetiqueta are read from mp_parametros, however many
        ' rows that table holds.
        cmdParametros.CommandText = "select cod_lojavirtual,itemdanfeetiqueta from mp_parametros"

        Try

            ' The six fills do not depend on each other, so their order only matters in that a
            ' failure stops the ones after it.
            da = New SqlDataAdapter(cmdPedido)
            da.Fill(ds.Tables("mp_pedido"))
            da = New SqlDataAdapter(cmdCanais)
            da.Fill(ds.Tables("mp_canal"))
            da = New SqlDataAdapter(cmdContas)
            da.Fill(ds.Tables("mp_contacanal"))
            da = New SqlDataAdapter(cmdStatus)
            da.Fill(ds.Tables("mp_statuspedido"))
            da = New SqlDataAdapter(cmdLojas)
            da.Fill(ds.Tables("loja"))
            da = New SqlDataAdapter(cmdParametros)
            da.Fill(ds.Tables("mp_parametros"))

        Catch ex As Exception
            ' As above, any failure leaves the returned DataSet without tables.
            ds.Tables.Clear()
        End Try

        Return ds

    End Function


End Module
