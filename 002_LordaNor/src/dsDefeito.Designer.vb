Option Strict Off
Option Explicit On

Partial Public Class dsDefeito
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsDefeito"
        Me.Namespace = "http://tempuri.org/dsDefeito.xsd"
        MyBase.Tables.Add(New defeito_agrupadoDataTable)
        MyBase.Tables.Add(New defeito_statusDataTable)
        MyBase.Tables.Add(New defeito_statuscontatoDataTable)
        MyBase.Tables.Add(New defeito_statuspagamentoDataTable)
        MyBase.Tables.Add(New defeitoDataTable)
        MyBase.Tables.Add(New defeito_origemDataTable)
        MyBase.Tables.Add(New defeito_statusanaliseDataTable)
        MyBase.Tables.Add(New defeitos_selecionarDataTable)
        MyBase.Tables.Add(New defeito_agrupado_itemDataTable)
        MyBase.Tables.Add(New defeito_incluirDataTable)
        MyBase.Tables.Add(New defeito_agrupado_incluirDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property defeito_agrupado() As defeito_agrupadoDataTable
        Get
            Return CType(MyBase.Tables("defeito_agrupado"), defeito_agrupadoDataTable)
        End Get
    End Property

    Public ReadOnly Property defeito_status() As defeito_statusDataTable
        Get
            Return CType(MyBase.Tables("defeito_status"), defeito_statusDataTable)
        End Get
    End Property

    Public ReadOnly Property defeito_statuscontato() As defeito_statuscontatoDataTable
        Get
            Return CType(MyBase.Tables("defeito_statuscontato"), defeito_statuscontatoDataTable)
        End Get
    End Property

    Public ReadOnly Property defeito_statuspagamento() As defeito_statuspagamentoDataTable
        Get
            Return CType(MyBase.Tables("defeito_statuspagamento"), defeito_statuspagamentoDataTable)
        End Get
    End Property

    Public ReadOnly Property defeito() As defeitoDataTable
        Get
            Return CType(MyBase.Tables("defeito"), defeitoDataTable)
        End Get
    End Property

    Public ReadOnly Property defeito_origem() As defeito_origemDataTable
        Get
            Return CType(MyBase.Tables("defeito_origem"), defeito_origemDataTable)
        End Get
    End Property

    Public ReadOnly Property defeito_statusanalise() As defeito_statusanaliseDataTable
        Get
            Return CType(MyBase.Tables("defeito_statusanalise"), defeito_statusanaliseDataTable)
        End Get
    End Property

    Public ReadOnly Property defeitos_selecionar() As defeitos_selecionarDataTable
        Get
            Return CType(MyBase.Tables("defeitos_selecionar"), defeitos_selecionarDataTable)
        End Get
    End Property

    Public ReadOnly Property defeito_agrupado_item() As defeito_agrupado_itemDataTable
        Get
            Return CType(MyBase.Tables("defeito_agrupado_item"), defeito_agrupado_itemDataTable)
        End Get
    End Property

    Public ReadOnly Property defeito_incluir() As defeito_incluirDataTable
        Get
            Return CType(MyBase.Tables("defeito_incluir"), defeito_incluirDataTable)
        End Get
    End Property

    Public ReadOnly Property defeito_agrupado_incluir() As defeito_agrupado_incluirDataTable
        Get
            Return CType(MyBase.Tables("defeito_agrupado_incluir"), defeito_agrupado_incluirDataTable)
        End Get
    End Property

    Public Delegate Sub defeito_agrupadoRowChangeEventHandler(ByVal sender As Object, ByVal e As defeito_agrupadoRowChangeEvent)

    Partial Public Class defeito_agrupadoDataTable
        Inherits Global.System.Data.TypedTableBase(Of defeito_agrupadoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "defeito_agrupado"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("cod_fornecedor", GetType(Integer))
            Me.Columns.Add("dtemissao", GetType(Date))
            Me.Columns.Add("usuario_emissao", GetType(Integer))
            Me.Columns.Add("qtde_pares", GetType(Integer))
            Me.Columns.Add("cod_status", GetType(Integer))
            Me.Columns.Add("chavecnpjfornecedor", GetType(Integer))
            Me.Columns.Add("cod_lojaemissao", GetType(Integer))
            Me.Columns.Add("custototal", GetType(Decimal))
            Me.Columns.Add("tratativa", GetType(String))
            Me.Columns.Add("cod_cor", GetType(Integer))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("precocusto", GetType(Decimal))
            Me.Columns.Add("precovenda", GetType(Decimal))
            Me.Columns.Add("precovendainicial", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As defeito_agrupadoRow
            Get
                Return CType(Me.Rows(index), defeito_agrupadoRow)
            End Get
        End Property

        Public Event defeito_agrupadoRowChanging As defeito_agrupadoRowChangeEventHandler
        Public Event defeito_agrupadoRowChanged As defeito_agrupadoRowChangeEventHandler
        Public Event defeito_agrupadoRowDeleting As defeito_agrupadoRowChangeEventHandler
        Public Event defeito_agrupadoRowDeleted As defeito_agrupadoRowChangeEventHandler

        Public Function Newdefeito_agrupadoRow() As defeito_agrupadoRow
            Return CType(Me.NewRow, defeito_agrupadoRow)
        End Function

        Public Sub Adddefeito_agrupadoRow(ByVal row As defeito_agrupadoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New defeito_agrupadoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(defeito_agrupadoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent defeito_agrupadoRowChanging(Me, New defeito_agrupadoRowChangeEvent(CType(e.Row, defeito_agrupadoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent defeito_agrupadoRowChanged(Me, New defeito_agrupadoRowChangeEvent(CType(e.Row, defeito_agrupadoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent defeito_agrupadoRowDeleting(Me, New defeito_agrupadoRowChangeEvent(CType(e.Row, defeito_agrupadoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent defeito_agrupadoRowDeleted(Me, New defeito_agrupadoRowChangeEvent(CType(e.Row, defeito_agrupadoRow), e.Action))
        End Sub
    End Class

    Partial Public Class defeito_agrupadoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class defeito_agrupadoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As defeito_agrupadoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As defeito_agrupadoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As defeito_agrupadoRow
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

    Public Delegate Sub defeito_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As defeito_statusRowChangeEvent)

    Partial Public Class defeito_statusDataTable
        Inherits Global.System.Data.TypedTableBase(Of defeito_statusRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "defeito_status"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As defeito_statusRow
            Get
                Return CType(Me.Rows(index), defeito_statusRow)
            End Get
        End Property

        Public Event defeito_statusRowChanging As defeito_statusRowChangeEventHandler
        Public Event defeito_statusRowChanged As defeito_statusRowChangeEventHandler
        Public Event defeito_statusRowDeleting As defeito_statusRowChangeEventHandler
        Public Event defeito_statusRowDeleted As defeito_statusRowChangeEventHandler

        Public Function Newdefeito_statusRow() As defeito_statusRow
            Return CType(Me.NewRow, defeito_statusRow)
        End Function

        Public Sub Adddefeito_statusRow(ByVal row As defeito_statusRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New defeito_statusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(defeito_statusRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent defeito_statusRowChanging(Me, New defeito_statusRowChangeEvent(CType(e.Row, defeito_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent defeito_statusRowChanged(Me, New defeito_statusRowChangeEvent(CType(e.Row, defeito_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent defeito_statusRowDeleting(Me, New defeito_statusRowChangeEvent(CType(e.Row, defeito_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent defeito_statusRowDeleted(Me, New defeito_statusRowChangeEvent(CType(e.Row, defeito_statusRow), e.Action))
        End Sub
    End Class

    Partial Public Class defeito_statusRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class defeito_statusRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As defeito_statusRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As defeito_statusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As defeito_statusRow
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

    Public Delegate Sub defeito_statuscontatoRowChangeEventHandler(ByVal sender As Object, ByVal e As defeito_statuscontatoRowChangeEvent)

    Partial Public Class defeito_statuscontatoDataTable
        Inherits Global.System.Data.TypedTableBase(Of defeito_statuscontatoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "defeito_statuscontato"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As defeito_statuscontatoRow
            Get
                Return CType(Me.Rows(index), defeito_statuscontatoRow)
            End Get
        End Property

        Public Event defeito_statuscontatoRowChanging As defeito_statuscontatoRowChangeEventHandler
        Public Event defeito_statuscontatoRowChanged As defeito_statuscontatoRowChangeEventHandler
        Public Event defeito_statuscontatoRowDeleting As defeito_statuscontatoRowChangeEventHandler
        Public Event defeito_statuscontatoRowDeleted As defeito_statuscontatoRowChangeEventHandler

        Public Function Newdefeito_statuscontatoRow() As defeito_statuscontatoRow
            Return CType(Me.NewRow, defeito_statuscontatoRow)
        End Function

        Public Sub Adddefeito_statuscontatoRow(ByVal row As defeito_statuscontatoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New defeito_statuscontatoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(defeito_statuscontatoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent defeito_statuscontatoRowChanging(Me, New defeito_statuscontatoRowChangeEvent(CType(e.Row, defeito_statuscontatoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent defeito_statuscontatoRowChanged(Me, New defeito_statuscontatoRowChangeEvent(CType(e.Row, defeito_statuscontatoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent defeito_statuscontatoRowDeleting(Me, New defeito_statuscontatoRowChangeEvent(CType(e.Row, defeito_statuscontatoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent defeito_statuscontatoRowDeleted(Me, New defeito_statuscontatoRowChangeEvent(CType(e.Row, defeito_statuscontatoRow), e.Action))
        End Sub
    End Class

    Partial Public Class defeito_statuscontatoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class defeito_statuscontatoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As defeito_statuscontatoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As defeito_statuscontatoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As defeito_statuscontatoRow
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

    Public Delegate Sub defeito_statuspagamentoRowChangeEventHandler(ByVal sender As Object, ByVal e As defeito_statuspagamentoRowChangeEvent)

    Partial Public Class defeito_statuspagamentoDataTable
        Inherits Global.System.Data.TypedTableBase(Of defeito_statuspagamentoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "defeito_statuspagamento"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As defeito_statuspagamentoRow
            Get
                Return CType(Me.Rows(index), defeito_statuspagamentoRow)
            End Get
        End Property

        Public Event defeito_statuspagamentoRowChanging As defeito_statuspagamentoRowChangeEventHandler
        Public Event defeito_statuspagamentoRowChanged As defeito_statuspagamentoRowChangeEventHandler
        Public Event defeito_statuspagamentoRowDeleting As defeito_statuspagamentoRowChangeEventHandler
        Public Event defeito_statuspagamentoRowDeleted As defeito_statuspagamentoRowChangeEventHandler

        Public Function Newdefeito_statuspagamentoRow() As defeito_statuspagamentoRow
            Return CType(Me.NewRow, defeito_statuspagamentoRow)
        End Function

        Public Sub Adddefeito_statuspagamentoRow(ByVal row As defeito_statuspagamentoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New defeito_statuspagamentoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(defeito_statuspagamentoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent defeito_statuspagamentoRowChanging(Me, New defeito_statuspagamentoRowChangeEvent(CType(e.Row, defeito_statuspagamentoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent defeito_statuspagamentoRowChanged(Me, New defeito_statuspagamentoRowChangeEvent(CType(e.Row, defeito_statuspagamentoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent defeito_statuspagamentoRowDeleting(Me, New defeito_statuspagamentoRowChangeEvent(CType(e.Row, defeito_statuspagamentoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent defeito_statuspagamentoRowDeleted(Me, New defeito_statuspagamentoRowChangeEvent(CType(e.Row, defeito_statuspagamentoRow), e.Action))
        End Sub
    End Class

    Partial Public Class defeito_statuspagamentoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class defeito_statuspagamentoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As defeito_statuspagamentoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As defeito_statuspagamentoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As defeito_statuspagamentoRow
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

    Public Delegate Sub defeitoRowChangeEventHandler(ByVal sender As Object, ByVal e As defeitoRowChangeEvent)

    Partial Public Class defeitoDataTable
        Inherits Global.System.Data.TypedTableBase(Of defeitoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "defeito"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("dtemissao", GetType(Date))
            Me.Columns.Add("usuario_emissao", GetType(Integer))
            Me.Columns.Add("cod_lojasaida", GetType(Integer))
            Me.Columns.Add("dtsaida", GetType(Date))
            Me.Columns.Add("usuario_saida", GetType(Integer))
            Me.Columns.Add("cod_origem", GetType(Integer))
            Me.Columns.Add("cod_status", GetType(Integer))
            Me.Columns.Add("nomecliente", GetType(String))
            Me.Columns.Add("cod_statusanalise", GetType(Integer))
            Me.Columns.Add("cod_statuspagamento", GetType(Integer))
            Me.Columns.Add("cod_statuscontato", GetType(Integer))
            Me.Columns.Add("valorcredito", GetType(Decimal))
            Me.Columns.Add("cod_lojauso", GetType(Integer))
            Me.Columns.Add("qtdetotal", GetType(Decimal))
            Me.Columns.Add("custototal", GetType(Decimal))
            Me.Columns.Add("motivo", GetType(String))
            Me.Columns.Add("cod_cor", GetType(Integer))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("precocusto", GetType(Decimal))
            Me.Columns.Add("precovenda", GetType(Decimal))
            Me.Columns.Add("precovendainicial", GetType(Decimal))
            Me.Columns.Add("analisecliente", GetType(String))
            Me.Columns.Add("codcliente", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As defeitoRow
            Get
                Return CType(Me.Rows(index), defeitoRow)
            End Get
        End Property

        Public Event defeitoRowChanging As defeitoRowChangeEventHandler
        Public Event defeitoRowChanged As defeitoRowChangeEventHandler
        Public Event defeitoRowDeleting As defeitoRowChangeEventHandler
        Public Event defeitoRowDeleted As defeitoRowChangeEventHandler

        Public Function NewdefeitoRow() As defeitoRow
            Return CType(Me.NewRow, defeitoRow)
        End Function

        Public Sub AdddefeitoRow(ByVal row As defeitoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New defeitoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(defeitoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent defeitoRowChanging(Me, New defeitoRowChangeEvent(CType(e.Row, defeitoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent defeitoRowChanged(Me, New defeitoRowChangeEvent(CType(e.Row, defeitoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent defeitoRowDeleting(Me, New defeitoRowChangeEvent(CType(e.Row, defeitoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent defeitoRowDeleted(Me, New defeitoRowChangeEvent(CType(e.Row, defeitoRow), e.Action))
        End Sub
    End Class

    Partial Public Class defeitoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class defeitoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As defeitoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As defeitoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As defeitoRow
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

    Public Delegate Sub defeito_origemRowChangeEventHandler(ByVal sender As Object, ByVal e As defeito_origemRowChangeEvent)

    Partial Public Class defeito_origemDataTable
        Inherits Global.System.Data.TypedTableBase(Of defeito_origemRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "defeito_origem"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As defeito_origemRow
            Get
                Return CType(Me.Rows(index), defeito_origemRow)
            End Get
        End Property

        Public Event defeito_origemRowChanging As defeito_origemRowChangeEventHandler
        Public Event defeito_origemRowChanged As defeito_origemRowChangeEventHandler
        Public Event defeito_origemRowDeleting As defeito_origemRowChangeEventHandler
        Public Event defeito_origemRowDeleted As defeito_origemRowChangeEventHandler

        Public Function Newdefeito_origemRow() As defeito_origemRow
            Return CType(Me.NewRow, defeito_origemRow)
        End Function

        Public Sub Adddefeito_origemRow(ByVal row As defeito_origemRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New defeito_origemRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(defeito_origemRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent defeito_origemRowChanging(Me, New defeito_origemRowChangeEvent(CType(e.Row, defeito_origemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent defeito_origemRowChanged(Me, New defeito_origemRowChangeEvent(CType(e.Row, defeito_origemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent defeito_origemRowDeleting(Me, New defeito_origemRowChangeEvent(CType(e.Row, defeito_origemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent defeito_origemRowDeleted(Me, New defeito_origemRowChangeEvent(CType(e.Row, defeito_origemRow), e.Action))
        End Sub
    End Class

    Partial Public Class defeito_origemRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class defeito_origemRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As defeito_origemRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As defeito_origemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As defeito_origemRow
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

    Public Delegate Sub defeito_statusanaliseRowChangeEventHandler(ByVal sender As Object, ByVal e As defeito_statusanaliseRowChangeEvent)

    Partial Public Class defeito_statusanaliseDataTable
        Inherits Global.System.Data.TypedTableBase(Of defeito_statusanaliseRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "defeito_statusanalise"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As defeito_statusanaliseRow
            Get
                Return CType(Me.Rows(index), defeito_statusanaliseRow)
            End Get
        End Property

        Public Event defeito_statusanaliseRowChanging As defeito_statusanaliseRowChangeEventHandler
        Public Event defeito_statusanaliseRowChanged As defeito_statusanaliseRowChangeEventHandler
        Public Event defeito_statusanaliseRowDeleting As defeito_statusanaliseRowChangeEventHandler
        Public Event defeito_statusanaliseRowDeleted As defeito_statusanaliseRowChangeEventHandler

        Public Function Newdefeito_statusanaliseRow() As defeito_statusanaliseRow
            Return CType(Me.NewRow, defeito_statusanaliseRow)
        End Function

        Public Sub Adddefeito_statusanaliseRow(ByVal row As defeito_statusanaliseRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New defeito_statusanaliseRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(defeito_statusanaliseRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent defeito_statusanaliseRowChanging(Me, New defeito_statusanaliseRowChangeEvent(CType(e.Row, defeito_statusanaliseRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent defeito_statusanaliseRowChanged(Me, New defeito_statusanaliseRowChangeEvent(CType(e.Row, defeito_statusanaliseRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent defeito_statusanaliseRowDeleting(Me, New defeito_statusanaliseRowChangeEvent(CType(e.Row, defeito_statusanaliseRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent defeito_statusanaliseRowDeleted(Me, New defeito_statusanaliseRowChangeEvent(CType(e.Row, defeito_statusanaliseRow), e.Action))
        End Sub
    End Class

    Partial Public Class defeito_statusanaliseRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class defeito_statusanaliseRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As defeito_statusanaliseRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As defeito_statusanaliseRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As defeito_statusanaliseRow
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

    Public Delegate Sub defeitos_selecionarRowChangeEventHandler(ByVal sender As Object, ByVal e As defeitos_selecionarRowChangeEvent)

    Partial Public Class defeitos_selecionarDataTable
        Inherits Global.System.Data.TypedTableBase(Of defeitos_selecionarRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "defeitos_selecionar"
            Me.BeginInit
            Me.Columns.Add("marcar", GetType(Boolean))
            Me.Columns.Add("codigo_defeito", GetType(Integer))
            Me.Columns.Add("dtemissao", GetType(Date))
            Me.Columns.Add("dtsaida", GetType(Date))
            Me.Columns.Add("cod_lojasaida", GetType(Integer))
            Me.Columns.Add("qtde", GetType(Integer))
            Me.Columns.Add("marca_descricao", GetType(String))
            Me.Columns.Add("modelo_descricao", GetType(String))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("tamanho_descricao", GetType(String))
            Me.Columns.Add("cod_cor", GetType(Integer))
            Me.Columns.Add("precocusto", GetType(Decimal))
            Me.Columns.Add("precovenda", GetType(Decimal))
            Me.Columns.Add("precovendainicial", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As defeitos_selecionarRow
            Get
                Return CType(Me.Rows(index), defeitos_selecionarRow)
            End Get
        End Property

        Public Event defeitos_selecionarRowChanging As defeitos_selecionarRowChangeEventHandler
        Public Event defeitos_selecionarRowChanged As defeitos_selecionarRowChangeEventHandler
        Public Event defeitos_selecionarRowDeleting As defeitos_selecionarRowChangeEventHandler
        Public Event defeitos_selecionarRowDeleted As defeitos_selecionarRowChangeEventHandler

        Public Function Newdefeitos_selecionarRow() As defeitos_selecionarRow
            Return CType(Me.NewRow, defeitos_selecionarRow)
        End Function

        Public Sub Adddefeitos_selecionarRow(ByVal row As defeitos_selecionarRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New defeitos_selecionarRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(defeitos_selecionarRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent defeitos_selecionarRowChanging(Me, New defeitos_selecionarRowChangeEvent(CType(e.Row, defeitos_selecionarRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent defeitos_selecionarRowChanged(Me, New defeitos_selecionarRowChangeEvent(CType(e.Row, defeitos_selecionarRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent defeitos_selecionarRowDeleting(Me, New defeitos_selecionarRowChangeEvent(CType(e.Row, defeitos_selecionarRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent defeitos_selecionarRowDeleted(Me, New defeitos_selecionarRowChangeEvent(CType(e.Row, defeitos_selecionarRow), e.Action))
        End Sub
    End Class

    Partial Public Class defeitos_selecionarRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class defeitos_selecionarRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As defeitos_selecionarRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As defeitos_selecionarRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As defeitos_selecionarRow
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

    Public Delegate Sub defeito_agrupado_itemRowChangeEventHandler(ByVal sender As Object, ByVal e As defeito_agrupado_itemRowChangeEvent)

    Partial Public Class defeito_agrupado_itemDataTable
        Inherits Global.System.Data.TypedTableBase(Of defeito_agrupado_itemRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "defeito_agrupado_item"
            Me.BeginInit
            Me.Columns.Add("cod_defeito", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As defeito_agrupado_itemRow
            Get
                Return CType(Me.Rows(index), defeito_agrupado_itemRow)
            End Get
        End Property

        Public Event defeito_agrupado_itemRowChanging As defeito_agrupado_itemRowChangeEventHandler
        Public Event defeito_agrupado_itemRowChanged As defeito_agrupado_itemRowChangeEventHandler
        Public Event defeito_agrupado_itemRowDeleting As defeito_agrupado_itemRowChangeEventHandler
        Public Event defeito_agrupado_itemRowDeleted As defeito_agrupado_itemRowChangeEventHandler

        Public Function Newdefeito_agrupado_itemRow() As defeito_agrupado_itemRow
            Return CType(Me.NewRow, defeito_agrupado_itemRow)
        End Function

        Public Sub Adddefeito_agrupado_itemRow(ByVal row As defeito_agrupado_itemRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New defeito_agrupado_itemRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(defeito_agrupado_itemRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent defeito_agrupado_itemRowChanging(Me, New defeito_agrupado_itemRowChangeEvent(CType(e.Row, defeito_agrupado_itemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent defeito_agrupado_itemRowChanged(Me, New defeito_agrupado_itemRowChangeEvent(CType(e.Row, defeito_agrupado_itemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent defeito_agrupado_itemRowDeleting(Me, New defeito_agrupado_itemRowChangeEvent(CType(e.Row, defeito_agrupado_itemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent defeito_agrupado_itemRowDeleted(Me, New defeito_agrupado_itemRowChangeEvent(CType(e.Row, defeito_agrupado_itemRow), e.Action))
        End Sub
    End Class

    Partial Public Class defeito_agrupado_itemRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class defeito_agrupado_itemRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As defeito_agrupado_itemRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As defeito_agrupado_itemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As defeito_agrupado_itemRow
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

    Public Delegate Sub defeito_incluirRowChangeEventHandler(ByVal sender As Object, ByVal e As defeito_incluirRowChangeEvent)

    Partial Public Class defeito_incluirDataTable
        Inherits Global.System.Data.TypedTableBase(Of defeito_incluirRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "defeito_incluir"
            Me.BeginInit
            Me.Columns.Add("codbarras", GetType(Integer))
            Me.Columns.Add("descricao_marca", GetType(String))
            Me.Columns.Add("descricao_modelo", GetType(String))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("descricao_tamanho", GetType(String))
            Me.Columns.Add("qtde", GetType(Integer))
            Me.Columns.Add("cod_status", GetType(Integer))
            Me.Columns.Add("cod_cor", GetType(Integer))
            Me.Columns.Add("precocusto", GetType(Decimal))
            Me.Columns.Add("precovenda", GetType(Decimal))
            Me.Columns.Add("precovendainicial", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As defeito_incluirRow
            Get
                Return CType(Me.Rows(index), defeito_incluirRow)
            End Get
        End Property

        Public Event defeito_incluirRowChanging As defeito_incluirRowChangeEventHandler
        Public Event defeito_incluirRowChanged As defeito_incluirRowChangeEventHandler
        Public Event defeito_incluirRowDeleting As defeito_incluirRowChangeEventHandler
        Public Event defeito_incluirRowDeleted As defeito_incluirRowChangeEventHandler

        Public Function Newdefeito_incluirRow() As defeito_incluirRow
            Return CType(Me.NewRow, defeito_incluirRow)
        End Function

        Public Sub Adddefeito_incluirRow(ByVal row As defeito_incluirRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New defeito_incluirRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(defeito_incluirRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent defeito_incluirRowChanging(Me, New defeito_incluirRowChangeEvent(CType(e.Row, defeito_incluirRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent defeito_incluirRowChanged(Me, New defeito_incluirRowChangeEvent(CType(e.Row, defeito_incluirRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent defeito_incluirRowDeleting(Me, New defeito_incluirRowChangeEvent(CType(e.Row, defeito_incluirRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent defeito_incluirRowDeleted(Me, New defeito_incluirRowChangeEvent(CType(e.Row, defeito_incluirRow), e.Action))
        End Sub
    End Class

    Partial Public Class defeito_incluirRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class defeito_incluirRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As defeito_incluirRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As defeito_incluirRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As defeito_incluirRow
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

    Public Delegate Sub defeito_agrupado_incluirRowChangeEventHandler(ByVal sender As Object, ByVal e As defeito_agrupado_incluirRowChangeEvent)

    Partial Public Class defeito_agrupado_incluirDataTable
        Inherits Global.System.Data.TypedTableBase(Of defeito_agrupado_incluirRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "defeito_agrupado_incluir"
            Me.BeginInit
            Me.Columns.Add("marcar", GetType(Boolean))
            Me.Columns.Add("codbarras", GetType(Integer))
            Me.Columns.Add("descricao_modelo", GetType(String))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("descricao_tamanho", GetType(String))
            Me.Columns.Add("qtde", GetType(Integer))
            Me.Columns.Add("precocusto", GetType(Decimal))
            Me.Columns.Add("cod_cor", GetType(Integer))
            Me.Columns.Add("precovenda", GetType(Decimal))
            Me.Columns.Add("precovendainicial", GetType(Decimal))
            Me.Columns.Add("descricao_marca", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As defeito_agrupado_incluirRow
            Get
                Return CType(Me.Rows(index), defeito_agrupado_incluirRow)
            End Get
        End Property

        Public Event defeito_agrupado_incluirRowChanging As defeito_agrupado_incluirRowChangeEventHandler
        Public Event defeito_agrupado_incluirRowChanged As defeito_agrupado_incluirRowChangeEventHandler
        Public Event defeito_agrupado_incluirRowDeleting As defeito_agrupado_incluirRowChangeEventHandler
        Public Event defeito_agrupado_incluirRowDeleted As defeito_agrupado_incluirRowChangeEventHandler

        Public Function Newdefeito_agrupado_incluirRow() As defeito_agrupado_incluirRow
            Return CType(Me.NewRow, defeito_agrupado_incluirRow)
        End Function

        Public Sub Adddefeito_agrupado_incluirRow(ByVal row As defeito_agrupado_incluirRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New defeito_agrupado_incluirRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(defeito_agrupado_incluirRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent defeito_agrupado_incluirRowChanging(Me, New defeito_agrupado_incluirRowChangeEvent(CType(e.Row, defeito_agrupado_incluirRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent defeito_agrupado_incluirRowChanged(Me, New defeito_agrupado_incluirRowChangeEvent(CType(e.Row, defeito_agrupado_incluirRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent defeito_agrupado_incluirRowDeleting(Me, New defeito_agrupado_incluirRowChangeEvent(CType(e.Row, defeito_agrupado_incluirRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent defeito_agrupado_incluirRowDeleted(Me, New defeito_agrupado_incluirRowChangeEvent(CType(e.Row, defeito_agrupado_incluirRow), e.Action))
        End Sub
    End Class

    Partial Public Class defeito_agrupado_incluirRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class defeito_agrupado_incluirRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As defeito_agrupado_incluirRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As defeito_agrupado_incluirRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As defeito_agrupado_incluirRow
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
