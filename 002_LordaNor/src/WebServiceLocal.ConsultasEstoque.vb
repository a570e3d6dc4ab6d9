Partial Module WebServiceLocal

#Region "consultas de estoque"
    ''' <summary>
    ''' Format placeholder {0} is the alias of the table whose cod_produto column starts the chain
    ''' produto → modelo_cor → modelo. Every caller substitutes its own item table, for example
    ''' String.Format(a3_produto_modelo, "estoque"). Because all three joins are inner, a row whose
    ''' product, colour or model has no match is dropped from every sum built on this text.
    ''' </summary>
    Private Const a3_produto_modelo As String = " inner join produto on {0}.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo"

    ' Adds to ds the stock movements after (or from, with wl_desde) wd_data, one table each, as
    ' (chave, quantidade): vendas, recebimentos, defeitos, transferenciasaida, transferenciaentrada.
    ' wc_chave is the grouping expression over modelo/modelo_cor/produto, wc_valor multiplies the quantities.
    Private Function a3_movimentos(ByVal wn_registro As Integer, ByVal ds As DataSet, ByVal wd_data As Date, ByVal wl_desde As Boolean, ByVal wn_loja As Integer, ByVal wn_marca As Integer, ByVal wc_chave As String, ByVal wc_alias As String, ByVal wc_valor As String, ByVal wc_nomes() As String) As Boolean
        ' wl_desde True keeps movements dated on wd_data itself (>=). False keeps only those dated
        ' after it (>).
        Dim wc_op As String = If(wl_desde, ">=", ">")
        ' A brand of 0 makes the second half of the OR true, so every brand passes. The store test
        ' below uses the same pattern with @ploja=0.
        Dim wc_marca As String = " and (modelo.cod_marca=@pmarca or @pmarca=0)"
        ' The five queries share one shape: wc_chave appears both in the select and in the group
        ' by, so it must be a plain column expression that SQL accepts in both places. wc_valor is
        ' pasted inside sum(), so "" sums quantities and "*modelo_cor.precocusto" turns sum(qtde)
        ' into sum(qtde*modelo_cor.precocusto). Outgoing transfers are filtered by dtsaida and
        ' cod_lojasaida. Incoming transfers are filtered by dtentrada and cod_lojaentrada.
        Dim wc_sql() As String = {
            "select " & wc_chave & " as " & wc_alias & ",sum(venda_item.qtde" & wc_valor & ") as quantidade from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo" & String.Format(a3_produto_modelo, "venda_item") &
                " where venda_cabec.dtvenda" & wc_op & "@pdata and (venda_cabec.cod_loja=@ploja or @ploja=0)" & wc_marca & " group by " & wc_chave,
            "select " & wc_chave & " as " & wc_alias & ",sum(pedcompra_recebeitens.recebido" & wc_valor & ") as quantidade from pedcompra_recebeitens inner join pedcompra_recebecabec on pedcompra_recebeitens.cod_recebecabec=pedcompra_recebecabec.codigo" & String.Format(a3_produto_modelo, "pedcompra_recebeitens") &
                " where pedcompra_recebecabec.data" & wc_op & "@pdata and (pedcompra_recebecabec.cod_loja=@ploja or @ploja=0)" & wc_marca & " group by " & wc_chave,
            "select " & wc_chave & " as " & wc_alias & ",sum(defeito_item.qtde" & wc_valor & ") as quantidade from defeito_item inner join defeito on defeito_item.cod_defeito=defeito.codigo" & String.Format(a3_produto_modelo, "defeito_item") &
                " where defeito.dtemissao" & wc_op & "@pdata and (defeito.cod_lojasaida=@ploja or @ploja=0)" & wc_marca & " group by " & wc_chave,
            "select " & wc_chave & " as " & wc_alias & ",sum(transferencia_item.qtde" & wc_valor & ") as quantidade from transferencia_item inner join transferencia on transferencia_item.cod_transferencia=transferencia.codigo" & String.Format(a3_produto_modelo, "transferencia_item") &
                " where transferencia.dtsaida" & wc_op & "@pdata and (transferencia.cod_lojasaida=@ploja or @ploja=0)" & wc_marca & " group by " & wc_chave,
            "select " & wc_chave & " as " & wc_alias & ",sum(transferencia_item.qtde" & wc_valor & ") as quantidade from transferencia_item inner join transferencia on transferencia_item.cod_transferencia=transferencia.codigo" & String.Format(a3_produto_modelo, "transferencia_item") &
                " where transferencia.dtentrada" & wc_op & "@pdata and (transferencia.cod_lojaentrada=@ploja or @ploja=0)" & wc_marca & " group by " & wc_chave}
        ' wc_nomes(i) names the table for wc_sql(i). The caller's array therefore needs at least
        ' five names, in the order sales, receipts, defects, transfers out, transfers in.
        For i As Integer = 0 To 4
            ' The loop stops at the first query that fails. Tables already added stay in ds, so
            ' each caller below discards ds and returns a new empty DataSet when this returns
            ' False.
            If Not wsb_consulta_ds(wn_registro, ds, wc_nomes(i), wc_sql(i), "pdata", wd_data.Date, "ploja", wn_loja, "pmarca", wn_marca) Then Return False
        Next
        ' Reached only when all five tables were added.
        Return True
    End Function

    ''' <summary>
    ''' The result is used both as a table name and as the suffix of modelo.cod_, so each returned
    ''' word must name a table and a matching modelo column.
    ''' </summary>
    Private Function a3_chave_tipo(ByVal wn_tipo As Integer) As String
        Select Case wn_tipo
            Case 2 : Return "genero"
            Case 3 : Return "categoria"
            ' Any value other than 2 or 3, including 0, 1 or a negative number, selects grupo.
            Case Else : Return "grupo"
        End Select
    End Function

    ''' <summary>
    ''' Table names in the same order as the queries of a3_movimentos, so each movement lands in its
    ''' own table.
    ''' </summary>
    Private ReadOnly a3_nomes_passado() As String = {"vendas", "recebimentos", "defeitos", "transferenciasaida", "transferenciaentrada"}

    ' Rows of the report by grupo (tipo 1), genero (2) or categoria (3): padrao, and the current stock
    ' (estoqueatual), in quantity (resultado 1) or at cost.
    Public Function dsCR_EstoquePassadoTeoricoPadrao(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_marca As Integer, ByVal wn_tipoconsulta As Integer, ByVal wn_resultado As Integer) As DataSet
        Dim ds As New DataSet
        Dim wc_tab As String = a3_chave_tipo(wn_tipoconsulta)
        ' Only wn_resultado = 2 selects decimal zeros and cost values below. Any other value, not
        ' just 1, gives integer zeros and plain quantities.
        Dim wc_zero As String = If(wn_resultado = 2, "cast(0 as decimal(18,2))", "CAST(0 AS int)")
        Dim wc_campos As String = ""
        ' Twelve placeholder columns are created with value zero; this method never fills them.
        ' Example with wn_resultado 1: ",CAST(0 AS int) as estoqueatual,CAST(0 AS int) as
        ' vendas,…".
        For Each wc_col As String In {"estoqueatual", "vendas", "recebimentos", "defeitos", "transferenciasaida", "transferenciaentrada", "estoquepassado", "vendas2", "recebimentos2", "defeitos2", "transferenciasaida2", "transferenciaentrada2"}
            wc_campos &= "," & wc_zero & " as " & wc_col
        Next
        ' OrElse runs the estoqueatual query only if padrao succeeded. padrao reads the grouping
        ' table itself, so a group with no stock still has a row. With wn_resultado 2 the stock
        ' sum becomes sum(estoque.qtde*modelo_cor.precocusto).
        If Not wsb_consulta_ds(wn_registro, ds, "padrao", "select codigo,descricao" & wc_campos & " from " & wc_tab & " order by descricao") OrElse
           Not wsb_consulta_ds(wn_registro, ds, "estoqueatual", "select modelo.cod_" & wc_tab & " as codigo,sum(estoque.qtde" & If(wn_resultado = 2, "*modelo_cor.precocusto", "") & ") as quantidade from estoque" & String.Format(a3_produto_modelo, "estoque") &
                              " where (estoque.cod_loja=@ploja or @ploja=0) and (modelo.cod_marca=@pmarca or @pmarca=0) group by modelo.cod_" & wc_tab, "ploja", wn_codigoloja, "pmarca", wn_marca) Then
            ' On any failure the caller gets a DataSet with no tables, never one holding only
            ' padrao.
            Return New DataSet
        End If
        Return ds
    End Function

    ' Movements after wd_data by grupo/genero/categoria, in quantity.
    Public Function dsCR_EstoquePassadoTeorico(ByVal wn_registro As Integer, ByVal wd_data As Date, ByVal wn_codigoloja As Integer, ByVal wn_marca As Integer, ByVal wn_tipoconsulta As Integer) As DataSet
        Dim ds As New DataSet
        ' wl_desde False: a movement dated exactly on wd_data is not counted. wc_valor "" sums
        ' quantities. The result tables are keyed by a column named codigo, which matches padrao's
        ' codigo.
        If Not a3_movimentos(wn_registro, ds, wd_data, False, wn_codigoloja, wn_marca, "modelo.cod_" & a3_chave_tipo(wn_tipoconsulta), "codigo", "", a3_nomes_passado) Then Return New DataSet
        Return ds
    End Function

    ' The same at cost.
    Public Function dsCR_EstoquePassadoTeorico_Custo(ByVal wn_registro As Integer, ByVal wd_data As Date, ByVal wn_codigoloja As Integer, ByVal wn_marca As Integer, ByVal wn_tipoconsulta As Integer) As DataSet
        Dim ds As New DataSet
        ' The suffix gives sum(qtde*modelo_cor.precocusto), so every movement is valued at the
        ' colour's current cost, not at the price stored on the movement.
        If Not a3_movimentos(wn_registro, ds, wd_data, False, wn_codigoloja, wn_marca, "modelo.cod_" & a3_chave_tipo(wn_tipoconsulta), "codigo", "*modelo_cor.precocusto", a3_nomes_passado) Then Return New DataSet
        Return ds
    End Function

    ' Rows per model colour (padrao) and their current stock (estoqueatual).
    Public Function dsCR_EstoquePassadoTeoricoPadraoModelo(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_marca As Integer) As DataSet
        Dim ds As New DataSet
        ' padrao lists every colour of the chosen brand whether or not it has stock. Store
        ' filtering applies only to estoqueatual. The left joins keep colours whose model has no
        ' grupo, genero or categoria, with null descriptions.
        If Not wsb_consulta_ds(wn_registro, ds, "padrao", "select modelo_cor.codigo as cod_modelocor,modelo.descricao,modelo.ncm,modelo.cod_marca,modelo.cod_grupo,grupo.descricao as grupo,modelo.cod_genero,genero.descricao as genero,modelo.cod_categoria,categoria.descricao as categoria" &
                              ",modelo_cor.cor_aux,modelo_cor.precocusto,CAST(0 AS int) as estoqueatual,CAST(0 AS int) as vendas,CAST(0 AS int) as recebimentos,CAST(0 AS int) as defeitos,CAST(0 AS int) as transferenciasaida,CAST(0 AS int) as transferenciaentrada" &
                              " from modelo_cor inner join modelo on modelo_cor.cod_modelo=modelo.codigo left join grupo on modelo.cod_grupo=grupo.codigo left join genero on modelo.cod_genero=genero.codigo left join categoria on modelo.cod_categoria=categoria.codigo" &
                              " where (modelo.cod_marca=@pmarca or @pmarca=0) order by modelo.descricao,modelo_cor.cor_aux", "pmarca", wn_marca) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "estoqueatual", "select produto.cod_modelocor,sum(estoque.qtde) as quantidade from estoque" & String.Format(a3_produto_modelo, "estoque") &
                              " where (estoque.cod_loja=@ploja or @ploja=0) and (modelo.cod_marca=@pmarca or @pmarca=0) group by produto.cod_modelocor", "ploja", wn_codigoloja, "pmarca", wn_marca) Then
            Return New DataSet
        End If
        Return ds
    End Function

    ''' <summary>
    ''' Same movements as dsCR_EstoquePassadoTeorico, grouped by colour instead of grupo, genero or
    ''' categoria.
    ''' </summary>
    Public Function dsCR_EstoquePassadoTeoricoModelo(ByVal wn_registro As Integer, ByVal wd_data As Date, ByVal wn_codigoloja As Integer, ByVal wn_marca As Integer) As DataSet
        Dim ds As New DataSet
        ' Key alias cod_modelocor matches the key column of padrao and estoqueatual in
        ' dsCR_EstoquePassadoTeoricoPadraoModelo.
        If Not a3_movimentos(wn_registro, ds, wd_data, False, wn_codigoloja, wn_marca, "produto.cod_modelocor", "cod_modelocor", "", a3_nomes_passado) Then Return New DataSet
        Return ds
    End Function

    ' Stock per model (or model colour with wl_detalhado_cor) of a brand and its movements from wd_dtinicial:
    ' estoque, estoqueloja, vendas, recebido, tsai, tentra and receber (open purchase orders).
    Public Function dsCR_Estoque_Movimentacao_Marca(ByVal wn_registro As Integer, ByVal wl_detalhado_cor As Boolean, ByVal wn_cod_marca As Integer, ByVal wn_codloja As Integer, ByVal wd_dtinicial As Date) As DataSet
        Dim ds As New DataSet
        ' The alias and the key expression must change together: codigo_modelocor pairs with
        ' produto.cod_modelocor, and codigo_modelo pairs with modelo.codigo.
        Dim wc_alias As String = If(wl_detalhado_cor, "codigo_modelocor", "codigo_modelo")
        Dim wc_chave As String = If(wl_detalhado_cor, "produto.cod_modelocor", "modelo.codigo")
        ' In model mode the colour columns are left out of the group by. In the select they are
        ' replaced by constants, and dtrecebeult is aggregated with min and max.
        Dim wc_grupo As String = "modelo.codigo,modelo.descricao,modelo.cod_marca,modelo.cod_grupo,modelo.cod_genero,modelo.cod_categoria" & If(wl_detalhado_cor, ",modelo_cor.codigo,modelo_cor.cor_aux", "")
        ' Unlike the other queries here, estoque uses cod_marca=@pmarca with no "or 0" case, and
        ' has no store filter, so it totals the brand's stock across all stores. estoqueloja
        ' requires an exact store match, so wn_codloja 0 yields no rows there, while a3_movimentos
        ' and receber treat 0 as every store. The movements use wl_desde True, so wd_dtinicial
        ' itself is included.
        If Not wsb_consulta_ds(wn_registro, ds, "estoque", "select sum(estoque.qtde) as total_estoque,modelo.descricao as modelo_descricao,modelo.cod_marca,modelo.cod_grupo,modelo.cod_genero,modelo.cod_categoria" &
                              If(wl_detalhado_cor, ",modelo_cor.cor_aux,modelo_cor.codigo as codigo_modelocor", ",cast('' as varchar(100)) as cor_aux,CAST(0 AS int) as codigo_modelocor") &
                              ",min(modelo_cor.dtrecebeult) as dtrecebepri,max(modelo_cor.dtrecebeult) as dtrecebeult,modelo.codigo as codigo_modelo,CAST(0 AS int) as unb_qtdinicial,CAST(0 AS int) as unb_qtdprevisto,CAST(0 AS int) as unb_qtdvenda" &
                              ",CAST(0 AS int) as unb_qtdrecebido,CAST(0 AS int) as unb_qtdreceber,CAST(0 AS int) as unb_qtdtentra,CAST(0 AS int) as unb_qtdtsai from estoque" & String.Format(a3_produto_modelo, "estoque") &
                              " where modelo.cod_marca=@pmarca group by " & wc_grupo & " order by modelo.descricao", "pmarca", wn_cod_marca) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "estoqueloja", "select " & wc_chave & " as " & wc_alias & ",sum(estoque.qtde) as total_estoque from estoque" & String.Format(a3_produto_modelo, "estoque") &
                              " where modelo.cod_marca=@pmarca and estoque.cod_loja=@ploja group by " & wc_chave, "pmarca", wn_cod_marca, "ploja", wn_codloja) OrElse
           Not a3_movimentos(wn_registro, ds, wd_dtinicial, True, wn_codloja, wn_cod_marca, wc_chave, wc_alias, "", {"vendas", "recebido", "defeitos", "tsai", "tentra"}) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "receber", "select " & wc_chave.Replace("produto.cod_modelocor", "pedcompra_item.cod_modelocor") & " as " & wc_alias & ",sum(pedcompra_item.saldo) as quantidade from pedcompra_item inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo" &
                              " inner join modelo on pedcompra_item.cod_modelo=modelo.codigo where modelo.cod_marca=@pmarca and pedcompra_item.saldo>0 and (pedcompra_item.cod_loja=@ploja or @ploja=0) group by " & wc_chave.Replace("produto.cod_modelocor", "pedcompra_item.cod_modelocor"),
                              "pmarca", wn_cod_marca, "ploja", wn_codloja) Then
            ' Any of the four steps failing discards everything built so far.
            Return New DataSet
        End If
        Return ds
    End Function

    ' Stock per model colour (wl_detalhado_cor) or model, of the listed stores (none = all); wl_zerados keeps models without stock.
    Private Function a3_estoque_geral(ByVal wn_registro As Integer, ByVal wl_detalhado_cor As Boolean, ByVal wn_cod_marca As Integer, ByVal wn_codfornecedor As Integer, ByVal tbLojas As DataTable, ByVal wl_zerados As Boolean) As DataTable
        ' Parameters are kept as alternating name/value entries. Extra entries must keep that
        ' pairing.
        Dim wo As New List(Of Object)({"pmarca", wn_cod_marca, "pfornecedor", wn_codfornecedor})
        ' The list is handed over before wo.ToArray is taken below. ToArray copies the list at
        ' that moment, so anything added here is included only because this call comes first. The
        ' returned text is placed right after the estoque join's ON condition, not in the WHERE
        ' clause.
        Dim wc_lojas As String = wsb_filtro_lista("estoque.cod_loja", tbLojas, "ploja", wo)
        ' Every column in the select that is not aggregated must be in this list. In model mode
        ' the colour price and date columns are aggregated with max instead, so they are absent
        ' here.
        Dim wc_grupo As String = "modelo.codigo,modelo.descricao,modelo.cod_marca,modelo.cod_grupo,modelo.cod_genero,modelo.cod_categoria,marca.descricao,grupo.descricao,genero.descricao,categoria.descricao" &
            If(wl_detalhado_cor, ",modelo_cor.codigo,modelo_cor.cor_aux,modelo_cor.precovenda,modelo_cor.precocusto,modelo_cor.precovendainicial,modelo_cor.dtrecebeult", "")
        ' Stock is joined last with left joins, so a colour with no products or no stock rows in
        ' the filtered stores still gives one row, with isnull turning its sum into 0. The having
        ' clause removes only sums equal to 0, so negative stock totals are kept. The unb_ columns
        ' and numerolinha are zero or null placeholders.
        Return wsb_consulta(wn_registro, "retorno", "select CAST(0 AS int) as numerolinha,isnull(sum(estoque.qtde),0) as total_estoque" &
                           If(wl_detalhado_cor, ",modelo_cor.cor_aux,modelo_cor.precovenda,modelo_cor.precocusto,modelo_cor.precovendainicial,modelo_cor.dtrecebeult,modelo_cor.codigo as codigo_modelocor",
                              ",cast('' as varchar(100)) as cor_aux,max(modelo_cor.precovenda) as precovenda,max(modelo_cor.precocusto) as precocusto,max(modelo_cor.precovendainicial) as precovendainicial,max(modelo_cor.dtrecebeult) as dtrecebeult,CAST(0 AS int) as codigo_modelocor") &
                           ",marca.descricao as marca_descricao,modelo.descricao as modelo_descricao,grupo.descricao as grupo_descricao,genero.descricao as genero_descricao,categoria.descricao as categoria_descricao" &
                           ",modelo.codigo as codigo_modelo,modelo.cod_marca,modelo.cod_grupo,modelo.cod_genero,modelo.cod_categoria,CAST(0 AS int) as unb_qtdevenda,cast(0 as decimal(18,2)) as unb_valorvenda,cast(0 as decimal(18,2)) as unb_valorcusto" &
                           ",CAST(0 AS int) as unb_qtdrecebe,CAST(0 AS int) as unb_qtdreceber,cast(null as date) as unb_datareceber,cast(0 as decimal(18,2)) as unb_precovenda,CAST(0 AS int) as unb_diasesgotar" &
                           ",cast(0 as decimal(18,2)) as unb_giro,cast(0 as decimal(18,2)) as unb_giro2,cast(0 as decimal(18,2)) as unb_gmroi,cast(0 as decimal(18,2)) as unb_novoprecovenda" &
                           " from modelo_cor inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join marca on modelo.cod_marca=marca.codigo left join grupo on modelo.cod_grupo=grupo.codigo" &
                           " left join genero on modelo.cod_genero=genero.codigo left join categoria on modelo.cod_categoria=categoria.codigo left join produto on produto.cod_modelocor=modelo_cor.codigo" &
                           " left join estoque on estoque.cod_produto=produto.codigo" & wc_lojas &
                           " where (modelo.cod_marca=@pmarca or @pmarca=0) and (marca.cod_fornecedorpadrao=@pfornecedor or @pfornecedor=0)" &
                           " group by " & wc_grupo & If(wl_zerados, "", " having isnull(sum(estoque.qtde),0)<>0") & " order by modelo.descricao", wo.ToArray)
    End Function

    Public Function dsCR_Estoque_Geral_Completo(ByVal wn_registro As Integer, ByVal wl_detalhado_cor As Boolean, ByVal wn_cod_marca As Integer, ByVal wn_codfornecedor As Integer, ByVal tbLojas As DataTable) As DataTable
        ' False applies the having clause, so models whose summed stock is 0 are excluded.
        Return a3_estoque_geral(wn_registro, wl_detalhado_cor, wn_cod_marca, wn_codfornecedor, tbLojas, False)
    End Function

    ' The same with the models whose stock is zero.
    Public Function dsCR_Estoque_Geral_CompletoNovo(ByVal wn_registro As Integer, ByVal wl_detalhado_cor As Boolean, ByVal wn_cod_marca As Integer, ByVal wn_codfornecedor As Integer, ByVal tbLojas As DataTable) As DataTable
        Return a3_estoque_geral(wn_registro, wl_detalhado_cor, wn_cod_marca, wn_codfornecedor, tbLojas, True)
    End Function

    ' Last receiving date (datarecebepedido) of each listed model colour, at one store (0 or -1 = all).
    Public Function dsCR_datas_recebimento_estoque_geral(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal tbCodigoModeloCor As DataTable) As DataTable
        ' The query reads every colour's last receipt for the store. Math.Max maps -1, or any
        ' negative code, to 0, which matches every store. Filtering to the requested colours
        ' happens in memory below.
        Dim tb As DataTable = wsb_consulta(wn_registro, "retorno", "select produto.cod_modelocor,max(pedcompra_recebecabec.data) as datarecebepedido from pedcompra_recebeitens inner join pedcompra_recebecabec on pedcompra_recebeitens.cod_recebecabec=pedcompra_recebecabec.codigo" &
                                          " inner join produto on pedcompra_recebeitens.cod_produto=produto.codigo where (pedcompra_recebecabec.cod_loja=@ploja or @ploja=0) group by produto.cod_modelocor", "ploja", Math.Max(wn_codloja, 0))
        ' A table with no columns is taken as a failed query and returned unchanged.
        If tb.Columns.Count = 0 Then Return tb
        Dim wl_lista As New HashSet(Of Integer)
        ' The first column is read by position, whatever its name. Null entries are skipped, and
        ' repeated codes collapse in the HashSet.
        For Each lin As DataRow In tbCodigoModeloCor.Rows
            If Not IsDBNull(lin(0)) Then wl_lista.Add(lin(0))
        Next
        ' The loop walks backwards so RemoveAt does not shift rows that have not been checked yet.
        For i As Integer = tb.Rows.Count - 1 To 0 Step -1
            ' Rows with a null colour, or a colour not in the requested list, are dropped.
            ' Example: with the list {5, 9}, only rows for colours 5 and 9 survive.
            If IsDBNull(tb.Rows(i)("cod_modelocor")) OrElse Not wl_lista.Contains(tb.Rows(i)("cod_modelocor")) Then tb.Rows.RemoveAt(i)
        Next
        Return tb
    End Function

    ' Sales per model colour (tipocor 1) or model of the period, as codigo,total_venda,valor_venda,valor_custo.
    Public Function dsCR_estoque_por_marca_atualizar_vendas_variaslojas(ByVal wn_registro As Integer, ByVal wn_tipocor As Integer, ByVal wd_dtincio As Date, ByVal wd_dtfinal As Date, ByVal wn_codmarca As Integer, ByVal wn_codfornecedor As Integer, ByVal tbLojas As DataTable) As DataTable
        ' Both bounds are cut to the date and both comparisons are inclusive, so a period from 1
        ' to 31 includes days 1 and 31.
        Dim wo As New List(Of Object)({"pinicio", wd_dtincio.Date, "pfinal", wd_dtfinal.Date, "pmarca", wn_codmarca, "pfornecedor", wn_codfornecedor})
        ' Only wn_tipocor = 1 groups by colour. Every other value groups by model.
        Dim wc_chave As String = If(wn_tipocor = 1, "modelo_cor.codigo", "modelo.codigo")
        ' Here the store list is appended to the WHERE clause. valor_venda multiplies by the
        ' item's precoliquido and valor_custo by the item's own precocusto. Example: 3 units at
        ' precoliquido 50 add 150 to valor_venda.
        Return wsb_consulta(wn_registro, "retorno", "select sum(venda_item.qtde) as total_venda,sum(venda_item.qtde*venda_item.precoliquido) as valor_venda,sum(venda_item.qtde*venda_item.precocusto) as valor_custo," & wc_chave & " as codigo" &
                           " from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo" & String.Format(a3_produto_modelo, "venda_item") & " inner join marca on modelo.cod_marca=marca.codigo" &
                           " where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and (modelo.cod_marca=@pmarca or @pmarca=0) and (marca.cod_fornecedorpadrao=@pfornecedor or @pfornecedor=0)" &
                           wsb_filtro_lista("venda_cabec.cod_loja", tbLojas, "ploja", wo) & " group by " & wc_chave, wo.ToArray)
    End Function

    ' Open purchase order quantities due in the period per model colour (tipocor 1) or model:
    ' codigo, qtde_totalreceber, unb_datareceber (first delivery date), unb_precovenda.
    Public Function dsCR_estoque_por_marca_atualizar_receber_variaslojas(ByVal wn_registro As Integer, ByVal wn_tipocor As Integer, ByVal wd_dtincio As Date, ByVal wd_dtfinal As Date, ByVal wn_codmarca As Integer, ByVal wn_codfornecedor As Integer, ByVal tbLojas As DataTable) As DataTable
        Dim wo As New List(Of Object)({"pinicio", wd_dtincio.Date, "pfinal", wd_dtfinal.Date, "pmarca", wn_codmarca, "pfornecedor", wn_codfornecedor})
        ' The key comes from pedcompra_item's own columns, so this query needs no produto join.
        Dim wc_chave As String = If(wn_tipocor = 1, "pedcompra_item.cod_modelocor", "pedcompra_item.cod_modelo")
        ' Only lines with an open balance (saldo > 0) and a delivery date inside the inclusive
        ' period count. The supplier is matched against the order's cod_fornecedor, whereas the
        ' sales query matches marca.cod_fornecedorpadrao.
        Return wsb_consulta(wn_registro, "retorno", "select " & wc_chave & " as codigo,sum(pedcompra_item.saldo) as qtde_totalreceber,min(pedcompra.dtentrega) as unb_datareceber,max(pedcompra_item.precovenda) as unb_precovenda" &
                           " from pedcompra_item inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo inner join modelo on pedcompra_item.cod_modelo=modelo.codigo" &
                           " where pedcompra_item.saldo>0 and pedcompra.dtentrega>=@pinicio and pedcompra.dtentrega<=@pfinal and (modelo.cod_marca=@pmarca or @pmarca=0) and (pedcompra.cod_fornecedor=@pfornecedor or @pfornecedor=0)" &
                           wsb_filtro_lista("pedcompra_item.cod_loja", tbLojas, "ploja", wo) & " group by " & wc_chave, wo.ToArray)
    End Function

    ''' <summary>
    ''' Single-store form of dsCR_estoque_por_marca_atualizar_receber_variaslojas.
    ''' </summary>
    Public Function dsCR_estoque_por_marca_atualizar_receber(ByVal wn_registro As Integer, ByVal wn_tipocor As Integer, ByVal wd_dtincio As Date, ByVal wd_dtfinal As Date, ByVal wn_codloja As Integer, ByVal wn_codmarca As Integer, ByVal wn_codfornecedor As Integer) As DataTable
        Dim tbLojas As New DataTable("lojas")
        tbLojas.Columns.Add("codigo", GetType(Integer))
        ' For 0 or a negative store code the table stays empty, so the list filter is built from
        ' no rows.
        If wn_codloja > 0 Then tbLojas.Rows.Add(wn_codloja)
        Return dsCR_estoque_por_marca_atualizar_receber_variaslojas(wn_registro, wn_tipocor, wd_dtincio, wd_dtfinal, wn_codmarca, wn_codfornecedor, tbLojas)
    End Function

    ' Received and sold in the period per model, with giro = sold * 100 / received.
    Public Function dsCR_giro_recebido_vendido(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As DataTable
        ' wl_cor False groups by model.
        Return a3_giro(wn_registro, wd_inicio, wd_final, False)
    End Function

    ' The same per model colour.
    Public Function dsCR_giro_recebido_vendido_agrupado_cor(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As DataTable
        ' wl_cor True groups by colour.
        Return a3_giro(wn_registro, wd_inicio, wd_final, True)
    End Function

    Private Function a3_giro(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wl_cor As Boolean) As DataTable
        Dim wc_chave As String = If(wl_cor, "produto.cod_modelocor", "modelo.codigo")
        Dim wc_grupo As String = "modelo.codigo,marca.descricao,modelo.descricao,genero.descricao,categoria.descricao" & If(wl_cor, ",modelo_cor.codigo,modelo_cor.cor_aux", "")
        ' Receipts run from inicio up to, but not including, the day after final, so the whole
        ' final day counts. Rows come only from receipts, so a model sold but not received in the
        ' period does not appear.
        Dim tb As DataTable = wsb_consulta(wn_registro, "retorno", "select sum(pedcompra_recebeitens.recebido) as total_recebido,CAST(0 AS int) as total_vendido,cast(0 as decimal(18,2)) as giro" &
                                          If(wl_cor, ",modelo_cor.codigo as modelocor_codigo,modelo_cor.cor_aux", ",CAST(0 AS int) as modelocor_codigo,cast('' as varchar(100)) as cor_aux") &
                                          ",modelo.codigo as modelo_codigo,marca.descricao as marca_descricao,modelo.descricao as modelo_descricao,genero.descricao as genero_descricao,categoria.descricao as categoria_descricao" &
                                          " from pedcompra_recebeitens inner join pedcompra_recebecabec on pedcompra_recebeitens.cod_recebecabec=pedcompra_recebecabec.codigo" & String.Format(a3_produto_modelo, "pedcompra_recebeitens") &
                                          " inner join marca on modelo.cod_marca=marca.codigo left join genero on modelo.cod_genero=genero.codigo left join categoria on modelo.cod_categoria=categoria.codigo" &
                                          " where pedcompra_recebecabec.data>=@pinicio and pedcompra_recebecabec.data<@pfinal group by " & wc_grupo & " order by modelo.descricao",
                                          "pinicio", wd_inicio.Date, "pfinal", wd_final.Date.AddDays(1))
        ' Sales use <= final.Date. The sales key is chosen to match the receipts row's
        ' modelocor_codigo or modelo_codigo.
        Dim tbVendas As DataTable = wsb_consulta(wn_registro, "retorno", "select " & wc_chave & " as codigo,sum(venda_item.qtde) as quantidade from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo" & String.Format(a3_produto_modelo, "venda_item") &
                                                " where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal group by " & wc_chave, "pinicio", wd_inicio.Date, "pfinal", wd_final.Date)
        ' Or evaluates both tests. Both queries have already run, so a failure of either gives an
        ' empty table named retorno.
        If tb.Columns.Count = 0 Or tbVendas.Columns.Count = 0 Then Return New DataTable("retorno")
        For Each lin As DataRow In tb.Rows
            ' The lookup key follows the grouping mode. In model mode modelocor_codigo is the
            ' constant 0 and is not used.
            Dim wn_codigo As Integer = If(wl_cor, lin("modelocor_codigo"), lin("modelo_codigo"))
            ' Select filters by an expression built from the integer code. Sales are grouped by
            ' that code, so at most one row is expected. If none is found, total_vendido keeps its
            ' 0.
            For Each venda As DataRow In tbVendas.Select("codigo=" & wn_codigo)
                lin("total_vendido") = venda("quantidade")
            Next
            ' Rows with nothing received keep giro 0, so no division by zero happens. Example: 30
            ' sold of 120 received gives 30 * 100 / 120 = 25.00, rounded to two places.
            If lin("total_recebido") <> 0 Then lin("giro") = Math.Round(lin("total_vendido") * 100 / lin("total_recebido"), 2)
        Next
        Return tb
    End Function

    ' Stock per product of the chosen brand/store/categories (estoque) and its sales in the period (vendas).
    Public Function dsCR_Estoque_Vendas(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_marca As Integer, ByVal wn_loja As Integer, ByVal wc_categoria_tipo As String, ByVal tbCategorias As DataTable, ByVal wc_subcategoria_tipo As String, ByVal tbSubcategorias As DataTable) As DataSet
        Dim ds As New DataSet
        ' The same parameter list serves both queries, including any category parameters added by
        ' the filters below.
        Dim wo As New List(Of Object)({"pinicio", wd_inicio.Date, "pfinal", wd_final.Date, "pmarca", wn_marca, "ploja", wn_loja})
        Dim wc_filtro As String = " and (modelo.cod_marca=@pmarca or @pmarca=0)"
        ' The category list filters only when its type is "V". Any other value leaves categories
        ' unfiltered. Subcategories follow the same rule on the next line.
        If wc_categoria_tipo = "V" Then wc_filtro &= wsb_filtro_lista("modelo.cod_categoria", tbCategorias, "pcategoria", wo)
        If wc_subcategoria_tipo = "V" Then wc_filtro &= wsb_filtro_lista("modelo.cod_subcategoria", tbSubcategorias, "psubcategoria", wo)
        ' Rows start from estoque through inner joins, so only products with stock rows in the
        ' chosen store (0 means all) appear. The same wc_filtro restricts both this query and the
        ' sales query. Sales are keyed by venda_item.cod_produto, which matches codigo_produto
        ' here, and both date bounds are inclusive.
        If Not wsb_consulta_ds(wn_registro, ds, "estoque", "select produto.codigo as codigo_produto,modelo.codigo as codigo_modelo,modelo_cor.codigo as codigo_modelocor,modelo.descricao,modelo_cor.cor_aux,tamanho.descricao as tamanho_descricao,produto.codbarras" &
                              ",modelo.cod_marca,modelo.cod_grupo,modelo.cod_genero,modelo.cod_categoria,modelo.cod_subcategoria,modelo.cod_colecao,modelo_cor.precovenda,modelo_cor.precocusto" &
                              ",sum(estoque.qtde) as total_estoque,CAST(0 AS int) as unb_qtdevenda,CAST(0 AS int) as unb_diasesgotar from estoque" & String.Format(a3_produto_modelo, "estoque") &
                              " left join tamanho on produto.cod_tamanho=tamanho.codigo where (estoque.cod_loja=@ploja or @ploja=0)" & wc_filtro &
                              " group by produto.codigo,modelo.codigo,modelo_cor.codigo,modelo.descricao,modelo_cor.cor_aux,tamanho.descricao,produto.codbarras,modelo.cod_marca,modelo.cod_grupo,modelo.cod_genero,modelo.cod_categoria,modelo.cod_subcategoria,modelo.cod_colecao,modelo_cor.precovenda,modelo_cor.precocusto" &
                              " order by modelo.descricao,modelo_cor.cor_aux", wo.ToArray) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "vendas", "select venda_item.cod_produto as codigo,sum(venda_item.qtde) as total_venda from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo" & String.Format(a3_produto_modelo, "venda_item") &
                              " where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and (venda_cabec.cod_loja=@ploja or @ploja=0)" & wc_filtro & " group by venda_item.cod_produto", wo.ToArray) Then
            ' If either query fails, the caller gets a DataSet with no tables.
            Return New DataSet
        End If
        Return ds
    End Function
#End Region

End Module
