Partial Public Class frm_MP_Picking

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        carregar_etiqueta(True)
    End Sub

    Private Sub cmdRedireciona_Click(sender As Object, e As EventArgs) Handles cmdRedireciona.Click
        ' The store refuses the order and it is sent back for another store to take it.
        stMarketPlace.codpedido = frmMP_ListaPicking.dsPedido.Tables("mp_pedido").Rows(frmMP_ListaPicking.wn_linhapedidoemprocesso)("codigo")
        stMarketPlace.codnovostatus = 3
        stMarketPlace.nomeform = "frmMP_Pedidos_3"
        stPicking.confirmaredirecionamento = False
        frmMP_PedidoLojaAtendimento.ShowDialog()
        If stPicking.confirmaredirecionamento Then Me.Dispose()
    End Sub

End Class
