Option Strict Off
Option Explicit On

Partial Public Class dsDRE
    Inherits Global.System.Data.DataSet

    Public Delegate Sub dre_escritorioRowChangeEventHandler(ByVal sender As Object, ByVal e As dre_escritorioRowChangeEvent)

    Public Delegate Sub esqueletoRowChangeEventHandler(ByVal sender As Object, ByVal e As esqueletoRowChangeEvent)

    Public Delegate Sub esqueletocomparaRowChangeEventHandler(ByVal sender As Object, ByVal e As esqueletocomparaRowChangeEvent)

    Public Delegate Sub esqueletolojaRowChangeEventHandler(ByVal sender As Object, ByVal e As esqueletolojaRowChangeEvent)

End Class
