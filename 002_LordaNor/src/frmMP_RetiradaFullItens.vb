' Shows the items of one fulfillment withdrawal, identified by stTransferencia.codigo, in a grid
' where quantities can be edited, rows removed, the list printed and the result saved. On load,
' wc_nomeform picks edit or print mode, and carregar_itens fills tbTransferenciaItem, which the
' grid binds to. Both the load and the save call either WebServiceLocal or a SOAP client,
' depending on wc_tipoacesso. Saving sends only the nonzero quantities. It then writes the
' server's returned value into the selected row of frmMP_RetiradasFull's table, so that list form
' must keep its selection while this form is open.
Imports DevExpress.XtraBars

Public Class frmMP_RetiradaFullItens

    Public tbTransferenciaItem As New DataTable

    ''' <summary>
    ''' In "ALTERAR" mode the save and item frames show and qtde is editable; in "IMPRIMIR" mode
    ''' they are hidden and qtde is locked. Any other wc_nomeform value leaves the designer settings
    ''' as they are. A failed load disposes the form at once.
    ''' </summary>
    Private Sub frmMP_RetiradaFullItens_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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

        If Not carregar_itens() Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Fills descriptor tables that tabelas_SELECT_* turn into a query, then fetches and binds the
    ''' result. It has no declared type, so it returns an Object holding True only when a non-empty
    ''' result was bound to the grid.
    ''' </summary>
    Function carregar_itens()
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        Call tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        Call tabelas_SELECT_inserirtabela(tabelas, "retiradafull_item", "retiradafull_item", 0)

        Call tabelas_SELECT_inserircampos(campos, "retiradafull_item", "retiradafull_item.*")
        Call tabelas_SELECT_inserircampos(campos, "retiradafull_item", "produto.codbarras")
        Call tabelas_SELECT_inserircampos(campos, "retiradafull_item", "modelo.descricao as descricao_modelo")
        Call tabelas_SELECT_inserircampos(campos, "retiradafull_item", "modelo_cor.cor_aux")
        Call tabelas_SELECT_inserircampos(campos, "retiradafull_item", "tamanho.descricao as descricao_tamanho")
        Call tabelas_SELECT_inserircampos(campos, "retiradafull_item", "marca.descricao as descricao_marca")
        Call tabelas_SELECT_inserircampos(campos, "retiradafull_item", "categoria.descricao as descricao_categoria")

        'modelo e tamanho
        Call tabelas_SELECT_inserirjoin(join, "retiradafull_item", "inner join produto on retiradafull_item.cod_produto=produto.codigo")
        ' All of these joins are inner joins. An item whose product has no matching modelo_cor,
        ' modelo, tamanho, marca or categoria row is therefore missing from the result.
        Call tabelas_SELECT_inserirjoin(join, "retiradafull_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Call tabelas_SELECT_inserirjoin(join, "retiradafull_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        Call tabelas_SELECT_inserirjoin(join, "retiradafull_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        Call tabelas_SELECT_inserirjoin(join, "retiradafull_item", "inner join marca on modelo.cod_marca=marca.codigo")
        Call tabelas_SELECT_inserirjoin(join, "retiradafull_item", "inner join categoria on modelo.cod_categoria=categoria.codigo")

        ' Keeps only the items whose cod_retirada equals the current withdrawal's codigo, using
        ' the "=" operator.
        Call tabelas_SELECT_inserirwhere(where, "retiradafull_item", "retiradafull_item.cod_retirada", "Int", stTransferencia.codigo, Today, "", 0, False, "=")

        Call tabelas_SELECT_inserirorder(order, "retiradafull_item", "modelo.descricao")
        Call tabelas_SELECT_inserirorder(order, "retiradafull_item", "cor_aux")
        ' This clears the existing table, but the table object is then replaced by the one the
        ' service returns.
        tbTransferenciaItem.Rows.Clear()

        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbTransferenciaItem = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client made with New is discarded and replaced by the object
                ' criar_obj_web(0) returns.
                ws = criar_obj_web(0)
                tbTransferenciaItem = ws.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If
            Call fechar_aguardando()

            ' An empty result is treated as a failure, so the form closes through the caller's
            ' Dispose.
            If tb_Vazia(tbTransferenciaItem) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            TransferenciafullitensexibirBindingSource.DataSource = tbTransferenciaItem
            Return True
        Catch ex As Exception
            Call fechar_aguardando()
            erro_comum(ex.Message)
        End Try
        Return False
    End Function

    Private Sub cmdSalvar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSalvar.ItemClick
        ' Commits the value still in the grid editor, so a quantity being typed reaches
        ' tbTransferenciaItem before it is read.
        GridView1.PostEditor()
        If tbTransferenciaItem.Rows.Count = 0 Then
            Exit Sub
        End If

        If Not confirma("Salvar", "Confirma inclusão dos itens na retirada ?") Then Exit Sub

        Dim n As Integer

        Dim tbEnviar As New DataTable("envio")
        tbEnviar.Columns.Add("cod_produto", GetType(Integer))
        tbEnviar.Columns.Add("qtde", GetType(Integer))

        For n = 0 To tbTransferenciaItem.Rows.Count - 1
            ' Rows with qtde 0 are not sent. For example, rows with quantities 2, 0 and 5 produce
            ' a two-row tbEnviar.
            If tbTransferenciaItem.Rows(n)("qtde") <> 0 Then
                tbEnviar.Rows.Add()
                With tbEnviar.Rows(tbEnviar.Rows.Count - 1)
                    .Item("cod_produto") = tbTransferenciaItem.Rows(n)("cod_produto")
                    .Item("qtde") = tbTransferenciaItem.Rows(n)("qtde")
                End With
            End If
        Next

        Dim tb As New DataTable
        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.frmMP_Incluir_Itens_RetiradaFull(wn_wregcliente, stTransferencia.codigo, tbEnviar)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tb = ws.frmMP_Incluir_Itens_RetiradaFull(wn_wregcliente, stTransferencia.codigo, tbEnviar)
            End If
            Call fechar_aguardando()

            If tb_Vazia(tb) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If
            ' Only the first returned row is checked. If its vf is False, its mensagem is shown
            ' and the form stays open.
            If tb.Rows(0)("vf") = False Then
                erro_comum(tb.Rows(0)("mensagem"))
                Exit Sub
            End If

            ' The returned codigo column is stored as qtde_total in the row currently selected in
            ' frmMP_RetiradasFull's grid. AcceptChanges then keeps that edit from staying pending.
            frmMP_RetiradasFull.tbtransferencia.Rows(wn_linhadev(frmMP_RetiradasFull.GridView1))("qtde_total") = tb.Rows(0)("codigo")
            frmMP_RetiradasFull.tbtransferencia.AcceptChanges()

            ' The form closes only after a successful save.
            Me.Dispose()
        Catch ex As Exception
            Call fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub cmdItemEstoque_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdItemEstoque.ItemClick
        ' Opens the stock form modally; this form waits until it closes.
        frmMP_TransferenciaFull_EstoqueFull.ShowDialog()
    End Sub

    Private Sub cmdExcluirTransferencia_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExcluirTransferencia.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        ' The model name is read before the delete, because the row is gone afterwards.
        Dim modelo As String = tbTransferenciaItem.Rows(wn_linhadev(GridView1))("descricao_modelo")
        If Not confirma("Excluir", "Deseja excluir item " & modelo & " ?") Then Exit Sub

        ' AcceptChanges removes the row from the table entirely. The removal is local and reaches
        ' the server only through the rows that Save sends.
        tbTransferenciaItem.Rows(wn_linhadev(GridView1)).Delete()
        tbTransferenciaItem.AcceptChanges()
    End Sub

    Private Sub cmdImprimirLista_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdImprimirLista.ItemClick
        ' The print title carries the withdrawal code.
        botao_imprimir(GridControl1, GridView1, "Retirada Fulfillment nº " & stTransferencia.codigo, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Closes without saving, so unsaved quantity edits and removals are lost.
        Me.Dispose()
    End Sub
End Class
