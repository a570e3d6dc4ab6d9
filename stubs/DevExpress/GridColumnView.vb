' Stands in for the DevExpress library (not served by any registry): the column view of DevExpress.XtraGrid, which binds the rows to the table.
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base
    ' Row handles are positions in the grid's own view of the rows (sorted and filtered by the grid);
    ' GetDataSourceRowIndex turns one into the position in the DataSource's list.
    Public Class ColumnView
        Inherits BaseView
        Private wLista As IList, wFonteEventos As IBindingList, wVisao As DataView, wAval As DataTable
        Private wFoco As Integer, wFocoAnterior As Integer = GridControl.InvalidRowHandle
        Private wFiltro As String = "", wLigando As Boolean, wMontando As Boolean, wLinhaSuja As Boolean, wRodapePendente As Boolean

        Public Sub New()
            Columns = New GridColumnCollection(Me)
            SortInfo.Mudou = Sub() AplicarOrdem()
        End Sub
        Public ReadOnly Property Columns As GridColumnCollection
        ''' <summary>
        ''' Rules added to FormatRules or FormatConditions are only stored and are never applied to
        ''' cells here, unlike DevExpress, which formats matching cells by them.
        ''' </summary>
        Public ReadOnly Property SortInfo As New GridColumnSortInfoCollection
        Public ReadOnly Property FormatRules As New GridFormatRuleCollection
        Public ReadOnly Property FormatConditions As New StyleFormatConditionCollection
        Public ReadOnly Property ActiveFilter As ViewActiveFilter
            Get
                Return New ViewActiveFilter(Me)
            End Get
        End Property

        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event CustomUnboundColumnData As CustomColumnDataEventHandler
        Public Event CustomColumnDisplayText As CustomColumnDisplayTextEventHandler
        Public Event CustomSummaryCalculate As Data.CustomSummaryEventHandler
        Public Event RowUpdated As RowObjectEventHandler
        Public Event RowDeleting As Data.RowDeletingEventHandler
        Public Event SelectionChanged As Data.SelectionChangedEventHandler

        Friend ReadOnly Property Grid As GridControl
            Get
                Return GridControl
            End Get
        End Property
        Friend Overridable Sub AplicarOpcoes(t As DataGridView)
        End Sub
        Friend Overridable Sub CliqueCelula(e As DataGridViewCellMouseEventArgs, coluna As GridColumn)
        End Sub
        Friend Sub RaiseCustomSummary(e As Data.CustomSummaryEventArgs)
            RaiseEvent CustomSummaryCalculate(Me, e)
        End Sub

        ' The rows in the order the grid shows them.
        Private ReadOnly Property Linhas As IList
            Get
                Return If(CType(wVisao, IList), wLista)
            End Get
        End Property

        Protected Overrides Sub PrenderTabela(t As DataGridView)
            MyBase.PrenderTabela(t)
            AddHandler t.CellFormatting, Sub(s, e) If DaTabela(s) Then Formatar(e)
            AddHandler t.CurrentCellChanged, Sub(s, e) If DaTabela(s) Then CelulaMudou()
            ' Every selection change in the table is raised as a Refresh with the focused row
            ' handle, whereas DevExpress also reports Add or Remove together with the row whose
            ' selection changed.
            AddHandler t.SelectionChanged, Sub(s, e) If DaTabela(s) AndAlso Not wLigando Then RaiseEvent SelectionChanged(Me, New Data.SelectionChangedEventArgs(CollectionChangeAction.Refresh, FocusedRowHandle))
            AddHandler t.CellValueChanged, Sub(s, e) If DaTabela(s) Then ValorMudou(e)
            AddHandler t.RowValidated, Sub(s, e) If DaTabela(s) Then LinhaValidada(e)
            AddHandler t.CellMouseClick, Sub(s, e) If DaTabela(s) AndAlso e.RowIndex >= 0 Then CliqueCelula(e, If(e.ColumnIndex < 0, Nothing, TryCast(t.Columns(e.ColumnIndex).Tag, GridColumn)))
            AddHandler t.DataError, Sub(s, e) e.ThrowException = False
        End Sub

        ' Takes the DataSource of the grid: a DataTable, DataView, DataSet with DataMember, BindingSource or list.
        Friend Overrides Sub Ligar()
            Dim g = Grid
            If g Is Nothing OrElse g.MainView IsNot Me OrElse g.Iniciando OrElse wLigando Then Return
            wLigando = True
            Try
                If wFonteEventos IsNot Nothing Then RemoveHandler wFonteEventos.ListChanged, AddressOf FonteMudou
                If wVisao IsNot Nothing Then RemoveHandler wVisao.ListChanged, AddressOf VisaoMudou
                wLista = Nothing : wVisao = Nothing : wAval = Nothing : wFonteEventos = Nothing
                If g.DataSource IsNot Nothing Then
                    Try
                        wLista = TryCast(ListBindingHelper.GetList(g.DataSource, g.DataMember), IList)
                    Catch ex As ArgumentException
                    End Try
                End If
                Dim dv = TryCast(wLista, DataView)
                If dv Is Nothing AndAlso TypeOf wLista Is BindingSource Then dv = TryCast(CType(wLista, BindingSource).List, DataView)
                If dv IsNot Nothing AndAlso dv.Table IsNot Nothing Then
                    wVisao = New DataView(dv.Table, dv.RowFilter, dv.Sort, dv.RowStateFilter)
                    AddHandler wVisao.ListChanged, AddressOf VisaoMudou
                End If
                wFonteEventos = TryCast(wLista, IBindingList)
                If wFonteEventos IsNot Nothing Then AddHandler wFonteEventos.ListChanged, AddressOf FonteMudou
                If Columns.Count = 0 AndAlso wLista IsNot Nothing Then PopulateColumns()
                AplicarOrdem()
                AplicarFiltro()
                MontarColunas()
                g.Tabela.DataSource = Linhas
                AtualizarRodape()
            Finally
                wLigando = False
            End Try
            CelulaMudou()
        End Sub
        Private Sub FonteMudou(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.Reset OrElse e.ListChangedType = ListChangedType.PropertyDescriptorChanged Then
                If wVisao Is Nothing OrElse Not Object.ReferenceEquals(TabelaDaFonte(), wVisao.Table) OrElse e.ListChangedType = ListChangedType.PropertyDescriptorChanged Then
                    Ligar()
                Else
                    AplicarFiltro()
                End If
            End If
        End Sub
        Private Function VisaoDaFonte() As DataView
            If TypeOf wLista Is BindingSource Then Return TryCast(CType(wLista, BindingSource).List, DataView)
            Return TryCast(wLista, DataView)
        End Function
        Private Function TabelaDaFonte() As DataTable
            Return VisaoDaFonte()?.Table
        End Function
        Private Sub VisaoMudou(sender As Object, e As ListChangedEventArgs)
            If wRodapePendente OrElse Grid Is Nothing OrElse Not Grid.Rodape.Visible Then Return
            If Grid.IsHandleCreated Then
                wRodapePendente = True
                Grid.BeginInvoke(New MethodInvoker(Sub()
                                                       wRodapePendente = False
                                                       AtualizarRodape()
                                                   End Sub))
            End If
        End Sub

        ' Builds the table's columns from the visible columns of the view, in VisibleIndex order.
        Friend Sub ColunasMudaram()
            If wLista IsNot Nothing AndAlso Not wLigando AndAlso Grid IsNot Nothing AndAlso Not Grid.Iniciando Then MontarColunas() : AtualizarRodape()
        End Sub
        Private Sub MontarColunas()
            Dim t = Grid?.Tabela
            If t Is Nothing OrElse wMontando Then Return
            wMontando = True
            Try
                t.Columns.Clear()
                For Each c In Columns.Where(Function(x) x.Visible).OrderBy(Function(x) x.VisibleIndex).ToList()
                    Dim tipo = TipoDoCampo(c.FieldName)
                    Dim dc As DataGridViewColumn
                    If tipo Is GetType(Boolean) AndAlso Not c.IsUnbound Then dc = New DataGridViewCheckBoxColumn Else dc = New DataGridViewTextBoxColumn
                    dc.Tag = c
                    dc.Name = If(c.Name <> "", c.Name, c.FieldName)
                    If Not c.IsUnbound AndAlso tipo IsNot Nothing Then dc.DataPropertyName = c.FieldName
                    dc.HeaderText = c.GetCaption
                    dc.Width = Math.Max(c.Width, 20)
                    dc.ReadOnly = dc.DataPropertyName = "" OrElse Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly
                    dc.SortMode = If(dc.DataPropertyName = "" OrElse c.OptionsColumn.AllowSort = DefaultBoolean.False, DataGridViewColumnSortMode.NotSortable, DataGridViewColumnSortMode.Automatic)
                    Estilo(dc.DefaultCellStyle, c.AppearanceCell)
                    Estilo(dc.HeaderCell.Style, c.AppearanceHeader)
                    t.Columns.Add(dc)
                Next
                AplicarOpcoes(t)
            Finally
                wMontando = False
            End Try
        End Sub
        Private Shared Sub Estilo(s As DataGridViewCellStyle, a As AppearanceObject)
            If a.Font IsNot Nothing Then s.Font = a.Font
            If Not a.ForeColor.IsEmpty Then s.ForeColor = a.ForeColor
            If Not a.BackColor.IsEmpty Then s.BackColor = a.BackColor
            Select Case a.TextOptions.HAlignment
                Case HorzAlignment.Center : s.Alignment = DataGridViewContentAlignment.MiddleCenter
                Case HorzAlignment.Far : s.Alignment = DataGridViewContentAlignment.MiddleRight
                Case HorzAlignment.Near : s.Alignment = DataGridViewContentAlignment.MiddleLeft
            End Select
            If a.TextOptions.WordWrap = WordWrap.Wrap Then s.WrapMode = DataGridViewTriState.True
        End Sub
        Friend Function TipoDoCampo(campo As String) As Type
            If wLista Is Nothing OrElse String.IsNullOrEmpty(campo) Then Return Nothing
            Dim p = ListBindingHelper.GetListItemProperties(wLista).Find(campo, True)
            Return p?.PropertyType
        End Function
        Public Sub PopulateColumns()
            If wLista Is Nothing Then Return
            Columns.Clear()
            For Each p As PropertyDescriptor In ListBindingHelper.GetListItemProperties(wLista)
                If GetType(IList).IsAssignableFrom(p.PropertyType) Then Continue For
                Columns.Add(New GridColumn With {.FieldName = p.Name, .Name = "col" & p.Name, .Caption = p.DisplayName, .VisibleIndex = Columns.Count})
            Next
        End Sub

        ' Cell text: the column's editor (e.g. a lookup) or its DisplayFormat, then CustomColumnDisplayText.
        Private Sub Formatar(e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim dc = Grid.Tabela.Columns(e.ColumnIndex)
            Dim c = TryCast(dc.Tag, GridColumn)
            If c Is Nothing Then Return
            Dim v = e.Value
            If dc.DataPropertyName = "" Then v = GetRowCellValue(e.RowIndex, c)
            If TypeOf dc Is DataGridViewCheckBoxColumn Then Return
            Dim texto As String
            If c.ColumnEdit IsNot Nothing AndAlso c.DisplayFormat.FormatString = "" Then
                texto = c.ColumnEdit.GetDisplayText(v)
            Else
                texto = c.DisplayFormat.GetDisplayText(v)
            End If
            If CustomColumnDisplayTextEvent IsNot Nothing Then
                Dim a As New CustomColumnDisplayTextEventArgs With {.Column = c, .Value = v, .DisplayText = texto, .ListSourceRowIndex = GetDataSourceRowIndex(e.RowIndex)}
                RaiseEvent CustomColumnDisplayText(Me, a)
                texto = a.DisplayText
            End If
            e.Value = texto
            e.FormattingApplied = True
        End Sub
        Private Sub CelulaMudou()
            If wLigando OrElse Not Ativa() Then Return
            Dim h = FocusedRowHandle
            If h = wFocoAnterior Then Return
            Dim a = wFocoAnterior
            wFocoAnterior = h
            If h >= 0 Then wFoco = h
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(a, h))
        End Sub
        Private Sub ValorMudou(e As DataGridViewCellEventArgs)
            If wLigando OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim c = TryCast(Grid.Tabela.Columns(e.ColumnIndex).Tag, GridColumn)
            wLinhaSuja = True
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(e.RowIndex, c, GetRowCellValue(e.RowIndex, c)))
        End Sub
        Private Sub LinhaValidada(e As DataGridViewCellEventArgs)
            If Not wLinhaSuja Then Return
            wLinhaSuja = False
            RaiseEvent RowUpdated(Me, New RowObjectEventArgs(e.RowIndex, GetRow(e.RowIndex)))
            AtualizarRodape()
        End Sub

        ' Totals of the columns, shown in the footer line under the table.
        Friend Sub AtualizarRodape()
            Dim g = Grid
            If g Is Nothing OrElse wLista Is Nothing Then Return
            Dim partes As New List(Of String)
            Dim todas = Enumerable.Range(0, RowCount).ToList()
            For Each c In Columns.Where(Function(x) x.Visible).OrderBy(Function(x) x.VisibleIndex)
                For Each s In c.Summary
                    If s.SummaryType = Data.SummaryItemType.None Then Continue For
                    If s.FieldName = "" Then s.FieldName = c.FieldName
                    partes.Add(c.GetCaption & ": " & s.GetDisplayText(s.Calcular(Me, todas, True), False))
                Next
            Next
            g.Rodape.Text = String.Join("     ", partes)
        End Sub

        ' Sort and filter of the grid's own view; the DataSource's order is left as it is.
        Private Sub AplicarOrdem()
            ' When the DataSource is not a DataView, for example a plain list, SortInfo and the
            ' columns' sort orders are ignored here, whereas DevExpress sorts such sources as
            ' well.
            If wVisao Is Nothing Then Return
            Dim partes As New List(Of String)
            Dim itens = If(SortInfo.Count > 0, SortInfo.Select(Function(s) Tuple.Create(s.Column, s.SortOrder)),
                Columns.Where(Function(c) c.SortOrder <> Data.ColumnSortOrder.None).OrderBy(Function(c) c.SortIndex).Select(Function(c) Tuple.Create(c, c.SortOrder)))
            For Each it In itens
                If it.Item1 Is Nothing OrElse Not wVisao.Table.Columns.Contains(it.Item1.FieldName) Then Continue For
                partes.Add("[" & it.Item1.FieldName & "]" & If(it.Item2 = Data.ColumnSortOrder.Descending, " DESC", ""))
            Next
            Dim fonte = VisaoDaFonte()
            wVisao.Sort = If(partes.Count > 0, String.Join(", ", partes), If(fonte?.Sort, ""))
        End Sub
        Private wFiltroAuto As String = ""
        Friend Property FiltroAutomatico As String
            Get
                Return wFiltroAuto
            End Get
            Set(value As String)
                wFiltroAuto = value : AplicarFiltro() : AtualizarRodape()
            End Set
        End Property
        Private wFiltroLigado As Boolean = True
        Friend Property FiltroAplicado As Boolean
            Get
                Return wFiltroLigado
            End Get
            Set(value As Boolean)
                wFiltroLigado = value : AplicarFiltro() : AtualizarRodape()
            End Set
        End Property
        Friend Overridable ReadOnly Property ModoPainelFiltro As ShowFilterPanelMode
            Get
                Return ShowFilterPanelMode.Default
            End Get
        End Property
        ' The grid's filter panel shows the filter (in the Default mode while there is one), checked while it applies.
        Private Sub MostrarPainelFiltro()
            Dim g = Grid
            If g Is Nothing OrElse g.MainView IsNot Me Then Return
            g.PainelFiltro.Visible = ModoPainelFiltro = ShowFilterPanelMode.ShowAlways OrElse (ModoPainelFiltro = ShowFilterPanelMode.Default AndAlso wFiltro <> "")
            g.FiltroLigado.Text = wFiltro
            g.FiltroLigado.Checked = wFiltroLigado
        End Sub
        Private Sub AplicarFiltro()
            MostrarPainelFiltro()
            ' As with sorting, ActiveFilterString and the automatic filter only take effect for
            ' DataView sources here; other lists are shown unfiltered, whereas DevExpress filters
            ' them too.
            If wVisao Is Nothing Then Return
            Dim fonte = If(VisaoDaFonte()?.RowFilter, "")
            Dim meu = String.Join(" AND ", {If(wFiltro = "" OrElse Not wFiltroLigado, "", "(" & TraduzirExpressao(wFiltro) & ")"), If(wFiltroAuto = "", "", "(" & wFiltroAuto & ")")}.Where(Function(x) x <> ""))
            wVisao.RowFilter = If(fonte = "", meu, If(meu = "", fonte, "(" & fonte & ") AND (" & meu & ")"))
        End Sub
        ' Criteria of the grid's expressions written as DataColumn expressions.
        Friend Shared Function TraduzirExpressao(s As String) As String
            s = s.Replace("==", "=").Replace("!=", "<>")
            s = Regex.Replace(s, "IsNull\((\[[^\]]+\])\)", "($1 IS NULL)", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "IsNullOrEmpty\((\[[^\]]+\])\)", "(ISNULL($1, '') = '')", RegexOptions.IgnoreCase)
            Return s
        End Function
        Public Property ActiveFilterString As String
            Get
                Return wFiltro
            End Get
            Set(value As String)
                wFiltro = If(value, "") : AplicarFiltro() : AtualizarRodape()
            End Set
        End Property
        Public Sub ClearColumnsFilter()
            For Each caixa As Control In If(Grid?.Filtros.Controls, New Control.ControlCollection(New Control))
                caixa.Text = ""
            Next
            ActiveFilterString = ""
        End Sub
        Public Sub ClearSorting()
            For Each c In Columns
                c.SortOrder = Data.ColumnSortOrder.None
            Next
            SortInfo.Clear()
        End Sub

        ' Rows and cells.
        Public ReadOnly Property RowCount As Integer
            Get
                Return If(Linhas Is Nothing, 0, Linhas.Count)
            End Get
        End Property
        ' No group rows are shown, so every row is a data row.
        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property
        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < RowCount
        End Function
        Public Property FocusedRowHandle As Integer
            Get
                Dim n = RowCount
                If n = 0 Then Return GridControl.InvalidRowHandle
                Dim t = Grid?.Tabela
                If t IsNot Nothing AndAlso t.CurrentCell IsNot Nothing AndAlso t.Rows.Count = n Then Return t.CurrentCell.RowIndex
                Return Math.Min(Math.Max(wFoco, 0), n - 1)
            End Get
            Set(value As Integer)
                wFoco = value
                Dim t = Grid?.Tabela
                If t IsNot Nothing AndAlso value >= 0 AndAlso value < t.Rows.Count AndAlso t.Columns.Count > 0 Then
                    Try
                        Dim col = If(t.CurrentCell IsNot Nothing, t.CurrentCell.ColumnIndex, 0)
                        t.CurrentCell = t.Rows(value).Cells(col)
                    Catch ex As InvalidOperationException
                    End Try
                End If
                CelulaMudou()
            End Set
        End Property
        Public Function GetRow(rowHandle As Integer) As Object
            If Not IsValidRowHandle(rowHandle) Then Return Nothing
            Return Linhas(rowHandle)
        End Function
        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Return TryCast(GetRow(rowHandle), DataRowView)?.Row
        End Function
        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function
        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            Dim item = GetRow(rowHandle)
            If item Is Nothing Then Return GridControl.InvalidRowHandle
            If wVisao Is Nothing Then Return rowHandle
            Dim linha = CType(item, DataRowView).Row
            For i = 0 To wLista.Count - 1
                Dim drv = TryCast(wLista(i), DataRowView)
                If drv IsNot Nothing AndAlso drv.Row Is linha Then Return i
            Next
            Return GridControl.InvalidRowHandle
        End Function
        Public Function GetRowHandle(dataSourceIndex As Integer) As Integer
            If wLista Is Nothing OrElse dataSourceIndex < 0 OrElse dataSourceIndex >= wLista.Count Then Return GridControl.InvalidRowHandle
            If wVisao Is Nothing Then Return dataSourceIndex
            Dim linha = CType(wLista(dataSourceIndex), DataRowView).Row
            For i = 0 To wVisao.Count - 1
                If wVisao(i).Row Is linha Then Return i
            Next
            Return GridControl.InvalidRowHandle
        End Function
        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim c = Columns.ColumnByFieldName(fieldName)
            If c IsNot Nothing Then Return GetRowCellValue(rowHandle, c)
            Return ValorDoCampo(GetRow(rowHandle), fieldName)
        End Function
        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            Dim item = GetRow(rowHandle)
            If item Is Nothing Then Return Nothing
            If column.IsUnbound Then Return ValorNaoVinculado(rowHandle, item, column)
            Return ValorDoCampo(item, column.FieldName)
        End Function
        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            Dim v = GetRowCellValue(rowHandle, column)
            If column.ColumnEdit IsNot Nothing AndAlso column.DisplayFormat.FormatString = "" Then Return column.ColumnEdit.GetDisplayText(v)
            Return column.DisplayFormat.GetDisplayText(v)
        End Function
        Private Shared Function ValorDoCampo(item As Object, campo As String) As Object
            If item Is Nothing Then Return Nothing
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then Return If(drv.Row.Table.Columns.Contains(campo), drv(campo), Nothing)
            Return TypeDescriptor.GetProperties(item).Find(campo, True)?.GetValue(item)
        End Function
        ' An unbound column's value: its UnboundExpression worked out on the row, or CustomUnboundColumnData.
        Private Function ValorNaoVinculado(rowHandle As Integer, item As Object, c As GridColumn) As Object
            Dim drv = TryCast(item, DataRowView)
            If c.UnboundExpression <> "" AndAlso drv IsNot Nothing Then
                Try
                    If wAval Is Nothing Then wAval = MontarAvaliador(drv.Row.Table)
                    If Not wAval.Columns.Contains(c.FieldName) Then Return DBNull.Value
                    wAval.Rows.Clear()
                    Return wAval.LoadDataRow(drv.Row.ItemArray, True)(c.FieldName)
                Catch ex As Exception When TypeOf ex Is EvaluateException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException OrElse TypeOf ex Is DivideByZeroException OrElse TypeOf ex Is ArgumentException
                    Return DBNull.Value
                End Try
            End If
            Dim a As New CustomColumnDataEventArgs With {.Column = c, .ListSourceRowIndex = GetDataSourceRowIndex(rowHandle), .IsGetData = True, .Row = item}
            RaiseEvent CustomUnboundColumnData(Me, a)
            Return a.Value
        End Function
        Private Function MontarAvaliador(tabela As DataTable) As DataTable
            Dim a = tabela.Clone()
            a.PrimaryKey = Nothing
            a.Constraints.Clear()
            For Each dc As DataColumn In a.Columns
                dc.Expression = "" : dc.ReadOnly = False : dc.AutoIncrement = False : dc.AllowDBNull = True
            Next
            Dim novas = Columns.Where(Function(c) c.IsUnbound AndAlso c.FieldName <> "" AndAlso Not a.Columns.Contains(c.FieldName)).ToList()
            For Each c In novas
                a.Columns.Add(c.FieldName, TipoNaoVinculado(c.UnboundType))
            Next
            For Each c In novas
                If c.UnboundExpression = "" Then Continue For
                Try
                    a.Columns(c.FieldName).Expression = TraduzirExpressao(c.UnboundExpression)
                Catch ex As Exception When TypeOf ex Is EvaluateException OrElse TypeOf ex Is SyntaxErrorException OrElse TypeOf ex Is ArgumentException
                End Try
            Next
            Return a
        End Function
        Private Shared Function TipoNaoVinculado(t As Data.UnboundColumnType) As Type
            Select Case t
                Case Data.UnboundColumnType.Integer : Return GetType(Integer)
                Case Data.UnboundColumnType.Decimal : Return GetType(Decimal)
                Case Data.UnboundColumnType.DateTime : Return GetType(DateTime)
                Case Data.UnboundColumnType.String : Return GetType(String)
                Case Data.UnboundColumnType.Boolean : Return GetType(Boolean)
                Case Else : Return GetType(Object)
            End Select
        End Function
        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            SetRowCellValue(rowHandle, If(Columns.ColumnByFieldName(fieldName), New GridColumn With {.FieldName = fieldName}), value)
        End Sub
        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            Dim item = GetRow(rowHandle)
            If item Is Nothing OrElse column Is Nothing Then Return
            If column.IsUnbound Then
                RaiseEvent CustomUnboundColumnData(Me, New CustomColumnDataEventArgs With {.Column = column, .ListSourceRowIndex = GetDataSourceRowIndex(rowHandle), .Value = value, .IsGetData = False, .Row = item})
            ElseIf TypeOf item Is DataRowView Then
                CType(item, DataRowView)(column.FieldName) = If(value, DBNull.Value)
            Else
                TypeDescriptor.GetProperties(item).Find(column.FieldName, True)?.SetValue(item, value)
            End If
            Grid?.Tabela.InvalidateRow(rowHandle)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value))
        End Sub

        ' Selection: the selected rows of the table, or the focused row when none is marked.
        Public Function GetSelectedRows() As Integer()
            Dim t = Grid?.Tabela
            If t IsNot Nothing AndAlso t.Rows.Count = RowCount AndAlso t.SelectedRows.Count > 0 Then
                Return t.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) r.Index).OrderBy(Function(i) i).ToArray()
            End If
            Dim h = FocusedRowHandle
            Return If(h >= 0, {h}, New Integer() {})
        End Function
        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property
        Public Function IsRowSelected(rowHandle As Integer) As Boolean
            Return GetSelectedRows().Contains(rowHandle)
        End Function
        Public Sub ClearSelection()
            Grid?.Tabela.ClearSelection()
        End Sub
        Public Sub SelectAll()
            Grid?.Tabela.SelectAll()
        End Sub

        ' Editing.
        Public Sub DeleteRow(rowHandle As Integer)
            Dim item = GetRow(rowHandle)
            If item Is Nothing Then Return
            Dim a As New Data.RowDeletingEventArgs(rowHandle, item)
            RaiseEvent RowDeleting(Me, a)
            If a.Cancel Then Return
            If TypeOf item Is DataRowView Then
                CType(item, DataRowView).Delete()
            Else
                wLista.RemoveAt(GetDataSourceRowIndex(rowHandle))
            End If
            AtualizarRodape()
        End Sub
        ' A row typed in the new item row, added to the DataSource.
        Friend Function IncluirLinha(valores As Dictionary(Of String, Object)) As Boolean
            Dim fonte = TryCast(wLista, IBindingList)
            If fonte Is Nothing OrElse Not fonte.AllowNew Then Return False
            Dim props = ListBindingHelper.GetListItemProperties(wLista)
            Dim item = fonte.AddNew()
            Try
                For Each kv In valores
                    Dim p = props.Find(kv.Key, True)
                    If p Is Nothing OrElse p.IsReadOnly Then Continue For
                    Dim tipo = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
                    p.SetValue(item, If(TypeOf kv.Value Is String AndAlso tipo IsNot GetType(String) AndAlso tipo IsNot GetType(Object), Convert.ChangeType(kv.Value, tipo, Globalization.CultureInfo.CurrentCulture), kv.Value))
                Next
                TryCast(item, IEditableObject)?.EndEdit()
                TryCast(wLista, BindingSource)?.EndEdit()
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException OrElse TypeOf ex Is ArgumentException
                TryCast(item, IEditableObject)?.CancelEdit()
                TryCast(wLista, BindingSource)?.CancelEdit()
                Return False
            End Try
            AtualizarRodape()
            Return True
        End Function
        Public Sub DeleteSelectedRows()
            For Each h In GetSelectedRows().OrderByDescending(Function(i) i)
                DeleteRow(h)
            Next
        End Sub
        Public Function PostEditor() As Boolean
            Return Grid Is Nothing OrElse Grid.Tabela.EndEdit()
        End Function
        ''' <summary>
        ''' The updateEditorValue argument is ignored and the whole table is repainted. In
        ''' DevExpress, passing True reloads the active editor's value from the data source.
        ''' </summary>
        Public Sub RefreshEditor(updateEditorValue As Boolean)
            Grid?.Tabela.Refresh()
        End Sub

        Public Overrides Sub ShowPrintPreview()
            Dim cols = Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
            Dim linhas = Enumerable.Range(0, RowCount).Select(Function(h) cols.Select(Function(c) GetRowCellDisplayText(h, c)).ToArray())
            Visualizacao.Mostrar(Name, cols.Select(Function(c) c.GetCaption).ToArray(), linhas)
        End Sub

        ' Layout: place, visibility and width of each column, kept in an XML file.
        Public Sub SaveLayoutToXml(path As String)
            Using f = IO.File.Create(path)
                SaveLayoutToStream(f)
            End Using
        End Sub
        ''' <summary>
        ''' Only the name, field name, visible index and width of each column are written, whereas a
        ''' DevExpress layout also holds the view's sorting, filtering and other options in its own
        ''' property elements.
        ''' </summary>
        Public Sub SaveLayoutToStream(stream As IO.Stream)
            Sincronizar()
            Dim x As New Xml.XmlDocument
            Dim raiz = x.AppendChild(x.CreateElement("XtraSerializer"))
            For Each c In Columns
                Dim e = x.CreateElement("Column")
                e.SetAttribute("Name", c.Name) : e.SetAttribute("FieldName", c.FieldName)
                e.SetAttribute("VisibleIndex", c.VisibleIndex.ToString()) : e.SetAttribute("Width", c.Width.ToString())
                raiz.AppendChild(e)
            Next
            x.Save(stream)
        End Sub
        Public Sub RestoreLayoutFromXml(path As String)
            Using f = IO.File.OpenRead(path)
                RestoreLayoutFromStream(f)
            End Using
        End Sub
        ''' <summary>
        ''' Only the visible index and width are restored. Columns are matched by name first and
        ''' then by field name, and an entry with no matching column is skipped.
        ''' </summary>
        Public Sub RestoreLayoutFromStream(stream As IO.Stream)
            Dim x As New Xml.XmlDocument
            x.Load(stream)
            wLigando = True
            Try
                For Each e As Xml.XmlElement In x.SelectNodes("/XtraSerializer/Column")
                    Dim c = If(Columns.ColumnByName(e.GetAttribute("Name")), Columns.ColumnByFieldName(e.GetAttribute("FieldName")))
                    If c Is Nothing Then Continue For
                    c.VisibleIndex = CInt(e.GetAttribute("VisibleIndex"))
                    c.Width = CInt(e.GetAttribute("Width"))
                Next
            Finally
                wLigando = False
            End Try
            ColunasMudaram()
        End Sub
        ' Takes the widths and order the user gave the table's columns.
        Private Sub Sincronizar()
            Dim t = Grid?.Tabela
            If t Is Nothing OrElse t.Columns.Count = 0 Then Return
            wLigando = True
            Try
                For Each dc As DataGridViewColumn In t.Columns
                    Dim c = TryCast(dc.Tag, GridColumn)
                    If c Is Nothing Then Continue For
                    c.Width = dc.Width : c.VisibleIndex = dc.DisplayIndex
                Next
            Finally
                wLigando = False
            End Try
        End Sub
    End Class
End Namespace
