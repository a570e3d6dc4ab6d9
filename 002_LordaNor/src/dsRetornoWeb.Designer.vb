Option Strict Off
Option Explicit On

Partial Public Class dsRetornoWeb
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsRetornoWeb"
        Me.Namespace = "http://tempuri.org/dsRetornoWeb.xsd"
        MyBase.Tables.Add(New retornoDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property retorno() As retornoDataTable
        Get
            Return CType(MyBase.Tables("retorno"), retornoDataTable)
        End Get
    End Property

    Public Delegate Sub retornoRowChangeEventHandler(ByVal sender As Object, ByVal e As retornoRowChangeEvent)

    Partial Public Class retornoDataTable
        Inherits Global.System.Data.TypedTableBase(Of retornoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "retorno"
            Me.BeginInit
            Me.Columns.Add("vf", GetType(Boolean))
            Me.Columns.Add("mensagem", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("codigo2", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As retornoRow
            Get
                Return CType(Me.Rows(index), retornoRow)
            End Get
        End Property

        Public Event retornoRowChanging As retornoRowChangeEventHandler
        Public Event retornoRowChanged As retornoRowChangeEventHandler
        Public Event retornoRowDeleting As retornoRowChangeEventHandler
        Public Event retornoRowDeleted As retornoRowChangeEventHandler

        Public Function NewretornoRow() As retornoRow
            Return CType(Me.NewRow, retornoRow)
        End Function

        Public Sub AddretornoRow(ByVal row As retornoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New retornoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(retornoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent retornoRowChanging(Me, New retornoRowChangeEvent(CType(e.Row, retornoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent retornoRowChanged(Me, New retornoRowChangeEvent(CType(e.Row, retornoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent retornoRowDeleting(Me, New retornoRowChangeEvent(CType(e.Row, retornoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent retornoRowDeleted(Me, New retornoRowChangeEvent(CType(e.Row, retornoRow), e.Action))
        End Sub
    End Class

    Partial Public Class retornoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class retornoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As retornoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As retornoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As retornoRow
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
