' Shows gift promotions in a grid and moves them through a status workflow: pending (1),
' authorized (2) and cancelled (3). On load the form fetches the lookup tables and the current
' promotions. Every server call in the form goes through WebServiceLocal when wc_tipoacesso is
' "D", and otherwise through a SOAP client obtained from criar_obj_web(0). Each ribbon command
' reads the focused grid row from tbPromocoes, checks its cod_status, calls the server, and on
' success patches that row locally instead of reloading the list. The promotion being edited or
' viewed is handed to other forms through the shared stPromocao fields, which are set just before
' ShowDialog.
Imports DevExpress.XtraEditors
Imports System.Management
Imports DevExpress.XtraPrinting.BarCode

Public Class frmPR_Brinde
    ''' <summary>
    ''' Lookup and result tables. Each loader replaces these references with new tables from the
    ''' server, so a binding source only follows a table after it is pointed at the new one.
    ''' </summary>
    Public tbLoja As New DataTable
    Dim tbUsuario As New DataTable
    Dim tbStatus As New DataTable
    Public tbMarca As New DataTable
    Public tbCategoria As New DataTable
    ''' <summary>
    ''' Rows of this table are indexed with wn_linhadev(GridView1) by every command below, so its
    ''' row order must match what the grid resolves.
    ''' </summary>
    Public tbPromocoes As New DataTable

    Private Sub frmPR_Brinde_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Restores the saved grid layout keyed by the form name, the same key used by the save and
        ' delete layout buttons.
        carregar_layout_grid(GridView1, Me.Name)
        ' If either the lookups or the first promotion load fails, the form disposes itself, so it
        ' never opens half-populated.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        ' The first load asks only for current promotions (True), with 0 for store and status,
        ' which the filter button also sends when those filters are off.
        If Not carrega_promocoes(True, 0, 0) Then
            Me.Dispose()
            Exit Sub
        End If

        ' Option value 1 means "filter by the combo", and any other value means no filter.
        ' Starting store and status at 2 with their combos disabled matches the unfiltered load
        ' above.
        optVigente.EditValue = True
        optStatus.EditValue = 2
        optLoja.EditValue = 2
        cmbStatus.Enabled = False
        cmbLoja.Enabled = False
        ' While "current only" is selected, the status filter is locked.
        ' optVigente_SelectedIndexChanged keeps this rule when the option changes.
        optStatus.Enabled = False

        ' Sets the ribbon buttons' enabled state.
        liberar_bloquear_botoes_ribbon(Me.RibbonControl1)
    End Sub

#Region "Carregamentos"
    ''' <summary>
    ''' Loads the five lookup tables and binds them. It returns False after showing an error if any
    ''' call throws or any table fails the tb_Vazia check.
    ''' </summary>
    Function carrega_dataset() As Boolean
        ' Clearing the old rows empties the combos at once. The tables are then replaced wholesale
        ' by the server results.
        tbLoja.Rows.Clear()
        tbUsuario.Rows.Clear()
        tbStatus.Rows.Clear()
        tbMarca.Rows.Clear()
        tbCategoria.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)
                tbUsuario = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                tbStatus = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "pr_status", "codigo")
                tbMarca = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "marca", "codigo")
                tbCategoria = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "categoria", "codigo")
            Else
                Dim ws As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbLoja = ws.dsCadastros_loja_resumo_ativas(wn_wregcliente)
                tbUsuario = ws.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                tbStatus = ws.carrega_cadastro_padrao(wn_wregcliente, "pr_status", "codigo")
                tbMarca = ws.carrega_cadastro_padrao(wn_wregcliente, "marca", "codigo")
                tbCategoria = ws.carrega_cadastro_padrao(wn_wregcliente, "categoria", "codigo")
            End If

            fechar_aguardando()
            ' Or is not short-circuiting, so every table is checked. A single failing table
            ' rejects the whole load.
            If tb_Vazia(tbLoja) Or tb_Vazia(tbUsuario) Or
                tb_Vazia(tbStatus) Or tb_Vazia(tbMarca) Or tb_Vazia(tbCategoria) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The binding sources are repointed because the assignments above produced new
            ' DataTable objects.
            Me.LojaresumoBindingSource.DataSource = tbLoja
            Me.UsuarioBindingSource.DataSource = tbUsuario
            Me.PrstatusBindingSource.DataSource = tbStatus
            Me.MarcaBindingSource.DataSource = tbMarca
            Me.CategoriaBindingSource.DataSource = tbCategoria

            ' The defaults for the combos are status 2 and the first store returned. They only
            ' take effect once their option is switched to 1.
            cmbStatus.EditValue = 2
            cmbLoja.EditValue = tbLoja.Rows(0).Item("codigo")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' wl_vigentes restricts the list to current promotions. wn_loja and wn_status are filters
    ''' where 0 means "all", as the filter button sends 0 whenever its option is not 1.
    ''' </summary>
    Function carrega_promocoes(wl_vigentes As Boolean, wn_loja As Integer, wn_status As Integer) As Boolean
        tbPromocoes.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbPromocoes = WebServiceLocal.frmPRBrinde_carregarpromocoes(wn_wregcliente, wl_vigentes, wn_loja, wn_status)

            Else
                Dim ws As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbPromocoes = ws.frmPRBrinde_carregarpromocoes(wn_wregcliente, wl_vigentes, wn_loja, wn_status)

            End If

            fechar_aguardando()
            ' A failed check is reported as an error and leaves the grid bound to the previous
            ' result.
            If tb_Vazia(tbPromocoes) Then
                erro_comum("Não foi possível carregar Promoções.")
                Return False
            End If

            ' The grid's binding source is repointed to the newly returned table.
            Me.PrcabecbrindeBindingSource.DataSource = tbPromocoes

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

#End Region

#Region "Controles"
    ''' <summary>
    ''' Builds the filter from the option groups. For example, with optLoja = 1, cmbLoja = 5 and
    ''' optStatus = 2, this calls carrega_promocoes(optVigente, 5, 0).
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim wn_loja As Integer = 0
        Dim wn_status As Integer = 0
        If optLoja.EditValue = 1 Then wn_loja = cmbLoja.EditValue
        If optStatus.EditValue = 1 Then wn_status = cmbStatus.EditValue

        carrega_promocoes(optVigente.EditValue, wn_loja, wn_status)

    End Sub

    ''' <summary>
    ''' Keeps the status combo usable only when the status filter is set to 1.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optStatus.SelectedIndexChanged
        If optStatus.EditValue = 1 Then
            cmbStatus.Enabled = True
        Else
            cmbStatus.Enabled = False
        End If
    End Sub

    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Choosing "current only" resets the status filter to 2, which turns it off and locks it.
    ''' Turning it off unlocks the option group but leaves the combo disabled until status option 1
    ''' is picked.
    ''' </summary>
    Private Sub optVigente_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optVigente.SelectedIndexChanged
        If optVigente.EditValue = True Then
            optStatus.EditValue = 2
            cmbStatus.Enabled = False
            optStatus.Enabled = False
        Else
            optStatus.Enabled = True
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Authorizing needs this check. It fetches the pr_lojasbrinde rows whose cod_cabec matches the
    ''' promotion. A tb_Vazia failure is reported as a server error, and a table with zero rows
    ''' gives the user a warning instead. Both cases return False.
    ''' </summary>
    Function Promocao_tem_conteudo(wn_codcabec As Integer) As Boolean
        Dim tabela As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tabela = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "pr_lojasbrinde", "codigo", "cod_cabec", wn_codcabec)
            Else
                Dim ws As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tabela = ws.carrega_cadastro_padrao_int(wn_wregcliente, "pr_lojasbrinde", "codigo", "cod_cabec", wn_codcabec)
            End If

            fechar_aguardando()
            If tb_Vazia(tabela) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Reached only when tb_Vazia passed. Zero rows means no gift items were set for this
            ' promotion.
            If tabela.Rows.Count = 0 Then
                mensagem("Atenção!", "Não foram informados os Brindes da Promoção!")
                Return False
            End If

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdNova_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNova.ItemClick
        frmPR_CriarPromocaoBrinde.ShowDialog()


    End Sub

    ''' <summary>
    ''' Only pending promotions (cod_status 1) may have their validity changed. The check runs on
    ''' the local row before the dialog opens.
    ''' </summary>
    Private Sub cmdVigencia_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVigencia.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        If tbPromocoes.Rows(wn_linhadev(GridView1))("cod_status") <> 1 Then
            mensagem("Atenção!", "Só pode ser alterada vigência de Promoções com status PENDENTE.")
            Exit Sub
        End If

        frmPR_AlterarVigenciaBrinde.ShowDialog()


    End Sub

    ''' <summary>
    ''' Editing the gift list is allowed only for pending promotions. The selected promotion is
    ''' handed over in stPromocao.codcabec, and sovisualizar is set to False for edit mode.
    ''' </summary>
    Private Sub cmdListaProdutos_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdListaProdutos.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        If tbPromocoes.Rows(wn_linhadev(GridView1))("cod_status") <> 1 Then
            mensagem("Atenção!", "Só podem ser editadas Promoções com status PENDENTE.")
            Exit Sub
        End If

        stPromocao.codcabec = tbPromocoes.Rows(wn_linhadev(GridView1))("codigo")
        stPromocao.sovisualizar = False
        frmPR_EditarListaBrinde.ShowDialog()

    End Sub

    ''' <summary>
    ''' Deletes a pending promotion. The change is sent as one batch built with the tabelas_IUD
    ''' helpers, and the grid row is removed only after the server reports success.
    ''' </summary>
    Private Sub cmdExcluir_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluir.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        If tbPromocoes.Rows(wn_linhadev(GridView1))("cod_status") <> 1 Then
            mensagem("Atenção!", "Só podem ser excluídas Promoções com status PENDENTE.")
            Exit Sub
        End If

        If Not confirma("Excluir", "Pode excluir Promoção de Brinde " & tbPromocoes.Rows(wn_linhadev(GridView1))("descricao") & " ?") Then Exit Sub

        stPromocao.codcabec = tbPromocoes.Rows(wn_linhadev(GridView1))("codigo")

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")

        ' Prepares the two tables that describe the batch. Each tabelas_IUD_inserirtabela call
        ' adds one delete command keyed by a column and a value.
        tabelas_IUD_criar(tbTabelas, tbCampos)

        ' Child rows keyed by cod_cabec (stores and models) are queued before the header row in
        ' pr_cabecbrinde, which is keyed by its own codigo.
        tabelas_IUD_inserirtabela(tbTabelas, "delete", "pr_lojasbrinde", "cod_cabec", stPromocao.codcabec)
        tabelas_IUD_inserirtabela(tbTabelas, "delete", "pr_modelosbrinde", "cod_cabec", stPromocao.codcabec)
        tabelas_IUD_inserirtabela(tbTabelas, "delete", "pr_cabecbrinde", "codigo", stPromocao.codcabec)


        ' stConec turns False only when the call throws. In that case a connection message is
        ' shown and tbretorno is never read.
        Dim stConec As Boolean = True
        Dim tbretorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbretorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                stConec = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbretorno = ws.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                stConec = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not stConec Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server reply is read from its first row: vf reports success, and on failure mensagem
        ' holds the text shown to the user.
        If tbretorno.Rows(0).Item("vf") = False Then
            erro_comum(tbretorno.Rows(0).Item("mensagem"))
            Exit Sub
        Else
            ' Delete followed by AcceptChanges removes the row from tbPromocoes outright, so it
            ' disappears from the grid without a reload.
            tbPromocoes.Rows(wn_linhadev(GridView1)).Delete()
            tbPromocoes.AcceptChanges()
        End If

    End Sub

    ''' <summary>
    ''' Authorizes a pending promotion, but only after Promocao_tem_conteudo confirms it has gift
    ''' rows and the user confirms the action.
    ''' </summary>
    Private Sub cmdAutorizar_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAutorizar.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        If tbPromocoes.Rows(wn_linhadev(GridView1))("cod_status") <> 1 Then
            mensagem("Atenção!", "Só podem ser autorizadas Promoções com status PENDENTE.")
            Exit Sub
        End If

        ' The content check runs before the confirmation prompt, so the user is not asked to
        ' confirm a promotion that has no gift items.
        If Not Promocao_tem_conteudo(tbPromocoes.Rows(wn_linhadev(GridView1))("codigo")) Then Exit Sub

        If Not confirma("Autorizar", "Pode autorizar Promoção " & tbPromocoes.Rows(wn_linhadev(GridView1))("descricao") & " ?") Then Exit Sub

        stPromocao.codcabec = tbPromocoes.Rows(wn_linhadev(GridView1))("codigo")

        Dim stConec As Boolean = True
        Dim tbretorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbretorno = WebServiceLocal.frmPR_aprovarpromocaobrinde(wn_wregcliente, stPromocao.codcabec)
            Catch ex As Exception
                stConec = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbretorno = ws.frmPR_aprovarpromocaobrinde(wn_wregcliente, stPromocao.codcabec)
            Catch ex As Exception
                stConec = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not stConec Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If tbretorno.Rows(0).Item("vf") = False Then
            erro_comum(tbretorno.Rows(0).Item("mensagem"))
            Exit Sub
        Else
            ' The local row is moved to authorized (2). AcceptChanges on that row alone keeps it
            ' from being marked modified.
            tbPromocoes.Rows(wn_linhadev(GridView1))("cod_status") = 2
            tbPromocoes.Rows(wn_linhadev(GridView1)).AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Cancels an authorized promotion (status 2). On success the local row becomes 3, which none
    ''' of the guards in this form accept afterwards.
    ''' </summary>
    Private Sub cmdCancelar_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCancelar.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        If tbPromocoes.Rows(wn_linhadev(GridView1))("cod_status") <> 2 Then
            mensagem("Atenção!", "Só podem ser canceladas Promoções com status AUTORIZADO.")
            Exit Sub
        End If

        If Not confirma("Cancelar", "Pode cancelar Promoção " & tbPromocoes.Rows(wn_linhadev(GridView1))("descricao") & " ?") Then Exit Sub

        stPromocao.codcabec = tbPromocoes.Rows(wn_linhadev(GridView1))("codigo")

        Dim stConec As Boolean = True
        Dim tbretorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbretorno = WebServiceLocal.frmPR_cancelarpromocaobrinde(wn_wregcliente, stPromocao.codcabec)
            Catch ex As Exception
                stConec = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbretorno = ws.frmPR_cancelarpromocaobrinde(wn_wregcliente, stPromocao.codcabec)
            Catch ex As Exception
                stConec = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not stConec Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If tbretorno.Rows(0).Item("vf") = False Then
            erro_comum(tbretorno.Rows(0).Item("mensagem"))
            Exit Sub
        Else
            tbPromocoes.Rows(wn_linhadev(GridView1))("cod_status") = 3
            tbPromocoes.Rows(wn_linhadev(GridView1)).AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Returns an authorized promotion to pending. It follows the same confirm, server call and vf
    ''' check as the other status changes.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        If tbPromocoes.Rows(wn_linhadev(GridView1))("cod_status") <> 2 Then
            mensagem("Atenção!", "Só podem retornar para PENDENTE promoções com status AUTORIZADO.")
            Exit Sub
        End If

        If Not confirma("Pendente", "Pode retornar Promoção " & tbPromocoes.Rows(wn_linhadev(GridView1))("descricao") & " para PENDENTE ?") Then Exit Sub

        stPromocao.codcabec = tbPromocoes.Rows(wn_linhadev(GridView1))("codigo")

        Dim stConec As Boolean = True
        Dim tbretorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbretorno = WebServiceLocal.frmPR_retorno_pendente_brinde(wn_wregcliente, stPromocao.codcabec)
            Catch ex As Exception
                stConec = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbretorno = ws.frmPR_retorno_pendente_brinde(wn_wregcliente, stPromocao.codcabec)
            Catch ex As Exception
                stConec = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not stConec Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If tbretorno.Rows(0).Item("vf") = False Then
            erro_comum(tbretorno.Rows(0).Item("mensagem"))
            Exit Sub
        Else
            ' Setting status 1 locally makes the row editable and deletable again under the
            ' pending-only guards.
            tbPromocoes.Rows(wn_linhadev(GridView1))("cod_status") = 1
            tbPromocoes.Rows(wn_linhadev(GridView1)).AcceptChanges()
        End If
    End Sub


    ''' <summary>
    ''' Opens the same list form as editing, but with sovisualizar True and no status check, so any
    ''' promotion can be opened.
    ''' </summary>
    Private Sub cmdVisualizar_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVisualizar.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        stPromocao.codcabec = tbPromocoes.Rows(wn_linhadev(GridView1))("codigo")
        stPromocao.sovisualizar = True
        frmPR_EditarListaBrinde.ShowDialog()
    End Sub

    ''' <summary>
    ''' Prints the grid's current view under the given title.
    ''' </summary>
    Private Sub cmdImprimir_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick
        botao_imprimir(GridControl1, GridView1, "Promoções com Brinde", True)
    End Sub

    ''' <summary>
    ''' Saves the grid layout under the form name, the key that the load handler reads back.
    ''' </summary>
    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        salvar_layout_grid(GridView1, Me.Name, True)

    End Sub

    ''' <summary>
    ''' Removes the saved layout for this form name, so the next load cannot restore it.
    ''' </summary>
    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub
    ''' <summary>
    ''' Disposing the form closes it. The load handler uses the same call when loading fails.
    ''' </summary>
    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        Me.Dispose()

    End Sub

End Class
