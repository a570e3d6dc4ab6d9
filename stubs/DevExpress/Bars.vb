' Stands in for the DevExpress library (not served by any registry): the DevExpress.XtraBars items and ribbon this program calls.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraBars
    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem, link As Object)
            Me.Item = item : Me.Link = link
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As Object
    End Class
    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class BarItemImageOptions
        Public Property SvgImage As Svg.SvgImage
        Public Property Image As Image
        Public Property AllowGlyphSkinning As DefaultBoolean
    End Class

    ' A command of a ribbon; its button raises ItemClick.
    Public Class BarItem
        Inherits Component
        Private wCaption As String = "", wVisibilidade As BarItemVisibility, wAtivo As Boolean = True
        Friend Property Ribbon As Ribbon.RibbonControl
        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property RibbonStyle As Ribbon.RibbonItemStyles
        Public Property CaptionAlignment As HorzAlignment
        Public ReadOnly Property ImageOptions As New BarItemImageOptions
        Public Event ItemClick As ItemClickEventHandler
        Public Property Caption As String
            Get
                Return wCaption
            End Get
            Set(value As String)
                wCaption = If(value, "") : Ribbon?.Remontar()
            End Set
        End Property
        Public Property Visibility As BarItemVisibility
            Get
                Return wVisibilidade
            End Get
            Set(value As BarItemVisibility)
                wVisibilidade = value : Ribbon?.Remontar()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return wAtivo
            End Get
            Set(value As Boolean)
                wAtivo = value : Ribbon?.Remontar()
            End Set
        End Property
        Friend ReadOnly Property Exibido As Boolean
            Get
                Return wVisibilidade = BarItemVisibility.Always OrElse wVisibilidade = BarItemVisibility.OnlyInRuntime
            End Get
        End Property
        Public Sub PerformClick()
            If Not wAtivo Then Return
            Dim e As New ItemClickEventArgs(Me, Nothing)
            RaiseEvent ItemClick(Me, e)
        End Sub
        Public Overrides Function ToString() As String
            Return wCaption
        End Function
    End Class
    Public Class BarButtonItem
        Inherits BarItem
        Public Sub New()
        End Sub
        Public Sub New(manager As Object, caption As String)
            Me.Caption = caption
        End Sub
        Public Property ButtonStyle As Integer
        Public Property Down As Boolean
    End Class
    Public Class BarStaticItem
        Inherits BarItem
    End Class
    Public Class BarToggleSwitchItem
        Inherits BarItem
        Public Property Checked As Boolean
    End Class
    Public Class BarEditItem
        Inherits BarItem
        Public Property Edit As XtraEditors.Repository.RepositoryItem
        Public Property EditValue As Object
    End Class
    ' A button that opens a menu of its links.
    Public Class BarSubItem
        Inherits BarItem
        Public ReadOnly Property LinksPersistInfo As New LinksInfo
    End Class
    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item : Me.BeginGroup = beginGroup
        End Sub
        Public Property Item As BarItem
        Public Property BeginGroup As Boolean
    End Class
    Public Class LinksInfo
        Inherits List(Of LinkPersistInfo)
    End Class
    Public Class BarItems
        Inherits ObjectModel.Collection(Of BarItem)
        Private ReadOnly wRibbon As Ribbon.RibbonControl
        Public Sub New(ribbon As Ribbon.RibbonControl)
            wRibbon = ribbon
        End Sub
        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            MyBase.InsertItem(index, item)
            If item IsNot Nothing Then item.Ribbon = wRibbon
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        SmallWithoutText = 4
        All = 7
    End Enum
    Public Enum RibbonQuickAccessToolbarLocation
        [Default]
        Above
        Below
        Hidden
    End Enum

    Public Class RibbonPageGroupItemLinkCollection
        Inherits List(Of LinkPersistInfo)
        Friend Property Mudou As Action
        Public Overloads Function Add(item As BarItem) As LinkPersistInfo
            Return Add(item, False)
        End Function
        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As LinkPersistInfo
            Dim l As New LinkPersistInfo(item, beginGroup)
            MyBase.Add(l)
            Mudou?.Invoke()
            Return l
        End Function
    End Class
    Public Class RibbonPageGroup
        Inherits Component
        Private wTexto As String = "", wVisivel As Boolean = True, wAtivo As Boolean = True
        Public Sub New()
            ItemLinks.Mudou = Sub() Page?.Ribbon?.Remontar()
        End Sub
        Public Sub New(text As String)
            Me.New()
            wTexto = text
        End Sub
        Friend Property Page As RibbonPage
        Public ReadOnly Property ItemLinks As New RibbonPageGroupItemLinkCollection
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Text As String
            Get
                Return wTexto
            End Get
            Set(value As String)
                wTexto = If(value, "") : Page?.Ribbon?.Remontar()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return wVisivel
            End Get
            Set(value As Boolean)
                wVisivel = value : Page?.Ribbon?.Remontar()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return wAtivo
            End Get
            Set(value As Boolean)
                wAtivo = value : Page?.Ribbon?.Remontar()
            End Set
        End Property
    End Class
    Public Class RibbonPageGroupCollection
        Inherits ObjectModel.Collection(Of RibbonPageGroup)
        Private ReadOnly wPagina As RibbonPage
        Public Sub New(pagina As RibbonPage)
            wPagina = pagina
        End Sub
        Public Sub AddRange(groups As RibbonPageGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPageGroup)
            MyBase.InsertItem(index, item)
            item.Page = wPagina
            wPagina.Ribbon?.Remontar()
        End Sub
    End Class
    Public Class RibbonPage
        Inherits Component
        Private wTexto As String = "", wVisivel As Boolean = True
        Public Sub New()
            Groups = New RibbonPageGroupCollection(Me)
        End Sub
        Public Sub New(text As String)
            Me.New()
            wTexto = text
        End Sub
        Friend Property Ribbon As RibbonControl
        Public ReadOnly Property Groups As RibbonPageGroupCollection
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Text As String
            Get
                Return wTexto
            End Get
            Set(value As String)
                wTexto = If(value, "") : Ribbon?.Remontar()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return wVisivel
            End Get
            Set(value As Boolean)
                wVisivel = value : Ribbon?.Remontar()
            End Set
        End Property
    End Class
    Public Class RibbonPageCollection
        Inherits ObjectModel.Collection(Of RibbonPage)
        Private ReadOnly wRibbon As RibbonControl
        Public Sub New(ribbon As RibbonControl)
            wRibbon = ribbon
        End Sub
        Public Sub AddRange(pages As RibbonPage())
            For Each p In pages
                Add(p)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPage)
            MyBase.InsertItem(index, item)
            item.Ribbon = wRibbon
            wRibbon.Remontar()
        End Sub
    End Class
    Public Class BackstageViewItemEventArgs
        Inherits EventArgs
        Public Property Item As Object
    End Class
    Public Class RibbonQuickAccessToolbar
        Public Property ShowCustomizeItem As Boolean = True
    End Class
    Public Class RibbonExpandCollapseItem
        Inherits BarButtonItem
    End Class

    ' A tab strip: one tab per visible page, a captioned box per group, a button per visible item;
    ' a sub item's button opens a menu of its links.
    Public Class RibbonControl
        Inherits UserControl
        Implements ISupportInitialize
        Private ReadOnly wAbas As New TabControl With {.Dock = DockStyle.Fill}
        Private wPendente As Boolean, wIniciando As Boolean
        Public Sub New()
            Items = New BarItems(Me)
            Pages = New RibbonPageCollection(Me)
            Dock = DockStyle.Top
            Height = 127
            Controls.Add(wAbas)
        End Sub
        Public ReadOnly Property Items As BarItems
        Public ReadOnly Property Pages As RibbonPageCollection
        Public ReadOnly Property ExpandCollapseItem As New RibbonExpandCollapseItem
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar
        Public Property MaxItemId As Integer
        Public Property ShowApplicationButton As DefaultBoolean
        Public Property ShowDisplayOptionsMenuButton As DefaultBoolean
        Public Property ShowExpandCollapseButton As DefaultBoolean
        Public Property ShowMoreCommandsButton As DefaultBoolean
        Public Property ShowPageHeadersInFormCaption As DefaultBoolean
        Public Property ShowQatLocationSelector As Boolean = True
        Public Property ShowToolbarCustomizeItem As Boolean = True
        Public Property ToolbarLocation As RibbonQuickAccessToolbarLocation
        Public Property RibbonStyle As Integer
        Public Property MenuManager As Object
        Public Property SelectedPage As RibbonPage
            Get
                Return TryCast(wAbas.SelectedTab?.Tag, RibbonPage)
            End Get
            Set(value As RibbonPage)
                For Each t As TabPage In wAbas.TabPages
                    If t.Tag Is value Then wAbas.SelectedTab = t
                Next
            End Set
        End Property

        Friend Sub Remontar()
            If wIniciando OrElse wPendente OrElse Not IsHandleCreated Then Return
            wPendente = True
            BeginInvoke(New MethodInvoker(AddressOf Montar))
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Montar()
        End Sub
        Private Sub Montar()
            wPendente = False
            If IsDisposed Then Return
            Dim atual = SelectedPage
            wAbas.SuspendLayout()
            ' Hidden while rebuilt: on Mono a paint of the tabs between Clear and Add (after a click on a ribbon button) throws and ends the program.
            wAbas.Visible = False
            wAbas.TabPages.Clear()
            For Each p In Pages.Where(Function(x) x.Visible)
                Dim aba As New TabPage(p.Text) With {.Tag = p}
                Dim faixa As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}
                For Each g In p.Groups.Where(Function(x) x.Visible)
                    Dim caixa As New GroupBox With {.Text = g.Text, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .Enabled = g.Enabled, .Tag = g}
                    Dim botoes As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False}
                    For Each l In g.ItemLinks.Where(Function(x) x.Item IsNot Nothing AndAlso x.Item.Exibido)
                        botoes.Controls.Add(CriarBotao(l.Item))
                    Next
                    caixa.Controls.Add(botoes)
                    faixa.Controls.Add(caixa)
                Next
                aba.Controls.Add(faixa)
                wAbas.TabPages.Add(aba)
            Next
            If atual IsNot Nothing Then SelectedPage = atual
            wAbas.Visible = True
            wAbas.ResumeLayout()
        End Sub
        Private Function CriarBotao(item As BarItem) As Control
            Dim grande = (item.RibbonStyle And RibbonItemStyles.Large) <> 0 OrElse item.RibbonStyle = RibbonItemStyles.Default
            Dim b As New Button With {.Text = item.Caption, .Enabled = item.Enabled, .Tag = item, .AutoSize = True, .MinimumSize = New Size(0, If(grande, 48, 24)), .FlatStyle = FlatStyle.Flat}
            b.FlatAppearance.BorderSize = 0
            If item.ImageOptions.Image IsNot Nothing Then b.Image = item.ImageOptions.Image : b.TextImageRelation = TextImageRelation.ImageAboveText
            Dim sub_ = TryCast(item, BarSubItem)
            If sub_ Is Nothing Then
                AddHandler b.Click, Sub(s, e) CType(CType(s, Control).Tag, BarItem).PerformClick()
            Else
                b.Text &= " ▾"
                AddHandler b.Click, Sub(s, e)
                                        Dim m As New ContextMenuStrip
                                        EncherMenu(m.Items, CType(CType(s, Control).Tag, BarSubItem))
                                        m.Show(CType(s, Control), New Point(0, CType(s, Control).Height))
                                    End Sub
            End If
            Return b
        End Function
        Private Shared Sub EncherMenu(destino As ToolStripItemCollection, origem As BarSubItem)
            For Each l In origem.LinksPersistInfo.Where(Function(x) x.Item IsNot Nothing AndAlso x.Item.Exibido)
                If l.BeginGroup AndAlso destino.Count > 0 Then destino.Add(New ToolStripSeparator)
                Dim it = l.Item
                Dim mi As New ToolStripMenuItem(it.Caption) With {.Enabled = it.Enabled, .Tag = it}
                If TypeOf it Is BarSubItem Then
                    EncherMenu(mi.DropDownItems, CType(it, BarSubItem))
                Else
                    AddHandler mi.Click, Sub(s, e) CType(CType(s, ToolStripItem).Tag, BarItem).PerformClick()
                End If
                destino.Add(mi)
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

Namespace DevExpress.XtraBars.Ribbon.Internal
    Public Class RepositoryItemRibbonSearchEdit
        Inherits XtraEditors.Repository.RepositoryItemButtonEdit
    End Class
End Namespace

Namespace DevExpress.XtraBars.Navigation
    Public Enum ElementStyle
        Group
        Item
    End Enum
    Public Class AccordionElementAppearances
        Public ReadOnly Property Normal As New AppearanceObject
        Public ReadOnly Property Hovered As New AppearanceObject
        Public ReadOnly Property Pressed As New AppearanceObject
        Public ReadOnly Property Disabled As New AppearanceObject
    End Class
    Public Class AccordionControlElement
        Inherits Component
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Tag As Object
        Public Property Style As ElementStyle
        Public Property Visible As Boolean = True
        Public Property Expanded As Boolean
        Public ReadOnly Property Appearance As New AccordionElementAppearances
        Public ReadOnly Property Elements As New List(Of AccordionControlElement)
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010
    Public Enum ButtonStyle
        PushButton
        CheckButton
    End Enum
    Public Class BaseButtonEventArgs
        Inherits EventArgs
        Public Sub New(button As DevExpress.XtraEditors.ButtonPanel.IBaseButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As DevExpress.XtraEditors.ButtonPanel.IBaseButton
    End Class
    Public Delegate Sub BaseButtonEventHandler(sender As Object, e As BaseButtonEventArgs)
End Namespace
