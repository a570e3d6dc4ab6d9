Option Strict Off
Option Explicit On

Partial Public Class dsCadastros
    Inherits Global.System.Data.DataSet

    Public Delegate Sub status_geralRowChangeEventHandler(ByVal sender As Object, ByVal e As status_geralRowChangeEvent)

    Public Delegate Sub vendedorRowChangeEventHandler(ByVal sender As Object, ByVal e As vendedorRowChangeEvent)

    Public Delegate Sub vendedor_grupoRowChangeEventHandler(ByVal sender As Object, ByVal e As vendedor_grupoRowChangeEvent)

    Public Delegate Sub vendedor_tipoRowChangeEventHandler(ByVal sender As Object, ByVal e As vendedor_tipoRowChangeEvent)

End Class
