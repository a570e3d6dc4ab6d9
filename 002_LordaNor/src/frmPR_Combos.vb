''' <summary>
''' Lists combo headers from pr_combocabec in a grid and lets the user create, edit, view,
''' authorise, reset to pending, cancel or delete them. Each server call goes either straight to
''' WebServiceLocal or through a SOAP client, chosen by wc_tipoacesso. Load fills the user, status
''' and type lookup tables first, then the combo list, and disposes the form if either step fails.
''' Row actions read the selected row of tbCombos, check cod_status (1 pending, 2 authorised, 3
''' cancelled), then pass the combo code to other dialogs through the shared stPromocao structure or
''' call a server routine whose reply carries vf and mensagem in its first row. After a successful
''' server change, the local row is edited or removed and accepted instead of reloading the list.
''' </summary>
Public Class frmPR_Combos
    ''' <summary>
    ''' Lookup tables for users, combo statuses and combo types, bound through their binding sources
    ''' by carrega_dataset.
    ''' </summary>
    Dim tbUsuario As New DataTable
    Dim tbStatus As New DataTable
    Dim tbTipo As New DataTable
    ''' <summary>
    ''' Table bound to the grid; every row action indexes it with wn_linhadev(GridView1), so it must
    ''' stay in step with the grid rows.
    ''' </summary>
    Public tbCombos As New DataTable

    ''' <summary>
    ''' The saved grid layout is applied first, then lookups, then combos; a failure in either load
    ''' disposes the form so it never shows half-filled.
    ''' </summary>
    Private Sub frmPR_Combos_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' ********************************************************************************************************************
        ' carrega layout grid
        ' ********************************************************************************************************************
        carregar_layout_grid(GridView1, Me.Name)

        ' ********************************************************************************************************************
        ' carrega cadastros auxiliares
        ' ********************************************************************************************************************

        If carrega_dataset() = False Then
            ' Exit Sub is needed after Dispose so the combo load is not attempted on a disposed
            ' form.
            Me.Dispose()
            Exit Sub
        End If

        ' ********************************************************************************************************************
        ' CARREGA MOVIMENTO
        ' ********************************************************************************************************************
        If carrega_combos() = False Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Loads the three lookup tables with the same arguments on both access paths and returns True
    ''' only when none of them is empty and the binding sources have been set.
    ''' </summary>
    Function carrega_dataset() As Boolean
        ' If a server call below throws, the fields keep these emptied tables rather than rows
        ' from an earlier load.
        tbUsuario.Rows.Clear()
        tbStatus.Rows.Clear()
        tbTipo.Rows.Clear()

        Try
            exibir_aguardando()
            ' "D" uses the in-process WebServiceLocal; any other value goes through the SOAP
            ' client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                ' **************************************************************************************************************************
                ' ACESSO DIRETO
                ' **************************************************************************************************************************
                tbUsuario = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                tbStatus = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "pr_combostatus", "codigo")
                tbTipo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "pr_combotipo", "codigo")
            Else
                ' **************************************************************************************************************************
                ' ACESSO WEB
                ' **************************************************************************************************************************

                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client built by New is replaced by the one criar_obj_web configures, so only
                ' that instance is used for the calls.
                ws = criar_obj_web(0)
                tbUsuario = ws.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                tbStatus = ws.carrega_cadastro_padrao(wn_wregcliente, "pr_combostatus", "codigo")
                tbTipo = ws.carrega_cadastro_padrao(wn_wregcliente, "pr_combotipo", "codigo")
            End If

            ' The wait indicator is closed here on the normal path; the Catch closes it when a
            ' call throws.
            fechar_aguardando()

            ' Or evaluates all three checks, and any one table reported empty by tb_Vazia fails
            ' the whole load.
            If (tb_Vazia(tbUsuario) Or tb_Vazia(tbStatus) Or tb_Vazia(tbTipo)) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If

            ' Binding sources are set only after every table is known to have rows.
            UsuarioBindingSource.DataSource = tbUsuario
            PrcombostatusBindingSource.DataSource = tbStatus
            PrcombotipoBindingSource.DataSource = tbTipo

            carrega_dataset = True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_dataset = False
        End Try
    End Function

    ''' <summary>
    ''' Loads the combo headers from pr_combocabec; called from Load and again after a new combo is
    ''' confirmed in cmdNovo_ItemClick.
    ''' </summary>
    Function carrega_combos() As Boolean
        ' The combos are loaded into tbNovo first, so the table the grid is bound to keeps its rows
        ' if the reload fails, for example after a new combo is created.
        Dim tbNovo As DataTable = Nothing

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' **************************************************************************************************************************
                ' ACESSO DIRETO
                ' **************************************************************************************************************************
                tbNovo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "pr_combocabec", "descricao")
            Else
                ' **************************************************************************************************************************
                ' ACESSO WEB
                ' **************************************************************************************************************************

                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbNovo = ws.carrega_cadastro_padrao(wn_wregcliente, "pr_combocabec", "descricao")
            End If

            fechar_aguardando()

            ' An empty result counts as a failure, so on Load the form closes when tb_Vazia
            ' reports no combos.
            If tb_Vazia(tbNovo) Then
                erro_comum("Não foi possível carregar Promoções.")
                carrega_combos = False
                Exit Function
            End If
            ' tbCombos and the grid binding are replaced only after the new table passes the
            ' emptiness check.
            tbCombos = tbNovo
            PrcombocabecBindingSource.DataSource = tbCombos
            carrega_combos = True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_combos = False
        End Try
    End Function

    Private Sub cmdNovo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovo.ItemClick
        ' wl_confirma is reset before the dialog so a True left over from an earlier dialog cannot
        ' trigger a reload.
        wl_confirma = False
        frmPR_ComboCriar.ShowDialog()
        If wl_confirma = True Then
            ' The return value is ignored; a failed reload has already shown its own error.
            carrega_combos()
        End If
    End Sub

    Private Sub cmdAlterarDescricao_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlterarDescricao.ItemClick
        ' linha_valida guards every row action so wn_linhadev is only used when a row is selected.
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        ' Only pending combos (status 1) may have their description edited.
        With tbCombos.Rows(wn_linhadev(GridView1))
            If .Item("cod_status") <> 1 Then
                mensagem("Atenção!", "Só podem ser alterados combos com status PENDENTE.")
                Exit Sub
            End If
        End With

        ' The description dialog reads the combo code from stPromocao.codcabec, so it must be set
        ' before ShowDialog.
        stPromocao.codcabec = tbCombos.Rows(wn_linhadev(GridView1)).Item("codigo")

        frmPR_ComboAlterarDescricao.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens the list-selection dialog in operation "L" with the combo's stored valortotal; the
    ''' product buttons open the same dialog with "P" instead.
    ''' </summary>
    Private Sub cmdAlterarValores_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlterarValores.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        With tbCombos.Rows(wn_linhadev(GridView1))
            If .Item("cod_status") <> 1 Then
                mensagem("Atenção!", "Só podem ser alterados combos com status PENDENTE.")
                Exit Sub
            End If
        End With

        stPromocao.operacao = "L"
        ' confirma is cleared before the shared dialog opens, so a True from an earlier dialog
        ' cannot carry over.
        stPromocao.confirma = False
        stPromocao.codcabec = tbCombos.Rows(wn_linhadev(GridView1)).Item("codigo")
        stPromocao.valorcombo = tbCombos.Rows(wn_linhadev(GridView1)).Item("valortotal")
        frmPP_ComboSelecionarLista.ShowDialog()
    End Sub

    ''' <summary>
    ''' Two-step edit: the list-selection dialog must set stPromocao.confirma to True before the
    ''' product list opens in editable mode.
    ''' </summary>
    Private Sub cmdEditarProdutos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarProdutos.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        With tbCombos.Rows(wn_linhadev(GridView1))
            If .Item("cod_status") <> 1 Then
                mensagem("Atenção!", "Só podem ser alterados combos com status PENDENTE.")
                Exit Sub
            End If
        End With

        stPromocao.operacao = "P"
        stPromocao.confirma = False
        stPromocao.codcabec = tbCombos.Rows(wn_linhadev(GridView1)).Item("codigo")
        frmPP_ComboSelecionarLista.ShowDialog()
        ' Because confirma was cleared above, closing the first dialog without confirming stops
        ' here.
        If stPromocao.confirma = False Then
            Exit Sub
        End If

        stPromocao.sovisualizar = False
        frmPR_ComboListaProdutos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Viewing has no status check, so products of authorised and cancelled combos can be opened
    ''' too, with sovisualizar set to True.
    ''' </summary>
    Private Sub cmdVisualizarProdutos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVisualizarProdutos.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        stPromocao.operacao = "P"
        stPromocao.confirma = False
        stPromocao.codcabec = tbCombos.Rows(wn_linhadev(GridView1)).Item("codigo")
        frmPP_ComboSelecionarLista.ShowDialog()
        If stPromocao.confirma = False Then
            Exit Sub
        End If

        stPromocao.sovisualizar = True
        frmPR_ComboListaProdutos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Deletion is blocked only for status 2; pending and cancelled combos can be deleted.
    ''' </summary>
    Private Sub cmdExcluirCombo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirCombo.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        With tbCombos.Rows(wn_linhadev(GridView1))
            If .Item("cod_status") = 2 Then
                mensagem("Atenção!", "Combos autorizados não podem ser excluídos.")
                Exit Sub
            End If
        End With

        If confirma("Excluir", "Pode excluir combo ?") = True Then
            Dim wn_codcabec As Integer = tbCombos.Rows(wn_linhadev(GridView1)).Item("codigo")
            Dim tabelas As New DataTable("tabelas")
            Dim campos As New DataTable("campos")
            ' One IUD batch queues deletes for the model rows and list rows keyed by cod_cabec,
            ' then the header keyed by codigo, all for the same combo code.
            tabelas_IUD_criar(tabelas, campos)
            tabelas_IUD_inserirtabela(tabelas, "delete", "pr_combomodelos", "cod_cabec", wn_codcabec)
            tabelas_IUD_inserirtabela(tabelas, "delete", "pr_combolista", "cod_cabec", wn_codcabec)
            tabelas_IUD_inserirtabela(tabelas, "delete", "pr_combocabec", "codigo", wn_codcabec)

            ' wv only records whether the call threw; a refusal by the server comes back through
            ' vf in tbRetorno.
            Dim wv As New Boolean
            wv = True
            Dim tbRetorno As New DataTable
            If wc_tipoacesso = "D" Then
                Try
                    exibir_aguardando()
                    tbRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
                Catch ex As Exception
                    wv = False
                Finally
                    fechar_aguardando()
                End Try
            Else
                Try
                    exibir_aguardando()
                    Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    ws = criar_obj_web(0)
                    tbRetorno = ws.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
                Catch ex As Exception
                    wv = False
                Finally
                    fechar_aguardando()
                End Try
            End If

            ' A call that throws gives a connection message and leaves the grid untouched.
            If wv = False Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            End If
            ' The server reply is read from its first row: vf False means the delete was refused,
            ' and mensagem carries the reason.
            If tbRetorno.Rows(0).Item("vf") = False Then
                erro_comum(tbRetorno.Rows(0).Item("mensagem"))
                Exit Sub
            End If

            ' remove da grid
            tbCombos.Rows(wn_linhadev(GridView1)).Delete()
            ' AcceptChanges after Delete removes the row from the table, so the grid drops it and
            ' it is not left marked as deleted.
            tbCombos.AcceptChanges()

        End If
    End Sub

    ''' <summary>
    ''' Authorises a pending combo after checking that each of its product lists has at least one
    ''' model, asking for confirmation, and calling frmPR_aprovarcombo on the server.
    ''' </summary>
    Private Sub cmdAutorizarCombo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAutorizarCombo.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        With tbCombos.Rows(wn_linhadev(GridView1))
            ' Only status 1 can be authorised; authorised and cancelled combos are rejected here.
            If .Item("cod_status") <> 1 Then
                mensagem("Atenção!", "Só podem ser autorizados combos com status PENDENTE.")
                Exit Sub
            End If
        End With

        stPromocao.codcabec = tbCombos.Rows(wn_linhadev(GridView1)).Item("codigo")

        ' -------------------------------------------------------------------------------------------------------------------------
        ' verifica se o combo tem quantidade de itens em cada uma das listas
        ' -------------------------------------------------------------------------------------------------------------------------
        If veriricar_listas_completas(stPromocao.codcabec) = False Then
            ' veriricar_listas_completas shows its own message before returning False, so no
            ' message is needed here.
            Exit Sub
        End If

        ' The question includes the combo's descricao so the user confirms the right row.
        If confirma("Autorizar", "Pode autorizar Combo " & tbCombos.Rows(wn_linhadev(GridView1)).Item("descricao") & " ?") = False Then
            Exit Sub
        End If

        stPromocao.codcabec = tbCombos.Rows(wn_linhadev(GridView1)).Item("codigo")

        Dim wv As Boolean = True
        Dim tbRetorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = WebServiceLocal.frmPR_aprovarcombo(wn_wregcliente, stPromocao.codcabec)
            Catch ex As Exception
                wv = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbRetorno = ws.frmPR_aprovarcombo(wn_wregcliente, stPromocao.codcabec)
            Catch ex As Exception
                wv = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' Same reply handling as deletion: a thrown call gives a connection message, and vf False
        ' gives the server's message.
        If wv = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' atualiza grid
        tbCombos.Rows(wn_linhadev(GridView1)).Item("cod_status") = 2
        ' The row is marked authorised locally, and AcceptChanges keeps the edit from staying
        ' flagged as modified.
        tbCombos.Rows(wn_linhadev(GridView1)).AcceptChanges()
    End Sub

    ''' <summary>
    ''' Builds a two-table SELECT for one combo, counting pr_combomodelos rows per cod_lista, and
    ''' returns True only when each pr_combolista row of that combo has a count above zero.
    ''' </summary>
    Function veriricar_listas_completas(wn_codcabec As Integer) As Boolean
        ' Starts True; each failure path below sets False, and the final check turns that into a
        ' message.
        veriricar_listas_completas = True
        Dim ds As New DataSet
        ' -----------------------------------------------------------------------------------------------------------------------
        ' monta consulta
        ' -----------------------------------------------------------------------------------------------------------------------
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim vinculos As New DataTable("join")
        Dim wherein As New DataTable("where")
        Dim orderby As New DataTable("order")
        Dim groupby As New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, vinculos, wherein, orderby, groupby)
        tabelas_SELECT_inserirtabela(tabelas, "pr_combolista", "pr_combolista", 0)
        tabelas_SELECT_inserircampos(campos, "pr_combolista", "*")
        ' Both queried tables are filtered by cod_cabec equal to the given combo code.
        tabelas_SELECT_inserirwhere(wherein, "pr_combolista", "pr_combolista.cod_cabec", "Int", wn_codcabec, Today, "", 0, False, "=")

        tabelas_SELECT_inserirtabela(tabelas, "pr_combomodelos", "pr_combomodelos", 0)
        ' With the group by cod_lista below, the server returns one row per list holding its model
        ' count in qtd.
        tabelas_SELECT_inserircampos(campos, "pr_combomodelos", "count(codigo) As qtd")
        tabelas_SELECT_inserircampos(campos, "pr_combomodelos", "cod_lista")
        tabelas_SELECT_inserirwhere(wherein, "pr_combomodelos", "pr_combomodelos.cod_cabec", "Int", wn_codcabec, Today, "", 0, False, "=")
        tabelas_SELECT_inserirgroup(groupby, "pr_combomodelos", "cod_lista")

        ' -----------------------------------------------------------------------------------------------------------------------
        ' executa
        ' -----------------------------------------------------------------------------------------------------------------------
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' **************************************************************************************************************************
                ' ACESSO DIRETO
                ' **************************************************************************************************************************
                ds = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tabelas, campos, wherein, vinculos, orderby, groupby)
            Else
                ' **************************************************************************************************************************
                ' ACESSO WEB
                ' **************************************************************************************************************************

                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                ds = ws.select_tabelas_padrao(wn_wregcliente, tabelas, campos, wherein, vinculos, orderby, groupby)
            End If
            fechar_aguardando()

            ' A dataset with no tables is treated as a load failure.
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                veriricar_listas_completas = False
                Exit Function
            End If

            If veriricar_listas_completas = True Then
                Dim nt As Integer
                Dim ni As Integer
                Dim nq As Integer

                ' Example: lists 10 and 11, with one grouped row (cod_lista 10, qtd 3), give nq 3
                ' for list 10 and nq 0 for list 11, so the result is False. With no list rows the
                ' loop never runs and the result stays True.
                For nt = 0 To ds.Tables("pr_combolista").Rows.Count - 1
                    With ds.Tables("pr_combolista").Rows(nt)

                        nq = 0
                        ' Each list scans every grouped row and adds the qtd values whose
                        ' cod_lista matches its codigo.
                        For ni = 0 To ds.Tables("pr_combomodelos").Rows.Count - 1
                            If .Item("codigo") = ds.Tables("pr_combomodelos").Rows(ni).Item("cod_lista") Then
                                nq = nq + ds.Tables("pr_combomodelos").Rows(ni).Item("qtd")
                            End If
                        Next

                        If nq = 0 Then
                            veriricar_listas_completas = False
                        End If
                        ' The loop stops at the first list with no models, since one empty list
                        ' already fails the check.
                        If veriricar_listas_completas = False Then
                            Exit For
                        End If

                    End With
                Next

            End If

            ' The incomplete-lists message is shown only here, once, whatever row caused the
            ' failure.
            If veriricar_listas_completas = False Then
                mensagem("Atenção!", "Para autorizar o combo, todas as listas de produtos devem estar preenchidas.")
                Exit Function
            End If
        Catch ex As Exception
            ' The wait indicator is closed here too, because an exception skips the close in the
            ' Try block; Err.Description holds the same exception's message.
            fechar_aguardando()
            erro_comum(Err.Description)
            veriricar_listas_completas = False
        End Try
    End Function

    ''' <summary>
    ''' Returns a cancelled or authorised combo to pending; status 1 is rejected because nothing
    ''' would change.
    ''' </summary>
    Private Sub cmdPendente_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPendente.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        With tbCombos.Rows(wn_linhadev(GridView1))
            If .Item("cod_status") = 1 Then
                mensagem("Atenção!", "Este combo já está com status PENDENTE.")
                Exit Sub
            End If

            stPromocao.codcabec = .Item("codigo")
        End With

        ' The local status changes only when combo_pendente_cancelar confirms that the server
        ' accepted the change.
        If combo_pendente_cancelar(stPromocao.codcabec, 1, "Pedente", "Deseja mudar o Combo para PENDENTE ?") = True Then
            tbCombos.Rows(wn_linhadev(GridView1)).Item("cod_status") = 1
            tbCombos.Rows(wn_linhadev(GridView1)).AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Cancels any combo that is not already status 3, including authorised ones.
    ''' </summary>
    Private Sub cmdCancelado_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCancelado.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        With tbCombos.Rows(wn_linhadev(GridView1))
            If .Item("cod_status") = 3 Then
                mensagem("Atenção!", "Este combo já está com status CANCELADO.")
                Exit Sub
            End If
            stPromocao.codcabec = .Item("codigo")
        End With

        ' Same pattern as cmdPendente_ItemClick, with status 3 sent to the server and written to
        ' the row on success.
        If combo_pendente_cancelar(stPromocao.codcabec, 3, "Cancelar", "Deseja CANCELAR o Combo ?") = True Then
            tbCombos.Rows(wn_linhadev(GridView1)).Item("cod_status") = 3
            tbCombos.Rows(wn_linhadev(GridView1)).AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Shared by the pending and cancel buttons: asks for confirmation, sends the new status to the
    ''' server, and returns True only when the call ran and the first reply row has vf True; the
    ''' caller updates the grid.
    ''' </summary>
    Public Function combo_pendente_cancelar(wn_codcabec As Integer, wn_codstatus As Integer, wc_titulo As String, wc_pergunta As String) As Boolean
        ' Declining the confirmation returns False without any server call.
        If confirma(wc_titulo, wc_pergunta) = False Then
            combo_pendente_cancelar = False
            Exit Function
        End If

        Dim wv As Boolean = True
        Dim tbRetorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = WebServiceLocal.frmPR_retorno_pendente_cancelado_combo(wn_wregcliente, wn_codcabec, wn_codstatus)
            Catch ex As Exception
                wv = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbRetorno = ws.frmPR_retorno_pendente_cancelado_combo(wn_wregcliente, wn_codcabec, wn_codstatus)
            Catch ex As Exception
                wv = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' A thrown call returns False after a connection message.
        If wv = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            combo_pendente_cancelar = False
            Exit Function
        End If

        ' A refusal shows the server's mensagem and returns False, so the caller leaves the row
        ' unchanged.
        If tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            combo_pendente_cancelar = False
            Exit Function
        End If

        combo_pendente_cancelar = True

    End Function

    Private Sub cmdImprimir_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick
        ' Prints the grid as currently laid out, under the title "Combos de Produtos".
        botao_imprimir(GridControl1, GridView1, "Combos de Produtos", True)
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' The layout is saved under the form name, the same key carregar_layout_grid reads in
        ' Load.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        ' Removes the layout saved under the form name, so a later open no longer finds a saved
        ' layout under that key.
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Exiting disposes the form, as Load does on failure.
        Me.Dispose()
    End Sub


End Class
