Option Strict Off
Option Explicit On

Partial Public Class dsImpressao
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsImpressao"
        Me.Namespace = "http://tempuri.org/dsImpressao.xsd"
        MyBase.Tables.Add(New caixa_cabecDataTable)
        MyBase.Tables.Add(New caixa_cartoesDataTable)
        MyBase.Tables.Add(New caixa_dinheiroDataTable)
        MyBase.Tables.Add(New caixa_formasDataTable)
        MyBase.Tables.Add(New caixa_gruposDataTable)
        MyBase.Tables.Add(New caixa_outrasoperacoesDataTable)
        MyBase.Tables.Add(New caixa_vendaDataTable)
        MyBase.Tables.Add(New caixa_vendedoresDataTable)
        MyBase.Tables.Add(New dinheiroDataTable)
        MyBase.Tables.Add(New outras_dinheiroDataTable)
        MyBase.Tables.Add(New relatorio_faltasDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property caixa_cartoes() As caixa_cartoesDataTable
        Get
            Return CType(MyBase.Tables("caixa_cartoes"), caixa_cartoesDataTable)
        End Get
    End Property

    Public ReadOnly Property caixa_formas() As caixa_formasDataTable
        Get
            Return CType(MyBase.Tables("caixa_formas"), caixa_formasDataTable)
        End Get
    End Property

    Public ReadOnly Property caixa_grupos() As caixa_gruposDataTable
        Get
            Return CType(MyBase.Tables("caixa_grupos"), caixa_gruposDataTable)
        End Get
    End Property

    Public ReadOnly Property caixa_outrasoperacoes() As caixa_outrasoperacoesDataTable
        Get
            Return CType(MyBase.Tables("caixa_outrasoperacoes"), caixa_outrasoperacoesDataTable)
        End Get
    End Property

    Public ReadOnly Property caixa_venda() As caixa_vendaDataTable
        Get
            Return CType(MyBase.Tables("caixa_venda"), caixa_vendaDataTable)
        End Get
    End Property

    Public ReadOnly Property caixa_vendedores() As caixa_vendedoresDataTable
        Get
            Return CType(MyBase.Tables("caixa_vendedores"), caixa_vendedoresDataTable)
        End Get
    End Property

    Public ReadOnly Property dinheiro() As dinheiroDataTable
        Get
            Return CType(MyBase.Tables("dinheiro"), dinheiroDataTable)
        End Get
    End Property

    Public ReadOnly Property outras_dinheiro() As outras_dinheiroDataTable
        Get
            Return CType(MyBase.Tables("outras_dinheiro"), outras_dinheiroDataTable)
        End Get
    End Property

    Public ReadOnly Property relatorio_faltas() As relatorio_faltasDataTable
        Get
            Return CType(MyBase.Tables("relatorio_faltas"), relatorio_faltasDataTable)
        End Get
    End Property

    ' Register closing report: the header and cash lines impressao_caixa fills before the preview.
    Public Class caixa_cabecDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("caixa_cabec")
            For Each wc_coluna As String In {"sigla", "estacao", "hrabre", "hrfecha", "status", "usuario", "datahora"}
                Me.Columns.Add(wc_coluna, GetType(String))
            Next
            Me.Columns.Add("dtabre", GetType(Date))
            Me.Columns.Add("dtfecha", GetType(Date))
        End Sub
    End Class

    Public Class caixa_dinheiroDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("caixa_dinheiro")
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("qtd", GetType(Integer))
            Me.Columns.Add("valor", GetType(Decimal))
        End Sub
    End Class

    Public Delegate Sub caixa_cartoesRowChangeEventHandler(ByVal sender As Object, ByVal e As caixa_cartoesRowChangeEvent)

    Partial Public Class caixa_cartoesDataTable
        Inherits Global.System.Data.TypedTableBase(Of caixa_cartoesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "caixa_cartoes"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As caixa_cartoesRow
            Get
                Return CType(Me.Rows(index), caixa_cartoesRow)
            End Get
        End Property

        Public Event caixa_cartoesRowChanging As caixa_cartoesRowChangeEventHandler
        Public Event caixa_cartoesRowChanged As caixa_cartoesRowChangeEventHandler
        Public Event caixa_cartoesRowDeleting As caixa_cartoesRowChangeEventHandler
        Public Event caixa_cartoesRowDeleted As caixa_cartoesRowChangeEventHandler

        Public Function Newcaixa_cartoesRow() As caixa_cartoesRow
            Return CType(Me.NewRow, caixa_cartoesRow)
        End Function

        Public Sub Addcaixa_cartoesRow(ByVal row As caixa_cartoesRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New caixa_cartoesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(caixa_cartoesRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent caixa_cartoesRowChanging(Me, New caixa_cartoesRowChangeEvent(CType(e.Row, caixa_cartoesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent caixa_cartoesRowChanged(Me, New caixa_cartoesRowChangeEvent(CType(e.Row, caixa_cartoesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent caixa_cartoesRowDeleting(Me, New caixa_cartoesRowChangeEvent(CType(e.Row, caixa_cartoesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent caixa_cartoesRowDeleted(Me, New caixa_cartoesRowChangeEvent(CType(e.Row, caixa_cartoesRow), e.Action))
        End Sub
    End Class

    Partial Public Class caixa_cartoesRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class caixa_cartoesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As caixa_cartoesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As caixa_cartoesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As caixa_cartoesRow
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

    Public Delegate Sub caixa_formasRowChangeEventHandler(ByVal sender As Object, ByVal e As caixa_formasRowChangeEvent)

    Partial Public Class caixa_formasDataTable
        Inherits Global.System.Data.TypedTableBase(Of caixa_formasRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "caixa_formas"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As caixa_formasRow
            Get
                Return CType(Me.Rows(index), caixa_formasRow)
            End Get
        End Property

        Public Event caixa_formasRowChanging As caixa_formasRowChangeEventHandler
        Public Event caixa_formasRowChanged As caixa_formasRowChangeEventHandler
        Public Event caixa_formasRowDeleting As caixa_formasRowChangeEventHandler
        Public Event caixa_formasRowDeleted As caixa_formasRowChangeEventHandler

        Public Function Newcaixa_formasRow() As caixa_formasRow
            Return CType(Me.NewRow, caixa_formasRow)
        End Function

        Public Sub Addcaixa_formasRow(ByVal row As caixa_formasRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New caixa_formasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(caixa_formasRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent caixa_formasRowChanging(Me, New caixa_formasRowChangeEvent(CType(e.Row, caixa_formasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent caixa_formasRowChanged(Me, New caixa_formasRowChangeEvent(CType(e.Row, caixa_formasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent caixa_formasRowDeleting(Me, New caixa_formasRowChangeEvent(CType(e.Row, caixa_formasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent caixa_formasRowDeleted(Me, New caixa_formasRowChangeEvent(CType(e.Row, caixa_formasRow), e.Action))
        End Sub
    End Class

    Partial Public Class caixa_formasRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class caixa_formasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As caixa_formasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As caixa_formasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As caixa_formasRow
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

    Partial Public Class caixa_gruposDataTable
        Inherits Global.System.Data.TypedTableBase(Of caixa_gruposRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "caixa_grupos"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As caixa_gruposRow
            Get
                Return CType(Me.Rows(index), caixa_gruposRow)
            End Get
        End Property

        Public Event caixa_gruposRowChanging As caixa_gruposRowChangeEventHandler
        Public Event caixa_gruposRowChanged As caixa_gruposRowChangeEventHandler
        Public Event caixa_gruposRowDeleting As caixa_gruposRowChangeEventHandler
        Public Event caixa_gruposRowDeleted As caixa_gruposRowChangeEventHandler

        Public Function Newcaixa_gruposRow() As caixa_gruposRow
            Return CType(Me.NewRow, caixa_gruposRow)
        End Function

        Public Sub Addcaixa_gruposRow(ByVal row As caixa_gruposRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New caixa_gruposRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(caixa_gruposRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent caixa_gruposRowChanging(Me, New caixa_gruposRowChangeEvent(CType(e.Row, caixa_gruposRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent caixa_gruposRowChanged(Me, New caixa_gruposRowChangeEvent(CType(e.Row, caixa_gruposRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent caixa_gruposRowDeleting(Me, New caixa_gruposRowChangeEvent(CType(e.Row, caixa_gruposRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent caixa_gruposRowDeleted(Me, New caixa_gruposRowChangeEvent(CType(e.Row, caixa_gruposRow), e.Action))
        End Sub
    End Class



    Partial Public Class caixa_outrasoperacoesDataTable
        Inherits Global.System.Data.TypedTableBase(Of caixa_outrasoperacoesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "caixa_outrasoperacoes"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("qtd", GetType(Integer))
            Me.Columns.Add("valor", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("descricao")
            End Get
        End Property

        Public ReadOnly Property qtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("qtd")
            End Get
        End Property

        Public ReadOnly Property valorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("valor")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As caixa_outrasoperacoesRow
            Get
                Return CType(Me.Rows(index), caixa_outrasoperacoesRow)
            End Get
        End Property

        Public Event caixa_outrasoperacoesRowChanging As caixa_outrasoperacoesRowChangeEventHandler
        Public Event caixa_outrasoperacoesRowChanged As caixa_outrasoperacoesRowChangeEventHandler
        Public Event caixa_outrasoperacoesRowDeleting As caixa_outrasoperacoesRowChangeEventHandler
        Public Event caixa_outrasoperacoesRowDeleted As caixa_outrasoperacoesRowChangeEventHandler

        Public Function Newcaixa_outrasoperacoesRow() As caixa_outrasoperacoesRow
            Return CType(Me.NewRow, caixa_outrasoperacoesRow)
        End Function

        Public Sub Addcaixa_outrasoperacoesRow(ByVal row As caixa_outrasoperacoesRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New caixa_outrasoperacoesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(caixa_outrasoperacoesRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent caixa_outrasoperacoesRowChanging(Me, New caixa_outrasoperacoesRowChangeEvent(CType(e.Row, caixa_outrasoperacoesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent caixa_outrasoperacoesRowChanged(Me, New caixa_outrasoperacoesRowChangeEvent(CType(e.Row, caixa_outrasoperacoesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent caixa_outrasoperacoesRowDeleting(Me, New caixa_outrasoperacoesRowChangeEvent(CType(e.Row, caixa_outrasoperacoesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent caixa_outrasoperacoesRowDeleted(Me, New caixa_outrasoperacoesRowChangeEvent(CType(e.Row, caixa_outrasoperacoesRow), e.Action))
        End Sub
    End Class



    Partial Public Class caixa_vendaDataTable
        Inherits Global.System.Data.TypedTableBase(Of caixa_vendaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "caixa_venda"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("qtd", GetType(Integer))
            Me.Columns.Add("valor", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("descricao")
            End Get
        End Property

        Public ReadOnly Property qtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("qtd")
            End Get
        End Property

        Public ReadOnly Property valorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("valor")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As caixa_vendaRow
            Get
                Return CType(Me.Rows(index), caixa_vendaRow)
            End Get
        End Property

        Public Event caixa_vendaRowChanging As caixa_vendaRowChangeEventHandler
        Public Event caixa_vendaRowChanged As caixa_vendaRowChangeEventHandler
        Public Event caixa_vendaRowDeleting As caixa_vendaRowChangeEventHandler
        Public Event caixa_vendaRowDeleted As caixa_vendaRowChangeEventHandler

        Public Function Newcaixa_vendaRow() As caixa_vendaRow
            Return CType(Me.NewRow, caixa_vendaRow)
        End Function

        Public Sub Addcaixa_vendaRow(ByVal row As caixa_vendaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New caixa_vendaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(caixa_vendaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent caixa_vendaRowChanging(Me, New caixa_vendaRowChangeEvent(CType(e.Row, caixa_vendaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent caixa_vendaRowChanged(Me, New caixa_vendaRowChangeEvent(CType(e.Row, caixa_vendaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent caixa_vendaRowDeleting(Me, New caixa_vendaRowChangeEvent(CType(e.Row, caixa_vendaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent caixa_vendaRowDeleted(Me, New caixa_vendaRowChangeEvent(CType(e.Row, caixa_vendaRow), e.Action))
        End Sub
    End Class



    Public Delegate Sub caixa_vendedoresRowChangeEventHandler(ByVal sender As Object, ByVal e As caixa_vendedoresRowChangeEvent)

    Partial Public Class caixa_vendedoresDataTable
        Inherits Global.System.Data.TypedTableBase(Of caixa_vendedoresRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "caixa_vendedores"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As caixa_vendedoresRow
            Get
                Return CType(Me.Rows(index), caixa_vendedoresRow)
            End Get
        End Property

        Public Event caixa_vendedoresRowChanging As caixa_vendedoresRowChangeEventHandler
        Public Event caixa_vendedoresRowChanged As caixa_vendedoresRowChangeEventHandler
        Public Event caixa_vendedoresRowDeleting As caixa_vendedoresRowChangeEventHandler
        Public Event caixa_vendedoresRowDeleted As caixa_vendedoresRowChangeEventHandler

        Public Function Newcaixa_vendedoresRow() As caixa_vendedoresRow
            Return CType(Me.NewRow, caixa_vendedoresRow)
        End Function

        Public Sub Addcaixa_vendedoresRow(ByVal row As caixa_vendedoresRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New caixa_vendedoresRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(caixa_vendedoresRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent caixa_vendedoresRowChanging(Me, New caixa_vendedoresRowChangeEvent(CType(e.Row, caixa_vendedoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent caixa_vendedoresRowChanged(Me, New caixa_vendedoresRowChangeEvent(CType(e.Row, caixa_vendedoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent caixa_vendedoresRowDeleting(Me, New caixa_vendedoresRowChangeEvent(CType(e.Row, caixa_vendedoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent caixa_vendedoresRowDeleted(Me, New caixa_vendedoresRowChangeEvent(CType(e.Row, caixa_vendedoresRow), e.Action))
        End Sub
    End Class

    Partial Public Class caixa_vendedoresRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class caixa_vendedoresRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As caixa_vendedoresRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As caixa_vendedoresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As caixa_vendedoresRow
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

    Public Delegate Sub dinheiroRowChangeEventHandler(ByVal sender As Object, ByVal e As dinheiroRowChangeEvent)

    Partial Public Class dinheiroDataTable
        Inherits Global.System.Data.TypedTableBase(Of dinheiroRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "dinheiro"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As dinheiroRow
            Get
                Return CType(Me.Rows(index), dinheiroRow)
            End Get
        End Property

        Public Event dinheiroRowChanging As dinheiroRowChangeEventHandler
        Public Event dinheiroRowChanged As dinheiroRowChangeEventHandler
        Public Event dinheiroRowDeleting As dinheiroRowChangeEventHandler
        Public Event dinheiroRowDeleted As dinheiroRowChangeEventHandler

        Public Function NewdinheiroRow() As dinheiroRow
            Return CType(Me.NewRow, dinheiroRow)
        End Function

        Public Sub AdddinheiroRow(ByVal row As dinheiroRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dinheiroRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dinheiroRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dinheiroRowChanging(Me, New dinheiroRowChangeEvent(CType(e.Row, dinheiroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dinheiroRowChanged(Me, New dinheiroRowChangeEvent(CType(e.Row, dinheiroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dinheiroRowDeleting(Me, New dinheiroRowChangeEvent(CType(e.Row, dinheiroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dinheiroRowDeleted(Me, New dinheiroRowChangeEvent(CType(e.Row, dinheiroRow), e.Action))
        End Sub
    End Class

    Partial Public Class dinheiroRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class dinheiroRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As dinheiroRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As dinheiroRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As dinheiroRow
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

    Public Delegate Sub outras_dinheiroRowChangeEventHandler(ByVal sender As Object, ByVal e As outras_dinheiroRowChangeEvent)

    Partial Public Class outras_dinheiroDataTable
        Inherits Global.System.Data.TypedTableBase(Of outras_dinheiroRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "outras_dinheiro"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As outras_dinheiroRow
            Get
                Return CType(Me.Rows(index), outras_dinheiroRow)
            End Get
        End Property

        Public Event outras_dinheiroRowChanging As outras_dinheiroRowChangeEventHandler
        Public Event outras_dinheiroRowChanged As outras_dinheiroRowChangeEventHandler
        Public Event outras_dinheiroRowDeleting As outras_dinheiroRowChangeEventHandler
        Public Event outras_dinheiroRowDeleted As outras_dinheiroRowChangeEventHandler

        Public Function Newoutras_dinheiroRow() As outras_dinheiroRow
            Return CType(Me.NewRow, outras_dinheiroRow)
        End Function

        Public Sub Addoutras_dinheiroRow(ByVal row As outras_dinheiroRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New outras_dinheiroRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(outras_dinheiroRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent outras_dinheiroRowChanging(Me, New outras_dinheiroRowChangeEvent(CType(e.Row, outras_dinheiroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent outras_dinheiroRowChanged(Me, New outras_dinheiroRowChangeEvent(CType(e.Row, outras_dinheiroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent outras_dinheiroRowDeleting(Me, New outras_dinheiroRowChangeEvent(CType(e.Row, outras_dinheiroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent outras_dinheiroRowDeleted(Me, New outras_dinheiroRowChangeEvent(CType(e.Row, outras_dinheiroRow), e.Action))
        End Sub
    End Class

    Partial Public Class outras_dinheiroRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class outras_dinheiroRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As outras_dinheiroRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As outras_dinheiroRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As outras_dinheiroRow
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
