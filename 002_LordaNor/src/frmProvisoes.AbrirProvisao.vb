Partial Public Class frmProvisoes

    ''' <summary>
    ''' Fills stPagarNota before opening the entry dialog. The result is read back from confirma and
    ''' codnota after ShowDialog returns, and a codnota of 0 asks for a new entry.
    ''' </summary>
    Sub abrir_provisao(wn_codnota As Integer, wl_duplo As Boolean)
        stPagarNota.codnota = wn_codnota
        stPagarNota.exibirsalvar = True
        stPagarNota.nomeform = Me.Name
        stPagarNota.leituraXML = False
        ' Reset so that only a confirmation made in this dialog triggers the reload below.
        stPagarNota.confirma = False
        If wl_duplo Then
            ' Disposing the default instance first makes ShowDialog open a fresh form instead of
            ' reusing the last one.
            frmProvisoesLancarDuplo.Dispose()
            frmProvisoesLancarDuplo.ShowDialog()
        Else
            frmProvisoesLancar.Dispose()
            frmProvisoesLancar.ShowDialog()
        End If
        ' Loads the entry only when the dialog confirmed and left a nonzero code.
        If stPagarNota.confirma And stPagarNota.codnota <> "0" Then carrega_lancamento(stPagarNota.codnota)
    End Sub

    Private Sub cmdNovoLancamento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovoLancamento.ItemClick
        abrir_provisao(0, False)
    End Sub

    Private Sub cmdLancaDuplo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLancaDuplo.ItemClick
        abrir_provisao(0, True)
    End Sub

    Private Sub cmdEditarLancamento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarLancamento.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        abrir_provisao(tbCPNota.Rows(wn_linhadev(GridView1))("codigo"), False)
    End Sub

    Private Sub cmdOutroCusto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdOutroCusto.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        ' Cleared before the picker opens, so a value still 0 afterwards means none was chosen and
        ' nothing is duplicated.
        wn_codigocentrocusto = 0
        wc_nomeform = Me.Name
        frmCP_CentroCusto.ShowDialog()
        If wn_codigocentrocusto = 0 Then Exit Sub
        If Not confirma("Duplicar", "Duplicar esta provisão para o centro de custo " & wc_descricaocentrocusto & " ?") Then Exit Sub
        duplicar_provisao(wn_codigocentrocusto)
    End Sub

    Private Sub cmdImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick
        ' Printing is skipped when the list is empty.
        If tbCPNota.Rows.Count = 0 Then Exit Sub
        botao_imprimir(GridControl1, GridView1, "Provisões", True)
    End Sub

End Class
