' Builds a per-channel marketplace sales report for a chosen date range and shows it as a chart
' and a grid. The search button assembles a SELECT from helper tables for tables, fields, joins,
' filters, grouping and ordering. It runs the query either locally or through the web service
' client, depending on the access type, then fills each row's average ticket before binding the
' result. The grid's total for the average-ticket column is recomputed from the sales and
' order-count totals instead of being summed. The print links reuse the chart title and the date
' range for their headings.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmMP_GraficoVendas
    Dim tbVendas_markeplace As New Data.DataTable
    Dim wn_totticketmedio As Single

    Private Sub frmCR_VendasCategoria_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        dtInicio.DateTime = primeiro_dia(Today())
        dtFinal.DateTime = ultimo_dia(Today())
    End Sub

    Private Sub SimpleButton5_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton5.Click
        ' Both tables are emptied first so that a failed or empty query does not leave the
        ' previous period's figures in place.
        DsMarketplace.vendas_markeplace.Rows.Clear()
        tbVendas_markeplace.Rows.Clear()

        Dim wl_invalido As Boolean = False
        Dim wd_dtinicio As Date = data_sem_hora(dtInicio.DateTime)
        Dim wd_dtfinal As Date = data_sem_hora(dtFinal.DateTime)

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        'tabelas
        tabelas_SELECT_inserirtabela(tabelas, "mp_pedidoitem", "mp_pedidoitem", 0)

        'campos
        tabelas_SELECT_inserircampos(campos, "mp_pedidoitem", "sum((qtd - qtddevolver) * preco) As vendas")
        ' Net sales per channel are the sum of (qtd - qtddevolver) * preco. Orders are counted as
        ' distinct cod_pedido because the item join returns one row per item, and counting rows
        ' would count items instead.
        tabelas_SELECT_inserircampos(campos, "mp_pedidoitem", "count(distinct mp_pedidoitem.cod_pedido) As qtd")
        tabelas_SELECT_inserircampos(campos, "mp_pedidoitem", "mp_canal.descricao as descricaocanal")
        ' Zero placeholder so the returned table already has a ticketmedio column for
        ' popular_grafico to overwrite.
        tabelas_SELECT_inserircampos(campos, "mp_pedidoitem", "cast(0 As Decimal) As ticketmedio")

        'join
        tabelas_SELECT_inserirjoin(join, "mp_pedidoitem", "inner join mp_pedido on mp_pedido.codigo=mp_pedidoitem.cod_pedido")
        tabelas_SELECT_inserirjoin(join, "mp_pedidoitem", "inner join mp_canal on mp_pedido.cod_canal=mp_canal.codigo")

        'where
        tabelas_SELECT_inserirwhere(where, "mp_pedidoitem", "mp_pedido.dtcompra", "Date", 0, wd_dtinicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(where, "mp_pedidoitem", "mp_pedido.dtcompra", "Date", 0, wd_dtfinal, "", 0, False, "<=")

        'group
        tabelas_SELECT_inserirgroup(group, "mp_pedidoitem", "mp_canal.descricao")

        'order
        tabelas_SELECT_inserirorder(order, "mp_pedidoitem", "sum((qtd - qtddevolver) * preco) desc")

        Try
            exibir_aguardando()

            ' With access type "D" the helper is called in-process; any other value sends the same
            ' SELECT tables through the SOAP client.
            If wc_tipoacesso = "D" Then
                tbVendas_markeplace = select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim wObj_NvRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client built on the line above is replaced by the one returned from
                ' criar_obj_web(0).
                wObj_NvRetaguarda = criar_obj_web(0)
                tbVendas_markeplace = wObj_NvRetaguarda.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If

            If tb_Vazia(tbVendas_markeplace) Then
                wl_invalido = True
            Else
                popular_grafico()
            End If

            fechar_aguardando()

            ' On an empty result the binding source is left unassigned and only the error is
            ' shown.
            If wl_invalido Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            VendasmarkeplaceBindingSource.DataSource = tbVendas_markeplace
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub
    Function popular_grafico() As Boolean

        Dim i As Integer
        Dim drv As DataRow
        Dim wn_ticketmedio As Single

        For i = 0 To tbVendas_markeplace.Rows.Count - 1
            drv = tbVendas_markeplace.Rows(i)

            ' Each channel's average ticket is its net sales divided by its order count. For
            ' example, vendas 1500 and qtd 4 give 375.00 after rounding to 2 places.
            wn_ticketmedio = drv("vendas") / drv("qtd")
            wn_ticketmedio = Math.Round(wn_ticketmedio, 2)

            drv("ticketmedio") = wn_ticketmedio
            drv = Nothing
        Next

        Return True
    End Function

    Private Sub navLista_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLista.LinkClicked
        ' The link caption doubles as the toggle state. A splitter position of 560 shows the list
        ' panel and 0 hides it.
        If navLista.Caption = "Visualizar Lista" Then
            navLista.Caption = "Ocultar Lista"
            SplitContainerControl1.SplitterPosition = 560
        Else
            navLista.Caption = "Visualizar Lista"
            SplitContainerControl1.SplitterPosition = 0
        End If
    End Sub
    Private Sub navImprimir_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        navLista.Caption = "Ocultar Lista"
        SplitContainerControl1.SplitterPosition = 560
        GridControl1.Visible = True

        ' The print title is the chart title followed by the formatted start and end dates.
        botao_imprimir(GridControl1, GridView1, ChartControl1.Titles(0).Text & " - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)
    End Sub

    Private Sub navImprimirGrafico_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked
        Dim wc_titulo As String = ""

        Dim link As New PrintableComponentLink(New PrintingSystem())

        ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        link.Component = ChartControl1
        AddHandler link.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea

        ' Set before CreateDocument, which is when the link raises CreateMarginalHeaderArea.
        wc_auxtitulogrid = "Gráfico de " & ChartControl1.Titles(0).Text
        link.Margins.Left = 40
        link.Margins.Right = 40
        link.Landscape = True
        link.CreateDocument()
        link.ShowPreview()
    End Sub
    Private Sub GridView1_CustomSummaryCalculate(sender As System.Object, e As DevExpress.Data.CustomSummaryEventArgs) Handles GridView1.CustomSummaryCalculate
        Dim wn_tag As Integer

        If e.IsTotalSummary Then
            wn_tag = Convert.ToInt32(e.Item.Tag)

            ' Only total summaries whose Tag is 1 reach custom_sum; every other summary leaves
            ' without a value.
            Select Case wn_tag
                Case 1 'Soma
                    GoTo custom_sum
            End Select

            Exit Sub

custom_sum:
            Select Case e.SummaryProcess
                Case DevExpress.Data.CustomSummaryProcess.Start
                    wn_totticketmedio = 0
                Case DevExpress.Data.CustomSummaryProcess.Calculate
                    ' Calculate runs once per row, but the value comes from the column totals each
                    ' time. The result is therefore a weighted average, not the sum of row
                    ' tickets. For example, rows 1000/4 and 500/1 give 1500/5 = 300, not 250 +
                    ' 500.
                    wn_totticketmedio = retorna_valor_divisao("vendas", "qtd")
                Case DevExpress.Data.CustomSummaryProcess.Finalize
                    e.TotalValue = wn_totticketmedio
            End Select
        End If
    End Sub
    ''' <summary>
    ''' wc_campo2 is the numerator column and wc_campo1 the denominator, read from their existing
    ''' summary values. It returns 0 when the denominator total is 0.
    ''' </summary>
    Public Function retorna_valor_divisao(ByVal wc_campo2 As String, ByVal wc_campo1 As String) As Single
        Dim wn_total As Single = 0

        If GridView1.Columns(wc_campo1).SummaryItem.SummaryValue <> 0 Then
            wn_total = (GridView1.Columns(wc_campo2).SummaryItem.SummaryValue / GridView1.Columns(wc_campo1).SummaryItem.SummaryValue)
        End If

        Return wn_total
    End Function
    Private Sub navSair_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

End Class
