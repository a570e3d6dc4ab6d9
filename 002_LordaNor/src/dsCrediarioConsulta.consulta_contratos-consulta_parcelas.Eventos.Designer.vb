Option Strict Off
Option Explicit On

Partial Public Class dsCrediarioConsulta
    Inherits Global.System.Data.DataSet

    Public Delegate Sub consulta_contratosRowChangeEventHandler(ByVal sender As Object, ByVal e As consulta_contratosRowChangeEvent)

    Public Delegate Sub consulta_parcelasRowChangeEventHandler(ByVal sender As Object, ByVal e As consulta_parcelasRowChangeEvent)

    Public Class consulta_contratosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As consulta_contratosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As consulta_contratosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As consulta_contratosRow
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

    Public Class consulta_parcelasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As consulta_parcelasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As consulta_parcelasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As consulta_parcelasRow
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
