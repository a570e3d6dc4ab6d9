''' <summary>
''' Builds a cash-flow forecast grid with an optional opening-balance row, one row per due date from
''' the form's opening day to the end of the chosen month, and one row per month for a later window.
''' On load, carrega_dataset sums the account balances and criar_tabela_previsao shapes tbPrevisao,
''' which is bound to the grid. The search button builds two query descriptions and fetches ds
''' (daily amounts) and dsFuturo (monthly amounts). It then calls preencher_colunas to fill
''' tbPrevisao, using retornar_linha_tabela and acrescentar_valor, and finalizar_zera to drop empty
''' rows, add estimates and compute the running balance. wn_saldototal and wn_totallinhasatual carry
''' state between these steps, so they must run in that order.
''' </summary>
Public Class frmPrevisaoFinanceira
    ''' <summary>
    ''' Rows of account balances returned by the server; carrega_dataset sums their "saldo" column
    ''' into wn_saldototal.
    ''' </summary>
    Private tbSaldos As New DataTable

    ''' <summary>
    ''' Results for the current period, holding the result tables named treceitas, tdespesas and
    ''' testimativa that preencher_colunas and finalizar_zera read by name.
    ''' </summary>
    Private ds As New DataSet
    ''' <summary>
    ''' Results for the future window, with the same three table names but grouped by month and year
    ''' instead of by date.
    ''' </summary>
    Private dsFuturo As New DataSet
    ''' <summary>
    ''' Sum of all account balances. It is the opening balance when optSaldo is "S".
    ''' </summary>
    Dim wn_saldototal As Double = 0
    ''' <summary>
    ''' Grid source: one optional balance row (linhasaldo True), daily rows with mes and ano set to
    ''' 0, and monthly rows carrying their real mes and ano.
    ''' </summary>
    Private tbPrevisao As New DataTable
    ''' <summary>
    ''' Start of the current period, fixed when the form is created and never changed afterwards;
    ''' the balance row is dated the day before it.
    ''' </summary>
    Private wd_dtinicio As Date = Today
    ''' <summary>
    ''' End of the current period; SimpleButton5_Click recomputes it from the chosen month and year.
    ''' </summary>
    Private wd_dtfinal As Date = Rotinas.ultimo_dia(Today)
    ''' <summary>
    ''' Number of daily rows created in the current period; finalizar_zera divides the
    ''' current-period estimate by it.
    ''' </summary>
    Private wn_totallinhasatual As Integer
    Private Sub frmPrevisaoFinanceira_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed balance load disposes the form before any control is set up, so the form never
        ' shows without a balance total.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        cmbAno.Properties.Items.Clear()
        ' Offers the current year and the next one, for example 2025 and 2026, as zero-padded
        ' four-digit strings.
        For wn_index = 0 To 1
            Me.cmbAno.Properties.Items.Add(Rotinas.strzeron(Today().AddYears(wn_index * 1).Year, 4))
        Next

        cmbMes.EditValue = Rotinas.strzeron(Today.Month, 2)
        cmbAno.EditValue = Rotinas.strzeron(Today.Year, 4)

        ' Defaults: 100% of last year's cash sales is used as the current-period estimate, and 0%
        ' for the future window, which turns future estimates off.
        calEstimativa.Value = 100
        calFuturo.Value = 0

        ' "S" starts from the summed account balances; calSaldo is enabled only for "D" (see
        ' optSaldo_SelectedIndexChanged).
        optSaldo.EditValue = "S"
        calSaldo.Value = 0
        calSaldo.Enabled = False
        ' The table is shaped only after the balance load has succeeded.
        criar_tabela_previsao()
    End Sub
    Public Function criar_tabela_previsao() As Boolean
        ' Clearing the columns first lets this be called again without adding duplicate columns,
        ' which would throw.
        If tbPrevisao.Columns.Count <> 0 Then
            tbPrevisao.Columns.Clear()
        End If
        tbPrevisao.Columns.Add("data", GetType(Date))
        tbPrevisao.Columns.Add("receitas", GetType(Double))
        tbPrevisao.Columns.Add("estimativa", GetType(Double))
        tbPrevisao.Columns.Add("despesas", GetType(Double))
        tbPrevisao.Columns.Add("saldo", GetType(Double))
        tbPrevisao.Columns.Add("linhasaldo", GetType(Boolean))
        tbPrevisao.Columns.Add("descricao", GetType(String))
        ' mes and ano stay 0 on daily and balance rows. finalizar_zera relies on this both to give
        ' daily rows the even estimate and to match monthly rows.
        tbPrevisao.Columns.Add("mes", GetType(Integer))
        tbPrevisao.Columns.Add("ano", GetType(Integer))
        ' Binding here makes every later row change in tbPrevisao appear in the grid.
        PrevisaofinanceiraresumoBindingSource.DataSource = tbPrevisao
        Return True
    End Function

    Public Function carrega_dataset() As Boolean
        tbPrevisao.Rows.Clear()
        tbSaldos.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly; any other value goes through the
            ' SOAP client.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbSaldos = WebServiceLocal.dsConsulta_saldos_contas_correntes(VariaveisPublicas.wn_wregcliente)
            Else
                Dim objWR As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                objWR = Rotinas.criar_obj_web(0)
                tbSaldos = objWR.dsConsulta_saldos_contas_correntes(VariaveisPublicas.wn_wregcliente)
            End If
            ' The wait indicator is closed before any message, on the success, empty and exception
            ' paths alike.
            Rotinas.fechar_aguardando()

            ' An empty result is treated as a load failure, so the Load handler disposes the form.
            If Rotinas.tb_Vazia(tbSaldos) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            wn_saldototal = 0
            ' Every balance row is added, including negative ones. For example, balances 1500 and
            ' -300 give wn_saldototal = 1200.
            For wn_index = 0 To tbSaldos.Rows.Count - 1
                With tbSaldos.Rows(wn_index)
                    wn_saldototal += .Item("saldo")
                End With
            Next

            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim wl_erroselectt As Boolean = False
        ' Builds the first day of the chosen month as a "dd/MM/yyyy" string and converts it
        ' implicitly to Date using the current culture.
        Dim wd_data As Date = "01" & "/" & cmbMes.EditValue & "/" & cmbAno.EditValue
        wd_dtfinal = Rotinas.ultimo_dia(wd_data)

        ' Rejects a chosen month whose end falls before the form's start date. For example, if the
        ' form opened on 15 March and February is chosen, the February end date is earlier than 15
        ' March, so the search stops.
        If wd_dtinicio > wd_dtfinal Then
            Rotinas.mensagem("Atenção!", "Mês inválido.")
            Exit Sub
        End If


        ' The future window starts in the month after wd_dtfinal, is moved to the first day
        ' returned by primeiro_dia, and then ends four months later at the date returned by
        ' ultimo_dia.
        Dim wd_futuroinicio As Date = wd_dtfinal.AddMonths(1)

        wd_futuroinicio = Rotinas.primeiro_dia(wd_futuroinicio)

        Dim wd_futurofinal As Date = wd_futuroinicio.AddMonths(4)

        wd_futurofinal = Rotinas.ultimo_dia(wd_futurofinal)

        '*********periodo normal
        Dim Tabelas As New Data.DataTable("tabelas")
        Dim Campos As New Data.DataTable("campos")
        Dim Join As New Data.DataTable("join")
        Dim Wheres As New Data.DataTable("where")
        Dim OrderBy As New Data.DataTable("order")
        Dim GroupBy As New Data.DataTable("group")
        ' Each query description is a set of DataTables (tables, fields, joins, filters, order,
        ' group). Every helper call tags its entry with an alias, and the server returns one
        ' result table per alias.
        Rotinas.tabelas_SELECT_criar(Tabelas, Campos, Join, Wheres, OrderBy, GroupBy)

        ' Receipts: net installment value summed per due date within the current period, with
        ' cod_status equal to 1.
        Rotinas.tabelas_SELECT_inserirtabela(Tabelas, "venda_parcelas", "treceitas", 0)
        Rotinas.tabelas_SELECT_inserircampos(Campos, "treceitas", "sum(valorliquido) as valor")
        Rotinas.tabelas_SELECT_inserircampos(Campos, "treceitas", "vencimento as campodata")
        Rotinas.tabelas_SELECT_inserirjoin(Join, "treceitas", "inner join venda_financeiro on venda_parcelas.cod_financeiro=venda_financeiro.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(Join, "treceitas", "inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo")
        Rotinas.tabelas_SELECT_inserirwhere(Wheres, "treceitas", "cod_status", "Int", 1, Today, "", 0, False, "=")
        Rotinas.tabelas_SELECT_inserirwhere(Wheres, "treceitas", "vencimento", "Date", 0, wd_dtinicio, "", 0, False, ">=")
        Rotinas.tabelas_SELECT_inserirwhere(Wheres, "treceitas", "vencimento", "Date", 0, wd_dtfinal, "", 0, False, "<=")
        ' Grouping by due date yields at most one row per date. That is why preencher_colunas can
        ' overwrite values instead of adding them.
        Rotinas.tabelas_SELECT_inserirgroup(GroupBy, "treceitas", "vencimento")

        ' Payables: original title value summed per due date, with the same status filter and the
        ' same period as the receipts.
        Rotinas.tabelas_SELECT_inserirtabela(Tabelas, "cp_titulo", "tdespesas", 0)
        Rotinas.tabelas_SELECT_inserircampos(Campos, "tdespesas", "sum(vloriginal) as valor")
        Rotinas.tabelas_SELECT_inserircampos(Campos, "tdespesas", "dtvencimento as campodata")
        Rotinas.tabelas_SELECT_inserirwhere(Wheres, "tdespesas", "cod_status", "Int", 1, Today, "", 0, False, "=")
        Rotinas.tabelas_SELECT_inserirwhere(Wheres, "tdespesas", "dtvencimento", "Date", 0, wd_dtinicio, "", 0, False, ">=")
        Rotinas.tabelas_SELECT_inserirwhere(Wheres, "tdespesas", "dtvencimento", "Date", 0, wd_dtfinal, "", 0, False, "<=")
        Rotinas.tabelas_SELECT_inserirgroup(GroupBy, "tdespesas", "dtvencimento")

        ' Estimate base: payments of the same period one year earlier, restricted to payment
        ' groups flagged avista and cod_tipo up to 3. With no grouping, this returns a single
        ' total, which finalizar_zera reads as Rows(0).
        Rotinas.tabelas_SELECT_inserirtabela(Tabelas, "venda_financeiro", "testimativa", 0)
        Rotinas.tabelas_SELECT_inserircampos(Campos, "testimativa", "isnull(sum(venda_financeiro.valor),0) as totalavista")
        Rotinas.tabelas_SELECT_inserirjoin(Join, "testimativa", "inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(Join, "testimativa", "inner join venda_pagtogrupo on venda_pagto.cod_grupo=venda_pagtogrupo.codigo")
        Rotinas.tabelas_SELECT_inserirwhere(Wheres, "testimativa", "data", "Date", 0, wd_dtinicio.AddYears(-1), "", 0, False, ">=")
        Rotinas.tabelas_SELECT_inserirwhere(Wheres, "testimativa", "data", "Date", 0, wd_dtfinal.AddYears(-1), "", 0, False, "<=")
        Rotinas.tabelas_SELECT_inserirwhere(Wheres, "testimativa", "cod_tipo", "Int", 3, Today, "", 0, False, "<=")
        Rotinas.tabelas_SELECT_inserirwhere(Wheres, "testimativa", "venda_pagtogrupo.avista", "Bit", 0, Today, "", 0, True, "=")


        '*********periodo futuro
        Dim TabelasFuturo As New Data.DataTable("tabelas")
        Dim CamposFuturo As New Data.DataTable("campos")
        Dim JoinFuturo As New Data.DataTable("join")
        Dim WheresFuturo As New Data.DataTable("where")
        Dim OrderByFuturo As New Data.DataTable("order")
        Dim GroupByFuturo As New Data.DataTable("group")

        Rotinas.tabelas_SELECT_criar(TabelasFuturo, CamposFuturo, JoinFuturo, WheresFuturo, OrderByFuturo, GroupByFuturo)

        ' The same three queries as the current period, but over the future window and grouped by
        ' month and year. preencher_colunas therefore builds one row per month.
        Rotinas.tabelas_SELECT_inserirtabela(TabelasFuturo, "venda_parcelas", "treceitas", 0)
        Rotinas.tabelas_SELECT_inserircampos(CamposFuturo, "treceitas", "sum(valorliquido) as valor")
        Rotinas.tabelas_SELECT_inserircampos(CamposFuturo, "treceitas", "month(vencimento) as mes")
        Rotinas.tabelas_SELECT_inserircampos(CamposFuturo, "treceitas", "YEAR(vencimento) as ano")
        Rotinas.tabelas_SELECT_inserirjoin(JoinFuturo, "treceitas", "inner join venda_financeiro on venda_parcelas.cod_financeiro=venda_financeiro.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(JoinFuturo, "treceitas", "inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo")
        Rotinas.tabelas_SELECT_inserirwhere(WheresFuturo, "treceitas", "cod_status", "Int", 1, Today, "", 0, False, "=")
        Rotinas.tabelas_SELECT_inserirwhere(WheresFuturo, "treceitas", "vencimento", "Date", 0, wd_futuroinicio, "", 0, False, ">=")
        Rotinas.tabelas_SELECT_inserirwhere(WheresFuturo, "treceitas", "vencimento", "Date", 0, wd_futurofinal, "", 0, False, "<=")
        Rotinas.tabelas_SELECT_inserirgroup(GroupByFuturo, "treceitas", "month(vencimento)")
        Rotinas.tabelas_SELECT_inserirgroup(GroupByFuturo, "treceitas", "YEAR(vencimento)")


        Rotinas.tabelas_SELECT_inserirtabela(TabelasFuturo, "cp_titulo", "tdespesas", 0)
        Rotinas.tabelas_SELECT_inserircampos(CamposFuturo, "tdespesas", "sum(vloriginal) as valor")
        Rotinas.tabelas_SELECT_inserircampos(CamposFuturo, "tdespesas", "month(dtvencimento) as mes")
        Rotinas.tabelas_SELECT_inserircampos(CamposFuturo, "tdespesas", "YEAR(dtvencimento) as ano")
        Rotinas.tabelas_SELECT_inserirwhere(WheresFuturo, "tdespesas", "cod_status", "Int", 1, Today, "", 0, False, "=")
        Rotinas.tabelas_SELECT_inserirwhere(WheresFuturo, "tdespesas", "dtvencimento", "Date", 0, wd_futuroinicio, "", 0, False, ">=")
        Rotinas.tabelas_SELECT_inserirwhere(WheresFuturo, "tdespesas", "dtvencimento", "Date", 0, wd_futurofinal, "", 0, False, "<=")
        Rotinas.tabelas_SELECT_inserirgroup(GroupByFuturo, "tdespesas", "month(dtvencimento)")
        Rotinas.tabelas_SELECT_inserirgroup(GroupByFuturo, "tdespesas", "YEAR(dtvencimento)")

        Rotinas.tabelas_SELECT_inserirtabela(TabelasFuturo, "venda_financeiro", "testimativa", 0)
        Rotinas.tabelas_SELECT_inserircampos(CamposFuturo, "testimativa", "isnull(sum(venda_financeiro.valor),0) as totalavista")
        Rotinas.tabelas_SELECT_inserircampos(CamposFuturo, "testimativa", "month(data) as mes")
        Rotinas.tabelas_SELECT_inserircampos(CamposFuturo, "testimativa", "YEAR(data) as ano")
        Rotinas.tabelas_SELECT_inserirjoin(JoinFuturo, "testimativa", "inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(JoinFuturo, "testimativa", "inner join venda_pagtogrupo on venda_pagto.cod_grupo=venda_pagtogrupo.codigo")
        ' The future estimate base looks one year back. finalizar_zera shifts its mes and ano
        ' forward a year so they line up with the forecast months.
        Rotinas.tabelas_SELECT_inserirwhere(WheresFuturo, "testimativa", "data", "Date", 0, wd_futuroinicio.AddYears(-1), "", 0, False, ">=")
        Rotinas.tabelas_SELECT_inserirwhere(WheresFuturo, "testimativa", "data", "Date", 0, wd_futurofinal.AddYears(-1), "", 0, False, "<=")
        Rotinas.tabelas_SELECT_inserirwhere(WheresFuturo, "testimativa", "cod_tipo", "Int", 3, Today, "", 0, False, "<=")
        Rotinas.tabelas_SELECT_inserirwhere(WheresFuturo, "testimativa", "venda_pagtogrupo.avista", "Bit", 0, Today, "", 0, True, "=")
        Rotinas.tabelas_SELECT_inserirgroup(GroupByFuturo, "testimativa", "month(data)")
        Rotinas.tabelas_SELECT_inserirgroup(GroupByFuturo, "testimativa", "YEAR(data)")

        '*********final select

        ds.Tables.Clear()
        dsFuturo.Tables.Clear()
        tbPrevisao.Rows.Clear()
        Try

            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                ds = WebServiceLocal.select_tabelas_padrao(VariaveisPublicas.wn_wregcliente, Tabelas, Campos, Wheres, Join, OrderBy, GroupBy)
                dsFuturo = WebServiceLocal.select_tabelas_padrao(VariaveisPublicas.wn_wregcliente, TabelasFuturo, CamposFuturo, WheresFuturo, JoinFuturo, OrderByFuturo, GroupByFuturo)
            Else
                Dim objWR As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                objWR = Rotinas.criar_obj_web(0)

                ds = objWR.select_tabelas_padrao(VariaveisPublicas.wn_wregcliente, Tabelas, Campos, Wheres, Join, OrderBy, GroupBy)
                dsFuturo = objWR.select_tabelas_padrao(VariaveisPublicas.wn_wregcliente, TabelasFuturo, CamposFuturo, WheresFuturo, JoinFuturo, OrderByFuturo, GroupByFuturo)
            End If

            ' Or evaluates both sides, which is harmless here. If either query returns no tables,
            ' filling is skipped and the error is reported after the wait indicator closes.
            If ds.Tables.Count = 0 Or dsFuturo.Tables.Count = 0 Then
                wl_erroselectt = True
            End If
            If wl_erroselectt = False Then
                ' Order matters: finalizar_zera needs the rows, and the wn_totallinhasatual count,
                ' that preencher_colunas produces.
                preencher_colunas()
                finalizar_zera()
            End If
            Rotinas.fechar_aguardando()

            If wl_erroselectt Then
                Rotinas.erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
        End Try
    End Sub

    Public Function preencher_colunas() As Boolean

        Dim wn_index As Integer
        Dim wn_linha As Integer = -1
        Dim wn_mes As Integer
        Dim wn_ano As Integer
        Dim wc_mespar As String, wc_anopar As String
        Dim wd_data As Date
        ' Reset here because only daily rows created in this run may count toward the estimate
        ' divisor.
        wn_totallinhasatual = 0
        ' With "N" no balance row is added, and the running balance in finalizar_zera starts from
        ' 0.
        If optSaldo.EditValue = "S" Or optSaldo.EditValue = "D" Then
            tbPrevisao.Rows.Add()
            wn_linha = tbPrevisao.Rows.Count - 1
            ' Dated one day before the period so it sits ahead of every daily row. Because
            ' linhasaldo is True, retornar_linha_tabela never merges amounts into it.
            tbPrevisao.Rows(wn_linha)("data") = wd_dtinicio.AddDays(-1)
            tbPrevisao.Rows(wn_linha)("linhasaldo") = True
            tbPrevisao.Rows(wn_linha)("receitas") = 0
            tbPrevisao.Rows(wn_linha)("estimativa") = 0

            tbPrevisao.Rows(wn_linha)("despesas") = 0
            If optSaldo.EditValue = "S" Then
                ' The balance row's saldo is set only here; finalizar_zera leaves rows with
                ' linhasaldo True untouched.
                tbPrevisao.Rows(wn_linha)("saldo") = wn_saldototal
            Else
                tbPrevisao.Rows(wn_linha)("saldo") = calSaldo.Value
            End If
            tbPrevisao.Rows(wn_linha)("descricao") = "Saldo Contas"
            tbPrevisao.Rows(wn_linha)("mes") = 0
            tbPrevisao.Rows(wn_linha)("ano") = 0
        End If

        For wn_index = 0 To ds.Tables("treceitas").Rows.Count - 1
            With ds.Tables("treceitas").Rows(wn_index)
                ' A date already present (for example, created by the receipts loop when despesas
                ' arrive) reuses that row, so receipts and payables for one day share a line.
                wn_linha = retornar_linha_tabela(.Item("campodata"))
                If wn_linha = -1 Then
                    ' Only current-period rows are counted; future monthly rows are not, so they
                    ' do not dilute the daily estimate.
                    wn_totallinhasatual += 1
                    tbPrevisao.Rows.Add()
                    wn_linha = tbPrevisao.Rows.Count - 1
                    tbPrevisao.Rows(wn_linha)("data") = .Item("campodata")
                    tbPrevisao.Rows(wn_linha)("linhasaldo") = False
                    tbPrevisao.Rows(wn_linha)("descricao") = Format(.Item("campodata"), "d")
                    tbPrevisao.Rows(wn_linha)("mes") = 0
                    tbPrevisao.Rows(wn_linha)("ano") = 0
                End If
                ' Overwriting with wl_somar False is enough because each date appears only once
                ' per result table, and receipts and payables write to different columns.
                acrescentar_valor(wn_linha, "receitas", False, .Item("valor"))
            End With
        Next

        For wn_index = 0 To ds.Tables("tdespesas").Rows.Count - 1
            With ds.Tables("tdespesas").Rows(wn_index)
                wn_linha = retornar_linha_tabela(.Item("campodata"))
                If wn_linha = -1 Then
                    wn_totallinhasatual += 1
                    tbPrevisao.Rows.Add()
                    wn_linha = tbPrevisao.Rows.Count - 1
                    tbPrevisao.Rows(wn_linha)("data") = .Item("campodata")
                    tbPrevisao.Rows(wn_linha)("linhasaldo") = False
                    tbPrevisao.Rows(wn_linha)("descricao") = Format(.Item("campodata"), "d")
                    tbPrevisao.Rows(wn_linha)("mes") = 0
                    tbPrevisao.Rows(wn_linha)("ano") = 0
                End If
                acrescentar_valor(wn_linha, "despesas", False, .Item("valor"))
            End With
        Next


        For wn_index = 0 To dsFuturo.Tables("treceitas").Rows.Count - 1
            With dsFuturo.Tables("treceitas").Rows(wn_index)
                wn_mes = .Item("mes")
                wn_ano = .Item("ano")
                wc_mespar = Rotinas.strzeron(wn_mes, 2)
                wc_anopar = Rotinas.strzeron(wn_ano, 4)

                ' A monthly row is keyed to the date returned by ultimo_dia for that month. For
                ' example, mes 5 and ano 2025 become that month's end date, so daily and monthly
                ' rows can share the data column.
                wd_data = "01" & "/" & wc_mespar & "/" & wc_anopar

                wd_data = Rotinas.ultimo_dia(wd_data)
                wn_linha = retornar_linha_tabela(wd_data)
                If wn_linha = -1 Then
                    tbPrevisao.Rows.Add()
                    wn_linha = tbPrevisao.Rows.Count - 1
                    tbPrevisao.Rows(wn_linha)("data") = wd_data
                    tbPrevisao.Rows(wn_linha)("linhasaldo") = False
                    ' Monthly rows are labelled "MM/yyyy", for example "05/2025". Their mes and
                    ' ano stay set, which keeps them out of the daily estimate.
                    tbPrevisao.Rows(wn_linha)("descricao") = wc_mespar & "/" & wc_anopar
                    tbPrevisao.Rows(wn_linha)("mes") = .Item("mes")
                    tbPrevisao.Rows(wn_linha)("ano") = .Item("ano")
                End If
                acrescentar_valor(wn_linha, "receitas", False, .Item("valor"))
            End With
        Next
        ' Payables for the same month reuse the row created by the receipts loop through the
        ' matching month-end date.
        For wn_index = 0 To dsFuturo.Tables("tdespesas").Rows.Count - 1
            With dsFuturo.Tables("tdespesas").Rows(wn_index)
                wn_mes = .Item("mes")
                wn_ano = .Item("ano")
                wc_mespar = Rotinas.strzeron(wn_mes, 2)
                wc_anopar = Rotinas.strzeron(wn_ano, 4)
                wd_data = "01" & "/" & wc_mespar & "/" & wc_anopar
                wd_data = Rotinas.ultimo_dia(wd_data)
                wn_linha = retornar_linha_tabela(wd_data)
                If wn_linha = -1 Then
                    tbPrevisao.Rows.Add()
                    wn_linha = tbPrevisao.Rows.Count - 1
                    tbPrevisao.Rows(wn_linha)("data") = wd_data
                    tbPrevisao.Rows(wn_linha)("linhasaldo") = False
                    tbPrevisao.Rows(wn_linha)("descricao") = wc_mespar & "/" & wc_anopar
                    tbPrevisao.Rows(wn_linha)("mes") = .Item("mes")
                    tbPrevisao.Rows(wn_linha)("ano") = .Item("ano")
                End If
                acrescentar_valor(wn_linha, "despesas", False, .Item("valor"))
            End With
        Next
        Return True
    End Function
    Public Function finalizar_zera() As Boolean
        Dim wn_index As Integer
        Dim wn_valorestimativa As Double
        Dim wn_linhacalculos As Integer
        ' Fills any missing receipts or payables with 0 so the comparisons and arithmetic below
        ' work. It also resets estimates, and every saldo except the balance row's, before
        ' recalculating them.
        For wn_index = 0 To tbPrevisao.Rows.Count - 1
            With tbPrevisao.Rows(wn_index)
                If IsDBNull(.Item("receitas")) Then
                    .Item("receitas") = 0
                End If
                If IsDBNull(.Item("despesas")) Then
                    .Item("despesas") = 0
                End If

                .Item("estimativa") = 0

                If .Item("linhasaldo") = False Then
                    .Item("saldo") = 0
                End If

            End With
        Next

        ' Runs backwards because Delete on a row that is still in the Added state removes it from
        ' the collection, which shifts the indices of the rows after it.
        For wn_index = tbPrevisao.Rows.Count - 1 To 0 Step -1
            With tbPrevisao.Rows(wn_index)
                If _
                        .Item("receitas") = 0 _
                    And .Item("despesas") = 0 _
                    And .Item("linhasaldo") = False _
                    Then

                    .Delete()
                End If
            End With
        Next
        wn_valorestimativa = 0

        If calEstimativa.Value <> 0 Then
            ' Without daily rows there is nothing to spread over, and the division is skipped.
            If wn_totallinhasatual <> 0 Then
                ' Spreads the share of last year's total evenly over the daily rows. For example,
                ' a total of 3000 at 100% over 10 daily rows gives 3000 × 100 / 100 / 10 = 300 per
                ' row, rounded to two decimals.
                wn_valorestimativa = (ds.Tables("testimativa").Rows(0).Item("totalavista") * calEstimativa.Value) / 100
                wn_valorestimativa = wn_valorestimativa / wn_totallinhasatual
                wn_valorestimativa = Math.Round(wn_valorestimativa, 2)
            End If

            If wn_valorestimativa <> 0 Then

                For wn_index = 0 To tbPrevisao.Rows.Count - 1
                    With tbPrevisao.Rows(wn_index)
                        ' Only daily rows qualify. The balance row is excluded by linhasaldo, and
                        ' monthly rows are excluded because their mes is not 0.
                        If .Item("linhasaldo") = False And .Item("mes") = 0 Then
                            .Item("estimativa") = wn_valorestimativa
                        End If

                    End With
                Next
            End If
        End If

        Dim wn_mes As Integer
        Dim wn_ano As Integer
        Dim wc_mespar As String, wc_anopar As String
        Dim wd_data As Date

        If calFuturo.Value <> 0 Then
            For wn_index = 0 To dsFuturo.Tables("testimativa").Rows.Count - 1
                With dsFuturo.Tables("testimativa").Rows(wn_index)
                    wn_mes = .Item("mes")
                    wn_ano = .Item("ano")
                    wc_mespar = Rotinas.strzeron(wn_mes, 2)
                    wc_anopar = Rotinas.strzeron(wn_ano, 4)

                    wd_data = "01" & "/" & wc_mespar & "/" & wc_anopar
                    ' Shifts last year's month forward one year. For example, mes 5 and ano 2024
                    ' become 5 and 2025, which matches the forecast row for that month. The change
                    ' is written back into dsFuturo.
                    wd_data = wd_data.AddYears(1)

                    wn_mes = Month(wd_data)
                    wn_ano = Year(wd_data)
                    .Item("mes") = wn_mes
                    .Item("ano") = wn_ano
                End With
            Next

            For wn_index = 0 To dsFuturo.Tables("testimativa").Rows.Count - 1
                With dsFuturo.Tables("testimativa").Rows(wn_index)

                    For wn_linhacalculos = 0 To tbPrevisao.Rows.Count - 1
                        ' Each shifted month is compared with every grid row. Daily rows have mes
                        ' 0, so only monthly rows can match.
                        If _
                            .Item("mes") = tbPrevisao.Rows(wn_linhacalculos)("mes") _
                            And .Item("ano") = tbPrevisao.Rows(wn_linhacalculos)("ano") _
                            Then
                            ' Each month receives its own percentage of last year's total with no
                            ' division. For example, 6000 at 50% gives 3000.
                            wn_valorestimativa = (.Item("totalavista") * calFuturo.Value) / 100

                            wn_valorestimativa = Math.Round(wn_valorestimativa, 2)
                            tbPrevisao.Rows(wn_linhacalculos)("estimativa") = wn_valorestimativa

                        End If
                    Next
                End With
            Next
        End If

        ' The starting balance follows the same option rules as the balance row: "S" uses the
        ' summed balances, "N" starts at 0, and "D" uses calSaldo.
        Dim wn_saldoatual As Double = wn_saldototal

        If optSaldo.EditValue = "N" Then
            wn_saldoatual = 0
        End If
        If optSaldo.EditValue = "D" Then
            wn_saldoatual = calSaldo.Value
        End If


        ' The balance runs in the grid's current display order, mapped back to table rows. Sorting
        ' the grid therefore changes the figures.
        For wn_index = 0 To GridView1.RowCount - 1
            With tbPrevisao.Rows(GridView1.GetDataSourceRowIndex(wn_index))
                If .Item("linhasaldo") = False Then
                    ' For example, starting from 1000 with receipts 200, estimate 300 and payables
                    ' 150, the row's saldo becomes 1350, and the next row starts from 1350.
                    wn_saldoatual = wn_saldoatual + .Item("receitas") + .Item("estimativa") - .Item("despesas")
                    .Item("saldo") = wn_saldoatual
                End If
            End With
        Next
        Return True
    End Function
    ''' <summary>
    ''' Returns the first non-balance row whose data equals wd_data, or -1 when there is none;
    ''' callers then append a new row. The search is linear on each call.
    ''' </summary>
    Public Function retornar_linha_tabela(wd_data As Date) As Integer
        Dim wn_index As Integer
        Dim wn_linha As Integer = -1
        For wn_index = 0 To tbPrevisao.Rows.Count - 1
            With tbPrevisao.Rows(wn_index)
                If .Item("data") = wd_data And .Item("linhasaldo") = False Then
                    wn_linha = wn_index
                    Exit For
                End If
            End With
        Next
        Return wn_linha
    End Function

    ''' <summary>
    ''' Writes wn_valor into column wc_coluna of row wn_linha: it adds to the value when wl_somar is
    ''' True and replaces it otherwise. Every call in this class replaces.
    ''' </summary>
    Public Function acrescentar_valor(wn_linha As Integer, wc_coluna As String, wl_somar As Boolean, wn_valor As Double) As Boolean
        With tbPrevisao.Rows(wn_linha)

            If wl_somar Then
                .Item(wc_coluna) += wn_valor
            Else
                .Item(wc_coluna) = wn_valor
            End If
        End With
        Return True
    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid as shown, with the chosen month and year in the title.
        Call ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Previsão Financeira - Resumo - " & cmbMes.Text & "/" & cmbAno.Text, False)
    End Sub

    Private Sub optSaldo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optSaldo.SelectedIndexChanged
        ' calSaldo is editable only for "D", the one option whose opening balance it supplies.
        If optSaldo.EditValue = "D" Then
            calSaldo.Enabled = True
        Else
            calSaldo.Enabled = False
        End If

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing disposes the form directly.
        Me.Dispose()
    End Sub
End Class
