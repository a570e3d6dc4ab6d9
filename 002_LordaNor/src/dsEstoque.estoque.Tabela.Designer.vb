Option Strict Off
Option Explicit On

Partial Public Class dsEstoque
    Inherits Global.System.Data.DataSet

    Partial Public Class estoqueDataTable
        Inherits Global.System.Data.TypedTableBase(Of estoqueRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "estoque"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("cod_loja", GetType(Integer))
            Me.Columns.Add("cod_produto", GetType(Integer))
            Me.Columns.Add("cod_modelo", GetType(Integer))
            Me.Columns.Add("qtde", GetType(Integer))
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

        Public ReadOnly Property cod_lojaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_loja")
            End Get
        End Property

        Public ReadOnly Property cod_produtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_produto")
            End Get
        End Property

        Public ReadOnly Property cod_modeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_modelo")
            End Get
        End Property

        Public ReadOnly Property qtdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("qtde")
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



End Class
