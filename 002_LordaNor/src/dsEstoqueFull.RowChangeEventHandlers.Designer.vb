Option Strict Off
Option Explicit On

Partial Public Class dsEstoqueFull
    Inherits Global.System.Data.DataSet

    Public Delegate Sub transferenciafull_itensexibirRowChangeEventHandler(ByVal sender As Object, ByVal e As transferenciafull_itensexibirRowChangeEvent)

    Public Delegate Sub transferenciafull_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As transferenciafull_statusRowChangeEvent)

End Class
