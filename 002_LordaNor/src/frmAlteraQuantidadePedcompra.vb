''' <summary>
''' Dialog that changes the ordered quantity of the purchase-order item selected in GridView2 on
''' frmPedidoCompraAjustes. Load fills read-only labels by looking up the row's codes in that form's
''' tables. Editing the spinner shows the remaining balance. Confirming checks the new quantity
''' against what was received, saves through a web service, then writes the new values back into the
''' shared DataRow and sets wl_confirma. Every handler re-reads the row from the grid's current
''' line, so that selection must stay unchanged while the dialog is open.
''' </summary>
Public Class frmAlteraQuantidadePedcompra

    ''' <summary>
    ''' Item key taken from the row at load and sent to the service as the item to update.
    ''' </summary>
    Dim wn_codigopedidoitem As Integer

    Private Sub frmAlteraQuantidadePedcompra_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim dr As DataRow = frmPedidoCompraAjustes.tbPedcompra_item_ajustes.Rows(wn_linhadev(frmPedidoCompraAjustes.GridView2))

        lModelo.Text = find_dataset(frmPedidoCompraAjustes.tbModelo, "codigo", "descricao", CInt(dr("cod_modelo")))
        lCor.Text = find_dataset(frmPedidoCompraAjustes.tbModelo_cor, "codigo", "cor_aux", CInt(dr("cod_modelocor")))
        lLoja.Text = find_dataset(frmPedidoCompraAjustes.tbLoja, "codigo", "fantasia", CInt(dr("cod_loja")))
        lTamanho.Text = find_dataset(frmPedidoCompraAjustes.tbTamanho, "codigo", "descricao", CInt(dr("cod_tamanho")))
        spinQtdPedida.Value = CDec(dr("qtde"))
        lqtdrecebida.Text = Format(dr("recebido"), "n0")
        wn_codigopedidoitem = CInt(dr("codigo"))
    End Sub

    Private Sub spinQtdPedida_EditValueChanged(sender As Object, e As EventArgs) Handles spinQtdPedida.EditValueChanged
        Dim dr As DataRow = frmPedidoCompraAjustes.tbPedcompra_item_ajustes.Rows(wn_linhadev(frmPedidoCompraAjustes.GridView2))
        ' Balance is ordered minus received, e.g. 10 ordered with 4 received shows 6.
        lqtdsaldo.Text = Format(spinQtdPedida.Value - dr("recebido"), "n0")
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Me.Dispose()
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dim dr As DataRow = frmPedidoCompraAjustes.tbPedcompra_item_ajustes.Rows(wn_linhadev(frmPedidoCompraAjustes.GridView2))

        ' Blocks a quantity below what has already arrived, which would give a negative balance.
        If spinQtdPedida.Value < dr("recebido") Then
            mensagem("Atenção!", "Quantidade pedida não pode ser menor que a quantidade recebida.")
            spinQtdPedida.Focus()
            Exit Sub
        End If

        If confirma("Alterar", "Confirma alteração de quantidade ?") Then
            ' Both values are rounded to Integer by CInt; e.g. 12 ordered with 5 received sends
            ' quantity 12 and balance 7.
            If alterar_quantidade(wn_codigopedidoitem, CInt(spinQtdPedida.Value), CInt(spinQtdPedida.Value - dr("recebido"))) Then
                ' The local row is updated only after the server reports success, so the grid
                ' matches what was stored.
                dr("qtde") = spinQtdPedida.Value
                dr("saldo") = spinQtdPedida.Value - dr("recebido")
                wl_confirma = True
                Me.Dispose()
            Exit Sub

            End If
        End If

    End Sub

    Function alterar_quantidade(wn_codigopedidoitem As Integer, wn_qtde As Integer, wn_saldo As Integer) As Boolean
        Dim wl_conexao As Boolean = True
        Dim tb As New DataTable
        ' Access type "D" calls WebServiceLocal directly; any other value uses the SOAP client
        ' built by criar_obj_web.
        If wc_tipoacesso = "D" Then
            Try
                Try
                    exibir_aguardando()
                    tb = WebServiceLocal.frmAlteraQuantidadePedCompra_alterar_quantidade(wn_wregcliente, stPedido.codigo, wn_codigopedidoitem, stPedido.codigopedido, stUsuario.codigo, wn_qtde, wn_saldo)
                Catch ex As Exception
                    ' Any exception counts as a connection failure and is reported once both
                    ' branches finish.
                    wl_conexao = False
                End Try
            Finally
                fechar_aguardando()
            End Try


        Else
            Try
                Try
                    exibir_aguardando()
                    Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    ws = CType(criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                    tb = ws.frmAlteraQuantidadePedCompra_alterar_quantidade(wn_wregcliente, stPedido.codigo, wn_codigopedidoitem, stPedido.codigopedido, stUsuario.codigo, wn_qtde, wn_saldo)
                Catch ex As Exception

                    wl_conexao = False
                End Try
            Finally
                fechar_aguardando()
            End Try


        End If


        If wl_conexao = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The service answers with a one-row table; a false vf flag carries the server's error
        ' text in mensagem.
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(CStr(tb.Rows(0).Item("mensagem")))
            Return False
        End If

        Return True
    End Function

End Class
