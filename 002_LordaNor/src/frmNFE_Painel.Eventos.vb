Partial Public Class frmNFE_Painel

    ''' <summary>
    ''' Copies the focused note into stNFE for the dialogs that read it. False when no row is
    ''' focused.
    ''' </summary>
    Function nota_para_stNFE() As Boolean
        ' With no focused row it returns before touching stNFE, so stNFE still holds the previous
        ' note's values.
        If Not linha_valida(GridView1) Then Return False
        With tbNotas.Rows(wn_linhadev(GridView1))
            stNFE.codnota = .Item("codigo")
            stNFE.codemissor = .Item("cod_emissor")
            ' A null CFOP leaves codcfop as an earlier note set it.
            If Not IsDBNull(.Item("cod_cfop")) Then stNFE.codcfop = .Item("cod_cfop")
            ' Appending "" turns DBNull into an empty string, so the comparison cannot throw. For
            ' example, transp_indefinido True with cod_transportadora 7 gives 0.
            stNFE.codtransportadora = IIf(IsDBNull(.Item("cod_transportadora")) OrElse .Item("transp_indefinido") & "" = "True", 0, .Item("cod_transportadora"))
            ' Number, series and nature go to stMarketPlace, where the emission form reads them
            ' for its labels and its 10000000 check.
            stMarketPlace.nfe_auto_nota = .Item("nota")
            stMarketPlace.nfe_auto_serie = .Item("serie")
            stMarketPlace.nfe_auto_natop = .Item("natop") & ""
            stNFE.wc_imp_chaveacesso = .Item("chaveacesso") & ""
            ' A null novopadrao counts as False.
            stNFE.wl_novopadrao = IIf(IsDBNull(.Item("novopadrao")), False, .Item("novopadrao"))
        End With
        ' Reset so a dialog closed without confirming leaves it False, and callers then skip the
        ' reload.
        stNFE.confirma = False
        Return True
    End Function

    ''' <summary>
    ''' This reads the focused row with no check of its own. Every caller tests the row first,
    ''' through linha_valida or nota_para_stNFE.
    ''' </summary>
    Function status_nota() As Integer
        Return tbNotas.Rows(wn_linhadev(GridView1))("cod_status")
    End Function

    Private Sub cmdExcluirNota_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirNota.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        ' Uses linha_valida instead of nota_para_stNFE, so deleting leaves stNFE unchanged.
        If status_nota() > 2 Then
            mensagem("Atenção!", "Apenas Notas Fiscais ainda não emitidas podem ser excluídas.")
            Exit Sub
        End If
        excluir_registro(tbNotas, wn_linhadev(GridView1), "nfe_cabec", "codigo", "nota", GridView1, True)
    End Sub

    Private Sub cmdDANFE_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDANFE.ItemClick
        If Not nota_para_stNFE() Then Exit Sub
        ' Printing needs status exactly 3, not just above 2.
        If status_nota() <> 3 Then
            mensagem("Atenção!", "Apenas Notas Fiscais com Status de EMITIDA podem ser impressas.")
            Exit Sub
        End If
        frmNFE_Danfe.ShowDialog()
    End Sub

    Private Sub cmdImprimirEspelho_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirEspelho.ItemClick
        If Not nota_para_stNFE() Then Exit Sub
        ' No status check here, so the mirror opens for a note at any status.
        If nota_inutilizada(wn_linhadev(GridView1)) Then Exit Sub
        frmNFE_DanfePDF.ShowDialog()
    End Sub

    Private Sub cmdAjusteImpostos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAjusteImpostos.ItemClick
        If Not nota_para_stNFE() Then Exit Sub
        If status_nota() > 2 Then
            mensagem("Atenção!", "Apenas Notas Fiscais ainda não emitidas podem ter os impostos ajustados.")
            Exit Sub
        End If
        frmNFE_AjusteImpostos.ShowDialog()
    End Sub

End Class
