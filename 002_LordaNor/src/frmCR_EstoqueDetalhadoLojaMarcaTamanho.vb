' Builds a stock report listing each product size, filtered by store and by brand or supplier, and
' shows it in a grid. On load it restores the saved grid layout, sets the default options and
' fetches the lookup tables in one request, either from a local service or from a SOAP web service
' chosen by the access type. If that fetch fails the form disposes itself. The search button
' describes a SELECT in six DataTables (tables, fields, joins, where, order, group), sends it to
' the same kind of service and binds the returned table to the grid. Printing, exiting and saving
' or deleting the layout call shared helpers.
Imports DevExpress.Utils.Drawing
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports DevExpress.Sparkline.Core
Imports System.Management

Public Class frmCR_EstoqueDetalhadoLojaMarcaTamanho
    ''' <summary>
    ''' Holds the lookup tables. The binding sources and the default combo values read from it by
    ''' table name.
    ''' </summary>
    Dim dsTabelas As New DataSet
    ''' <summary>
    ''' Holds the result of the last search. The service call replaces the whole instance, so
    ''' clearing it only empties the table the grid is still bound to.
    ''' </summary>
    Dim tbestoque_por_marca As New DataTable

    Private Sub frmCR_EstoqueDetalhadoLojaMarcaTamanho_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' carregar layout

        Call carregar_layout_grid(GridView1, Me.Name)



        ' Default is a single store with the store combo enabled and the brand filter showing.
        optLoja.EditValue = 1
        cmbLoja.Enabled = True

        fraMarca.Visible = True
        fraFornecedor.Visible = False
        optFiltro.EditValue = 1 'marca
        cmbMarca.Enabled = True

        ' Runs after the defaults are set, because it assigns the initial combo values. On failure
        ' the form is disposed and loading stops.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If


    End Sub


    ''' <summary>
    ''' Asks for seven lookup tables in one call, each with its columns and sort order. Returns
    ''' False when the service returns no tables or when any step throws, including the combo
    ''' defaults.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        Dim tbpedido_select As New dsApoio.TabelasSelectDataTable


        ' tb apoio
        inserir_pedido_select(tbpedido_select, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "fantasia", "", "")
        inserir_pedido_select(tbpedido_select, "marca", "marca", "*", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(tbpedido_select, "grupo", "grupo", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido_select, "genero", "genero", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido_select, "categoria", "categoria", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido_select, "colecao", "colecao", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido_select, "fornecedor", "fornecedor", "codigo,fantasia", "", 0, "", 0, "fantasia", "", "")


        dsTabelas.Tables.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly. Any other type uses the SOAP client
            ' returned by criar_obj_web, which replaces the instance just created.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tbpedido_select)
            Else
                Dim webnv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webnv = criar_obj_web(0)
                dsTabelas = webnv.carrega_lista_tabelas(wn_wregcliente, tbpedido_select)
            End If
            fechar_aguardando()

            ' Lookups by name below rely on the names given in the request list, such as "loja"
            ' and "marca".
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            FornecedorBindingSource.DataSource = dsTabelas.Tables("fornecedor")
            GrupoBindingSource.DataSource = dsTabelas.Tables("grupo")
            GeneroBindingSource.DataSource = dsTabelas.Tables("genero")
            CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")
            ColecaoBindingSource.DataSource = dsTabelas.Tables("colecao")

            ' The first row becomes the default selection, so it is the first store, brand or
            ' supplier in the requested order. An empty table throws here, and the Catch reports
            ' it and returns False.
            cmbLoja.EditValue = dsTabelas.Tables("loja").Rows(0)("codigo")
            cmbMarca.EditValue = dsTabelas.Tables("marca").Rows(0)("codigo")
            cmbFornecedor.EditValue = dsTabelas.Tables("fornecedor").Rows(0)("codigo")


            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Option 1 queries one chosen store. Any other value sums stock over all stores, so the combo
    ''' is not used.
    ''' </summary>
    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Option 1 filters by brand and option 2 by supplier. Option 3 hides both frames, and the
    ''' search then adds no WHERE condition.
    ''' </summary>
    Private Sub optFiltro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optFiltro.SelectedIndexChanged
        Select Case optFiltro.EditValue
            Case 1 ' por marca
                fraMarca.Visible = True
                fraFornecedor.Visible = False
            Case 2 ' por fornecedor
                fraMarca.Visible = False
                fraFornecedor.Visible = True
            Case 3 ' todos
                fraMarca.Visible = False
                fraFornecedor.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Reads the store code for every search, even when all stores are summed.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        Dim scod_loja As String = cmbLoja.EditValue.ToString
        ' Holds the brand code or the supplier code, depending on the filter option.
        Dim ncod_marca As Integer = 0

        Dim tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroupby As DataTable
        tbtabelas = New DataTable("tabelas")
        tbcampos = New DataTable("campos")
        tbjoin = New DataTable("join")
        tbwhere = New DataTable("where")
        tborder = New DataTable("order")
        tbgroupby = New DataTable("group")

        Call tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroupby)

        ' select produto
        Call tabelas_SELECT_inserirtabela(tbtabelas, "produto", "produto", 0)
        Call tabelas_SELECT_inserircampos(tbcampos, "produto", "produto.codEAN")
        Call tabelas_SELECT_inserircampos(tbcampos, "produto", "produto.codbarras")
        Call tabelas_SELECT_inserircampos(tbcampos, "produto", "produto.codproprio")
        Call tabelas_SELECT_inserircampos(tbcampos, "produto", "modelo.descricao")
        Call tabelas_SELECT_inserircampos(tbcampos, "produto", "modelo.cod_marca")
        Call tabelas_SELECT_inserircampos(tbcampos, "produto", "modelo.cod_grupo")
        Call tabelas_SELECT_inserircampos(tbcampos, "produto", "modelo.cod_genero")
        Call tabelas_SELECT_inserircampos(tbcampos, "produto", "modelo.cod_categoria")
        Call tabelas_SELECT_inserircampos(tbcampos, "produto", "modelo.cod_colecao")
        Call tabelas_SELECT_inserircampos(tbcampos, "produto", "modelo_cor.cor_aux")
        Call tabelas_SELECT_inserircampos(tbcampos, "produto", "tamanho.descricao as tamanho_descricao")
        Call tabelas_SELECT_inserircampos(tbcampos, "produto", "tamanho.ordem")
        ' With one store there is at most one stock row per product, so the raw quantity is used,
        ' and isnull turns a missing row into 0. Across all stores the quantities are summed. For
        ' example, 3 in one store and 2 in another gives 5.
        If optLoja.EditValue = 1 Then
            Call tabelas_SELECT_inserircampos(tbcampos, "produto", "isnull(estoque.qtde,0) as qtd_estoque")
        Else
            Call tabelas_SELECT_inserircampos(tbcampos, "produto", "sum(isnull(estoque.qtde,0)) as qtd_estoque")
        End If
        Call tabelas_SELECT_inserircampos(tbcampos, "produto", "modelo_cor.precovenda")
        Call tabelas_SELECT_inserircampos(tbcampos, "produto", "modelo_cor.precocusto")

        ' joins
        Call tabelas_SELECT_inserirjoin(tbjoin, "produto", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        Call tabelas_SELECT_inserirjoin(tbjoin, "produto", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Call tabelas_SELECT_inserirjoin(tbjoin, "produto", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        Call tabelas_SELECT_inserirjoin(tbjoin, "produto", "inner join marca on modelo.cod_marca=marca.codigo")
        If optLoja.EditValue = 1 Then
            ' The store condition sits in the join, not in WHERE, so products with no stock in
            ' that store still appear with quantity 0. Val then CLng turns the code text into a
            ' number, e.g. "12" gives 12.
            Call tabelas_SELECT_inserirjoin(tbjoin, "produto", "left join estoque on produto.codigo=estoque.cod_produto and estoque.cod_loja=" & CLng(Val(scod_loja)).ToString())
        Else
            Call tabelas_SELECT_inserirjoin(tbjoin, "produto", "left join estoque on produto.codigo=estoque.cod_produto")
        End If


        ' Filter 3 falls through with no condition, so every product is returned.
        Select Case optFiltro.EditValue
            Case 1 ' MARCA
                ncod_marca = cmbMarca.EditValue
                Call tabelas_SELECT_inserirwhere(tbwhere, "produto", "modelo.cod_marca", "Int", ncod_marca, Today, "", 0.0F, False, "=")
            Case 2 ' FORNECEDOR
                ncod_marca = cmbFornecedor.EditValue
                ' Matches products whose brand has the chosen supplier as its default supplier.
                Call tabelas_SELECT_inserirwhere(tbwhere, "produto", "marca.cod_fornecedorpadrao", "Int", ncod_marca, Today, "", 0.0F, False, "=")
        End Select

        ' In the all-stores query every selected field except the sum must be grouped. A field
        ' added to the SELECT for this option must also be added here. The size is grouped by its
        ' column, not by its alias.
        If optLoja.EditValue = 2 Then
            ' group
            Call tabelas_SELECT_inserirgroup(tbgroupby, "produto", "produto.codEAN")
            Call tabelas_SELECT_inserirgroup(tbgroupby, "produto", "produto.codbarras")
            Call tabelas_SELECT_inserirgroup(tbgroupby, "produto", "produto.codproprio")
            Call tabelas_SELECT_inserirgroup(tbgroupby, "produto", "modelo.descricao")
            Call tabelas_SELECT_inserirgroup(tbgroupby, "produto", "modelo.cod_marca")
            Call tabelas_SELECT_inserirgroup(tbgroupby, "produto", "modelo.cod_grupo")
            Call tabelas_SELECT_inserirgroup(tbgroupby, "produto", "modelo.cod_genero")
            Call tabelas_SELECT_inserirgroup(tbgroupby, "produto", "modelo.cod_categoria")
            Call tabelas_SELECT_inserirgroup(tbgroupby, "produto", "modelo.cod_colecao")
            Call tabelas_SELECT_inserirgroup(tbgroupby, "produto", "modelo_cor.cor_aux")
            Call tabelas_SELECT_inserirgroup(tbgroupby, "produto", "tamanho.descricao")
            Call tabelas_SELECT_inserirgroup(tbgroupby, "produto", "tamanho.ordem")
            Call tabelas_SELECT_inserirgroup(tbgroupby, "produto", "modelo_cor.precovenda")
            Call tabelas_SELECT_inserirgroup(tbgroupby, "produto", "modelo_cor.precocusto")
        End If

        ' Sorts by model, then color, then the size's ordem, so sizes follow their defined order
        ' rather than alphabetical order.
        Call tabelas_SELECT_inserirorder(tborder, "produto", "modelo.descricao")
        Call tabelas_SELECT_inserirorder(tborder, "produto", "modelo_cor.cor_aux")
        Call tabelas_SELECT_inserirorder(tborder, "produto", "tamanho.ordem")


        ' Empties the previous result first, so a failed or empty search leaves the grid showing
        ' no rows.
        tbestoque_por_marca.Rows.Clear()
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbestoque_por_marca = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroupby)
            Else
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(5)
                tbestoque_por_marca = web.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroupby)
            End If
            fechar_aguardando()

            ' An empty result is reported as an error, and the binding source keeps the emptied
            ' table.
            If tb_Vazia(tbestoque_por_marca) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            EstoquelojamarcatamanhoBindingSource.DataSource = tbestoque_por_marca

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid as currently laid out, under the report title.
        botao_imprimir(GridControl1, GridView1, "Relatório de Estoque Detalhado por Loja/Marca/Tamanho", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under the form name, the same key used when loading it on open.
        Call salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Call excluir_layout_grid(Me.Name, True)
    End Sub
End Class
