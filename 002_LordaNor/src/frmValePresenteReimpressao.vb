''' <summary>
''' Edits the two release flags, liberaimp and liberacomp, of the gift-voucher row selected in
''' frmValePresente's GridView2. Load copies the row's values into the option controls. Confirm
''' closes at once when neither flag changed; otherwise it calls atualiza_reimpressao and closes
''' only when that returns True. atualiza_reimpressao sends an update for the valepresente record
''' with that row's codigo, then writes the new values back into the grid row. Each step re-reads
''' the selected row through wn_linhadev, so each acts on whichever row is selected at that moment.
''' </summary>
Public Class frmValePresenteReimpressao
    Private Sub frmValePresenteReimpressao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        With frmValePresente.tbVale.Rows(wn_linhadev(frmValePresente.GridView2))

            optLiberaImp.EditValue = .Item("liberaimp")
            optLiberaComp.EditValue = .Item("liberacomp")

        End With

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        With frmValePresente.tbVale.Rows(wn_linhadev(frmValePresente.GridView2))

            ' Nothing to send when both flags match the row, so the form just closes.
            If optLiberaImp.EditValue = .Item("liberaimp") And
               optLiberaComp.EditValue = .Item("liberacomp") Then

                Dispose()

            Else

                ' On failure the form stays open, so the user can retry or cancel.
                If atualiza_reimpressao() Then

                    Dispose()

                End If

            End If

        End With

    End Sub

    Function atualiza_reimpressao() As Boolean

        Dim fcodigo As Integer = frmValePresente.tbVale.Rows(wn_linhadev(frmValePresente.GridView2)).Item("codigo")
        Dim fliberaimp As Integer = optLiberaImp.EditValue
        Dim fliberacomp As Integer = optLiberaComp.EditValue

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")

        tabelas_IUD_criar(tabelas, campos)
        ' The update is keyed on codigo; the two campos rows below supply the new values.
        tabelas_IUD_inserirtabela(tabelas, "update", "valepresente", "codigo", fcodigo)

        tabelas_IUD_inserircampo(campos, "valepresente", "liberaimp", "Int", fliberaimp, Today, "", 0.0F, False)
        tabelas_IUD_inserircampo(campos, "valepresente", "liberacomp", "Int", fliberacomp, Today, "", 0.0F, False)

        Dim _retorno As Boolean = True
        Dim tb_retorno As New DataTable

        ' "D" uses the local service object; any other access type builds a SOAP client from
        ' criar_obj_web(0).
        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()

                tb_retorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                ' Any exception here is reported below as a server connection failure.
                _retorno = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()
                Dim webdados As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webdados = criar_obj_web(0)

                tb_retorno = webdados.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                _retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not _retorno Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' Only the first returned row is read: vf tells whether the server applied the update, and
        ' mensagem gives the reason when it did not.
        If tb_retorno.Rows(0).Item("vf") = False Then
            erro_comum(tb_retorno.Rows(0).Item("mensagem"))
            Return False
        End If

        With frmValePresente.tbVale.Rows(wn_linhadev(frmValePresente.GridView2))

            .Item("liberaimp") = fliberaimp
            .Item("liberacomp") = fliberacomp
            ' Marks the row unchanged, so the grid table holds the new values as already saved.
            .AcceptChanges()

        End With


        Return True

    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dispose()
    End Sub
End Class
