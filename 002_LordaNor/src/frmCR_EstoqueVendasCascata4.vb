' Shows, for one product model, stock and sales quantities per size, laid out by store and color
' in a DevExpress grid with group sums. Load sizes the form and calls criar_estoque, which fetches
' a DataSet for the model in stModelo and the date range on frmCR_EstoqueVendasCascata, and
' rebuilds the grade_loja_cor table with one row per color and store. For each size it adds a
' stock column and a sales column to both the table and the grid, and fills them from the stock
' and sales tables. It then adds two unbound total columns through criar_coluna_total and
' criar_coluna_totalv. SimpleButton1 overwrites stModelo from frmCR_EstoqueVendasCascata3's
' focused row and then opens the transfer dialog.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

Public Class frmCR_EstoqueVendasCascata4
    ''' <summary>
    ''' Holds the server DataSet; its grade_loja_cor table is rebuilt in place and becomes the
    ''' grid's data source, so the column names added to it must match the grid field names.
    ''' </summary>
    Dim ds As New DataSet

    Public wc_coluna_down As String
    Public wc_coluna_up As String
    Public wc_cor_down As String
    Public wc_cor_up As String
    Public wn_linha_down As Integer
    Public wn_linha_up As Integer
    Public wn_qtdorigem As Integer
    Public wn_qtddestino As Integer
    Public wc_lojaorigem As String
    Public wc_lojadestino As String

    Dim wl_trocamouse As Boolean
    Dim wn_linhafoco As Integer
    ''' <summary>
    ''' True only from the start of Load until the grid has been built and expanded.
    ''' </summary>
    Dim wl_primeira As Boolean
    Dim tbFinal As New DataTable
    ''' <summary>
    ''' Filled from the server only to check that the model has auxiliary color data; criar_estoque
    ''' stops when this table is empty.
    ''' </summary>
    Dim tbModelo_cor_aux As New DataTable

    Private Sub frmCR_EstoqueVendasCascata4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With a 150 pixel margin on a 1920x1080 screen, the form is placed at (150,150) and sized
        ' 1620x780.
        Dim border As Integer = 150 ' Adjust the border size as needed
        Dim screenSize As Rectangle = Screen.PrimaryScreen.Bounds


        ' Set the form's location to the top-left corner with a border
        Me.Location = New Point(border, border)

        ' Set the form's size to be slightly smaller than the screen size to leave a border
        Me.Size = New Size(screenSize.Width - (2 * border), screenSize.Height - (2 * border))

        wl_primeira = True
        wl_trocamouse = False

        ' stModelo must already hold the chosen model before the form loads, because the label and
        ' criar_estoque both read it.
        LabelControl8.Text = stModelo.descr_modelo

        exibir_aguardando()

        ' On failure criar_estoque has already closed the wait indicator and shown the error, so
        ' Load only disposes the form.
        If criar_estoque() = False Then
            Me.Dispose()
            Exit Sub
        End If
        ' Groups can only be expanded after criar_estoque has bound the table to the grid.
        GridView1.ExpandAllGroups()
        wl_primeira = False

    End Sub

    ''' <summary>
    ''' Returns True when the grid was built. Returns False when the server returns no tables, when
    ''' the auxiliary color table is empty, or when any step throws. In every one of those cases the
    ''' wait indicator is closed and the message is shown through erro_comum.
    ''' </summary>
    Public Function criar_estoque() As Boolean

        Dim ln_selecionada As Integer
        Dim i As Integer
        Dim j As Integer
        Dim view = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim colaux As GridColumn
        Dim cod As Integer = 1
        Dim expressao As String = ""
        Dim totalcoluna As String = ""
        ' Clearing first makes a second call start from empty tables, because the results of both
        ' server calls replace these objects.
        Me.tbModelo_cor_aux.Rows.Clear()
        ds.Tables.Clear()
        ' The date range is read from the default instance of frmCR_EstoqueVendasCascata, so that
        ' form must still hold the user's dates.
        Dim dtin As Date = frmCR_EstoqueVendasCascata.dtInicio.DateTime
        Dim dtfi As Date = frmCR_EstoqueVendasCascata.dtFinal.DateTime

        Try
            exibir_aguardando()

            ' Access type "D" goes through WebServiceLocal; every other type creates a SOAP client
            ' through criar_obj_web(0). Both paths call the same two methods with the same
            ' arguments.
            If wc_tipoacesso = "D" Then
                Me.ds = WebServiceLocal.frmCompraGradeLivre_Estoque(wn_wregcliente, stModelo.cod_modelo, dtin, dtfi)
                Me.tbModelo_cor_aux = WebServiceLocal.dsProduto_modelo_cor_aux_codmodelo(wn_wregcliente, stModelo.cod_modelo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                Me.ds = ws.frmCompraGradeLivre_Estoque(wn_wregcliente, stModelo.cod_modelo, dtin, dtfi)
                Me.tbModelo_cor_aux = ws.dsProduto_modelo_cor_aux_codmodelo(wn_wregcliente, stModelo.cod_modelo)
            End If

            If Me.ds.Tables.Count = 0 Then
                fechar_aguardando()
                erro_comum("Não foi possível carregar tabelas do Servidor - DataSet.")
                criar_estoque = False
                Exit Function
            End If

            If tb_Vazia(Me.tbModelo_cor_aux) Then
                fechar_aguardando()
                erro_comum("Não foi possível carregar tabelas do Servidor - Tabela.")
                criar_estoque = False
                Exit Function
            End If

            ' The server's grade_loja_cor table is emptied and given a new schema. Its per-size
            ' columns are added further down, once for each row of tamanhos_disponiveis.
            ds.Tables("grade_loja_cor").Columns.Clear()
            ds.Tables("grade_loja_cor").Rows.Clear()
            ds.Tables("grade_loja_cor").Columns.Add("cor_aux", Type.GetType("System.String"))
            ds.Tables("grade_loja_cor").Columns.Add("fantasia", Type.GetType("System.String"))
            ds.Tables("grade_loja_cor").Columns.Add("codigo", Type.GetType("System.Int32"))
            ds.Tables("grade_loja_cor").Columns.Add("cod_modelocor", Type.GetType("System.Int32"))
            ds.Tables("grade_loja_cor").Columns.Add("cod_cor", Type.GetType("System.Int32"))

            ' Builds every combination of color and store: 3 model colors and 4 stores give 12
            ' rows, ordered color by color. The size columns are still empty at this point.
            For i = 0 To ds.Tables("modelo_cor").Rows.Count - 1
                For j = 0 To ds.Tables("loja").Rows.Count - 1
                    ds.Tables("grade_loja_cor").Rows.Add()
                    Dim novo_registro As DataRow = ds.Tables("grade_loja_cor").Rows(ds.Tables("grade_loja_cor").Rows.Count - 1)
                    novo_registro("cor_aux") = ds.Tables("modelo_cor").Rows(i)("cor_aux")
                    novo_registro("fantasia") = ds.Tables("loja").Rows(j)("fantasia")
                    novo_registro("cod_modelocor") = ds.Tables("modelo_cor").Rows(i)("cod_modelocor")
                    novo_registro("cod_cor") = ds.Tables("modelo_cor").Rows(i)("cod_cor")
                    novo_registro("codigo") = ds.Tables("loja").Rows(j)("codigo")
                Next
            Next

            ln_selecionada = 2
            For i = 0 To ds.Tables("tamanhos_disponiveis").Rows.Count - 1
                Dim an_registro As DataRow

                If ln_selecionada = 2 Then
                    ln_selecionada = 1
                Else
                    ln_selecionada = 2
                End If

                an_registro = ds.Tables("tamanhos_disponiveis").Rows(i)

                ' The stock column is named XWXZ plus the size code, for example XWXZ10. The stock
                ' fill loop below writes to the same name built from the stock row's codigo, so
                ' the two codes must match.
                ds.Tables("grade_loja_cor").Columns.Add("XWXZ" & an_registro("codigo"), Type.GetType("System.Int32"))
                colaux = view.Columns.AddField("XWXZ" & an_registro("codigo"))
                colaux.Caption = "Estoque" & vbCrLf & an_registro("descricao")
                colaux.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                colaux.OptionsColumn.AllowEdit = False
                colaux.OptionsColumn.AllowFocus = False
                colaux.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
                colaux.OptionsColumn.AllowMove = False
                colaux.OptionsColumn.AllowShowHide = False
                colaux.DisplayFormat.FormatString = "#"
                colaux.OptionsFilter.AllowAutoFilter = False
                colaux.OptionsFilter.AllowFilter = False
                colaux.MinWidth = 50
                colaux.MaxWidth = 50
                colaux.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                colaux.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                ' Columns.Count - 1 is the column just added by AddField, so each new column is
                ' placed after all the earlier ones.
                colaux.VisibleIndex = view.Columns.Count - 1
                Dim groupSummary As New GridGroupSummaryItem()
                groupSummary.FieldName = view.Columns(view.Columns.Count - 1).FieldName ' Specify the field for summarys
                groupSummary.SummaryType = DevExpress.Data.SummaryItemType.Sum
                groupSummary.DisplayFormat = "{0:n0}"
                ' The group sum of the column just added is shown in that column's own group
                ' footer.
                groupSummary.ShowInGroupColumnFooter = view.Columns(view.Columns.Count - 1)
                GridView1.GroupSummary.Add(groupSummary)

                ' The sales column is added right after its stock column, so the grid shows stock
                ' and sales side by side for each size. The sales cells are Ivory so they can be
                ' told apart.
                ds.Tables("grade_loja_cor").Columns.Add("VENDA" & an_registro("codigo"), Type.GetType("System.Int32"))
                colaux = view.Columns.AddField("VENDA" & an_registro("codigo"))
                colaux.Caption = "Vendas" & vbCrLf & an_registro("descricao")
                colaux.AppearanceCell.BackColor = Color.Ivory
                colaux.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                colaux.OptionsColumn.AllowEdit = False
                colaux.OptionsColumn.AllowFocus = False
                colaux.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
                colaux.OptionsColumn.AllowMove = False
                colaux.OptionsColumn.AllowShowHide = False
                colaux.DisplayFormat.FormatString = "#"
                colaux.OptionsFilter.AllowAutoFilter = False
                colaux.OptionsFilter.AllowFilter = False
                colaux.MinWidth = 50
                colaux.MaxWidth = 50
                colaux.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                colaux.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                colaux.VisibleIndex = view.Columns.Count - 1

                ' Builds the stock total as a sum that treats empty cells as 0. For sizes 10 and
                ' 20 the result is Iif(IsNull(XWXZ10),0,XWXZ10) + Iif(IsNull(XWXZ20),0,XWXZ20).
                totalcoluna = "XWXZ" & an_registro("codigo")
                If expressao = "" Then
                    expressao = "Iif(IsNull(" & totalcoluna & "),0," & totalcoluna & ")"
                Else
                    expressao = expressao & " + " & "Iif(IsNull(" & totalcoluna & "),0," & totalcoluna & ")"
                End If

                Dim groupSummary3 As New GridGroupSummaryItem()
                groupSummary3.FieldName = view.Columns(view.Columns.Count - 1).FieldName ' Specify the field for summarys
                groupSummary3.SummaryType = DevExpress.Data.SummaryItemType.Sum
                groupSummary3.DisplayFormat = "{0:n0}"
                groupSummary3.ShowInGroupColumnFooter = view.Columns(view.Columns.Count - 1)
                GridView1.GroupSummary.Add(groupSummary3)

            Next

            ' For each store and color row, finds stock rows with the same cod_loja and
            ' cod_modelocor and writes qtde into the column of that row's size. Cells with no
            ' matching row stay null, which the total expression counts as 0. If a stock row's
            ' size has no column, the write throws and the Catch returns False.
            For i = 0 To ds.Tables("grade_loja_cor").Rows.Count - 1
                With ds.Tables("grade_loja_cor").Rows(i)
                    For j = 0 To ds.Tables("estoque_por_modelocor_loja").Rows.Count - 1
                        With ds.Tables("estoque_por_modelocor_loja").Rows(j)
                            If .Item("cod_loja") = ds.Tables("grade_loja_cor").Rows(i)("codigo") And .Item("cod_modelocor") = ds.Tables("grade_loja_cor").Rows(i)("cod_modelocor") Then
                                ds.Tables("grade_loja_cor").Rows(i)("XWXZ" & .Item("codigo")) = .Item("qtde")
                            End If
                        End With
                    Next
                End With
            Next

            ' Fills the sales columns the same way from vendas_por_modelocor_loja, matching on
            ' store and model color and writing into VENDA plus the size code.
            For i = 0 To ds.Tables("grade_loja_cor").Rows.Count - 1
                With ds.Tables("grade_loja_cor").Rows(i)
                    For j = 0 To ds.Tables("vendas_por_modelocor_loja").Rows.Count - 1
                        With ds.Tables("vendas_por_modelocor_loja").Rows(j)
                            If .Item("cod_loja") = ds.Tables("grade_loja_cor").Rows(i)("codigo") And .Item("cod_modelocor") = ds.Tables("grade_loja_cor").Rows(i)("cod_modelocor") Then
                                ds.Tables("grade_loja_cor").Rows(i)("VENDA" & .Item("codigo")) = .Item("qtde")
                            End If
                        End With
                    Next j
                End With
            Next i

            criar_coluna_total(expressao, "Total Estoque", "TOTAL")

            ' Turns the stock expression into the sales expression by renaming every XWXZ field to
            ' VENDA. This relies on both columns of a size sharing the same code suffix.
            expressao = expressao.Replace("XWXZ", "VENDA")
            criar_coluna_totalv(expressao, "Total Vendas", "TOTALV")

            ' The data source is set only after all columns and values exist, so the grid binds to
            ' the finished table.
            GridControl1.DataSource = Me.ds.Tables("grade_loja_cor")

            fechar_aguardando()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            criar_estoque = False
            Exit Function
        End Try

        criar_estoque = True

    End Function

    ''' <summary>
    ''' Adds the two values when wc_sinal is "+" and subtracts them for any other sign, treating
    ''' DBNull as 0. For example, DBNull and 5 with "-" give -5. The arithmetic runs on Object
    ''' values and the result is converted to Integer.
    ''' </summary>
    Public Function operacao_valores_com_nulo(wn_val1 As Object, wn_val2 As Object, wc_sinal As String) As Integer

        If IsDBNull(wn_val1) Then wn_val1 = 0
        If IsDBNull(wn_val2) Then wn_val2 = 0

        If wc_sinal = "+" Then
            operacao_valores_com_nulo = wn_val1 + wn_val2
        Else
            operacao_valores_com_nulo = wn_val1 - wn_val2
        End If

    End Function

    ''' <summary>
    ''' Creates a grid field named wc_4letras plus wc_codigo and styles it like the size columns.
    ''' Because Column is passed ByVal and is replaced by the new column, the caller's variable is
    ''' not changed. The new column is reached through view.Columns. The function always returns
    ''' True.
    ''' </summary>
    Public Function configura_coluna_grid(ByVal Column As DevExpress.XtraGrid.Columns.GridColumn, ByVal wc_descricao As String, ByVal wc_codigo As String, ByVal wn_cor As Integer, ByVal wc_4letras As String, ByVal wl_editar As Boolean) As Boolean

        Dim view = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)

        Column = view.Columns.AddField(wc_4letras & wc_codigo)
        Column.Caption = wc_descricao
        ' Only wn_cor 0 gets the Ivory background; any other value keeps the default cell color.
        Select Case wn_cor
            Case 0
                Column.AppearanceCell.BackColor = Color.Ivory
            Case Else
        End Select
        Column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        ' Editable columns also get focus and a bold 11pt Tahoma font; the others can neither be
        ' edited nor focused.
        If wl_editar Then
            Column.OptionsColumn.AllowEdit = True
            Column.OptionsColumn.AllowFocus = True
            Column.AppearanceCell.Font = New Font("Tahoma", 11, FontStyle.Bold)
        Else
            Column.OptionsColumn.AllowEdit = False
            Column.OptionsColumn.AllowFocus = False
        End If
        Column.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Column.OptionsColumn.AllowMove = False
        Column.OptionsColumn.AllowShowHide = False
        Column.DisplayFormat.FormatString = "#"
        Column.OptionsFilter.AllowAutoFilter = False
        Column.OptionsFilter.AllowFilter = False
        Column.MinWidth = 50
        Column.MaxWidth = 50
        Column.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Column.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Column.VisibleIndex = view.Columns.Count - 1

        Return True

    End Function

    ''' <summary>
    ''' Adds an unbound integer column whose value is computed per row from wc_expressao. The column
    ''' also gets a footer sum and a group sum under wc_coluna. The function always returns True.
    ''' </summary>
    Public Function criar_coluna_total(wc_expressao As String, wc_titulo As String, wc_coluna As String)

        Dim view = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim col As DevExpress.XtraGrid.Columns.GridColumn
        col = view.Columns.AddField(wc_coluna)
        col.Caption = wc_titulo
        col.UnboundType = DevExpress.Data.UnboundColumnType.Integer
        ' The expression refers to the data table's column names, so this column must be created
        ' after those columns exist.
        col.UnboundExpression = wc_expressao
        col.OptionsColumn.AllowEdit = False
        col.OptionsColumn.AllowFocus = False
        col.OptionsFilter.AllowAutoFilter = False
        col.OptionsFilter.AllowFilter = False
        col.MinWidth = 80
        col.MaxWidth = 80
        col.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        col.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        col.VisibleIndex = view.Columns.Count - 1
        col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GridView1.Columns.Add(col)
        Dim totalColumnGroupSummary As New DevExpress.XtraGrid.GridGroupSummaryItem()
        totalColumnGroupSummary.FieldName = wc_coluna
        totalColumnGroupSummary.SummaryType = DevExpress.Data.SummaryItemType.Sum
        totalColumnGroupSummary.DisplayFormat = "{0:n0}"
        totalColumnGroupSummary.ShowInGroupColumnFooter = view.Columns(view.Columns.Count - 1)
        Me.GridView1.GroupSummary.Add(totalColumnGroupSummary)


        Return True

    End Function

    ''' <summary>
    ''' Does the same as criar_coluna_total and is used for the sales total column.
    ''' </summary>
    Public Function criar_coluna_totalv(wc_expressao As String, wc_titulo As String, wc_coluna As String)

        Dim view = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim col As DevExpress.XtraGrid.Columns.GridColumn
        col = view.Columns.AddField(wc_coluna)
        col.Caption = wc_titulo
        col.UnboundType = DevExpress.Data.UnboundColumnType.Integer
        col.UnboundExpression = wc_expressao
        col.OptionsColumn.AllowEdit = False
        col.OptionsColumn.AllowFocus = False
        col.OptionsFilter.AllowAutoFilter = False
        col.OptionsFilter.AllowFilter = False
        col.MinWidth = 80
        col.MaxWidth = 80
        col.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        col.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        col.VisibleIndex = view.Columns.Count - 1
        col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        GridView1.Columns.Add(col)
        Dim totalColumnGroupSummary As New DevExpress.XtraGrid.GridGroupSummaryItem()
        totalColumnGroupSummary.FieldName = wc_coluna
        totalColumnGroupSummary.SummaryType = DevExpress.Data.SummaryItemType.Sum
        totalColumnGroupSummary.DisplayFormat = "{0:n0}"
        totalColumnGroupSummary.ShowInGroupColumnFooter = view.Columns(view.Columns.Count - 1)
        Me.GridView1.GroupSummary.Add(totalColumnGroupSummary)

        Return True

    End Function


    Private Sub frmCR_EstoqueVendasCascata_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Dispose()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Reads the row of estoque_pai that wn_linhadev returns for frmCR_EstoqueVendasCascata3's
        ' grid, not a row of this form's grid.
        With frmCR_EstoqueVendasCascata3.dsGrupo.Tables("estoque_pai").Rows(wn_linhadev(frmCR_EstoqueVendasCascata3.GridView1))
            stModelo.cod_modelo = .Item("codigo_pai")
            stModelo.descr_modelo = .Item("descricao")
            ' Brand and gender descriptions are looked up by code with find_dataset in the tables
            ' held by frmCR_EstoqueVendasCascata.
            stModelo.descr_marca = find_dataset(frmCR_EstoqueVendasCascata.dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(frmCR_EstoqueVendasCascata.dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
        End With

        ' Both turnover dates are set to the value primeiro_dia returns for today.
        stTransferenciaAuto.dtgiro1 = primeiro_dia(Today)
        stTransferenciaAuto.dtgiro2 = primeiro_dia(Today)
        ' Disposing the default instance first means that ShowDialog opens on a newly created form
        ' instead of one left over from an earlier use.
        frmTransferenciaEstoque.Dispose()
        frmTransferenciaEstoque.ShowDialog()
    End Sub

End Class
