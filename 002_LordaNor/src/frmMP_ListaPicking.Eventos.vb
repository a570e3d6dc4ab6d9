Partial Public Class frmMP_ListaPicking

    ''' <summary>
    ''' Loads the orders waiting for picking at the user's store (0 means every store).
    ''' </summary>
    Function carregar_lista_picking() As Boolean
        Dim wn_codloja As Integer = IIf(stUsuario.cod_loja = Nothing, 0, stUsuario.cod_loja)
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsPedido = WebServiceLocal.frmMP_CarregaPedidosPicking(wn_wregcliente, wn_codloja)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                dsPedido = ws.frmMP_CarregaPedidosPicking(wn_wregcliente, wn_codloja)
            End If
            fechar_aguardando()
            MppedidoBindingSource.DataSource = dsPedido.Tables("mp_pedido")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdAtualizarListagem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAtualizarListagem.ItemClick
        carregar_lista_picking()
    End Sub

    Private Sub cmdIniciar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdIniciar.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        wn_linhapedidoemprocesso = wn_linhadev(GridView1)
        frm_MP_Picking.Dispose()
        frm_MP_Picking.ShowDialog()
        carregar_lista_picking()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        cmdIniciar_ItemClick(sender, Nothing)
    End Sub

End Class
