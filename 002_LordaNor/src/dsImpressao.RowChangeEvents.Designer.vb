Option Strict Off
Option Explicit On

Partial Public Class dsImpressao
    Inherits Global.System.Data.DataSet

    Public Delegate Sub caixa_gruposRowChangeEventHandler(ByVal sender As Object, ByVal e As caixa_gruposRowChangeEvent)

    Public Delegate Sub caixa_outrasoperacoesRowChangeEventHandler(ByVal sender As Object, ByVal e As caixa_outrasoperacoesRowChangeEvent)

    Public Delegate Sub caixa_vendaRowChangeEventHandler(ByVal sender As Object, ByVal e As caixa_vendaRowChangeEvent)

    Public Delegate Sub relatorio_faltasRowChangeEventHandler(ByVal sender As Object, ByVal e As relatorio_faltasRowChangeEvent)

    Public Class caixa_gruposRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As caixa_gruposRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As caixa_gruposRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As caixa_gruposRow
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

    Public Class caixa_outrasoperacoesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As caixa_outrasoperacoesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As caixa_outrasoperacoesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As caixa_outrasoperacoesRow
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

    Public Class caixa_vendaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As caixa_vendaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As caixa_vendaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As caixa_vendaRow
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

    Public Class relatorio_faltasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As relatorio_faltasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As relatorio_faltasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As relatorio_faltasRow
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
