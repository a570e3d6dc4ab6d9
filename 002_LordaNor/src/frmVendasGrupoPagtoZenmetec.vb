' Shows a store's sales for a chosen period, totalled per payment group and sale date, with
' merchandise exchanges added as an extra "TROCAS" group, in a DevExpress grid that can be
' printed. On load the form fills the store picker; the search button then builds two query
' descriptions, sales and exchanges. Depending on wc_tipoacesso they run directly or through the
' retaguarda web service. The exchange rows are appended to the sales table, which becomes the
' grid's data source.
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmVendasGrupoPagtoZenmetec

    ''' <summary>
    ''' Holds the sales query result, then also gets the exchange rows appended; it is the table
    ''' bound to the grid.
    ''' </summary>
    Private tvenda_pagtogrupo As New DataTable
    ''' <summary>
    ''' Per-date exchange totals; read only to copy its rows into tvenda_pagtogrupo.
    ''' </summary>
    Private tbTrocas As New DataTable
    Private tbLoja As New DataTable

    ''' <summary>
    ''' Defaults the period to the current month, then loads the stores; if that fails the form is
    ''' disposed rather than left open with an empty picker.
    ''' </summary>
    Private Sub frmVendasGrupoPagtoZenmetec_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtInicio.EditValue = primeiro_dia(Today)
        dtFinal.EditValue = ultimo_dia(Today)
        If Not carrega_dataset() Then
            Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Loads the active stores for wn_wregcliente and binds them to the picker. Returns False after
    ''' showing an error when the table is empty or any exception occurs, so the caller can close
    ''' the form.
    ''' </summary>
    Public Function carrega_dataset() As Boolean

        tbLoja.Rows.Clear()

        Try
            exibir_aguardando()
            ' Access type "D" calls the query function in process; any other value calls the
            ' same-named method on the retaguarda web service.
            If wc_tipoacesso = "D" Then
                tbLoja = dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbLoja = ws.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If
            fechar_aguardando()

            ' The waiting indicator is already closed here, so this early return leaves no dialog
            ' open.
            If tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaresumoBindingSource.DataSource = tbLoja
            ' Preselects the first store; Rows(0) exists because the empty case returned above.
            LookUpEdit2.EditValue = tbLoja.Rows(0).Item("codigo")

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Runs the sales and exchange queries for the selected store and period, merges them into one
    ''' table and shows it. On an empty result or an exception it shows an error and leaves the
    ''' grid's data source unchanged.
    ''' </summary>
    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click

        Dim wcodloja As Integer = LookUpEdit2.EditValue
        tvenda_pagtogrupo.Rows.Clear()
        tbTrocas.Rows.Clear()

        Dim wdata_ini As Date = data_sem_hora(dtInicio.DateTime)
        Dim wdata_fim As Date = data_sem_hora(dtFinal.DateTime)

        'monta operações vendas
        Dim tab As New DataTable("tabelas")
        Dim tabcampos As New DataTable("campos")
        Dim tabjoin As New DataTable("join")
        Dim tabwhere As New DataTable("where")
        Dim tabsort As New DataTable("order")
        Dim tabgroup As New DataTable("group")
        tabelas_SELECT_criar(tab, tabcampos, tabjoin, tabwhere, tabsort, tabgroup)

        ' Sales part: sum and count of financial entries joined to payment, payment group and sale
        ' header. Grouped by group description and sale date, filtered on entry date, store,
        ' cod_tipo <= 3 and tiposn = 0.
        tabelas_SELECT_inserirtabela(tab, "venda_financeiro", "venda_financeiro", 0)
        tabelas_SELECT_inserircampos(tabcampos, "venda_financeiro", "sum(valor) as valor_total")
        tabelas_SELECT_inserircampos(tabcampos, "venda_financeiro", "count(venda_financeiro.codigo) as qtd_total")
        tabelas_SELECT_inserircampos(tabcampos, "venda_financeiro", "venda_pagtogrupo.descricao")
        tabelas_SELECT_inserircampos(tabcampos, "venda_financeiro", "venda_cabec.dtvenda")

        tabelas_SELECT_inserirjoin(tabjoin, "venda_financeiro", "inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo")
        tabelas_SELECT_inserirjoin(tabjoin, "venda_financeiro", "inner join venda_pagtogrupo on venda_pagto.cod_grupo=venda_pagtogrupo.codigo")
        tabelas_SELECT_inserirjoin(tabjoin, "venda_financeiro", "inner join venda_cabec on venda_financeiro.cod_origem=venda_cabec.codigo")

        ' In these filters the compared value goes in the integer argument for Int/Bit fields and
        ' in the date argument for Date fields. The other argument is only filler (0 or Today).
        tabelas_SELECT_inserirwhere(tabwhere, "venda_financeiro", "venda_financeiro.data", "Date", 0, wdata_ini, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tabwhere, "venda_financeiro", "venda_financeiro.data", "Date", 0, wdata_fim, "", 0, False, "<=")
        tabelas_SELECT_inserirwhere(tabwhere, "venda_financeiro", "venda_financeiro.cod_loja", "Int", wcodloja, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(tabwhere, "venda_financeiro", "venda_financeiro.cod_tipo", "Int", 3, Today, "", 0, False, "<=")
        tabelas_SELECT_inserirwhere(tabwhere, "venda_financeiro", "venda_cabec.tiposn", "Bit", 0, Today, "", 0, False, "=")

        tabelas_SELECT_inserirgroup(tabgroup, "venda_financeiro", "venda_pagtogrupo.descricao")
        tabelas_SELECT_inserirgroup(tabgroup, "venda_financeiro", "venda_cabec.dtvenda")

        'monta operacoes trocas
        Dim tab2 As New DataTable("tabelas2")
        Dim tabcampos2 As New DataTable("campos2")
        Dim tabjoin2 As New DataTable("join2")
        Dim tabwhere2 As New DataTable("where2")
        Dim tabsort2 As New DataTable("order2")
        Dim tabgroup2 As New DataTable("group2")
        tabelas_SELECT_criar(tab2, tabcampos2, tabjoin2, tabwhere2, tabsort2, tabgroup2)

        ' Exchange part: item lines with negative quantity, summed per sale date. Multiplying by
        ' -1 makes the value positive, e.g. qtde -2 at precoliquido 10 gives -2*10*-1 = 20. The
        ' count is of joined item rows, not of distinct sales.
        tabelas_SELECT_inserirtabela(tab2, "venda_item", "venda_item", 0)
        tabelas_SELECT_inserircampos(tabcampos2, "venda_item", "sum(venda_item.qtde * precoliquido * -1) as valor_trocas")
        tabelas_SELECT_inserircampos(tabcampos2, "venda_item", "count(venda_cabec.codigo) as qtde_trocas")
        tabelas_SELECT_inserircampos(tabcampos2, "venda_item", "venda_cabec.dtvenda")

        tabelas_SELECT_inserirjoin(tabjoin2, "venda_item", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")

        ' Unlike the sales part, the period here is checked against the sale header's date, not
        ' the financial entry date.
        tabelas_SELECT_inserirwhere(tabwhere2, "venda_item", "venda_cabec.dtvenda", "Date", 0, wdata_ini, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tabwhere2, "venda_item", "venda_cabec.dtvenda", "Date", 0, wdata_fim, "", 0, False, "<=")
        tabelas_SELECT_inserirwhere(tabwhere2, "venda_item", "venda_cabec.cod_loja", "Int", wcodloja, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(tabwhere2, "venda_item", "venda_cabec.tiposn", "Bit", 0, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(tabwhere2, "venda_item", "venda_item.qtde", "Int", 0, Today, "", 0, False, "<")

        tabelas_SELECT_inserirgroup(tabgroup2, "venda_item", "venda_cabec.dtvenda")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tvenda_pagtogrupo = select_tabelas_padrao_unica(wn_wregcliente, tab, tabcampos, tabwhere, tabjoin, tabsort, tabgroup)
                tbTrocas = select_tabelas_padrao_unica(wn_wregcliente, tab2, tabcampos2, tabwhere2, tabjoin2, tabsort2, tabgroup2)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tvenda_pagtogrupo = ws.select_tabelas_padrao_unica(wn_wregcliente, tab, tabcampos, tabwhere, tabjoin, tabsort, tabgroup)
                tbTrocas = ws.select_tabelas_padrao_unica(wn_wregcliente, tab2, tabcampos2, tabwhere2, tabjoin2, tabsort2, tabgroup2)
            End If
            fechar_aguardando()

            ' Both results must be non-empty; if either is empty the whole view is abandoned with
            ' an error.
            If tb_Vazia(tvenda_pagtogrupo) Or tb_Vazia(tbTrocas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            ' Each exchange date becomes a new row with description "TROCAS", so in the grid
            ' exchanges sit beside the payment groups for that date. Its value and count fill the
            ' sales columns.
            For itrocas As Integer = 0 To tbTrocas.Rows.Count - 1

                tvenda_pagtogrupo.Rows.Add()

                With tvenda_pagtogrupo.Rows(tvenda_pagtogrupo.Rows.Count - 1)
                    .Item("valor_total") = tbTrocas.Rows(itrocas).Item("valor_trocas")
                    .Item("qtd_total") = tbTrocas.Rows(itrocas).Item("qtde_trocas")
                    .Item("descricao") = "TROCAS"
                    .Item("dtvenda") = tbTrocas.Rows(itrocas).Item("dtvenda")
                End With

            Next

            ' Marks the appended rows as unchanged so the table carries no pending additions into
            ' the binding.
            tvenda_pagtogrupo.AcceptChanges()

            VendagrupodibBindingSource.DataSource = tvenda_pagtogrupo

            GridView1.CollapseAllGroups()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The report title adds the store name shown in the picker and the period bounds as
        ' formatted dates.
        Dim caption As String = " - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime)
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Vendas por Grupo - Loja: " & LookUpEdit2.Text & caption, False)
    End Sub

    ''' <summary>
    ''' Closing the form disposes it directly.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub

End Class
