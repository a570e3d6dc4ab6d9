Option Strict Off
Option Explicit On

Partial Public Class dsInventario
    Inherits Global.System.Data.DataSet

    Public Delegate Sub agrupadoRowChangeEventHandler(ByVal sender As Object, ByVal e As agrupadoRowChangeEvent)

    Public Delegate Sub arquivosRowChangeEventHandler(ByVal sender As Object, ByVal e As arquivosRowChangeEvent)

    Public Delegate Sub diferencasRowChangeEventHandler(ByVal sender As Object, ByVal e As diferencasRowChangeEvent)

    Public Delegate Sub diferencas_inventarioRowChangeEventHandler(ByVal sender As Object, ByVal e As diferencas_inventarioRowChangeEvent)

    Public Delegate Sub inventario_configRowChangeEventHandler(ByVal sender As Object, ByVal e As inventario_configRowChangeEvent)

    Public Delegate Sub inventario_onlineRowChangeEventHandler(ByVal sender As Object, ByVal e As inventario_onlineRowChangeEvent)

    Public Delegate Sub inventario_sortidoRowChangeEventHandler(ByVal sender As Object, ByVal e As inventario_sortidoRowChangeEvent)

    Public Delegate Sub inventario_um_modeloRowChangeEventHandler(ByVal sender As Object, ByVal e As inventario_um_modeloRowChangeEvent)

    Public Delegate Sub leituraRowChangeEventHandler(ByVal sender As Object, ByVal e As leituraRowChangeEvent)

    Public Delegate Sub modelos_com_estoqueRowChangeEventHandler(ByVal sender As Object, ByVal e As modelos_com_estoqueRowChangeEvent)

    Public Delegate Sub modelos_inventarioRowChangeEventHandler(ByVal sender As Object, ByVal e As modelos_inventarioRowChangeEvent)

    Public Delegate Sub modelos_inventario_unbRowChangeEventHandler(ByVal sender As Object, ByVal e As modelos_inventario_unbRowChangeEvent)

    Public Delegate Sub movimentoRowChangeEventHandler(ByVal sender As Object, ByVal e As movimentoRowChangeEvent)

    Public Delegate Sub relacao_inventariosRowChangeEventHandler(ByVal sender As Object, ByVal e As relacao_inventariosRowChangeEvent)

    Public Class inventario_onlineRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As inventario_onlineRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As inventario_onlineRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As inventario_onlineRow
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

    Public Class movimentoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As movimentoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As movimentoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As movimentoRow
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
