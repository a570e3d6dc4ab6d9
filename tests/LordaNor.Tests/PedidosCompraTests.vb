' Purchase orders (Pedidos de Compra): the functions their screens call, against the SQL Server stand-in.
Imports LordaNor

Public Class PedidosCompraTests

    Public Sub New()
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
    End Sub

    ' The store grid of a new order item (Grades por Loja) shows the instalment price by the first store's prefix.
    <Fact>
    Public Sub Lojas_da_grade_do_pedido_trazem_o_prefixo_de_parcelamento()
        WebServiceLocal.carrega_cadastro_query(1, "update loja set ativoretaguarda=1, prefixo_parcelamento='PARC' where codigo=1")
        Dim tb As DataTable = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(2026570)
        Assert.Equal("PARC", Trim(tb.Select("codigo=1")(0)("prefixo_parcelamento")))
    End Sub

End Class
