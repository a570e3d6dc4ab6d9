Option Strict Off
Option Explicit On

Partial Public Class dsCR
    Inherits Global.System.Data.DataSet

    Public Delegate Sub compras_categoriaRowChangeEventHandler(ByVal sender As Object, ByVal e As compras_categoriaRowChangeEvent)

    Public Delegate Sub compras_cotasRowChangeEventHandler(ByVal sender As Object, ByVal e As compras_cotasRowChangeEvent)

    Public Delegate Sub compras_cotas_resumoRowChangeEventHandler(ByVal sender As Object, ByVal e As compras_cotas_resumoRowChangeEvent)

    Public Delegate Sub compras_detalhadoRowChangeEventHandler(ByVal sender As Object, ByVal e As compras_detalhadoRowChangeEvent)

    Public Delegate Sub estoque_categoriaRowChangeEventHandler(ByVal sender As Object, ByVal e As estoque_categoriaRowChangeEvent)

    Public Delegate Sub estoque_detalhadoRowChangeEventHandler(ByVal sender As Object, ByVal e As estoque_detalhadoRowChangeEvent)

    Public Delegate Sub estoque_geral_novoRowChangeEventHandler(ByVal sender As Object, ByVal e As estoque_geral_novoRowChangeEvent)

    Public Delegate Sub estoque_lojamarcatamanhoRowChangeEventHandler(ByVal sender As Object, ByVal e As estoque_lojamarcatamanhoRowChangeEvent)

    Public Delegate Sub estoque_numeracaoRowChangeEventHandler(ByVal sender As Object, ByVal e As estoque_numeracaoRowChangeEvent)

    Public Delegate Sub estoque_por_marcaRowChangeEventHandler(ByVal sender As Object, ByVal e As estoque_por_marcaRowChangeEvent)

    Public Delegate Sub estoque_valoresRowChangeEventHandler(ByVal sender As Object, ByVal e As estoque_valoresRowChangeEvent)

    Public Delegate Sub estoquedetalhado_por_marcaRowChangeEventHandler(ByVal sender As Object, ByVal e As estoquedetalhado_por_marcaRowChangeEvent)

    Public Delegate Sub estoqueteoricoRowChangeEventHandler(ByVal sender As Object, ByVal e As estoqueteoricoRowChangeEvent)

    Public Delegate Sub giro_recebido_vendidoRowChangeEventHandler(ByVal sender As Object, ByVal e As giro_recebido_vendidoRowChangeEvent)

    Public Delegate Sub grafico_lojaRowChangeEventHandler(ByVal sender As Object, ByVal e As grafico_lojaRowChangeEvent)

    Public Delegate Sub horario_picoRowChangeEventHandler(ByVal sender As Object, ByVal e As horario_picoRowChangeEvent)

    Public Delegate Sub marcaRowChangeEventHandler(ByVal sender As Object, ByVal e As marcaRowChangeEvent)

    Public Delegate Sub melhores_marcasRowChangeEventHandler(ByVal sender As Object, ByVal e As melhores_marcasRowChangeEvent)

    Public Delegate Sub melhores_marcas_lojaRowChangeEventHandler(ByVal sender As Object, ByVal e As melhores_marcas_lojaRowChangeEvent)

    Public Delegate Sub melhores_modelosRowChangeEventHandler(ByVal sender As Object, ByVal e As melhores_modelosRowChangeEvent)

    Public Delegate Sub mesesRowChangeEventHandler(ByVal sender As Object, ByVal e As mesesRowChangeEvent)

    Public Delegate Sub metas_semestralRowChangeEventHandler(ByVal sender As Object, ByVal e As metas_semestralRowChangeEvent)

    Public Delegate Sub modelo_cor_geralRowChangeEventHandler(ByVal sender As Object, ByVal e As modelo_cor_geralRowChangeEvent)

    Public Delegate Sub pedidos_pendentesRowChangeEventHandler(ByVal sender As Object, ByVal e As pedidos_pendentesRowChangeEvent)

    Public Delegate Sub recebimento_agrupadoRowChangeEventHandler(ByVal sender As Object, ByVal e As recebimento_agrupadoRowChangeEvent)

    Public Delegate Sub recebimento_detalhadoRowChangeEventHandler(ByVal sender As Object, ByVal e As recebimento_detalhadoRowChangeEvent)

    Public Delegate Sub recebimento_diaRowChangeEventHandler(ByVal sender As Object, ByVal e As recebimento_diaRowChangeEvent)

    Public Delegate Sub recebimento_expandirRowChangeEventHandler(ByVal sender As Object, ByVal e As recebimento_expandirRowChangeEvent)

    Public Delegate Sub recebimento_parcelarRowChangeEventHandler(ByVal sender As Object, ByVal e As recebimento_parcelarRowChangeEvent)

    Public Delegate Sub ultimas_vendas_modeloRowChangeEventHandler(ByVal sender As Object, ByVal e As ultimas_vendas_modeloRowChangeEvent)

    Public Delegate Sub ultimos_recebimentos_modeloRowChangeEventHandler(ByVal sender As Object, ByVal e As ultimos_recebimentos_modeloRowChangeEvent)

    Public Delegate Sub vendas_categoriaRowChangeEventHandler(ByVal sender As Object, ByVal e As vendas_categoriaRowChangeEvent)

    Public Delegate Sub vendas_detalhadasRowChangeEventHandler(ByVal sender As Object, ByVal e As vendas_detalhadasRowChangeEvent)

    Public Delegate Sub vendas_diaRowChangeEventHandler(ByVal sender As Object, ByVal e As vendas_diaRowChangeEvent)

    Public Delegate Sub vendas_diariasRowChangeEventHandler(ByVal sender As Object, ByVal e As vendas_diariasRowChangeEvent)

    Public Delegate Sub vendas_lojaRowChangeEventHandler(ByVal sender As Object, ByVal e As vendas_lojaRowChangeEvent)

    Public Delegate Sub vendas_loja_graficoRowChangeEventHandler(ByVal sender As Object, ByVal e As vendas_loja_graficoRowChangeEvent)

    Public Delegate Sub vendas_modeloRowChangeEventHandler(ByVal sender As Object, ByVal e As vendas_modeloRowChangeEvent)

    Public Delegate Sub vendas_modelo_detalhadoRowChangeEventHandler(ByVal sender As Object, ByVal e As vendas_modelo_detalhadoRowChangeEvent)

    Public Delegate Sub vendas_vendedorRowChangeEventHandler(ByVal sender As Object, ByVal e As vendas_vendedorRowChangeEvent)

End Class
