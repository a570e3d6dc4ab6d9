''' <summary>
''' Lists the items of one purchase order, together with their store, in a grid that can be printed
''' and whose layout can be saved or deleted. On load, the form restores the saved grid layout and
''' shows the order code from stPedido and the supplier's trade name from stFornecedor. It then
''' describes a SELECT as six DataTables and sends that description to either WebServiceLocal or a
''' SOAP proxy, depending on wc_tipoacesso. The returned table is stored in tbProdutos and bound to
''' the grid through ListaparafornecedorBindingSource. If loading fails or returns no rows, the form
''' disposes itself.
''' </summary>
Public Class frmListagemPedidoFornecedor
    ''' <summary>
    ''' Holds the item rows from the last query. Each successful load replaces this object with the
    ''' table the service returned.
    ''' </summary>
    Dim tbProdutos As New DataTable

    Private Sub frmListagemPedidoFornecedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Rotinas.carregar_layout_grid(GridView1, Me.Name)
        LabelControl1.Text = stPedido.codigopedido
        LabelControl2.Text = stFornecedor.fantasia
        ' A False result means a message has already been shown, so the form closes instead of
        ' staying open with an empty grid.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the query ran and returned a non-empty table, which is then bound to
    ''' the grid. An exception or an empty result shows a message and returns False.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim wheres As New DataTable("where")
        Dim order_by As New DataTable("order")
        Dim group_by As New DataTable("group")

        ' All six description tables are set up here before any of the insert calls below fill
        ' them.
        tabelas_SELECT_criar(tabelas, campos, join, wheres, order_by, group_by)

        tabelas_SELECT_inserirtabela(tabelas, "pedcompra_item", "pedcompra_item", 0)

        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "produto.codbarras")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "produto.sku")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "modelo.descricao")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "modelo_cor.cor_aux")
        ' The aliases keep the several "descricao" columns from tamanho, marca, genero and
        ' categoria apart in the result.
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "tamanho.descricao as descricao_tamanho")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "genero.descricao as descricao_genero")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "categoria.descricao as descricao_categoria")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "pedcompra_item.qtde")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "loja.cnpj")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "pedcompra_item.precovenda")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "loja.fantasia")

        tabelas_SELECT_inserirjoin(join, "pedcompra_item", "inner join produto on pedcompra_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(join, "pedcompra_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(join, "pedcompra_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(join, "pedcompra_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(join, "pedcompra_item", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(join, "pedcompra_item", "inner join genero on modelo.cod_genero=genero.codigo")
        tabelas_SELECT_inserirjoin(join, "pedcompra_item", "inner join categoria on modelo.cod_categoria=categoria.codigo")
        tabelas_SELECT_inserirjoin(join, "pedcompra_item", "inner join loja on pedcompra_item.cod_loja=loja.codigo")

        ' Restricts the items to the current order by comparing cod_pedcompra, as an Int, with
        ' stPedido.codigo using "=".
        tabelas_SELECT_inserirwhere(wheres, "pedcompra_item", "cod_pedcompra", "Int", stPedido.codigo, Today, "", 0, False, "=")

        ' Rows are sorted by store, model, colour and size, and finally by item code to give a
        ' fixed order among rows that otherwise tie.
        tabelas_SELECT_inserirorder(order_by, "pedcompra_item", "loja.fantasia")
        tabelas_SELECT_inserirorder(order_by, "pedcompra_item", "modelo.descricao")
        tabelas_SELECT_inserirorder(order_by, "pedcompra_item", "modelo_cor.cor_aux")
        tabelas_SELECT_inserirorder(order_by, "pedcompra_item", "tamanho.descricao")
        tabelas_SELECT_inserirorder(order_by, "pedcompra_item", "pedcompra_item.codigo")

        tbProdutos.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" uses WebServiceLocal. Any other value goes through the SOAP client
            ' from criar_obj_web(0). Both paths receive the same arguments.
            If wc_tipoacesso = "D" Then
                tbProdutos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, join, order_by, group_by)
            Else
                Dim proxy As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client constructed just above is replaced by the object from
                ' criar_obj_web(0), cast to the SOAP client type.
                proxy = CType(criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                tbProdutos = proxy.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, join, order_by, group_by)
            End If
            Rotinas.fechar_aguardando()

            ' The check runs after the wait indicator is closed, so the error message is not
            ' hidden behind it.
            If tb_Vazia(tbProdutos) = True Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                ListaparafornecedorBindingSource.DataSource = tbProdutos
                Return True
            End If

        Catch ex As Exception
            ' Closes the wait indicator on the error path as well, since the exception may have
            ' skipped the normal close.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid as currently laid out, under a fixed report title.
        Call ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Relatório de Produtos para Fornecedor", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Layouts are keyed by Me.Name, so a layout saved here is the one the load handler
        ' restores next time.
        Rotinas.salvar_layout_grid(GridView1, Me.Name, True)
    End Sub
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub
End Class
