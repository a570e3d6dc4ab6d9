' Stands in for the DevExpress library (not served by any registry): panels, group boxes, buttons and the radio group of DevExpress.XtraEditors.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Enum ImageLocation
        [Default]
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
        Near = MiddleLeft
        Far = MiddleRight
        AboveText = TopCenter
        BeforeText = MiddleLeft
        MiddleTop = TopCenter
    End Enum
    Public Enum ImageAlignToText
        None
        LeftTop
        LeftCenter
        LeftBottom
        RightTop
        RightCenter
        RightBottom
        TopLeft
        TopCenter
        TopRight
        BottomLeft
        BottomCenter
        BottomRight
    End Enum

    Public Class ImageOptionsBase
        Public Property Image As Image
        ''' <summary>
        ''' GetImage reads only Image and ImageList. SvgImage, ImageUri, colorization and glyph
        ''' skinning are ignored here, unlike DevExpress, which can draw an SVG image.
        ''' </summary>
        Public Property SvgImage As Svg.SvgImage
        Public Property SvgImageColorizationMode As Svg.SvgImageColorizationMode
        Public Property ImageList As Object
        Public Property ImageIndex As Integer = -1
        Public ReadOnly Property ImageUri As New DxImageUri
        Public Property Location As ImageLocation
        Public Property ImageToTextAlignment As ImageAlignToText
        Public Property AllowGlyphSkinning As DefaultBoolean
        ' The picture to draw: the Image, or the one at ImageIndex of the ImageList.
        Public Function GetImage() As Image
            If Image IsNot Nothing Then Return Image
            If ImageIndex >= 0 Then
                Dim il = TryCast(ImageList, ImageList)
                If il Is Nothing AndAlso TypeOf ImageList Is ImageCollection Then il = CType(ImageList, ImageCollection).ImageList
                If il IsNot Nothing AndAlso ImageIndex < il.Images.Count Then Return il.Images(ImageIndex)
            End If
            Return Nothing
        End Function
    End Class
    Public Class SimpleButtonImageOptions
        Inherits ImageOptionsBase
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        Private wBorda As BorderStyles
        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return wBorda
            End Get
            Set(value As BorderStyles)
                wBorda = value
                ' Every style except NoBorder becomes a plain single line here, whereas DevExpress
                ' draws each style in its own way.
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A panel with a caption strip; custom header buttons raise CustomButtonClick.
    Public Class GroupControl
        Inherits PanelControl
        Private ReadOnly wBotoes As New FlowLayoutPanel With {.FlowDirection = FlowDirection.RightToLeft, .WrapContents = False, .Height = 21, .AutoSize = False, .BackColor = Color.Transparent}
        Public Event CustomButtonClick As XtraBars.Docking2010.BaseButtonEventHandler
        Public Event CustomButtonChecked As XtraBars.Docking2010.BaseButtonEventHandler
        Public Event CustomButtonUnchecked As XtraBars.Docking2010.BaseButtonEventHandler
        Public Sub New()
            MyBase.BorderStyle = BorderStyles.Simple
            Padding = New Padding(2, 22, 2, 2)
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            AddHandler AppearanceCaption.Changed, Sub() Invalidate()
            AddHandler CustomHeaderButtons.CollectionChanged, Sub() MontarBotoes()
        End Sub
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property CustomHeaderButtons As New ButtonsPanelControl.BaseButtonCollection
        ''' <summary>
        ''' CaptionLocation, GroupStyle and CustomHeaderButtonsLocation are stored but ignored. The
        ''' caption is always a 21-pixel strip along the top, whereas DevExpress can put it on any
        ''' side.
        ''' </summary>
        Public Property CaptionLocation As Locations
        Public Property ShowCaption As Boolean = True
        Public Property GroupStyle As Integer
        Public Property CaptionImageOptions As New ImageOptionsBase
        Public Property CustomHeaderButtonsLocation As GroupElementLocation
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not ShowCaption Then Return
            Dim r As New Rectangle(0, 0, Width, 21)
            Using b As New SolidBrush(If(AppearanceCaption.BackColor.IsEmpty, SystemColors.ControlLight, AppearanceCaption.BackColor))
                e.Graphics.FillRectangle(b, r)
            End Using
            Dim img = CaptionImageOptions.GetImage()
            Dim x = 4
            If img IsNot Nothing Then
                e.Graphics.DrawImage(img, New Rectangle(x, 2, 16, 16))
                x += 20
            End If
            TextRenderer.DrawText(e.Graphics, Text, AppearanceCaption.GetFont(), New Rectangle(x, 0, Width - x - If(Controls.Contains(wBotoes), wBotoes.Width, 0), 21),
                                  If(AppearanceCaption.ForeColor.IsEmpty, ForeColor, AppearanceCaption.ForeColor), TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
        End Sub
        ' Puts one WinForms button in the caption strip for each custom header button.
        Private Sub MontarBotoes()
            wBotoes.Controls.Clear()
            If CustomHeaderButtons.Count = 0 Then
                Controls.Remove(wBotoes)
                Return
            End If
            For Each hb As ButtonsPanelControl.BaseButton In CustomHeaderButtons
                ' Each button always shows its caption. UseCaption, Width, Appearance and SuperTip
                ' are not applied here, unlike DevExpress.
                Dim bt As New Button With {.Text = hb.Caption, .AutoSize = True, .Height = 19, .Margin = New Padding(1), .Tag = hb,
                                            .FlatStyle = FlatStyle.Flat, .Visible = hb.Visible, .Enabled = hb.Enabled}
                bt.Image = hb.ImageOptions.GetImage()
                If bt.Image IsNot Nothing Then bt.TextImageRelation = TextImageRelation.ImageBeforeText
                If hb.ToolTip <> "" Then
                    Dim tt As New System.Windows.Forms.ToolTip
                    tt.SetToolTip(bt, hb.ToolTip)
                End If
                AddHandler bt.Click, Sub(s, e) ClicarBotao(CType(CType(s, Control).Tag, ButtonsPanelControl.BaseButton))
                hb.Botao = bt
                wBotoes.Controls.Add(bt)
            Next
            wBotoes.Width = Math.Min(Width \ 2 + 100, wBotoes.Controls.Cast(Of Control).Sum(Function(c) c.PreferredSize.Width + 2) + 4)
            wBotoes.Location = New Point(Width - wBotoes.Width - 1, 0)
            wBotoes.Anchor = AnchorStyles.Top Or AnchorStyles.Right
            If Not Controls.Contains(wBotoes) Then Controls.Add(wBotoes)
            wBotoes.BringToFront()
        End Sub
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            wBotoes.Dock = DockStyle.None
            MyBase.OnLayout(e)
            If Controls.Contains(wBotoes) Then wBotoes.Location = New Point(Width - wBotoes.Width - 1, 0)
        End Sub
        Private Sub ClicarBotao(hb As ButtonsPanelControl.BaseButton)
            ' Check buttons toggle on their own, because GroupIndex is ignored. Other buttons of
            ' the same group are not unchecked as they are in DevExpress.
            If hb.Style = XtraBars.Docking2010.ButtonStyle.CheckButton Then
                hb.Checked = Not hb.Checked
                If hb.Checked Then
                    RaiseEvent CustomButtonChecked(Me, New XtraBars.Docking2010.BaseButtonEventArgs(hb))
                Else
                    RaiseEvent CustomButtonUnchecked(Me, New XtraBars.Docking2010.BaseButtonEventArgs(hb))
                End If
            End If
            RaiseEvent CustomButtonClick(Me, New XtraBars.Docking2010.BaseButtonEventArgs(hb))
        End Sub
    End Class

    Public Enum BaseButtonPaintStyle
        [Default]
        Light
    End Enum
    Public Class SimpleButton
        Inherits Button
        Implements ISupportInitialize
        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceHovered As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        Public ReadOnly Property ImageOptions As New SimpleButtonImageOptions
        Public Property AllowFocus As Boolean = True
        ''' <summary>
        ''' ToolTip, SuperTip, ButtonStyle, AppearanceHovered and AppearanceDisabled are kept but
        ''' never used, so no tip and no hover or disabled look appears, unlike DevExpress.
        ''' </summary>
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property SuperTip As SuperToolTip
        Public Property ButtonStyle As BorderStyles
        Public Property AllowGlyphSkinning As DefaultBoolean
        Public Shadows Property Image As Image
            Get
                Return ImageOptions.Image
            End Get
            Set(value As Image)
                ImageOptions.Image = value
                MyBase.Image = value
            End Set
        End Property
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Dim img = ImageOptions.GetImage()
            If img IsNot Nothing Then
                MyBase.Image = img
                ' Only MiddleCenter and TopCenter put the image above the text. Every other
                ' Location puts it before the text, and ImageToTextAlignment is ignored, whereas
                ' DevExpress places the image where it is told.
                TextImageRelation = If(ImageOptions.Location = ImageLocation.MiddleCenter OrElse ImageOptions.Location = ImageLocation.TopCenter, TextImageRelation.ImageAboveText, TextImageRelation.ImageBeforeText)
            End If
            If Not AllowFocus Then SetStyle(ControlStyles.Selectable, False)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' Radio buttons made from Properties.Items; EditValue is the chosen item's Value.
    Public Class RadioGroup
        Inherits BaseEdit
        Private wIndice As Integer = -1
        Public Event SelectedIndexChanged As EventHandler
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemRadioGroup
        End Function
        Public Sub New()
            PropriedadesTrocadas()
        End Sub
        Protected Overrides Sub PropriedadesTrocadas()
            AddHandler Properties.Items.CollectionChanged, Sub(s, e)
                                                               If s Is Properties.Items Then Montar()
                                                           End Sub
            Montar()
        End Sub
        Protected Overrides Function CreateInner() As Control
            Return New TableLayoutPanel With {.BackColor = Color.Transparent}
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return CType(MyBase.Properties, RepositoryItemRadioGroup)
            End Get
        End Property
        Private Sub Montar()
            Dim p = CType(wInner, TableLayoutPanel)
            p.SuspendLayout()
            p.Controls.Clear()
            Dim n = Properties.Items.Count
            Dim cols = If(Properties.Columns > 0, Properties.Columns, Math.Max(1, n))
            p.ColumnCount = cols
            p.RowCount = Math.Max(1, CInt(Math.Ceiling(n / cols)))
            p.ColumnStyles.Clear()
            For i = 1 To cols
                p.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100 / cols))
            Next
            For i = 0 To n - 1
                Dim it = Properties.Items(i)
                ' Items whose Visible is False still get a radio button here. DevExpress leaves
                ' them out.
                Dim rb As New RadioButton With {.Text = it.Description, .Tag = i, .AutoSize = True, .Enabled = it.Enabled, .Anchor = AnchorStyles.Left}
                AddHandler rb.CheckedChanged, AddressOf rb_CheckedChanged
                AddHandler rb.KeyDown, Sub(s, e) OnKeyDown(e)
                p.Controls.Add(rb, i Mod cols, i \ cols)
            Next
            p.ResumeLayout()
            RefreshDisplay()
        End Sub
        Private Sub rb_CheckedChanged(sender As Object, e As EventArgs)
            If wAtualizando OrElse Not CType(sender, RadioButton).Checked Then Return
            SelectedIndex = CInt(CType(sender, RadioButton).Tag)
            GravarVinculos()
        End Sub
        Public Property SelectedIndex As Integer
            Get
                Return wIndice
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Properties.Items.Count Then
                    EditValue = Properties.Items(value).Value
                Else
                    EditValue = Nothing
                End If
            End Set
        End Property
        Public Overrides ReadOnly Property DisplayText As String
            Get
                Return If(wIndice >= 0, Properties.Items(wIndice).Description, "")
            End Get
        End Property
        Public Overrides Sub RefreshDisplay()
            Dim anterior = wIndice
            wIndice = Properties.Items.IndexOfValue(wValor)
            wAtualizando = True
            For Each rb As RadioButton In wInner.Controls
                rb.Checked = (CInt(rb.Tag) = wIndice)
            Next
            wAtualizando = False
            If anterior <> wIndice Then RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub
        Public Overrides Sub ApplyProperties()
            Properties.Appearance.ApplyTo(wInner)
            For Each rb As RadioButton In wInner.Controls
                rb.Enabled = Not Properties.ReadOnly AndAlso Properties.Items(CInt(rb.Tag)).Enabled
            Next
            RefreshDisplay()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Class RadioGroupItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value : Me.Description = description
        End Sub
        Public Sub New(value As Object, description As String, enabled As Boolean)
            Me.New(value, description)
            Me.Enabled = enabled
        End Sub
        Public Property Value As Object
        Public Property Description As String
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        Public Property Visible As Boolean = True
    End Class

    ' A list that tells when items are added or removed.
    Public Class ListaAvisada(Of T)
        Inherits Collection(Of T)
        Public Event CollectionChanged As EventHandler
        Private wTravas As Integer
        Protected Sub Avisar()
            If wTravas = 0 Then RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item) : Avisar()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index) : Avisar()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item) : Avisar()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : Avisar()
        End Sub
        Public Sub AddRange(items As IEnumerable(Of T))
            wTravas += 1
            For Each i In items
                Add(i)
            Next
            wTravas -= 1
            Avisar()
        End Sub
        Public Sub BeginUpdate()
            wTravas += 1
        End Sub
        Public Sub EndUpdate()
            wTravas -= 1 : Avisar()
        End Sub
    End Class

    Public Class RadioGroupItemCollection
        Inherits ListaAvisada(Of RadioGroupItem)
        Public Overloads Sub Add(value As Object, description As String)
            Add(New RadioGroupItem(value, description))
        End Sub
        ' Index of the item whose Value equals the given value (numbers compared by value).
        Public Function IndexOfValue(v As Object) As Integer
            For i = 0 To Count - 1
                If ValoresIguais(Item(i).Value, v) Then Return i
            Next
            Return -1
        End Function
        Public Function GetItemByValue(v As Object) As RadioGroupItem
            Dim i = IndexOfValue(v)
            Return If(i >= 0, Item(i), Nothing)
        End Function
        Friend Shared Function ValoresIguais(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse b Is Nothing OrElse IsDBNull(a) OrElse IsDBNull(b) Then Return (a Is Nothing OrElse IsDBNull(a)) AndAlso (b Is Nothing OrElse IsDBNull(b))
            If a.Equals(b) Then Return True
            If IsNumeric(a) AndAlso IsNumeric(b) AndAlso Not TypeOf a Is String = TypeOf b Is String Then Return Numero(a) = Numero(b)
            If IsNumeric(a) AndAlso IsNumeric(b) AndAlso Not TypeOf a Is String Then Return Numero(a) = Numero(b)
            Return String.Equals(Convert.ToString(a), Convert.ToString(b))
        End Function
        ' A Boolean (a bit column's value) counts as 1 or 0, so True finds the row keyed 1, as in the control.
        Private Shared Function Numero(v As Object) As Decimal
            Return If(TypeOf v Is Boolean, If(CBool(v), 1D, 0D), CDec(v))
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public ReadOnly Property Items As New RadioGroupItemCollection
        Public Property Columns As Integer
        ''' <summary>
        ''' Stored but not applied: the radio glyph always stays left of its text here, whereas
        ''' DevExpress can place it elsewhere.
        ''' </summary>
        Public Property GlyphAlignment As HorzAlignment
        Public Overrides Function GetDisplayText(value As Object) As String
            Dim it = Items.GetItemByValue(value)
            Return If(it IsNot Nothing, it.Description, MyBase.GetDisplayText(value))
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraEditors.ButtonsPanelControl
    Public Class ButtonImageOptions
        Inherits ImageOptionsBase
    End Class
    ' A button of a caption strip.
    Public Class BaseButton
        Implements ButtonPanel.IBaseButton
        Public Sub New()
        End Sub
        Public Sub New(caption As String)
            Me.Caption = caption
        End Sub
        Public Sub New(caption As String, image As Image)
            Me.Caption = caption
            ImageOptions.Image = image
        End Sub
        Public Property Caption As String Implements ButtonPanel.IBaseButton.Caption
        Public Property ToolTip As String
        Public Property SuperTip As SuperToolTip
        Public Property Tag As Object Implements ButtonPanel.IBaseButton.Tag
        Public Property Style As XtraBars.Docking2010.ButtonStyle
        Public Property Checked As Boolean Implements ButtonPanel.IBaseButton.Checked
        Public Property Visible As Boolean = True Implements ButtonPanel.IBaseButton.Visible
        Public Property Enabled As Boolean = True Implements ButtonPanel.IBaseButton.Enabled
        Public Property GroupIndex As Integer
        Public Property UseCaption As Boolean = True
        Public Property VisibleIndex As Integer
        Public Property Width As Integer = -1
        Public Property Appearance As New AppearanceObject
        Public Property ImageOptions As New ButtonImageOptions
        Friend Property Botao As Button
        Public Property Properties As BaseButton
            Get
                Return Me
            End Get
            Set(value As BaseButton)
            End Set
        End Property
    End Class
    Public Class GroupBoxButton
        Inherits BaseButton
        Public Sub New()
        End Sub
        Public Sub New(caption As String, image As Image)
            MyBase.New(caption, image)
        End Sub
        Public Sub New(caption As String, useCaption As Boolean, imageOptions As ButtonImageOptions, style As XtraBars.Docking2010.ButtonStyle, toolTip As String, width As Integer, enabled As Boolean, superTip As SuperToolTip, useImage As Boolean, checked As Boolean, visible As Boolean, tag As Object, groupIndex As Integer)
            MyBase.New(caption)
            Me.UseCaption = useCaption : If imageOptions IsNot Nothing Then Me.ImageOptions = imageOptions
            Me.Style = style : Me.ToolTip = toolTip : Me.Width = width : Me.Enabled = enabled : Me.SuperTip = superTip
            Me.Checked = checked : Me.Visible = visible : Me.Tag = tag : Me.GroupIndex = groupIndex
        End Sub
    End Class
    Public Class BaseButtonCollection
        Inherits ListaAvisada(Of BaseButton)
        Public Overloads Sub AddRange(items As ButtonPanel.IBaseButton())
            MyBase.AddRange(items.Cast(Of BaseButton))
        End Sub
    End Class
    Public Class BaseButtonEventArgs
        Inherits EventArgs
        Public Sub New(button As ButtonPanel.IBaseButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As ButtonPanel.IBaseButton
    End Class
    Public Delegate Sub BaseButtonEventHandler(sender As Object, e As BaseButtonEventArgs)
End Namespace

Namespace DevExpress.XtraEditors.ButtonPanel
    Public Interface IBaseButton
        Property Caption As String
        Property Tag As Object
        Property Checked As Boolean
        Property Visible As Boolean
        Property Enabled As Boolean
    End Interface
    Public Enum ImageLocation
        [Default]
        BeforeText
        AfterText
        AboveText
        BelowText
    End Enum
End Namespace
