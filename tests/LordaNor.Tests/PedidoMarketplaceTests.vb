' Tests of the marketplace order intake (WebServiceLocal.frmMP_GravarPedido) against the SQL Server stand-in started by tests/run.sh.
Imports LordaNor

Public Class PedidoMarketplaceTests

    Public Sub New()
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
    End Sub

    <Fact>
    Public Sub Pedido_recebido_e_gravado_com_seus_itens()
        Dim tbPai As New DataTable("pai")
        For Each wc As String In {"idplugg", "original_id", "conta_canal", "fnome", "tipofatura"}
            tbPai.Columns.Add(wc, GetType(String))
        Next
        tbPai.Columns.Add("dtcompra", GetType(DateTime))
        tbPai.Columns.Add("cod_canal", GetType(Integer))
        tbPai.Columns.Add("cod_status", GetType(Integer))
        tbPai.Columns.Add("vltotal", GetType(Single))
        Dim wc_campos() As String = {"vlsubtotal", "vlfrete", "vldesconto", "vloutras", "fcpf", "fendereco", "fnumero", "fcomplemento", "fbairro", "fcidade", "festado", "fcep", "fddd", "ffone",
            "enome", "eendereco", "enumero", "ecomplemento", "ebairro", "ecidade", "eestado", "ecep", "eddd", "efone", "cod_contafull", "vlapurarcomissao", "vlapurarfrete", "vlapurartaxaitem", "descrtipoentrega", "cnpj", "ie"}
        For Each wc As String In wc_campos
            tbPai.Columns.Add(wc)
        Next
        tbPai.Rows.Add("PLG-1", "MKT-1", "CONTA", "CLIENTE TESTE", "N", Now, 1, 1, 59.9F)
        Dim tbFilho As New DataTable("filho")
        tbFilho.Columns.Add("sku", GetType(String))
        tbFilho.Columns.Add("descricao", GetType(String))
        tbFilho.Columns.Add("qtd", GetType(Integer))
        tbFilho.Columns.Add("preco", GetType(Single))
        tbFilho.Rows.Add("999001", "CAMISA AZUL P", 2, 29.95F)

        Dim tbRetorno As DataTable = WebServiceLocal.frmMP_GravarPedido(1, tbPai, tbFilho, 1, False)
        Assert.True(tbRetorno.Rows(0)("vf"), tbRetorno.Rows(0)("mensagem").ToString)
        Dim wn_pedido As Integer = tbRetorno.Rows(0)("codigo")

        Dim tb As DataTable = WebServiceLocal.carrega_cadastro_query(1, "select mp_pedido.idplugg,mp_pedido.cod_status,mp_pedidoitem.sku,mp_pedidoitem.qtd from mp_pedido inner join mp_pedidoitem on mp_pedidoitem.cod_pedido=mp_pedido.codigo where mp_pedido.codigo=" & wn_pedido)
        Assert.Equal(1, tb.Rows.Count)
        Assert.Equal("PLG-1", tb.Rows(0)("idplugg"))
        Assert.Equal("999001", tb.Rows(0)("sku"))
        Assert.Equal(2, CInt(tb.Rows(0)("qtd")))
    End Sub

End Class
