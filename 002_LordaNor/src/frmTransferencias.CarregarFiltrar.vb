' Lists stock transfers between stores and lets the user create, edit or authorize them. Load
' restores the grid layout, then carrega_dataset fetches the lookup tables and
' filtrar_transferencias fetches the initial list; if either returns False the form disposes
' itself. Every fetch goes either through WebServiceLocal (when wc_tipoacesso is "D") or through a
' SOAP client from criar_obj_web, shows a wait indicator, and treats an empty table as a failure.
' The ribbon commands pass data to and from their modal dialogs through the shared structures
' stTransferencia, stOrigemDestino and stModelo, then reload only the affected transfer.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraSplashScreen

Partial Public Class frmTransferencias
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The lookups below read Rows(0) of tbloja and tbtransferencia_status, which is reached only
    ''' after carrega_dataset has confirmed that neither table is empty.
    ''' </summary>
    Private Sub frmTransferencias_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call carregar_layout_grid(GridView1, Me.Name)

        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        Me.LookUpEdit1.EditValue = tbloja.Rows(0).Item("codigo")
        Me.LookUpEdit2.EditValue = tbloja.Rows(0).Item("codigo")
        Me.LookUpEdit3.EditValue = tbtransferencia_status.Rows(0).Item("codigo")

        ' In each option group, 1 means "filter by the chosen value" and 2 means no condition, as
        ' filtrar_transferencias reads them; the matching editor is disabled here to agree with
        ' the SelectedIndexChanged handlers.
        Me.optOrigem.EditValue = 2
        Me.LookUpEdit1.Enabled = False

        Me.optDestino.EditValue = 2
        Me.LookUpEdit2.Enabled = False

        Me.optEmissao.EditValue = 2
        Me.dtEmissao1.Enabled = False
        Me.dtEmissao2.Enabled = False
        ' The dates are prefilled from primeiro_dia and ultimo_dia of today, but they only take
        ' effect once optEmissao is switched to 1.
        Me.dtEmissao1.DateTime = primeiro_dia(Today())
        Me.dtEmissao2.DateTime = ultimo_dia(Today())

        ' The status filter is the only one active at start, and code 3 replaces the first-row
        ' status assigned a few lines above.
        Me.optStatus.EditValue = 1
        Me.LookUpEdit3.Enabled = True
        Me.LookUpEdit3.EditValue = 3

        ' An empty initial result also counts as a failure, so when no transfer has status 3 the
        ' form closes right after opening.
        If filtrar_transferencias() = False Then
            Me.Dispose()
            Exit Sub
        End If

        liberar_bloquear_botoes_ribbon(RibbonControl1)

    End Sub

    ''' <summary>
    ''' Fetches stores, transfer statuses, users and transfer origins with the same calls on either
    ''' access path, and binds them only after all four are known to be non-empty; returns False on
    ''' an empty table or an exception.
    ''' </summary>
    Function carrega_dataset() As Boolean
        ' If a service call throws, the fields that were not yet reassigned keep these cleared
        ' tables.
        tbloja.Rows.Clear()
        tbtransferencia_status.Rows.Clear()
        tbusuario.Rows.Clear()
        tbtransferencia_origem.Rows.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbloja = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia,siglaloja,LojaMovEstoque", "codigo", "")
                tbtransferencia_status = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "transferencia_status", "codigo")
                tbusuario = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                tbtransferencia_origem = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "transferencia_origem", "codigo")

            Else
                ' The new client is immediately replaced by the one from criar_obj_web(0).
                Dim WR As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WR = criar_obj_web(0)

                tbloja = WR.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia,siglaloja,LojaMovEstoque", "codigo", "")
                tbtransferencia_status = WR.carrega_cadastro_padrao(wn_wregcliente, "transferencia_status", "codigo")
                tbusuario = WR.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                tbtransferencia_origem = WR.carrega_cadastro_padrao(wn_wregcliente, "transferencia_origem", "codigo")

            End If

            ' The indicator is closed before any error message is shown, and the Catch closes it
            ' as well, so it never stays open after a failure.
            fechar_aguardando()

            If tb_Vazia(tbloja) Or tb_Vazia(tbtransferencia_status) Or tb_Vazia(tbusuario) Or tb_Vazia(tbtransferencia_origem) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbloja
            TransferenciastatusBindingSource.DataSource = tbtransferencia_status
            UsuarioBindingSource.DataSource = tbusuario
            TransferenciaorigemBindingSource.DataSource = tbtransferencia_origem

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Describes a SELECT on transferencia as a set of DataTables (tables, fields, where, order)
    ''' filled by the tabelas_SELECT helpers, and sends it to select_tabelas_padrao_unica; a where
    ''' entry is added only for each option group set to 1.
    ''' </summary>
    Function filtrar_transferencias() As Boolean
        ' tbtransferencia is the table bound to the grid, so clearing it first means a failed or
        ' empty search leaves an empty grid instead of the previous results.
        tbtransferencia.Rows.Clear()

        Dim wc_origem_loja As Integer = 0
        Dim wc_origem_loja_2 As Integer = 999999999
        If Me.optOrigem.EditValue = 1 Then
            wc_origem_loja = Me.LookUpEdit1.EditValue
            wc_origem_loja_2 = Me.LookUpEdit1.EditValue
        End If

        Dim wc_destino_loja As Integer = 0
        Dim wc_destino_loja_2 As Integer = 999999999
        If Me.optDestino.EditValue = 1 Then
            wc_destino_loja = Me.LookUpEdit2.EditValue
            wc_destino_loja_2 = Me.LookUpEdit2.EditValue
        End If

        ' Both literals fall on the first of January, so the culture's day/month order does not
        ' change them.
        Dim wc_emissao_1 As Date = "01/01/1980"
        Dim wc_emissao_2 As Date = "01/01/2075"
        If Me.optEmissao.EditValue = 1 Then
            wc_emissao_1 = dtEmissao1.DateTime
            wc_emissao_2 = dtEmissao2.DateTime
        End If

        Dim wc_status As Integer = 0
        Dim wc_status2 As Integer = 999999999
        If Me.optStatus.EditValue = 1 Then
            wc_status = Me.LookUpEdit3.EditValue
            wc_status2 = Me.LookUpEdit3.EditValue
        End If


        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
        tabelas_SELECT_inserirtabela(tabelas, "transferencia", "transferencia", 0)

        ' The two zero columns give this result the same shape as the one from
        ' filtrar_transferencias_codigo, which selects the same expressions.
        tabelas_SELECT_inserircampos(campos, "transferencia", "*")
        tabelas_SELECT_inserircampos(campos, "transferencia", "cast(0 as int) as qtd_transferida")
        tabelas_SELECT_inserircampos(campos, "transferencia", "cast(0 as decimal) as valor_transferido")


        ' For example, optOrigem = 1 with store 5 chosen adds the condition cod_lojasaida = 5,
        ' while optOrigem = 2 adds nothing, so every origin store matches.
        If Me.optOrigem.EditValue = 1 Then tabelas_SELECT_inserirwhere(where, "transferencia", "cod_lojasaida", "Int", wc_origem_loja, Today, "", 0, False, "=")
        If Me.optDestino.EditValue = 1 Then tabelas_SELECT_inserirwhere(where, "transferencia", "cod_lojaentrada", "Int", wc_destino_loja, Today, "", 0, False, "=")

        If Me.optEmissao.EditValue = 1 Then
            ' Both bounds are inclusive, so a single day can be selected by giving the same date
            ' in both fields.
            tabelas_SELECT_inserirwhere(where, "transferencia", "dtemissao", "Date", 0, wc_emissao_1, "", 0, False, ">=")
            tabelas_SELECT_inserirwhere(where, "transferencia", "dtemissao", "Date", 0, wc_emissao_2, "", 0, False, "<=")
        End If

        If Me.optStatus.EditValue = 1 Then tabelas_SELECT_inserirwhere(where, "transferencia", "cod_status", "Int", wc_status, Today, "", 0, False, "=")

        ' Results come back ordered by transfer code.
        tabelas_SELECT_inserirorder(order, "transferencia", "codigo")

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbtransferencia = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim WR As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WR = criar_obj_web(0)

                tbtransferencia = WR.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)

            End If

            fechar_aguardando()

            ' Finding no matching transfers is reported with the same server-load message as a
            ' real failure.
            If tb_Vazia(tbtransferencia) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            TransferenciaBindingSource.DataSource = tbtransferencia

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Reloads the grid with the single transfer whose codigo equals wn_codigo, using the same
    ''' extra zero columns; it is used for the code search and after a create or edit.
    ''' </summary>
    Function filtrar_transferencias_codigo(wn_codigo As Integer) As Boolean
        tbtransferencia.Rows.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbtransferencia = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "transferencia", "*,cast(0 as int) as qtd_transferida,cast(0 as decimal) as valor_transferido", "codigo", "", "codigo", wn_codigo)
            Else
                Dim WR As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WR = criar_obj_web(0)

                tbtransferencia = WR.carrega_cadastro_padrao_int_2order(wn_wregcliente, "transferencia", "*,cast(0 as int) as qtd_transferida,cast(0 as decimal) as valor_transferido", "codigo", "", "codigo", wn_codigo)

            End If

            fechar_aguardando()

            If tb_Vazia(tbtransferencia) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            TransferenciaBindingSource.DataSource = tbtransferencia

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Reloads the grid with the transfers the server returns for the model code chosen in
    ''' frmModelos.
    ''' </summary>
    Function filtrar_transferencias_modelo(wn_codigo As Integer) As Boolean
        tbtransferencia.Rows.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbtransferencia = WebServiceLocal.dsTransferencia_transferencia_modelo(wn_wregcliente, wn_codigo)
            Else
                Dim WR As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WR = criar_obj_web(0)

                tbtransferencia = WR.dsTransferencia_transferencia_modelo(wn_wregcliente, wn_codigo)

            End If

            fechar_aguardando()

            If tb_Vazia(tbtransferencia) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            TransferenciaBindingSource.DataSource = tbtransferencia

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Each of these handlers enables the editor only while its option group is set to 1, the value
    ''' that makes filtrar_transferencias use that editor.
    ''' </summary>
    Private Sub optOrigem_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optOrigem.SelectedIndexChanged
        Me.LookUpEdit1.Enabled = IIf(Me.optOrigem.EditValue = 1, True, False)
    End Sub

    Private Sub optDestino_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optDestino.SelectedIndexChanged
        Me.LookUpEdit2.Enabled = IIf(Me.optDestino.EditValue = 1, True, False)
    End Sub

    Private Sub optEmissao_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optEmissao.SelectedIndexChanged
        Me.dtEmissao1.Enabled = IIf(Me.optEmissao.EditValue = 1, True, False)
        Me.dtEmissao2.Enabled = IIf(Me.optEmissao.EditValue = 1, True, False)
    End Sub

    Private Sub optStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optStatus.SelectedIndexChanged
        Me.LookUpEdit3.Enabled = IIf(Me.optStatus.EditValue = 1, True, False)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_transferencias()
    End Sub

    ''' <summary>
    ''' Returns True, after warning the user, when the focused transfer has a non-null cod_pedidomp,
    ''' so the calling command stops; callers run linha_valida first so the focused row exists.
    ''' </summary>
    Function bloqueio_operacoes_marketplace() As Boolean
        Dim verresultado As Boolean = False

        Dim LINHA As DataRow = tbtransferencia.Rows(wn_linhadev(GridView1))

        If IsDBNull(LINHA.Item("cod_pedidomp")) = False Then
            mensagem("Atenção!", "Está transferência é referente ao pedido de Marketplace Nº " & LINHA.Item("cod_pedidomp") & ". Não pode ser gerenciada nesta rotina.")
            verresultado = True
        End If

        LINHA = Nothing

        Return verresultado


    End Function

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        filtrar_transferencias_codigo(spinTransferencia.Value)
    End Sub

    Private Sub spinTransferencia_KeyPress(sender As Object, e As KeyPressEventArgs) Handles spinTransferencia.KeyPress
        ' Enter in the spin editor runs the same code search as SimpleButton2.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then filtrar_transferencias_codigo(spinTransferencia.Value)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' These fields are set before the modal dialog opens; the dialog reports a selection by
        ' setting confirma and cod_modelo.
        stModelo.confirma = False
        stModelo.botao_selecionar = True
        stModelo.so_botao_selecionar = True
        stModelo.cod_fornecedorfiltrar = 0

        frmModelos.ShowDialog()

        If stModelo.confirma = True Then filtrar_transferencias_modelo(stModelo.cod_modelo)

    End Sub

    Private Sub cmdNovaTransferencia_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovaTransferencia.ItemClick

        ' Creating a transfer takes two dialogs in sequence, and cancelling either one ends the
        ' command without reloading.
        stOrigemDestino.confirma = False
        stOrigemDestino.origem = 0
        stOrigemDestino.destino = 0
        frmTransferenciaOrigemDestino.ShowDialog()
        If stOrigemDestino.confirma = False Then Exit Sub

        stTransferencia.confirma = False
        ' Operation "I" with codigo 0 opens the inclusion dialog for a new record; on confirmation
        ' the dialog leaves the new code in stTransferencia.codigo, which is then loaded alone.
        stTransferencia.codigo = 0
        stTransferencia.operacao = "I"
        frmTransferenciaIncluir.ShowDialog()
        If stTransferencia.confirma = False Then Exit Sub

        filtrar_transferencias_codigo(stTransferencia.codigo)

    End Sub

    Private Sub cmdEditarTransferencia_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarTransferencia.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub

        If bloqueio_operacoes_marketplace() Then Exit Sub

        Dim LINHA As DataRow = tbtransferencia.Rows(wn_linhadev(GridView1))

        ' Only status 1, which the message calls PENDENTE, may be edited; any other status is
        ' rejected here before the dialog opens.
        If LINHA.Item("cod_status") <> 1 Then
            mensagem("Atenção!", "Apenas Transferências com Status PENDENTE podem ser editadas.")
            Exit Sub
        End If

        stTransferencia.confirma = False
        stTransferencia.codigo = LINHA.Item("codigo")
        ' Operation "A" opens the same dialog on the existing codigo.
        stTransferencia.operacao = "A"

        LINHA = Nothing

        frmTransferenciaIncluir.ShowDialog()
        If stTransferencia.confirma = False Then Exit Sub

        filtrar_transferencias_codigo(stTransferencia.codigo)

    End Sub

    Private Sub cmdAutorizarTransferencia_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAutorizarTransferencia.ItemClick

        If linha_valida(GridView1) = False Then Exit Sub

        If bloqueio_operacoes_marketplace() Then Exit Sub

        Dim LINHA As DataRow = tbtransferencia.Rows(wn_linhadev(GridView1))

        If LINHA.Item("cod_status") <> 1 Then
            mensagem("Atenção!", "Apenas Transferências com Status PENDENTE podem ser autorizadas.")
            Exit Sub
        End If

        If confirma("Autorizar", "Pode autorizar Transferência nº " & LINHA.Item("codigo") & " ?") = False Then Exit Sub

        ' The update is described as: table transferencia, row whose codigo equals wn_codigo,
        ' field cod_status set to 2.
        Dim wn_codigo As Integer = LINHA.Item("codigo")

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")

        tabelas_IUD_criar(tabelas, campos)
        tabelas_IUD_inserirtabela(tabelas, "update", "transferencia", "codigo", wn_codigo)

        tabelas_IUD_inserircampo(campos, "transferencia", "cod_status", "Int", 2, Today(), "", 0, False)

        ' vconectou separates an exception while talking to the server from a refusal the server
        ' reports in its reply; Finally closes the wait indicator in both cases.
        Dim vconectou As Boolean = True
        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                vconectou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim WR As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WR = criar_obj_web(0)

                tb = WR.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                vconectou = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vconectou = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If


        ' The server replies with a row carrying vf (success) and mensagem, which is shown when vf
        ' is False.
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The local row is given the new status and AcceptChanges marks it unchanged, so the grid
        ' shows the authorization without reloading from the server.
        LINHA.Item("cod_status") = 2
        LINHA.AcceptChanges()

        LINHA = Nothing

    End Sub

End Class
