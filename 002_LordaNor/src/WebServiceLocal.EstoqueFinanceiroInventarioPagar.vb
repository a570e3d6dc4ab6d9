Partial Module WebServiceLocal

#Region "defeitos, estoque, financeiro, inventario e contas a pagar"
    ' Defect records with customer name, pieces and cost; loja/status 0 = all, wl_periodo filters the issue date.
    Public Function dsDefeito_defeito_filtros(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wl_periodo As Boolean, ByVal wd_dtemissao1 As Date, ByVal wd_dtemissao2 As Date, ByVal wn_codstatus As Integer, ByVal wl_analisecliente As Boolean) As DataTable
        ' The two isnull subqueries give 0 pieces and 0 cost for a defect with no items; the cost
        ' multiplies each item's quantity by the current precocusto of its model colour. The left
        ' join keeps defects with no matching customer, leaving nomecliente null.
        Dim wc_sql As String = "select defeito.*,clientes.nome as nomecliente,isnull((select sum(defeito_item.qtde) from defeito_item where defeito_item.cod_defeito=defeito.codigo),0) as qtdetotal" &
            ",isnull((select sum(defeito_item.qtde*modelo_cor.precocusto) from defeito_item inner join produto on defeito_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where defeito_item.cod_defeito=defeito.codigo),0) as custototal" &
            " from defeito left join clientes on defeito.codcliente=clientes.codigo where (defeito.cod_lojasaida=@ploja or @ploja=0) and (defeito.cod_status=@pstatus or @pstatus=0)"
        ' pinicio and pfinal are passed on every call, but they only take part when this clause is
        ' appended; with .Date and <=, a dtemissao that holds a time of day on the final date
        ' falls outside the range.
        If wl_periodo Then wc_sql &= " and defeito.dtemissao>=@pinicio and defeito.dtemissao<=@pfinal"
        If wl_analisecliente Then wc_sql &= " and defeito.analisecliente=1"
        ' The trailing arguments alternate parameter name and value; ploja or pstatus of 0
        ' satisfies its "or @p=0" branch, so that filter is switched off.
        Return wsb_consulta(wn_registro, "retorno", wc_sql & " order by defeito.codigo", "ploja", wn_codloja, "pstatus", wn_codstatus, "pinicio", wd_dtemissao1.Date, "pfinal", wd_dtemissao2.Date)
    End Function

    ' Open bills (status 1) due in the period whose expected account is wn_codconta: the movements still to come
    ' on the account's statement balance, which already holds every posted line.
    Public Function dsEntradasSaidasCC_Detalhado(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codconta As Integer) As DataTable
        ' valorentrada is always 0, since only bills to pay are listed; the isnull calls keep
        ' descricaoauxiliar non-null when the supplier or titulo is missing. The end bound is the
        ' day after wd_final with a strict "<", so every time on the final day counts, e.g. a
        ' final of the 31st becomes "before the 1st of the next month".
        Return wsb_consulta(wn_registro, "retorno", "select cp_titulo.codigo,cp_titulo.dtvencimento as data,isnull(fornecedor.fantasia,'')+' '+isnull(cp_titulo.titulo,'') as descricaoauxiliar,cast(0 as decimal(18,2)) as valorentrada,isnull(cp_titulo.vloriginal,0) as valorsaida,cp_titulo.codigo as cod_titulo" &
                           " from cp_titulo left join cp_nota on cp_titulo.cod_nota=cp_nota.codigo left join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo" &
                           " where cp_titulo.cod_status=1 and cp_titulo.cod_cc=@pconta and cp_titulo.dtvencimento>=@pinicio and cp_titulo.dtvencimento<@pfinal order by cp_titulo.dtvencimento,cp_titulo.codigo",
                           "pconta", wn_codconta, "pinicio", wd_inicio.Date, "pfinal", wd_final.Date.AddDays(1))
    End Function

    ' Last receiving date of each model colour at each store.
    Private Const a7_recebimentos As String = "select produto.cod_modelocor,pedcompra_recebecabec.cod_loja,max(pedcompra_recebecabec.data) as data from pedcompra_recebeitens inner join pedcompra_recebecabec on pedcompra_recebeitens.cod_recebecabec=pedcompra_recebecabec.codigo" &
        " inner join produto on pedcompra_recebeitens.cod_produto=produto.codigo"

    ' The sent rows (cor_aux, fantasia, cod_modelocor, codigo = store) with the last receiving date filled in.
    Public Function dsEstoque_consulta_recebimentos(ByVal wn_registro As Integer, ByVal tb As DataTable) As DataTable
        ' The grouped query gives at most one date per model colour and store pair, which is what
        ' the lookup loop below relies on.
        Dim tbDatas As DataTable = wsb_consulta(wn_registro, "retorno", a7_recebimentos & " group by produto.cod_modelocor,pedcompra_recebecabec.cod_loja")
        ' A result without columns is handed back unchanged instead of the copied rows, so the
        ' caller receives the query's own table.
        If tbDatas.Columns.Count = 0 Then Return tbDatas
        ' Copying leaves the caller's table untouched and lets the result be renamed "retorno" to
        ' match the other queries.
        Dim tbRetorno As DataTable = tb.Copy
        tbRetorno.TableName = "retorno"
        If Not tbRetorno.Columns.Contains("data") Then tbRetorno.Columns.Add("data", GetType(Date))
        For Each lin As DataRow In tbRetorno.Rows
            ' The filter is built by concatenating the row's values, so cod_modelocor and codigo
            ' must hold numbers. Rows with no receiving keep the value they had in "data", which
            ' is DBNull when the column was just added here.
            For Each data As DataRow In tbDatas.Select("cod_modelocor=" & lin("cod_modelocor") & " and cod_loja=" & lin("codigo"))
                lin("data") = data("data")
            Next
        Next
        Return tbRetorno
    End Function

    ''' <summary>
    ''' Returns, for one model, the same columns that dsEstoque_consulta_recebimentos reads from the
    ''' rows it is sent (cor_aux, fantasia, cod_modelocor, codigo as store), already carrying the
    ''' last receiving date per colour and store.
    ''' </summary>
    Public Function dsEstoque_consulta_recebimentos_pelo_modelo(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer) As DataTable
        Return wsb_consulta(wn_registro, "retorno", "select modelo_cor.cor_aux,loja.fantasia,modelo_cor.codigo as cod_modelocor,loja.codigo,max(pedcompra_recebecabec.data) as data from pedcompra_recebeitens" &
                           " inner join pedcompra_recebecabec on pedcompra_recebeitens.cod_recebecabec=pedcompra_recebecabec.codigo inner join produto on pedcompra_recebeitens.cod_produto=produto.codigo" &
                           " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join loja on pedcompra_recebecabec.cod_loja=loja.codigo where modelo_cor.cod_modelo=@pmodelo" &
                           " group by modelo_cor.cor_aux,loja.fantasia,modelo_cor.codigo,loja.codigo order by modelo_cor.cor_aux,loja.fantasia", "pmodelo", wn_codigomodelo)
    End Function

    ' Stock rows of one model at the two stores of a transfer.
    Public Function dsEstoque_estoque_transferencia(ByVal wn_registro As Integer, ByVal wn_cod_loja1 As Integer, ByVal wn_cod_loja2 As Integer, ByVal wn_cod_modelo As Integer) As DataTable
        ' Both stores are fetched in one query; if the two store codes are equal, the rows of that
        ' single store come back once.
        Return wsb_consulta(wn_registro, "retorno", "select * from estoque where cod_modelo=@pmodelo and (cod_loja=@ploja1 or cod_loja=@ploja2)", "pmodelo", wn_cod_modelo, "ploja1", wn_cod_loja1, "ploja2", wn_cod_loja2)
    End Function

    ' Sales of the month per store, for the projection.
    Public Function dsFinanceiro_acompanhamento_dravevex(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As DataTable
        ' The projecao column is created as 0 here, to be filled in by the caller; month() and
        ' year() on dtvenda select the whole calendar month.
        Return wsb_consulta(wn_registro, "retorno", "select venda_cabec.cod_loja,loja.siglaloja,sum(venda_cabec.vlliquido) as total_vendas,cast(0 as decimal(18,2)) as projecao from venda_cabec inner join loja on venda_cabec.cod_loja=loja.codigo" &
                           " where month(venda_cabec.dtvenda)=@pmes and year(venda_cabec.dtvenda)=@pano group by venda_cabec.cod_loja,loja.siglaloja order by venda_cabec.cod_loja", "pmes", wn_mes, "pano", wn_ano)
    End Function

    ' Stock per store and model with NCM and values (modelos), for the SPED inventory.
    Public Function dsFinanceiro_carregar_sped(ByVal wn_registro As Integer) As DataSet
        Dim ds As New DataSet
        ' a3_produto_modelo is formatted with "estoque" as the table it starts from; the having
        ' clause drops a store and model whose summed quantity is zero or negative. preco_custo
        ' and preco_venda are the highest values among the model's colours.
        If Not wsb_consulta_ds(wn_registro, ds, "modelos", "select estoque.cod_loja,modelo.codigo,modelo.descricao,modelo.ncm,categoria.ncmpadrao,sum(estoque.qtde) as total_estoque,max(modelo_cor.precocusto) as preco_custo,max(modelo_cor.precovenda) as preco_venda" &
                              ",sum(estoque.qtde*modelo_cor.precocusto) as total_custo from estoque" & String.Format(a3_produto_modelo, "estoque") & " left join categoria on modelo.cod_categoria=categoria.codigo" &
                              " group by estoque.cod_loja,modelo.codigo,modelo.descricao,modelo.ncm,categoria.ncmpadrao having sum(estoque.qtde)>0 order by estoque.cod_loja,modelo.descricao") Then
            ' If the query fails, an empty DataSet is returned, so callers find no "modelos" table
            ' rather than a partial one.
            Return New DataSet
        End If
        Return ds
    End Function

    ' Card instalments of the sales by due date (tipodata 1), sale date (2) or payment date (3), of one
    ' status (1 aberto, 2 pago, 3 cancelado, other = all): detalhado, and grafico (liquid value per month).
    Public Function dsFinanceiro_consulta_conciliacao(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipodata As Integer, ByVal wn_status As Integer) As DataSet
        Dim ds As New DataSet
        ' Any wn_tipodata other than 2 or 3 filters by the instalment due date. The chosen column
        ' name is concatenated into both bounds of the where clause.
        Dim wc_data As String = If(wn_tipodata = 2, "venda_cabec.dtvenda", If(wn_tipodata = 3, "venda_parcelas.dtpagamento", "venda_parcelas.vencimento"))
        If Not wsb_consulta_ds(wn_registro, ds, "detalhado", "select venda_parcelas.codigo as codigovendaparcela,venda_cabec.codigo as codigovenda,venda_cabec.dtvenda,venda_cabec.cod_loja,venda_financeiro.codigo as codigofinanceiro,venda_financeiro.cod_pagto,venda_financeiro.valor as valorfinanceiro,venda_financeiro.cod_statusconcilia" &
                              ",venda_pagto.cod_grupo,venda_parcelas.vencimento,venda_parcelas.nparcela,venda_parcelas.qtdparcelas,venda_parcelas.valorbruto,venda_parcelas.taxa,venda_parcelas.valorliquido,venda_parcelas.cod_conta,venda_parcelas.nsu as NSU" &
                              ",venda_parcelas.cod_status,venda_parcelas.dtpagamento from venda_parcelas inner join venda_financeiro on venda_parcelas.cod_financeiro=venda_financeiro.codigo inner join venda_cabec on venda_financeiro.cod_origem=venda_cabec.codigo inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo" &
                              " where " & wc_data & ">=@pinicio and " & wc_data & "<@pfinal and (venda_parcelas.cod_status=@pstatus or @pstatus<1 or @pstatus>3) order by venda_parcelas.vencimento",
                              "pinicio", wd_inicio.Date, "pfinal", wd_final.Date.AddDays(1), "pstatus", Math.Max(wn_status, 0)) Then
            Return New DataSet
        End If
        ' The chart is always grouped by the due month and summed on valorliquido, whatever date
        ' type filtered the rows.
        ds.Tables.Add(a7_grafico_mes(ds.Tables("detalhado"), "vencimento", "valorliquido"))
        Return ds
    End Function

    ' grafico: ano_mes ("yyyy/MM" of wc_data) and the sum of wc_valor.
    Private Function a7_grafico_mes(ByVal tb As DataTable, ByVal wc_data As String, ByVal wc_valor As String) As DataTable
        ' The table name "grafico" is what callers find in the returned DataSet next to the detail
        ' table.
        Dim tbGrafico As New DataTable("grafico")
        tbGrafico.Columns.Add("ano_mes", GetType(String))
        tbGrafico.Columns.Add("valor", GetType(Decimal))
        For Each lin As DataRow In tb.Rows
            ' Rows without a date are skipped, so they do not appear in the chart at all, while a
            ' null value on a dated row still creates or keeps its month with 0 added.
            If IsDBNull(lin(wc_data)) Then Continue For
            ' "yyyy/MM" gives seven characters, which sort in time order as text and match the
            ' varchar(7) ano_mes column of the purchase order forecast.
            Dim wc_anomes As String = Format(CDate(lin(wc_data)), "yyyy/MM")
            ' Months are added in the order they are first met, so the chart follows the ordering
            ' of the source rows. Two rows of one month with 10.50 and 4.50 give a single row with
            ' valor 15.00.
            Dim achou() As DataRow = tbGrafico.Select("ano_mes='" & wc_anomes & "'")
            If achou.Length = 0 Then
                tbGrafico.Rows.Add(wc_anomes, If(IsDBNull(lin(wc_valor)), 0, lin(wc_valor)))
            Else
                achou(0)("valor") += If(IsDBNull(lin(wc_valor)), 0, lin(wc_valor))
            End If
        Next
        Return tbGrafico
    End Function

    ' One row per instalment of the purchase orders (delivery date plus the days of its payment terms), due
    ' in the period; wl_dataentrega also filters the delivery date, comprador 0 = all: pedidos and grafico.
    Public Function dsFinanceiro_previsao_pedidos(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wl_dataentrega As Boolean, ByVal wd_entregainicio As Date, ByVal wd_entregafinal As Date, ByVal wn_comprador As Integer) As DataSet
        Dim ds As New DataSet
        ' The inner join with formapagto_dias yields one row per day entry of the payment terms,
        ' so an order whose terms hold three entries appears three times, each with its own
        ' dtvencimento. Orders whose payment form has no day entries do not appear.
        Dim wc_sql As String = "select pedcompra.codigo,pedcompra.codigopedido,fornecedor.fantasia,formapagto.descricao,isnull(formapagto.qtdevezes,1) as qtdevezes,pedcompra.dtemissao,pedcompra.dtentrega,pedcompra.vltotal" &
            ",dateadd(day,formapagto_dias.qtde,pedcompra.dtentrega) as dtvencimento,cast(0 as decimal(18,2)) as vlparcela,pedcompra.qtde,pedcompra.recebido,pedcompra.saldo,cast('' as varchar(7)) as ano_mes,comprador.descricao as comprador" &
            " from pedcompra inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo inner join formapagto on pedcompra.cod_formapagto=formapagto.codigo inner join formapagto_dias on formapagto_dias.cod_formapagto=formapagto.codigo" &
            " left join comprador on pedcompra.cod_comprador=comprador.codigo where dateadd(day,formapagto_dias.qtde,pedcompra.dtentrega)>=@pinicio and dateadd(day,formapagto_dias.qtde,pedcompra.dtentrega)<@pfinal and (pedcompra.cod_comprador=@pcomprador or @pcomprador=0)"
        ' The delivery bounds are passed on every call but are only referenced once this clause is
        ' added; both end bounds use the day after with "<" so the last day is included.
        If wl_dataentrega Then wc_sql &= " and pedcompra.dtentrega>=@pentrega1 and pedcompra.dtentrega<@pentrega2"
        If Not wsb_consulta_ds(wn_registro, ds, "pedidos", wc_sql & " order by dtvencimento", "pinicio", wd_inicio.Date, "pfinal", wd_final.Date.AddDays(1), "pcomprador", wn_comprador,
                              "pentrega1", wd_entregainicio.Date, "pentrega2", wd_entregafinal.Date.AddDays(1)) Then
            Return New DataSet
        End If
        For Each lin As DataRow In ds.Tables("pedidos").Rows
            ' Each row's share is the order total divided by the number of instalments, rounded to
            ' 2 places with .NET's default to-even rounding: 1000 over 3 gives 333.33 per row.
            ' qtdevezes is already 1 when null, and Math.Max keeps a stored 0 from dividing by
            ' zero.
            lin("vlparcela") = Math.Round(If(IsDBNull(lin("vltotal")), 0, lin("vltotal")) / Math.Max(CInt(lin("qtdevezes")), 1), 2)
            ' ano_mes uses the same "yyyy/MM" format as the chart rows, so a detail row can be
            ' matched to its chart bar.
            If Not IsDBNull(lin("dtvencimento")) Then lin("ano_mes") = Format(CDate(lin("dtvencimento")), "yyyy/MM")
        Next
        ds.Tables.Add(a7_grafico_mes(ds.Tables("pedidos"), "dtvencimento", "vlparcela"))
        Return ds
    End Function

    ' Orders due in the period (wl_dataentregaalterada: pending ones overdue count from today) with the value
    ' to receive (wl_somentesaldo) or the whole order; comprador/loja 0 = all.
    Public Function dsFinanceiro_previsao_pedidos_mes_saldo(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_comprador As Integer, ByVal wl_somentesaldo As Boolean, ByVal wl_dataentregaalterada As Boolean, ByVal wn_loja As Integer) As DataTable
        ' With wl_dataentregaalterada, an order that still has a balance and a delivery date
        ' before today is treated as delivered today. The same expression is used in the select
        ' and in both bounds, so such orders fall into the period that contains today.
        Dim wc_entrega As String = If(wl_dataentregaalterada, "(case when pedcompra.saldo>0 and pedcompra.dtentrega<@phoje then @phoje else pedcompra.dtentrega end)", "pedcompra.dtentrega")
        ' With wl_somentesaldo, the value is the remaining quantity of each item times its cost,
        ' summed per order and 0 when there are no items; otherwise it is the stored order total.
        Dim wc_valor As String = If(wl_somentesaldo, "isnull((select sum(pedcompra_item.saldo*pedcompra_item.precocusto) from pedcompra_item where pedcompra_item.cod_pedcompra=pedcompra.codigo),0)", "pedcompra.vltotal")
        ' A store filter of 0 turns off the exists test; otherwise an order qualifies when any of
        ' its items is for that store, and its whole value is still counted.
        Dim tb As DataTable = wsb_consulta(wn_registro, "retorno", "select pedcompra.codigo,pedcompra.codigopedido,fornecedor.fantasia,pedcompra.cod_formapagto,pedcompra.cod_fornecedor," & wc_entrega & " as dtentrega," & wc_valor & " as vltotal" &
                                          ",0 as mes,0 as ano from pedcompra inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo where " & wc_entrega & ">=@pinicio and " & wc_entrega & "<@pfinal" &
                                          " and (pedcompra.cod_comprador=@pcomprador or @pcomprador=0) and (@ploja=0 or exists (select 1 from pedcompra_item where pedcompra_item.cod_pedcompra=pedcompra.codigo and pedcompra_item.cod_loja=@ploja))" &
                                          If(wl_somentesaldo, " and pedcompra.saldo>0", "") & " order by dtentrega",
                                          "phoje", Today, "pinicio", wd_inicio.Date, "pfinal", wd_final.Date.AddDays(1), "pcomprador", wn_comprador, "ploja", wn_loja)
        ' mes and ano come from the returned dtentrega, which is the shifted date when
        ' wl_dataentregaalterada is on.
        For Each lin As DataRow In tb.Rows
            lin("mes") = CDate(lin("dtentrega")).Month
            lin("ano") = CDate(lin("dtentrega")).Year
        Next
        Return tb
    End Function

    Public Function dsFornecedor_fornecedor_resumo(ByVal wn_registro As Integer) As DataTable
        ' The summary list of suppliers is ordered by fantasia.
        Return wsb_consulta(wn_registro, "retorno", "select codigo,fantasia,razao from fornecedor order by fantasia")
    End Function

    ' Key of the sales analysis: 1 marca, 2 grupo, 3 genero, 4 categoria.
    Private Function a7_modalidade(ByVal wn_modalidade As Integer) As String
        ' Both 2 and any unlisted value give "grupo", so an unknown modality still builds a valid
        ' query.
        Select Case wn_modalidade
            Case 1 : Return "marca"
            Case 3 : Return "genero"
            Case 4 : Return "categoria"
            Case Else : Return "grupo"
        End Select
    End Function

    ' Sales per key in the period ordered by quantity (ordem 1) or value; wn_top > 0 keeps the first ones.
    Public Function dsGerencialVendasAnaliseGrafica_lista(ByVal wn_registro As Integer, ByVal wn_ordem As Integer, ByVal wn_top As Integer, ByVal wn_modalidade As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal tbLojas As DataTable) As DataTable
        Dim wc_tab As String = a7_modalidade(wn_modalidade)
        ' With no top given, Integer.MaxValue as @ptop lets every group through. The period uses
        ' .Date with "<=", so sales with a time of day on the final date are left out.
        Dim wo As New List(Of Object)({"pinicio", wd_inicio.Date, "pfinal", wd_final.Date, "ptop", If(wn_top > 0, wn_top, Integer.MaxValue)})
        ' The key name comes only from a7_modalidade's fixed set and is concatenated into the join
        ' "modelo.cod_<key>". wo is passed to wsb_filtro_lista inside this SQL argument, which VB
        ' evaluates before the later wo.ToArray argument, so whatever it adds to wo is in the
        ' array.
        Return wsb_consulta(wn_registro, "retorno", "select top (@ptop) " & wc_tab & ".codigo," & wc_tab & ".descricao,sum(venda_item.qtde*venda_item.precoliquido) as total_venda,sum(venda_item.qtde) as total_qtde" & a2_venda_modelo &
                           " inner join " & wc_tab & " on modelo.cod_" & wc_tab & "=" & wc_tab & ".codigo where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal" & wsb_filtro_lista("venda_cabec.cod_loja", tbLojas, "ploja", wo) &
                           " group by " & wc_tab & ".codigo," & wc_tab & ".descricao order by " & If(wn_ordem = 1, "sum(venda_item.qtde) desc", "sum(venda_item.qtde*venda_item.precoliquido) desc"), wo.ToArray)
    End Function

    ' Current stock per key.
    Public Function dsGerencialVendasAnaliseGrafica_grafico(ByVal wn_registro As Integer, ByVal wn_modalidade As Integer, ByVal tbLojas As DataTable) As DataTable
        Dim wc_tab As String = a7_modalidade(wn_modalidade)
        Dim wo As New List(Of Object)
        ' The stock is summed from all current rows with no period; models without a value for the
        ' chosen key are excluded. The codigo column lines up with the codigo of the list query.
        Return wsb_consulta(wn_registro, "retorno", "select modelo.cod_" & wc_tab & " as codigo,sum(estoque.qtde) as total_estoque from estoque inner join modelo on estoque.cod_modelo=modelo.codigo where modelo.cod_" & wc_tab & " is not null" &
                           wsb_filtro_lista("estoque.cod_loja", tbLojas, "ploja", wo) & " group by modelo.cod_" & wc_tab, wo.ToArray)
    End Function

    ' Models with stock at the store; the brand or category variants narrow them.
    Public Function dsInventario_modelos_com_estoque(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer) As DataTable
        ' An empty filter leaves @pcodigo unused, so its 0 has no effect.
        Return a7_modelos_com_estoque(wn_registro, wn_cod_loja, "", 0)
    End Function

    Public Function dsInventario_modelos_com_estoque_marca(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wn_codmarca As Integer) As DataTable
        Return a7_modelos_com_estoque(wn_registro, wn_cod_loja, " and modelo.cod_marca=@pcodigo", wn_codmarca)
    End Function

    Public Function dsInventario_modelos_com_estoque_categoria(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wn_codcategoria As Integer) As DataTable
        Return a7_modelos_com_estoque(wn_registro, wn_cod_loja, " and modelo.cod_categoria=@pcodigo", wn_codcategoria)
    End Function

    Private Function a7_modelos_com_estoque(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wc_filtro As String, ByVal wn_codigo As Integer) As DataTable
        Return wsb_consulta(wn_registro, "retorno", "select modelo.codigo,modelo.descricao,modelo.cod_marca from modelo where exists (select 1 from estoque where estoque.cod_modelo=modelo.codigo and estoque.cod_loja=@ploja and estoque.qtde<>0)" & wc_filtro &
                           " order by modelo.descricao", "ploja", wn_cod_loja, "pcodigo", wn_codigo)
    End Function

    Private Const a7_produto_campos As String = "select produto.codigo,produto.codbarras,modelo.codigo as modelo_codigo,modelo.descricao as modelo_descricao,marca.descricao as marca_descricao,modelo_cor.cor_aux,tamanho.descricao as tamanho_descricao" &
        ",isnull((select sum(estoque.qtde) from estoque where estoque.cod_produto=produto.codigo and estoque.cod_loja=@ploja),0) as estoque from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo" &
        " inner join modelo on modelo_cor.cod_modelo=modelo.codigo left join marca on modelo.cod_marca=marca.codigo left join tamanho on produto.cod_tamanho=tamanho.codigo"

    ' The product read (by codbarras, or codean with tipo 2, codproprio with tipo 3) with its stock at the store.
    Public Function dsInventario_sortido(ByVal wn_registro As Integer, ByVal wc_codbarras As String, ByVal wn_codigoloja As Integer, ByVal wn_tipo As Integer) As DataTable
        ' Any wn_tipo other than 2 or 3 searches codbarras; the code read is trimmed before
        ' comparing.
        Dim wc_campo As String = If(wn_tipo = 2, "produto.codean", If(wn_tipo = 3, "produto.codproprio", "produto.codbarras"))
        Return wsb_consulta(wn_registro, "retorno", a7_produto_campos & " where " & wc_campo & "=@pcodigo", "ploja", wn_codigoloja, "pcodigo", Trim(wc_codbarras))
    End Function

    ' The products of one model with their stock at the store.
    Public Function dsInventario_sortido_produtos(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wn_codigoloja As Integer) As DataTable
        ' Replace puts an unchecked "marcar" column first; it depends on "select produto.codigo"
        ' appearing only at the start of the shared constant. Sizes are ordered by tamanho.ordem,
        ' not by their description.
        Return wsb_consulta(wn_registro, "retorno", a7_produto_campos.Replace("select produto.codigo", "select cast(0 as bit) as marcar,produto.codigo") & " where modelo.codigo=@pmodelo order by modelo_cor.cor_aux,tamanho.ordem", "ploja", wn_codigoloja, "pmodelo", wn_codigomodelo)
    End Function

    ' True when another bill has the same supplier CNPJ key and number, or the same access key.
    Public Function dsPagar_DuplicidadeNF(ByVal wn_registro As Integer, ByVal wc_chavecnpj As Integer, ByVal wc_nota As String, ByVal wn_codigolancamento As Integer, ByVal wc_chaveacesso As String) As Boolean
        ' codigo<>@pcodigo keeps the bill being edited from matching itself; an empty access key
        ' skips the second test, so only supplier key plus number is checked then.
        Dim tb As DataTable = wsb_consulta(wn_registro, "retorno", "select count(*) from cp_nota where codigo<>@pcodigo and ((chavecnpj=@pchavecnpj and nota=@pnota) or (@pchaveacesso<>'' and chaveacesso=@pchaveacesso))",
                                          "pcodigo", wn_codigolancamento, "pchavecnpj", wc_chavecnpj, "pnota", Trim(wc_nota), "pchaveacesso", Trim(wc_chaveacesso))
        ' A count query always returns a row, so no rows is taken as a failed query and raised
        ' with the last error text.
        If tb.Rows.Count = 0 Then Throw New Exception(wsb_ultimo_erro)
        Return tb.Rows(0)(0) > 0
    End Function

    ' One bill with its descriptions and linked purchase orders.
    Public Function dsPagar_consulta_cnota_codigo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As DataTable
        Dim tb As DataTable = wsb_consulta(wn_registro, "retorno", "select cp_nota.*,cp_ccusto.descricao as ccusto_descricao,fornecedor.fantasia as fornecedor_descricao,fornecedor.razao,cp_grupo.descricao as grupo_descricao,cp_subgrupo.descricao as subgrupo_descricao" &
                                          ",usuario.descricao as usuario_descricao,fornecedor_endereco.cnpj,cast('' as varchar(200)) as relacao_pedidos,cast(0 as decimal(18,2)) as diferencapedido from cp_nota left join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo" &
                                          " left join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo left join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo left join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo" &
                                          " left join usuario on cp_nota.cod_usuario=usuario.codigo left join fornecedor_endereco on cp_nota.chavecnpj=fornecedor_endereco.chave where cp_nota.codigo=@pcodigo", "pcodigo", wn_codigo)
        ' When the bill is not found, the empty table is returned without reading its orders.
        If tb.Rows.Count = 0 Then Return tb
        ' The Integer code is passed to a String parameter; dsPagar_consulta_pedcompra turns it
        ' back into a number.
        Dim tbPedidos As DataTable = dsPagar_consulta_pedcompra(wn_registro, wn_codigo)
        Dim wn_total As Decimal = 0
        For Each ped As DataRow In tbPedidos.Rows
            ' Order numbers are joined with spaces, and Trim drops the leading space of the first,
            ' e.g. "101 102".
            tb.Rows(0)("relacao_pedidos") = Trim(tb.Rows(0)("relacao_pedidos") & " " & ped("codigopedido"))
            wn_total += If(IsDBNull(ped("vltotal")), 0, ped("vltotal"))
        Next
        ' diferencapedido is the gross value minus the summed order totals: 1500 against orders of
        ' 1000 and 400 gives 100. It stays 0 when there are no orders or no gross value.
        If tbPedidos.Rows.Count > 0 And Not IsDBNull(tb.Rows(0)("vlbruto")) Then tb.Rows(0)("diferencapedido") = tb.Rows(0)("vlbruto") - wn_total
        Return tb
    End Function

    ' Purchase orders linked to a bill.
    Public Function dsPagar_consulta_pedcompra(ByVal wn_registro As Integer, ByVal wn_codnota As String) As DataTable
        Return wsb_consulta(wn_registro, "retorno", "select pedcompra.codigo,pedcompra.codigopedido,fornecedor.fantasia,pedcompra.dtemissao,pedcompra.dtentrega,formapagto.descricao as formapagto_descricao,pedcompra.vltotal,pedcompra.qtde" &
                           ",pedcompra.recebido as qtdrecebida,pedcompra.saldo,pedcompra_status.descricao as status_descricao from cp_notapedido inner join pedcompra on cp_notapedido.cod_pedido=pedcompra.codigo" &
                           " left join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo left join formapagto on pedcompra.cod_formapagto=formapagto.codigo left join pedcompra_status on pedcompra.cod_status=pedcompra_status.codigo" &
                           " where cp_notapedido.cod_nota=@pnota order by pedcompra.codigopedido", "pnota", CInt(Val(wn_codnota)))
    End Function

    ' Expenses per group/subgroup (or per supplier) of the listed cost centres: open by due date (tipo 1),
    ' paid by payment date (2) or paid by due date (3).
    Private Function a7_despesas(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal tbCentros As DataTable, ByVal wl_fornecedor As Boolean) As DataTable
        ' Open bills (tipo 1) use status 1 and any other tipo uses status 2. The period is taken
        ' with .Date and "<=" on both ends.
        Dim wo As New List(Of Object)({"pinicio", wd_dtinicio.Date, "pfinal", wd_dtfinal.Date, "pstatus", If(wn_tipo = 1, 1, 2)})
        ' Tipo 3 reads paid bills but filters them by due date, while tipo 2 filters them by
        ' payment date.
        Dim wc_data As String = If(wn_tipo = 2, "cp_titulo.dtpagamento", "cp_titulo.dtvencimento")
        ' The same key list is used for group by and order by, matching the non-aggregate columns
        ' selected below. The inner joins leave out bills without a supplier or subgroup.
        Dim wc_chave As String = If(wl_fornecedor, "fornecedor.fantasia,cp_grupo.descricao,cp_subgrupo.descricao", "cp_grupo.descricao,cp_subgrupo.descricao,cp_nota.cod_subgrupo")
        Return wsb_consulta(wn_registro, "retorno", "select sum(" & If(wn_tipo = 1, "cp_titulo.vloriginal", "cp_titulo.vlpago") & ") as valor," & If(wl_fornecedor, "fornecedor.fantasia,", "") & "cp_grupo.descricao as grupo_descricao,cp_subgrupo.descricao as subgrupo_descricao" & If(wl_fornecedor, "", ",cp_nota.cod_subgrupo") &
                           " from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo inner join cp_grupo on cp_subgrupo.cod_grupo=cp_grupo.codigo" &
                           " where cp_titulo.cod_status=@pstatus and " & wc_data & ">=@pinicio and " & wc_data & "<=@pfinal" & wsb_filtro_lista("cp_nota.cod_ccusto", tbCentros, "pcentro", wo) &
                           " group by " & wc_chave & " order by " & wc_chave, wo.ToArray)
    End Function

    ''' <summary>
    ''' Grouped by group and subgroup, with cod_subgrupo as an extra column.
    ''' </summary>
    Public Function dsPagar_despesas_acumuladas_centro_varios(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal tbCentros As DataTable) As DataTable
        Return a7_despesas(wn_registro, wd_dtinicio, wd_dtfinal, wn_tipo, tbCentros, False)
    End Function

    ''' <summary>
    ''' Grouped by supplier first, then group and subgroup, without cod_subgrupo.
    ''' </summary>
    Public Function dsPagar_despesas_acumuladas_centro_varios_fornecedor(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal tbCentros As DataTable) As DataTable
        Return a7_despesas(wn_registro, wd_dtinicio, wd_dtfinal, wn_tipo, tbCentros, True)
    End Function
#End Region

End Module
