''' <summary>
''' Shows and edits, in a grid, the products (models) that belong to one combo list, whose code and
''' description come from the shared stPromocao state. On load, carrega_dataset builds a SELECT
''' description from helper tables and fetches the rows either through WebServiceLocal or through a
''' SOAP client, depending on wc_tipoacesso, into tbCombo, which the grid is bound to. The include,
''' delete, clear and copy actions change only tbCombo in memory. Nothing reaches the server until
''' Salvar sends the whole table and gets back a result row with a vf flag and a message. The copy
''' action borrows stPromocao.codlista for the list-selection dialog and restores it afterwards.
''' </summary>
Public Class frmPR_ComboListaProdutos
    ''' <summary>
    ''' Holds the rows shown in the grid. It is replaced by the table the server returns, so its
    ''' columns are pr_combomodelos.* plus descricao, marca, genero and categoria from the joins. It
    ''' is Public, so it can be reached from outside this class.
    ''' </summary>
    Public tbCombo As New DataTable("combo")

    Private Sub frmPR_ComboListaProdutos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Lista de Produtos Combo - " + stPromocao.descrlista
        ' In view-only mode every action that changes the list is hidden, leaving only print and
        ' exit.
        navSalvar.Visible = Not stPromocao.sovisualizar
        navIncluir.Visible = Not stPromocao.sovisualizar
        navExcluir.Visible = Not stPromocao.sovisualizar
        navExcluirTodosProdutos.Visible = Not stPromocao.sovisualizar
        navCopiarLista.Visible = Not stPromocao.sovisualizar
        ' A failed load closes the form straight away, so it never shows without data.
        If Not carrega_dataset() Then Me.Dispose()
    End Sub

    ''' <summary>
    ''' Returns False after showing an error when the service fails or returns a table that tb_Vazia
    ''' rejects; the Load handler relies on that to dispose the form.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim select_tabelas, select_campos, select_join, select_where, select_order, select_group As DataTable
        Dim ws_servico_padrao As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
        tbCombo.Rows.Clear()
        'carrega prmodelos
        select_tabelas = New DataTable("tabelas")
        select_campos = New DataTable("campos")
        select_join = New DataTable("join")
        select_where = New DataTable("where")
        select_order = New DataTable("order")
        select_group = New DataTable("group")
        tabelas_SELECT_criar(select_tabelas, select_campos, select_join, select_where, select_order, select_group)
        tabelas_SELECT_inserirtabela(select_tabelas, "pr_combomodelos", "pr_combomodelos", 0)
        tabelas_SELECT_inserircampos(select_campos, "pr_combomodelos", "pr_combomodelos.*")
        tabelas_SELECT_inserircampos(select_campos, "pr_combomodelos", "modelo.descricao")
        tabelas_SELECT_inserircampos(select_campos, "pr_combomodelos", "marca.descricao as marca")
        tabelas_SELECT_inserircampos(select_campos, "pr_combomodelos", "genero.descricao as genero")
        tabelas_SELECT_inserircampos(select_campos, "pr_combomodelos", "categoria.descricao as categoria")
        ' Inner joins mean a combo row whose model lacks a marca, genero or categoria match is not
        ' returned at all.
        tabelas_SELECT_inserirjoin(select_join, "pr_combomodelos", "inner join modelo on pr_combomodelos.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(select_join, "pr_combomodelos", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(select_join, "pr_combomodelos", "inner join genero on modelo.cod_genero=genero.codigo")
        tabelas_SELECT_inserirjoin(select_join, "pr_combomodelos", "inner join categoria on modelo.cod_categoria=categoria.codigo")
        ' Restricts the query to the list currently selected in stPromocao.codlista.
        tabelas_SELECT_inserirwhere(select_where, "pr_combomodelos", "pr_combomodelos.cod_lista", "Int", stPromocao.codlista, Today, "", 0.0F, False, "=")
        tabelas_SELECT_inserirorder(select_order, "pr_combomodelos", "codigo")
        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly; any other value goes through the
            ' SOAP client from criar_obj_web(0). Both receive the same arguments.
            If wc_tipoacesso = "D" Then
                tbCombo = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, select_tabelas, select_campos, select_where, select_join, select_order, select_group)
            Else
                ws_servico_padrao = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_servico_padrao = criar_obj_web(0)
                tbCombo = ws_servico_padrao.select_tabelas_padrao_unica(wn_wregcliente, select_tabelas, select_campos, select_where, select_join, select_order, select_group)
            End If
            fechar_aguardando()
            If tb_Vazia(tbCombo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Rebinding is needed because tbCombo now refers to the table the service returned,
            ' not the one created with the field.
            PrmodelosBindingSource.DataSource = tbCombo
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        Dim dt_servidor As New DataTable
        Dim salvou_ok As Boolean
        If Not confirma("Salvar", "Pode salvar lista de Produtos ?") Then Exit Sub
        ' Committing first removes rows marked Deleted and clears row states, so the service
        ' receives exactly the rows currently in the list.
        tbCombo.AcceptChanges()
        salvou_ok = True
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt_servidor = WebServiceLocal.frmPR_EditarProdutosCombo(wn_wregcliente, stPromocao.codcabec, stPromocao.codlista, tbCombo)
            Catch ex As Exception
                ' Any exception is treated as a connection failure; its message is not shown.
                salvou_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws_servico_padrao As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_servico_padrao = criar_obj_web(0)
                dt_servidor = ws_servico_padrao.frmPR_EditarProdutosCombo(wn_wregcliente, stPromocao.codcabec, stPromocao.codlista, tbCombo)
            Catch ex As Exception
                salvou_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not salvou_ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The service answers with a single row: vf False means it rejected the save, and
            ' mensagem carries the reason.
            If dt_servidor.Rows(0).Item("vf") = False Then
                erro_comum(dt_servidor.Rows(0).Item("mensagem"))
            Else
                ' wl_confirma is set only after a successful save, so leaving by any other path
                ' leaves it untouched.
                wl_confirma = True
                Me.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks the request as non-gift and records this form's name before opening the model picker
    ''' modally; the grid is not reloaded here when the picker closes.
    ''' </summary>
    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        stPromocao.promobrinde = False
        stPromocao.nomeform = Me.Name
        frmPR_ModelosEstoque.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' The row is located through wn_linhadev on GridView1, and that index is used directly on
        ' tbCombo.Rows.
        If Not confirma("Excluir", "Pode excluir " & tbCombo.Rows(wn_linhadev(GridView1)).Item("descricao") & " ?") Then Exit Sub
        tbCombo.Rows(wn_linhadev(GridView1)).Delete()
        ' Accepting right after Delete removes the row physically, so it disappears from the grid
        ' and from the next save.
        tbCombo.AcceptChanges()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Lista de Combo - " + stPromocao.descrlista, True)
    End Sub

    Private Sub navExcluirTodosProdutos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluirTodosProdutos.LinkClicked
        If Not confirma("Excluir", "Pode excluir todos os produtos ?") Then Exit Sub
        ' Clears the list in memory only; the server keeps the old products until Salvar is used.
        tbCombo.Rows.Clear()
        tbCombo.AcceptChanges()
    End Sub

    Private Sub navCopiarLista_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCopiarLista.LinkClicked
        ' Reads cod_tipo from the row selected in frmPR_Combos; combos of type 2 have a single
        ' list, so copying from another list is refused.
        If frmPR_Combos.tbCombos.Rows(wn_linhadev(frmPR_Combos.GridView1)).Item("cod_tipo") = 2 Then
            mensagem("Atenção!", "Tipo de combo possui apenas uma lista.")
            Exit Sub
        End If
        stPromocao.operacao = "P"
        stPromocao.confirma = False
        ' The selection dialog writes its choice into stPromocao.codlista and descrlista, so the
        ' current values are kept here and restored before continuing. For example, with current
        ' list 5 and chosen list 8, the copy source becomes 8 and stPromocao.codlista goes back to
        ' 5.
        Dim cod_lista_atual As Integer = stPromocao.codlista
        Dim wn_codigolistacopia As Integer = stPromocao.codlista  'variavel de copia dados
        Dim descr_lista_atual As String = stPromocao.descrlista
        Dim wc_descrlistacopia As String = stPromocao.descrlista
        frmPP_ComboSelecionarLista.ShowDialog()
        If Not stPromocao.confirma Then Exit Sub
        ' Choosing the same list as the one being edited would only re-add existing models, so it
        ' is rejected.
        If cod_lista_atual = stPromocao.codlista Then
            mensagem("Atenção!", "Selecione um lista diferente para cópia.")
            Exit Sub
        End If
        wn_codigolistacopia = stPromocao.codlista
        wc_descrlistacopia = stPromocao.descrlista
        stPromocao.codlista = cod_lista_atual
        stPromocao.descrlista = descr_lista_atual
        If Not confirma("Copia Lista", "Confirma a inclusão dos produtos da" & _
                        " lista " & wc_descrlistacopia & " ?") Then Exit Sub
        incluir_produtos_de_outra_lista(wn_codigolistacopia)
    End Sub

    ''' <summary>
    ''' Runs the same query as carrega_dataset, filtered by the source list, and appends to tbCombo
    ''' each source model not already present. Only the five columns below are filled, and other
    ''' columns of the new rows are left unset. For example, with tbCombo holding models 10 and 20
    ''' and a source holding 20 and 30, only 30 is added.
    ''' </summary>
    Function incluir_produtos_de_outra_lista(wn_codlistaorigem As Integer) As Boolean
        Dim ws_servico_padrao As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
        Dim tbOrigem As New DataTable
        Dim select_tabelas, select_campos, select_join, select_where, select_order, select_group As DataTable
        select_tabelas = New DataTable("tabelas")
        select_campos = New DataTable("campos")
        select_join = New DataTable("join")
        select_where = New DataTable("where")
        select_order = New DataTable("order")
        select_group = New DataTable("group")
        tabelas_SELECT_criar(select_tabelas, select_campos, select_join, select_where, select_order, select_group)
        tabelas_SELECT_inserirtabela(select_tabelas, "pr_combomodelos", "pr_combomodelos", 0)
        tabelas_SELECT_inserircampos(select_campos, "pr_combomodelos", "pr_combomodelos.*")
        tabelas_SELECT_inserircampos(select_campos, "pr_combomodelos", "modelo.descricao")
        tabelas_SELECT_inserircampos(select_campos, "pr_combomodelos", "marca.descricao as marca")
        tabelas_SELECT_inserircampos(select_campos, "pr_combomodelos", "genero.descricao as genero")
        tabelas_SELECT_inserircampos(select_campos, "pr_combomodelos", "categoria.descricao as categoria")
        tabelas_SELECT_inserirjoin(select_join, "pr_combomodelos", "inner join modelo on pr_combomodelos.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(select_join, "pr_combomodelos", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(select_join, "pr_combomodelos", "inner join genero on modelo.cod_genero=genero.codigo")
        tabelas_SELECT_inserirjoin(select_join, "pr_combomodelos", "inner join categoria on modelo.cod_categoria=categoria.codigo")
        tabelas_SELECT_inserirwhere(select_where, "pr_combomodelos", "pr_combomodelos.cod_lista", "Int", wn_codlistaorigem, Today, "", 0.0F, False, "=")
        tabelas_SELECT_inserirorder(select_order, "pr_combomodelos", "codigo")
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbOrigem = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, select_tabelas, select_campos, select_where, select_join, select_order, select_group)
            Else
                ws_servico_padrao = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_servico_padrao = criar_obj_web(0)
                tbOrigem = ws_servico_padrao.select_tabelas_padrao_unica(wn_wregcliente, select_tabelas, select_campos, select_where, select_join, select_order, select_group)
            End If
            fechar_aguardando()
            If tb_Vazia(tbOrigem) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' A result that passes tb_Vazia can still have zero rows, and that case is reported as
            ' a list without products rather than as a server error.
            If tbOrigem.Rows.Count = 0 Then
                mensagem("Atenção!", "Lista escolhida não tem produtos informados.")
                Return False
            End If
            For ko = 0 To tbOrigem.Rows.Count - 1
                With tbOrigem.Rows(ko)
                    ' The check scans tbCombo as it grows, so a model repeated inside the source
                    ' list is also added only once.
                    If modelo_ja_incluido_pelo_codigo(.Item("cod_modelo")) Then Continue For
                    tbCombo.Rows.Add()
                    tbCombo.Rows(tbCombo.Rows.Count - 1).Item("cod_modelo") = .Item("cod_modelo")
                    tbCombo.Rows(tbCombo.Rows.Count - 1).Item("descricao") = .Item("descricao")
                    tbCombo.Rows(tbCombo.Rows.Count - 1).Item("marca") = .Item("marca")
                    tbCombo.Rows(tbCombo.Rows.Count - 1).Item("genero") = .Item("genero")
                    tbCombo.Rows(tbCombo.Rows.Count - 1).Item("categoria") = .Item("categoria")
                End With
            Next
            ' Marks the copied rows as unchanged; they still reach the server only when the whole
            ' table is sent by Salvar.
            tbCombo.AcceptChanges()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Linear scan over tbCombo comparing cod_modelo. It returns False for an empty table and stops
    ''' at the first match.
    ''' </summary>
    Function modelo_ja_incluido_pelo_codigo(wn_codigomodelo As Integer) As Boolean
        modelo_ja_incluido_pelo_codigo = False
        For k = 0 To tbCombo.Rows.Count - 1
            If wn_codigomodelo = tbCombo.Rows(k).Item("cod_modelo") Then
                modelo_ja_incluido_pelo_codigo = True
                Exit For
            End If
        Next
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' View-only mode has nothing to lose, so it closes without asking; otherwise the user must
        ' confirm discarding unsaved changes.
        If stPromocao.sovisualizar Then
            Me.Dispose()
        Else
            If confirma("Sair", "Deseja sair sem salvar ?") Then Me.Dispose()
        End If
    End Sub
End Class
