Option Strict Off
Option Explicit On

Partial Public Class dsMPAuto
    Inherits Global.System.Data.DataSet

    Public Delegate Sub cor_multiplaRowChangeEventHandler(ByVal sender As Object, ByVal e As cor_multiplaRowChangeEvent)

    Public Delegate Sub lancar_estoque_fullRowChangeEventHandler(ByVal sender As Object, ByVal e As lancar_estoque_fullRowChangeEvent)

    Public Delegate Sub modelo_completoRowChangeEventHandler(ByVal sender As Object, ByVal e As modelo_completoRowChangeEvent)

    Public Delegate Sub mp_autolojaatendeRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_autolojaatendeRowChangeEvent)

    Public Delegate Sub mp_autolojatransfereRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_autolojatransfereRowChangeEvent)

    Public Delegate Sub mp_contafullRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_contafullRowChangeEvent)

    Public Delegate Sub mp_grafico_inicialRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_grafico_inicialRowChangeEvent)

    Public Delegate Sub mp_grafico_tarefasRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_grafico_tarefasRowChangeEvent)

    Public Delegate Sub mp_regracomissaoRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_regracomissaoRowChangeEvent)

    Public Delegate Sub mp_regrafreteRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_regrafreteRowChangeEvent)

    Public Delegate Sub mp_tipoentregadeclaracaoRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_tipoentregadeclaracaoRowChangeEvent)

    Public Delegate Sub resultadompRowChangeEventHandler(ByVal sender As Object, ByVal e As resultadompRowChangeEvent)

    Public Delegate Sub transferencia_multiplaRowChangeEventHandler(ByVal sender As Object, ByVal e As transferencia_multiplaRowChangeEvent)

    Public Class mp_regracomissaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As mp_regracomissaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As mp_regracomissaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As mp_regracomissaoRow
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

    Public Class mp_regrafreteRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As mp_regrafreteRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As mp_regrafreteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As mp_regrafreteRow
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

    Public Class mp_tipoentregadeclaracaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As mp_tipoentregadeclaracaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As mp_tipoentregadeclaracaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As mp_tipoentregadeclaracaoRow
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

    Public Class resultadompRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As resultadompRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As resultadompRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As resultadompRow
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
