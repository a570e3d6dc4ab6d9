Option Strict Off
Option Explicit On

Partial Public Class dsRPE
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsRPE"
        Me.Namespace = "http://tempuri.org/dsRPE.xsd"
        MyBase.Tables.Add(New rpe_parcelamentoDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property rpe_parcelamento() As rpe_parcelamentoDataTable
        Get
            Return CType(MyBase.Tables("rpe_parcelamento"), rpe_parcelamentoDataTable)
        End Get
    End Property

    Public Delegate Sub rpe_parcelamentoRowChangeEventHandler(ByVal sender As Object, ByVal e As rpe_parcelamentoRowChangeEvent)

    Partial Public Class rpe_parcelamentoDataTable
        Inherits Global.System.Data.TypedTableBase(Of rpe_parcelamentoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "rpe_parcelamento"
            Me.BeginInit
            Me.Columns.Add("ok", GetType(Boolean))
            Me.Columns.Add("qtdparcelas", GetType(Integer))
            Me.Columns.Add("parceladoadm", GetType(Boolean))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As rpe_parcelamentoRow
            Get
                Return CType(Me.Rows(index), rpe_parcelamentoRow)
            End Get
        End Property

        Public Event rpe_parcelamentoRowChanging As rpe_parcelamentoRowChangeEventHandler
        Public Event rpe_parcelamentoRowChanged As rpe_parcelamentoRowChangeEventHandler
        Public Event rpe_parcelamentoRowDeleting As rpe_parcelamentoRowChangeEventHandler
        Public Event rpe_parcelamentoRowDeleted As rpe_parcelamentoRowChangeEventHandler

        Public Function Newrpe_parcelamentoRow() As rpe_parcelamentoRow
            Return CType(Me.NewRow, rpe_parcelamentoRow)
        End Function

        Public Sub Addrpe_parcelamentoRow(ByVal row As rpe_parcelamentoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rpe_parcelamentoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rpe_parcelamentoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent rpe_parcelamentoRowChanging(Me, New rpe_parcelamentoRowChangeEvent(CType(e.Row, rpe_parcelamentoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent rpe_parcelamentoRowChanged(Me, New rpe_parcelamentoRowChangeEvent(CType(e.Row, rpe_parcelamentoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent rpe_parcelamentoRowDeleting(Me, New rpe_parcelamentoRowChangeEvent(CType(e.Row, rpe_parcelamentoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent rpe_parcelamentoRowDeleted(Me, New rpe_parcelamentoRowChangeEvent(CType(e.Row, rpe_parcelamentoRow), e.Action))
        End Sub
    End Class

    Partial Public Class rpe_parcelamentoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class rpe_parcelamentoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As rpe_parcelamentoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As rpe_parcelamentoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rpe_parcelamentoRow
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
