' Stands in for the DevExpress library (not served by any registry): the DevExpress.XtraNavBar types this program calls.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraNavBar
    Public Enum NavBarGroupStyle
        [Default]
        LargeIconsText
        SmallIconsText
        LargeIconsList
        SmallIconsList
        ControlContainer
        ListAndSmallIconText
        PlainTextLink
        LightGroup
    End Enum
    Public Enum NavPaneState
        Expanded
        Collapsed
    End Enum
    <Flags>
    Public Enum NavBarDragDrop
        None = 0
        [Default] = 1
        AllowDrag = 2
        AllowDrop = 4
        AllowOuterDrop = 8
        AllowOutsideDrop = 16
        AllowLinkDrag = 32
        AllowLinkDrop = 64
        DragMove = 128
        DragCopy = 256
        AllowMultiSelectLinksDragDrop = 512
        AllowLinksDragDrop = 1024
        AllowItemOrderChange = 2048
        AllowItemDragDrop = 4096
        AllowGroupDrag = 8192
        AllowCrossGroupItemsDrop = 16384
        AllowCrossGroupItemsDrag = 32768
        AcceptOuterDrop = 65536
        AcceptInnerDrop = 131072
    End Enum

    Public Class NavBarLinkEventArgs
        Inherits EventArgs
        Public Sub New(link As NavBarItemLink)
            Me.Link = link
        End Sub
        Public ReadOnly Property Link As NavBarItemLink
        Public ReadOnly Property Item As NavBarItem
            Get
                Return Link?.Item
            End Get
        End Property
    End Class
    Public Delegate Sub NavBarLinkEventHandler(sender As Object, e As NavBarLinkEventArgs)

    Public Class NavBarImageOptions
        Public Property SvgImage As Svg.SvgImage
        Public Property SmallImage As Image
        Public Property AllowGlyphSkinning As DefaultBoolean
    End Class

    ' A command of the bar; each link to it is a button in its group, and a click raises LinkClicked.
    Public Class NavBarItem
        Inherits Component
        Private wCaption As String = "", wVisivel As Boolean = True, wAtivo As Boolean = True
        Friend Property Barra As NavBarControl
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property SmallImage As Image
        Public Property AllowHtmlString As DefaultBoolean
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property ImageOptions As New NavBarImageOptions
        Public Event LinkClicked As NavBarLinkEventHandler
        Public Property Caption As String
            Get
                Return wCaption
            End Get
            Set(value As String)
                wCaption = If(value, "") : Barra?.Remontar()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return wVisivel
            End Get
            Set(value As Boolean)
                wVisivel = value : Barra?.Remontar()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return wAtivo
            End Get
            Set(value As Boolean)
                wAtivo = value : Barra?.Remontar()
            End Set
        End Property
        Public ReadOnly Property Links As New List(Of NavBarItemLink)
        Friend Sub Clicar(link As NavBarItemLink)
            If Not wAtivo Then Return
            Dim e As New NavBarLinkEventArgs(link)
            RaiseEvent LinkClicked(Me, e)
        End Sub
        Public Overrides Function ToString() As String
            Return wCaption
        End Function
    End Class
    Public Class NavBarItemLink
        Public Sub New(item As NavBarItem)
            Me.Item = item
            item?.Links.Add(Me)
        End Sub
        Public ReadOnly Property Item As NavBarItem
        Public Property Group As NavBarGroup
        Public ReadOnly Property Caption As String
            Get
                Return Item?.Caption
            End Get
        End Property
        Public ReadOnly Property Visible As Boolean
            Get
                Return Item IsNot Nothing AndAlso Item.Visible
            End Get
        End Property
        Public ReadOnly Property Enabled As Boolean
            Get
                Return Item IsNot Nothing AndAlso Item.Enabled
            End Get
        End Property
    End Class
    Public Class NavBarItemLinkCollection
        Inherits ObjectModel.Collection(Of NavBarItemLink)
        Private ReadOnly wGrupo As NavBarGroup
        Public Sub New(grupo As NavBarGroup)
            wGrupo = grupo
        End Sub
        Public Overloads Function Add(item As NavBarItem) As NavBarItemLink
            Dim l As New NavBarItemLink(item)
            Add(l)
            Return l
        End Function
        Public Sub AddRange(links As NavBarItemLink())
            For Each l In links
                Add(l)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As NavBarItemLink)
            MyBase.InsertItem(index, item)
            item.Group = wGrupo
            wGrupo.Barra?.Remontar()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            wGrupo.Barra?.Remontar()
        End Sub
    End Class

    Public Class NavBarGroup
        Inherits Component
        Private wCaption As String = "", wVisivel As Boolean = True, wExpandido As Boolean
        Public Sub New()
            ItemLinks = New NavBarItemLinkCollection(Me)
        End Sub
        Public Sub New(caption As String)
            Me.New()
            wCaption = caption
        End Sub
        Friend Property Barra As NavBarControl
        Public ReadOnly Property ItemLinks As NavBarItemLinkCollection
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property GroupStyle As NavBarGroupStyle
        Public Property GroupClientHeight As Integer
        Public Property NavigationPaneVisible As Boolean = True
        Public Property ShowIcons As DefaultBoolean
        Public Property AllowHtmlString As DefaultBoolean
        Public Property DragDropFlags As NavBarDragDrop
        Public Property TopVisibleLinkIndex As Integer
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property ImageOptions As New NavBarImageOptions
        Public Property ControlContainer As NavBarGroupControlContainer
        Public Property Caption As String
            Get
                Return wCaption
            End Get
            Set(value As String)
                wCaption = If(value, "") : Barra?.Remontar()
            End Set
        End Property
        Public Property Expanded As Boolean
            Get
                Return wExpandido
            End Get
            Set(value As Boolean)
                wExpandido = value : Barra?.Remontar()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return wVisivel
            End Get
            Set(value As Boolean)
                wVisivel = value : Barra?.Remontar()
            End Set
        End Property
        Public Overrides Function ToString() As String
            Return wCaption
        End Function
    End Class

    Public Class NavBarGroupControlContainer
        Inherits Panel
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public Class NavPaneOptions
        Public Property ExpandedWidth As Integer
        Public Property ShowOverflowPanel As Boolean = True
        Public Property ShowOverflowButton As Boolean = True
        Public Property ShowSplitter As Boolean = True
        Public Property ShowExpandButton As Boolean = True
        Public Property ShowHeaderText As Boolean = True
        Public Property NavPaneState As NavPaneState
    End Class
    Public Class NavBarAppearances
        Public ReadOnly Property Button As New AppearanceObject
        Public ReadOnly Property GroupHeader As New AppearanceObject
        Public ReadOnly Property Item As New AppearanceObject
    End Class
    Public Class NavBarItemCollection
        Inherits ObjectModel.Collection(Of NavBarItem)
        Private ReadOnly wBarra As NavBarControl
        Public Sub New(barra As NavBarControl)
            wBarra = barra
        End Sub
        Public Sub AddRange(items As NavBarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Public Overloads Function Add() As NavBarItem
            Dim i As New NavBarItem
            Add(i)
            Return i
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As NavBarItem)
            MyBase.InsertItem(index, item)
            item.Barra = wBarra
        End Sub
    End Class
    Public Class NavBarGroupCollection
        Inherits ObjectModel.Collection(Of NavBarGroup)
        Private ReadOnly wBarra As NavBarControl
        Public Sub New(barra As NavBarControl)
            wBarra = barra
        End Sub
        Public Sub AddRange(groups As NavBarGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
        Public Overloads Function Add() As NavBarGroup
            Dim g As New NavBarGroup
            Add(g)
            Return g
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As NavBarGroup)
            MyBase.InsertItem(index, item)
            item.Barra = wBarra
            wBarra.Remontar()
        End Sub
    End Class

    ' A vertical strip: each visible group is a header followed by a button per visible link, or by its control container.
    Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize
        Private ReadOnly wPilha As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}
        Private wPendente As Boolean, wIniciando As Boolean, wAtivo As NavBarGroup
        Public Sub New()
            Groups = New NavBarGroupCollection(Me)
            Items = New NavBarItemCollection(Me)
            Controls.Add(wPilha)
            AddHandler wPilha.Resize, Sub() AjustarLarguras()
        End Sub
        Public ReadOnly Property Groups As NavBarGroupCollection
        Public ReadOnly Property Items As NavBarItemCollection
        ''' <summary>
        ''' None of these options is read in this stub, so the pane never collapses and shows no
        ''' overflow panel, splitter or expand button as the DevExpress navigation pane does.
        ''' </summary>
        Public ReadOnly Property OptionsNavPane As New NavPaneOptions
        Public ReadOnly Property Appearance As New NavBarAppearances
        ''' <summary>
        ''' Stored but never read in this stub, so the bar's look does not change, unlike
        ''' DevExpress, where the assigned view decides how the bar is painted.
        ''' </summary>
        Public Property View As Object
        Public Property ShowIcons As DefaultBoolean
        ''' <summary>
        ''' Ignored in this stub, where the header of every visible group is listed, while
        ''' DevExpress limits how many group buttons the navigation pane shows.
        ''' </summary>
        Public Property NavigationPaneMaxVisibleGroups As Integer = -1
        Public Property NavigationPaneGroupClientHeight As Integer
        ''' <summary>
        ''' Drag-and-drop flags, here and on groups, are kept but never acted on in this stub,
        ''' whereas DevExpress lets links and groups be dragged and dropped as the flags allow.
        ''' </summary>
        Public Property DragDropFlags As NavBarDragDrop
        Public Property MenuManager As Object
        Public Property ActiveGroup As NavBarGroup
            Get
                Return wAtivo
            End Get
            Set(value As NavBarGroup)
                wAtivo = value : Remontar()
            End Set
        End Property

        ' Rebuilds the buttons once the handle exists, after the current batch of changes.
        Friend Sub Remontar()
            If wIniciando OrElse wPendente Then Return
            If Not IsHandleCreated Then Return
            wPendente = True
            BeginInvoke(New MethodInvoker(AddressOf Montar))
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Montar()
        End Sub
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is NavBarGroupControlContainer Then e.Control.Visible = False
        End Sub
        Private Sub Montar()
            wPendente = False
            If IsDisposed Then Return
            wPilha.SuspendLayout()
            wPilha.Controls.Clear()
            Dim fonteGrupo = If(Appearance.GroupHeader.Font, New Font(Font, FontStyle.Bold))
            For Each g In Groups.Where(Function(x) x.Visible)
                Dim cab As New Label With {.Text = g.Caption, .Font = If(g.Appearance.Font, fonteGrupo), .Height = 26, .TextAlign = ContentAlignment.MiddleLeft, .BackColor = SystemColors.ControlLight, .Margin = New Padding(0, 0, 0, 1), .Tag = g}
                AddHandler cab.Click, Sub(s, ev)
                                          Dim gr = CType(CType(s, Control).Tag, NavBarGroup)
                                          gr.Expanded = Not gr.Expanded
                                      End Sub
                wPilha.Controls.Add(cab)
                If Not (g.Expanded OrElse g Is wAtivo OrElse Groups.Count = 1) Then Continue For
                If (g.GroupStyle = NavBarGroupStyle.ControlContainer OrElse g.GroupStyle = NavBarGroupStyle.LightGroup OrElse g.GroupStyle = NavBarGroupStyle.ListAndSmallIconText) AndAlso g.ControlContainer IsNot Nothing Then
                    Dim cc = g.ControlContainer
                    If cc.Parent IsNot wPilha Then cc.Parent?.Controls.Remove(cc)
                    cc.Height = If(g.GroupClientHeight > 0, g.GroupClientHeight, cc.Height)
                    cc.Margin = Padding.Empty
                    cc.Visible = True
                    wPilha.Controls.Add(cc)
                    Continue For
                End If
                For Each l In g.ItemLinks.Where(Function(x) x.Visible)
                    Dim it = l.Item
                    Dim b As New Button With {.Text = it.Caption, .Enabled = it.Enabled, .Tag = l, .FlatStyle = FlatStyle.Flat, .TextAlign = ContentAlignment.MiddleLeft, .Margin = New Padding(2, 1, 2, 1), .AutoSize = False, .Height = 30}
                    b.FlatAppearance.BorderSize = 0
                    If it.Appearance.Font IsNot Nothing Then b.Font = it.Appearance.Font Else If Appearance.Item.Font IsNot Nothing Then b.Font = Appearance.Item.Font
                    If Not it.Appearance.ForeColor.IsEmpty Then b.ForeColor = it.Appearance.ForeColor
                    Dim img = If(it.ImageOptions.SmallImage, it.SmallImage)
                    If img IsNot Nothing Then b.Image = img : b.ImageAlign = ContentAlignment.MiddleLeft : b.TextImageRelation = TextImageRelation.ImageBeforeText
                    AddHandler b.Click, Sub(s, ev)
                                            Dim lk = CType(CType(s, Control).Tag, NavBarItemLink)
                                            lk.Item.Clicar(lk)
                                        End Sub
                    wPilha.Controls.Add(b)
                Next
            Next
            AjustarLarguras()
            wPilha.ResumeLayout()
        End Sub
        Private Sub AjustarLarguras()
            Dim w = wPilha.ClientSize.Width - 4
            For Each c As Control In wPilha.Controls
                c.Width = Math.Max(w, 20)
            Next
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            wIniciando = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            wIniciando = False
            Remontar()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraNavBar.ViewInfo
    Public Class BaseViewInfoRegistrator
        Public Sub New()
        End Sub
        ''' <summary>
        ''' The skin name is ignored in this stub, unlike DevExpress, where it selects the skin the
        ''' view is painted with.
        ''' </summary>
        Public Sub New(skinName As String)
        End Sub
    End Class
    Public Class StandardSkinNavigationPaneViewInfoRegistrator
        Inherits BaseViewInfoRegistrator
        Public Sub New()
        End Sub
        Public Sub New(skinName As String)
            MyBase.New(skinName)
        End Sub
    End Class
End Namespace
