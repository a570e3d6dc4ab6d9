Partial Public Class frmMP_Pedidos

    Private Sub cmdDevolucao_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDevolucao.ItemClick
        If Not pedido_para_stMarketPlace() Then Exit Sub
        abrir_devolucao("D")
    End Sub

    Private Sub cmdCancelar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCancelar.ItemClick
        If Not pedido_para_stMarketPlace() Then Exit Sub
        abrir_devolucao("C")
    End Sub

    Sub abrir_devolucao(wc_tipo As String)
        stMarketPlace.devolucao_cancelamento = wc_tipo
        stMarketPlace.confirmapedido = False
        frmMP_Devolucao.Dispose()
        frmMP_Devolucao.ShowDialog()
        If stMarketPlace.confirmapedido Then alterar_linha_do_pedido(wn_linhadev(GridView1))
    End Sub

    Private Sub cmdEditarProduto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarProduto.ItemClick
        If Not pedido_para_stMarketPlace() Then Exit Sub
        stMarketPlace.confirmaeditarproduto = False
        frmMP_EditarProdutoPedido.Dispose()
        frmMP_EditarProdutoPedido.ShowDialog()
        If stMarketPlace.confirmaeditarproduto Then alterar_linha_do_pedido(wn_linhadev(GridView1))
    End Sub

    Private Sub cmdVincularNFE_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVincularNFE.ItemClick
        If Not pedido_para_stMarketPlace() Then Exit Sub
        With dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
            stMarketPlace.destinatariopedido = .Item("fnome") & ""
            stMarketPlace.valorpedido = .Item("vltotal")
        End With
        stMarketPlace.wn_opcaovelmerex = 0
        frmMP_VincularNFe.Dispose()
        frmMP_VincularNFe.ShowDialog()
        alterar_linha_do_pedido(wn_linhadev(GridView1))
    End Sub

    Private Sub cmdDanfeEtiqueta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDanfeEtiqueta.ItemClick
        If Not consiste_impressao_danfeetiqueta() Then Exit Sub
        stMarketPlace.codigolojavirtual = dsTabelas.Tables("mp_parametros").Rows(0).Item("cod_lojavirtual")
        stMarketPlace.imprimiritensdanfeetq = dsTabelas.Tables("mp_parametros").Rows(0).Item("itemdanfeetiqueta")
        stMarketPlace.nomeform = Me.Name
        frmMP_ImprimeDanfeEtiqueta.ShowDialog()
    End Sub

    Private Sub cmdTroca_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTroca.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        If Not confirma("Troca", "Gerar pedido de troca para este pedido ?") Then Exit Sub
        gerar_pedido_troca()
    End Sub

End Class
