Option Strict Off
Option Explicit On

Partial Public Class dsVenda
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsVenda"
        Me.Namespace = "http://tempuri.org/dsVenda.xsd"
        MyBase.Tables.Add(New venda_pagtogrupoDataTable)
        MyBase.Tables.Add(New venda_pagtoDataTable)
        MyBase.Tables.Add(New venda_tipoDataTable)
        MyBase.Tables.Add(New venda_movimentoDataTable)
        MyBase.Tables.Add(New venda_pagtoconciliacontaDataTable)
        MyBase.Tables.Add(New metas_lojaDataTable)
        MyBase.Tables.Add(New pedido_statusDataTable)
        MyBase.Tables.Add(New metas_vendedorDataTable)
        MyBase.Tables.Add(New desconto_itensDataTable)
        MyBase.Tables.Add(New venda_pagtoparcelasDataTable)
        MyBase.Tables.Add(New venda_pagtocupomDataTable)
        MyBase.Tables.Add(New venda_financeiroDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property venda_pagtogrupo() As venda_pagtogrupoDataTable
        Get
            Return CType(MyBase.Tables("venda_pagtogrupo"), venda_pagtogrupoDataTable)
        End Get
    End Property

    Public ReadOnly Property venda_pagto() As venda_pagtoDataTable
        Get
            Return CType(MyBase.Tables("venda_pagto"), venda_pagtoDataTable)
        End Get
    End Property

    Public ReadOnly Property venda_tipo() As venda_tipoDataTable
        Get
            Return CType(MyBase.Tables("venda_tipo"), venda_tipoDataTable)
        End Get
    End Property

    Public ReadOnly Property venda_movimento() As venda_movimentoDataTable
        Get
            Return CType(MyBase.Tables("venda_movimento"), venda_movimentoDataTable)
        End Get
    End Property

    Public ReadOnly Property venda_pagtoconciliaconta() As venda_pagtoconciliacontaDataTable
        Get
            Return CType(MyBase.Tables("venda_pagtoconciliaconta"), venda_pagtoconciliacontaDataTable)
        End Get
    End Property

    Public ReadOnly Property metas_loja() As metas_lojaDataTable
        Get
            Return CType(MyBase.Tables("metas_loja"), metas_lojaDataTable)
        End Get
    End Property

    Public ReadOnly Property pedido_status() As pedido_statusDataTable
        Get
            Return CType(MyBase.Tables("pedido_status"), pedido_statusDataTable)
        End Get
    End Property

    Public ReadOnly Property metas_vendedor() As metas_vendedorDataTable
        Get
            Return CType(MyBase.Tables("metas_vendedor"), metas_vendedorDataTable)
        End Get
    End Property

    Public ReadOnly Property desconto_itens() As desconto_itensDataTable
        Get
            Return CType(MyBase.Tables("desconto_itens"), desconto_itensDataTable)
        End Get
    End Property

    Public ReadOnly Property venda_pagtoparcelas() As venda_pagtoparcelasDataTable
        Get
            Return CType(MyBase.Tables("venda_pagtoparcelas"), venda_pagtoparcelasDataTable)
        End Get
    End Property

    Public ReadOnly Property venda_pagtocupom() As venda_pagtocupomDataTable
        Get
            Return CType(MyBase.Tables("venda_pagtocupom"), venda_pagtocupomDataTable)
        End Get
    End Property

    Public ReadOnly Property venda_financeiro() As venda_financeiroDataTable
        Get
            Return CType(MyBase.Tables("venda_financeiro"), venda_financeiroDataTable)
        End Get
    End Property

    Public Delegate Sub venda_pagtogrupoRowChangeEventHandler(ByVal sender As Object, ByVal e As venda_pagtogrupoRowChangeEvent)

    Partial Public Class venda_pagtogrupoDataTable
        Inherits Global.System.Data.TypedTableBase(Of venda_pagtogrupoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "venda_pagtogrupo"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("ano_mes", GetType(String))
            Me.Columns.Add("valor", GetType(Decimal))
            Me.EndInit
        End Sub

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

        Default Public ReadOnly Property Item(ByVal index As Integer) As venda_pagtogrupoRow
            Get
                Return CType(Me.Rows(index), venda_pagtogrupoRow)
            End Get
        End Property

        Public Event venda_pagtogrupoRowChanging As venda_pagtogrupoRowChangeEventHandler
        Public Event venda_pagtogrupoRowChanged As venda_pagtogrupoRowChangeEventHandler
        Public Event venda_pagtogrupoRowDeleting As venda_pagtogrupoRowChangeEventHandler
        Public Event venda_pagtogrupoRowDeleted As venda_pagtogrupoRowChangeEventHandler

        Public Function Newvenda_pagtogrupoRow() As venda_pagtogrupoRow
            Return CType(Me.NewRow, venda_pagtogrupoRow)
        End Function

        Public Sub Addvenda_pagtogrupoRow(ByVal row As venda_pagtogrupoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New venda_pagtogrupoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(venda_pagtogrupoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent venda_pagtogrupoRowChanging(Me, New venda_pagtogrupoRowChangeEvent(CType(e.Row, venda_pagtogrupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent venda_pagtogrupoRowChanged(Me, New venda_pagtogrupoRowChangeEvent(CType(e.Row, venda_pagtogrupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent venda_pagtogrupoRowDeleting(Me, New venda_pagtogrupoRowChangeEvent(CType(e.Row, venda_pagtogrupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent venda_pagtogrupoRowDeleted(Me, New venda_pagtogrupoRowChangeEvent(CType(e.Row, venda_pagtogrupoRow), e.Action))
        End Sub
    End Class

    Partial Public Class venda_pagtogrupoRow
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

        Public Property ano_mes() As String
            Get
                Return CType(Me("ano_mes"), String)
            End Get
            Set
                Me("ano_mes") = value
            End Set
        End Property

        Public Property valor() As Decimal
            Get
                Return CType(Me("valor"), Decimal)
            End Get
            Set
                Me("valor") = value
            End Set
        End Property
    End Class

    Public Class venda_pagtogrupoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As venda_pagtogrupoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As venda_pagtogrupoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As venda_pagtogrupoRow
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

    Public Delegate Sub venda_pagtoRowChangeEventHandler(ByVal sender As Object, ByVal e As venda_pagtoRowChangeEvent)

    Partial Public Class venda_pagtoDataTable
        Inherits Global.System.Data.TypedTableBase(Of venda_pagtoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "venda_pagto"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("cod_grupo", GetType(Integer))
            Me.Columns.Add("cashback", GetType(Decimal))
            Me.Columns.Add("ano_mes", GetType(String))
            Me.Columns.Add("valor", GetType(Decimal))
            Me.Columns.Add("descricao_cupom", GetType(String))
            Me.Columns.Add("ativo", GetType(Boolean))
            Me.Columns.Add("pagacomissao", GetType(String))
            Me.Columns.Add("descontoforma", GetType(Decimal))
            Me.Columns.Add("descontoacumulado", GetType(Boolean))
            Me.Columns.Add("controleativo", GetType(Boolean))
            Me.Columns.Add("cod_adm", GetType(Integer))
            Me.Columns.Add("cod_tef", GetType(String))
            Me.EndInit
        End Sub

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

        Default Public ReadOnly Property Item(ByVal index As Integer) As venda_pagtoRow
            Get
                Return CType(Me.Rows(index), venda_pagtoRow)
            End Get
        End Property

        Public Event venda_pagtoRowChanging As venda_pagtoRowChangeEventHandler
        Public Event venda_pagtoRowChanged As venda_pagtoRowChangeEventHandler
        Public Event venda_pagtoRowDeleting As venda_pagtoRowChangeEventHandler
        Public Event venda_pagtoRowDeleted As venda_pagtoRowChangeEventHandler

        Public Function Newvenda_pagtoRow() As venda_pagtoRow
            Return CType(Me.NewRow, venda_pagtoRow)
        End Function

        Public Sub Addvenda_pagtoRow(ByVal row As venda_pagtoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New venda_pagtoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(venda_pagtoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent venda_pagtoRowChanging(Me, New venda_pagtoRowChangeEvent(CType(e.Row, venda_pagtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent venda_pagtoRowChanged(Me, New venda_pagtoRowChangeEvent(CType(e.Row, venda_pagtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent venda_pagtoRowDeleting(Me, New venda_pagtoRowChangeEvent(CType(e.Row, venda_pagtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent venda_pagtoRowDeleted(Me, New venda_pagtoRowChangeEvent(CType(e.Row, venda_pagtoRow), e.Action))
        End Sub
    End Class

    Partial Public Class venda_pagtoRow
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

        Public Property cod_grupo() As Integer
            Get
                Return CType(Me("cod_grupo"), Integer)
            End Get
            Set
                Me("cod_grupo") = value
            End Set
        End Property

        Public Property cashback() As Decimal
            Get
                Return CType(Me("cashback"), Decimal)
            End Get
            Set
                Me("cashback") = value
            End Set
        End Property

        Public Property ano_mes() As String
            Get
                Return CType(Me("ano_mes"), String)
            End Get
            Set
                Me("ano_mes") = value
            End Set
        End Property

        Public Property valor() As Decimal
            Get
                Return CType(Me("valor"), Decimal)
            End Get
            Set
                Me("valor") = value
            End Set
        End Property

        Public Property descricao_cupom() As String
            Get
                Return CType(Me("descricao_cupom"), String)
            End Get
            Set
                Me("descricao_cupom") = value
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

        Public Property pagacomissao() As String
            Get
                Return CType(Me("pagacomissao"), String)
            End Get
            Set
                Me("pagacomissao") = value
            End Set
        End Property

        Public Property descontoforma() As Decimal
            Get
                Return CType(Me("descontoforma"), Decimal)
            End Get
            Set
                Me("descontoforma") = value
            End Set
        End Property

        Public Property descontoacumulado() As Boolean
            Get
                Return CType(Me("descontoacumulado"), Boolean)
            End Get
            Set
                Me("descontoacumulado") = value
            End Set
        End Property

        Public Property controleativo() As Boolean
            Get
                Return CType(Me("controleativo"), Boolean)
            End Get
            Set
                Me("controleativo") = value
            End Set
        End Property

        Public Property cod_adm() As Integer
            Get
                Return CType(Me("cod_adm"), Integer)
            End Get
            Set
                Me("cod_adm") = value
            End Set
        End Property

        Public Property cod_tef() As String
            Get
                Return CType(Me("cod_tef"), String)
            End Get
            Set
                Me("cod_tef") = value
            End Set
        End Property
    End Class

    Public Class venda_pagtoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As venda_pagtoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As venda_pagtoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As venda_pagtoRow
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

    Public Delegate Sub venda_tipoRowChangeEventHandler(ByVal sender As Object, ByVal e As venda_tipoRowChangeEvent)

    Partial Public Class venda_tipoDataTable
        Inherits Global.System.Data.TypedTableBase(Of venda_tipoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "venda_tipo"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As venda_tipoRow
            Get
                Return CType(Me.Rows(index), venda_tipoRow)
            End Get
        End Property

        Public Event venda_tipoRowChanging As venda_tipoRowChangeEventHandler
        Public Event venda_tipoRowChanged As venda_tipoRowChangeEventHandler
        Public Event venda_tipoRowDeleting As venda_tipoRowChangeEventHandler
        Public Event venda_tipoRowDeleted As venda_tipoRowChangeEventHandler

        Public Function Newvenda_tipoRow() As venda_tipoRow
            Return CType(Me.NewRow, venda_tipoRow)
        End Function

        Public Sub Addvenda_tipoRow(ByVal row As venda_tipoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New venda_tipoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(venda_tipoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent venda_tipoRowChanging(Me, New venda_tipoRowChangeEvent(CType(e.Row, venda_tipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent venda_tipoRowChanged(Me, New venda_tipoRowChangeEvent(CType(e.Row, venda_tipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent venda_tipoRowDeleting(Me, New venda_tipoRowChangeEvent(CType(e.Row, venda_tipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent venda_tipoRowDeleted(Me, New venda_tipoRowChangeEvent(CType(e.Row, venda_tipoRow), e.Action))
        End Sub
    End Class

    Partial Public Class venda_tipoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class venda_tipoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As venda_tipoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As venda_tipoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As venda_tipoRow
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

    Public Delegate Sub venda_movimentoRowChangeEventHandler(ByVal sender As Object, ByVal e As venda_movimentoRowChangeEvent)

    Partial Public Class venda_movimentoDataTable
        Inherits Global.System.Data.TypedTableBase(Of venda_movimentoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "venda_movimento"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("cod_tipo", GetType(Integer))
            Me.Columns.Add("ativo", GetType(Boolean))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As venda_movimentoRow
            Get
                Return CType(Me.Rows(index), venda_movimentoRow)
            End Get
        End Property

        Public Event venda_movimentoRowChanging As venda_movimentoRowChangeEventHandler
        Public Event venda_movimentoRowChanged As venda_movimentoRowChangeEventHandler
        Public Event venda_movimentoRowDeleting As venda_movimentoRowChangeEventHandler
        Public Event venda_movimentoRowDeleted As venda_movimentoRowChangeEventHandler

        Public Function Newvenda_movimentoRow() As venda_movimentoRow
            Return CType(Me.NewRow, venda_movimentoRow)
        End Function

        Public Sub Addvenda_movimentoRow(ByVal row As venda_movimentoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New venda_movimentoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(venda_movimentoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent venda_movimentoRowChanging(Me, New venda_movimentoRowChangeEvent(CType(e.Row, venda_movimentoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent venda_movimentoRowChanged(Me, New venda_movimentoRowChangeEvent(CType(e.Row, venda_movimentoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent venda_movimentoRowDeleting(Me, New venda_movimentoRowChangeEvent(CType(e.Row, venda_movimentoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent venda_movimentoRowDeleted(Me, New venda_movimentoRowChangeEvent(CType(e.Row, venda_movimentoRow), e.Action))
        End Sub
    End Class

    Partial Public Class venda_movimentoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class venda_movimentoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As venda_movimentoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As venda_movimentoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As venda_movimentoRow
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

    Public Delegate Sub venda_pagtoconciliacontaRowChangeEventHandler(ByVal sender As Object, ByVal e As venda_pagtoconciliacontaRowChangeEvent)

    Partial Public Class venda_pagtoconciliacontaDataTable
        Inherits Global.System.Data.TypedTableBase(Of venda_pagtoconciliacontaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "venda_pagtoconciliaconta"
            Me.BeginInit
            Me.Columns.Add("cod_loja", GetType(Integer))
            Me.Columns.Add("cod_conta", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As venda_pagtoconciliacontaRow
            Get
                Return CType(Me.Rows(index), venda_pagtoconciliacontaRow)
            End Get
        End Property

        Public Event venda_pagtoconciliacontaRowChanging As venda_pagtoconciliacontaRowChangeEventHandler
        Public Event venda_pagtoconciliacontaRowChanged As venda_pagtoconciliacontaRowChangeEventHandler
        Public Event venda_pagtoconciliacontaRowDeleting As venda_pagtoconciliacontaRowChangeEventHandler
        Public Event venda_pagtoconciliacontaRowDeleted As venda_pagtoconciliacontaRowChangeEventHandler

        Public Function Newvenda_pagtoconciliacontaRow() As venda_pagtoconciliacontaRow
            Return CType(Me.NewRow, venda_pagtoconciliacontaRow)
        End Function

        Public Sub Addvenda_pagtoconciliacontaRow(ByVal row As venda_pagtoconciliacontaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New venda_pagtoconciliacontaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(venda_pagtoconciliacontaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent venda_pagtoconciliacontaRowChanging(Me, New venda_pagtoconciliacontaRowChangeEvent(CType(e.Row, venda_pagtoconciliacontaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent venda_pagtoconciliacontaRowChanged(Me, New venda_pagtoconciliacontaRowChangeEvent(CType(e.Row, venda_pagtoconciliacontaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent venda_pagtoconciliacontaRowDeleting(Me, New venda_pagtoconciliacontaRowChangeEvent(CType(e.Row, venda_pagtoconciliacontaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent venda_pagtoconciliacontaRowDeleted(Me, New venda_pagtoconciliacontaRowChangeEvent(CType(e.Row, venda_pagtoconciliacontaRow), e.Action))
        End Sub
    End Class

    Partial Public Class venda_pagtoconciliacontaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class venda_pagtoconciliacontaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As venda_pagtoconciliacontaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As venda_pagtoconciliacontaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As venda_pagtoconciliacontaRow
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

    Public Delegate Sub metas_lojaRowChangeEventHandler(ByVal sender As Object, ByVal e As metas_lojaRowChangeEvent)

    Partial Public Class metas_lojaDataTable
        Inherits Global.System.Data.TypedTableBase(Of metas_lojaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "metas_loja"
            Me.BeginInit
            Me.Columns.Add("cod_loja", GetType(Integer))
            Me.Columns.Add("meta_loja", GetType(Decimal))
            Me.Columns.Add("segundameta", GetType(Decimal))
            Me.Columns.Add("terceirameta", GetType(Decimal))
            Me.Columns.Add("meta_vendedor", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As metas_lojaRow
            Get
                Return CType(Me.Rows(index), metas_lojaRow)
            End Get
        End Property

        Public Event metas_lojaRowChanging As metas_lojaRowChangeEventHandler
        Public Event metas_lojaRowChanged As metas_lojaRowChangeEventHandler
        Public Event metas_lojaRowDeleting As metas_lojaRowChangeEventHandler
        Public Event metas_lojaRowDeleted As metas_lojaRowChangeEventHandler

        Public Function Newmetas_lojaRow() As metas_lojaRow
            Return CType(Me.NewRow, metas_lojaRow)
        End Function

        Public Sub Addmetas_lojaRow(ByVal row As metas_lojaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New metas_lojaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(metas_lojaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent metas_lojaRowChanging(Me, New metas_lojaRowChangeEvent(CType(e.Row, metas_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent metas_lojaRowChanged(Me, New metas_lojaRowChangeEvent(CType(e.Row, metas_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent metas_lojaRowDeleting(Me, New metas_lojaRowChangeEvent(CType(e.Row, metas_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent metas_lojaRowDeleted(Me, New metas_lojaRowChangeEvent(CType(e.Row, metas_lojaRow), e.Action))
        End Sub
    End Class

    Partial Public Class metas_lojaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class metas_lojaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As metas_lojaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As metas_lojaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As metas_lojaRow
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

    Public Delegate Sub pedido_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As pedido_statusRowChangeEvent)

    Partial Public Class pedido_statusDataTable
        Inherits Global.System.Data.TypedTableBase(Of pedido_statusRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pedido_status"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As pedido_statusRow
            Get
                Return CType(Me.Rows(index), pedido_statusRow)
            End Get
        End Property

        Public Event pedido_statusRowChanging As pedido_statusRowChangeEventHandler
        Public Event pedido_statusRowChanged As pedido_statusRowChangeEventHandler
        Public Event pedido_statusRowDeleting As pedido_statusRowChangeEventHandler
        Public Event pedido_statusRowDeleted As pedido_statusRowChangeEventHandler

        Public Function Newpedido_statusRow() As pedido_statusRow
            Return CType(Me.NewRow, pedido_statusRow)
        End Function

        Public Sub Addpedido_statusRow(ByVal row As pedido_statusRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pedido_statusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pedido_statusRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pedido_statusRowChanging(Me, New pedido_statusRowChangeEvent(CType(e.Row, pedido_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pedido_statusRowChanged(Me, New pedido_statusRowChangeEvent(CType(e.Row, pedido_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pedido_statusRowDeleting(Me, New pedido_statusRowChangeEvent(CType(e.Row, pedido_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pedido_statusRowDeleted(Me, New pedido_statusRowChangeEvent(CType(e.Row, pedido_statusRow), e.Action))
        End Sub
    End Class

    Partial Public Class pedido_statusRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class pedido_statusRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pedido_statusRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pedido_statusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pedido_statusRow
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

    Public Delegate Sub metas_vendedorRowChangeEventHandler(ByVal sender As Object, ByVal e As metas_vendedorRowChangeEvent)

    Partial Public Class metas_vendedorDataTable
        Inherits Global.System.Data.TypedTableBase(Of metas_vendedorRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "metas_vendedor"
            Me.BeginInit
            Me.Columns.Add("cod_vendedor", GetType(Integer))
            Me.Columns.Add("meta_vendedor", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As metas_vendedorRow
            Get
                Return CType(Me.Rows(index), metas_vendedorRow)
            End Get
        End Property

        Public Event metas_vendedorRowChanging As metas_vendedorRowChangeEventHandler
        Public Event metas_vendedorRowChanged As metas_vendedorRowChangeEventHandler
        Public Event metas_vendedorRowDeleting As metas_vendedorRowChangeEventHandler
        Public Event metas_vendedorRowDeleted As metas_vendedorRowChangeEventHandler

        Public Function Newmetas_vendedorRow() As metas_vendedorRow
            Return CType(Me.NewRow, metas_vendedorRow)
        End Function

        Public Sub Addmetas_vendedorRow(ByVal row As metas_vendedorRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New metas_vendedorRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(metas_vendedorRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent metas_vendedorRowChanging(Me, New metas_vendedorRowChangeEvent(CType(e.Row, metas_vendedorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent metas_vendedorRowChanged(Me, New metas_vendedorRowChangeEvent(CType(e.Row, metas_vendedorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent metas_vendedorRowDeleting(Me, New metas_vendedorRowChangeEvent(CType(e.Row, metas_vendedorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent metas_vendedorRowDeleted(Me, New metas_vendedorRowChangeEvent(CType(e.Row, metas_vendedorRow), e.Action))
        End Sub
    End Class

    Partial Public Class metas_vendedorRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class metas_vendedorRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As metas_vendedorRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As metas_vendedorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As metas_vendedorRow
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

    Public Delegate Sub desconto_itensRowChangeEventHandler(ByVal sender As Object, ByVal e As desconto_itensRowChangeEvent)

    Partial Public Class desconto_itensDataTable
        Inherits Global.System.Data.TypedTableBase(Of desconto_itensRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "desconto_itens"
            Me.BeginInit
            Me.Columns.Add("descricao_marca", GetType(String))
            Me.Columns.Add("descricao_modelo", GetType(String))
            Me.Columns.Add("descricao_tamanho", GetType(String))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("vlliquido", GetType(Decimal))
            Me.Columns.Add("qtde", GetType(Integer))
            Me.Columns.Add("cod_cabec", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As desconto_itensRow
            Get
                Return CType(Me.Rows(index), desconto_itensRow)
            End Get
        End Property

        Public Event desconto_itensRowChanging As desconto_itensRowChangeEventHandler
        Public Event desconto_itensRowChanged As desconto_itensRowChangeEventHandler
        Public Event desconto_itensRowDeleting As desconto_itensRowChangeEventHandler
        Public Event desconto_itensRowDeleted As desconto_itensRowChangeEventHandler

        Public Function Newdesconto_itensRow() As desconto_itensRow
            Return CType(Me.NewRow, desconto_itensRow)
        End Function

        Public Sub Adddesconto_itensRow(ByVal row As desconto_itensRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New desconto_itensRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(desconto_itensRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent desconto_itensRowChanging(Me, New desconto_itensRowChangeEvent(CType(e.Row, desconto_itensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent desconto_itensRowChanged(Me, New desconto_itensRowChangeEvent(CType(e.Row, desconto_itensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent desconto_itensRowDeleting(Me, New desconto_itensRowChangeEvent(CType(e.Row, desconto_itensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent desconto_itensRowDeleted(Me, New desconto_itensRowChangeEvent(CType(e.Row, desconto_itensRow), e.Action))
        End Sub
    End Class

    Partial Public Class desconto_itensRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class desconto_itensRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As desconto_itensRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As desconto_itensRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As desconto_itensRow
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

    Public Delegate Sub venda_pagtoparcelasRowChangeEventHandler(ByVal sender As Object, ByVal e As venda_pagtoparcelasRowChangeEvent)

    Partial Public Class venda_pagtoparcelasDataTable
        Inherits Global.System.Data.TypedTableBase(Of venda_pagtoparcelasRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "venda_pagtoparcelas"
            Me.BeginInit
            Me.Columns.Add("qtdparcelas", GetType(Integer))
            Me.Columns.Add("taxa", GetType(Decimal))
            Me.Columns.Add("antecipar", GetType(Boolean))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As venda_pagtoparcelasRow
            Get
                Return CType(Me.Rows(index), venda_pagtoparcelasRow)
            End Get
        End Property

        Public Event venda_pagtoparcelasRowChanging As venda_pagtoparcelasRowChangeEventHandler
        Public Event venda_pagtoparcelasRowChanged As venda_pagtoparcelasRowChangeEventHandler
        Public Event venda_pagtoparcelasRowDeleting As venda_pagtoparcelasRowChangeEventHandler
        Public Event venda_pagtoparcelasRowDeleted As venda_pagtoparcelasRowChangeEventHandler

        Public Function Newvenda_pagtoparcelasRow() As venda_pagtoparcelasRow
            Return CType(Me.NewRow, venda_pagtoparcelasRow)
        End Function

        Public Sub Addvenda_pagtoparcelasRow(ByVal row As venda_pagtoparcelasRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New venda_pagtoparcelasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(venda_pagtoparcelasRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent venda_pagtoparcelasRowChanging(Me, New venda_pagtoparcelasRowChangeEvent(CType(e.Row, venda_pagtoparcelasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent venda_pagtoparcelasRowChanged(Me, New venda_pagtoparcelasRowChangeEvent(CType(e.Row, venda_pagtoparcelasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent venda_pagtoparcelasRowDeleting(Me, New venda_pagtoparcelasRowChangeEvent(CType(e.Row, venda_pagtoparcelasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent venda_pagtoparcelasRowDeleted(Me, New venda_pagtoparcelasRowChangeEvent(CType(e.Row, venda_pagtoparcelasRow), e.Action))
        End Sub
    End Class

    Partial Public Class venda_pagtoparcelasRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class venda_pagtoparcelasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As venda_pagtoparcelasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As venda_pagtoparcelasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As venda_pagtoparcelasRow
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

    Public Delegate Sub venda_pagtocupomRowChangeEventHandler(ByVal sender As Object, ByVal e As venda_pagtocupomRowChangeEvent)

    Partial Public Class venda_pagtocupomDataTable
        Inherits Global.System.Data.TypedTableBase(Of venda_pagtocupomRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "venda_pagtocupom"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As venda_pagtocupomRow
            Get
                Return CType(Me.Rows(index), venda_pagtocupomRow)
            End Get
        End Property

        Public Event venda_pagtocupomRowChanging As venda_pagtocupomRowChangeEventHandler
        Public Event venda_pagtocupomRowChanged As venda_pagtocupomRowChangeEventHandler
        Public Event venda_pagtocupomRowDeleting As venda_pagtocupomRowChangeEventHandler
        Public Event venda_pagtocupomRowDeleted As venda_pagtocupomRowChangeEventHandler

        Public Function Newvenda_pagtocupomRow() As venda_pagtocupomRow
            Return CType(Me.NewRow, venda_pagtocupomRow)
        End Function

        Public Sub Addvenda_pagtocupomRow(ByVal row As venda_pagtocupomRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New venda_pagtocupomRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(venda_pagtocupomRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent venda_pagtocupomRowChanging(Me, New venda_pagtocupomRowChangeEvent(CType(e.Row, venda_pagtocupomRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent venda_pagtocupomRowChanged(Me, New venda_pagtocupomRowChangeEvent(CType(e.Row, venda_pagtocupomRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent venda_pagtocupomRowDeleting(Me, New venda_pagtocupomRowChangeEvent(CType(e.Row, venda_pagtocupomRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent venda_pagtocupomRowDeleted(Me, New venda_pagtocupomRowChangeEvent(CType(e.Row, venda_pagtocupomRow), e.Action))
        End Sub
    End Class

    Partial Public Class venda_pagtocupomRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class venda_pagtocupomRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As venda_pagtocupomRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As venda_pagtocupomRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As venda_pagtocupomRow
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

    Public Delegate Sub venda_financeiroRowChangeEventHandler(ByVal sender As Object, ByVal e As venda_financeiroRowChangeEvent)

    Partial Public Class venda_financeiroDataTable
        Inherits Global.System.Data.TypedTableBase(Of venda_financeiroRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "venda_financeiro"
            Me.BeginInit
            Me.Columns.Add("cod_pagto", GetType(Integer))
            Me.Columns.Add("valor", GetType(Decimal))
            Me.Columns.Add("parcelas", GetType(Integer))
            Me.Columns.Add("data", GetType(Date))
            Me.Columns.Add("cod_loja", GetType(Integer))
            Me.Columns.Add("cod_movimento", GetType(Integer))
            Me.Columns.Add("cod_tipo", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property cod_pagtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_pagto")
            End Get
        End Property

        Public ReadOnly Property valorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("valor")
            End Get
        End Property

        Public ReadOnly Property parcelasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("parcelas")
            End Get
        End Property

        Public ReadOnly Property dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("data")
            End Get
        End Property

        Public ReadOnly Property cod_lojaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_loja")
            End Get
        End Property

        Public ReadOnly Property cod_movimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_movimento")
            End Get
        End Property

        Public ReadOnly Property cod_tipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_tipo")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As venda_financeiroRow
            Get
                Return CType(Me.Rows(index), venda_financeiroRow)
            End Get
        End Property

        Public Event venda_financeiroRowChanging As venda_financeiroRowChangeEventHandler
        Public Event venda_financeiroRowChanged As venda_financeiroRowChangeEventHandler
        Public Event venda_financeiroRowDeleting As venda_financeiroRowChangeEventHandler
        Public Event venda_financeiroRowDeleted As venda_financeiroRowChangeEventHandler

        Public Function Newvenda_financeiroRow() As venda_financeiroRow
            Return CType(Me.NewRow, venda_financeiroRow)
        End Function

        Public Sub Addvenda_financeiroRow(ByVal row As venda_financeiroRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New venda_financeiroRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(venda_financeiroRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent venda_financeiroRowChanging(Me, New venda_financeiroRowChangeEvent(CType(e.Row, venda_financeiroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent venda_financeiroRowChanged(Me, New venda_financeiroRowChangeEvent(CType(e.Row, venda_financeiroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent venda_financeiroRowDeleting(Me, New venda_financeiroRowChangeEvent(CType(e.Row, venda_financeiroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent venda_financeiroRowDeleted(Me, New venda_financeiroRowChangeEvent(CType(e.Row, venda_financeiroRow), e.Action))
        End Sub
    End Class

    Partial Public Class venda_financeiroRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property cod_pagto() As Integer
            Get
                Return CType(Me("cod_pagto"), Integer)
            End Get
            Set
                Me("cod_pagto") = value
            End Set
        End Property

        Public Property valor() As Decimal
            Get
                Return CType(Me("valor"), Decimal)
            End Get
            Set
                Me("valor") = value
            End Set
        End Property

        Public Property parcelas() As Integer
            Get
                Return CType(Me("parcelas"), Integer)
            End Get
            Set
                Me("parcelas") = value
            End Set
        End Property

        Public Property data() As Date
            Get
                Return CType(Me("data"), Date)
            End Get
            Set
                Me("data") = value
            End Set
        End Property

        Public Property cod_loja() As Integer
            Get
                Return CType(Me("cod_loja"), Integer)
            End Get
            Set
                Me("cod_loja") = value
            End Set
        End Property

        Public Property cod_movimento() As Integer
            Get
                Return CType(Me("cod_movimento"), Integer)
            End Get
            Set
                Me("cod_movimento") = value
            End Set
        End Property

        Public Property cod_tipo() As Integer
            Get
                Return CType(Me("cod_tipo"), Integer)
            End Get
            Set
                Me("cod_tipo") = value
            End Set
        End Property
    End Class

    Public Class venda_financeiroRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As venda_financeiroRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As venda_financeiroRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As venda_financeiroRow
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
