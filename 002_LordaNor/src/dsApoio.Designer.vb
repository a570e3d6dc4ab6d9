Option Strict Off
Option Explicit On

Partial Public Class dsApoio
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsApoio"
        Me.Namespace = "http://tempuri.org/dsApoio.xsd"
        MyBase.Tables.Add(New TabelasSelectDataTable)
        MyBase.Tables.Add(New clientes_velmerexDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property TabelasSelect() As TabelasSelectDataTable
        Get
            Return CType(MyBase.Tables("TabelasSelect"), TabelasSelectDataTable)
        End Get
    End Property

    Public ReadOnly Property clientes_velmerex() As clientes_velmerexDataTable
        Get
            Return CType(MyBase.Tables("clientes_velmerex"), clientes_velmerexDataTable)
        End Get
    End Property

    Public Delegate Sub TabelasSelectRowChangeEventHandler(ByVal sender As Object, ByVal e As TabelasSelectRowChangeEvent)

    Partial Public Class TabelasSelectDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabelasSelectRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "TabelasSelect"
            Me.BeginInit
            Me.Columns.Add("tbselect", GetType(String))
            Me.Columns.Add("tbretorno", GetType(String))
            Me.Columns.Add("campos", GetType(String))
            Me.Columns.Add("campochave", GetType(String))
            Me.Columns.Add("valorchave", GetType(Integer))
            Me.Columns.Add("campochave2", GetType(String))
            Me.Columns.Add("valorchave2", GetType(Integer))
            Me.Columns.Add("tborder", GetType(String))
            Me.Columns.Add("innerjoin", GetType(String))
            Me.Columns.Add("campochavestring", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As TabelasSelectRow
            Get
                Return CType(Me.Rows(index), TabelasSelectRow)
            End Get
        End Property

        Public Event TabelasSelectRowChanging As TabelasSelectRowChangeEventHandler
        Public Event TabelasSelectRowChanged As TabelasSelectRowChangeEventHandler
        Public Event TabelasSelectRowDeleting As TabelasSelectRowChangeEventHandler
        Public Event TabelasSelectRowDeleted As TabelasSelectRowChangeEventHandler

        Public Function NewTabelasSelectRow() As TabelasSelectRow
            Return CType(Me.NewRow, TabelasSelectRow)
        End Function

        Public Sub AddTabelasSelectRow(ByVal row As TabelasSelectRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabelasSelectRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabelasSelectRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TabelasSelectRowChanging(Me, New TabelasSelectRowChangeEvent(CType(e.Row, TabelasSelectRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TabelasSelectRowChanged(Me, New TabelasSelectRowChangeEvent(CType(e.Row, TabelasSelectRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TabelasSelectRowDeleting(Me, New TabelasSelectRowChangeEvent(CType(e.Row, TabelasSelectRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TabelasSelectRowDeleted(Me, New TabelasSelectRowChangeEvent(CType(e.Row, TabelasSelectRow), e.Action))
        End Sub
    End Class

    Partial Public Class TabelasSelectRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class TabelasSelectRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TabelasSelectRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TabelasSelectRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TabelasSelectRow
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

    Public Delegate Sub clientes_velmerexRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_velmerexRowChangeEvent)

    Partial Public Class clientes_velmerexDataTable
        Inherits Global.System.Data.TypedTableBase(Of clientes_velmerexRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "clientes_velmerex"
            Me.BeginInit
            Me.Columns.Add("cliente", GetType(String))
            Me.Columns.Add("registro", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As clientes_velmerexRow
            Get
                Return CType(Me.Rows(index), clientes_velmerexRow)
            End Get
        End Property

        Public Event clientes_velmerexRowChanging As clientes_velmerexRowChangeEventHandler
        Public Event clientes_velmerexRowChanged As clientes_velmerexRowChangeEventHandler
        Public Event clientes_velmerexRowDeleting As clientes_velmerexRowChangeEventHandler
        Public Event clientes_velmerexRowDeleted As clientes_velmerexRowChangeEventHandler

        Public Function Newclientes_velmerexRow() As clientes_velmerexRow
            Return CType(Me.NewRow, clientes_velmerexRow)
        End Function

        Public Sub Addclientes_velmerexRow(ByVal row As clientes_velmerexRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New clientes_velmerexRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(clientes_velmerexRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent clientes_velmerexRowChanging(Me, New clientes_velmerexRowChangeEvent(CType(e.Row, clientes_velmerexRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent clientes_velmerexRowChanged(Me, New clientes_velmerexRowChangeEvent(CType(e.Row, clientes_velmerexRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent clientes_velmerexRowDeleting(Me, New clientes_velmerexRowChangeEvent(CType(e.Row, clientes_velmerexRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent clientes_velmerexRowDeleted(Me, New clientes_velmerexRowChangeEvent(CType(e.Row, clientes_velmerexRow), e.Action))
        End Sub
    End Class

    Partial Public Class clientes_velmerexRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class clientes_velmerexRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As clientes_velmerexRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As clientes_velmerexRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As clientes_velmerexRow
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
