Partial Public Class frmNFE_Painel

    ''' <summary>
    ''' Each guard below exits without a message of its own except where one is shown, so the server
    ''' is called only for a focused, unemitted note with a 44-character key that passes
    ''' validachavenfe and a confirmed prompt.
    ''' </summary>
    Private Sub cmdComplementoICMS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdComplementoICMS.ItemClick
        ' The focused note, not yet emitted, becomes the ICMS complement of the note whose access
        ' key is typed: its values are zeroed except the ICMS, and the key is its only reference.
        If Not nota_para_stNFE() Then Exit Sub
        If nota_inutilizada(wn_linhadev(GridView1)) Then Exit Sub
        ' Status 3 and above are refused, so only notes still at status 0 to 2 can become a
        ' complement.
        If status_nota() > 2 Then
            mensagem("Atenção!", "Apenas Notas Fiscais ainda não emitidas podem ser Complemento de ICMS.")
            Exit Sub
        End If
        ' Trim and tira_espacos run before the length check, so blanks around the typed key do not
        ' count toward the 44 characters.
        Dim wc_chave As String = tira_espacos(Trim(InputBox("Chave de Acesso da nota complementada", "Complemento de ICMS", "")))
        ' InputBox returns an empty string on Cancel, so cancelling ends here silently.
        If wc_chave = "" Then Exit Sub
        If Len(wc_chave) <> 44 Then
            mensagem("Atenção!", "Chave de Acesso deve conter 44 caracteres.")
            Exit Sub
        End If
        If Not validachavenfe(wc_chave) Then
            mensagem("Atenção!", "Chave de Acesso inválida.")
            Exit Sub
        End If
        If Not confirma("Complemento de ICMS", "Os valores da nota " & tbNotas.Rows(wn_linhadev(GridView1))("nota") & ", exceto o ICMS, serão zerados. Confirma ?") Then Exit Sub

        Dim tb As New DataTable
        Try
            exibir_aguardando()
            ' With wc_tipoacesso "D" the local service class is called directly. Any other value
            ' goes through the SOAP client from criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.frmNFE_ComplementoICMS_Salvar(wn_wregcliente, stNFE.codnota, wc_chave)
            Else
                Dim svc As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tb = svc.frmNFE_ComplementoICMS_Salvar(wn_wregcliente, stNFE.codnota, wc_chave)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End Try
        ' The server reports its outcome in row 0. If vf is False, its mensagem is shown and
        ' nothing is reloaded.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If
        ' Only this note's row is read again, so the grid shows what the server saved.
        carrega_notacodigo(stNFE.codnota)
    End Sub

End Class
