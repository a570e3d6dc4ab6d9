' Stands in for the DevExpress library (not served by any registry): the DevExpress.Utils types this program calls.
Imports System.ComponentModel

Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum
    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum
    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
        Far = Bottom
    End Enum
    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
        [True] = Wrap
        [False] = NoWrap
    End Enum
    Public Enum Trimming
        [Default]
        None
        Character
        Word
        EllipsisCharacter
        EllipsisWord
        EllipsisPath
    End Enum
    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum
    Public Enum ToolTipAnchor
        [Default]
        BottomCenter
        Cursor
        [Object]
    End Enum
    Public Enum Locations
        [Default]
        Left
        Top
        Right
        Bottom
    End Enum
    Public Enum GroupElementLocation
        [Default]
        BeforeText
        AfterText
        Before = BeforeText
        After = AfterText
    End Enum

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
        Public Property HighPriority As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property WordWrap As WordWrap
        Public Property Trimming As Trimming
        Public Function ContentAlignment() As System.Drawing.ContentAlignment
            Dim h = If(HAlignment = HorzAlignment.Center, 1, If(HAlignment = HorzAlignment.Far, 2, 0))
            Dim v = If(VAlignment = VertAlignment.Top, 0, If(VAlignment = VertAlignment.Bottom, 2, 1))
            Return CType(1 << (v * 4 + h), System.Drawing.ContentAlignment)
        End Function
    End Class
    Public Class AppearanceTextOptions
        Inherits TextOptions
    End Class

    ' Keeps the look of a control; the control that owns it applies font and colours when they change.
    Public Class AppearanceObject
        Private wf As Font, wfore As Color = Color.Empty, wback As Color = Color.Empty
        Public Event Changed As EventHandler
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New AppearanceTextOptions
        Public Property BorderColor As Color
        Public Property Image As Image
        Public Property Font As Font
            Get
                Return wf
            End Get
            Set(value As Font)
                wf = value : Options.UseFont = value IsNot Nothing : OnChanged()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return wfore
            End Get
            Set(value As Color)
                wfore = value : Options.UseForeColor = Not value.IsEmpty : OnChanged()
            End Set
        End Property
        Public Property BackColor As Color
            Get
                Return wback
            End Get
            Set(value As Color)
                wback = value : Options.UseBackColor = Not value.IsEmpty : OnChanged()
            End Set
        End Property
        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Public Sub Reset()
            ' Options are left as they are, so UseFont and the other flags stay set. The
            ' DevExpress Reset clears them as well.
            wf = Nothing : wfore = Color.Empty : wback = Color.Empty : OnChanged()
        End Sub
        ''' <summary>
        ''' Copies only the font, the colours and the two alignments. Options, BorderColor, Image,
        ''' WordWrap and Trimming stay as they were, whereas the DevExpress Assign copies all
        ''' settings.
        ''' </summary>
        Public Sub Assign(source As AppearanceObject)
            If source Is Nothing Then Return
            wf = source.Font : wfore = source.ForeColor : wback = source.BackColor
            TextOptions.HAlignment = source.TextOptions.HAlignment : TextOptions.VAlignment = source.TextOptions.VAlignment
            OnChanged()
        End Sub
        Public Function GetFont() As Font
            Return If(wf, Control.DefaultFont)
        End Function
        ' Puts the kept font and colours on a WinForms control.
        Public Sub ApplyTo(c As Control)
            If c Is Nothing Then Return
            If wf IsNot Nothing Then c.Font = wf
            If Not wfore.IsEmpty Then c.ForeColor = wfore
            ' A transparent colour (a box that has none of its own) puts the box's own background back.
            If Not wback.IsEmpty AndAlso wback.A = 255 Then
                c.BackColor = wback
            ElseIf Not wback.IsEmpty Then
                c.ResetBackColor()
            End If
        End Sub
    End Class
    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    ' Turns a value into text the way a column or editor formats it.
    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Property Format As IFormatProvider
        ''' <summary>
        ''' FormatType is never read. A format string is applied whenever it is set and the value is
        ''' IFormattable, while DevExpress ignores FormatString as long as FormatType is None.
        ''' </summary>
        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatString <> "" AndAlso TypeOf value Is IFormattable Then
                Dim f = FormatString
                If f.Contains("{") Then Return String.Format(Format, f, value)
                Return CType(value, IFormattable).ToString(f, Format)
            End If
            Return Convert.ToString(value)
        End Function
    End Class

    Public Class ToolTipItem
        Public Property Text As String
    End Class
    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class
    Public Class ToolTipSeparatorItem
        Inherits ToolTipItem
    End Class
    Public Class ToolTipItemCollection
        Inherits List(Of ToolTipItem)
    End Class
    Public Class SuperToolTip
        Public ReadOnly Property Items As New ToolTipItemCollection
        Public Overrides Function ToString() As String
            Return String.Join(vbCrLf, Items.Select(Function(i) i.Text))
        End Function
    End Class
    Public Class ToolTipController
        Inherits Component
    End Class

    Public Class KeyShortcut
        Public Sub New()
        End Sub
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public Property Key As Keys
        Public Shared ReadOnly Property Empty As New KeyShortcut
    End Class

    ' Names a picture of the library's image gallery; this stand-in has no gallery.
    Public Class DxImageUri
        Public Property Uri As String
    End Class

    Public Structure PointFloat
        Public Sub New(x As Single, y As Single)
            Me.X = x : Me.Y = y
        End Sub
        Public Property X As Single
        Public Property Y As Single
    End Structure

    Public Class DXMouseEventArgs
        Inherits MouseEventArgs
        Public Sub New(button As MouseButtons, clicks As Integer, x As Integer, y As Integer, delta As Integer)
            MyBase.New(button, clicks, x, y, delta)
        End Sub
        Public Property Handled As Boolean
        Public Shared Function GetMouseArgs(e As EventArgs) As DXMouseEventArgs
            Dim m = TryCast(e, MouseEventArgs)
            If TypeOf e Is DXMouseEventArgs Then Return CType(e, DXMouseEventArgs)
            If m Is Nothing Then Return New DXMouseEventArgs(MouseButtons.None, 0, 0, 0, 0)
            Return New DXMouseEventArgs(m.Button, m.Clicks, m.X, m.Y, m.Delta)
        End Function
    End Class

    ' Images kept by index or name; controls take them through ImageList.
    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public ReadOnly Property ImageList As New ImageList
        Public Property ImageSize As Size
            Get
                Return ImageList.ImageSize
            End Get
            Set(value As Size)
                ImageList.ImageSize = value
            End Set
        End Property
        Public ReadOnly Property Images As ImageList.ImageCollection
            Get
                Return ImageList.Images
            End Get
        End Property
        Public Sub AddImage(img As Image)
            ImageList.Images.Add(img)
        End Sub
        Public Sub AddImage(img As Image, key As String)
            ImageList.Images.Add(key, img)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.Svg
    ' An SVG picture kept as its bytes; this stand-in does not draw it.
    <Serializable>
    Public Class SvgImage
        Public Sub New()
        End Sub
        Public Sub New(stream As IO.Stream)
            Dim ms As New IO.MemoryStream
            stream.CopyTo(ms)
            Bytes = ms.ToArray()
        End Sub
        Public Property Bytes As Byte()
        Public Shared Function FromStream(stream As IO.Stream) As SvgImage
            Return New SvgImage(stream)
        End Function
    End Class
    Public Enum SvgImageColorizationMode
        [Default]
        None
        Full
    End Enum
End Namespace
