Option Strict Off
Option Explicit On

Partial Public Class dsNFE
    Inherits Global.System.Data.DataSet

    Public Delegate Sub NFeEmitidasRowChangeEventHandler(ByVal sender As Object, ByVal e As NFeEmitidasRowChangeEvent)

    Public Delegate Sub busca_fornecedorRowChangeEventHandler(ByVal sender As Object, ByVal e As busca_fornecedorRowChangeEvent)

    Public Delegate Sub endereco_exibeRowChangeEventHandler(ByVal sender As Object, ByVal e As endereco_exibeRowChangeEvent)

    Public Delegate Sub lojaRowChangeEventHandler(ByVal sender As Object, ByVal e As lojaRowChangeEvent)

    Public Delegate Sub nfe_ajusteimpostosRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_ajusteimpostosRowChangeEvent)

    Public Delegate Sub nfe_autorizadosRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_autorizadosRowChangeEvent)

    Public Delegate Sub nfe_cabecRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_cabecRowChangeEvent)

    Public Delegate Sub nfe_cabeceditarlivreRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_cabeceditarlivreRowChangeEvent)

    Public Delegate Sub nfe_cabeclinksRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_cabeclinksRowChangeEvent)

    Public Delegate Sub nfe_cabecxmltipoRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_cabecxmltipoRowChangeEvent)

    Public Delegate Sub nfe_cfopRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_cfopRowChangeEvent)

    Public Delegate Sub nfe_copiaritensRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_copiaritensRowChangeEvent)

    Public Delegate Sub nfe_destinoRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_destinoRowChangeEvent)

    Public Delegate Sub nfe_emissordetalhadoRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_emissordetalhadoRowChangeEvent)

    Public Delegate Sub nfe_finalidadeRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_finalidadeRowChangeEvent)

    Public Delegate Sub nfe_freteRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_freteRowChangeEvent)

    Public Delegate Sub nfe_itensRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_itensRowChangeEvent)

    Public Delegate Sub nfe_itenseditarlivreRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_itenseditarlivreRowChangeEvent)

    Public Delegate Sub nfe_permissaocreditoRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_permissaocreditoRowChangeEvent)

    Public Delegate Sub nfe_refRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_refRowChangeEvent)

    Public Delegate Sub nfe_regimeRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_regimeRowChangeEvent)

    Public Delegate Sub nfe_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_statusRowChangeEvent)

    Public Delegate Sub nfe_transportadoraRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_transportadoraRowChangeEvent)

    Public Class NFeEmitidasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NFeEmitidasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NFeEmitidasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NFeEmitidasRow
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

    Public Class nfe_cabeclinksRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As nfe_cabeclinksRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As nfe_cabeclinksRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As nfe_cabeclinksRow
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

    Public Class nfe_cabecxmltipoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As nfe_cabecxmltipoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As nfe_cabecxmltipoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As nfe_cabecxmltipoRow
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
