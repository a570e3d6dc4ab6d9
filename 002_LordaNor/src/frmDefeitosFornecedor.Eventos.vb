Partial Public Class frmDefeitosFornecedor

    ''' <summary>
    ''' Loads the lookups of the screen: statuses, users, suppliers and their addresses, stores.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            ' When wc_tipoacesso is "D", the tables come through WebServiceLocal. Any other value
            ' uses a SOAP client from criar_obj_web(0). Both branches load the same five tables
            ' with the same arguments.
            If wc_tipoacesso = "D" Then
                tbDefeito_status = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "defeito_status", "codigo")
                tbUsuario = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                tbFornecedor = WebServiceLocal.dsFornecedor_fornecedor_resumo(wn_wregcliente)
                tbFornecedorEndereco = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "fornecedor_endereco", "chave")
                tbLoja = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "loja", "codigo")
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tbDefeito_status = ws.carrega_cadastro_padrao(wn_wregcliente, "defeito_status", "codigo")
                tbUsuario = ws.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                tbFornecedor = ws.dsFornecedor_fornecedor_resumo(wn_wregcliente)
                tbFornecedorEndereco = ws.carrega_cadastro_padrao(wn_wregcliente, "fornecedor_endereco", "chave")
                tbLoja = ws.carrega_cadastro_padrao(wn_wregcliente, "loja", "codigo")
            End If
            fechar_aguardando()

            ' tbFornecedorEndereco is left out of this emptiness check. An empty address table
            ' does not stop the load.
            If tb_Vazia(tbDefeito_status) Or tb_Vazia(tbUsuario) Or tb_Vazia(tbFornecedor) Or tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' The lookups are bound only after every required table arrived, so a failed load
            ' leaves the bindings unchanged.
            DefeitostatusBindingSource1.DataSource = tbDefeito_status
            UsuarioBindingSource.DataSource = tbUsuario
            FornecedorBindingSource.DataSource = tbFornecedor
            FornecedorenderecoBindingSource.DataSource = tbFornecedorEndereco
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Lists the grouped shipments: the one numbered wn_codigo, or with -1 those that fit the
    ''' period and status filters on screen.
    ''' </summary>
    Public Function filtrar_defeitos(wn_codigo As Integer) As Boolean
        ' These six tables describe one SELECT as tables, fields, where, join, order and group.
        ' They are filled by the helper calls below and passed together to
        ' select_tabelas_padrao_unica.
        Dim wt_tabelas As New DataTable("tabelas")
        Dim wt_campos As New DataTable("campos")
        Dim wt_join As New DataTable("join")
        Dim wt_where As New DataTable("where")
        Dim wt_order As New DataTable("order")
        Dim wt_group As New DataTable("group")
        tabelas_SELECT_criar(wt_tabelas, wt_campos, wt_join, wt_where, wt_order, wt_group)

        tabelas_SELECT_inserirtabela(wt_tabelas, "defeito_agrupado", "defeito_agrupado", 0)
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.*")

        ' A specific number ignores the period and status filters. For example,
        ' filtrar_defeitos(25) lists only shipment 25, whatever the screen shows.
        If wn_codigo <> -1 Then
            tabelas_SELECT_inserirwhere(wt_where, "defeito_agrupado", "codigo", "Int", wn_codigo, Today, "", 0, False, "=")
        Else
            ' Each filter applies only when its option is 1. The two filters combine, and with
            ' neither one set, every shipment is listed in number order.
            If optEmissao.EditValue = 1 Then
                ' data_sem_hora removes the time from both ends, and >= with <= makes the range
                ' inclusive by day.
                tabelas_SELECT_inserirwhere(wt_where, "defeito_agrupado", "dtemissao", "Date", 0, data_sem_hora(dtEmissao1.DateTime), "", 0, False, ">=")
                tabelas_SELECT_inserirwhere(wt_where, "defeito_agrupado", "dtemissao", "Date", 0, data_sem_hora(dtEmissao2.DateTime), "", 0, False, "<=")
            End If
            If optStatus.EditValue = 1 Then
                tabelas_SELECT_inserirwhere(wt_where, "defeito_agrupado", "cod_status", "Int", LookUpEdit3.EditValue, Today, "", 0, False, "=")
            End If
        End If
        tabelas_SELECT_inserirorder(wt_order, "defeito_agrupado", "defeito_agrupado.codigo")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbDefeito_agrupado = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, wt_tabelas, wt_campos, wt_where, wt_join, wt_order, wt_group)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tbDefeito_agrupado = ws.select_tabelas_padrao_unica(wn_wregcliente, wt_tabelas, wt_campos, wt_where, wt_join, wt_order, wt_group)
            End If
            fechar_aguardando()
            ' The binding source is pointed at the newly returned table, so the grid shows only
            ' the latest result.
            DefeitoagrupadoBindingSource.DataSource = tbDefeito_agrupado
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes the focused shipment with the tables and fields given; True when the server accepts.
    ''' </summary>
    Function gravar_defeito_agrupado(tbPrincipal As DataTable, tbCampo As DataTable) As Boolean
        Dim dt As New DataTable
        ' An exception shows a generic connection message and returns False before the result is
        ' read.
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dt = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbPrincipal, tbCampo, "", "", 0)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                dt = ws.atualizar_tabelas_padrao(wn_wregcliente, tbPrincipal, tbCampo, "", "", 0)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End Try
        ' The first result row carries the flag vf and the text mensagem. When vf is False, the
        ' server's own text is shown and the method returns False.
        If dt.Rows(0).Item("vf") = False Then
            erro_comum(dt.Rows(0).Item("mensagem"))
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Moves the focused shipment from status wn_de to wn_para (1 PENDENTE, 3 ENVIADO,
    ''' 4 FINALIZADO).
    ''' </summary>
    Function alterar_status_agrupado(wn_de As Integer, wn_para As Integer, wc_msgstatus As String) As Boolean
        If Not linha_valida(GridView1) Then Return False
        Dim dr As DataRow = tbDefeito_agrupado.Rows(wn_linhadev(GridView1))
        ' The current status must equal wn_de. For example, Finalizar (3 to 4) on a row with
        ' status 1 is refused with "ENVIADO" in the message.
        If dr.Item("cod_status") <> wn_de Then
            mensagem("Atenção!", "Opção válida apenas quando o Status é " & wc_msgstatus & ".")
            Return False
        End If
        If Not confirma("Status", "Pode alterar Status do Envio nº " & dr.Item("codigo") & " ?") Then Return False

        Dim tbPrincipal As New DataTable("tabelas")
        Dim tbCampo As New DataTable("campos")
        tabelas_IUD_criar(tbPrincipal, tbCampo)
        ' Builds one update on defeito_agrupado, keyed by the shipment's codigo, that changes only
        ' cod_status.
        tabelas_IUD_inserirtabela(tbPrincipal, "update", "defeito_agrupado", "codigo", dr.Item("codigo"))
        tabelas_IUD_inserircampo(tbCampo, "defeito_agrupado", "cod_status", "Int", wn_para, Today, "", 0, False)
        If Not gravar_defeito_agrupado(tbPrincipal, tbCampo) Then Return False

        ' The local row changes only after the server accepts. AcceptChanges keeps it from
        ' appearing as a pending edit.
        dr.Item("cod_status") = wn_para
        dr.AcceptChanges()
        Return True
    End Function

    Private Sub optEmissao_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optEmissao.SelectedIndexChanged
        ' The period dates can be edited only while the period filter option is 1.
        dtEmissao1.Enabled = (optEmissao.EditValue = 1)
        dtEmissao2.Enabled = (optEmissao.EditValue = 1)
    End Sub

    Private Sub optStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optStatus.SelectedIndexChanged
        LookUpEdit3.Enabled = (optStatus.EditValue = 1)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_defeitos(-1)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Looks up the single shipment typed in spinTransferencia. Pressing Enter in that box does
        ' the same.
        filtrar_defeitos(spinTransferencia.Value)
    End Sub

    Private Sub spinTransferencia_KeyPress(sender As Object, e As KeyPressEventArgs) Handles spinTransferencia.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then filtrar_defeitos(spinTransferencia.Value)
    End Sub

    ''' <summary>
    ''' Copies the focused shipment's number, supplier, supplier name and tax-ID key into the shared
    ''' stDefeito and stFornecedor. The edit, print, group and split actions call it before opening
    ''' their dialogs, and a missing focused row cancels them.
    ''' </summary>
    Function envio_para_stDefeito() As Boolean
        If Not linha_valida(GridView1) Then Return False
        With tbDefeito_agrupado.Rows(wn_linhadev(GridView1))
            stDefeito.codigo = .Item("codigo")
            stFornecedor.codigo = .Item("cod_fornecedor")
            stFornecedor.fantasia = find_dataset(tbFornecedor, "codigo", "fantasia", .Item("cod_fornecedor"))
            ' A null tax-ID key becomes 0, and the same value goes to both wn_cnpjfornecedor and
            ' stFornecedor.
            wn_cnpjfornecedor = IIf(IsDBNull(.Item("chavecnpjfornecedor")), 0, .Item("chavecnpjfornecedor"))
            stFornecedor.chavecnpjfornecedor = wn_cnpjfornecedor
        End With
        Return True
    End Function

    Private Sub cmdEnviarFornecedor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEnviarFornecedor.ItemClick
        ' The status flow is send 1 to 3, cancel sending 3 to 1, and finish 3 to 4. The third
        ' argument names the required status in the refusal message.
        alterar_status_agrupado(1, 3, "PENDENTE")
    End Sub

    Private Sub cmdCancelarEnvio_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCancelarEnvio.ItemClick
        alterar_status_agrupado(3, 1, "ENVIADO")
    End Sub

    Private Sub cmdFinalizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdFinalizar.ItemClick
        alterar_status_agrupado(3, 4, "ENVIADO")
    End Sub

    Private Sub cmdExcluirTransferencia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirTransferencia.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        Dim dr As DataRow = tbDefeito_agrupado.Rows(wn_linhadev(GridView1))
        If dr.Item("cod_status") <> 1 Then
            mensagem("Atenção!", "Apenas Envios com Status PENDENTE podem ser excluídos.")
            Exit Sub
        End If
        If Not confirma("Excluir", "Pode excluir Envio nº " & dr.Item("codigo") & " ?") Then Exit Sub

        Dim tbPrincipal As New DataTable("tabelas")
        Dim tbCampo As New DataTable("campos")
        tabelas_IUD_criar(tbPrincipal, tbCampo)
        ' Both deletes go in one request: the shipment's items, keyed by cod_defeito, first, and
        ' the shipment row itself second.
        tabelas_IUD_inserirtabela(tbPrincipal, "delete", "defeito_agrupado_item", "cod_defeito", dr.Item("codigo"))
        tabelas_IUD_inserirtabela(tbPrincipal, "delete", "defeito_agrupado", "codigo", dr.Item("codigo"))
        If Not gravar_defeito_agrupado(tbPrincipal, tbCampo) Then Exit Sub
        ' Delete followed by AcceptChanges removes the row locally without leaving it marked as
        ' deleted.
        dr.Delete()
        tbDefeito_agrupado.AcceptChanges()
    End Sub

    Private Sub cmdTratativa_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTratativa.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        ' Opens frmDefeitoTratativa only when a row is focused, and the list is not reloaded
        ' afterwards.
        frmDefeitoTratativa.ShowDialog()
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' The grid layout is saved under this form's name, and the delete action below removes it
        ' by the same name.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        Me.Dispose()
    End Sub

End Class
