' Shows sales and stock for one brand, group or category, chosen on frmCR_VendasCategoria, split
' by gender, as a chart and a grid. On load the form reads the caller's shared settings and builds
' two grouped queries, one for sales and one for stock, which are sent in a single call.
' popular_grafico then merges both results by gender code into DsCR.grafico_loja and adds
' percentage shares. The side-bar links toggle the grid panel, print the grid with the period in
' its title, print the chart, or close the form.
Imports DevExpress.XtraPrinting

Public Class frmCR_VendasCategoriaGenero
    Dim ds As DataSet = New DataSet

    ''' <summary>
    ''' OR-ed into the window class style, this flag disables the title-bar close button, so the
    ''' form is closed only through navSair.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim MyCp As CreateParams = MyBase.CreateParams
            MyCp.ClassStyle = MyCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return MyCp
        End Get
    End Property

    ''' <summary>
    ''' Because frmCR_VendasCategoria is read here, its shared fields (modality, code, dates, store
    ''' and chart mode) must be set before this form loads.
    ''' </summary>
    Private Sub frmCR_VendasCategoriaGenero_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Select Case frmCR_VendasCategoria.wn_aux_modalidade

            Case 1
                Me.fraDescricao.Text = "MARCA"

            Case 2
                Me.fraDescricao.Text = "GRUPO"

                ChartControl1.Titles(0).Text = "Vendas por Grupo"

            Case 4
                Me.fraDescricao.Text = "CATEGORIA"

                ChartControl1.Titles(0).Text = "Vendas por Grupo"

        End Select

        ' The chart title is always rebuilt from the description on the next line, so the title
        ' text set inside the Select above does not survive.
        Me.lblDescricao.Text = frmCR_VendasCategoria.wc_aux_descricao
        ChartControl1.Titles(0).Text = frmCR_VendasCategoria.wc_aux_descricao + " por Gênero"

        Me.GridControl1.Visible = True
        Me.navLista.Caption = "Ocultar Lista"

        Me.DsCR.grafico_loja.Rows.Clear()

        Me.ChartControl1.Series.Item(0).Visible = True
        Me.ChartControl1.Series.Item(1).Visible = True
        Me.ChartControl1.Series.Item(2).Visible = False
        Me.ChartControl1.Series.Item(3).Visible = False

        ' If the query fails or throws, the form is disposed instead of staying open with an empty
        ' chart.
        If Not filtrar_genero() Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Builds the sales and stock query descriptors, runs them and binds the results. Returns True
    ''' on success and False after showing an error. DsCR.grafico_loja is cleared first so that
    ''' popular_grafico starts from an empty table on each run.
    ''' </summary>
    Function filtrar_genero() As Boolean

        Me.DsCR.grafico_loja.Rows.Clear()

        ' Tipo 1 shows series 0 and 1. Any other tipo shows only series 2 or 3, with
        ' wn_aux_grafico choosing which one.
        If frmCR_VendasCategoria.wn_aux_tipo = 1 Then
            Me.ChartControl1.Series.Item(0).Visible = True
            Me.ChartControl1.Series.Item(1).Visible = True
            Me.ChartControl1.Series.Item(2).Visible = False
            Me.ChartControl1.Series.Item(3).Visible = False
        Else
            Me.ChartControl1.Series.Item(0).Visible = False
            Me.ChartControl1.Series.Item(1).Visible = False

            'Valor ou Quantidade?
            If frmCR_VendasCategoria.wn_aux_grafico = 1 Then
                Me.ChartControl1.Series.Item(2).Visible = False
                Me.ChartControl1.Series.Item(3).Visible = True
                ' Series 3 is limited to its top ten points and switched to a pie view. Series 2
                ' keeps its own view and gets the same top-ten limit.
                Me.ChartControl1.Series.Item(3).TopNOptions.Count = 10
                Me.ChartControl1.Series.Item(3).ChangeView(DevExpress.XtraCharts.ViewType.Pie)
            Else
                Me.ChartControl1.Series.Item(2).Visible = True
                Me.ChartControl1.Series.Item(3).Visible = False
                Me.ChartControl1.Series.Item(2).TopNOptions.Count = 10
            End If
        End If

        'Parâmetros Gerais------------------------------------------------------------------------------------------------
        Dim wn_aux_loja As Integer = 0

        ' A store filter applies only when the caller's store flag is 1. Otherwise the code stays
        ' 0, and the later `<> 0` checks leave both queries unfiltered by store.
        If frmCR_VendasCategoria.wn_aux_loja = 1 Then
            wn_aux_loja = frmCR_VendasCategoria.wn_aux_codloja
        End If

        Dim wb_erro As Boolean = False

        Dim inicio As Date = frmCR_VendasCategoria.wn_aux_inicio
        Dim final As Date = frmCR_VendasCategoria.wn_aux_final


        'SELECT Vendas----------------------------------------------------------------------------------------------------
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim grupo As New DataTable("group")

        ' Descriptor rows are keyed by alias. The name given to each query here is also the table
        ' name read back from the returned DataSet.
        Rotinas.tabelas_SELECT_criar(tabelas, campos, join, where, order, grupo)
        Rotinas.tabelas_SELECT_inserirtabela(tabelas, "venda_item", "tbVendas_categoria", 0)
        Rotinas.tabelas_SELECT_inserircampos(campos, "tbVendas_categoria", "sum(venda_item.qtde * venda_item.precoliquido) as total_venda")
        Rotinas.tabelas_SELECT_inserircampos(campos, "tbVendas_categoria", "sum(venda_item.qtde) as total_qtde")
        ' Gender code and description are selected next to the two sums. The GROUP BY below lists
        ' both, so each gender yields one row.
        Rotinas.tabelas_SELECT_inserircampos(campos, "tbVendas_categoria", "genero.codigo,genero.descricao")
        Rotinas.tabelas_SELECT_inserirjoin(join, "tbVendas_categoria", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(join, "tbVendas_categoria", "inner join produto on venda_item.cod_produto=produto.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(join, "tbVendas_categoria", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(join, "tbVendas_categoria", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(join, "tbVendas_categoria", "inner join genero on modelo.cod_genero=genero.codigo")

        ' The two bounds are both inclusive (>= start and <= end). They are applied only to sales;
        ' the stock query has no date filter.
        Rotinas.tabelas_SELECT_inserirwhere(where, "tbVendas_categoria", "venda_cabec.dtvenda", "Date", 0, inicio, "", 0, False, ">=")
        Rotinas.tabelas_SELECT_inserirwhere(where, "tbVendas_categoria", "venda_cabec.dtvenda", "Date", 0, final, "", 0, False, "<=")

        If wn_aux_loja <> 0 Then
            Rotinas.tabelas_SELECT_inserirwhere(where, "tbVendas_categoria", "venda_cabec.cod_loja", "Int", wn_aux_loja, Today, "", 0, False, "=")
        End If

        ' Modality 1, 2 and 4 restrict by brand, group or category to wn_aux_codigo. Any other
        ' value adds no restriction. The same mapping is repeated for the stock query.
        Select Case frmCR_VendasCategoria.wn_aux_modalidade
            Case 1
                Rotinas.tabelas_SELECT_inserirwhere(where, "tbVendas_categoria", "modelo.cod_marca", "Int", frmCR_VendasCategoria.wn_aux_codigo, Today, "", 0, False, "=")
            Case 2
                Rotinas.tabelas_SELECT_inserirwhere(where, "tbVendas_categoria", "modelo.cod_grupo", "Int", frmCR_VendasCategoria.wn_aux_codigo, Today, "", 0, False, "=")
            Case 4
                Rotinas.tabelas_SELECT_inserirwhere(where, "tbVendas_categoria", "modelo.cod_categoria", "Int", frmCR_VendasCategoria.wn_aux_codigo, Today, "", 0, False, "=")
        End Select

        ' Sales are sorted descending by value for tipo 1 and by quantity for tipo 2. Any other
        ' tipo leaves them unordered.
        Select Case frmCR_VendasCategoria.wn_aux_tipo
            Case 1
                Rotinas.tabelas_SELECT_inserirorder(order, "tbVendas_categoria", "sum(venda_item.qtde * venda_item.precoliquido) desc")
            Case 2
                Rotinas.tabelas_SELECT_inserirorder(order, "tbVendas_categoria", "sum(venda_item.qtde) desc")
        End Select

        Rotinas.tabelas_SELECT_inserirgroup(grupo, "tbVendas_categoria", "genero.codigo")
        Rotinas.tabelas_SELECT_inserirgroup(grupo, "tbVendas_categoria", "genero.descricao")


        'SELECT Estoque---------------------------------------------------------------------------------------------------
        Rotinas.tabelas_SELECT_inserirtabela(tabelas, "estoque", "tbEstoque_categoria", 0)
        Rotinas.tabelas_SELECT_inserircampos(campos, "tbEstoque_categoria", "sum(estoque.qtde) as total_estoque")
        Rotinas.tabelas_SELECT_inserircampos(campos, "tbEstoque_categoria", "genero.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(join, "tbEstoque_categoria", "inner join modelo on estoque.cod_modelo=modelo.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(join, "tbEstoque_categoria", "inner join genero on modelo.cod_genero=genero.codigo")

        If wn_aux_loja <> 0 Then
            Rotinas.tabelas_SELECT_inserirwhere(where, "tbEstoque_categoria", "estoque.cod_loja", "Int", wn_aux_loja, Today, "", 0, False, "=")
        End If

        Select Case frmCR_VendasCategoria.wn_aux_modalidade
            Case 1
                Rotinas.tabelas_SELECT_inserirwhere(where, "tbEstoque_categoria", "modelo.cod_marca", "Int", frmCR_VendasCategoria.wn_aux_codigo, Today, "", 0, False, "=")
            Case 2
                Rotinas.tabelas_SELECT_inserirwhere(where, "tbEstoque_categoria", "modelo.cod_grupo", "Int", frmCR_VendasCategoria.wn_aux_codigo, Today, "", 0, False, "=")
            Case 4
                Rotinas.tabelas_SELECT_inserirwhere(where, "tbEstoque_categoria", "modelo.cod_categoria", "Int", frmCR_VendasCategoria.wn_aux_codigo, Today, "", 0, False, "=")
        End Select

        Rotinas.tabelas_SELECT_inserirgroup(grupo, "tbEstoque_categoria", "genero.codigo")

        Try

            Rotinas.exibir_aguardando()

            ' Access type "D" goes through WebServiceLocal. Every other type goes through the SOAP
            ' client from Rotinas.criar_obj_web. Both calls receive the same descriptor tables.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                ds = WebServiceLocal.select_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tabelas, campos, where, join, order, grupo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = Rotinas.criar_obj_web(0)
                ds = ws.select_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tabelas, campos, where, join, order, grupo)
            End If

            ' A DataSet with no tables counts as failure. The waiting indicator is closed first,
            ' and then the error message is shown.
            If ds.Tables.Count = 0 Then
                wb_erro = True
            Else
                popular_grafico()
            End If

            Rotinas.fechar_aguardando()

            If wb_erro Then
                Rotinas.erro_comum("Não foi possível processar consulta.")
                filtrar_genero = False
                Exit Function
            End If

            ' The grid binding sources take the raw query tables, while the chart uses
            ' DsCR.grafico_loja as filled by popular_grafico.
            vendas_categoriaBindingSource1.DataSource = ds.Tables("tbVendas_categoria")
            estoque_categoriaBindingSource3.DataSource = ds.Tables("tbEstoque_categoria")

            filtrar_genero = True

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            filtrar_genero = False
        End Try


    End Function

    ''' <summary>
    ''' Fills DsCR.grafico_loja from ds in four passes: merge sales, attach stock, total, then
    ''' compute shares. It relies on filtrar_genero having cleared the table and loaded ds, and it
    ''' always returns True.
    ''' </summary>
    Function popular_grafico() As Boolean

        Dim wn_dia1 As Integer = Date.Today.Day
        Dim wdt_aux As Date = Rotinas.ultimo_dia(Date.Today)
        Dim wn_dia2 As Integer = wdt_aux.Day - wn_dia1
        Dim wn_total_qtde As Integer
        Dim wn_total_venda As Double


        For i = 0 To ds.Tables("tbVendas_categoria").Rows.Count - 1

            Dim dr As DataRow = ds.Tables("tbVendas_categoria").Rows(i)
            Dim wb_inserir As Boolean = False

            ' The row is matched by gender code against rows already in the chart table. A match
            ' overwrites venda_mes (value) and venda1 (quantity); otherwise a new row is appended
            ' with the description in fantasia.
            For ii = 0 To DsCR.grafico_loja.Rows.Count - 1
                If dr.Item("codigo") = DsCR.grafico_loja.Rows(ii).Item("codigo") Then
                    wb_inserir = True
                    DsCR.grafico_loja.Rows(ii).Item("venda_mes") = dr.Item("total_venda")
                    DsCR.grafico_loja.Rows(ii).Item("venda1") = dr.Item("total_qtde")
                    Exit For
                End If
            Next

            If Not wb_inserir Then
                DsCR.grafico_loja.Rows.Add()
                DsCR.grafico_loja.Rows(DsCR.grafico_loja.Rows.Count - 1).Item("codigo") = dr.Item("codigo")
                DsCR.grafico_loja.Rows(DsCR.grafico_loja.Rows.Count - 1).Item("fantasia") = dr.Item("descricao")
                DsCR.grafico_loja.Rows(DsCR.grafico_loja.Rows.Count - 1).Item("venda_mes") = dr.Item("total_venda")
                DsCR.grafico_loja.Rows(DsCR.grafico_loja.Rows.Count - 1).Item("venda1") = dr.Item("total_qtde")
            End If

            dr = Nothing

        Next i


        For i = 0 To ds.Tables("tbEstoque_categoria").Rows.Count - 1

            Dim dr As DataRow = ds.Tables("tbEstoque_categoria").Rows(i)
            Dim wb_inserir As Boolean = False

            ' Stock only fills venda2 on rows that already exist. A gender with stock but no sales
            ' in the period gets no chart row.
            For ii = 0 To DsCR.grafico_loja.Rows.Count - 1
                If dr.Item("codigo") = DsCR.grafico_loja.Rows(ii).Item("codigo") Then
                    wb_inserir = True
                    DsCR.grafico_loja.Rows(ii).Item("venda2") = dr.Item("total_estoque")
                    Exit For
                End If
            Next

            dr = Nothing

        Next i


        wn_total_qtde = 0
        wn_total_venda = 0

        ' The totals feed the percentage pass below, which is why this loop must finish before
        ' that one starts.
        For i = 0 To DsCR.grafico_loja.Rows.Count - 1

            Dim dr As DataRow = DsCR.grafico_loja.Rows(i)

            wn_total_qtde = wn_total_qtde + dr.Item("venda1")
            wn_total_venda = wn_total_venda + dr.Item("venda_mes")

            dr = Nothing

        Next i

        For i = 0 To DsCR.grafico_loja.Rows.Count - 1

            Dim dr As DataRow = DsCR.grafico_loja.Rows(i)

            ' A zero total or a zero row value gives 0 instead of a division. For example,
            ' quantities 30 and 10 give a total of 40, so venda3 is 75 and 25. venda4 is worked
            ' out the same way from value, rounded to two decimals.
            If wn_total_qtde = 0 Or dr.Item("venda1") = 0 Then
                dr.Item("venda3") = 0
            Else
                dr.Item("venda3") = Math.Round(dr.Item("venda1") * 100 / wn_total_qtde, 2)
            End If

            If wn_total_venda = 0 Or dr.Item("venda_mes") = 0 Then
                dr.Item("venda4") = 0
            Else
                dr.Item("venda4") = Math.Round(dr.Item("venda_mes") * 100 / wn_total_venda, 2)
            End If

            dr = Nothing

        Next i

        popular_grafico = True

    End Function

    ''' <summary>
    ''' The caption tracks the panel state. "Visualizar Lista" means the grid is hidden, so clicking
    ''' opens the splitter to 560; the other caption collapses it to 0.
    ''' </summary>
    Private Sub navLista_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLista.LinkClicked

        If Me.navLista.Caption = "Visualizar Lista" Then
            Me.navLista.Caption = "Ocultar Lista"
            Me.SplitContainerControl1.SplitterPosition = 560
        Else
            Me.navLista.Caption = "Visualizar Lista"
            Me.SplitContainerControl1.SplitterPosition = 0
        End If

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        ' This resets the caption to "Ocultar Lista", opens the grid panel again and makes the grid
        ' visible, so the next toggle hides it.
        Me.navLista.Caption = "Ocultar Lista"
        Me.SplitContainerControl1.SplitterPosition = 560
        Me.GridControl1.Visible = True

        ' The printed heading joins the chart title with the caller's start and end dates,
        ' formatted through Rotinas.format_data.
        ImpressaoDev.botao_imprimir(Me.GridControl1, Me.GridView1, Me.ChartControl1.Titles(0).Text + " - Período de " + Rotinas.format_data(frmCR_VendasCategoria.wn_aux_inicio) + " até " + Rotinas.format_data(frmCR_VendasCategoria.wn_aux_final), False)

    End Sub

    ''' <summary>
    ''' Prints the chart alone, stretched to the page, in landscape with 40-unit side margins, and
    ''' opens a preview.
    ''' </summary>
    Private Sub navImprimirGrafico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked

        Dim link As PrintableComponentLink

        link = New PrintableComponentLink(New PrintingSystem())
        ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        link.Component = Me.ChartControl1

        AddHandler link.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea

        ' This shared title is set before CreateDocument, which is the point where the marginal
        ' header handler runs.
        VariaveisPublicas.wc_auxtitulogrid = "Gráfico de " & Me.ChartControl1.Titles(0).Text

        link.Margins.Left = 40.0F
        link.Margins.Right = 40.0F

        link.Landscape = True

        link.CreateDocument()

        link.ShowPreview()

    End Sub


    ''' <summary>
    ''' Disposing is the only way out, since the close button is disabled through CreateParams.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
