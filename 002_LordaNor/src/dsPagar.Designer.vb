Option Strict Off
Option Explicit On

Partial Public Class dsPagar
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsPagar"
        Me.Namespace = "http://tempuri.org/dsPagar.xsd"
        MyBase.Tables.Add(New cp_ccustoDataTable)
        MyBase.Tables.Add(New cp_subgrupoDREDataTable)
        MyBase.Tables.Add(New cp_grupoDataTable)
        MyBase.Tables.Add(New titulos_abertoDataTable)
        MyBase.Tables.Add(New seleciona_grupoDataTable)
        MyBase.Tables.Add(New cp_tituloDataTable)
        MyBase.Tables.Add(New cp_localtituloDataTable)
        MyBase.Tables.Add(New cp_formapagtoDataTable)
        MyBase.Tables.Add(New cp_contacorrenteDataTable)
        MyBase.Tables.Add(New lista_pedidoDataTable)
        MyBase.Tables.Add(New despesas_acumuladasDataTable)
        MyBase.Tables.Add(New despesas_acumuladas_fornecedorDataTable)
        MyBase.Tables.Add(New titulos_pagosDataTable)
        MyBase.Tables.Add(New ultimos_pagamentosDataTable)
        MyBase.Tables.Add(New consulta_provisaoDataTable)
        MyBase.Tables.Add(New relacao_rateioDataTable)
        MyBase.Tables.Add(New cp_subgrupoDataTable)
        MyBase.Tables.Add(New consulta_cnotaDataTable)
        MyBase.Tables.Add(New provisoes_abertoDataTable)
        MyBase.Tables.Add(New grafico_grupoDataTable)
        MyBase.Tables.Add(New consulta_pedidoDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property cp_ccusto() As cp_ccustoDataTable
        Get
            Return CType(MyBase.Tables("cp_ccusto"), cp_ccustoDataTable)
        End Get
    End Property

    Public ReadOnly Property cp_subgrupoDRE() As cp_subgrupoDREDataTable
        Get
            Return CType(MyBase.Tables("cp_subgrupoDRE"), cp_subgrupoDREDataTable)
        End Get
    End Property

    Public ReadOnly Property cp_grupo() As cp_grupoDataTable
        Get
            Return CType(MyBase.Tables("cp_grupo"), cp_grupoDataTable)
        End Get
    End Property

    Public ReadOnly Property titulos_aberto() As titulos_abertoDataTable
        Get
            Return CType(MyBase.Tables("titulos_aberto"), titulos_abertoDataTable)
        End Get
    End Property

    Public ReadOnly Property seleciona_grupo() As seleciona_grupoDataTable
        Get
            Return CType(MyBase.Tables("seleciona_grupo"), seleciona_grupoDataTable)
        End Get
    End Property

    Public ReadOnly Property cp_titulo() As cp_tituloDataTable
        Get
            Return CType(MyBase.Tables("cp_titulo"), cp_tituloDataTable)
        End Get
    End Property

    Public ReadOnly Property cp_localtitulo() As cp_localtituloDataTable
        Get
            Return CType(MyBase.Tables("cp_localtitulo"), cp_localtituloDataTable)
        End Get
    End Property

    Public ReadOnly Property cp_formapagto() As cp_formapagtoDataTable
        Get
            Return CType(MyBase.Tables("cp_formapagto"), cp_formapagtoDataTable)
        End Get
    End Property

    Public ReadOnly Property cp_contacorrente() As cp_contacorrenteDataTable
        Get
            Return CType(MyBase.Tables("cp_contacorrente"), cp_contacorrenteDataTable)
        End Get
    End Property

    Public ReadOnly Property lista_pedido() As lista_pedidoDataTable
        Get
            Return CType(MyBase.Tables("lista_pedido"), lista_pedidoDataTable)
        End Get
    End Property

    Public ReadOnly Property despesas_acumuladas() As despesas_acumuladasDataTable
        Get
            Return CType(MyBase.Tables("despesas_acumuladas"), despesas_acumuladasDataTable)
        End Get
    End Property

    Public ReadOnly Property despesas_acumuladas_fornecedor() As despesas_acumuladas_fornecedorDataTable
        Get
            Return CType(MyBase.Tables("despesas_acumuladas_fornecedor"), despesas_acumuladas_fornecedorDataTable)
        End Get
    End Property

    Public ReadOnly Property titulos_pagos() As titulos_pagosDataTable
        Get
            Return CType(MyBase.Tables("titulos_pagos"), titulos_pagosDataTable)
        End Get
    End Property

    Public ReadOnly Property ultimos_pagamentos() As ultimos_pagamentosDataTable
        Get
            Return CType(MyBase.Tables("ultimos_pagamentos"), ultimos_pagamentosDataTable)
        End Get
    End Property

    Public ReadOnly Property consulta_provisao() As consulta_provisaoDataTable
        Get
            Return CType(MyBase.Tables("consulta_provisao"), consulta_provisaoDataTable)
        End Get
    End Property

    Public ReadOnly Property relacao_rateio() As relacao_rateioDataTable
        Get
            Return CType(MyBase.Tables("relacao_rateio"), relacao_rateioDataTable)
        End Get
    End Property

    Public ReadOnly Property cp_subgrupo() As cp_subgrupoDataTable
        Get
            Return CType(MyBase.Tables("cp_subgrupo"), cp_subgrupoDataTable)
        End Get
    End Property

    Public ReadOnly Property consulta_cnota() As consulta_cnotaDataTable
        Get
            Return CType(MyBase.Tables("consulta_cnota"), consulta_cnotaDataTable)
        End Get
    End Property

    Public ReadOnly Property provisoes_aberto() As provisoes_abertoDataTable
        Get
            Return CType(MyBase.Tables("provisoes_aberto"), provisoes_abertoDataTable)
        End Get
    End Property

    Public ReadOnly Property grafico_grupo() As grafico_grupoDataTable
        Get
            Return CType(MyBase.Tables("grafico_grupo"), grafico_grupoDataTable)
        End Get
    End Property

    Public ReadOnly Property consulta_pedido() As consulta_pedidoDataTable
        Get
            Return CType(MyBase.Tables("consulta_pedido"), consulta_pedidoDataTable)
        End Get
    End Property

    Public Delegate Sub cp_ccustoRowChangeEventHandler(ByVal sender As Object, ByVal e As cp_ccustoRowChangeEvent)

    Partial Public Class cp_ccustoDataTable
        Inherits Global.System.Data.TypedTableBase(Of cp_ccustoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "cp_ccusto"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("cod_loja", GetType(Integer))
            Me.Columns.Add("vlrateio", GetType(Decimal))
            Me.Columns.Add("ativo", GetType(Boolean))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("ok", GetType(Boolean))
            Me.Columns.Add("valor", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As cp_ccustoRow
            Get
                Return CType(Me.Rows(index), cp_ccustoRow)
            End Get
        End Property

        Public Event cp_ccustoRowChanging As cp_ccustoRowChangeEventHandler
        Public Event cp_ccustoRowChanged As cp_ccustoRowChangeEventHandler
        Public Event cp_ccustoRowDeleting As cp_ccustoRowChangeEventHandler
        Public Event cp_ccustoRowDeleted As cp_ccustoRowChangeEventHandler

        Public Function Newcp_ccustoRow() As cp_ccustoRow
            Return CType(Me.NewRow, cp_ccustoRow)
        End Function

        Public Sub Addcp_ccustoRow(ByVal row As cp_ccustoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cp_ccustoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cp_ccustoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent cp_ccustoRowChanging(Me, New cp_ccustoRowChangeEvent(CType(e.Row, cp_ccustoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cp_ccustoRowChanged(Me, New cp_ccustoRowChangeEvent(CType(e.Row, cp_ccustoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent cp_ccustoRowDeleting(Me, New cp_ccustoRowChangeEvent(CType(e.Row, cp_ccustoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cp_ccustoRowDeleted(Me, New cp_ccustoRowChangeEvent(CType(e.Row, cp_ccustoRow), e.Action))
        End Sub
    End Class

    Partial Public Class cp_ccustoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class cp_ccustoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cp_ccustoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cp_ccustoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cp_ccustoRow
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

    Public Delegate Sub cp_subgrupoDRERowChangeEventHandler(ByVal sender As Object, ByVal e As cp_subgrupoDRERowChangeEvent)

    Partial Public Class cp_subgrupoDREDataTable
        Inherits Global.System.Data.TypedTableBase(Of cp_subgrupoDRERow)

        Public Sub New()
            MyBase.New
            Me.TableName = "cp_subgrupoDRE"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As cp_subgrupoDRERow
            Get
                Return CType(Me.Rows(index), cp_subgrupoDRERow)
            End Get
        End Property

        Public Event cp_subgrupoDRERowChanging As cp_subgrupoDRERowChangeEventHandler
        Public Event cp_subgrupoDRERowChanged As cp_subgrupoDRERowChangeEventHandler
        Public Event cp_subgrupoDRERowDeleting As cp_subgrupoDRERowChangeEventHandler
        Public Event cp_subgrupoDRERowDeleted As cp_subgrupoDRERowChangeEventHandler

        Public Function Newcp_subgrupoDRERow() As cp_subgrupoDRERow
            Return CType(Me.NewRow, cp_subgrupoDRERow)
        End Function

        Public Sub Addcp_subgrupoDRERow(ByVal row As cp_subgrupoDRERow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cp_subgrupoDRERow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cp_subgrupoDRERow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent cp_subgrupoDRERowChanging(Me, New cp_subgrupoDRERowChangeEvent(CType(e.Row, cp_subgrupoDRERow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cp_subgrupoDRERowChanged(Me, New cp_subgrupoDRERowChangeEvent(CType(e.Row, cp_subgrupoDRERow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent cp_subgrupoDRERowDeleting(Me, New cp_subgrupoDRERowChangeEvent(CType(e.Row, cp_subgrupoDRERow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cp_subgrupoDRERowDeleted(Me, New cp_subgrupoDRERowChangeEvent(CType(e.Row, cp_subgrupoDRERow), e.Action))
        End Sub
    End Class

    Partial Public Class cp_subgrupoDRERow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class cp_subgrupoDRERowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cp_subgrupoDRERow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cp_subgrupoDRERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cp_subgrupoDRERow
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

    Public Delegate Sub cp_grupoRowChangeEventHandler(ByVal sender As Object, ByVal e As cp_grupoRowChangeEvent)

    Partial Public Class cp_grupoDataTable
        Inherits Global.System.Data.TypedTableBase(Of cp_grupoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "cp_grupo"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("ativo", GetType(Boolean))
            Me.Columns.Add("valor", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As cp_grupoRow
            Get
                Return CType(Me.Rows(index), cp_grupoRow)
            End Get
        End Property

        Public Event cp_grupoRowChanging As cp_grupoRowChangeEventHandler
        Public Event cp_grupoRowChanged As cp_grupoRowChangeEventHandler
        Public Event cp_grupoRowDeleting As cp_grupoRowChangeEventHandler
        Public Event cp_grupoRowDeleted As cp_grupoRowChangeEventHandler

        Public Function Newcp_grupoRow() As cp_grupoRow
            Return CType(Me.NewRow, cp_grupoRow)
        End Function

        Public Sub Addcp_grupoRow(ByVal row As cp_grupoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cp_grupoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cp_grupoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent cp_grupoRowChanging(Me, New cp_grupoRowChangeEvent(CType(e.Row, cp_grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cp_grupoRowChanged(Me, New cp_grupoRowChangeEvent(CType(e.Row, cp_grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent cp_grupoRowDeleting(Me, New cp_grupoRowChangeEvent(CType(e.Row, cp_grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cp_grupoRowDeleted(Me, New cp_grupoRowChangeEvent(CType(e.Row, cp_grupoRow), e.Action))
        End Sub
    End Class

    Partial Public Class cp_grupoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class cp_grupoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cp_grupoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cp_grupoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cp_grupoRow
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

    Public Delegate Sub titulos_abertoRowChangeEventHandler(ByVal sender As Object, ByVal e As titulos_abertoRowChangeEvent)

    Partial Public Class titulos_abertoDataTable
        Inherits Global.System.Data.TypedTableBase(Of titulos_abertoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "titulos_aberto"
            Me.BeginInit
            Me.Columns.Add("fornecedor_descricao", GetType(String))
            Me.Columns.Add("ccusto_descricao", GetType(String))
            Me.Columns.Add("grupo_descricao", GetType(String))
            Me.Columns.Add("subgrupo_descricao", GetType(String))
            Me.Columns.Add("localtitulo_descricao", GetType(String))
            Me.Columns.Add("dtvencimento", GetType(Date))
            Me.Columns.Add("titulo", GetType(String))
            Me.Columns.Add("nparcela", GetType(Integer))
            Me.Columns.Add("vloriginal", GetType(Decimal))
            Me.Columns.Add("extra", GetType(String))
            Me.Columns.Add("vldesconto", GetType(Decimal))
            Me.Columns.Add("documento", GetType(String))
            Me.Columns.Add("nota", GetType(String))
            Me.Columns.Add("dtemissao", GetType(Date))
            Me.Columns.Add("vlbruto", GetType(Decimal))
            Me.Columns.Add("vldesconto1", GetType(Decimal))
            Me.Columns.Add("vlliquido", GetType(Decimal))
            Me.Columns.Add("automatico", GetType(String))
            Me.Columns.Add("cod_nota", GetType(Integer))
            Me.Columns.Add("obs", GetType(String))
            Me.Columns.Add("cod_statusconferenciatitulo", GetType(Integer))
            Me.Columns.Add("vljuros", GetType(Decimal))
            Me.Columns.Add("cod_cc", GetType(Integer))
            Me.Columns.Add("cnpj", GetType(String))
            Me.Columns.Add("razao", GetType(String))
            Me.Columns.Add("dtincidencia", GetType(Date))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As titulos_abertoRow
            Get
                Return CType(Me.Rows(index), titulos_abertoRow)
            End Get
        End Property

        Public Event titulos_abertoRowChanging As titulos_abertoRowChangeEventHandler
        Public Event titulos_abertoRowChanged As titulos_abertoRowChangeEventHandler
        Public Event titulos_abertoRowDeleting As titulos_abertoRowChangeEventHandler
        Public Event titulos_abertoRowDeleted As titulos_abertoRowChangeEventHandler

        Public Function Newtitulos_abertoRow() As titulos_abertoRow
            Return CType(Me.NewRow, titulos_abertoRow)
        End Function

        Public Sub Addtitulos_abertoRow(ByVal row As titulos_abertoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New titulos_abertoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(titulos_abertoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent titulos_abertoRowChanging(Me, New titulos_abertoRowChangeEvent(CType(e.Row, titulos_abertoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent titulos_abertoRowChanged(Me, New titulos_abertoRowChangeEvent(CType(e.Row, titulos_abertoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent titulos_abertoRowDeleting(Me, New titulos_abertoRowChangeEvent(CType(e.Row, titulos_abertoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent titulos_abertoRowDeleted(Me, New titulos_abertoRowChangeEvent(CType(e.Row, titulos_abertoRow), e.Action))
        End Sub
    End Class

    Partial Public Class titulos_abertoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class titulos_abertoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As titulos_abertoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As titulos_abertoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As titulos_abertoRow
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

    Public Delegate Sub seleciona_grupoRowChangeEventHandler(ByVal sender As Object, ByVal e As seleciona_grupoRowChangeEvent)

    Partial Public Class seleciona_grupoDataTable
        Inherits Global.System.Data.TypedTableBase(Of seleciona_grupoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "seleciona_grupo"
            Me.BeginInit
            Me.Columns.Add("descricao_grupo", GetType(String))
            Me.Columns.Add("descricao_subgrupo", GetType(String))
            Me.Columns.Add("descricao_completa", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As seleciona_grupoRow
            Get
                Return CType(Me.Rows(index), seleciona_grupoRow)
            End Get
        End Property

        Public Event seleciona_grupoRowChanging As seleciona_grupoRowChangeEventHandler
        Public Event seleciona_grupoRowChanged As seleciona_grupoRowChangeEventHandler
        Public Event seleciona_grupoRowDeleting As seleciona_grupoRowChangeEventHandler
        Public Event seleciona_grupoRowDeleted As seleciona_grupoRowChangeEventHandler

        Public Function Newseleciona_grupoRow() As seleciona_grupoRow
            Return CType(Me.NewRow, seleciona_grupoRow)
        End Function

        Public Sub Addseleciona_grupoRow(ByVal row As seleciona_grupoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seleciona_grupoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seleciona_grupoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent seleciona_grupoRowChanging(Me, New seleciona_grupoRowChangeEvent(CType(e.Row, seleciona_grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent seleciona_grupoRowChanged(Me, New seleciona_grupoRowChangeEvent(CType(e.Row, seleciona_grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent seleciona_grupoRowDeleting(Me, New seleciona_grupoRowChangeEvent(CType(e.Row, seleciona_grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent seleciona_grupoRowDeleted(Me, New seleciona_grupoRowChangeEvent(CType(e.Row, seleciona_grupoRow), e.Action))
        End Sub
    End Class

    Partial Public Class seleciona_grupoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class seleciona_grupoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As seleciona_grupoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As seleciona_grupoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As seleciona_grupoRow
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

    Public Delegate Sub cp_tituloRowChangeEventHandler(ByVal sender As Object, ByVal e As cp_tituloRowChangeEvent)

    Partial Public Class cp_tituloDataTable
        Inherits Global.System.Data.TypedTableBase(Of cp_tituloRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "cp_titulo"
            Me.BeginInit
            Me.Columns.Add("nparcela", GetType(Integer))
            Me.Columns.Add("titulo", GetType(String))
            Me.Columns.Add("dtvencimento", GetType(Date))
            Me.Columns.Add("vloriginal", GetType(Decimal))
            Me.Columns.Add("vldesconto", GetType(Decimal))
            Me.Columns.Add("cod_local", GetType(Integer))
            Me.Columns.Add("extra", GetType(String))
            Me.Columns.Add("dtpagamento", GetType(Date))
            Me.Columns.Add("cod_formapagto", GetType(Integer))
            Me.Columns.Add("cod_cc", GetType(Integer))
            Me.Columns.Add("vlpago", GetType(Decimal))
            Me.Columns.Add("documento", GetType(String))
            Me.Columns.Add("cod_status", GetType(Integer))
            Me.Columns.Add("vljuros", GetType(Decimal))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("cod_nota", GetType(Integer))
            Me.Columns.Add("dtincidencia", GetType(Date))
            Me.Columns.Add("cod_usuariobaixa", GetType(Integer))
            Me.Columns.Add("cod_statusconferenciatitulo", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As cp_tituloRow
            Get
                Return CType(Me.Rows(index), cp_tituloRow)
            End Get
        End Property

        Public Event cp_tituloRowChanging As cp_tituloRowChangeEventHandler
        Public Event cp_tituloRowChanged As cp_tituloRowChangeEventHandler
        Public Event cp_tituloRowDeleting As cp_tituloRowChangeEventHandler
        Public Event cp_tituloRowDeleted As cp_tituloRowChangeEventHandler

        Public Function Newcp_tituloRow() As cp_tituloRow
            Return CType(Me.NewRow, cp_tituloRow)
        End Function

        Public Sub Addcp_tituloRow(ByVal row As cp_tituloRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cp_tituloRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cp_tituloRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent cp_tituloRowChanging(Me, New cp_tituloRowChangeEvent(CType(e.Row, cp_tituloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cp_tituloRowChanged(Me, New cp_tituloRowChangeEvent(CType(e.Row, cp_tituloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent cp_tituloRowDeleting(Me, New cp_tituloRowChangeEvent(CType(e.Row, cp_tituloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cp_tituloRowDeleted(Me, New cp_tituloRowChangeEvent(CType(e.Row, cp_tituloRow), e.Action))
        End Sub
    End Class

    Partial Public Class cp_tituloRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class cp_tituloRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cp_tituloRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cp_tituloRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cp_tituloRow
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

    Public Delegate Sub cp_localtituloRowChangeEventHandler(ByVal sender As Object, ByVal e As cp_localtituloRowChangeEvent)

    Partial Public Class cp_localtituloDataTable
        Inherits Global.System.Data.TypedTableBase(Of cp_localtituloRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "cp_localtitulo"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As cp_localtituloRow
            Get
                Return CType(Me.Rows(index), cp_localtituloRow)
            End Get
        End Property

        Public Event cp_localtituloRowChanging As cp_localtituloRowChangeEventHandler
        Public Event cp_localtituloRowChanged As cp_localtituloRowChangeEventHandler
        Public Event cp_localtituloRowDeleting As cp_localtituloRowChangeEventHandler
        Public Event cp_localtituloRowDeleted As cp_localtituloRowChangeEventHandler

        Public Function Newcp_localtituloRow() As cp_localtituloRow
            Return CType(Me.NewRow, cp_localtituloRow)
        End Function

        Public Sub Addcp_localtituloRow(ByVal row As cp_localtituloRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cp_localtituloRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cp_localtituloRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent cp_localtituloRowChanging(Me, New cp_localtituloRowChangeEvent(CType(e.Row, cp_localtituloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cp_localtituloRowChanged(Me, New cp_localtituloRowChangeEvent(CType(e.Row, cp_localtituloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent cp_localtituloRowDeleting(Me, New cp_localtituloRowChangeEvent(CType(e.Row, cp_localtituloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cp_localtituloRowDeleted(Me, New cp_localtituloRowChangeEvent(CType(e.Row, cp_localtituloRow), e.Action))
        End Sub
    End Class

    Partial Public Class cp_localtituloRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class cp_localtituloRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cp_localtituloRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cp_localtituloRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cp_localtituloRow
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

    Public Delegate Sub cp_formapagtoRowChangeEventHandler(ByVal sender As Object, ByVal e As cp_formapagtoRowChangeEvent)

    Partial Public Class cp_formapagtoDataTable
        Inherits Global.System.Data.TypedTableBase(Of cp_formapagtoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "cp_formapagto"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As cp_formapagtoRow
            Get
                Return CType(Me.Rows(index), cp_formapagtoRow)
            End Get
        End Property

        Public Event cp_formapagtoRowChanging As cp_formapagtoRowChangeEventHandler
        Public Event cp_formapagtoRowChanged As cp_formapagtoRowChangeEventHandler
        Public Event cp_formapagtoRowDeleting As cp_formapagtoRowChangeEventHandler
        Public Event cp_formapagtoRowDeleted As cp_formapagtoRowChangeEventHandler

        Public Function Newcp_formapagtoRow() As cp_formapagtoRow
            Return CType(Me.NewRow, cp_formapagtoRow)
        End Function

        Public Sub Addcp_formapagtoRow(ByVal row As cp_formapagtoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cp_formapagtoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cp_formapagtoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent cp_formapagtoRowChanging(Me, New cp_formapagtoRowChangeEvent(CType(e.Row, cp_formapagtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cp_formapagtoRowChanged(Me, New cp_formapagtoRowChangeEvent(CType(e.Row, cp_formapagtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent cp_formapagtoRowDeleting(Me, New cp_formapagtoRowChangeEvent(CType(e.Row, cp_formapagtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cp_formapagtoRowDeleted(Me, New cp_formapagtoRowChangeEvent(CType(e.Row, cp_formapagtoRow), e.Action))
        End Sub
    End Class

    Partial Public Class cp_formapagtoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class cp_formapagtoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cp_formapagtoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cp_formapagtoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cp_formapagtoRow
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

    Public Delegate Sub cp_contacorrenteRowChangeEventHandler(ByVal sender As Object, ByVal e As cp_contacorrenteRowChangeEvent)

    Partial Public Class cp_contacorrenteDataTable
        Inherits Global.System.Data.TypedTableBase(Of cp_contacorrenteRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "cp_contacorrente"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("ano_mes", GetType(String))
            Me.Columns.Add("valor", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As cp_contacorrenteRow
            Get
                Return CType(Me.Rows(index), cp_contacorrenteRow)
            End Get
        End Property

        Public Event cp_contacorrenteRowChanging As cp_contacorrenteRowChangeEventHandler
        Public Event cp_contacorrenteRowChanged As cp_contacorrenteRowChangeEventHandler
        Public Event cp_contacorrenteRowDeleting As cp_contacorrenteRowChangeEventHandler
        Public Event cp_contacorrenteRowDeleted As cp_contacorrenteRowChangeEventHandler

        Public Function Newcp_contacorrenteRow() As cp_contacorrenteRow
            Return CType(Me.NewRow, cp_contacorrenteRow)
        End Function

        Public Sub Addcp_contacorrenteRow(ByVal row As cp_contacorrenteRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cp_contacorrenteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cp_contacorrenteRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent cp_contacorrenteRowChanging(Me, New cp_contacorrenteRowChangeEvent(CType(e.Row, cp_contacorrenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cp_contacorrenteRowChanged(Me, New cp_contacorrenteRowChangeEvent(CType(e.Row, cp_contacorrenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent cp_contacorrenteRowDeleting(Me, New cp_contacorrenteRowChangeEvent(CType(e.Row, cp_contacorrenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cp_contacorrenteRowDeleted(Me, New cp_contacorrenteRowChangeEvent(CType(e.Row, cp_contacorrenteRow), e.Action))
        End Sub
    End Class

    Partial Public Class cp_contacorrenteRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class cp_contacorrenteRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cp_contacorrenteRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cp_contacorrenteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cp_contacorrenteRow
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

    Public Delegate Sub lista_pedidoRowChangeEventHandler(ByVal sender As Object, ByVal e As lista_pedidoRowChangeEvent)

    Partial Public Class lista_pedidoDataTable
        Inherits Global.System.Data.TypedTableBase(Of lista_pedidoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "lista_pedido"
            Me.BeginInit
            Me.Columns.Add("codigopedido", GetType(String))
            Me.Columns.Add("dtemissao", GetType(Date))
            Me.Columns.Add("vltotal", GetType(Decimal))
            Me.Columns.Add("cod_fornecedor_pedido", GetType(Integer))
            Me.Columns.Add("cod_fornecedor_nota", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As lista_pedidoRow
            Get
                Return CType(Me.Rows(index), lista_pedidoRow)
            End Get
        End Property

        Public Event lista_pedidoRowChanging As lista_pedidoRowChangeEventHandler
        Public Event lista_pedidoRowChanged As lista_pedidoRowChangeEventHandler
        Public Event lista_pedidoRowDeleting As lista_pedidoRowChangeEventHandler
        Public Event lista_pedidoRowDeleted As lista_pedidoRowChangeEventHandler

        Public Function Newlista_pedidoRow() As lista_pedidoRow
            Return CType(Me.NewRow, lista_pedidoRow)
        End Function

        Public Sub Addlista_pedidoRow(ByVal row As lista_pedidoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lista_pedidoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lista_pedidoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent lista_pedidoRowChanging(Me, New lista_pedidoRowChangeEvent(CType(e.Row, lista_pedidoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent lista_pedidoRowChanged(Me, New lista_pedidoRowChangeEvent(CType(e.Row, lista_pedidoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent lista_pedidoRowDeleting(Me, New lista_pedidoRowChangeEvent(CType(e.Row, lista_pedidoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent lista_pedidoRowDeleted(Me, New lista_pedidoRowChangeEvent(CType(e.Row, lista_pedidoRow), e.Action))
        End Sub
    End Class

    Partial Public Class lista_pedidoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class lista_pedidoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As lista_pedidoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As lista_pedidoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As lista_pedidoRow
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

    Public Delegate Sub despesas_acumuladasRowChangeEventHandler(ByVal sender As Object, ByVal e As despesas_acumuladasRowChangeEvent)

    Partial Public Class despesas_acumuladasDataTable
        Inherits Global.System.Data.TypedTableBase(Of despesas_acumuladasRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "despesas_acumuladas"
            Me.BeginInit
            Me.Columns.Add("grupo_descricao", GetType(String))
            Me.Columns.Add("subgrupo_descricao", GetType(String))
            Me.Columns.Add("valor", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As despesas_acumuladasRow
            Get
                Return CType(Me.Rows(index), despesas_acumuladasRow)
            End Get
        End Property

        Public Event despesas_acumuladasRowChanging As despesas_acumuladasRowChangeEventHandler
        Public Event despesas_acumuladasRowChanged As despesas_acumuladasRowChangeEventHandler
        Public Event despesas_acumuladasRowDeleting As despesas_acumuladasRowChangeEventHandler
        Public Event despesas_acumuladasRowDeleted As despesas_acumuladasRowChangeEventHandler

        Public Function Newdespesas_acumuladasRow() As despesas_acumuladasRow
            Return CType(Me.NewRow, despesas_acumuladasRow)
        End Function

        Public Sub Adddespesas_acumuladasRow(ByVal row As despesas_acumuladasRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New despesas_acumuladasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(despesas_acumuladasRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent despesas_acumuladasRowChanging(Me, New despesas_acumuladasRowChangeEvent(CType(e.Row, despesas_acumuladasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent despesas_acumuladasRowChanged(Me, New despesas_acumuladasRowChangeEvent(CType(e.Row, despesas_acumuladasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent despesas_acumuladasRowDeleting(Me, New despesas_acumuladasRowChangeEvent(CType(e.Row, despesas_acumuladasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent despesas_acumuladasRowDeleted(Me, New despesas_acumuladasRowChangeEvent(CType(e.Row, despesas_acumuladasRow), e.Action))
        End Sub
    End Class

    Partial Public Class despesas_acumuladasRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class despesas_acumuladasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As despesas_acumuladasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As despesas_acumuladasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As despesas_acumuladasRow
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

    Public Delegate Sub despesas_acumuladas_fornecedorRowChangeEventHandler(ByVal sender As Object, ByVal e As despesas_acumuladas_fornecedorRowChangeEvent)

    Partial Public Class despesas_acumuladas_fornecedorDataTable
        Inherits Global.System.Data.TypedTableBase(Of despesas_acumuladas_fornecedorRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "despesas_acumuladas_fornecedor"
            Me.BeginInit
            Me.Columns.Add("fantasia", GetType(String))
            Me.Columns.Add("grupo_descricao", GetType(String))
            Me.Columns.Add("subgrupo_descricao", GetType(String))
            Me.Columns.Add("valor", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As despesas_acumuladas_fornecedorRow
            Get
                Return CType(Me.Rows(index), despesas_acumuladas_fornecedorRow)
            End Get
        End Property

        Public Event despesas_acumuladas_fornecedorRowChanging As despesas_acumuladas_fornecedorRowChangeEventHandler
        Public Event despesas_acumuladas_fornecedorRowChanged As despesas_acumuladas_fornecedorRowChangeEventHandler
        Public Event despesas_acumuladas_fornecedorRowDeleting As despesas_acumuladas_fornecedorRowChangeEventHandler
        Public Event despesas_acumuladas_fornecedorRowDeleted As despesas_acumuladas_fornecedorRowChangeEventHandler

        Public Function Newdespesas_acumuladas_fornecedorRow() As despesas_acumuladas_fornecedorRow
            Return CType(Me.NewRow, despesas_acumuladas_fornecedorRow)
        End Function

        Public Sub Adddespesas_acumuladas_fornecedorRow(ByVal row As despesas_acumuladas_fornecedorRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New despesas_acumuladas_fornecedorRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(despesas_acumuladas_fornecedorRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent despesas_acumuladas_fornecedorRowChanging(Me, New despesas_acumuladas_fornecedorRowChangeEvent(CType(e.Row, despesas_acumuladas_fornecedorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent despesas_acumuladas_fornecedorRowChanged(Me, New despesas_acumuladas_fornecedorRowChangeEvent(CType(e.Row, despesas_acumuladas_fornecedorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent despesas_acumuladas_fornecedorRowDeleting(Me, New despesas_acumuladas_fornecedorRowChangeEvent(CType(e.Row, despesas_acumuladas_fornecedorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent despesas_acumuladas_fornecedorRowDeleted(Me, New despesas_acumuladas_fornecedorRowChangeEvent(CType(e.Row, despesas_acumuladas_fornecedorRow), e.Action))
        End Sub
    End Class

    Partial Public Class despesas_acumuladas_fornecedorRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class despesas_acumuladas_fornecedorRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As despesas_acumuladas_fornecedorRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As despesas_acumuladas_fornecedorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As despesas_acumuladas_fornecedorRow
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

    Public Delegate Sub titulos_pagosRowChangeEventHandler(ByVal sender As Object, ByVal e As titulos_pagosRowChangeEvent)

    Partial Public Class titulos_pagosDataTable
        Inherits Global.System.Data.TypedTableBase(Of titulos_pagosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "titulos_pagos"
            Me.BeginInit
            Me.Columns.Add("fornecedor_descricao", GetType(String))
            Me.Columns.Add("ccusto_descricao", GetType(String))
            Me.Columns.Add("grupo_descricao", GetType(String))
            Me.Columns.Add("subgrupo_descricao", GetType(String))
            Me.Columns.Add("localtitulo_descricao", GetType(String))
            Me.Columns.Add("dtvencimento", GetType(Date))
            Me.Columns.Add("titulo", GetType(String))
            Me.Columns.Add("nparcela", GetType(Integer))
            Me.Columns.Add("vloriginal", GetType(Decimal))
            Me.Columns.Add("contacorrente_descricao", GetType(String))
            Me.Columns.Add("formapagamento_descricao", GetType(String))
            Me.Columns.Add("dtpagamento", GetType(Date))
            Me.Columns.Add("vlpago", GetType(Decimal))
            Me.Columns.Add("vljuros", GetType(Decimal))
            Me.Columns.Add("extra", GetType(String))
            Me.Columns.Add("vldesconto", GetType(Decimal))
            Me.Columns.Add("documento", GetType(String))
            Me.Columns.Add("nota", GetType(String))
            Me.Columns.Add("dtemissao", GetType(Date))
            Me.Columns.Add("vlbruto", GetType(Decimal))
            Me.Columns.Add("vldesconto1", GetType(Decimal))
            Me.Columns.Add("vlliquido", GetType(Decimal))
            Me.Columns.Add("automatico", GetType(String))
            Me.Columns.Add("statustitulo_descricao", GetType(String))
            Me.Columns.Add("cod_nota", GetType(Integer))
            Me.Columns.Add("obs", GetType(String))
            Me.Columns.Add("chaveacesso", GetType(String))
            Me.Columns.Add("cnpj", GetType(String))
            Me.Columns.Add("fornecedor_razao", GetType(String))
            Me.Columns.Add("dtincidencia", GetType(Date))
            Me.Columns.Add("cod_usuariobaixa", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As titulos_pagosRow
            Get
                Return CType(Me.Rows(index), titulos_pagosRow)
            End Get
        End Property

        Public Event titulos_pagosRowChanging As titulos_pagosRowChangeEventHandler
        Public Event titulos_pagosRowChanged As titulos_pagosRowChangeEventHandler
        Public Event titulos_pagosRowDeleting As titulos_pagosRowChangeEventHandler
        Public Event titulos_pagosRowDeleted As titulos_pagosRowChangeEventHandler

        Public Function Newtitulos_pagosRow() As titulos_pagosRow
            Return CType(Me.NewRow, titulos_pagosRow)
        End Function

        Public Sub Addtitulos_pagosRow(ByVal row As titulos_pagosRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New titulos_pagosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(titulos_pagosRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent titulos_pagosRowChanging(Me, New titulos_pagosRowChangeEvent(CType(e.Row, titulos_pagosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent titulos_pagosRowChanged(Me, New titulos_pagosRowChangeEvent(CType(e.Row, titulos_pagosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent titulos_pagosRowDeleting(Me, New titulos_pagosRowChangeEvent(CType(e.Row, titulos_pagosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent titulos_pagosRowDeleted(Me, New titulos_pagosRowChangeEvent(CType(e.Row, titulos_pagosRow), e.Action))
        End Sub
    End Class

    Partial Public Class titulos_pagosRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class titulos_pagosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As titulos_pagosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As titulos_pagosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As titulos_pagosRow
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

    Public Delegate Sub ultimos_pagamentosRowChangeEventHandler(ByVal sender As Object, ByVal e As ultimos_pagamentosRowChangeEvent)

    Partial Public Class ultimos_pagamentosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ultimos_pagamentosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "ultimos_pagamentos"
            Me.BeginInit
            Me.Columns.Add("dtpagamento", GetType(Date))
            Me.Columns.Add("vlpago", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As ultimos_pagamentosRow
            Get
                Return CType(Me.Rows(index), ultimos_pagamentosRow)
            End Get
        End Property

        Public Event ultimos_pagamentosRowChanging As ultimos_pagamentosRowChangeEventHandler
        Public Event ultimos_pagamentosRowChanged As ultimos_pagamentosRowChangeEventHandler
        Public Event ultimos_pagamentosRowDeleting As ultimos_pagamentosRowChangeEventHandler
        Public Event ultimos_pagamentosRowDeleted As ultimos_pagamentosRowChangeEventHandler

        Public Function Newultimos_pagamentosRow() As ultimos_pagamentosRow
            Return CType(Me.NewRow, ultimos_pagamentosRow)
        End Function

        Public Sub Addultimos_pagamentosRow(ByVal row As ultimos_pagamentosRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ultimos_pagamentosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ultimos_pagamentosRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ultimos_pagamentosRowChanging(Me, New ultimos_pagamentosRowChangeEvent(CType(e.Row, ultimos_pagamentosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ultimos_pagamentosRowChanged(Me, New ultimos_pagamentosRowChangeEvent(CType(e.Row, ultimos_pagamentosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ultimos_pagamentosRowDeleting(Me, New ultimos_pagamentosRowChangeEvent(CType(e.Row, ultimos_pagamentosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ultimos_pagamentosRowDeleted(Me, New ultimos_pagamentosRowChangeEvent(CType(e.Row, ultimos_pagamentosRow), e.Action))
        End Sub
    End Class

    Partial Public Class ultimos_pagamentosRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class ultimos_pagamentosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ultimos_pagamentosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ultimos_pagamentosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ultimos_pagamentosRow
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

    Public Delegate Sub consulta_provisaoRowChangeEventHandler(ByVal sender As Object, ByVal e As consulta_provisaoRowChangeEvent)

    Partial Public Class consulta_provisaoDataTable
        Inherits Global.System.Data.TypedTableBase(Of consulta_provisaoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "consulta_provisao"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("obs", GetType(String))
            Me.Columns.Add("ccusto_descricao", GetType(String))
            Me.Columns.Add("grupo_descricao", GetType(String))
            Me.Columns.Add("subgrupo_descricao", GetType(String))
            Me.Columns.Add("vlliquido", GetType(Decimal))
            Me.Columns.Add("dtlanca", GetType(Date))
            Me.Columns.Add("tipodc", GetType(String))
            Me.Columns.Add("qtdparcelas", GetType(Integer))
            Me.Columns.Add("dtprimeirovencimento", GetType(Date))
            Me.Columns.Add("dtultimovencimento", GetType(Date))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As consulta_provisaoRow
            Get
                Return CType(Me.Rows(index), consulta_provisaoRow)
            End Get
        End Property

        Public Event consulta_provisaoRowChanging As consulta_provisaoRowChangeEventHandler
        Public Event consulta_provisaoRowChanged As consulta_provisaoRowChangeEventHandler
        Public Event consulta_provisaoRowDeleting As consulta_provisaoRowChangeEventHandler
        Public Event consulta_provisaoRowDeleted As consulta_provisaoRowChangeEventHandler

        Public Function Newconsulta_provisaoRow() As consulta_provisaoRow
            Return CType(Me.NewRow, consulta_provisaoRow)
        End Function

        Public Sub Addconsulta_provisaoRow(ByVal row As consulta_provisaoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New consulta_provisaoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(consulta_provisaoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent consulta_provisaoRowChanging(Me, New consulta_provisaoRowChangeEvent(CType(e.Row, consulta_provisaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent consulta_provisaoRowChanged(Me, New consulta_provisaoRowChangeEvent(CType(e.Row, consulta_provisaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent consulta_provisaoRowDeleting(Me, New consulta_provisaoRowChangeEvent(CType(e.Row, consulta_provisaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent consulta_provisaoRowDeleted(Me, New consulta_provisaoRowChangeEvent(CType(e.Row, consulta_provisaoRow), e.Action))
        End Sub
    End Class

    Partial Public Class consulta_provisaoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class consulta_provisaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As consulta_provisaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As consulta_provisaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As consulta_provisaoRow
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

    Public Delegate Sub relacao_rateioRowChangeEventHandler(ByVal sender As Object, ByVal e As relacao_rateioRowChangeEvent)

    Partial Public Class relacao_rateioDataTable
        Inherits Global.System.Data.TypedTableBase(Of relacao_rateioRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "relacao_rateio"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("fantasia", GetType(String))
            Me.Columns.Add("vlrateio", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As relacao_rateioRow
            Get
                Return CType(Me.Rows(index), relacao_rateioRow)
            End Get
        End Property

        Public Event relacao_rateioRowChanging As relacao_rateioRowChangeEventHandler
        Public Event relacao_rateioRowChanged As relacao_rateioRowChangeEventHandler
        Public Event relacao_rateioRowDeleting As relacao_rateioRowChangeEventHandler
        Public Event relacao_rateioRowDeleted As relacao_rateioRowChangeEventHandler

        Public Function Newrelacao_rateioRow() As relacao_rateioRow
            Return CType(Me.NewRow, relacao_rateioRow)
        End Function

        Public Sub Addrelacao_rateioRow(ByVal row As relacao_rateioRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New relacao_rateioRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(relacao_rateioRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent relacao_rateioRowChanging(Me, New relacao_rateioRowChangeEvent(CType(e.Row, relacao_rateioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent relacao_rateioRowChanged(Me, New relacao_rateioRowChangeEvent(CType(e.Row, relacao_rateioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent relacao_rateioRowDeleting(Me, New relacao_rateioRowChangeEvent(CType(e.Row, relacao_rateioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent relacao_rateioRowDeleted(Me, New relacao_rateioRowChangeEvent(CType(e.Row, relacao_rateioRow), e.Action))
        End Sub
    End Class

    Partial Public Class relacao_rateioRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class relacao_rateioRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As relacao_rateioRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As relacao_rateioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As relacao_rateioRow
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

    Public Delegate Sub cp_subgrupoRowChangeEventHandler(ByVal sender As Object, ByVal e As cp_subgrupoRowChangeEvent)

    Partial Public Class cp_subgrupoDataTable
        Inherits Global.System.Data.TypedTableBase(Of cp_subgrupoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "cp_subgrupo"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("cod_grupo", GetType(Integer))
            Me.Columns.Add("ativo", GetType(Boolean))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("incidencia", GetType(Integer))
            Me.Columns.Add("mercadoria", GetType(Boolean))
            Me.Columns.Add("idDRE", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As cp_subgrupoRow
            Get
                Return CType(Me.Rows(index), cp_subgrupoRow)
            End Get
        End Property

        Public Event cp_subgrupoRowChanging As cp_subgrupoRowChangeEventHandler
        Public Event cp_subgrupoRowChanged As cp_subgrupoRowChangeEventHandler
        Public Event cp_subgrupoRowDeleting As cp_subgrupoRowChangeEventHandler
        Public Event cp_subgrupoRowDeleted As cp_subgrupoRowChangeEventHandler

        Public Function Newcp_subgrupoRow() As cp_subgrupoRow
            Return CType(Me.NewRow, cp_subgrupoRow)
        End Function

        Public Sub Addcp_subgrupoRow(ByVal row As cp_subgrupoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cp_subgrupoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cp_subgrupoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent cp_subgrupoRowChanging(Me, New cp_subgrupoRowChangeEvent(CType(e.Row, cp_subgrupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cp_subgrupoRowChanged(Me, New cp_subgrupoRowChangeEvent(CType(e.Row, cp_subgrupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent cp_subgrupoRowDeleting(Me, New cp_subgrupoRowChangeEvent(CType(e.Row, cp_subgrupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cp_subgrupoRowDeleted(Me, New cp_subgrupoRowChangeEvent(CType(e.Row, cp_subgrupoRow), e.Action))
        End Sub
    End Class

    Partial Public Class cp_subgrupoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class cp_subgrupoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cp_subgrupoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cp_subgrupoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cp_subgrupoRow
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

    Public Delegate Sub consulta_cnotaRowChangeEventHandler(ByVal sender As Object, ByVal e As consulta_cnotaRowChangeEvent)

    Partial Public Class consulta_cnotaDataTable
        Inherits Global.System.Data.TypedTableBase(Of consulta_cnotaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "consulta_cnota"
            Me.BeginInit
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("nota", GetType(String))
            Me.Columns.Add("dtemissao", GetType(Date))
            Me.Columns.Add("ccusto_descricao", GetType(String))
            Me.Columns.Add("fornecedor_descricao", GetType(String))
            Me.Columns.Add("grupo_descricao", GetType(String))
            Me.Columns.Add("subgrupo_descricao", GetType(String))
            Me.Columns.Add("relacao_pedidos", GetType(String))
            Me.Columns.Add("vlbruto", GetType(Decimal))
            Me.Columns.Add("vldesconto", GetType(Decimal))
            Me.Columns.Add("vlliquido", GetType(Decimal))
            Me.Columns.Add("usuario_descricao", GetType(String))
            Me.Columns.Add("dtlanca", GetType(Date))
            Me.Columns.Add("cod_statusconferencia", GetType(Integer))
            Me.Columns.Add("diferencapedido", GetType(String))
            Me.Columns.Add("cnpj", GetType(String))
            Me.Columns.Add("razao", GetType(String))
            Me.Columns.Add("estado", GetType(String))
            Me.Columns.Add("dtprimeirorecebe", GetType(Date))
            Me.Columns.Add("chaveacesso", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As consulta_cnotaRow
            Get
                Return CType(Me.Rows(index), consulta_cnotaRow)
            End Get
        End Property

        Public Event consulta_cnotaRowChanging As consulta_cnotaRowChangeEventHandler
        Public Event consulta_cnotaRowChanged As consulta_cnotaRowChangeEventHandler
        Public Event consulta_cnotaRowDeleting As consulta_cnotaRowChangeEventHandler
        Public Event consulta_cnotaRowDeleted As consulta_cnotaRowChangeEventHandler

        Public Function Newconsulta_cnotaRow() As consulta_cnotaRow
            Return CType(Me.NewRow, consulta_cnotaRow)
        End Function

        Public Sub Addconsulta_cnotaRow(ByVal row As consulta_cnotaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New consulta_cnotaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(consulta_cnotaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent consulta_cnotaRowChanging(Me, New consulta_cnotaRowChangeEvent(CType(e.Row, consulta_cnotaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent consulta_cnotaRowChanged(Me, New consulta_cnotaRowChangeEvent(CType(e.Row, consulta_cnotaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent consulta_cnotaRowDeleting(Me, New consulta_cnotaRowChangeEvent(CType(e.Row, consulta_cnotaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent consulta_cnotaRowDeleted(Me, New consulta_cnotaRowChangeEvent(CType(e.Row, consulta_cnotaRow), e.Action))
        End Sub
    End Class

    Partial Public Class consulta_cnotaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class consulta_cnotaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As consulta_cnotaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As consulta_cnotaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As consulta_cnotaRow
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

    Public Delegate Sub provisoes_abertoRowChangeEventHandler(ByVal sender As Object, ByVal e As provisoes_abertoRowChangeEvent)

    Partial Public Class provisoes_abertoDataTable
        Inherits Global.System.Data.TypedTableBase(Of provisoes_abertoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "provisoes_aberto"
            Me.BeginInit
            Me.Columns.Add("ccusto_descricao", GetType(String))
            Me.Columns.Add("grupo_descricao", GetType(String))
            Me.Columns.Add("subgrupo_descricao", GetType(String))
            Me.Columns.Add("nparcela", GetType(Integer))
            Me.Columns.Add("dtvencimento", GetType(Date))
            Me.Columns.Add("vloriginal", GetType(Decimal))
            Me.Columns.Add("dtlanca", GetType(Date))
            Me.Columns.Add("vlliquido", GetType(Decimal))
            Me.Columns.Add("cod_nota", GetType(Integer))
            Me.Columns.Add("obs", GetType(String))
            Me.Columns.Add("tipodc", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As provisoes_abertoRow
            Get
                Return CType(Me.Rows(index), provisoes_abertoRow)
            End Get
        End Property

        Public Event provisoes_abertoRowChanging As provisoes_abertoRowChangeEventHandler
        Public Event provisoes_abertoRowChanged As provisoes_abertoRowChangeEventHandler
        Public Event provisoes_abertoRowDeleting As provisoes_abertoRowChangeEventHandler
        Public Event provisoes_abertoRowDeleted As provisoes_abertoRowChangeEventHandler

        Public Function Newprovisoes_abertoRow() As provisoes_abertoRow
            Return CType(Me.NewRow, provisoes_abertoRow)
        End Function

        Public Sub Addprovisoes_abertoRow(ByVal row As provisoes_abertoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New provisoes_abertoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(provisoes_abertoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent provisoes_abertoRowChanging(Me, New provisoes_abertoRowChangeEvent(CType(e.Row, provisoes_abertoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent provisoes_abertoRowChanged(Me, New provisoes_abertoRowChangeEvent(CType(e.Row, provisoes_abertoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent provisoes_abertoRowDeleting(Me, New provisoes_abertoRowChangeEvent(CType(e.Row, provisoes_abertoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent provisoes_abertoRowDeleted(Me, New provisoes_abertoRowChangeEvent(CType(e.Row, provisoes_abertoRow), e.Action))
        End Sub
    End Class

    Partial Public Class provisoes_abertoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class provisoes_abertoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As provisoes_abertoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As provisoes_abertoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As provisoes_abertoRow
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

    Public Delegate Sub grafico_grupoRowChangeEventHandler(ByVal sender As Object, ByVal e As grafico_grupoRowChangeEvent)

    Partial Public Class grafico_grupoDataTable
        Inherits Global.System.Data.TypedTableBase(Of grafico_grupoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "grafico_grupo"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("valor", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As grafico_grupoRow
            Get
                Return CType(Me.Rows(index), grafico_grupoRow)
            End Get
        End Property

        Public Event grafico_grupoRowChanging As grafico_grupoRowChangeEventHandler
        Public Event grafico_grupoRowChanged As grafico_grupoRowChangeEventHandler
        Public Event grafico_grupoRowDeleting As grafico_grupoRowChangeEventHandler
        Public Event grafico_grupoRowDeleted As grafico_grupoRowChangeEventHandler

        Public Function Newgrafico_grupoRow() As grafico_grupoRow
            Return CType(Me.NewRow, grafico_grupoRow)
        End Function

        Public Sub Addgrafico_grupoRow(ByVal row As grafico_grupoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New grafico_grupoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(grafico_grupoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent grafico_grupoRowChanging(Me, New grafico_grupoRowChangeEvent(CType(e.Row, grafico_grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent grafico_grupoRowChanged(Me, New grafico_grupoRowChangeEvent(CType(e.Row, grafico_grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent grafico_grupoRowDeleting(Me, New grafico_grupoRowChangeEvent(CType(e.Row, grafico_grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent grafico_grupoRowDeleted(Me, New grafico_grupoRowChangeEvent(CType(e.Row, grafico_grupoRow), e.Action))
        End Sub
    End Class

    Partial Public Class grafico_grupoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class grafico_grupoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As grafico_grupoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As grafico_grupoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As grafico_grupoRow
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

    Public Delegate Sub consulta_pedidoRowChangeEventHandler(ByVal sender As Object, ByVal e As consulta_pedidoRowChangeEvent)

    Partial Public Class consulta_pedidoDataTable
        Inherits Global.System.Data.TypedTableBase(Of consulta_pedidoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "consulta_pedido"
            Me.BeginInit
            Me.Columns.Add("codigopedido", GetType(String))
            Me.Columns.Add("fantasia", GetType(String))
            Me.Columns.Add("dtemissao", GetType(Date))
            Me.Columns.Add("dtentrega", GetType(Date))
            Me.Columns.Add("formapagto_descricao", GetType(String))
            Me.Columns.Add("vltotal", GetType(Decimal))
            Me.Columns.Add("qtde", GetType(Integer))
            Me.Columns.Add("qtdrecebida", GetType(Integer))
            Me.Columns.Add("saldo", GetType(Integer))
            Me.Columns.Add("status_descricao", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As consulta_pedidoRow
            Get
                Return CType(Me.Rows(index), consulta_pedidoRow)
            End Get
        End Property

        Public Event consulta_pedidoRowChanging As consulta_pedidoRowChangeEventHandler
        Public Event consulta_pedidoRowChanged As consulta_pedidoRowChangeEventHandler
        Public Event consulta_pedidoRowDeleting As consulta_pedidoRowChangeEventHandler
        Public Event consulta_pedidoRowDeleted As consulta_pedidoRowChangeEventHandler

        Public Function Newconsulta_pedidoRow() As consulta_pedidoRow
            Return CType(Me.NewRow, consulta_pedidoRow)
        End Function

        Public Sub Addconsulta_pedidoRow(ByVal row As consulta_pedidoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New consulta_pedidoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(consulta_pedidoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent consulta_pedidoRowChanging(Me, New consulta_pedidoRowChangeEvent(CType(e.Row, consulta_pedidoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent consulta_pedidoRowChanged(Me, New consulta_pedidoRowChangeEvent(CType(e.Row, consulta_pedidoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent consulta_pedidoRowDeleting(Me, New consulta_pedidoRowChangeEvent(CType(e.Row, consulta_pedidoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent consulta_pedidoRowDeleted(Me, New consulta_pedidoRowChangeEvent(CType(e.Row, consulta_pedidoRow), e.Action))
        End Sub
    End Class

    Partial Public Class consulta_pedidoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class consulta_pedidoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As consulta_pedidoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As consulta_pedidoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As consulta_pedidoRow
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
