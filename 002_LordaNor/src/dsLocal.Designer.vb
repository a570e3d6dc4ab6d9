Option Strict Off
Option Explicit On

Partial Public Class dsLocal
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsLocal"
        Me.Namespace = "http://tempuri.org/dsLocal.xsd"
        MyBase.Tables.Add(New configDataTable)
        MyBase.Tables.Add(New pastadigitalDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property config() As configDataTable
        Get
            Return CType(MyBase.Tables("config"), configDataTable)
        End Get
    End Property

    Public ReadOnly Property pastadigital() As pastadigitalDataTable
        Get
            Return CType(MyBase.Tables("pastadigital"), pastadigitalDataTable)
        End Get
    End Property

    Public Delegate Sub configRowChangeEventHandler(ByVal sender As Object, ByVal e As configRowChangeEvent)

    Partial Public Class configDataTable
        Inherits Global.System.Data.TypedTableBase(Of configRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "config"
            Me.BeginInit
            Me.Columns.Add("melhoresmarcas", GetType(String))
            Me.Columns.Add("melhoresmodelos", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As configRow
            Get
                Return CType(Me.Rows(index), configRow)
            End Get
        End Property

        Public Event configRowChanging As configRowChangeEventHandler
        Public Event configRowChanged As configRowChangeEventHandler
        Public Event configRowDeleting As configRowChangeEventHandler
        Public Event configRowDeleted As configRowChangeEventHandler

        Public Function NewconfigRow() As configRow
            Return CType(Me.NewRow, configRow)
        End Function

        Public Sub AddconfigRow(ByVal row As configRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New configRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(configRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent configRowChanging(Me, New configRowChangeEvent(CType(e.Row, configRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent configRowChanged(Me, New configRowChangeEvent(CType(e.Row, configRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent configRowDeleting(Me, New configRowChangeEvent(CType(e.Row, configRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent configRowDeleted(Me, New configRowChangeEvent(CType(e.Row, configRow), e.Action))
        End Sub
    End Class

    Partial Public Class configRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class configRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As configRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As configRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As configRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub pastadigitalRowChangeEventHandler(ByVal sender As Object, ByVal e As pastadigitalRowChangeEvent)

    Partial Public Class pastadigitalDataTable
        Inherits Global.System.Data.TypedTableBase(Of pastadigitalRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pastadigital"
            Me.BeginInit
            Me.Columns.Add("fotos", GetType(String))
            Me.Columns.Add("docpagar", GetType(String))
            Me.Columns.Add("funcionarios", GetType(String))
            Me.Columns.Add("xmlpagar", GetType(String))
            Me.Columns.Add("xmlrecebimento", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As pastadigitalRow
            Get
                Return CType(Me.Rows(index), pastadigitalRow)
            End Get
        End Property

        Public Event pastadigitalRowChanging As pastadigitalRowChangeEventHandler
        Public Event pastadigitalRowChanged As pastadigitalRowChangeEventHandler
        Public Event pastadigitalRowDeleting As pastadigitalRowChangeEventHandler
        Public Event pastadigitalRowDeleted As pastadigitalRowChangeEventHandler

        Public Function NewpastadigitalRow() As pastadigitalRow
            Return CType(Me.NewRow, pastadigitalRow)
        End Function

        Public Sub AddpastadigitalRow(ByVal row As pastadigitalRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pastadigitalRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pastadigitalRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pastadigitalRowChanging(Me, New pastadigitalRowChangeEvent(CType(e.Row, pastadigitalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pastadigitalRowChanged(Me, New pastadigitalRowChangeEvent(CType(e.Row, pastadigitalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pastadigitalRowDeleting(Me, New pastadigitalRowChangeEvent(CType(e.Row, pastadigitalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pastadigitalRowDeleted(Me, New pastadigitalRowChangeEvent(CType(e.Row, pastadigitalRow), e.Action))
        End Sub
    End Class

    Partial Public Class pastadigitalRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class pastadigitalRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pastadigitalRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pastadigitalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pastadigitalRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
