''' <summary>
''' Builds a grid of stock per colour, store and size for the model in stModelo, and lets the user
''' plan stock transfers between stores from it. criar_estoque fetches a DataSet from one of two web
''' services, chosen by wc_tipoacesso. It fills grade_loja_cor with one row per colour and store,
''' and adds per-size stock, in-route and pending columns plus unbound totals to GridView1. Dragging
''' between rows, double-clicking a stock cell and grouping a colour into one store write into the
''' shared stTransferenciaAuto structure, then either open another form or send a table of moves to
''' the server. After a save only the pending columns are refreshed in place, while an undo asks the
''' server to revert, removes the generated columns and summaries, and rebuilds the whole grid; a
''' second grid shows model turnover for a date range.
''' </summary>
Public Class frmTransferenciaEstoque
    ''' <summary>
    ''' Replaced wholesale by each criar_estoque call with the server's DataSet; handlers reach the
    ''' grid data through ds.Tables("grade_loja_cor"), whose row indices are the ones
    ''' GridView1.GetDataSourceRowIndex returns.
    ''' </summary>
    Public ds As DataSet = New DataSet

    ''' <summary>
    ''' Drag state: MouseDown records the pressed column, row and colour in the _down fields, and
    ''' MouseUp records the released ones in the _up fields and then compares the two sets.
    ''' </summary>
    Public wc_coluna_down, wc_coluna_up, wc_cor_down, wc_cor_up As String
    ''' <summary>
    ''' wn_qtdorigem and wn_qtddestino are reset on each MouseUp; the row move and group handlers
    ''' also reuse wn_qtdorigem as scratch.
    ''' </summary>
    Public wn_linha_down, wn_linha_up, wn_qtdorigem, wn_qtddestino As Integer
    Public wc_lojaorigem, wc_lojadestino As String
    ''' <summary>
    ''' True from a press on a data row until the next MouseUp; the mouse handlers use it to keep
    ''' the hand cursor during a drag.
    ''' </summary>
    Dim wl_trocamouse As Boolean
    ''' <summary>
    ''' Group row handle saved before an undo, so the rebuilt grid reopens the same group.
    ''' </summary>
    Dim wn_linhafoco As Integer

    ''' <summary>
    ''' Steps run in this order: layouts, labels, grid build, alert colouring (which needs the
    ''' alerta column criar_estoque fills), colour list (which reads the finished grid table), then
    ''' the turnover date range.
    ''' </summary>
    Private Sub frmTransferenciaEstoque_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        wl_trocamouse = False

        'Carregar layout grid
        carregar_layout_grid(GridView1, Me.Name)
        ' The second grid's layout key is the form name plus "_giro"; the save and delete handlers
        ' use the same two keys.
        carregar_layout_grid(GridView2, Me.Name + "_giro")

        ' Model and brand descriptions come from stModelo, and the print title reuses both labels.
        LabelControl1.Text = stModelo.descr_modelo
        LabelControl2.Text = stModelo.descr_marca

        'montar cores x tamanhos x lojas
        exibir_aguardando()
        ' On failure the form is disposed at once, since there is no grid table to work with.
        If criar_estoque(True, 0) = False Then
            Me.Dispose()
            fechar_aguardando()
        Else
            ' A zero AlertaTransferenciaDias in the first parameters row turns the alert colouring
            ' off and hides the legend frame.
            If ds.Tables("parametros").Rows(0)("AlertaTransferenciaDias") <> 0 Then
                criar_alertas_movimento()
            Else
                fraLegendas.Visible = False
            End If

            ' criar_estoque(True, ...) expands every group, so collapsing right afterwards leaves
            ' the form opening with all groups closed.
            GridView1.CollapseAllGroups()

            'Cores disponíveis
            cores_disponiveis()

            fechar_aguardando()
        End If

        ' The turnover date range starts from values kept in stTransferenciaAuto.
        dtInicio.DateTime = VariaveisPublicas.stTransferenciaAuto.dtgiro1
        dtFinal.DateTime = VariaveisPublicas.stTransferenciaAuto.dtgiro2

        NavBarControl2.OptionsNavPane.NavPaneState = DevExpress.XtraNavBar.NavPaneState.Collapsed

    End Sub

    ''' <summary>
    ''' Writes an alert code into each grid row that has a movement alert for its store and colour.
    ''' When the server sent no alert rows, it hides the legend and returns False.
    ''' </summary>
    Function criar_alertas_movimento() As Boolean

        If ds.Tables("alerta_movimento").Rows.Count = 0 Then
            fraLegendas.Visible = False
            Return False
        Else
            fraLegendas.Visible = True
        End If

        Dim i As Integer
        ' Row index i is passed along so pintar_alerta writes straight into the same
        ' grade_loja_cor row.
        For i = 0 To ds.Tables("grade_loja_cor").Rows.Count - 1
            With ds.Tables("grade_loja_cor").Rows(i)
                pintar_alerta(.Item("codigo"), .Item("cod_modelocor"), i)
            End With
        Next

        Return True

    End Function

    ''' <summary>
    ''' Scans alerta_movimento for the first row matching the store and colour, and copies its
    ''' cod_tipo into the grid row's alerta column when it is 4, 5 or 6. Only that first match
    ''' counts: a match of type 7 or any other type stops the search and leaves alerta at the 0 set
    ''' when the row was built. The return value is always True.
    ''' </summary>
    Function pintar_alerta(ByVal wn_codloja As Integer, ByVal wn_codmodecor As Integer, ByVal wn_linhapintar As Integer) As Boolean
        Dim i As Integer

        For i = 0 To ds.Tables("alerta_movimento").Rows.Count - 1
            With ds.Tables("alerta_movimento").Rows(i)
                If .Item("cod_loja") = wn_codloja And .Item("cod_modelocor") = wn_codmodecor Then

                    Select Case .Item("cod_tipo")
                        Case 4
                            'COMPRA
                            ds.Tables("grade_loja_cor").Rows(wn_linhapintar)("alerta") = 4
                        Case 5
                            'TRANSFERENCIA
                            ds.Tables("grade_loja_cor").Rows(wn_linhapintar)("alerta") = 5
                        Case 6
                            'NF ENTRADA BONIFICAÇÃO
                            ds.Tables("grade_loja_cor").Rows(wn_linhapintar)("alerta") = 6
                        Case 7
                            'NF ENTRADA AVARIA
                        Case Else

                    End Select

                    Exit For
                End If
            End With
        Next

        Return True
    End Function

    ''' <summary>
    ''' Rebuilds everything from the server: fetches the DataSet, creates the colour-by-store rows,
    ''' and adds three data columns and one unbound total per size. It then fills stock, in-route
    ''' and pending quantities, replaces nulls with 0 and binds the grid. wl_expandir True expands
    ''' all groups; otherwise only the group handle in wn_focusedrow is expanded. Any exception is
    ''' shown and returns False. Callers that run it again must first remove the generated columns
    ''' and summaries, as the undo handler does.
    ''' </summary>
    Function criar_estoque(ByVal wl_expandir As Boolean, ByVal wn_focusedrow As Integer) As Boolean
        Dim Column As DevExpress.XtraGrid.Columns.GridColumn
        Dim wn_configcoleuma As Integer = -1

        Dim Viewc As DevExpress.XtraGrid.Views.Base.ColumnView = GridControl1.MainView
        Dim wc_expressao, wc_expressao2 As String
        wc_expressao = ""
        wc_expressao2 = ""
        Dim wn_cor As Integer = 1

        Try

            'Consultar servidor
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                ' Access type "D" uses WebServiceLocal; any other value builds the retaguarda SOAP
                ' client through criar_obj_web(0). Both return the whole DataSet that replaces ds.
                ds = WebServiceLocal.consultar_estoque_transferencias(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stModelo.cod_modelo)
            Else
                Dim wsRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsRetaguarda = criar_obj_web(0)
                ds = wsRetaguarda.consultar_estoque_transferencias(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stModelo.cod_modelo)
            End If

            ' A DataSet with no tables is treated as a failed load. Otherwise grade_loja_cor
            ' arrives with its schema from the server, and only its rows are cleared below before
            ' the rebuild.
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            'Criar cor/loja
            ds.Tables("grade_loja_cor").Rows.Clear()
            Dim wn_1, wn_2, wn_3 As Integer

            ' Colour is the outer loop and store the inner one, so rows come out colour by colour:
            ' with 2 colours and 3 stores, rows 0-2 are colour 1 and rows 3-5 are colour 2.
            ' retorna_grupo_atual relies on this order to turn a row index into a colour index.
            For wn_1 = 0 To ds.Tables("modelo_cor").Rows.Count - 1
                For wn_2 = 0 To ds.Tables("loja").Rows.Count - 1
                    'criar linha sem tamanhos
                    ds.Tables("grade_loja_cor").Rows.Add()

                    With ds.Tables("grade_loja_cor").Rows(ds.Tables("grade_loja_cor").Rows.Count - 1)
                        .Item("cor_aux") = ds.Tables("modelo_cor").Rows(wn_1).Item("cor_aux")
                        .Item("fantasia") = ds.Tables("loja").Rows(wn_2).Item("fantasia")
                        .Item("cod_modelocor") = ds.Tables("modelo_cor").Rows(wn_1).Item("cod_modelocor")
                        .Item("codigo") = ds.Tables("loja").Rows(wn_2).Item("codigo")
                        ' Every row starts with no alert; pintar_alerta may overwrite it.
                        .Item("alerta") = 0
                    End With
                Next
            Next

            ' Set to 2 so that the first flip in the size loop gives 1; size columns then
            ' alternate AliceBlue, Ivory, AliceBlue and so on across the grid.
            wn_cor = 2

            'Criar tamanhos
            For wn_1 = 0 To ds.Tables("tamanhos_disponiveis").Rows.Count - 1

                'alterar cor das colunas
                If wn_cor = 2 Then
                    wn_cor = 1
                Else
                    wn_cor = 2
                End If

                ' Each size row produces field names from its codigo: code 12 gives XWXZ12 for
                ' stock, COLT12 and COLP12 for the other two quantities, and TT12 for the unbound
                ' sum of the three.
                With ds.Tables("tamanhos_disponiveis").Rows(wn_1)
                    'Coluna estoque 
                    ds.Tables("grade_loja_cor").Columns.Add("XWXZ" & .Item("codigo"), System.Type.GetType("System.Int32"))
                    ' The table column and the grid column share one name, so the grid binds the
                    ' data to it. Column is passed ByVal, so this call never assigns the local
                    ' Column; the new grid column is reached below as the last entry of
                    ' Viewc.Columns.
                    configura_coluna_grid(Column, "E" & .Item("descricao"), .Item("codigo"), wn_cor, "XWXZ")

                    'Total do grupo por tamanho
                    Dim newColumn As DevExpress.XtraGrid.GridGroupSummaryItem = New DevExpress.XtraGrid.GridGroupSummaryItem()
                    ' AddField appended the stock column last, so this group summary sums that
                    ' column and shows in its group footer.
                    newColumn.FieldName = Viewc.Columns(Viewc.Columns.Count - 1).FieldName
                    newColumn.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    newColumn.DisplayFormat = "{0:n0}"
                    newColumn.ShowInGroupColumnFooter = Viewc.Columns(Viewc.Columns.Count - 1)
                    GridView1.GroupSummary.Add(newColumn)

                    'Coluna total por tamanho
                    ds.Tables("grade_loja_cor").Columns.Add("COLT" & .Item("codigo"), System.Type.GetType("System.Int32"))
                    configura_coluna_grid(Column, "T" & .Item("descricao"), .Item("codigo"), wn_cor, "COLT")

                    'Coluna transferência pendente
                    ds.Tables("grade_loja_cor").Columns.Add("COLP" & .Item("codigo"), System.Type.GetType("System.Int32"))
                    configura_coluna_grid(Column, "P" & .Item("descricao"), .Item("codigo"), wn_cor, "COLP")

                    'Expressão da coluna total
                    If wc_expressao = "" Then
                        ' Accumulates the TOTAL expression over stock columns only: sizes 10 and
                        ' 11 give "XWXZ10 + XWXZ11".
                        wc_expressao = "XWXZ" & .Item("codigo")
                    Else
                        wc_expressao = wc_expressao + " + XWXZ" & .Item("codigo")
                    End If

                    'Expressão para a coluna total para gerar total dos tamanhos
                    wc_expressao2 = "XWXZ" & .Item("codigo") & " + " & "COLT" & .Item("codigo") & " + " & "COLP" & .Item("codigo")
                    ' The per-size total expression is rebuilt for each size, e.g. "XWXZ10 +
                    ' COLT10 + COLP10".
                    coluna_total_tamanho(wc_expressao2, .Item("descricao"), .Item("codigo"), wn_cor)

                End With
            Next

            'Carregar dados das estoques
            For wn_1 = 0 To ds.Tables("grade_loja_cor").Rows.Count - 1
                ' Copies each stock row's qtde into the grid row with the same store and colour;
                ' the stock row's own codigo picks the XWXZ column. A second matching stock row
                ' for the same size overwrites the first rather than adding to it.
                With ds.Tables("grade_loja_cor").Rows(wn_1)
                    For wn_2 = 0 To ds.Tables("estoque_por_modelocor_loja").Rows.Count - 1
                        With ds.Tables("estoque_por_modelocor_loja").Rows(wn_2)
                            If .Item("cod_loja") = ds.Tables("grade_loja_cor").Rows(wn_1).Item("codigo") And .Item("cod_modelocor") = ds.Tables("grade_loja_cor").Rows(wn_1).Item("cod_modelocor") Then
                                ds.Tables("grade_loja_cor").Rows(wn_1).Item("XWXZ" & .Item("codigo")) = .Item("qtde")
                            End If
                        End With
                    Next
                End With
            Next

            'Carregar transferências em rota
            For wn_1 = 0 To ds.Tables("grade_loja_cor").Rows.Count - 1
                ' Nets the rows of "transferencias" into COLT: quantities entering the row's store
                ' add, and leaving ones subtract. A store with 3 units arriving and 2 leaving in
                ' one size ends at 1.
                With ds.Tables("grade_loja_cor").Rows(wn_1)
                    For wn_2 = 0 To ds.Tables("transferencias").Rows.Count - 1
                        With ds.Tables("transferencias").Rows(wn_2)

                            If .Item("cod_lojaentrada") = ds.Tables("grade_loja_cor").Rows(wn_1).Item("codigo") And .Item("cod_modelocor") = ds.Tables("grade_loja_cor").Rows(wn_1).Item("cod_modelocor") Then
                                'Entrada
                                ds.Tables("grade_loja_cor").Rows(wn_1).Item("COLT" & .Item("cod_tamanho")) = operacao_valores_com_nulo(ds.Tables("grade_loja_cor").Rows(wn_1).Item("COLT" & .Item("cod_tamanho")), .Item("qtde_original"), "+")
                            End If

                            If .Item("cod_lojasaida") = ds.Tables("grade_loja_cor").Rows(wn_1).Item("codigo") And .Item("cod_modelocor") = ds.Tables("grade_loja_cor").Rows(wn_1).Item("cod_modelocor") Then
                                'Saída
                                ds.Tables("grade_loja_cor").Rows(wn_1).Item("COLT" & .Item("cod_tamanho")) = operacao_valores_com_nulo(ds.Tables("grade_loja_cor").Rows(wn_1).Item("COLT" & .Item("cod_tamanho")), .Item("qtde_original"), "-")
                            End If

                        End With
                    Next
                End With
            Next

            'Carregar transferências pendentes de confirmação
            For wn_1 = 0 To ds.Tables("grade_loja_cor").Rows.Count - 1

                ' Same netting over transferencia_auto into COLP, so a store sending units shows a
                ' negative pending value. The drag and group handlers add this value to stock to
                ' get the quantity still free to move.
                With ds.Tables("grade_loja_cor").Rows(wn_1)
                    'Carregar saida de transferencia loja selecionada
                    'Carregar total de saidas agrupadas por tamanho

                    For wn_2 = 0 To ds.Tables("transferencia_auto").Rows.Count - 1
                        With ds.Tables("transferencia_auto").Rows(wn_2)

                            If .Item("cod_lojaentrada") = ds.Tables("grade_loja_cor").Rows(wn_1).Item("codigo") And .Item("cod_modelocor") = ds.Tables("grade_loja_cor").Rows(wn_1).Item("cod_modelocor") Then
                                'Entrada
                                ds.Tables("grade_loja_cor").Rows(wn_1).Item("COLP" & .Item("cod_tamanho")) = operacao_valores_com_nulo(ds.Tables("grade_loja_cor").Rows(wn_1).Item("COLP" & .Item("cod_tamanho")), .Item("qtde_original"), "+")
                            End If

                            If .Item("cod_lojasaida") = ds.Tables("grade_loja_cor").Rows(wn_1).Item("codigo") And .Item("cod_modelocor") = ds.Tables("grade_loja_cor").Rows(wn_1).Item("cod_modelocor") Then
                                'Saída
                                ds.Tables("grade_loja_cor").Rows(wn_1).Item("COLP" & .Item("cod_tamanho")) = operacao_valores_com_nulo(ds.Tables("grade_loja_cor").Rows(wn_1).Item("COLP" & .Item("cod_tamanho")), .Item("qtde_original"), "-")
                            End If

                        End With
                    Next
                End With

            Next


            'Atribuir 0 para null
            For wn_1 = 0 To ds.Tables("grade_loja_cor").Rows.Count - 1
                ' Every null cell becomes 0, including sizes with no stock or transfers, so the
                ' unbound expressions, the > 0 test on double-click and the free-quantity sums all
                ' see numbers.
                For wn_2 = 0 To ds.Tables("grade_loja_cor").Columns.Count - 1
                    If IsDBNull(ds.Tables("grade_loja_cor").Rows(wn_1).Item(wn_2)) = True Then
                        ds.Tables("grade_loja_cor").Rows(wn_1).Item(wn_2) = 0
                    End If
                Next
            Next


            ' Unbound TOTAL column summing the stock columns of all sizes for the row; it is added
            ' after every size column.
            Column = Viewc.Columns.AddField("TOTAL")
            Column.Caption = "Total"
            Column.UnboundType = DevExpress.Data.UnboundColumnType.Integer
            Column.DisplayFormat.FormatString = "#"
            Column.UnboundExpression = wc_expressao
            Column.OptionsColumn.AllowEdit = False
            Column.OptionsColumn.AllowFocus = False
            Column.OptionsFilter.AllowAutoFilter = False
            Column.OptionsFilter.AllowFilter = False
            Column.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Column.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center

            Column.VisibleIndex = Viewc.Columns.Count - 1
            GridView1.Columns.Add(Column)

            'Coluna total
            Dim totalGeral As DevExpress.XtraGrid.GridGroupSummaryItem = New DevExpress.XtraGrid.GridGroupSummaryItem()
            ' Group footer total of TOTAL, shown under the TOTAL column, which is again the last
            ' entry in Viewc.Columns.
            totalGeral.FieldName = "TOTAL"
            totalGeral.SummaryType = DevExpress.Data.SummaryItemType.Sum
            totalGeral.DisplayFormat = "{0:n0}"
            totalGeral.ShowInGroupColumnFooter = Viewc.Columns(Viewc.Columns.Count - 1)
            GridView1.GroupSummary.Add(totalGeral)


            'add data sources to the grids
            GridControl1.DataSource = ds.Tables("grade_loja_cor")
            ' Binding happens only after all columns exist and all values are filled.
            GridView1.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways


            If wl_expandir Then
                GridView1.ExpandAllGroups()
            Else

                ' Here wn_focusedrow is a group row handle; retorna_grupo_atual produces it as a
                ' negative number.
                GridView1.ExpandGroupRow(wn_focusedrow)

            End If


        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

        Return True
    End Function


    ''' <summary>
    ''' Fills DsEstoque.cores_disponiveis with each distinct cod_modelocor of the grid in first-seen
    ''' order, using a linear search per grid row, then sets up the colour filter for the turnover
    ''' query. Selecting Rows(0) needs at least one colour in the grid table. The filter starts on
    ''' option 2 with the colour combo disabled, and the option itself is locked when only one
    ''' colour exists.
    ''' </summary>
    Public Function cores_disponiveis() As Boolean
        Dim wn_1, wn_2 As Integer

        DsEstoque.cores_disponiveis.Rows.Clear()

        For wn_1 = 0 To ds.Tables("grade_loja_cor").Rows.Count - 1

            Dim wl_jaexiste As Boolean = False
            For wn_2 = 0 To DsEstoque.cores_disponiveis.Rows.Count - 1
                With DsEstoque.cores_disponiveis.Rows(wn_2)
                    If ds.Tables("grade_loja_cor").Rows(wn_1).Item("cod_modelocor") = .Item("cod_modelocor") Then
                        wl_jaexiste = True
                        Exit For
                    End If
                End With
            Next

            If wl_jaexiste = False Then
                'codigo cor deno
                DsEstoque.cores_disponiveis.Rows.Add()
                With DsEstoque.cores_disponiveis.Rows(DsEstoque.cores_disponiveis.Rows.Count - 1)
                    .Item("cod_modelocor") = ds.Tables("grade_loja_cor").Rows(wn_1).Item("cod_modelocor")
                    .Item("cor_aux") = ds.Tables("grade_loja_cor").Rows(wn_1).Item("cor_aux")
                End With
            End If
        Next

        DsEstoque.cores_disponiveis.AcceptChanges()

        cmbCor.EditValue = DsEstoque.cores_disponiveis.Rows(0)("cod_modelocor")
        optCor.EditValue = 2
        cmbCor.Enabled = False

        If DsEstoque.cores_disponiveis.Rows.Count = 1 Then
            optCor.Enabled = False
        Else
            optCor.Enabled = True
        End If

        Return True
    End Function


    ''' <summary>
    ''' Adds or subtracts two database values, treating DBNull as 0; any sign other than "+"
    ''' subtracts. For example, DBNull, 4 and "-" return -4. The Object operands are combined with
    ''' late binding and the result is converted to Integer.
    ''' </summary>
    Public Function operacao_valores_com_nulo(ByVal wn_val1 As Object, ByVal wn_val2 As Object, ByVal wc_sinal As String) As Integer

        If IsDBNull(wn_val1) = True Then wn_val1 = 0
        If IsDBNull(wn_val2) = True Then wn_val2 = 0

        If wc_sinal = "+" Then
            Return wn_val1 + wn_val2
        Else
            Return wn_val1 - wn_val2
        End If

    End Function

    ''' <summary>
    ''' Adds one bound, read-only, unfilterable grid column named prefix plus size code, captioned
    ''' wc_descricao. Its background is AliceBlue for 1 or Ivory for 2, and any other wn_cor keeps
    ''' the default. The "#" format shows nothing for 0. VisibleIndex is set to the last position so
    ''' columns appear in creation order.
    ''' </summary>
    Function configura_coluna_grid(ByVal Column As DevExpress.XtraGrid.Columns.GridColumn, ByVal wc_descricao As String, ByVal wc_codigo As String, ByVal wn_cor As Integer, ByVal wc_4letras As String) As Boolean
        Dim Viewc As DevExpress.XtraGrid.Views.Base.ColumnView = GridControl1.MainView

        Column = Viewc.Columns.AddField(wc_4letras + wc_codigo)
        Column.Caption = wc_descricao

        Select Case wn_cor
            Case 1
                Column.AppearanceCell.BackColor = Color.AliceBlue
            Case 2
                Column.AppearanceCell.BackColor = Color.Ivory
        End Select

        Column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Column.DisplayFormat.FormatString = "#"
        Column.OptionsColumn.AllowEdit = False
        Column.OptionsColumn.AllowFocus = False
        Column.OptionsFilter.AllowAutoFilter = False
        Column.OptionsFilter.AllowFilter = False
        Column.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Column.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center

        Column.VisibleIndex = Viewc.Columns.Count - 1

        Return True
    End Function

    ''' <summary>
    ''' Adds the unbound per-size total TT plus code, captioned TOT plus the size description and
    ''' shown in bold, which computes wc_expressao for each row. Zero values are blanked by the
    ''' CustomColumnDisplayText handler.
    ''' </summary>
    Function coluna_total_tamanho(ByVal wc_expressao As String, ByVal wc_descricao As String, ByVal wc_codigo As String, ByVal wn_cor As Integer) As Boolean

        Dim Viewc As DevExpress.XtraGrid.Views.Base.ColumnView = GridControl1.MainView

        Dim Column As DevExpress.XtraGrid.Columns.GridColumn

        Column = Viewc.Columns.AddField("TT" + wc_codigo)
        Column.Caption = "TOT" + wc_descricao


        Select Case wn_cor
            Case 1
                Column.AppearanceCell.BackColor = Color.AliceBlue
            Case 2
                Column.AppearanceCell.BackColor = Color.Ivory
        End Select


        Column.UnboundType = DevExpress.Data.UnboundColumnType.Integer
        Column.AppearanceCell.Font = New Font("Tahoma", 11, FontStyle.Bold)
        Column.DisplayFormat.FormatString = "{0:#}"
        Column.UnboundExpression = wc_expressao
        Column.OptionsColumn.AllowEdit = False
        Column.OptionsColumn.AllowFocus = False
        Column.OptionsFilter.AllowAutoFilter = False
        Column.OptionsFilter.AllowFilter = False
        Column.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Column.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center

        Column.VisibleIndex = Viewc.Columns.Count - 1

        GridView1.Columns.Add(Column)

        Return True
    End Function

    ''' <summary>
    ''' Only columns whose field name starts with TT are touched: their zero totals display as empty
    ''' text, and all other columns keep their own format.
    ''' </summary>
    Private Sub GridView1_CustomColumnDisplayText1(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles GridView1.CustomColumnDisplayText
        Dim s As DevExpress.XtraGrid.Views.Grid.GridView = sender
        If Mid(e.Column.FieldName, 1, 2) = "TT" Then

            If Convert.ToInt32(e.Value) = 0 Then
                e.DisplayText = ""
            End If
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' The report title joins the brand and model labels filled at load.
    ''' </summary>
    Private Sub navImprimirA4_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirA4.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Estoque do modelo: " + Trim(LabelControl2.Text) + " " + Trim(LabelControl1.Text), True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Saves both grids under the keys that Load reads them from; the two calls differ only in the
    ''' Boolean argument.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click

        salvar_layout_grid(GridView1, Me.Name, True)
        salvar_layout_grid(GridView2, Me.Name + "_giro", False)

    End Sub

    ''' <summary>
    ''' Deletes both saved layouts, using the same two keys.
    ''' </summary>
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click

        excluir_layout_grid(Me.Name, True)
        excluir_layout_grid(Me.Name + "_giro", False)

    End Sub

    ''' <summary>
    ''' Opens the per-size transfer form for a double-clicked stock cell holding more than 0 units.
    ''' The size code comes from the field name: XWXZ12 has length 6, and Mid from position 5 takes
    ''' 2 characters, giving 12. The caption "E38" loses its first letter, the E added by
    ''' criar_estoque, leaving 38. Any exception, such as a click with no column under it, is
    ''' swallowed and leaves wn_codtamanho at 0, so no form opens.
    ''' </summary>
    Private Sub GridControl1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles GridControl1.MouseDoubleClick
        Dim wc_coluna As String
        wc_coluna = ""
        Dim wn_tamanho As Integer
        Dim wn_codtamanho As Integer = 0
        Dim wc_numerotamanho As String
        Dim wc_colunadescricao As String = ""
        Try
            Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = GridView1.CalcHitInfo(New Point(e.X, e.Y))
            wc_coluna = info.Column.FieldName
            wc_colunadescricao = info.Column.Caption
            If ds.Tables("grade_loja_cor").Rows(wn_linhadev(GridView1))(wc_coluna) > 0 Then

                '1. Verificar se é tamanho
                '2. Verificar se tem estoque
                '3. Exibir botão de transferência

                If Mid(wc_coluna, 1, 4) = "XWXZ" Then
                    wn_tamanho = Len(wc_coluna)

                    If wn_tamanho > 4 Then
                        wc_numerotamanho = Mid(wc_coluna, 5, wn_tamanho - 4)
                        If IsNumeric(wc_numerotamanho) = True Then
                            wn_codtamanho = wc_numerotamanho
                        End If

                    End If

                    wn_tamanho = Len(wc_colunadescricao)
                    wc_colunadescricao = Mid(wc_colunadescricao, 2, wn_tamanho - 1)

                End If

            End If
        Catch ex As Exception

        End Try


        ' All fields are written into stTransferenciaAuto before ShowDialog, so they are in place
        ' when the dialog opens; qtdestoque is the clicked cell's stock.
        If wn_codtamanho <> 0 Then
            stTransferenciaAuto.cod_modelo = VariaveisPublicas.stModelo.cod_modelo
            stTransferenciaAuto.cod_modelocor = ds.Tables("grade_loja_cor").Rows(wn_linhadev(GridView1)).Item("cod_modelocor")
            stTransferenciaAuto.cod_tamanho = wn_codtamanho
            stTransferenciaAuto.descricao_modelo = LabelControl1.Text
            stTransferenciaAuto.descricao_modelocor = ds.Tables("grade_loja_cor").Rows(wn_linhadev(GridView1)).Item("cor_aux")
            stTransferenciaAuto.descricao_tamanho = wc_colunadescricao
            stTransferenciaAuto.cod_lojasaida = ds.Tables("grade_loja_cor").Rows(wn_linhadev(GridView1)).Item("codigo")
            stTransferenciaAuto.descricao_loja = ds.Tables("grade_loja_cor").Rows(wn_linhadev(GridView1)).Item("fantasia")
            stTransferenciaAuto.qtdestoque = ds.Tables("grade_loja_cor").Rows(wn_linhadev(GridView1)).Item(wc_coluna)

            frmTransfereciaEstoqueLojas.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Starts a drag when the press lands on a data row rather than a group row. It records the
    ''' column and the data-source row index, which indexes grade_loja_cor directly, along with the
    ''' source store name and colour. It also sets cod_lojasaida in stTransferenciaAuto for the
    ''' release handler.
    ''' </summary>
    Private Sub GridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles GridView1.MouseDown

        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = GridView1.CalcHitInfo(New Point(e.X, e.Y))

        If ((e.Button & Windows.Forms.MouseButtons.Right) = 0) = False And info.InRow = True And GridView1.IsGroupRow(info.RowHandle) = False Then

            wc_coluna_down = info.Column.FieldName
            wn_linha_down = GridView1.GetDataSourceRowIndex(info.RowHandle)

            ' The store name is kept for the confirmation text of a whole-row move.
            wc_lojaorigem = ds.Tables("grade_loja_cor").Rows(wn_linha_down).Item("fantasia")
            stTransferenciaAuto.cod_lojasaida = ds.Tables("grade_loja_cor").Rows(wn_linha_down).Item("codigo")

            wc_cor_down = ds.Tables("grade_loja_cor").Rows(wn_linha_down).Item("cor_aux")

            ' The flag keeps the hand cursor through the move, wheel, enter and leave handlers
            ' until MouseUp clears it.
            Me.Cursor = Cursors.Hand

            wl_trocamouse = True

        End If

    End Sub

    ''' <summary>
    ''' Re-applies the cursor that matches the drag flag; the wheel, leave and enter handlers below
    ''' do the same.
    ''' </summary>
    Private Sub GridView1_MouseMove(sender As Object, e As MouseEventArgs) Handles GridView1.MouseMove

        If wl_trocamouse = True Then
            Me.Cursor = Cursors.Hand
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub GridView1_MouseWheel(sender As Object, e As MouseEventArgs) Handles GridView1.MouseWheel
        If wl_trocamouse = True Then
            Me.Cursor = Cursors.Hand
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub GridView1_MouseLeave(sender As Object, e As EventArgs) Handles GridView1.MouseLeave
        If wl_trocamouse = True Then
            Me.Cursor = Cursors.Hand
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub GridView1_MouseEnter(sender As Object, e As EventArgs) Handles GridView1.MouseEnter
        If wl_trocamouse = True Then
            Me.Cursor = Cursors.Hand
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Ends a drag. The quantities and cursor flag are reset first, so they are cleared even when
    ''' the release lands outside a data row. A drag that started in a stock column is handled as a
    ''' single-size move, and one that starts and ends on the store name column is a whole-row move.
    ''' Both need different rows of the same colour; any other combination does nothing.
    ''' </summary>
    Private Sub GridView1_MouseUp(sender As Object, e As MouseEventArgs) Handles GridView1.MouseUp

        wn_qtdorigem = 0
        wn_qtddestino = 0

        Me.Cursor = Cursors.Default
        wl_trocamouse = False

        Dim wc_coluna As String
        Dim wn_len As Integer
        Dim wc_numero As String = ""
        Dim wn_codtamanho As Integer
        Dim wc_colunadescricao As String = ""

        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = GridView1.CalcHitInfo(New Point(e.X, e.Y))


        ' Same hit test as MouseDown: only a release on a data row, not a group row, is examined.
        If ((e.Button & Windows.Forms.MouseButtons.Right) = 0) = False And info.InRow = True And GridView1.IsGroupRow(info.RowHandle) = False Then

            wc_coluna_up = info.Column.FieldName
            wn_linha_up = GridView1.GetDataSourceRowIndex(info.RowHandle)

            wc_cor_up = ds.Tables("grade_loja_cor").Rows(wn_linha_up).Item("cor_aux")


            ' Drags from a stock column end here whether or not a move was made, so they never
            ' reach the store-name branch.
            If Mid(wc_coluna_down, 1, 4) = "XWXZ" Then

                If wc_coluna_down = wc_coluna_up Then
                    ' Dropping on the same row, or on a row of another colour, is ignored.
                    If wn_linha_down <> wn_linha_up And wc_cor_down = wc_cor_up Then

                        If IsDBNull(ds.Tables("grade_loja_cor").Rows(wn_linha_down)(wc_coluna_down)) = False Then
                            ' Destination stock is read into wn_qtddestino, but only the origin
                            ' quantity decides whether the move goes ahead.
                            wn_qtdorigem = ds.Tables("grade_loja_cor").Rows(wn_linha_down)(wc_coluna_down)
                        End If

                        If IsDBNull(ds.Tables("grade_loja_cor").Rows(wn_linha_up)(wc_coluna_up)) = False Then
                            wn_qtddestino = ds.Tables("grade_loja_cor").Rows(wn_linha_up)(wc_coluna_up)
                        End If

                        'coluna origem coletada para movimento

                        'Obter código do tamanho da coluna
                        wn_len = Len(wc_coluna_down)
                        ' Same parsing as the double-click: XWXZ12 gives "12" and size code 12.
                        If wn_len > 4 Then
                            wc_numero = Mid(wc_coluna_down, 5, wn_len - 4)
                            If IsNumeric(wc_numero) = True Then
                                wn_codtamanho = wc_numero
                            End If
                        End If

                        'pegar total transferência pendente
                        If wn_qtdorigem <> 0 Then
                            ' Pending is only added when stock is non-zero. With 5 in stock and -2
                            ' pending (units already promised out), the free quantity is 3. With 5
                            ' and -5 it is 0 and the drag stops; a positive pending value is added
                            ' as well.
                            If wc_numero <> "" Then
                                If IsDBNull(ds.Tables("grade_loja_cor").Rows(wn_linha_down)("COLP" + wc_numero)) = False Then
                                    If ds.Tables("grade_loja_cor").Rows(wn_linha_down)("COLP" + wc_numero) <> 0 Then
                                        wn_qtdorigem = wn_qtdorigem + ds.Tables("grade_loja_cor").Rows(wn_linha_down)("COLP" + wc_numero)
                                    End If
                                End If
                            End If
                        End If

                        ' Nothing free to move, so no dialog opens.
                        If wn_qtdorigem = 0 Then Exit Sub

                        ' The caption minus its first letter gives the size description, as in the
                        ' double-click handler.
                        wc_colunadescricao = info.Column.Caption
                        wn_len = Len(wc_colunadescricao)
                        wc_colunadescricao = Mid(wc_colunadescricao, 2, wn_len - 1)


                        ' The release coordinates are stored with the transfer data in
                        ' stTransferenciaAuto.
                        stTransferenciaAuto.x = e.X
                        stTransferenciaAuto.y = e.Y

                        ' Entry store, colour and size come from the drop row; the exit store was
                        ' set on MouseDown.
                        wc_lojadestino = ds.Tables("grade_loja_cor").Rows(wn_linha_up).Item("fantasia")

                        stTransferenciaAuto.cod_modelo = VariaveisPublicas.stModelo.cod_modelo
                        stTransferenciaAuto.cod_modelocor = ds.Tables("grade_loja_cor").Rows(wn_linha_up).Item("cod_modelocor")
                        stTransferenciaAuto.cod_tamanho = wn_codtamanho
                        stTransferenciaAuto.cod_lojaentrada = ds.Tables("grade_loja_cor").Rows(wn_linha_up).Item("codigo")
                        stTransferenciaAuto.descricao_modelo = LabelControl1.Text
                        stTransferenciaAuto.descricao_modelocor = ds.Tables("grade_loja_cor").Rows(wn_linhadev(GridView1)).Item("cor_aux")
                        stTransferenciaAuto.descricao_tamanho = wc_colunadescricao

                        frmTransferenciaDragDrop.ShowDialog()
                    End If
                End If
                Exit Sub
            End If


            ' Whole-row move: after confirmation, every size of the source row with free quantity
            ' is sent to the drop row's store in one call.
            If wc_coluna_down = "fantasia" And wc_coluna_up = "fantasia" Then
                If wn_linha_down <> wn_linha_up And wc_cor_down = wc_cor_up Then

                    wc_lojadestino = ds.Tables("grade_loja_cor").Rows(wn_linha_up).Item("fantasia")

                    If confirma("Mover", "Mover estoque da loja " + wc_lojaorigem + " para " + wc_lojadestino + " ?") = True Then

                        stTransferenciaAuto.cod_modelo = VariaveisPublicas.stModelo.cod_modelo
                        stTransferenciaAuto.cod_modelocor = ds.Tables("grade_loja_cor").Rows(wn_linha_up).Item("cod_modelocor")
                        stTransferenciaAuto.cod_lojaentrada = ds.Tables("grade_loja_cor").Rows(wn_linha_up).Item("codigo")

                        Dim wn_tamanho As Integer
                        Dim tbEnvio As DataTable

                        ' Each row of tbEnvio is one size: entry store, exit store, quantity and
                        ' size code.
                        tbEnvio = New DataTable("pendentes")
                        tbEnvio.Columns.Add("cod_lojaentrada", GetType(System.Int32))
                        tbEnvio.Columns.Add("cod_lojasaida", GetType(System.Int32))
                        tbEnvio.Columns.Add("qtd", GetType(System.Int32))
                        tbEnvio.Columns.Add("cod_tamanho", GetType(System.Int32))


                        ' Walks the table columns, not the grid columns, and takes only those
                        ' whose name starts with XWXZ.
                        For wn_tamanho = 0 To ds.Tables("grade_loja_cor").Columns.Count - 1
                            With ds.Tables("grade_loja_cor").Columns(wn_tamanho)
                                If Mid(.ColumnName, 1, 4) = "XWXZ" Then
                                    If IsDBNull(ds.Tables("grade_loja_cor").Rows(wn_linha_down)(wn_tamanho)) = False Then
                                        ' Stock of this size in the source row; the free quantity
                                        ' is then stock plus pending, as in a single-size drag.
                                        wn_qtdorigem = ds.Tables("grade_loja_cor").Rows(wn_linha_down)(wn_tamanho)

                                        'Obter código do tamanho da coluna
                                        wn_len = Len(.ColumnName)
                                        If wn_len > 4 Then
                                            wc_numero = Mid(.ColumnName, 5, wn_len - 4)
                                            If IsNumeric(wc_numero) = True Then
                                                wn_codtamanho = wc_numero
                                            End If
                                        End If

                                        ' Same available-quantity rule as a single-size drag:
                                        ' stock plus pending. Sizes that end at 0 or below are not sent.
                                        If wn_qtdorigem <> 0 Then

                                            If wc_numero <> "" Then
                                                If IsDBNull(ds.Tables("grade_loja_cor").Rows(wn_linha_down)("COLP" + wc_numero)) = False Then
                                                    If ds.Tables("grade_loja_cor").Rows(wn_linha_down)("COLP" + wc_numero) <> 0 Then
                                                        wn_qtdorigem = wn_qtdorigem + ds.Tables("grade_loja_cor").Rows(wn_linha_down)("COLP" + wc_numero)
                                                    End If
                                                End If
                                            End If

                                            ' Only a positive free quantity is sent: stock of 2
                                            ' with pending -3 gives -1, and that size is skipped.
                                            If wn_qtdorigem > 0 Then
                                                tbEnvio.Rows.Add()
                                                tbEnvio.Rows(tbEnvio.Rows.Count - 1)("cod_lojaentrada") = stTransferenciaAuto.cod_lojaentrada
                                                tbEnvio.Rows(tbEnvio.Rows.Count - 1)("cod_lojasaida") = stTransferenciaAuto.cod_lojasaida
                                                tbEnvio.Rows(tbEnvio.Rows.Count - 1)("qtd") = wn_qtdorigem
                                                tbEnvio.Rows(tbEnvio.Rows.Count - 1)("cod_tamanho") = wn_codtamanho
                                            End If
                                        End If
                                    End If
                                End If

                            End With
                        Next


                        ' No size had anything free, so nothing is sent to the server.
                        If tbEnvio.Rows.Count = 0 Then
                            Exit Sub
                        End If

                        efetua_transferencia_linha(tbEnvio)

                    End If
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Moves the free stock of the focused row's colour from every other store into the focused
    ''' row's store, after confirmation. For each other store and each XWXZ column, the free
    ''' quantity is stock plus pending, computed as in the drag handlers. Each positive result
    ''' becomes one row of tbEnvio with that store as exit, and all rows go to the server in one
    ''' efetua_transferencia_linha call.
    ''' </summary>
    Private Sub navAgrupar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAgrupar.LinkClicked

        If linha_valida(GridView1) = False Then Exit Sub

        Dim wc_coluna As String
        Dim wn_tamanho As Integer
        Dim wc_numero As String
        Dim wn_codtamanho As Integer
        Dim wc_5letras As String = ""
        Dim wn_1 As Integer
        Dim wn_2 As Integer

        Dim tbEnvio As DataTable   'tabela coleta para efetivar transferência

        tbEnvio = New DataTable("pendentes")
        tbEnvio.Columns.Add("cod_lojaentrada", GetType(System.Int32))
        tbEnvio.Columns.Add("cod_lojasaida", GetType(System.Int32))
        tbEnvio.Columns.Add("qtd", GetType(System.Int32))
        tbEnvio.Columns.Add("cod_tamanho", GetType(System.Int32))

        ' stTransferenciaAuto carries the model and colour that efetua_transferencia_linha sends;
        ' the entry store is copied into each tbEnvio row.
        stTransferenciaAuto.cod_modelo = VariaveisPublicas.stModelo.cod_modelo
        stTransferenciaAuto.cod_modelocor = ds.Tables("grade_loja_cor").Rows(wn_linhadev(GridView1)).Item("cod_modelocor")
        stTransferenciaAuto.cod_lojaentrada = ds.Tables("grade_loja_cor").Rows(wn_linhadev(GridView1)).Item("codigo")
        stTransferenciaAuto.descricao_modelocor = ds.Tables("grade_loja_cor").Rows(wn_linhadev(GridView1)).Item("cor_aux")

        If confirma("Agrupar", "Pode agrupar estoque da cor " + stTransferenciaAuto.descricao_modelocor + " na loja " & ds.Tables("grade_loja_cor").Rows(wn_linhadev(GridView1)).Item("fantasia") & " ?") = False Then Exit Sub

        For wn_1 = 0 To ds.Tables("grade_loja_cor").Rows.Count - 1

            ' Only rows of the same colour and a different store act as sources.
            If ds.Tables("grade_loja_cor").Rows(wn_1).Item("cod_modelocor") = stTransferenciaAuto.cod_modelocor Then
                If ds.Tables("grade_loja_cor").Rows(wn_1).Item("codigo") <> stTransferenciaAuto.cod_lojaentrada Then

                    For wn_2 = 0 To ds.Tables("grade_loja_cor").Columns.Count - 1
                        With ds.Tables("grade_loja_cor").Columns(wn_2)

                            If Mid(.ColumnName, 1, 4) = "XWXZ" Then
                                If IsDBNull(ds.Tables("grade_loja_cor").Rows(wn_1)(wn_2)) = False Then
                                    wn_qtdorigem = ds.Tables("grade_loja_cor").Rows(wn_1)(wn_2)
                                    ' Zero stock is skipped before pending is considered, so a
                                    ' store whose only quantity is pending sends nothing.
                                    If wn_qtdorigem <> 0 Then
                                        'Obter código do tamanho da coluna
                                        wn_tamanho = Len(.ColumnName)
                                        If wn_tamanho > 4 Then
                                            wc_numero = Mid(.ColumnName, 5, wn_tamanho - 4)
                                            If IsNumeric(wc_numero) = True Then
                                                wn_codtamanho = wc_numero
                                            End If
                                        End If

                                        If wn_qtdorigem <> 0 Then
                                            If wc_numero <> "" Then
                                                If IsDBNull(ds.Tables("grade_loja_cor").Rows(wn_1)("COLP" + wc_numero)) = False Then
                                                    If ds.Tables("grade_loja_cor").Rows(wn_1)("COLP" + wc_numero) <> 0 Then
                                                        wn_qtdorigem = wn_qtdorigem + ds.Tables("grade_loja_cor").Rows(wn_1)("COLP" + wc_numero)
                                                    End If
                                                End If
                                            End If

                                            'gerar tabela para efetivar movimento
                                            If wn_qtdorigem > 0 Then
                                                tbEnvio.Rows.Add()
                                                tbEnvio.Rows(tbEnvio.Rows.Count - 1)("cod_lojaentrada") = stTransferenciaAuto.cod_lojaentrada
                                                tbEnvio.Rows(tbEnvio.Rows.Count - 1)("cod_lojasaida") = ds.Tables("grade_loja_cor").Rows(wn_1).Item("codigo")
                                                tbEnvio.Rows(tbEnvio.Rows.Count - 1)("qtd") = wn_qtdorigem
                                                tbEnvio.Rows(tbEnvio.Rows.Count - 1)("cod_tamanho") = wn_codtamanho
                                            End If
                                        End If

                                    End If
                                End If
                            End If
                        End With
                    Next
                End If
            End If

        Next

        If tbEnvio.Rows.Count = 0 Then
            Exit Sub
        End If

        efetua_transferencia_linha(tbEnvio)

    End Sub

    ''' <summary>
    ''' Sends tbEnvio to the Salvar service with the model and colour in stTransferenciaAuto and the
    ''' user in stUsuario. It then refreshes only the pending columns from the returned table,
    ''' leaving stock and in-route values as they were. A failed call is caught and leaves tbRetorno
    ''' as the empty table created here, which then reaches the tb_Vazia check. Returns False with a
    ''' message when nothing usable came back or the refresh throws.
    ''' </summary>
    Function efetua_transferencia_linha(ByVal tbEnvio As DataTable) As Boolean


        Dim tbRetorno As DataTable = New DataTable()
        Dim wl_conec As Boolean = True
        Dim wn_1, wn_2, wn_3 As Integer

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = WebServiceLocal.frmTransfenciaEstoqueLojasMultiplo_Salvar(VariaveisPublicas.wn_wregcliente, stTransferenciaAuto.cod_modelo, stTransferenciaAuto.cod_modelocor, stUsuario.codigo, tbEnvio)
            Catch ex As Exception
                wl_conec = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsRetaguarda = criar_obj_web(0)
                tbRetorno = wsRetaguarda.frmTransfenciaEstoqueLojasMultiplo_Salvar(VariaveisPublicas.wn_wregcliente, stTransferenciaAuto.cod_modelo, stTransferenciaAuto.cod_modelocor, stUsuario.codigo, tbEnvio)
            Catch ex As Exception
                wl_conec = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If tb_Vazia(tbRetorno) Then
            erro_comum("Não foi possível efetivar a operação.")
            Return False
        End If

        'Zerar transferências pendentes
        Try
            ' The first pass zeroes, in every grid row, the COLP column of each size that appears
            ' in the returned table. The second pass nets the returned rows back in, with entries
            ' adding and exits subtracting. After both passes those pending columns hold exactly
            ' what tbRetorno lists for them, and other sizes are untouched.
            For wn_2 = 0 To ds.Tables("grade_loja_cor").Rows.Count - 1
                With ds.Tables("grade_loja_cor").Rows(wn_2)
                    For wn_3 = 0 To tbRetorno.Rows.Count - 1
                        .Item("COLP" & tbRetorno.Rows(wn_3)("cod_tamanho")) = 0
                    Next
                End With
            Next

            For wn_1 = 0 To ds.Tables("grade_loja_cor").Rows.Count - 1
                With ds.Tables("grade_loja_cor").Rows(wn_1)

                    For wn_2 = 0 To tbRetorno.Rows.Count - 1

                        'Carregar transferências pendentes
                        If tbRetorno.Rows(wn_2)("cod_lojaentrada") = .Item("codigo") And tbRetorno.Rows(wn_2)("cod_modelocor") = .Item("cod_modelocor") Then
                            'Entrada
                            .Item("COLP" & tbRetorno.Rows(wn_2)("cod_tamanho")) = operacao_valores_com_nulo(.Item("COLP" & tbRetorno.Rows(wn_2)("cod_tamanho")), tbRetorno.Rows(wn_2)("qtde_original"), "+")
                        End If

                        If tbRetorno.Rows(wn_2)("cod_lojasaida") = .Item("codigo") And tbRetorno.Rows(wn_2)("cod_modelocor") = .Item("cod_modelocor") Then
                            'Saída
                            .Item("COLP" & tbRetorno.Rows(wn_2)("cod_tamanho")) = operacao_valores_com_nulo(.Item("COLP" & tbRetorno.Rows(wn_2)("cod_tamanho")), tbRetorno.Rows(wn_2)("qtde_original"), "-")
                        End If

                    Next
                End With
            Next

            ' AcceptChanges marks the edited rows as unchanged in the DataTable.
            ds.Tables("grade_loja_cor").AcceptChanges()
            Return True
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Opens the date picker with the current range; the picker's result in stPegaData is applied
    ''' only when confirma comes back True.
    ''' </summary>
    Private Sub cmdHoje_Click(sender As Object, e As EventArgs) Handles cmdHoje.Click

        VariaveisPublicas.stPegaData.inicio = dtInicio.DateTime
        VariaveisPublicas.stPegaData.final = dtFinal.DateTime
        VariaveisPublicas.stPegaData.confirma = False

        ' Disposing the default form instance first makes ShowDialog open a fresh one.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()

        If VariaveisPublicas.stPegaData.confirma = True Then
            dtInicio.DateTime = VariaveisPublicas.stPegaData.inicio
            dtFinal.DateTime = VariaveisPublicas.stPegaData.final
        End If

    End Sub

    ''' <summary>
    ''' Loads model turnover for the chosen range into the second grid. Times are stripped from both
    ''' dates, and the colour code is the combo's value only when option 1 is chosen; otherwise 0 is
    ''' sent. A result with no columns is treated as a failed query.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim tbgiro As DataTable = New DataTable
        Dim datai As DateTime = data_sem_hora(dtInicio.DateTime)
        Dim dataf As DateTime = data_sem_hora(dtFinal.DateTime)
        Dim wn_codcor As Integer = 0


        If optCor.EditValue = 1 Then
            wn_codcor = cmbCor.EditValue
        End If

        Try
            exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbgiro = WebServiceLocal.carrega_giro_modelo(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stModelo.cod_modelo, datai, dataf, wn_codcor)
            Else
                Dim wsRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsRetaguarda = criar_obj_web(0)
                tbgiro = wsRetaguarda.carrega_giro_modelo(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stModelo.cod_modelo, datai, dataf, wn_codcor)
            End If
            fechar_aguardando()

            If tbgiro.Columns.Count = 0 Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ' The second grid reads its data through this binding source.
            GiromodeloBindingSource.DataSource = tbgiro

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Option 2 disables the colour combo and any other option enables it; cores_disponiveis starts
    ''' the option on 2.
    ''' </summary>
    Private Sub optCor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optCor.SelectedIndexChanged
        If optCor.EditValue = 2 Then
            cmbCor.Enabled = False
        Else
            cmbCor.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Asks the server to revert the last registered operation for the model, then rebuilds the
    ''' grid. The group to refocus is captured before the call. A connection failure, or a reply
    ''' whose first row has vf False, stops before the grid is touched; the latter shows the
    ''' server's message.
    ''' </summary>
    Private Sub navDesfazer_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesfazer.LinkClicked
        If confirma("Desfazer", "Deseja desfazer última operação registrada ?") = False Then Exit Sub
        wn_linhafoco = retorna_grupo_atual()

        Dim wl_conec As Boolean = True
        Dim tbDescartar As DataTable = New DataTable

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbDescartar = WebServiceLocal.frmTransfenciaAuto_VoltarPasso(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stModelo.cod_modelo)

            Catch ex As Exception
                wl_conec = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsRetaguarda = criar_obj_web(0)
                tbDescartar = wsRetaguarda.frmTransfenciaAuto_VoltarPasso(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stModelo.cod_modelo)

            Catch ex As Exception
                wl_conec = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_conec = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If


        If tbDescartar.Rows(0).Item("vf") = False Then
            erro_comum(tbDescartar.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        'Destruir tabela
        Dim wn_1 As Integer
        ' Columns are removed from the end down to index 3, keeping the first three grid columns.
        ' criar_estoque adds the size and total columns again, as it does the group summaries
        ' cleared below.
        For wn_1 = GridView1.Columns.Count - 1 To 0 Step -1
            If wn_1 >= 3 Then
                GridView1.Columns.RemoveAt(wn_1)
            End If
        Next

        'Recriar, focando na linha atual
        GridView1.GroupSummary.Clear()
        ' Rebuilds with wl_expandir False, so only the remembered group is expanded.
        criar_estoque(False, wn_linhafoco)


    End Sub

    ''' <summary>
    ''' Turns the focused row into a group row handle for the colour group it belongs to. Because
    ''' criar_estoque adds one row per store for each colour, the data-source index divided by the
    ''' store count is the colour index. With 3 stores, row 7 gives 7 \ 3 = 2, plus 1 is 3, negated
    ''' to -3. DevExpress numbers group rows with negative handles starting at -1.
    ''' </summary>
    Function retorna_grupo_atual() As Integer
        Dim wn_return As Integer = 0
        Dim wn_records As Integer = 0
        Dim wn_focusedrow As Integer = 0

        wn_records = ds.Tables("loja").Rows.Count
        wn_focusedrow = GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)
        wn_focusedrow = wn_focusedrow \ wn_records

        wn_return = wn_focusedrow + 1
        wn_return = wn_return * -1

        Return wn_return

    End Function


End Class
