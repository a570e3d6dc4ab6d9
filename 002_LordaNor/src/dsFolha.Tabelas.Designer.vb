Option Strict Off
Option Explicit On

Partial Public Class dsFolha
    Inherits Global.System.Data.DataSet

    Public Delegate Sub capa_lojaRowChangeEventHandler(ByVal sender As Object, ByVal e As capa_lojaRowChangeEvent)

    Partial Public Class capa_lojaDataTable
        Inherits Global.System.Data.TypedTableBase(Of capa_lojaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "capa_loja"
            Me.BeginInit
            Me.Columns.Add("funcionario", GetType(String))
            Me.Columns.Add("conta", GetType(String))
            Me.Columns.Add("valor", GetType(Decimal))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As capa_lojaRow
            Get
                Return CType(Me.Rows(index), capa_lojaRow)
            End Get
        End Property

        Public Event capa_lojaRowChanging As capa_lojaRowChangeEventHandler
        Public Event capa_lojaRowChanged As capa_lojaRowChangeEventHandler
        Public Event capa_lojaRowDeleting As capa_lojaRowChangeEventHandler
        Public Event capa_lojaRowDeleted As capa_lojaRowChangeEventHandler

        Public Function Newcapa_lojaRow() As capa_lojaRow
            Return CType(Me.NewRow, capa_lojaRow)
        End Function

        Public Sub Addcapa_lojaRow(ByVal row As capa_lojaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New capa_lojaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(capa_lojaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent capa_lojaRowChanging(Me, New capa_lojaRowChangeEvent(CType(e.Row, capa_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent capa_lojaRowChanged(Me, New capa_lojaRowChangeEvent(CType(e.Row, capa_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent capa_lojaRowDeleting(Me, New capa_lojaRowChangeEvent(CType(e.Row, capa_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent capa_lojaRowDeleted(Me, New capa_lojaRowChangeEvent(CType(e.Row, capa_lojaRow), e.Action))
        End Sub
    End Class

    Partial Public Class capa_lojaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class capa_lojaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As capa_lojaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As capa_lojaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As capa_lojaRow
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

    Public Delegate Sub comissoesRowChangeEventHandler(ByVal sender As Object, ByVal e As comissoesRowChangeEvent)

    Partial Public Class comissoesDataTable
        Inherits Global.System.Data.TypedTableBase(Of comissoesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "comissoes"
            Me.BeginInit
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As comissoesRow
            Get
                Return CType(Me.Rows(index), comissoesRow)
            End Get
        End Property

        Public Event comissoesRowChanging As comissoesRowChangeEventHandler
        Public Event comissoesRowChanged As comissoesRowChangeEventHandler
        Public Event comissoesRowDeleting As comissoesRowChangeEventHandler
        Public Event comissoesRowDeleted As comissoesRowChangeEventHandler

        Public Function NewcomissoesRow() As comissoesRow
            Return CType(Me.NewRow, comissoesRow)
        End Function

        Public Sub AddcomissoesRow(ByVal row As comissoesRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New comissoesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(comissoesRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent comissoesRowChanging(Me, New comissoesRowChangeEvent(CType(e.Row, comissoesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent comissoesRowChanged(Me, New comissoesRowChangeEvent(CType(e.Row, comissoesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent comissoesRowDeleting(Me, New comissoesRowChangeEvent(CType(e.Row, comissoesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent comissoesRowDeleted(Me, New comissoesRowChangeEvent(CType(e.Row, comissoesRow), e.Action))
        End Sub
    End Class

    Partial Public Class comissoesRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class comissoesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As comissoesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As comissoesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As comissoesRow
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

    Public Delegate Sub consulta_horaextraRowChangeEventHandler(ByVal sender As Object, ByVal e As consulta_horaextraRowChangeEvent)

    Partial Public Class consulta_horaextraDataTable
        Inherits Global.System.Data.TypedTableBase(Of consulta_horaextraRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "consulta_horaextra"
            Me.BeginInit
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("totsegsab", GetType(String))
            Me.Columns.Add("totdomfer", GetType(String))
            Me.Columns.Add("codfunc", GetType(Integer))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As consulta_horaextraRow
            Get
                Return CType(Me.Rows(index), consulta_horaextraRow)
            End Get
        End Property

        Public Event consulta_horaextraRowChanging As consulta_horaextraRowChangeEventHandler
        Public Event consulta_horaextraRowChanged As consulta_horaextraRowChangeEventHandler
        Public Event consulta_horaextraRowDeleting As consulta_horaextraRowChangeEventHandler
        Public Event consulta_horaextraRowDeleted As consulta_horaextraRowChangeEventHandler

        Public Function Newconsulta_horaextraRow() As consulta_horaextraRow
            Return CType(Me.NewRow, consulta_horaextraRow)
        End Function

        Public Sub Addconsulta_horaextraRow(ByVal row As consulta_horaextraRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New consulta_horaextraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(consulta_horaextraRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent consulta_horaextraRowChanging(Me, New consulta_horaextraRowChangeEvent(CType(e.Row, consulta_horaextraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent consulta_horaextraRowChanged(Me, New consulta_horaextraRowChangeEvent(CType(e.Row, consulta_horaextraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent consulta_horaextraRowDeleting(Me, New consulta_horaextraRowChangeEvent(CType(e.Row, consulta_horaextraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent consulta_horaextraRowDeleted(Me, New consulta_horaextraRowChangeEvent(CType(e.Row, consulta_horaextraRow), e.Action))
        End Sub
    End Class

    Partial Public Class consulta_horaextraRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class consulta_horaextraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As consulta_horaextraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As consulta_horaextraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As consulta_horaextraRow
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

    Public Delegate Sub despesasRowChangeEventHandler(ByVal sender As Object, ByVal e As despesasRowChangeEvent)

    Partial Public Class despesasDataTable
        Inherits Global.System.Data.TypedTableBase(Of despesasRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "despesas"
            Me.BeginInit
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As despesasRow
            Get
                Return CType(Me.Rows(index), despesasRow)
            End Get
        End Property

        Public Event despesasRowChanging As despesasRowChangeEventHandler
        Public Event despesasRowChanged As despesasRowChangeEventHandler
        Public Event despesasRowDeleting As despesasRowChangeEventHandler
        Public Event despesasRowDeleted As despesasRowChangeEventHandler

        Public Function NewdespesasRow() As despesasRow
            Return CType(Me.NewRow, despesasRow)
        End Function

        Public Sub AdddespesasRow(ByVal row As despesasRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New despesasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(despesasRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent despesasRowChanging(Me, New despesasRowChangeEvent(CType(e.Row, despesasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent despesasRowChanged(Me, New despesasRowChangeEvent(CType(e.Row, despesasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent despesasRowDeleting(Me, New despesasRowChangeEvent(CType(e.Row, despesasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent despesasRowDeleted(Me, New despesasRowChangeEvent(CType(e.Row, despesasRow), e.Action))
        End Sub
    End Class

    Partial Public Class despesasRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class despesasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As despesasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As despesasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As despesasRow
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

    Public Delegate Sub editar_reciboRowChangeEventHandler(ByVal sender As Object, ByVal e As editar_reciboRowChangeEvent)

    Partial Public Class editar_reciboDataTable
        Inherits Global.System.Data.TypedTableBase(Of editar_reciboRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "editar_recibo"
            Me.BeginInit
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As editar_reciboRow
            Get
                Return CType(Me.Rows(index), editar_reciboRow)
            End Get
        End Property

        Public Event editar_reciboRowChanging As editar_reciboRowChangeEventHandler
        Public Event editar_reciboRowChanged As editar_reciboRowChangeEventHandler
        Public Event editar_reciboRowDeleting As editar_reciboRowChangeEventHandler
        Public Event editar_reciboRowDeleted As editar_reciboRowChangeEventHandler

        Public Function Neweditar_reciboRow() As editar_reciboRow
            Return CType(Me.NewRow, editar_reciboRow)
        End Function

        Public Sub Addeditar_reciboRow(ByVal row As editar_reciboRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New editar_reciboRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(editar_reciboRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent editar_reciboRowChanging(Me, New editar_reciboRowChangeEvent(CType(e.Row, editar_reciboRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent editar_reciboRowChanged(Me, New editar_reciboRowChangeEvent(CType(e.Row, editar_reciboRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent editar_reciboRowDeleting(Me, New editar_reciboRowChangeEvent(CType(e.Row, editar_reciboRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent editar_reciboRowDeleted(Me, New editar_reciboRowChangeEvent(CType(e.Row, editar_reciboRow), e.Action))
        End Sub
    End Class

    Partial Public Class editar_reciboRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class editar_reciboRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As editar_reciboRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As editar_reciboRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As editar_reciboRow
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

    Public Delegate Sub fechamento_reciboRowChangeEventHandler(ByVal sender As Object, ByVal e As fechamento_reciboRowChangeEvent)

    Partial Public Class fechamento_reciboDataTable
        Inherits Global.System.Data.TypedTableBase(Of fechamento_reciboRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "fechamento_recibo"
            Me.BeginInit
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As fechamento_reciboRow
            Get
                Return CType(Me.Rows(index), fechamento_reciboRow)
            End Get
        End Property

        Public Event fechamento_reciboRowChanging As fechamento_reciboRowChangeEventHandler
        Public Event fechamento_reciboRowChanged As fechamento_reciboRowChangeEventHandler
        Public Event fechamento_reciboRowDeleting As fechamento_reciboRowChangeEventHandler
        Public Event fechamento_reciboRowDeleted As fechamento_reciboRowChangeEventHandler

        Public Function Newfechamento_reciboRow() As fechamento_reciboRow
            Return CType(Me.NewRow, fechamento_reciboRow)
        End Function

        Public Sub Addfechamento_reciboRow(ByVal row As fechamento_reciboRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fechamento_reciboRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fechamento_reciboRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent fechamento_reciboRowChanging(Me, New fechamento_reciboRowChangeEvent(CType(e.Row, fechamento_reciboRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent fechamento_reciboRowChanged(Me, New fechamento_reciboRowChangeEvent(CType(e.Row, fechamento_reciboRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent fechamento_reciboRowDeleting(Me, New fechamento_reciboRowChangeEvent(CType(e.Row, fechamento_reciboRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent fechamento_reciboRowDeleted(Me, New fechamento_reciboRowChangeEvent(CType(e.Row, fechamento_reciboRow), e.Action))
        End Sub
    End Class

    Partial Public Class fechamento_reciboRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class fechamento_reciboRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As fechamento_reciboRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As fechamento_reciboRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As fechamento_reciboRow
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

    Public Delegate Sub func_feriadocabRowChangeEventHandler(ByVal sender As Object, ByVal e As func_feriadocabRowChangeEvent)

    Partial Public Class func_feriadocabDataTable
        Inherits Global.System.Data.TypedTableBase(Of func_feriadocabRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "func_feriadocab"
            Me.BeginInit
            Me.Columns.Add("dtferiado", GetType(Date))
            Me.Columns.Add("descricao", GetType(String))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As func_feriadocabRow
            Get
                Return CType(Me.Rows(index), func_feriadocabRow)
            End Get
        End Property

        Public Event func_feriadocabRowChanging As func_feriadocabRowChangeEventHandler
        Public Event func_feriadocabRowChanged As func_feriadocabRowChangeEventHandler
        Public Event func_feriadocabRowDeleting As func_feriadocabRowChangeEventHandler
        Public Event func_feriadocabRowDeleted As func_feriadocabRowChangeEventHandler

        Public Function Newfunc_feriadocabRow() As func_feriadocabRow
            Return CType(Me.NewRow, func_feriadocabRow)
        End Function

        Public Sub Addfunc_feriadocabRow(ByVal row As func_feriadocabRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New func_feriadocabRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(func_feriadocabRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent func_feriadocabRowChanging(Me, New func_feriadocabRowChangeEvent(CType(e.Row, func_feriadocabRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent func_feriadocabRowChanged(Me, New func_feriadocabRowChangeEvent(CType(e.Row, func_feriadocabRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent func_feriadocabRowDeleting(Me, New func_feriadocabRowChangeEvent(CType(e.Row, func_feriadocabRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent func_feriadocabRowDeleted(Me, New func_feriadocabRowChangeEvent(CType(e.Row, func_feriadocabRow), e.Action))
        End Sub
    End Class

    Partial Public Class func_feriadocabRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class func_feriadocabRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As func_feriadocabRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As func_feriadocabRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As func_feriadocabRow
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

    Public Delegate Sub func_feriadodetRowChangeEventHandler(ByVal sender As Object, ByVal e As func_feriadodetRowChangeEvent)

    Partial Public Class func_feriadodetDataTable
        Inherits Global.System.Data.TypedTableBase(Of func_feriadodetRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "func_feriadodet"
            Me.BeginInit
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As func_feriadodetRow
            Get
                Return CType(Me.Rows(index), func_feriadodetRow)
            End Get
        End Property

        Public Event func_feriadodetRowChanging As func_feriadodetRowChangeEventHandler
        Public Event func_feriadodetRowChanged As func_feriadodetRowChangeEventHandler
        Public Event func_feriadodetRowDeleting As func_feriadodetRowChangeEventHandler
        Public Event func_feriadodetRowDeleted As func_feriadodetRowChangeEventHandler

        Public Function Newfunc_feriadodetRow() As func_feriadodetRow
            Return CType(Me.NewRow, func_feriadodetRow)
        End Function

        Public Sub Addfunc_feriadodetRow(ByVal row As func_feriadodetRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New func_feriadodetRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(func_feriadodetRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent func_feriadodetRowChanging(Me, New func_feriadodetRowChangeEvent(CType(e.Row, func_feriadodetRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent func_feriadodetRowChanged(Me, New func_feriadodetRowChangeEvent(CType(e.Row, func_feriadodetRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent func_feriadodetRowDeleting(Me, New func_feriadodetRowChangeEvent(CType(e.Row, func_feriadodetRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent func_feriadodetRowDeleted(Me, New func_feriadodetRowChangeEvent(CType(e.Row, func_feriadodetRow), e.Action))
        End Sub
    End Class

    Partial Public Class func_feriadodetRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class func_feriadodetRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As func_feriadodetRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As func_feriadodetRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As func_feriadodetRow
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

    Public Delegate Sub func_hrextraRowChangeEventHandler(ByVal sender As Object, ByVal e As func_hrextraRowChangeEvent)

    Partial Public Class func_hrextraDataTable
        Inherits Global.System.Data.TypedTableBase(Of func_hrextraRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "func_hrextra"
            Me.BeginInit
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("hrm1", GetType(String))
            Me.Columns.Add("hrm2", GetType(String))
            Me.Columns.Add("hrt1", GetType(String))
            Me.Columns.Add("hrt2", GetType(String))
            Me.Columns.Add("dthrextra", GetType(Date))
            Me.Columns.Add("minutos", GetType(String))
            Me.Columns.Add("coef", GetType(String))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As func_hrextraRow
            Get
                Return CType(Me.Rows(index), func_hrextraRow)
            End Get
        End Property

        Public Event func_hrextraRowChanging As func_hrextraRowChangeEventHandler
        Public Event func_hrextraRowChanged As func_hrextraRowChangeEventHandler
        Public Event func_hrextraRowDeleting As func_hrextraRowChangeEventHandler
        Public Event func_hrextraRowDeleted As func_hrextraRowChangeEventHandler

        Public Function Newfunc_hrextraRow() As func_hrextraRow
            Return CType(Me.NewRow, func_hrextraRow)
        End Function

        Public Sub Addfunc_hrextraRow(ByVal row As func_hrextraRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New func_hrextraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(func_hrextraRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent func_hrextraRowChanging(Me, New func_hrextraRowChangeEvent(CType(e.Row, func_hrextraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent func_hrextraRowChanged(Me, New func_hrextraRowChangeEvent(CType(e.Row, func_hrextraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent func_hrextraRowDeleting(Me, New func_hrextraRowChangeEvent(CType(e.Row, func_hrextraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent func_hrextraRowDeleted(Me, New func_hrextraRowChangeEvent(CType(e.Row, func_hrextraRow), e.Action))
        End Sub
    End Class

    Partial Public Class func_hrextraRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class func_hrextraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As func_hrextraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As func_hrextraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As func_hrextraRow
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

    Public Delegate Sub impreciboRowChangeEventHandler(ByVal sender As Object, ByVal e As impreciboRowChangeEvent)

    Partial Public Class impreciboDataTable
        Inherits Global.System.Data.TypedTableBase(Of impreciboRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "imprecibo"
            Me.BeginInit
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("valor", GetType(Decimal))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As impreciboRow
            Get
                Return CType(Me.Rows(index), impreciboRow)
            End Get
        End Property

        Public Event impreciboRowChanging As impreciboRowChangeEventHandler
        Public Event impreciboRowChanged As impreciboRowChangeEventHandler
        Public Event impreciboRowDeleting As impreciboRowChangeEventHandler
        Public Event impreciboRowDeleted As impreciboRowChangeEventHandler

        Public Function NewimpreciboRow() As impreciboRow
            Return CType(Me.NewRow, impreciboRow)
        End Function

        Public Sub AddimpreciboRow(ByVal row As impreciboRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New impreciboRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(impreciboRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent impreciboRowChanging(Me, New impreciboRowChangeEvent(CType(e.Row, impreciboRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent impreciboRowChanged(Me, New impreciboRowChangeEvent(CType(e.Row, impreciboRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent impreciboRowDeleting(Me, New impreciboRowChangeEvent(CType(e.Row, impreciboRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent impreciboRowDeleted(Me, New impreciboRowChangeEvent(CType(e.Row, impreciboRow), e.Action))
        End Sub
    End Class

    Partial Public Class impreciboRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class impreciboRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As impreciboRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As impreciboRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As impreciboRow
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

    Public Delegate Sub lancar_13salarioRowChangeEventHandler(ByVal sender As Object, ByVal e As lancar_13salarioRowChangeEvent)

    Partial Public Class lancar_13salarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of lancar_13salarioRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "lancar_13salario"
            Me.BeginInit
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As lancar_13salarioRow
            Get
                Return CType(Me.Rows(index), lancar_13salarioRow)
            End Get
        End Property

        Public Event lancar_13salarioRowChanging As lancar_13salarioRowChangeEventHandler
        Public Event lancar_13salarioRowChanged As lancar_13salarioRowChangeEventHandler
        Public Event lancar_13salarioRowDeleting As lancar_13salarioRowChangeEventHandler
        Public Event lancar_13salarioRowDeleted As lancar_13salarioRowChangeEventHandler

        Public Function Newlancar_13salarioRow() As lancar_13salarioRow
            Return CType(Me.NewRow, lancar_13salarioRow)
        End Function

        Public Sub Addlancar_13salarioRow(ByVal row As lancar_13salarioRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lancar_13salarioRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lancar_13salarioRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent lancar_13salarioRowChanging(Me, New lancar_13salarioRowChangeEvent(CType(e.Row, lancar_13salarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent lancar_13salarioRowChanged(Me, New lancar_13salarioRowChangeEvent(CType(e.Row, lancar_13salarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent lancar_13salarioRowDeleting(Me, New lancar_13salarioRowChangeEvent(CType(e.Row, lancar_13salarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent lancar_13salarioRowDeleted(Me, New lancar_13salarioRowChangeEvent(CType(e.Row, lancar_13salarioRow), e.Action))
        End Sub
    End Class

    Partial Public Class lancar_13salarioRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class lancar_13salarioRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As lancar_13salarioRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As lancar_13salarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As lancar_13salarioRow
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

    Public Delegate Sub lancar_valeRowChangeEventHandler(ByVal sender As Object, ByVal e As lancar_valeRowChangeEvent)

    Partial Public Class lancar_valeDataTable
        Inherits Global.System.Data.TypedTableBase(Of lancar_valeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "lancar_vale"
            Me.BeginInit
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As lancar_valeRow
            Get
                Return CType(Me.Rows(index), lancar_valeRow)
            End Get
        End Property

        Public Event lancar_valeRowChanging As lancar_valeRowChangeEventHandler
        Public Event lancar_valeRowChanged As lancar_valeRowChangeEventHandler
        Public Event lancar_valeRowDeleting As lancar_valeRowChangeEventHandler
        Public Event lancar_valeRowDeleted As lancar_valeRowChangeEventHandler

        Public Function Newlancar_valeRow() As lancar_valeRow
            Return CType(Me.NewRow, lancar_valeRow)
        End Function

        Public Sub Addlancar_valeRow(ByVal row As lancar_valeRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lancar_valeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lancar_valeRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent lancar_valeRowChanging(Me, New lancar_valeRowChangeEvent(CType(e.Row, lancar_valeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent lancar_valeRowChanged(Me, New lancar_valeRowChangeEvent(CType(e.Row, lancar_valeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent lancar_valeRowDeleting(Me, New lancar_valeRowChangeEvent(CType(e.Row, lancar_valeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent lancar_valeRowDeleted(Me, New lancar_valeRowChangeEvent(CType(e.Row, lancar_valeRow), e.Action))
        End Sub
    End Class

    Partial Public Class lancar_valeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class lancar_valeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As lancar_valeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As lancar_valeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As lancar_valeRow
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

    Public Delegate Sub liberar_impressaoRowChangeEventHandler(ByVal sender As Object, ByVal e As liberar_impressaoRowChangeEvent)

    Partial Public Class liberar_impressaoDataTable
        Inherits Global.System.Data.TypedTableBase(Of liberar_impressaoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "liberar_impressao"
            Me.BeginInit
            Me.Columns.Add("tiporecibo", GetType(Integer))
            Me.Columns.Add("mesref", GetType(Integer))
            Me.Columns.Add("anoref", GetType(Integer))
            Me.Columns.Add("fantasia", GetType(String))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As liberar_impressaoRow
            Get
                Return CType(Me.Rows(index), liberar_impressaoRow)
            End Get
        End Property

        Public Event liberar_impressaoRowChanging As liberar_impressaoRowChangeEventHandler
        Public Event liberar_impressaoRowChanged As liberar_impressaoRowChangeEventHandler
        Public Event liberar_impressaoRowDeleting As liberar_impressaoRowChangeEventHandler
        Public Event liberar_impressaoRowDeleted As liberar_impressaoRowChangeEventHandler

        Public Function Newliberar_impressaoRow() As liberar_impressaoRow
            Return CType(Me.NewRow, liberar_impressaoRow)
        End Function

        Public Sub Addliberar_impressaoRow(ByVal row As liberar_impressaoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New liberar_impressaoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(liberar_impressaoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent liberar_impressaoRowChanging(Me, New liberar_impressaoRowChangeEvent(CType(e.Row, liberar_impressaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent liberar_impressaoRowChanged(Me, New liberar_impressaoRowChangeEvent(CType(e.Row, liberar_impressaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent liberar_impressaoRowDeleting(Me, New liberar_impressaoRowChangeEvent(CType(e.Row, liberar_impressaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent liberar_impressaoRowDeleted(Me, New liberar_impressaoRowChangeEvent(CType(e.Row, liberar_impressaoRow), e.Action))
        End Sub
    End Class

    Partial Public Class liberar_impressaoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class liberar_impressaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As liberar_impressaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As liberar_impressaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As liberar_impressaoRow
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

    Public Delegate Sub loja_marcarRowChangeEventHandler(ByVal sender As Object, ByVal e As loja_marcarRowChangeEvent)

    Partial Public Class loja_marcarDataTable
        Inherits Global.System.Data.TypedTableBase(Of loja_marcarRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "loja_marcar"
            Me.BeginInit
            Me.Columns.Add("ok", GetType(Boolean))
            Me.Columns.Add("fantasia", GetType(String))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property okColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("ok")
            End Get
        End Property

        Public ReadOnly Property fantasiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("fantasia")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As loja_marcarRow
            Get
                Return CType(Me.Rows(index), loja_marcarRow)
            End Get
        End Property

        Public Event loja_marcarRowChanging As loja_marcarRowChangeEventHandler
        Public Event loja_marcarRowChanged As loja_marcarRowChangeEventHandler
        Public Event loja_marcarRowDeleting As loja_marcarRowChangeEventHandler
        Public Event loja_marcarRowDeleted As loja_marcarRowChangeEventHandler

        Public Function Newloja_marcarRow() As loja_marcarRow
            Return CType(Me.NewRow, loja_marcarRow)
        End Function

        Public Sub Addloja_marcarRow(ByVal row As loja_marcarRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New loja_marcarRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(loja_marcarRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent loja_marcarRowChanging(Me, New loja_marcarRowChangeEvent(CType(e.Row, loja_marcarRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent loja_marcarRowChanged(Me, New loja_marcarRowChangeEvent(CType(e.Row, loja_marcarRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent loja_marcarRowDeleting(Me, New loja_marcarRowChangeEvent(CType(e.Row, loja_marcarRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent loja_marcarRowDeleted(Me, New loja_marcarRowChangeEvent(CType(e.Row, loja_marcarRow), e.Action))
        End Sub
    End Class

    Partial Public Class loja_marcarRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property ok() As Boolean
            Get
                Return CType(Me("ok"), Boolean)
            End Get
            Set
                Me("ok") = value
            End Set
        End Property

        Public Property fantasia() As String
            Get
                Return CType(Me("fantasia"), String)
            End Get
            Set
                Me("fantasia") = value
            End Set
        End Property
    End Class

    Public Class loja_marcarRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As loja_marcarRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As loja_marcarRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As loja_marcarRow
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

    Public Delegate Sub mesesRowChangeEventHandler(ByVal sender As Object, ByVal e As mesesRowChangeEvent)

    Partial Public Class mesesDataTable
        Inherits Global.System.Data.TypedTableBase(Of mesesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "meses"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("descricao")
            End Get
        End Property

        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codigo")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As mesesRow
            Get
                Return CType(Me.Rows(index), mesesRow)
            End Get
        End Property

        Public Event mesesRowChanging As mesesRowChangeEventHandler
        Public Event mesesRowChanged As mesesRowChangeEventHandler
        Public Event mesesRowDeleting As mesesRowChangeEventHandler
        Public Event mesesRowDeleted As mesesRowChangeEventHandler

        Public Function NewmesesRow() As mesesRow
            Return CType(Me.NewRow, mesesRow)
        End Function

        Public Sub AddmesesRow(ByVal row As mesesRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New mesesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(mesesRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent mesesRowChanging(Me, New mesesRowChangeEvent(CType(e.Row, mesesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent mesesRowChanged(Me, New mesesRowChangeEvent(CType(e.Row, mesesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent mesesRowDeleting(Me, New mesesRowChangeEvent(CType(e.Row, mesesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent mesesRowDeleted(Me, New mesesRowChangeEvent(CType(e.Row, mesesRow), e.Action))
        End Sub
    End Class

    Partial Public Class mesesRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property descricao() As String
            Get
                Return CType(Me("descricao"), String)
            End Get
            Set
                Me("descricao") = value
            End Set
        End Property

        Public Property codigo() As Integer
            Get
                Return CType(Me("codigo"), Integer)
            End Get
            Set
                Me("codigo") = value
            End Set
        End Property
    End Class

    Public Class mesesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As mesesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As mesesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As mesesRow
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

    Public Delegate Sub rptReciboCabRowChangeEventHandler(ByVal sender As Object, ByVal e As rptReciboCabRowChangeEvent)

    Partial Public Class rptReciboCabDataTable
        Inherits Global.System.Data.TypedTableBase(Of rptReciboCabRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "rptReciboCab"
            Me.BeginInit
            Me.Columns.Add("codfunc", GetType(Integer))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property codfuncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codfunc")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As rptReciboCabRow
            Get
                Return CType(Me.Rows(index), rptReciboCabRow)
            End Get
        End Property

        Public Event rptReciboCabRowChanging As rptReciboCabRowChangeEventHandler
        Public Event rptReciboCabRowChanged As rptReciboCabRowChangeEventHandler
        Public Event rptReciboCabRowDeleting As rptReciboCabRowChangeEventHandler
        Public Event rptReciboCabRowDeleted As rptReciboCabRowChangeEventHandler

        Public Function NewrptReciboCabRow() As rptReciboCabRow
            Return CType(Me.NewRow, rptReciboCabRow)
        End Function

        Public Sub AddrptReciboCabRow(ByVal row As rptReciboCabRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rptReciboCabRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rptReciboCabRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent rptReciboCabRowChanging(Me, New rptReciboCabRowChangeEvent(CType(e.Row, rptReciboCabRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent rptReciboCabRowChanged(Me, New rptReciboCabRowChangeEvent(CType(e.Row, rptReciboCabRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent rptReciboCabRowDeleting(Me, New rptReciboCabRowChangeEvent(CType(e.Row, rptReciboCabRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent rptReciboCabRowDeleted(Me, New rptReciboCabRowChangeEvent(CType(e.Row, rptReciboCabRow), e.Action))
        End Sub
    End Class

    Partial Public Class rptReciboCabRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class rptReciboCabRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As rptReciboCabRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As rptReciboCabRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rptReciboCabRow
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

    Public Delegate Sub rptReciboDetRowChangeEventHandler(ByVal sender As Object, ByVal e As rptReciboDetRowChangeEvent)

    Partial Public Class rptReciboDetDataTable
        Inherits Global.System.Data.TypedTableBase(Of rptReciboDetRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "rptReciboDet"
            Me.BeginInit
            Me.Columns.Add("codfunc", GetType(Integer))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property codfuncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codfunc")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As rptReciboDetRow
            Get
                Return CType(Me.Rows(index), rptReciboDetRow)
            End Get
        End Property

        Public Event rptReciboDetRowChanging As rptReciboDetRowChangeEventHandler
        Public Event rptReciboDetRowChanged As rptReciboDetRowChangeEventHandler
        Public Event rptReciboDetRowDeleting As rptReciboDetRowChangeEventHandler
        Public Event rptReciboDetRowDeleted As rptReciboDetRowChangeEventHandler

        Public Function NewrptReciboDetRow() As rptReciboDetRow
            Return CType(Me.NewRow, rptReciboDetRow)
        End Function

        Public Sub AddrptReciboDetRow(ByVal row As rptReciboDetRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rptReciboDetRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rptReciboDetRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent rptReciboDetRowChanging(Me, New rptReciboDetRowChangeEvent(CType(e.Row, rptReciboDetRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent rptReciboDetRowChanged(Me, New rptReciboDetRowChangeEvent(CType(e.Row, rptReciboDetRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent rptReciboDetRowDeleting(Me, New rptReciboDetRowChangeEvent(CType(e.Row, rptReciboDetRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent rptReciboDetRowDeleted(Me, New rptReciboDetRowChangeEvent(CType(e.Row, rptReciboDetRow), e.Action))
        End Sub
    End Class

    Partial Public Class rptReciboDetRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class rptReciboDetRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As rptReciboDetRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As rptReciboDetRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rptReciboDetRow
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

    Public Delegate Sub tiporecibopagtoRowChangeEventHandler(ByVal sender As Object, ByVal e As tiporecibopagtoRowChangeEvent)

    Partial Public Class tiporecibopagtoDataTable
        Inherits Global.System.Data.TypedTableBase(Of tiporecibopagtoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tiporecibopagto"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As tiporecibopagtoRow
            Get
                Return CType(Me.Rows(index), tiporecibopagtoRow)
            End Get
        End Property

        Public Event tiporecibopagtoRowChanging As tiporecibopagtoRowChangeEventHandler
        Public Event tiporecibopagtoRowChanged As tiporecibopagtoRowChangeEventHandler
        Public Event tiporecibopagtoRowDeleting As tiporecibopagtoRowChangeEventHandler
        Public Event tiporecibopagtoRowDeleted As tiporecibopagtoRowChangeEventHandler

        Public Function NewtiporecibopagtoRow() As tiporecibopagtoRow
            Return CType(Me.NewRow, tiporecibopagtoRow)
        End Function

        Public Sub AddtiporecibopagtoRow(ByVal row As tiporecibopagtoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tiporecibopagtoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tiporecibopagtoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tiporecibopagtoRowChanging(Me, New tiporecibopagtoRowChangeEvent(CType(e.Row, tiporecibopagtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tiporecibopagtoRowChanged(Me, New tiporecibopagtoRowChangeEvent(CType(e.Row, tiporecibopagtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tiporecibopagtoRowDeleting(Me, New tiporecibopagtoRowChangeEvent(CType(e.Row, tiporecibopagtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tiporecibopagtoRowDeleted(Me, New tiporecibopagtoRowChangeEvent(CType(e.Row, tiporecibopagtoRow), e.Action))
        End Sub
    End Class

    Partial Public Class tiporecibopagtoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class tiporecibopagtoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tiporecibopagtoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tiporecibopagtoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tiporecibopagtoRow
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
