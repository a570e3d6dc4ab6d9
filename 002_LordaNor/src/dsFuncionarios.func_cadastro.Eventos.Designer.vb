Option Strict Off
Option Explicit On

Partial Public Class dsFuncionarios
    Inherits Global.System.Data.DataSet

    Public Delegate Sub func_cadastroRowChangeEventHandler(ByVal sender As Object, ByVal e As func_cadastroRowChangeEvent)

    Public Class func_cadastroRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As func_cadastroRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As func_cadastroRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As func_cadastroRow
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
