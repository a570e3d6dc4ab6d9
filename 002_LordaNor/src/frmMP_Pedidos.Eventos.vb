Partial Public Class frmMP_Pedidos

    ''' <summary>
    ''' Copies the focused order into stMarketPlace for the dialogs that read it. False when no
    ''' row is focused.
    ''' </summary>
    Function pedido_para_stMarketPlace() As Boolean
        If Not linha_valida(GridView1) Then Return False
        ' The row is read from mp_pedido at the index wn_linhadev gives for GridView1, so the
        ' dialogs see the order the user focused.
        With dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
            stMarketPlace.codpedido = .Item("codigo")
            stMarketPlace.codstatusatual = .Item("cod_status")
            ' Concatenating with an empty string turns a DBNull idplugg into an empty string
            ' instead of failing.
            stMarketPlace.idplugg = .Item("idplugg") & ""
        End With
        ' nomeform carries this form's name into the dialog that opens next.
        stMarketPlace.nomeform = Me.Name
        Return True
    End Function

    Private Sub cmdHistoricoPedido_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdHistoricoPedido.ItemClick
        If Not pedido_para_stMarketPlace() Then Exit Sub
        ' Disposing the default instance first makes ShowDialog open a fresh form, and that form's
        ' load reads the stMarketPlace values just set.
        frmMP_PedidoHistorico.Dispose()
        frmMP_PedidoHistorico.ShowDialog()
    End Sub

    Private Sub cmdReportarErro_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdReportarErro.ItemClick
        If Not pedido_para_stMarketPlace() Then Exit Sub
        frmMP_ReportarErroPedido.Dispose()
        frmMP_ReportarErroPedido.ShowDialog()
    End Sub

    Private Sub cmdCorrigirDados_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCorrigirDados.ItemClick
        If Not pedido_para_stMarketPlace() Then Exit Sub
        ' An order still without treatment (status 1) is validated: it moves to 2 and the automation goes on;
        ' any other order only has its data corrected and keeps its status.
        stMarketPlace.tipovalidacaodados = If(stMarketPlace.codstatusatual = 1, 1, 2)
        ' This is reset before the dialog, so only a confirmation made during this run updates the
        ' grid row.
        stMarketPlace.confirmapedido = False
        ' The row index is taken before the dialog, and the same row is refreshed afterwards.
        Dim wn_linha As Integer = wn_linhadev(GridView1)
        frmMP_PedidoValidarDados.Dispose()
        frmMP_PedidoValidarDados.ShowDialog()
        If stMarketPlace.confirmapedido Then alterar_linha_do_pedido(wn_linha)
    End Sub

    Private Sub cmdNotaFiscal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNotaFiscal.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        Dim rowPedido As DataRow = dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
        ' Only statuses 12, 14 and 19 reach the invoice dialog. An order in status 13, for
        ' example, stops here with a message.
        If rowPedido.Item("cod_status") <> 12 And rowPedido.Item("cod_status") <> 14 And rowPedido.Item("cod_status") <> 19 Then
            mensagem("Atenção!", "Este pedido não está na fase de impressão de Nota ou Declaração.")
            Exit Sub
        End If
        ' An order in the right status but with no cod_notavenda still has no invoice to show.
        If IsDBNull(rowPedido.Item("cod_notavenda")) Then
            mensagem("Atenção!", "Não existe NF-e emitida para este Pedido.")
            Exit Sub
        End If
        stMarketPlace.codpedido = rowPedido.Item("codigo")
        stMarketPlace.codigonotavenda = rowPedido.Item("cod_notavenda")
        stNFE.notamarketplaceVE = "V"
        frmMP_Danfe.ShowDialog()
    End Sub

End Class
