Partial Module WebServiceLocal

#Region "DRE"
    ' Creates the DRE groups and the system subgroups the report fills from sales (idDRE 1 vendas,
    ' 2 descontos, 3 descontos de funcionarios, 4 escritorio, 5 taxas de debito, 6 taxas de credito,
    ' 7 outras taxas, 8 descontos de cashback) and the cost of goods (mercadoria).
    Public Function dsDRE_configurar(ByVal wn_registro As Integer) As DataTable
        ' The lambda gets the command cm and the result row rr from wsb_gravar. The steps run in
        ' order because each level needs the codes created by the level before it.
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                             Dim wc_dre() As String = {"RECEITA BRUTA", "DEDUÇÕES E CUSTOS", "DESPESAS"}
                                             For i As Integer = 0 To 2
                                                 ' IF NOT EXISTS makes this insert repeatable, so the
                                                 ' DRE groups keep the fixed codes 1 to 3. Each
                                                 ' group's ordem is set equal to its code.
                                                 wsb_exec(cm, "IF NOT EXISTS (select codigo from cp_grupodre where codigo=@pcodigo) insert into cp_grupodre (codigo,descricao,ordem) values (@pcodigo,@pdescricao,@pcodigo)", "pcodigo", i + 1, "pdescricao", wc_dre(i))
                                             Next
                                             ' Group i is tied to DRE group i+1. RECEITAS goes
                                             ' under RECEITA BRUTA, ABATIMENTOS under DEDUÇÕES E
                                             ' CUSTOS, and RATEIO ESCRITÓRIO under DESPESAS.
                                             Dim wc_grupos() As String = {"RECEITAS", "ABATIMENTOS", "RATEIO ESCRITÓRIO"}
                                             Dim wn_grupo(2) As Integer
                                             For i As Integer = 0 To 2
                                                 ' There is no existence check here, so each call
                                                 ' inserts three more groups. scope_identity returns
                                                 ' the code of each row just inserted, and that code
                                                 ' is kept in wn_grupo(i) for the subgroup loop.
                                                 wn_grupo(i) = wsb_escalar(cm, "insert into cp_grupo (descricao,cod_grupodre,ativo,ordem,mercadoria) values (@pdescricao,@pcod_grupodre,1,@pordem,'N'); select cast(scope_identity() as int)", "pdescricao", wc_grupos(i), "pcod_grupodre", i + 1, "pordem", i + 1)
                                             Next
                                             ' Each row holds the description, an index into
                                             ' wn_grupo, the idDRE and the mercadoria flag. For
                                             ' example, {"DESCONTOS CASHBACK", 1, 8, False} lands
                                             ' in ABATIMENTOS with idDRE 8. CUSTO DAS MERCADORIAS
                                             ' is the only row with idDRE 0 and mercadoria True.
                                             Dim wo_sub(,) As Object = {{"VENDAS", 0, 1, False}, {"DESCONTOS CONCEDIDOS", 1, 2, False}, {"DESCONTOS FUNCIONÁRIOS", 1, 3, False}, {"DESCONTOS CASHBACK", 1, 8, False},
                                                                        {"TAXAS CARTÃO DÉBITO", 1, 5, False}, {"TAXAS CARTÃO CRÉDITO", 1, 6, False}, {"OUTRAS TAXAS", 1, 7, False}, {"CUSTO DAS MERCADORIAS", 1, 0, True}, {"RATEIO ESCRITÓRIO", 2, 4, False}}
                                             For i As Integer = 0 To wo_sub.GetLength(0) - 1
                                                 ' The Object cell wo_sub(i, 1) is converted to
                                                 ' Integer to index wn_grupo. idDRE is sent as a
                                                 ' string, which matches the int cast applied to
                                                 ' iddre when the report rows are read.
                                                 wsb_exec(cm, "insert into cp_subgrupo (descricao,cod_grupo,iddre,mercadoria,ativo,incidencia) values (@pdescricao,@pcod_grupo,@piddre,@pmercadoria,1,0)",
                                                        "pdescricao", wo_sub(i, 0), "pcod_grupo", wn_grupo(wo_sub(i, 1)), "piddre", CStr(wo_sub(i, 2)), "pmercadoria", wo_sub(i, 3))
                                             Next
                                             ' The caller receives the code of the new ABATIMENTOS
                                             ' group, not the code of a DRE group.
                                             rr("codigo") = wn_grupo(1)
                                         End Sub)
    End Function

    ' Rows of the report: lojas, matriz (the cost centre whose costs are shared out), ccusto, grupodre,
    ' grupos and subgrupos with the value columns at zero.
    Private Function a9_iniciais(ByVal wn_registro As Integer, ByVal wc_colunas As String) As DataSet
        Dim ds As New DataSet
        ' This builds one zero-valued decimal column per name. For example, "JAN,FEV" becomes
        ' ",cast(0 as decimal(18,2)) as JAN,cast(0 as decimal(18,2)) as FEV". The string is
        ' appended after incidencia, which is why each part starts with a comma.
        Dim wc_campos As String = ""
        For Each wc_col As String In wc_colunas.Split(","c)
            wc_campos &= ",cast(0 as decimal(18,2)) as " & wc_col
        Next
        ' OrElse stops at the first query that fails. Only groups with a cod_grupodre, and the
        ' subgroups under them, reach the report. grupodre exposes its code twice, once as the
        ' group and once as its result line.
        If Not wsb_consulta_ds(wn_registro, ds, "lojas", "select codigo,fantasia,siglaloja from loja where ativoretaguarda=1 order by codigo") OrElse
           Not wsb_consulta_ds(wn_registro, ds, "matriz", "select codigo,descricao from cp_ccusto where rateio=1 order by codigo") OrElse
           Not wsb_consulta_ds(wn_registro, ds, "ccusto", "select codigo,cod_cc,cod_ccloja,isnull(cod_loja,0) as cod_loja,descricao,rateio,vlrateio,ativo from cp_ccusto order by codigo") OrElse
           Not wsb_consulta_ds(wn_registro, ds, "grupodre", "select codigo as codigo_grupoDRE,descricao as grupoDRE_descricao,codigo as codigo_gruporesultadoDRE,'RESULTADO - '+descricao as gruporesultadoDRE_descricao from cp_grupodre order by ordem,codigo") OrElse
           Not wsb_consulta_ds(wn_registro, ds, "grupos", "select codigo as codigo_grupo,cod_grupodre as codigo_grupoDRE,descricao as grupo_descricao from cp_grupo where cod_grupodre is not null order by ordem,descricao") OrElse
           Not wsb_consulta_ds(wn_registro, ds, "subgrupos", "select cp_subgrupo.codigo as codigo_subgrupo,cp_subgrupo.cod_grupo as codigo_grupo,cp_subgrupo.descricao as subgrupo_descricao,cast(isnull(cp_subgrupo.iddre,'0') as int) as idDRE" &
                              ",cast(case when cp_subgrupo.mercadoria=1 then 1 else 0 end as bit) as mercadoria,cast('' as varchar(20)) as fonte,cast('' as varchar(20)) as incidencia" & wc_campos &
                              " from cp_subgrupo inner join cp_grupo on cp_subgrupo.cod_grupo=cp_grupo.codigo where cp_grupo.cod_grupodre is not null order by cp_subgrupo.cod_grupo,cp_subgrupo.descricao") Then
            ' Any failure discards the tables already loaded. The caller gets an empty DataSet,
            ' not Nothing.
            Return New DataSet
        End If
        Return ds
    End Function

    Public Function dsDRE_carregar_iniciais(ByVal wn_registro As Integer) As DataSet
        ' Twelve month columns plus TOTAL, under the names given here, including SEP.
        Return a9_iniciais(wn_registro, "JAN,FEV,MAR,ABR,MAI,JUN,JUL,AGO,SEP,OUT,NOV,DEZ,TOTAL")
    End Function

    ' Columns lj01..lj10, one per store, and their percentages p01..p10.
    Public Function dsDRE_carregar_iniciais_loja(ByVal wn_registro As Integer) As DataSet
        ' These column names must match the ones the store report fills: ten store values, ten
        ' percentages and TOTAL.
        Return a9_iniciais(wn_registro, "lj01,lj02,lj03,lj04,lj05,lj06,lj07,lj08,lj09,lj10,p01,p02,p03,p04,p05,p06,p07,p08,p09,p10,TOTAL")
    End Function

    ' Columns periodo1 and periodo2, for two periods side by side, and their percentages por1 and por2.
    Public Function dsDRE_carregar_iniciais_semagrupar(ByVal wn_registro As Integer) As DataSet
        ' There are five columns, and TOTAL comes last as in the other layouts.
        Return a9_iniciais(wn_registro, "periodo1,por1,periodo2,por2,TOTAL")
    End Function

    ' Values of the period per month (mes): vendas, descontos, custo, taxas (debito: payment group 4,
    ' credito: group 3, outros), the bills due per subgroup (pagar) and the provisions of the store's
    ' cost centres (or of wn_codccusto), and those of the office centre wn_codccustomatriz (escritorio...);
    ' all but vendas come negative, as the reports' subtotals add each group into the results.
    Public Function dsDRE_carregar_valores(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wn_codccusto As Integer, ByVal wn_codccustomatriz As Integer) As DataSet
        Dim ds As New DataSet
        ' The name/value pairs are shared by every query below. The dates keep only their date
        ' part.
        Dim wo() As Object = {"pinicio", wd_inicio.Date, "pfinal", wd_final.Date, "ploja", wn_codloja, "pccusto", wn_codccusto, "pmatriz", wn_codccustomatriz}
        ' @ploja=0 selects the sales of all stores.
        Dim wc_venda As String = " from venda_cabec where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and (venda_cabec.cod_loja=@ploja or @ploja=0)"
        ' Rows are grouped by month number alone. A period covering January of two years therefore
        ' adds both Januaries into mes 1.
        Dim wc_mes As String = " group by month(venda_cabec.dtvenda)"
        ' The fee is the gross minus the net value, negated. For example, an installment of 100
        ' gross and 97 net gives -3. {0} is filled with the payment group condition.
        Dim wc_taxa As String = "select month(venda_cabec.dtvenda) as mes,-sum(venda_parcelas.valorbruto-venda_parcelas.valorliquido) as valortaxa from venda_parcelas inner join venda_financeiro on venda_parcelas.cod_financeiro=venda_financeiro.codigo" &
            " inner join venda_cabec on venda_financeiro.cod_origem=venda_cabec.codigo inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and (venda_cabec.cod_loja=@ploja or @ploja=0) and {0}" & wc_mes
        ' A nonzero @pccusto selects that one centre. Otherwise @ploja=0 takes every centre, and a
        ' nonzero store takes only the centres whose cod_loja is that store.
        Dim wc_centro As String = "(cp_nota.cod_ccusto=@pccusto or (@pccusto=0 and (@ploja=0 or cp_nota.cod_ccusto in (select codigo from cp_ccusto where cod_loja=@ploja))))"
        ' Bills are summed per subgroup and per month of the due date, and a null incidencia
        ' becomes 0. {0} receives a centre condition written against cp_nota.
        Dim wc_pagar As String = "select cp_nota.cod_subgrupo as codigo_subgrupo,month(cp_titulo.dtvencimento) as mes,-sum(cp_titulo.vloriginal) as valor,isnull(cp_subgrupo.incidencia,0) as incidencia from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo" &
            " inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo where cp_titulo.dtvencimento>=@pinicio and cp_titulo.dtvencimento<=@pfinal and {0} group by cp_nota.cod_subgrupo,month(cp_titulo.dtvencimento),cp_subgrupo.incidencia order by cp_nota.cod_subgrupo"
        ' This query has the same shape as wc_pagar, but reads provisions. Its centre condition
        ' must name cp_provisaocab, which is why the Replace is applied below.
        Dim wc_provisao As String = "select cp_provisaocab.cod_subgrupo as codigo_subgrupo,month(cp_provisaodet.dtvencimento) as mes,-sum(cp_provisaodet.vloriginal) as valor,isnull(cp_subgrupo.incidencia,0) as incidencia from cp_provisaodet inner join cp_provisaocab on cp_provisaodet.cod_nota=cp_provisaocab.codigo" &
            " inner join cp_subgrupo on cp_provisaocab.cod_subgrupo=cp_subgrupo.codigo where cp_provisaodet.dtvencimento>=@pinicio and cp_provisaodet.dtvencimento<=@pfinal and {0} group by cp_provisaocab.cod_subgrupo,month(cp_provisaodet.dtvencimento),cp_subgrupo.incidencia order by cp_provisaocab.cod_subgrupo"
        ' The office values are loaded only for one store with a matrix centre given. With
        ' @ploja=0 and no centre, wc_centro already includes every centre, the matrix among them.
        ' {0} is the table prefix.
        Dim wc_matriz As String = "@pmatriz<>0 and @ploja<>0 and {0}.cod_ccusto=@pmatriz"
        ' desconto_cliente excludes sales with an employee or cashback. desconto_funcionario takes
        ' any sale with an employee, and desconto_cashback any sale with pagocashback other than
        ' '0'. "outros" leaves out payment groups 1, 3 and 4; a null group counts as 0, so it is
        ' included.
        If Not wsb_consulta_ds(wn_registro, ds, "vendas", "select month(venda_cabec.dtvenda) as mes,sum(venda_cabec.vlliquido) as valorliquido" & wc_venda & wc_mes, wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "desconto_geral", "select month(venda_cabec.dtvenda) as mes,-sum(isnull(venda_cabec.vldesconto,0)) as valordesconto" & wc_venda & wc_mes, wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "desconto_cliente", "select month(venda_cabec.dtvenda) as mes,-sum(isnull(venda_cabec.vldesconto,0)) as valordesconto" & wc_venda & " and isnull(venda_cabec.cod_funcionario,0)=0 and isnull(venda_cabec.pagocashback,'0')='0'" & wc_mes, wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "desconto_cashback", "select month(venda_cabec.dtvenda) as mes,-sum(isnull(venda_cabec.vldesconto,0)) as valordesconto" & wc_venda & " and isnull(venda_cabec.pagocashback,'0')<>'0'" & wc_mes, wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "desconto_funcionario", "select month(venda_cabec.dtvenda) as mes,-sum(isnull(venda_cabec.vldesconto,0)) as valordesconto" & wc_venda & " and isnull(venda_cabec.cod_funcionario,0)<>0" & wc_mes, wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "custo", "select month(venda_cabec.dtvenda) as mes,-sum(venda_item.qtde*venda_item.precocusto) as valorcusto from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo" &
                              " where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and (venda_cabec.cod_loja=@ploja or @ploja=0)" & wc_mes, wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "debito", String.Format(wc_taxa, "venda_pagto.cod_grupo=4"), wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "credito", String.Format(wc_taxa, "venda_pagto.cod_grupo=3"), wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "outros", String.Format(wc_taxa, "isnull(venda_pagto.cod_grupo,0) not in (1,3,4)"), wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "pagar", String.Format(wc_pagar, wc_centro), wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "provisoes", String.Format(wc_provisao, wc_centro.Replace("cp_nota.", "cp_provisaocab.")), wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "escritorio", String.Format(wc_pagar, String.Format(wc_matriz, "cp_nota")), wo) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "escritorioprovisoes", String.Format(wc_provisao, String.Format(wc_matriz, "cp_provisaocab")), wo) Then
            ' Any failed query returns an empty DataSet, as in a9_iniciais.
            Return New DataSet
        End If
        ' Table names such as vendas and pagar are the keys the reports read, so they must not
        ' change.
        Return ds
    End Function

    ' The same values; the store and comparison reports add them up into one column per call.
    Public Function dsDRE_carregar_valores_loja(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wn_codccusto As Integer, ByVal wn_codccustomatriz As Integer) As DataSet
        ' The arguments pass through unchanged, so the result is identical to
        ' dsDRE_carregar_valores.
        Return dsDRE_carregar_valores(wn_registro, wd_inicio, wd_final, wn_codloja, wn_codccusto, wn_codccustomatriz)
    End Function

    ''' <summary>
    ''' This is a separate entry point for the two-period report.
    ''' </summary>
    Public Function dsDRE_carregar_valores_semagrupar(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wn_codccusto As Integer, ByVal wn_codccustomatriz As Integer) As DataSet
        ' It also delegates with the same arguments, so each period takes its own call with its
        ' own dates.
        Return dsDRE_carregar_valores(wn_registro, wd_inicio, wd_final, wn_codloja, wn_codccusto, wn_codccustomatriz)
    End Function
#End Region

End Module
