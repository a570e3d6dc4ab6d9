Option Strict Off
Option Explicit On

Partial Public Class dsSacola
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsSacola"
        Me.Namespace = "http://tempuri.org/dsSacola.xsd"
        MyBase.Tables.Add(New sacola_statusDataTable)
        MyBase.Tables.Add(New sacola_cabecDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property sacola_status() As sacola_statusDataTable
        Get
            Return CType(MyBase.Tables("sacola_status"), sacola_statusDataTable)
        End Get
    End Property

    Public ReadOnly Property sacola_cabec() As sacola_cabecDataTable
        Get
            Return CType(MyBase.Tables("sacola_cabec"), sacola_cabecDataTable)
        End Get
    End Property

    Public Delegate Sub sacola_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As sacola_statusRowChangeEvent)

    Partial Public Class sacola_statusDataTable
        Inherits Global.System.Data.TypedTableBase(Of sacola_statusRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "sacola_status"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As sacola_statusRow
            Get
                Return CType(Me.Rows(index), sacola_statusRow)
            End Get
        End Property

        Public Event sacola_statusRowChanging As sacola_statusRowChangeEventHandler
        Public Event sacola_statusRowChanged As sacola_statusRowChangeEventHandler
        Public Event sacola_statusRowDeleting As sacola_statusRowChangeEventHandler
        Public Event sacola_statusRowDeleted As sacola_statusRowChangeEventHandler

        Public Function Newsacola_statusRow() As sacola_statusRow
            Return CType(Me.NewRow, sacola_statusRow)
        End Function

        Public Sub Addsacola_statusRow(ByVal row As sacola_statusRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sacola_statusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sacola_statusRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sacola_statusRowChanging(Me, New sacola_statusRowChangeEvent(CType(e.Row, sacola_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sacola_statusRowChanged(Me, New sacola_statusRowChangeEvent(CType(e.Row, sacola_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sacola_statusRowDeleting(Me, New sacola_statusRowChangeEvent(CType(e.Row, sacola_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sacola_statusRowDeleted(Me, New sacola_statusRowChangeEvent(CType(e.Row, sacola_statusRow), e.Action))
        End Sub
    End Class

    Partial Public Class sacola_statusRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class sacola_statusRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sacola_statusRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sacola_statusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sacola_statusRow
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

    Public Delegate Sub sacola_cabecRowChangeEventHandler(ByVal sender As Object, ByVal e As sacola_cabecRowChangeEvent)

    Partial Public Class sacola_cabecDataTable
        Inherits Global.System.Data.TypedTableBase(Of sacola_cabecRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "sacola_cabec"
            Me.BeginInit
            Me.Columns.Add("cod_loja", GetType(Integer))
            Me.Columns.Add("cod_status", GetType(Integer))
            Me.Columns.Add("dtsaida", GetType(Date))
            Me.Columns.Add("dtprevisao", GetType(Date))
            Me.Columns.Add("dtretorno", GetType(Date))
            Me.Columns.Add("qtdsaida", GetType(Integer))
            Me.Columns.Add("valorsaida", GetType(Decimal))
            Me.Columns.Add("valorretorno", GetType(Decimal))
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("cod_usuarios", GetType(Integer))
            Me.Columns.Add("cod_usuarioe", GetType(Integer))
            Me.Columns.Add("cod_vendedor", GetType(Integer))
            Me.Columns.Add("pedidogerou", GetType(String))
            Me.Columns.Add("pedidoefetivou", GetType(String))
            Me.Columns.Add("qtdretorno", GetType(Integer))
            Me.Columns.Add("resultado", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As sacola_cabecRow
            Get
                Return CType(Me.Rows(index), sacola_cabecRow)
            End Get
        End Property

        Public Event sacola_cabecRowChanging As sacola_cabecRowChangeEventHandler
        Public Event sacola_cabecRowChanged As sacola_cabecRowChangeEventHandler
        Public Event sacola_cabecRowDeleting As sacola_cabecRowChangeEventHandler
        Public Event sacola_cabecRowDeleted As sacola_cabecRowChangeEventHandler

        Public Function Newsacola_cabecRow() As sacola_cabecRow
            Return CType(Me.NewRow, sacola_cabecRow)
        End Function

        Public Sub Addsacola_cabecRow(ByVal row As sacola_cabecRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sacola_cabecRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sacola_cabecRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sacola_cabecRowChanging(Me, New sacola_cabecRowChangeEvent(CType(e.Row, sacola_cabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sacola_cabecRowChanged(Me, New sacola_cabecRowChangeEvent(CType(e.Row, sacola_cabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sacola_cabecRowDeleting(Me, New sacola_cabecRowChangeEvent(CType(e.Row, sacola_cabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sacola_cabecRowDeleted(Me, New sacola_cabecRowChangeEvent(CType(e.Row, sacola_cabecRow), e.Action))
        End Sub
    End Class

    Partial Public Class sacola_cabecRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class sacola_cabecRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sacola_cabecRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sacola_cabecRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sacola_cabecRow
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
