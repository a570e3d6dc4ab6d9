Partial Module WebServiceLocal

#Region "caixa e comissoes"
    ' Prefix shown before the instalment price ("" when no store has one).
    Public Function dsCadastros_Verifica_Prefixo(ByVal wn_registro As Integer) As String
        ' Picks the lowest-codigo store whose prefix is neither null nor blank, since isnull turns
        ' a null into '' before the comparison.
        Dim tb As DataTable = wsb_consulta(wn_registro, "retorno", "select top 1 prefixo_parcelamento from loja where isnull(prefixo_parcelamento,'')<>'' order by codigo")
        If tb.Rows.Count = 0 Then Return ""
        ' Trim drops any padding stored in the column, so callers get the bare prefix text.
        Return Trim(tb.Rows(0)(0))
    End Function

    ''' <summary>
    ''' Starts with a comma so it can follow venda_cabec.* or venda_cabecex.* directly; the aliases
    ''' it reads only exist once a5_venda_join is added to the same query.
    ''' </summary>
    Private Const a5_venda_campos As String = ",venda_tipo.descricao as tipo_descricao,usuario.descricao as usuario_descricao,vendedor.descricao as vendedor_descricao,repositoriosat.sat_chaveacesso,repositoriosat.sat_extrato"
    ''' <summary>
    ''' {0} is filled through String.Format with the header table name, so the same joins serve both
    ''' live and cancelled sales. Left joins keep sales that have no matching type, user, seller or
    ''' SAT row, with those columns null.
    ''' </summary>
    Private Const a5_venda_join As String = " left join venda_tipo on {0}.cod_tipo=venda_tipo.codigo left join usuario on {0}.cod_usuario=usuario.codigo left join vendedor on {0}.cod_vendedor=vendedor.codigo left join repositoriosat on repositoriosat.cod_venda={0}.codigo"

    ' Sales of one store in the period; grupo <> 0 keeps the sales paid with that payment group.
    Public Function dsCaixa_operacoes_venda(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer, ByVal wn_codgrupo As Integer) As DataTable
        ' Both dates go in as .Date, so their time part is dropped and both ends of the range are
        ' included. @pgrupo=0 turns the group filter off; EXISTS keeps a sale paid with several
        ' payments of the group as a single row.
        Return wsb_consulta(wn_registro, "retorno", "select venda_cabec.*" & a5_venda_campos & " from venda_cabec" & String.Format(a5_venda_join, "venda_cabec") &
                           " where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and venda_cabec.cod_loja=@ploja" &
                           " and (@pgrupo=0 or exists (select 1 from venda_financeiro inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo where venda_financeiro.cod_origem=venda_cabec.codigo and venda_pagto.cod_grupo=@pgrupo)) order by venda_cabec.dtvenda,venda_cabec.hrvenda",
                           "pinicio", wd_inicio.Date, "pfinal", wd_final.Date, "ploja", wn_lojainicio, "pgrupo", wn_codgrupo)
    End Function

    ' Cancelled sales of one store, by sale date (tipo 1) or cancel date (tipo 2).
    Public Function dsCaixa_operacoes_vendaEX(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer, ByVal wn_codgrupo As Integer, ByVal wn_tipo As Integer) As DataTable
        ' Any wn_tipo other than 2 falls back to the sale date. Only these two fixed column names
        ' are ever concatenated into the SQL.
        Dim wc_data As String = If(wn_tipo = 2, "venda_cabecex.dtcancela", "venda_cabecex.dtvenda")
        ' The chosen column is used both in the range test and in the ordering, so the rows come
        ' sorted by the date that was filtered.
        Return wsb_consulta(wn_registro, "retorno", "select venda_cabecex.*" & a5_venda_campos & " from venda_cabecex" & String.Format(a5_venda_join, "venda_cabecex") &
                           " where " & wc_data & ">=@pinicio and " & wc_data & "<=@pfinal and venda_cabecex.cod_loja=@ploja" &
                           " and (@pgrupo=0 or exists (select 1 from venda_financeiroex inner join venda_pagto on venda_financeiroex.cod_pagto=venda_pagto.codigo where venda_financeiroex.cod_origem=venda_cabecex.codigo and venda_pagto.cod_grupo=@pgrupo)) order by " & wc_data,
                           "pinicio", wd_inicio.Date, "pfinal", wd_final.Date, "ploja", wn_lojainicio, "pgrupo", wn_codgrupo)
    End Function

    ' One row per payment of the store's sales in the period.
    Public Function dsCaixa_operacoes_venda_pagamento(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer) As DataTable
        ' Driven by venda_financeiro, so a sale paid in two payments gives two rows repeating its
        ' header columns. The inner join drops sales with no payment rows; the left join on
        ' venda_pagto keeps payments whose code has no venda_pagto row, with cod_grupo and
        ' pagto_descricao null.
        Return wsb_consulta(wn_registro, "retorno", "select venda_cabec.*,venda_pagto.cod_grupo,venda_financeiro.valor,venda_pagto.descricao as pagto_descricao" & a5_venda_campos &
                           " from venda_financeiro inner join venda_cabec on venda_financeiro.cod_origem=venda_cabec.codigo left join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo" & String.Format(a5_venda_join, "venda_cabec") &
                           " where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and venda_cabec.cod_loja=@ploja order by venda_cabec.dtvenda,venda_cabec.hrvenda",
                           "pinicio", wd_inicio.Date, "pfinal", wd_final.Date, "ploja", wn_lojainicio)
    End Function

    ' Cancels a sale: it moves with its items and payments to the ...ex tables and its items go back to the store's stock.
    Public Function dsCaixa_CancelarVenda(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_chaveretaguarda As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                             ' One parameter array is shared by every statement
                                             ' below; the cancel date and time come from the
                                             ' server clock at the moment of the call.
                                             Dim wo() As Object = {"pcodigo", wn_chaveretaguarda, "ploja", wn_codigoloja, "pdtcancela", Today, "phrcancela", Now.TimeOfDay}
                                             ' Copies the header with the cancel date, time and
                                             ' reason 'RETAGUARDA'. A result of 0 rows means no
                                             ' sale with that code in that store, and it is
                                             ' checked before stock or items are touched.
                                             If wsb_exec(cm, "insert into venda_cabecex (codigo,cod_loja,dtvenda,hrvenda,tiposn,bccomissao,cod_tipo,cod_usuario,cod_vendedor,codcliente,cpfcnpj,estacao,pedido,valemercadoria,vldesconto,vlliquido,cod_funcionario,dtcancela,hrcancela,motivocancela)" &
                                                           " select codigo,cod_loja,dtvenda,hrvenda,tiposn,bccomissao,cod_tipo,cod_usuario,cod_vendedor,codcliente,cpfcnpj,estacao,pedido,valemercadoria,vldesconto,vlliquido,cod_funcionario,@pdtcancela,@phrcancela,'RETAGUARDA'" &
                                                           " from venda_cabec where codigo=@pcodigo and cod_loja=@ploja", wo) = 0 Then
                                                 ' Thrown inside the callback, so none of the stock,
                                                 ' copy or delete steps below runs.
                                                 Throw New Exception("Venda não encontrada.")
                                             End If
                                             ' Summing per product gives one stock update per
                                             ' product even when it appears on several item lines.
                                             ' It must run before venda_item is deleted.
                                             Dim tbItens As DataTable = wsb_tabela(cm, "", "select cod_produto,sum(qtde) as qtde from venda_item where cod_venda=@pcodigo group by cod_produto", wo)
                                             For Each item As DataRow In tbItens.Rows
                                                 ' Only adds to an existing estoque row of that store
                                                 ' and product; where none exists, nothing is changed
                                                 ' and no row is created.
                                                 wsb_exec(cm, "update estoque set qtde=qtde+@pqtde where cod_loja=@ploja and cod_produto=@pproduto", "pqtde", item("qtde"), "ploja", wn_codigoloja, "pproduto", item("cod_produto"))
                                             Next
                                             ' Item and payment copies run before the deletes so
                                             ' the rows are still there to copy. Both select by
                                             ' sale code alone, without the store.
                                             wsb_exec(cm, "insert into venda_itemex (cod_venda,cod_produto,cod_operacao,qtde,precoliquido,precocusto,desconto_v) select cod_venda,cod_produto,cod_operacao,qtde,precoliquido,precocusto,desconto_v from venda_item where cod_venda=@pcodigo", wo)
                                             wsb_exec(cm, "insert into venda_financeiroex (cod_origem,cod_loja,cod_pagto,data,valor,parcelas,nsu) select cod_origem,cod_loja,cod_pagto,data,valor,parcelas,nsu from venda_financeiro where cod_origem=@pcodigo", wo)
                                             ' Payments and items are deleted before the header,
                                             ' children first.
                                             wsb_exec(cm, "delete from venda_financeiro where cod_origem=@pcodigo", wo)
                                             wsb_exec(cm, "delete from venda_item where cod_venda=@pcodigo", wo)
                                             wsb_exec(cm, "delete from venda_cabec where codigo=@pcodigo", wo)
                                             ' Records the cancelled sale's code in rr under
                                             ' codigo.
                                             rr("codigo") = wn_chaveretaguarda
                                         End Sub)
    End Function

    ' Store orders of the period by order date (tipo 1) or cancel date: pedido_cabec, pedido_item and
    ' pedido_produto (items with the product's description).
    Public Function dsCaixa_pedido_loja_aberto(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipo As Integer) As DataSet
        Dim ds As New DataSet
        ' wn_tipo 2 filters on the cancel date; any other value filters on the order date. The
        ' same clause feeds all three queries, so the item tables cover exactly the orders in
        ' pedido_cabec.
        Dim wc_where As String = If(wn_tipo = 2, " where pedido_cabec.datacancela>=@pinicio and pedido_cabec.datacancela<=@pfinal", " where pedido_cabec.data>=@pinicio and pedido_cabec.data<=@pfinal")
        ' Unlike the sales queries, the dates are passed with their time part, so a time in
        ' wd_final narrows the last day.
        Dim wo() As Object = {"pinicio", wd_inicio, "pfinal", wd_final}
        ' OrElse stops at the first failed load, and any failure returns an empty DataSet rather
        ' than a partly filled one.
        If Not wsb_consulta_ds(wn_registro, ds, "pedido_cabec", "select pedido_cabec.* from pedido_cabec" & wc_where & " order by pedido_cabec.data", wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "pedido_item", "select pedido_item.* from pedido_item inner join pedido_cabec on pedido_item.cod_pedido=pedido_cabec.codigo" & wc_where, wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "pedido_produto", "select pedido_item.*,pedido_cabec.codigopedloja,pedido_cabec.data,pedido_cabec.cod_vendedor,pedido_cabec.cod_status,pedido_cabec.cod_vendatipo,marca.descricao as marca_descricao" &
                              ",modelo.descricao as modelo_descricao,modelo.cod_unidade,modelo_cor.cor_aux,tamanho.descricao as tamanho_descricao,categoria.descricao as categoria_descricao,loja.fantasia" &
                              " from pedido_item inner join pedido_cabec on pedido_item.cod_pedido=pedido_cabec.codigo" & String.Format(a3_produto_modelo, "pedido_item") &
                              " left join marca on modelo.cod_marca=marca.codigo left join tamanho on produto.cod_tamanho=tamanho.codigo left join categoria on modelo.cod_categoria=categoria.codigo left join loja on pedido_cabec.cod_loja=loja.codigo" & wc_where, wo) Then
            Return New DataSet
        End If
        Return ds
    End Function

    ' Sales per seller of one store (consulta, with the exchange-only figures of sale type 1 and the
    ' commission base), the store's goals and commission tables, and its sellers.
    Public Function dsComissoesPremios(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wl_meta As Integer, ByVal wn_ativovendedor As Integer, ByVal wl_exibircasa As Boolean) As DataSet
        ' Any non-zero wl_meta loads the goals; monthly grouping is off.
        Return a5_comissoes(wn_registro, wd_inicio, wd_final, wn_codloja, wl_meta <> 0, wn_ativovendedor, wl_exibircasa, False)
    End Function

    ' The same per seller and month (mes, ano, anomes), with the goals of every month of the period.
    Public Function dsComissoesPremiosEvolucao(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wn_ativovendedor As Integer, ByVal wl_exibircasa As Boolean) As DataSet
        ' Goals are always loaded here and totals are split per year and month.
        Return a5_comissoes(wn_registro, wd_inicio, wd_final, wn_codloja, True, wn_ativovendedor, wl_exibircasa, True)
    End Function

    ''' <summary>
    ''' Loads every table into one DataSet, then copies the exchange-only totals and the commission
    ''' base into matching consulta rows and removes the two helper tables. Any failed load returns
    ''' an empty DataSet.
    ''' </summary>
    Private Function a5_comissoes(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wl_meta As Boolean, ByVal wn_ativovendedor As Integer, ByVal wl_exibircasa As Boolean, ByVal wl_mensal As Boolean) As DataSet
        Dim ds As New DataSet
        ' Active-only when wn_ativovendedor is 1; sellers of cod_tipo 3 are dropped unless
        ' wl_exibircasa is set. The same filter is applied to consulta, semtroca, valores_base and
        ' vendedores, so their seller sets agree.
        Dim wc_vendedor As String = If(wn_ativovendedor = 1, " and vendedor.ativo=1", "") & If(wl_exibircasa, "", " and vendedor.cod_tipo<>3")
        ' Extra grouping columns for monthly mode; they must match the ano and mes columns added
        ' in wc_select.
        Dim wc_mes As String = If(wl_mensal, ",year(venda_cabec.dtvenda),month(venda_cabec.dtvenda)", "")
        Dim wc_select As String = "select venda_cabec.cod_vendedor" & If(wl_mensal, ",year(venda_cabec.dtvenda) as ano,month(venda_cabec.dtvenda) as mes", "")
        ' Shared by consulta and semtroca, which differ only in the sale-type range passed in the
        ' parameters.
        Dim wc_where As String = " from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo" &
            " where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and venda_cabec.cod_loja=@ploja and venda_cabec.cod_tipo>=@piniciotipo and venda_cabec.cod_tipo<=@pfinaltipo" & wc_vendedor &
            " group by venda_cabec.cod_vendedor" & wc_mes
        ' A sale appears once per item row, so count(distinct cod_venda) counts sales, not lines.
        ' Example: an item with qtde 2, precoliquido 10.00 and desconto_v 1.50 adds 20.00 to
        ' valor_total and 3.00 to desconto_total.
        Dim wc_somas As String = ",sum(venda_item.qtde) as qtde_total,count(distinct venda_item.cod_venda) as qtde_vendas,sum(venda_item.qtde*venda_item.precoliquido) as valor_total,sum(venda_item.qtde*venda_item.desconto_v) as desconto_total"
        ' pmes1 and pmes2 are year*100+month, so a start in month 3 of year Y gives Y*100+3,
        ' comparable with ano*100+mes. Outside monthly mode both equal the start month, so only
        ' that month's goals load. consulta counts sale types 0 to 10.
        Dim wo() As Object = {"pinicio", wd_inicio.Date, "pfinal", wd_final.Date, "ploja", wn_codloja, "piniciotipo", 0, "pfinaltipo", 10, "pmes1", wd_inicio.Year * 100 + wd_inicio.Month, "pmes2", If(wl_mensal, wd_final.Year * 100 + wd_final.Month, wd_inicio.Year * 100 + wd_inicio.Month)}
        ' Sale type 1 only; this feeds the exchange-only figures. The month parameters are left
        ' out because semtroca does not use them.
        Dim wo_troca() As Object = {"pinicio", wd_inicio.Date, "pfinal", wd_final.Date, "ploja", wn_codloja, "piniciotipo", 1, "pfinaltipo", 1}
        ' The zero and blank columns are placeholders filled in the loop below; the casts fix
        ' their types, and varchar(7) fits the text anomes receives. valores_base reads
        ' venda_cabec without the item join, so each sale's bccomissao is summed once, with no
        ' sale-type filter. Appending 1=0 returns empty goal tables that still carry their
        ' columns.
        If Not wsb_consulta_ds(wn_registro, ds, "consulta", wc_select & wc_somas & ",CAST(0 AS int) AS qtde_totalsemtroca,CAST(0 AS int) AS qtde_vendassemtroca,cast(0 as decimal(18,2)) as valor_basecalculo,cast('' as varchar(7)) as anomes" & wc_where, wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "semtroca", wc_select & wc_somas & wc_where, wo_troca) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "valores_base", wc_select & ",sum(venda_cabec.bccomissao) as base_calculo from venda_cabec inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and venda_cabec.cod_loja=@ploja" &
                              wc_vendedor & " group by venda_cabec.cod_vendedor" & wc_mes, wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "metas_loja", "select * from metas_loja where cod_loja=@ploja and ano*100+mes>=@pmes1 and ano*100+mes<=@pmes2" & If(wl_meta, "", " and 1=0"), wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "metas_vendedor", "select * from metas_loja_vendedor where cod_loja=@ploja and ano*100+mes>=@pmes1 and ano*100+mes<=@pmes2" & If(wl_meta, "", " and 1=0"), wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "loja_configcomissao", "select * from loja_configcomissao where cod_loja=@ploja", wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "vendedores", "select * from vendedor where cod_loja=@ploja" & wc_vendedor & " order by descricao", wo) Then
            Return New DataSet
        End If
        ' Each of these tables is read by store and sorted by faixa; the first failure empties the
        ' whole result.
        For Each wc_tabela As String In {"loja_pa", "loja_tm", "loja_pecas", "loja_atendimentos", "loja_ponta", "loja_premio"}
            If Not wsb_consulta_ds(wn_registro, ds, wc_tabela, "select * from " & wc_tabela & " where cod_loja=@ploja order by faixa", wo) Then Return New DataSet
        Next
        For Each lin As DataRow In ds.Tables("consulta").Rows
            ' Matches on seller, and in monthly mode also on year and month, the same keys the
            ' helper queries group by.
            Dim wc_filtro As String = "cod_vendedor=" & lin("cod_vendedor") & If(wl_mensal, " and ano=" & lin("ano") & " and mes=" & lin("mes"), "")
            ' The helper tables are grouped on the same keys, so at most one row matches; with
            ' none, the placeholder zeros stay.
            For Each troca As DataRow In ds.Tables("semtroca").Select(wc_filtro)
                lin("qtde_totalsemtroca") = troca("qtde_total")
                lin("qtde_vendassemtroca") = troca("qtde_vendas")
            Next
            For Each base As DataRow In ds.Tables("valores_base").Select(wc_filtro)
                ' A base that sums to null, when every bccomissao is null, is stored as 0.
                lin("valor_basecalculo") = If(IsDBNull(base("base_calculo")), 0, base("base_calculo"))
            Next
            ' Format pads the month to two digits, so mes 3 of year Y becomes "Y/03".
            If wl_mensal Then lin("anomes") = lin("ano") & "/" & Format(lin("mes"), "00")
        Next
        ' The helper tables are removed once merged, so callers see only consulta and the lookup
        ' tables.
        ds.Tables.Remove("semtroca")
        ds.Tables.Remove("valores_base")
        Return ds
    End Function
#End Region

End Module
