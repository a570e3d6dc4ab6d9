Option Strict Off
Option Explicit On

Partial Public Class dsCrediario
    Inherits Global.System.Data.DataSet

    Public Delegate Sub a_enderecoRowChangeEventHandler(ByVal sender As Object, ByVal e As a_enderecoRowChangeEvent)

    Public Delegate Sub a_foneRowChangeEventHandler(ByVal sender As Object, ByVal e As a_foneRowChangeEvent)

    Public Delegate Sub analise_camposRowChangeEventHandler(ByVal sender As Object, ByVal e As analise_camposRowChangeEvent)

    Public Delegate Sub chamados_admRowChangeEventHandler(ByVal sender As Object, ByVal e As chamados_admRowChangeEvent)

    Public Delegate Sub chamados_clienteRowChangeEventHandler(ByVal sender As Object, ByVal e As chamados_clienteRowChangeEvent)

    Public Delegate Sub clientesRowChangeEventHandler(ByVal sender As Object, ByVal e As clientesRowChangeEvent)

    Public Delegate Sub clientes_enderecosRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_enderecosRowChangeEvent)

    Public Delegate Sub clientes_escolaridadeRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_escolaridadeRowChangeEvent)

    Public Delegate Sub clientes_fonesRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_fonesRowChangeEvent)

    Public Delegate Sub clientes_fones1RowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_fones1RowChangeEvent)

    Public Delegate Sub clientes_internetRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_internetRowChangeEvent)

    Public Delegate Sub clientes_nacionalidadeRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_nacionalidadeRowChangeEvent)

    Public Delegate Sub clientes_rendaRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_rendaRowChangeEvent)

    Public Delegate Sub clientes_statuscrediarioRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_statuscrediarioRowChangeEvent)

    Public Delegate Sub clientes_tipocomprovarendaRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_tipocomprovarendaRowChangeEvent)

    Public Delegate Sub clientes_tiporendaRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_tiporendaRowChangeEvent)

    Public Delegate Sub clientes_tiporesidenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_tiporesidenciaRowChangeEvent)

    Public Delegate Sub clientes_tipotrabalhoRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_tipotrabalhoRowChangeEvent)

    Public Delegate Sub completa_cepRowChangeEventHandler(ByVal sender As Object, ByVal e As completa_cepRowChangeEvent)

    Public Delegate Sub contratos_acordoRowChangeEventHandler(ByVal sender As Object, ByVal e As contratos_acordoRowChangeEvent)

    Public Delegate Sub contratos_do_acordoRowChangeEventHandler(ByVal sender As Object, ByVal e As contratos_do_acordoRowChangeEvent)

    Public Delegate Sub cred_analiseRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_analiseRowChangeEvent)

    Public Delegate Sub cred_aumentoliquidacaoRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_aumentoliquidacaoRowChangeEvent)

    Public Delegate Sub cred_contratoRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_contratoRowChangeEvent)

    Public Delegate Sub cred_faixaacordoavistaRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_faixaacordoavistaRowChangeEvent)

    Public Delegate Sub cred_faixaacordoparceladoRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_faixaacordoparceladoRowChangeEvent)

    Public Delegate Sub cred_faixajurosRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_faixajurosRowChangeEvent)

    Public Delegate Sub cred_faixascoreRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_faixascoreRowChangeEvent)

    Public Delegate Sub cred_faixasrendaRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_faixasrendaRowChangeEvent)

    Public Delegate Sub cred_origemRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_origemRowChangeEvent)

    Public Delegate Sub cred_parametrosRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_parametrosRowChangeEvent)

    Public Delegate Sub cred_parcelaRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_parcelaRowChangeEvent)

    Public Delegate Sub cred_planosRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_planosRowChangeEvent)

    Public Delegate Sub cred_planosacordoRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_planosacordoRowChangeEvent)

    Public Delegate Sub cred_planoscRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_planoscRowChangeEvent)

    Public Delegate Sub cred_planossRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_planossRowChangeEvent)

    Public Delegate Sub cred_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_statusRowChangeEvent)

    Public Delegate Sub cred_statuschamadoRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_statuschamadoRowChangeEvent)

    Public Delegate Sub cred_statusparcelaRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_statusparcelaRowChangeEvent)

    Public Delegate Sub cred_tipochamadoRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_tipochamadoRowChangeEvent)

    Public Delegate Sub lojaRowChangeEventHandler(ByVal sender As Object, ByVal e As lojaRowChangeEvent)

    Public Delegate Sub restricoesRowChangeEventHandler(ByVal sender As Object, ByVal e As restricoesRowChangeEvent)

    Public Class chamados_admRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As chamados_admRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As chamados_admRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As chamados_admRow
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

    Public Class chamados_clienteRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As chamados_clienteRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As chamados_clienteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As chamados_clienteRow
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

    Public Class clientes_fones1RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As clientes_fones1Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As clientes_fones1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As clientes_fones1Row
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

    Public Class contratos_acordoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As contratos_acordoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As contratos_acordoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As contratos_acordoRow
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

    Public Class contratos_do_acordoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As contratos_do_acordoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As contratos_do_acordoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As contratos_do_acordoRow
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

    Public Class cred_planosacordoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cred_planosacordoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cred_planosacordoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cred_planosacordoRow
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

    Public Class cred_statusRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cred_statusRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cred_statusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cred_statusRow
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

    Public Class cred_statuschamadoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cred_statuschamadoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cred_statuschamadoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cred_statuschamadoRow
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

    Public Class cred_tipochamadoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cred_tipochamadoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cred_tipochamadoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cred_tipochamadoRow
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

    Public Class restricoesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As restricoesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As restricoesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As restricoesRow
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
