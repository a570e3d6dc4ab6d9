' Renegotiates a single overdue cashback and reactivates checked cashbacks in bulk for the rows of
' tbCash shown in GridView1. Both actions run a server routine directly when wc_tipoacesso is "D"
' and through the retaguarda SOAP client otherwise, then read the "vf" and "mensagem" columns of
' the first returned row. A renegotiation also updates the local row and offers to send an SMS or
' WhatsApp message. The stCashBack and stSMS structures carry choices between this form, its
' dialogs and the sending routines, so each flag is reset before its dialog opens and read
' afterwards.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports System.Windows.Forms

Partial Public Class frmCB_Administrar
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmdRenegociar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdRenegociar.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        ' A zero minimum percentage in cb_parametros is treated as renegotiation not being
        ' configured.
        If dsTabelas.Tables("cb_parametros").Rows(0)("percentualminreativado") = 0 Then
            mensagem("Atenção!", "Parâmetros de Renegociação não configurados.")
            Exit Sub
        End If
        ' Both checks below must pass: a row renegotiated once is refused, and only status 4 (the
        ' message calls it VENCIDO) is accepted.
        With tbCash.Rows(wn_linhadev(GridView1))
            If .Item("cashbackreativado") = True Then
                mensagem("Atenção!", "Este cashback já foi renegociado uma vez. Não pode ser renegociado novamente.")
                Exit Sub
            End If
            If .Item("cod_status") <> 4 Then
                mensagem("Atenção!", "Só podem ser renegociados cashbacks com status VENCIDO.")
                Exit Sub
            End If
        End With
        If Not confirma("Renegociar", "Deseja renegociar o cashback com os novos parâmetros ?") Then Exit Sub
        Dim wcodcashback As Integer = tbCash.Rows(wn_linhadev(GridView1)).Item("codigo")
        Dim wvalidade As Integer = dsTabelas.Tables("cb_parametros").Rows(0).Item("validadediasreativado")
        Dim wpercentual As Single = dsTabelas.Tables("cb_parametros").Rows(0).Item("percentualminreativado")
        ' Any exception in either path clears this flag, and the exception is discarded, so every
        ' server failure is reported as a connection failure.
        Dim wservidorOK As Boolean = True
        Dim tbdadosemail As New DataTable
        ' The same four arguments go to the direct routine or to the web method of the same name.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbdadosemail = CB_RenegociarCashback(wn_wregcliente, wcodcashback, wvalidade, wpercentual)
            Catch ex As Exception
                wservidorOK = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wws As LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wws = New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client actually used is the one returned by criar_obj_web(0).
                wws = criar_obj_web(0)
                tbdadosemail = wws.CB_RenegociarCashback(wn_wregcliente, wcodcashback, wvalidade, wpercentual)
            Catch ex As Exception
                wservidorOK = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wservidorOK Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server's answer is in the first row of the returned table; when vf is False its
        ' mensagem is shown and the local row is left unchanged.
        If tbdadosemail.Rows(0).Item("vf") = False Then
            erro_comum(tbdadosemail.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' Mirror the server change locally: status 1, validity today plus the configured days
        ' (e.g. 30 days from 10 March gives 9 April), the new percentage, and the reactivated flag
        ' that makes the earlier check refuse a second renegotiation.
        With tbCash.Rows(wn_linhadev(GridView1))
            .Item("cod_status") = 1
            .Item("dtvalidade") = Today.AddDays(wvalidade)
            .Item("percentualmincabec") = wpercentual
            .Item("cashbackreativado") = True
        End With
        enviar_mensagem_renegociacao(wn_linhadev(GridView1))
    End Sub
    ''' <summary>
    ''' Returns False only when the user cancels the text dialog or the WhatsApp sender dialog; a
    ''' failed send still returns True and is recorded in the row's errodetalhe, retorno and
    ''' mensagem columns.
    ''' </summary>
    Function enviar_mensagem_renegociacao(wn_linha As Integer) As Boolean
        ' Reset before the dialog so a confirmation left over from an earlier call cannot count as
        ' this one.
        stCashBack.confirmatexto = False
        stCashBack.codtipocashcupom = 1
        stCashBack.apenasmsginicial = False
        frmCB_SelecionarTexto.ShowDialog()
        If stCashBack.confirmatexto = False Then Return False
        Dim wstring_retorno As String = ""
        stSMS.usuario = dsTabelas.Tables("cb_parametros").Rows(0).Item("usuario")
        stSMS.senha = dsTabelas.Tables("cb_parametros").Rows(0).Item("senha")
        Dim wenviosmslocal As Boolean = dsTabelas.Tables("cb_parametros").Rows(0).Item("enviosmslocal")
        ' For channel 2, apikey is cleared first so that it being still empty after the dialog
        ' means no sender was chosen.
        If dsTabelas.Tables("cb_parametros").Rows(0).Item("canalpadrao") = 2 Then
            stSMS.apikey = ""
            stSMS.phonenumber = ""
            frmCB_SelecionarRemeteWA.ShowDialog()
            If stSMS.apikey = "" Then Return False
        End If
        With tbCash.Rows(wn_linha)
            ' Channel 1 goes out as SMS, using the local-send flag from the parameters; any other
            ' channel goes through WhatsGW. Both build the text with the row's data, differing
            ' only in the type argument.
            If dsTabelas.Tables("cb_parametros").Rows(0).Item("canalpadrao") = 1 Then
                stSMS.mensagem = RotinasWeb.gerar_mensagem_sms_cashback(stCashBack.texto, .Item("nome"), .Item("dtvalidade"), .Item("vlemissao"), .Item("codigocb"), 1, .Item("percentualmincabec"),
                                     1, 0, .Item("dtemissao"))
                stSMS.fone = .Item("celatual")
                wstring_retorno = RotinasWeb.enviarSMS(wenviosmslocal)
            Else
                stSMS.mensagem = RotinasWeb.gerar_mensagem_sms_cashback(stCashBack.texto, .Item("nome"), .Item("dtvalidade"), .Item("vlemissao"), .Item("codigocb"), 1, .Item("percentualmincabec"),
                                       2, 0, .Item("dtemissao")) ' sempre AMESMO PERCENTUAL NO CASHBACK RETORNADO - O QUE CONSUMIU É INDIFERENTE -- TIPO = 2 É WHATSAAP
                stSMS.fone = .Item("celatual")
                wstring_retorno = WhatsGW.enviarWhatsApp()
            End If
            ' A return starting with "XXX" is an error: its full text is kept in errodetalhe and
            ' the return is cut to "XXX".
            If Mid(wstring_retorno, 1, 3) = "XXX" Then
                .Item("errodetalhe") = wstring_retorno
                wstring_retorno = "XXX" ' nao atualizar tabela sms, retirando o cashback da fila
            Else
                .Item("errodetalhe") = ""
            End If
            .Item("retorno") = wstring_retorno
            .Item("mensagem") = wstring_retorno
            ' The message is registered only when the send returned exactly "000".
            If wstring_retorno = "000" Then
                registrar_mensagem_cash_back(.Item("codigo"), .Item("celatual"), stCashBack.codtexto, wn_linha)
            End If
        End With
        Return True
    End Function

    Private Sub cmdBarItem1_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBarItem1.ItemClick
        marcar_desmarcar(True, 0)
    End Sub

    Private Sub cmdBarItem2_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBarItem2.ItemClick
        marcar_desmarcar(True, 100)
    End Sub

    Private Sub cmdBarItem3_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBarItem3.ItemClick
        marcar_desmarcar(False, 0)
    End Sub

    Private Sub cmdBarItem10_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBarItem10.ItemClick
        frmCB_QuantidadeSMSEnviado.ShowDialog()
    End Sub

    Private Sub cmdReativar_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdReativar.ItemClick
        ' Commits a pending checkbox edit in the grid so qtd_marcados counts it.
        GridView1.PostEditor()
        Dim wt As Integer = qtd_marcados()
        If wt = 0 Then
            mensagem("Atenção!", "Marque os registros para reativação.")
            Exit Sub
        End If

        ' Reset so only a confirmation made in this dialog proceeds.
        stCashBack.confirma_reativa = False
        frmCB_ReativarMassa.ShowDialog()
        If Not stCashBack.confirma_reativa Then Exit Sub
        Dim tbenv As New DataTable("envio")

        tbenv.Columns.Add("codigo", GetType(Integer))

        exibir_aguardando()

        ' Collects the codigo of every row whose ok column is True into the one-column table sent
        ' to the server.
        For wl As Integer = 0 To tbCash.Rows.Count - 1
            With tbCash.Rows(wl)
                If .Item("ok") = True Then
                    tbenv.Rows.Add()
                    tbenv.Rows(tbenv.Rows.Count - 1)("codigo") = .Item("codigo")
                End If
            End With
        Next wl
        fechar_aguardando()
        ' The "n0" format gives the count with group separators and no decimals, e.g. 1234 becomes
        ' "1,234" under an English culture.
        Dim wtitulo As String = Format(tbenv.Rows.Count, "n0")
        If Not confirma("Reativar", "Confirma reativação de " & wtitulo & " cashbacks ?") Then Exit Sub

        Dim wservidorOK As Boolean = True
        Dim tbdadosemail As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' Validity is sent as a day count from today: a chosen date 15 days ahead gives
                ' 15, and a past date gives a negative number.
                tbdadosemail = CB_ReativarCashback_MassaDataPercentual(wn_wregcliente, DateDiff(DateInterval.Day, Today, stCashBack.valiade_reativa), stCashBack.percentual_reativa, tbenv)
            Catch ex As Exception
                wservidorOK = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wws As LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wws = New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wws = criar_obj_web(0)
                tbdadosemail = wws.CB_ReativarCashback_MassaDataPercentual(wn_wregcliente, DateDiff(DateInterval.Day, Today, stCashBack.valiade_reativa), stCashBack.percentual_reativa, tbenv)
            Catch ex As Exception
                wservidorOK = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wservidorOK Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' As with renegotiation, only the first row's vf and mensagem are read.
        If tbdadosemail.Rows(0).Item("vf") = False Then
            erro_comum(tbdadosemail.Rows(0).Item("mensagem"))
            Exit Sub
        Else
            mensagem("Atenção!", "Reativação efetuado com sucesso. Rotina será fechada para novo filtro.")
            ' On success tbCash is not updated; the form is disposed so the user reloads with a
            ' new filter.
            Me.Dispose()
        End If

    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' The grid layout is saved under the form's Name, so deleting it below uses the same key.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        Me.Dispose()
    End Sub

    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        ' Only option 1 enables choosing a specific store in cmbLoja.
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If
    End Sub
End Class
