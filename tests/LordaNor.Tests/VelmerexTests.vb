' Administração Velmerex from the main window's ribbon: the EAN OK adjustment pressed before its list is loaded, and
' the sale values of the group report in Teste Funções.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Both tests open the same ribbon item and branch on the form that appears, recording dialog texts
''' in wl_mensagens.
''' </summary>
Public Class VelmerexTests
    Inherits TesteRibbon

    ' EAN OK: Processar before Carregar keeps the flags.
    <Fact>
    Public Sub Ean_ok_sem_lista_carregada_mantem_as_marcas()
        Dim wn_modelo As Integer = novo("insert into modelo (descricao) values ('MODELO EANOK')", "modelo")
        ' The colour is flagged eanok = 1, which Processar must not clear.
        Dim wn_cor As Integer = novo("insert into modelo_cor (cod_modelo, cor_aux, eanok) values (@p0, 'AZUL', 1)", "modelo_cor", wn_modelo)
        pela_ribbon("ribVELMEREX", Sub(f)
                                       If TypeOf f Is frmVelmerex Then
                                           ' SimpleButton7 opens the EAN OK screen, caught by the
                                           ' next branch.
                                           CType(f, frmVelmerex).SimpleButton7.PerformClick()
                                       ElseIf TypeOf f Is frmVelmerexEANOK Then
                                           ' SimpleButton3 is pressed with no list loaded.
                                           CType(f, frmVelmerexEANOK).SimpleButton3.PerformClick()
                                       End If
                                   End Sub)
        Assert.True(CBool(sql("select eanok from modelo_cor where codigo = @p0", wn_cor)))
        ' The joined text must be exactly this one message.
        Assert.Equal("Carregue a lista antes de processar.", String.Join(" | ", wl_mensagens))
    End Sub

    ' Teste Funções, vendas por grupo: 3 pairs at 100 are 300.
    <Fact>
    Public Sub Vendas_por_grupo_somam_quantidade_vezes_preco()
        Dim wc_grupo As String = "GRUPO VENDAS " & Format(Now, "HHmmssfff")
        ' grupo's codigo is set by the insert as the greatest existing code plus 1, or 1 when the
        ' table is empty.
        Dim wn_grupo As Integer = novo("insert into grupo (codigo, descricao) select isnull(max(codigo),0)+1, @p0 from grupo", "grupo", wc_grupo)
        Dim wn_modelo As Integer = novo("insert into modelo (descricao, cod_grupo) values ('MODELO GRUPO VENDAS', @p0)", "modelo", wn_grupo)
        ' Sale price 100 for the colour.
        Dim wn_cor As Integer = novo("insert into modelo_cor (cod_modelo, cor_aux, precovenda) values (@p0, 'AZUL', 100)", "modelo_cor", wn_modelo)
        Dim wn_produto As Integer = novo("insert into produto (cod_modelocor) values (@p0)", "produto", wn_cor)
        ' One sale today at store 1, totalling 300.
        Dim wn_venda As Integer = novo("insert into venda_cabec (cod_loja, cod_tipo, cod_usuario, dtvenda, hrvenda, estacao, vlliquido, vldesconto, bccomissao) values (1, 1, 1, @p0, '10:00', 'CAIXA01', 300, 0, 300)", "venda_cabec", Today)
        ' 3 pairs at 100 each.
        sql("insert into venda_item (cod_venda, cod_produto, qtde, precopadrao, precoliquido, precocusto, desconto_v, cod_operacao) values (@p0, @p1, 3, 100, 100, 40, 0, 1)", wn_venda, wn_produto)
        Dim wo_valor As Object = Nothing
        pela_ribbon("ribVELMEREX", Sub(f)
                                       If TypeOf f Is frmVelmerex Then
                                           ' SimpleButton3 opens the Teste Funções screen, caught
                                           ' by the next branch.
                                           CType(f, frmVelmerex).SimpleButton3.PerformClick()
                                       ElseIf TypeOf f Is frmVelmerexTesteFuncoes Then
                                           ' vendas_grupo is called directly with today as both
                                           ' bounds, so only today's sales count.
                                           Dim ds As DataSet = CType(f, frmVelmerexTesteFuncoes).vendas_grupo(VariaveisPublicas.wn_wregcliente, Today, Today)
                                           ' The agrupado row of the new group holds valor,
                                           ' expected as 3 × 100 = 300.
                                           wo_valor = ds.Tables("agrupado").Select("cod_grupo = " & wn_grupo)(0)("valor")
                                       End If
                                   End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.Equal(300D, CDec(wo_valor))
    End Sub

End Class
