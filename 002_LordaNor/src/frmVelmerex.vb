' Gathers maintenance actions behind buttons: some open other dialogs, and most make a single
' server call and report its outcome. Each server call picks its path from wc_tipoacesso. It goes
' to WebServiceLocal when the value is "D" and to a SOAP client otherwise, is wrapped in
' exibir_aguardando/fechar_aguardando, and any exception becomes a "cannot connect" message.
' Results come back as a DataTable whose first row carries a "vf" flag and a "mensagem" text.
' State reaches the rest of the program through shared structures such as stVelmerex, stSMS,
' stMarketPlace and stCrediario, and through controls on frmInicial. Parcel settlement needs
' tbBaixa loaded before it is processed.
Imports System.ServiceModel

Public Class frmVelmerex
    ''' <summary>
    ''' Form-level so the table loaded by SimpleButton11_Click lasts until SimpleButton12_Click
    ''' walks it; before any load it has no rows, so the processing loop does nothing.
    ''' </summary>
    Dim tbBaixa As New DataTable

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Resets the shared origin/destination structure before the dialog opens, so the check
        ' below reads only what this run of the dialog leaves in it and not a confirmation left
        ' over from an earlier use.
        stOrigemDestino.confirma = False
        stOrigemDestino.origem = 0
        stOrigemDestino.destino = 0
        frmTransferenciaOrigemDestino.ShowDialog()
        ' Only this action hands a result back through stVelmerex, and only this one closes the
        ' form itself. On confirmation it sets opcao 1 and confirma True and disposes the form, so
        ' whatever opened it reads stVelmerex after it closes. A cancelled dialog leaves stVelmerex
        ' untouched.
        If stOrigemDestino.confirma Then
            stVelmerex.opcao = 1
            stVelmerex.confirma = True
            Me.Dispose()
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Opens the dialog modally and reads nothing back; SimpleButton3, SimpleButton6 and
        ' SimpleButton8 do the same with their own dialogs.
        frmScriptLojas.ShowDialog()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        frmVelmerexTesteFuncoes.ShowDialog()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' Nothing is sent until the user confirms; on cancel the handler returns before the
        ' waiting indicator appears.
        If Not confirma("Incidência", "Deseja acertar datas de incidência ?") Then Exit Sub
        Dim wl_conectou As Boolean = True
        Dim tb As New DataTable
        '
        If wc_tipoacesso = "D" Then     '   De acordo com o tipo de acesso, caminho para pegar o objeto é diferente.
            '   Local
            Try
                exibir_aguardando()
                tb = WebServiceLocal.frmAcertarDatasIncidencia(wn_wregcliente)
            Catch ex As Exception
                wl_conectou = False
            Finally
                ' The Finally block closes the waiting indicator on both success and failure,
                ' before any message box below is shown.
                fechar_aguardando()
            End Try
        Else
            '   Remoto
            Try
                exibir_aguardando()
                Dim objWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created by New on the previous line is replaced by the one
                ' criar_obj_web returns, so the call runs with that object's settings.
                objWS = criar_obj_web(0)
                tb = objWS.frmAcertarDatasIncidencia(wn_wregcliente)
            Catch ex As Exception
                ' Any exception, including one raised while the server method runs, lands here, so
                ' the user sees the connection message and never the exception text.
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_conectou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' Reads the first row without checking the count, so this relies on the server returning
        ' at least one row; "vf" False means failure, and "mensagem" holds the text passed to
        ' erro_comum.
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
        Else
            mensagem("Datas", "Datas atualizadas com sucesso!")
        End If

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        frmCriarCaixaRetaguardaLoja.ShowDialog()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Refuses to open the dialog unless the access type is "D", the same value that routes
        ' calls to WebServiceLocal elsewhere in this form.
        If Not wc_tipoacesso = "D" Then
            mensagem("Atenção!", "Está opção deve ser usada em Servidor LOCAL.")
            Exit Sub
        End If
        frmVelmerexEANOK.ShowDialog()
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        frmMP_HomologacaoPluggTo.ShowDialog()
    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        ' Builds the table/field description pair that atualizar_tabelas_padrao consumes: one
        ' "update" entry for parametros and one Bit field, marketplace, set to True.
        ' SimpleButton10 sends the same pair with False.
        tabelas_IUD_criar(tbTabelas, tbCampos)
        tabelas_IUD_inserirtabela(tbTabelas, "update", "parametros", "", 0)
        tabelas_IUD_inserircampo(tbCampos, "parametros", "marketplace", "Bit", 0, Today, "", 0, True)
        Dim wl_executou As Boolean = True
        Dim tbStatus As New DataTable
        If wc_tipoacesso = "D" Then     '   De acordo com o tipo de acesso, caminho para pegar o objeto é diferente.
            '   Local
            Try
                exibir_aguardando()
                tbStatus = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                wl_executou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            '   Remoto
            Try
                exibir_aguardando()
                Dim objWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWS = criar_obj_web(0)
                tbStatus = objWS.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                wl_executou = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_executou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tbStatus.Rows(0).Item("vf") = False Then
            erro_comum(tbStatus.Rows(0).Item("mensagem"))
        Else
            ' The ribbon page and stMarketPlace.ativo change only after the server reports
            ' success, so a failed update leaves both as they were.
            frmInicial.RibbonPage10.Visible = True
            stMarketPlace.ativo = True
        End If

    End Sub

    Private Sub SimpleButton15_Click(sender As Object, e As EventArgs) Handles SimpleButton15.Click
        ' Each of the fifteen boxes goes out in its own call, in order. A failure shows its
        ' message and the remaining boxes are still sent, and an empty box is sent as empty text.
        atualizar_logo(txtLogo1.Text)
        atualizar_logo(txtLogo2.Text)
        atualizar_logo(txtLogo3.Text)
        atualizar_logo(txtLogo4.Text)
        atualizar_logo(txtLogo5.Text)
        atualizar_logo(txtLogo6.Text)
        atualizar_logo(txtLogo7.Text)
        atualizar_logo(txtLogo8.Text)
        atualizar_logo(txtLogo9.Text)
        atualizar_logo(txtLogo10.Text)
        atualizar_logo(txtLogo11.Text)
        atualizar_logo(txtLogo12.Text)
        atualizar_logo(txtLogo13.Text)
        atualizar_logo(txtLogo14.Text)
        atualizar_logo(txtLogo15.Text)
        ' Shown after all fifteen calls whatever their results, since the Boolean each call
        ' returns is discarded.
        mensagem("Atenção!", "Concluído")
    End Sub

    ''' <summary>
    ''' Sends one text to frmMP_AtualizarTodosLogos and returns True only when the call completes
    ''' and the first result row's "vf" is True. Connection failures and server errors each show
    ''' their own message and return False.
    ''' </summary>
    Public Function atualizar_logo(ByVal wc_query As String) As Boolean
        Dim wl_executou As Boolean = True
        Dim tbStatus As New DataTable
        If wc_tipoacesso = "D" Then     '   De acordo com o tipo de acesso, caminho para pegar o objeto é diferente.
            '   Local
            Try
                exibir_aguardando()
                tbStatus = WebServiceLocal.frmMP_AtualizarTodosLogos(wn_wregcliente, wc_query)
            Catch ex As Exception
                wl_executou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            '   Remoto
            Try
                exibir_aguardando()
                Dim objWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWS = criar_obj_web(0)
                tbStatus = objWS.frmMP_AtualizarTodosLogos(wn_wregcliente, wc_query)
            Catch ex As Exception
                wl_executou = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_executou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If tbStatus.Rows(0).Item("vf") = False Then
            erro_comum(tbStatus.Rows(0).Item("mensagem"))
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        tabelas_IUD_criar(tbTabelas, tbCampos)
        tabelas_IUD_inserirtabela(tbTabelas, "update", "parametros", "", 0)
        ' Mirror of SimpleButton9 with the marketplace field set to False; on success it hides
        ' RibbonPage10 and clears stMarketPlace.ativo.
        tabelas_IUD_inserircampo(tbCampos, "parametros", "marketplace", "Bit", 0, Today, "", 0, False)
        Dim wl_executou As Boolean = True
        Dim tbStatus As New DataTable
        If wc_tipoacesso = "D" Then     '   De acordo com o tipo de acesso, caminho para pegar o objeto é diferente.
            '   Local
            Try
                exibir_aguardando()
                tbStatus = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                wl_executou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            '   Remoto
            Try
                exibir_aguardando()
                Dim objWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWS = criar_obj_web(0)
                tbStatus = objWS.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                wl_executou = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_executou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tbStatus.Rows(0).Item("vf") = False Then
            erro_comum(tbStatus.Rows(0).Item("mensagem"))
        Else
            frmInicial.RibbonPage10.Visible = False
            stMarketPlace.ativo = False
        End If
    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs)
        Dim wl_conectou As Boolean = True
        ' Rows are cleared first, so a failed load leaves tbBaixa with its columns but no rows and
        ' a later settlement run processes nothing instead of stale rows. A successful load
        ' replaces the table entirely.
        tbBaixa.Rows.Clear()
        '
        If wc_tipoacesso = "D" Then     '   De acordo com o tipo de acesso, caminho para pegar o objeto é diferente.
            '   Local
            Try
                exibir_aguardando()
                tbBaixa = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "auxcred", "codigo")
            Catch ex As Exception
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            '   Remoto
            Try
                exibir_aguardando()
                Dim objWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWS = criar_obj_web(0)
                tbBaixa = objWS.carrega_cadastro_padrao(wn_wregcliente, "auxcred", "codigo")
            Catch ex As Exception
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_conectou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The count reported here is the number of rows SimpleButton12_Click will settle, one
        ' server call per row.
        mensagem("Sucesso", "Tabela carregada com " & tbBaixa.Rows.Count & " registros.")
    End Sub

    Private Sub SimpleButton12_Click(sender As Object, e As EventArgs)
        If Not confirma("Baxar", "Deseja baixar parcelas ?") Then Exit Sub
        ' Each row of tbBaixa is settled in order with a separate call. The result of
        ' baixa_parcelas is ignored, so a failed row shows its error and the loop moves on to the
        ' next row.
        For x As Integer = 0 To tbBaixa.Rows.Count - 1
            baixa_parcelas(x)
        Next
    End Sub

    ''' <summary>
    ''' Settles the parcel described by row wn_l of tbBaixa, which must be an index from 0 to
    ''' Rows.Count - 1. Returns True only when the server reports success.
    ''' </summary>
    Public Function baixa_parcelas(ByVal wn_l As Integer) As Boolean
        Dim wl_executou As Boolean = True
        Dim tbExecutou As New DataTable
        Dim wn_juros As Single = 0
        Dim wn_loja As Integer = 0
        '
        With tbBaixa.Rows(wn_l)
            ' Copies the row's columns into the shared stCrediario and stCrediarioBaixa
            ' structures, which then supply the call's arguments. After a full loop those
            ' structures hold the last row's values. The row needs codcontrato, codparcela,
            ' pagamento, juros, valorpago and loja columns.
            stCrediario.codigo = .Item("codcontrato")
            stCrediario.codigoparcela = .Item("codparcela")
            stCrediarioBaixa.datapagto = .Item("pagamento")
            ' The interest value is held in a Single for the call, while the other values pass
            ' through the shared structures.
            wn_juros = .Item("juros")
            stCrediarioBaixa.vlpago = .Item("valorpago")
            wn_loja = .Item("loja")
        End With

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbExecutou = WebServiceLocal.frmCredBaixarParcelaCrediario(wn_wregcliente, stCrediario.codigo, stCrediario.codigoparcela, stCrediarioBaixa.datapagto, wn_juros, stCrediarioBaixa.vlpago, wn_loja)
            Catch ex As Exception
                wl_executou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' This remote call keeps the client built by New and only points its endpoint at
                ' wc_cnWeb, using EndpointAddress from System.ServiceModel, where the other remote
                ' calls go through criar_obj_web.
                objWS.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                tbExecutou = objWS.frmCredBaixarParcelaCrediario(wn_wregcliente, stCrediario.codigo, stCrediario.codigoparcela, stCrediarioBaixa.datapagto, wn_juros, stCrediarioBaixa.vlpago, wn_loja)
            Catch ex As Exception
                wl_executou = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_executou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If tbExecutou.Rows(0).Item("vf") = False Then
            erro_comum(tbExecutou.Rows(0).Item("mensagem"))
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub SimpleButton11_Click_1(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        ' Asks first because the single server call reindexes every table.
        If Not confirma("Reindexar", "Confirma reindexação de totas as tabelas ?") Then Exit Sub
        Dim wl_conectou As Boolean = True
        Dim tb As New DataTable
        '
        If wc_tipoacesso = "D" Then     '   De acordo com o tipo de acesso, caminho para pegar o objeto é diferente.
            '   Local
            Try
                exibir_aguardando()
                tb = WebServiceLocal.frmReindexarTodasTabelas(wn_wregcliente)
            Catch ex As Exception
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            '   Remoto
            Try
                exibir_aguardando()
                Dim objWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The reindex and DRE calls pass 5 to criar_obj_web, while the other calls in this
                ' form pass 0.
                objWS = criar_obj_web(5)
                tb = objWS.frmReindexarTodasTabelas(wn_wregcliente)
            Catch ex As Exception
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_conectou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
        Else
            mensagem("Concluido", "Reindexação concluida com sucesso!")
        End If
    End Sub

    Private Sub SimpleButton12_Click_1(sender As Object, e As EventArgs) Handles SimpleButton12.Click
        ' Configuration proceeds only when verificar_dre_existe returns True; when it returns
        ' False, that function has already shown its own message.
        If Not verificar_dre_existe() Then Exit Sub
        '
        Dim tb As New DataTable
        Dim wl_conectou As Boolean = True
        '
        If wc_tipoacesso = "D" Then     '   De acordo com o tipo de acesso, caminho para pegar o objeto é diferente.
            '   Local
            Try
                exibir_aguardando()
                tb = WebServiceLocal.dsDRE_configurar(wn_wregcliente)
            Catch ex As Exception
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            '   Remoto
            Try
                exibir_aguardando()
                Dim objWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWS = criar_obj_web(5)
                tb = objWS.dsDRE_configurar(wn_wregcliente)
            Catch ex As Exception
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_conectou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
        Else
            mensagem("DRE!", "Configuração efetuada com sucesso.")
        End If

    End Sub

    ''' <summary>
    ''' Checks whether the DRE groups are already present by asking carrega_cadastro_padrao_string
    ''' for "cp_grupo" with "ABATIMENTOS" among the arguments. Returns True only when the lookup
    ''' completes, tb_Vazia reports False and the table has zero rows.
    ''' </summary>
    Public Function verificar_dre_existe() As Boolean
        Dim tb As New DataTable
        Dim wl_conectou As Boolean = True
        '
        If wc_tipoacesso = "D" Then     '   De acordo com o tipo de acesso, caminho para pegar o objeto é diferente.
            '   Local
            Try
                exibir_aguardando()
                tb = WebServiceLocal.carrega_cadastro_padrao_string(wn_wregcliente, "cp_grupo", "codigo", "descricao", "ABATIMENTOS")
            Catch ex As Exception
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            '   Remoto
            Try
                exibir_aguardando()
                Dim objWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWS = criar_obj_web(5)
                tb = objWS.carrega_cadastro_padrao_string(wn_wregcliente, "cp_grupo", "codigo", "descricao", "ABATIMENTOS")
            Catch ex As Exception
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_conectou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If tb_Vazia(tb) Then
            erro_comum("Não foi possível carregar tabelas do Servidor.")
            Return False
        Else
            ' For example, a table with zero rows gives True and lets configuration run. A table
            ' with one row shows "O DRE já está configurado." and gives False, since any returned
            ' row counts as already configured.
            If tb.Rows.Count <> 0 Then
                mensagem("Atenção!", "O DRE já está configurado.")
                Return False
            Else
                Return True
            End If
        End If
    End Function

    Private Sub SimpleButton16_Click(sender As Object, e As EventArgs) Handles SimpleButton16.Click
        ' Sends a test message with one provider's credentials taken from stSMS. The suffix added
        ' to the text shows the receiver which button sent it, and the String enviarSMS returns is
        ' shown unchanged in a MsgBox.
        stSMS.usuario = stSMS.zenvia_usuario
        stSMS.senha = stSMS.zenvia_senha
        stSMS.mensagem = Trim(txtMensagem.Text) & " - ZENVIA"
        stSMS.fone = Trim(txtCelular.Text)
        stSMS.sms_api = True
        Dim wc_erro As String = enviarSMS(True)
        MsgBox(wc_erro)
    End Sub

    Private Sub SimpleButton19_Click(sender As Object, e As EventArgs) Handles SimpleButton19.Click
        ' Same as SimpleButton16, but with the other provider's credentials and suffix, and with
        ' False passed to enviarSMS.
        stSMS.usuario = stSMS.comtele_usuario
        stSMS.senha = stSMS.comtele_senha
        stSMS.mensagem = Trim(txtMensagem.Text) & " - COMTELE"
        stSMS.fone = Trim(txtCelular.Text)
        stSMS.sms_api = True
        Dim wc_erro As String = enviarSMS(False)
        MsgBox(wc_erro)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim wl_conectou As Boolean = True
        Dim tb As New DataTable
        Dim wl_SMS_local As Boolean
        Dim wc_erro As String
        '
        If wc_tipoacesso = "D" Then     '   De acordo com o tipo de acesso, caminho para pegar o objeto é diferente.
            '   Local
            Try
                exibir_aguardando()
                ' Loads cb_parametros and uses only its first row, for the credentials and the
                ' enviosmslocal flag.
                tb = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cb_parametros", "codigo")
            Catch ex As Exception
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            '   Remoto
            Try
                exibir_aguardando()
                Dim objWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWS = criar_obj_web(0)
                tb = objWS.carrega_cadastro_padrao(wn_wregcliente, "cb_parametros", "codigo")
            Catch ex As Exception
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_conectou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        '   Parametros
        If tb_Vazia(tb) Then
            ' An empty parameter table gets the same message as a failed call, so the two cases
            ' look alike to the user.
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        Else
            mensagem("Envio", "Envio Usuário: " & tb.Rows(0).Item("usuario") & " - Senha: " & tb.Rows(0).Item("senha"))
            ' The stored "enviosmslocal" value goes to enviarSMS in the same position as the fixed
            ' True and False of SimpleButton16 and SimpleButton19.
            wl_SMS_local = tb.Rows(0).Item("enviosmslocal")
        End If

        '   Envio
        stSMS.usuario = tb.Rows(0).Item("usuario")
        stSMS.senha = tb.Rows(0).Item("senha")
        ' Unlike the two test buttons, this one appends no suffix to the message.
        stSMS.mensagem = Trim(txtMensagem.Text)
        stSMS.fone = Trim(txtCelular.Text)
        stSMS.sms_api = True
        wc_erro = enviarSMS(wl_SMS_local)
        MsgBox(wc_erro)
    End Sub

    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs) Handles SimpleButton13.Click
        ' Enables frmInicial's advanced group; nothing in this form turns it back off.
        frmInicial.grupoAvancado.Enabled = True
    End Sub

    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles SimpleButton14.Click
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        tabelas_IUD_criar(tbTabelas, tbCampos)
        tabelas_IUD_inserirtabela(tbTabelas, "update", "parametros", "", 0)
        ' Writes the fixed text "9.10" into parametros.versaoloja as a String field, through the
        ' same update path as the marketplace buttons; no control on the form supplies the value.
        tabelas_IUD_inserircampo(tbCampos, "parametros", "versaoloja", "String", 0, Today, "9.10", 0, True)
        Dim wl_executou As Boolean = True
        Dim tbStatus As New DataTable
        If wc_tipoacesso = "D" Then     '   De acordo com o tipo de acesso, caminho para pegar o objeto é diferente.
            '   Local
            Try
                exibir_aguardando()
                tbStatus = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                wl_executou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            '   Remoto
            Try
                exibir_aguardando()
                Dim objWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWS = criar_obj_web(0)
                tbStatus = objWS.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                wl_executou = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_executou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tbStatus.Rows(0).Item("vf") = False Then
            erro_comum(tbStatus.Rows(0).Item("mensagem"))
        Else
            mensagem("Atenção!", "Atualização efetuada.")
        End If
    End Sub

    Private Sub SimpleButton17_Click(sender As Object, e As EventArgs) Handles SimpleButton17.Click
        ' The argument is fixed at -90; the button gives no way to change it.
        receber_pedidos_pluggto_cancelados(-90)
    End Sub
End Class
