' Builds a sales analysis screen that groups results by brand, group, gender or category. Load
' fetches the active stores, and the query button sends the chosen modality, period and store
' filter to the server, either by direct calls or through a SOAP client depending on
' wc_tipoacesso. The sales and stock tables that come back are merged by codigo into
' DsCR.grafico_loja, and each row gets share percentages. The query also copies its filters into
' public wn_aux_* fields and enables the gender drill-down, which reads grafico_loja by grid row
' position. Other handlers toggle the list panel, print the grid or chart, and pick dates through
' the shared stPegaData structure.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports LordaNor.webLordaNorRetaguarda

Public Class frmCR_VendasCategoria
    ''' <summary>
    ''' Raw sales rows from the last query, each with codigo, descricao, total_venda and total_qtde,
    ''' as read in popular_grafico.
    ''' </summary>
    Dim tbVendas_categoria As New DataTable
    ''' <summary>
    ''' Stock rows from the last query, matched to sales by codigo to fill venda2.
    ''' </summary>
    Dim tbEstoque_categoria As New DataTable
    Dim tbLoja_resumo As New DataTable
    ''' <summary>
    ''' Print title set only after a successful query; an empty value makes navImprimir build the
    ''' title from the current date pickers instead.
    ''' </summary>
    Dim wc_titulo_impressao As String = ""

    ''' <summary>
    ''' Public copies of the last query's filters, written in SimpleButton5_Click just before the
    ''' server call, so they describe the query that was requested and not the current controls.
    ''' </summary>
    Public wn_aux_modalidade, wn_aux_tipo, wn_aux_grafico As Integer
    Public wn_aux_inicio, wn_aux_final As Date
    ''' <summary>
    ''' wn_aux_codloja is 0 for all stores, -1 for several stores, or the single checked store code
    ''' (see retorna_loja_unica).
    ''' </summary>
    Public wn_aux_loja, wn_aux_codloja As Integer


    Public wc_aux_descricao As String
    Public wn_aux_codigo As Integer


    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' OR-ing 0x200 into the window class style sets the Windows no-close style, so the title bar
    ''' close box is disabled and the form is left through navSair.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    Private Sub frmCR_VendasCategoria_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Without the store list the form cannot filter, so a failed load disposes the form before
        ' any defaults are set.
        If carregar_dataset() = False Then
            Dispose()
            Exit Sub
        End If
        ' Setting the modality can raise optModalidade_SelectedIndexChanged; the title and caption
        ' are then set explicitly below as well.
        optModalidade.EditValue = 2

        navDetalharGenero.Enabled = False
        ChartControl1.Titles(0).Text = "Vendas por Grupo"

        Me.GridView1.Columns("fantasia").Caption = "Grupo"
        GridControl1.Visible = True
        navLista.Caption = "Ocultar Lista"

        SpinEdit1.EditValue = 10
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        RadioGroup1.EditValue = 2
        RadioGroup2.EditValue = 1

        fraGrafico.Visible = True
        ' The chart starts empty with series 0 and 1 visible, which matches RadioGroup1 = 2 only
        ' until the first query reapplies visibility.
        DsCR.grafico_loja.Rows.Clear()
        ChartControl1.Series.Item(0).Visible = True
        ChartControl1.Series.Item(1).Visible = True
        ChartControl1.Series.Item(2).Visible = False
        ChartControl1.Series.Item(3).Visible = False

        optLoja.EditValue = 2
        cmbLoja.Enabled = False

    End Sub
    ''' <summary>
    ''' Returns False on an exception or an empty table, after showing the error; the wait indicator
    ''' is closed on both paths.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        tbLoja_resumo.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLoja_resumo = dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim curWS As New ServiceNVRetaguardaSoapClient()
                curWS = criar_obj_web(0)
                tbLoja_resumo = curWS.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If
            fechar_aguardando()
            If tb_Vazia(tbLoja_resumo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaresumoBindingSource.DataSource = tbLoja_resumo
            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Store choice 1 means pick stores in cmbLoja; any other value means all stores, so the combo
    ''' is disabled.
    ''' </summary>
    Private Sub RadioGroup4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Runs the query. DsCR.grafico_loja is cleared first, so popular_grafico always merges into an
    ''' empty table, and the print title is reset so a failed run does not reuse the previous title.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        DsCR.grafico_loja.Rows.Clear()
        wc_titulo_impressao = ""
        ' Type 1 shows series 0 and 1. Otherwise one series is shown, as a pie when RadioGroup2 =
        ' 1, limited by the chart's TopN count from SpinEdit1.
        If RadioGroup1.EditValue = 1 Then
            ChartControl1.Series.Item(0).Visible = True
            ChartControl1.Series.Item(1).Visible = True
            ChartControl1.Series.Item(2).Visible = False
            ChartControl1.Series.Item(3).Visible = False
        Else
            ChartControl1.Series.Item(0).Visible = False
            ChartControl1.Series.Item(1).Visible = False
            If RadioGroup2.EditValue = 1 Then
                ChartControl1.Series.Item(2).Visible = False
                ChartControl1.Series.Item(3).Visible = True
                ChartControl1.Series.Item(3).TopNOptions.Count = SpinEdit1.EditValue
                ChartControl1.Series.Item(3).ChangeView(ViewType.Pie)
            Else
                ChartControl1.Series.Item(2).Visible = True
                ChartControl1.Series.Item(3).Visible = False
                ChartControl1.Series.Item(2).TopNOptions.Count = SpinEdit1.EditValue
            End If
        End If

        ' tbLojas stays empty when all stores are wanted: either the all-stores option, or every
        ' item checked. Only a partial selection sends codes.
        Dim tbLojas As New DataTable("lojas")
        tbLojas.Columns.Add("codigo",
                                GetType(Integer))
        If optLoja.EditValue = 1 Then
            If cmbLoja.Properties.Items.GetCheckedValues.Count = 0 Then
                mensagem("Atenção!", "Selecione pelo menos uma loja.")
                cmbLoja.Focus()
                Exit Sub
            End If
            If cmbLoja.Properties.Items.GetCheckedValues.Count <> cmbLoja.Properties.Items.Count Then
                For i As Integer = 0 To cmbLoja.Properties.Items.GetCheckedValues.Count - 1
                    Dim idItem = cmbLoja.Properties.Items.GetCheckedValues.Item(i)
                    tbLojas.Rows.Add()
                    ' Rows are added one per checked value, so Rows(i) is the row just added.
                    tbLojas.Rows(i).Item("codigo") = CInt(idItem.ToString())
                Next
            End If
        End If

        Dim bNaoencontrou As Boolean = False
        Dim dAuxinicio As Date = data_sem_hora(dtInicio.DateTime)

        Dim dAuxfinal As Date = data_sem_hora(dtFinal.DateTime)
        wn_aux_modalidade = optModalidade.EditValue
        wn_aux_tipo = RadioGroup1.EditValue
        wn_aux_grafico = RadioGroup2.EditValue
        wn_aux_inicio = dAuxinicio
        wn_aux_final = dAuxfinal
        wn_aux_loja = optLoja.EditValue
        wn_aux_codloja = retorna_loja_unica()


        ' n1 is the type, n2 the top-N limit, which is sent only for type 1 (for example SpinEdit1
        ' = 10 gives n2 = 10), and n3 the modality; for other types the limit is applied by the
        ' chart's TopN options instead.
        Dim n1 As Integer = RadioGroup1.EditValue
        Dim n2 As Integer = 0
        If n1 = 1 Then
            n2 = CInt(SpinEdit1.Value)
        End If
        Dim n3 As Integer = optModalidade.EditValue
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbVendas_categoria = dsGerencialVendasAnaliseGrafica_lista(wn_wregcliente, n1, n2, n3, dAuxinicio, dAuxfinal, tbLojas)
                tbEstoque_categoria = dsGerencialVendasAnaliseGrafica_grafico(wn_wregcliente, n3, tbLojas)
            Else
                Dim curWS As New ServiceNVRetaguardaSoapClient()
                curWS = criar_obj_web(0)
                tbVendas_categoria = curWS.dsGerencialVendasAnaliseGrafica_lista(wn_wregcliente, n1, n2, n3, dAuxinicio, dAuxfinal, tbLojas)
                tbEstoque_categoria = curWS.dsGerencialVendasAnaliseGrafica_grafico(wn_wregcliente, n3, tbLojas)
            End If

            ' An empty sales or stock table aborts the run. The wait indicator is closed first,
            ' and the binding sources keep their previous data.
            If tb_Vazia(tbVendas_categoria) Or tb_Vazia(tbEstoque_categoria) Then
                bNaoencontrou = True
            Else
                popular_grafico()
                wc_titulo_impressao = ChartControl1.Titles.Item(0).Text & " - Período de " & format_data(dAuxinicio) & " até " & format_data(dAuxfinal)
            End If
            fechar_aguardando()
            If bNaoencontrou = True Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            vendas_categoriaBindingSource1.DataSource = tbVendas_categoria
            estoque_categoriaBindingSource3.DataSource = tbEstoque_categoria

            ' Drill-down is enabled for every modality except gender (3), since it opens a gender
            ' breakdown of the selected row.
            Select Case optModalidade.EditValue
                Case 1 'marca
                    navDetalharGenero.Enabled = True
                Case 2 'grupo
                    navDetalharGenero.Enabled = True

                Case 3 'genero
                    navDetalharGenero.Enabled = False
                Case 4 'categoria
                    navDetalharGenero.Enabled = True

            End Select
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Returns 0 when all stores apply (option 2, or every item checked), -1 when more than one but
    ''' not all are checked, otherwise the code of the single checked store. The caller has already
    ''' rejected an empty selection.
    ''' </summary>
    Public Function retorna_loja_unica() As Integer
        retorna_loja_unica = 0
        If optLoja.EditValue = 2 Then
            Return 0
        End If
        If cmbLoja.Properties.Items.GetCheckedValues.Count = cmbLoja.Properties.Items.Count Then
            Return 0
        End If
        If cmbLoja.Properties.Items.GetCheckedValues.Count > 1 Then
            Return -1
        End If
        For i As Integer = 0 To cmbLoja.Properties.Items.GetCheckedValues.Count - 1
            Dim idItem = cmbLoja.Properties.Items.GetCheckedValues.Item(i)
            retorna_loja_unica = CInt(idItem.ToString())

            Exit For
        Next
    End Function

    ''' <summary>
    ''' Merges sales and stock into DsCR.grafico_loja by codigo, then adds percentages. It always
    ''' returns True; failures surface as exceptions in the caller's Try.
    ''' </summary>
    Public Function popular_grafico() As Boolean

        Dim wn_dia As Integer = Today.Day
        Dim wn_total As Integer = (ultimo_dia(Today).Day - wn_dia)

        'vendas

        Dim bACHOU As Boolean
        Dim i As Integer
        For lin = 0 To tbVendas_categoria.Rows.Count - 1
            Dim row = tbVendas_categoria.Rows(lin)
            bACHOU = False
            For i = 0 To DsCR.grafico_loja.Rows.Count - 1
                ' A repeated codigo in the sales table overwrites the earlier values instead of
                ' adding a second row.
                If row("codigo") = DsCR.grafico_loja.Rows(i)("codigo") Then
                    bACHOU = True
                    DsCR.grafico_loja.Rows(i)("venda_mes") = row("total_venda")
                    DsCR.grafico_loja.Rows(i)("venda1") = row("total_qtde")
                    Exit For
                End If
            Next
            If bACHOU = False Then
                DsCR.grafico_loja.Rows.Add()
                DsCR.grafico_loja.Rows(DsCR.grafico_loja.Rows.Count - 1)("codigo") = row("codigo")
                DsCR.grafico_loja.Rows(DsCR.grafico_loja.Rows.Count - 1)("fantasia") = row("descricao")
                DsCR.grafico_loja.Rows(DsCR.grafico_loja.Rows.Count - 1)("venda_mes") = row("total_venda")
                DsCR.grafico_loja.Rows(DsCR.grafico_loja.Rows.Count - 1)("venda1") = row("total_qtde")
            End If
        Next


        'estoque

        For lin = 0 To tbEstoque_categoria.Rows.Count - 1
            Dim row = tbEstoque_categoria.Rows(lin)
            bACHOU = False
            For i = 0 To DsCR.grafico_loja.Rows.Count - 1
                If row("codigo") = DsCR.grafico_loja.Rows(i)("codigo") Then
                    bACHOU = True
                    DsCR.grafico_loja.Rows(i)("venda2") = row("total_estoque")
                    Exit For
                End If
            Next

        Next

        Dim dTotalQtde = 0
        Dim dTotalValor As Double = 0
        ' Grand totals of quantity (venda1) and value (venda_mes) over all merged rows, used as
        ' the 100% base below.
        For i = 0 To DsCR.grafico_loja.Rows.Count - 1
            Dim row = DsCR.grafico_loja.Rows(i)
            dTotalQtde = dTotalQtde + row("venda1")
            dTotalValor = dTotalValor + row("venda_mes")
        Next

        For i = 0 To DsCR.grafico_loja.Rows.Count - 1
            Dim row = DsCR.grafico_loja.Rows(i)
            ' venda3 is the row's share of quantity, rounded to two decimals, for example 30 of a
            ' total of 120 gives 30*100/120 = 25.00. A zero total or zero row value gives 0, which
            ' avoids dividing by zero.
            If dTotalQtde = 0 Or row("venda1") = 0 Then
                row("venda3") = 0
            Else
                row("venda3") = Math.Round((row("venda1") * 100) / dTotalQtde, 2)
            End If

            If dTotalValor = 0 Or row("venda_mes") = 0 Then
                row("venda4") = 0
            Else
                ' venda4 is the same share computed on value, for example 250.00 of 1000.00 gives
                ' 25.00.
                row("venda4") = Math.Round((row("venda_mes") * 100) / dTotalValor, 2)
            End If

        Next
        Return True
    End Function

    ''' <summary>
    ''' The caption doubles as state: 560 opens the list pane and 0 collapses it.
    ''' </summary>
    Private Sub navLista_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLista.LinkClicked
        If navLista.Caption = "Visualizar Lista" Then
            navLista.Caption = "Ocultar Lista"
            SplitContainerControl1.SplitterPosition = 560
        Else
            navLista.Caption = "Visualizar Lista"
            SplitContainerControl1.SplitterPosition = 0
        End If
    End Sub

    ''' <summary>
    ''' Forces the list open and visible before printing, since the grid itself is what gets
    ''' printed.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        navLista.Caption = "Ocultar Lista"
        SplitContainerControl1.SplitterPosition = 560
        GridControl1.Visible = True
        Dim wc_titulo As String = wc_titulo_impressao
        If wc_titulo = "" Then wc_titulo = ChartControl1.Titles.Item(0).Text & " - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime)
        botao_imprimir(GridControl1, GridView1, wc_titulo, False)
    End Sub
    ''' <summary>
    ''' Prints the chart stretched on a landscape page. wc_auxtitulogrid is set before
    ''' CreateDocument, which raises CreateMarginalHeaderArea while the document is built.
    ''' </summary>
    Private Sub navImprimirGrafico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked
        Dim aux_texto As String = ""

        Dim printing_system1 As New DevExpress.XtraPrinting.PrintingSystem
        Dim compositelink1 As New DevExpress.XtraPrinting.PrintableComponentLink(printing_system1)
        ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        compositelink1.Component = ChartControl1
        AddHandler compositelink1.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea
        wc_auxtitulogrid = "Gráfico de " & ChartControl1.Titles.Item(0).Text
        compositelink1.Margins.Left = 40
        compositelink1.Margins.Right = 40

        compositelink1.Landscape = True
        compositelink1.CreateDocument()
        compositelink1.ShowPreview()
    End Sub

    Private Sub navDetalharGenero_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalharGenero.LinkClicked
        ' A valid grid row is required, and -1 (several stores) is refused because the drill-down
        ' takes one store code or none.
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        If wn_aux_codloja = -1 Then
            mensagem("Atenção!", "Detalhamento de Gênero disponível apenas para consulta de todas as lojas ou uma única loja.")
            Exit Sub
        End If
        ' The grid row position is used to index DsCR.grafico_loja, so the two must stay in the
        ' same order.
        With DsCR.grafico_loja.Rows(wn_linhadev(GridView1))
            wc_aux_descricao = (.Item("fantasia"))
            wn_aux_codigo = .Item("codigo")
        End With
        frmCR_VendasCategoriaGenero.ShowDialog()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        If RadioGroup1.EditValue = 1 Then
            fraGrafico.Visible = False
        Else
            fraGrafico.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Changing the modality disables drill-down until a new query runs, so the dialog is never
    ''' opened with codes from a different modality.
    ''' </summary>
    Private Sub optModalidade_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optModalidade.SelectedIndexChanged
        navDetalharGenero.Enabled = False
        Select Case optModalidade.EditValue
            Case 1 'marca
                ChartControl1.Titles(0).Text = "Vendas por Marca"
                Me.GridView1.Columns("fantasia").Caption = "Marca"
            Case 2 'grupo
                ChartControl1.Titles(0).Text = "Vendas por Grupo"

                Me.GridView1.Columns("fantasia").Caption = "Grupo"
            Case 3 'genero
                ChartControl1.Titles(0).Text = "Vendas por Gênero"

                Me.GridView1.Columns("fantasia").Caption = "Gênero"
            Case 4 'categoria
                ChartControl1.Titles(0).Text = "Vendas por Categoria"

                Me.GridView1.Columns("fantasia").Caption = "Categoria"
        End Select

    End Sub


    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick
        ' Passes the current range through stPegaData. confirma is reset first so a cancelled
        ' dialog leaves the dates unchanged. Disposing the default instance makes ShowDialog open
        ' a fresh form.
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final


        End If
    End Sub
End Class
