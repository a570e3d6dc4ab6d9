' The stock timer's send of Atualização Geral de Estoque's queue takes off Parâmetros Marketplace's standard margin
' (margempadrao), never below 0, as Atualizar Estoque does.
Imports LordaNor

Public Class EstoqueMargemAutomacaoTests
    Inherits TesteRibbon

    ' With a margin of 3, stock 5 goes to the hub as 2 and stock 2 as 0 (the lookup sent 5 and 2).
    <Fact>
    Public Sub Estoque_enviado_menos_a_margem_padrao()
        VariaveisPublicas.stMarketPlace.clienteid = "cliente" : VariaveisPublicas.stMarketPlace.clientsecret = "segredo"
        VariaveisPublicas.stMarketPlace.apiuser = "usuario" : VariaveisPublicas.stMarketPlace.apisecret = "senha"
        Assert.True(rotinas_plugg.autenticar_pluggto(True, False), "no answer from the marketplace stand-in")
        consulta("update mp_parametros set sincro_estoque_ativo=1, programa_atualizacao=null, skuantigo=0, margempadrao=3")
        consulta("update loja set usaestoquemp=1 where codigo=1")
        Dim wc_sku As String = "MG" & Format(Now, "HHmmssfff")
        Dim wn_modelo As Integer = novo("insert into modelo (descricao) values ('MODELO MARGEM')", "modelo")
        Dim wn_cor As Integer = novo("insert into modelo_cor (cod_modelo, cor_aux) values (@p0, 'AZUL')", "modelo_cor", wn_modelo)
        Dim wn_mp As Integer = novo("insert into mp_modelo (cod_modelo, produtomp) values (@p0, 'MODELO MARGEM')", "mp_modelo", wn_modelo)
        sql("insert into mp_modelo_cor (cod_modelocor, cod_modelomp, cormp) values (@p0, @p1, 'AZUL')", wn_cor, wn_mp)
        For Each wn_qtde As Integer In {5, 2}
            Dim wn_produto As Integer = novo("insert into produto (cod_modelocor, codbarras) values (@p0, @p1)", "produto", wn_cor, wc_sku & wn_qtde)
            sql("insert into estoque (cod_loja, cod_modelo, cod_produto, qtde) values (1, @p0, @p1, @p2)", wn_modelo, wn_produto, wn_qtde)
            hub("/skus/" & wc_sku & wn_qtde, "PUT", "{'name':'MODELO MARGEM AZUL','quantity':9}")
        Next
        Try
            pela_ribbon("BarButtonItem155", Sub(f)
                                                Dim frm = CType(f, frmMP_AutoAtualizarEstoque)
                                                frm.chkCiente.Checked = True
                                                frm.cmdConfirma.PerformClick()
                                            End Sub)
            automatizacao_estoque.processar_atualizar_estoque_marketplace()
        Finally
            consulta("update mp_parametros set margempadrao=0")
        End Try
        Assert.Equal({2, 0}, {CInt(hub("/skus/" & wc_sku & "5")("Product")("quantity")), CInt(hub("/skus/" & wc_sku & "2")("Product")("quantity"))})
    End Sub

End Class
