Partial Module WebServiceLocal

#Region "exportacao de estoque"
    ' Stock per product of the stores in wc_whereloja (the screen's "and (estoque.cod_loja=...)" filter),
    ' less the safety quantity, for the e-commerce exports.
    Private Const a10_estoque As String = " from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo left join marca on modelo.cod_marca=marca.codigo" &
        " left join grupo on modelo.cod_grupo=grupo.codigo left join genero on modelo.cod_genero=genero.codigo left join categoria on modelo.cod_categoria=categoria.codigo left join tamanho on produto.cod_tamanho=tamanho.codigo" &
        " inner join estoque on estoque.cod_produto=produto.codigo where 1=1 "

    ''' <summary>
    ''' Lowers the given column of every row by the safety quantity, but never below zero. For
    ''' example, 7 on hand with a safety of 2 gives 5, and 1 on hand with a safety of 3 gives 0
    ''' rather than -2. The table passed in is changed in place and then returned.
    ''' </summary>
    Private Function a10_saldo(ByVal tb As DataTable, ByVal wc_coluna As String, ByVal wn_seguranca As Integer) As DataTable
        For Each lin As DataRow In tb.Rows
            ' A negative wn_seguranca raises the figure instead, since 5 - (-2) is 7.
            lin(wc_coluna) = Math.Max(0, CInt(lin(wc_coluna)) - wn_seguranca)
        Next
        Return tb
    End Function

    ' tipocodigo 1 identifies the product by its bar code, otherwise by its SKU.
    Public Function dsEstoque_exportar_estoque(ByVal wn_registro As Integer, ByVal wn_tipocodigo As Integer, ByVal wn_seguranca As Integer, ByVal wc_whereloja As String) As DataTable
        ' wc_whereloja is appended right after "where 1=1 ", so it must be empty or begin with "
        ' and". An empty filter sums stock across all stores. For example, 4 units in one store
        ' and 3 in another give a SaldoDisponivel of 7, before the safety amount is taken off.
        Return a10_saldo(wsb_consulta(wn_registro, "retorno", "select produto.codigo as CodigoInterno," & If(wn_tipocodigo = 1, "produto.codbarras", "produto.sku") & " as IdentificadorProduto,sum(estoque.qtde) as SaldoDisponivel" &
                                     ",marca.descricao as marca_descricao,modelo.descricao as modelo_descricao,modelo_cor.cor_aux,modelo_cor.precovendainicial,modelo_cor.precovenda,produto.codean as codEAN,modelo.dtcadastro" & a10_estoque & wc_whereloja &
                                     " group by produto.codigo,produto.codbarras,produto.sku,marca.descricao,modelo.descricao,modelo_cor.cor_aux,modelo_cor.precovendainicial,modelo_cor.precovenda,produto.codean,modelo.dtcadastro order by modelo.descricao,modelo_cor.cor_aux"),
                         "SaldoDisponivel", wn_seguranca)
    End Function

    ''' <summary>
    ''' deposito is the constant 1 on every row. Ordering by modelo.codigo keeps every product of
    ''' the same codigopai next to each other.
    ''' </summary>
    Public Function dsEstoque_exportar_estoque2(ByVal wn_registro As Integer, ByVal wn_tipocodigo As Integer, ByVal wn_seguranca As Integer, ByVal wc_whereloja As String) As DataTable
        ' Grouping uses both codbarras and sku, whichever one is selected, so each product still
        ' produces a single row.
        Return a10_saldo(wsb_consulta(wn_registro, "retorno", "select " & If(wn_tipocodigo = 1, "produto.codbarras", "produto.sku") & " as sku,cast(1 as int) as deposito,sum(estoque.qtde) as qtdtotal,modelo_cor.precovenda,modelo_cor.precocusto,modelo.codigo as codigopai" & a10_estoque & wc_whereloja &
                                     " group by produto.codbarras,produto.sku,modelo_cor.precovenda,modelo_cor.precocusto,modelo.codigo order by modelo.codigo"), "qtdtotal", wn_seguranca)
    End Function

    Public Function dsEstoque_exportar_estoque3(ByVal wn_registro As Integer, ByVal wn_seguranca As Integer, ByVal wc_whereloja As String) As DataTable
        ' qtdtotal and estoqueporloja come from the same sum, but only qtdtotal has the safety
        ' amount removed. For example, 10 on hand with a safety of 2 gives qtdtotal 8 and
        ' estoqueporloja 10.
        Return a10_saldo(wsb_consulta(wn_registro, "retorno", "select produto.codigo as codigoproduto,produto.codbarras,modelo.descricao as modelo_descricao,marca.descricao as marca_descricao,grupo.descricao as grupo_descricao,genero.descricao as genero_descricao" &
                                     ",categoria.descricao as categoria_descricao,modelo_cor.cor_aux as cor,tamanho.descricao as tamanha_descricao,modelo.ncm,produto.codean as codigoEAN,modelo_cor.precovenda,modelo_cor.precocusto,sum(estoque.qtde) as qtdtotal,sum(estoque.qtde) as estoqueporloja" &
                                     a10_estoque & wc_whereloja & " group by produto.codigo,produto.codbarras,modelo.descricao,marca.descricao,grupo.descricao,genero.descricao,categoria.descricao,modelo_cor.cor_aux,tamanho.descricao,modelo.ncm,produto.codean,modelo_cor.precovenda,modelo_cor.precocusto" &
                                     " order by modelo.descricao,modelo_cor.cor_aux"), "qtdtotal", wn_seguranca)
    End Function
#End Region

End Module
