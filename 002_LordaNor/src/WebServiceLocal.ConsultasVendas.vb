Partial Module WebServiceLocal

#Region "consultas de vendas"
    ''' <summary>
    ''' Join chain appended right after a select list: venda_item to venda_cabec to produto to
    ''' modelo_cor to modelo, so every query that uses it can filter and group sale lines by model
    ''' fields such as marca, grupo, genero and categoria.
    ''' </summary>
    Private Const a2_venda_modelo As String = " from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo inner join produto on venda_item.cod_produto=produto.codigo" &
        " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo"
    ''' <summary>
    ''' Per-line sums weighted by quantity (net price, cost and discount times qtde); the aliases
    ''' total_qtde, total_venda, total_custo and total_desconto are the column names later code
    ''' reads, e.g. total_qtde in the days-to-run-out loop.
    ''' </summary>
    Private Const a2_somas As String = "sum(venda_item.qtde) as total_qtde,sum(venda_item.precoliquido*venda_item.qtde) as total_venda,sum(venda_item.precocusto*venda_item.qtde) as total_custo,sum(venda_item.desconto_v*venda_item.qtde) as total_desconto"

    ' Sales of one year per month (loja 0 = all stores).
    Public Function dsCR_vendas_loja_ano(ByVal wn_registro As Integer, ByVal wn_ano As Integer, ByVal wn_loja As Integer) As DataTable
        ' Only months that had sales come back as rows, so a year with sales in three months
        ' yields three rows, not twelve.
        Return wsb_consulta(wn_registro, "retorno", "select month(dtvenda) as mesvenda,sum(vlliquido) as total_venda from venda_cabec where year(dtvenda)=@pano and (cod_loja=@ploja or @ploja=0) group by month(dtvenda) order by month(dtvenda)",
                           "pano", wn_ano, "ploja", wn_loja)
    End Function

    ' Sales per store in the twelve months ending at wn_mes/wn_ano: lojas, and vendas with indice 0 (oldest month) to 11.
    Public Function dsCR_vendasloja_comparativo_anual(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_marca As Integer, ByVal wn_grupo As Integer, ByVal wn_genero As Integer, ByVal wn_categoria As Integer) As DataSet
        Dim ds As New DataSet
        ' Last day of the chosen month: first of the month, plus one month, minus one day; for
        ' wn_mes 3 this is the last day of March.
        Dim wd_final As Date = New Date(wn_ano, wn_mes, 1).AddMonths(1).AddDays(-1)
        ' First day of the month eleven months earlier, so with the end month the window covers
        ' twelve months; for wn_mes 3 it starts on the first of April of the year before.
        Dim wd_inicio As Date = New Date(wn_ano, wn_mes, 1).AddMonths(-11)
        ' Both tables are filled into the same DataSet; OrElse skips the second query once the
        ' first fails, and any failure yields an empty DataSet rather than a partial one.
        If Not wsb_consulta_ds(wn_registro, ds, "lojas", "select codigo,fantasia from loja where ativoretaguarda=1 order by codigo") OrElse
           Not wsb_consulta_ds(wn_registro, ds, "vendas", "select venda_cabec.cod_loja,year(venda_cabec.dtvenda) as ano,month(venda_cabec.dtvenda) as mes,sum(venda_item.precoliquido*venda_item.qtde) as valor" & a2_venda_modelo &
                              " where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and (modelo.cod_marca=@pmarca or @pmarca=0) and (modelo.cod_grupo=@pgrupo or @pgrupo=0)" &
                              " and (modelo.cod_genero=@pgenero or @pgenero=0) and (modelo.cod_categoria=@pcategoria or @pcategoria=0) group by venda_cabec.cod_loja,year(venda_cabec.dtvenda),month(venda_cabec.dtvenda)",
                              "pinicio", wd_inicio, "pfinal", wd_final, "pmarca", wn_marca, "pgrupo", wn_grupo, "pgenero", wn_genero, "pcategoria", wn_categoria) Then
            Return New DataSet
        End If
        ' The month position is added on the client after loading, since the query groups by year
        ' and month separately.
        ds.Tables("vendas").Columns.Add("indice", GetType(Integer))
        For Each lin As DataRow In ds.Tables("vendas").Rows
            ' Months counted from year*12+month; with a start in April of year Y, a row for March
            ' of Y+1 gives (Y+1)*12+3 - (Y*12+4) = 11, and the start month gives 0.
            lin("indice") = (lin("ano") * 12 + lin("mes")) - (wd_inicio.Year * 12 + wd_inicio.Month)
        Next
        Return ds
    End Function

    ' Sales per day of the stores wn_lojainicio to wn_lojafinal, only on the week days ticked.
    Public Function dsCR_vendas_dia_semana(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer, ByVal wn_lojafinal As Integer, ByVal wl_dom As Boolean, ByVal wl_seg As Boolean, ByVal wl_ter As Boolean, ByVal wl_qua As Boolean, ByVal wl_qui As Boolean, ByVal wl_sex As Boolean, ByVal wl_sab As Boolean) As DataTable
        ' A final store of 0 narrows the range to the single start store, while a start store of 0
        ' turns the store filter off in the query.
        If wn_lojafinal = 0 Then wn_lojafinal = wn_lojainicio
        ' Both dates are reduced to their date part; the store range is inclusive at both ends.
        Dim tb As DataTable = wsb_consulta(wn_registro, "retorno", "select sum(vlliquido) as total_venda,dtvenda from venda_cabec where dtvenda>=@pinicio and dtvenda<=@pfinal and ((cod_loja>=@plojainicio and cod_loja<=@plojafinal) or @plojainicio=0) group by dtvenda order by dtvenda",
                                          "pinicio", wd_inicio.Date, "pfinal", wd_final.Date, "plojainicio", wn_lojainicio, "plojafinal", wn_lojafinal)
        ' A table without columns is handed back unchanged, before any column is read from it.
        If tb.Columns.Count = 0 Then Return tb
        ' The order Sunday to Saturday matches DayOfWeek values 0 to 6, so the enum value indexes
        ' this array directly.
        Dim wl_dias() As Boolean = {wl_dom, wl_seg, wl_ter, wl_qua, wl_qui, wl_sex, wl_sab}
        ' Runs backwards so RemoveAt never shifts a row that has not been checked yet.
        For i As Integer = tb.Rows.Count - 1 To 0 Step -1
            If Not wl_dias(CDate(tb.Rows(i)("dtvenda")).DayOfWeek) Then tb.Rows.RemoveAt(i)
        Next
        Return tb
    End Function

    ' Sales count (atendimentos) and value (vendas) per hour (0-23) and week day (1 = Sunday to 7).
    Public Function dsCR_horario_pico(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer) As DataTable
        ' Rows without hrvenda are excluded because the TimeSpan cast below would fail on DBNull.
        Dim tbVendas As DataTable = wsb_consulta(wn_registro, "retorno", "select dtvenda,hrvenda,vlliquido from venda_cabec where dtvenda>=@pinicio and dtvenda<=@pfinal and (cod_loja=@ploja or @ploja=0) and hrvenda is not null",
                                                "pinicio", wd_inicio.Date, "pfinal", wd_final.Date, "ploja", wn_codloja)
        If tbVendas.Columns.Count = 0 Then Return tbVendas
        Dim tb As New DataTable("retorno")
        tb.Columns.Add("hora", GetType(Integer))
        tb.Columns.Add("dia", GetType(Integer))
        tb.Columns.Add("atendimentos", GetType(Integer))
        tb.Columns.Add("vendas", GetType(Decimal))
        Dim lin As DataRow
        For Each venda As DataRow In tbVendas.Rows
            ' TimeSpan.Hours gives 0 to 23, so a sale at 14:35 lands in hour 14.
            Dim wn_hora As Integer = CType(venda("hrvenda"), TimeSpan).Hours
            ' DayOfWeek is 0 for Sunday; adding 1 gives the 1-to-7 range.
            Dim wn_dia As Integer = CDate(venda("dtvenda")).DayOfWeek + 1
            ' Finds the existing hour/day cell; the table holds at most 24*7 = 168 rows, one per
            ' pair.
            Dim achou() As DataRow = tb.Select("hora=" & wn_hora & " and dia=" & wn_dia)
            If achou.Length = 0 Then
                ' Rows.Add returns the new row, which starts with zero count and zero value so the
                ' increments below work on the first sale too.
                lin = tb.Rows.Add(wn_hora, wn_dia, 0, 0)
            Else
                lin = achou(0)
            End If
            lin("atendimentos") += 1
            ' A sale with null vlliquido still counts as an attendance but adds 0 to the value.
            lin("vendas") += If(IsDBNull(venda("vlliquido")), 0, venda("vlliquido"))
        Next
        Return tb
    End Function

    ' Best brands of the period by quantity (ordem 1) or value; loja/grupo 0 and an empty list leave the filter off.
    Public Function dsCR_melhores_marcas(ByVal wn_registro As Integer, ByVal wn_top As Integer, ByVal wn_ordem As Integer, ByVal wn_loja As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_grupo As Integer, ByVal tbCategorias As DataTable) As DataTable
        ' Parameters as alternating name/value pairs; the list is passed to wsb_filtro_lista
        ' inside the SQL argument, which is evaluated before wo.ToArray, so anything that call
        ' appends reaches the query.
        Dim wo As New List(Of Object)({"ptop", wn_top, "pinicio", wd_inicio.Date, "pfinal", wd_final.Date, "ploja", wn_loja, "pgrupo", wn_grupo})
        ' unb_estoque and unb_posicao are returned as int zeros so the result already carries
        ' those columns; wn_ordem 1 orders by quantity, any other value by net value.
        Return wsb_consulta(wn_registro, "retorno", "select top (@ptop) " & a2_somas & ",marca.descricao as marca_descricao,CAST(0 AS int) AS unb_estoque,CAST(0 AS int) AS unb_posicao,modelo.cod_marca as marca_codigo" & a2_venda_modelo &
                           " inner join marca on modelo.cod_marca=marca.codigo where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and (venda_cabec.cod_loja=@ploja or @ploja=0) and (modelo.cod_grupo=@pgrupo or @pgrupo=0)" &
                           wsb_filtro_lista("modelo.cod_categoria", tbCategorias, "pcategoria", wo) & " group by modelo.cod_marca,marca.descricao order by " & If(wn_ordem = 1, "sum(venda_item.qtde) desc", "sum(venda_item.precoliquido*venda_item.qtde) desc"),
                           wo.ToArray)
    End Function

    ''' <summary>
    ''' Stock per brand under the same store, grupo and categoria filters as dsCR_melhores_marcas,
    ''' returned with the same marca_codigo column so the two results can be matched.
    ''' </summary>
    Public Function dsCR_melhores_marcas_estoque(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_grupo As Integer, ByVal tbCategorias As DataTable) As DataTable
        Dim wo As New List(Of Object)({"ploja", wn_loja, "pgrupo", wn_grupo})
        Return wsb_consulta(wn_registro, "retorno", "select sum(estoque.qtde) as estoque_total,modelo.cod_marca as marca_codigo from estoque inner join modelo on estoque.cod_modelo=modelo.codigo where (estoque.cod_loja=@ploja or @ploja=0) and (modelo.cod_grupo=@pgrupo or @pgrupo=0)" &
                           wsb_filtro_lista("modelo.cod_categoria", tbCategorias, "pcategoria", wo) & " group by modelo.cod_marca", wo.ToArray)
    End Function

    ' One brand per store: tbMarcasLoja (sales) and tbEstoqueLoja (stock).
    Public Function dsCR_melhores_marcas_detalheloja(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_marca As Integer, ByVal wn_grupo As Integer, ByVal tbCategorias As DataTable) As DataSet
        Dim ds As New DataSet
        Dim wo As New List(Of Object)({"pinicio", wd_inicio.Date, "pfinal", wd_final.Date, "pmarca", wn_marca, "pgrupo", wn_grupo})
        ' Shared by both queries; unlike the other filters, the brand is always required, with no
        ' 0 shortcut.
        Dim wc_filtro As String = " and modelo.cod_marca=@pmarca and (modelo.cod_grupo=@pgrupo or @pgrupo=0)" & wsb_filtro_lista("modelo.cod_categoria", tbCategorias, "pcategoria", wo)
        ' Both queries receive the same parameter array, so the stock query also gets pinicio and
        ' pfinal although its SQL does not use them; OrElse stops after a first failure.
        If Not wsb_consulta_ds(wn_registro, ds, "tbMarcasLoja", "select " & a2_somas & ",CAST(0 AS int) AS unb_estoque,venda_cabec.cod_loja as loja_codigo" & a2_venda_modelo &
                              " where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal" & wc_filtro & " group by venda_cabec.cod_loja", wo.ToArray) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "tbEstoqueLoja", "select sum(estoque.qtde) as estoque_total,estoque.cod_loja as loja_codigo from estoque inner join modelo on estoque.cod_modelo=modelo.codigo where 1=1" & wc_filtro & " group by estoque.cod_loja", wo.ToArray) Then
            Return New DataSet
        End If
        Return ds
    End Function

    ' Best models (tipocor 1: per colour) of the period with their stock; ordem 1 by quantity, otherwise by value.
    Public Function dsCR_melhores_modelos_todos_filtros(ByVal wn_registro As Integer, ByVal wn_top As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wn_cod_marca As Integer, ByVal wn_tipoordem As Integer, ByVal wn_tipocor As Integer) As DataTable
        ' When false, rows are per model and colour fields are collapsed with max() and an empty
        ' cor_aux.
        Dim wl_cor As Boolean = (wn_tipocor = 1)
        Dim wc_grupo As String = "modelo.codigo,modelo.descricao,marca.descricao,genero.descricao,categoria.descricao" & If(wl_cor, ",modelo_cor.codigo,modelo_cor.cor_aux,modelo_cor.precovenda,modelo_cor.precocusto,modelo_cor.dtrecebeult", "")
        ' Correlated subquery per result row: per colour it sums stock of the colour's products,
        ' per model it sums by estoque.cod_modelo; both honour the same store filter.
        Dim wc_estoque As String = If(wl_cor, "(select isnull(sum(estoque.qtde),0) from estoque inner join produto p2 on estoque.cod_produto=p2.codigo where p2.cod_modelocor=modelo_cor.codigo and (estoque.cod_loja=@ploja or @ploja=0))",
                                       "(select isnull(sum(estoque.qtde),0) from estoque where estoque.cod_modelo=modelo.codigo and (estoque.cod_loja=@ploja or @ploja=0))")
        ' The select list and the group by must change together with wl_cor, since every
        ' non-aggregated colour column must be grouped.
        Dim tb As DataTable = wsb_consulta(wn_registro, "retorno", "select top (@ptop) marca.descricao as marca_descricao,modelo.descricao as modelo_descricao,genero.descricao as genero_descricao,categoria.descricao as categoria_descricao" &
                                          If(wl_cor, ",modelo_cor.cor_aux,modelo_cor.precovenda,modelo_cor.precocusto,modelo_cor.dtrecebeult", ",cast('' as varchar(100)) as cor_aux,max(modelo_cor.precovenda) as precovenda,max(modelo_cor.precocusto) as precocusto,max(modelo_cor.dtrecebeult) as dtrecebeult") &
                                          ",modelo.codigo as codigo_modelo," & a2_somas & "," & wc_estoque & " as total_estoque,CAST(0 AS int) as dias_acabar,CAST(0 AS int) as numerolinha" & a2_venda_modelo &
                                          " inner join marca on modelo.cod_marca=marca.codigo left join genero on modelo.cod_genero=genero.codigo left join categoria on modelo.cod_categoria=categoria.codigo" &
                                          " where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and (venda_cabec.cod_loja=@ploja or @ploja=0) and (modelo.cod_marca=@pmarca or @pmarca=0)" &
                                          " group by " & wc_grupo & " order by " & If(wn_tipoordem = 1, "sum(venda_item.qtde) desc", "sum(venda_item.precoliquido*venda_item.qtde) desc"),
                                          "ptop", wn_top, "pinicio", wd_inicio.Date, "pfinal", wd_final.Date, "ploja", wn_codloja, "pmarca", wn_cod_marca)
        ' days for the stock to run out at the period's daily rate
        Dim wn_dias As Integer = Math.Max(1, (wd_final.Date - wd_inicio.Date).Days + 1)
        ' Days to run out = stock / (quantity / days); a 30-day period with 60 sold and 40 in
        ' stock gives 2 per day and 20 days.
        For Each lin As DataRow In tb.Rows
            ' Rows with no quantity sold keep 0, which also avoids dividing by zero.
            If lin("total_qtde") > 0 Then lin("dias_acabar") = CInt(lin("total_estoque") / (lin("total_qtde") / wn_dias))
        Next
        Return tb
    End Function
#End Region

End Module
