Option Strict Off
Option Explicit On

Partial Public Class dsPremio
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsPremio"
        Me.Namespace = "http://tempuri.org/dsPremio.xsd"
        MyBase.Tables.Add(New valetrocastatusDataTable)
        MyBase.Tables.Add(New valepresentehistoricoDataTable)
        MyBase.Tables.Add(New valepresenteoperacaoDataTable)
        MyBase.Tables.Add(New valetrocaDataTable)
        MyBase.Tables.Add(New valepresenteDataTable)
        MyBase.Tables.Add(New produtos_pontuadosDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property valetrocastatus() As valetrocastatusDataTable
        Get
            Return CType(MyBase.Tables("valetrocastatus"), valetrocastatusDataTable)
        End Get
    End Property

    Public ReadOnly Property valepresentehistorico() As valepresentehistoricoDataTable
        Get
            Return CType(MyBase.Tables("valepresentehistorico"), valepresentehistoricoDataTable)
        End Get
    End Property

    Public ReadOnly Property valepresenteoperacao() As valepresenteoperacaoDataTable
        Get
            Return CType(MyBase.Tables("valepresenteoperacao"), valepresenteoperacaoDataTable)
        End Get
    End Property

    Public ReadOnly Property valetroca() As valetrocaDataTable
        Get
            Return CType(MyBase.Tables("valetroca"), valetrocaDataTable)
        End Get
    End Property

    Public ReadOnly Property valepresente() As valepresenteDataTable
        Get
            Return CType(MyBase.Tables("valepresente"), valepresenteDataTable)
        End Get
    End Property

    Public ReadOnly Property produtos_pontuados() As produtos_pontuadosDataTable
        Get
            Return CType(MyBase.Tables("produtos_pontuados"), produtos_pontuadosDataTable)
        End Get
    End Property

    Public Delegate Sub valetrocastatusRowChangeEventHandler(ByVal sender As Object, ByVal e As valetrocastatusRowChangeEvent)

    Partial Public Class valetrocastatusDataTable
        Inherits Global.System.Data.TypedTableBase(Of valetrocastatusRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "valetrocastatus"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As valetrocastatusRow
            Get
                Return CType(Me.Rows(index), valetrocastatusRow)
            End Get
        End Property

        Public Event valetrocastatusRowChanging As valetrocastatusRowChangeEventHandler
        Public Event valetrocastatusRowChanged As valetrocastatusRowChangeEventHandler
        Public Event valetrocastatusRowDeleting As valetrocastatusRowChangeEventHandler
        Public Event valetrocastatusRowDeleted As valetrocastatusRowChangeEventHandler

        Public Function NewvaletrocastatusRow() As valetrocastatusRow
            Return CType(Me.NewRow, valetrocastatusRow)
        End Function

        Public Sub AddvaletrocastatusRow(ByVal row As valetrocastatusRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New valetrocastatusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(valetrocastatusRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent valetrocastatusRowChanging(Me, New valetrocastatusRowChangeEvent(CType(e.Row, valetrocastatusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent valetrocastatusRowChanged(Me, New valetrocastatusRowChangeEvent(CType(e.Row, valetrocastatusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent valetrocastatusRowDeleting(Me, New valetrocastatusRowChangeEvent(CType(e.Row, valetrocastatusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent valetrocastatusRowDeleted(Me, New valetrocastatusRowChangeEvent(CType(e.Row, valetrocastatusRow), e.Action))
        End Sub
    End Class

    Partial Public Class valetrocastatusRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class valetrocastatusRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As valetrocastatusRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As valetrocastatusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As valetrocastatusRow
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

    Public Delegate Sub valepresentehistoricoRowChangeEventHandler(ByVal sender As Object, ByVal e As valepresentehistoricoRowChangeEvent)

    Partial Public Class valepresentehistoricoDataTable
        Inherits Global.System.Data.TypedTableBase(Of valepresentehistoricoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "valepresentehistorico"
            Me.BeginInit
            Me.Columns.Add("cod_operacao", GetType(Integer))
            Me.Columns.Add("data", GetType(Date))
            Me.Columns.Add("cod_loja", GetType(Integer))
            Me.Columns.Add("cod_usuario", GetType(Integer))
            Me.Columns.Add("valor", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As valepresentehistoricoRow
            Get
                Return CType(Me.Rows(index), valepresentehistoricoRow)
            End Get
        End Property

        Public Event valepresentehistoricoRowChanging As valepresentehistoricoRowChangeEventHandler
        Public Event valepresentehistoricoRowChanged As valepresentehistoricoRowChangeEventHandler
        Public Event valepresentehistoricoRowDeleting As valepresentehistoricoRowChangeEventHandler
        Public Event valepresentehistoricoRowDeleted As valepresentehistoricoRowChangeEventHandler

        Public Function NewvalepresentehistoricoRow() As valepresentehistoricoRow
            Return CType(Me.NewRow, valepresentehistoricoRow)
        End Function

        Public Sub AddvalepresentehistoricoRow(ByVal row As valepresentehistoricoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New valepresentehistoricoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(valepresentehistoricoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent valepresentehistoricoRowChanging(Me, New valepresentehistoricoRowChangeEvent(CType(e.Row, valepresentehistoricoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent valepresentehistoricoRowChanged(Me, New valepresentehistoricoRowChangeEvent(CType(e.Row, valepresentehistoricoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent valepresentehistoricoRowDeleting(Me, New valepresentehistoricoRowChangeEvent(CType(e.Row, valepresentehistoricoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent valepresentehistoricoRowDeleted(Me, New valepresentehistoricoRowChangeEvent(CType(e.Row, valepresentehistoricoRow), e.Action))
        End Sub
    End Class

    Partial Public Class valepresentehistoricoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class valepresentehistoricoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As valepresentehistoricoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As valepresentehistoricoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As valepresentehistoricoRow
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

    Public Delegate Sub valepresenteoperacaoRowChangeEventHandler(ByVal sender As Object, ByVal e As valepresenteoperacaoRowChangeEvent)

    Partial Public Class valepresenteoperacaoDataTable
        Inherits Global.System.Data.TypedTableBase(Of valepresenteoperacaoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "valepresenteoperacao"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As valepresenteoperacaoRow
            Get
                Return CType(Me.Rows(index), valepresenteoperacaoRow)
            End Get
        End Property

        Public Event valepresenteoperacaoRowChanging As valepresenteoperacaoRowChangeEventHandler
        Public Event valepresenteoperacaoRowChanged As valepresenteoperacaoRowChangeEventHandler
        Public Event valepresenteoperacaoRowDeleting As valepresenteoperacaoRowChangeEventHandler
        Public Event valepresenteoperacaoRowDeleted As valepresenteoperacaoRowChangeEventHandler

        Public Function NewvalepresenteoperacaoRow() As valepresenteoperacaoRow
            Return CType(Me.NewRow, valepresenteoperacaoRow)
        End Function

        Public Sub AddvalepresenteoperacaoRow(ByVal row As valepresenteoperacaoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New valepresenteoperacaoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(valepresenteoperacaoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent valepresenteoperacaoRowChanging(Me, New valepresenteoperacaoRowChangeEvent(CType(e.Row, valepresenteoperacaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent valepresenteoperacaoRowChanged(Me, New valepresenteoperacaoRowChangeEvent(CType(e.Row, valepresenteoperacaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent valepresenteoperacaoRowDeleting(Me, New valepresenteoperacaoRowChangeEvent(CType(e.Row, valepresenteoperacaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent valepresenteoperacaoRowDeleted(Me, New valepresenteoperacaoRowChangeEvent(CType(e.Row, valepresenteoperacaoRow), e.Action))
        End Sub
    End Class

    Partial Public Class valepresenteoperacaoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class valepresenteoperacaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As valepresenteoperacaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As valepresenteoperacaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As valepresenteoperacaoRow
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

    Public Delegate Sub valetrocaRowChangeEventHandler(ByVal sender As Object, ByVal e As valetrocaRowChangeEvent)

    Partial Public Class valetrocaDataTable
        Inherits Global.System.Data.TypedTableBase(Of valetrocaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "valetroca"
            Me.BeginInit
            Me.Columns.Add("numero", GetType(String))
            Me.Columns.Add("cod_loja", GetType(Integer))
            Me.Columns.Add("pedido", GetType(Integer))
            Me.Columns.Add("dtemissao", GetType(Date))
            Me.Columns.Add("dtvalidade", GetType(Date))
            Me.Columns.Add("valor", GetType(Decimal))
            Me.Columns.Add("cod_status", GetType(Integer))
            Me.Columns.Add("dtutiliza", GetType(Date))
            Me.Columns.Add("cod_lojauso", GetType(Integer))
            Me.Columns.Add("valorusado", GetType(Decimal))
            Me.Columns.Add("nomecliente", GetType(String))
            Me.Columns.Add("cpfcliente", GetType(String))
            Me.Columns.Add("cod_usuario", GetType(Integer))
            Me.Columns.Add("liberaimp", GetType(Integer))
            Me.Columns.Add("liberacomp", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As valetrocaRow
            Get
                Return CType(Me.Rows(index), valetrocaRow)
            End Get
        End Property

        Public Event valetrocaRowChanging As valetrocaRowChangeEventHandler
        Public Event valetrocaRowChanged As valetrocaRowChangeEventHandler
        Public Event valetrocaRowDeleting As valetrocaRowChangeEventHandler
        Public Event valetrocaRowDeleted As valetrocaRowChangeEventHandler

        Public Function NewvaletrocaRow() As valetrocaRow
            Return CType(Me.NewRow, valetrocaRow)
        End Function

        Public Sub AddvaletrocaRow(ByVal row As valetrocaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New valetrocaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(valetrocaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent valetrocaRowChanging(Me, New valetrocaRowChangeEvent(CType(e.Row, valetrocaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent valetrocaRowChanged(Me, New valetrocaRowChangeEvent(CType(e.Row, valetrocaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent valetrocaRowDeleting(Me, New valetrocaRowChangeEvent(CType(e.Row, valetrocaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent valetrocaRowDeleted(Me, New valetrocaRowChangeEvent(CType(e.Row, valetrocaRow), e.Action))
        End Sub
    End Class

    Partial Public Class valetrocaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class valetrocaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As valetrocaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As valetrocaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As valetrocaRow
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

    Public Delegate Sub valepresenteRowChangeEventHandler(ByVal sender As Object, ByVal e As valepresenteRowChangeEvent)

    Partial Public Class valepresenteDataTable
        Inherits Global.System.Data.TypedTableBase(Of valepresenteRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "valepresente"
            Me.BeginInit
            Me.Columns.Add("numero", GetType(String))
            Me.Columns.Add("cod_loja", GetType(Integer))
            Me.Columns.Add("dtemissao", GetType(Date))
            Me.Columns.Add("dtvalidade", GetType(Date))
            Me.Columns.Add("valorinicial", GetType(Decimal))
            Me.Columns.Add("valorsaldo", GetType(Decimal))
            Me.Columns.Add("liberaimp", GetType(Integer))
            Me.Columns.Add("liberacomp", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As valepresenteRow
            Get
                Return CType(Me.Rows(index), valepresenteRow)
            End Get
        End Property

        Public Event valepresenteRowChanging As valepresenteRowChangeEventHandler
        Public Event valepresenteRowChanged As valepresenteRowChangeEventHandler
        Public Event valepresenteRowDeleting As valepresenteRowChangeEventHandler
        Public Event valepresenteRowDeleted As valepresenteRowChangeEventHandler

        Public Function NewvalepresenteRow() As valepresenteRow
            Return CType(Me.NewRow, valepresenteRow)
        End Function

        Public Sub AddvalepresenteRow(ByVal row As valepresenteRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New valepresenteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(valepresenteRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent valepresenteRowChanging(Me, New valepresenteRowChangeEvent(CType(e.Row, valepresenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent valepresenteRowChanged(Me, New valepresenteRowChangeEvent(CType(e.Row, valepresenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent valepresenteRowDeleting(Me, New valepresenteRowChangeEvent(CType(e.Row, valepresenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent valepresenteRowDeleted(Me, New valepresenteRowChangeEvent(CType(e.Row, valepresenteRow), e.Action))
        End Sub
    End Class

    Partial Public Class valepresenteRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class valepresenteRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As valepresenteRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As valepresenteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As valepresenteRow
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

    Public Delegate Sub produtos_pontuadosRowChangeEventHandler(ByVal sender As Object, ByVal e As produtos_pontuadosRowChangeEvent)

    Partial Public Class produtos_pontuadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of produtos_pontuadosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "produtos_pontuados"
            Me.BeginInit
            Me.Columns.Add("marca_descricao", GetType(String))
            Me.Columns.Add("modelo_descricao", GetType(String))
            Me.Columns.Add("cor_descricao", GetType(String))
            Me.Columns.Add("pontos", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As produtos_pontuadosRow
            Get
                Return CType(Me.Rows(index), produtos_pontuadosRow)
            End Get
        End Property

        Public Event produtos_pontuadosRowChanging As produtos_pontuadosRowChangeEventHandler
        Public Event produtos_pontuadosRowChanged As produtos_pontuadosRowChangeEventHandler
        Public Event produtos_pontuadosRowDeleting As produtos_pontuadosRowChangeEventHandler
        Public Event produtos_pontuadosRowDeleted As produtos_pontuadosRowChangeEventHandler

        Public Function Newprodutos_pontuadosRow() As produtos_pontuadosRow
            Return CType(Me.NewRow, produtos_pontuadosRow)
        End Function

        Public Sub Addprodutos_pontuadosRow(ByVal row As produtos_pontuadosRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New produtos_pontuadosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(produtos_pontuadosRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent produtos_pontuadosRowChanging(Me, New produtos_pontuadosRowChangeEvent(CType(e.Row, produtos_pontuadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent produtos_pontuadosRowChanged(Me, New produtos_pontuadosRowChangeEvent(CType(e.Row, produtos_pontuadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent produtos_pontuadosRowDeleting(Me, New produtos_pontuadosRowChangeEvent(CType(e.Row, produtos_pontuadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent produtos_pontuadosRowDeleted(Me, New produtos_pontuadosRowChangeEvent(CType(e.Row, produtos_pontuadosRow), e.Action))
        End Sub
    End Class

    Partial Public Class produtos_pontuadosRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class produtos_pontuadosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As produtos_pontuadosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As produtos_pontuadosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As produtos_pontuadosRow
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
