Option Strict Off
Option Explicit On

Partial Public Class dsConciliacao
    Inherits Global.System.Data.DataSet

    Public Delegate Sub baixa_parcelasRowChangeEventHandler(ByVal sender As Object, ByVal e As baixa_parcelasRowChangeEvent)

    Public Delegate Sub co_admRowChangeEventHandler(ByVal sender As Object, ByVal e As co_admRowChangeEvent)

    Public Delegate Sub co_admconfiguraRowChangeEventHandler(ByVal sender As Object, ByVal e As co_admconfiguraRowChangeEvent)

    Public Delegate Sub co_arquivoRowChangeEventHandler(ByVal sender As Object, ByVal e As co_arquivoRowChangeEvent)

    Public Delegate Sub co_bandeiraRowChangeEventHandler(ByVal sender As Object, ByVal e As co_bandeiraRowChangeEvent)

    Public Delegate Sub co_parcelasRowChangeEventHandler(ByVal sender As Object, ByVal e As co_parcelasRowChangeEvent)

    Public Delegate Sub co_statusarquivoRowChangeEventHandler(ByVal sender As Object, ByVal e As co_statusarquivoRowChangeEvent)

    Public Delegate Sub co_statustransacaoRowChangeEventHandler(ByVal sender As Object, ByVal e As co_statustransacaoRowChangeEvent)

    Public Delegate Sub co_tipoarquivoRowChangeEventHandler(ByVal sender As Object, ByVal e As co_tipoarquivoRowChangeEvent)

    Public Delegate Sub co_transacaoRowChangeEventHandler(ByVal sender As Object, ByVal e As co_transacaoRowChangeEvent)

    Public Delegate Sub loja_detalheRowChangeEventHandler(ByVal sender As Object, ByVal e As loja_detalheRowChangeEvent)

    Public Delegate Sub naoconciliadosRowChangeEventHandler(ByVal sender As Object, ByVal e As naoconciliadosRowChangeEvent)

    Public Delegate Sub status_baixaRowChangeEventHandler(ByVal sender As Object, ByVal e As status_baixaRowChangeEvent)

    Public Delegate Sub venda_financeiroRowChangeEventHandler(ByVal sender As Object, ByVal e As venda_financeiroRowChangeEvent)

    Public Class baixa_parcelasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As baixa_parcelasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As baixa_parcelasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As baixa_parcelasRow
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

    Public Class co_admconfiguraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As co_admconfiguraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As co_admconfiguraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As co_admconfiguraRow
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

    Public Class status_baixaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As status_baixaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As status_baixaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As status_baixaRow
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
