Option Strict Off
Option Explicit On

Partial Public Class dsLog
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsLog"
        Me.Namespace = "http://tempuri.org/dsLog.xsd"
        MyBase.Tables.Add(New logs_tipoDataTable)
        MyBase.Tables.Add(New logsDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property logs_tipo() As logs_tipoDataTable
        Get
            Return CType(MyBase.Tables("logs_tipo"), logs_tipoDataTable)
        End Get
    End Property

    Public ReadOnly Property logs() As logsDataTable
        Get
            Return CType(MyBase.Tables("logs"), logsDataTable)
        End Get
    End Property

    Public Delegate Sub logs_tipoRowChangeEventHandler(ByVal sender As Object, ByVal e As logs_tipoRowChangeEvent)

    Partial Public Class logs_tipoDataTable
        Inherits Global.System.Data.TypedTableBase(Of logs_tipoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "logs_tipo"
            Me.BeginInit
            Me.Columns.Add("rotina", GetType(String))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("ativo", GetType(Boolean))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As logs_tipoRow
            Get
                Return CType(Me.Rows(index), logs_tipoRow)
            End Get
        End Property

        Public Event logs_tipoRowChanging As logs_tipoRowChangeEventHandler
        Public Event logs_tipoRowChanged As logs_tipoRowChangeEventHandler
        Public Event logs_tipoRowDeleting As logs_tipoRowChangeEventHandler
        Public Event logs_tipoRowDeleted As logs_tipoRowChangeEventHandler

        Public Function Newlogs_tipoRow() As logs_tipoRow
            Return CType(Me.NewRow, logs_tipoRow)
        End Function

        Public Sub Addlogs_tipoRow(ByVal row As logs_tipoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New logs_tipoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(logs_tipoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent logs_tipoRowChanging(Me, New logs_tipoRowChangeEvent(CType(e.Row, logs_tipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent logs_tipoRowChanged(Me, New logs_tipoRowChangeEvent(CType(e.Row, logs_tipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent logs_tipoRowDeleting(Me, New logs_tipoRowChangeEvent(CType(e.Row, logs_tipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent logs_tipoRowDeleted(Me, New logs_tipoRowChangeEvent(CType(e.Row, logs_tipoRow), e.Action))
        End Sub
    End Class

    Partial Public Class logs_tipoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class logs_tipoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As logs_tipoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As logs_tipoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As logs_tipoRow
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

    Public Delegate Sub logsRowChangeEventHandler(ByVal sender As Object, ByVal e As logsRowChangeEvent)

    Partial Public Class logsDataTable
        Inherits Global.System.Data.TypedTableBase(Of logsRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "logs"
            Me.BeginInit
            Me.Columns.Add("data", GetType(Date))
            Me.Columns.Add("hora", GetType(String))
            Me.Columns.Add("cod_loja", GetType(Integer))
            Me.Columns.Add("cod_usuario", GetType(Integer))
            Me.Columns.Add("ndocumento", GetType(String))
            Me.Columns.Add("cod_tipo", GetType(Integer))
            Me.Columns.Add("obs", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As logsRow
            Get
                Return CType(Me.Rows(index), logsRow)
            End Get
        End Property

        Public Event logsRowChanging As logsRowChangeEventHandler
        Public Event logsRowChanged As logsRowChangeEventHandler
        Public Event logsRowDeleting As logsRowChangeEventHandler
        Public Event logsRowDeleted As logsRowChangeEventHandler

        Public Function NewlogsRow() As logsRow
            Return CType(Me.NewRow, logsRow)
        End Function

        Public Sub AddlogsRow(ByVal row As logsRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New logsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(logsRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent logsRowChanging(Me, New logsRowChangeEvent(CType(e.Row, logsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent logsRowChanged(Me, New logsRowChangeEvent(CType(e.Row, logsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent logsRowDeleting(Me, New logsRowChangeEvent(CType(e.Row, logsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent logsRowDeleted(Me, New logsRowChangeEvent(CType(e.Row, logsRow), e.Action))
        End Sub
    End Class

    Partial Public Class logsRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class logsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As logsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As logsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As logsRow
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
