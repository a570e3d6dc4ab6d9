' Stands in for the DevExpress library (not served by any registry): the DevExpress.XtraGrid control, columns and summaries this program calls.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid
    Public Enum ColumnFilterMode
        Value
        DisplayText
    End Enum
    Public Enum FormatConditionEnum
        None
        Equal
        NotEqual
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
        Expression
    End Enum

    ' Shows the rows of its DataSource in a DataGridView, through the columns of its MainView.
    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize
        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Friend ReadOnly Tabela As New DataGridView
        Friend ReadOnly Rodape As New Label
        Friend ReadOnly Filtros As New Panel With {.Dock = DockStyle.Top, .Height = 24, .Visible = False}
        ' The filter panel: the filter the program set, a check box that turns it off and on, and a button that clears it.
        Friend ReadOnly PainelFiltro As New Panel With {.Dock = DockStyle.Bottom, .Height = 24, .Visible = False}
        Friend ReadOnly FiltroLigado As New CheckBox With {.Dock = DockStyle.Fill, .AutoEllipsis = True}
        Friend ReadOnly LimparFiltro As New Button With {.Text = "X", .Dock = DockStyle.Left, .Width = 24}
        Friend ReadOnly NovaLinha As New DataGridView With {.Visible = False, .ColumnHeadersVisible = False, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .AllowUserToResizeRows = False, .ScrollBars = ScrollBars.None, .RowHeadersWidth = 24, .BackgroundColor = SystemColors.Window}
        Private wFonte As Object, wMembro As String = "", wView As BaseView, wIniciando As Boolean

        Public Sub New()
            Tabela.Dock = DockStyle.Fill
            Tabela.AutoGenerateColumns = False
            Tabela.AllowUserToAddRows = False
            Tabela.AllowUserToDeleteRows = False
            Tabela.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            Tabela.MultiSelect = False
            Tabela.RowHeadersWidth = 24
            Tabela.BackgroundColor = SystemColors.Window
            Rodape.Dock = DockStyle.Bottom
            Rodape.Height = 22
            Rodape.TextAlign = ContentAlignment.MiddleLeft
            Rodape.Visible = False
            Controls.Add(Tabela)
            Controls.Add(NovaLinha)
            Controls.Add(Rodape)
            Controls.Add(Filtros)
            PainelFiltro.Controls.Add(FiltroLigado)
            PainelFiltro.Controls.Add(LimparFiltro)
            Controls.Add(PainelFiltro)
            AddHandler FiltroLigado.CheckedChanged, Sub() If TypeOf wView Is ColumnView Then CType(wView, ColumnView).FiltroAplicado = FiltroLigado.Checked
            AddHandler LimparFiltro.Click, Sub() If TypeOf wView Is ColumnView Then CType(wView, ColumnView).ActiveFilterString = ""
            AddHandler Tabela.Scroll, Sub() PosicionarFiltros()
            AddHandler Tabela.ColumnWidthChanged, Sub() PosicionarFiltros()
            AddHandler Tabela.Scroll, Sub() PosicionarNovaLinha()
            AddHandler Tabela.ColumnWidthChanged, Sub() PosicionarNovaLinha()
            AddHandler NovaLinha.Leave, Sub() GravarNovaLinha()
            AddHandler Tabela.ColumnDisplayIndexChanged, Sub() PosicionarFiltros()
            AddHandler Tabela.RowHeadersWidthChanged, Sub() PosicionarFiltros()
            AddHandler Tabela.Click, Sub(s, e) OnClick(e)
            AddHandler Tabela.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler Tabela.MouseDoubleClick, Sub(s, e) OnMouseDoubleClick(e)
            AddHandler Tabela.KeyDown, Sub(s, e) RaiseEvent ProcessGridKey(Me, e)
        End Sub

        Public Event ProcessGridKey As KeyEventHandler
        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property RepositoryItems As New List(Of XtraEditors.Repository.RepositoryItem)
        Public ReadOnly Property LevelTree As New GridLevelNode
        Public Property MenuManager As Object
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel

        Public Property DataSource As Object
            Get
                Return wFonte
            End Get
            Set(value As Object)
                wFonte = value : Ligar()
            End Set
        End Property
        Public Property DataMember As String
            Get
                Return wMembro
            End Get
            Set(value As String)
                wMembro = If(value, "") : Ligar()
            End Set
        End Property
        Public Property MainView As BaseView
            Get
                Return wView
            End Get
            Set(value As BaseView)
                wView = value
                If value IsNot Nothing Then
                    If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                    value.AtribuirGrid(Me)
                End If
                Ligar()
            End Set
        End Property
        Public ReadOnly Property Views As List(Of BaseView)
            Get
                Return ViewCollection
            End Get
        End Property
        Friend ReadOnly Property Iniciando As Boolean
            Get
                Return wIniciando
            End Get
        End Property

        ' The auto filter row: a box over each column; what is typed keeps the rows whose text contains it.
        Friend Sub MontarFiltros(mostrar As Boolean, mudou As Action)
            Filtros.Controls.Clear()
            Filtros.Visible = mostrar
            If Not mostrar Then Return
            For Each dc As DataGridViewColumn In Tabela.Columns
                Dim c = TryCast(dc.Tag, Columns.GridColumn)
                Dim caixa As New TextBox With {.Tag = dc, .Enabled = dc.DataPropertyName <> "" AndAlso c IsNot Nothing AndAlso c.OptionsFilter.AllowFilter AndAlso c.OptionsFilter.AllowAutoFilter}
                AddHandler caixa.TextChanged, Sub() mudou()
                Filtros.Controls.Add(caixa)
            Next
            PosicionarFiltros()
        End Sub
        Friend Function TextoDosFiltros() As String
            Dim partes As New List(Of String)
            For Each caixa As TextBox In Filtros.Controls
                If caixa.Text = "" Then Continue For
                Dim texto = caixa.Text.Replace("'", "''").Replace("[", "[[]").Replace("*", "[*]").Replace("%", "[%]")
                partes.Add("Convert([" & CType(caixa.Tag, DataGridViewColumn).DataPropertyName & "], 'System.String') LIKE '%" & texto & "%'")
            Next
            Return String.Join(" AND ", partes)
        End Function
        Private Sub PosicionarFiltros()
            If Not Filtros.Visible Then Return
            For Each caixa As TextBox In Filtros.Controls
                Dim dc = CType(caixa.Tag, DataGridViewColumn)
                If dc.DataGridView Is Nothing Then Continue For
                Dim r = Tabela.GetColumnDisplayRectangle(dc.Index, False)
                caixa.Visible = r.Width > 0
                caixa.SetBounds(r.X, 1, r.Width, 22)
            Next
        End Sub

        ' The new item row (NewItemRowPosition): an empty row over or under the table; what is typed in it
        ' becomes a row of the DataSource once the row is left (or the grid validated), and nothing before.
        Friend Sub MontarNovaLinha(posicao As XtraGrid.Views.Grid.NewItemRowPosition)
            NovaLinha.Columns.Clear()
            NovaLinha.Visible = posicao <> XtraGrid.Views.Grid.NewItemRowPosition.None
            If Not NovaLinha.Visible Then Return
            NovaLinha.Dock = If(posicao = XtraGrid.Views.Grid.NewItemRowPosition.Top, DockStyle.Top, DockStyle.Bottom)
            NovaLinha.RowHeadersVisible = Tabela.RowHeadersVisible
            NovaLinha.RowHeadersWidth = Tabela.RowHeadersWidth
            NovaLinha.RowTemplate.Height = Tabela.RowTemplate.Height
            For Each dc As DataGridViewColumn In Tabela.Columns
                Dim n As DataGridViewColumn = If(TypeOf dc Is DataGridViewCheckBoxColumn, New DataGridViewCheckBoxColumn, New DataGridViewTextBoxColumn)
                n.Name = dc.Name : n.Tag = dc.DataPropertyName : n.Width = dc.Width : n.ReadOnly = dc.ReadOnly
                n.DefaultCellStyle = dc.DefaultCellStyle.Clone()
                NovaLinha.Columns.Add(n)
            Next
            If NovaLinha.Columns.Count > 0 Then NovaLinha.Rows.Add()
            NovaLinha.Height = NovaLinha.RowTemplate.Height + 3
        End Sub
        Private Sub PosicionarNovaLinha()
            If Not NovaLinha.Visible OrElse NovaLinha.Columns.Count <> Tabela.Columns.Count Then Return
            For i = 0 To Tabela.Columns.Count - 1
                NovaLinha.Columns(i).Width = Tabela.Columns(i).Width
            Next
            NovaLinha.HorizontalScrollingOffset = Tabela.HorizontalScrollingOffset
        End Sub
        Private Sub GravarNovaLinha()
            If Not NovaLinha.Visible OrElse NovaLinha.Rows.Count = 0 OrElse TypeOf wView IsNot ColumnView Then Return
            NovaLinha.EndEdit()
            Dim valores As New Dictionary(Of String, Object)
            For Each c As DataGridViewCell In NovaLinha.Rows(0).Cells
                Dim campo = CStr(NovaLinha.Columns(c.ColumnIndex).Tag)
                If campo <> "" AndAlso c.Value IsNot Nothing AndAlso Not IsDBNull(c.Value) AndAlso c.Value.ToString() <> "" Then valores(campo) = c.Value
            Next
            If valores.Count = 0 OrElse Not CType(wView, ColumnView).IncluirLinha(valores) Then Return
            For Each c As DataGridViewCell In NovaLinha.Rows(0).Cells
                c.Value = Nothing
            Next
        End Sub
        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            GravarNovaLinha()
            MyBase.OnValidating(e)
        End Sub

        Friend Sub Ligar()
            If wIniciando OrElse wView Is Nothing Then Return
            wView.Ligar()
        End Sub
        Public Sub RefreshDataSource()
            Ligar()
        End Sub
        Public Sub ShowPrintPreview()
            wView?.ShowPrintPreview()
        End Sub
        Public Sub Print()
            ' In this stub, Print only opens the same preview window as ShowPrintPreview and
            ' prints nothing by itself. In DevExpress, GridControl.Print sends the grid to the
            ' printer.
            wView?.ShowPrintPreview()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            wIniciando = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            wIniciando = False
            Ligar()
        End Sub
        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            Ligar()
        End Sub
    End Class

    ' A print preview of a grid: its rows listed in a window with a Print button.
    Friend Module Visualizacao
        Friend Sub Mostrar(titulo As String, cabecalho As String(), linhas As IEnumerable(Of String()))
            Dim texto As New Text.StringBuilder
            If cabecalho.Length > 0 Then texto.AppendLine(String.Join(vbTab, cabecalho))
            For Each l In linhas
                texto.AppendLine(String.Join(vbTab, l))
            Next
            Using f As New Form With {.Text = titulo, .Width = 800, .Height = 600, .StartPosition = FormStartPosition.CenterScreen}
                Dim caixa As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9), .Text = texto.ToString()}
                Dim imprimir As New Button With {.Text = "Imprimir", .Dock = DockStyle.Bottom}
                AddHandler imprimir.Click, Sub()
                                               Dim doc As New Printing.PrintDocument
                                               Dim resto = texto.ToString()
                                               AddHandler doc.PrintPage, Sub(s, e)
                                                                             Dim n As Integer, l As Integer
                                                                             e.Graphics.MeasureString(resto, caixa.Font, e.MarginBounds.Size, StringFormat.GenericTypographic, n, l)
                                                                             e.Graphics.DrawString(resto.Substring(0, n), caixa.Font, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)
                                                                             resto = resto.Substring(n)
                                                                             e.HasMorePages = resto.Length > 0
                                                                         End Sub
                                               Using d As New PrintDialog With {.Document = doc}
                                                   If d.ShowDialog() = DialogResult.OK Then doc.Print()
                                               End Using
                                           End Sub
                f.Controls.Add(caixa)
                f.Controls.Add(imprimir)
                f.ShowDialog()
            End Using
        End Sub
    End Module

    Public Class GridLevelNode
        Public Property RelationName As String
        Public Property LevelTemplate As BaseView
        Public ReadOnly Property Nodes As New GridLevelNodeCollection
    End Class
    Public Class GridLevelNodeCollection
        Inherits List(Of GridLevelNode)
        Public Overloads Sub Add(relationName As String, template As BaseView)
            Add(New GridLevelNode With {.RelationName = relationName, .LevelTemplate = template})
        End Sub
    End Class

    ' A total worked out over the view's rows: sum, count, average, min, max or by the CustomSummaryCalculate event.
    Public Class GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As Data.SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType : Me.FieldName = fieldName : Me.DisplayFormat = displayFormat
        End Sub
        Public Sub New(summaryType As Data.SummaryItemType, fieldName As String, displayFormat As String, tag As Object)
            Me.New(summaryType, fieldName, displayFormat)
            Me.Tag = tag
        End Sub
        Public Property SummaryType As Data.SummaryItemType = Data.SummaryItemType.None
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Public Property Tag As Object
        Public Property Mode As Integer
        Friend Property Dono As Func(Of ColumnView)
        Private wValor As Object
        ' Worked out again on each read from the rows the view shows.
        Public Property SummaryValue As Object
            Get
                Dim v = Dono?.Invoke()
                If v IsNot Nothing Then Return Calcular(v, Enumerable.Range(0, v.RowCount), TypeOf Me IsNot GridGroupSummaryItem)
                Return wValor
            End Get
            Set(value As Object)
                wValor = value
            End Set
        End Property
        Public ReadOnly Property SummaryText As String
            Get
                Return GetDisplayText(SummaryValue, False)
            End Get
        End Property
        Public Function GetDisplayText(value As Object, isExport As Boolean) As String
            If SummaryType = Data.SummaryItemType.None OrElse value Is Nothing Then Return ""
            Dim f = If(DisplayFormat, "")
            If f = "" Then Return Convert.ToString(value)
            If Not f.Contains("{") Then f = "{0:" & f & "}"
            Return String.Format(f, value)
        End Function
        ' Works the total out from the field values of the rows.
        Friend Function Calcular(view As ColumnView, linhas As IEnumerable(Of Integer), total As Boolean) As Object
            Dim soma As Decimal = 0, n As Integer = 0, menor As Object = Nothing, maior As Object = Nothing
            Dim e As Data.CustomSummaryEventArgs = Nothing
            If SummaryType = Data.SummaryItemType.Custom Then
                e = New Data.CustomSummaryEventArgs With {.Item = Me, .IsTotalSummary = total, .SummaryProcess = Data.CustomSummaryProcess.Start}
                view.RaiseCustomSummary(e)
            End If
            For Each h In linhas
                Dim v = If(FieldName = "", Nothing, view.GetRowCellValue(h, FieldName))
                Select Case SummaryType
                    Case Data.SummaryItemType.Custom
                        e.SummaryProcess = Data.CustomSummaryProcess.Calculate : e.RowHandle = h : e.FieldValue = v
                        view.RaiseCustomSummary(e)
                    Case Data.SummaryItemType.[Count]
                        n += 1
                    Case Else
                        If v Is Nothing OrElse IsDBNull(v) Then Continue For
                        n += 1
                        If TypeOf v Is IComparable AndAlso Not TypeOf v Is String Then
                            If menor Is Nothing OrElse CType(v, IComparable).CompareTo(menor) < 0 Then menor = v
                            If maior Is Nothing OrElse CType(v, IComparable).CompareTo(maior) > 0 Then maior = v
                        End If
                        If IsNumeric(v) Then soma += CDec(v)
                End Select
            Next
            Select Case SummaryType
                Case Data.SummaryItemType.Custom
                    e.SummaryProcess = Data.CustomSummaryProcess.Finalize
                    view.RaiseCustomSummary(e)
                    wValor = e.TotalValue
                Case Data.SummaryItemType.Sum : wValor = soma
                Case Data.SummaryItemType.[Count] : wValor = n
                Case Data.SummaryItemType.Average : wValor = If(n = 0, CType(0D, Object), soma / n)
                Case Data.SummaryItemType.Min : wValor = menor
                Case Data.SummaryItemType.Max : wValor = maior
                Case Else : wValor = Nothing
            End Select
            Return wValor
        End Function
    End Class
    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As Data.SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
        Public Sub New(summaryType As Data.SummaryItemType, fieldName As String, displayFormat As String, tag As Object)
            MyBase.New(summaryType, fieldName, displayFormat, tag)
        End Sub
    End Class
    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As Data.SummaryItemType, fieldName As String, showInColumn As GridColumn, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
            Me.ShowInGroupColumnFooter = showInColumn
        End Sub
        Public Sub New(summaryType As Data.SummaryItemType, fieldName As String, showInColumn As GridColumn, displayFormat As String, tag As Object)
            Me.New(summaryType, fieldName, showInColumn, displayFormat)
            Me.Tag = tag
        End Sub
        Public Property ShowInGroupColumnFooter As GridColumn
    End Class
    Public Class GridSummaryItemCollection
        Inherits List(Of GridSummaryItem)
        Friend Property Mudou As Action
        Friend Property Dono As Func(Of ColumnView)
        Public Overloads Sub Add(item As GridSummaryItem)
            item.Dono = Dono
            MyBase.Add(item) : Mudou?.Invoke()
        End Sub
        Public Overloads Function Add(summaryType As Data.SummaryItemType, fieldName As String, displayFormat As String) As GridSummaryItem
            Dim it As New GridColumnSummaryItem(summaryType, fieldName, displayFormat)
            Add(it)
            Return it
        End Function
        Public Overloads Function Add(summaryType As Data.SummaryItemType, fieldName As String) As GridSummaryItem
            Return Add(summaryType, fieldName, "")
        End Function
        Public Overloads Sub AddRange(items As GridSummaryItem())
            For Each it In items
                it.Dono = Dono
            Next
            MyBase.AddRange(items) : Mudou?.Invoke()
        End Sub
        Public Overloads Sub Clear()
            MyBase.Clear() : Mudou?.Invoke()
        End Sub
    End Class
    Public Class GridGroupSummaryItemCollection
        Inherits GridSummaryItemCollection
        Public Overloads Function Add(summaryType As Data.SummaryItemType, fieldName As String, showInColumn As GridColumn, displayFormat As String) As GridGroupSummaryItem
            Dim it As New GridGroupSummaryItem(summaryType, fieldName, showInColumn, displayFormat)
            Add(it)
            Return it
        End Function
    End Class

    ' Format rules and conditions are kept; the stand-in does not colour cells by them.
    Public Class GridFormatRule
        Public Property Name As String
        Public Property Rule As Object
        Public Property Column As GridColumn
        Public Property ColumnApplyTo As GridColumn
        Public Property ApplyToRow As Boolean
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
    End Class
    Public Class GridFormatRuleCollection
        Inherits List(Of GridFormatRule)
    End Class
    Public Class StyleFormatCondition
        Public Sub New()
        End Sub
        Public Sub New(condition As FormatConditionEnum, column As GridColumn, tag As Object, value1 As Object)
            Me.Condition = condition : Me.Column = column : Me.Tag = tag : Me.Value1 = value1
        End Sub
        Public Sub New(condition As FormatConditionEnum, column As GridColumn, tag As Object, value1 As Object, value2 As Object, applyToRow As Boolean)
            Me.New(condition, column, tag, value1)
            Me.Value2 = value2 : Me.ApplyToRow = applyToRow
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property Condition As FormatConditionEnum
        Public Property Column As GridColumn
        Public Property Expression As String
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property ApplyToRow As Boolean
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
    End Class
    Public Class StyleFormatConditionCollection
        Inherits List(Of StyleFormatCondition)
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Enum FilterPopupMode
        [Default]
        List
        CheckedList
        DateSmart
        DateAlt
        [Date]
        Excel
        Value = List
    End Enum

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowFocus As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowGroup As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowMerge As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowMove As Boolean = True
        Public Property AllowShowHide As Boolean = True
        Public Property FixedWidth As Boolean
        Public Property ShowCaption As Boolean = True
        Public Property TabStop As Boolean = True
    End Class
    Public Class OptionsColumnFilter
        Public Property AllowFilter As Boolean = True
        Public Property AllowAutoFilter As Boolean = True
        Public Property FilterPopupMode As FilterPopupMode
        Public Property FilterBySortField As DefaultBoolean = DefaultBoolean.Default
    End Class

    ' A column of a view: the field it shows, its caption, place, width, format, editor and totals.
    Public Class GridColumn
        Inherits Component
        Private wIndice As Integer = -1, wLargura As Integer = 75, wCaption As String = "", wCampo As String = ""
        Public Sub New()
            Summary.Mudou = Sub() View?.ColunasMudaram()
            Summary.Dono = Function() View
        End Sub
        Public Property View As ColumnView
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property ToolTip As String
        Public Property MinWidth As Integer
        Public Property MaxWidth As Integer
        Public Property FilterMode As ColumnFilterMode
        Public Property UnboundExpression As String = ""
        Public Property UnboundType As Data.UnboundColumnType
        Public Property UnboundDataType As Type
        Public Property GroupIndex As Integer = -1
        Public Property SortOrder As Data.ColumnSortOrder
        Public Property SortIndex As Integer = -1
        Public Property ColumnEdit As XtraEditors.Repository.RepositoryItem
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property GroupFormat As New FormatInfo
        Public ReadOnly Property Summary As New GridSummaryItemCollection
        Public Property FieldName As String
            Get
                Return wCampo
            End Get
            Set(value As String)
                wCampo = If(value, "") : View?.ColunasMudaram()
            End Set
        End Property
        Public Property Caption As String
            Get
                Return wCaption
            End Get
            Set(value As String)
                wCaption = If(value, "") : View?.ColunasMudaram()
            End Set
        End Property
        Public ReadOnly Property GetCaption As String
            Get
                Return If(wCaption <> "", wCaption, wCampo)
            End Get
        End Property
        Public Property Width As Integer
            Get
                Return wLargura
            End Get
            Set(value As Integer)
                wLargura = value : View?.ColunasMudaram()
            End Set
        End Property
        Public Property VisibleIndex As Integer
            Get
                Return wIndice
            End Get
            Set(value As Integer)
                wIndice = Math.Max(value, -1) : View?.ColunasMudaram()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return wIndice >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                If Not value Then
                    VisibleIndex = -1
                ElseIf View Is Nothing Then
                    VisibleIndex = 0
                Else
                    VisibleIndex = View.Columns.Select(Function(c) c.VisibleIndex).DefaultIfEmpty(-1).Max() + 1
                End If
            End Set
        End Property
        Public ReadOnly Property IsUnbound As Boolean
            Get
                Return UnboundType <> Data.UnboundColumnType.Bound OrElse UnboundExpression <> ""
            End Get
        End Property
        ' The first total of the column.
        Public Property SummaryItem As GridColumnSummaryItem
            Get
                If Summary.Count = 0 Then Summary.Add(New GridColumnSummaryItem With {.FieldName = wCampo})
                Return CType(Summary(0), GridColumnSummaryItem)
            End Get
            Set(value As GridColumnSummaryItem)
                Summary.Clear()
                If value IsNot Nothing Then Summary.Add(value)
            End Set
        End Property
        Public ReadOnly Property SummaryText As String
            Get
                Return If(Summary.Count = 0, "", Summary(0).SummaryText)
            End Get
        End Property
        Public Sub Group()
            GroupIndex = 0
        End Sub
        Public Sub UnGroup()
            GroupIndex = -1
        End Sub
        Public Overrides Function ToString() As String
            Return GetCaption
        End Function
    End Class
    Public Class GridColumnCollection
        Inherits ObjectModel.Collection(Of GridColumn)
        Private ReadOnly wView As ColumnView
        Public Sub New(view As ColumnView)
            wView = view
        End Sub
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property
        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
        End Function
        Public Function ColumnByName(name As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function
        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub
        Public Function AddField(fieldName As String) As GridColumn
            Dim c As New GridColumn With {.FieldName = fieldName, .Name = "col" & fieldName}
            Add(c)
            Return c
        End Function
        ' A column already in the view is not added again.
        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            If Contains(item) Then Return
            MyBase.InsertItem(index, item)
            item.View = wView
            wView?.ColunasMudaram()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            wView?.ColunasMudaram()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            wView?.ColunasMudaram()
        End Sub
    End Class

    Public Class GridColumnSortInfo
        Public Sub New()
        End Sub
        Public Sub New(column As GridColumn, sortOrder As Data.ColumnSortOrder)
            Me.Column = column : Me.SortOrder = sortOrder
        End Sub
        Public Property Column As GridColumn
        Public Property SortOrder As Data.ColumnSortOrder
    End Class
    Public Class GridColumnSortInfoCollection
        Inherits List(Of GridColumnSortInfo)
        Friend Property Mudou As Action
        Public Overloads Sub AddRange(items As GridColumnSortInfo())
            MyBase.AddRange(items) : Mudou?.Invoke()
        End Sub
        Public Overloads Sub Add(item As GridColumnSortInfo)
            MyBase.Add(item) : Mudou?.Invoke()
        End Sub
        Public Overloads Sub Clear()
            MyBase.Clear() : Mudou?.Invoke()
        End Sub
    End Class
End Namespace
