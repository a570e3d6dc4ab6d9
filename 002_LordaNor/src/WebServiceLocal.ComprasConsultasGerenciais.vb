Partial Module WebServiceLocal

#Region "compras e consultas gerenciais"
    ' Orders of the suppliers wn_codfornecedor1 to 2 by delivery (tipodata 1) or issue date; model and store 0 = all.
    Public Function dsCompra_pedcompra_consulta_filtros_novo(ByVal wn_registro As Integer, ByVal wn_codfornecedor1 As Integer, ByVal wn_codfornecedor2 As Integer, ByVal wn_tipodata As Integer, ByVal wd_data1 As Date, ByVal wd_data2 As Date, ByVal wn_codigomodelo As Integer, ByVal wn_codloja As Integer) As DataTable
        ' Column names cannot be passed as SQL parameters, so the date column is chosen here and
        ' joined into the command text. A wn_tipodata of 1 filters on dtentrega, and any other
        ' value filters on dtemissao.
        Dim wc_data As String = If(wn_tipodata = 1, "pedcompra.dtentrega", "pedcompra.dtemissao")
        ' The date range is half-open: it starts at midnight of wd_data1 and ends before midnight
        ' of the day after wd_data2, so every time on the last day is included. For example, a
        ' wd_data2 of the 10th at 15:30 becomes a bound of the 11th at 00:00. A wn_codfornecedor2
        ' of 0 becomes Integer.MaxValue, which removes the upper supplier limit. A model or store
        ' of 0 makes its EXISTS test true without checking any items. The two zero columns have
        ' the same names as the columns that dsCompra_Atualizar_Valor_Recebido returns for each
        ' order.
        Return wsb_consulta(wn_registro, "retorno", "select pedcompra.*,fornecedor.fantasia,cast(0 as decimal(18,2)) as valorrecebidoitem,cast(0 as decimal(18,2)) as valorreceberitem from pedcompra inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo" &
                           " where pedcompra.cod_fornecedor>=@pfornecedor1 and pedcompra.cod_fornecedor<=@pfornecedor2 and " & wc_data & ">=@pdata1 and " & wc_data & "<@pdata2" &
                           " and (@pmodelo=0 or exists (select 1 from pedcompra_item where pedcompra_item.cod_pedcompra=pedcompra.codigo and pedcompra_item.cod_modelo=@pmodelo))" &
                           " and (@ploja=0 or exists (select 1 from pedcompra_item where pedcompra_item.cod_pedcompra=pedcompra.codigo and pedcompra_item.cod_loja=@ploja)) order by pedcompra.codigopedido",
                           "pfornecedor1", wn_codfornecedor1, "pfornecedor2", If(wn_codfornecedor2 = 0, Integer.MaxValue, wn_codfornecedor2), "pdata1", wd_data1.Date, "pdata2", wd_data2.Date.AddDays(1), "pmodelo", wn_codigomodelo, "ploja", wn_codloja)
    End Function

    ' Value received and still to receive (at cost) of each listed order (cod_pedcompra).
    Public Function dsCompra_Atualizar_Valor_Recebido(ByVal wn_registro As Integer, ByVal tbListaPedidos As DataTable) As DataTable
        ' The totals are computed for every order in the database, and only afterwards are the
        ' rows cut down to the listed orders in memory. SUM skips any item whose quantity or cost
        ' is null.
        Dim tb As DataTable = wsb_consulta(wn_registro, "retorno", "select cod_pedcompra,sum(recebido*precocusto) as valorrecebidoitem,sum(saldo*precocusto) as valorreceberitem from pedcompra_item group by cod_pedcompra")
        ' A table with no columns is returned unchanged, before any row filtering is attempted.
        If tb.Columns.Count = 0 Then Return tb
        ' The set collapses repeated order codes from the list, so each code is looked up once at
        ' most.
        Dim wl_lista As New HashSet(Of Integer)
        For Each lin As DataRow In tbListaPedidos.Rows
            ' Each row of tbListaPedidos must hold a cod_pedcompra that converts to Integer,
            ' because DBNull cannot be converted to Integer.
            wl_lista.Add(lin("cod_pedcompra"))
        Next
        ' The loop runs backwards so that RemoveAt only shifts rows that have already been
        ' checked.
        For i As Integer = tb.Rows.Count - 1 To 0 Step -1
            ' A row with a null order code is dropped, because no listed order can match it.
            If IsDBNull(tb.Rows(i)("cod_pedcompra")) OrElse Not wl_lista.Contains(tb.Rows(i)("cod_pedcompra")) Then tb.Rows.RemoveAt(i)
        Next
        ' The result has one row for each listed order that has at least one item, and an order
        ' with no items has no row.
        Return tb
    End Function

    Public Function dsCompra_pedcompra_recebecabec_pedcompra(ByVal wn_registro As Integer, ByVal wn_cod_pedcompra As Integer) As DataTable
        ' Returns every receipt header of the order, oldest first by data.
        Return wsb_consulta(wn_registro, "retorno", "select * from pedcompra_recebecabec where cod_pedcompra=@pcod_pedcompra order by data", "pcod_pedcompra", wn_cod_pedcompra)
    End Function

    ' Balance of each bank account: credits less debits of its statement.
    Public Function dsConsulta_saldos_contas_correntes(ByVal wn_registro As Integer) As DataTable
        ' The inner isnull turns a missing credit or debit into 0. The outer isnull gives 0 to an
        ' account with no statement lines, where the subquery would otherwise return null.
        Return wsb_consulta(wn_registro, "retorno", "select cp_contacorrente.codigo,cp_contacorrente.descricao,isnull((select sum(isnull(valorc,0)-isnull(valord,0)) from cp_extrato where cp_extrato.cod_cc=cp_contacorrente.codigo),0) as saldo from cp_contacorrente order by cp_contacorrente.descricao")
    End Function

    ' Key columns of the management reports: grupo and categoria, or grupo alone.
    Private Function a6_chave(ByVal wl_categoria As Boolean) As String
        ' The same text is used in both the select list and the group by of the other a6 queries,
        ' so the key columns stay in step.
        Return If(wl_categoria, "modelo.cod_grupo,modelo.cod_categoria", "modelo.cod_grupo")
    End Function

    ' Sales per key in the period: valorvenda, qtdvendida, custototal.
    Private Function a6_vendas(ByVal wn_registro As Integer, ByVal ds As DataSet, ByVal wc_nome As String, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wc_filtro As String, ByVal wo As List(Of Object), ByVal wc_chave As String, Optional ByVal wc_alias As String = "") As Boolean
        ' The copy keeps the caller's list unchanged. a6_evrovia and dsConsultas_Open pass the
        ' same wo to many calls, and each call adds its own date parameters only to its copy.
        Dim wp As New List(Of Object)(wo)
        ' Both bounds keep only the date part. The end bound is inclusive and is compared with <=
        ' against dtvenda.
        wp.AddRange({"pinicio", wd_inicio.Date, "pfinal", wd_final.Date})
        ' The alias is added only after the key in the select list. The group by still uses the
        ' bare expression, so month(venda_cabec.dtvenda) is grouped and returned as mes. The
        ' {loja} placeholder is replaced with this query's own store column, so one filter text
        ' can serve the sales, stock, movement and order queries. Products whose model has no
        ' grupo are left out.
        Return wsb_consulta_ds(wn_registro, ds, wc_nome, "select " & wc_chave & wc_alias & ",sum(venda_item.qtde*venda_item.precoliquido) as valorvenda,sum(venda_item.qtde) as qtdvendida,sum(venda_item.qtde*venda_item.precocusto) as custototal" & a2_venda_modelo &
                              " where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and modelo.cod_grupo is not null" & wc_filtro.Replace("{loja}", "venda_cabec.cod_loja") & " group by " & wc_chave, wp.ToArray)
    End Function

    ' Current stock per key: totalquantidade, totalcusto, totalvenda.
    Private Function a6_estoque(ByVal wn_registro As Integer, ByVal ds As DataSet, ByVal wc_filtro As String, ByVal wo As List(Of Object), ByVal wc_chave As String) As Boolean
        ' No parameters are added here, so wo is used as it is. An empty key drops both the comma
        ' and the group by, which yields a single total row. The table is always named
        ' estoqueatual, so each DataSet can take only one call.
        Return wsb_consulta_ds(wn_registro, ds, "estoqueatual", "select " & wc_chave & If(wc_chave = "", "", ",") & "isnull(sum(estoque.qtde),0) as totalquantidade,isnull(sum(estoque.qtde*modelo_cor.precocusto),0) as totalcusto,isnull(sum(estoque.qtde*modelo_cor.precovenda),0) as totalvenda from estoque" &
                              String.Format(a3_produto_modelo, "estoque") & " where modelo.cod_grupo is not null" & wc_filtro.Replace("{loja}", "estoque.cod_loja") & If(wc_chave = "", "", " group by " & wc_chave), wo.ToArray)
    End Function

    ' Net stock movement (entries less exits of estoquecc) from wd_desde on, per key: quantidade/totalquantidade, valorcusto, valorvenda.
    Private Function a6_estoquecc(ByVal wn_registro As Integer, ByVal ds As DataSet, ByVal wc_nome As String, ByVal wd_desde As Date, ByVal wc_filtro As String, ByVal wo As List(Of Object), ByVal wc_chave As String) As Boolean
        Dim wp As New List(Of Object)(wo)
        ' Movements are taken from the start of wd_desde onward, with no end date.
        wp.AddRange({"pdesde", wd_desde.Date})
        ' The sign comes from the movement type, not from the stored value. For example, an S row
        ' holds -5 whether qtde is 5 or -5, an E row holds +5 either way, and a row of any other
        ' type or with no type keeps its stored sign.
        Dim wc_qtde As String = "(case when estoquecctipo.operacao='S' then -abs(estoquecc.qtde) when estoquecctipo.operacao='E' then abs(estoquecc.qtde) else estoquecc.qtde end)"
        ' quantidade and totalquantidade carry the same sum under two names. The left join keeps
        ' movements whose type has no row, and those rows fall to the else branch of the case.
        Return wsb_consulta_ds(wn_registro, ds, wc_nome, "select " & wc_chave & If(wc_chave = "", "", ",") & "isnull(sum(" & wc_qtde & "),0) as quantidade,isnull(sum(" & wc_qtde & "),0) as totalquantidade,isnull(sum(" & wc_qtde & "*modelo_cor.precocusto),0) as valorcusto" &
                              ",isnull(sum(" & wc_qtde & "*modelo_cor.precovenda),0) as valorvenda from estoquecc left join estoquecctipo on estoquecc.cod_tipo=estoquecctipo.codigo" & String.Format(a3_produto_modelo, "estoquecc") &
                              " where estoquecc.dtmovimento>=@pdesde and modelo.cod_grupo is not null" & wc_filtro.Replace("{loja}", "estoquecc.cod_loja") & If(wc_chave = "", "", " group by " & wc_chave), wp.ToArray)
    End Function

    ' Purchase orders due in the period per key: totalpedido (at cost), totalpedidoqtd.
    Private Function a6_pedidos(ByVal wn_registro As Integer, ByVal ds As DataSet, ByVal wc_nome As String, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wc_filtro As String, ByVal wo As List(Of Object), ByVal wc_chave As String) As Boolean
        Dim wp As New List(Of Object)(wo)
        ' Orders are matched on their delivery date (dtentrega), using inclusive day bounds.
        wp.AddRange({"pinicio", wd_inicio.Date, "pfinal", wd_final.Date})
        ' The inner joins drop items whose order or model has no row. The totals are valued at the
        ' item's own precocusto.
        Return wsb_consulta_ds(wn_registro, ds, wc_nome, "select " & wc_chave & ",sum(pedcompra_item.qtde*pedcompra_item.precocusto) as totalpedido,sum(pedcompra_item.qtde) as totalpedidoqtd from pedcompra_item inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo" &
                              " inner join modelo on pedcompra_item.cod_modelo=modelo.codigo where pedcompra.dtentrega>=@pinicio and pedcompra.dtentrega<=@pfinal and modelo.cod_grupo is not null" & wc_filtro.Replace("{loja}", "pedcompra_item.cod_loja") & " group by " & wc_chave, wp.ToArray)
    End Function

    ' The report rows: every grupo (with every categoria) and the given columns at zero.
    Private Function a6_grupocategoria(ByVal wn_registro As Integer, ByVal ds As DataSet, ByVal wl_categoria As Boolean, ByVal wc_colunas As String) As Boolean
        Dim wc_campos As String = ""
        ' Each comma-separated name becomes a decimal(18,2) column holding zero.
        For Each wc_col As String In wc_colunas.Split(","c)
            wc_campos &= ",cast(0 as decimal(18,2)) as " & wc_col
        Next
        ' With categoria, "from grupo,categoria" is a cross join, so every pair gets a row even if
        ' no product uses it. For example, 3 grupos and 4 categorias give 12 rows.
        Return wsb_consulta_ds(wn_registro, ds, "grupocategoria", "select grupo.codigo as grupo" & If(wl_categoria, ",categoria.codigo as categoria", "") & wc_campos & " from grupo" & If(wl_categoria, ",categoria order by grupo.codigo,categoria.codigo", " order by grupo.codigo"))
    End Function

    ''' <summary>
    ''' These are the zero columns that a6_evrovia puts on every grupo and categoria row.
    ''' </summary>
    Private Const a6_colunas_evrovia As String = "vanterior,vatual,qtdanterior,qtdatual,custoanterior,custoatual,custoestoquehoje,qtdestoquehoje,ehojevenda,eatualcusto,eatualvenda,qtdestoqueatual,eanteriorcusto,eanteriorvenda,qtdestoqueanterior," &
        "pedanterior,pedanteriorqtd,pedatual,pedatualqtd,pedposterior,pedposteriorqtd,pedfuturo,pedfuturoqtd,pedtotal,pedtotalqtd,pant1,patu1,pant2,patu2,dif1,dif2,dif3,dif4"

    ' Period against a comparison period for the listed stores (none = all): sales, current stock and the
    ' movements after each period's end (estoquecc1/2), and purchase orders due in the comparison period,
    ' the period, after it until today and later (tpedanterior/atual/posterior/futuro).
    Private Function a6_evrovia(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wd_iniciocompara As Date, ByVal wd_finalcompara As Date, ByVal tbLojas As DataTable, ByVal wl_categoria As Boolean) As DataSet
        Dim ds As New DataSet
        Dim wo As New List(Of Object)
        ' wo is passed in so that the parameters of the store filter can be placed in it. The same
        ' list is then handed to every query below.
        Dim wc_filtro As String = wsb_filtro_lista("{loja}", tbLojas, "ploja", wo)
        Dim wc_chave As String = a6_chave(wl_categoria)
        ' OrElse stops at the first step that returns False, so later queries do not run and the
        ' partly filled ds is dropped. Each period's movement table starts on the day after that
        ' period ends. The posterior orders run from the day after wd_final up to today, and the
        ' future orders run from tomorrow with no real end date. For example, if wd_final is the
        ' 31st and today is the 15th of the next month, the posterior orders fall on the 1st to
        ' the 15th and the future ones from the 16th on. When wd_final is today or later, the
        ' posterior range is empty.
        If Not a6_grupocategoria(wn_registro, ds, wl_categoria, a6_colunas_evrovia) OrElse
           Not a6_vendas(wn_registro, ds, "vendasatual", wd_inicio, wd_final, wc_filtro, wo, wc_chave) OrElse
           Not a6_vendas(wn_registro, ds, "vendasanterior", wd_iniciocompara, wd_finalcompara, wc_filtro, wo, wc_chave) OrElse
           Not a6_estoque(wn_registro, ds, wc_filtro, wo, wc_chave) OrElse
           Not a6_estoquecc(wn_registro, ds, "estoquecc1", wd_final.AddDays(1), wc_filtro, wo, wc_chave) OrElse
           Not a6_estoquecc(wn_registro, ds, "estoquecc2", wd_finalcompara.AddDays(1), wc_filtro, wo, wc_chave) OrElse
           Not a6_pedidos(wn_registro, ds, "tpedanterior", wd_iniciocompara, wd_finalcompara, wc_filtro, wo, wc_chave) OrElse
           Not a6_pedidos(wn_registro, ds, "tpedatual", wd_inicio, wd_final, wc_filtro, wo, wc_chave) OrElse
           Not a6_pedidos(wn_registro, ds, "tpedposterior", wd_final.AddDays(1), Today, wc_filtro, wo, wc_chave) OrElse
           Not a6_pedidos(wn_registro, ds, "tpedfuturo", Today.AddDays(1), New Date(9999, 12, 31), wc_filtro, wo, wc_chave) Then
            ' An empty DataSet with no tables is the failure result, whichever step failed.
            Return New DataSet
        End If
        Return ds
    End Function

    Public Function dsConsultas_Evrovia(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wd_iniciocompara As Date, ByVal wd_finalcompara As Date, ByVal tbLojas As DataTable) As DataSet
        ' True makes categoria part of the key, so the report has one row per grupo and categoria
        ' pair.
        Return a6_evrovia(wn_registro, wd_inicio, wd_final, wd_iniciocompara, wd_finalcompara, tbLojas, True)
    End Function

    ' The same per grupo only.
    Public Function dsConsultas_EvroviaGrupo(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wd_iniciocompara As Date, ByVal wd_finalcompara As Date, ByVal tbLojas As DataTable) As DataSet
        Return a6_evrovia(wn_registro, wd_inicio, wd_final, wd_iniciocompara, wd_finalcompara, tbLojas, False)
    End Function

    ' Open to buy for the month of wd_data: its sales and those of the same month a year before, the
    ' stock now and at the start of both months (estoquecc1/2) and the orders due in the month.
    Public Function dsConsultas_Open(ByVal wn_registro As Integer, ByVal wd_data As Date, ByVal wn_loja As Integer, ByVal tbLojas As DataTable) As DataSet
        Dim ds As New DataSet
        Dim wo As New List(Of Object)
        ' Only a wn_loja of 1 applies the store list. Any other value applies no store filter, and
        ' wo stays empty.
        Dim wc_filtro As String = If(wn_loja = 1, wsb_filtro_lista("{loja}", tbLojas, "ploja", wo), "")
        Dim wc_chave As String = a6_chave(True)
        Dim wd_inicio As Date = New Date(wd_data.Year, wd_data.Month, 1)
        ' Going one month forward and one day back gives the true last day of the month. For
        ' example, the 17th of a 30-day month gives the 1st to the 30th.
        Dim wd_final As Date = wd_inicio.AddMonths(1).AddDays(-1)
        ' Both movement tables start on the first day of their month: this year's month for
        ' estoquecc1 and the same month a year earlier for estoquecc2. The prior-year sales use
        ' both month bounds moved back by one year.
        If Not a6_grupocategoria(wn_registro, ds, True, "eatualcusto,eatualqtd,vatual,vatualqtd,vanterior,vanteriorqtd,vprojetada,vprojetadaqtd,pedidos,pedidosqtd,eatualcusto2,eatualqtd2,eanteriorcusto,eanteriorqtd,cancelarcomprar,cancelarcomprarqtd") OrElse
           Not a6_vendas(wn_registro, ds, "vendasatual", wd_inicio, wd_final, wc_filtro, wo, wc_chave) OrElse
           Not a6_vendas(wn_registro, ds, "vendasanterior", wd_inicio.AddYears(-1), wd_final.AddYears(-1), wc_filtro, wo, wc_chave) OrElse
           Not a6_estoque(wn_registro, ds, wc_filtro, wo, wc_chave) OrElse
           Not a6_estoquecc(wn_registro, ds, "estoquecc1", wd_inicio, wc_filtro, wo, wc_chave) OrElse
           Not a6_estoquecc(wn_registro, ds, "estoquecc2", wd_inicio.AddYears(-1), wc_filtro, wo, wc_chave) OrElse
           Not a6_pedidos(wn_registro, ds, "tpedidos", wd_inicio, wd_final, wc_filtro, wo, wc_chave) Then
            Return New DataSet
        End If
        Return ds
    End Function

    ' Six months ending at wn_mes/wn_ano and the same months a year before: vendas1..6 and vendasp1..6
    ' (mes, valorvenda), the stock now (estoqueatual) and the net movement after each month (estoquecc2..6,
    ' estoqueccpas1..6, one row with totalquantidade).
    Public Function dsConsultas_EvolucaoEstoqueVendasSemestral(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_loja As Integer, ByVal wn_marca As Integer, ByVal wn_grupo As Integer, ByVal wn_genero As Integer, ByVal wn_categoria As Integer) As DataSet
        Dim ds As New DataSet
        ' A value of 0 in any of these parameters switches off that filter, because of the "or
        ' @p=0" test in the filter text below.
        Dim wo As New List(Of Object)({"ploja", wn_loja, "pmarca", wn_marca, "pgrupo", wn_grupo, "pgenero", wn_genero, "pcategoria", wn_categoria})
        Dim wc_filtro As String = " and ({loja}=@ploja or @ploja=0) and (modelo.cod_marca=@pmarca or @pmarca=0) and (modelo.cod_grupo=@pgrupo or @pgrupo=0) and (modelo.cod_genero=@pgenero or @pgenero=0) and (modelo.cod_categoria=@pcategoria or @pcategoria=0)"
        ' wn_mes must be between 1 and 12, and wn_ano must be a valid year. Otherwise the Date
        ' constructor throws, and nothing here catches it.
        Dim wd_mes As Date = New Date(wn_ano, wn_mes, 1)
        ' An empty key gives estoqueatual a single total row for all stock that passes the filter.
        If Not a6_estoque(wn_registro, ds, wc_filtro, wo, "") Then Return New DataSet
        For i As Integer = 0 To 5
            ' i counts months back from the chosen one. For example, a wn_mes of 3 gives months 3,
            ' 2, 1, 12, 11 and 10, and AddMonths crosses into the previous year.
            Dim wd_inicio As Date = wd_mes.AddMonths(-i)
            ' The key month(venda_cabec.dtvenda) with the alias " as mes" gives each sales table
            ' one row, and that row is labelled with its month.
            If Not a6_vendas(wn_registro, ds, "vendas" & (i + 1), wd_inicio, wd_inicio.AddMonths(1).AddDays(-1), wc_filtro, wo, "month(venda_cabec.dtvenda)", " as mes") OrElse
               Not a6_vendas(wn_registro, ds, "vendasp" & (i + 1), wd_inicio.AddYears(-1), wd_inicio.AddYears(-1).AddMonths(1).AddDays(-1), wc_filtro, wo, "month(venda_cabec.dtvenda)", " as mes") OrElse
               Not a6_estoquecc(wn_registro, ds, "estoqueccpas" & (i + 1), wd_inicio.AddYears(-1).AddMonths(1), wc_filtro, wo, "") Then
                Return New DataSet
            End If
            ' The current month (i = 0) gets no movement table after it, so these tables run from
            ' estoquecc2 to estoquecc6. Every i, however, gets its estoqueccpas table.
            If i > 0 AndAlso Not a6_estoquecc(wn_registro, ds, "estoquecc" & (i + 1), wd_inicio.AddMonths(1), wc_filtro, wo, "") Then Return New DataSet
        Next
        Return ds
    End Function

    ' Sales per store with their averages, sellers, payment split (à vista: group 1, cartão: groups 3 and 4,
    ' others) and staff purchases (principal), with each split's share (participa) and average days (...por),
    ' and the average days of each payment split over all stores (somamedia).
    Public Function dsConsultas_Garroria(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As DataSet
        Dim ds As New DataSet
        Dim wo() As Object = {"pinicio", wd_inicio.Date, "pfinal", wd_final.Date}
        Dim wc_periodo As String = " venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal"
        ' The {0} in this template is filled by String.Format with a condition on the payment
        ' group. The subquery is tied to the outer row's store and repeats the period filter under
        ' the alias vc, so it sums the financial lines of every sale the store made in the period.
        ' It counts only lines whose cod_tipo is 3 or less, and a store with none of them gets 0.
        Dim wc_pagto As String = "isnull((select sum(venda_financeiro.valor) from venda_financeiro inner join venda_cabec vc on venda_financeiro.cod_origem=vc.codigo inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo where venda_financeiro.cod_tipo<=3 and vc.cod_loja=venda_cabec.cod_loja and vc.dtvenda>=@pinicio and vc.dtvenda<=@pfinal and {0}),0)"
        ' Replacing the sum turns the template into an average of days weighted by value. For
        ' example, 100 at 30 days and 300 at 60 days give (3000 + 18000) / 400 = 52.5 days. nullif
        ' turns a zero total into null, and the template's isnull then gives 0.
        Dim wc_prazo As String = wc_pagto.Replace("sum(venda_financeiro.valor)", "sum(venda_financeiro.valor*datediff(day,vc.dtvenda,venda_financeiro.data))/nullif(sum(venda_financeiro.valor),0)")
        ' The "others" condition wraps the group in isnull, so a payment with no group is counted
        ' as other. funcionarios adds the net value of the sales that have a cod_funcionario above
        ' 0. Zero columns that the loop below does not set, such as participa5 and prazogeral,
        ' stay at zero.
        If Not wsb_consulta_ds(wn_registro, ds, "principal", "select venda_cabec.cod_loja,sum(venda_cabec.vlliquido) as valor_total,count(*) as qtde_vendas" &
                              ",isnull((select sum(venda_item.qtde) from venda_item inner join venda_cabec vc on venda_item.cod_venda=vc.codigo where vc.cod_loja=venda_cabec.cod_loja and vc.dtvenda>=@pinicio and vc.dtvenda<=@pfinal),0) as qtde_total" &
                              ",count(distinct venda_cabec.cod_vendedor) as vendedores," & String.Format(wc_pagto, "venda_pagto.cod_grupo=1") & " as avistavalor," & String.Format(wc_pagto, "venda_pagto.cod_grupo in (3,4)") & " as cartaovalor" &
                              "," & String.Format(wc_pagto, "isnull(venda_pagto.cod_grupo,0) not in (1,3,4)") & " as outrosvalor,sum(case when venda_cabec.cod_funcionario>0 then venda_cabec.vlliquido else 0 end) as funcionarios" &
                              ",cast(0 as decimal(18,2)) as mediapeca,cast(0 as decimal(18,2)) as vendaatende,cast(0 as decimal(18,2)) as qtdatende,cast(0 as decimal(18,2)) as vendavendedor,cast(0 as decimal(18,2)) as qtdvendedor,cast(0 as decimal(18,2)) as atendimentovendedor" &
                              "," & String.Format(wc_prazo, "venda_pagto.cod_grupo=1") & " as avistapor," & String.Format(wc_prazo, "venda_pagto.cod_grupo in (3,4)") & " as cartaopor," & String.Format(wc_prazo, "isnull(venda_pagto.cod_grupo,0) not in (1,3,4)") & " as outrospor" &
                              ",cast(0 as decimal(18,2)) as funcionariospor,cast(0 as decimal(18,2)) as extra,cast(0 as decimal(18,2)) as extrapor" &
                              ",cast(0 as decimal(18,2)) as participa1,cast(0 as decimal(18,2)) as participa2,cast(0 as decimal(18,2)) as participa3,cast(0 as decimal(18,2)) as participa4,cast(0 as decimal(18,2)) as participa5,cast(0 as decimal(18,2)) as prazogeral" &
                              " from venda_cabec where" & wc_periodo & " group by venda_cabec.cod_loja order by venda_cabec.cod_loja", wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "somamedia", "select case when venda_pagto.cod_grupo=1 then 1 when venda_pagto.cod_grupo in (3,4) then 2 else 3 end as codaux" &
                              ",isnull(sum(venda_financeiro.valor*datediff(day,venda_cabec.dtvenda,venda_financeiro.data))/nullif(sum(venda_financeiro.valor),0),0) as mediadias" &
                              " from venda_financeiro inner join venda_cabec on venda_financeiro.cod_origem=venda_cabec.codigo inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo where venda_financeiro.cod_tipo<=3 and" & wc_periodo &
                              " group by case when venda_pagto.cod_grupo=1 then 1 when venda_pagto.cod_grupo in (3,4) then 2 else 3 end", wo) Then
            Return New DataSet
        End If
        ' Only the four shares are computed here. A store whose valor_total is 0 keeps them at
        ' zero, which avoids a division by zero.
        For Each lin As DataRow In ds.Tables("principal").Rows
            If lin("valor_total") <> 0 Then
                ' For example, a valor_total of 2000 with 500 paid à vista gives participa1 = 25.
                lin("participa1") = Math.Round(lin("avistavalor") * 100 / lin("valor_total"), 2)
                lin("participa2") = Math.Round(lin("cartaovalor") * 100 / lin("valor_total"), 2)
                lin("participa3") = Math.Round(lin("outrosvalor") * 100 / lin("valor_total"), 2)
                lin("participa4") = Math.Round(lin("funcionarios") * 100 / lin("valor_total"), 2)
            End If
        Next
        Return ds
    End Function
#End Region

End Module
