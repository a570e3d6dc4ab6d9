' Stands in for the DevExpress reporting library (not served by any registry): report bands and controls that list their bound rows in a plain window.
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports
    Public Enum ScriptLanguage
        CSharp
        VisualBasic
        JScript
    End Enum
End Namespace

Namespace DevExpress.XtraReports.UI
    Public Enum ReportUnit
        HundredthsOfAnInch
        TenthsOfAMillimeter
        Pixels
    End Enum
    <Flags>
    Public Enum VerticalAnchorStyles
        None = 0
        Top = 1
        Bottom = 2
        Both = 3
    End Enum

    Public Class StylePriority
        Public Property UseBorders As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseBorderDashStyle As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UsePadding As Boolean = True
    End Class

    Public Class XRBinding
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String)
            Me.New(propertyName, dataSource, dataMember, "")
        End Sub
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.PropertyName = propertyName : Me.DataSource = dataSource : Me.DataMember = dataMember : Me.FormatString = formatString
        End Sub
        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String
    End Class
    Public Enum SummaryRunning
        None
        Group
        Page
        Report
    End Enum
    Public Enum SummaryFunc
        Sum
    End Enum
    Public Class XRSummary
        Public Sub New(running As SummaryRunning, func As SummaryFunc, formatString As String)
            Me.Running = running : Me.Func = func : Me.FormatString = formatString
        End Sub
        Public Property Running As SummaryRunning
        Public Property Func As SummaryFunc
        Public Property FormatString As String
    End Class
    Public Class XRBindingCollection
        Inherits List(Of XRBinding)
    End Class
    Public Class XRControlCollection
        Inherits List(Of XRControl)
    End Class

    Public Class XRControl
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Public Property Name As String
        Public Overridable Property Text As String = ""
        Public Property Dpi As Single = 100.0!
        Public Property Font As Font
        Public Property BackColor As Color = Color.Transparent
        Public Property LocationFloat As DevExpress.Utils.PointFloat
        Public Property SizeF As SizeF
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment = TextAlignment.TopLeft
        Public Property Borders As BorderSide
        Public Property BorderWidth As Single = 1
        Public Property BorderDashStyle As BorderDashStyle
        Public Property CanGrow As Boolean = True
        Public Property AnchorVertical As VerticalAnchorStyles
        Public Property Visible As Boolean = True
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New XRControlCollection
        Public ReadOnly Property DataBindings As New XRBindingCollection
        Public Property Summary As XRSummary
        Public Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(value As Single)
                SizeF = New SizeF(SizeF.Width, value)
            End Set
        End Property
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        ' A disposed control leaves its band, as the report's own controls do.
        Protected Overrides Sub Dispose(disposing As Boolean)
            Visible = False
            MyBase.Dispose(disposing)
        End Sub

        ' The control's text for one data row: the bound column (formatted) or the fixed text;
        ' a column of another table of the DataSet is read from that table's first row, a summary sums the column.
        Friend Function TextoPara(linha As DataRow) As String
            Dim b = DataBindings.FirstOrDefault(Function(x) x.PropertyName = "Text")
            If b Is Nothing OrElse linha Is Nothing Then Return Text
            Dim coluna = b.DataMember.Substring(b.DataMember.LastIndexOf("."c) + 1)
            Dim tabela = b.DataMember.Substring(0, Math.Max(b.DataMember.LastIndexOf("."c), 0))
            If tabela <> "" AndAlso tabela <> linha.Table.TableName AndAlso linha.Table.DataSet IsNot Nothing AndAlso linha.Table.DataSet.Tables.Contains(tabela) Then
                If linha.Table.DataSet.Tables(tabela).Rows.Count = 0 Then Return ""
                linha = linha.Table.DataSet.Tables(tabela).Rows(0)
            End If
            If Not linha.Table.Columns.Contains(coluna) Then Return Text
            Dim valor = linha(coluna)
            If Summary IsNot Nothing AndAlso Summary.Running <> SummaryRunning.None Then
                valor = linha.Table.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted AndAlso r(coluna) IsNot DBNull.Value).Sum(Function(r) Convert.ToDecimal(r(coluna)))
                If Not String.IsNullOrEmpty(Summary.FormatString) Then Return String.Format(Summary.FormatString, valor)
            End If
            If valor Is DBNull.Value Then Return ""
            If String.IsNullOrEmpty(b.FormatString) Then Return Convert.ToString(valor)
            Return String.Format(b.FormatString, valor)
        End Function

        ' Lines of this control and its children, ordered by position (top, then left).
        Friend Overridable Sub Listar(linha As DataRow, y0 As Single, saida As List(Of Tuple(Of Single, Single, String)))
            Dim y = y0 + LocationFloat.Y
            Dim t = TextoPara(linha)
            If Not String.IsNullOrEmpty(t) Then saida.Add(Tuple.Create(y, LocationFloat.X, t))
            For Each c In Controls
                If c.Visible Then c.Listar(linha, y, saida)
            Next
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class
    Public Class XRPanel
        Inherits XRControl
    End Class
    Public Class XRPageInfo
        Inherits XRControl
    End Class
    Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property Sizing As ImageSizeMode
    End Class
    Public Class XRLine
        Inherits XRControl
        Public Property LineWidth As Single = 1
        Public Property LineStyle As DevExpress.Drawing.DXDashStyle
    End Class

    Public Class XRTableCell
        Inherits XRControl
        Public Property Weight As Double = 1
    End Class
    Public Class XRTableCellCollection
        Inherits List(Of XRTableCell)
    End Class
    Public Class XRTableRow
        Inherits XRControl
        Public Property Weight As Double = 1
        Public ReadOnly Property Cells As New XRTableCellCollection
        Friend Overrides Sub Listar(linha As DataRow, y0 As Single, saida As List(Of Tuple(Of Single, Single, String)))
            Dim textos = Cells.Where(Function(c) c.Visible).Select(Function(c) c.TextoPara(linha))
            saida.Add(Tuple.Create(y0, 0.0!, String.Join(" | ", textos)))
        End Sub
    End Class
    Public Class XRTableRowCollection
        Inherits List(Of XRTableRow)
    End Class
    Public Class XRTable
        Inherits XRControl
        Public ReadOnly Property Rows As New XRTableRowCollection
        Friend Overrides Sub Listar(linha As DataRow, y0 As Single, saida As List(Of Tuple(Of Single, Single, String)))
            For i = 0 To Rows.Count - 1
                If Rows(i).Visible Then Rows(i).Listar(linha, y0 + LocationFloat.Y + i * 0.001!, saida)
            Next
        End Sub
    End Class

    Public Class FormattingRule
        Inherits System.ComponentModel.Component
        Public Property Name As String
    End Class

    Public Class Band
        Inherits XRControl
    End Class
    Public Class TopMarginBand
        Inherits Band
    End Class
    Public Class BottomMarginBand
        Inherits Band
    End Class
    Public Class ReportHeaderBand
        Inherits Band
    End Class
    Public Class ReportFooterBand
        Inherits Band
    End Class
    Public Class PageHeaderBand
        Inherits Band
    End Class
    Public Class GroupHeaderBand
        Inherits Band
    End Class
    Public Class GroupFooterBand
        Inherits Band
    End Class
    Public Class DetailBand
        Inherits Band
    End Class
    ' A detail report: its bands listed over the rows of its DataMember table (of the report's DataSource when it has none).
    Public Class DetailReportBand
        Inherits XtraReport
    End Class
    Public Class BandCollection
        Inherits List(Of Band)
    End Class

    ' The report: its preview and print list the bands' texts, the detail band once per bound row.
    Public Class XtraReport
        Inherits Band
        Public ReadOnly Property Bands As New BandCollection
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property Margins As DevExpress.Drawing.DXMargins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property Landscape As Boolean
        Public Property PaperKind As DevExpress.Drawing.Printing.DXPaperKind
        Public Property ReportUnit As ReportUnit
        Public Property ScriptLanguage As DevExpress.XtraReports.ScriptLanguage
        Public Property SnapGridSize As Single
        Public Property Version As String
        Public Property ShowPrintMarginsWarning As Boolean = True

        Public Sub ShowPreview()
            JanelaVisualizacao.Mostrar(Titulo(), Linhas())
        End Sub
        Public Sub Print()
            JanelaVisualizacao.Mostrar(Titulo(), Linhas())
        End Sub

        Public Sub Print(ByVal printerName As String)
            Print()
        End Sub

        Private Function Titulo() As String
            Return If(String.IsNullOrEmpty(Name), Me.GetType().Name, Name)
        End Function

        Friend Function Tabela() As DataTable
            Dim membro = DataMember
            If membro = "" Then
                For Each b In Bands
                    membro = PrimeiraTabela(b)
                    If membro <> "" Then Exit For
                Next
            End If
            Return TabelaDe(DataSource, membro)
        End Function
        Private Shared Function PrimeiraTabela(c As XRControl) As String
            For Each b In c.DataBindings
                If b.DataMember IsNot Nothing AndAlso b.DataMember.Contains(".") Then Return b.DataMember.Substring(0, b.DataMember.LastIndexOf("."c))
            Next
            Dim filhos As IEnumerable(Of XRControl) = c.Controls
            If TypeOf c Is XRTable Then filhos = DirectCast(c, XRTable).Rows
            If TypeOf c Is XRTableRow Then filhos = DirectCast(c, XRTableRow).Cells
            For Each f In filhos
                Dim t = PrimeiraTabela(f)
                If t <> "" Then Return t
            Next
            Return ""
        End Function
        Friend Shared Function TabelaDe(fonte As Object, membro As String) As DataTable
            If TypeOf fonte Is BindingSource Then
                Dim bs = DirectCast(fonte, BindingSource)
                If TypeOf bs.List Is DataView Then Return DirectCast(bs.List, DataView).ToTable()
                Return TabelaDe(bs.DataSource, If(bs.DataMember = "", membro, bs.DataMember))
            End If
            If TypeOf fonte Is DataView Then Return DirectCast(fonte, DataView).ToTable()
            If TypeOf fonte Is DataTable Then Return DirectCast(fonte, DataTable)
            Dim ds = TryCast(fonte, DataSet)
            If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return Nothing
            If membro <> "" AndAlso ds.Tables.Contains(membro) Then Return ds.Tables(membro)
            Return ds.Tables(0)
        End Function

        Friend Function Linhas() As List(Of String)
            Dim saida As New List(Of String)
            Dim tb = Tabela()
            Dim linhasDados As List(Of DataRow) = If(tb Is Nothing, New List(Of DataRow), tb.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted).ToList())
            Dim primeira = linhasDados.FirstOrDefault()
            Dim ordem = {GetType(ReportHeaderBand), GetType(PageHeaderBand), GetType(GroupHeaderBand), GetType(DetailBand), GetType(DetailReportBand), GetType(GroupFooterBand), GetType(ReportFooterBand)}
            For Each tipo In ordem
                For Each b In Bands.Where(Function(x) x.GetType() Is tipo AndAlso x.Visible)
                    If tipo Is GetType(DetailReportBand) Then
                        Dim dr = DirectCast(b, DetailReportBand)
                        If dr.DataSource Is Nothing Then dr.DataSource = DataSource
                        saida.AddRange(dr.Linhas())
                    ElseIf tipo Is GetType(DetailBand) Then
                        For Each r In linhasDados
                            ListarBanda(b, r, saida)
                        Next
                    Else
                        ListarBanda(b, primeira, saida)
                    End If
                Next
            Next
            Return saida
        End Function
        Private Shared Sub ListarBanda(b As Band, linha As DataRow, saida As List(Of String))
            Dim itens As New List(Of Tuple(Of Single, Single, String))
            For Each c In b.Controls
                If c.Visible Then c.Listar(linha, 0, itens)
            Next
            For Each grupo In itens.OrderBy(Function(i) i.Item1).ThenBy(Function(i) i.Item2).GroupBy(Function(i) i.Item1)
                saida.Add(String.Join("   ", grupo.Select(Function(i) i.Item3)))
            Next
        End Sub
    End Class
End Namespace
