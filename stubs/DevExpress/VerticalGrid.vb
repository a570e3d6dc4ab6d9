' Stands in for the DevExpress library (not served by any registry): the DevExpress.XtraVerticalGrid types this program calls.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraVerticalGrid.Rows

Namespace DevExpress.XtraVerticalGrid
    Public Class VGridAppearances
        Public ReadOnly Property FixedLine As New AppearanceObject
        Public ReadOnly Property RowHeaderPanel As New AppearanceObject
    End Class
    Public Class VGridRows
        Inherits List(Of BaseRow)
        Friend Property Grade As VGridControl
        Public Overloads Sub AddRange(rows As BaseRow())
            For Each r In rows
                Add(r)
            Next
        End Sub
        Public Overloads Sub Add(row As BaseRow)
            MyBase.Add(row)
            row.Grade = Grade
            Grade?.Remontar()
        End Sub
        ' A row by its Name, searched in the child rows too.
        Default Public Overloads ReadOnly Property Item(name As String) As BaseRow
            Get
                For Each r In Me
                    Dim achada = r.Procurar(name)
                    If achada IsNot Nothing Then Return achada
                Next
                Return Nothing
            End Get
        End Property
    End Class

    ' Fields as rows, records as columns: a DataGridView with one caption column and one column per record.
    Public Class VGridControl
        Inherits UserControl
        Implements ISupportInitialize
        ''' <summary>
        ''' The whole table is read-only. RowProperties.ReadOnly, RowEdit editors and
        ''' OptionsRow.AllowFocus therefore change nothing, whereas the DevExpress grid edits values
        ''' in place.
        ''' </summary>
        Private ReadOnly wTabela As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .RowHeadersVisible = False, .AutoGenerateColumns = False}
        Private wFonte As Object, wLista As IBindingList, wPendente As Boolean, wIniciando As Boolean
        Public Sub New()
            Rows = New VGridRows With {.Grade = Me}
            Controls.Add(wTabela)
        End Sub
        Public ReadOnly Property Rows As VGridRows
        Public ReadOnly Property Appearance As New VGridAppearances
        Public ReadOnly Property RepositoryItems As New List(Of XtraEditors.Repository.RepositoryItem)
        ''' <summary>
        ''' Both widths are read only when the table is rebuilt, so a change shows after the next
        ''' rebuild, not at once as in DevExpress.
        ''' </summary>
        Public Property RecordWidth As Integer = 100
        Public Property RowHeaderWidth As Integer = 100
        ''' <summary>
        ''' Read only when DataSource is assigned, so it must be set first. Changing it later does
        ''' not rebind, unlike in DevExpress.
        ''' </summary>
        Public Property DataMember As String = ""
        Public Property DataSource As Object
            Get
                Return wFonte
            End Get
            Set(value As Object)
                If wLista IsNot Nothing Then RemoveHandler wLista.ListChanged, AddressOf ListaMudou
                wFonte = value
                ' Only a list that is an IBindingList, such as a DataTable's view or a
                ' BindingList, shows records. A plain array or List(Of T) shows none, though
                ' DevExpress binds those too.
                wLista = TryCast(If(value Is Nothing, Nothing, ListBindingHelper.GetList(value, DataMember)), IBindingList)
                If wLista IsNot Nothing Then AddHandler wLista.ListChanged, AddressOf ListaMudou
                Remontar()
            End Set
        End Property
        Private Sub ListaMudou(sender As Object, e As ListChangedEventArgs)
            Remontar()
        End Sub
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
            wTabela.Rows.Clear() : wTabela.Columns.Clear()
            wTabela.Columns.Add(New DataGridViewTextBoxColumn With {.HeaderText = "", .Width = RowHeaderWidth})
            If Appearance.RowHeaderPanel.Font IsNot Nothing Then wTabela.Columns(0).DefaultCellStyle.Font = Appearance.RowHeaderPanel.Font
            Dim registros = If(CType(wLista, IList), New ArrayList)
            For i = 0 To registros.Count - 1
                wTabela.Columns.Add(New DataGridViewTextBoxColumn With {.HeaderText = (i + 1).ToString(), .Width = RecordWidth})
            Next
            For Each r In Rows
                Incluir(r, registros, 0)
            Next
        End Sub
        Private Sub Incluir(r As BaseRow, registros As IList, nivel As Integer)
            If Not r.Visible Then Return
            Dim valores As New List(Of Object) From {New String(" "c, nivel * 3) & r.Properties.Caption}
            For Each reg In registros
                valores.Add(r.TextoDe(reg))
            Next
            Dim i = wTabela.Rows.Add(valores.ToArray())
            If r.Height > 0 Then wTabela.Rows(i).Height = r.Height
            If r.AppearanceCell.Font IsNot Nothing Then wTabela.Rows(i).DefaultCellStyle.Font = r.AppearanceCell.Font
            For Each c In r.ChildRows
                Incluir(c, registros, nivel + 1)
            Next
        End Sub
        ' Lists the shown rows in a window.
        Public Sub ShowPrintPreview()
            Montar()
            Dim linhas = wTabela.Rows.Cast(Of DataGridViewRow)().Select(Function(l) l.Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.Value)).ToArray())
            XtraGrid.Visualizacao.Mostrar(Text, New String() {}, linhas)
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

Namespace DevExpress.XtraVerticalGrid.Rows
    Public Class RowProperties
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property RowEdit As XtraEditors.Repository.RepositoryItem
        Public Property [ReadOnly] As Boolean
        Public ReadOnly Property Format As New FormatInfo
        Public ReadOnly Property DisplayFormat As FormatInfo
            Get
                Return Format
            End Get
        End Property
    End Class
    Public Class RowOptions
        Public Property AllowFocus As Boolean = True
    End Class
    Public Class BaseRow
        Inherits Component
        Private wVisivel As Boolean = True
        Friend Property Grade As VGridControl
        Public Property Name As String = ""
        Public Property Height As Integer = -1
        Public Property Tag As Object
        Public ReadOnly Property Properties As New RowProperties
        Public ReadOnly Property OptionsRow As New RowOptions
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property ChildRows As New List(Of BaseRow)
        Public Property Visible As Boolean
            Get
                Return wVisivel
            End Get
            Set(value As Boolean)
                wVisivel = value
                Raiz()?.Remontar()
            End Set
        End Property
        Private Function Raiz() As VGridControl
            Return Grade
        End Function
        Friend Function Procurar(nome As String) As BaseRow
            If String.Equals(Name, nome, StringComparison.OrdinalIgnoreCase) Then Return Me
            For Each c In ChildRows
                c.Grade = Grade
                Dim r = c.Procurar(nome)
                If r IsNot Nothing Then Return r
            Next
            Return Nothing
        End Function
        Friend Function TextoDe(registro As Object) As String
            Dim v As Object = Nothing
            Dim drv = TryCast(registro, DataRowView)
            If drv IsNot Nothing Then
                If drv.Row.Table.Columns.Contains(Properties.FieldName) Then v = drv(Properties.FieldName)
            ElseIf registro IsNot Nothing Then
                v = TypeDescriptor.GetProperties(registro).Find(Properties.FieldName, True)?.GetValue(registro)
            End If
            If Properties.RowEdit IsNot Nothing AndAlso Properties.Format.FormatString = "" Then Return Properties.RowEdit.GetDisplayText(v)
            Return Properties.Format.GetDisplayText(v)
        End Function
    End Class
    Public Class EditorRow
        Inherits BaseRow
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String)
            Properties.FieldName = fieldName
        End Sub
    End Class
End Namespace
