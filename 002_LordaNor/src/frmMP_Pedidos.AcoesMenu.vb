' Menu actions of the marketplace orders form: each handler reads the focused or selected rows of
' the mp_pedido table in dsPedido, passes values to dialogs or to the server, and after success
' mirrors the change in the local row. Dialogs exchange inputs and results through the shared
' stMarketPlace structure. Each caller therefore resets a flag such as confirmapedido or
' wn_opcaovelmerex before ShowDialog and tests it afterwards. Server calls go to WebServiceLocal
' when wc_tipoacesso is "D" and to a SOAP client from criar_obj_web otherwise, and each reply
' handled here is judged by its first row's vf and mensagem. The timer and the automatic-sync
' command share wl_sincropedidoativo and the sincro_pedido_ativo flag returned by
' mp_auto_status_automatico.
Partial Public Class frmMP_Pedidos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' frmMP_OpcoesVelmerex reports the chosen option through stMarketPlace.wn_opcaovelmerex.
    ''' Resetting it to 0 first means a dialog closed without a choice leaves 0, and the handler
    ''' stops. Option 1 opens frmMP_VincularNFe with the order's code, total and recipient name.
    ''' Option 2 changes the status and option 3 adjusts the order values.
    ''' </summary>
    Private Sub cmdVelmerex_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVelmerex.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        stMarketPlace.wn_opcaovelmerex = 0
        frmMP_OpcoesVelmerex.ShowDialog()
        If stMarketPlace.wn_opcaovelmerex = 0 Then
            Exit Sub
        End If

        Select Case stMarketPlace.wn_opcaovelmerex
            Case 1
                ' The order row is taken from mp_pedido at the index wn_linhadev returns for
                ' GridView1; every handler in this form reaches the current order the same way.
                Dim dtable As DataRow = dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
                stMarketPlace.codpedido = dtable("codigo")
                stMarketPlace.valorpedido = dtable("vltotal")
                stMarketPlace.destinatariopedido = dtable("fnome")
                ' wn_opcaovelmerex is set to 1 before the dialog opens, so the next dialog reads 1
                ' in the shared structure in option 1 and also in option 3.
                stMarketPlace.wn_opcaovelmerex = 1
                dtable = Nothing
                frmMP_VincularNFe.ShowDialog()

            Case 2
                ' codnovostatus and confirmapedido are reset so that a cancelled
                ' frmMP_EscolherNovoStatusPedido stops here. The user must then confirm a second
                ' time before anything is sent.
                stMarketPlace.codnovostatus = 0
                stMarketPlace.confirmapedido = False
                frmMP_EscolherNovoStatusPedido.ShowDialog()
                If Not stMarketPlace.confirmapedido Then
                    Exit Sub
                End If

                If Not confirma("Status", "Confirma alteração o Status do Pedido ?") Then
                    Exit Sub
                End If

                ' The local cod_status is overwritten with the chosen status only when
                ' alterar_status_pedido_velmerex returns True, so a failed call leaves the grid
                ' showing the old status.
                Dim coderoo As Boolean = alterar_status_pedido_velmerex(dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))("codigo"), stMarketPlace.codnovostatus)
                If coderoo Then
                    dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))("cod_status") = stMarketPlace.codnovostatus
                End If

            Case 3
                ' Subtotal, freight, discount and total are copied into stMarketPlace so
                ' frmMP_AcertarValorPedido can show them. The edited values come back in the same
                ' fields.
                Dim dtable As DataRow = dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
                stMarketPlace.codpedido = dtable("codigo")
                stMarketPlace.valorsubtotal = dtable("vlsubtotal")
                stMarketPlace.valorfrete = dtable("vlfrete")
                stMarketPlace.valordesconto = dtable("vldesconto")
                stMarketPlace.valorpedido = dtable("vltotal")
                stMarketPlace.destinatariopedido = dtable("fnome")
                stMarketPlace.wn_opcaovelmerex = 1
                dtable = Nothing

                stMarketPlace.confirmapedido = False
                frmMP_AcertarValorPedido.ShowDialog()
                If Not stMarketPlace.confirmapedido Then
                    Exit Sub
                End If

                If Not confirma("Valores", "Confirma alteração de valores do pedido ?") Then
                    Exit Sub
                End If

                ' The server receives the edited values from stMarketPlace, not from the row. The
                ' row is re-read and overwritten only when the update succeeds.
                Dim coderoo As Boolean = alterar_valor_pedido_velmerex(stMarketPlace.codpedido, stMarketPlace.valorsubtotal, stMarketPlace.valorfrete, stMarketPlace.valordesconto, stMarketPlace.valorpedido)
                If coderoo Then
                    dtable = dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
                    dtable("vlsubtotal") = stMarketPlace.valorsubtotal
                    dtable("vlfrete") = stMarketPlace.valorfrete
                    dtable("vldesconto") = stMarketPlace.valordesconto
                    dtable("vltotal") = stMarketPlace.valorpedido
                    ' AcceptChanges marks the row unchanged, so these edits become the current
                    ' state of the dataset instead of pending modifications.
                    dtable.AcceptChanges()
                    dtable = Nothing
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Sends one update of mp_pedido keyed by codigo that sets vlsubtotal, vlfrete, vldesconto and
    ''' vltotal as Decimal fields, built with the tabelas_IUD helpers. If the call throws or the
    ''' reply's vf is False, it tells the user and returns False; otherwise it returns True. The
    ''' caller changes its local row only on True.
    ''' </summary>
    Public Function alterar_valor_pedido_velmerex(wn_codigopedido As Integer, wn_subtotal As Single, wn_frete As Single, wn_desconto As Single, _
                                          wn_total As Single) As Boolean
        Dim dttabelas As New DataTable("tabelas")
        Dim dtcampos As New DataTable("campos")
        ' tabelas_IUD_criar runs on both tables before any table or field row is added to them.
        tabelas_IUD_criar(dttabelas, dtcampos)

        tabelas_IUD_inserirtabela(dttabelas, "update", "mp_pedido", "codigo", wn_codigopedido)
        tabelas_IUD_inserircampo(dtcampos, "mp_pedido", "vlsubtotal", "Decimal", 0, Today, "", wn_subtotal, True)
        tabelas_IUD_inserircampo(dtcampos, "mp_pedido", "vlfrete", "Decimal", 0, Today, "", wn_frete, True)
        tabelas_IUD_inserircampo(dtcampos, "mp_pedido", "vldesconto", "Decimal", 0, Today, "", wn_desconto, True)
        tabelas_IUD_inserircampo(dtcampos, "mp_pedido", "vltotal", "Decimal", 0, Today, "", wn_total, True)

        ' wl_conectou starts True and only a caught exception clears it. Any failure while showing
        ' the wait indicator, creating the client or calling the service is therefore reported as
        ' a connection problem.
        Dim wl_conectou As Boolean = True
        Dim dtabela As New DataTable
        ' "D" selects WebServiceLocal; any other value creates a SOAP client through
        ' criar_obj_web(0). In both branches, Finally makes fechar_aguardando run whether or not
        ' the call throws.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtabela = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dttabelas, dtcampos, "", "", 0)
            Catch ex As Exception
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim soap As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                soap = criar_obj_web(0)
                dtabela = soap.atualizar_tabelas_padrao(wn_wregcliente, dttabelas, dtcampos, "", "", 0)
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
        ' The reply's first row holds a vf flag and a mensagem. When vf is False, the server
        ' refused the update and its message is shown through erro_comum.
        If dtabela.Rows(0).Item("vf") = False Then
            erro_comum(dtabela.Rows(0).Item("mensagem"))
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Each tick re-reads the automatic status and syncs only when the table is non-empty and its
    ''' first row has sincro_pedido_ativo True. Any other result clears wl_sincropedidoativo, but
    ''' the timer is not disabled here. Later ticks keep checking, and syncing resumes once the flag
    ''' is back on.
    ''' </summary>
    Private Sub timer_sincronizar_Tick(sender As Object, e As EventArgs) Handles timer_sincronizar.Tick

        Dim wl_continuar As Boolean = True
        Dim dtstatus As New DataTable
        dtstatus = mp_auto_status_automatico()
        ' tb_Vazia and the row count are both checked before Rows(0) is read. wl_continuar carries
        ' the outcome, so the first failing check skips the rest.
        If tb_Vazia(dtstatus) Then
            wl_continuar = False
        End If
        If wl_continuar Then
            If dtstatus.Rows.Count = 0 Then
                wl_continuar = False
            End If
        End If
        If wl_continuar Then
            If dtstatus.Rows(0).Item("sincro_pedido_ativo") = False Then
                wl_continuar = False
            End If
        End If
        If wl_continuar Then
            wl_sincropedidoativo = True
            sincronizar_pedidos(False, False)
        Else
            wl_sincropedidoativo = False
        End If
    End Sub

    ''' <summary>
    ''' Both grid layouts are saved under the form's Name, the second with "2" appended; a Name of
    ''' frmMP_Pedidos gives frmMP_Pedidos and frmMP_Pedidos2. Deletion uses the same two keys, and
    ''' the final True is passed only for the first grid.
    ''' </summary>
    Private Sub cmdSalvarLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvarLayout1.ItemClick
        salvar_layout_grid(Me.GridView1, MyBase.Name, True)
        salvar_layout_grid(Me.GridView2, MyBase.Name & "2", False)
    End Sub

    Private Sub cmdExcluirLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirLayout1.ItemClick
        excluir_layout_grid(MyBase.Name, True)
        excluir_layout_grid(MyBase.Name & "2", False)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Each exit command disposes the form directly, which also closes it.
        Me.Dispose()
    End Sub

    Private Sub cmdSair2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair2.ItemClick
        Me.Dispose()
    End Sub

    Private Sub cmdSair3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair3.ItemClick
        Me.Dispose()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Manual start repeats the timer's checks but explains each failure to the user, then asks for
    ''' confirmation. Only after that are the flag and the timer switched on and
    ''' frmMP_AvisoSincronizacao shown modally.
    ''' </summary>
    Private Sub cmdSincronizarAuto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSincronizarAuto.ItemClick
        Dim dtstatus As New DataTable
        dtstatus = mp_auto_status_automatico()
        If tb_Vazia(dtstatus) Then
            mensagem("Atenção!", "Não foi possível determinar o status da comunicação.")
            Exit Sub
        End If
        If dtstatus.Rows.Count = 0 Then
            mensagem("Atenção!", "Não foi possível determinar o status da comunicação.")
            Exit Sub
        End If
        If dtstatus.Rows(0).Item("sincro_pedido_ativo") = False Then
            mensagem("Atenção!", "Sincronização automática de pedidos em PAUSA.")
            Exit Sub
        End If
        If Not confirma("Sincronização", "Deseja iniciar sincronização automática de pedidos ?") Then
            Exit Sub
        End If
        wl_sincropedidoativo = True
        timer_sincronizar.Enabled = True
        frmMP_AvisoSincronizacao.ShowDialog()
    End Sub

    ''' <summary>
    ''' The list commands differ only in the third argument given to carregar_pedidos (1, 2, 3, 4, 5
    ''' or 7). The first argument stays 4 and the code stays 0.
    ''' </summary>
    Private Sub cmdAguardandoRetaguarda_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAguardandoRetaguarda.ItemClick
        carregar_pedidos(4, 0, 1, "")
    End Sub

    Private Sub cmdAguardandoLoja_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAguardandoLoja.ItemClick
        carregar_pedidos(4, 0, 2, "")
    End Sub

    Private Sub cmdEmTransito_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEmTransito.ItemClick
        carregar_pedidos(4, 0, 3, "")
    End Sub

    Private Sub cmdEmitirNFE_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEmitirNFE.ItemClick
        carregar_pedidos(4, 0, 4, "")
    End Sub

    Private Sub cmdPedidosInternos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPedidosInternos.ItemClick
        carregar_pedidos(4, 0, 5, "")
    End Sub

    Private Sub cmdPedidosFulFillment_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPedidosFulFillment.ItemClick
        carregar_pedidos(4, 0, 7, "")
    End Sub

    ''' <summary>
    ''' When frmMP_AutoEmissaoNFELote sets confirmapedido, the list is reloaded with
    ''' carregar_pedidos(1, 0, 0, "").
    ''' </summary>
    Private Sub cmdEmissaoLote_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEmissaoLote.ItemClick
        stMarketPlace.confirmapedido = False
        frmMP_AutoEmissaoNFELote.ShowDialog()
        If stMarketPlace.confirmapedido Then
            carregar_pedidos(1, 0, 0, "")
        End If
    End Sub

    ''' <summary>
    ''' Collects the codes of selected grid rows whose cod_status is 14 into a one-column table and
    ''' skips selected rows in any other status. GetDataSourceRowIndex maps each view row handle to
    ''' its mp_pedido index. For example, three selected rows with statuses 14, 6 and 14 send two
    ''' codes. After success those two rows get cod_status 19 and the row in status 6 is untouched.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Dim dttabela As New DataTable("pedidos")
        dttabela.Columns.Add("codigo", GetType(Integer))
        If GridView1.SelectedRowsCount = 0 Then
            mensagem("Atenção!", "Selecione os pedidos para mudança de status para ENVIADO.")
            Exit Sub
        End If
        Dim wn_total As Integer = GridView1.RowCount - 1
        For cont As Integer = 0 To wn_total
            If GridView1.IsRowSelected(cont) Then
                Dim dtable As DataRow = dsPedido.Tables("mp_pedido").Rows(GridView1.GetDataSourceRowIndex(cont))
                If dtable("cod_status") = 14 Then
                    dttabela.Rows.Add()
                    dttabela.Rows(dttabela.Rows.Count - 1).Item("codigo") = dtable("codigo")
                End If
                dtable = Nothing
            End If
        Next
        dttabela.AcceptChanges()
        If dttabela.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem pedidos com status para mudança.")
            Exit Sub
        End If
        If Not confirma("Enviado", "Deseja mudar os status dos pedidos selecionados para ENVIADO ?") Then
            Exit Sub
        End If
        Dim wl_conectou As Boolean = True
        Dim dtrec As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtrec = WebServiceLocal.frmMP_Auto_StatusEnviadoLote(wn_wregcliente, stUsuario.codigo, dttabela)
            Catch ex As Exception
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim soap As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                soap = criar_obj_web(0)
                dtrec = soap.frmMP_Auto_StatusEnviadoLote(wn_wregcliente, stUsuario.codigo, dttabela)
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
        If dtrec.Rows(0).Item("vf") = False Then
            erro_comum(dtrec.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' Once the server accepts, the selection is walked again and the same status-14 test picks
        ' the rows set to 19, matching the codes sent while the selection is unchanged.
        ' AcceptChanges then applies to the whole mp_pedido table, which also commits any other
        ' pending edits in it.
        Dim wn_totali As Integer = GridView1.RowCount - 1
        For cont As Integer = 0 To wn_totali
            If GridView1.IsRowSelected(cont) Then
                Dim dtable As DataRow = dsPedido.Tables("mp_pedido").Rows(GridView1.GetDataSourceRowIndex(cont))
                If dtable("cod_status") = 14 Then
                    dtable("cod_status") = 19
                End If
                dtable = Nothing
            End If
        Next
        dsPedido.Tables("mp_pedido").AcceptChanges()
    End Sub

    ''' <summary>
    ''' Allowed only when cod_status is 6, which the message calls ATENDIMENTO CONFIRMADO. The
    ''' server is asked to move the order from 6 to 2 with the user's code and a fixed history text.
    ''' Only after vf comes back True is the local row set to 2.
    ''' </summary>
    Private Sub cmdRevogarAtendimento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdRevogarAtendimento.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        Dim dtable As DataRow = dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
        If dtable("cod_status") <> 6 Then
            mensagem("Atenção!", "Opção válida apenas para pedidos com ATENDIMENTO CONFIRMADO.")
            Exit Sub
        End If
        stMarketPlace.codpedido = dtable("codigo")
        dtable = Nothing
        If Not confirma("Revogar", "Deseja revogar o atendimento confirmado do pedido " & stMarketPlace.codpedido & " ?") Then
            Exit Sub
        End If

        Dim wl_conectou As Boolean = True
        Dim dtrec As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtrec = WebServiceLocal.frmMP_Auto_MudaStatus(wn_wregcliente, stMarketPlace.codpedido, 6, 2, stUsuario.codigo, "ATENDIMENTO CONFIRMADO FOI REVOGADO")
            Catch ex As Exception
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim soap As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                soap = criar_obj_web(0)
                dtrec = soap.frmMP_Auto_MudaStatus(wn_wregcliente, stMarketPlace.codpedido, 6, 2, stUsuario.codigo, "ATENDIMENTO CONFIRMADO FOI REVOGADO")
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
        If dtrec.Rows(0).Item("vf") = False Then
            erro_comum(dtrec.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' dtable was released before the confirmation, so the row is fetched again through
        ' wn_linhadev. The row current at this moment is the one set to 2.
        dtable = dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
        dtable("cod_status") = 2
        dtable = Nothing
    End Sub

    ''' <summary>
    ''' Allowed for cod_status 12, 13, 14 or 18. Through stMarketPlace, frmMP_PedidoLojaAtendimento
    ''' receives the order code, 3 in codnovostatus, and the form's Name plus "_2" in nomeform. This
    ''' handler does not reload the list afterwards.
    ''' </summary>
    Private Sub cmdRedirecionarAtendimento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdRedirecionarAtendimento.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        Dim dtable As DataRow = dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
        If dtable("cod_status") <> 12 And dtable("cod_status") <> 13 And dtable("cod_status") <> 14 And _
            dtable("cod_status") <> 18 Then
            mensagem("Atenção!", "Opção válida apenas para os status atual do pedido.")
            Exit Sub
        End If
        stMarketPlace.codpedido = dtable("codigo")
        dtable = Nothing

        stMarketPlace.codnovostatus = 3
        stMarketPlace.nomeform = MyBase.Name & "_2"
        frmMP_PedidoLojaAtendimento.ShowDialog()
    End Sub

    ''' <summary>
    ''' When frmMP_TransferenciasPedido sets confirmapedido, only this order is reloaded, through
    ''' carregar_pedidos(2, code, 0, "").
    ''' </summary>
    Private Sub cmdTransferencias_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTransferencias.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        Dim dtable As DataRow = dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
        stMarketPlace.codpedido = dtable("codigo")
        dtable = Nothing

        stMarketPlace.confirmapedido = False
        frmMP_TransferenciasPedido.ShowDialog()
        If stMarketPlace.confirmapedido Then
            carregar_pedidos(2, stMarketPlace.codpedido, 0, "")
        End If
    End Sub

    ''' <summary>
    ''' Toggles nao_automatizar: the prompt depends on the current value, and the inverted value is
    ''' sent as a Bit update of mp_pedido by codigo. The row changes only after vf comes back True.
    ''' For example, a row with False asks "Retirar pedido do processo automático ?" and becomes
    ''' True on success.
    ''' </summary>
    Private Sub cmdPararIniciarAutomacao_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPararIniciarAutomacao.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        Dim dtable As DataRow = dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
        Dim wn_codpedido As Integer = dtable("codigo")
        Dim wl_nao_auto As Boolean = dtable("nao_automatizar")
        dtable = Nothing

        Dim wc_mensagem As String = ""
        If wl_nao_auto Then
            wc_mensagem = "Retornar pedido para processo automático ?"
        Else
            wc_mensagem = "Retirar pedido do processo automático ?"
        End If
        If Not confirma("Automatização", wc_mensagem) Then
            Exit Sub
        End If

        wl_nao_auto = Not wl_nao_auto

        Dim dttabelas As New DataTable("tabelas")
        Dim dtcampos As New DataTable("campos")
        tabelas_IUD_criar(dttabelas, dtcampos)
        tabelas_IUD_inserirtabela(dttabelas, "update", "mp_pedido", "codigo", wn_codpedido)
        ' The Bit value travels in the last argument with 0 in the value position, whereas the
        ' Decimal fields in alterar_valor_pedido_velmerex pass their value before a trailing True.
        tabelas_IUD_inserircampo(dtcampos, "mp_pedido", "nao_automatizar", "Bit", 0, Today, "", 0, wl_nao_auto)

        Dim wl_conectou As Boolean = True
        Dim dtable1 As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtable1 = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dttabelas, dtcampos, "", "", 0)
            Catch ex As Exception
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim soap As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                soap = criar_obj_web(0)
                dtable1 = soap.atualizar_tabelas_padrao(wn_wregcliente, dttabelas, dtcampos, "", "", 0)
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
        If dtable1.Rows(0).Item("vf") = False Then
            erro_comum(dtable1.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        dtable = dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
        dtable("nao_automatizar") = wl_nao_auto
        dtable = Nothing
    End Sub

    ''' <summary>
    ''' After upload_pdf_etiqueta succeeds, a link is built from the ftp_host in mp_parametros and
    ''' registered with informar_link_pdf_etiqueta. Success is reported only when both calls return
    ''' True.
    ''' </summary>
    Private Sub cmdUploadEtiqueta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdUploadEtiqueta.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        Dim dtable As DataRow = dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
        stMarketPlace.codpedido = dtable("codigo")
        dtable = Nothing
        If Not upload_pdf_etiqueta(stMarketPlace.codpedido) Then
            Exit Sub
        End If
        ' The directory is "nv", then the client number plus 1234567, then "/label"; a
        ' wn_registrocliente of 10 gives nv1234577/label. The file name is MPLABEL followed by
        ' strzeron of the order code with 10, and the link ends in ".PDF".
        Dim dir_pdf As String = "nv" & CType(wn_registrocliente + 1234567, String) & "/label"
        Dim file_pdf As String = "MPLABEL" & strzeron(stMarketPlace.codpedido, 10)

        Dim host As String = dsTabelas.Tables("mp_parametros").Rows(0).Item("ftp_host")
        Dim link_pdf As String = "https://" & host & "/" & dir_pdf & "/" & file_pdf & ".PDF"
        If informar_link_pdf_etiqueta(stMarketPlace.codpedido, link_pdf) Then
            mensagem("Atenção!", "Etiqueta anexada com sucesso!")
        End If
    End Sub

    ''' <summary>
    ''' Only checks that a valid row is selected; no order data is placed in stMarketPlace here
    ''' before frmMP_EditarRastreio opens.
    ''' </summary>
    Private Sub cmdEditarRastreio_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarRastreio.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        frmMP_EditarRastreio.ShowDialog()
    End Sub

End Class
