' Shows marketplace order totals grouped by order status, for a chart and a grid that both read
' from one binding source. filtar_pedidos describes the query in six helper DataTables, sends them
' to a web service, and binds the returned table. It runs when the form opens and again on each
' refresh. The other navigation links show or hide the grid, print the grid, print the chart, or
' close the form.
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraCharts

Public Class frmMP_GraficoStatus
    ''' <summary>
    ''' Holds the latest query result and is what the binding source points to; filtar_pedidos
    ''' replaces it on each successful fetch.
    ''' </summary>
    Dim tbVendas_markeplace As New DataTable



    Private Sub frmCR_VendasCategoria_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        filtar_pedidos()
    End Sub


    Private Sub navAtualizar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtualizar.LinkClicked
        filtar_pedidos()
    End Sub
    ''' <summary>
    ''' Returns True once rows are bound, and False on an empty result or an exception, after
    ''' showing the message. There is no declared return type, so the result is an Object.
    ''' </summary>
    Public Function filtar_pedidos()
        ' Clearing the rows of the table that is still bound empties the grid and chart before
        ' fetching, so a failed refresh leaves them empty rather than showing old figures.
        DsMarketplace.vendas_markeplace.Rows.Clear()
        tbVendas_markeplace.Rows.Clear()
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")
        ' Creates the six query-description tables, which are then filled and passed to the
        ' service in the order tables, fields, where, join, order, group.
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        tabelas_SELECT_inserirtabela(tabelas, "mp_pedido", "mp_pedido", 0)
        ' Each result row is one status description with its subtotal sum (vendas) and its order
        ' count (qtd).
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "sum(mp_pedido.vlsubtotal) As vendas")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "count(mp_pedido.codigo) As qtd")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "mp_statuspedido.descricao as descricaocanal")

        tabelas_SELECT_inserirjoin(join, "mp_pedido", "inner join mp_statuspedido on mp_pedido.cod_status=mp_statuspedido.codigo")
        ' These four "<>" conditions leave orders with status codes 16, 17, 19 and 20 out of the
        ' totals.
        tabelas_SELECT_inserirwhere(where, "mp_pedido", "mp_pedido.cod_status", "Int", 16, Today, "", 0, False, "<>")
        tabelas_SELECT_inserirwhere(where, "mp_pedido", "mp_pedido.cod_status", "Int", 17, Today, "", 0, False, "<>")
        tabelas_SELECT_inserirwhere(where, "mp_pedido", "mp_pedido.cod_status", "Int", 19, Today, "", 0, False, "<>")
        tabelas_SELECT_inserirwhere(where, "mp_pedido", "mp_pedido.cod_status", "Int", 20, Today, "", 0, False, "<>")
        tabelas_SELECT_inserirgroup(group, "mp_pedido", "mp_statuspedido.descricao")
        ' Sorts statuses by sales, largest first.
        tabelas_SELECT_inserirorder(order, "mp_pedido", "sum(mp_pedido.vlsubtotal) desc")

        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal; any other value calls the SOAP client built
            ' by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbVendas_markeplace = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim ws_veri As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_veri = criar_obj_web(0)
                tbVendas_markeplace = ws_veri.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If
            fechar_aguardando()
            ' An empty result is reported as a failure, just like an exception.
            If Not tb_Vazia(tbVendas_markeplace) = True Then
                VendasmarkeplaceBindingSource.DataSource = tbVendas_markeplace
                Return True
            Else
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
        Catch ex As Exception
            ' Closes the waiting indicator here as well, so it does not stay open after an error.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub navLista_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLista.LinkClicked
        ' The caption doubles as the toggle state: splitter position 560 shows the grid and 0
        ' collapses it.
        If navLista.Caption = "Visualizar Lista" Then
            navLista.Caption = "Ocultar Lista"
            SplitContainerControl1.SplitterPosition = 560
        Else
            navLista.Caption = "Visualizar Lista"
            SplitContainerControl1.SplitterPosition = 0
        End If
    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Forces the grid open and keeps the caption in step, so the grid is visible before it is
        ' printed.
        navLista.Caption = "Ocultar Lista"
        SplitContainerControl1.SplitterPosition = 560
        Me.GridControl1.Visible = True
        botao_imprimir(GridControl1, GridView1, "Posição de Pedidos Marketplace em " & Now, False)
    End Sub
    Private Sub navImprimirGrafico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked
        Dim nomearquivo As String = ""


        '-----------------------------------------------------------------------------------
        'IMPRIMINDO CHART COM DEVEXPRESS PRINTING 09/04/2022
        '-----------------------------------------------------------------------------------
        ' the link is created
        Dim link = New PrintableComponentLink(New PrintingSystem())
        ' Stretch fits the chart to the printable page area.
        ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        link.Component = ChartControl1

        AddHandler link.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea

        ' The header title must be set before CreateDocument, which builds the marginal header
        ' through the handler attached above.
        wc_auxtitulogrid = "Posição de Pedidos Marketplace em " & Now

        ' the method which creates the document is executed
        link.Margins.Left = 40
        link.Margins.Right = 40
        link.Landscape = True
        link.CreateDocument()
        ' the preview form is invoked
        link.ShowPreview()

        '--------------------------------FIM DEVEXPRESS PRINTING

    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        [Dispose]()
    End Sub


End Class
