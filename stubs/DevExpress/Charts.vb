' Stands in for the DevExpress charting library (not served by any registry): a chart that holds its series and draws their points as plain bars.
Namespace DevExpress.XtraCharts.Printing
    Public Enum PrintSizeMode
        None
        Stretch
        Zoom
        Fit
    End Enum
End Namespace

Namespace DevExpress.XtraCharts
    Public Enum ScaleType
        Qualitative
        Numerical
        DateTime
        Auto
    End Enum
    Public Enum ViewType
        Bar
        Pie
    End Enum
    Public Enum AggregateFunction
        None
        Average
        Sum
        Minimum
        Maximum
        Count
    End Enum
    Public Enum DashStyle
        Empty
        Solid
        Dash
        Dot
        DashDot
        DashDotDot
    End Enum
    Public Enum MarkerKind
        Square
        Diamond
        Triangle
        Circle
    End Enum
    Public Enum LegendMarkerMode
        None
        Marker
        CheckBox
        MarkerAndCheckBox
    End Enum
    Public Enum SortingMode
        None
        Ascending
        Descending
    End Enum

    Public Class ChartElement
        Implements System.ComponentModel.ISupportInitialize
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LineStyle
        Public Property Thickness As Integer = 1
        Public Property DashStyle As DashStyle = DashStyle.Solid
    End Class
    Public Class MarkerOptions
        Public Property Kind As MarkerKind
    End Class

    Public Class SeriesViewBase
        Inherits ChartElement
    End Class
    Public Class SideBySideBarSeriesView
        Inherits SeriesViewBase
        Public Property Transparency As Byte
    End Class
    Public Class SideBySideBar3DSeriesView
        Inherits SeriesViewBase
    End Class
    Public Class PieSeriesView
        Inherits SeriesViewBase
    End Class
    Public Class LineSeriesView
        Inherits SeriesViewBase
        Public ReadOnly Property LineMarkerOptions As New MarkerOptions
        Public ReadOnly Property LineStyle As New LineStyle
        Public Property MarkerVisibility As DevExpress.Utils.DefaultBoolean
    End Class

    Public Class SeriesLabelBase
        Inherits ChartElement
        Public Property TextPattern As String = ""
        Public ReadOnly Property LineStyle As New LineStyle
    End Class
    Public Class SideBySideBarSeriesLabel
        Inherits SeriesLabelBase
    End Class
    Public Class PieSeriesLabel
        Inherits SeriesLabelBase
    End Class
    Public Class PointSeriesLabel
        Inherits SeriesLabelBase
    End Class

    Public Class TopNOptions
        Public Property Enabled As Boolean
        Public Property Count As Integer = 5
        Public Property ShowOthers As Boolean = True
        Public Property OthersArgument As String = "Others"
    End Class

    Public Class SeriesPoint
        Public Sub New(argument As Object, ParamArray values As Double())
            Me.Argument = argument : Me.Values = values
        End Sub
        Public Property Argument As Object
        Public Property Values As Double()
    End Class

    Public Class Series
        Inherits ChartElement
        Friend Grafico As ChartControl
        Public Property Name As String = ""
        Public Property SeriesID As Integer
        Public Property Visible As Boolean = True
        Public Property DataSource As Object
        Public Property ArgumentDataMember As String = ""
        Public Property ArgumentScaleType As ScaleType
        Public Property ValueDataMembersSerializable As String = ""
        Public Property Label As SeriesLabelBase
        Public Property LabelsVisibility As DevExpress.Utils.DefaultBoolean
        Public Property View As SeriesViewBase
        Public Property SeriesPointsSorting As SortingMode
        Public Property ToolTipSeriesPattern As String
        Public ReadOnly Property TopNOptions As New TopNOptions
        Public Sub ChangeView(tipo As ViewType)
            View = If(tipo = ViewType.Pie, CType(New PieSeriesView, SeriesViewBase), New SideBySideBarSeriesView)
            Grafico?.Invalidate()
        End Sub

        ' The points read from the data source: argument column and first value column.
        Friend ReadOnly Property Points As List(Of SeriesPoint)
            Get
                ' Points are rebuilt from the bound table on every read and the list is internal
                ' to this stub, so points added from code cannot persist. In DevExpress,
                ' Series.Points is a public collection that code can fill directly.
                Dim lista As New List(Of SeriesPoint)
                Dim tb = DevExpress.XtraReports.UI.XtraReport.TabelaDe(If(DataSource, Grafico?.DataSource), "")
                Dim colValor = ValueDataMembersSerializable.Split(";"c)(0)
                If tb Is Nothing OrElse Not tb.Columns.Contains(ArgumentDataMember) OrElse Not tb.Columns.Contains(colValor) Then Return lista
                For Each r As DataRow In tb.Rows
                    If r.RowState = DataRowState.Deleted Then Continue For
                    Dim v = r(colValor)
                    lista.Add(New SeriesPoint(r(ArgumentDataMember), If(IsDBNull(v), 0, Convert.ToDouble(v))))
                Next
                If TopNOptions.Enabled AndAlso lista.Count > TopNOptions.Count Then
                    Dim ordenada = lista.OrderByDescending(Function(p) p.Values(0)).ToList()
                    lista = ordenada.Take(TopNOptions.Count).ToList()
                    If TopNOptions.ShowOthers Then lista.Add(New SeriesPoint(TopNOptions.OthersArgument, ordenada.Skip(TopNOptions.Count).Sum(Function(p) p.Values(0))))
                End If
                If SeriesPointsSorting = SortingMode.Ascending Then lista = lista.OrderBy(Function(p) Convert.ToString(p.Argument)).ToList()
                If SeriesPointsSorting = SortingMode.Descending Then lista = lista.OrderByDescending(Function(p) Convert.ToString(p.Argument)).ToList()
                Return lista
            End Get
        End Property
    End Class
    Public Class SeriesCollection
        Inherits List(Of Series)
    End Class

    Public Class ChartTitle
        Inherits ChartElement
        Public Property Text As String = ""
        Public Property TitleID As Integer
        Public Property DXFont As DevExpress.Drawing.DXFont
        Public Property TextColor As Color = Color.Black
        Public Property Visible As Boolean = True
    End Class
    Public Class ChartTitleCollection
        Inherits List(Of ChartTitle)
    End Class

    Public Class LegendBorder
        Public Property Visibility As DevExpress.Utils.DefaultBoolean
    End Class
    Public Class Legend
        Public Property LegendID As Integer
        Public Property Name As String
        Public Property Visibility As DevExpress.Utils.DefaultBoolean
        Public Property MarkerMode As LegendMarkerMode
        Public ReadOnly Property Border As New LegendBorder
    End Class

    Public Class ConstantLine
        Inherits ChartElement
        Public Property Name As String
        Public Property ConstantLineID As Integer
        Public Property AxisValueSerializable As String
        Public Property Color As Color
        Public Property LegendText As String
        Public Property Visible As Boolean = True
        Public ReadOnly Property LineStyle As New LineStyle
        Public ReadOnly Property Title As New ChartTitle
    End Class
    Public Class ConstantLineCollection
        Inherits List(Of ConstantLine)
    End Class
    Public Class DateTimeScaleOptions
        Public Property AggregateFunction As AggregateFunction
    End Class
    Public Class Axis
        Public Property VisibleInPanesSerializable As String
        Public Property Visibility As DevExpress.Utils.DefaultBoolean
        Public ReadOnly Property DateTimeScaleOptions As New DateTimeScaleOptions
        Public ReadOnly Property ConstantLines As New ConstantLineCollection
    End Class
    Public Class Diagram
        Inherits ChartElement
    End Class
    Public Class XYDiagram
        Inherits Diagram
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class ChartOptionsPrint
        Public Property SizeMode As DevExpress.XtraCharts.Printing.PrintSizeMode
    End Class

    Public Class ChartHitInfo
        Public Sub New(ponto As SeriesPoint)
            SeriesPoint = ponto
        End Sub
        Public ReadOnly Property SeriesPoint As SeriesPoint
    End Class

    ' The chart: titles on top, then each visible series as one bar per point.
    Public Class ChartControl
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize
        Private ReadOnly wo_areas As New List(Of Tuple(Of Rectangle, SeriesPoint))
        Private wo_fonte As Object
        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
        End Sub
        Public ReadOnly Property Series As New SeriesCollection
        Public ReadOnly Property Titles As New ChartTitleCollection
        Public ReadOnly Property Legend As New Legend
        Public ReadOnly Property SeriesTemplate As New Series
        Public ReadOnly Property OptionsPrint As New ChartOptionsPrint
        Public Property Diagram As Diagram
        Public Property DataSource As Object
            Get
                Return wo_fonte
            End Get
            Set(value As Object)
                If TypeOf wo_fonte Is System.ComponentModel.IBindingList Then RemoveHandler CType(wo_fonte, System.ComponentModel.IBindingList).ListChanged, AddressOf FonteMudou
                wo_fonte = value
                ' Redrawn when the bound rows change, as the chart follows its data source.
                If TypeOf wo_fonte Is System.ComponentModel.IBindingList Then AddHandler CType(wo_fonte, System.ComponentModel.IBindingList).ListChanged, AddressOf FonteMudou
                Invalidate()
            End Set
        End Property
        Public Property SeriesSerializable As Series()
            Get
                Return Series.ToArray()
            End Get
            Set(value As Series())
                Series.Clear()
                For Each s In value
                    s.Grafico = Me
                    Series.Add(s)
                Next
            End Set
        End Property
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Private Sub FonteMudou(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
            Invalidate()
        End Sub

        Public Function CalcHitInfo(pt As Point, Optional considerarLegenda As Boolean = False) As ChartHitInfo
            For Each a In wo_areas
                If a.Item1.Contains(pt) Then Return New ChartHitInfo(a.Item2)
            Next
            Return New ChartHitInfo(Nothing)
        End Function

        ''' <summary>
        ''' Only visible titles, series names and one bar row per point are drawn here. The legend,
        ''' diagram axes, constant lines, label text patterns and line view styles are left out,
        ''' unlike DevExpress, which renders each of them. A series with a pie view is still drawn
        ''' as bars, with the value text shown as its share of the series total.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            wo_areas.Clear()
            Dim g = e.Graphics
            Dim y As Integer = 4
            For Each t In Titles.Where(Function(x) x.Visible)
                Using f As Font = If(t.DXFont IsNot Nothing, t.DXFont.ToFont(), New Font(Font.FontFamily, 12)), pincel As New SolidBrush(t.TextColor)
                    Dim tam = g.MeasureString(t.Text, f)
                    g.DrawString(t.Text, f, pincel, (Width - tam.Width) / 2, y)
                    y += CInt(tam.Height) + 4
                End Using
            Next
            Dim cores = {Color.SteelBlue, Color.IndianRed, Color.SeaGreen, Color.Goldenrod, Color.MediumPurple}
            Dim n As Integer = 0
            For Each s In Series.Where(Function(x) x.Visible)
                Dim pontos = s.Points
                If s.Name <> "" Then
                    g.DrawString(s.Name, Font, Brushes.Black, 4, y)
                    y += Font.Height + 2
                End If
                Dim maximo = If(pontos.Count = 0, 0, pontos.Max(Function(p) Math.Abs(p.Values(0))))
                Dim total = pontos.Sum(Function(p) p.Values(0))
                Using pincel As New SolidBrush(cores(n Mod cores.Length))
                    For Each p In pontos
                        Dim texto = Convert.ToString(p.Argument)
                        ' For a pie view the value text is the point's share of the sum of all its
                        ' points. For example, 30 out of a total of 120 prints "25.0%", and a zero
                        ' total falls back to the plain number. DevExpress draws pie slices
                        ' instead.
                        Dim valor = If(TypeOf s.View Is PieSeriesView AndAlso total <> 0, (p.Values(0) / total).ToString("P1"), p.Values(0).ToString("N2"))
                        g.DrawString(texto, Font, Brushes.Black, 4, y)
                        Dim larguraBarra = If(maximo = 0, 0, CInt((Width / 2 - 80) * Math.Abs(p.Values(0)) / maximo))
                        g.FillRectangle(pincel, Width \ 3, y + 2, larguraBarra, Font.Height - 3)
                        g.DrawString(valor, Font, Brushes.Black, Width \ 3 + larguraBarra + 4, y)
                        ' The hit area is the whole row strip, across the full control width. So
                        ' CalcHitInfo returns the point for a click anywhere on that row, whereas
                        ' DevExpress hit-tests against the drawn element itself.
                        wo_areas.Add(Tuple.Create(New Rectangle(0, y, Width, Font.Height), p))
                        y += Font.Height + 2
                    Next
                End Using
                n += 1
                y += 6
            Next
        End Sub
    End Class
End Namespace
