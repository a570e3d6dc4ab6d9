' The code on this form searches cashback records through a web service, lets the user mark rows
' in the grid, and sends each marked row an SMS or WhatsApp message, recording the sends that
' succeed. The filter-mode option decides which filter panel is shown and which argument set
' SimpleButton8 passes to buscar_cashback_filtros. That function fills the shared tbCash table,
' which the grid reads through CbadministrarBindingSource and which every other method here reads
' or edits by row index. When wc_tipoacesso is "D" the server is reached through WebServiceLocal,
' and otherwise through a SOAP client from criar_obj_web. Sending runs in a fixed order: commit
' the grid edit, clean and count the marks, check credits, choose the text and channel, confirm,
' then loop over the rows.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress


Partial Public Class frmCB_Administrar
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub optComprasPeriodo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optComprasPeriodo.SelectedIndexChanged

        ' Only option value 1 enables the purchase date range; any other value disables both
        ' pickers.
        dtCompras1.Enabled = IIf(optComprasPeriodo.EditValue = 1, True, False)
        dtCompras2.Enabled = IIf(optComprasPeriodo.EditValue = 1, True, False)


    End Sub
    ''' <summary>
    ''' Returns False when option 1 is chosen with no store checked, when the result is empty, or
    ''' when the call throws. Returns True only after the new table is bound. The arguments are
    ''' forwarded in the same order, with the constants 1 and 0 inserted after wn_status.
    ''' </summary>
    Public Function buscar_cashback_filtros(wn_codcliente As Integer, wn_tipodata As Integer, wn_emissao As Integer, wd_emisssao1 As Date, wd_emissao2 As Date, wn_validade As Integer, wd_validade1 As Date, wd_validade2 As Date, wn_dias As Integer, wn_status As Integer, wn_naocompra As Integer, wd_dtnaocompra As Date, wn_valorcash As Integer, wn_valor1 As Single, wn_valor2 As Single,
                                            wn_compra As Integer, wd_compra1 As Date, wd_compra2 As Date) As Boolean


        ' The previous rows are cleared before any validation, so the grid loses its old results
        ' even when the search stops early.
        tbCash.Rows.Clear()

        ' tbLojas stays empty when optLoja is not 1 or when every store is checked, and in those
        ' cases the empty table is what gets sent.
        Dim tbLojas As New DataTable("lojas")
        tbLojas.Columns.Add("codigo", GetType(System.Int32))


        If optLoja.EditValue = 1 Then
            If cmbLoja.Properties.Items.GetCheckedValues.Count = 0 Then
                mensagem("Atenção!", "Selecione pelo menos uma loja.")
                cmbLoja.Focus()
                Return False
            Else
                ' With 5 of 5 stores checked no codes are added; with 2 of 5 checked, two rows are
                ' added.
                If cmbLoja.Properties.Items.GetCheckedValues.Count <> cmbLoja.Properties.Items.Count Then
                    For i = 0 To cmbLoja.Properties.Items.GetCheckedValues.Count - 1
                        With cmbLoja.Properties.Items.GetCheckedValues.Item(i)
                            tbLojas.Rows.Add()
                            ' Index i always addresses the row just added, because tbLojas starts
                            ' empty and gains one row per iteration. Each checked value must be
                            ' numeric text for CInt to succeed.
                            tbLojas.Rows(i).Item("codigo") = CInt(.ToString)
                        End With
                    Next
                End If
            End If
        End If

        Try
            exibir_aguardando()

            ' Both branches pass identical arguments and differ only in how the service is
            ' reached.
            If wc_tipoacesso = "D" Then
                tbCash = WebServiceLocal.CB_SelectAdministrar(wn_wregcliente, wn_codcliente, wn_tipodata, wn_emissao, wd_emisssao1, wd_emissao2, wn_validade, wd_validade1, wd_validade2, wn_dias, wn_status, 1, 0, wn_naocompra, wd_dtnaocompra, wn_valorcash, wn_valor1, wn_valor2, tbLojas, wn_compra, wd_compra1, wd_compra2)
            Else
                Dim NetClient As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client built with New is replaced at once by the object returned from
                ' criar_obj_web.
                NetClient = criar_obj_web(5)

                tbCash = NetClient.CB_SelectAdministrar(wn_wregcliente, wn_codcliente, wn_tipodata, wn_emissao, wd_emisssao1, wd_emissao2, wn_validade, wd_validade1, wd_validade2, wn_dias, wn_status, 1, 0, wn_naocompra, wd_dtnaocompra, wn_valorcash, wn_valor1, wn_valor2, tbLojas, wn_compra, wd_compra1, wd_compra2)

            End If

            ' The waiting indicator is closed before each message on every exit path, including
            ' the Catch below.
            If tb_Vazia(tbCash) = True Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            fechar_aguardando()
            ' The source must be rebound because tbCash now refers to the table returned by the
            ' service.
            CbadministrarBindingSource.DataSource = tbCash
            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Records a sent message for one cashback code. On success it writes the message type and
    ''' today's date into tbCash row wn_linhagrid, so callers must pass an index into tbCash.Rows. A
    ''' connection failure returns False with a message; a server refusal returns False silently.
    ''' </summary>
    Public Function registrar_mensagem_cash_back(wn_codigo As Integer, wc_celular As String, wn_codtipomsg As Integer, wn_linhagrid As Integer) As Boolean

        ' vt_vf only records whether the call threw; the server's own verdict is read afterwards
        ' from tbRet.
        Dim vt_vf As Boolean = True

        Dim tbRet As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                tbRet = WebServiceLocal.CB_RegistrarNovaMensagem(wn_wregcliente, wn_codigo, wc_celular, wn_codtipomsg)

            Catch ex As Exception
                vt_vf = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim NetClient As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                NetClient = criar_obj_web(0)

                tbRet = NetClient.CB_RegistrarNovaMensagem(wn_wregcliente, wn_codigo, wc_celular, wn_codtipomsg)

            Catch ex As Exception
                vt_vf = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If vt_vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The first row's "vf" column carries the server result; False leaves the grid row
        ' untouched.
        If tbRet.Rows(0)("vf") = False Then
            Return False
        End If

        With tbCash.Rows(wn_linhagrid)
            .Item("cod_tipomsg") = wn_codtipomsg
            .Item("ultimoenvio") = Today
        End With

        Return True

    End Function
    ''' <summary>
    ''' Sets "ok" across tbCash. With wn_qtd 0 every row is affected; a positive wn_qtd stops after
    ''' that many rows change. Checking only touches rows with empty retorno and bloqueiosms False,
    ''' while unchecking touches any row. Example: wn_qtd 10 and wl_status True skip rows that are
    ''' already checked or blocked, and stop at the tenth row that becomes checked. Always returns
    ''' True.
    ''' </summary>
    Public Function marcar_desmarcar(wl_status As Boolean, wn_qtd As Integer) As Boolean

        Dim i As Integer
        Dim conta = 0

        exibir_aguardando()

        For i = 0 To tbCash.Rows.Count - 1

            With tbCash.Rows(i)

                If wn_qtd = 0 Then
                    If wl_status = True Then
                        If .Item("retorno") = "" And .Item("bloqueiosms") = False Then
                            .Item("ok") = wl_status
                        End If
                    Else
                        .Item("ok") = wl_status
                    End If
                Else
                    ' Rows already in the target state are not counted, so repeating a call with
                    ' the same quantity extends the selection to the next unmarked rows.
                    If .Item("ok") <> wl_status Then
                        If wl_status = True Then
                            If .Item("retorno") = "" And .Item("bloqueiosms") = False Then
                                .Item("ok") = wl_status
                                conta = conta + 1
                            End If
                        Else
                            .Item("ok") = wl_status
                            conta = conta + 1
                        End If
                        If conta >= wn_qtd Then Exit For
                    End If
                End If

            End With

        Next

        fechar_aguardando()

        Return True

    End Function
    ''' <summary>
    ''' Cleans the marks as well as counting them: a checked row with a filled retorno or
    ''' bloqueiosms True is unchecked first. Afterwards only eligible rows stay checked, and the
    ''' send loop relies on that.
    ''' </summary>
    Public Function qtd_marcados() As Integer

        Dim i As Integer
        Dim conta = 0

        For i = 0 To tbCash.Rows.Count - 1

            With tbCash.Rows(i)

                If .Item("ok") = True And (.Item("retorno") <> "" Or .Item("bloqueiosms") = True) Then
                    .Item("ok") = False
                End If
                If .Item("ok") = True Then
                    conta = conta + 1
                End If
            End With

        Next

        Return conta

    End Function

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click

        ' Values 1 to 4 match the panels switched by opTipoFiltro_SelectedIndexChanged.
        Select Case opTipoFiltro.EditValue

            Case 1 'Personalizada

                ' Value 2 means a filter is off. optValorCash and optComprasPeriodo are not part
                ' of this check, so enabling only those still triggers the warning.
                If optEmissao.EditValue = 2 And optValidade.EditValue = 2 And optDias.EditValue = 2 And optStatus.EditValue = 2 And optNaoCompra.EditValue = 2 Then
                    mensagem("Atenção!", "Selcione pelo menos um filtro.")
                    Exit Select
                End If

                ' When a filter is off, -1 is sent for days and 0 for status, não-compra and
                ' valor; 1 flags the latter two as on.
                Dim qtddias As Integer = -1

                If optDias.EditValue = 1 Then
                    qtddias = spDias.Value
                End If

                Dim qtdstatus As Integer = 0

                If optStatus.EditValue = 1 Then
                    qtdstatus = cmbStatus.EditValue
                End If

                Dim qtdnaocompra As Integer = 0
                If optNaoCompra.EditValue = 1 Then
                    qtdnaocompra = 1
                End If

                Dim qtdvalorcash As Integer = 0

                If optValorCash.EditValue = 1 Then
                    qtdvalorcash = 1
                End If

                ' The Boolean result is ignored because buscar_cashback_filtros already shows its
                ' own messages.
                buscar_cashback_filtros(0, optTipoData.EditValue, optEmissao.EditValue, dtEmissao1.DateTime, dtEmissao2.DateTime, optValidade.EditValue, dtValidade1.DateTime, dtValidade2.DateTime, qtddias, qtdstatus, qtdnaocompra, dtNaoCompra.DateTime, qtdvalorcash, calValor1.Value, calValor2.Value, optComprasPeriodo.EditValue, dtCompras1.DateTime, dtCompras2.DateTime)

            Case 2 'Lembrete

                ' A fixed argument set in which only the day count comes from the form.
                buscar_cashback_filtros(0, 1, 2, Today, Today, 2, Today, Today, spDiasLembrete.Value, 1, 0, Today, 0, 0, 0, 2, Today, Today)

            Case 3 'Ultima chamada

                ' Differs from the Lembrete set in passing validade option 1 with the
                ' dtValidadeUltima range and the day count from spDiasUltima.
                buscar_cashback_filtros(0, 1, 2, Today, Today, 1, dtValidadeUltima1.DateTime, dtValidadeUltima2.DateTime, spDiasUltima.Value, 1, 0, Today, 0, 0, 0, 2, Today, Today)

            Case 4 'Cliente

                ' An empty label means no client is selected. It is cleared on a mode change and
                ' on a cancelled selection, so a leftover stCliente.codigo is not searched.
                If lblCliente.Text = "" Then
                    mensagem("Atenção!", "Informe o cliente para busca.")
                    Exit Sub
                End If

                buscar_cashback_filtros(stCliente.codigo, 1, 2, Today, Today, 2, Today, Today, 1, 1, 0, Today, 0, 0, 0, 2, Today, Today)

        End Select

    End Sub

    Private Sub opTipoFiltro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles opTipoFiltro.SelectedIndexChanged

        ' Clearing the label forces a fresh client selection each time the mode changes.
        lblCliente.Text = ""

        Select Case opTipoFiltro.EditValue
            Case 1
                fraPersonalizado.Visible = True
                fraUltimaChamada.Visible = False
                fraLembrete.Visible = False
                fraCliente.Visible = False
            Case 2
                fraPersonalizado.Visible = False
                fraUltimaChamada.Visible = False
                fraLembrete.Visible = True
                fraCliente.Visible = False
            Case 3
                fraPersonalizado.Visible = False
                fraUltimaChamada.Visible = True
                fraLembrete.Visible = False
                fraCliente.Visible = False
            Case 4
                fraPersonalizado.Visible = False
                fraUltimaChamada.Visible = False
                fraLembrete.Visible = False
                fraCliente.Visible = True
        End Select


    End Sub

    Private Sub fraCliente_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraCliente.CustomButtonClick

        ' confirma is reset before the dialog, so only a dialog that sets it to True makes the
        ' result count.
        stCliente.confirma = False
        stCliente.nomeform = "frmCB_Administrar"
        frmClientesCadastro.ShowDialog()

        If Not stCliente.confirma Then
            lblCliente.Text = ""
            Exit Sub
        End If

        lblCliente.Text = stCliente.nome

    End Sub

    Private Sub cmdEnviarSMS_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEnviarSMS.ItemClick



        ' Commits a checkbox still being edited, so its value reaches tbCash before counting.
        Me.GridView1.PostEditor()

        Dim qtd As Integer = qtd_marcados()

        If qtd = 0 Then
            mensagem("Atenção!", "Marque os registros para envio de SMS.")
            Exit Sub
        End If

        stSMS.qtdsmsextra = 0

        Dim execappextra As Boolean

        ' Example: wn_creditos 100, wn_creditosextras 50. qtd 120 sets qtdsmsextra to 20 and asks
        ' for authorization; qtd 160 exceeds 150 and aborts.
        If qtd <= wn_creditos Then
            execappextra = False
            stSMS.qtdsmsextra = 0
        Else
            If qtd > (wn_creditos + wn_creditosextras) Then
                mensagem("Atenção!", "Não existe limite de créditos de SMS para enviar as mensagens.")
                Exit Sub
            End If
            stSMS.qtdsmsextra = qtd - wn_creditos
            execappextra = True
        End If

        If execappextra Then

            stSMS.confirmasmsextra = False

            frmCB_AutorizaSMSExtra.ShowDialog()

            If stSMS.confirmasmsextra = False Then Exit Sub

        End If


        ' The flags are reset so that cancelling the text dialog leaves confirmatexto False.
        stCashBack.confirmatexto = False
        stCashBack.codtipocashcupom = 1
        stCashBack.apenasmsginicial = False

        frmCB_SelecionarTexto.ShowDialog()

        If Not stCashBack.confirmatexto Then Exit Sub

        ' Channel 2 needs a sender choice; an apikey still empty after the dialog means it was
        ' cancelled. Other channels skip this step.
        If dsTabelas.Tables("cb_parametros").Rows(0)("canalpadrao") = 2 Then

            stSMS.apikey = ""
            stSMS.phonenumber = ""

            frmCB_SelecionarRemeteWA.ShowDialog()

            If stSMS.apikey = "" Then Exit Sub

        End If

        Dim confirma_msg As String

        If qtd = 1 Then
            confirma_msg = "Confirma envio da mensagem " & stCashBack.descricaotexto & " para 1 contato ?"
        Else
            ' Format "n0" prints the count with digit grouping and no decimals.
            confirma_msg = "Confirma envio da mensagem " & stCashBack.descricaotexto & " para " & Format(qtd, "n0") & " contatos ?"
        End If


        If confirma("Enviar", confirma_msg) = False Then
            Exit Sub
        End If

        Dim i As Integer
        Dim mensagem_envioSMS = ""


        ' Credentials and the local-send flag are read once before the loop; enviolocal is passed
        ' to every enviarSMS call.
        stSMS.usuario = dsTabelas.Tables("cb_parametros").Rows(0)("usuario")
        stSMS.senha = dsTabelas.Tables("cb_parametros").Rows(0)("senha")
        Dim enviolocal As Boolean = dsTabelas.Tables("cb_parametros").Rows(0)("enviosmslocal")


        For i = 0 To tbCash.Rows.Count - 1


            Dim itemc = tbCash.Rows(i)

            With itemc

                ' A row whose retorno was already filled by an earlier send is skipped, even if it
                ' is still checked.
                If .Item("ok") = True And .Item("retorno") = "" Then

                    If dsTabelas.Tables("cb_parametros").Rows(0)("canalpadrao") = 1 Then

                        ' The two branches differ only in the channel argument (1 or 2) and in the
                        ' send function called.
                        stSMS.mensagem = gerar_mensagem_sms_cashback(stCashBack.texto, itemc.Item("nome"), itemc.Item("dtvalidade"), itemc.Item("vlemissao"), itemc.Item("codigocb"), 1, itemc.Item("percentualmincabec"), 1, 0, itemc.Item("dtemissao"))
                        stSMS.fone = itemc.Item("celatual")

                        mensagem_envioSMS = enviarSMS(enviolocal)

                    Else

                        stSMS.mensagem = gerar_mensagem_sms_cashback(stCashBack.texto, itemc.Item("nome"), itemc.Item("dtvalidade"), itemc.Item("vlemissao"), itemc.Item("codigocb"), 1, itemc.Item("percentualmincabec"), 2, 0, itemc.Item("dtemissao"))
                        stSMS.fone = itemc.Item("celatual")

                        mensagem_envioSMS = enviarWhatsApp()


                    End If


                    ' A result starting with "XXX" is kept whole in errodetalhe, while retorno and
                    ' mensagem store just "XXX". Any other result is stored as is, and errodetalhe
                    ' is cleared.
                    If Mid(mensagem_envioSMS, 1, 3) = "XXX" Then
                        .Item("errodetalhe") = mensagem_envioSMS
                        mensagem_envioSMS = "XXX"
                    Else
                        .Item("errodetalhe") = ""
                    End If

                    .Item("retorno") = mensagem_envioSMS
                    .Item("mensagem") = mensagem_envioSMS

                    ' Only "000" is registered. The loop index i serves as the grid row because it
                    ' indexes tbCash directly. The registration result is ignored.
                    If mensagem_envioSMS = "000" Then
                        registrar_mensagem_cash_back(.Item("codigo"), .Item("celatual"), stCashBack.codtexto, i)
                    End If

                End If

            End With


        Next

        ' Credits are reloaded after the batch; if that fails, the form is disposed.
        If carregar_qtd_sms() = False Then
            Me.Dispose()
        End If

    End Sub

    Private Sub cmdBarItem8_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBarItem8.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub

        ' wn_linhadev turns the grid's focused row into a tbCash index; wc_nomeform records this
        ' form's name before the dialog opens.
        stCliente.codigo = tbCash.Rows(wn_linhadev(GridView1)).Item("cod_cliente")
        wc_nomeform = Me.Name

        frmFichaClienteCrediario.ShowDialog()

    End Sub

    Private Sub cmdBarItem4_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBarItem4.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub

        ' codtipocashcupom is set to 1 before the shared dialog, as in the send path.
        stCashBack.codtipocashcupom = 1

        frmCB_AlteraValidadeStatus.ShowDialog()

    End Sub

    Private Sub cmdBarItem5_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBarItem5.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub

        With tbCash.Rows(wn_linhadev(GridView1))

            ' When the row's contact number already equals the client's registered number, the
            ' method stops and no update is sent.
            If .Item("celatual") = .Item("fonecelular") Then
                mensagem("Atenção!", "Telefone Celular Atual já é o mesmo do cadastro do cliente.")
                Exit Sub
            End If

            If confirma("Atualizar", "Deseja atualizar o celular de contato para este Cashback de acordo com o celular do Cadastro do Cliente ?") = False Then
                Exit Sub
            End If

            Dim tbTabelas As New DataTable("tabelas")
            Dim tbCampos As New DataTable("campos")
            ' Builds the generic update descriptors: one update of cb_cabec keyed by this row's
            ' codigo, with a single String field celatual.
            tabelas_IUD_criar(tbTabelas, tbCampos)
            tabelas_IUD_inserirtabela(tbTabelas, "update", "cb_cabec", "codigo", .Item("codigo"))

            tabelas_IUD_inserircampo(tbCampos, "cb_cabec", "celatual", "String", 0, Today, .Item("fonecelular"), 0, False)

            Dim vt_vf As Boolean = True
            Dim tbRet As New DataTable

            If wc_tipoacesso = "D" Then
                Try
                    exibir_aguardando()

                    tbRet = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)

                Catch ex As Exception
                    vt_vf = False
                Finally
                    fechar_aguardando()
                End Try

            Else
                Try
                    exibir_aguardando()
                    Dim NetClient As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    NetClient = criar_obj_web(0)

                    tbRet = NetClient.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)

                Catch ex As Exception
                    vt_vf = False
                Finally
                    fechar_aguardando()
                End Try

            End If

            If vt_vf = False Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            End If

            ' A server refusal shows the server's own mensagem text.
            If tbRet.Rows(0)("vf") = False Then
                erro_comum(tbRet.Rows(0)("mensagem"))
                Exit Sub
            End If

            ' The local row changes only after the server succeeds; AcceptChanges then marks the
            ' row unchanged, so it is not left as a pending edit.
            .Item("celatual") = .Item("fonecelular")
            .AcceptChanges()

        End With


    End Sub

    Private Sub cmdVerCodigo_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerCodigo.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub

        With tbCash.Rows(wn_linhadev(GridView1))
            ' Shows the focused row's codigocb value.
            mensagem("Atenção!", "Código de Resgate: " & .Item("codigocb") & ".")
        End With


    End Sub

    Private Sub cmdBarItem6_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBarItem6.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub

        ' The same codtipocashcupom value is set before opening the message-detail dialog.
        stCashBack.codtipocashcupom = 1

        frmCB_DetalheMensagens.ShowDialog()

    End Sub




End Class
