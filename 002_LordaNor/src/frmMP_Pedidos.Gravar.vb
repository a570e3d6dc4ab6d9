Partial Public Class frmMP_Pedidos

    ' Grava no banco o pedido montado em tbPai/tbFilho e confirma a integração na plataforma.
    Public Function gravar_pedido_lordanor(ByVal tbPai As DataTable, ByVal tbFilho As DataTable, ByVal wl_mensagem As Boolean) As Boolean
        ' The skuantigo flag from the first mp_parametros row is passed through unchanged to the
        ' server call.
        Dim wl_skuantigo As Boolean = dsTabelas.Tables("mp_parametros").Rows(0)("skuantigo")
        Dim tbRetorno As New DataTable
        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal. Any other value goes through the SOAP client
            ' returned by criar_obj_web.
            If wc_tipoacesso = "D" Then
                tbRetorno = WebServiceLocal.frmMP_GravarPedido(wn_wregcliente, tbPai, tbFilho, stUsuario.codigo, wl_skuantigo)
            Else
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = criar_obj_web(0)
                tbRetorno = svc.frmMP_GravarPedido(wn_wregcliente, tbPai, tbFilho, stUsuario.codigo, wl_skuantigo)
            End If
            fechar_aguardando()
        Catch ex As Exception
            ' The wait indicator is closed before the error, so the message is not hidden behind
            ' it.
            fechar_aguardando()
            If wl_mensagem Then erro_comum(ex.Message)
            Return False
        End Try
        ' An empty reply counts as failure and shows nothing, even when wl_mensagem is True.
        If tb_Vazia(tbRetorno) Then Return False
        If tbRetorno.Rows(0)("vf") = False Then
            If wl_mensagem Then erro_comum(tbRetorno.Rows(0)("mensagem"))
            Return False
        End If
        ' A saved order still returns False if the platform confirmation fails. The confirmation
        ' uses the idplugg of the first tbPai row and the codigo the server returned.
        Return confirmar_integracao_pedido_pluggto(tbPai.Rows(0)("idplugg"), tbRetorno.Rows(0)("codigo"))
    End Function

    ' Recebe da plataforma os pedidos aprovados do intervalo e recarrega a lista.
    Public Function sincronizar_pedidos(ByVal wl_confirmar As Boolean, ByVal wl_mensagem As Boolean) As Boolean
        If wl_confirmar Then
            If Not confirma("Sincronização", "Confirma sincronização de pedidos com a Plataforma de Markeplace ?") Then Return False
        End If
        Dim wl_ok As Boolean = carregar_pedido_por_status("status=approved", criar_intervalo_plugg())
        ' The list is reloaded whether or not any order arrived.
        carregar_pedidos(1, 0, 0, "")
        If wl_mensagem And Not wl_ok Then
            mensagem("Atenção!", "Nenhum pedido recebido da Plataforma de Marketplace.")
        End If
        Return wl_ok
    End Function

End Class
