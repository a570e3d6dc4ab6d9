' Stands in for the DevExpress library (not served by any registry): DevExpress.XtraTab on the WinForms tab control.
Imports DevExpress.Utils

Namespace DevExpress.XtraTab
    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
    End Class
    Public Class XtraTabPage
        Inherits TabPage
        Private wVisivel As Boolean = True
        Friend Property Dono As XtraTabControl
        Public ReadOnly Property Appearance As New PageAppearance
        Public ReadOnly Property ImageOptions As New XtraEditors.ImageOptionsBase
        ' A hidden page leaves the tab strip and comes back at its place; it stays in TabPages.
        Public Property PageVisible As Boolean
            Get
                Return wVisivel
            End Get
            Set(value As Boolean)
                If value = wVisivel Then Return
                wVisivel = value
                Dono?.TabPages.Mostrar(Me)
            End Set
        End Property
    End Class
    ' All pages of the control, shown or hidden, in their order.
    Public Class XtraTabPageCollection
        Implements IEnumerable(Of XtraTabPage)
        Private ReadOnly wDono As XtraTabControl
        Private ReadOnly wTodas As New List(Of XtraTabPage)
        Friend Sub New(dono As XtraTabControl)
            wDono = dono
        End Sub
        Default Public ReadOnly Property Item(index As Integer) As XtraTabPage
            Get
                Return wTodas(index)
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return wTodas.Count
            End Get
        End Property
        Public Sub Add(page As XtraTabPage)
            Insert(wTodas.Count, page)
        End Sub
        Public Function Add(text As String) As XtraTabPage
            Dim p As New XtraTabPage With {.Text = text}
            Add(p)
            Return p
        End Function
        Public Sub AddRange(pages As XtraTabPage())
            For Each p In pages
                Add(p)
            Next
        End Sub
        Public Sub Insert(index As Integer, page As XtraTabPage)
            wTodas.Insert(index, page)
            page.Dono = wDono
            Mostrar(page)
        End Sub
        Public Sub Remove(page As XtraTabPage)
            wTodas.Remove(page)
            wDono.Paginas.Remove(page)
        End Sub
        Public Sub RemoveAt(index As Integer)
            Remove(wTodas(index))
        End Sub
        Public Sub Clear()
            wTodas.Clear()
            wDono.Paginas.Clear()
        End Sub
        Public Function IndexOf(page As XtraTabPage) As Integer
            Return wTodas.IndexOf(page)
        End Function
        Public Function Contains(page As XtraTabPage) As Boolean
            Return wTodas.Contains(page)
        End Function
        ' Puts a page on the tab strip or takes it off, as PageVisible says.
        Friend Sub Mostrar(page As XtraTabPage)
            Dim base = wDono.Paginas
            If Not page.PageVisible Then
                base.Remove(page)
            ElseIf Not base.Contains(page) Then
                Dim pos = wTodas.Take(wTodas.IndexOf(page)).Count(Function(p) p.PageVisible)
                base.Insert(Math.Min(pos, base.Count), page)
            End If
        End Sub
        Public Function GetEnumerator() As IEnumerator(Of XtraTabPage) Implements IEnumerable(Of XtraTabPage).GetEnumerator
            Return wTodas.GetEnumerator()
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return wTodas.GetEnumerator()
        End Function
    End Class
    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage : Me.Page = page
        End Sub
        Public ReadOnly Property Page As XtraTabPage
        Public ReadOnly Property PrevPage As XtraTabPage
    End Class
    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)
    Public Class TabPageChangingEventArgs
        Inherits TabPageChangedEventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            MyBase.New(prevPage, page)
        End Sub
        Public Property Cancel As Boolean
    End Class
    Public Delegate Sub TabPageChangingEventHandler(sender As Object, e As TabPageChangingEventArgs)
    Public Class XtraTabControl
        Inherits TabControl
        Implements ComponentModel.ISupportInitialize
        Private wAnterior As XtraTabPage
        Public Sub New()
            TabPages = New XtraTabPageCollection(Me)
        End Sub
        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
        Friend ReadOnly Property Paginas As TabPageCollection
            Get
                Return MyBase.TabPages
            End Get
        End Property
        Public Event SelectedPageChanged As TabPageChangedEventHandler
        Public Event SelectedPageChanging As TabPageChangingEventHandler
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearancePage As New PageAppearance
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        Public Property BorderStyle As Integer
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property
        ''' <summary>
        ''' The index counts only pages on the strip. With a hidden page before the selected one, it
        ''' differs from TabPages.IndexOf, which counts all pages. In DevExpress, this index is the
        ''' page's place in TabPages.
        ''' </summary>
        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property
        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            MyBase.OnSelecting(e)
            Dim a As New TabPageChangingEventArgs(wAnterior, TryCast(e.TabPage, XtraTabPage))
            RaiseEvent SelectedPageChanging(Me, a)
            If a.Cancel Then e.Cancel = True
        End Sub
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(wAnterior, SelectedTabPage))
            wAnterior = SelectedTabPage
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            wAnterior = SelectedTabPage
            ' Only the header font is taken, and only when the handle is created. Later changes,
            ' and every other Appearance or LookAndFeel setting, are not shown, as they would be
            ' in DevExpress.
            If AppearancePage.Header.Font IsNot Nothing Then Font = AppearancePage.Header.Font
        End Sub
        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
