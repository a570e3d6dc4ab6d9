' The stock queue's routes other than Atualização Geral: one listing's stock update from Produtos Marketplace.
Imports LordaNor

Public Class FilaEstoqueRotasTests
    Inherits TesteRibbon

    ' A model listed through Listagem de Produtos and the product screen (whose insert gives no modelo_ativo) is active:
    ' Produtos Marketplace's Atualizar Estoque queues its product, with its creation time, instead of failing on an
    ' empty active flag.
    <Fact>
    Public Sub Produto_anunciado_atualiza_estoque_pela_fila()
        ' The marketplace parameters as Parametros Marketplace saves them.
        consulta("update mp_parametros set cod_lojavirtual=1, padraodescricao=3, garantia=0, garantiadescr='', comprimento=0, largura=0, altura=0, peso=0, usarmargemdif='N', margemdif=0, igualarprecos=0")
        Dim wc_marca As String = "FR" & Format(Now, "HHmmssfff")
        Dim wn_marca As Integer = novo("insert into marca (descricao) values (@p0)", "marca", wc_marca)
        Dim wn_modelo As Integer = novo("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria, ativo) values (@p0, @p1, 1, 1, 1, 1)", "modelo", "TENIS " & wc_marca, wn_marca)
        Dim wn_cor As Integer = novo("insert into modelo_cor (cod_modelo, cod_cor, cor_aux) values (@p0, 1, 'PRETO')", "modelo_cor", wn_modelo)
        Dim wn_produto As Integer = novo("insert into produto (cod_modelocor, cod_tamanho, codbarras) values (@p0, 1, @p1)", "produto", wn_cor, wc_marca)
        pela_ribbon("BarButtonItem140", Sub(f)
                                            If TypeOf f Is frmMP_Estoque Then
                                                Dim frm = CType(f, frmMP_Estoque)
                                                frm.LookUpEdit1.EditValue = wn_marca
                                                frm.optEAN.EditValue = 3
                                                frm.SimpleButton5.PerformClick()
                                                frm.GridView1.FocusedRowHandle = 0
                                                clicar(frm, frm.navIncluirEditar)
                                            ElseIf TypeOf f Is frmMP_ProdutosManutencao Then
                                                Dim frm = CType(f, frmMP_ProdutosManutencao)
                                                frm.SimpleButton4.PerformClick()
                                                clicar(frm, frm.navSalvar)
                                            End If
                                        End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(" | ", wl_mensagens))
        Dim wn_mp As Integer = sql("select codigo from mp_modelo where cod_modelo=@p0", wn_modelo)
        pela_ribbon("BarButtonItem149", Sub(f)
                                            Dim frm = CType(f, frmMP_Produtos)
                                            frm.cmdBuscaTodos.PerformClick()
                                            frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbMPModelo.Rows.IndexOf(frm.tbMPModelo.Select("codigo=" & wn_mp)(0)))
                                            frm.BarButtonItem2.PerformClick()
                                        End Sub)
        Assert.Equal("Estoque direcionado para fila de atualização automática.", String.Join(" | ", wl_mensagens))
        Assert.True(CDate(sql("select max(datacriacao) from mp_autofilaestoque where cod_produto=@p0", wn_produto)) > Now.AddMinutes(-5))
    End Sub

End Class
