Partial Public Class frmDefeitosFornecedor

    ''' <summary>
    ''' Opens the shipment screen: "I" new, "A" edit, "P" print.
    ''' </summary>
    Sub abrir_envio(wc_operacao As String)
        ' confirma is cleared before the dialog opens, so a flag left over from an earlier dialog
        ' cannot trigger a refresh.
        stDefeito.operacao = wc_operacao
        stDefeito.confirma = False
        ' Disposing the default instance first makes ShowDialog build a fresh form, so its Load
        ' runs again with the new operation.
        frmDefeitoFornecedorIncluir.Dispose()
        frmDefeitoFornecedorIncluir.ShowDialog()
        ' -1 reloads the list using the on-screen filters instead of looking up a single shipment.
        If stDefeito.confirma Then filtrar_defeitos(-1)
    End Sub

    Private Sub cmdNovaTransferencia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovaTransferencia.ItemClick
        ' Sets up the supplier dialog as a pure picker: it must select, it does not list all
        ' suppliers, and it does not allow an undefined supplier. Only a confirmed pick continues.
        stFornecedor.codigo = 0
        stFornecedor.confirma = False
        stFornecedor.mostrarelecionar = True
        stFornecedor.somenteselecionar = True
        stFornecedor.mostrartodos = False
        stFornecedor.pedidocompra = False
        stFornecedor.permitirindefinido = False
        stFornecedor.nomeform = Me.Name
        frmFornecedor.ShowDialog()
        If Not stFornecedor.confirma Then Exit Sub

        ' The shipment goes to one of the supplier's tax IDs; with more than one, the user picks it.
        tbCNPJ.Rows.Clear()
        For Each rw As DataRow In tbFornecedorEndereco.Rows
            If rw("cod_fornecedor") = stFornecedor.codigo Then tbCNPJ.Rows.Add(rw("chave"), rw("cnpj"), rw("razao"))
        Next
        ' 0 means no tax ID is chosen. It stays 0 when no address row matches, and the check below
        ' treats that as a supplier with no CNPJ.
        wn_cnpjfornecedor = 0
        If tbCNPJ.Rows.Count = 1 Then
            wn_cnpjfornecedor = tbCNPJ.Rows(0)("chave")
        ElseIf tbCNPJ.Rows.Count > 1 Then
            frmDefeitoEscolherCNPJ.ShowDialog()
        End If
        If wn_cnpjfornecedor = 0 Then
            mensagem("Atenção!", "Fornecedor sem CNPJ cadastrado.")
            Exit Sub
        End If
        ' The shipment number is reset before the "I" operation, so no earlier shipment carries
        ' over.
        stDefeito.codigo = 0
        abrir_envio("I")
    End Sub

    Private Sub cmdEditarTransferencia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarTransferencia.ItemClick
        If Not envio_para_stDefeito() Then Exit Sub
        ' Only status 1, PENDENTE, can be edited. Deletion uses the same rule.
        If tbDefeito_agrupado.Rows(wn_linhadev(GridView1))("cod_status") <> 1 Then
            mensagem("Atenção!", "Apenas Envios com Status PENDENTE podem ser editados.")
            Exit Sub
        End If
        abrir_envio("A")
    End Sub

    Private Sub cmdImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick
        If Not envio_para_stDefeito() Then Exit Sub
        abrir_envio("P")
    End Sub

    Private Sub cmdAgruparEnvios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAgruparEnvios.ItemClick
        If Not envio_para_stDefeito() Then Exit Sub
        stDefeito.confirma = False
        frmAgruparEnvios.Dispose()
        frmAgruparEnvios.ShowDialog()
        If stDefeito.confirma Then filtrar_defeitos(-1)
    End Sub

    Private Sub cmdDesmembrar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDesmembrar.ItemClick
        If Not envio_para_stDefeito() Then Exit Sub
        ' Splitting opens its dialog with operation "A" and refreshes the list only when that
        ' dialog confirms.
        stDefeito.operacao = "A"
        stDefeito.confirma = False
        frmDefeitoDesmembrar.Dispose()
        frmDefeitoDesmembrar.ShowDialog()
        If stDefeito.confirma Then filtrar_defeitos(-1)
    End Sub

End Class
