Partial Public Class frmCredContratosCliente

    Private Sub cmdImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick, cmdImprimir2.ItemClick
        ' The print options of the contract of the focused instalment.
        If Not linha_valida(GridView2) Then Exit Sub
        ' The print options dialog gets the contract only through stCrediario.codigo, so it is set
        ' before ShowDialog.
        stCrediario.codigo = dsTabelas.Tables("cred_parcelaaberto").Rows(wn_linhadev(GridView2))("codcontrato")
        frmCredOpcoesImpressao.ShowDialog()
    End Sub

    Private Sub cmdRetirarTac_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdRetirarTac.ItemClick
        ' The contract fee (TAC) leaves the total, and the rest is spread again over the instalments.
        If Not linha_valida(GridView2) Then Exit Sub
        Dim wn_contrato As Integer = dsTabelas.Tables("cred_parcelaaberto").Rows(wn_linhadev(GridView2))("codcontrato")
        Dim rwContrato As DataRow = dsTabelas.Tables("cred_contrato").Select("codigo=" & wn_contrato)(0)
        ' A null or zero fee means there is nothing to remove.
        If IsDBNull(rwContrato("vltac")) OrElse rwContrato("vltac") = 0 Then
            mensagem("Atenção!", "Este contrato não possui TAC.")
            Exit Sub
        End If
        ' Only status 1 is accepted, matching the message that the contract must have no paid
        ' instalments.
        If rwContrato("codstatus") <> 1 Then
            mensagem("Atenção!", "TAC pode ser retirada apenas de contrato sem parcelas pagas.")
            Exit Sub
        End If
        If Not confirma("Retirar TAC", "Pode retirar a TAC do contrato " & rwContrato("ncontrato") & " ?") Then Exit Sub

        ' Example: vltotal 1100, vltac 100 and qtdparcelas 3 give a new total of 1000 and an
        ' instalment of 1000/3 rounded to 333.33. Both values are sent to the server, which
        ' applies them to contract wn_contrato.
        Dim wn_valortotal As Single = rwContrato("vltotal") - rwContrato("vltac")
        Dim wn_valorparcela As Single = Math.Round(wn_valortotal / rwContrato("qtdparcelas"), 2)
        Dim tb As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.frmCredRetirarTAC(wn_wregcliente, wn_contrato, wn_valortotal, wn_valorparcela)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tb = ws.frmCredRetirarTAC(wn_wregcliente, wn_contrato, wn_valortotal, wn_valorparcela)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End Try
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If
        ' The reload shows the new total and instalment values as stored by the server.
        carregar_contratos()
    End Sub

End Class
