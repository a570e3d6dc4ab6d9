''' <summary>
''' Loads the items of the transfer whose code is stTransferencia.codigo into a grid, lets the user
''' change quantities or remove rows, and sends the rows with a nonzero quantity back to the server.
''' The value of wc_nomeform decides which panels are shown and whether the qtde column can be
''' edited. Loading and saving both call WebServiceLocal when wc_tipoacesso is "D" and a SOAP client
''' otherwise. Both work on tbTransferenciaItem, which the grid shows through a binding source. On a
''' successful save, the value the server returns is written into the selected row of
''' frmMP_TransferenciasFull, and the form closes.
''' </summary>
Public Class frmMP_TransferenciaFullItens
    ''' <summary>
    ''' Each load replaces this with the table the server returns, so the Rows.Clear in
    ''' carregar_itens only empties the previous instance.
    ''' </summary>
    Public tbTransferenciaItem As New DataTable
    Private Sub frmMP_TransferenciaFullItens_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any value other than these two leaves the designer settings for the panels and the qtde
        ' column unchanged.
        Select Case wc_nomeform
            Case "ALTERAR"
                fraSalvar.Visible = True
                fraItens.Visible = True
                GridView1.Columns("qtde").OptionsColumn.AllowEdit = True
                GridView1.Columns("qtde").OptionsColumn.AllowFocus = True
            Case "IMPRIMIR"
                fraSalvar.Visible = False
                fraItens.Visible = False
                GridView1.Columns("qtde").OptionsColumn.AllowEdit = False
                GridView1.Columns("qtde").OptionsColumn.AllowFocus = False
        End Select
        ' If loading fails, the form is disposed before tbListaTransferencias is prepared.
        If Not carregar_itens() Then
            Me.Dispose()
            Exit Sub
        End If
        ' On first use this adds the single integer column "codigo". On later loads it keeps the
        ' column and drops old rows, so each save starts from an empty list.
        If tbListaTransferencias.Columns.Count = 0 Then
            tbListaTransferencias.Columns.Add("codigo", GetType(Integer))
        Else
            tbListaTransferencias.Rows.Clear()
        End If
    End Sub
    ''' <summary>
    ''' This class only creates the column and clears the rows; the save call sends the table to the
    ''' server as it stands.
    ''' </summary>
    Public tbListaTransferencias As New DataTable("listacodigos")
    ''' <summary>
    ''' Describes a SELECT as six DataTables filled by helper calls and asks the server to run it.
    ''' Returns True only when a non-empty table comes back and is bound. On an empty result or an
    ''' exception, it shows the error and returns False.
    ''' </summary>
    Public Function carregar_itens()
        Dim tb_tabelas As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        Dim tb_join As New DataTable("join")
        Dim tb_where As New DataTable("where")
        Dim tb_order As New DataTable("order")
        Dim tb_group As New DataTable("group")

        ' Prepares the six descriptor tables before the insert helpers below add entries to them.
        tabelas_SELECT_criar(tb_tabelas, tb_campos, tb_join, tb_where, tb_order, tb_group)

        tabelas_SELECT_inserirtabela(tb_tabelas, "transferenciafull_item", "transferenciafull_item", 0)

        tabelas_SELECT_inserircampos(tb_campos, "transferenciafull_item", "transferenciafull_item.*")
        tabelas_SELECT_inserircampos(tb_campos, "transferenciafull_item", "produto.codbarras")
        tabelas_SELECT_inserircampos(tb_campos, "transferenciafull_item", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(tb_campos, "transferenciafull_item", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(tb_campos, "transferenciafull_item", "tamanho.descricao as descricao_tamanho")
        tabelas_SELECT_inserircampos(tb_campos, "transferenciafull_item", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(tb_campos, "transferenciafull_item", "categoria.descricao as descricao_categoria")
        tabelas_SELECT_inserircampos(tb_campos, "transferenciafull_item", "loja.fantasia")

        ' Because these are inner joins, an item whose exit store, product, model color, model,
        ' size, brand or category has no matching row is left out of the result.
        tabelas_SELECT_inserirjoin(tb_join, "transferenciafull_item", "inner join loja on transferenciafull_item.cod_lojasaida=loja.codigo")
        tabelas_SELECT_inserirjoin(tb_join, "transferenciafull_item", "inner join produto on transferenciafull_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(tb_join, "transferenciafull_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tb_join, "transferenciafull_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tb_join, "transferenciafull_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(tb_join, "transferenciafull_item", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(tb_join, "transferenciafull_item", "inner join categoria on modelo.cod_categoria=categoria.codigo")

        ' This is the only filter: items whose cod_transferencia equals the current transfer code,
        ' compared as an integer.
        tabelas_SELECT_inserirwhere(tb_where, "transferenciafull_item", "transferenciafull_item.cod_transferencia", "Int", stTransferencia.codigo, Today, "", 0, False, "=")

        ' Items are sorted by model description, then by cor_aux.
        tabelas_SELECT_inserirorder(tb_order, "transferenciafull_item", "modelo.descricao")
        tabelas_SELECT_inserirorder(tb_order, "transferenciafull_item", "cor_aux")

        tbTransferenciaItem.Rows.Clear()

        Try
            exibir_aguardando()
            ' The SOAP client created with New on the next branch is replaced at once by the one
            ' criar_obj_web(0) returns.
            If wc_tipoacesso = "D" Then
                tbTransferenciaItem = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
            Else
                Dim nv_web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                nv_web = criar_obj_web(0)
                tbTransferenciaItem = nv_web.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
            End If
            fechar_aguardando()
            ' An empty result counts as a failure, so a transfer with no items also shows the
            ' error and closes the form.
            If tb_Vazia(tbTransferenciaItem) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            TransferenciafullitensexibirBindingSource.DataSource = tbTransferenciaItem
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub cmdSalvar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvar.ItemClick
        ' Commits the value still being typed in the active cell to the bound row; without this,
        ' the last edited qtde would be missed.
        GridView1.PostEditor()
        If tbTransferenciaItem.Rows.Count = 0 Then Exit Sub
        If confirma("Salvar", "Confirma inclusão dos itens na transferência ?") = False Then Exit Sub
        Dim tb_envio As New DataTable("envio")
        Dim x As Integer
        tb_envio.Columns.Add("cod_lojasaida", GetType(Integer))
        tb_envio.Columns.Add("cod_produto", GetType(Integer))
        tb_envio.Columns.Add("qtde", GetType(Integer))
        For x = 0 To tbTransferenciaItem.Rows.Count - 1
            ' Rows with qtde 0 are not sent. For example, rows with quantities 5, 0 and 2 produce
            ' two rows in tb_envio.
            If tbTransferenciaItem.Rows(x)("qtde") <> 0 Then
                tb_envio.Rows.Add()
                With tb_envio.Rows(tb_envio.Rows.Count - 1)
                    .Item("cod_lojasaida") = tbTransferenciaItem.Rows(x)("cod_lojasaida")
                    .Item("cod_produto") = tbTransferenciaItem.Rows(x)("cod_produto")
                    .Item("qtde") = tbTransferenciaItem.Rows(x)("qtde")
                End With
            End If
        Next
        Dim tbRetorno As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbRetorno = WebServiceLocal.frmMP_Incluir_Itens_TransferenciaFull(wn_wregcliente, stTransferencia.codigo, tb_envio, tbListaTransferencias)
            Else
                Dim nv_web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                nv_web = criar_obj_web(0)
                tbRetorno = nv_web.frmMP_Incluir_Itens_TransferenciaFull(wn_wregcliente, stTransferencia.codigo, tb_envio, tbListaTransferencias)
            End If
            fechar_aguardando()
            ' The reply's first row carries the "vf" success flag, a "mensagem" text for failures
            ' and a "codigo" value for success.
            If tb_Vazia(tbRetorno) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If
            If tbRetorno.Rows(0)("vf") = False Then
                erro_comum(tbRetorno.Rows(0)("mensagem"))
                Exit Sub
            End If
            ' Writes the returned codigo into qtde_total of the row focused in the parent form's
            ' grid. AcceptChanges keeps that edit from remaining a pending change.
            frmMP_TransferenciasFull.tbtransferencia.Rows(wn_linhadev(frmMP_TransferenciasFull.GridView1))("qtde_total") = tbRetorno.Rows(0)("codigo")
            frmMP_TransferenciasFull.tbtransferencia.AcceptChanges()

            ' The form closes only on success; after any error it stays open with the edits intact
            ' so the user can retry.
            Me.Dispose()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub
    Private Sub cmdItemEstoque_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdItemEstoque.ItemClick
        ' Resetting confirma means that cancelling the store picker leaves it False, so the stock
        ' dialog opens only after a store is confirmed.
        stLoja.confirma = False
        stLoja.selecionar = True
        frmLojasSelecionar.ShowDialog()
        If stLoja.confirma = False Then Exit Sub
        frmMP_TransferenciaFull_EstoqueLoja.ShowDialog()
    End Sub
    Private Sub cmdItemTransferencia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdItemTransferencia.ItemClick
        frmMP_TransferenciasSelecionar.ShowDialog()
    End Sub
    Private Sub cmdExcluirTransferencia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirTransferencia.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub
        ' Reads the model description from the focused row to show in the confirmation prompt.
        Dim wc_prodloja As String = tbTransferenciaItem.Rows(wn_linhadev(GridView1))("descricao_modelo")
        If confirma("Excluir", "Deseja excluir item " + wc_prodloja + " ?") = False Then Exit Sub
        ' Delete followed by AcceptChanges removes the row from the table entirely, so the next
        ' save does not send it; no server call is made here.
        tbTransferenciaItem.Rows(wn_linhadev(GridView1)).Delete()
        tbTransferenciaItem.AcceptChanges()
    End Sub
    Private Sub cmdImprimirLista_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirLista.ItemClick
        ' Prints the grid under a title that ends with the transfer number.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Transferência Fulfillment nº " & stTransferencia.codigo, True)
    End Sub
    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Closes without saving; any edits in the grid are discarded along with the form.
        Me.Dispose()
    End Sub
End Class
