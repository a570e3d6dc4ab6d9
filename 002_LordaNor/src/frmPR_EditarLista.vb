' Edits the model list and the participating stores for the promotion selected through
' VariaveisPublicas.stPromocao. On load it fetches the promotion's pr_modelos and pr_lojas rows
' into dsPromo, rebuilds the store checklist in DsBancas.escolhe_loja and marks the stores already
' linked. The toolbar handlers add models, remove them or reprice them in memory, either by a
' percentage, by a single price, or by a single price inside a standard-price range. Nothing
' reaches the server until navSalvar validates the list with consiste_descontos and sends flat
' model and store tables. The helper dialogs are modal, and each one reports back through flags in
' stPromocao that are reset before it opens.
Imports DevExpress.XtraEditors

Public Class frmPR_EditarLista
    Public dsPromo As New DataSet
    Dim wl_iniciando As Boolean
    ''' <summary>
    ''' An existing promotion with models gets an unmarked checklist, and marcar_lojas then ticks
    ''' its stores and picks "T" or "E". A promotion without models starts with every store ticked
    ''' in "T" mode, which means all stores take part. When carrega_dataset fails it has already
    ''' shown the error, and the form is disposed before anything is bound.
    ''' </summary>
    Private Sub frmPR_EditarLista_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wl_iniciando = True
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        If dsPromo.Tables("pr_modelos").Rows.Count <> 0 Then
            wl_iniciando = False
            carrega_lojas(False)
            marcar_lojas()
        Else
            carrega_lojas(True)
            optLoja.EditValue = "T"
            GridControl2.Enabled = False
            fraMarca.Enabled = False
        End If

        ' In view-only mode the editing links, the store option and the price column are hidden or
        ' locked, and this overrides the enabling done by marcar_lojas above.
        navSalvar.Visible = Not VariaveisPublicas.stPromocao.sovisualizar
        navIncluir.Visible = Not VariaveisPublicas.stPromocao.sovisualizar
        navExcluir.Visible = Not VariaveisPublicas.stPromocao.sovisualizar
        optLoja.Visible = Not VariaveisPublicas.stPromocao.sovisualizar

        GridView1.Columns("precoliquido").OptionsColumn.AllowEdit = Not VariaveisPublicas.stPromocao.sovisualizar
        GridView1.Columns("precoliquido").OptionsColumn.AllowFocus = Not VariaveisPublicas.stPromocao.sovisualizar

        If VariaveisPublicas.stPromocao.sovisualizar Then
            GridControl2.Enabled = False
            fraMarca.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Clears escolhe_loja and refills it with one row per row of frmPR_MarcaCategoria.tbLoja in
    ''' the same order, so the index wn_cont matches between the two tables. Every row starts with
    ''' marcar set to wl_marcar.
    ''' </summary>
    Public Function carrega_lojas(wl_marcar As Boolean)
        Dim wn_cont As Integer
        DsBancas.escolhe_loja.Rows.Clear()

        For wn_cont = 0 To frmPR_MarcaCategoria.tbLoja.Rows.Count - 1
            With frmPR_MarcaCategoria.tbLoja.Rows(wn_cont)
                DsBancas.escolhe_loja.Rows.Add()
                DsBancas.escolhe_loja.Rows(wn_cont)("marcar") = wl_marcar
                DsBancas.escolhe_loja.Rows(wn_cont)("codigo") = .Item("codigo")
            End With
        Next
        LojaresumoBindingSource.DataSource = frmPR_MarcaCategoria.tbLoja
        Return True
    End Function
    ''' <summary>
    ''' Describes one query per table by filling six descriptor tables, then sends them in a single
    ''' call to the server. pr_modelos is joined to modelo, marca, genero and categoria so the grid
    ''' can show the descriptions, and both tables are filtered by the current promotion's
    ''' cod_cabec.
    ''' </summary>
    Public Function carrega_dataset() As Boolean

        dsPromo.Tables.Clear()

        Dim tb_tabelas As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        Dim tb_join As New DataTable("join")
        Dim tb_where As New DataTable("where")
        Dim tb_order As New DataTable("order")
        Dim tb_group As New DataTable("group")

        tabelas_SELECT_criar(tb_tabelas, tb_campos, tb_join, tb_where, tb_order, tb_group)

        tabelas_SELECT_inserirtabela(tb_tabelas, "pr_modelos", "pr_modelos", 0)

        tabelas_SELECT_inserircampos(tb_campos, "pr_modelos", "pr_modelos.*")
        tabelas_SELECT_inserircampos(tb_campos, "pr_modelos", "modelo.descricao")
        tabelas_SELECT_inserircampos(tb_campos, "pr_modelos", "marca.descricao as marca")
        tabelas_SELECT_inserircampos(tb_campos, "pr_modelos", "genero.descricao as genero")
        tabelas_SELECT_inserircampos(tb_campos, "pr_modelos", "categoria.descricao as categoria")

        tabelas_SELECT_inserirjoin(tb_join, "pr_modelos", "inner join modelo on pr_modelos.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tb_join, "pr_modelos", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(tb_join, "pr_modelos", "inner join genero on modelo.cod_genero=genero.codigo")
        tabelas_SELECT_inserirjoin(tb_join, "pr_modelos", "inner join categoria on modelo.cod_categoria=categoria.codigo")

        tabelas_SELECT_inserirwhere(tb_where, "pr_modelos", "cod_cabec", "Int", VariaveisPublicas.stPromocao.codcabec, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(tb_order, "pr_modelos", "codigo")

        tabelas_SELECT_inserirtabela(tb_tabelas, "pr_lojas", "pr_lojas", 0)
        tabelas_SELECT_inserircampos(tb_campos, "pr_lojas", "*")
        tabelas_SELECT_inserirwhere(tb_where, "pr_lojas", "cod_cabec", "Int", VariaveisPublicas.stPromocao.codcabec, Today, "", 0, False, "=")

        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly, and any other value goes through the
            ' SOAP client created by criar_obj_web. Both return a DataSet that replaces dsPromo,
            ' and the rest of the form expects it to hold tables named pr_modelos and pr_lojas.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsPromo = WebServiceLocal.select_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
            Else
                Dim objwebnvretaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objwebnvretaguarda = criar_obj_web(0)
                dsPromo = objwebnvretaguarda.select_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
            End If
            fechar_aguardando()
            ' An empty DataSet counts as a failure. The grid binding is done only after this
            ' check, so it never binds to a missing table.
            If dsPromo.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            PrmodelosBindingSource.DataSource = dsPromo.Tables("pr_modelos")

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Ticks every checklist store that appears in pr_lojas, then chooses the mode. With 3 stores
    ''' and 2 of them in pr_lojas, one store stays unticked, so the mode is "E" and the store grid
    ''' is enabled. If all 3 are in pr_lojas, the mode is "T" and the grid is disabled.
    ''' </summary>
    Public Function marcar_lojas() As Boolean

        Dim wn_cont, wn_cont2 As Integer
        Dim wl_desmarca As Boolean

        For wn_cont = 0 To dsPromo.Tables("pr_lojas").Rows.Count - 1
            With dsPromo.Tables("pr_lojas").Rows(wn_cont)
                For wn_cont2 = 0 To DsBancas.escolhe_loja.Rows.Count - 1
                    ' A Select Case with a single Case works as an equality test between the
                    ' promotion's cod_loja and the checklist codigo. Exit For stops the scan at
                    ' the first match.
                    Select Case .Item("cod_loja")
                        Case DsBancas.escolhe_loja.Rows(wn_cont2)("codigo")
                            DsBancas.escolhe_loja.Rows(wn_cont2)("marcar") = True
                            Exit For
                    End Select
                Next
            End With
        Next
        wl_desmarca = False
        For wn_cont = 0 To DsBancas.escolhe_loja.Rows.Count - 1
            Select Case DsBancas.escolhe_loja.Rows(wn_cont)("marcar")
                Case False
                    wl_desmarca = True
                    Exit For
            End Select
        Next
        If wl_desmarca Then
            optLoja.EditValue = "E"
            GridControl2.Enabled = True
            fraMarca.Enabled = True
        Else
            optLoja.EditValue = "T"
            GridControl2.Enabled = False
            fraMarca.Enabled = False
        End If
        Return True
    End Function
    ''' <summary>
    ''' In "T" mode the saved store list ignores the marks, so the checklist and its mark and unmark
    ''' buttons are disabled. In "E" mode they are enabled.
    ''' </summary>
    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        If optLoja.EditValue = "T" Then
            GridControl2.Enabled = False
            fraMarca.Enabled = False
        Else
            GridControl2.Enabled = True
            fraMarca.Enabled = True
        End If

    End Sub
    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked

        ' PostEditor commits a price still being typed in the grid cell, and EndEdit pushes it
        ' into pr_modelos. Without these two calls, validation and the payload would use the
        ' previous value.
        GridView1.PostEditor()
        PrmodelosBindingSource.EndEdit()

        If Not consiste_descontos() Then Exit Sub

        If Not confirma("Salvar", "Confirma lista de modelos ?") Then Exit Sub

        Dim tb_modelos As New DataTable("modelos")

        tb_modelos.Columns.Add("cod_modelo", GetType(Integer))
        tb_modelos.Columns.Add("precopadrao", GetType(Single))
        tb_modelos.Columns.Add("desconto_v", GetType(Single))
        tb_modelos.Columns.Add("precoliquido", GetType(Single))

        Dim wn_cont As Integer
        With dsPromo.Tables("pr_modelos")
            For wn_cont = 0 To dsPromo.Tables("pr_modelos").Rows.Count - 1
                With dsPromo.Tables("pr_modelos").Rows(wn_cont)
                    tb_modelos.Rows.Add()
                    tb_modelos.Rows(wn_cont)("cod_modelo") = .Item("cod_modelo")
                    tb_modelos.Rows(wn_cont)("precopadrao") = .Item("precopadrao")
                    ' The discount value is derived as standard price minus net price, rounded to
                    ' 2 decimals. For example, 100.00 - 79.90 gives 20.10.
                    tb_modelos.Rows(wn_cont)("desconto_v") = Math.Round(.Item("precopadrao") - .Item("precoliquido"), 2)
                    tb_modelos.Rows(wn_cont)("precoliquido") = .Item("precoliquido")
                End With
            Next
        End With
        tb_modelos.AcceptChanges()

        Dim tb_lojas As New DataTable("lojas")

        tb_lojas.Columns.Add("cod_loja", GetType(Integer))

        With DsBancas.escolhe_loja
            For wn_cont = 0 To .Rows.Count - 1
                With .Rows(wn_cont)
                    ' In "T" mode every store in the checklist is sent whatever its mark, and in
                    ' "E" mode only the ticked stores are sent.
                    If optLoja.EditValue = "T" Then
                        tb_lojas.Rows.Add()
                        tb_lojas.Rows(tb_lojas.Rows.Count - 1)("cod_loja") = .Item("codigo")
                    Else
                        If .Item("marcar") = True Then
                            tb_lojas.Rows.Add()
                            tb_lojas.Rows(tb_lojas.Rows.Count - 1)("cod_loja") = .Item("codigo")
                        End If
                    End If
                End With
            Next
        End With

        tb_lojas.AcceptChanges()
        Dim wl_retornows As Boolean = True

        Dim tb_retornows As New DataTable
        ' A failure in either transport path only sets wl_retornows to False. The waiting
        ' indicator is closed in Finally either way, and the user then sees a generic connection
        ' message instead of the exception text.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_retornows = WebServiceLocal.frmPR_SalvarTipo2(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stPromocao.codcabec, tb_modelos, tb_lojas)
            Catch ex As Exception
                wl_retornows = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objwebnvretaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objwebnvretaguarda = criar_obj_web(0)
                tb_retornows = objwebnvretaguarda.frmPR_SalvarTipo2(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stPromocao.codcabec, tb_modelos, tb_lojas)
            Catch ex As Exception
                wl_retornows = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_retornows Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The server answers with a table whose first row carries a vf flag and a mensagem. On
            ' success wl_confirma tells the caller that the list was saved, and the form closes
            ' itself.
            If tb_retornows.Rows(0)("vf") = False Then
                erro_comum(tb_retornows.Rows(0)("mensagem"))
            Else
                VariaveisPublicas.wl_confirma = True
                Me.Dispose()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns False on the first blocking problem and shows the reason. The checks are: an empty
    ''' list, "E" mode with no store ticked, a net price of 0 or less (new models start at 0, so
    ''' each must be priced first), or a net price above the standard price. A net price equal to
    ''' the standard price does not block the save, but after the loop the user must confirm going
    ''' on without a discount.
    ''' </summary>
    Public Function consiste_descontos() As Boolean
        consiste_descontos = True
        Dim wl_preco_igual_padrao As Boolean

        If dsPromo.Tables("pr_modelos").Rows.Count = 0 Then
            mensagem("Atenção!", "Informe pelo menos um modelo para salvar a promoção.")
            Return False
        End If

        If optLoja.EditValue = "E" Then
            If Not tem_loja_marcada() Then
                mensagem("Atenção!", "Selecione as lojas que irão participar da promoção.")
                Return False
            End If
        End If

        Dim wn_cont As Integer


        wl_preco_igual_padrao = False
        With dsPromo.Tables("pr_modelos")
            For wn_cont = 0 To dsPromo.Tables("pr_modelos").Rows.Count - 1
                With dsPromo.Tables("pr_modelos").Rows(wn_cont)
                    If .Item("precoliquido") <= 0 Then
                        mensagem("Atenção!", "Existem produtos com valor menor ou igual a Zero!")
                        consiste_descontos = False
                        Exit For
                    End If
                    If .Item("precoliquido") > .Item("precopadrao") Then
                        mensagem("Atenção!", "Existem produtos com valor maior que o Preço Padrão!")
                        consiste_descontos = False
                        Exit For
                    End If
                    If .Item("precoliquido") = .Item("precopadrao") Then
                        wl_preco_igual_padrao = True
                    End If
                End With
            Next
        End With

        If wl_preco_igual_padrao Then
            If Not confirma("Atenção!", "Exitem produtos sem nenhum desconto. Deseja continuar ?") Then
                consiste_descontos = False
            End If
        End If

    End Function
    ''' <summary>
    ''' True as soon as any checklist row has marcar set to True, and False for an empty checklist.
    ''' </summary>
    Public Function tem_loja_marcada() As Boolean
        tem_loja_marcada = False
        Dim wn_cont As Integer
        With DsBancas.escolhe_loja
            For wn_cont = 0 To .Rows.Count - 1
                If .Rows(wn_cont)("marcar") = True Then
                    tem_loja_marcada = True
                    Exit For
                End If
            Next
        End With

    End Function
    ''' <summary>
    ''' The flags are set before the model picker opens. Because ShowDialog is modal, this handler
    ''' continues only after the picker closes.
    ''' </summary>
    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        VariaveisPublicas.stPromocao.promobrinde = False

        VariaveisPublicas.stPromocao.nomeform = Me.Name

        frmPR_ModelosEstoque.ShowDialog()
    End Sub

    ''' <summary>
    ''' The grid's focused row index from wn_linhadev is used directly as the row index in
    ''' pr_modelos. AcceptChanges right after Delete removes the row at once instead of leaving it
    ''' in the Deleted state, which would make the .Item reads in the loops elsewhere fail.
    ''' </summary>
    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        If Not confirma("Excluir", "Pode excluir " & dsPromo.Tables("pr_modelos").Rows(wn_linhadev(GridView1)).Item("descricao") & " ?") Then Exit Sub
        dsPromo.Tables("pr_modelos").Rows(wn_linhadev(GridView1)).Delete()
        dsPromo.Tables("pr_modelos").AcceptChanges()

    End Sub
    Private Sub navDesconto_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesconto.LinkClicked
        If dsPromo.Tables("pr_modelos").Rows.Count = 0 Then Exit Sub

        VariaveisPublicas.stPromocao.confirmadesconto = False
        frmPR_InformaDesconto.ShowDialog()
        ' confirmadesconto is cleared first, so closing the dialog without confirming leaves it
        ' False and stops here.
        If Not VariaveisPublicas.stPromocao.confirmadesconto Then Exit Sub

        Dim wn_percent_desc As Single
        If Not confirma("Desconto", "Pode aplicar desconto de " & Format(VariaveisPublicas.stPromocao.percentualdesconto, "n2") & "% sobre os produtos ?") Then Exit Sub
        ' The percentage becomes a price factor. For example, 15% gives 1 - 0.15 = 0.85, so a
        ' standard price of 200.00 becomes a net price of 170.00.
        wn_percent_desc = 1 - (VariaveisPublicas.stPromocao.percentualdesconto / 100)
        Dim wn_cont As Integer
        Dim wl_altera As Boolean
        With dsPromo.Tables("pr_modelos")
            For wn_cont = 0 To dsPromo.Tables("pr_modelos").Rows.Count - 1
                With dsPromo.Tables("pr_modelos").Rows(wn_cont)
                    wl_altera = True
                    ' With tipoaltera 2, only rows whose net price is still 0 are changed, and
                    ' these are typically the ones just added by selecionar_modelo. Any other
                    ' value reprices every row.
                    If VariaveisPublicas.stPromocao.tipoaltera = 2 Then
                        If (.Item("precoliquido") <> 0) Then
                            wl_altera = False
                        End If
                    End If
                    If wl_altera Then
                        .Item("precoliquido") = Math.Round(.Item("precopadrao") * wn_percent_desc, 2)
                    End If
                End With
            Next
        End With
        dsPromo.Tables("pr_modelos").AcceptChanges()

    End Sub

    ''' <summary>
    ''' Mark and unmark act on every checklist row at once, and these buttons sit in fraMarca, which
    ''' is enabled only in "E" mode.
    ''' </summary>
    Private Sub cmdMarca_Click(sender As Object, e As EventArgs) Handles cmdMarca.Click
        marca_desmarca_lojas(True)
    End Sub

    Private Sub cmdDesmarca_Click(sender As Object, e As EventArgs) Handles cmdDesmarca.Click
        marca_desmarca_lojas(False)
    End Sub
    ''' <summary>
    ''' AcceptChanges leaves the checklist rows Unchanged after the bulk update. The save reads only
    ''' the marcar values, so row state plays no part there.
    ''' </summary>
    Public Function marca_desmarca_lojas(wl_marca As Boolean) As Boolean
        Dim wn_cont As Integer
        With DsBancas.escolhe_loja
            For wn_cont = 0 To .Rows.Count - 1
                With .Rows(wn_cont)
                    .Item("marcar") = wl_marca
                End With
            Next
        End With
        DsBancas.escolhe_loja.AcceptChanges()
        Return True
    End Function
    ''' <summary>
    ''' The report title uses the description of the promotion focused in frmPR_MarcaCategoria's
    ''' grid, so that form's selection has to still point at the promotion being edited.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Promoção: " & frmPR_MarcaCategoria.tbPromocoes.Rows(wn_linhadev(frmPR_MarcaCategoria.GridView1)).Item("descricao"), True)
    End Sub
    ''' <summary>
    ''' tipoprecopromo 1 tells frmPR_InformarPreco which mode it was opened for, and confirmapreco
    ''' is reset so that a cancelled dialog ends the handler.
    ''' </summary>
    Private Sub navIncluirTodosProdutos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluirTodosProdutos.LinkClicked

        VariaveisPublicas.stPromocao.confirmapreco = False
        VariaveisPublicas.stPromocao.tipoprecopromo = 1

        frmPR_InformarPreco.ShowDialog()

        If Not VariaveisPublicas.stPromocao.confirmapreco Then Exit Sub

        Dim tb_tabelas As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        Dim tb_join As New DataTable("join")
        Dim tb_where As New DataTable("where")
        Dim tb_order As New DataTable("order")
        Dim tb_group As New DataTable("group")

        tabelas_SELECT_criar(tb_tabelas, tb_campos, tb_join, tb_where, tb_order, tb_group)

        tabelas_SELECT_inserirtabela(tb_tabelas, "modelo", "modelo", 0)

        tabelas_SELECT_inserircampos(tb_campos, "modelo", "modelo.codigo as codigo_modelo")
        tabelas_SELECT_inserircampos(tb_campos, "modelo", "modelo.descricao As modelo_descricao")
        tabelas_SELECT_inserircampos(tb_campos, "modelo", "marca.descricao as marca_descricao")
        tabelas_SELECT_inserircampos(tb_campos, "modelo", "genero.descricao As genero_descricao")
        tabelas_SELECT_inserircampos(tb_campos, "modelo", "categoria.descricao as categoria_descricao")
        tabelas_SELECT_inserircampos(tb_campos, "modelo", "modelo_cor.precovenda ")

        tabelas_SELECT_inserirjoin(tb_join, "modelo", "inner Join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(tb_join, "modelo", "inner Join genero on modelo.cod_genero=genero.codigo")
        tabelas_SELECT_inserirjoin(tb_join, "modelo", "inner Join categoria on modelo.cod_categoria=categoria.codigo")
        ' The join to modelo_cor returns one row per modelo_cor row of a model; selecionar_modelo
        ' lists each model once.
        tabelas_SELECT_inserirjoin(tb_join, "modelo", "inner Join modelo_cor on modelo.codigo=modelo_cor.cod_modelo")

        ' The filter keeps active models (ativo compared with True) whose colour sale price is
        ' greater than the precounico entered in the dialog.
        tabelas_SELECT_inserirwhere(tb_where, "modelo", "modelo.ativo", "Bit", 0, Today, "", 0, True, "=")
        tabelas_SELECT_inserirwhere(tb_where, "modelo", "modelo_cor.precovenda", "Decimal", 0, Today, "", VariaveisPublicas.stPromocao.precounico, False, ">")

        tabelas_SELECT_inserirorder(tb_order, "modelo", "modelo.descricao")

        Dim tb_retorno As New DataTable

        Try
            exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tb_retorno = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
            Else
                Dim objwebnvretaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objwebnvretaguarda = criar_obj_web(0)
                tb_retorno = objwebnvretaguarda.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
            End If

            ' An empty result is reported as an error, and the waiting indicator is closed before
            ' the message in this path and in the Catch path.
            If tb_Vazia(tb_retorno) Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            selecionar_modelo(tb_retorno)
            fechar_aguardando()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Clear followed by AcceptChanges empties the list in memory only. The server copy changes
    ''' only when the list is saved.
    ''' </summary>
    Private Sub navExcluirTodosProdutos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluirTodosProdutos.LinkClicked
        If Not confirma("Excluir", "Pode excluir todos os produtos ?") Then Exit Sub
        dsPromo.Tables("pr_modelos").Rows.Clear()
        dsPromo.Tables("pr_modelos").AcceptChanges()
    End Sub
    ''' <summary>
    ''' Sets every eligible row's net price to the single price from the dialog. tipoprecopromo 2
    ''' marks this mode, and tipoaltera 2 again limits the change to rows still at 0.
    ''' </summary>
    Private Sub navPrecoUnico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPrecoUnico.LinkClicked

        If dsPromo.Tables("pr_modelos").Rows.Count = 0 Then Exit Sub

        VariaveisPublicas.stPromocao.confirmapreco = False
        VariaveisPublicas.stPromocao.tipoprecopromo = 2

        frmPR_InformarPreco.ShowDialog()
        If Not VariaveisPublicas.stPromocao.confirmapreco Then Exit Sub
        exibir_aguardando()
        Dim wn_cont As Integer
        Dim wl_altera As Boolean
        With dsPromo.Tables("pr_modelos")
            For wn_cont = 0 To dsPromo.Tables("pr_modelos").Rows.Count - 1
                With dsPromo.Tables("pr_modelos").Rows(wn_cont)
                    wl_altera = True
                    If VariaveisPublicas.stPromocao.tipoaltera = 2 Then
                        If (.Item("precoliquido") <> 0) Then
                            wl_altera = False
                        End If
                    End If
                    If wl_altera Then
                        .Item("precoliquido") = VariaveisPublicas.stPromocao.precounico
                    End If
                End With
            Next
        End With
        dsPromo.Tables("pr_modelos").AcceptChanges()
        fechar_aguardando()
    End Sub
    ''' <summary>
    ''' Applies the single price only to models whose standard price falls inside the inclusive
    ''' range. With a range of 50 to 100, standard prices of 50.00 and 100.00 change but 100.01 does
    ''' not. This handler ignores tipoaltera and overwrites net prices already set.
    ''' </summary>
    Private Sub navDePor_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDePor.LinkClicked

        If dsPromo.Tables("pr_modelos").Rows.Count = 0 Then Exit Sub

        VariaveisPublicas.stPromocao.confirmapreco = False

        frmPR_PrecoDePor.ShowDialog()
        If Not VariaveisPublicas.stPromocao.confirmapreco Then Exit Sub
        exibir_aguardando()
        Dim wn_cont As Integer
        With dsPromo.Tables("pr_modelos")
            For wn_cont = 0 To dsPromo.Tables("pr_modelos").Rows.Count - 1
                With dsPromo.Tables("pr_modelos").Rows(wn_cont)
                    If .Item("precopadrao") >= VariaveisPublicas.stPromocao.precoinicial And .Item("precopadrao") <= VariaveisPublicas.stPromocao.precofinal Then
                        .Item("precoliquido") = VariaveisPublicas.stPromocao.precounico
                    End If
                End With
            Next
        End With
        dsPromo.Tables("pr_modelos").AcceptChanges()

        fechar_aguardando()

    End Sub
    ''' <summary>
    ''' Appends the query rows to pr_modelos with a net price of 0, so consiste_descontos blocks the
    ''' save until each one is priced. Since repeated models are skipped, precopadrao comes from the
    ''' first colour row reached for that model. The new rows keep the Added state because no
    ''' AcceptChanges follows.
    ''' </summary>
    Public Function selecionar_modelo(tb As DataTable) As Boolean

        Dim wn_cont As Integer
        Dim wl_erro As Boolean = False
        With tb
            For wn_cont = 0 To tb.Rows.Count - 1
                With tb.Rows(wn_cont)
                    ' A model already in the list is skipped, so a model with several colours is listed once.
                    If dsPromo.Tables("pr_modelos").Select("cod_modelo=" & .Item("codigo_modelo")).Length > 0 Then Continue For
                    dsPromo.Tables("pr_modelos").Rows.Add()
                    dsPromo.Tables("pr_modelos").Rows(dsPromo.Tables("pr_modelos").Rows.Count - 1)("cod_modelo") = .Item("codigo_modelo")
                    dsPromo.Tables("pr_modelos").Rows(dsPromo.Tables("pr_modelos").Rows.Count - 1)("descricao") = .Item("modelo_descricao")
                    dsPromo.Tables("pr_modelos").Rows(dsPromo.Tables("pr_modelos").Rows.Count - 1)("marca") = .Item("marca_descricao")
                    dsPromo.Tables("pr_modelos").Rows(dsPromo.Tables("pr_modelos").Rows.Count - 1)("genero") = .Item("genero_descricao")
                    dsPromo.Tables("pr_modelos").Rows(dsPromo.Tables("pr_modelos").Rows.Count - 1)("categoria") = .Item("categoria_descricao")
                    dsPromo.Tables("pr_modelos").Rows(dsPromo.Tables("pr_modelos").Rows.Count - 1)("precopadrao") = .Item("precovenda")
                    dsPromo.Tables("pr_modelos").Rows(dsPromo.Tables("pr_modelos").Rows.Count - 1)("precoliquido") = 0
                End With
            Next
        End With
        Return True
    End Function

    ''' <summary>
    ''' View-only sessions close without asking. Otherwise the user must confirm leaving, because
    ''' unsaved changes to dsPromo are discarded along with the form.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        If VariaveisPublicas.stPromocao.sovisualizar Then
            Me.Dispose()
            Exit Sub
        End If

        If Not confirma("Sair", "Deseja sair sem salvar ?") Then Exit Sub
        Me.Dispose()

    End Sub
End Class
