''' <summary>
''' Shows the payment entries and sold items of one sale, picked from whichever screen opened this
''' form. The Load handler reads VariaveisPublicas.wc_nomeform to tell which caller it is. It copies
''' a code and a type from that caller's selected grid row into wn_codigo and wn_codtipo, and it
''' sets which nav links and panels are shown. carrega_dataset then uses those two fields to build
''' three query descriptions, runs them and binds two of the results to the grids, so the fields
''' must be set before it runs. The print handlers read the same caller row again to build report
''' titles, and the correction link reloads after a confirmed change.
''' </summary>
Public Class frmListagemCaixaDetalheVenda

    ''' <summary>
    ''' Sale key taken from the caller's row. It filters venda_financeiro.cod_origem and
    ''' venda_item.cod_venda. If no caller case matches, it stays 0 and the queries run with 0.
    ''' </summary>
    Dim wn_codigo As Integer
    ''' <summary>
    ''' Operation type paired with wn_codigo. Only the financial query filters on it; the item query
    ''' ignores it.
    ''' </summary>
    Dim wn_codtipo As Integer

    ''' <summary>
    ''' Public tables that carrega_dataset replaces with new objects on each run. tbFormas is loaded
    ''' but not bound to a grid here.
    ''' </summary>
    Public tbCaixaFinanceiro As New DataTable
    Public tbFormas As New DataTable
    Public tbCaixaProdutos As New DataTable

    Private Sub frmListagemCaixaDetalheVenda_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' Each case checks a caller name, reads that caller's table at the index wn_linhadev
        ' returns for the caller's grid, and adjusts the layout. A name with no case leaves the
        ' defaults unchanged.
        Select Case VariaveisPublicas.wc_nomeform

            Case "frmListagemCaixaDetalhe"
                navCorrigir.Visible = False
                navImprimirFormas.Visible = True
                ' On tab 0 the items panel is shown and the payments panel docks to the top. On
                ' tab 1 the payments panel fills the form, the items panel is hidden and item
                ' printing is unavailable, though the items query still runs.
                Select Case frmListagemCaixaDetalhe.wn_tabselecionada
                    Case 0
                        GroupControl1.Dock = DockStyle.Top
                        GroupControl2.Visible = True
                        With frmListagemCaixaDetalhe.tbCaixaDetalhe.Rows(wn_linhadev(frmListagemCaixaDetalhe.GridView1))
                            wn_codigo = .Item("codigo")
                            wn_codtipo = .Item("cod_tipo")
                        End With
                        navImprimirItens.Visible = True
                    Case 1
                        GroupControl1.Dock = DockStyle.Fill
                        GroupControl2.Visible = False
                        With frmListagemCaixaDetalhe.tbCaixaDetalheOutras.Rows(wn_linhadev(frmListagemCaixaDetalhe.GridView2))
                            wn_codigo = .Item("codigo")
                            wn_codtipo = .Item("cod_tipo")
                        End With
                        navImprimirItens.Visible = False
                End Select

            Case "frmOperacoesVenda"
                ' The correction link is offered only when the user's cod_loja is 0.
                If VariaveisPublicas.stUsuario.cod_loja <> 0 Then
                    navCorrigir.Visible = False
                Else
                    navCorrigir.Visible = True
                End If
                navImprimirFormas.Visible = True
                navImprimirItens.Visible = True
                GroupControl1.Dock = DockStyle.Top
                GroupControl2.Visible = True

                With frmOperacoesVenda.tbVenda.Rows(wn_linhadev(frmOperacoesVenda.GridView1))
                    wn_codigo = .Item("codigo")
                    wn_codtipo = .Item("cod_tipo")
                End With


            Case "frmOperacoesVendaPagamento"

                ' For this caller the correction link is always shown, with no store check.
                navCorrigir.Visible = True
                navImprimirFormas.Visible = True
                navImprimirItens.Visible = True
                GroupControl1.Dock = DockStyle.Top
                GroupControl2.Visible = True

                With frmOperacoesVendaPagamento.tbVenda.Rows(wn_linhadev(frmOperacoesVendaPagamento.GridView1))
                    wn_codigo = .Item("codigo")
                    wn_codtipo = .Item("cod_tipo")
                End With

            Case "frmComissoesDetalhe"
                navCorrigir.Visible = False
                navImprimirFormas.Visible = True
                GroupControl1.Dock = DockStyle.Top
                GroupControl2.Visible = True

                ' This caller's selection comes from its GridView2, not GridView1.
                With frmComissoesDetalhe.tbComissaoDetalhe.Rows(wn_linhadev(frmComissoesDetalhe.GridView2))
                    wn_codigo = .Item("codigo")
                    wn_codtipo = .Item("cod_tipo")
                End With
                navImprimirItens.Visible = True

            Case "frmBuscaComprasCliente"
                navCorrigir.Visible = False
                navImprimirFormas.Visible = True

                navImprimirItens.Visible = True

                GroupControl1.Dock = DockStyle.Top
                GroupControl2.Visible = True
                With frmBuscaComprasCliente.tbCompras.Rows(wn_linhadev(frmBuscaComprasCliente.GridView1))
                    wn_codigo = .Item("codigo")
                    wn_codtipo = .Item("cod_tipo")
                End With

            Case "frmOperacoesVendaNFE"

                navCorrigir.Visible = False
                navImprimirFormas.Visible = False

                navImprimirItens.Visible = False

                GroupControl1.Dock = DockStyle.Top
                GroupControl2.Visible = True
                With frmOperacoesVendaNFE.tbVenda.Rows(wn_linhadev(frmOperacoesVendaNFE.GridView1))
                    wn_codigo = .Item("codigo")
                    wn_codtipo = .Item("cod_tipo")
                End With

            ' Log entries supply the sale code through "chave", and the type is fixed at 1. All
            ' print links are hidden because the print handlers have no case for this caller.
            Case "frmLogVisualizar"
                navCorrigir.Visible = False
                navImprimirFormas.Visible = False

                navImprimirItens.Visible = False

                GroupControl1.Dock = DockStyle.Top
                GroupControl2.Visible = True
                With frmLogVisualizar.tblogs.Rows(wn_linhadev(frmLogVisualizar.GridView1))
                    wn_codigo = .Item("chave")
                    wn_codtipo = 1
                End With

            ' Sacola rows give the sale through cod_venda, and the type is fixed at 1.
            Case "frmSacolaCliente"
                navCorrigir.Visible = False
                navImprimirFormas.Visible = False

                navImprimirItens.Visible = False

                GroupControl1.Dock = DockStyle.Top
                GroupControl2.Visible = True
                With frmSacolaCliente.tbSacolas.Rows(wn_linhadev(frmSacolaCliente.GridView1))
                    wn_codigo = .Item("cod_venda")
                    wn_codtipo = 1
                End With

        End Select

        ' A failed or empty load disposes the form inside Load, so it never stays open with blank
        ' grids.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Builds three SELECT descriptions, each as six DataTables for tables, fields, joins, where,
    ''' order and group, and sends them to the server. It returns True only when all three results
    ''' are non-empty; any exception is reported and returns False.
    ''' </summary>
    Public Function carrega_dataset() As Boolean

        Dim tbVendaFinanceiro As New DataTable("tabelas")
        Dim tbVendaFinanceiroCampos As New DataTable("campos")
        Dim tbVendaFinanceiroJoin As New DataTable("join")
        Dim tbVendaFinanceiroWhere As New DataTable("where")
        Dim tbVendaFinanceiroOrder As New DataTable("order")
        Dim tbVendaFinanceiroGroup As New DataTable("group")

        ' tabelas_SELECT_criar prepares the six tables before any insert helper fills them.
        tabelas_SELECT_criar(tbVendaFinanceiro, tbVendaFinanceiroCampos, tbVendaFinanceiroJoin, tbVendaFinanceiroWhere, tbVendaFinanceiroOrder, tbVendaFinanceiroGroup)

        tabelas_SELECT_inserirtabela(tbVendaFinanceiro, "venda_financeiro", "venda_financeiro", 0)
        tabelas_SELECT_inserircampos(tbVendaFinanceiroCampos, "venda_financeiro", "venda_financeiro.*")
        ' Group and payment descriptions come through two inner joins. A financial row whose
        ' cod_pagto, or that payment's cod_grupo, has no match is left out of the result.
        tabelas_SELECT_inserircampos(tbVendaFinanceiroCampos, "venda_financeiro", "venda_pagtogrupo.descricao as grupo_descricao")
        tabelas_SELECT_inserircampos(tbVendaFinanceiroCampos, "venda_financeiro", "venda_pagto.descricao as pagto_descricao")
        tabelas_SELECT_inserirjoin(tbVendaFinanceiroJoin, "venda_financeiro", "inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo")
        tabelas_SELECT_inserirjoin(tbVendaFinanceiroJoin, "venda_financeiro", "inner join venda_pagtogrupo on venda_pagto.cod_grupo=venda_pagtogrupo.codigo")

        ' Both conditions use "=", so a row matches only when cod_origem = wn_codigo and cod_tipo
        ' = wn_codtipo. For example, code 120 with type 1 selects only the financial rows of that
        ' origin and type.
        tabelas_SELECT_inserirwhere(tbVendaFinanceiroWhere, "venda_financeiro", "cod_origem", "Int", wn_codigo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(tbVendaFinanceiroWhere, "venda_financeiro", "cod_tipo", "Int", wn_codtipo, Today, "", 0, False, "=")

        ' Entries are ordered by group description and then by payment description, so the grid
        ' lists them grouped.
        tabelas_SELECT_inserirorder(tbVendaFinanceiroOrder, "venda_financeiro", "venda_pagtogrupo.descricao")
        tabelas_SELECT_inserirorder(tbVendaFinanceiroOrder, "venda_financeiro", "venda_pagto.descricao")


        Dim tbProdutos As New DataTable("tabelas")
        Dim tbProdutosCampos As New DataTable("campos")
        Dim tbProdutosJoin As New DataTable("join")
        Dim tbProdutosWhere As New DataTable("where")
        Dim tbProdutosOrder As New DataTable("order")
        Dim tbProdutosGroup As New DataTable("group")

        tabelas_SELECT_criar(tbProdutos, tbProdutosCampos, tbProdutosJoin, tbProdutosWhere, tbProdutosOrder, tbProdutosGroup)

        ' Items query: one row per venda_item, widened with brand, model, unit, NCM, barcode,
        ' colour and size columns.
        tabelas_SELECT_inserirtabela(tbProdutos, "venda_item", "venda_item", 0)
        tabelas_SELECT_inserircampos(tbProdutosCampos, "venda_item", "venda_item.*")


        tabelas_SELECT_inserircampos(tbProdutosCampos, "venda_item", "marca.descricao as marca_descricao")
        tabelas_SELECT_inserircampos(tbProdutosCampos, "venda_item", "modelo.descricao as modelo_descricao")
        tabelas_SELECT_inserircampos(tbProdutosCampos, "venda_item", "modelo.cod_unidade")
        tabelas_SELECT_inserircampos(tbProdutosCampos, "venda_item", "modelo.ncm")
        tabelas_SELECT_inserircampos(tbProdutosCampos, "venda_item", "produto.codbarras")
        tabelas_SELECT_inserircampos(tbProdutosCampos, "venda_item", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(tbProdutosCampos, "venda_item", "tamanho.descricao as tamanho_descricao")

        ' Inner joins chain item to produto, then to tamanho and modelo_cor, then to modelo and
        ' marca. An item missing any link in that chain drops out of the result.
        tabelas_SELECT_inserirjoin(tbProdutosJoin, "venda_item", "inner join produto on venda_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(tbProdutosJoin, "venda_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(tbProdutosJoin, "venda_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbProdutosJoin, "venda_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tbProdutosJoin, "venda_item", "inner join marca on modelo.cod_marca=marca.codigo")


        ' Items are filtered only by the sale code. Unlike the financial query, wn_codtipo plays
        ' no part here.
        tabelas_SELECT_inserirwhere(tbProdutosWhere, "venda_item", "cod_venda", "Int", wn_codigo, Today, "", 0, False, "=")


        Dim tbFormasTabelas As New DataTable("tabelas")
        Dim tbFormasCampos As New DataTable("campos")
        Dim tbFormasJoin As New DataTable("join")
        Dim tbFormasWhere As New DataTable("where")
        Dim tbFormasOrder As New DataTable("order")
        Dim tbFormasGroup As New DataTable("group")

        tabelas_SELECT_criar(tbFormasTabelas, tbFormasCampos, tbFormasJoin, tbFormasWhere, tbFormasOrder, tbFormasGroup)

        ' Third query lists venda_pagto rows with a Bit condition on "ativo". The result goes to
        ' the public tbFormas.
        tabelas_SELECT_inserirtabela(tbFormasTabelas, "venda_pagto", "venda_pagto", 0)
        tabelas_SELECT_inserircampos(tbFormasCampos, "venda_pagto", "*")

        tabelas_SELECT_inserirwhere(tbFormasWhere, "venda_pagto", "ativo", "Bit", 0, Today, "", 0, True, "=")

        ' Ordered by group code and then by description.
        tabelas_SELECT_inserirorder(tbFormasOrder, "venda_pagto", "cod_grupo")
        tabelas_SELECT_inserirorder(tbFormasOrder, "venda_pagto", "descricao")

        ' On a reload the binding sources still point at these same table objects. Clearing their
        ' rows empties the grids first, so a failed reload does not keep showing old data.
        tbCaixaFinanceiro.Rows.Clear()
        tbCaixaProdutos.Rows.Clear()
        tbFormas.Rows.Clear()

        Try

            exibir_aguardando()

            ' Access type "D" queries through WebServiceLocal. Any other type uses the SOAP client
            ' returned by criar_obj_web(0), which replaces the instance created just before it.
            If VariaveisPublicas.wc_tipoacesso = "D" Then

                tbCaixaFinanceiro = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbVendaFinanceiro, tbVendaFinanceiroCampos, tbVendaFinanceiroWhere, tbVendaFinanceiroJoin, tbVendaFinanceiroOrder, tbVendaFinanceiroGroup)
                tbCaixaProdutos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbProdutos, tbProdutosCampos, tbProdutosWhere, tbProdutosJoin, tbProdutosOrder, tbProdutosGroup)
                tbFormas = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbFormasTabelas, tbFormasCampos, tbFormasWhere, tbFormasJoin, tbFormasOrder, tbFormasGroup)

            Else

                Dim webLocal = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webLocal = criar_obj_web(0)

                tbCaixaFinanceiro = webLocal.select_tabelas_padrao_unica(wn_wregcliente, tbVendaFinanceiro, tbVendaFinanceiroCampos, tbVendaFinanceiroWhere, tbVendaFinanceiroJoin, tbVendaFinanceiroOrder, tbVendaFinanceiroGroup)
                tbCaixaProdutos = webLocal.select_tabelas_padrao_unica(wn_wregcliente, tbProdutos, tbProdutosCampos, tbProdutosWhere, tbProdutosJoin, tbProdutosOrder, tbProdutosGroup)
                tbFormas = webLocal.select_tabelas_padrao_unica(wn_wregcliente, tbFormasTabelas, tbFormasCampos, tbFormasWhere, tbFormasJoin, tbFormasOrder, tbFormasGroup)

            End If

            ' The waiting indicator is closed on both the success and the exception path, so it
            ' never stays open.
            fechar_aguardando()

            ' Any one empty result counts as failure. A sale with no payment entries, or with no
            ' items, cannot be opened here.
            If tb_Vazia(tbCaixaFinanceiro) Or tb_Vazia(tbCaixaProdutos) Or tb_Vazia(tbFormas) Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ' Binding happens only after all three checks pass. The grids then show the new table
            ' objects returned by the server.
            CaixafinanceiroBindingSource.DataSource = tbCaixaFinanceiro
            CaixaprodutosBindingSource.DataSource = tbCaixaProdutos
            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navCorrigir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCorrigir.LinkClicked
        ' Does nothing when the sale has no payment entries.
        If Me.tbCaixaFinanceiro.Rows.Count = 0 Then Exit Sub

        ' The shared flag is reset before the dialog opens. Only a dialog that sets it to True
        ' causes a reload, so cancelling keeps the current data.
        stEscolherForma.confirmacorrigeforma = False

        frmMovimentoFinanceiroCorrigir.ShowDialog()

        If stEscolherForma.confirmacorrigeforma = True Then
            ' The returned value is ignored here. A failed reload shows the error message but
            ' leaves the form open with cleared grids.
            carrega_dataset()
        End If
    End Sub

    ''' <summary>
    ''' Prints the payments grid with a title built from the caller's selected row. Callers without
    ''' a case print nothing, which matches the Load cases that hide this link.
    ''' </summary>
    Private Sub navImprimirFormas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirFormas.LinkClicked

        Select Case VariaveisPublicas.wc_nomeform

            Case "frmListagemCaixaDetalhe"

                Select Case frmListagemCaixaDetalhe.wn_tabselecionada
                    Case 0
                        With frmListagemCaixaDetalhe.tbCaixaDetalhe.Rows(wn_linhadev(frmListagemCaixaDetalhe.GridView1))

                            ' Tab 0 titles end with the store order number; tab 1 titles end with
                            ' the movement type instead. Both read the store, station and date
                            ' from the caller's labels.
                            botao_imprimir(Me.GridControl1, Me.GridView1, "Forma de Pagamento - Loja: " + frmListagemCaixaDetalhe.LabelControl1.Text + " - Estação: " + frmListagemCaixaDetalhe.LabelControl2.Text + " - Data: " + frmListagemCaixaDetalhe.LabelControl3.Text + " - Operação: " & .Item("vendatipo_descricao") & " - Pedido Loja: " & .Item("pedido"), False)
                        End With
                    Case 1
                        With frmListagemCaixaDetalhe.tbCaixaDetalheOutras.Rows(wn_linhadev(frmListagemCaixaDetalhe.GridView2))

                            botao_imprimir(Me.GridControl1, Me.GridView1, "Forma de Pagamento - Loja: " + frmListagemCaixaDetalhe.LabelControl1.Text + " - Estação: " + frmListagemCaixaDetalhe.LabelControl2.Text + " - Data: " + frmListagemCaixaDetalhe.LabelControl3.Text + " - Operação: " & .Item("vendatipo_descricao") & " - Tipo: " & .Item("vendamovimento_descricao"), False)
                        End With
                End Select

            Case "frmOperacoesVenda"
                With frmOperacoesVenda.tbVenda.Rows(wn_linhadev(frmOperacoesVenda.GridView1))

                    ' Store comes from the caller's LookUpEdit2 text, and the date is formatted
                    ' with "d", the short-date pattern.
                    botao_imprimir(Me.GridControl1, Me.GridView1, "Forma de Pagamento - Loja: " + frmOperacoesVenda.LookUpEdit2.Text + " - Estação: " & .Item("estacao") & " - Data: " & Format(.Item("dtvenda"), "d") & " - Pedido Loja: " & .Item("pedido"), False)
                End With

            Case "frmOperacoesVendaPagamento"
                With frmOperacoesVendaPagamento.tbVenda.Rows(wn_linhadev(frmOperacoesVendaPagamento.GridView1))

                    botao_imprimir(Me.GridControl1, Me.GridView1, "Forma de Pagamento - Loja: " + frmOperacoesVendaPagamento.LookUpEdit2.Text + " - Estação: " & .Item("estacao") & " - Data: " & Format(.Item("dtvenda"), "d") & " - Pedido Loja: " & .Item("pedido"), False)
                End With

            Case "frmComissoesDetalhe"

                With frmComissoesDetalhe.tbComissaoDetalhe.Rows(wn_linhadev(frmComissoesDetalhe.GridView2))

                    ' Commission rows carry no store, so this title starts with the station, and
                    ' the date goes through format_data.
                    botao_imprimir(Me.GridControl1, Me.GridView1, "Forma de Pagamento - Estação: " & .Item("estacao") & " - Data: " & format_data(.Item("dtvenda")) & " - Pedido Loja: " & .Item("pedido"), False)
                End With

            Case "frmBuscaComprasCliente"

                With frmBuscaComprasCliente.tbCompras.Rows(wn_linhadev(frmBuscaComprasCliente.GridView1))

                    ' Customer purchase rows supply the store name through "fantasia" and have no
                    ' station.
                    botao_imprimir(Me.GridControl1, Me.GridView1, "Forma de Pagamento - Loja: " & .Item("fantasia") & " - Data: " & Format(.Item("dtvenda"), "d") & " - Pedido Loja: " & .Item("pedido"), False)
                End With

        End Select

    End Sub

    ''' <summary>
    ''' Prints the items grid with a title from the caller's selected row, built the same way as the
    ''' payment-form titles.
    ''' </summary>
    Private Sub navImprimirItens_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirItens.LinkClicked
        Select Case VariaveisPublicas.wc_nomeform

            Case "frmListagemCaixaDetalhe"

                ' Reads tbCaixaDetalhe and GridView1 without checking the tab, because Load hides
                ' this link when tab 1 is active.
                With frmListagemCaixaDetalhe.tbCaixaDetalhe.Rows(wn_linhadev(frmListagemCaixaDetalhe.GridView1))

                    botao_imprimir(Me.GridControl2, Me.GridView2, "Relação Itens - Loja: " + frmListagemCaixaDetalhe.LabelControl1.Text + " - Estação: " + frmListagemCaixaDetalhe.LabelControl2.Text + " - Data: " + frmListagemCaixaDetalhe.LabelControl3.Text + " - Operação: " & .Item("vendatipo_descricao") & " - Pedido Loja: " & .Item("pedido"), False)
                End With

            Case "frmOperacoesVenda"
                With frmOperacoesVenda.tbVenda.Rows(wn_linhadev(frmOperacoesVenda.GridView1))

                    botao_imprimir(Me.GridControl2, Me.GridView2, "Relação Itens - Loja: " + frmOperacoesVenda.LookUpEdit2.Text + " - Estação: " & .Item("estacao") & " - Data: " & Format(.Item("dtvenda"), "d") & " - Pedido Loja: " & .Item("pedido"), False)
                End With

            Case "frmOperacoesVendaPagamento"
                With frmOperacoesVendaPagamento.tbVenda.Rows(wn_linhadev(frmOperacoesVendaPagamento.GridView1))

                    botao_imprimir(Me.GridControl2, Me.GridView2, "Relação Itens - Loja: " + frmOperacoesVendaPagamento.LookUpEdit2.Text + " - Estação: " & .Item("estacao") & " - Data: " & Format(.Item("dtvenda"), "d") & " - Pedido Loja: " & .Item("pedido"), False)
                End With

            Case "frmComissoesDetalhe"

                With frmComissoesDetalhe.tbComissaoDetalhe.Rows(wn_linhadev(frmComissoesDetalhe.GridView2))

                    botao_imprimir(Me.GridControl2, Me.GridView2, "Relação Itens - Estação: " & .Item("estacao") & " - Data: " & format_data(.Item("dtvenda")) & " - Pedido Loja: " & .Item("pedido"), False)
                End With

            Case "frmBuscaComprasCliente"

                With frmBuscaComprasCliente.tbCompras.Rows(wn_linhadev(frmBuscaComprasCliente.GridView1))

                    botao_imprimir(Me.GridControl2, Me.GridView2, "Relação Itens - Loja: " & .Item("fantasia") & " - Data: " & Format(.Item("dtvenda"), "d") & " - Pedido Loja: " & .Item("pedido"), False)
                End With

        End Select
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it. The DataTables and binding sources go with it.
        Me.Dispose()
    End Sub
End Class
