Option Strict Off
Option Explicit On

Partial Public Class dsTransferencia
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsTransferencia"
        Me.Namespace = "http://tempuri.org/dsTransferencia.xsd"
        MyBase.Tables.Add(New transferencia_statusDataTable)
        MyBase.Tables.Add(New transferenciaDataTable)
        MyBase.Tables.Add(New transferencia_origemDataTable)
        MyBase.Tables.Add(New transferencia_incluirDataTable)
        MyBase.Tables.Add(New qtd_transferenciaDataTable)
        MyBase.Tables.Add(New transferencia_autoDataTable)
        MyBase.Tables.Add(New transferencia_motoristaDataTable)
        MyBase.Tables.Add(New transferencia_percentualDataTable)
        MyBase.Tables.Add(New loja_transferenciaDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property transferencia_status() As transferencia_statusDataTable
        Get
            Return CType(MyBase.Tables("transferencia_status"), transferencia_statusDataTable)
        End Get
    End Property

    Public ReadOnly Property transferencia() As transferenciaDataTable
        Get
            Return CType(MyBase.Tables("transferencia"), transferenciaDataTable)
        End Get
    End Property

    Public ReadOnly Property transferencia_origem() As transferencia_origemDataTable
        Get
            Return CType(MyBase.Tables("transferencia_origem"), transferencia_origemDataTable)
        End Get
    End Property

    Public ReadOnly Property transferencia_incluir() As transferencia_incluirDataTable
        Get
            Return CType(MyBase.Tables("transferencia_incluir"), transferencia_incluirDataTable)
        End Get
    End Property

    Public ReadOnly Property qtd_transferencia() As qtd_transferenciaDataTable
        Get
            Return CType(MyBase.Tables("qtd_transferencia"), qtd_transferenciaDataTable)
        End Get
    End Property

    Public ReadOnly Property transferencia_auto() As transferencia_autoDataTable
        Get
            Return CType(MyBase.Tables("transferencia_auto"), transferencia_autoDataTable)
        End Get
    End Property

    Public ReadOnly Property transferencia_motorista() As transferencia_motoristaDataTable
        Get
            Return CType(MyBase.Tables("transferencia_motorista"), transferencia_motoristaDataTable)
        End Get
    End Property

    Public ReadOnly Property transferencia_percentual() As transferencia_percentualDataTable
        Get
            Return CType(MyBase.Tables("transferencia_percentual"), transferencia_percentualDataTable)
        End Get
    End Property

    Public ReadOnly Property loja_transferencia() As loja_transferenciaDataTable
        Get
            Return CType(MyBase.Tables("loja_transferencia"), loja_transferenciaDataTable)
        End Get
    End Property

    Public Delegate Sub transferencia_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As transferencia_statusRowChangeEvent)

    Partial Public Class transferencia_statusDataTable
        Inherits Global.System.Data.TypedTableBase(Of transferencia_statusRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "transferencia_status"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As transferencia_statusRow
            Get
                Return CType(Me.Rows(index), transferencia_statusRow)
            End Get
        End Property

        Public Event transferencia_statusRowChanging As transferencia_statusRowChangeEventHandler
        Public Event transferencia_statusRowChanged As transferencia_statusRowChangeEventHandler
        Public Event transferencia_statusRowDeleting As transferencia_statusRowChangeEventHandler
        Public Event transferencia_statusRowDeleted As transferencia_statusRowChangeEventHandler

        Public Function Newtransferencia_statusRow() As transferencia_statusRow
            Return CType(Me.NewRow, transferencia_statusRow)
        End Function

        Public Sub Addtransferencia_statusRow(ByVal row As transferencia_statusRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New transferencia_statusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(transferencia_statusRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent transferencia_statusRowChanging(Me, New transferencia_statusRowChangeEvent(CType(e.Row, transferencia_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent transferencia_statusRowChanged(Me, New transferencia_statusRowChangeEvent(CType(e.Row, transferencia_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent transferencia_statusRowDeleting(Me, New transferencia_statusRowChangeEvent(CType(e.Row, transferencia_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent transferencia_statusRowDeleted(Me, New transferencia_statusRowChangeEvent(CType(e.Row, transferencia_statusRow), e.Action))
        End Sub
    End Class

    Partial Public Class transferencia_statusRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class transferencia_statusRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As transferencia_statusRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As transferencia_statusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As transferencia_statusRow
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

    Public Delegate Sub transferenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As transferenciaRowChangeEvent)

    Partial Public Class transferenciaDataTable
        Inherits Global.System.Data.TypedTableBase(Of transferenciaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "transferencia"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("dtemissao", GetType(Date))
            Me.Columns.Add("usuario_emissao", GetType(Integer))
            Me.Columns.Add("cod_lojasaida", GetType(Integer))
            Me.Columns.Add("dtsaida", GetType(Date))
            Me.Columns.Add("usuario_saida", GetType(Integer))
            Me.Columns.Add("cod_lojaentrada", GetType(Integer))
            Me.Columns.Add("dtentrada", GetType(Date))
            Me.Columns.Add("usuario_entrada", GetType(Integer))
            Me.Columns.Add("cod_origem", GetType(Integer))
            Me.Columns.Add("cod_status", GetType(Integer))
            Me.Columns.Add("qtde_total", GetType(Integer))
            Me.Columns.Add("qtd_transferida", GetType(Integer))
            Me.Columns.Add("valor_transferido", GetType(Decimal))
            Me.Columns.Add("cod_cor", GetType(Integer))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("precocusto", GetType(Decimal))
            Me.Columns.Add("precovenda", GetType(Decimal))
            Me.Columns.Add("precovendainicial", GetType(Decimal))
            Me.Columns.Add("marcar", GetType(Boolean))
            Me.Columns.Add("jaselecionada", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As transferenciaRow
            Get
                Return CType(Me.Rows(index), transferenciaRow)
            End Get
        End Property

        Public Event transferenciaRowChanging As transferenciaRowChangeEventHandler
        Public Event transferenciaRowChanged As transferenciaRowChangeEventHandler
        Public Event transferenciaRowDeleting As transferenciaRowChangeEventHandler
        Public Event transferenciaRowDeleted As transferenciaRowChangeEventHandler

        Public Function NewtransferenciaRow() As transferenciaRow
            Return CType(Me.NewRow, transferenciaRow)
        End Function

        Public Sub AddtransferenciaRow(ByVal row As transferenciaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New transferenciaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(transferenciaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent transferenciaRowChanging(Me, New transferenciaRowChangeEvent(CType(e.Row, transferenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent transferenciaRowChanged(Me, New transferenciaRowChangeEvent(CType(e.Row, transferenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent transferenciaRowDeleting(Me, New transferenciaRowChangeEvent(CType(e.Row, transferenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent transferenciaRowDeleted(Me, New transferenciaRowChangeEvent(CType(e.Row, transferenciaRow), e.Action))
        End Sub
    End Class

    Partial Public Class transferenciaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class transferenciaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As transferenciaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As transferenciaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As transferenciaRow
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

    Public Delegate Sub transferencia_origemRowChangeEventHandler(ByVal sender As Object, ByVal e As transferencia_origemRowChangeEvent)

    Partial Public Class transferencia_origemDataTable
        Inherits Global.System.Data.TypedTableBase(Of transferencia_origemRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "transferencia_origem"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As transferencia_origemRow
            Get
                Return CType(Me.Rows(index), transferencia_origemRow)
            End Get
        End Property

        Public Event transferencia_origemRowChanging As transferencia_origemRowChangeEventHandler
        Public Event transferencia_origemRowChanged As transferencia_origemRowChangeEventHandler
        Public Event transferencia_origemRowDeleting As transferencia_origemRowChangeEventHandler
        Public Event transferencia_origemRowDeleted As transferencia_origemRowChangeEventHandler

        Public Function Newtransferencia_origemRow() As transferencia_origemRow
            Return CType(Me.NewRow, transferencia_origemRow)
        End Function

        Public Sub Addtransferencia_origemRow(ByVal row As transferencia_origemRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New transferencia_origemRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(transferencia_origemRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent transferencia_origemRowChanging(Me, New transferencia_origemRowChangeEvent(CType(e.Row, transferencia_origemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent transferencia_origemRowChanged(Me, New transferencia_origemRowChangeEvent(CType(e.Row, transferencia_origemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent transferencia_origemRowDeleting(Me, New transferencia_origemRowChangeEvent(CType(e.Row, transferencia_origemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent transferencia_origemRowDeleted(Me, New transferencia_origemRowChangeEvent(CType(e.Row, transferencia_origemRow), e.Action))
        End Sub
    End Class

    Partial Public Class transferencia_origemRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class transferencia_origemRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As transferencia_origemRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As transferencia_origemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As transferencia_origemRow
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

    Public Delegate Sub transferencia_incluirRowChangeEventHandler(ByVal sender As Object, ByVal e As transferencia_incluirRowChangeEvent)

    Partial Public Class transferencia_incluirDataTable
        Inherits Global.System.Data.TypedTableBase(Of transferencia_incluirRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "transferencia_incluir"
            Me.BeginInit
            Me.Columns.Add("cod_transferencia", GetType(Integer))
            Me.Columns.Add("codbarras", GetType(Integer))
            Me.Columns.Add("descricao_marca", GetType(String))
            Me.Columns.Add("descricao_modelo", GetType(String))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("descricao_tamanho", GetType(String))
            Me.Columns.Add("transferir", GetType(String))
            Me.Columns.Add("cod_status", GetType(Integer))
            Me.Columns.Add("cod_cor", GetType(Integer))
            Me.Columns.Add("precocusto", GetType(Decimal))
            Me.Columns.Add("precovenda", GetType(Decimal))
            Me.Columns.Add("precovendainicial", GetType(Decimal))
            Me.Columns.Add("estoqueorigem", GetType(String))
            Me.Columns.Add("estoquedestino", GetType(String))
            Me.Columns.Add("transferido", GetType(String))
            Me.Columns.Add("ncm", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As transferencia_incluirRow
            Get
                Return CType(Me.Rows(index), transferencia_incluirRow)
            End Get
        End Property

        Public Event transferencia_incluirRowChanging As transferencia_incluirRowChangeEventHandler
        Public Event transferencia_incluirRowChanged As transferencia_incluirRowChangeEventHandler
        Public Event transferencia_incluirRowDeleting As transferencia_incluirRowChangeEventHandler
        Public Event transferencia_incluirRowDeleted As transferencia_incluirRowChangeEventHandler

        Public Function Newtransferencia_incluirRow() As transferencia_incluirRow
            Return CType(Me.NewRow, transferencia_incluirRow)
        End Function

        Public Sub Addtransferencia_incluirRow(ByVal row As transferencia_incluirRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New transferencia_incluirRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(transferencia_incluirRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent transferencia_incluirRowChanging(Me, New transferencia_incluirRowChangeEvent(CType(e.Row, transferencia_incluirRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent transferencia_incluirRowChanged(Me, New transferencia_incluirRowChangeEvent(CType(e.Row, transferencia_incluirRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent transferencia_incluirRowDeleting(Me, New transferencia_incluirRowChangeEvent(CType(e.Row, transferencia_incluirRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent transferencia_incluirRowDeleted(Me, New transferencia_incluirRowChangeEvent(CType(e.Row, transferencia_incluirRow), e.Action))
        End Sub
    End Class

    Partial Public Class transferencia_incluirRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class transferencia_incluirRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As transferencia_incluirRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As transferencia_incluirRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As transferencia_incluirRow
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

    Public Delegate Sub qtd_transferenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As qtd_transferenciaRowChangeEvent)

    Partial Public Class qtd_transferenciaDataTable
        Inherits Global.System.Data.TypedTableBase(Of qtd_transferenciaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "qtd_transferencia"
            Me.BeginInit
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("estoqueorigem", GetType(String))
            Me.Columns.Add("estoquedestino", GetType(String))
            Me.Columns.Add("transferir", GetType(String))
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As qtd_transferenciaRow
            Get
                Return CType(Me.Rows(index), qtd_transferenciaRow)
            End Get
        End Property

        Public Event qtd_transferenciaRowChanging As qtd_transferenciaRowChangeEventHandler
        Public Event qtd_transferenciaRowChanged As qtd_transferenciaRowChangeEventHandler
        Public Event qtd_transferenciaRowDeleting As qtd_transferenciaRowChangeEventHandler
        Public Event qtd_transferenciaRowDeleted As qtd_transferenciaRowChangeEventHandler

        Public Function Newqtd_transferenciaRow() As qtd_transferenciaRow
            Return CType(Me.NewRow, qtd_transferenciaRow)
        End Function

        Public Sub Addqtd_transferenciaRow(ByVal row As qtd_transferenciaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qtd_transferenciaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qtd_transferenciaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qtd_transferenciaRowChanging(Me, New qtd_transferenciaRowChangeEvent(CType(e.Row, qtd_transferenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qtd_transferenciaRowChanged(Me, New qtd_transferenciaRowChangeEvent(CType(e.Row, qtd_transferenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qtd_transferenciaRowDeleting(Me, New qtd_transferenciaRowChangeEvent(CType(e.Row, qtd_transferenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qtd_transferenciaRowDeleted(Me, New qtd_transferenciaRowChangeEvent(CType(e.Row, qtd_transferenciaRow), e.Action))
        End Sub
    End Class

    Partial Public Class qtd_transferenciaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class qtd_transferenciaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As qtd_transferenciaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As qtd_transferenciaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As qtd_transferenciaRow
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

    Public Delegate Sub transferencia_autoRowChangeEventHandler(ByVal sender As Object, ByVal e As transferencia_autoRowChangeEvent)

    Partial Public Class transferencia_autoDataTable
        Inherits Global.System.Data.TypedTableBase(Of transferencia_autoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "transferencia_auto"
            Me.BeginInit
            Me.Columns.Add("cod_usuario", GetType(Integer))
            Me.Columns.Add("dtemissao", GetType(Date))
            Me.Columns.Add("cod_lojasaida", GetType(Integer))
            Me.Columns.Add("cod_lojaentrada", GetType(Integer))
            Me.Columns.Add("marca_descricao", GetType(String))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("tamanho_descricao", GetType(String))
            Me.Columns.Add("qtde_original", GetType(Integer))
            Me.Columns.Add("grupo_descricao", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property cod_lojasaidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_lojasaida")
            End Get
        End Property

        Public ReadOnly Property cod_lojaentradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_lojaentrada")
            End Get
        End Property

        Public ReadOnly Property qtde_originalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("qtde_original")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As transferencia_autoRow
            Get
                Return CType(Me.Rows(index), transferencia_autoRow)
            End Get
        End Property

        Public Event transferencia_autoRowChanging As transferencia_autoRowChangeEventHandler
        Public Event transferencia_autoRowChanged As transferencia_autoRowChangeEventHandler
        Public Event transferencia_autoRowDeleting As transferencia_autoRowChangeEventHandler
        Public Event transferencia_autoRowDeleted As transferencia_autoRowChangeEventHandler

        Public Function Newtransferencia_autoRow() As transferencia_autoRow
            Return CType(Me.NewRow, transferencia_autoRow)
        End Function

        Public Sub Addtransferencia_autoRow(ByVal row As transferencia_autoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New transferencia_autoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(transferencia_autoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent transferencia_autoRowChanging(Me, New transferencia_autoRowChangeEvent(CType(e.Row, transferencia_autoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent transferencia_autoRowChanged(Me, New transferencia_autoRowChangeEvent(CType(e.Row, transferencia_autoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent transferencia_autoRowDeleting(Me, New transferencia_autoRowChangeEvent(CType(e.Row, transferencia_autoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent transferencia_autoRowDeleted(Me, New transferencia_autoRowChangeEvent(CType(e.Row, transferencia_autoRow), e.Action))
        End Sub
    End Class

    Partial Public Class transferencia_autoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property cod_usuario() As Integer
            Get
                Return CType(Me("cod_usuario"), Integer)
            End Get
            Set
                Me("cod_usuario") = value
            End Set
        End Property

        Public Property dtemissao() As Date
            Get
                Return CType(Me("dtemissao"), Date)
            End Get
            Set
                Me("dtemissao") = value
            End Set
        End Property

        Public Property cod_lojasaida() As Integer
            Get
                Return CType(Me("cod_lojasaida"), Integer)
            End Get
            Set
                Me("cod_lojasaida") = value
            End Set
        End Property

        Public Property cod_lojaentrada() As Integer
            Get
                Return CType(Me("cod_lojaentrada"), Integer)
            End Get
            Set
                Me("cod_lojaentrada") = value
            End Set
        End Property

        Public Property marca_descricao() As String
            Get
                Return CType(Me("marca_descricao"), String)
            End Get
            Set
                Me("marca_descricao") = value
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

        Public Property cor_aux() As String
            Get
                Return CType(Me("cor_aux"), String)
            End Get
            Set
                Me("cor_aux") = value
            End Set
        End Property

        Public Property tamanho_descricao() As String
            Get
                Return CType(Me("tamanho_descricao"), String)
            End Get
            Set
                Me("tamanho_descricao") = value
            End Set
        End Property

        Public Property qtde_original() As Integer
            Get
                Return CType(Me("qtde_original"), Integer)
            End Get
            Set
                Me("qtde_original") = value
            End Set
        End Property

        Public Property grupo_descricao() As String
            Get
                Return CType(Me("grupo_descricao"), String)
            End Get
            Set
                Me("grupo_descricao") = value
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

    Public Class transferencia_autoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As transferencia_autoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As transferencia_autoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As transferencia_autoRow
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

    Public Delegate Sub transferencia_motoristaRowChangeEventHandler(ByVal sender As Object, ByVal e As transferencia_motoristaRowChangeEvent)

    Partial Public Class transferencia_motoristaDataTable
        Inherits Global.System.Data.TypedTableBase(Of transferencia_motoristaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "transferencia_motorista"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("ativo", GetType(Boolean))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As transferencia_motoristaRow
            Get
                Return CType(Me.Rows(index), transferencia_motoristaRow)
            End Get
        End Property

        Public Event transferencia_motoristaRowChanging As transferencia_motoristaRowChangeEventHandler
        Public Event transferencia_motoristaRowChanged As transferencia_motoristaRowChangeEventHandler
        Public Event transferencia_motoristaRowDeleting As transferencia_motoristaRowChangeEventHandler
        Public Event transferencia_motoristaRowDeleted As transferencia_motoristaRowChangeEventHandler

        Public Function Newtransferencia_motoristaRow() As transferencia_motoristaRow
            Return CType(Me.NewRow, transferencia_motoristaRow)
        End Function

        Public Sub Addtransferencia_motoristaRow(ByVal row As transferencia_motoristaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New transferencia_motoristaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(transferencia_motoristaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent transferencia_motoristaRowChanging(Me, New transferencia_motoristaRowChangeEvent(CType(e.Row, transferencia_motoristaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent transferencia_motoristaRowChanged(Me, New transferencia_motoristaRowChangeEvent(CType(e.Row, transferencia_motoristaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent transferencia_motoristaRowDeleting(Me, New transferencia_motoristaRowChangeEvent(CType(e.Row, transferencia_motoristaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent transferencia_motoristaRowDeleted(Me, New transferencia_motoristaRowChangeEvent(CType(e.Row, transferencia_motoristaRow), e.Action))
        End Sub
    End Class

    Partial Public Class transferencia_motoristaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class transferencia_motoristaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As transferencia_motoristaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As transferencia_motoristaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As transferencia_motoristaRow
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

    Public Delegate Sub transferencia_percentualRowChangeEventHandler(ByVal sender As Object, ByVal e As transferencia_percentualRowChangeEvent)

    Partial Public Class transferencia_percentualDataTable
        Inherits Global.System.Data.TypedTableBase(Of transferencia_percentualRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "transferencia_percentual"
            Me.BeginInit
            Me.Columns.Add("cod_loja", GetType(Integer))
            Me.Columns.Add("qtd1", GetType(Integer))
            Me.Columns.Add("qtd2", GetType(Integer))
            Me.Columns.Add("percentual", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As transferencia_percentualRow
            Get
                Return CType(Me.Rows(index), transferencia_percentualRow)
            End Get
        End Property

        Public Event transferencia_percentualRowChanging As transferencia_percentualRowChangeEventHandler
        Public Event transferencia_percentualRowChanged As transferencia_percentualRowChangeEventHandler
        Public Event transferencia_percentualRowDeleting As transferencia_percentualRowChangeEventHandler
        Public Event transferencia_percentualRowDeleted As transferencia_percentualRowChangeEventHandler

        Public Function Newtransferencia_percentualRow() As transferencia_percentualRow
            Return CType(Me.NewRow, transferencia_percentualRow)
        End Function

        Public Sub Addtransferencia_percentualRow(ByVal row As transferencia_percentualRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New transferencia_percentualRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(transferencia_percentualRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent transferencia_percentualRowChanging(Me, New transferencia_percentualRowChangeEvent(CType(e.Row, transferencia_percentualRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent transferencia_percentualRowChanged(Me, New transferencia_percentualRowChangeEvent(CType(e.Row, transferencia_percentualRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent transferencia_percentualRowDeleting(Me, New transferencia_percentualRowChangeEvent(CType(e.Row, transferencia_percentualRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent transferencia_percentualRowDeleted(Me, New transferencia_percentualRowChangeEvent(CType(e.Row, transferencia_percentualRow), e.Action))
        End Sub
    End Class

    Partial Public Class transferencia_percentualRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class transferencia_percentualRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As transferencia_percentualRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As transferencia_percentualRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As transferencia_percentualRow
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

    Public Delegate Sub loja_transferenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As loja_transferenciaRowChangeEvent)

    Partial Public Class loja_transferenciaDataTable
        Inherits Global.System.Data.TypedTableBase(Of loja_transferenciaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "loja_transferencia"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("qtdatual", GetType(Integer))
            Me.Columns.Add("qtd", GetType(Integer))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("fantasia", GetType(String))
            Me.Columns.Add("cod_modelocor", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As loja_transferenciaRow
            Get
                Return CType(Me.Rows(index), loja_transferenciaRow)
            End Get
        End Property

        Public Event loja_transferenciaRowChanging As loja_transferenciaRowChangeEventHandler
        Public Event loja_transferenciaRowChanged As loja_transferenciaRowChangeEventHandler
        Public Event loja_transferenciaRowDeleting As loja_transferenciaRowChangeEventHandler
        Public Event loja_transferenciaRowDeleted As loja_transferenciaRowChangeEventHandler

        Public Function Newloja_transferenciaRow() As loja_transferenciaRow
            Return CType(Me.NewRow, loja_transferenciaRow)
        End Function

        Public Sub Addloja_transferenciaRow(ByVal row As loja_transferenciaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New loja_transferenciaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(loja_transferenciaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent loja_transferenciaRowChanging(Me, New loja_transferenciaRowChangeEvent(CType(e.Row, loja_transferenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent loja_transferenciaRowChanged(Me, New loja_transferenciaRowChangeEvent(CType(e.Row, loja_transferenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent loja_transferenciaRowDeleting(Me, New loja_transferenciaRowChangeEvent(CType(e.Row, loja_transferenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent loja_transferenciaRowDeleted(Me, New loja_transferenciaRowChangeEvent(CType(e.Row, loja_transferenciaRow), e.Action))
        End Sub
    End Class

    Partial Public Class loja_transferenciaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class loja_transferenciaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As loja_transferenciaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As loja_transferenciaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As loja_transferenciaRow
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
