Partial Public Class frmNFE_Painel

    Private Sub cmdEditarNota_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarNota.ItemClick
        If Not nota_para_stNFE() Then Exit Sub
        If nota_inutilizada(wn_linhadev(GridView1)) Then Exit Sub
        If status_nota() > 2 Then
            mensagem("Atenção!", "Apenas Notas Fiscais ainda não emitidas podem ser editadas.")
            Exit Sub
        End If
        ' Operation "A" with the row's number tells frmNFE_Nota to edit this note, which it finds
        ' through the codnota set by nota_para_stNFE.
        stNFE.operacao = "A"
        stNFE.procedencia = "N"
        stNFE.numeronota = tbNotas.Rows(wn_linhadev(GridView1))("nota")
        frmNFE_Nota.ShowDialog()
        ' Reloaded only when the dialog set confirma, since nota_para_stNFE cleared it.
        If stNFE.confirma Then carrega_notacodigo(stNFE.codnota)
    End Sub

    Private Sub cmdCancelarSEFAZ_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCancelarSEFAZ.ItemClick
        If Not nota_para_stNFE() Then Exit Sub
        If nota_inutilizada(wn_linhadev(GridView1)) Then Exit Sub
        ' Only status 3 can be cancelled. A cancelled note is reloaded only when the dialog
        ' confirms.
        If status_nota() <> 3 Then
            mensagem("Atenção!", "Apenas Notas Fiscais com Status de EMITIDA podem ser canceladas.")
            Exit Sub
        End If
        frmNFE_Cancelar.ShowDialog()
        If stNFE.confirma Then carrega_notacodigo(stNFE.codnota)
    End Sub

    Private Sub cmdCartaCorrecao_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCartaCorrecao.ItemClick
        If Not nota_para_stNFE() Then Exit Sub
        If nota_inutilizada(wn_linhadev(GridView1)) Then Exit Sub
        If status_nota() <> 3 Then
            mensagem("Atenção!", "Carta de Correção apenas para Notas Fiscais com Status de EMITIDA.")
            Exit Sub
        End If
        frmNFE_CartaCorrecao.ShowDialog()
    End Sub

    Private Sub cmdInutilizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdInutilizar.ItemClick
        ' The voided range is chosen in the dialog, for the issuer of the focused note.
        If Not nota_para_stNFE() Then Exit Sub
        frmNFE_Inutilizar.ShowDialog()
        ' After voiding, the whole list is filtered again rather than one note being reloaded.
        If stNFE.confirma Then filtrar_notas()
    End Sub

    Private Sub cmdReemitirSEFAZ_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdReemitirSEFAZ.ItemClick
        If Not nota_para_stNFE() Then Exit Sub
        If nota_inutilizada(wn_linhadev(GridView1)) Then Exit Sub
        ' Statuses 2 and 3 are refused, so any other status, such as 5 after a reply that was not
        ' authorised, is sent again through NFeEmitir.
        If status_nota() = 2 Or status_nota() = 3 Then
            mensagem("Atenção!", "Notas PRONTAS são enviadas por Emitir, e notas EMITIDAS não são reenviadas.")
            Exit Sub
        End If
        stNFE.wl_visualizarINI = False
        Dim restDeRetorno As DataTable = NFeRotinas.NFeEmitir(stNFE.codnota, "on")
        ' NFeEmitir's outcome is read from row 0. If vf is True the note is reloaded, otherwise
        ' its mensagem is shown as an error.
        If restDeRetorno.Rows(0)("vf") = True Then
            carrega_notacodigo(stNFE.codnota)
        Else
            mensagem("Erro", restDeRetorno.Rows(0)("mensagem"))
        End If
    End Sub

    Private Sub cmdEditarLivre_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarLivre.ItemClick
        If Not nota_para_stNFE() Then Exit Sub
        ' Same limit as editing, status 0 to 2, but without the nota_inutilizada check the normal
        ' edit makes.
        If status_nota() > 2 Then
            mensagem("Atenção!", "Apenas Notas Fiscais ainda não emitidas podem ter os valores editados.")
            Exit Sub
        End If
        frmNFE_EditarValoresLivre.ShowDialog()
        ' The editing screen tells no confirmation: the note's row is read again either way.
        carrega_notacodigo(stNFE.codnota)
    End Sub

    Private Sub cmdOcorrencias_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdOcorrencias.ItemClick
        If Not nota_para_stNFE() Then Exit Sub
        stNFE.wl_correcao_ocorrencia = False
        frmNFE_Ocorrencias.ShowDialog()
    End Sub

    Private Sub cmdImprimirLista_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirLista.ItemClick
        ' An empty list exits without printing.
        If tbNotas.Rows.Count = 0 Then Exit Sub
        botao_imprimir(GridControl1, GridView1, "Notas Fiscais Eletrônicas", True)
    End Sub

    Private Sub cmdProvisoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdProvisoria.ItemClick
        ' As Nova Nota, but operacao "X" saves the note without numbering (nota from 10000000).
        stNFE.selecionar = True
        ' Each step resets confirma before its dialog, so closing any dialog unconfirmed stops the
        ' sequence with nothing created.
        stNFE.confirma = False
        stNFE.emissorloja = "E"
        stNFE.mostratodosemissores = False
        ' With emissorloja "E" and mostratodosemissores False, the issuer list opens in selection
        ' mode.
        frmNFE_emissorlista.ShowDialog()
        If stNFE.confirma = False Then Exit Sub

        stNFE.selecionar = True
        stNFE.confirma = False
        frmNFE_cfop.ShowDialog()
        If stNFE.confirma = False Then Exit Sub

        stNFE.operacao = "X"
        ' Code 0 and number 0 mark a new note. The reload below reads stNFE.codnota, so the dialog
        ' must leave the saved note's code there.
        stNFE.codnota = 0
        stNFE.procedencia = "N"
        stNFE.confirma = False
        stNFE.numeronota = 0
        frmNFE_Nota.ShowDialog()
        If stNFE.confirma Then carrega_notacodigo(stNFE.codnota)
    End Sub

End Class
