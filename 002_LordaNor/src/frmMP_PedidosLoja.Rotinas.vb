Partial Public Class frmMP_PedidosLoja

    ''' <summary>
    ''' Replaces dsPedido with the server's result for the given query type and order code, passing
    ''' today's date for both date arguments, then rebinds the order, item and store grids. On a
    ''' result with no tables, or on any exception, it shows an error and returns False.
    ''' </summary>
    Function carregar_pedidos(wn_tipoconsulta As Integer, wn_codpedido As Integer, Optional wn_codgrupo As Integer = 0) As Boolean

        ' A loja escolhida filtra a consulta; 0 traz todas as lojas.
        Dim wn_codloja As Integer = 0
        If optLoja.EditValue = 1 Then
            wn_codloja = cmbLoja.EditValue
        End If

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsPedido = WebServiceLocal.frmMP_CarregaPedidosOpcoes(wn_wregcliente, wn_tipoconsulta, wn_codpedido, wn_codgrupo, data12(Today), data12(Today), 0, wn_codloja, 0)
            Else
                Dim wcl As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wcl = criar_obj_web(0)
                dsPedido = wcl.frmMP_CarregaPedidosOpcoes(wn_wregcliente, wn_tipoconsulta, wn_codpedido, wn_codgrupo, data12(Today), data12(Today), 0, wn_codloja, 0)
            End If
            fechar_aguardando()

            ' Without tables, the relation and the bindings below would fail.
            If dsPedido.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ' Links each order's codigo to its items' cod_pedido so the item grid follows the
            ' focused order. An item whose order is missing makes Add throw, and the Catch reports
            ' it.
            dsPedido.Relations.Add("ItensPedido", dsPedido.Tables("mp_pedido").Columns("codigo"), dsPedido.Tables("mp_pedidoitem").Columns("cod_pedido"))

            MppedidoBindingSource.DataSource = dsPedido.Tables("mp_pedido")
            BindingSource1.DataSource = dsPedido.Tables("mp_pedidoitem")
            LojaBindingSource.DataSource = dsPedido.Tables("loja")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Sub gerenciamento_do_pedido()
        If linha_valida(GridView1) = False Then Exit Sub
        Dim wn_linha As Integer = wn_linhadev(GridView1)
        With dsPedido.Tables("mp_pedido").Rows(wn_linha)
            stMarketPlace.codpedido = .Item("codigo")
            stMarketPlace.codstatusatual = .Item("cod_status")
        End With
        wc_nomeform = "frmMP_PedidosLoja"
        ' Disposing the default instance first makes ShowDialog open a fresh instance with no
        ' state left from an earlier use.
        frmMP_LojaAceitarRecusar.Dispose()
        frmMP_LojaAceitarRecusar.ShowDialog()
        ' The row is refreshed from the server each time the dialog closes, whatever was done in
        ' it.
        alterar_linha_do_pedido(wn_linha)
    End Sub

End Class
