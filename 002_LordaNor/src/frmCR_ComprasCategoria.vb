''' <summary>
''' Shows a report of purchase-order items delivered within a date range, optionally limited to one
''' product category, in a grid with actions on the chosen row. On load it restores the grid layout,
''' sets the range to the current month and fills the category lookup through carregar_dataset.
''' SimpleButton5 builds a structured SELECT description in six DataTables and runs it through
''' either the local service or the SOAP client, depending on wc_tipoacesso. The navigation links
''' pass the focused row to other forms through shared structures (stModelo, stPedido, stFornecedor,
''' stDigital) before opening them as dialogs.
''' </summary>
Public Class frmCR_ComprasCategoria
    ''' <summary>
    ''' Holds the categories bound to LookUpEdit1; it is replaced wholesale by each carregar_dataset
    ''' call.
    ''' </summary>
    Dim tbCategoria As New DataTable
    ''' <summary>
    ''' Holds the last query result, and the grid actions read their rows from it.
    ''' </summary>
    Dim tbPedidos As New DataTable

    Private Sub frmCR_ComprasCategoria_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Uses the same key (Me.Name) as the save and delete layout buttons, so a saved layout is
        ' restored here.
        carregar_layout_grid(GridView1, Me.Name)
        dtEntrega1.DateTime = primeiro_dia(Today)
        dtEntrega2.DateTime = ultimo_dia(Today)

        RadioGroup1.EditValue = 1
        LookUpEdit1.Enabled = True

        ' Closes the form immediately when categories cannot be loaded, since the category filter
        ' would have nothing to select.
        If carregar_dataset() = False Then Me.Dispose()

    End Sub

    Private Sub fraMesAnoPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraMesAnoPeriodo.CustomButtonClick

        stPegaData.inicio = dtEntrega1.DateTime
        stPegaData.final = dtEntrega2.DateTime
        ' Cleared first so that cancelling the date dialog leaves the current range untouched.
        stPegaData.confirma = False

        ' Disposing the default instance makes the next access create a fresh form, which reads
        ' the dates just placed in stPegaData.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()

        If stPegaData.confirma = True Then
            dtEntrega1.DateTime = stPegaData.inicio
            dtEntrega2.DateTime = stPegaData.final
        End If

    End Sub

    ''' <summary>
    ''' Returns False on an empty result or any exception, after showing an error, and the Load
    ''' handler depends on that return value.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        tbCategoria.Rows.Clear()

        Try
            exibir_aguardando()

            ' The two branches call the same operation either through WebServiceLocal or through a
            ' SOAP client obtained from criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbCategoria = WebServiceLocal.dsProduto_categoria(wn_wregcliente)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbCategoria = ws.dsProduto_categoria(wn_wregcliente)
            End If

            fechar_aguardando()

            If tb_Vazia(tbCategoria) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CategoriaBindingSource.DataSource = tbCategoria

            ' Row 0 exists here because the empty table was rejected above, so the lookup always
            ' starts on the first category.
            LookUpEdit1.EditValue = tbCategoria.Rows(0)("codigo")

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function


    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim n_categoria As Integer = 0

        ' Only choice 1 applies the looked-up category. Any other choice leaves n_categoria at 0,
        ' which means no category filter below.
        If RadioGroup1.EditValue = 1 Then
            n_categoria = LookUpEdit1.EditValue
        End If

        Dim dtinicio As Date = dtEntrega1.DateTime
        Dim dtfinal As Date = dtEntrega2.DateTime

        'Montagem de Tabelas para Select
        Dim tb_select_tabelas As New DataTable("tabelas")
        Dim tb_select_colunas As New DataTable("campos")
        Dim tb_select_joins As New DataTable("join")
        Dim tb_select_where As New DataTable("where")
        Dim tb_select_order As New DataTable("order")
        Dim tb_select_group As New DataTable("group")

        ' The six tables describe the query piece by piece, and each entry below is tagged with
        ' the base table "pedcompra_item".
        tabelas_SELECT_criar(tb_select_tabelas, tb_select_colunas, tb_select_joins, tb_select_where, tb_select_order, tb_select_group)

        tabelas_SELECT_inserirtabela(tb_select_tabelas, "pedcompra_item", "pedcompra_item", 0)

        tabelas_SELECT_inserircampos(tb_select_colunas, "pedcompra_item", "pedcompra.codigopedido")
        tabelas_SELECT_inserircampos(tb_select_colunas, "pedcompra_item", "pedcompra.codigo")
        tabelas_SELECT_inserircampos(tb_select_colunas, "pedcompra_item", "pedcompra.dtentrega")
        tabelas_SELECT_inserircampos(tb_select_colunas, "pedcompra_item", "fornecedor.fantasia")
        ' The model code is aliased to codigo_modelo so it does not clash with the unaliased
        ' pedcompra.codigo, which the order link reads as "codigo".
        tabelas_SELECT_inserircampos(tb_select_colunas, "pedcompra_item", "modelo.codigo as codigo_modelo")
        tabelas_SELECT_inserircampos(tb_select_colunas, "pedcompra_item", "modelo.descricao as modelo_descricao")
        tabelas_SELECT_inserircampos(tb_select_colunas, "pedcompra_item", "modelo_cor.precocusto")
        tabelas_SELECT_inserircampos(tb_select_colunas, "pedcompra_item", "modelo_cor.precovenda")
        tabelas_SELECT_inserircampos(tb_select_colunas, "pedcompra_item", "marca.descricao as marca_descricao")
        tabelas_SELECT_inserircampos(tb_select_colunas, "pedcompra_item", "grupo.descricao as grupo_descricao")
        tabelas_SELECT_inserircampos(tb_select_colunas, "pedcompra_item", "genero.descricao as genero_descricao")
        tabelas_SELECT_inserircampos(tb_select_colunas, "pedcompra_item", "categoria.descricao as categoria_descricao")

        ' All joins are inner, so an item whose order, supplier, model, colour, brand, group,
        ' gender or category is missing is left out of the result.
        tabelas_SELECT_inserirjoin(tb_select_joins, "pedcompra_item", "inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo")
        tabelas_SELECT_inserirjoin(tb_select_joins, "pedcompra_item", "inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo")
        tabelas_SELECT_inserirjoin(tb_select_joins, "pedcompra_item", "inner join modelo on pedcompra_item.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tb_select_joins, "pedcompra_item", "inner join modelo_cor on pedcompra_item.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tb_select_joins, "pedcompra_item", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(tb_select_joins, "pedcompra_item", "inner join grupo on modelo.cod_grupo=grupo.codigo")
        tabelas_SELECT_inserirjoin(tb_select_joins, "pedcompra_item", "inner join genero on modelo.cod_genero=genero.codigo")
        tabelas_SELECT_inserirjoin(tb_select_joins, "pedcompra_item", "inner join categoria on modelo.cod_categoria=categoria.codigo")

        ' The two conditions together give an inclusive range on the delivery date: for example,
        ' the first to the last day of a month both count.
        tabelas_SELECT_inserirwhere(tb_select_where, "pedcompra_item", "pedcompra.dtentrega", "Date", 0, dtinicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tb_select_where, "pedcompra_item", "pedcompra.dtentrega", "Date", 0, dtfinal, "", 0, False, "<=")

        If n_categoria <> 0 Then
            ' For example, choosing category 5 adds modelo.cod_categoria = 5. The date argument is
            ' unused for this Int condition and is passed only to fill the parameter.
            tabelas_SELECT_inserirwhere(tb_select_where, "pedcompra_item", "modelo.cod_categoria", "Int", n_categoria, Today, "", 0, False, "=")
        End If

        tabelas_SELECT_inserirorder(tb_select_order, "pedcompra_item", "pedcompra.dtentrega")
        tabelas_SELECT_inserirorder(tb_select_order, "pedcompra_item", "pedcompra.codigopedido")

        ' Every selected column is grouped, so items of the same order and model that share the
        ' same prices and descriptions collapse into one row. The group list uses raw column
        ' names, not the select aliases.
        tabelas_SELECT_inserirgroup(tb_select_group, "pedcompra_item", "pedcompra.codigopedido")
        tabelas_SELECT_inserirgroup(tb_select_group, "pedcompra_item", "pedcompra.codigo")
        tabelas_SELECT_inserirgroup(tb_select_group, "pedcompra_item", "pedcompra.dtentrega")
        tabelas_SELECT_inserirgroup(tb_select_group, "pedcompra_item", "fornecedor.fantasia")
        tabelas_SELECT_inserirgroup(tb_select_group, "pedcompra_item", "modelo.codigo,modelo.descricao")
        tabelas_SELECT_inserirgroup(tb_select_group, "pedcompra_item", "modelo_cor.precocusto")
        tabelas_SELECT_inserirgroup(tb_select_group, "pedcompra_item", "modelo_cor.precovenda")
        tabelas_SELECT_inserirgroup(tb_select_group, "pedcompra_item", "marca.descricao")
        tabelas_SELECT_inserirgroup(tb_select_group, "pedcompra_item", "grupo.descricao")
        tabelas_SELECT_inserirgroup(tb_select_group, "pedcompra_item", "genero.descricao")
        tabelas_SELECT_inserirgroup(tb_select_group, "pedcompra_item", "categoria.descricao")

        ' Column filters are cleared so that an old filter does not hide rows of the new result.
        GridView1.ClearColumnsFilter()

        tbPedidos.Rows.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbPedidos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb_select_tabelas, tb_select_colunas, tb_select_where, tb_select_joins, tb_select_order, tb_select_group)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                tbPedidos = ws.select_tabelas_padrao_unica(wn_wregcliente, tb_select_tabelas, tb_select_colunas, tb_select_where, tb_select_joins, tb_select_order, tb_select_group)
            End If

            fechar_aguardando()

            ' Rebinding replaces the whole result. On an error the old binding stays and only the
            ' message is shown.
            ComprascategoriaBindingSource.DataSource = tbPedidos

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' Only enables or disables the lookup. The query decides the filter from
        ' RadioGroup1.EditValue itself.
        If RadioGroup1.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

    Private Sub navEstoque_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEstoque.LinkClicked
        ' Stops quietly when no valid grid row is focused.
        If linha_valida(GridView1) = False Then Exit Sub

        ' The row comes from tbPedidos at the index wn_linhadev gives for GridView1, so the column
        ' names read here must match the select aliases.
        Dim mydr As DataRow = tbPedidos.Rows(wn_linhadev(GridView1))

        stModelo.cod_modelo = mydr("codigo_modelo")
        stModelo.descr_modelo = mydr("modelo_descricao")
        stModelo.descr_marca = mydr("marca_descricao")
        stModelo.descr_genero = mydr("genero_descricao")
        stModelo.descr_categoria = mydr("categoria_descricao")

        mydr = Nothing

        ' Disposed before showing so the stock form is rebuilt from the stModelo values just set.
        frmEstoque.Dispose()
        frmEstoque.ShowDialog()
    End Sub

    Private Sub navPedido_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPedido.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub

        Dim mydr As DataRow = tbPedidos.Rows(wn_linhadev(GridView1))

        stPedido.codigo = mydr("codigo")
        ' Cleared before the dialog opens. The order form gets view-only, non-store settings and
        ' the supplier name through the shared structures.
        stPedido.confirma = False
        stFornecedor.fantasia = mydr("fantasia")
        stPedido.somentevisualizar = True
        stPedido.baseloja = False

        mydr = Nothing

        frmPedidoCompra.ShowDialog()
    End Sub

    Private Sub navFotos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFotos.LinkClicked
        ' The folder configuration is checked first, then the photo path, and only then the grid
        ' row, so configuration problems are reported even with no row selected.
        If verifica_nomes_pastas_digitais() = False Then
            erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Exit Sub
        End If

        If stDigital.pasta_fotos = "" Then
            mensagem("Atenção!", "Para utilizar o arquivo digital de fotos, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
            Exit Sub
        End If

        If linha_valida(GridView1) = False Then Exit Sub

        Dim mydr As DataRow = tbPedidos.Rows(wn_linhadev(GridView1))
        stModelo.cod_modelo = mydr("codigo_modelo")
        stModelo.descr_modelo = mydr("modelo_descricao")
        stModelo.descr_marca = mydr("marca_descricao")
        stModelo.descr_genero = mydr("genero_descricao")
        stModelo.descr_categoria = mydr("categoria_descricao")
        mydr = Nothing

        ' Set before opening because the photos form reads stDigital, like the other dialogs that
        ' read shared state.
        stDigital.so_exibir = True

        frmDigitalFotos.Dispose()
        frmDigitalFotos.ShowDialog()
    End Sub


    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints or exports the grid as currently shown, under the title "Compras por Categoria".
        botao_imprimir(GridControl1, GridView1, "Compras por Categoria", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves the current column layout under the form's name, the same key restored at load.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
