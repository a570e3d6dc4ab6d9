Option Strict Off
Option Explicit On

Partial Public Class dsConsultas
    Inherits Global.System.Data.DataSet

    Public Delegate Sub entradas_saidas_ccRowChangeEventHandler(ByVal sender As Object, ByVal e As entradas_saidas_ccRowChangeEvent)

    Public Delegate Sub estoque_movimentacaoRowChangeEventHandler(ByVal sender As Object, ByVal e As estoque_movimentacaoRowChangeEvent)

    Public Delegate Sub estoque_vendasRowChangeEventHandler(ByVal sender As Object, ByVal e As estoque_vendasRowChangeEvent)

    Public Delegate Sub estoquecc1RowChangeEventHandler(ByVal sender As Object, ByVal e As estoquecc1RowChangeEvent)

    Public Delegate Sub estoquecc2RowChangeEventHandler(ByVal sender As Object, ByVal e As estoquecc2RowChangeEvent)

    Public Delegate Sub estoquecc3RowChangeEventHandler(ByVal sender As Object, ByVal e As estoquecc3RowChangeEvent)

    Public Delegate Sub estoquecc4RowChangeEventHandler(ByVal sender As Object, ByVal e As estoquecc4RowChangeEvent)

    Public Delegate Sub estoquecctipoRowChangeEventHandler(ByVal sender As Object, ByVal e As estoquecctipoRowChangeEvent)

    Public Delegate Sub evolucaoestoquevendasRowChangeEventHandler(ByVal sender As Object, ByVal e As evolucaoestoquevendasRowChangeEvent)

    Public Delegate Sub evroviaRowChangeEventHandler(ByVal sender As Object, ByVal e As evroviaRowChangeEvent)

    Public Delegate Sub filho_grupoRowChangeEventHandler(ByVal sender As Object, ByVal e As filho_grupoRowChangeEvent)

    Public Delegate Sub garroriaRowChangeEventHandler(ByVal sender As Object, ByVal e As garroriaRowChangeEvent)

    Public Delegate Sub openRowChangeEventHandler(ByVal sender As Object, ByVal e As openRowChangeEvent)

    Public Delegate Sub pai_grupoRowChangeEventHandler(ByVal sender As Object, ByVal e As pai_grupoRowChangeEvent)

    Public Delegate Sub previsao_versaoRowChangeEventHandler(ByVal sender As Object, ByVal e As previsao_versaoRowChangeEvent)

    Public Delegate Sub previsaofinanceiraresumoRowChangeEventHandler(ByVal sender As Object, ByVal e As previsaofinanceiraresumoRowChangeEvent)

    Public Delegate Sub titulos_ccRowChangeEventHandler(ByVal sender As Object, ByVal e As titulos_ccRowChangeEvent)

    Public Delegate Sub titulos_ccResumoRowChangeEventHandler(ByVal sender As Object, ByVal e As titulos_ccResumoRowChangeEvent)

    Public Class estoque_movimentacaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As estoque_movimentacaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As estoque_movimentacaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As estoque_movimentacaoRow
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

    Public Class estoque_vendasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As estoque_vendasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As estoque_vendasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As estoque_vendasRow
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

    Public Class evolucaoestoquevendasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As evolucaoestoquevendasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As evolucaoestoquevendasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As evolucaoestoquevendasRow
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

    Public Class filho_grupoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As filho_grupoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As filho_grupoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As filho_grupoRow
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

    Public Class pai_grupoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pai_grupoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pai_grupoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pai_grupoRow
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

    Public Class previsao_versaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As previsao_versaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As previsao_versaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As previsao_versaoRow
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
