''' <summary>
''' Lists the items of the banca selected in frmBancas and offers actions on the selected grid row.
''' On load it reads that row's codigo and cod_loja, describes a SELECT as six DataTables, and
''' fetches the rows through WebServiceLocal or a SOAP client, depending on wc_tipoacesso. The
''' result, tbBancaProdutos, feeds the grid's binding source. The stock and last-receipt actions
''' later read it at the grid's current row. The grid layout is loaded under the form's name on open
''' and can be saved or deleted under the same name.
''' </summary>
Public Class frmBancaProdutos

    ''' <summary>
    ''' Replaced wholesale by each successful load. Handlers index it with
    ''' Rotinas.wn_linhadev(GridView1), so its columns are the aliases chosen in carrega_dataset.
    ''' </summary>
    Private tbBancaProdutos As New DataTable
    ''' <summary>
    ''' Set at load from the frmBancas selection; it is the only filter of the item query.
    ''' </summary>
    Private wn_codbanca As Integer
    ''' <summary>
    ''' Also set at load; it restricts the last-receipt query to this banca's store.
    ''' </summary>
    Private wn_codloja As Integer

    Private Sub frmBancaProdutos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Rotinas.carregar_layout_grid(Me.GridView1, Me.Name)
        ' Both codes come from the row currently selected in frmBancas, so that form's table and
        ' grid must already hold a valid selection when this form opens.
        wn_codbanca = frmBancas.tbBanca_cabec.Rows(Rotinas.wn_linhadev(frmBancas.GridView1))("codigo")
        wn_codloja = frmBancas.tbBanca_cabec.Rows(Rotinas.wn_linhadev(frmBancas.GridView1))("cod_loja")
        ' On failure the form disposes itself inside Load, so it never stays open with an empty
        ' grid.
        If carrega_dataset() = False Then
            Dispose()
            Exit Sub
        End If
    End Sub

    Public Function carrega_dataset() As Boolean
        Dim tbTabela As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        ' Gives the six description tables their structure; every insert call below writes into
        ' them.
        Rotinas.tabelas_SELECT_criar(tbTabela, tbCampos, tbJoin, tbwhere, tborder, tbgroup)

        Rotinas.tabelas_SELECT_inserirtabela(tbTabela, "banca_item", "banca_item", 0)
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "banca_item", "produto.codbarras")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "banca_item", "marca.descricao as marca_descricao")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "banca_item", "modelo.descricao as modelo_descricao")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "banca_item", "modelo_cor.cor_aux")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "banca_item", "tamanho.descricao as tamanho_descricao")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "banca_item", "banca_item.precobruto")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "banca_item", "banca_item.precoliquido")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "banca_item", "modelo_cor.precocusto")
        ' Products with no matching estoque row still appear through the left join and show 0 here
        ' instead of null.
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "banca_item", "isnull(estoque.qtde,0) as qtdestoque")
        ' The stock action reads this column and the two description aliases above by name.
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "banca_item", "modelo.codigo as codigo_modelo")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "banca_item", "produto.codigo as codigo_produto")

        Rotinas.tabelas_SELECT_inserirjoin(tbJoin, "banca_item", "inner join banca_cabec on banca_item.cod_banca=banca_cabec.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(tbJoin, "banca_item", "inner join produto on banca_item.cod_produto=produto.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(tbJoin, "banca_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(tbJoin, "banca_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(tbJoin, "banca_item", "inner join marca on modelo.cod_marca=marca.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(tbJoin, "banca_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        ' The join uses the banca's own store, so stock is per store. For example, a product
        ' stocked only in another store still appears, with qtdestoque 0.
        Rotinas.tabelas_SELECT_inserirjoin(tbJoin, "banca_item", "left join estoque on (produto.codigo=estoque.cod_produto and banca_cabec.cod_loja=estoque.cod_loja)")

        Rotinas.tabelas_SELECT_inserirwhere(tbwhere, "banca_item", "banca_item.cod_banca", "Int", wn_codbanca, Today, "", 0, False, "=")

        tbBancaProdutos.Rows.Clear()
        Try

            Rotinas.exibir_aguardando()

            ' "D" uses the local service object; any other value goes through the SOAP client.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbBancaProdutos = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbTabela, tbCampos, tbwhere, tbJoin, tborder, tbgroup)
            Else
                Dim ws As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client built on the previous line is discarded and replaced by the one
                ' criar_obj_web returns.
                ws = Rotinas.criar_obj_web(0)
                tbBancaProdutos = ws.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbTabela, tbCampos, tbwhere, tbJoin, tborder, tbgroup)
            End If

            Rotinas.fechar_aguardando()
            ' An empty result is reported as a server failure. The binding source keeps its
            ' previous data source and False makes Load dispose the form.
            If Rotinas.tb_Vazia(tbBancaProdutos) = True Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Me.BancaprodutosexibirBindingSource.DataSource = tbBancaProdutos

            Return True

        Catch ex As Exception
            ' The waiting indicator is closed on the error path too, so it is not left on screen.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function


    Private Sub navEstoque_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEstoque.LinkClicked
        If Rotinas.linha_valida(Me.GridView1) = False Then
            Exit Sub
        End If

        ' The row is taken by the grid's current index; linha_valida has just guarded that a row
        ' is selected.
        With tbBancaProdutos.Rows(Rotinas.wn_linhadev(Me.GridView1))
            VariaveisPublicas.stModelo.cod_modelo = .Item("codigo_modelo")
            VariaveisPublicas.stModelo.descr_modelo = .Item("modelo_descricao")
            VariaveisPublicas.stModelo.descr_marca = .Item("marca_descricao")
            ' The item query selects no gender, so it is passed blank.
            VariaveisPublicas.stModelo.descr_genero = ""
        End With

        ' Disposing the default instance first makes ShowDialog open a new one, so it is built
        ' with the stModelo values just set.
        frmEstoque.Dispose()
        frmEstoque.ShowDialog()

    End Sub

    Private Sub navUltimoRecebimento_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navUltimoRecebimento.LinkClicked
        If Rotinas.linha_valida(Me.GridView1) = False Then
            Exit Sub
        End If

        Dim wn_codproduto As Integer = 0
        With tbBancaProdutos.Rows(Rotinas.wn_linhadev(Me.GridView1))
            wn_codproduto = .Item("codigo_produto")
        End With


        Dim tbTabela As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        Rotinas.tabelas_SELECT_criar(tbTabela, tbCampos, tbJoin, tbwhere, tborder, tbgroup)

        Rotinas.tabelas_SELECT_inserirtabela(tbTabela, "pedcompra_recebecabec", "pedcompra_recebecabec", 1)
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "pedcompra_recebecabec", "data")
        Rotinas.tabelas_SELECT_inserirjoin(tbJoin, "pedcompra_recebecabec", "inner join pedcompra_recebeitens on pedcompra_recebecabec.codigo=pedcompra_recebeitens.cod_recebecabec")
        ' Both conditions are combined by the where table: receipts containing this product and
        ' belonging to this banca's store.
        Rotinas.tabelas_SELECT_inserirwhere(tbwhere, "pedcompra_recebecabec", "pedcompra_recebeitens.cod_produto", "Int", wn_codproduto, Today, "", 0, False, "=")
        Rotinas.tabelas_SELECT_inserirwhere(tbwhere, "pedcompra_recebecabec", "cod_loja", "Int", wn_codloja, Today, "", 0, False, "=")
        ' With descending dates, Rows(0) below is the most recent receipt.
        Rotinas.tabelas_SELECT_inserirorder(tborder, "pedcompra_recebecabec", "data desc")

        Dim tb As New DataTable
        Try

            Rotinas.exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tb = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbTabela, tbCampos, tbwhere, tbJoin, tborder, tbgroup)
            Else
                Dim ws As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = Rotinas.criar_obj_web(0)
                tb = ws.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbTabela, tbCampos, tbwhere, tbJoin, tborder, tbgroup)
            End If

            Rotinas.fechar_aguardando()
            ' tb_Vazia being true is treated as a query failure. A table that comes back with zero
            ' rows is handled below as "no receipt".
            If Rotinas.tb_Vazia(tb) = True Then
                Rotinas.erro_comum("Não foi possível consultar último recebimento")
                Exit Sub
            End If

            If tb.Rows.Count = 0 Then
                Rotinas.mensagem("Atenção!", "Não existe recebimento para este produto.")
            Else
                ' The format "d" shows only the short date part of the receipt.
                Rotinas.mensagem("Data", "Último recebimento para a loja em " & Format(tb.Rows(0)("data"), "d"))
            End If

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
        End Try

    End Sub


    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The title uses the description of the row selected in frmBancas at print time.
        ImpressaoDev.botao_imprimir(Me.GridControl1, Me.GridView1, "Produtos em Promoção - " & frmBancas.tbBanca_cabec.Rows(Rotinas.wn_linhadev(frmBancas.GridView1))("descricao"), True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form. A later open starts from Load again.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves under Me.Name, the same key that Load reads, so the saved layout applies on the
        ' next open.
        Rotinas.salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Removes the layout stored under the form's name.
        Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub

End Class
