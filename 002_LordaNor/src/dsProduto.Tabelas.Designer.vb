Option Strict Off
Option Explicit On

Partial Public Class dsProduto
    Inherits Global.System.Data.DataSet

    Public Delegate Sub alteracao_precoRowChangeEventHandler(ByVal sender As Object, ByVal e As alteracao_precoRowChangeEvent)

    Partial Public Class alteracao_precoDataTable
        Inherits Global.System.Data.TypedTableBase(Of alteracao_precoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "alteracao_preco"
            Me.BeginInit
            Me.Columns.Add("cod_modelocor", GetType(Integer))
            Me.Columns.Add("cod_modelo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("cod_marca", GetType(Integer))
            Me.Columns.Add("cod_grupo", GetType(Integer))
            Me.Columns.Add("cod_genero", GetType(Integer))
            Me.Columns.Add("cod_categoria", GetType(Integer))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("precovenda", GetType(Decimal))
            Me.Columns.Add("precocusto", GetType(Decimal))
            Me.Columns.Add("precovendainicial", GetType(Decimal))
            Me.Columns.Add("precoparcelado", GetType(Decimal))
            Me.Columns.Add("markupatual", GetType(Decimal))
            Me.Columns.Add("markupnovo", GetType(Decimal))
            Me.Columns.Add("desconto", GetType(Decimal))
            Me.Columns.Add("precocalculado", GetType(Decimal))
            Me.Columns.Add("preconovo", GetType(Decimal))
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As alteracao_precoRow
            Get
                Return CType(Me.Rows(index), alteracao_precoRow)
            End Get
        End Property

        Public Event alteracao_precoRowChanging As alteracao_precoRowChangeEventHandler
        Public Event alteracao_precoRowChanged As alteracao_precoRowChangeEventHandler
        Public Event alteracao_precoRowDeleting As alteracao_precoRowChangeEventHandler
        Public Event alteracao_precoRowDeleted As alteracao_precoRowChangeEventHandler

        Public Function Newalteracao_precoRow() As alteracao_precoRow
            Return CType(Me.NewRow, alteracao_precoRow)
        End Function

        Public Sub Addalteracao_precoRow(ByVal row As alteracao_precoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New alteracao_precoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(alteracao_precoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent alteracao_precoRowChanging(Me, New alteracao_precoRowChangeEvent(CType(e.Row, alteracao_precoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent alteracao_precoRowChanged(Me, New alteracao_precoRowChangeEvent(CType(e.Row, alteracao_precoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent alteracao_precoRowDeleting(Me, New alteracao_precoRowChangeEvent(CType(e.Row, alteracao_precoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent alteracao_precoRowDeleted(Me, New alteracao_precoRowChangeEvent(CType(e.Row, alteracao_precoRow), e.Action))
        End Sub
    End Class

    Partial Public Class alteracao_precoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class alteracao_precoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As alteracao_precoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As alteracao_precoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As alteracao_precoRow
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

    Public Delegate Sub atribuir_codbarrasRowChangeEventHandler(ByVal sender As Object, ByVal e As atribuir_codbarrasRowChangeEvent)

    Partial Public Class atribuir_codbarrasDataTable
        Inherits Global.System.Data.TypedTableBase(Of atribuir_codbarrasRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "atribuir_codbarras"
            Me.BeginInit
            Me.Columns.Add("cod_cor", GetType(Integer))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("precocusto", GetType(Decimal))
            Me.Columns.Add("precovenda", GetType(Decimal))
            Me.Columns.Add("precovendainicial", GetType(Decimal))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codEAN", GetType(Integer))
            Me.Columns.Add("codbarras", GetType(Integer))
            Me.Columns.Add("codproprio", GetType(Integer))
            Me.Columns.Add("sku", GetType(String))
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As atribuir_codbarrasRow
            Get
                Return CType(Me.Rows(index), atribuir_codbarrasRow)
            End Get
        End Property

        Public Event atribuir_codbarrasRowChanging As atribuir_codbarrasRowChangeEventHandler
        Public Event atribuir_codbarrasRowChanged As atribuir_codbarrasRowChangeEventHandler
        Public Event atribuir_codbarrasRowDeleting As atribuir_codbarrasRowChangeEventHandler
        Public Event atribuir_codbarrasRowDeleted As atribuir_codbarrasRowChangeEventHandler

        Public Function Newatribuir_codbarrasRow() As atribuir_codbarrasRow
            Return CType(Me.NewRow, atribuir_codbarrasRow)
        End Function

        Public Sub Addatribuir_codbarrasRow(ByVal row As atribuir_codbarrasRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New atribuir_codbarrasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(atribuir_codbarrasRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent atribuir_codbarrasRowChanging(Me, New atribuir_codbarrasRowChangeEvent(CType(e.Row, atribuir_codbarrasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent atribuir_codbarrasRowChanged(Me, New atribuir_codbarrasRowChangeEvent(CType(e.Row, atribuir_codbarrasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent atribuir_codbarrasRowDeleting(Me, New atribuir_codbarrasRowChangeEvent(CType(e.Row, atribuir_codbarrasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent atribuir_codbarrasRowDeleted(Me, New atribuir_codbarrasRowChangeEvent(CType(e.Row, atribuir_codbarrasRow), e.Action))
        End Sub
    End Class

    Partial Public Class atribuir_codbarrasRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class atribuir_codbarrasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As atribuir_codbarrasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As atribuir_codbarrasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As atribuir_codbarrasRow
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

    Public Delegate Sub categoriaRowChangeEventHandler(ByVal sender As Object, ByVal e As categoriaRowChangeEvent)

    Partial Public Class categoriaDataTable
        Inherits Global.System.Data.TypedTableBase(Of categoriaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "categoria"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("marca", GetType(String))
            Me.Columns.Add("vendas", GetType(Integer))
            Me.Columns.Add("tributos_aproximados", GetType(Decimal))
            Me.Columns.Add("pontos", GetType(Integer))
            Me.Columns.Add("ncmpadrao", GetType(String))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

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

        Default Public ReadOnly Property Item(ByVal index As Integer) As categoriaRow
            Get
                Return CType(Me.Rows(index), categoriaRow)
            End Get
        End Property

        Public Event categoriaRowChanging As categoriaRowChangeEventHandler
        Public Event categoriaRowChanged As categoriaRowChangeEventHandler
        Public Event categoriaRowDeleting As categoriaRowChangeEventHandler
        Public Event categoriaRowDeleted As categoriaRowChangeEventHandler

        Public Function NewcategoriaRow() As categoriaRow
            Return CType(Me.NewRow, categoriaRow)
        End Function

        Public Sub AddcategoriaRow(ByVal row As categoriaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New categoriaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(categoriaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent categoriaRowChanging(Me, New categoriaRowChangeEvent(CType(e.Row, categoriaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent categoriaRowChanged(Me, New categoriaRowChangeEvent(CType(e.Row, categoriaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent categoriaRowDeleting(Me, New categoriaRowChangeEvent(CType(e.Row, categoriaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent categoriaRowDeleted(Me, New categoriaRowChangeEvent(CType(e.Row, categoriaRow), e.Action))
        End Sub
    End Class

    Partial Public Class categoriaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class categoriaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As categoriaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As categoriaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As categoriaRow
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

    Public Delegate Sub codigoslordanorRowChangeEventHandler(ByVal sender As Object, ByVal e As codigoslordanorRowChangeEvent)

    Partial Public Class codigoslordanorDataTable
        Inherits Global.System.Data.TypedTableBase(Of codigoslordanorRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "codigoslordanor"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As codigoslordanorRow
            Get
                Return CType(Me.Rows(index), codigoslordanorRow)
            End Get
        End Property

        Public Event codigoslordanorRowChanging As codigoslordanorRowChangeEventHandler
        Public Event codigoslordanorRowChanged As codigoslordanorRowChangeEventHandler
        Public Event codigoslordanorRowDeleting As codigoslordanorRowChangeEventHandler
        Public Event codigoslordanorRowDeleted As codigoslordanorRowChangeEventHandler

        Public Function NewcodigoslordanorRow() As codigoslordanorRow
            Return CType(Me.NewRow, codigoslordanorRow)
        End Function

        Public Sub AddcodigoslordanorRow(ByVal row As codigoslordanorRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New codigoslordanorRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(codigoslordanorRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent codigoslordanorRowChanging(Me, New codigoslordanorRowChangeEvent(CType(e.Row, codigoslordanorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent codigoslordanorRowChanged(Me, New codigoslordanorRowChangeEvent(CType(e.Row, codigoslordanorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent codigoslordanorRowDeleting(Me, New codigoslordanorRowChangeEvent(CType(e.Row, codigoslordanorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent codigoslordanorRowDeleted(Me, New codigoslordanorRowChangeEvent(CType(e.Row, codigoslordanorRow), e.Action))
        End Sub
    End Class

    Partial Public Class codigoslordanorRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class codigoslordanorRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As codigoslordanorRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As codigoslordanorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As codigoslordanorRow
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

    Public Delegate Sub codigospropriosRowChangeEventHandler(ByVal sender As Object, ByVal e As codigospropriosRowChangeEvent)

    Partial Public Class codigospropriosDataTable
        Inherits Global.System.Data.TypedTableBase(Of codigospropriosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "codigosproprios"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As codigospropriosRow
            Get
                Return CType(Me.Rows(index), codigospropriosRow)
            End Get
        End Property

        Public Event codigospropriosRowChanging As codigospropriosRowChangeEventHandler
        Public Event codigospropriosRowChanged As codigospropriosRowChangeEventHandler
        Public Event codigospropriosRowDeleting As codigospropriosRowChangeEventHandler
        Public Event codigospropriosRowDeleted As codigospropriosRowChangeEventHandler

        Public Function NewcodigospropriosRow() As codigospropriosRow
            Return CType(Me.NewRow, codigospropriosRow)
        End Function

        Public Sub AddcodigospropriosRow(ByVal row As codigospropriosRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New codigospropriosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(codigospropriosRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent codigospropriosRowChanging(Me, New codigospropriosRowChangeEvent(CType(e.Row, codigospropriosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent codigospropriosRowChanged(Me, New codigospropriosRowChangeEvent(CType(e.Row, codigospropriosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent codigospropriosRowDeleting(Me, New codigospropriosRowChangeEvent(CType(e.Row, codigospropriosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent codigospropriosRowDeleted(Me, New codigospropriosRowChangeEvent(CType(e.Row, codigospropriosRow), e.Action))
        End Sub
    End Class

    Partial Public Class codigospropriosRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class codigospropriosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As codigospropriosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As codigospropriosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As codigospropriosRow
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

    Public Delegate Sub colecaoRowChangeEventHandler(ByVal sender As Object, ByVal e As colecaoRowChangeEvent)

    Partial Public Class colecaoDataTable
        Inherits Global.System.Data.TypedTableBase(Of colecaoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "colecao"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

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

        Default Public ReadOnly Property Item(ByVal index As Integer) As colecaoRow
            Get
                Return CType(Me.Rows(index), colecaoRow)
            End Get
        End Property

        Public Event colecaoRowChanging As colecaoRowChangeEventHandler
        Public Event colecaoRowChanged As colecaoRowChangeEventHandler
        Public Event colecaoRowDeleting As colecaoRowChangeEventHandler
        Public Event colecaoRowDeleted As colecaoRowChangeEventHandler

        Public Function NewcolecaoRow() As colecaoRow
            Return CType(Me.NewRow, colecaoRow)
        End Function

        Public Sub AddcolecaoRow(ByVal row As colecaoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New colecaoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(colecaoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent colecaoRowChanging(Me, New colecaoRowChangeEvent(CType(e.Row, colecaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent colecaoRowChanged(Me, New colecaoRowChangeEvent(CType(e.Row, colecaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent colecaoRowDeleting(Me, New colecaoRowChangeEvent(CType(e.Row, colecaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent colecaoRowDeleted(Me, New colecaoRowChangeEvent(CType(e.Row, colecaoRow), e.Action))
        End Sub
    End Class

    Partial Public Class colecaoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class colecaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As colecaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As colecaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As colecaoRow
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

    Public Delegate Sub corRowChangeEventHandler(ByVal sender As Object, ByVal e As corRowChangeEvent)

    Partial Public Class corDataTable
        Inherits Global.System.Data.TypedTableBase(Of corRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "cor"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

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

        Default Public ReadOnly Property Item(ByVal index As Integer) As corRow
            Get
                Return CType(Me.Rows(index), corRow)
            End Get
        End Property

        Public Event corRowChanging As corRowChangeEventHandler
        Public Event corRowChanged As corRowChangeEventHandler
        Public Event corRowDeleting As corRowChangeEventHandler
        Public Event corRowDeleted As corRowChangeEventHandler

        Public Function NewcorRow() As corRow
            Return CType(Me.NewRow, corRow)
        End Function

        Public Sub AddcorRow(ByVal row As corRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New corRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(corRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent corRowChanging(Me, New corRowChangeEvent(CType(e.Row, corRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent corRowChanged(Me, New corRowChangeEvent(CType(e.Row, corRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent corRowDeleting(Me, New corRowChangeEvent(CType(e.Row, corRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent corRowDeleted(Me, New corRowChangeEvent(CType(e.Row, corRow), e.Action))
        End Sub
    End Class

    Partial Public Class corRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property codigo() As Integer
            Get
                Return CType(Me("codigo"), Integer)
            End Get
            Set
                Me("codigo") = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Return CType(Me("descricao"), String)
            End Get
            Set
                Me("descricao") = value
            End Set
        End Property
    End Class

    Public Class corRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As corRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As corRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As corRow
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

    Public Delegate Sub corauxRowChangeEventHandler(ByVal sender As Object, ByVal e As corauxRowChangeEvent)

    Partial Public Class corauxDataTable
        Inherits Global.System.Data.TypedTableBase(Of corauxRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "coraux"
            Me.BeginInit
            Me.Columns.Add("cod_cor", GetType(Integer))
            Me.Columns.Add("descricao_coraux", GetType(String))
            Me.Columns.Add("nova", GetType(Integer)).DefaultValue = 0
            Me.Columns.Add("cod_modelocor", GetType(Integer))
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As corauxRow
            Get
                Return CType(Me.Rows(index), corauxRow)
            End Get
        End Property

        Public Event corauxRowChanging As corauxRowChangeEventHandler
        Public Event corauxRowChanged As corauxRowChangeEventHandler
        Public Event corauxRowDeleting As corauxRowChangeEventHandler
        Public Event corauxRowDeleted As corauxRowChangeEventHandler

        Public Function NewcorauxRow() As corauxRow
            Return CType(Me.NewRow, corauxRow)
        End Function

        Public Sub AddcorauxRow(ByVal row As corauxRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New corauxRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(corauxRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent corauxRowChanging(Me, New corauxRowChangeEvent(CType(e.Row, corauxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent corauxRowChanged(Me, New corauxRowChangeEvent(CType(e.Row, corauxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent corauxRowDeleting(Me, New corauxRowChangeEvent(CType(e.Row, corauxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent corauxRowDeleted(Me, New corauxRowChangeEvent(CType(e.Row, corauxRow), e.Action))
        End Sub
    End Class

    Partial Public Class corauxRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class corauxRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As corauxRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As corauxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As corauxRow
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

    Public Delegate Sub estoqueRowChangeEventHandler(ByVal sender As Object, ByVal e As estoqueRowChangeEvent)

    Partial Public Class estoqueDataTable
        Inherits Global.System.Data.TypedTableBase(Of estoqueRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "estoque"
            Me.BeginInit
            Me.Columns.Add("cod_produto", GetType(Integer))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property cod_produtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_produto")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As estoqueRow
            Get
                Return CType(Me.Rows(index), estoqueRow)
            End Get
        End Property

        Public Event estoqueRowChanging As estoqueRowChangeEventHandler
        Public Event estoqueRowChanged As estoqueRowChangeEventHandler
        Public Event estoqueRowDeleting As estoqueRowChangeEventHandler
        Public Event estoqueRowDeleted As estoqueRowChangeEventHandler

        Public Function NewestoqueRow() As estoqueRow
            Return CType(Me.NewRow, estoqueRow)
        End Function

        Public Sub AddestoqueRow(ByVal row As estoqueRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New estoqueRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(estoqueRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent estoqueRowChanging(Me, New estoqueRowChangeEvent(CType(e.Row, estoqueRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent estoqueRowChanged(Me, New estoqueRowChangeEvent(CType(e.Row, estoqueRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent estoqueRowDeleting(Me, New estoqueRowChangeEvent(CType(e.Row, estoqueRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent estoqueRowDeleted(Me, New estoqueRowChangeEvent(CType(e.Row, estoqueRow), e.Action))
        End Sub
    End Class

    Partial Public Class estoqueRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property cod_produto() As Integer
            Get
                Return CType(Me("cod_produto"), Integer)
            End Get
            Set
                Me("cod_produto") = value
            End Set
        End Property
    End Class

    Public Class estoqueRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As estoqueRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As estoqueRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As estoqueRow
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

    Public Delegate Sub generoRowChangeEventHandler(ByVal sender As Object, ByVal e As generoRowChangeEvent)

    Partial Public Class generoDataTable
        Inherits Global.System.Data.TypedTableBase(Of generoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "genero"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("mpdescricao", GetType(String))
            Me.Columns.Add("marca", GetType(String))
            Me.Columns.Add("vendas", GetType(Integer))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codigo")
            End Get
        End Property

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("descricao")
            End Get
        End Property

        Public ReadOnly Property mpdescricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("mpdescricao")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As generoRow
            Get
                Return CType(Me.Rows(index), generoRow)
            End Get
        End Property

        Public Event generoRowChanging As generoRowChangeEventHandler
        Public Event generoRowChanged As generoRowChangeEventHandler
        Public Event generoRowDeleting As generoRowChangeEventHandler
        Public Event generoRowDeleted As generoRowChangeEventHandler

        Public Function NewgeneroRow() As generoRow
            Return CType(Me.NewRow, generoRow)
        End Function

        Public Sub AddgeneroRow(ByVal row As generoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New generoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(generoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent generoRowChanging(Me, New generoRowChangeEvent(CType(e.Row, generoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent generoRowChanged(Me, New generoRowChangeEvent(CType(e.Row, generoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent generoRowDeleting(Me, New generoRowChangeEvent(CType(e.Row, generoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent generoRowDeleted(Me, New generoRowChangeEvent(CType(e.Row, generoRow), e.Action))
        End Sub
    End Class

    Partial Public Class generoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property codigo() As Integer
            Get
                Return CType(Me("codigo"), Integer)
            End Get
            Set
                Me("codigo") = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Return CType(Me("descricao"), String)
            End Get
            Set
                Me("descricao") = value
            End Set
        End Property

        Public Property mpdescricao() As String
            Get
                Return CType(Me("mpdescricao"), String)
            End Get
            Set
                Me("mpdescricao") = value
            End Set
        End Property

        Public Property marca() As String
            Get
                Return CType(Me("marca"), String)
            End Get
            Set
                Me("marca") = value
            End Set
        End Property

        Public Property vendas() As Integer
            Get
                Return CType(Me("vendas"), Integer)
            End Get
            Set
                Me("vendas") = value
            End Set
        End Property
    End Class

    Public Class generoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As generoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As generoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As generoRow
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

    Public Delegate Sub gradeRowChangeEventHandler(ByVal sender As Object, ByVal e As gradeRowChangeEvent)

    Partial Public Class gradeDataTable
        Inherits Global.System.Data.TypedTableBase(Of gradeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "grade"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("nome", GetType(String))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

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

        Default Public ReadOnly Property Item(ByVal index As Integer) As gradeRow
            Get
                Return CType(Me.Rows(index), gradeRow)
            End Get
        End Property

        Public Event gradeRowChanging As gradeRowChangeEventHandler
        Public Event gradeRowChanged As gradeRowChangeEventHandler
        Public Event gradeRowDeleting As gradeRowChangeEventHandler
        Public Event gradeRowDeleted As gradeRowChangeEventHandler

        Public Function NewgradeRow() As gradeRow
            Return CType(Me.NewRow, gradeRow)
        End Function

        Public Sub AddgradeRow(ByVal row As gradeRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New gradeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(gradeRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent gradeRowChanging(Me, New gradeRowChangeEvent(CType(e.Row, gradeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent gradeRowChanged(Me, New gradeRowChangeEvent(CType(e.Row, gradeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent gradeRowDeleting(Me, New gradeRowChangeEvent(CType(e.Row, gradeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent gradeRowDeleted(Me, New gradeRowChangeEvent(CType(e.Row, gradeRow), e.Action))
        End Sub
    End Class

    Partial Public Class gradeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class gradeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As gradeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As gradeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As gradeRow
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

    Public Delegate Sub gradeauxRowChangeEventHandler(ByVal sender As Object, ByVal e As gradeauxRowChangeEvent)

    Partial Public Class gradeauxDataTable
        Inherits Global.System.Data.TypedTableBase(Of gradeauxRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "gradeaux"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("ordem", GetType(Integer))
            Me.Columns.Add("nova", GetType(Integer)).DefaultValue = 0
            Me.Columns.Add("cod_tamanho", GetType(Integer))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("cod_grade", GetType(Integer))
            Me.Columns.Add("qtde", GetType(Integer))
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As gradeauxRow
            Get
                Return CType(Me.Rows(index), gradeauxRow)
            End Get
        End Property

        Public Event gradeauxRowChanging As gradeauxRowChangeEventHandler
        Public Event gradeauxRowChanged As gradeauxRowChangeEventHandler
        Public Event gradeauxRowDeleting As gradeauxRowChangeEventHandler
        Public Event gradeauxRowDeleted As gradeauxRowChangeEventHandler

        Public Function NewgradeauxRow() As gradeauxRow
            Return CType(Me.NewRow, gradeauxRow)
        End Function

        Public Sub AddgradeauxRow(ByVal row As gradeauxRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New gradeauxRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(gradeauxRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent gradeauxRowChanging(Me, New gradeauxRowChangeEvent(CType(e.Row, gradeauxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent gradeauxRowChanged(Me, New gradeauxRowChangeEvent(CType(e.Row, gradeauxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent gradeauxRowDeleting(Me, New gradeauxRowChangeEvent(CType(e.Row, gradeauxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent gradeauxRowDeleted(Me, New gradeauxRowChangeEvent(CType(e.Row, gradeauxRow), e.Action))
        End Sub
    End Class

    Partial Public Class gradeauxRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class gradeauxRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As gradeauxRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As gradeauxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As gradeauxRow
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

    Public Delegate Sub gradetamanhoRowChangeEventHandler(ByVal sender As Object, ByVal e As gradetamanhoRowChangeEvent)

    Partial Public Class gradetamanhoDataTable
        Inherits Global.System.Data.TypedTableBase(Of gradetamanhoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "gradetamanho"
            Me.BeginInit
            Me.Columns.Add("cod_grade", GetType(Integer))
            Me.Columns.Add("cod_tamanho", GetType(Integer))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property cod_gradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_grade")
            End Get
        End Property

        Public ReadOnly Property cod_tamanhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_tamanho")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As gradetamanhoRow
            Get
                Return CType(Me.Rows(index), gradetamanhoRow)
            End Get
        End Property

        Public Event gradetamanhoRowChanging As gradetamanhoRowChangeEventHandler
        Public Event gradetamanhoRowChanged As gradetamanhoRowChangeEventHandler
        Public Event gradetamanhoRowDeleting As gradetamanhoRowChangeEventHandler
        Public Event gradetamanhoRowDeleted As gradetamanhoRowChangeEventHandler

        Public Function NewgradetamanhoRow() As gradetamanhoRow
            Return CType(Me.NewRow, gradetamanhoRow)
        End Function

        Public Sub AddgradetamanhoRow(ByVal row As gradetamanhoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New gradetamanhoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(gradetamanhoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent gradetamanhoRowChanging(Me, New gradetamanhoRowChangeEvent(CType(e.Row, gradetamanhoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent gradetamanhoRowChanged(Me, New gradetamanhoRowChangeEvent(CType(e.Row, gradetamanhoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent gradetamanhoRowDeleting(Me, New gradetamanhoRowChangeEvent(CType(e.Row, gradetamanhoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent gradetamanhoRowDeleted(Me, New gradetamanhoRowChangeEvent(CType(e.Row, gradetamanhoRow), e.Action))
        End Sub
    End Class

    Partial Public Class gradetamanhoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class gradetamanhoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As gradetamanhoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As gradetamanhoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As gradetamanhoRow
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

    Public Delegate Sub grupoRowChangeEventHandler(ByVal sender As Object, ByVal e As grupoRowChangeEvent)

    Partial Public Class grupoDataTable
        Inherits Global.System.Data.TypedTableBase(Of grupoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "grupo"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("comissaogrupo", GetType(Decimal))
            Me.Columns.Add("mpdescricao", GetType(String))
            Me.Columns.Add("marca", GetType(String))
            Me.Columns.Add("vendas", GetType(Integer))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codigo")
            End Get
        End Property

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("descricao")
            End Get
        End Property

        Public ReadOnly Property mpdescricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("mpdescricao")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As grupoRow
            Get
                Return CType(Me.Rows(index), grupoRow)
            End Get
        End Property

        Public Event grupoRowChanging As grupoRowChangeEventHandler
        Public Event grupoRowChanged As grupoRowChangeEventHandler
        Public Event grupoRowDeleting As grupoRowChangeEventHandler
        Public Event grupoRowDeleted As grupoRowChangeEventHandler

        Public Function NewgrupoRow() As grupoRow
            Return CType(Me.NewRow, grupoRow)
        End Function

        Public Sub AddgrupoRow(ByVal row As grupoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New grupoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(grupoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent grupoRowChanging(Me, New grupoRowChangeEvent(CType(e.Row, grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent grupoRowChanged(Me, New grupoRowChangeEvent(CType(e.Row, grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent grupoRowDeleting(Me, New grupoRowChangeEvent(CType(e.Row, grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent grupoRowDeleted(Me, New grupoRowChangeEvent(CType(e.Row, grupoRow), e.Action))
        End Sub
    End Class

    Partial Public Class grupoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property codigo() As Integer
            Get
                Return CType(Me("codigo"), Integer)
            End Get
            Set
                Me("codigo") = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Return CType(Me("descricao"), String)
            End Get
            Set
                Me("descricao") = value
            End Set
        End Property

        Public Property comissaogrupo() As Decimal
            Get
                Return CType(Me("comissaogrupo"), Decimal)
            End Get
            Set
                Me("comissaogrupo") = value
            End Set
        End Property

        Public Property mpdescricao() As String
            Get
                Return CType(Me("mpdescricao"), String)
            End Get
            Set
                Me("mpdescricao") = value
            End Set
        End Property

        Public Property marca() As String
            Get
                Return CType(Me("marca"), String)
            End Get
            Set
                Me("marca") = value
            End Set
        End Property

        Public Property vendas() As Integer
            Get
                Return CType(Me("vendas"), Integer)
            End Get
            Set
                Me("vendas") = value
            End Set
        End Property
    End Class

    Public Class grupoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As grupoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As grupoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As grupoRow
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

    Public Delegate Sub historicoprecoRowChangeEventHandler(ByVal sender As Object, ByVal e As historicoprecoRowChangeEvent)

    Partial Public Class historicoprecoDataTable
        Inherits Global.System.Data.TypedTableBase(Of historicoprecoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "historicopreco"
            Me.BeginInit
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("dataaltera", GetType(Date))
            Me.Columns.Add("precocusto", GetType(Decimal))
            Me.Columns.Add("precovenda", GetType(Decimal))
            Me.Columns.Add("descricao_tipo", GetType(String))
            Me.Columns.Add("descricao_usuario", GetType(String))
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As historicoprecoRow
            Get
                Return CType(Me.Rows(index), historicoprecoRow)
            End Get
        End Property

        Public Event historicoprecoRowChanging As historicoprecoRowChangeEventHandler
        Public Event historicoprecoRowChanged As historicoprecoRowChangeEventHandler
        Public Event historicoprecoRowDeleting As historicoprecoRowChangeEventHandler
        Public Event historicoprecoRowDeleted As historicoprecoRowChangeEventHandler

        Public Function NewhistoricoprecoRow() As historicoprecoRow
            Return CType(Me.NewRow, historicoprecoRow)
        End Function

        Public Sub AddhistoricoprecoRow(ByVal row As historicoprecoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New historicoprecoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(historicoprecoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent historicoprecoRowChanging(Me, New historicoprecoRowChangeEvent(CType(e.Row, historicoprecoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent historicoprecoRowChanged(Me, New historicoprecoRowChangeEvent(CType(e.Row, historicoprecoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent historicoprecoRowDeleting(Me, New historicoprecoRowChangeEvent(CType(e.Row, historicoprecoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent historicoprecoRowDeleted(Me, New historicoprecoRowChangeEvent(CType(e.Row, historicoprecoRow), e.Action))
        End Sub
    End Class

    Partial Public Class historicoprecoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class historicoprecoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As historicoprecoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As historicoprecoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As historicoprecoRow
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

    Public Delegate Sub historicoprecoperiodoRowChangeEventHandler(ByVal sender As Object, ByVal e As historicoprecoperiodoRowChangeEvent)

    Partial Public Class historicoprecoperiodoDataTable
        Inherits Global.System.Data.TypedTableBase(Of historicoprecoperiodoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "historicoprecoperiodo"
            Me.BeginInit
            Me.Columns.Add("cod_marca", GetType(Integer))
            Me.Columns.Add("cod_grupo", GetType(Integer))
            Me.Columns.Add("cod_genero", GetType(Integer))
            Me.Columns.Add("cod_categoria", GetType(Integer))
            Me.Columns.Add("descricao_modelo", GetType(String))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("dataaltera", GetType(Date))
            Me.Columns.Add("precocusto", GetType(Decimal))
            Me.Columns.Add("precovenda", GetType(Decimal))
            Me.Columns.Add("descricao_tipo", GetType(String))
            Me.Columns.Add("descricao_usuario", GetType(String))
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As historicoprecoperiodoRow
            Get
                Return CType(Me.Rows(index), historicoprecoperiodoRow)
            End Get
        End Property

        Public Event historicoprecoperiodoRowChanging As historicoprecoperiodoRowChangeEventHandler
        Public Event historicoprecoperiodoRowChanged As historicoprecoperiodoRowChangeEventHandler
        Public Event historicoprecoperiodoRowDeleting As historicoprecoperiodoRowChangeEventHandler
        Public Event historicoprecoperiodoRowDeleted As historicoprecoperiodoRowChangeEventHandler

        Public Function NewhistoricoprecoperiodoRow() As historicoprecoperiodoRow
            Return CType(Me.NewRow, historicoprecoperiodoRow)
        End Function

        Public Sub AddhistoricoprecoperiodoRow(ByVal row As historicoprecoperiodoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New historicoprecoperiodoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(historicoprecoperiodoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent historicoprecoperiodoRowChanging(Me, New historicoprecoperiodoRowChangeEvent(CType(e.Row, historicoprecoperiodoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent historicoprecoperiodoRowChanged(Me, New historicoprecoperiodoRowChangeEvent(CType(e.Row, historicoprecoperiodoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent historicoprecoperiodoRowDeleting(Me, New historicoprecoperiodoRowChangeEvent(CType(e.Row, historicoprecoperiodoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent historicoprecoperiodoRowDeleted(Me, New historicoprecoperiodoRowChangeEvent(CType(e.Row, historicoprecoperiodoRow), e.Action))
        End Sub
    End Class

    Partial Public Class historicoprecoperiodoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class historicoprecoperiodoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As historicoprecoperiodoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As historicoprecoperiodoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As historicoprecoperiodoRow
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

    Public Delegate Sub marcaRowChangeEventHandler(ByVal sender As Object, ByVal e As marcaRowChangeEvent)

    Partial Public Class marcaDataTable
        Inherits Global.System.Data.TypedTableBase(Of marcaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "marca"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("cod_fornecedorpadrao", GetType(Integer))
            Me.Columns.Add("marca", GetType(String))
            Me.Columns.Add("vendas", GetType(Integer))
            Me.Columns.Add("cnpj", GetType(String))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codigo")
            End Get
        End Property

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("descricao")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As marcaRow
            Get
                Return CType(Me.Rows(index), marcaRow)
            End Get
        End Property

        Public Event marcaRowChanging As marcaRowChangeEventHandler
        Public Event marcaRowChanged As marcaRowChangeEventHandler
        Public Event marcaRowDeleting As marcaRowChangeEventHandler
        Public Event marcaRowDeleted As marcaRowChangeEventHandler

        Public Function NewmarcaRow() As marcaRow
            Return CType(Me.NewRow, marcaRow)
        End Function

        Public Sub AddmarcaRow(ByVal row As marcaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New marcaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(marcaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent marcaRowChanging(Me, New marcaRowChangeEvent(CType(e.Row, marcaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent marcaRowChanged(Me, New marcaRowChangeEvent(CType(e.Row, marcaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent marcaRowDeleting(Me, New marcaRowChangeEvent(CType(e.Row, marcaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent marcaRowDeleted(Me, New marcaRowChangeEvent(CType(e.Row, marcaRow), e.Action))
        End Sub
    End Class

    Partial Public Class marcaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property codigo() As Integer
            Get
                Return CType(Me("codigo"), Integer)
            End Get
            Set
                Me("codigo") = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Return CType(Me("descricao"), String)
            End Get
            Set
                Me("descricao") = value
            End Set
        End Property

        Public Property cod_fornecedorpadrao() As Integer
            Get
                Return CType(Me("cod_fornecedorpadrao"), Integer)
            End Get
            Set
                Me("cod_fornecedorpadrao") = value
            End Set
        End Property

        Public Property marca() As String
            Get
                Return CType(Me("marca"), String)
            End Get
            Set
                Me("marca") = value
            End Set
        End Property

        Public Property vendas() As Integer
            Get
                Return CType(Me("vendas"), Integer)
            End Get
            Set
                Me("vendas") = value
            End Set
        End Property

        Public Property cnpj() As String
            Get
                Return CType(Me("cnpj"), String)
            End Get
            Set
                Me("cnpj") = value
            End Set
        End Property
    End Class

    Public Class marcaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As marcaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As marcaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As marcaRow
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

    Public Delegate Sub modeloRowChangeEventHandler(ByVal sender As Object, ByVal e As modeloRowChangeEvent)

    Partial Public Class modeloDataTable
        Inherits Global.System.Data.TypedTableBase(Of modeloRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "modelo"
            Me.BeginInit
            Me.Columns.Add("cod_categoria", GetType(Integer))
            Me.Columns.Add("cod_colecao", GetType(Integer))
            Me.Columns.Add("cod_genero", GetType(Integer))
            Me.Columns.Add("cod_grupo", GetType(Integer))
            Me.Columns.Add("cod_subcategoria", GetType(Integer))
            Me.Columns.Add("cod_unidade", GetType(Integer))
            Me.Columns.Add("cod_marca", GetType(Integer))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("picmscompra", GetType(Decimal))
            Me.Columns.Add("cod_regimeentrada", GetType(Integer))
            Me.Columns.Add("grade_vitrine", GetType(String))
            Me.Columns.Add("ncm", GetType(String))
            Me.Columns.Add("tributos_aproximados", GetType(Decimal))
            Me.Columns.Add("cod_cor", GetType(Integer))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("precocusto", GetType(Decimal))
            Me.Columns.Add("precovenda", GetType(Decimal))
            Me.Columns.Add("precovendainicial", GetType(Decimal))
            Me.Columns.Add("ativo", GetType(Boolean))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property cod_categoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_categoria")
            End Get
        End Property

        Public ReadOnly Property cod_colecaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_colecao")
            End Get
        End Property

        Public ReadOnly Property cod_generoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_genero")
            End Get
        End Property

        Public ReadOnly Property cod_grupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_grupo")
            End Get
        End Property

        Public ReadOnly Property cod_subcategoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_subcategoria")
            End Get
        End Property

        Public ReadOnly Property cod_unidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_unidade")
            End Get
        End Property

        Public ReadOnly Property cod_marcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_marca")
            End Get
        End Property

        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codigo")
            End Get
        End Property

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("descricao")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As modeloRow
            Get
                Return CType(Me.Rows(index), modeloRow)
            End Get
        End Property

        Public Event modeloRowChanging As modeloRowChangeEventHandler
        Public Event modeloRowChanged As modeloRowChangeEventHandler
        Public Event modeloRowDeleting As modeloRowChangeEventHandler
        Public Event modeloRowDeleted As modeloRowChangeEventHandler

        Public Function NewmodeloRow() As modeloRow
            Return CType(Me.NewRow, modeloRow)
        End Function

        Public Sub AddmodeloRow(ByVal row As modeloRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New modeloRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(modeloRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent modeloRowChanging(Me, New modeloRowChangeEvent(CType(e.Row, modeloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent modeloRowChanged(Me, New modeloRowChangeEvent(CType(e.Row, modeloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent modeloRowDeleting(Me, New modeloRowChangeEvent(CType(e.Row, modeloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent modeloRowDeleted(Me, New modeloRowChangeEvent(CType(e.Row, modeloRow), e.Action))
        End Sub
    End Class

    Partial Public Class modeloRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property cod_categoria() As Integer
            Get
                Return CType(Me("cod_categoria"), Integer)
            End Get
            Set
                Me("cod_categoria") = value
            End Set
        End Property

        Public Property cod_colecao() As Integer
            Get
                Return CType(Me("cod_colecao"), Integer)
            End Get
            Set
                Me("cod_colecao") = value
            End Set
        End Property

        Public Property cod_genero() As Integer
            Get
                Return CType(Me("cod_genero"), Integer)
            End Get
            Set
                Me("cod_genero") = value
            End Set
        End Property

        Public Property cod_grupo() As Integer
            Get
                Return CType(Me("cod_grupo"), Integer)
            End Get
            Set
                Me("cod_grupo") = value
            End Set
        End Property

        Public Property cod_subcategoria() As Integer
            Get
                Return CType(Me("cod_subcategoria"), Integer)
            End Get
            Set
                Me("cod_subcategoria") = value
            End Set
        End Property

        Public Property cod_unidade() As Integer
            Get
                Return CType(Me("cod_unidade"), Integer)
            End Get
            Set
                Me("cod_unidade") = value
            End Set
        End Property

        Public Property cod_marca() As Integer
            Get
                Return CType(Me("cod_marca"), Integer)
            End Get
            Set
                Me("cod_marca") = value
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

        Public Property descricao() As String
            Get
                Return CType(Me("descricao"), String)
            End Get
            Set
                Me("descricao") = value
            End Set
        End Property

        Public Property picmscompra() As Decimal
            Get
                Return CType(Me("picmscompra"), Decimal)
            End Get
            Set
                Me("picmscompra") = value
            End Set
        End Property

        Public Property cod_regimeentrada() As Integer
            Get
                Return CType(Me("cod_regimeentrada"), Integer)
            End Get
            Set
                Me("cod_regimeentrada") = value
            End Set
        End Property

        Public Property grade_vitrine() As String
            Get
                Return CType(Me("grade_vitrine"), String)
            End Get
            Set
                Me("grade_vitrine") = value
            End Set
        End Property

        Public Property ncm() As String
            Get
                Return CType(Me("ncm"), String)
            End Get
            Set
                Me("ncm") = value
            End Set
        End Property

        Public Property cod_cor() As Integer
            Get
                Return CType(Me("cod_cor"), Integer)
            End Get
            Set
                Me("cod_cor") = value
            End Set
        End Property

        Public Property cor_aux() As String
            Get
                Return CType(Me("cor_aux"), String)
            End Get
            Set
                Me("cor_aux") = value
            End Set
        End Property

        Public Property precocusto() As Decimal
            Get
                Return CType(Me("precocusto"), Decimal)
            End Get
            Set
                Me("precocusto") = value
            End Set
        End Property

        Public Property precovenda() As Decimal
            Get
                Return CType(Me("precovenda"), Decimal)
            End Get
            Set
                Me("precovenda") = value
            End Set
        End Property

        Public Property precovendainicial() As Decimal
            Get
                Return CType(Me("precovendainicial"), Decimal)
            End Get
            Set
                Me("precovendainicial") = value
            End Set
        End Property

        Public Property ativo() As Boolean
            Get
                Return CType(Me("ativo"), Boolean)
            End Get
            Set
                Me("ativo") = value
            End Set
        End Property
    End Class

    Public Class modeloRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As modeloRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As modeloRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As modeloRow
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

    Public Delegate Sub modelo_corRowChangeEventHandler(ByVal sender As Object, ByVal e As modelo_corRowChangeEvent)

    Partial Public Class modelo_corDataTable
        Inherits Global.System.Data.TypedTableBase(Of modelo_corRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "modelo_cor"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("cod_cor", GetType(Integer))
            Me.Columns.Add("cod_modelo", GetType(Integer))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("precovendainicial", GetType(Decimal))
            Me.Columns.Add("precovenda", GetType(Decimal))
            Me.Columns.Add("precoparcelado", GetType(Decimal))
            Me.Columns.Add("precocusto", GetType(Decimal))
            Me.Columns.Add("pontos", GetType(Integer))
            Me.Columns.Add("dtrecebeult", GetType(Date))
            Me.Columns.Add("precoatacado", GetType(Decimal))
            Me.Columns.Add("dtrecebepri", GetType(Date))
            Me.Columns.Add("marcar", GetType(Boolean))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codigo")
            End Get
        End Property

        Public ReadOnly Property cod_corColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_cor")
            End Get
        End Property

        Public ReadOnly Property cod_modeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_modelo")
            End Get
        End Property

        Public ReadOnly Property cor_auxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cor_aux")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As modelo_corRow
            Get
                Return CType(Me.Rows(index), modelo_corRow)
            End Get
        End Property

        Public Event modelo_corRowChanging As modelo_corRowChangeEventHandler
        Public Event modelo_corRowChanged As modelo_corRowChangeEventHandler
        Public Event modelo_corRowDeleting As modelo_corRowChangeEventHandler
        Public Event modelo_corRowDeleted As modelo_corRowChangeEventHandler

        Public Function Newmodelo_corRow() As modelo_corRow
            Return CType(Me.NewRow, modelo_corRow)
        End Function

        Public Sub Addmodelo_corRow(ByVal row As modelo_corRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New modelo_corRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(modelo_corRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent modelo_corRowChanging(Me, New modelo_corRowChangeEvent(CType(e.Row, modelo_corRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent modelo_corRowChanged(Me, New modelo_corRowChangeEvent(CType(e.Row, modelo_corRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent modelo_corRowDeleting(Me, New modelo_corRowChangeEvent(CType(e.Row, modelo_corRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent modelo_corRowDeleted(Me, New modelo_corRowChangeEvent(CType(e.Row, modelo_corRow), e.Action))
        End Sub
    End Class

    Partial Public Class modelo_corRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property codigo() As Integer
            Get
                Return CType(Me("codigo"), Integer)
            End Get
            Set
                Me("codigo") = value
            End Set
        End Property

        Public Property cod_cor() As Integer
            Get
                Return CType(Me("cod_cor"), Integer)
            End Get
            Set
                Me("cod_cor") = value
            End Set
        End Property

        Public Property cod_modelo() As Integer
            Get
                Return CType(Me("cod_modelo"), Integer)
            End Get
            Set
                Me("cod_modelo") = value
            End Set
        End Property

        Public Property cor_aux() As String
            Get
                Return CType(Me("cor_aux"), String)
            End Get
            Set
                Me("cor_aux") = value
            End Set
        End Property

        Public Property precovendainicial() As Decimal
            Get
                Return CType(Me("precovendainicial"), Decimal)
            End Get
            Set
                Me("precovendainicial") = value
            End Set
        End Property

        Public Property precovenda() As Decimal
            Get
                Return CType(Me("precovenda"), Decimal)
            End Get
            Set
                Me("precovenda") = value
            End Set
        End Property

        Public Property precoparcelado() As Decimal
            Get
                Return CType(Me("precoparcelado"), Decimal)
            End Get
            Set
                Me("precoparcelado") = value
            End Set
        End Property

        Public Property precocusto() As Decimal
            Get
                Return CType(Me("precocusto"), Decimal)
            End Get
            Set
                Me("precocusto") = value
            End Set
        End Property

        Public Property pontos() As Integer
            Get
                Return CType(Me("pontos"), Integer)
            End Get
            Set
                Me("pontos") = value
            End Set
        End Property

        Public Property dtrecebeult() As Date
            Get
                Return CType(Me("dtrecebeult"), Date)
            End Get
            Set
                Me("dtrecebeult") = value
            End Set
        End Property

        Public Property precoatacado() As Decimal
            Get
                Return CType(Me("precoatacado"), Decimal)
            End Get
            Set
                Me("precoatacado") = value
            End Set
        End Property

        Public Property dtrecebepri() As Date
            Get
                Return CType(Me("dtrecebepri"), Date)
            End Get
            Set
                Me("dtrecebepri") = value
            End Set
        End Property

        Public Property marcar() As Boolean
            Get
                Return CType(Me("marcar"), Boolean)
            End Get
            Set
                Me("marcar") = value
            End Set
        End Property
    End Class

    Public Class modelo_corRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As modelo_corRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As modelo_corRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As modelo_corRow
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

    Public Delegate Sub modelo_cor_auxRowChangeEventHandler(ByVal sender As Object, ByVal e As modelo_cor_auxRowChangeEvent)

    Partial Public Class modelo_cor_auxDataTable
        Inherits Global.System.Data.TypedTableBase(Of modelo_cor_auxRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "modelo_cor_aux"
            Me.BeginInit
            Me.Columns.Add("ok", GetType(Boolean))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("letra", GetType(String))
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As modelo_cor_auxRow
            Get
                Return CType(Me.Rows(index), modelo_cor_auxRow)
            End Get
        End Property

        Public Event modelo_cor_auxRowChanging As modelo_cor_auxRowChangeEventHandler
        Public Event modelo_cor_auxRowChanged As modelo_cor_auxRowChangeEventHandler
        Public Event modelo_cor_auxRowDeleting As modelo_cor_auxRowChangeEventHandler
        Public Event modelo_cor_auxRowDeleted As modelo_cor_auxRowChangeEventHandler

        Public Function Newmodelo_cor_auxRow() As modelo_cor_auxRow
            Return CType(Me.NewRow, modelo_cor_auxRow)
        End Function

        Public Sub Addmodelo_cor_auxRow(ByVal row As modelo_cor_auxRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New modelo_cor_auxRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(modelo_cor_auxRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent modelo_cor_auxRowChanging(Me, New modelo_cor_auxRowChangeEvent(CType(e.Row, modelo_cor_auxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent modelo_cor_auxRowChanged(Me, New modelo_cor_auxRowChangeEvent(CType(e.Row, modelo_cor_auxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent modelo_cor_auxRowDeleting(Me, New modelo_cor_auxRowChangeEvent(CType(e.Row, modelo_cor_auxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent modelo_cor_auxRowDeleted(Me, New modelo_cor_auxRowChangeEvent(CType(e.Row, modelo_cor_auxRow), e.Action))
        End Sub
    End Class

    Partial Public Class modelo_cor_auxRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class modelo_cor_auxRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As modelo_cor_auxRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As modelo_cor_auxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As modelo_cor_auxRow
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

    Public Delegate Sub modelo_fotoRowChangeEventHandler(ByVal sender As Object, ByVal e As modelo_fotoRowChangeEvent)

    Partial Public Class modelo_fotoDataTable
        Inherits Global.System.Data.TypedTableBase(Of modelo_fotoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "modelo_foto"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("cod_marca", GetType(Integer))
            Me.Columns.Add("cod_grupo", GetType(Integer))
            Me.Columns.Add("cod_genero", GetType(Integer))
            Me.Columns.Add("cod_categoria", GetType(Integer))
            Me.Columns.Add("cod_subcategoria", GetType(Integer))
            Me.Columns.Add("cod_colecao", GetType(Integer))
            Me.Columns.Add("temfoto", GetType(String))
            Me.Columns.Add("modelofoto", GetType(String))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("qtdfotos", GetType(Integer))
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As modelo_fotoRow
            Get
                Return CType(Me.Rows(index), modelo_fotoRow)
            End Get
        End Property

        Public Event modelo_fotoRowChanging As modelo_fotoRowChangeEventHandler
        Public Event modelo_fotoRowChanged As modelo_fotoRowChangeEventHandler
        Public Event modelo_fotoRowDeleting As modelo_fotoRowChangeEventHandler
        Public Event modelo_fotoRowDeleted As modelo_fotoRowChangeEventHandler

        Public Function Newmodelo_fotoRow() As modelo_fotoRow
            Return CType(Me.NewRow, modelo_fotoRow)
        End Function

        Public Sub Addmodelo_fotoRow(ByVal row As modelo_fotoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New modelo_fotoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(modelo_fotoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent modelo_fotoRowChanging(Me, New modelo_fotoRowChangeEvent(CType(e.Row, modelo_fotoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent modelo_fotoRowChanged(Me, New modelo_fotoRowChangeEvent(CType(e.Row, modelo_fotoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent modelo_fotoRowDeleting(Me, New modelo_fotoRowChangeEvent(CType(e.Row, modelo_fotoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent modelo_fotoRowDeleted(Me, New modelo_fotoRowChangeEvent(CType(e.Row, modelo_fotoRow), e.Action))
        End Sub
    End Class

    Partial Public Class modelo_fotoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class modelo_fotoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As modelo_fotoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As modelo_fotoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As modelo_fotoRow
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

    Public Delegate Sub preco_lojaRowChangeEventHandler(ByVal sender As Object, ByVal e As preco_lojaRowChangeEvent)

    Partial Public Class preco_lojaDataTable
        Inherits Global.System.Data.TypedTableBase(Of preco_lojaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "preco_loja"
            Me.BeginInit
            Me.Columns.Add("fantasia", GetType(String))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("precoloja", GetType(Decimal))
            Me.Columns.Add("cod_modelocor", GetType(Integer))
            Me.Columns.Add("cod_loja", GetType(Integer))
            Me.Columns.Add("cod_modelo", GetType(Integer))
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As preco_lojaRow
            Get
                Return CType(Me.Rows(index), preco_lojaRow)
            End Get
        End Property

        Public Event preco_lojaRowChanging As preco_lojaRowChangeEventHandler
        Public Event preco_lojaRowChanged As preco_lojaRowChangeEventHandler
        Public Event preco_lojaRowDeleting As preco_lojaRowChangeEventHandler
        Public Event preco_lojaRowDeleted As preco_lojaRowChangeEventHandler

        Public Function Newpreco_lojaRow() As preco_lojaRow
            Return CType(Me.NewRow, preco_lojaRow)
        End Function

        Public Sub Addpreco_lojaRow(ByVal row As preco_lojaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New preco_lojaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(preco_lojaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent preco_lojaRowChanging(Me, New preco_lojaRowChangeEvent(CType(e.Row, preco_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent preco_lojaRowChanged(Me, New preco_lojaRowChangeEvent(CType(e.Row, preco_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent preco_lojaRowDeleting(Me, New preco_lojaRowChangeEvent(CType(e.Row, preco_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent preco_lojaRowDeleted(Me, New preco_lojaRowChangeEvent(CType(e.Row, preco_lojaRow), e.Action))
        End Sub
    End Class

    Partial Public Class preco_lojaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class preco_lojaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As preco_lojaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As preco_lojaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As preco_lojaRow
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

    Public Delegate Sub produtoRowChangeEventHandler(ByVal sender As Object, ByVal e As produtoRowChangeEvent)

    Partial Public Class produtoDataTable
        Inherits Global.System.Data.TypedTableBase(Of produtoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "produto"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("cod_tamanho", GetType(Integer))
            Me.Columns.Add("cod_modelocor", GetType(Integer))
            Me.Columns.Add("codbarras", GetType(String))
            Me.Columns.Add("codproprio", GetType(String))
            Me.Columns.Add("codEAN", GetType(String))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codigo")
            End Get
        End Property

        Public ReadOnly Property cod_tamanhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_tamanho")
            End Get
        End Property

        Public ReadOnly Property cod_modelocorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_modelocor")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As produtoRow
            Get
                Return CType(Me.Rows(index), produtoRow)
            End Get
        End Property

        Public Event produtoRowChanging As produtoRowChangeEventHandler
        Public Event produtoRowChanged As produtoRowChangeEventHandler
        Public Event produtoRowDeleting As produtoRowChangeEventHandler
        Public Event produtoRowDeleted As produtoRowChangeEventHandler

        Public Function NewprodutoRow() As produtoRow
            Return CType(Me.NewRow, produtoRow)
        End Function

        Public Sub AddprodutoRow(ByVal row As produtoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New produtoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(produtoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent produtoRowChanging(Me, New produtoRowChangeEvent(CType(e.Row, produtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent produtoRowChanged(Me, New produtoRowChangeEvent(CType(e.Row, produtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent produtoRowDeleting(Me, New produtoRowChangeEvent(CType(e.Row, produtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent produtoRowDeleted(Me, New produtoRowChangeEvent(CType(e.Row, produtoRow), e.Action))
        End Sub
    End Class

    Partial Public Class produtoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class produtoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As produtoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As produtoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As produtoRow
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

    Public Delegate Sub produto_modeloRowChangeEventHandler(ByVal sender As Object, ByVal e As produto_modeloRowChangeEvent)

    Partial Public Class produto_modeloDataTable
        Inherits Global.System.Data.TypedTableBase(Of produto_modeloRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "produto_modelo"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As produto_modeloRow
            Get
                Return CType(Me.Rows(index), produto_modeloRow)
            End Get
        End Property

        Public Event produto_modeloRowChanging As produto_modeloRowChangeEventHandler
        Public Event produto_modeloRowChanged As produto_modeloRowChangeEventHandler
        Public Event produto_modeloRowDeleting As produto_modeloRowChangeEventHandler
        Public Event produto_modeloRowDeleted As produto_modeloRowChangeEventHandler

        Public Function Newproduto_modeloRow() As produto_modeloRow
            Return CType(Me.NewRow, produto_modeloRow)
        End Function

        Public Sub Addproduto_modeloRow(ByVal row As produto_modeloRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New produto_modeloRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(produto_modeloRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent produto_modeloRowChanging(Me, New produto_modeloRowChangeEvent(CType(e.Row, produto_modeloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent produto_modeloRowChanged(Me, New produto_modeloRowChangeEvent(CType(e.Row, produto_modeloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent produto_modeloRowDeleting(Me, New produto_modeloRowChangeEvent(CType(e.Row, produto_modeloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent produto_modeloRowDeleted(Me, New produto_modeloRowChangeEvent(CType(e.Row, produto_modeloRow), e.Action))
        End Sub
    End Class

    Partial Public Class produto_modeloRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class produto_modeloRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As produto_modeloRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As produto_modeloRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As produto_modeloRow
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

    Public Delegate Sub regime_entradaRowChangeEventHandler(ByVal sender As Object, ByVal e As regime_entradaRowChangeEvent)

    Partial Public Class regime_entradaDataTable
        Inherits Global.System.Data.TypedTableBase(Of regime_entradaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "regime_entrada"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As regime_entradaRow
            Get
                Return CType(Me.Rows(index), regime_entradaRow)
            End Get
        End Property

        Public Event regime_entradaRowChanging As regime_entradaRowChangeEventHandler
        Public Event regime_entradaRowChanged As regime_entradaRowChangeEventHandler
        Public Event regime_entradaRowDeleting As regime_entradaRowChangeEventHandler
        Public Event regime_entradaRowDeleted As regime_entradaRowChangeEventHandler

        Public Function Newregime_entradaRow() As regime_entradaRow
            Return CType(Me.NewRow, regime_entradaRow)
        End Function

        Public Sub Addregime_entradaRow(ByVal row As regime_entradaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New regime_entradaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(regime_entradaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent regime_entradaRowChanging(Me, New regime_entradaRowChangeEvent(CType(e.Row, regime_entradaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent regime_entradaRowChanged(Me, New regime_entradaRowChangeEvent(CType(e.Row, regime_entradaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent regime_entradaRowDeleting(Me, New regime_entradaRowChangeEvent(CType(e.Row, regime_entradaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent regime_entradaRowDeleted(Me, New regime_entradaRowChangeEvent(CType(e.Row, regime_entradaRow), e.Action))
        End Sub
    End Class

    Partial Public Class regime_entradaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class regime_entradaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As regime_entradaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As regime_entradaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As regime_entradaRow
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

    Public Delegate Sub subcategoriaRowChangeEventHandler(ByVal sender As Object, ByVal e As subcategoriaRowChangeEvent)

    Partial Public Class subcategoriaDataTable
        Inherits Global.System.Data.TypedTableBase(Of subcategoriaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "subcategoria"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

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

        Default Public ReadOnly Property Item(ByVal index As Integer) As subcategoriaRow
            Get
                Return CType(Me.Rows(index), subcategoriaRow)
            End Get
        End Property

        Public Event subcategoriaRowChanging As subcategoriaRowChangeEventHandler
        Public Event subcategoriaRowChanged As subcategoriaRowChangeEventHandler
        Public Event subcategoriaRowDeleting As subcategoriaRowChangeEventHandler
        Public Event subcategoriaRowDeleted As subcategoriaRowChangeEventHandler

        Public Function NewsubcategoriaRow() As subcategoriaRow
            Return CType(Me.NewRow, subcategoriaRow)
        End Function

        Public Sub AddsubcategoriaRow(ByVal row As subcategoriaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New subcategoriaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(subcategoriaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent subcategoriaRowChanging(Me, New subcategoriaRowChangeEvent(CType(e.Row, subcategoriaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent subcategoriaRowChanged(Me, New subcategoriaRowChangeEvent(CType(e.Row, subcategoriaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent subcategoriaRowDeleting(Me, New subcategoriaRowChangeEvent(CType(e.Row, subcategoriaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent subcategoriaRowDeleted(Me, New subcategoriaRowChangeEvent(CType(e.Row, subcategoriaRow), e.Action))
        End Sub
    End Class

    Partial Public Class subcategoriaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class subcategoriaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As subcategoriaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As subcategoriaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As subcategoriaRow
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

    Public Delegate Sub tamanhoRowChangeEventHandler(ByVal sender As Object, ByVal e As tamanhoRowChangeEvent)

    Partial Public Class tamanhoDataTable
        Inherits Global.System.Data.TypedTableBase(Of tamanhoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tamanho"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("ordem", GetType(String))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codigo")
            End Get
        End Property

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("descricao")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As tamanhoRow
            Get
                Return CType(Me.Rows(index), tamanhoRow)
            End Get
        End Property

        Public Event tamanhoRowChanging As tamanhoRowChangeEventHandler
        Public Event tamanhoRowChanged As tamanhoRowChangeEventHandler
        Public Event tamanhoRowDeleting As tamanhoRowChangeEventHandler
        Public Event tamanhoRowDeleted As tamanhoRowChangeEventHandler

        Public Function NewtamanhoRow() As tamanhoRow
            Return CType(Me.NewRow, tamanhoRow)
        End Function

        Public Sub AddtamanhoRow(ByVal row As tamanhoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tamanhoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tamanhoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tamanhoRowChanging(Me, New tamanhoRowChangeEvent(CType(e.Row, tamanhoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tamanhoRowChanged(Me, New tamanhoRowChangeEvent(CType(e.Row, tamanhoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tamanhoRowDeleting(Me, New tamanhoRowChangeEvent(CType(e.Row, tamanhoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tamanhoRowDeleted(Me, New tamanhoRowChangeEvent(CType(e.Row, tamanhoRow), e.Action))
        End Sub
    End Class

    Partial Public Class tamanhoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property codigo() As Integer
            Get
                Return CType(Me("codigo"), Integer)
            End Get
            Set
                Me("codigo") = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Return CType(Me("descricao"), String)
            End Get
            Set
                Me("descricao") = value
            End Set
        End Property

        Public Property ordem() As String
            Get
                Return CType(Me("ordem"), String)
            End Get
            Set
                Me("ordem") = value
            End Set
        End Property
    End Class

    Public Class tamanhoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tamanhoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tamanhoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tamanhoRow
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

    Public Delegate Sub tamanho_do_produtoRowChangeEventHandler(ByVal sender As Object, ByVal e As tamanho_do_produtoRowChangeEvent)

    Partial Public Class tamanho_do_produtoDataTable
        Inherits Global.System.Data.TypedTableBase(Of tamanho_do_produtoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tamanho_do_produto"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As tamanho_do_produtoRow
            Get
                Return CType(Me.Rows(index), tamanho_do_produtoRow)
            End Get
        End Property

        Public Event tamanho_do_produtoRowChanging As tamanho_do_produtoRowChangeEventHandler
        Public Event tamanho_do_produtoRowChanged As tamanho_do_produtoRowChangeEventHandler
        Public Event tamanho_do_produtoRowDeleting As tamanho_do_produtoRowChangeEventHandler
        Public Event tamanho_do_produtoRowDeleted As tamanho_do_produtoRowChangeEventHandler

        Public Function Newtamanho_do_produtoRow() As tamanho_do_produtoRow
            Return CType(Me.NewRow, tamanho_do_produtoRow)
        End Function

        Public Sub Addtamanho_do_produtoRow(ByVal row As tamanho_do_produtoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tamanho_do_produtoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tamanho_do_produtoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tamanho_do_produtoRowChanging(Me, New tamanho_do_produtoRowChangeEvent(CType(e.Row, tamanho_do_produtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tamanho_do_produtoRowChanged(Me, New tamanho_do_produtoRowChangeEvent(CType(e.Row, tamanho_do_produtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tamanho_do_produtoRowDeleting(Me, New tamanho_do_produtoRowChangeEvent(CType(e.Row, tamanho_do_produtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tamanho_do_produtoRowDeleted(Me, New tamanho_do_produtoRowChangeEvent(CType(e.Row, tamanho_do_produtoRow), e.Action))
        End Sub
    End Class

    Partial Public Class tamanho_do_produtoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class tamanho_do_produtoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tamanho_do_produtoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tamanho_do_produtoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tamanho_do_produtoRow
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

    Public Delegate Sub tamanho_do_produto_okRowChangeEventHandler(ByVal sender As Object, ByVal e As tamanho_do_produto_okRowChangeEvent)

    Partial Public Class tamanho_do_produto_okDataTable
        Inherits Global.System.Data.TypedTableBase(Of tamanho_do_produto_okRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tamanho_do_produto_ok"
            Me.BeginInit
            Me.Columns.Add("cod_cor", GetType(Integer))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("precocusto", GetType(Decimal))
            Me.Columns.Add("precovenda", GetType(Decimal))
            Me.Columns.Add("precovendainicial", GetType(Decimal))
            Me.Columns.Add("ok", GetType(Boolean))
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As tamanho_do_produto_okRow
            Get
                Return CType(Me.Rows(index), tamanho_do_produto_okRow)
            End Get
        End Property

        Public Event tamanho_do_produto_okRowChanging As tamanho_do_produto_okRowChangeEventHandler
        Public Event tamanho_do_produto_okRowChanged As tamanho_do_produto_okRowChangeEventHandler
        Public Event tamanho_do_produto_okRowDeleting As tamanho_do_produto_okRowChangeEventHandler
        Public Event tamanho_do_produto_okRowDeleted As tamanho_do_produto_okRowChangeEventHandler

        Public Function Newtamanho_do_produto_okRow() As tamanho_do_produto_okRow
            Return CType(Me.NewRow, tamanho_do_produto_okRow)
        End Function

        Public Sub Addtamanho_do_produto_okRow(ByVal row As tamanho_do_produto_okRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tamanho_do_produto_okRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tamanho_do_produto_okRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tamanho_do_produto_okRowChanging(Me, New tamanho_do_produto_okRowChangeEvent(CType(e.Row, tamanho_do_produto_okRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tamanho_do_produto_okRowChanged(Me, New tamanho_do_produto_okRowChangeEvent(CType(e.Row, tamanho_do_produto_okRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tamanho_do_produto_okRowDeleting(Me, New tamanho_do_produto_okRowChangeEvent(CType(e.Row, tamanho_do_produto_okRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tamanho_do_produto_okRowDeleted(Me, New tamanho_do_produto_okRowChangeEvent(CType(e.Row, tamanho_do_produto_okRow), e.Action))
        End Sub
    End Class

    Partial Public Class tamanho_do_produto_okRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class tamanho_do_produto_okRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tamanho_do_produto_okRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tamanho_do_produto_okRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tamanho_do_produto_okRow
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

    Public Delegate Sub tamanho_por_modeloRowChangeEventHandler(ByVal sender As Object, ByVal e As tamanho_por_modeloRowChangeEvent)

    Partial Public Class tamanho_por_modeloDataTable
        Inherits Global.System.Data.TypedTableBase(Of tamanho_por_modeloRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tamanho_por_modelo"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As tamanho_por_modeloRow
            Get
                Return CType(Me.Rows(index), tamanho_por_modeloRow)
            End Get
        End Property

        Public Event tamanho_por_modeloRowChanging As tamanho_por_modeloRowChangeEventHandler
        Public Event tamanho_por_modeloRowChanged As tamanho_por_modeloRowChangeEventHandler
        Public Event tamanho_por_modeloRowDeleting As tamanho_por_modeloRowChangeEventHandler
        Public Event tamanho_por_modeloRowDeleted As tamanho_por_modeloRowChangeEventHandler

        Public Function Newtamanho_por_modeloRow() As tamanho_por_modeloRow
            Return CType(Me.NewRow, tamanho_por_modeloRow)
        End Function

        Public Sub Addtamanho_por_modeloRow(ByVal row As tamanho_por_modeloRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tamanho_por_modeloRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tamanho_por_modeloRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tamanho_por_modeloRowChanging(Me, New tamanho_por_modeloRowChangeEvent(CType(e.Row, tamanho_por_modeloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tamanho_por_modeloRowChanged(Me, New tamanho_por_modeloRowChangeEvent(CType(e.Row, tamanho_por_modeloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tamanho_por_modeloRowDeleting(Me, New tamanho_por_modeloRowChangeEvent(CType(e.Row, tamanho_por_modeloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tamanho_por_modeloRowDeleted(Me, New tamanho_por_modeloRowChangeEvent(CType(e.Row, tamanho_por_modeloRow), e.Action))
        End Sub
    End Class

    Partial Public Class tamanho_por_modeloRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class tamanho_por_modeloRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tamanho_por_modeloRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tamanho_por_modeloRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tamanho_por_modeloRow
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

    Public Delegate Sub tamanhoauxRowChangeEventHandler(ByVal sender As Object, ByVal e As tamanhoauxRowChangeEvent)

    Partial Public Class tamanhoauxDataTable
        Inherits Global.System.Data.TypedTableBase(Of tamanhoauxRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tamanhoaux"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("ordem", GetType(Integer))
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As tamanhoauxRow
            Get
                Return CType(Me.Rows(index), tamanhoauxRow)
            End Get
        End Property

        Public Event tamanhoauxRowChanging As tamanhoauxRowChangeEventHandler
        Public Event tamanhoauxRowChanged As tamanhoauxRowChangeEventHandler
        Public Event tamanhoauxRowDeleting As tamanhoauxRowChangeEventHandler
        Public Event tamanhoauxRowDeleted As tamanhoauxRowChangeEventHandler

        Public Function NewtamanhoauxRow() As tamanhoauxRow
            Return CType(Me.NewRow, tamanhoauxRow)
        End Function

        Public Sub AddtamanhoauxRow(ByVal row As tamanhoauxRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tamanhoauxRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tamanhoauxRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tamanhoauxRowChanging(Me, New tamanhoauxRowChangeEvent(CType(e.Row, tamanhoauxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tamanhoauxRowChanged(Me, New tamanhoauxRowChangeEvent(CType(e.Row, tamanhoauxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tamanhoauxRowDeleting(Me, New tamanhoauxRowChangeEvent(CType(e.Row, tamanhoauxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tamanhoauxRowDeleted(Me, New tamanhoauxRowChangeEvent(CType(e.Row, tamanhoauxRow), e.Action))
        End Sub
    End Class

    Partial Public Class tamanhoauxRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class tamanhoauxRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tamanhoauxRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tamanhoauxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tamanhoauxRow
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

    Public Delegate Sub unidadeRowChangeEventHandler(ByVal sender As Object, ByVal e As unidadeRowChangeEvent)

    Partial Public Class unidadeDataTable
        Inherits Global.System.Data.TypedTableBase(Of unidadeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "unidade"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("fracionado", GetType(String))
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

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

        Default Public ReadOnly Property Item(ByVal index As Integer) As unidadeRow
            Get
                Return CType(Me.Rows(index), unidadeRow)
            End Get
        End Property

        Public Event unidadeRowChanging As unidadeRowChangeEventHandler
        Public Event unidadeRowChanged As unidadeRowChangeEventHandler
        Public Event unidadeRowDeleting As unidadeRowChangeEventHandler
        Public Event unidadeRowDeleted As unidadeRowChangeEventHandler

        Public Function NewunidadeRow() As unidadeRow
            Return CType(Me.NewRow, unidadeRow)
        End Function

        Public Sub AddunidadeRow(ByVal row As unidadeRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New unidadeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(unidadeRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent unidadeRowChanging(Me, New unidadeRowChangeEvent(CType(e.Row, unidadeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent unidadeRowChanged(Me, New unidadeRowChangeEvent(CType(e.Row, unidadeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent unidadeRowDeleting(Me, New unidadeRowChangeEvent(CType(e.Row, unidadeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent unidadeRowDeleted(Me, New unidadeRowChangeEvent(CType(e.Row, unidadeRow), e.Action))
        End Sub
    End Class

    Partial Public Class unidadeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class unidadeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As unidadeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As unidadeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As unidadeRow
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
