' Lists purchase-order items (model, colour, supplier, store, cost and sale price, delivery date)
' and lets the user filter them by delivery-date range and, optionally, by category. On load the
' grid layout is restored and the date range is seeded from Today. carregar_dataset then fetches
' the lookup tables and a first item query, either through WebServiceLocal when wc_tipoacesso is
' "D" or through a SOAP client otherwise. The search button rebuilds the same query with date and
' category conditions and rebinds the grid. The navbar links copy the focused row from tbPedidos,
' plus descriptions looked up in dsTabelas, into shared structures before opening other forms as
' dialogs, so both fields must already be loaded.
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports DevExpress.XtraEditors.Controls
Public Class frmCR_CompraDetalhadaLoja
    ''' <summary>
    ''' Holds the lookup tables under the names given to inserir_pedido_select ("categoria",
    ''' "marca", "loja", "genero", "grupo"); they feed the binding sources and the description
    ''' lookups in the navbar handlers.
    ''' </summary>
    Dim dsTabelas As New DataSet
    ''' <summary>
    ''' Current query result; the navbar handlers index it with the focused grid row, so it must be
    ''' the same table the grid shows.
    ''' </summary>
    Dim tbPedidos As New DataTable
    Private Sub frmCR_CompraDetalhadaLoja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call carregar_layout_grid(GridView1, Me.Name)

        ' The delivery filter defaults to a range derived from Today; the user can change it
        ' directly or through the period dialog.
        dtEntrega1.DateTime = primeiro_dia(Today)
        dtEntrega2.DateTime = ultimo_dia(Today)

        ' Radio value 1 means "filter by category", so the category lookup starts enabled.
        RadioGroup1.EditValue = 1
        LookUpEdit1.Enabled = True

        ' On failure carregar_dataset has already shown the error, so the form only disposes
        ' itself and stops before touching any table.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Preselects the first category returned, ordered by codigo; this needs at least one row
        ' in the categoria table.
        LookUpEdit1.EditValue = dsTabelas.Tables("categoria").Rows(0).Item("codigo")

    End Sub
    ''' <summary>
    ''' Requests the lookup tables and an initial item query from the server and binds them; returns
    ''' True only when the server returned tables and the bindings were set.
    ''' </summary>
    Function carregar_dataset() As Boolean
        ' BUSCA DESCRIÇÕES NO SERVIDOR
        Dim tbtabelas As New dsApoio.TabelasSelectDataTable

        ' Each call adds one request row; the second argument is the name the table comes back
        ' under, which later code reads through dsTabelas.Tables(...).
        inserir_pedido_select(tbtabelas, "categoria", "categoria", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbtabelas, "marca", "marca", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbtabelas, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbtabelas, "genero", "genero", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbtabelas, "grupo", "grupo", "*", "", 0, "", 0, "codigo", "", "")

        ' These six tables describe the parts of a single SELECT (tables, fields, joins, where,
        ' order, group); tabelas_SELECT_criar prepares them, and the following calls add rows to
        ' each.
        Dim tbTabelasTabelas As New DataTable("tabelas")
        Dim tbTabelasCampos As New DataTable("campos")
        Dim tbTabelasJoin As New DataTable("join")
        Dim tbTabelasWhere As New DataTable("where")
        Dim tbTabelasOrder As New DataTable("order")
        Dim tbTabelasGroup As New DataTable("group")

        tabelas_SELECT_criar(tbTabelasTabelas, tbTabelasCampos, tbTabelasJoin, tbTabelasWhere, tbTabelasOrder, tbTabelasGroup)
        tabelas_SELECT_inserirtabela(tbTabelasTabelas, "pedcompra_item", "pedcompra_item", 0)
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "pedcompra.codigo")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "modelo.cod_marca")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "pedcompra_item.cod_loja")
        ' The aliases codigo_modelo and descricao_modelo are the column names read by the navbar
        ' handlers, so renaming them here breaks those handlers.
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "modelo.codigo as codigo_modelo")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "pedcompra.dtentrega")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "pedcompra.codigopedido")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "modelo.cod_categoria")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "modelo.cod_grupo")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "modelo.cod_genero")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "pedcompra_item.precocusto")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "pedcompra_item.precovenda")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "fornecedor.fantasia")

        ' All four joins are inner joins, so an item with no matching order, supplier, model or
        ' colour row does not appear.
        tabelas_SELECT_inserirjoin(tbTabelasJoin, "pedcompra_item", "inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo")
        tabelas_SELECT_inserirjoin(tbTabelasJoin, "pedcompra_item", "inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo")
        tabelas_SELECT_inserirjoin(tbTabelasJoin, "pedcompra_item", "inner join modelo on pedcompra_item.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tbTabelasJoin, "pedcompra_item", "inner join modelo_cor on pedcompra_item.cod_modelocor=modelo_cor.codigo")

        ' The initial query has no date condition and passes -1 as the category value; the date
        ' range is applied only by the search button.
        tabelas_SELECT_inserirwhere(tbTabelasWhere, "pedcompra_item", "modelo.cod_categoria", "Int", -1, Today, "", 0, False, "=")

        tabelas_SELECT_inserirorder(tbTabelasOrder, "pedcompra_item", "pedcompra.dtentrega")
        tabelas_SELECT_inserirorder(tbTabelasOrder, "pedcompra_item", "pedcompra.codigopedido")

        ' Cleared before the request, so if the call throws, the form holds no tables left over
        ' from an earlier load.
        dsTabelas.Tables.Clear()
        tbPedidos.Rows.Clear()

        Try
            exibir_aguardando()
            ' Both routes make the same two calls with the same arguments; only the object that
            ' serves them differs.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tbtabelas)
                tbPedidos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelasTabelas, tbTabelasCampos, tbTabelasWhere, tbTabelasJoin, tbTabelasOrder, tbTabelasGroup)
            Else
                Dim nWs As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                nWs = criar_obj_web(0)
                dsTabelas = nWs.carrega_lista_tabelas(wn_wregcliente, tbtabelas)
                tbPedidos = nWs.select_tabelas_padrao_unica(wn_wregcliente, tbTabelasTabelas, tbTabelasCampos, tbTabelasWhere, tbTabelasJoin, tbTabelasOrder, tbTabelasGroup)
            End If
            fechar_aguardando()
            ' Only the lookup dataset is checked for emptiness; an empty tbPedidos is still bound
            ' and shows an empty grid.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ComprasdetalhadoBindingSource.DataSource = tbPedidos
            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            GrupoBindingSource.DataSource = dsTabelas.Tables("grupo")
            GeneroBindingSource.DataSource = dsTabelas.Tables("genero")
            CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")
            Return True
        Catch ex As Exception
            ' Closes the wait indicator on the error path as well, since the call on the success
            ' path is skipped when the request throws.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds the item query from the current filter controls and rebinds the grid with the
    ''' result.
    ''' </summary>
    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        Dim nCategoria As Integer = 0
        ' The category is used only while radio value 1 is selected; otherwise nCategoria stays 0
        ' and no category condition is added.
        If RadioGroup1.EditValue = 1 Then
            nCategoria = LookUpEdit1.EditValue
        End If
        Dim dtEntrega_1 As Date = dtEntrega1.DateTime
        Dim dtEntrega_2 As Date = dtEntrega2.DateTime

        Dim tbTabelasTabelas As New DataTable("tabelas")
        Dim tbTabelasCampos As New DataTable("campos")
        Dim tbTabelasJoin As New DataTable("join")
        Dim tbTabelasWhere As New DataTable("where")
        Dim tbTabelasOrder As New DataTable("order")
        Dim tbTabelasGroup As New DataTable("group")

        tabelas_SELECT_criar(tbTabelasTabelas, tbTabelasCampos, tbTabelasJoin, tbTabelasWhere, tbTabelasOrder, tbTabelasGroup)
        tabelas_SELECT_inserirtabela(tbTabelasTabelas, "pedcompra_item", "pedcompra_item", 0)
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "pedcompra.codigo")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "modelo.cod_marca")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "pedcompra_item.cod_loja")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "modelo.codigo as codigo_modelo")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "pedcompra.dtentrega")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "pedcompra.codigopedido")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "modelo.cod_categoria")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "modelo.cod_grupo")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "modelo.cod_genero")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "pedcompra_item.precocusto")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "pedcompra_item.precovenda")
        tabelas_SELECT_inserircampos(tbTabelasCampos, "pedcompra_item", "fornecedor.fantasia")

        tabelas_SELECT_inserirjoin(tbTabelasJoin, "pedcompra_item", "inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo")
        tabelas_SELECT_inserirjoin(tbTabelasJoin, "pedcompra_item", "inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo")
        tabelas_SELECT_inserirjoin(tbTabelasJoin, "pedcompra_item", "inner join modelo on pedcompra_item.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tbTabelasJoin, "pedcompra_item", "inner join modelo_cor on pedcompra_item.cod_modelocor=modelo_cor.codigo")

        ' The two conditions bound the delivery date on both sides, so a range from the 1st to the
        ' 30th includes items delivered on either of those days.
        tabelas_SELECT_inserirwhere(tbTabelasWhere, "pedcompra_item", "pedcompra.dtentrega", "Date", 0, dtEntrega_1, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tbTabelasWhere, "pedcompra_item", "pedcompra.dtentrega", "Date", 0, dtEntrega_2, "", 0, False, "<=")

        ' Example: radio value 1 with category 3 selected adds "modelo.cod_categoria = 3"; with
        ' the other radio option only the two date conditions remain.
        If nCategoria <> 0 Then
            tabelas_SELECT_inserirwhere(tbTabelasWhere, "pedcompra_item", "modelo.cod_categoria", "Int", nCategoria, Today, "", 0, False, "=")
        End If
        tabelas_SELECT_inserirorder(tbTabelasOrder, "pedcompra_item", "pedcompra.dtentrega")
        tabelas_SELECT_inserirorder(tbTabelasOrder, "pedcompra_item", "pedcompra.codigopedido")

        ' Clears the grid's column filters so that filters set on the previous result cannot hide
        ' rows of the new one.
        GridView1.ClearColumnsFilter()

        ' Empties the table currently bound to the grid, so when the request throws, the grid
        ' shows nothing from the previous search.
        tbPedidos.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbPedidos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelasTabelas, tbTabelasCampos, tbTabelasWhere, tbTabelasJoin, tbTabelasOrder, tbTabelasGroup)
            Else
                Dim nWs As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                nWs = criar_obj_web(0)
                tbPedidos = nWs.select_tabelas_padrao_unica(wn_wregcliente, tbTabelasTabelas, tbTabelasCampos, tbTabelasWhere, tbTabelasJoin, tbTabelasOrder, tbTabelasGroup)
            End If
            fechar_aguardando()
            ' An empty result is reported as an error, and the binding source is left unchanged.
            If tb_Vazia(tbPedidos) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            ComprasdetalhadoBindingSource.DataSource = tbPedidos
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the category lookup usable only while the category filter (value 1) is selected.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioGroup1.SelectedIndexChanged
        If RadioGroup1.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

    Private Sub navEstoque_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEstoque.LinkClicked
        ' Nothing happens without a valid focused row; the row index into tbPedidos comes from
        ' wn_linhadev for that grid.
        If linha_valida(GridView1) = False Then Exit Sub
        With tbPedidos.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("descricao_modelo")

            ' find_dataset maps each code in the row to its descricao in the matching lookup
            ' table, giving stock view text without another server call.
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))
        End With

        ' With a default form instance, Dispose followed by ShowDialog opens a newly created form,
        ' so it reads the stModelo values just set.
        frmEstoque.Dispose()
        frmEstoque.ShowDialog()
    End Sub

    Private Sub navPedido_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPedido.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        With tbPedidos.Rows(wn_linhadev(GridView1))
            ' "codigo" is pedcompra.codigo from the query, and "fantasia" is the supplier's
            ' fantasia column.
            stPedido.codigo = .Item("codigo")
            stPedido.confirma = False
            stFornecedor.fantasia = .Item("fantasia")
            ' The order form is opened for viewing only, with confirma reset beforehand.
            stPedido.somentevisualizar = True
            stPedido.baseloja = False
        End With
        frmPedidoCompra.ShowDialog()
    End Sub

    Private Sub navFotos_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFotos.LinkClicked
        ' The digital-folder setup is checked before the row is read, so a missing configuration
        ' stops the action with a message and leaves stModelo unchanged.
        If verifica_nomes_pastas_digitais() = False Then
            erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Exit Sub
        End If
        If stDigital.pasta_fotos = "" Then
            mensagem("Atenção!", "Para utilizar o arquivo digital de fotos, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
            Exit Sub
        End If

        If linha_valida(GridView1) = False Then Exit Sub
        With tbPedidos.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("descricao_modelo")

            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))
        End With
        ' Puts the photo form in display-only mode; it is disposed first so it is rebuilt with the
        ' new stModelo.
        stDigital.so_exibir = True
        frmDigitalFotos.Dispose()
        frmDigitalFotos.ShowDialog()
    End Sub

    Private Sub fraMesAnoPeriodo_CustomButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraMesAnoPeriodo.CustomButtonClick
        ' Seeds the period dialog with the current range; the dialog reports acceptance by setting
        ' stPegaData.confirma.
        stPegaData.inicio = dtEntrega1.DateTime
        stPegaData.final = dtEntrega2.DateTime
        stPegaData.confirma = False
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()

        ' The range is copied back only when confirmed, so cancelling leaves both date editors as
        ' they were.
        If stPegaData.confirma Then
            dtEntrega1.DateTime = stPegaData.inicio
            dtEntrega2.DateTime = stPegaData.final
        End If
    End Sub

    Private Sub navImprimir_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' configurações para realizar exportação
        botao_imprimir(GridControl1, GridView1, "Compras Detalhadas por Loja", True)
    End Sub

    Private Sub navSair_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing disposes the form, so reopening it goes through Load and fetches everything
        ' again.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSalvarLayout.Click
        ' Saves under Me.Name, the same key Load passes to carregar_layout_grid, so the saved
        ' layout is restored on the next open.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExcluirLayout.Click
        ' Deletes the layout stored under this form's name; Load then has no saved layout to
        ' restore for it.
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
