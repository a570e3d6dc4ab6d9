Partial Public Class frmMP_PedidosLoja

    ' Os critérios de separação são os mesmos de frmMP_Pedidos (grupos 2 e 4), na loja escolhida.
    Private Sub cmdAguardandoLoja_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAguardandoLoja.ItemClick
        carregar_pedidos(4, 0, 2)
    End Sub

    Private Sub cmdEmitirNFe_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEmitirNFe.ItemClick
        carregar_pedidos(4, 0, 4)
    End Sub

    Private Sub cmdExportarProdutos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExportarProdutos.ItemClick
        ' When dsPedido is Nothing there is no listing to export from.
        If dsPedido Is Nothing Then Exit Sub
        ' False leaves the customer name and the SKU out of the item texts.
        tbRelacaoProdutos = frmMP_Pedidos.montar_relacao_produtos(dsPedido, GridView1, False)
        If tbRelacaoProdutos.Rows.Count = 0 Then Exit Sub
        stMarketPlace.nomeform = Me.Name
        frmMP_ProdutosPedidoImagens.Dispose()
        frmMP_ProdutosPedidoImagens.ShowDialog()
    End Sub

    ' Marca como conferidos pela loja os pedidos selecionados.
    Private Sub cmdConferidoLoja_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdConferidoLoja.ItemClick
        ' With no rows selected, nothing is collected or sent.
        If GridView1.SelectedRowsCount = 0 Then
            mensagem("Atenção!", "Selecione os pedidos conferidos.")
            Exit Sub
        End If
        Dim tbPedidos As New DataTable("pedidos")
        tbPedidos.Columns.Add("codigo", GetType(Integer))
        ' Visible row handles are mapped to mp_pedido rows, so only the codigo of each selected
        ' order is sent.
        For wn_i As Integer = 0 To GridView1.RowCount - 1
            If GridView1.IsRowSelected(wn_i) Then
                tbPedidos.Rows.Add(dsPedido.Tables("mp_pedido").Rows(GridView1.GetDataSourceRowIndex(wn_i))("codigo"))
            End If
        Next
        ' The prompt shows how many orders were collected, for example 3 pedido(s).
        If Not confirma("Conferido", "Confirma conferência de " & tbPedidos.Rows.Count & " pedido(s) pela loja ?") Then Exit Sub

        Dim wl_conectou As Boolean = True
        Dim tbRet As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbRet = WebServiceLocal.frmMP_Auto_StatusConferidoLoja(wn_wregcliente, tbPedidos)
            Else
                Dim svc As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tbRet = svc.frmMP_Auto_StatusConferidoLoja(wn_wregcliente, tbPedidos)
            End If
        Catch ex As Exception
            ' Any exception is reported as a connection failure, and Finally closes the wait
            ' indicator either way.
            wl_conectou = False
        Finally
            fechar_aguardando()
        End Try
        If Not wl_conectou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' A vf of False in the first reply row shows the server's message and leaves the local
        ' rows unchanged.
        If tbRet.Rows(0)("vf") = False Then
            erro_comum(tbRet.Rows(0)("mensagem"))
            Exit Sub
        End If
        For Each dr As DataRow In tbPedidos.Rows
            ' Local rows are marked conferidoloja, so the grid shows the result without reloading
            ' from the server.
            For Each dp As DataRow In dsPedido.Tables("mp_pedido").Select("codigo=" & CInt(dr("codigo")))
                dp("conferidoloja") = True
            Next
        Next
        ' AcceptChanges keeps these local edits from being seen as pending changes.
        dsPedido.Tables("mp_pedido").AcceptChanges()
    End Sub

End Class
