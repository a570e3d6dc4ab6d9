' Holds the handlers of the cashback parameters form: saving the general settings, managing
' message templates, sending a test message, and setting up automatic sending per store. Every
' write to the server follows the same path. The change is described in a pair of
' "tabelas"/"campos" DataTables, or in a flat table for automatic sending. It is sent through
' WebServiceLocal when wc_tipoacesso is "D", otherwise through the SOAP client from
' criar_obj_web(0). The reply is then read from row 0, where "vf" reports success and "mensagem"
' carries the error text. Local grid rows in dsTabelas are updated only after a successful reply.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraNavBar

Partial Public Class frmCB_Parametros
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Validates the percentage, checks that the chosen channel still fits the stored message
    ''' setup, asks for confirmation, then sends one update of cb_parametros. The form closes only
    ''' when the server reports success; every failure leaves it open with a message.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Rounding before the checks means a value such as 0.004 becomes 0 and is rejected by the
        ' zero test below.
        calpercentualmin.Value = Math.Round(calpercentualmin.Value, 2)

        If calpercentualmin.Value = 0 Then
            mensagem("Atenção!", "% Máximo do Cashback inválido.")
            Exit Sub
        End If

        If calpercentualmin.Value > 100 Then
            mensagem("Atenção!", "% Máximo do Cashback não pode ser maior que 100%.")
            Exit Sub
        End If

        Dim lcompatiblidadeok As Boolean = False
        ' A result of 0 means the check failed and an error was already shown, so the save stops
        ' without asking anything.
        Select Case compatibilidade_mensagens_canal(optcanalpadrao.EditValue)
            Case 0
                Exit Sub
            Case 1
                'nao alterou canal
            Case 2
                'alterou canal e foi ok
                lcompatiblidadeok = True
        End Select

        If Not confirma("Salvar", "Pode salvar parametros ?") Then
            Exit Sub
        End If

        Dim lconectado As Boolean = True
        Dim dstabela As New DataTable
        Dim dttabelas As New DataTable("tabelas")
        Dim dscampos As New DataTable("campos")
        ' Each inserircampo call has separate value slots for int, date, string, decimal and bit,
        ' and fills only the slot matching its type name. For example, "Decimal" puts the value in
        ' the eighth argument and "Bit" in the last, with 0, "" or False in the others.
        Rotinas.tabelas_IUD_criar(dttabelas, dscampos)

        ' No key column or key value is given for cb_parametros, unlike the template updates
        ' below, which use "codigo".
        Rotinas.tabelas_IUD_inserirtabela(dttabelas, "update", "cb_parametros", "", 0)
        Rotinas.tabelas_IUD_inserircampo(dscampos, "cb_parametros", "vlcashmin", "Decimal", 0, Today, "", calvlcashmin.Value, False)
        Rotinas.tabelas_IUD_inserircampo(dscampos, "cb_parametros", "vlvendamin", "Decimal", 0, Today, "", calvlvendamin.Value, False)
        Rotinas.tabelas_IUD_inserircampo(dscampos, "cb_parametros", "validadedias", "Int", spvalidadedias.Value, Today, "", 0, False)
        Rotinas.tabelas_IUD_inserircampo(dscampos, "cb_parametros", "validadediasreativado", "Int", spvalidadediasreativado.Value, Today, "", 0, False)
        Rotinas.tabelas_IUD_inserircampo(dscampos, "cb_parametros", "percentualmin", "Decimal", 0, Today, "", calpercentualmin.Value, False)
        Rotinas.tabelas_IUD_inserircampo(dscampos, "cb_parametros", "percentualminreativado", "Decimal", 0, Today, "", calpercentualminreativado.Value, False)
        Rotinas.tabelas_IUD_inserircampo(dscampos, "cb_parametros", "diasvencidoreativa", "Int", spdiasvencidoreativa.Value, Today, "", 0, False)
        Rotinas.tabelas_IUD_inserircampo(dscampos, "cb_parametros", "arredondar", "Int", optArredondamento.EditValue, Today, "", 0, False)
        Rotinas.tabelas_IUD_inserircampo(dscampos, "cb_parametros", "liberausomesmodia", "Bit", 0, Today, "", 0, optliberausomesmodia.EditValue)
        Rotinas.tabelas_IUD_inserircampo(dscampos, "cb_parametros", "considerarvendadesconto", "String", 0, Today, optconsiderarvendadesconto.EditValue, 0, False)
        Rotinas.tabelas_IUD_inserircampo(dscampos, "cb_parametros", "limite", "Int", spLimite.Value, Today, "", 0, False)
        Rotinas.tabelas_IUD_inserircampo(dscampos, "cb_parametros", "limitemaximo", "Int", spLimiteMaximo.Value, Today, "", 0, False)
        Rotinas.tabelas_IUD_inserircampo(dscampos, "cb_parametros", "permitirparafuncionario", "Bit", 0, Today, "", 0, optpermitirparafuncionario.EditValue)
        Rotinas.tabelas_IUD_inserircampo(dscampos, "cb_parametros", "permiteparcial", "Bit", 0, Today, "", 0, optpermiteparcial.EditValue)
        Rotinas.tabelas_IUD_inserircampo(dscampos, "cb_parametros", "UtilizacaoMultipla", "Int", optUtilizacaoMultipla.EditValue, Today, "", 0, False)
        Rotinas.tabelas_IUD_inserircampo(dscampos, "cb_parametros", "canalpadrao", "Int", optcanalpadrao.EditValue, Today, "", 0, False)

        ' Runs only when the channel check returned 2, so the same request also writes the store's
        ' message type and WhatsApp sender columns with the value and final flag shown.
        If lcompatiblidadeok = True Then
            'caso haja troca do tipo de envio de mensagem é feita a aletração aqui para não perder informações
            Rotinas.tabelas_IUD_inserirtabela(dttabelas, "update", "loja", "", 0)
            Rotinas.tabelas_IUD_inserircampo(dscampos, "loja", "cod_tipomsg", "Int", -123456789, Today, "", 0, True)
            Rotinas.tabelas_IUD_inserircampo(dscampos, "loja", "cod_wa", "Int", -123456789, Today, "", 0, True)
        End If

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' Any exception, including a network failure, only clears lconectado. The reply is
                ' then ignored and the user sees the connection message instead.
                dstabela = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dttabelas, dscampos, "", "", 0)
            Catch ex As Exception
                lconectado = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWeb = criar_obj_web(0)
                dstabela = objWeb.atualizar_tabelas_padrao(wn_wregcliente, dttabelas, dscampos, "", "", 0)
            Catch ex As Exception
                lconectado = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not lconectado Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' A reply with vf False shows the server's own message and leaves the form open, so the
        ' user can correct it and try again.
        If dstabela.Rows(0).Item("vf") = False Then
            erro_comum(dstabela.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Returns 0 on failure, 1 when no store conflicts, and 2 when some store's configured message
    ''' belongs to the other channel. It flips the chosen channel (1 becomes 2, anything else
    ''' becomes 1) and searches loja, joined to cb_tipomensagem through cod_tipomsg, for canalenvio
    ''' equal to that other channel. Example: choosing channel 2 queries canalenvio = 1, and one
    ''' matching row gives 2, a warning and the later reset.
    ''' </summary>
    Function compatibilidade_mensagens_canal(wn_canal As Integer) As Integer
        If wn_canal = 1 Then
            wn_canal = 2
        Else
            wn_canal = 1
        End If
        Dim selecttabelas As New DataTable("tabelas")
        Dim selectcampos As New DataTable("campos")
        Dim selectjoin As New DataTable("join")
        Dim selectwhere As New DataTable("where")
        Dim selectorder As New DataTable("order")
        Dim selectgroup As New DataTable("group")

        Rotinas.tabelas_SELECT_criar(selecttabelas, selectcampos, selectjoin, selectwhere, selectorder, selectgroup)
        Rotinas.tabelas_SELECT_inserirtabela(selecttabelas, "loja", "loja", 0)
        Rotinas.tabelas_SELECT_inserircampos(selectcampos, "loja", "cod_tipomsg")
        Rotinas.tabelas_SELECT_inserircampos(selectcampos, "loja", "canalenvio")
        ' The inner join keeps only stores whose cod_tipomsg points to an existing message type,
        ' so stores with no message set never count as a conflict.
        Rotinas.tabelas_SELECT_inserirjoin(selectjoin, "loja", "inner join cb_tipomensagem on loja.cod_tipomsg=cb_tipomensagem.codigo")
        Rotinas.tabelas_SELECT_inserirwhere(selectwhere, "loja", "canalenvio", "Int", wn_canal, Today, "", 0, False, "=")
        Dim dstabela As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dstabela = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, selecttabelas, selectcampos, selectwhere, selectjoin, selectorder, selectgroup)
            Else
                Dim objWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWeb = Rotinas.criar_obj_web(0)
                dstabela = objWeb.select_tabelas_padrao_unica(wn_wregcliente, selecttabelas, selectcampos, selectwhere, selectjoin, selectorder, selectgroup)
            End If
            ' The wait indicator is closed here on success and again in the Catch, because the
            ' helper has no Finally.
            fechar_aguardando()
            ' Checked before the row count, so a reply judged empty by tb_Vazia becomes an error
            ' (0) rather than "no conflict" (1).
            If tb_Vazia(dstabela) Then
                erro_comum("Não foi possível carregar tabelas do Servidor. Compatibilidade de mensagens.")
                Return 0
            End If
            If dstabela.Rows.Count <> 0 Then
                mensagem("Atenção!", "Canal de envio escolhido incompatível com mensagem autoumatica selecionada. Todas as configurações de envio automático serão cancelas. Acesse novamente essa opção para refazer as configurações.")
                Return 2
            End If
            Return 1
        Catch ex As Exception
            fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return 0
        End Try

    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Code 0 tells the maintenance dialog to create a new template, and confirma is reset so a
    ''' stale True from an earlier dialog isn't read as a save.
    ''' </summary>
    Private Sub navNovoTexto_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navNovoTexto.LinkClicked
        ' While wn_canalenvio is 2, only the user whose descricao is "VELMEREX" may manage
        ' templates. The same gate guards editing, deleting and status changes.
        If wn_canalenvio = 2 And stUsuario.descricao <> "VELMEREX" Then
            mensagem("Atenção!", "Opção disponível apenas a usuário do Suporte LordaNor.")
            Exit Sub
        End If
        stCashBack.codigo = 0
        stCashBack.confirma = False
        frmCB_MensagemManutencao.ShowDialog()
    End Sub

    Private Sub navAlterarTexto_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlterarTexto.LinkClicked
        If Not linha_valida(GridView2) Then Exit Sub
        If wn_canalenvio = 2 And stUsuario.descricao <> "VELMEREX" Then
            mensagem("Atenção!", "Opção disponível apenas a usuário do Suporte LordaNor.")
            Exit Sub
        End If
        ' Passes the selected template's code so the dialog opens that record for editing.
        stCashBack.codigo = dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(GridView2)).Item("codigo")
        stCashBack.confirma = False
        frmCB_MensagemManutencao.ShowDialog()

    End Sub

    Private Sub NavBarItem3_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarItem3.LinkClicked
        If Not linha_valida(GridView2) Then Exit Sub
        If wn_canalenvio = 2 And stUsuario.descricao <> "VELMEREX" Then
            mensagem("Atenção!", "Opção disponível apenas a usuário do Suporte LordaNor.")
            Exit Sub
        End If
        ' Templates flagged msginicial are kept: they can't be deleted here, and the status
        ' handler below applies the same block.
        If dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(GridView2)).Item("msginicial") = True Then
            mensagem("Atenção!", "Mensagem Inicial não pode ser excluída.")
            Exit Sub
        End If

        excluir_registro(dsTabelas.Tables("cb_tipomensagem"), wn_linhadev(GridView2), "cb_tipomensagem", "codigo", "descricao", GridView2, False)

    End Sub

    ''' <summary>
    ''' Toggles the selected template's "ativo" flag on the server, keyed by its codigo, and mirrors
    ''' the new value locally only after vf is True.
    ''' </summary>
    Private Sub NavBarItem1_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked
        If Not linha_valida(GridView2) Then Exit Sub
        If wn_canalenvio = 2 And stUsuario.descricao <> "VELMEREX" Then
            mensagem("Atenção!", "Opção disponível apenas a usuário do Suporte LordaNor.")
            Exit Sub
        End If
        If dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(GridView2)).Item("msginicial") = True Then
            mensagem("Atenção!", "Mensagem Inicial não pode ter o Status alterado.")
            Exit Sub
        End If

        If Not confirma("Status", "Pode alterar STATUS ?") Then
            Exit Sub
        End If

        Dim wn_codigo As Integer = dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(GridView2)).Item("codigo")
        Dim lAtivo As Boolean = dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(GridView2)).Item("ativo")
        ' Example: a row with ativo True sends False, and on success the grid row shows False.
        lAtivo = Not (lAtivo)
        Dim dttabelas As New DataTable("tabelas")
        Dim dscampos As New DataTable("campos")
        Rotinas.tabelas_IUD_criar(dttabelas, dscampos)
        Rotinas.tabelas_IUD_inserirtabela(dttabelas, "update", "cb_tipomensagem", "codigo", wn_codigo)
        Rotinas.tabelas_IUD_inserircampo(dscampos, "cb_tipomensagem", "ativo", "Bit", 0, Today, "", 0, lAtivo)

        Dim lconectado As Boolean = True
        Dim dstabela As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dstabela = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dttabelas, dscampos, "", "", 0)
            Catch ex As Exception
                lconectado = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWeb = criar_obj_web(0)
                dstabela = objWeb.atualizar_tabelas_padrao(wn_wregcliente, dttabelas, dscampos, "", "", 0)
            Catch ex As Exception
                lconectado = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not lconectado Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If dstabela.Rows(0).Item("vf") = False Then
            erro_comum(dstabela.Rows(0).Item("mensagem"))
            Exit Sub
        Else
            dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(GridView2)).Item("ativo") = lAtivo
            ' AcceptChanges leaves the row unmarked after the local edit, since the server already
            ' holds this value.
            dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(GridView2)).AcceptChanges()
        End If

    End Sub

    ''' <summary>
    ''' Flips msginicial for the selected template using the same request and reply handling as the
    ''' status toggle. Once flagged initial, a template is blocked from deletion and status changes.
    ''' </summary>
    Private Sub navTipoInicial_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navTipoInicial.LinkClicked
        If Not linha_valida(GridView2) Then Exit Sub
        ' Unlike the other template links, this one ignores the channel: only "VELMEREX" may switch
        ' a message between initial and standard.
        If stUsuario.descricao <> "VELMEREX" Then
            mensagem("Atenção!", "Opção disponível apenas a usuário do Suporte LordaNor.")
            Exit Sub
        End If

        If Not confirma("Tipo Inicial", "Alterar Tipo de Mensagem (Inicial/Padrão) ?") Then
            Exit Sub
        End If

        Dim wn_codigo As Integer = dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(GridView2)).Item("codigo")
        Dim lInicial As Boolean = dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(GridView2)).Item("msginicial")
        lInicial = Not (lInicial)
        Dim dttabelas As New DataTable("tabelas")
        Dim dscampos As New DataTable("campos")
        Rotinas.tabelas_IUD_criar(dttabelas, dscampos)
        Rotinas.tabelas_IUD_inserirtabela(dttabelas, "update", "cb_tipomensagem", "codigo", wn_codigo)
        Rotinas.tabelas_IUD_inserircampo(dscampos, "cb_tipomensagem", "msginicial", "Bit", 0, Today, "", 0, lInicial)

        Dim lconectado As Boolean = True
        Dim dstabela As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dstabela = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dttabelas, dscampos, "", "", 0)
            Catch ex As Exception
                lconectado = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWeb = criar_obj_web(0)
                dstabela = objWeb.atualizar_tabelas_padrao(wn_wregcliente, dttabelas, dscampos, "", "", 0)
            Catch ex As Exception
                lconectado = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not lconectado Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If dstabela.Rows(0).Item("vf") = False Then
            erro_comum(dstabela.Rows(0).Item("mensagem"))
            Exit Sub
        Else
            dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(GridView2)).Item("msginicial") = lInicial
            dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(GridView2)).AcceptChanges()
        End If
    End Sub

    Private Sub navTeste_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navTeste.LinkClicked
        If Not linha_valida(GridView2) Then Exit Sub
        ' Channel 2 needs a WhatsApp sender first. apikey is cleared before the picker, so an
        ' empty value afterwards means no sender was chosen and the test is abandoned.
        If optcanalpadrao.EditValue = 2 Then
            stSMS.apikey = ""
            stSMS.phonenumber = ""
            frmCB_SelecionarRemeteWA.ShowDialog()
            If stSMS.apikey = "" Then
                Exit Sub
            End If
        End If
        ' fone and confirma are reset so that only an explicit confirmation in the phone dialog
        ' lets the test continue.
        stSMS.fone = ""
        stSMS.confirma = False
        frmCB_FoneTeste.ShowDialog()

        If Not stSMS.confirma Then
            Exit Sub
        End If

        ' The credentials come from the first cb_parametros row loaded in dsTabelas, not from the
        ' values being edited on screen.
        stSMS.senha = dsTabelas.Tables("cb_parametros").Rows(0).Item("senha")
        stSMS.usuario = dsTabelas.Tables("cb_parametros").Rows(0).Item("usuario")
        Dim wc_texto As String = dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(GridView2)).Item("texto")

        If optcanalpadrao.EditValue = 1 Then
            ' The template is filled with fixed sample data: name "FULANO", expiry ten days from
            ' today, value 19.99 and code "123456". The eighth argument is 1 here and 2 in the
            ' other branch, matching the channel used to send it.
            stSMS.mensagem = gerar_mensagem_sms_cashback(wc_texto, "FULANO", Today.AddDays(10), 19.99, "123456", 1, 30, 1, 0, Today)
            ' The "enviosmslocal" parameter is passed to enviarSMS, and the WhatsApp branch
            ' instead sends through WhatsGW with the sender fields set by the picker.
            enviarSMS(dsTabelas.Tables("cb_parametros").Rows(0).Item("enviosmslocal"))
        Else
            stSMS.mensagem = gerar_mensagem_sms_cashback(wc_texto, "FULANO", Today.AddDays(10), 19.99, "123456", 1, 30, 2, 0, Today)
            WhatsGW.enviarWhatsApp()
        End If

    End Sub

    Private Sub NavBarItem2_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarItem2.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Payment forms that already have a discount (descontoforma not 0) are refused before the
    ''' cashback percentage dialog opens.
    ''' </summary>
    Private Sub navAlteraForma_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlteraForma.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        If dsTabelas.Tables("venda_pagto").Rows(wn_linhadev(GridView1)).Item("descontoforma") <> 0 Then
            mensagem("Atenção!", "Esta forma de pagamento já tem desconto configurado. Não pode ser utilizada para Cashback.")
            Exit Sub
        End If
        frmCB_PercentualCashBack.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sends the per-store automatic sending setup as one flat table: store codigo, message type
    ''' and WhatsApp sender for every row of the local "loja" table.
    ''' </summary>
    Private Sub navSalvarAutomatico_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSalvarAutomatico.LinkClicked
        If Not confirma("Salvar", "Deseja salvar a configuração de envio automático de mensagens de Cashback ?") Then
            Exit Sub
        End If

        Dim dstabela As New DataTable("envio")
        dstabela.Columns.Add("codigo", GetType(Integer))
        dstabela.Columns.Add("cod_tipomsg", GetType(Integer))
        dstabela.Columns.Add("cod_wa", GetType(Integer))

        Dim i As Integer
        ' Rows are added in the same order as the loja rows, so index i refers to the same store
        ' in both tables.
        For i = 0 To dsTabelas.Tables("loja").Rows.Count - 1
            With dsTabelas.Tables("loja").Rows(i)
                dstabela.Rows.Add()
                dstabela.Rows(i).Item("codigo") = .Item("codigo")
                ' Null columns, such as those cleared by navLimpaLinha, are sent as 0, so the
                ' server receives a number for every store.
                If IsDBNull(.Item("cod_tipomsg")) Then
                    dstabela.Rows(i).Item("cod_tipomsg") = 0
                Else
                    dstabela.Rows(i).Item("cod_tipomsg") = .Item("cod_tipomsg")
                End If
                If IsDBNull(.Item("cod_wa")) Then
                    dstabela.Rows(i).Item("cod_wa") = 0
                Else
                    dstabela.Rows(i).Item("cod_wa") = .Item("cod_wa")
                End If
            End With
        Next

        Dim lconectado As Boolean = True
        Dim dstabelaretorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dstabelaretorno = WebServiceLocal.CB_ConfigurarEnvioAutomatico(wn_wregcliente, dstabela)
            Catch ex As Exception
                lconectado = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWeb = criar_obj_web(0)
                dstabelaretorno = objWeb.CB_ConfigurarEnvioAutomatico(wn_wregcliente, dstabela)
            Catch ex As Exception
                lconectado = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not lconectado Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If dstabelaretorno.Rows(0).Item("vf") = False Then
            erro_comum(dstabelaretorno.Rows(0).Item("mensagem"))
            Exit Sub
        Else
            ' The local loja rows stay as they are, since they already hold what was sent.
            mensagem("Atenção!", "Configuração efetuda com sucesso.")
        End If

    End Sub

    ''' <summary>
    ''' Clears the selected store's message type and sender only in memory. AcceptChanges drops the
    ''' edit marker, and the server learns of the change only through the next automatic-sending
    ''' save, which sends 0 for both columns.
    ''' </summary>
    Private Sub navLimpaLinha_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navLimpaLinha.LinkClicked
        If Not linha_valida(GridView3) Then Exit Sub
        dsTabelas.Tables("loja").Rows(wn_linhadev(GridView3)).Item("cod_tipomsg") = DBNull.Value
        dsTabelas.Tables("loja").Rows(wn_linhadev(GridView3)).Item("cod_wa") = DBNull.Value
        dsTabelas.Tables("loja").Rows(wn_linhadev(GridView3)).AcceptChanges()
    End Sub
End Class
