''' <summary>
''' Builds a detailed sales report that filters sale items by date range and, optionally, by store,
''' brand and model, then shows them in a grid that can be printed. On load it fetches the lookup
''' tables for stores, brands, sizes, groups, genders and categories, and sets the default filters.
''' The search button builds a SELECT from criteria tables and runs it either locally or through the
''' web service, depending on wc_tipoacesso. It then fills in markup and discount percentage for
''' each row. The tbVendas table that results also backs the per-row NFC-e viewer. The chosen model
''' code is kept in wn_codigomodelo between the model picker and the search.
''' </summary>
Public Class frmCR_VendasDetalhadas
    Dim dsTabelas As New DataSet
    Dim tbVendas As New DataTable
    Dim tbItensPedido As New DataTable
    Dim wn_codigomodelo As Integer
    Private Sub frmCR_VendasDetalhadas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid layout is loaded under the form's Name, which is the same key used by
        ' cmdSalvarLayout and cmdExcluirLayout.
        carregar_layout_grid(GridView1, Name)
        ' If the lookup tables cannot be loaded, the form is disposed before any defaults are set,
        ' because the lines below read rows from those tables.
        If carrega_dataset() = False Then
            Dispose()
            Exit Sub
        End If
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = Today

        optLoja.EditValue = 1
        ' Row 0 is the first store by fantasia, since carrega_dataset asks for the loja table
        ' ordered by that column; brands are likewise ordered by descricao.
        cmbLoja.EditValue = dsTabelas.Tables("loja").Rows(0).Item("codigo")
        cmbLoja.Enabled = True
        optMarca.EditValue = 1
        cmbMarca.EditValue = dsTabelas.Tables("marca").Rows(0).Item("codigo")
        cmbMarca.Enabled = True
        ' Option 2 means all models, so no model is required until the user switches to option 1
        ' and picks one.
        optModelo.EditValue = 2
        lblModelo.Text = ""
        wn_codigomodelo = 0
    End Sub
    Function carrega_dataset() As Boolean
        Dim criteria As New dsApoio.TabelasSelectDataTable
        ' Each request names the table, the columns and the sort order; the loja request lists
        ' explicit columns, while the others ask for all columns.
        inserir_pedido_select(criteria, "loja", "loja", "codigo,fantasia,razaonfe,cnpj,ie,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep", "", 0, "", 0, "fantasia", "", "")
        inserir_pedido_select(criteria, "marca", "marca", "*", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(criteria, "grupo", "grupo", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(criteria, "genero", "genero", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(criteria, "categoria", "categoria", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(criteria, "tamanho", "tamanho", "*", "", 0, "", 0, "codigo", "", "")

        ' The report table and the lookup DataSet are emptied first, so a reload never mixes old
        ' rows with new ones.
        DsCR.vendas_detalhadas.Rows.Clear()
        dsTabelas.Tables.Clear()

        Try
            exibir_aguardando()
            ' Access type "D" runs the query in-process; any other value sends the same criteria
            ' through the SOAP web service client.
            If wc_tipoacesso = "D" Then
                dsTabelas = carrega_lista_tabelas(wn_wregcliente, criteria)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsTabelas = ws.carrega_lista_tabelas(wn_wregcliente, criteria)
            End If
            fechar_aguardando()
            ' An empty DataSet is treated as a load failure, and the caller then disposes the
            ' form.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            TamanhoBindingSource.DataSource = dsTabelas.Tables("tamanho")
            GrupoBindingSource.DataSource = dsTabelas.Tables("grupo")
            GeneroBindingSource.DataSource = dsTabelas.Tables("genero")
            CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")
            ' The grid starts bound to the empty typed vendas_detalhadas table until a search
            ' replaces its source with tbVendas.
            VendasdetalhadasBindingSource.DataSource = DsCR.vendas_detalhadas


            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim wn_loja As Integer = 0
        Dim wn_marca As Integer = 0
        Dim wdt_inicial, wdt_final As Date
        wdt_inicial = dtInicio.DateTime
        wdt_final = dtFinal.DateTime

        ' With option 1 (a specific model) a model must have been picked through GroupControl3, or
        ' the search is refused.
        If optModelo.EditValue = 1 And wn_codigomodelo = 0 Then
            mensagem("Atenção!", "Selecione o modelo.")
            Exit Sub
        End If
        ' A value of 1 restricts to the selected store; otherwise wn_loja stays 0 and the store
        ' filter below is skipped.
        If optLoja.EditValue = 1 Then
            wn_loja = cmbLoja.EditValue
        End If
        If optMarca.EditValue = 1 Then
            wn_marca = cmbMarca.EditValue
        End If
        tbVendas.Rows.Clear()

        ' CRIAR TABELAS DE CRITÉRIOS PADRAO
        Dim criteriotabelas As New DataTable("tabelas")
        Dim criteriocampos As New DataTable("campos")
        Dim criteriojoin As New DataTable("join")
        Dim criteriowhere As New DataTable("where")
        Dim criteriorder As New DataTable("order")
        Dim criteriogroup As New DataTable("group")
        ' The six criteria tables are created empty with their schema, and then filled with the
        ' table, columns, joins, filters and order before they are sent.
        tabelas_SELECT_criar(criteriotabelas, criteriocampos, criteriojoin, criteriowhere, criteriorder, criteriogroup)

        tabelas_SELECT_inserirtabela(criteriotabelas, "venda_item", "venda_item", 0)
        ' CAMPOS 
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "venda_cabec.codigo as codigovenda")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "venda_cabec.dtvenda")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "venda_cabec.cod_loja")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "venda_cabec.pedido")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "venda_cabec.vlliquido")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "venda_cabec.vldesconto")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "venda_cabec.tiposn")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "venda_item.precoliquido")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "venda_item.precocusto")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "venda_item.qtde")
        ' markup is selected as a zero placeholder so the column exists in tbVendas; it is filled
        ' in per row after the query returns.
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "cast(0 as decimal) as markup")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "modelo.codigo")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "modelo.descricao")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "modelo.cod_marca")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "modelo.cod_grupo")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "modelo.cod_genero")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "modelo.cod_categoria")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "produto.cod_tamanho")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "vendedor.descricao as vendedor_descricao")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "venda_item.desconto_v")
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "venda_item.precopadrao")
        ' desconto_p is also a zero placeholder; it is only overwritten when the row has a value
        ' discount.
        tabelas_SELECT_inserircampos(criteriocampos, "venda_item", "cast(0 as decimal) as desconto_p")
        ' JOIN 
        tabelas_SELECT_inserirjoin(criteriojoin, "venda_item", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        tabelas_SELECT_inserirjoin(criteriojoin, "venda_item", "inner join produto on venda_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(criteriojoin, "venda_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(criteriojoin, "venda_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(criteriojoin, "venda_item", "inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo")
        ' WHERE 
        tabelas_SELECT_inserirwhere(criteriowhere, "venda_item", "venda_cabec.dtvenda", "Date", 0, wdt_inicial, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(criteriowhere, "venda_item", "venda_cabec.dtvenda", "Date", 0, wdt_final, "", 0, False, "<=")
        ' Each optional filter is added only for a non-zero code, so 0 means no restriction on
        ' that column.
        If wn_loja <> 0 Then tabelas_SELECT_inserirwhere(criteriowhere, "venda_item", "venda_cabec.cod_loja", "Int", wn_loja, Today, "", 0, False, "=")
        If wn_marca <> 0 Then tabelas_SELECT_inserirwhere(criteriowhere, "venda_item", "modelo.cod_marca", "Int", wn_marca, Today, "", 0, False, "=")
        If wn_codigomodelo <> 0 Then tabelas_SELECT_inserirwhere(criteriowhere, "venda_item", "modelo.codigo", "Int", wn_codigomodelo, Today, "", 0, False, "=")


        ' Rows come back ordered by sale date.
        tabelas_SELECT_inserirorder(criteriorder, "venda_item", "venda_cabec.dtvenda")
        ' CHAMA FUNÇÃO PARA EXECUTAR SELECT
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbVendas = select_tabelas_padrao_unica(wn_wregcliente, criteriotabelas, criteriocampos, criteriowhere, criteriojoin, criteriorder, criteriogroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbVendas = ws.select_tabelas_padrao_unica(wn_wregcliente, criteriotabelas, criteriocampos, criteriowhere, criteriojoin, criteriorder, criteriogroup)
            End If
            fechar_aguardando()
            ' An empty result is reported as an error and the grid keeps its previous data source.
            If tb_Vazia(tbVendas) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            Dim wn_qtde As Integer
            wn_qtde = tbVendas.Rows.Count - 1
            Dim It As Integer

            For It = 0 To wn_qtde
                With tbVendas.Rows(It)
                    ' Markup stays 0 when the net price or the cost is zero, which avoids dividing
                    ' by zero. Otherwise it is net price divided by cost, rounded to two places:
                    ' 150 / 60 gives 2.5.
                    If .Item("precoliquido") = 0 Or .Item("precoliquido") = 0 Then
                        .Item("markup") = 0
                    Else
                        If .Item("precocusto") = 0 Then
                            .Item("markup") = 0
                        Else
                            .Item("markup") = Math.Round(.Item("precoliquido") / .Item("precocusto"), 2)
                        End If
                    End If
                    ' The discount percentage is derived from the standard price only when a value
                    ' discount exists. With net price 80 and standard price 100 it is (1 - 0.8) *
                    ' 100 = 20. Otherwise it keeps the 0 from the SELECT.
                    If (.Item("desconto_v") <> 0 And .Item("precopadrao") <> 0) Then
                        .Item("desconto_p") = Math.Round((1 - (.Item("precoliquido") / .Item("precopadrao"))) * 100, 2)
                    End If
                End With
            Next
            ' Binding the grid to tbVendas lets navSAT index the same table by grid row.
            VendasdetalhadasBindingSource.DataSource = tbVendas
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    Private Sub GroupControl7_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl7.CustomButtonClick
        ' The current range is passed through the shared stPegaData structure, and confirma is
        ' reset so that cancelling the dialog leaves both dates unchanged.
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False
        ' Disposing the default instance first makes ShowDialog open a fresh form, not a
        ' previously closed one.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub

    Private Sub GroupControl3_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl3.CustomButtonClick
        ' The model picker only opens when option 1 (specific model) is selected.
        If optModelo.EditValue = 2 Then
            Exit Sub
        End If
        ' These flags put frmModelos into selection-only mode with no supplier filter, and the
        ' result comes back through stModelo.
        stModelo.confirma = False
        stModelo.botao_selecionar = True
        stModelo.so_botao_selecionar = True
        stModelo.cod_fornecedorfiltrar = 0
        frmModelos.ShowDialog()
        If stModelo.confirma Then
            ' The picked code feeds the modelo.codigo filter in the search, and the label joins
            ' brand, model and gender descriptions for display.
            wn_codigomodelo = stModelo.cod_modelo
            lblModelo.Text = stModelo.descr_marca & " " & stModelo.descr_modelo & " " & stModelo.descr_genero
        End If
    End Sub

    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If
    End Sub

    Private Sub optMarca_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optMarca.SelectedIndexChanged
        If optMarca.EditValue = 1 Then
            cmbMarca.Enabled = True
        Else
            cmbMarca.Enabled = False
        End If
    End Sub

    Private Sub navSAT_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSAT.LinkClicked
        ' The action is ignored unless the grid has a valid current row.
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        ' Reads the tbVendas row at the index that wn_linhadev returns for GridView1's current
        ' row.
        With tbVendas.Rows(wn_linhadev(GridView1))
            ' When tiposn is True, the sale has no NFC-e to show, so the viewer is not opened.
            If .Item("tiposn") = True Then
                mensagem("Atenção!", "Não encontrado NFC-e para essa operação!")
                Exit Sub
            End If
            ' The sale code is handed to frmCupomSATVisualizar through the shared wn_auxvarint
            ' variable before the dialog opens.
            wn_auxvarint = .Item("codigovenda")
            frmCupomSATVisualizar.ShowDialog()
        End With
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid as currently shown, under the title "Vendas Detalhadas".
        botao_imprimir(GridControl1, GridView1, "Vendas Detalhadas", True)
    End Sub


    Private Sub optModelo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optModelo.SelectedIndexChanged
        ' Any change of the model option discards the picked model, so an earlier choice cannot
        ' silently filter the next search.
        wn_codigomodelo = 0
        lblModelo.Text = ""
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form, and any unsaved grid layout changes are dropped.
        Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves the current grid layout under the form's Name, so the next load restores it.
        salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Deletes the layout saved under the form's Name, so later loads fall back to the default
        ' grid layout.
        excluir_layout_grid(Name, True)
    End Sub
End Class
