Partial Module WebServiceLocal

#Region "compras e vendas agrupadas"
    ' Orders due in the period (pedidos) and the buyers' quotas of the listed months (cotas: cod_comprador, cotatotal).
    Public Function dsCR_compras_e_cotas(ByVal wn_registro As Integer, ByVal wd_dtentrega1 As Date, ByVal wd_dtentrega2 As Date, ByVal tbMesAno As DataTable) As DataSet
        Dim ds As New DataSet
        ' The delivery window is half-open. The upper bound is the day after wd_dtentrega2, so
        ' orders delivered at any hour of the last day are kept: a range from the 1st to the 31st
        ' becomes dtentrega >= the 1st and < the next month's 1st. dataref and referencia come
        ' back as placeholder columns and are filled in below.
        If Not wsb_consulta_ds(wn_registro, ds, "pedidos", "select pedcompra.codigo,pedcompra.codigopedido,pedcompra.cod_comprador,comprador.descricao as comprador,pedcompra.dtentrega,pedcompra.vltotal,pedcompra.vltotal as valorbase" &
                              ",pedcompra.dtentrega as dataref,cast('' as varchar(7)) as referencia from pedcompra left join comprador on pedcompra.cod_comprador=comprador.codigo" &
                              " where pedcompra.dtentrega>=@pinicio and pedcompra.dtentrega<@pfinal order by comprador.descricao,pedcompra.dtentrega", "pinicio", wd_dtentrega1.Date, "pfinal", wd_dtentrega2.Date.AddDays(1)) Then
            ' If the orders query fails, the caller gets a DataSet with no tables at all, not a
            ' partial one.
            Return New DataSet
        End If
        For Each lin As DataRow In ds.Tables("pedidos").Rows
            If Not IsDBNull(lin("dtentrega")) Then
                ' Each delivery date is moved to the first day of its month. A delivery on the
                ' 17th of month 3 gets dataref on the 1st of that month and referencia "03/" plus
                ' the four-digit year, so orders can be grouped by month.
                lin("dataref") = New Date(CDate(lin("dtentrega")).Year, CDate(lin("dtentrega")).Month, 1)
                lin("referencia") = Format(CDate(lin("dtentrega")), "MM/yyyy")
            End If
        Next
        ' Every quota row of every buyer is read. The month filter is applied in memory against
        ' tbMesAno.
        Dim tbCotas As DataTable = wsb_consulta(wn_registro, "retorno", "select cod_comprador,mes,ano,cota from cota_comprador")
        ' A quota result with no columns ends the call with an empty DataSet, and the orders
        ' already loaded are discarded.
        If tbCotas.Columns.Count = 0 Then Return New DataSet
        ' This table is built by hand so that it holds one row per buyer, with the quota summed
        ' over the months listed in tbMesAno.
        Dim tb As New DataTable("cotas")
        tb.Columns.Add("cod_comprador", GetType(Integer))
        tb.Columns.Add("cotatotal", GetType(Decimal))
        For Each cota As DataRow In tbCotas.Rows
            ' tbMesAno must have mes and ano columns. A quota whose month and year are not listed
            ' is skipped. Duplicate rows in tbMesAno do not double-count, because only a match
            ' count of zero is tested.
            If tbMesAno.Select("mes=" & cota("mes") & " and ano=" & cota("ano")).Length = 0 Then Continue For
            ' The first listed quota of a buyer adds a row. Later quotas of the same buyer are
            ' added to that row.
            Dim achou() As DataRow = tb.Select("cod_comprador=" & cota("cod_comprador"))
            If achou.Length = 0 Then
                tb.Rows.Add(cota("cod_comprador"), cota("cota"))
            Else
                ' For example, quotas of 1000 for month 3 and 1500 for month 4, both listed, give
                ' one row with cotatotal 2500.
                achou(0)("cotatotal") += cota("cota")
            End If
        Next
        ' The result holds pedidos and cotas. cotas has zero rows when no listed month has any
        ' quota.
        ds.Tables.Add(tb)
        Return ds
    End Function

    ' For one store: purchases of the month (by order date, tipodata 1, or delivery date) and sales of
    ' the period, each per grupo (tipo 1), genero (2) or categoria (3) as codigo_geral, descricao_geral, valor_total.
    Public Function dsCR_compras_grafico_guia_data_compra_entrega(ByVal wn_registro As Integer, ByVal wd_iniciocompras As Date, ByVal wd_finalcompras As Date, ByVal wd_iniciovendas As Date, ByVal wd_finalvendas As Date, ByVal wn_loja As Integer, ByVal wn_tipo As Integer, ByVal wn_tipodata As Integer) As DataSet
        Dim ds As New DataSet
        ' The returned string is used both as the joined table name and as the suffix of modelo's
        ' cod_ column. It must name a table that has codigo and descricao and a matching column on
        ' modelo.
        Dim wc_tab As String = a3_chave_tipo(wn_tipo)
        ' Any wn_tipodata other than 1 filters by delivery date.
        Dim wc_data As String = If(wn_tipodata = 1, "pedcompra.dtemissao", "pedcompra.dtentrega")
        ' Purchases are valued at qtde times precocusto over a half-open range that ends the day
        ' after wd_finalcompras, and wn_loja 0 means every store. Because of OrElse, the sales
        ' query runs only after the purchases query succeeds. Sales compare dtvenda with <= the
        ' final date rather than a next-day bound.
        If Not wsb_consulta_ds(wn_registro, ds, "compras", "select modelo.cod_" & wc_tab & " as codigo_geral," & wc_tab & ".descricao as descricao_geral,sum(pedcompra_item.qtde*pedcompra_item.precocusto) as valor_total" &
                              " from pedcompra_item inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo inner join modelo on pedcompra_item.cod_modelo=modelo.codigo left join " & wc_tab & " on modelo.cod_" & wc_tab & "=" & wc_tab & ".codigo" &
                              " where " & wc_data & ">=@pinicio and " & wc_data & "<@pfinal and (pedcompra_item.cod_loja=@ploja or @ploja=0) group by modelo.cod_" & wc_tab & "," & wc_tab & ".descricao",
                              "pinicio", wd_iniciocompras.Date, "pfinal", wd_finalcompras.Date.AddDays(1), "ploja", wn_loja) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "vendas", "select modelo.cod_" & wc_tab & " as codigo_geral," & wc_tab & ".descricao as descricao_geral,sum(venda_item.qtde*venda_item.precoliquido) as valor_total" & a2_venda_modelo &
                              " left join " & wc_tab & " on modelo.cod_" & wc_tab & "=" & wc_tab & ".codigo where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and (venda_cabec.cod_loja=@ploja or @ploja=0)" &
                              " group by modelo.cod_" & wc_tab & "," & wc_tab & ".descricao", "pinicio", wd_iniciovendas.Date, "pfinal", wd_finalvendas.Date, "ploja", wn_loja) Then
            ' A failure in either query returns an empty DataSet, even when purchases were already
            ' loaded.
            Return New DataSet
        End If
        Return ds
    End Function

    ' Sales of the period through the item filters shared by the grouped reports ("V" lists are applied,
    ' "T" means all), grouped by wc_grupo; wc_campos are the key columns of the select.
    Private Function a4_agrupado(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_marca As Integer, ByVal wn_codtipo As Integer, ByVal wn_loja As Integer,
                                 ByVal wc_grupo As String, ByVal tbGrupos As DataTable, ByVal wc_genero As String, ByVal tbGeneros As DataTable, ByVal wc_categoria As String, ByVal tbCategorias As DataTable,
                                 ByVal wc_extra As String, ByVal wo As List(Of Object), ByVal wc_campos As String, ByVal wc_join As String, ByVal wc_agrupar As String) As DataTable
        ' The shared parameters are appended after any the caller has already put in wo, so caller
        ' parameter names must differ from these. A value of 0 for marca, tipo or loja turns that
        ' filter off through the "or @p=0" tests.
        wo.AddRange({"pinicio", wd_inicio.Date, "pfinal", wd_final.Date, "pmarca", wn_marca, "ptipo", wn_codtipo, "ploja", wn_loja})
        ' wc_extra is appended as it stands, so it must begin with " and".
        Dim wc_where As String = " where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and (modelo.cod_marca=@pmarca or @pmarca=0) and (venda_cabec.cod_tipo=@ptipo or @ptipo=0) and (venda_cabec.cod_loja=@ploja or @ploja=0)" & wc_extra
        ' Only "V" adds a list filter. Any other value, "T" included, leaves that dimension
        ' unfiltered. wsb_filtro_lista receives the same wo list that is later passed to the
        ' query.
        If wc_grupo = "V" Then wc_where &= wsb_filtro_lista("modelo.cod_grupo", tbGrupos, "pgrupo", wo)
        If wc_genero = "V" Then wc_where &= wsb_filtro_lista("modelo.cod_genero", tbGeneros, "pgenero", wo)
        If wc_categoria = "V" Then wc_where &= wsb_filtro_lista("modelo.cod_categoria", tbCategorias, "pcategoria", wo)
        ' wc_agrupar must list the same non-aggregated columns as wc_campos (constant casts
        ' aside), or the group by fails. qtde_vendas counts each sale once however many items it
        ' has, and a null pontos counts as 0. valor_PA, valor_TM and meta come back as zero
        ' columns for the caller to fill.
        Return wsb_consulta(wn_registro, "retorno", "select " & wc_campos & ",sum(venda_item.qtde) as qtde_total,count(distinct venda_cabec.codigo) as qtde_vendas,sum(venda_item.qtde*venda_item.precoliquido) as valor_total" &
                           ",sum(venda_item.qtde*venda_item.desconto_v) as desconto_total,sum(venda_item.qtde*venda_item.precocusto) as custo_total,sum(venda_item.qtde*isnull(modelo_cor.pontos,0)) as pontos_total" &
                           ",cast(0 as decimal(18,2)) as valor_PA,cast(0 as decimal(18,2)) as valor_TM,cast(0 as decimal(18,2)) as meta" & a2_venda_modelo & wc_join & wc_where & " group by " & wc_agrupar, wo.ToArray)
    End Function

    ' Sales per store; hours ("HH:mm:ss", "" = all day) narrow the sale time, vendascashback 2 keeps only sales that earned cashback.
    Public Function dsCR_agrupado_loja_marca_grupo_base_zero(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_cod_marca As Integer, ByVal wn_codtipo As Integer, ByVal wc_grupo As String, ByVal tbGrupos As DataTable, ByVal wc_genero As String, ByVal tbGeneros As DataTable,
                                                              ByVal wc_hrInicio As String, ByVal wc_hrfinal As String, ByVal wn_codloja As Integer, ByVal wn_basezero As Integer, ByVal wn_vendascashback As Integer) As DataTable
        Dim wo As New List(Of Object)
        Dim wc_extra As String = ""
        ' Both hours must be non-empty; with only one given, no time filter is applied.
        ' TimeSpan.Parse throws on a malformed value, and the exception reaches the caller.
        If wc_hrInicio <> "" And wc_hrfinal <> "" Then
            wc_extra &= " and venda_cabec.hrvenda>=@phrinicio and venda_cabec.hrvenda<=@phrfinal"
            wo.AddRange({"phrinicio", TimeSpan.Parse(wc_hrInicio), "phrfinal", TimeSpan.Parse(wc_hrfinal)})
        End If
        ' Any value of wn_vendascashback other than 2 adds no filter.
        If wn_vendascashback = 2 Then wc_extra &= " and venda_cabec.cod_cashback is not null"
        ' categoria is fixed to "T", so this report never filters by categoria. vendacompara and
        ' resultadovenda come back as zeros for the caller to fill.
        Return a4_agrupado(wn_registro, wd_inicio, wd_final, wn_cod_marca, wn_codtipo, wn_codloja, wc_grupo, tbGrupos, wc_genero, tbGeneros, "T", Nothing, wc_extra, wo,
                           "venda_cabec.cod_loja,cast(0 as decimal(18,2)) as vendacompara,cast(0 as decimal(18,2)) as resultadovenda", "", "venda_cabec.cod_loja")
    End Function

    ' Sales per seller; wl_cadastro keeps sales to customers registered from wd_cadastro on.
    Public Function dsCR_agrupado_vendedor_marca_tipo_grupo_categoria(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_cod_marca As Integer, ByVal wn_codtipo As Integer, ByVal wc_grupo As String, ByVal tbGrupos As DataTable, ByVal wc_genero As String, ByVal tbGeneros As DataTable,
                                                                       ByVal wc_categoria As String, ByVal wn_codloja As Integer, ByVal tbCategorias As DataTable, ByVal wl_cadastro As Boolean, ByVal wd_cadastro As Date) As DataTable
        Dim wo As New List(Of Object)
        Dim wc_extra As String = ""
        ' The customer filter is a subquery on clientes that keeps datacadastro on or after the
        ' date part of wd_cadastro.
        If wl_cadastro Then
            wc_extra = " and venda_cabec.codcliente in (select codigo from clientes where datacadastro>=@pcadastro)"
            wo.AddRange({"pcadastro", wd_cadastro.Date})
        End If
        ' Rows are per seller and carry the seller's own cod_loja and cod_tipo from vendedor.
        ' wn_codloja still filters on the sale's cod_loja, so when it is set, a seller's sales at
        ' other stores are left out. The inner join drops sales whose seller has no vendedor row.
        Return a4_agrupado(wn_registro, wd_inicio, wd_final, wn_cod_marca, wn_codtipo, wn_codloja, wc_grupo, tbGrupos, wc_genero, tbGeneros, wc_categoria, tbCategorias, wc_extra, wo,
                           "venda_cabec.cod_vendedor,vendedor.cod_loja,vendedor.cod_tipo,cast(0 as decimal(18,2)) as metaperiodo,cast(0 as decimal(18,2)) as metaperiodoreais,cast(0 as decimal(18,2)) as metaperiododif",
                           " inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo", "venda_cabec.cod_vendedor,vendedor.cod_loja,vendedor.cod_tipo")
    End Function

    ' Sales per seller group.
    Public Function dsCR_agrupado_grupo_vendedor(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_cod_marca As Integer, ByVal wn_codtipo As Integer, ByVal wc_grupo As String, ByVal tbGrupos As DataTable, ByVal wc_genero As String, ByVal tbGeneros As DataTable,
                                                 ByVal wc_categoria As String, ByVal tbCategorias As DataTable) As DataTable
        ' The store is fixed at 0, so every store is included. Sellers with no matching
        ' vendedor_grupo row still appear, with a null descricao.
        Return a4_agrupado(wn_registro, wd_inicio, wd_final, wn_cod_marca, wn_codtipo, 0, wc_grupo, tbGrupos, wc_genero, tbGeneros, wc_categoria, tbCategorias, "", New List(Of Object),
                           "vendedor.cod_grupovendedor,vendedor_grupo.descricao", " inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo left join vendedor_grupo on vendedor.cod_grupovendedor=vendedor_grupo.codigo",
                           "vendedor.cod_grupovendedor,vendedor_grupo.descricao")
    End Function
#End Region

End Module
