' Shows a chart and an optional grid that compare, per store, the purchase total of a chosen month
' and year with that store's purchase quota for the same period. filtrar_mes_ano builds one
' multi-table query description (purchases grouped by store, the store list and the quotas). It
' runs that query either through select_tabelas_padrao or through the web service, and keeps the
' result in the dsGrafico field. popular_grafico then turns that DataSet into rows of
' DsCR.grafico_loja, looking up quotas through devolver_cota_loja, so both must run after
' dsGrafico is filled. The nav bar links toggle the grid, print the grid or the chart, open a
' detail dialog and dispose the form.
Imports System.ComponentModel
Imports System.Threading.Thread

Public Class frmCR_ComprasGrafico
    ''' <summary>
    ''' Holds the last query result. filtrar_mes_ano fills it, and popular_grafico and
    ''' devolver_cota_loja read its tables named compras, loja and cota.
    ''' </summary>
    Dim dsGrafico As New DataSet

#Region "Codigo para o botão esquerdo em cima do X"
    ''' <summary>
    ''' 512 is the window class style that disables the caption close box. ORing it into ClassStyle
    ''' when the window is created greys out the X, so navSair is the way to leave the form.
    ''' </summary>
    Const CP_NOCLOSE_BUTTON As Integer = 512

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
#End Region

    Private Sub frmCR_ComprasGrafico_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridControl1.Visible = False
        navLista.Caption = "Visualizar Lista"
        navGuiaCompras.Visible = False

        cmbAno.Properties.Items.Clear()
        ' Fills the year list with the current year and the six years before it, giving seven
        ' entries with the newest first.
        For wn_contador = 0 To 6
            cmbAno.Properties.Items.Add(strzeron(Today.AddYears(wn_contador * -1).Year, 4))
        Next
        ' Defaults the filter to emission date (value 1) and to the current month and year, and
        ' starts with an empty chart table.
        RadioGroup1.EditValue = 1
        cmbMes.EditValue = strzeron(Today.Month, 2)
        cmbAno.EditValue = strzeron(Today.Year, 4)

        DsCR.grafico_loja.Rows.Clear()
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_mes_ano()
    End Sub

    Public Function filtrar_mes_ano() As Boolean
        ' Builds the first day of the selected month as a day/month/year string and lets it
        ' convert implicitly to Date. Together with the date returned by ultimo_dia, it bounds the
        ' period.
        Dim wd_data As Date = "01/" & cmbMes.EditValue & "/" & cmbAno.EditValue
        Dim wd_ultimodia As Date = ultimo_dia(wd_data)
        Dim wn_mes As Integer = wd_data.Month
        Dim wn_ano As Integer = wd_data.Year

        Dim wtabela As New DataTable("tabelas")
        Dim wcampo As New DataTable("campos")
        Dim wjoin As New DataTable("join")
        Dim wwhere As New DataTable("where")
        Dim word As New DataTable("order")
        Dim wgroup As New DataTable("group")

        ' The six DataTables describe the query piece by piece, each piece tagged with an alias
        ' (compras, loja, cota). popular_grafico expects the returned DataSet to hold one table
        ' per alias.
        tabelas_SELECT_criar(wtabela, wcampo, wjoin, wwhere, word, wgroup)

        '/////////////////// montar o select de compra
        tabelas_SELECT_inserirtabela(wtabela, "pedcompra", "compras", 0)
        ' Grouping by pedcompra_item.cod_loja gives one compras row per store, holding the sum of
        ' cost times quantity over its order items.
        tabelas_SELECT_inserircampos(wcampo, "compras", "sum(pedcompra_item.precocusto * pedcompra_item.qtde) as valor_total")
        tabelas_SELECT_inserircampos(wcampo, "compras", "pedcompra_item.cod_loja")
        tabelas_SELECT_inserirjoin(wjoin, "compras", "inner join pedcompra_item on pedcompra.codigo=pedcompra_item.cod_pedcompra")
        ' Value 1 filters orders by emission date and any other value by delivery date. Both
        ' bounds are inclusive.
        If RadioGroup1.EditValue = 1 Then
            tabelas_SELECT_inserirwhere(wwhere, "compras", "dtemissao", "Date", 0, wd_data, "", 0, False, ">=")
            tabelas_SELECT_inserirwhere(wwhere, "compras", "dtemissao", "Date", 0, wd_ultimodia, "", 0, False, "<=")
        Else
            tabelas_SELECT_inserirwhere(wwhere, "compras", "dtentrega", "Date", 0, wd_data, "", 0, False, ">=")
            tabelas_SELECT_inserirwhere(wwhere, "compras", "dtentrega", "Date", 0, wd_ultimodia, "", 0, False, "<=")
        End If

        tabelas_SELECT_inserirgroup(wgroup, "compras", "pedcompra_item.cod_loja")
        '//// montar select de lojas
        Dim SELECTLOJA = New System.Data.SqlClient.SqlCommand
        SELECTLOJA.Connection = cn
        SELECTLOJA.CommandText = "select codigo,fantasia from loja order by fantasia"

        '/////////////////////////// montar select de cota
        Dim SELECTCOTALOJA = New System.Data.SqlClient.SqlCommand
        SELECTCOTALOJA.Connection = cn
        SELECTCOTALOJA.CommandText = "select cod_loja,meta_loja from metas_loja_compra where mes=@pmes and ano=@pano"
        SELECTCOTALOJA.Parameters.Add("pmes", SqlDbType.Int)
        SELECTCOTALOJA.Parameters.Add("pano", SqlDbType.Int)
        SELECTCOTALOJA.Parameters("pmes").Value = wn_mes
        SELECTCOTALOJA.Parameters("pano").Value = wn_ano


        '//////////// montar select de loja
        tabelas_SELECT_inserirtabela(wtabela, "loja", "loja", 0)
        tabelas_SELECT_inserircampos(wcampo, "loja", "codigo")
        tabelas_SELECT_inserircampos(wcampo, "loja", "fantasia")
        tabelas_SELECT_inserirorder(word, "loja", "fantasia")
        '/////////////////////////// montar select de cota
        tabelas_SELECT_inserirtabela(wtabela, "metas_loja_compra", "cota", 0)
        tabelas_SELECT_inserircampos(wcampo, "cota", "cod_loja")
        tabelas_SELECT_inserircampos(wcampo, "cota", "meta_loja")
        ' Quota rows are matched on the numeric month and year taken from the built date, not on a
        ' date range.
        tabelas_SELECT_inserirwhere(wwhere, "cota", "mes", "Int", wn_mes, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(wwhere, "cota", "ano", "Int", wn_ano, Today, "", 0, False, "=")


        ' Cleared first because popular_grafico writes each store at the row index equal to its
        ' position in the loja table.
        DsCR.grafico_loja.Rows.Clear()
        Try
            exibir_aguardando()
            ' When wc_tipoacesso is "D", the query runs through the local select_tabelas_padrao.
            ' Otherwise a client from criar_obj_web(0) makes the same call with the same
            ' arguments.
            If wc_tipoacesso = "D" Then
                dsGrafico = select_tabelas_padrao(wn_wregcliente, wtabela, wcampo, wwhere, wjoin, word, wgroup)
            Else
                Dim websrv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                websrv = criar_obj_web(0)
                dsGrafico = websrv.select_tabelas_padrao(wn_wregcliente, wtabela, wcampo, wwhere, wjoin, word, wgroup)
            End If
            fechar_aguardando()


            ' A DataSet with no tables leaves the chart empty and returns False.
            If dsGrafico.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
            popular_grafico(0)

            DsCR.grafico_loja.AcceptChanges()

            ' indicar meta loja para o mês/ano selecionado
            fechar_aguardando()
            ' Series 0 holds purchases and series 1 the quota. Both series and the matching grid
            ' columns are labelled with the month as two digits and the year as four.
            ChartControl1.Series(0).Name = "Compras " & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)
            ChartControl1.Series(1).Name = "Cota " & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)


            GridView1.Columns("venda_mes").Caption = "Compras " & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)
            GridView1.Columns("meta").Caption = "Cota " & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Works in three passes. First it adds one row per store with its quota and with purchases set
    ''' to zero. Then it copies each purchase total onto the store whose codigo equals cod_loja,
    ''' first match only. Finally it removes stores where both values are zero. For example, with
    ''' stores 1, 2 and 3, a quota only for 1 and purchases only for 2, rows 1 and 2 stay and row 3
    ''' is dropped.
    ''' </summary>
    Public Function popular_grafico(ByVal wn_coluna As Integer) As Boolean
        Dim wn_dia As Integer = Today.Day
        Dim wd_ultimodia As Date = ultimo_dia(Today)
        Dim wn_diasrestantes As Integer = wd_ultimodia.Day - wn_dia


        For wn_contador = 0 To dsGrafico.Tables("loja").Rows.Count - 1
            Dim row As DataRow = dsGrafico.Tables("loja").Rows(wn_contador)
            DsCR.grafico_loja.Rows.Add()
            ' Indexing by wn_contador works only if grafico_loja was empty before the loop, which
            ' filtrar_mes_ano ensures by clearing it.
            DsCR.grafico_loja.Rows(wn_contador).Item("codigo") = row.Item("codigo")
            DsCR.grafico_loja.Rows(wn_contador).Item("fantasia") = row.Item("fantasia")
            DsCR.grafico_loja.Rows(wn_contador).Item("meta") = devolver_cota_loja(row.Item("codigo"))
            DsCR.grafico_loja.Rows(wn_contador).Item("venda_mes") = 0

            row = Nothing
        Next

        For wn_contador = 0 To dsGrafico.Tables("compras").Rows.Count - 1
            Dim row As DataRow = dsGrafico.Tables("compras").Rows(wn_contador)
            For wn_contagm = 0 To DsCR.grafico_loja.Rows.Count - 1
                ' A purchase row whose cod_loja matches no store is ignored.
                If row.Item("cod_loja") = DsCR.grafico_loja.Rows(wn_contagm).Item("codigo") Then
                    DsCR.grafico_loja.Rows(wn_contagm).Item("venda_mes") = row.Item("valor_total")
                    Exit For
                End If
            Next
            row = Nothing

        Next

        'excluir linhas sem meta e sem venda para o grafico
        For wn_contador = DsCR.grafico_loja.Rows.Count - 1 To 0 Step -1
            Dim row As DataRow = DsCR.grafico_loja.Rows(wn_contador)
            ' Delete only marks the row; the AcceptChanges below removes marked rows from the
            ' table.
            If row.Item("venda_mes") = 0 And row.Item("meta") = 0 Then
                row.Delete()
            End If
            row = Nothing
        Next

        DsCR.grafico_loja.AcceptChanges()
        Return True
    End Function
    ''' <summary>
    ''' Linear search of the cota table by store code. It returns the first meta_loja found, or 0
    ''' when the store has no quota for the period.
    ''' </summary>
    Public Function devolver_cota_loja(ByVal wn_codloja As Integer) As Double
        devolver_cota_loja = 0
        Dim wdrvcota_loja As DataRow

        For i = 0 To dsGrafico.Tables("cota").Rows.Count - 1
            wdrvcota_loja = dsGrafico.Tables("cota").Rows(i)
            If wdrvcota_loja("cod_loja") = wn_codloja Then
                devolver_cota_loja = wdrvcota_loja("meta_loja")
                Exit For
            End If
            wdrvcota_loja = Nothing
        Next

    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        navLista.Caption = "Ocultar Lista"
        GridControl1.Visible = True
        navGuiaCompras.Visible = True
        ' Shows the grid before printing because botao_imprimir receives GridControl1 and
        ' GridView1. The title uses the displayed month and year text.
        botao_imprimir(GridControl1, GridView1, "Compras por Loja - Mês/Ano: " & cmbMes.Text & "/" & cmbAno.Text, False)
    End Sub

    Private Sub navImprimirGrafico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked
        Dim wc_titulorelatorio As String = ""
        Dim wimprimir As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())

        ' Stretch makes the chart fill the printable width of a landscape page that has 40-unit
        ' side margins.
        ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        wimprimir.Component = ChartControl1

        AddHandler wimprimir.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea

        ' Link_CreateMarginalHeaderArea is attached above, and this title is set before
        ' CreateDocument builds the pages.
        wc_auxtitulogrid = "Gráfico de Compras por Loja"

        wimprimir.Margins.Left = 40
        wimprimir.Margins.Right = 40

        wimprimir.Landscape = True

        wimprimir.CreateDocument()
        wimprimir.ShowPreview()
    End Sub

    Private Sub navLista_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLista.LinkClicked
        ' The caption doubles as the toggle state, naming the next action. The grid and the detail
        ' link are shown or hidden together.
        If navLista.Caption = "Visualizar Lista" Then
            navLista.Caption = "Ocultar Lista"
            GridControl1.Visible = True
            navGuiaCompras.Visible = True
        Else
            navLista.Caption = "Visualizar Lista"
            GridControl1.Visible = False
            navGuiaCompras.Visible = False
        End If
    End Sub

    Private Sub navGuiaCompras_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navGuiaCompras.LinkClicked
        ' The detail dialog opens only when linha_valida accepts the current grid row.
        If linha_valida(GridView1) = False Then Exit Sub
        frmCR_ComprasGraficoDetalhe.ShowDialog()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing is the form's exit path because its close box is disabled.
        Me.Dispose()
    End Sub


End Class
