' Stands in for the DevExpress library (not served by any registry): the DevExpress.XtraGrid views this program calls.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base
    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public Class RowObjectEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, row As Object)
            Me.RowHandle = rowHandle : Me.Row = row
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
    End Class
    Public Delegate Sub RowObjectEventHandler(sender As Object, e As RowObjectEventArgs)
    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle : Me.Column = column : Me.Value = value
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class
    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)
    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle : Me.FocusedRowHandle = focusedRowHandle
        End Sub
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class
    Public Delegate Sub FocusedRowChangedEventHandler(sender As Object, e As FocusedRowChangedEventArgs)
    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs
        Public Property Column As GridColumn
        Public Property Value As Object
        Public Property DisplayText As String
        Public Property ListSourceRowIndex As Integer
        Public Property GroupRowHandle As Integer
    End Class
    Public Delegate Sub CustomColumnDisplayTextEventHandler(sender As Object, e As CustomColumnDisplayTextEventArgs)
    Public Class CustomColumnDataEventArgs
        Inherits EventArgs
        Public Property Column As GridColumn
        Public Property ListSourceRowIndex As Integer
        Public Property Value As Object
        Public Property IsGetData As Boolean
        Public Property Row As Object
    End Class
    Public Delegate Sub CustomColumnDataEventHandler(sender As Object, e As CustomColumnDataEventArgs)

    ' What every view has: its name, its grid and the mouse and key events of the grid's table.
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Private wGrid As GridControl
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property GridControl As GridControl
            Get
                Return wGrid
            End Get
            Set(value As GridControl)
                AtribuirGrid(value)
            End Set
        End Property
        ' Only the grid's main view answers the table's events.
        Friend Function Ativa() As Boolean
            Return wGrid IsNot Nothing AndAlso wGrid.MainView Is Me
        End Function
        Friend Sub AtribuirGrid(g As GridControl)
            If g Is wGrid Then Return
            wGrid = g
            If g IsNot Nothing Then PrenderTabela(g.Tabela)
        End Sub
        Public Event DoubleClick As EventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseUp As MouseEventHandler
        Public Event MouseMove As MouseEventHandler
        Public Event MouseWheel As MouseEventHandler
        Public Event MouseEnter As EventHandler
        Public Event MouseLeave As EventHandler
        ' The table's events reach the view while it is the main view of that table's grid.
        Protected Function DaTabela(s As Object) As Boolean
            Return Ativa() AndAlso s Is wGrid.Tabela
        End Function
        Protected Overridable Sub PrenderTabela(t As DataGridView)
            AddHandler t.DoubleClick, Sub(s, e) If DaTabela(s) Then RaiseEvent DoubleClick(Me, DXMouseEventArgs.GetMouseArgs(e))
            AddHandler t.MouseDown, Sub(s, e) If DaTabela(s) Then RaiseEvent MouseDown(Me, e)
            AddHandler t.MouseUp, Sub(s, e) If DaTabela(s) Then RaiseEvent MouseUp(Me, e)
            AddHandler t.MouseMove, Sub(s, e) If DaTabela(s) Then RaiseEvent MouseMove(Me, e)
            AddHandler t.MouseWheel, Sub(s, e) If DaTabela(s) Then RaiseEvent MouseWheel(Me, e)
            AddHandler t.MouseEnter, Sub(s, e) If DaTabela(s) Then RaiseEvent MouseEnter(Me, e)
            AddHandler t.MouseLeave, Sub(s, e) If DaTabela(s) Then RaiseEvent MouseLeave(Me, e)
        End Sub
        Friend Overridable Sub Ligar()
        End Sub
        Public Overridable Sub RefreshData()
            Ligar()
        End Sub
        Public Function Focus() As Boolean
            Return wGrid IsNot Nothing AndAlso wGrid.Tabela.Focus()
        End Function
        Public Overridable Sub ShowPrintPreview()
        End Sub
        ''' <summary>
        ''' Print only calls ShowPrintPreview, whose body is empty in this stub, so nothing is
        ''' printed or previewed, unlike DevExpress, where Print sends the view to the printer and
        ''' ShowPrintPreview opens a preview window.
        ''' </summary>
        Public Sub Print()
            ShowPrintPreview()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ViewActiveFilter
        Private ReadOnly wView As ColumnView
        Public Sub New(view As ColumnView)
            wView = view
        End Sub
        ''' <summary>
        ''' Gives 1 for any non-empty filter string and 0 otherwise, whereas DevExpress counts one
        ''' entry per filtered column; for example, filters on two columns give 2 there but 1 here.
        ''' </summary>
        Public ReadOnly Property Count As Integer
            Get
                Return If(wView.ActiveFilterString = "", 0, 1)
            End Get
        End Property
        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return Count = 0
            End Get
        End Property
        Public Sub Clear()
            wView.ActiveFilterString = ""
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum GridMultiSelectMode
        RowSelect
        CellSelect
        CheckBoxRowSelect
    End Enum
    Public Enum DrawFocusRectStyle
        None
        CellFocus
        RowFocus
        RowFullFocus
    End Enum
    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum
    Public Enum GroupFooterShowMode
        Hidden
        VisibleIfExpanded
        VisibleAlways
    End Enum

    Public Class GridViewAppearances
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property GroupRow As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property GroupPanel As New AppearanceObject
    End Class
    Public Class GridOptionsView
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowFooter As Boolean
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowIndicator As Boolean = True
        Public Property ShowColumnHeaders As Boolean = True
        Public Property RowAutoHeight As Boolean
        Public Property AllowCellMerge As Boolean
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property NewItemRowPosition As NewItemRowPosition
        Public Property GroupFooterShowMode As GroupFooterShowMode
        Public Property ShowFilterPanelMode As Base.ShowFilterPanelMode
    End Class
    Public Class GridOptionsSelection
        Public Property MultiSelect As Boolean
        Public Property MultiSelectMode As GridMultiSelectMode
        Public Property EnableAppearanceFocusedCell As Boolean = True
    End Class
    Public Class GridOptionsCustomization
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowRowSizing As Boolean
    End Class
    Public Class GridOptionsDetail
        Public Property EnableMasterViewMode As Boolean = True
        Public Property ShowDetailTabs As Boolean = True
        Public Property EnableDetailToolTip As Boolean
    End Class
    Public Class GridOptionsNavigation
        Public Property EnterMoveNextColumn As Boolean
    End Class
    Public Class GridOptionsPrint
        Public Property PrintFooter As Boolean = True
        Public Property UsePrintStyles As Boolean = True
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property AutoWidth As Boolean = True
    End Class
    Public Class GridOptionsFilter
        Public Property AllowColumnMRUFilterList As Boolean = True
    End Class
    Public Class GridOptionsFind
        Public Property AlwaysVisible As Boolean
    End Class
    Public Class GridOptionsMenu
        Public Property EnableFooterMenu As Boolean = True
    End Class

    Public Class RowCellClickEventArgs
        Inherits MouseEventArgs
        Public Sub New(e As MouseEventArgs, rowHandle As Integer, column As GridColumn, cellValue As Object)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.RowHandle = rowHandle : Me.Column = column : Me.CellValue = cellValue
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property Handled As Boolean
    End Class
    Public Delegate Sub RowCellClickEventHandler(sender As Object, e As RowCellClickEventArgs)

    ' A table view: shows the bound rows through the DataGridView of its GridControl.
    Public Class GridView
        Inherits Base.ColumnView
        Public Sub New()
        End Sub
        Public Sub New(grid As GridControl)
            GridControl = grid
        End Sub
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property AppearancePrint As New GridViewAppearances
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint
        Public ReadOnly Property OptionsFilter As New GridOptionsFilter
        Public ReadOnly Property OptionsFind As New GridOptionsFind
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property GroupSummary As New GridGroupSummaryItemCollection With {.Dono = Function() Me}
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property RowHeight As Integer = -1
        Public Property GroupRowHeight As Integer = -1
        Public Property GroupFormat As String = ""
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property CustomizationFormBounds As Rectangle
        Public Property GroupCount As Integer
        Public Event RowCellClick As RowCellClickEventHandler

        Friend Overrides ReadOnly Property ModoPainelFiltro As Base.ShowFilterPanelMode
            Get
                Return OptionsView.ShowFilterPanelMode
            End Get
        End Property
        Friend Overrides Sub AplicarOpcoes(t As DataGridView)
            t.MultiSelect = OptionsSelection.MultiSelect
            t.ColumnHeadersVisible = OptionsView.ShowColumnHeaders
            t.RowHeadersVisible = OptionsView.ShowIndicator
            If RowHeight > 0 Then t.RowTemplate.Height = RowHeight
            If ColumnPanelRowHeight > 0 Then
                t.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                t.ColumnHeadersHeight = ColumnPanelRowHeight
            End If
            If OptionsView.RowAutoHeight Then t.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            t.AllowUserToResizeRows = OptionsCustomization.AllowRowSizing
            If Not Appearance.FocusedRow.BackColor.IsEmpty Then t.DefaultCellStyle.SelectionBackColor = Appearance.FocusedRow.BackColor
            If Not Appearance.FocusedRow.ForeColor.IsEmpty Then t.DefaultCellStyle.SelectionForeColor = Appearance.FocusedRow.ForeColor
            If Appearance.HeaderPanel.Font IsNot Nothing Then t.ColumnHeadersDefaultCellStyle.Font = Appearance.HeaderPanel.Font
            Grid.MontarFiltros(OptionsView.ShowAutoFilterRow, Sub() FiltroAutomatico = Grid.TextoDosFiltros())
            Grid.MontarNovaLinha(OptionsView.NewItemRowPosition)
            Grid.Rodape.Visible = OptionsView.ShowFooter AndAlso Columns.Any(Function(c) c.Summary.Any(Function(s) s.SummaryType <> Data.SummaryItemType.None))
        End Sub
        Friend Overrides Sub CliqueCelula(e As DataGridViewCellMouseEventArgs, coluna As GridColumn)
            Dim m As New MouseEventArgs(e.Button, e.Clicks, e.X, e.Y, 0)
            If coluna IsNot Nothing Then RaiseEvent RowCellClick(Me, New RowCellClickEventArgs(m, e.RowIndex, coluna, GetRowCellValue(e.RowIndex, coluna)))
            ' A click on an editable cell reaches its column's editor (the in-place editor raises the item's Click).
            If coluna IsNot Nothing AndAlso coluna.ColumnEdit IsNot Nothing AndAlso coluna.OptionsColumn.AllowEdit Then coluna.ColumnEdit.RaiseClick(coluna.ColumnEdit, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' Always False in this stub, because it builds no group rows, whereas DevExpress returns
        ''' True for the handles of group rows.
        ''' </summary>
        Public Function IsGroupRow(rowHandle As Integer) As Boolean
            Return False
        End Function
        ''' <summary>
        ''' The rowHandle argument is ignored and the item is computed over every data row, handles
        ''' 0 to RowCount - 1, so each group gets the whole view's value; DevExpress computes it
        ''' over that group's rows only.
        ''' </summary>
        Public Function GetGroupSummaryValue(rowHandle As Integer, item As GridGroupSummaryItem) As Object
            Return item.Calcular(Me, Enumerable.Range(0, RowCount), False)
        End Function
        ''' <summary>
        ''' Expanding and collapsing groups does nothing in this stub, unlike DevExpress, which
        ''' changes which rows of the group are shown.
        ''' </summary>
        Public Sub ExpandAllGroups()
        End Sub
        Public Sub CollapseAllGroups()
        End Sub
        Public Sub ExpandGroupRow(rowHandle As Integer)
        End Sub
        Public Sub ClearGrouping()
            For Each c In Columns
                c.GroupIndex = -1
            Next
            GroupCount = 0
        End Sub
        ''' <summary>
        ''' Master rows neither expand nor collapse in this stub, while DevExpress opens and closes
        ''' the row's detail view.
        ''' </summary>
        Public Sub ExpandMasterRow(rowHandle As Integer)
        End Sub
        Public Sub CollapseMasterRow(rowHandle As Integer)
        End Sub
        Public Function CalcHitInfo(pt As Point) As ViewInfo.GridHitInfo
            Dim r As New ViewInfo.GridHitInfo
            If Grid Is Nothing Then Return r
            Dim h = Grid.Tabela.HitTest(pt.X, pt.Y)
            If h.RowIndex >= 0 Then r.RowHandle = h.RowIndex
            If h.ColumnIndex >= 0 Then r.Column = TryCast(Grid.Tabela.Columns(h.ColumnIndex).Tag, GridColumn)
            r.InRow = h.Type = DataGridViewHitTestType.Cell OrElse h.Type = DataGridViewHitTestType.RowHeader
            Return r
        End Function
        Public Function CalcHitInfo(x As Integer, y As Integer) As ViewInfo.GridHitInfo
            Return CalcHitInfo(New Point(x, y))
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
    Public Class GridHitInfo
        Public Property RowHandle As Integer = GridControl.InvalidRowHandle
        Public Property Column As GridColumn
        Public Property InRow As Boolean
    End Class
End Namespace
