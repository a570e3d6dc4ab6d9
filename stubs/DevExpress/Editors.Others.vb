' Stands in for the DevExpress library (not served by any registry): labels, check boxes, pictures, progress bars, split panels, tiles and format rules of DevExpress.XtraEditors.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    ''' <summary>
    ''' Imitates DevExpress editors on top of WinForms controls. Each editor here that derives from
    ''' BaseEdit builds an inner control in CreateInner, takes its settings object from
    ''' CreateRepositoryItem, keeps its value in EditValue, and copies that value to the inner
    ''' control in RefreshDisplay; the check box and track bar set a wAtualizando flag so that their
    ''' own change events do not write the value back. Labels, panels and split containers derive
    ''' straight from WinForms controls. TileControl rebuilds one button per visible item of every
    ''' group when its group list changes or its handle is created; a click raises the item's
    ''' ItemClick and then the control's.
    ''' </summary>
    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum
    Public Enum LabelLineOrientation
        [Default]
        Horizontal
        Vertical
    End Enum

    ' A label that takes its font, colours and alignment from Appearance.
    Public Class LabelControl
        Inherits Label
        Private wModo As LabelAutoSizeMode
        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, Sub() Aplicar()
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceHovered As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property ImageOptions As New ImageOptionsBase
        Public Property AllowHtmlString As Boolean
        Public Property ImageAlignToText As ImageAlignToText
        Public Property ToolTip As String
        Public Property SuperTip As SuperToolTip
        Public Shadows Property BorderStyle As BorderStyles
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return wModo
            End Get
            Set(value As LabelAutoSizeMode)
                wModo = value
                AutoSize = (value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal)
            End Set
        End Property
        Private Sub Aplicar()
            Appearance.ApplyTo(Me)
            If Appearance.Options.UseTextOptions OrElse Appearance.TextOptions.HAlignment <> HorzAlignment.Default OrElse Appearance.TextOptions.VAlignment <> VertAlignment.Default Then
                TextAlign = Appearance.TextOptions.ContentAlignment()
            End If
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Aplicar()
            If ImageOptions.GetImage() IsNot Nothing Then Image = ImageOptions.GetImage() : ImageAlign = ContentAlignment.MiddleLeft
        End Sub
    End Class
    Public Class HyperlinkClickEventArgs
        Inherits EventArgs
        Public Property Link As String
        Public Property Text As String
        Public Property MouseArgs As MouseEventArgs
    End Class
    Public Delegate Sub HyperlinkClickEventHandler(sender As Object, e As HyperlinkClickEventArgs)
    ' A label drawn as a link; a click raises HyperlinkClick.
    Public Class HyperlinkLabelControl
        Inherits LabelControl
        Public Event HyperlinkClick As HyperlinkClickEventHandler
        Public Sub New()
            ForeColor = Color.Blue
            Cursor = Cursors.Hand
        End Sub
        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim m = Text.IndexOf("<href=", StringComparison.OrdinalIgnoreCase)
            Dim link = If(m >= 0, Text.Substring(m + 6).Split(">"c)(0), Text)
            RaiseEvent HyperlinkClick(Me, New HyperlinkClickEventArgs With {.Link = link, .Text = Text, .MouseArgs = e})
        End Sub
    End Class

    ' A check box; EditValue is True/False (or ValueChecked/ValueUnchecked).
    Public Class CheckEdit
        Inherits BaseEdit
        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckEdit
        End Function
        Protected Overrides Function CreateInner() As Control
            Dim c As New CheckBox With {.AutoEllipsis = True}
            AddHandler c.CheckedChanged, Sub(s, e)
                                             If wAtualizando Then Return
                                             EditValue = If(c.Checked, Properties.ValueChecked, Properties.ValueUnchecked)
                                             GravarVinculos()
                                         End Sub
            Return c
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property
        Public Property Checked As Boolean
            Get
                Return RadioGroupItemCollection.ValoresIguais(EditValue, Properties.ValueChecked)
            End Get
            Set(value As Boolean)
                EditValue = If(value, Properties.ValueChecked, Properties.ValueUnchecked)
            End Set
        End Property
        Public Property CheckState As CheckState
            Get
                ' Only two states exist here: an Indeterminate state never comes back, and setting
                ' one unchecks the box. A DevExpress CheckEdit can keep a grayed state, stored as
                ' ValueGrayed when AllowGrayed is on.
                Return If(Checked, CheckState.Checked, CheckState.Unchecked)
            End Get
            Set(value As CheckState)
                Checked = (value = CheckState.Checked)
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property
        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            RaiseEvent CheckStateChanged(Me, EventArgs.Empty)
            Properties.RaiseCheckedChanged(Me, EventArgs.Empty)
        End Sub
        Public Overrides Sub RefreshDisplay()
            wAtualizando = True
            CType(wInner, CheckBox).Checked = Checked
            wAtualizando = False
        End Sub
        Public Overrides Sub ApplyProperties()
            Dim c = CType(wInner, CheckBox)
            c.Text = Properties.Caption
            Properties.Appearance.ApplyTo(c)
            c.Enabled = Enabled AndAlso Not Properties.ReadOnly
            RefreshDisplay()
        End Sub
    End Class
    Public Class ToggleSwitch
        Inherits CheckEdit
        ''' <summary>
        ''' Properties stays a RepositoryItemCheckEdit here, because CreateRepositoryItem is
        ''' inherited, and the switch is drawn as a plain check box. In DevExpress, a ToggleSwitch's
        ''' Properties is a RepositoryItemToggleSwitch.
        ''' </summary>
        Public Event Toggled As EventHandler
        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent Toggled(Me, EventArgs.Empty)
        End Sub
    End Class

    ' A picture; EditValue is an Image or the bytes of one.
    Public Class PictureEdit
        Inherits BaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPictureEdit
        End Function
        Protected Overrides Function CreateInner() As Control
            Return New PictureBox With {.SizeMode = PictureBoxSizeMode.Zoom}
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemPictureEdit)
            End Get
        End Property
        Public Property Image As Image
            Get
                Return RepositoryItemPictureEdit.ComoImagem(EditValue)
            End Get
            Set(value As Image)
                EditValue = value
            End Set
        End Property
        Public Overrides Sub RefreshDisplay()
            CType(wInner, PictureBox).Image = Image
        End Sub
        Public Overrides Sub ApplyProperties()
            Dim p = CType(wInner, PictureBox)
            Select Case Properties.SizeMode
                Case PictureSizeMode.Clip : p.SizeMode = PictureBoxSizeMode.Normal
                Case PictureSizeMode.Stretch, PictureSizeMode.StretchHorizontal, PictureSizeMode.StretchVertical : p.SizeMode = PictureBoxSizeMode.StretchImage
                Case Else : p.SizeMode = PictureBoxSizeMode.Zoom
            End Select
            RefreshDisplay()
        End Sub
        ' Downloads the picture at the address and shows it when it arrives; as with a failed load, an address that is
        ' not one (an empty link) shows no picture instead of throwing.
        Public Sub LoadAsync(url As String)
            If Not Uri.IsWellFormedUriString(url, UriKind.Absolute) Then EditValue = Nothing : Return
            Dim wc As New Net.WebClient
            AddHandler wc.DownloadDataCompleted, Sub(s, e)
                                                     If e.Error Is Nothing AndAlso Not e.Cancelled Then EditValue = e.Result
                                                     wc.Dispose()
                                                 End Sub
            wc.DownloadDataAsync(New Uri(url))
        End Sub
    End Class

    ' A progress bar; EditValue is the position.
    Public Class ProgressBarControl
        Inherits BaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemProgressBar
        End Function
        Protected Overrides Function CreateInner() As Control
            Return New ProgressBar
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return CType(MyBase.Properties, RepositoryItemProgressBar)
            End Get
        End Property
        Public Property Position As Integer
            Get
                Return CInt(SpinEdit.ValorDecimal(EditValue))
            End Get
            Set(value As Integer)
                EditValue = Math.Max(Properties.Minimum, Math.Min(Properties.Maximum, value))
            End Set
        End Property
        Public Sub PerformStep()
            Position += Properties.Step
        End Sub
        Public Sub Increment(valor As Integer)
            Position += valor
        End Sub
        Public Overrides Sub RefreshDisplay()
            Dim p = CType(wInner, ProgressBar)
            p.Minimum = Properties.Minimum
            p.Maximum = Math.Max(Properties.Minimum, Properties.Maximum)
            p.Value = Math.Max(p.Minimum, Math.Min(p.Maximum, Position))
            p.Refresh()
        End Sub
        Public Overrides Sub ApplyProperties()
            RefreshDisplay()
        End Sub
    End Class
    Public Class MarqueeProgressBarControl
        Inherits ProgressBarControl
        ''' <summary>
        ''' Properties stays a plain RepositoryItemProgressBar here, because CreateRepositoryItem is
        ''' inherited. In DevExpress, this control's Properties is a
        ''' RepositoryItemMarqueeProgressBar.
        ''' </summary>
        Protected Overrides Function CreateInner() As Control
            Return New ProgressBar With {.Style = ProgressBarStyle.Marquee}
        End Function
    End Class

    ' A track bar; EditValue is the value.
    Public Class TrackBarControl
        Inherits BaseEdit
        Public Event ValueChanged As EventHandler
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTrackBar
        End Function
        Protected Overrides Function CreateInner() As Control
            Dim t As New TrackBar With {.TickStyle = TickStyle.None}
            AddHandler t.ValueChanged, Sub()
                                           If Not wAtualizando Then EditValue = t.Value
                                       End Sub
            Return t
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemTrackBar
            Get
                Return CType(MyBase.Properties, RepositoryItemTrackBar)
            End Get
        End Property
        Public Property Value As Integer
            Get
                Return CInt(SpinEdit.ValorDecimal(EditValue))
            End Get
            Set(v As Integer)
                EditValue = v
            End Set
        End Property
        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub
        Public Overrides Sub RefreshDisplay()
            Dim t = CType(wInner, TrackBar)
            wAtualizando = True
            t.Minimum = Properties.Minimum
            t.Maximum = Math.Max(Properties.Minimum, Properties.Maximum)
            t.Value = Math.Max(t.Minimum, Math.Min(t.Maximum, Value))
            wAtualizando = False
        End Sub
        Public Overrides Sub ApplyProperties()
            RefreshDisplay()
        End Sub
    End Class
    Public Class ZoomTrackBarControl
        Inherits TrackBarControl
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemZoomTrackBar
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemZoomTrackBar
            Get
                Return CType(MyBase.Properties, RepositoryItemZoomTrackBar)
            End Get
        End Property
    End Class

    ' Two panels with a splitter between them.
    Public Class SplitGroupPanel
        Inherits XtraScrollableControl
    End Class
    Public Enum SplitFixedPanel
        None
        Panel1
        Panel2
    End Enum
    Public Enum SplitPanelVisibility
        Both
        Panel1
        Panel2
    End Enum
    Public Class SplitContainerControl
        Inherits SplitContainer
        Implements ISupportInitialize
        Public Sub New()
            MyBase.Panel1.Controls.Add(Panel1)
            MyBase.Panel2.Controls.Add(Panel2)
        End Sub
        Public Shadows ReadOnly Property Panel1 As New SplitGroupPanel With {.Dock = DockStyle.Fill}
        Public Shadows ReadOnly Property Panel2 As New SplitGroupPanel With {.Dock = DockStyle.Fill}
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        Public Property AllowBorderColorBlending As Boolean
        Public Shadows Property BorderStyle As BorderStyles
        Public Property ShowCaption As Boolean
        Public Property Horizontal As Boolean
            Get
                Return Orientation = Orientation.Vertical
            End Get
            Set(value As Boolean)
                Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
            End Set
        End Property
        Public Property SplitterPosition As Integer
            Get
                Return SplitterDistance
            End Get
            Set(value As Integer)
                Try
                    SplitterDistance = Math.Max(0, value)
                Catch
                End Try
            End Set
        End Property
        Public Shadows Property FixedPanel As SplitFixedPanel
            Get
                Return CType(CInt(MyBase.FixedPanel), SplitFixedPanel)
            End Get
            Set(value As SplitFixedPanel)
                MyBase.FixedPanel = CType(CInt(value), FixedPanel)
            End Set
        End Property
        ''' <summary>
        ''' Collapsed is only stored here and hides no panel. In DevExpress, setting it collapses
        ''' one of the two panels.
        ''' </summary>
        Public Property Collapsed As Boolean
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraScrollableControl
        Inherits Panel
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Public Sub New()
            AutoScroll = True
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        Public Shadows Property BorderStyle As BorderStyles
    End Class
    Public Class XtraUserControl
        Inherits UserControl
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
    End Class
    Public Class XtraPanel
        Inherits Panel
    End Class

    ' An SVG picture box; this stand-in keeps the picture and draws nothing of it.
    Public Class SvgImageBox
        Inherits Control
        Implements ISupportInitialize
        Public Property SvgImage As Svg.SvgImage
        Public Property SizeMode As Integer
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' Tiles: one button per item, in groups; a click raises ItemClick.
    Public Enum TileItemSize
        [Default]
        Small
        Medium
        Wide
        Large
    End Enum
    Public Class TileItemAppearances
        Public ReadOnly Property Normal As New AppearanceObject
        Public ReadOnly Property Hovered As New AppearanceObject
        Public ReadOnly Property Pressed As New AppearanceObject
        Public ReadOnly Property Selected As New AppearanceObject
    End Class
    Public Class TileItemElement
        Public Property Text As String
        Public Property Image As Image
        Public Property ImageOptions As New ImageOptionsBase
        Public ReadOnly Property Appearance As New TileItemAppearances
        Public Property TextAlignment As Integer
    End Class
    Public Class TileItemEventArgs
        Inherits EventArgs
        Public Sub New(item As TileItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As TileItem
    End Class
    Public Delegate Sub TileItemClickEventHandler(sender As Object, e As TileItemEventArgs)
    Public Class TileItem
        Inherits Component
        Public Event ItemClick As TileItemClickEventHandler
        Public ReadOnly Property Elements As New List(Of TileItemElement)
        Public ReadOnly Property AppearanceItem As New TileItemAppearances
        Public Property Id As Integer
        Public Property Name As String
        Public Property ItemSize As TileItemSize
        Public Property Tag As Object
        Public Property Text As String
            Get
                Return If(Elements.Count > 0, Elements(0).Text, "")
            End Get
            Set(value As String)
                If Elements.Count = 0 Then Elements.Add(New TileItemElement)
                Elements(0).Text = value
            End Set
        End Property
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property Checked As Boolean
        Public Property ImageOptions As New ImageOptionsBase
        Public Property Control As TileControl
        Friend Sub Clicar()
            RaiseEvent ItemClick(Me, New TileItemEventArgs(Me))
            Control?.RaiseItemClick(Me)
        End Sub
    End Class
    Public Class TileBarItem
        Inherits TileItem
    End Class
    Public Class TileGroup
        Inherits Component
        Public ReadOnly Property Items As New ListaAvisada(Of TileItem)
        Public Property Name As String
        Public Property Text As String
        Public Property Visible As Boolean = True
    End Class
    Public Class TileControl
        Inherits FlowLayoutPanel
        Public Event ItemClick As TileItemClickEventHandler
        Public Sub New()
            AutoScroll = True
            AddHandler Groups.CollectionChanged, Sub() Montar()
        End Sub
        Public ReadOnly Property Groups As New ListaAvisada(Of TileGroup)
        Public ReadOnly Property AppearanceItem As New TileItemAppearances
        Public Property ItemSize As Integer = 120
        Public Property MaxId As Integer
        Public Property Orientation As Orientation
        Public Property AllowDrag As Boolean
        Public Property ColumnCount As Integer
        Public Property RowCount As Integer
        Friend Sub RaiseItemClick(item As TileItem)
            RaiseEvent ItemClick(Me, New TileItemEventArgs(item))
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Montar()
        End Sub
        Private Sub Montar()
            Controls.Clear()
            For Each g In Groups
                For Each it In g.Items
                    it.Control = Me
                    If Not it.Visible Then Continue For
                    Dim larg = If(it.ItemSize = TileItemSize.Wide OrElse it.ItemSize = TileItemSize.Large, ItemSize * 2, ItemSize)
                    Dim b As New Button With {.Text = it.Text, .Tag = it, .Size = New Size(larg, ItemSize), .Enabled = it.Enabled, .FlatStyle = FlatStyle.Flat}
                    Dim ap = If(it.AppearanceItem.Normal.BackColor.IsEmpty, AppearanceItem.Normal, it.AppearanceItem.Normal)
                    ap.ApplyTo(b)
                    AddHandler b.Click, Sub(s, e) CType(CType(s, Control).Tag, TileItem).Clicar()
                    Controls.Add(b)
                Next
            Next
        End Sub
    End Class

    Public Enum FormatCondition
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
    ' Rules of a grid's format conditions: the look given to the cells that meet them.
    Public MustInherit Class FormatConditionRuleBase
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class
    Public Class FormatConditionRuleValue
        Inherits FormatConditionRuleBase
        Public Property Condition As FormatCondition
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property Expression As String
        ' True when the value meets the condition.
        Friend Shared Function Comparar(a As Object, b As Object) As Integer
            If b Is Nothing OrElse IsDBNull(b) Then Return 1
            If IsNumeric(a) AndAlso IsNumeric(b) Then Return CDec(a).CompareTo(CDec(b))
            If TypeOf a Is Date AndAlso IsDate(b) Then Return CDate(a).CompareTo(CDate(b))
            Return String.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCulture)
        End Function
    End Class
    Public Class FormatConditionRuleExpression
        Inherits FormatConditionRuleBase
        Public Property Expression As String
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private wCaption As String = ""
        Public Property Caption As String
            Get
                Return wCaption
            End Get
            Set(value As String)
                wCaption = value : Changed()
            End Set
        End Property
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property GlyphAlignment As HorzAlignment
        Public Event CheckedChanged As EventHandler
        Public Sub RaiseCheckedChanged(sender As Object, e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub
    End Class
    Public Class RepositoryItemToggleSwitch
        Inherits RepositoryItemCheckEdit
    End Class
    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Public Property SizeMode As PictureSizeMode
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
        Friend Shared Function ComoImagem(v As Object) As Image
            If TypeOf v Is Image Then Return CType(v, Image)
            If TypeOf v Is Byte() AndAlso CType(v, Byte()).Length > 0 Then
                Try
                    Return Image.FromStream(New IO.MemoryStream(CType(v, Byte())))
                Catch
                End Try
            End If
            Return Nothing
        End Function
    End Class
    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
        Public Property Minimum As Integer
        Public Property Maximum As Integer = 100
        Public Property [Step] As Integer = 10
        Public Property PercentView As Boolean = True
        ''' <summary>
        ''' ShowTitle and PercentView are only stored here, and no text is ever drawn on the bar.
        ''' With ShowTitle on, DevExpress writes the position on the bar, as a percentage when
        ''' PercentView is set.
        ''' </summary>
        Public Property ShowTitle As Boolean
    End Class
    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItemProgressBar
    End Class
    Public Class RepositoryItemTrackBar
        Inherits RepositoryItem
        Public Property Minimum As Integer
        Public Property Maximum As Integer = 10
    End Class
    Public Class RepositoryItemZoomTrackBar
        Inherits RepositoryItemTrackBar
        Public Property Middle As Integer
    End Class
    Public Class RepositoryItemHypertextLabel
        Inherits RepositoryItem
    End Class
End Namespace
