' Builds two sales reports from SQL Server queries, each run through a SqlDataAdapter on a
' connection string chosen by wn_registro. The per-station report runs up to six aggregate queries
' for one store. It merges their totals into one table keyed by sale date and station, then
' derives two percentage columns from the merged values. The per-store report fills a DataSet with
' sales totals, goals and commission settings, then copies the no-exchange quantities and
' commission bases into the matching store rows. Neither function opens the connection itself;
' each Fill opens and closes it as needed, and an exception during the queries or merges yields an
' emptied result instead of propagating.
Imports System.Data.SqlClient

Partial Module WebServiceLocal
    ''' <summary>
    ''' Returns one row per dtvenda and estacao for store wn_codloja between wd_inicio and wd_final
    ''' inclusive. Each row holds total sales, the tiposn=0 and tiposn=1 totals, a positive-quantity
    ''' item value, card receipts and two percentages. wl_outrasoperacoes adds card receipts from
    ''' caixa_operacoes on top of the card receipts linked to sales.
    ''' </summary>
    Public Function dsVendaVistaPrazo_LojaEstacao(wn_registro As Int32, wd_inicio As Date, wd_final As Date, wn_codloja As Integer, wl_outrasoperacoes As Boolean) As DataTable
        Dim vs_conexaoMaster As New SqlConnection
        ' string_conexao picks the connection string from wn_registro; every command below shares
        ' this one connection object.
        vs_conexaoMaster.ConnectionString = string_conexao(wn_registro)

        ' The result table; it gets its whole schema from the first query, and the other five
        ' tables are only staging data merged into it.
        Dim vt_base As New DataTable("retorno")

        Dim vt_vista As New DataTable("vista")
        Dim vt_prazo As New DataTable("prazo")
        Dim vt_valorbase As New DataTable("base")
        Dim vt_cartao As New DataTable("cartao")
        Dim vt_cartaooutras As New DataTable("cartao_outras")
        Dim vda_consulta As SqlDataAdapter


        Dim vcmd_vista As New SqlCommand
        vcmd_vista.Connection = vs_conexaoMaster
        vcmd_vista.CommandTimeout = 1000
        ' Total vlliquido per date and station over all of the store's sales. The CAST(0 ...)
        ' columns exist so the result table, whose columns Fill derives from this query, already
        ' has slots for the values merged in later.
        vcmd_vista.CommandText = "select sum(venda_cabec.vlliquido) as valor_total" +
                                 ",CAST(0 AS decimal) AS valor_vista" +
                                 ",CAST(0 AS decimal) AS valor_prazo" +
                                 ",CAST(0 AS decimal) AS valor_basecalculo" +
                                 ",CAST(0 AS decimal) AS valor_porcentagem" +
                                 ",CAST(0 AS decimal) AS valor_cartao" +
                                 ",CAST(0 AS decimal) AS porcentagem_cartao" +
                                 ",venda_cabec.dtvenda,venda_cabec.estacao " +
                                 "from venda_cabec " +
                                 "where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and venda_cabec.cod_loja=@pcod_loja " +
                                 "group by venda_cabec.dtvenda,venda_cabec.estacao"
        vcmd_vista.Parameters.Add("pinicio", SqlDbType.Date)
        vcmd_vista.Parameters.Add("pfinal", SqlDbType.Date)
        vcmd_vista.Parameters.Add("pcod_loja", SqlDbType.Int)
        vcmd_vista.Parameters("pinicio").Value = wd_inicio
        vcmd_vista.Parameters("pfinal").Value = wd_final
        vcmd_vista.Parameters("pcod_loja").Value = wn_codloja


        Dim vcmd_prazo As New SqlCommand
        vcmd_prazo.Connection = vs_conexaoMaster
        vcmd_prazo.CommandTimeout = 1000
        ' Same grouping as the first query but filtered by tiposn. The command is executed twice,
        ' so ptiposn gets no value here and is assigned just before each Fill.
        vcmd_prazo.CommandText = "select sum(venda_cabec.vlliquido) as valor_total" +
                                 ",venda_cabec.dtvenda,venda_cabec.estacao " +
                                 "from venda_cabec " +
                                 "where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and venda_cabec.tiposn=@ptiposn and venda_cabec.cod_loja=@pcod_loja " +
                                 "group by venda_cabec.dtvenda,venda_cabec.estacao"
        vcmd_prazo.Parameters.Add("pinicio", SqlDbType.Date)
        vcmd_prazo.Parameters.Add("pfinal", SqlDbType.Date)
        vcmd_prazo.Parameters.Add("ptiposn", SqlDbType.Bit)
        vcmd_prazo.Parameters.Add("pcod_loja", SqlDbType.Int)
        vcmd_prazo.Parameters("pinicio").Value = wd_inicio
        vcmd_prazo.Parameters("pfinal").Value = wd_final
        vcmd_prazo.Parameters("pcod_loja").Value = wn_codloja


        Dim vcmd_valorbase As New SqlCommand
        vcmd_valorbase.Connection = vs_conexaoMaster
        vcmd_valorbase.CommandTimeout = 1000
        ' Sums quantity times net price of items on tiposn=0 sales; item lines with zero or
        ' negative qtde are excluded, so they cannot lower the result. It is grouped by header
        ' date and station like the other queries.
        vcmd_valorbase.CommandText = "select sum(venda_item.qtde * venda_item.precoliquido) as valor_total" +
                                     ",venda_cabec.dtvenda,venda_cabec.estacao " +
                                     "from venda_item " +
                                     "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo " +
                                     "where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and qtde>0 and venda_cabec.tiposn=0 and venda_cabec.cod_loja=@pcod_loja " +
                                     "group by venda_cabec.dtvenda,venda_cabec.estacao"
        vcmd_valorbase.Parameters.Add("pinicio", SqlDbType.Date)
        vcmd_valorbase.Parameters.Add("pfinal", SqlDbType.Date)
        vcmd_valorbase.Parameters.Add("pcod_loja", SqlDbType.Int)
        vcmd_valorbase.Parameters("pinicio").Value = wd_inicio
        vcmd_valorbase.Parameters("pfinal").Value = wd_final
        vcmd_valorbase.Parameters("pcod_loja").Value = wn_codloja


        Dim vcmd_cartao As New SqlCommand
        vcmd_cartao.Connection = vs_conexaoMaster
        vcmd_cartao.CommandTimeout = 1000
        ' Receipts from venda_financeiro with cod_tipo up to 3 whose payment is in group 3 or 4,
        ' linked to this store's sales. The date filter uses the financial entry date while
        ' grouping uses the sale date, so a group can carry a dtvenda outside the requested range
        ' and then finds no existing base row.
        vcmd_cartao.CommandText = "select sum(valor) as valor_total" +
                                  ",venda_cabec.dtvenda,venda_cabec.estacao " +
                                  "from venda_financeiro " +
                                  "inner join venda_cabec on venda_financeiro.cod_origem=venda_cabec.codigo " +
                                  "inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo " +
                                  "inner join venda_pagtogrupo on venda_pagto.cod_grupo=venda_pagtogrupo.codigo " +
                                  "where venda_financeiro.data>=@pinicio and venda_financeiro.data<=@pfinal and venda_financeiro.cod_tipo<=3 and (venda_pagtogrupo.codigo=3 or venda_pagtogrupo.codigo=4) and venda_cabec.cod_loja=@pcod_loja " +
                                  "group by venda_cabec.dtvenda,venda_cabec.estacao"
        vcmd_cartao.Parameters.Add("pinicio", SqlDbType.Date)
        vcmd_cartao.Parameters.Add("pfinal", SqlDbType.Date)
        vcmd_cartao.Parameters.Add("pcod_loja", SqlDbType.Int)
        vcmd_cartao.Parameters("pinicio").Value = wd_inicio
        vcmd_cartao.Parameters("pfinal").Value = wd_final
        vcmd_cartao.Parameters("pcod_loja").Value = wn_codloja


        Dim vcmd_cartaooutras As New SqlCommand
        vcmd_cartaooutras.Connection = vs_conexaoMaster
        vcmd_cartaooutras.CommandTimeout = 1000
        ' Same receipt filter for cod_tipo 5 entries linked to caixa_operacoes instead of sales.
        ' dtoperacao is aliased to dtvenda so these rows merge on the same key columns as the
        ' others.
        vcmd_cartaooutras.CommandText = "select sum(valor) as valor_total" +
                                        ",caixa_operacoes.dtoperacao as dtvenda,caixa_operacoes.estacao " +
                                        "from venda_financeiro " +
                                        "inner join caixa_operacoes on venda_financeiro.cod_origem=caixa_operacoes.codigo " +
                                        "inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo " +
                                        "inner join venda_pagtogrupo on venda_pagto.cod_grupo=venda_pagtogrupo.codigo " +
                                        "where venda_financeiro.data>=@pinicio and venda_financeiro.data<=@pfinal and venda_financeiro.cod_tipo=5 and (venda_pagtogrupo.codigo=3 or venda_pagtogrupo.codigo=4) and caixa_operacoes.cod_loja=@pcod_loja " +
                                        "group by caixa_operacoes.dtoperacao,caixa_operacoes.estacao"
        vcmd_cartaooutras.Parameters.Add("pinicio", SqlDbType.Date)
        vcmd_cartaooutras.Parameters.Add("pfinal", SqlDbType.Date)
        vcmd_cartaooutras.Parameters.Add("pcod_loja", SqlDbType.Int)
        vcmd_cartaooutras.Parameters("pinicio").Value = wd_inicio
        vcmd_cartaooutras.Parameters("pfinal").Value = wd_final
        vcmd_cartaooutras.Parameters("pcod_loja").Value = wn_codloja

        ' wn_registro2 walks a staging table, wn_registro3 searches vt_base, and wl_achei records
        ' whether that search found the same date and station.
        Dim wn_registro2 As Integer
        Dim wn_registro3 As Integer
        Dim wl_achei As Boolean
        Try
            ' ***** INICIO PREPARAÇÃO BASE
            vda_consulta = New SqlDataAdapter(vcmd_vista)
            ' Fill opens the closed connection and closes it again afterwards, so each query uses
            ' the connection only for its own duration.
            vda_consulta.Fill(vt_base)

            ' tiposn False rows go to vt_vista and True rows to vt_prazo, reusing one command with
            ' the parameter changed before each new adapter.
            vcmd_prazo.Parameters("ptiposn").Value = False
            vda_consulta = New SqlDataAdapter(vcmd_prazo)
            vda_consulta.Fill(vt_vista)

            vcmd_prazo.Parameters("ptiposn").Value = True
            vda_consulta = New SqlDataAdapter(vcmd_prazo)
            vda_consulta.Fill(vt_prazo)

            vda_consulta = New SqlDataAdapter(vcmd_valorbase)
            vda_consulta.Fill(vt_valorbase)

            vda_consulta = New SqlDataAdapter(vcmd_cartao)
            vda_consulta.Fill(vt_cartao)

            ' The caixa_operacoes card query runs only when requested; otherwise vt_cartaooutras
            ' stays empty and its merge loop is skipped as well.
            If wl_outrasoperacoes Then
                vda_consulta = New SqlDataAdapter(vcmd_cartaooutras)
                vda_consulta.Fill(vt_cartaooutras)
            End If


            ' Each staging table is merged the same way: a linear search of vt_base by dtvenda and
            ' estacao overwrites the target column on the first match, otherwise a zeroed row
            ' holding just that value is appended. Vista, prazo and base-value groups are subsets
            ' of the first query's groups, so they normally match; appended rows come mainly from
            ' the card queries.
            For wn_registro2 = 0 To vt_vista.Rows.Count - 1
                Dim dtr_vista As DataRow
                dtr_vista = vt_vista.Rows(wn_registro2)
                wl_achei = False
                For wn_registro3 = 0 To vt_base.Rows.Count - 1
                    ' Both sides are Object, so the equality is late-bound. And evaluates both
                    ' comparisons, and Exit For stops at the first matching row.
                    If dtr_vista("dtvenda") = vt_base.Rows(wn_registro3)("dtvenda") And dtr_vista("estacao") = vt_base.Rows(wn_registro3)("estacao") Then
                        vt_base.Rows(wn_registro3)("valor_vista") = dtr_vista("valor_total")
                        wl_achei = True
                        Exit For
                    End If
                Next
                ' Worked case: base has day 1, station 2 with total 800 and vista has the same key
                ' with 500, which only sets valor_vista to 500. A vista key missing from base
                ' would instead add a row with valor_total 0 and valor_vista 500.
                If wl_achei = False Then
                    ' Rows.Add() with no arguments appends an empty row, fetched back as the last
                    ' row. Every numeric column is then set to zero, so later arithmetic on this
                    ' row does not meet DBNull.
                    vt_base.Rows.Add()
                    Dim dtr_registro = vt_base.Rows(vt_base.Rows.Count - 1)
                    dtr_registro("dtvenda") = vt_vista.Rows(wn_registro2)("dtvenda")
                    dtr_registro("estacao") = vt_vista.Rows(wn_registro2)("estacao")
                    dtr_registro("valor_total") = 0
                    dtr_registro("valor_vista") = vt_vista.Rows(wn_registro2)("valor_total")
                    dtr_registro("valor_prazo") = 0
                    dtr_registro("valor_basecalculo") = 0
                    dtr_registro("valor_porcentagem") = 0
                    dtr_registro("valor_cartao") = 0
                    dtr_registro("porcentagem_cartao") = 0
                    dtr_registro = Nothing
                End If
                dtr_vista = Nothing
            Next

            ' Prazo totals, merged with the same search-then-append pattern into valor_prazo.
            For wn_registro2 = 0 To vt_prazo.Rows.Count - 1
                Dim dtr_prazo As DataRow
                dtr_prazo = vt_prazo.Rows(wn_registro2)
                wl_achei = False
                For wn_registro3 = 0 To vt_base.Rows.Count - 1
                    If dtr_prazo("dtvenda") = vt_base.Rows(wn_registro3)("dtvenda") And dtr_prazo("estacao") = vt_base.Rows(wn_registro3)("estacao") Then
                        vt_base.Rows(wn_registro3)("valor_prazo") = dtr_prazo("valor_total")
                        wl_achei = True
                        Exit For
                    End If
                Next
                If wl_achei = False Then
                    vt_base.Rows.Add()
                    Dim dtr_registro = vt_base.Rows(vt_base.Rows.Count - 1)
                    dtr_registro("dtvenda") = vt_prazo.Rows(wn_registro2)("dtvenda")
                    dtr_registro("estacao") = vt_prazo.Rows(wn_registro2)("estacao")
                    dtr_registro("valor_total") = 0
                    dtr_registro("valor_vista") = 0
                    dtr_registro("valor_prazo") = vt_prazo.Rows(wn_registro2)("valor_total")
                    dtr_registro("valor_basecalculo") = 0
                    dtr_registro("valor_porcentagem") = 0
                    dtr_registro("valor_cartao") = 0
                    dtr_registro("porcentagem_cartao") = 0
                    dtr_registro = Nothing
                End If
                dtr_prazo = Nothing
            Next

            ' Positive-quantity item value merged into valor_basecalculo, the numerator of both
            ' percentages below.
            For wn_registro2 = 0 To vt_valorbase.Rows.Count - 1
                Dim dtr_valorbase As DataRow
                dtr_valorbase = vt_valorbase.Rows(wn_registro2)
                wl_achei = False
                For wn_registro3 = 0 To vt_base.Rows.Count - 1
                    If dtr_valorbase("dtvenda") = vt_base.Rows(wn_registro3)("dtvenda") And dtr_valorbase("estacao") = vt_base.Rows(wn_registro3)("estacao") Then
                        vt_base.Rows(wn_registro3)("valor_basecalculo") = dtr_valorbase("valor_total")
                        wl_achei = True
                        Exit For
                    End If
                Next
                If wl_achei = False Then
                    vt_base.Rows.Add()
                    Dim dtr_registro = vt_base.Rows(vt_base.Rows.Count - 1)
                    dtr_registro("dtvenda") = vt_valorbase.Rows(wn_registro2)("dtvenda")
                    dtr_registro("estacao") = vt_valorbase.Rows(wn_registro2)("estacao")
                    dtr_registro("valor_total") = 0
                    dtr_registro("valor_vista") = 0
                    dtr_registro("valor_prazo") = 0
                    dtr_registro("valor_basecalculo") = vt_valorbase.Rows(wn_registro2)("valor_total")
                    dtr_registro("valor_porcentagem") = 0
                    dtr_registro("valor_cartao") = 0
                    dtr_registro("porcentagem_cartao") = 0
                    dtr_registro = Nothing
                End If
                dtr_valorbase = Nothing
            Next

            ' Sales card totals are written with plain assignment, so they must be merged before
            ' the caixa_operacoes totals that add to the same column; the reverse order would
            ' overwrite those additions.
            For wn_registro2 = 0 To vt_cartao.Rows.Count - 1
                Dim dtr_cartao As DataRow
                dtr_cartao = vt_cartao.Rows(wn_registro2)
                wl_achei = False
                For wn_registro3 = 0 To vt_base.Rows.Count - 1
                    If dtr_cartao("dtvenda") = vt_base.Rows(wn_registro3)("dtvenda") And dtr_cartao("estacao") = vt_base.Rows(wn_registro3)("estacao") Then
                        vt_base.Rows(wn_registro3)("valor_cartao") = dtr_cartao("valor_total")
                        wl_achei = True
                        Exit For
                    End If
                Next
                If wl_achei = False Then
                    vt_base.Rows.Add()
                    Dim dtr_registro = vt_base.Rows(vt_base.Rows.Count - 1)
                    dtr_registro("dtvenda") = vt_cartao.Rows(wn_registro2)("dtvenda")
                    dtr_registro("estacao") = vt_cartao.Rows(wn_registro2)("estacao")
                    dtr_registro("valor_total") = 0
                    dtr_registro("valor_vista") = 0
                    dtr_registro("valor_prazo") = 0
                    dtr_registro("valor_basecalculo") = 0
                    dtr_registro("valor_porcentagem") = 0
                    dtr_registro("valor_cartao") = vt_cartao.Rows(wn_registro2)("valor_total")
                    dtr_registro("porcentagem_cartao") = 0
                    dtr_registro = Nothing
                End If
                dtr_cartao = Nothing
            Next

            If wl_outrasoperacoes Then
                For wn_registro2 = 0 To vt_cartaooutras.Rows.Count - 1
                    Dim dtr_cartaooutras As DataRow
                    dtr_cartaooutras = vt_cartaooutras.Rows(wn_registro2)
                    wl_achei = False
                    For wn_registro3 = 0 To vt_base.Rows.Count - 1
                        If dtr_cartaooutras("dtvenda") = vt_base.Rows(wn_registro3)("dtvenda") And dtr_cartaooutras("estacao") = vt_base.Rows(wn_registro3)("estacao") Then
                            ' Accumulates onto the card value already set for this date and
                            ' station. For example, 300 from sales plus 120 from cash operations
                            ' gives valor_cartao 420.
                            vt_base.Rows(wn_registro3)("valor_cartao") += dtr_cartaooutras("valor_total")
                            wl_achei = True
                            Exit For
                        End If
                    Next
                    ' A cash-operation date and station with no row yet gets one whose card value
                    ' is just this amount.
                    If wl_achei = False Then
                        vt_base.Rows.Add()
                        Dim dtr_registro = vt_base.Rows(vt_base.Rows.Count - 1)
                        dtr_registro("dtvenda") = vt_cartaooutras.Rows(wn_registro2)("dtvenda")
                        dtr_registro("estacao") = vt_cartaooutras.Rows(wn_registro2)("estacao")
                        dtr_registro("valor_total") = 0
                        dtr_registro("valor_vista") = 0
                        dtr_registro("valor_prazo") = 0
                        dtr_registro("valor_basecalculo") = 0
                        dtr_registro("valor_porcentagem") = 0
                        dtr_registro("valor_cartao") = vt_cartaooutras.Rows(wn_registro2)("valor_total")
                        dtr_registro("porcentagem_cartao") = 0
                        dtr_registro = Nothing
                    End If
                    dtr_cartaooutras = Nothing
                Next
            End If


            ' Percentages are computed only after all merges so they use final values; each guard
            ' skips the division when either operand is zero.
            For wn_registro3 = 0 To vt_base.Rows.Count - 1
                Dim dtr_pai = vt_base.Rows(wn_registro3)
                If dtr_pai("valor_total") = 0 Or dtr_pai("valor_basecalculo") = 0 Then
                    dtr_pai("valor_porcentagem") = 0
                Else
                    ' Base value as a percentage of total sales, rounded to two decimals: base 600
                    ' over total 800 gives 75.00.
                    dtr_pai("valor_porcentagem") = Math.Round((dtr_pai("valor_basecalculo") * 100) / dtr_pai("valor_total"), 2)
                End If

                If dtr_pai("valor_cartao") = 0 Or dtr_pai("valor_basecalculo") = 0 Then
                    dtr_pai("porcentagem_cartao") = 0
                Else
                    ' Base value as a percentage of card receipts, which can exceed 100: base 600
                    ' over card 400 gives 150.00.
                    dtr_pai("porcentagem_cartao") = Math.Round((dtr_pai("valor_basecalculo") * 100) / dtr_pai("valor_cartao"), 2)
                End If
                dtr_pai = Nothing
            Next

            ' Marks all added and modified rows as unchanged, so the returned table carries no
            ' pending row states.
            vt_base.AcceptChanges()
        Catch vex As Exception
            ' On failure the columns are removed, so the caller receives a table without the
            ' expected schema rather than an exception; the exception itself is not passed on.
            vt_base.Columns.Clear()
        End Try
        Return vt_base
    End Function

    ''' <summary>
    ''' Builds a DataSet of per-store sales totals for the period, the store goals for the start
    ''' date's month and the commission settings. wn_ativovendedor = 1 limits sales to sellers with
    ''' ativo=1. wl_exibircasa False excludes sellers whose cod_tipo is 3.
    ''' </summary>
    Public Function dsComissoesPremiosLoja(wn_registro As Int32, wd_inicio As Date, wd_final As Date, wl_meta As Integer, wn_ativovendedor As Integer, wl_exibircasa As Boolean) As DataSet
        Dim vs_conexaoMaster As New SqlConnection
        vs_conexaoMaster.ConnectionString = string_conexao(wn_registro)

        Dim vt_base As New DataSet
        ' The code below reaches these three tables by name through vt_base.Tables, so each must
        ' exist in the DataSet after these calls.
        criar_tabela("consulta", vt_base)
        criar_tabela("metas_loja", vt_base)
        criar_tabela("loja_configcomissao", vt_base)
        ' Staging tables for the type-1 figures and the commission bases; they are merged into
        ' consulta and are not part of the returned DataSet.
        Dim vt_semtroca As New DataTable("sem_troca")
        Dim vt_valoresbase As New DataTable("valores_base")
        Dim vda_consulta As SqlDataAdapter
        Dim wn_registro2 As Integer
        Dim wn_registro3 As Integer

        ' wl_meta is an Integer tested as a Boolean. Any nonzero value takes month and year from
        ' wd_inicio; otherwise both stay 0 and the goals query looks for mes=0 and ano=0.
        Dim wn_mes As Integer = 0
        Dim wn_ano As Integer = 0
        If wl_meta Then
            wn_mes = wd_inicio.Month
            wn_ano = wd_inicio.Year
        End If

        ' This fragment is spliced into the SQL text just before group by. It is a fixed literal,
        ' and its trailing space keeps the next keyword separated.
        Dim ws_exibircasa As String = ""
        If wl_exibircasa = False Then
            ws_exibircasa = "and vendedor.cod_tipo<>3 "
        End If


        Dim vcmd_consulta As New SqlCommand
        vcmd_consulta.Connection = vs_conexaoMaster
        If wn_ativovendedor = 1 Then
            ' Per-store item quantity, distinct sale count, net value and discount, limited to
            ' active sellers. The zero CAST columns reserve the slots filled later from the
            ' staging tables.
            vcmd_consulta.CommandText = "select sum(venda_item.qtde) as qtde_total, count(distinct venda_item.cod_venda) as qtde_vendas" +
                                    ", sum(venda_item.qtde * venda_item.precoliquido) as valor_total" +
                                    ", sum(venda_item.qtde * venda_item.desconto_v) as desconto_total" +
                                    ", venda_cabec.cod_loja, CAST(0 AS int) AS qtde_totalsemtroca" +
                                    ",CAST(0 AS int) AS qtde_vendassemtroca" +
                                    ",CAST(0 AS decimal) AS valor_basecalculo" +
                                    " from venda_item" +
                                    " inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo" +
                                    " inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo" +
                                    " where  venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and venda_cabec.cod_tipo>=@piniciotipo and venda_cabec.cod_tipo<=@pfinaltipo and vendedor.ativo=1 " & ws_exibircasa & "group by venda_cabec.cod_loja"
        Else
            ' Same query without the active-seller condition.
            vcmd_consulta.CommandText = "select sum(venda_item.qtde) as qtde_total, count(distinct venda_item.cod_venda) as qtde_vendas" +
                                    ", sum(venda_item.qtde * venda_item.precoliquido) as valor_total" +
                                    ", sum(venda_item.qtde * venda_item.desconto_v) as desconto_total" +
                                    ", venda_cabec.cod_loja, CAST(0 AS int) AS qtde_totalsemtroca" +
                                    ",CAST(0 AS int) AS qtde_vendassemtroca" +
                                    ",CAST(0 AS decimal) AS valor_basecalculo" +
                                    " from venda_item" +
                                    " inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo" +
                                    " inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo" +
                                    " where  venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and venda_cabec.cod_tipo>=@piniciotipo and venda_cabec.cod_tipo<=@pfinaltipo " & ws_exibircasa & "group by venda_cabec.cod_loja"
        End If
        vcmd_consulta.Parameters.Add("pinicio", SqlDbType.Date)
        vcmd_consulta.Parameters.Add("pfinal", SqlDbType.Date)
        vcmd_consulta.Parameters.Add("piniciotipo", SqlDbType.Int)
        vcmd_consulta.Parameters.Add("pfinaltipo", SqlDbType.Int)
        vcmd_consulta.Parameters("pinicio").Value = wd_inicio
        vcmd_consulta.Parameters("pfinal").Value = wd_final
        ' The sale type range is 0 to 10 for the full totals; it is narrowed to exactly 1 later
        ' for the second run of this same command.
        vcmd_consulta.Parameters("piniciotipo").Value = 0
        vcmd_consulta.Parameters("pfinaltipo").Value = 10

        Dim vcmd_valorbase As New SqlCommand
        vcmd_valorbase.Connection = vs_conexaoMaster
        ' Commission base per store sums bccomissao over headers in the period. The four variants
        ' apply the same seller conditions as the main query through a subquery on vendedor, but
        ' no sale type range is applied here.
        If wn_ativovendedor = 1 Then
            If wl_exibircasa = False Then
                vcmd_valorbase.CommandText = "select sum(bccomissao) as base_calculo,cod_loja" +
                                            " from venda_cabec" +
                                             " where dtvenda>=@pinicio and dtvenda<=@pfinal and venda_cabec.cod_vendedor in (select codigo from vendedor where cod_tipo<>3 and ativo=1)" +
                                             " group by cod_loja"
            Else
                vcmd_valorbase.CommandText = "select sum(bccomissao) as base_calculo,cod_loja" +
                                             " from venda_cabec" +
                                             " where dtvenda>=@pinicio and dtvenda<=@pfinal and venda_cabec.cod_vendedor in (select codigo from vendedor where ativo=1)" +
                                             " group by cod_loja"
            End If
        Else
            If wl_exibircasa = False Then
                vcmd_valorbase.CommandText = "select sum(bccomissao) as base_calculo,cod_loja" +
                                             " from venda_cabec" +
                                             " where dtvenda>=@pinicio and dtvenda<=@pfinal and venda_cabec.cod_vendedor in (select codigo from vendedor where cod_tipo<>3)" +
                                             " group by cod_loja"
            Else
                vcmd_valorbase.CommandText = "select sum(bccomissao) as base_calculo,cod_loja" +
                                             " from venda_cabec" +
                                             " where dtvenda>=@pinicio and dtvenda<=@pfinal" +
                                             " group by cod_loja"
            End If
        End If
        vcmd_valorbase.Parameters.Add("pinicio", SqlDbType.Date)
        vcmd_valorbase.Parameters.Add("pfinal", SqlDbType.Date)
        vcmd_valorbase.Parameters("pinicio").Value = wd_inicio
        vcmd_valorbase.Parameters("pfinal").Value = wd_final

        Dim vcmd_meta As New SqlCommand
        vcmd_meta.Connection = vs_conexaoMaster
        ' Goals for one month and year taken from wd_inicio only, so a period spanning several
        ' months still gets only the first month's goals.
        vcmd_meta.CommandText = "select * from metas_loja where mes=@pmes and ano=@pano"
        vcmd_meta.Parameters.Add("pmes", SqlDbType.Int)
        vcmd_meta.Parameters.Add("pano", SqlDbType.Int)
        vcmd_meta.Parameters("pmes").Value = wn_mes
        vcmd_meta.Parameters("pano").Value = wn_ano

        Dim vcmd_configcomissao As New SqlCommand
        vcmd_configcomissao.Connection = vs_conexaoMaster

        Try
            vda_consulta = New SqlDataAdapter(vcmd_consulta)
            vda_consulta.Fill(vt_base.Tables("consulta"))

            ' Second run of the main query counting only sale type 1; its totals become the
            ' qtde_totalsemtroca and qtde_vendassemtroca values.
            vcmd_consulta.Parameters("piniciotipo").Value = 1
            vcmd_consulta.Parameters("pfinaltipo").Value = 1
            vda_consulta = New SqlDataAdapter(vcmd_consulta)
            vda_consulta.Fill(vt_semtroca)

            vda_consulta = New SqlDataAdapter(vcmd_valorbase)
            vda_consulta.Fill(vt_valoresbase)

            vda_consulta = New SqlDataAdapter(vcmd_meta)
            vda_consulta.Fill(vt_base.Tables("metas_loja"))

            ' All commission configuration rows are loaded without any filter.
            vcmd_configcomissao.CommandText = "select * from loja_configcomissao"
            vda_consulta = New SqlDataAdapter(vcmd_configcomissao)
            vda_consulta.Fill(vt_base.Tables("loja_configcomissao"))

            Dim dtr_semtroca As DataRow
            ' Copies the type-1 quantity and sale count into every consulta row with the same
            ' cod_loja. Stores found only in the staging table are dropped rather than appended,
            ' and stores with no type-1 sales keep the zero from the query.
            For wn_registro2 = 0 To vt_semtroca.Rows.Count - 1
                dtr_semtroca = vt_semtroca.Rows(wn_registro2)
                For wn_registro3 = 0 To vt_base.Tables("consulta").Rows.Count - 1
                    If dtr_semtroca("cod_loja") = vt_base.Tables("consulta").Rows(wn_registro3)("cod_loja") Then
                        vt_base.Tables("consulta").Rows(wn_registro3)("qtde_totalsemtroca") = dtr_semtroca("qtde_total")
                        vt_base.Tables("consulta").Rows(wn_registro3)("qtde_vendassemtroca") = dtr_semtroca("qtde_vendas")
                    End If
                Next
                dtr_semtroca = Nothing
            Next
            Dim dtr_valoresbase As DataRow
            ' Same copy for the commission base into valor_basecalculo. A store with a base but no
            ' row in consulta loses that value.
            For wn_registro2 = 0 To vt_valoresbase.Rows.Count - 1
                dtr_valoresbase = vt_valoresbase.Rows(wn_registro2)
                For wn_registro3 = 0 To vt_base.Tables("consulta").Rows.Count - 1
                    If dtr_valoresbase("cod_loja") = vt_base.Tables("consulta").Rows(wn_registro3)("cod_loja") Then
                        vt_base.Tables("consulta").Rows(wn_registro3)("valor_basecalculo") = dtr_valoresbase("base_calculo")
                    End If
                Next
                dtr_valoresbase = Nothing
            Next

            ' Only consulta is accepted here because it is the only table changed after its Fill.
            vt_base.Tables("consulta").AcceptChanges()
        Catch vex As Exception
            ' Any failure removes all tables, so the caller receives an empty DataSet instead of
            ' an exception.
            vt_base.Tables.Clear()
        End Try
        Return vt_base
    End Function

End Module
