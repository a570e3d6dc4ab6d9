Partial Public Class frmMP_Pedidos

    Private Sub cmdSincronizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSincronizar.ItemClick
        ' When called from the button, both the confirmation prompt and the no-orders message are
        ' shown.
        sincronizar_pedidos(True, True)
    End Sub

    ' O pedido focado passa de 14 para 19 (ENVIADO), como a mudança em lote faz com os marcados.
    Private Sub cmdMudarParaEnviado_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdMudarParaEnviado.ItemClick
        If Not pedido_para_stMarketPlace() Then Exit Sub
        ' Only an order in status 14 can move. Any other status stops with a message and no
        ' change.
        If stMarketPlace.codstatusatual <> 14 Then
            mensagem("Atenção!", "Não existem pedidos com status para mudança.")
            Exit Sub
        End If
        If Not confirma("Enviado", "Deseja mudar o status do pedido " & stMarketPlace.codpedido & " para ENVIADO ?") Then Exit Sub
        mudar_status_mantendo_lojas(19, "MUDANÇA DE STATUS PARA ENVIADO")
    End Sub

    ' Cancela o pedido (status 20) sem nota de entrada: apaga a transferência ainda não enviada e muda o status.
    Private Sub cmdCancelaAdm_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCancelaAdm.ItemClick
        If Not pedido_para_stMarketPlace() Then Exit Sub
        If Not confirma("Cancelamento", "Confirma cancelamento administrativo do pedido " & stMarketPlace.codpedido & " ?") Then Exit Sub
        ' If removing the transfer fails, the status is left untouched.
        If Not apagar_transferencia_vinculada(stMarketPlace.codpedido) Then Exit Sub
        mudar_status_mantendo_lojas(20, "CANCELAMENTO ADMINISTRATIVO")
    End Sub

    ''' <summary>
    ''' Keeps the order's three store codes while changing its status, and sends 0 for each one that
    ''' is DBNull. For example, cod_loja 3 with no destination store and no action store sends 3, 0,
    ''' 0.
    ''' </summary>
    Function mudar_status_mantendo_lojas(ByVal wn_codnovostatus As Integer, ByVal wc_obs As String) As Boolean
        With dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
            Return alterar_stautus_pedido(wn_codnovostatus, IIf(IsDBNull(.Item("cod_loja")), 0, .Item("cod_loja")), wc_obs,
                                          IIf(IsDBNull(.Item("cod_lojadestino")), 0, .Item("cod_lojadestino")), IIf(IsDBNull(.Item("cod_lojaacao")), 0, .Item("cod_lojaacao")))
        End With
    End Function

    ' Recebe da plataforma o pedido (ou a lista de pedidos) pelo ID e grava com o status escolhido.
    Private Sub cmdPuxarPedidoID_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPuxarPedidoID.ItemClick
        ' The ID, the new status and the ID list are cleared, so values from an earlier run cannot
        ' be reused.
        stMarketPlace.idplugg = ""
        stMarketPlace.codnovostatus = 0
        tbListaPedidosID.Rows.Clear()
        frmMP_PegaIDPlugg.Dispose()
        frmMP_PegaIDPlugg.ShowDialog()
        ' If codnovostatus is still 0 after the dialog, the import ends here.
        If stMarketPlace.codnovostatus = 0 Then Exit Sub

        Dim wc_ids As New List(Of String)
        ' The single ID typed in comes first, then every non-blank trimmed ID from the list. An ID
        ' "A" plus list rows " B " and "" gives A, B. Duplicates are not removed.
        If stMarketPlace.idplugg <> "" Then wc_ids.Add(stMarketPlace.idplugg)
        For Each dr As DataRow In tbListaPedidosID.Rows
            If Trim(dr("idPlugg") & "") <> "" Then wc_ids.Add(Trim(dr("idPlugg")))
        Next
        If wc_ids.Count = 0 Then Exit Sub

        Dim tbPai As DataTable = Nothing, tbFilho As DataTable = Nothing
        ' One pair of tables is built once and passed to every row of every ID fetched below.
        criar_tabelas_paifilho(tbPai, tbFilho)
        For Each wc_id As String In wc_ids
            Dim dsPlugg As DataSet = rotinas_plugg.receber_pedidos_pluggto_ID(wc_id, tbCanalAux, wn_campo_originalid)
            ' Checking Tables.Count first keeps the "pai" lookup from running on an empty DataSet.
            ' A missing order is reported and the loop moves on to the next ID.
            If dsPlugg.Tables.Count = 0 OrElse dsPlugg.Tables("pai").Rows.Count = 0 Then
                mensagem("Atenção!", "Pedido " & wc_id & " não encontrado.")
                Continue For
            End If
            ' A single ID can return several "pai" rows, and each is loaded and saved in turn with
            ' the chosen status.
            For wn_x As Integer = 0 To dsPlugg.Tables("pai").Rows.Count - 1
                If carregar_tabela_paifilho(wn_x, dsPlugg, tbPai, tbFilho, True, stMarketPlace.codnovostatus) Then
                    ' gravar_pedido_lordanor shows its own errors, and its result does not stop
                    ' the loop.
                    gravar_pedido_lordanor(tbPai, tbFilho, True)
                End If
            Next
        Next
        ' The list is reloaded once after all IDs, not after each order.
        carregar_pedidos(1, 0, 0, "")
    End Sub

    ' As mesmas colunas que carregar_pedido_por_status monta para carregar_tabela_paifilho.
    Sub criar_tabelas_paifilho(ByRef tbPai As DataTable, ByRef tbFilho As DataTable)
        ' ByRef lets the caller's variables receive the new tables.
        tbPai = New DataTable("pai")
        For Each wc_col As String In {"idplugg", "original_id", "conta_canal", "fcpf", "fnome", "fendereco", "fnumero", "fcomplemento", "fbairro", "fcidade", "festado", "fcep", "fddd", "ffone",
                                      "enome", "eendereco", "enumero", "ecomplemento", "ebairro", "ecidade", "eestado", "ecep", "eddd", "efone", "cnpj", "ie", "descrtipoentrega", "tipofatura"}
            tbPai.Columns.Add(wc_col, GetType(String))
        Next
        ' dtcompra is DateTime, the three codes are Integer and the eight money values are Single.
        tbPai.Columns.Add("dtcompra", GetType(DateTime))
        For Each wc_col As String In {"cod_canal", "cod_status", "cod_contafull"}
            tbPai.Columns.Add(wc_col, GetType(Integer))
        Next
        For Each wc_col As String In {"vlsubtotal", "vlfrete", "vldesconto", "vloutras", "vltotal", "vlapurarcomissao", "vlapurarfrete", "vlapurartaxaitem"}
            tbPai.Columns.Add(wc_col, GetType(Single))
        Next
        tbFilho = New DataTable("filho")
        tbFilho.Columns.Add("sku", GetType(String))
        tbFilho.Columns.Add("descricao", GetType(String))
        tbFilho.Columns.Add("qtd", GetType(Integer))
        tbFilho.Columns.Add("preco", GetType(Single))
    End Sub

    Private Sub cmdProdutosFotos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdProdutosFotos.ItemClick
        ' True adds the customer name and the SKU to the item texts.
        tbRelacaoProdutos = montar_relacao_produtos(dsPedido, GridView1, True)
        ' A zero-row result means montar_relacao_produtos has already shown the reason, so no
        ' dialog opens.
        If tbRelacaoProdutos.Rows.Count = 0 Then Exit Sub
        stMarketPlace.nomeform = Me.Name
        frmMP_ProdutosPedidoImagens.Dispose()
        frmMP_ProdutosPedidoImagens.ShowDialog()
    End Sub

    ' Itens dos pedidos marcados no grid, com o link da foto de cada produto, para frmMP_ProdutosPedidoImagens.
    ' wl_cliente acrescenta o cliente e o SKU aos textos (tela de Pedidos).
    Public Shared Function montar_relacao_produtos(ByVal ds As DataSet, ByVal gv As DevExpress.XtraGrid.Views.Grid.GridView, ByVal wl_cliente As Boolean) As DataTable
        ' The table keeps its columns even when returned empty, so callers only need to test
        ' Rows.Count.
        Dim tb As New DataTable
        For Each wc_col As String In {"sku", "codproprio", "marca", "referencia_marca", "cor_tamanho", "qtd_preco", "lojaatendimento", "linkfoto", "ok"}
            tb.Columns.Add(wc_col, GetType(String))
        Next
        tb.Columns.Add("pedido", GetType(Integer))
        tb.Columns.Add("qtd", GetType(Integer))
        tb.Columns.Add("cod_produto", GetType(Integer))

        If gv.SelectedRowsCount = 0 Then
            mensagem("Atenção!", "Selecione os pedidos.")
            Return tb
        End If
        ' Grid row handles are walked in view order and mapped back to mp_pedido through
        ' GetDataSourceRowIndex, so sorting or filtering the grid does not pick the wrong order.
        For wn_i As Integer = 0 To gv.RowCount - 1
            If Not gv.IsRowSelected(wn_i) Then Continue For
            Dim drPedido As DataRow = ds.Tables("mp_pedido").Rows(gv.GetDataSourceRowIndex(wn_i))
            ' Each selected order adds one row for each item whose cod_pedido equals its codigo.
            For Each di As DataRow In ds.Tables("mp_pedidoitem").Select("cod_pedido=" & CInt(drPedido("codigo")))
                Dim dr As DataRow = tb.NewRow
                dr("pedido") = drPedido("codigo")
                dr("sku") = di("sku") & ""
                dr("codproprio") = di("codproprio") & ""
                dr("marca") = di("descricao_marca") & ""
                ' With wl_cliente True, customer C, codproprio 123 and brand M give "C - 123 / M".
                ' With False, the same item gives "123 / M".
                dr("referencia_marca") = IIf(wl_cliente, drPedido("fnome") & " - ", "") & di("codproprio") & " / " & di("descricao_marca")
                dr("cor_tamanho") = di("cornet") & " / " & di("tamanhonet") & IIf(wl_cliente, " / " & di("sku"), "")
                dr("qtd") = di("qtd")
                ' qtd 2 and preco 1234.5 give "2 x 1,234.50", with separators following the
                ' current culture.
                dr("qtd_preco") = di("qtd") & " x " & Format(di("preco"), "#,##0.00")
                dr("cod_produto") = di("cod_produto")
                dr("linkfoto") = ""
                tb.Rows.Add(dr)
            Next
        Next
        If tb.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem produtos nos pedidos selecionados.")
            Return tb
        End If

        ' One product row is sent per item, so a product that appears in two items is sent twice
        ' in the request.
        Dim tbProdutos As New DataTable("produtos")
        tbProdutos.Columns.Add("codigoproduto", GetType(Integer))
        For Each dr As DataRow In tb.Rows
            tbProdutos.Rows.Add(dr("cod_produto"))
        Next
        Dim tbLinks As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLinks = WebServiceLocal.frmMP_CarregarLinksFotoPedido(wn_wregcliente, tbProdutos)
            Else
                Dim svc As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tbLinks = svc.frmMP_CarregarLinksFotoPedido(wn_wregcliente, tbProdutos)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            ' On a service failure the rows are cleared, so callers see zero rows and open no
            ' dialog.
            tb.Rows.Clear()
            Return tb
        End Try
        ' Produto sem foto fica com o link vazio.
        For Each dl As DataRow In tbLinks.Rows
            ' Each returned link is written to every item row with that product code.
            For Each dr As DataRow In tb.Select("cod_produto=" & CInt(dl("codigo")))
                dr("linkfoto") = dl("linkfoto") & ""
            Next
        Next
        ' AcceptChanges marks the built rows as unchanged before the table is handed on.
        tb.AcceptChanges()
        Return tb
    End Function

End Class
