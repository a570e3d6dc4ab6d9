Option Strict Off
Option Explicit On

Partial Public Class dsCompra
    Inherits Global.System.Data.DataSet

    Public Delegate Sub cota_compradorRowChangeEventHandler(ByVal sender As Object, ByVal e As cota_compradorRowChangeEvent)

    Public Delegate Sub grade_letraRowChangeEventHandler(ByVal sender As Object, ByVal e As grade_letraRowChangeEvent)

    Public Delegate Sub grade_lojaRowChangeEventHandler(ByVal sender As Object, ByVal e As grade_lojaRowChangeEvent)

    Public Delegate Sub letrasRowChangeEventHandler(ByVal sender As Object, ByVal e As letrasRowChangeEvent)

    Public Delegate Sub listaparafornecedorRowChangeEventHandler(ByVal sender As Object, ByVal e As listaparafornecedorRowChangeEvent)

    Public Delegate Sub metas_loja_compraRowChangeEventHandler(ByVal sender As Object, ByVal e As metas_loja_compraRowChangeEvent)

    Public Delegate Sub modeloRowChangeEventHandler(ByVal sender As Object, ByVal e As modeloRowChangeEvent)

    Public Delegate Sub modelo_corRowChangeEventHandler(ByVal sender As Object, ByVal e As modelo_corRowChangeEvent)

    Public Delegate Sub pedcompraRowChangeEventHandler(ByVal sender As Object, ByVal e As pedcompraRowChangeEvent)

    Public Delegate Sub pedcompra_avisolojaRowChangeEventHandler(ByVal sender As Object, ByVal e As pedcompra_avisolojaRowChangeEvent)

    Public Delegate Sub pedcompra_consultaRowChangeEventHandler(ByVal sender As Object, ByVal e As pedcompra_consultaRowChangeEvent)

    Public Delegate Sub pedcompra_itemRowChangeEventHandler(ByVal sender As Object, ByVal e As pedcompra_itemRowChangeEvent)

    Public Delegate Sub pedcompra_item_ajustesRowChangeEventHandler(ByVal sender As Object, ByVal e As pedcompra_item_ajustesRowChangeEvent)

    Public Delegate Sub pedcompra_recebecabecRowChangeEventHandler(ByVal sender As Object, ByVal e As pedcompra_recebecabecRowChangeEvent)

    Public Delegate Sub pedcompra_recebeitensRowChangeEventHandler(ByVal sender As Object, ByVal e As pedcompra_recebeitensRowChangeEvent)

    Public Delegate Sub pedcompra_recebeitensvisualizarRowChangeEventHandler(ByVal sender As Object, ByVal e As pedcompra_recebeitensvisualizarRowChangeEvent)

    Public Delegate Sub pedcompra_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As pedcompra_statusRowChangeEvent)

    Public Delegate Sub pedcompra_statusrecebeRowChangeEventHandler(ByVal sender As Object, ByVal e As pedcompra_statusrecebeRowChangeEvent)

    Public Delegate Sub tamanhosRowChangeEventHandler(ByVal sender As Object, ByVal e As tamanhosRowChangeEvent)

    Public Delegate Sub tamanhos_incluirRowChangeEventHandler(ByVal sender As Object, ByVal e As tamanhos_incluirRowChangeEvent)

    Public Delegate Sub tipo_pedidoRowChangeEventHandler(ByVal sender As Object, ByVal e As tipo_pedidoRowChangeEvent)

End Class
