''' <summary>
''' Lists promotions in GridView1 and moves them through their statuses with ribbon commands. On
''' load it fetches lookup tables (stores, users, statuses, types) and a first list of current
''' promotions, and disposes the form if either fetch fails; the filter panel later reloads the list
''' through carrega_promocoes. Each server call picks WebServiceLocal or a SOAP client from
''' Rotinas.criar_obj_web(0), depending on VariaveisPublicas.wc_tipoacesso. Row commands read the
''' selected row of tbPromocoes and check its cod_status (1 pending, 2 authorized, 3 set on cancel)
''' and its cod_tipo. They pass the chosen promotion to other dialogs through
''' VariaveisPublicas.stPromocao and, after a successful server reply, patch the local row instead
''' of reloading the list.
''' </summary>
Public Class frmPR_MarcaCategoria
    ''' <summary>
    ''' Active stores returned by carrega_dataset and bound to LojaresumoBindingSource; its first
    ''' row also seeds cmbLoja.
    ''' </summary>
    Public tbLoja As New DataTable
    Dim tbUsuario As New DataTable
    Dim tbStatus As New DataTable
    Dim tbTipo As New DataTable

    ''' <summary>
    ''' Source of PrcabecBindingSource and so of the grid; ribbon handlers index it with the row
    ''' from Rotinas.wn_linhadev and edit or delete rows in place once the server confirms.
    ''' </summary>
    Public tbPromocoes As New DataTable

#Region "Abertura"
    ''' <summary>
    ''' The layout is loaded under the key Me.Name, the same key the save and delete layout buttons
    ''' use, so saved column setups persist per form.
    ''' </summary>
    Private Sub frmPR_MarcaCategoria_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        '======================================================================================= Carrega layout das grids
        Rotinas.carregar_layout_grid(Me.GridView1, Me.Name)
        '======================================================================================= Carrega DataSet para exibição
        If Not Me.carrega_dataset Then
            ' Lookup tables are needed by the bound combos, so the form closes itself rather than
            ' staying open half loaded; Exit Sub stops the rest of Load from touching disposed
            ' controls.
            Me.Dispose()
            Exit Sub
        End If
        '======================================================================================= Carrega Promoções
        If Not Me.carrega_promocoes(True, 0, 0) Then
            Me.Dispose()
            Exit Sub
        End If
        ' These defaults match the optVigente handler's "current" state: status option forced to 2
        ' and locked, and both combos disabled until their option is switched to 1.
        Me.optVigente.EditValue = True
        Me.optStatus.EditValue = 2
        Me.optLoja.EditValue = 2
        Me.cmbStatus.Enabled = False
        Me.cmbLoja.Enabled = False
        Me.optStatus.Enabled = False

        ' Runs after both loads succeed, so the ribbon buttons are only adjusted on a form that
        ' has data.
        Rotinas.liberar_bloquear_botoes_ribbon(Me.RibbonControl1)
    End Sub

    ''' <summary>
    ''' Loads the four lookup tables and binds them. It returns False, after showing an error, when
    ''' any table fails the tb_Vazia check or when any call throws, and the caller then disposes the
    ''' form.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        ' The fields are then replaced by the tables the service returns, so these clears act only
        ' on the previous table objects.
        Me.tbLoja.Rows.Clear()
        Me.tbUsuario.Rows.Clear()
        Me.tbStatus.Rows.Clear()
        Me.tbTipo.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly; any other value goes through the
            ' SOAP client, with identical arguments in both branches.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                Me.tbLoja = WebServiceLocal.dsCadastros_loja_resumo_ativas(VariaveisPublicas.wn_wregcliente)
                ' Users come from the usuario table with columns codigo and descricao, ordered by
                ' cod_loja and then descricao.
                Me.tbUsuario = WebServiceLocal.carrega_cadastro_padrao_2order(VariaveisPublicas.wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                Me.tbStatus = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "pr_status", "codigo")
                Me.tbTipo = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "pr_tipo", "codigo")
            Else
                Dim sv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                sv = Rotinas.criar_obj_web(0)
                Me.tbLoja = sv.dsCadastros_loja_resumo_ativas(VariaveisPublicas.wn_wregcliente)
                Me.tbUsuario = sv.carrega_cadastro_padrao_2order(VariaveisPublicas.wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                Me.tbStatus = sv.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "pr_status", "codigo")
                Me.tbTipo = sv.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "pr_tipo", "codigo")
            End If
            ' Closed here and also in the Catch, so the waiting indicator is hidden whether the
            ' calls succeed or throw.
            Rotinas.fechar_aguardando()
            ' Or rather than OrElse, so every table is checked even when an earlier one already
            ' failed; the error is the same in either case.
            If Rotinas.tb_Vazia(Me.tbLoja) Or
                Rotinas.tb_Vazia(Me.tbUsuario) Or
                Rotinas.tb_Vazia(Me.tbStatus) Or
                Rotinas.tb_Vazia(Me.tbTipo) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Me.LojaresumoBindingSource.DataSource = Me.tbLoja
            Me.UsuarioBindingSource.DataSource = Me.tbUsuario
            Me.PrstatusBindingSource.DataSource = Me.tbStatus
            Me.PrtipoBindingSource.DataSource = Me.tbTipo
            ' Status combo starts at 2, in line with optStatus defaulting to 2 in Load.
            Me.cmbStatus.EditValue = 2
            ' Preselects the first store returned, so cmbLoja holds a value as soon as the store
            ' option is switched to 1.
            Me.cmbLoja.EditValue = Me.tbLoja.Rows(0).Item("codigo")
            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fetches promotions filtered by "current only", store and status, and rebinds the grid. An
    ''' empty result counts as a failure: it shows an error and returns False, and the old rows stay
    ''' cleared by the line below.
    ''' </summary>
    Public Function carrega_promocoes(wl_vigentes As Boolean, wn_loja As Integer, wn_status As Integer) As Boolean
        ' Clears the rows the grid is showing before the fetch, so a failed reload leaves the grid
        ' empty instead of holding stale data.
        Me.tbPromocoes.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                Me.tbPromocoes = WebServiceLocal.frmPRMarcaCategoria_carregarpromocoes(VariaveisPublicas.wn_wregcliente, wl_vigentes, wn_loja, wn_status)
            Else
                Dim sv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                sv = Rotinas.criar_obj_web(0)
                Me.tbPromocoes = sv.frmPRMarcaCategoria_carregarpromocoes(VariaveisPublicas.wn_wregcliente, wl_vigentes, wn_loja, wn_status)
            End If
            Rotinas.fechar_aguardando()
            If Rotinas.tb_Vazia(Me.tbPromocoes) Then
                Rotinas.erro_comum("Não foi possível carregar Promoções.")
                Return False
            End If
            ' Rebinding to the new table object is needed because tbPromocoes was replaced, not
            ' filled in place.
            Me.PrcabecBindingSource.DataSource = Me.tbPromocoes
            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Turns the filter panel into arguments: a filter whose option is 1 sends the combo value,
    ''' otherwise 0. Example: optLoja = 1 with cmbLoja = 5 and optStatus = 2 calls
    ''' carrega_promocoes(optVigente, 5, 0).
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton5.Click
        Dim wn_codloja As Integer = 0
        Dim wn_status As Integer = 0

        If Me.optLoja.EditValue = 1 Then
            wn_codloja = Me.cmbLoja.EditValue
        End If
        If Me.optStatus.EditValue = 1 Then
            wn_status = Me.cmbStatus.EditValue
        End If
        ' The Boolean result is ignored here; carrega_promocoes already showed any error.
        Me.carrega_promocoes(Me.optVigente.EditValue, wn_codloja, wn_status)
    End Sub

    ''' <summary>
    ''' Status combo is editable only while the status option is 1, matching how SimpleButton5 reads
    ''' it.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles optStatus.SelectedIndexChanged
        If Me.optStatus.EditValue = 1 Then
            Me.cmbStatus.Enabled = True
        Else
            Me.cmbStatus.Enabled = False
        End If
    End Sub

    Private Sub RadioGroup2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles optLoja.SelectedIndexChanged
        If Me.optLoja.EditValue = 1 Then
            Me.cmbLoja.Enabled = True
        Else
            Me.cmbLoja.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Choosing current promotions forces the status option back to 2 and locks it, so no status
    ''' filter is sent. Clearing it unlocks only the option; cmbStatus stays disabled until
    ''' optStatus is set to 1.
    ''' </summary>
    Private Sub optVigente_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles optVigente.SelectedIndexChanged
        If Me.optVigente.EditValue = True Then
            Me.optStatus.EditValue = 2
            Me.cmbStatus.Enabled = False
            Me.optStatus.Enabled = False
        Else
            Me.optStatus.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Guards authorization: looks up pr_lojas rows whose cod_cabec is the promotion's code. A
    ''' failed lookup shows a server error, and an empty one warns that discounts/products are
    ''' missing; both return False.
    ''' </summary>
    Public Function Promocao_tem_conteudo(ByVal wn_codcabec As Integer) As Boolean
        Dim tb As New DataTable
        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tb = WebServiceLocal.carrega_cadastro_padrao_int(VariaveisPublicas.wn_wregcliente, "pr_lojas", "codigo", "cod_cabec", wn_codcabec)
            Else
                Dim sv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                sv = Rotinas.criar_obj_web(0)
                tb = sv.carrega_cadastro_padrao_int(VariaveisPublicas.wn_wregcliente, "pr_lojas", "codigo", "cod_cabec", wn_codcabec)
            End If
            Rotinas.fechar_aguardando()
            If Rotinas.tb_Vazia(tb) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Reached only when tb passed the tb_Vazia check; zero pr_lojas rows is the
            ' content-missing case, reported as a warning rather than an error.
            If tb.Rows.Count = 0 Then
                Rotinas.mensagem("Atenção!", "Não foram informados os Descontos/Produtos da Promoção!")
                Return False
            End If
            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

#End Region

#Region "Ribbon"

    ''' <summary>
    ''' Opens the creation dialog; the grid is not refreshed here when it closes.
    ''' </summary>
    Private Sub cmdNova_LinkClicked(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNova.ItemClick
        frmPR_CriarPromocao.ShowDialog()
    End Sub

    Private Sub cmdVigencia_LinkClicked(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVigencia.ItemClick
        If Not Rotinas.linha_valida(Me.GridView1) Then Exit Sub
        ' The row index from wn_linhadev is used directly on tbPromocoes; only status 1 (pending)
        ' may have its validity dates changed.
        If Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("cod_status") <> 1 Then
            Rotinas.mensagem("Atenção!", "Só pode ser alterada vigência de Promoções com status PENDENTE.")
            Exit Sub
        End If
        frmPR_AlterarVigencia.ShowDialog()
    End Sub

    Private Sub cmdEditar_LinkClicked(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditar.ItemClick
        If Not Rotinas.linha_valida(Me.GridView1) Then Exit Sub
        ' Type 2 promotions are edited through the product list command, so this path takes only
        ' other types; cmdListaProdutos blocks type 1 in turn.
        If Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("cod_tipo") = 2 Then
            Rotinas.mensagem("Atenção!", "Para este tipo de promoção, utilize a opção LISTA DE PRODUTOS.")
            Exit Sub
        End If
        If Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("cod_status") <> 1 Then
            Rotinas.mensagem("Atenção!", "Só podem ser editadas Promoções com status PENDENTE.")
            Exit Sub
        End If
        ' The dialog takes no arguments; the promotion code and edit mode travel through
        ' VariaveisPublicas.stPromocao, set just before ShowDialog.
        VariaveisPublicas.stPromocao.codcabec = Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("codigo")
        VariaveisPublicas.stPromocao.sovisualizar = False
        frmPR_EditarDescontos.ShowDialog()
    End Sub

    Private Sub cmdListaProdutos_LinkClicked(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdListaProdutos.ItemClick
        If Not Rotinas.linha_valida(Me.GridView1) Then Exit Sub
        If Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("cod_tipo") = 1 Then
            Rotinas.mensagem("Atenção!", "Para este tipo de promoção, utilize a opção EDITAR DESCONTOS.")
            Exit Sub
        End If
        If Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("cod_status") <> 1 Then
            Rotinas.mensagem("Atenção!", "Só podem ser editadas Promoções com status PENDENTE.")
            Exit Sub
        End If
        VariaveisPublicas.stPromocao.codcabec = Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("codigo")
        VariaveisPublicas.stPromocao.sovisualizar = False
        frmPR_EditarLista.ShowDialog()
    End Sub

    ''' <summary>
    ''' Deletes a pending promotion after confirmation by sending one batch of delete commands to
    ''' atualizar_tabelas_padrao, then removes the local row only if the reply's vf is True.
    ''' </summary>
    Private Sub cmdExcluir_LinkClicked(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluir.ItemClick
        If Not Rotinas.linha_valida(Me.GridView1) Then Exit Sub
        If Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("cod_status") <> 1 Then
            Rotinas.mensagem("Atenção!", "Só podem ser excluídas Promoções com status PENDENTE.")
            Exit Sub
        End If
        If Not Rotinas.confirma("Excluir", "Pode excluir Promoção " & Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("descricao") & " ?") Then
            Exit Sub
        End If
        VariaveisPublicas.stPromocao.codcabec = Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("codigo")

        Dim tb As New DataTable("tabelas")
        Dim cp As New DataTable("campos")
        ' tb holds the delete commands and cp the field values; cp stays empty because deletes
        ' only need a key column and value.
        Rotinas.tabelas_IUD_criar(tb, cp)
        ' Child tables pr_itens, pr_lojas and pr_modelos are queued before the pr_cabec header,
        ' which they reference through cod_cabec; the header is matched on its own codigo.
        Rotinas.tabelas_IUD_inserirtabela(tb, "delete", "pr_itens", "cod_cabec", VariaveisPublicas.stPromocao.codcabec)
        Rotinas.tabelas_IUD_inserirtabela(tb, "delete", "pr_lojas", "cod_cabec", VariaveisPublicas.stPromocao.codcabec)
        Rotinas.tabelas_IUD_inserirtabela(tb, "delete", "pr_modelos", "cod_cabec", VariaveisPublicas.stPromocao.codcabec)
        Rotinas.tabelas_IUD_inserirtabela(tb, "delete", "pr_cabec", "codigo", VariaveisPublicas.stPromocao.codcabec)

        Dim tbRetorno As New DataTable
        ' vsucesso marks only a failed connection or call; a reply with vf False is handled
        ' separately below with the server's own message.
        Dim vsucesso As Boolean = True
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbRetorno = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tb, cp, "", "", 0)
            Catch ex As Exception
                vsucesso = False
            Finally
                ' Finally hides the waiting indicator on success or exception before any message
                ' box appears.
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim g As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                g = Rotinas.criar_obj_web(0)
                tbRetorno = g.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tb, cp, "", "", 0)
            Catch ex As Exception
                vsucesso = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If
        If Not vsucesso Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server reports the result in the first row of tbRetorno: vf flags success and
        ' mensagem carries the error text.
        If tbRetorno.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(tbRetorno.Rows(0).Item("mensagem"))
        Else
            ' Delete followed by AcceptChanges removes the row from the table at once instead of
            ' leaving it pending deletion, so the grid drops it without a reload.
            Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Delete()
            Me.tbPromocoes.AcceptChanges()
        End If

    End Sub

    ''' <summary>
    ''' Authorizes a pending promotion: status must be 1 and Promocao_tem_conteudo must find
    ''' pr_lojas rows before the user is asked to confirm and frmPR_aprovarpromocao is called.
    ''' </summary>
    Private Sub cmdAutorizar_LinkClicked(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAutorizar.ItemClick
        If Not Rotinas.linha_valida(Me.GridView1) Then Exit Sub
        If Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("cod_status") <> 1 Then
            Rotinas.mensagem("Atenção!", "Só podem ser autorizadas Promoções com status PENDENTE.")
            Exit Sub
        End If
        If Not Me.Promocao_tem_conteudo(Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("codigo")) Then
            Exit Sub
        End If
        If Not Rotinas.confirma("Autorizar", "Pode autorizar Promoção " & Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("descricao") & " ?") Then
            Exit Sub
        End If
        VariaveisPublicas.stPromocao.codcabec = Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("codigo")
        Dim vsucesso As Boolean = True
        Dim tbRetorno As New DataTable
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbRetorno = WebServiceLocal.frmPR_aprovarpromocao(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stPromocao.codcabec)
            Catch ex As Exception
                vsucesso = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim g As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                g = Rotinas.criar_obj_web(0)
                tbRetorno = g.frmPR_aprovarpromocao(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stPromocao.codcabec)
            Catch ex As Exception
                vsucesso = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If
        If Not vsucesso Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tbRetorno.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(tbRetorno.Rows(0).Item("mensagem"))
        Else
            ' Mirrors the server change locally (1 to 2); AcceptChanges keeps the row from being
            ' marked modified, since the change is already saved.
            Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("cod_status") = 2
            Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Cancels an authorized promotion: only status 2 is accepted, and on server success the row is
    ''' set to 3 locally.
    ''' </summary>
    Private Sub cmdCancelar_LinkClicked(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCancelar.ItemClick
        If Not Rotinas.linha_valida(Me.GridView1) Then Exit Sub
        If Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("cod_status") <> 2 Then
            Rotinas.mensagem("Atenção!", "Só podem ser canceladas Promoções com status AUTORIZADO.")
            Exit Sub
        End If
        If Not Rotinas.confirma("Cancelar", "Pode cancelar Promoção " & Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("descricao") & " ?") Then
            Exit Sub
        End If
        VariaveisPublicas.stPromocao.codcabec = Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("codigo")
        Dim vsucesso As Boolean = True
        Dim tbRetorno As New DataTable
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbRetorno = WebServiceLocal.frmPR_cancelarpromocao(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stPromocao.codcabec)
            Catch ex As Exception
                vsucesso = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim g As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                g = Rotinas.criar_obj_web(0)
                tbRetorno = g.frmPR_cancelarpromocao(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stPromocao.codcabec)
            Catch ex As Exception
                vsucesso = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If
        If Not vsucesso Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If tbRetorno.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(tbRetorno.Rows(0).Item("mensagem"))
        Else
            Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("cod_status") = 3
            Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Opens the matching editor in read-only mode for any status: type 1 goes to the discount
    ''' editor and every other type to the product list.
    ''' </summary>
    Private Sub cmdVisualizar_LinkClicked(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVisualizar.ItemClick
        If Not Rotinas.linha_valida(Me.GridView1) Then Exit Sub
        VariaveisPublicas.stPromocao.codcabec = Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("codigo")
        ' sovisualizar True is the flag the editors receive for view-only, in contrast to the
        ' False set by the edit commands.
        VariaveisPublicas.stPromocao.sovisualizar = True

        If Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("cod_tipo") = 1 Then
            frmPR_EditarDescontos.ShowDialog()
        Else
            frmPR_EditarLista.ShowDialog()
        End If
    End Sub

#End Region

#Region "Onde encontrar"
    ''' <summary>
    ''' Hands both the promotion code and its cod_tipo to the copy dialog through stPromocao; no
    ''' status check is made, so a promotion in any status can be copied.
    ''' </summary>
    Private Sub cmdCopia_LinkClicked(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCopia.ItemClick
        If Not Rotinas.linha_valida(Me.GridView1) Then Exit Sub
        VariaveisPublicas.stPromocao.codcabec = Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("codigo")
        VariaveisPublicas.stPromocao.codtipo = Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("cod_tipo")
        frmPR_CriarCopia.ShowDialog()
    End Sub

    ''' <summary>
    ''' Returns an authorized promotion to pending (status 2 back to 1) through
    ''' frmPR_retorno_pendente, the reverse of cmdAutorizar, and then updates the local row the same
    ''' way.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        If Not Rotinas.linha_valida(Me.GridView1) Then Exit Sub
        If Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("cod_status") <> 2 Then
            Rotinas.mensagem("Atenção!", "Só podem retornar para PENDENTE promoções com status AUTORIZADO.")
            Exit Sub
        End If
        If Not Rotinas.confirma("Pendente", "Pode retornar Promoção " & Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("descricao") & " para PENDENTE ?") Then
            Exit Sub
        End If
        VariaveisPublicas.stPromocao.codcabec = Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("codigo")
        Dim vsucesso As Boolean = True
        Dim tbRetorno As New DataTable
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbRetorno = WebServiceLocal.frmPR_retorno_pendente(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stPromocao.codcabec)
            Catch ex As Exception
                vsucesso = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim g As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                g = Rotinas.criar_obj_web(0)
                tbRetorno = g.frmPR_retorno_pendente(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stPromocao.codcabec)
            Catch ex As Exception
                vsucesso = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If
        If Not vsucesso Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If tbRetorno.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(tbRetorno.Rows(0).Item("mensagem"))
        Else
            Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("cod_status") = 1
            Me.tbPromocoes.Rows(Rotinas.wn_linhadev(Me.GridView1)).AcceptChanges()
        End If
    End Sub

    Private Sub cmdImprimir_LinkClicked(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick
        ' Prints what GridView1 currently shows, titled "Promoções".
        ImpressaoDev.botao_imprimir(Me.GridControl1, Me.GridView1, "Promoções", True)
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        Rotinas.salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        ' Deletes the layout saved under Me.Name, the same key loaded in Load and written by
        ' cmdSalvaLayout1.
        Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Closes the form by disposing it, the same way Load aborts when its data fails to load.
        Me.Dispose()
    End Sub

#End Region


End Class
