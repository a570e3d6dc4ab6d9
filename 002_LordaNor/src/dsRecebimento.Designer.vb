Option Strict Off
Option Explicit On

Partial Public Class dsRecebimento
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsRecebimento"
        Me.Namespace = "http://tempuri.org/dsRecebimento.xsd"
        MyBase.Tables.Add(New modelos_ncmDataTable)
        MyBase.Tables.Add(New receber_modelosDataTable)
        MyBase.Tables.Add(New receber_itensDataTable)
        MyBase.Tables.Add(New pedcompra_receberDataTable)
        MyBase.Tables.Add(New sp_veritensDataTable)
        MyBase.Tables.Add(New sp_cabecDataTable)
        MyBase.Tables.Add(New sp_statusDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property modelos_ncm() As modelos_ncmDataTable
        Get
            Return CType(MyBase.Tables("modelos_ncm"), modelos_ncmDataTable)
        End Get
    End Property

    Public ReadOnly Property receber_modelos() As receber_modelosDataTable
        Get
            Return CType(MyBase.Tables("receber_modelos"), receber_modelosDataTable)
        End Get
    End Property

    Public ReadOnly Property receber_itens() As receber_itensDataTable
        Get
            Return CType(MyBase.Tables("receber_itens"), receber_itensDataTable)
        End Get
    End Property

    Public ReadOnly Property pedcompra_receber() As pedcompra_receberDataTable
        Get
            Return CType(MyBase.Tables("pedcompra_receber"), pedcompra_receberDataTable)
        End Get
    End Property

    Public ReadOnly Property sp_veritens() As sp_veritensDataTable
        Get
            Return CType(MyBase.Tables("sp_veritens"), sp_veritensDataTable)
        End Get
    End Property

    Public ReadOnly Property sp_cabec() As sp_cabecDataTable
        Get
            Return CType(MyBase.Tables("sp_cabec"), sp_cabecDataTable)
        End Get
    End Property

    Public ReadOnly Property sp_status() As sp_statusDataTable
        Get
            Return CType(MyBase.Tables("sp_status"), sp_statusDataTable)
        End Get
    End Property

    Public Delegate Sub modelos_ncmRowChangeEventHandler(ByVal sender As Object, ByVal e As modelos_ncmRowChangeEvent)

    Partial Public Class modelos_ncmDataTable
        Inherits Global.System.Data.TypedTableBase(Of modelos_ncmRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "modelos_ncm"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("ncm", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As modelos_ncmRow
            Get
                Return CType(Me.Rows(index), modelos_ncmRow)
            End Get
        End Property

        Public Event modelos_ncmRowChanging As modelos_ncmRowChangeEventHandler
        Public Event modelos_ncmRowChanged As modelos_ncmRowChangeEventHandler
        Public Event modelos_ncmRowDeleting As modelos_ncmRowChangeEventHandler
        Public Event modelos_ncmRowDeleted As modelos_ncmRowChangeEventHandler

        Public Function Newmodelos_ncmRow() As modelos_ncmRow
            Return CType(Me.NewRow, modelos_ncmRow)
        End Function

        Public Sub Addmodelos_ncmRow(ByVal row As modelos_ncmRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New modelos_ncmRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(modelos_ncmRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent modelos_ncmRowChanging(Me, New modelos_ncmRowChangeEvent(CType(e.Row, modelos_ncmRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent modelos_ncmRowChanged(Me, New modelos_ncmRowChangeEvent(CType(e.Row, modelos_ncmRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent modelos_ncmRowDeleting(Me, New modelos_ncmRowChangeEvent(CType(e.Row, modelos_ncmRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent modelos_ncmRowDeleted(Me, New modelos_ncmRowChangeEvent(CType(e.Row, modelos_ncmRow), e.Action))
        End Sub
    End Class

    Partial Public Class modelos_ncmRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class modelos_ncmRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As modelos_ncmRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As modelos_ncmRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As modelos_ncmRow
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

    Public Delegate Sub receber_modelosRowChangeEventHandler(ByVal sender As Object, ByVal e As receber_modelosRowChangeEvent)

    Partial Public Class receber_modelosDataTable
        Inherits Global.System.Data.TypedTableBase(Of receber_modelosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "receber_modelos"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("precovenda", GetType(Decimal))
            Me.Columns.Add("precocusto", GetType(Decimal))
            Me.Columns.Add("qtdmodelocor", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As receber_modelosRow
            Get
                Return CType(Me.Rows(index), receber_modelosRow)
            End Get
        End Property

        Public Event receber_modelosRowChanging As receber_modelosRowChangeEventHandler
        Public Event receber_modelosRowChanged As receber_modelosRowChangeEventHandler
        Public Event receber_modelosRowDeleting As receber_modelosRowChangeEventHandler
        Public Event receber_modelosRowDeleted As receber_modelosRowChangeEventHandler

        Public Function Newreceber_modelosRow() As receber_modelosRow
            Return CType(Me.NewRow, receber_modelosRow)
        End Function

        Public Sub Addreceber_modelosRow(ByVal row As receber_modelosRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New receber_modelosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(receber_modelosRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent receber_modelosRowChanging(Me, New receber_modelosRowChangeEvent(CType(e.Row, receber_modelosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent receber_modelosRowChanged(Me, New receber_modelosRowChangeEvent(CType(e.Row, receber_modelosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent receber_modelosRowDeleting(Me, New receber_modelosRowChangeEvent(CType(e.Row, receber_modelosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent receber_modelosRowDeleted(Me, New receber_modelosRowChangeEvent(CType(e.Row, receber_modelosRow), e.Action))
        End Sub
    End Class

    Partial Public Class receber_modelosRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class receber_modelosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As receber_modelosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As receber_modelosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As receber_modelosRow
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

    Public Delegate Sub receber_itensRowChangeEventHandler(ByVal sender As Object, ByVal e As receber_itensRowChangeEvent)

    Partial Public Class receber_itensDataTable
        Inherits Global.System.Data.TypedTableBase(Of receber_itensRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "receber_itens"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("cod_produto", GetType(Integer))
            Me.Columns.Add("recebido", GetType(Integer))
            Me.Columns.Add("cod_modelo", GetType(Integer))
            Me.Columns.Add("qtdepedida", GetType(Integer))
            Me.Columns.Add("precocusto_pedido", GetType(Decimal))
            Me.Columns.Add("precovenda_pedido", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As receber_itensRow
            Get
                Return CType(Me.Rows(index), receber_itensRow)
            End Get
        End Property

        Public Event receber_itensRowChanging As receber_itensRowChangeEventHandler
        Public Event receber_itensRowChanged As receber_itensRowChangeEventHandler
        Public Event receber_itensRowDeleting As receber_itensRowChangeEventHandler
        Public Event receber_itensRowDeleted As receber_itensRowChangeEventHandler

        Public Function Newreceber_itensRow() As receber_itensRow
            Return CType(Me.NewRow, receber_itensRow)
        End Function

        Public Sub Addreceber_itensRow(ByVal row As receber_itensRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New receber_itensRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(receber_itensRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent receber_itensRowChanging(Me, New receber_itensRowChangeEvent(CType(e.Row, receber_itensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent receber_itensRowChanged(Me, New receber_itensRowChangeEvent(CType(e.Row, receber_itensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent receber_itensRowDeleting(Me, New receber_itensRowChangeEvent(CType(e.Row, receber_itensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent receber_itensRowDeleted(Me, New receber_itensRowChangeEvent(CType(e.Row, receber_itensRow), e.Action))
        End Sub
    End Class

    Partial Public Class receber_itensRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class receber_itensRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As receber_itensRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As receber_itensRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As receber_itensRow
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

    Public Delegate Sub pedcompra_receberRowChangeEventHandler(ByVal sender As Object, ByVal e As pedcompra_receberRowChangeEvent)

    Partial Public Class pedcompra_receberDataTable
        Inherits Global.System.Data.TypedTableBase(Of pedcompra_receberRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pedcompra_receber"
            Me.BeginInit
            Me.Columns.Add("codbarras", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("descricao_tamanho", GetType(String))
            Me.Columns.Add("qtde", GetType(Integer))
            Me.Columns.Add("recebido", GetType(Integer))
            Me.Columns.Add("receber", GetType(Integer))
            Me.Columns.Add("ncm", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As pedcompra_receberRow
            Get
                Return CType(Me.Rows(index), pedcompra_receberRow)
            End Get
        End Property

        Public Event pedcompra_receberRowChanging As pedcompra_receberRowChangeEventHandler
        Public Event pedcompra_receberRowChanged As pedcompra_receberRowChangeEventHandler
        Public Event pedcompra_receberRowDeleting As pedcompra_receberRowChangeEventHandler
        Public Event pedcompra_receberRowDeleted As pedcompra_receberRowChangeEventHandler

        Public Function Newpedcompra_receberRow() As pedcompra_receberRow
            Return CType(Me.NewRow, pedcompra_receberRow)
        End Function

        Public Sub Addpedcompra_receberRow(ByVal row As pedcompra_receberRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pedcompra_receberRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pedcompra_receberRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pedcompra_receberRowChanging(Me, New pedcompra_receberRowChangeEvent(CType(e.Row, pedcompra_receberRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pedcompra_receberRowChanged(Me, New pedcompra_receberRowChangeEvent(CType(e.Row, pedcompra_receberRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pedcompra_receberRowDeleting(Me, New pedcompra_receberRowChangeEvent(CType(e.Row, pedcompra_receberRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pedcompra_receberRowDeleted(Me, New pedcompra_receberRowChangeEvent(CType(e.Row, pedcompra_receberRow), e.Action))
        End Sub
    End Class

    Partial Public Class pedcompra_receberRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class pedcompra_receberRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pedcompra_receberRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pedcompra_receberRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pedcompra_receberRow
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

    Public Delegate Sub sp_veritensRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_veritensRowChangeEvent)

    Partial Public Class sp_veritensDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_veritensRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "sp_veritens"
            Me.BeginInit
            Me.Columns.Add("marca_descricao", GetType(String))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("grupo_descricao", GetType(String))
            Me.Columns.Add("genero_descricao", GetType(String))
            Me.Columns.Add("categoria_descricao", GetType(String))
            Me.Columns.Add("tamanho_descricao", GetType(String))
            Me.Columns.Add("qtd", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As sp_veritensRow
            Get
                Return CType(Me.Rows(index), sp_veritensRow)
            End Get
        End Property

        Public Event sp_veritensRowChanging As sp_veritensRowChangeEventHandler
        Public Event sp_veritensRowChanged As sp_veritensRowChangeEventHandler
        Public Event sp_veritensRowDeleting As sp_veritensRowChangeEventHandler
        Public Event sp_veritensRowDeleted As sp_veritensRowChangeEventHandler

        Public Function Newsp_veritensRow() As sp_veritensRow
            Return CType(Me.NewRow, sp_veritensRow)
        End Function

        Public Sub Addsp_veritensRow(ByVal row As sp_veritensRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_veritensRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_veritensRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sp_veritensRowChanging(Me, New sp_veritensRowChangeEvent(CType(e.Row, sp_veritensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sp_veritensRowChanged(Me, New sp_veritensRowChangeEvent(CType(e.Row, sp_veritensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sp_veritensRowDeleting(Me, New sp_veritensRowChangeEvent(CType(e.Row, sp_veritensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sp_veritensRowDeleted(Me, New sp_veritensRowChangeEvent(CType(e.Row, sp_veritensRow), e.Action))
        End Sub
    End Class

    Partial Public Class sp_veritensRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class sp_veritensRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sp_veritensRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sp_veritensRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sp_veritensRow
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

    Public Delegate Sub sp_cabecRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_cabecRowChangeEvent)

    Partial Public Class sp_cabecDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_cabecRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "sp_cabec"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("cod_lojafeito", GetType(Integer))
            Me.Columns.Add("cod_loja", GetType(Integer))
            Me.Columns.Add("cod_usuario", GetType(Integer))
            Me.Columns.Add("cod_status", GetType(Integer))
            Me.Columns.Add("datarecebe", GetType(Date))
            Me.Columns.Add("qtdtotal", GetType(Integer))
            Me.Columns.Add("dtdocumento", GetType(Date))
            Me.Columns.Add("vldocumento", GetType(Decimal))
            Me.Columns.Add("nrdocumento", GetType(String))
            Me.Columns.Add("obsmarca", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As sp_cabecRow
            Get
                Return CType(Me.Rows(index), sp_cabecRow)
            End Get
        End Property

        Public Event sp_cabecRowChanging As sp_cabecRowChangeEventHandler
        Public Event sp_cabecRowChanged As sp_cabecRowChangeEventHandler
        Public Event sp_cabecRowDeleting As sp_cabecRowChangeEventHandler
        Public Event sp_cabecRowDeleted As sp_cabecRowChangeEventHandler

        Public Function Newsp_cabecRow() As sp_cabecRow
            Return CType(Me.NewRow, sp_cabecRow)
        End Function

        Public Sub Addsp_cabecRow(ByVal row As sp_cabecRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_cabecRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_cabecRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sp_cabecRowChanging(Me, New sp_cabecRowChangeEvent(CType(e.Row, sp_cabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sp_cabecRowChanged(Me, New sp_cabecRowChangeEvent(CType(e.Row, sp_cabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sp_cabecRowDeleting(Me, New sp_cabecRowChangeEvent(CType(e.Row, sp_cabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sp_cabecRowDeleted(Me, New sp_cabecRowChangeEvent(CType(e.Row, sp_cabecRow), e.Action))
        End Sub
    End Class

    Partial Public Class sp_cabecRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class sp_cabecRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sp_cabecRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sp_cabecRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sp_cabecRow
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

    Public Delegate Sub sp_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_statusRowChangeEvent)

    Partial Public Class sp_statusDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_statusRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "sp_status"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As sp_statusRow
            Get
                Return CType(Me.Rows(index), sp_statusRow)
            End Get
        End Property

        Public Event sp_statusRowChanging As sp_statusRowChangeEventHandler
        Public Event sp_statusRowChanged As sp_statusRowChangeEventHandler
        Public Event sp_statusRowDeleting As sp_statusRowChangeEventHandler
        Public Event sp_statusRowDeleted As sp_statusRowChangeEventHandler

        Public Function Newsp_statusRow() As sp_statusRow
            Return CType(Me.NewRow, sp_statusRow)
        End Function

        Public Sub Addsp_statusRow(ByVal row As sp_statusRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_statusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_statusRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sp_statusRowChanging(Me, New sp_statusRowChangeEvent(CType(e.Row, sp_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sp_statusRowChanged(Me, New sp_statusRowChangeEvent(CType(e.Row, sp_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sp_statusRowDeleting(Me, New sp_statusRowChangeEvent(CType(e.Row, sp_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sp_statusRowDeleted(Me, New sp_statusRowChangeEvent(CType(e.Row, sp_statusRow), e.Action))
        End Sub
    End Class

    Partial Public Class sp_statusRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class sp_statusRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sp_statusRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sp_statusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sp_statusRow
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
