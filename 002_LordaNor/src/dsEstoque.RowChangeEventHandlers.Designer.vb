Option Strict Off
Option Explicit On

Partial Public Class dsEstoque
    Inherits Global.System.Data.DataSet

    Public Delegate Sub grade_loja_corRowChangeEventHandler(ByVal sender As Object, ByVal e As grade_loja_corRowChangeEvent)

    Public Delegate Sub lojaRowChangeEventHandler(ByVal sender As Object, ByVal e As lojaRowChangeEvent)

    Public Delegate Sub modelo_corRowChangeEventHandler(ByVal sender As Object, ByVal e As modelo_corRowChangeEvent)

    Public Delegate Sub parametrosRowChangeEventHandler(ByVal sender As Object, ByVal e As parametrosRowChangeEvent)

    Public Delegate Sub recebe_estqoueRowChangeEventHandler(ByVal sender As Object, ByVal e As recebe_estqoueRowChangeEvent)

    Public Delegate Sub tamanhos_disponiveisRowChangeEventHandler(ByVal sender As Object, ByVal e As tamanhos_disponiveisRowChangeEvent)

    Public Delegate Sub transferencia_autoRowChangeEventHandler(ByVal sender As Object, ByVal e As transferencia_autoRowChangeEvent)

    Public Delegate Sub transferenciasRowChangeEventHandler(ByVal sender As Object, ByVal e As transferenciasRowChangeEvent)

End Class
