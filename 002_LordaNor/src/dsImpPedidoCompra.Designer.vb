Option Strict Off
Option Explicit On

Partial Public Class dsImpPedidoCompra
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsImpPedidoCompra"
        Me.Namespace = "http://tempuri.org/dsImpPedidoCompra.xsd"
        MyBase.Tables.Add(New itemDataTable)
        MyBase.Tables.Add(New item_lojaDataTable)
        MyBase.Tables.Add(New lojaDataTable)
        MyBase.Tables.Add(New tamanhoDataTable)
        MyBase.Tables.Add(New pedido_itemDataTable)
        MyBase.Tables.Add(New pedido_item_lojaDataTable)
        MyBase.Tables.Add(New cabecDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property cabec() As cabecDataTable
        Get
            Return CType(MyBase.Tables("cabec"), cabecDataTable)
        End Get
    End Property

    Public ReadOnly Property item() As itemDataTable
        Get
            Return CType(MyBase.Tables("item"), itemDataTable)
        End Get
    End Property

    Public ReadOnly Property item_loja() As item_lojaDataTable
        Get
            Return CType(MyBase.Tables("item_loja"), item_lojaDataTable)
        End Get
    End Property

    Public ReadOnly Property loja() As lojaDataTable
        Get
            Return CType(MyBase.Tables("loja"), lojaDataTable)
        End Get
    End Property

    Public ReadOnly Property tamanho() As tamanhoDataTable
        Get
            Return CType(MyBase.Tables("tamanho"), tamanhoDataTable)
        End Get
    End Property

    Public ReadOnly Property pedido_item() As pedido_itemDataTable
        Get
            Return CType(MyBase.Tables("pedido_item"), pedido_itemDataTable)
        End Get
    End Property

    Public ReadOnly Property pedido_item_loja() As pedido_item_lojaDataTable
        Get
            Return CType(MyBase.Tables("pedido_item_loja"), pedido_item_lojaDataTable)
        End Get
    End Property

    Public Delegate Sub cabecRowChangeEventHandler(ByVal sender As Object, ByVal e As cabecRowChangeEvent)

    Partial Public Class cabecDataTable
        Inherits Global.System.Data.TypedTableBase(Of cabecRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "cabec"
            Me.BeginInit
            Me.Columns.Add("nomerede", GetType(String))
            Me.Columns.Add("numero", GetType(String))
            Me.Columns.Add("data", GetType(String))
            Me.Columns.Add("fornecedor", GetType(String))
            Me.Columns.Add("dtentrega", GetType(String))
            Me.Columns.Add("formapagto", GetType(String))
            Me.Columns.Add("bonificacao", GetType(String))
            Me.Columns.Add("obs", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As cabecRow
            Get
                Return CType(Me.Rows(index), cabecRow)
            End Get
        End Property

        Public Event cabecRowChanging As cabecRowChangeEventHandler
        Public Event cabecRowChanged As cabecRowChangeEventHandler
        Public Event cabecRowDeleting As cabecRowChangeEventHandler
        Public Event cabecRowDeleted As cabecRowChangeEventHandler

        Public Function NewcabecRow() As cabecRow
            Return CType(Me.NewRow, cabecRow)
        End Function

        Public Sub AddcabecRow(ByVal row As cabecRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cabecRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cabecRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent cabecRowChanging(Me, New cabecRowChangeEvent(CType(e.Row, cabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cabecRowChanged(Me, New cabecRowChangeEvent(CType(e.Row, cabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent cabecRowDeleting(Me, New cabecRowChangeEvent(CType(e.Row, cabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cabecRowDeleted(Me, New cabecRowChangeEvent(CType(e.Row, cabecRow), e.Action))
        End Sub
    End Class

    Partial Public Class cabecRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class cabecRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cabecRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cabecRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cabecRow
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

    Public Delegate Sub itemRowChangeEventHandler(ByVal sender As Object, ByVal e As itemRowChangeEvent)

    Partial Public Class itemDataTable
        Inherits Global.System.Data.TypedTableBase(Of itemRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "item"
            Me.BeginInit
            Me.Columns.Add("modelo", GetType(String))
            Me.Columns.Add("cor", GetType(String))
            Me.Columns.Add("qtd", GetType(Integer))
            Me.Columns.Add("precobruto", GetType(Decimal))
            Me.Columns.Add("precocusto", GetType(Decimal))
            Me.Columns.Add("precototal", GetType(Decimal))
            Me.Columns.Add("mk", GetType(Decimal))
            For wn_i As Integer = 1 To 20
                Me.Columns.Add("n" & Format(wn_i, "00"), GetType(String))
                Me.Columns.Add("q" & Format(wn_i, "00"), GetType(Integer))
            Next
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As itemRow
            Get
                Return CType(Me.Rows(index), itemRow)
            End Get
        End Property

        Public Event itemRowChanging As itemRowChangeEventHandler
        Public Event itemRowChanged As itemRowChangeEventHandler
        Public Event itemRowDeleting As itemRowChangeEventHandler
        Public Event itemRowDeleted As itemRowChangeEventHandler

        Public Function NewitemRow() As itemRow
            Return CType(Me.NewRow, itemRow)
        End Function

        Public Sub AdditemRow(ByVal row As itemRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New itemRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(itemRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent itemRowChanging(Me, New itemRowChangeEvent(CType(e.Row, itemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent itemRowChanged(Me, New itemRowChangeEvent(CType(e.Row, itemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent itemRowDeleting(Me, New itemRowChangeEvent(CType(e.Row, itemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent itemRowDeleted(Me, New itemRowChangeEvent(CType(e.Row, itemRow), e.Action))
        End Sub
    End Class

    Partial Public Class itemRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class itemRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As itemRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As itemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As itemRow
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

    Public Delegate Sub item_lojaRowChangeEventHandler(ByVal sender As Object, ByVal e As item_lojaRowChangeEvent)

    Partial Public Class item_lojaDataTable
        Inherits Global.System.Data.TypedTableBase(Of item_lojaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "item_loja"
            Me.BeginInit
            Me.Columns.Add("loja", GetType(String))
            Me.Columns.Add("cod_loja", GetType(Integer))
            Me.Columns.Add("modelo", GetType(String))
            Me.Columns.Add("cor", GetType(String))
            Me.Columns.Add("qtd", GetType(Integer))
            Me.Columns.Add("precobruto", GetType(Decimal))
            Me.Columns.Add("precocusto", GetType(Decimal))
            Me.Columns.Add("precototal", GetType(Decimal))
            Me.Columns.Add("totalloja", GetType(Decimal))
            For wn_i As Integer = 1 To 20
                Me.Columns.Add("n" & Format(wn_i, "00"), GetType(String))
                Me.Columns.Add("q" & Format(wn_i, "00"), GetType(Integer))
            Next
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As item_lojaRow
            Get
                Return CType(Me.Rows(index), item_lojaRow)
            End Get
        End Property

        Public Event item_lojaRowChanging As item_lojaRowChangeEventHandler
        Public Event item_lojaRowChanged As item_lojaRowChangeEventHandler
        Public Event item_lojaRowDeleting As item_lojaRowChangeEventHandler
        Public Event item_lojaRowDeleted As item_lojaRowChangeEventHandler

        Public Function Newitem_lojaRow() As item_lojaRow
            Return CType(Me.NewRow, item_lojaRow)
        End Function

        Public Sub Additem_lojaRow(ByVal row As item_lojaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New item_lojaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(item_lojaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent item_lojaRowChanging(Me, New item_lojaRowChangeEvent(CType(e.Row, item_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent item_lojaRowChanged(Me, New item_lojaRowChangeEvent(CType(e.Row, item_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent item_lojaRowDeleting(Me, New item_lojaRowChangeEvent(CType(e.Row, item_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent item_lojaRowDeleted(Me, New item_lojaRowChangeEvent(CType(e.Row, item_lojaRow), e.Action))
        End Sub
    End Class

    Partial Public Class item_lojaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class item_lojaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As item_lojaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As item_lojaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As item_lojaRow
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

    Public Delegate Sub lojaRowChangeEventHandler(ByVal sender As Object, ByVal e As lojaRowChangeEvent)

    Partial Public Class lojaDataTable
        Inherits Global.System.Data.TypedTableBase(Of lojaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "loja"
            Me.BeginInit
            Me.Columns.Add("fantasia", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("siglaloja", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property fantasiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("fantasia")
            End Get
        End Property

        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codigo")
            End Get
        End Property

        Public ReadOnly Property siglalojaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("siglaloja")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As lojaRow
            Get
                Return CType(Me.Rows(index), lojaRow)
            End Get
        End Property

        Public Event lojaRowChanging As lojaRowChangeEventHandler
        Public Event lojaRowChanged As lojaRowChangeEventHandler
        Public Event lojaRowDeleting As lojaRowChangeEventHandler
        Public Event lojaRowDeleted As lojaRowChangeEventHandler

        Public Function NewlojaRow() As lojaRow
            Return CType(Me.NewRow, lojaRow)
        End Function

        Public Sub AddlojaRow(ByVal row As lojaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lojaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lojaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent lojaRowChanging(Me, New lojaRowChangeEvent(CType(e.Row, lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent lojaRowChanged(Me, New lojaRowChangeEvent(CType(e.Row, lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent lojaRowDeleting(Me, New lojaRowChangeEvent(CType(e.Row, lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent lojaRowDeleted(Me, New lojaRowChangeEvent(CType(e.Row, lojaRow), e.Action))
        End Sub
    End Class

    Partial Public Class lojaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property fantasia() As String
            Get
                Return CType(Me("fantasia"), String)
            End Get
            Set
                Me("fantasia") = value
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

        Public Property siglaloja() As String
            Get
                Return CType(Me("siglaloja"), String)
            End Get
            Set
                Me("siglaloja") = value
            End Set
        End Property
    End Class

    Public Class lojaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As lojaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As lojaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As lojaRow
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
            Me.Columns.Add("ordem", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.EndInit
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

        Public Property ordem() As String
            Get
                Return CType(Me("ordem"), String)
            End Get
            Set
                Me("ordem") = value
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

    Public Delegate Sub pedido_itemRowChangeEventHandler(ByVal sender As Object, ByVal e As pedido_itemRowChangeEvent)

    Partial Public Class pedido_itemDataTable
        Inherits Global.System.Data.TypedTableBase(Of pedido_itemRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pedido_item"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As pedido_itemRow
            Get
                Return CType(Me.Rows(index), pedido_itemRow)
            End Get
        End Property

        Public Event pedido_itemRowChanging As pedido_itemRowChangeEventHandler
        Public Event pedido_itemRowChanged As pedido_itemRowChangeEventHandler
        Public Event pedido_itemRowDeleting As pedido_itemRowChangeEventHandler
        Public Event pedido_itemRowDeleted As pedido_itemRowChangeEventHandler

        Public Function Newpedido_itemRow() As pedido_itemRow
            Return CType(Me.NewRow, pedido_itemRow)
        End Function

        Public Sub Addpedido_itemRow(ByVal row As pedido_itemRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pedido_itemRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pedido_itemRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pedido_itemRowChanging(Me, New pedido_itemRowChangeEvent(CType(e.Row, pedido_itemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pedido_itemRowChanged(Me, New pedido_itemRowChangeEvent(CType(e.Row, pedido_itemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pedido_itemRowDeleting(Me, New pedido_itemRowChangeEvent(CType(e.Row, pedido_itemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pedido_itemRowDeleted(Me, New pedido_itemRowChangeEvent(CType(e.Row, pedido_itemRow), e.Action))
        End Sub
    End Class

    Partial Public Class pedido_itemRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class pedido_itemRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pedido_itemRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pedido_itemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pedido_itemRow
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

    Public Delegate Sub pedido_item_lojaRowChangeEventHandler(ByVal sender As Object, ByVal e As pedido_item_lojaRowChangeEvent)

    Partial Public Class pedido_item_lojaDataTable
        Inherits Global.System.Data.TypedTableBase(Of pedido_item_lojaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pedido_item_loja"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As pedido_item_lojaRow
            Get
                Return CType(Me.Rows(index), pedido_item_lojaRow)
            End Get
        End Property

        Public Event pedido_item_lojaRowChanging As pedido_item_lojaRowChangeEventHandler
        Public Event pedido_item_lojaRowChanged As pedido_item_lojaRowChangeEventHandler
        Public Event pedido_item_lojaRowDeleting As pedido_item_lojaRowChangeEventHandler
        Public Event pedido_item_lojaRowDeleted As pedido_item_lojaRowChangeEventHandler

        Public Function Newpedido_item_lojaRow() As pedido_item_lojaRow
            Return CType(Me.NewRow, pedido_item_lojaRow)
        End Function

        Public Sub Addpedido_item_lojaRow(ByVal row As pedido_item_lojaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pedido_item_lojaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pedido_item_lojaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pedido_item_lojaRowChanging(Me, New pedido_item_lojaRowChangeEvent(CType(e.Row, pedido_item_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pedido_item_lojaRowChanged(Me, New pedido_item_lojaRowChangeEvent(CType(e.Row, pedido_item_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pedido_item_lojaRowDeleting(Me, New pedido_item_lojaRowChangeEvent(CType(e.Row, pedido_item_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pedido_item_lojaRowDeleted(Me, New pedido_item_lojaRowChangeEvent(CType(e.Row, pedido_item_lojaRow), e.Action))
        End Sub
    End Class

    Partial Public Class pedido_item_lojaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class pedido_item_lojaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pedido_item_lojaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pedido_item_lojaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pedido_item_lojaRow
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
