' Shows a purchase grid for one model so the user can type purchase quantities per store, color
' and size, next to current stock and recent sales. On load, criar_estoque fetches a DataSet and a
' per-color table from the server. It rebuilds grade_loja_cor with one row per color and store,
' and adds three grid columns per size: stock, sales and an editable quantity. Prices are taken
' from items already on the order held by frmPedidoCompra, or from the model's current cost and
' sale price. On save, every positive quantity cell becomes a row in tbFinal. Those rows are
' checked against the order and then appended to the order's Pedcompra_item, Modelo and Modelo_cor
' tables. The fields ds, tbFinal and tbModelo_cor_aux carry this state between the steps.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmCompraGradeLivre

    Public wc_coluna_down, wc_coluna_up As String
    Public wc_cor_down, wc_cor_up As String
    Public wn_linha_down, wn_linha_up As Integer
    Public wn_qtdorigem, wn_qtddestino As Integer
    Public wc_lojaorigem, wc_lojadestino As String
    Dim wl_trocamouse As Boolean
    ''' <summary>
    ''' Holds the server DataSet: the built grid table grade_loja_cor plus the lookup tables that
    ''' criar_estoque, criar_tabela_final and retorna_codigo_produto read by name. criar_estoque
    ''' replaces it on each call.
    ''' </summary>
    Dim ds As New DataSet
    Dim wn_linhafoco As Integer
    ''' <summary>
    ''' True only while Load runs, so that setting calcBruto during prefill does not fire the bonus
    ''' calculation and overwrite the cost just loaded.
    ''' </summary>
    Dim wl_primeira As Boolean

    ''' <summary>
    ''' Rebuilt on every save attempt with one row per store, color and size that has a positive
    ''' quantity. It is the only source for the items appended to the order.
    ''' </summary>
    Dim tbFinal As New DataTable
    ''' <summary>
    ''' One row per color of the model, filled by the server. criar_tabela_final clears its "ok"
    ''' flag and marcar_cor_como_comprada sets it again for colors that get quantities. navSalvar
    ''' then copies only the flagged colors into the order's Modelo_cor table.
    ''' </summary>
    Dim tbModelo_cor_aux As New DataTable

    Private Sub frmCompraGradeLivre_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wn_contador As Integer
        wl_primeira = True

        wl_trocamouse = False

        ' Uses the form name as the layout key, the same key that cmdSalvarLayout and
        ' cmdExcluirLayout pass.
        carregar_layout_grid(GridView1, Me.Name)
        LabelControl8.Text = VariaveisPublicas.stModelo.descr_modelo
        ' The bonus label mirrors the text currently in the order form's ButtonEdit1; it is read
        ' once and not kept in sync afterwards.
        lblBonificacao.Text = frmPedidoCompra.ButtonEdit1.Text
        lblMarkup.Text = "0,00"
        calcCusto.Value = 0
        calcVenda.Value = 0
        calcBruto.Value = 0

        ' The default period is the last month up to today, the same window criar_estoque uses for
        ' the sales columns. fraPeriodo later reloads the sales using whatever these pickers hold.
        Me.dtInicio.DateTime = Today.AddMonths(-1)
        Me.dtFinal.DateTime = Today


        exibir_aguardando()


        ' If loading fails, the form disposes itself and stops here, so none of the price prefill
        ' below runs.
        If Not criar_estoque() Then
            Me.Dispose()
            Exit Sub
        End If

        ''/// pego o valor do custo se já tiver sido previamente lançado
        For wn_contador = 0 To frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows.Count - 1
            ' The first order item of this model supplies all three prices. navSalvar writes the
            ' same three values to every item it adds for a model, so any matching row gives the
            ' same result.
            With frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows(wn_contador)
                If .Item("cod_modelo") = VariaveisPublicas.stModelo.cod_modelo Then
                    calcCusto.Value = .Item("precocusto")
                    calcVenda.Value = .Item("precovenda")
                    calcBruto.Value = .Item("precocustobruto")
                    Exit For
                End If
            End With
        Next

        ' A zero cost means the model is not on the order yet. In that case, when the
        ' pedcompra_usarultimocusto parameter is on, the current model cost fills both cost and
        ' gross price. Because wl_primeira is still True, this does not trigger the bonus
        ' recalculation.
        If calcCusto.Value = 0 Then
            If frmPedidoCompra.dsPedCompra.Tables("parametros").Rows(0)("pedcompra_usarultimocusto") = True Then
                Dim wr_preco_compra As Single
                wr_preco_compra = retorna_custo_atual_modelo(VariaveisPublicas.stModelo.cod_modelo)
                calcCusto.Value = wr_preco_compra
                calcBruto.Value = wr_preco_compra
            End If
        End If

        ' The same parameter controls the sale price fallback, but it is checked separately, so a
        ' price found on the order is never replaced.
        If calcVenda.Value = 0 Then
            If frmPedidoCompra.dsPedCompra.Tables("parametros").Rows(0)("pedcompra_usarultimocusto") = True Then
                Dim wr_preco_venda As Single
                wr_preco_venda = retorna_venda_atual_modelo(VariaveisPublicas.stModelo.cod_modelo)
                calcVenda.Value = wr_preco_venda
            End If
        End If


        ' A single color is shown expanded. With two or more colors the groups start collapsed, so
        ' the user opens only the colors they want to buy.
        If tbModelo_cor_aux.Rows.Count = 1 Then
            GridView1.ExpandAllGroups()
        Else
            GridView1.CollapseAllGroups()
        End If

        ' From here on, edits to the gross price recalculate the cost.
        wl_primeira = False
    End Sub

    ''' <summary>
    ''' Loads stock and sales data, rebuilds grade_loja_cor and adds the grid columns, then binds
    ''' the grid. It returns False after showing a message on any failure, and Load then closes the
    ''' form.
    ''' </summary>
    Public Function criar_estoque() As Boolean
        Dim wc_coluna As String
        Dim wd_data, wd_datafim As Date
        Dim wn_contador, wn_contador2 As Integer
        Dim wr_dataset As DataSet
        Dim wn_contglobal As Integer
        Dim wn_num As Integer

        Dim column As GridColumn
        Dim View As ColumnView
        Dim aColumn As GridColumn = Nothing
        ' Columns are added at run time to the grid's main view. Each column's field name must
        ' equal a grade_loja_cor column so that binding finds its data.
        View = CType(GridControl1.MainView, ColumnView)

        wn_num = 1

        tbModelo_cor_aux.Rows.Clear()

        ds.Tables.Clear()

        ' The server call always uses the last month. Only fraPeriodo applies other dates, and it
        ' does so to the sales columns alone.
        wd_data = Today.AddMonths(-1)
        wd_datafim = Today


        Try


            exibir_aguardando()

            ' Both branches call the same two operations with the same arguments. They differ only
            ' in using WebServiceLocal directly or a SOAP client built by criar_obj_web.
            If wc_tipoacesso = "D" Then

                wr_dataset = WebServiceLocal.frmCompraGradeLivre_Estoque(wn_wregcliente, VariaveisPublicas.stModelo.cod_modelo, wd_data, wd_datafim)
                ds = wr_dataset
                tbModelo_cor_aux = WebServiceLocal.dsProduto_modelo_cor_aux_codmodelo(wn_wregcliente, VariaveisPublicas.stModelo.cod_modelo)
            Else
                Dim wk_wsretaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wk_wsretaguarda = criar_obj_web(0)
                wr_dataset = wk_wsretaguarda.frmCompraGradeLivre_Estoque(wn_wregcliente, VariaveisPublicas.stModelo.cod_modelo, wd_data, wd_datafim)
                ds = wr_dataset
                tbModelo_cor_aux = wk_wsretaguarda.dsProduto_modelo_cor_aux_codmodelo(wn_wregcliente, VariaveisPublicas.stModelo.cod_modelo)
            End If


            ' A DataSet with no tables means the server call gave nothing usable, so the build
            ' stops before touching any table by name.
            If ds.Tables.Count = 0 Then
                fechar_aguardando()
                erro_comum("Não foi possível carregar tabelas do Servidor - DataSet.")
                Return False

            End If

            ' Without colors there would be no grid rows and nothing to save, so this is also
            ' treated as a load failure.
            If tb_Vazia(tbModelo_cor_aux) Then
                fechar_aguardando()
                erro_comum("Não foi possível carregar tabelas do Servidor - Tabela.")
                Return False
            End If


            ' The server's grade_loja_cor table is only a container. Its columns and rows are
            ' wiped and rebuilt here, so its shape on the server does not matter.
            ds.Tables("grade_loja_cor").Columns.Clear()
            ds.Tables("grade_loja_cor").Rows.Clear()


            ds.Tables("grade_loja_cor").Columns.Add("cor_aux", Type.GetType("System.String"))
            ds.Tables("grade_loja_cor").Columns.Add("fantasia", Type.GetType("System.String"))
            ds.Tables("grade_loja_cor").Columns.Add("codigo", Type.GetType("System.Int32"))
            ds.Tables("grade_loja_cor").Columns.Add("cod_modelocor", Type.GetType("System.Int32"))
            ds.Tables("grade_loja_cor").Columns.Add("cod_cor", Type.GetType("System.Int32"))

            ' Builds the cross product of colors and stores, color-major. For example, 3 colors
            ' and 4 stores give 12 rows: the first 4 rows are color 1 in each store. Each row
            ' carries the store code and the color keys that later lookups match on.
            For wn_contglobal = 0 To ds.Tables("modelo_cor").Rows.Count - 1
                For wn_contador = 0 To ds.Tables("loja").Rows.Count - 1
                    ds.Tables("grade_loja_cor").Rows.Add()
                    With ds.Tables("grade_loja_cor").Rows(ds.Tables("grade_loja_cor").Rows.Count - 1)
                        .Item("cor_aux") = ds.Tables("modelo_cor").Rows(wn_contglobal)("cor_aux")
                        .Item("fantasia") = ds.Tables("loja").Rows(wn_contador)("fantasia")
                        .Item("cod_modelocor") = ds.Tables("modelo_cor").Rows(wn_contglobal)("cod_modelocor")
                        .Item("cod_cor") = ds.Tables("modelo_cor").Rows(wn_contglobal)("cod_cor")
                        .Item("codigo") = ds.Tables("loja").Rows(wn_contador)("codigo")
                    End With
                Next
            Next


            wc_coluna = ""
            wn_num = 2

            ' Each available size adds three columns, whose names are a prefix followed by the
            ' size codigo. For size codigo 7 with descricao "P" the fields are XWXZ7, VENDA7 and
            ' CQTDE7, captioned EP, VP and CP. criar_tabela_final and GridView1_CellValueChanged
            ' find quantity cells and size codes by these prefixes, so renaming a prefix breaks
            ' saving and totals.
            For wn_contador = 0 To ds.Tables("tamanhos_disponiveis").Rows.Count - 1

                If wn_num = 2 Then
                    wn_num = 1
                Else
                    wn_num = 2
                End If

                With ds.Tables("tamanhos_disponiveis").Rows(wn_contador)

                    ''/// coluna estoque
                    ds.Tables("grade_loja_cor").Columns.Add("XWXZ" & .Item("codigo"), Type.GetType("System.Int32"))

                    ' This is the stock column; it is read-only and cannot take focus, so keyboard
                    ' navigation skips it.
                    aColumn = View.Columns.AddField("XWXZ" & .Item("codigo"))
                    aColumn.Caption = "E" & .Item("descricao")
                    Select Case wn_num
                        Case 0
                            aColumn.AppearanceCell.BackColor = Color.Ivory
                        Case Else
                    End Select
                    aColumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    aColumn.OptionsColumn.AllowEdit = False
                    aColumn.OptionsColumn.AllowFocus = False
                    aColumn.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
                    aColumn.OptionsColumn.AllowMove = False
                    aColumn.OptionsColumn.AllowShowHide = False
                    aColumn.DisplayFormat.FormatString = "#"
                    aColumn.OptionsFilter.AllowAutoFilter = False
                    aColumn.OptionsFilter.AllowFilter = False
                    aColumn.MinWidth = 50
                    aColumn.MaxWidth = 50
                    aColumn.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    aColumn.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    ' Setting VisibleIndex to the last position places columns in creation order:
                    ' stock, sales and quantity for each size, left to right.
                    aColumn.VisibleIndex = View.Columns.Count - 1

                    '''/// coluna venda
                    ds.Tables("grade_loja_cor").Columns.Add("VENDA" & .Item("codigo"), Type.GetType("System.Int32"))

                    ' This is the sales column; it is read-only like stock and is refilled by
                    ' fraPeriodo_CustomButtonClick.
                    aColumn = View.Columns.AddField("VENDA" & .Item("codigo"))
                    aColumn.Caption = "V" & .Item("descricao")
                    Select Case wn_num
                        Case 0
                            aColumn.AppearanceCell.BackColor = Color.Ivory
                        Case Else
                    End Select
                    aColumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    aColumn.OptionsColumn.AllowEdit = False
                    aColumn.OptionsColumn.AllowFocus = False
                    aColumn.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
                    aColumn.OptionsColumn.AllowMove = False
                    aColumn.OptionsColumn.AllowShowHide = False
                    aColumn.DisplayFormat.FormatString = "#"
                    aColumn.OptionsFilter.AllowAutoFilter = False
                    aColumn.OptionsFilter.AllowFilter = False
                    aColumn.MinWidth = 50
                    aColumn.MaxWidth = 50
                    aColumn.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    aColumn.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    aColumn.VisibleIndex = View.Columns.Count - 1



                    ''/// coluna qtde para compra
                    ds.Tables("grade_loja_cor").Columns.Add("CQTDE" & .Item("codigo").ToString, Type.GetType("System.Int32"))

                    ' The quantity column is the only editable one. It is bold and highlighted,
                    ' and its values become order items on save.
                    aColumn = View.Columns.AddField("CQTDE" & .Item("codigo"))
                    aColumn.Caption = "C" & .Item("descricao")
                    aColumn.AppearanceCell.BackColor = Color.Ivory
                    aColumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    aColumn.OptionsColumn.AllowEdit = True
                    aColumn.OptionsColumn.AllowFocus = True
                    aColumn.AppearanceCell.Font = New Font("Tahoma", 11, FontStyle.Bold)
                    aColumn.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
                    aColumn.OptionsColumn.AllowMove = False
                    aColumn.OptionsColumn.AllowShowHide = False
                    aColumn.DisplayFormat.FormatString = "#"
                    aColumn.OptionsFilter.AllowAutoFilter = False
                    aColumn.OptionsFilter.AllowFilter = False
                    aColumn.MinWidth = 50
                    aColumn.MaxWidth = 50
                    aColumn.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    aColumn.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    aColumn.VisibleIndex = View.Columns.Count - 1

                End With
            Next


            ''/// agora, pegar os resultados do estoque
            For wn_contador = 0 To ds.Tables("grade_loja_cor").Rows.Count - 1
                ' For each grid row, every stock row with the same store and model color writes
                ' its qtde into the XWXZ column of that stock row's size. Cells with no match stay
                ' DBNull and show blank under the "#" format. A stock row whose size has no column
                ' raises an error, which the Catch below turns into a failed load.
                With ds.Tables("grade_loja_cor").Rows(wn_contador)
                    For wn_contador2 = 0 To ds.Tables("estoque_por_modelocor_loja").Rows.Count - 1
                        With ds.Tables("estoque_por_modelocor_loja").Rows(wn_contador2)
                            If .Item("cod_loja") = ds.Tables("grade_loja_cor").Rows(wn_contador)("codigo") And .Item("cod_modelocor") = ds.Tables("grade_loja_cor").Rows(wn_contador)("cod_modelocor") Then
                                ds.Tables("grade_loja_cor").Rows(wn_contador).Item("XWXZ" & .Item("codigo")) = .Item("qtde")
                            End If
                        End With
                    Next
                End With
            Next

            ''/// pegar estoque vendas
            For wn_contador = 0 To ds.Tables("grade_loja_cor").Rows.Count - 1
                ' This pass is the same as the stock pass, but reads vendas_por_modelocor_loja and
                ' fills the VENDA columns.
                With ds.Tables("grade_loja_cor").Rows(wn_contador)
                    For wn_contador2 = 0 To ds.Tables("vendas_por_modelocor_loja").Rows.Count - 1
                        With ds.Tables("vendas_por_modelocor_loja").Rows(wn_contador2)
                            If .Item("cod_loja") = ds.Tables("grade_loja_cor").Rows(wn_contador)("codigo") And .Item("cod_modelocor") = ds.Tables("grade_loja_cor").Rows(wn_contador)("cod_modelocor") Then
                                ds.Tables("grade_loja_cor").Rows(wn_contador).Item("VENDA" & .Item("codigo")) = .Item("qtde")
                            End If
                        End With
                    Next
                End With
            Next


            ''/// coluna TOTAL
            ds.Tables("grade_loja_cor").Columns.Add("TOTAL", Type.GetType("System.Int32"))

            ' TOTAL is a plain integer data column, not an expression. GridView1_CellValueChanged
            ' computes it whenever a cell changes, so it stays empty until the user edits a row.
            column = View.Columns.AddField("TOTAL")
            column.Caption = "Total"
            column.AppearanceCell.Font = New Font("Tahoma", 11, FontStyle.Bold)

            column.OptionsColumn.AllowEdit = False
            column.OptionsColumn.AllowFocus = False
            column.OptionsFilter.AllowAutoFilter = False
            column.OptionsFilter.AllowFilter = False
            column.MinWidth = 80
            column.MaxWidth = 80
            column.DisplayFormat.FormatString = "#"
            column.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            column.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            column.VisibleIndex = View.Columns.Count - 1
            ' The column summary sums TOTAL over all rows, giving the whole purchase quantity.
            column.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum

            GridView1.Columns.Add(column)


            ' The group summary sums TOTAL per group. It is shown in the group footer under the
            ' last column, which at this point is TOTAL.
            Dim groupSummaryItem As DevExpress.XtraGrid.GridGroupSummaryItem = _
            New DevExpress.XtraGrid.GridGroupSummaryItem()

            groupSummaryItem.FieldName = "TOTAL"
            groupSummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            groupSummaryItem.DisplayFormat = "{0:n0}"
            groupSummaryItem.ShowInGroupColumnFooter = _
            View.Columns(View.Columns.Count - 1)
            GridView1.GroupSummary.Add(groupSummaryItem)


            ' Binding happens only after all data columns exist and stock and sales are filled, so
            ' the grid sees the complete table at once.
            GridControl1.DataSource = ds.Tables("grade_loja_cor")

            fechar_aguardando()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' DBNull operands count as zero; "+" adds and any other sign subtracts, with the result
    ''' converted to Integer. For example, (DBNull, 5, "-") gives -5.
    ''' </summary>
    Function operacao_valores_com_nulo(wn_val1 As Object, wn_val2 As Object, wc_sinal As String) As Integer
        If IsDBNull(wn_val1) Then
            wn_val1 = 0
        End If

        If IsDBNull(wn_val2) Then
            wn_val2 = 0
        End If

        If wc_sinal = "+" Then
            Return wn_val1 + wn_val2
        Else
            Return wn_val1 - wn_val2
        End If
    End Function


    ''' <summary>
    ''' Adds one grid column named prefix plus code, with the same settings criar_estoque applies
    ''' inline. wn_cor 0 paints it ivory, and wl_editar decides whether it is editable, focusable
    ''' and bold. It adds no DataTable column, so the caller must create the matching column for
    ''' binding, and it always returns True.
    ''' </summary>
    Public Function configura_coluna_grid(ByVal Column As GridColumn, wc_descricao As String, wc_codigo As String, wn_cor As Integer, wc_4letras As String, wl_editar As Boolean) As Boolean
        ''/// funcao para configurar as colunas do grid

        Dim View As DevExpress.XtraGrid.Views.Base.ColumnView
        View = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)

        Column = View.Columns.AddField(wc_4letras & wc_codigo)
        Column.Caption = wc_descricao
        Select Case wn_cor
            Case 0
                Column.AppearanceCell.BackColor = Color.Ivory
            Case Else
        End Select


        Column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric

        If wl_editar Then
            Column.OptionsColumn.AllowEdit = True
            Column.OptionsColumn.AllowFocus = True
            Column.AppearanceCell.Font = New Font("Tahoma", 11, FontStyle.Bold)
        Else
            Column.OptionsColumn.AllowEdit = False
            Column.OptionsColumn.AllowFocus = False
        End If

        Column.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Column.OptionsColumn.AllowMove = False
        Column.OptionsColumn.AllowShowHide = False
        Column.DisplayFormat.FormatString = "#"
        Column.OptionsFilter.AllowAutoFilter = False
        Column.OptionsFilter.AllowFilter = False
        Column.MinWidth = 50
        Column.MaxWidth = 50
        Column.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Column.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center

        Column.VisibleIndex = View.Columns.Count - 1

        Return True
    End Function


    ''' <summary>
    ''' Adds a TOTAL column whose value the grid computes from wc_expressao as an unbound integer,
    ''' with the same sum summaries as criar_estoque. The function is declared without a return
    ''' type, so its True comes back as Object.
    ''' </summary>
    Public Function criar_coluna_total(wc_expressao As String)
        ''/// funcao para configurar as colunas do grid

        Dim View As DevExpress.XtraGrid.Views.Base.ColumnView
        View = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)


        ''/////coluna total

        Dim column As GridColumn
        column = View.Columns.AddField("TOTAL")
        column.Caption = "Total"
        column.UnboundType = DevExpress.Data.UnboundColumnType.Integer
        column.UnboundExpression = wc_expressao
        column.OptionsColumn.AllowEdit = False
        column.OptionsColumn.AllowFocus = False
        column.OptionsFilter.AllowAutoFilter = False
        column.OptionsFilter.AllowFilter = False
        column.MinWidth = 80
        column.MaxWidth = 80
        column.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        column.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        column.VisibleIndex = View.Columns.Count - 1
        column.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum

        GridView1.Columns.Add(column)


        Dim groupSummaryItem As DevExpress.XtraGrid.GridGroupSummaryItem = _
        New DevExpress.XtraGrid.GridGroupSummaryItem()

        groupSummaryItem.FieldName = "TOTAL"
        groupSummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        groupSummaryItem.DisplayFormat = "{0:n0}"
        groupSummaryItem.ShowInGroupColumnFooter = _
        View.Columns(View.Columns.Count - 1)
        GridView1.GroupSummary.Add(groupSummaryItem)

        Return True
    End Function

    ''' <summary>
    ''' Skipped during Load. Afterwards, the cost is derived from the gross price and the five
    ''' discounts desc1 to desc5 on the order header row. Changing calcCusto then refreshes the
    ''' markup label through calcCusto_EditValueChanged.
    ''' </summary>
    Private Sub calcBruto_EditValueChanged(sender As Object, e As EventArgs) Handles calcBruto.EditValueChanged
        If wl_primeira Then
            Exit Sub
        End If

        With frmPedidoCompra.dsPedCompra.Tables("Pedcompra").Rows(0)
            calcCusto.Value = calcula_bonificacao(Convert.ToSingle(Me.calcBruto.Value), .Item("desc1"), .Item("desc2"), .Item("desc3"), .Item("desc4"), .Item("desc5"))
        End With
    End Sub

    ''' <summary>
    ''' The discount dialog opens only when a gross price is set. wc_nomeform is set to this form's
    ''' name immediately before the dialog is shown.
    ''' </summary>
    Private Sub GroupControl8_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl8.CustomButtonClick

        If Not calcBruto.Value > 0 Then
            mensagem("Atenção!", "Informe o Preço Bruto.")
            Exit Sub
        End If

        wc_nomeform = Me.Name
        frmInformarDesconto.ShowDialog()
    End Sub

    ''' <summary>
    ''' The markup dialog requires a cost above zero, and it also receives this form's name through
    ''' wc_nomeform.
    ''' </summary>
    Private Sub GroupControl7_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl7.CustomButtonClick
        If Not calcCusto.Value > 0 Then
            mensagem("Atenção!", "Informe o Preço de Custo.")
            Exit Sub
        End If

        wc_nomeform = Me.Name
        frmInformarMarkup.ShowDialog()
    End Sub

    ''' <summary>
    ''' Both price handlers recompute the markup from cost and sale, so the label follows whichever
    ''' one changes; it is shown with two decimals.
    ''' </summary>
    Private Sub calcVenda_EditValueChanged(sender As Object, e As EventArgs) Handles calcVenda.EditValueChanged
        lblMarkup.Text = Format(calcula_markup(Convert.ToSingle(calcCusto.Value), Convert.ToSingle(calcVenda.Value)), "n2")
    End Sub

    Private Sub calcCusto_EditValueChanged(sender As Object, e As EventArgs) Handles calcCusto.EditValueChanged
        lblMarkup.Text = Format(calcula_markup(Convert.ToSingle(calcCusto.Value), Convert.ToSingle(calcVenda.Value)), "n2")

    End Sub

    ''' <summary>
    ''' PostEditor commits a cell still being edited, so its quantity is in ds before the save reads
    ''' it. Nothing is written to the order until validation, tbFinal creation and the duplicate
    ''' check have all passed.
    ''' </summary>
    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        GridView1.PostEditor()
        Dim wc_erro As String = ""
        Dim wl_ok As Boolean

        wc_erro = consiste_campos()
        If Not wc_erro = "" Then
            mensagem("Atenção!", wc_erro)
            Exit Sub
        End If

        ''/// criar a tabela final
        If Not criar_tabela_final() Then
            Exit Sub
        End If

        If Not consiste_produto_duplicado() Then
            mensagem("Atenção!", "Existe Cor/Tamanho que já foi lançada no pedido.")
            Exit Sub
        End If

        '//// salvar os itens no pedido
        Dim wn_item As Integer
        ' Each tbFinal row becomes one order item carrying the form's three prices. The open
        ' balance starts equal to the quantity, with nothing received and no installment price.
        For wn_item = 0 To tbFinal.Rows.Count - 1
            frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows.Add()
            With frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows(frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows.Count - 1)
                .Item("cod_pedcompra") = stPedido.codigo
                .Item("cod_loja") = tbFinal.Rows(wn_item)("cod_loja")
                .Item("cod_produto") = tbFinal.Rows(wn_item)("cod_produto")
                .Item("precocustobruto") = Me.calcBruto.Value
                .Item("precocusto") = Me.calcCusto.Value
                .Item("precovenda") = Me.calcVenda.Value
                .Item("precocompraparcelado") = 0
                .Item("qtde") = tbFinal.Rows(wn_item)("qtde")
                .Item("recebido") = 0
                .Item("saldo") = tbFinal.Rows(wn_item)("qtde")
                .Item("cod_modelo") = VariaveisPublicas.stModelo.cod_modelo
                .Item("cod_modelocor") = tbFinal.Rows(wn_item)("cod_modelocor")
                .Item("cod_cor") = tbFinal.Rows(wn_item)("cod_cor")
                .Item("cod_tamanho") = tbFinal.Rows(wn_item)("cod_tamanho")
            End With
        Next


        Dim wn_contador As Integer
        wl_ok = True
        ' The model is added to the order's Modelo table only if no row there already has its
        ' code. Saving the same model twice with different sizes therefore keeps one model row.
        For wn_contador = 0 To frmPedidoCompra.dsPedCompra.Tables("Modelo").Rows.Count - 1
            With frmPedidoCompra.dsPedCompra.Tables("Modelo").Rows(wn_contador)
                If .Item("codigo") = VariaveisPublicas.stModelo.cod_modelo Then
                    wl_ok = False
                    Exit For
                End If
            End With
        Next

        If wl_ok Then
            frmPedidoCompra.dsPedCompra.Tables("Modelo").Rows.Add()
            With frmPedidoCompra.dsPedCompra.Tables("Modelo").Rows(frmPedidoCompra.dsPedCompra.Tables("Modelo").Rows.Count - 1)
                .Item("codigo") = VariaveisPublicas.stModelo.cod_modelo
                ' The description is the model name followed by its gender in parentheses, for
                ' example "X (Y)".
                .Item("descricao") = VariaveisPublicas.stModelo.descr_modelo & " (" & VariaveisPublicas.stModelo.descr_genero & ")"
                .Item("cod_marca") = VariaveisPublicas.stModelo.cod_marca
            End With
        End If

        Dim wl_ok3 As Boolean
        Dim wn_linha As Integer

        ' Only colors marked by criar_tabela_final are copied into Modelo_cor. A color already
        ' present with the same cod_cor and codigo is skipped, so colors with no quantities never
        ' reach the order.
        For wn_contador = 0 To tbModelo_cor_aux.Rows.Count - 1
            If tbModelo_cor_aux.Rows(wn_contador)("ok") = True Then
                wl_ok3 = True
                For wn_linha = 0 To frmPedidoCompra.dsPedCompra.Tables("Modelo_cor").Rows.Count - 1
                    With frmPedidoCompra.dsPedCompra.Tables("Modelo_cor").Rows(wn_linha)
                        If .Item("cod_cor") = tbModelo_cor_aux.Rows(wn_contador)("cod_cor") And .Item("codigo") = tbModelo_cor_aux.Rows(wn_contador)("codigo") Then
                            wl_ok3 = False
                            Exit For
                        End If
                    End With
                Next

                If wl_ok3 Then
                    frmPedidoCompra.dsPedCompra.Tables("Modelo_cor").Rows.Add()
                    With frmPedidoCompra.dsPedCompra.Tables("Modelo_cor").Rows(frmPedidoCompra.dsPedCompra.Tables("Modelo_cor").Rows.Count - 1)
                        .Item("codigo") = tbModelo_cor_aux.Rows(wn_contador)("codigo")
                        .Item("cod_modelo") = tbModelo_cor_aux.Rows(wn_contador)("cod_modelo")
                        .Item("cod_cor") = tbModelo_cor_aux.Rows(wn_contador)("cod_cor")
                        .Item("cor_aux") = tbModelo_cor_aux.Rows(wn_contador)("cor_aux")
                        .Item("precocusto") = Me.calcCusto.Value
                        .Item("precovenda") = Me.calcVenda.Value
                        .Item("precovendainicial") = Me.calcVenda.Value
                        .Item("dtrecebepri") = tbModelo_cor_aux.Rows(wn_contador)("dtrecebepri")

                    End With
                End If

            End If
        Next

        ' confirma tells the caller that items were added; disposing the form closes it.
        VariaveisPublicas.stModelo.confirma = True

        Me.Dispose()


    End Sub


    ''' <summary>
    ''' Rebuilds tbFinal from scratch on each save attempt. The "ok" flags are cleared first so that
    ''' only colors with quantities in this attempt are marked. On any problem it shows a message
    ''' and returns False, leaving tbFinal partly filled.
    ''' </summary>
    Function criar_tabela_final() As Boolean
        Dim wc_coluna As String
        Dim wn_linha, wn_coluna, wn_codtamanho, wn_codproduto As Integer
        Dim wc_4letrasX As String

        tbFinal.Columns.Clear()
        tbFinal.Rows.Clear()

        For Each wr_cor As DataRow In tbModelo_cor_aux.Rows
            wr_cor("ok") = False
        Next

        tbFinal.Columns.Add("cod_loja", GetType(Integer))
        tbFinal.Columns.Add("cod_modelocor", GetType(Integer))
        tbFinal.Columns.Add("cod_produto", GetType(Integer))
        tbFinal.Columns.Add("cod_tamanho", GetType(Integer))
        tbFinal.Columns.Add("cod_cor", GetType(Integer))
        tbFinal.Columns.Add("qtde", GetType(Integer))


        wc_coluna = ""
        wc_4letrasX = ""
        wn_codtamanho = 0
        wn_codproduto = 0
        Try
            ''/// não estou passando para tabela final as quantidades de 0

            'CQTDE
            For wn_linha = 0 To ds.Tables("grade_loja_cor").Rows.Count - 1
                ' Every column of every row is scanned, but only CQTDE cells with a positive value
                ' count. Blank cells and values of zero or below are skipped, so they never become
                ' order items.
                For wn_coluna = 0 To ds.Tables("grade_loja_cor").Columns.Count - 1
                    With ds.Tables("grade_loja_cor").Columns(wn_coluna)
                        wc_coluna = .ColumnName
                        If Mid(wc_coluna, 1, 5) = "CQTDE" Then
                            If Not IsDBNull(ds.Tables("grade_loja_cor").Rows(wn_linha)(wc_coluna)) Then
                                If ds.Tables("grade_loja_cor").Rows(wn_linha)(wc_coluna) > 0 Then
                                    ''/// extraí o código do tamanho da coluna
                                    wc_4letrasX = conteudo_linha_apostexto(wc_coluna, "CQTDE")
                                    ' The size code comes from the column name. An empty or
                                    ' non-numeric code aborts the whole save, not just that cell.
                                    If wc_4letrasX = "" Then
                                        mensagem("Atenção!", "Código do Tamanho vazio.")
                                        Return False
                                    End If

                                    If Not Rotinas.my_isnumeric(wc_4letrasX) Then
                                        mensagem("Atenção!", "Código do Tamanho não numérico.")
                                        Return False
                                    Else
                                        wn_codtamanho = Val(wc_4letrasX)
                                    End If

                                    ''/// procura o código do produto
                                    wn_codproduto = retorna_codigo_produto(wn_codtamanho, ds.Tables("grade_loja_cor").Rows(wn_linha)("cod_modelocor"))
                                    If wn_codproduto = 0 Then
                                        mensagem("Atenção!", "Código do Produto não encontrado.")
                                        Return False
                                    End If

                                    ''/// lança o item na tabela final
                                    tbFinal.Rows.Add()
                                    tbFinal.Rows(tbFinal.Rows.Count - 1)("cod_loja") = ds.Tables("grade_loja_cor").Rows(wn_linha)("codigo")
                                    tbFinal.Rows(tbFinal.Rows.Count - 1)("cod_modelocor") = ds.Tables("grade_loja_cor").Rows(wn_linha)("cod_modelocor")
                                    tbFinal.Rows(tbFinal.Rows.Count - 1)("cod_produto") = wn_codproduto
                                    tbFinal.Rows(tbFinal.Rows.Count - 1)("cod_tamanho") = wn_codtamanho
                                    tbFinal.Rows(tbFinal.Rows.Count - 1)("cod_cor") = ds.Tables("grade_loja_cor").Rows(wn_linha)("cod_cor")
                                    tbFinal.Rows(tbFinal.Rows.Count - 1)("qtde") = ds.Tables("grade_loja_cor").Rows(wn_linha)(wc_coluna) ' ATENÇÃO
                                    ' Flags the row's color so navSalvar adds it to the order's
                                    ' color list.
                                    marcar_cor_como_comprada(ds.Tables("grade_loja_cor").Rows(wn_linha)("cod_modelocor"))


                                End If
                            End If
                        End If
                    End With
                Next
            Next



            If tbFinal.Rows.Count = 0 Then
                mensagem("Atenção!", "Informe as quantidades para inclusão do produto.")
                Return False
            End If


        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Does a linear search of lista_produtos and returns the first product whose size and model
    ''' color both match, or 0 when none does. Product codes are therefore assumed never to be 0.
    ''' </summary>
    Function retorna_codigo_produto(wn_codtamanho As Integer, wn_cod_modelocor As Integer) As Integer
        ''/// dado o modelo_cor, retornar o codigo do produto para o tamanho que estiver 
        Dim wn_linha As Integer
        Dim wn_codproduto As Integer
        wn_codproduto = 0

        For wn_linha = 0 To ds.Tables("lista_produtos").Rows.Count - 1
            With ds.Tables("lista_produtos").Rows(wn_linha)
                If .Item("cod_tamanho") = wn_codtamanho And .Item("cod_modelocor") = wn_cod_modelocor Then
                    wn_codproduto = .Item("codigo")
                    Exit For
                End If
            End With
        Next

        Return wn_codproduto
    End Function

    ''' <summary>
    ''' Matches the color table's own codigo against the model color code and sets "ok" on the first
    ''' match. AcceptChanges then commits the row states, and the function always returns True.
    ''' </summary>
    Function marcar_cor_como_comprada(ByVal wn_codmodelocor As Integer) As Boolean
        Dim wn_linha As Integer

        For wn_linha = 0 To tbModelo_cor_aux.Rows.Count - 1
            With tbModelo_cor_aux.Rows(wn_linha)
                If .Item("codigo") = wn_codmodelocor Then
                    .Item("ok") = True
                    Exit For
                End If
            End With
        Next

        tbModelo_cor_aux.AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Returns the first error text and focuses the field involved; an empty string means the
    ''' prices are acceptable. The cost price is not checked here.
    ''' </summary>
    Function consiste_campos() As String
        Dim wn_erro As String = ""


        If calcBruto.Value = 0 Then
            wn_erro = "Informe o preço de bruto."
            calcBruto.Focus()
            Return wn_erro
        End If


        If calcVenda.Value = 0 Then
            wn_erro = "Informe o preço de venda."
            calcVenda.Focus()
            Return wn_erro
        End If

        If calcVenda.Value = 0 Then
            wn_erro = "Informe o preço de venda."
            calcVenda.Focus()
            Return wn_erro
        End If


        Return wn_erro

    End Function

    ''' <summary>
    ''' Every tbFinal row must be new to the order; the first conflict rejects the whole save.
    ''' </summary>
    Function consiste_produto_duplicado() As Boolean
        Dim wn_linha As Integer
        For wn_linha = 0 To tbFinal.Rows.Count - 1
            With tbFinal.Rows(wn_linha)
                If consistencia_no_pedido(.Item("cod_produto"), .Item("cod_loja")) = False Then
                    Return False
                End If
            End With
        Next

        Return True
    End Function

    ''' <summary>
    ''' A conflict is the same product for the same store already on the order. The same product for
    ''' a different store is allowed.
    ''' </summary>
    Function consistencia_no_pedido(ByVal wn_codproduto As Integer, ByVal wn_codloja As Integer) As Boolean
        Dim wn_linha As Integer
        For wn_linha = 0 To frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows.Count - 1
            With frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows(wn_linha)
                If .Item("cod_produto") = wn_codproduto And .Item("cod_loja") = wn_codloja Then
                    Return False
                End If
            End With
        Next

        Return True
    End Function
    '''/////////////////////////
    '''/// NAVBAR
    '''/////////////////////////

    Private Sub navGradeVendas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navGradeVendas.LinkClicked
        ' confirma is reset before the dialog, so closing it without confirming is detected below.
        stPegaData.confirma = False
        stPegaData.titulo = "Período de Vendas"
        frmPegaData.ShowDialog()

        '''/// o usuário informou as datas
        If Not stPegaData.confirma Then
            Exit Sub
        End If

        ' Disposing the default instance first makes ShowDialog open a fresh form rather than one
        ' kept from an earlier call.
        frmGradeVendasModelo.Dispose()
        frmGradeVendasModelo.ShowDialog()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub


    '''/////////////////////////
    '''/// FUNÇÕES REFERENTE AO BOTÃO EXCLUIR/SALVAR LAYOUT DO GRID
    '''/////////////////////////

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves the grid layout under this form's name, the key Load reads from.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

    ''' <summary>
    ''' Recomputes the edited row's TOTAL as the sum of its non-blank CQTDE cells. For example,
    ''' CQTDE7 = 2, CQTDE8 blank and CQTDE9 = 3 give 5. Rows without a DataRow, such as group rows,
    ''' are ignored.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Dim wc_coluna As String
        Dim wn_contador, wn_total As Integer
        Dim wr_linha As DataRow

        wn_total = 0

        '''/// atualizo o total para mostrar na tela
        wr_linha = GridView1.GetDataRow(e.RowHandle)
        If wr_linha Is Nothing Then
            Exit Sub
        End If
        wn_total = 0
        For wn_contador = 0 To ds.Tables("grade_loja_cor").Columns.Count - 1
            With ds.Tables("grade_loja_cor").Columns(wn_contador)
                wc_coluna = .ColumnName
                If Mid(wc_coluna, 1, 5) = "CQTDE" Then
                    If Not IsDBNull(wr_linha.Item(ds.Tables("grade_loja_cor").Columns(wn_contador).ColumnName)) Then
                        wn_total += wr_linha.Item(ds.Tables("grade_loja_cor").Columns(wn_contador).ColumnName)
                    End If
                End If
            End With
        Next

        ' Writing to the DataRow updates TOTAL without passing through the grid editor, and TOTAL
        ' itself is not editable.
        wr_linha("TOTAL") = wn_total
        wr_linha = Nothing
    End Sub

    ''' <summary>
    ''' Reloads only the sales columns for the period in dtInicio and dtFinal. It asks the server
    ''' for venda_item quantities summed by size, store, model color and product, for this model,
    ''' with sale dates inclusive at both ends. The result's codigo is the size code, which matches
    ''' the VENDA column suffix.
    ''' </summary>
    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        ''/// segurando a data, simula como se tivesse chamado o grid no modo antigo

        Dim wd_data_inicio, wd_data_fim As Date

        wd_data_inicio = dtInicio.DateTime
        wd_data_fim = dtFinal.DateTime

        Dim wtabelas, wcampos, wjoin, wwhere, worder, wgroup As DataTable
        wtabelas = New DataTable("tabelas")
        wcampos = New DataTable("campos")
        wjoin = New DataTable("join")
        wwhere = New DataTable("where")
        worder = New DataTable("order")
        wgroup = New DataTable("group")

        tabelas_SELECT_criar(wtabelas, wcampos, wjoin, wwhere, worder, wgroup)

        tabelas_SELECT_inserirtabela(wtabelas, "venda_item", "venda_item", 0)
        tabelas_SELECT_inserircampos(wcampos, "venda_item", "sum(venda_item.qtde) as qtde")
        tabelas_SELECT_inserircampos(wcampos, "venda_item", "tamanho.codigo")
        tabelas_SELECT_inserircampos(wcampos, "venda_item", "cod_loja")
        tabelas_SELECT_inserircampos(wcampos, "venda_item", "cod_modelocor")
        tabelas_SELECT_inserircampos(wcampos, "venda_item", "produto.codigo as cod_produto")

        tabelas_SELECT_inserirjoin(wjoin, "venda_item", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        tabelas_SELECT_inserirjoin(wjoin, "venda_item", "inner join produto on venda_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(wjoin, "venda_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(wjoin, "venda_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")

        tabelas_SELECT_inserirwhere(wwhere, "venda_item", "modelo_cor.cod_modelo", "Int", VariaveisPublicas.stModelo.cod_modelo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(wwhere, "venda_item", "venda_cabec.dtvenda", "Date", 0, wd_data_inicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(wwhere, "venda_item", "venda_cabec.dtvenda", "Date", 0, wd_data_fim, "", 0, False, "<=")

        tabelas_SELECT_inserirgroup(wgroup, "venda_item", "tamanho.codigo")
        tabelas_SELECT_inserirgroup(wgroup, "venda_item", "cod_loja")
        tabelas_SELECT_inserirgroup(wgroup, "venda_item", "cod_modelocor")
        tabelas_SELECT_inserirgroup(wgroup, "venda_item", "produto.codigo")

        Dim wr_retorno As New DataTable


        Try

            exibir_aguardando()

            ' Uses the same local or SOAP branch as criar_estoque, with a different argument
            ' passed to criar_obj_web.
            If wc_tipoacesso = "D" Then
                wr_retorno = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, wtabelas, wcampos, wwhere, wjoin, worder, wgroup)
            Else
                Dim wk_wsretaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wk_wsretaguarda = criar_obj_web(5)
                wr_retorno = wk_wsretaguarda.select_tabelas_padrao_unica(wn_wregcliente, wtabelas, wcampos, wwhere, wjoin, worder, wgroup)
            End If

            ' An empty result stops the method before the clearing below, so the earlier sales
            ' figures stay on screen.
            If tb_Vazia(wr_retorno) Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ''/// apagando todos os campos de venda
            Dim wn_contador, wn_contador2 As Integer

            ' All sales cells are blanked first, so a store and size with no sales in the new
            ' period shows empty instead of the previous number.
            For wn_contador = 0 To ds.Tables("grade_loja_cor").Rows.Count - 1
                For wn_contador2 = 0 To ds.Tables("grade_loja_cor").Columns.Count - 1
                    If Mid(ds.Tables("grade_loja_cor").Columns(wn_contador2).ColumnName, 1, 5) = "VENDA" Then
                        ds.Tables("grade_loja_cor").Rows(wn_contador).Item(ds.Tables("grade_loja_cor").Columns(wn_contador2).ColumnName) = DBNull.Value
                    End If
                Next
            Next

            ''/// copiar para o grid
            For wn_contador = 0 To ds.Tables("grade_loja_cor").Rows.Count - 1
                With ds.Tables("grade_loja_cor").Rows(wn_contador)
                    For wn_contador2 = 0 To wr_retorno.Rows.Count - 1
                        With wr_retorno.Rows(wn_contador2)
                            If .Item("cod_loja") = ds.Tables("grade_loja_cor").Rows(wn_contador)("codigo") And .Item("cod_modelocor") = ds.Tables("grade_loja_cor").Rows(wn_contador)("cod_modelocor") Then
                                ' The result row's codigo selects which VENDA column receives its
                                ' qtde.
                                ds.Tables("grade_loja_cor").Rows(wn_contador).Item("VENDA" & .Item("codigo")) = .Item("qtde")
                            End If
                        End With
                    Next
                End With
            Next

            ' The table was changed directly, so the view is refreshed to show the new sales
            ' figures.
            GridView1.RefreshData()


            fechar_aguardando()

            Exit Sub


        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Exit Sub
        End Try
    End Sub


End Class
