' Stands in for the DevExpress library (not served by any registry): DevExpress.Data and DevExpress.Drawing types this program calls.
Namespace DevExpress.Data
    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum
    Public Enum SummaryItemType
        Sum
        Min
        Max
        Count
        Average
        Custom
        None
    End Enum
    Public Enum UnboundColumnType
        Bound
        [Integer]
        [Decimal]
        [DateTime]
        [String]
        [Boolean]
        [Object]
    End Enum
    Public Enum CustomSummaryProcess
        Start
        Calculate
        Finalize
        Calculation = Calculate
    End Enum
    Public Enum SelectionChangedAction
        Add
        Remove
        Refresh
    End Enum

    ' Raised once with Start, once per row with Calculate and once with Finalize; TotalValue carries the result.
    Public Class CustomSummaryEventArgs
        Inherits EventArgs
        Public Sub New()
        End Sub
        Public Sub New(rowHandle As Integer, fieldValue As Object, process As CustomSummaryProcess, item As Object, isTotal As Boolean)
            Me.RowHandle = rowHandle : Me.FieldValue = fieldValue : SummaryProcess = process : Me.Item = item : IsTotalSummary = isTotal
        End Sub
        Public Property RowHandle As Integer
        Public Property GroupRowHandle As Integer
        Public Property FieldValue As Object
        Public Property SummaryProcess As CustomSummaryProcess
        Public Property TotalValue As Object
        Public Property Item As Object
        Public Property IsTotalSummary As Boolean = True
        Public ReadOnly Property IsGroupSummary As Boolean
            Get
                Return Not IsTotalSummary
            End Get
        End Property
        Public Property Row As Object
        ''' <summary>
        ''' Only a Row that is a DataRowView or a DataRow yields a field value, and any other Row
        ''' gives Nothing. DevExpress reads the field from the row currently being summarized.
        ''' </summary>
        Public Function GetValue(fieldName As String) As Object
            If TypeOf Row Is DataRowView Then Return CType(Row, DataRowView)(fieldName)
            If TypeOf Row Is DataRow Then Return CType(Row, DataRow)(fieldName)
            Return Nothing
        End Function
    End Class
    Public Delegate Sub CustomSummaryEventHandler(sender As Object, e As CustomSummaryEventArgs)
    Public Class CustomSummaryExistEventArgs
        Inherits EventArgs
        Public Property Exists As Boolean = True
        Public Property Item As Object
        Public Property IsTotalSummary As Boolean
    End Class
    Public Delegate Sub CustomSummaryExistEventHandler(sender As Object, e As CustomSummaryExistEventArgs)

    Public Class SelectionChangedEventArgs
        Inherits EventArgs
        Public Sub New()
        End Sub
        Public Sub New(action As ComponentModel.CollectionChangeAction, controllerRow As Integer)
            Me.Action = action : Me.ControllerRow = controllerRow
        End Sub
        Public Property Action As ComponentModel.CollectionChangeAction
        Public Property ControllerRow As Integer
    End Class
    Public Delegate Sub SelectionChangedEventHandler(sender As Object, e As SelectionChangedEventArgs)
    Public Class RowDeletingEventArgs
        Inherits ComponentModel.CancelEventArgs
        Public Sub New(rowHandle As Integer, row As Object)
            Me.RowHandle = rowHandle : Me.Row = row
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
    End Class
    Public Delegate Sub RowDeletingEventHandler(sender As Object, e As RowDeletingEventArgs)
    Public Class UnboundColumnDataEventArgs
        Inherits EventArgs
        Public Property Value As Object
        Public Property IsGetData As Boolean
        Public Property ListSourceRowIndex As Integer
        Public Property Row As Object
    End Class
End Namespace

Namespace DevExpress.Drawing
    Public Enum DXFontStyle
        Regular = 0
        Bold = 1
        Italic = 2
        Underline = 4
        Strikeout = 8
    End Enum
    Public Enum DXGraphicsUnit
        World
        Display
        Pixel
        Point
        Inch
        Document
        Millimeter
    End Enum
    Public Enum DXDashStyle
        Solid
        Dash
        Dot
        DashDot
        DashDotDot
        Custom
    End Enum
    Public Class DXFontAdditionalProperty
        Public Sub New(name As String, value As Object)
            Me.Name = name : Me.Value = value
        End Sub
        Public Property Name As String
        Public Property Value As Object
    End Class
    ' A font description that turns into a System.Drawing.Font.
    Public Class DXFont
        Public Sub New(name As String, size As Single)
            Me.New(name, size, DXFontStyle.Regular, DXGraphicsUnit.Point)
        End Sub
        Public Sub New(name As String, size As Single, style As DXFontStyle)
            Me.New(name, size, style, DXGraphicsUnit.Point)
        End Sub
        Public Sub New(name As String, size As Single, style As DXFontStyle, unit As DXGraphicsUnit)
            Me.Name = name : Me.Size = size : Me.Style = style : Me.Unit = unit
        End Sub
        ''' <summary>
        ''' The additional properties are dropped here, and the font is built from name, size, style
        ''' and unit alone.
        ''' </summary>
        Public Sub New(name As String, size As Single, style As DXFontStyle, unit As DXGraphicsUnit, ParamArray additional As DXFontAdditionalProperty())
            Me.New(name, size, style, unit)
        End Sub
        Public Property Name As String
        Public Property Size As Single
        Public Property Style As DXFontStyle
        Public Property Unit As DXGraphicsUnit
        Public ReadOnly Property Bold As Boolean
            Get
                Return (Style And DXFontStyle.Bold) <> 0
            End Get
        End Property
        Public Function ToFont() As Font
            Return New Font(Name, Size, CType(CInt(Style), FontStyle), CType(CInt(Unit), GraphicsUnit))
        End Function
        Public Shared Widening Operator CType(f As DXFont) As Font
            Return If(f Is Nothing, Nothing, f.ToFont())
        End Operator
        Public Shared Widening Operator CType(f As Font) As DXFont
            Return If(f Is Nothing, Nothing, New DXFont(f.Name, f.Size, CType(CInt(f.Style), DXFontStyle), CType(CInt(f.Unit), DXGraphicsUnit)))
        End Operator
    End Class
    Public Class DXMargins
        Public Sub New()
        End Sub
        Public Sub New(left As Single, right As Single, top As Single, bottom As Single)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom
        End Sub
        Public Property Left As Single
        Public Property Right As Single
        Public Property Top As Single
        Public Property Bottom As Single
    End Class
End Namespace

Namespace DevExpress.Drawing.Printing
    Public Enum DXPaperKind
        Custom = 0
        Letter = 1
        A4 = 9
        A5 = 11
    End Enum
End Namespace
