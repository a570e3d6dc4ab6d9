' Shows the payment entries and the sold items of the sale selected in frmOperacoesVendaEX's grid,
' along with the payment-form list. On load, the sale's codigo and cod_tipo are read from that
' grid row. carrega_dataset then describes three queries with the tabelas_SELECT_* helpers and
' runs them through WebServiceLocal or a SOAP client, depending on wc_tipoacesso. Two of the
' results are bound to the grids. The print links read the same selected row again to build report
' titles, so that selection must still point at this sale when they are clicked.
Imports LordaNor.webLordaNorRetaguarda

Public Class frmListagemCaixaDetalheVendaEX
    ''' <summary>
    ''' Codigo of the selected sale. It filters financial rows by cod_origem and item rows by
    ''' cod_venda.
    ''' </summary>
    Dim wn_codigo As Integer
    ''' <summary>
    ''' Cod_tipo of the selected sale, used only as the second filter on the financial rows.
    ''' </summary>
    Dim wn_codtipo As Integer

    ''' <summary>
    ''' The instance created here is kept only until carrega_dataset assigns the table returned by
    ''' the query.
    ''' </summary>
    Public tbCaixaFinanceiro As New DataTable
    Public tbFormas As New DataTable
    Dim tbCaixaProdutos As New DataTable

    Private Sub frmListagemCaixaDetalheVendaEX_Load(sender As Object, e As EventArgs) Handles Me.Load

        navImprimirFormas.Visible = True
        navImprimirItens.Visible = True


        GroupControl1.Dock = System.Windows.Forms.DockStyle.Top

        GroupControl2.Visible = True


        ' The row index comes from wn_linhadev applied to frmOperacoesVendaEX.GridView1. Both
        ' codes must be read before carrega_dataset runs, because its filters use them.
        Dim drlinha As DataRow = frmOperacoesVendaEX.tbVenda.Rows(wn_linhadev(frmOperacoesVendaEX.GridView1))
        wn_codigo = drlinha.Item("codigo")
        wn_codtipo = drlinha.Item("cod_tipo")
        drlinha = Nothing

        ' carrega_dataset has already shown the error, so the form disposes itself instead of
        ' opening empty.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Each query is described by six DataTables (tables, fields, joins, where, order, group),
    ''' created by tabelas_SELECT_criar and then filled by the insert helpers. Returns True only
    ''' when every one of the three results is non-empty and the grids are bound.
    ''' </summary>
    Function carrega_dataset() As Boolean

        'carregamento da primeira tabela
        Dim sel1_tabelas As New DataTable("tabelas")
        Dim sel1_campos As New DataTable("campos")
        Dim sel1_join As New DataTable("join")
        Dim sel1_where As New DataTable("where")
        Dim sel1_order As New DataTable("order")
        Dim sel1_group As New DataTable("group")

        tabelas_SELECT_criar(sel1_tabelas, sel1_campos, sel1_join, sel1_where, sel1_order, sel1_group)

        tabelas_SELECT_inserirtabela(sel1_tabelas, "venda_financeiroEX", "venda_financeiroEX", 0)
        tabelas_SELECT_inserircampos(sel1_campos, "venda_financeiroEX", "venda_financeiroEX.*")
        tabelas_SELECT_inserircampos(sel1_campos, "venda_financeiroEX", "venda_pagtogrupo.descricao as grupo_descricao")
        tabelas_SELECT_inserircampos(sel1_campos, "venda_financeiroEX", "venda_pagto.descricao as pagto_descricao")

        ' With inner joins, a financial row that has no matching payment form or payment group
        ' drops out of the result.
        tabelas_SELECT_inserirjoin(sel1_join, "venda_financeiroEX", "inner join venda_pagto on venda_financeiroEX.cod_pagto=venda_pagto.codigo")
        tabelas_SELECT_inserirjoin(sel1_join, "venda_financeiroEX", "inner join venda_pagtogrupo on venda_pagto.cod_grupo=venda_pagtogrupo.codigo")

        tabelas_SELECT_inserirwhere(sel1_where, "venda_financeiroEX", "cod_origem", "Int", wn_codigo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(sel1_where, "venda_financeiroEX", "cod_tipo", "Int", wn_codtipo, Today, "", 0, False, "=")

        ' Orders by group description, then by payment description, so entries of the same group
        ' sit together.
        tabelas_SELECT_inserirorder(sel1_order, "venda_financeiroEX", "venda_pagtogrupo.descricao")
        tabelas_SELECT_inserirorder(sel1_order, "venda_financeiroEX", "venda_pagto.descricao")

        'carregamento da segunda tabela
        Dim sel2_tabelas As New DataTable("tabelas")
        Dim sel2_campos As New DataTable("campos")
        Dim sel2_join As New DataTable("join")
        Dim sel2_where As New DataTable("where")
        Dim sel2_order As New DataTable("order")
        Dim sel2_group As New DataTable("group")

        tabelas_SELECT_criar(sel2_tabelas, sel2_campos, sel2_join, sel2_where, sel2_order, sel2_group)

        tabelas_SELECT_inserirtabela(sel2_tabelas, "venda_itemEX", "venda_itemEX", 0)
        tabelas_SELECT_inserircampos(sel2_campos, "venda_itemEX", "venda_itemEX.*")
        tabelas_SELECT_inserircampos(sel2_campos, "venda_itemEX", "marca.descricao as marca_descricao")
        tabelas_SELECT_inserircampos(sel2_campos, "venda_itemEX", "modelo.descricao as modelo_descricao")
        tabelas_SELECT_inserircampos(sel2_campos, "venda_itemEX", "modelo.cod_unidade")
        tabelas_SELECT_inserircampos(sel2_campos, "venda_itemEX", "modelo.ncm")
        tabelas_SELECT_inserircampos(sel2_campos, "venda_itemEX", "produto.codbarras")
        tabelas_SELECT_inserircampos(sel2_campos, "venda_itemEX", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(sel2_campos, "venda_itemEX", "tamanho.descricao as tamanho_descricao")

        ' Chain from product to size and model-color, then to model and brand. An item missing any
        ' link in this chain is left out of the list.
        tabelas_SELECT_inserirjoin(sel2_join, "venda_itemEX", "inner join produto on venda_itemEX.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(sel2_join, "venda_itemEX", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(sel2_join, "venda_itemEX", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(sel2_join, "venda_itemEX", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(sel2_join, "venda_itemEX", "inner join marca on modelo.cod_marca=marca.codigo")

        ' No order entries are added for the items query.
        tabelas_SELECT_inserirwhere(sel2_where, "venda_itemEX", "cod_venda", "Int", wn_codigo, Today, "", 0, False, "=")

        Dim sel3_tabelas As New DataTable("tabelas")
        Dim sel3_campos As New DataTable("campos")
        Dim sel3_join As New DataTable("join")
        Dim sel3_where As New DataTable("where")
        Dim sel3_order As New DataTable("order")
        Dim sel3_group As New DataTable("group")

        tabelas_SELECT_criar(sel3_tabelas, sel3_campos, sel3_join, sel3_where, sel3_order, sel3_group)

        tabelas_SELECT_inserirtabela(sel3_tabelas, "venda_pagto", "venda_pagto", 0)
        tabelas_SELECT_inserircampos(sel3_campos, "venda_pagto", "*")
        ' One where entry on the ativo bit column. The list is then ordered by cod_grupo and then
        ' by descricao.
        tabelas_SELECT_inserirwhere(sel3_where, "venda_pagto", "ativo", "Bit", 0, Today, "", 0, True, "=")
        tabelas_SELECT_inserirorder(sel3_order, "venda_pagto", "cod_grupo")
        tabelas_SELECT_inserirorder(sel3_order, "venda_pagto", "descricao")

        ' If a call below throws, any table not yet reassigned is left empty rather than holding
        ' an earlier sale's rows.
        tbCaixaFinanceiro.Rows.Clear()
        tbCaixaProdutos.Rows.Clear()
        tbFormas.Rows.Clear()

        Try
            exibir_aguardando()
            ' "D" routes all three queries to WebServiceLocal. Any other value uses a SOAP client
            ' obtained from criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbCaixaFinanceiro = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, sel1_tabelas, sel1_campos, sel1_where, sel1_join, sel1_order, sel1_group)
                tbCaixaProdutos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, sel2_tabelas, sel2_campos, sel2_where, sel2_join, sel2_order, sel2_group)
                tbFormas = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, sel3_tabelas, sel3_campos, sel3_where, sel3_join, sel3_order, sel3_group)
            Else
                Dim webNetRetaguarda As New ServiceNVRetaguardaSoapClient
                webNetRetaguarda = criar_obj_web(0)
                tbCaixaFinanceiro = webNetRetaguarda.select_tabelas_padrao_unica(wn_wregcliente, sel1_tabelas, sel1_campos, sel1_where, sel1_join, sel1_order, sel1_group)
                tbCaixaProdutos = webNetRetaguarda.select_tabelas_padrao_unica(wn_wregcliente, sel2_tabelas, sel2_campos, sel2_where, sel2_join, sel2_order, sel2_group)
                tbFormas = webNetRetaguarda.select_tabelas_padrao_unica(wn_wregcliente, sel3_tabelas, sel3_campos, sel3_where, sel3_join, sel3_order, sel3_group)
            End If
            ' The waiting indicator is closed on both paths, here and in the Catch.
            fechar_aguardando()

            ' Or evaluates all three checks. Any empty result fails the whole load, so a sale with
            ' no items or no payment rows also ends with the form closed.
            If tb_Vazia(tbCaixaFinanceiro) Or tb_Vazia(tbCaixaProdutos) Or tb_Vazia(tbFormas) Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ' Only the financial and item tables are bound; tbFormas is left for other code
            ' through its public field.
            CaixafinanceiroBindingSource.DataSource = tbCaixaFinanceiro
            CaixaprodutosBindingSource.DataSource = tbCaixaProdutos

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navImprimirFormas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirFormas.LinkClicked
        Dim drlinha As DataRow = frmOperacoesVendaEX.tbVenda.Rows(wn_linhadev(frmOperacoesVendaEX.GridView1))
        ' The title joins the store text from LookUpEdit2 with the sale's estacao, its dtvenda in
        ' short date format "d", and its pedido, all read from the current selection at click
        ' time.
        botao_imprimir(GridControl1, GridView1, "Forma de Pagamento - Loja: " & frmOperacoesVendaEX.LookUpEdit2.Text & " - Estação: " & drlinha("estacao") & " - Data: " & Format(drlinha("dtvenda"), "d") & " - Pedido Loja: " & drlinha("pedido"), False)
        drlinha = Nothing
    End Sub

    Private Sub navImprimirItens_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirItens.LinkClicked
        Dim drlinha As DataRow = frmOperacoesVendaEX.tbVenda.Rows(wn_linhadev(frmOperacoesVendaEX.GridView1))
        ' Same title scheme as the payment-form print, applied to the items grid
        ' GridControl2/GridView2.
        botao_imprimir(GridControl2, GridView2, "Relação Itens - Loja: " & frmOperacoesVendaEX.LookUpEdit2.Text & " - Estação: " & drlinha("estacao") & " - Data: " & Format(drlinha("dtvenda"), "d") & " - Pedido Loja: " & drlinha("pedido"), False)
        drlinha = Nothing
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing works by disposing the form, the same way a failed load ends.
        Me.Dispose()
    End Sub
End Class
