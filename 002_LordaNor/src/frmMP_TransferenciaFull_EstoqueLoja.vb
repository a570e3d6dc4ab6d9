''' <summary>
''' Lets the user pick stock from the current store (stLoja) to add to a transfer. carregar_itens
''' builds a query from descriptor tables and runs it on either a local web service or a SOAP
''' client, depending on wc_tipoacesso. It binds the result, tbEstoque, to the grid, where the user
''' edits qtde_transferir directly. The toolbar buttons can also fill that column in bulk through
''' transferir_marcar. Confirming copies every row with a positive qtde_transferir into
''' frmMP_TransferenciaFullItens.tbTransferenciaItem and closes the form.
''' </summary>
Public Class frmMP_TransferenciaFull_EstoqueLoja
    ''' <summary>
    ''' Shared by all handlers; it is replaced by the query result, and every button first exits
    ''' when it has no rows.
    ''' </summary>
    Dim tbEstoque As New DataTable
    Private Sub frmMP_TransferenciaFull_EstoqueLoja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When loading fails the form disposes itself during Load, so it never stays open with an
        ' empty grid.
        If Not carregar_itens() Then Me.Dispose()
    End Sub
    ''' <summary>
    ''' Returns True only after a non-empty result has been bound to the grid; errors are shown to
    ''' the user and yield False.
    ''' </summary>
    Public Function carregar_itens()
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")
        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        tabelas_SELECT_inserirtabela(tbTabelas, "estoque", "estoque", 0)
        tabelas_SELECT_inserircampos(tbCampos, "estoque", "estoque.*")
        tabelas_SELECT_inserircampos(tbCampos, "estoque", "produto.codbarras")
        tabelas_SELECT_inserircampos(tbCampos, "estoque", "modelo.codigo as codigo_modelo")
        tabelas_SELECT_inserircampos(tbCampos, "estoque", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(tbCampos, "estoque", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(tbCampos, "estoque", "tamanho.descricao as descricao_tamanho")
        tabelas_SELECT_inserircampos(tbCampos, "estoque", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(tbCampos, "estoque", "marca.codigo as codigo_marca")
        tabelas_SELECT_inserircampos(tbCampos, "estoque", "categoria.descricao as descricao_categoria")
        ' Adds an editable quantity column that starts at 0 for every row, so nothing is selected
        ' until the user or a bulk button sets it.
        tabelas_SELECT_inserircampos(tbCampos, "estoque", "cast(0 as int) as qtde_transferir")

        ' These are inner joins, so a stock row missing its product, color, model, size, brand or
        ' category link is left out of the grid.
        tabelas_SELECT_inserirjoin(tbJoin, "estoque", "inner join produto on estoque.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "estoque", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "estoque", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "estoque", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "estoque", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "estoque", "inner join categoria on modelo.cod_categoria=categoria.codigo")

        tabelas_SELECT_inserirwhere(tbWhere, "estoque", "estoque.cod_loja", "Int", stLoja.codigo, Today, "", 0, False, "=")
        ' Together with the store filter above, this keeps only the current store's items that
        ' have quantity above zero.
        tabelas_SELECT_inserirwhere(tbWhere, "estoque", "estoque.qtde", "Int", 0, Today, "", 0, False, ">")
        ' Rows come ordered by model description, then by color.
        tabelas_SELECT_inserirorder(tbOrder, "estoque", "modelo.descricao")
        tabelas_SELECT_inserirorder(tbOrder, "estoque", "cor_aux")

        ' Empties the previous rows; on success the variable is then pointed at the newly fetched
        ' table.
        tbEstoque.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbEstoque = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim x_Servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The instance created on the previous line is replaced at once by the client
                ' returned from criar_obj_web(0).
                x_Servico = CType(criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                tbEstoque = x_Servico.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If
            ' The waiting indicator is closed on both the success path and the exception path
            ' below.
            fechar_aguardando()
            ' An empty result is treated as a load failure, so the caller disposes the form.
            If tb_Vazia(tbEstoque) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            TransferenciafullitensexibirBindingSource.DataSource = tbEstoque
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdConfirma.ItemClick
        ' Commits any cell still being edited, so the last typed quantity reaches tbEstoque before
        ' the loop reads it.
        GridView1.PostEditor()
        If tbEstoque.Rows.Count = 0 Then Exit Sub
        If Not confirma("Incluir", "Deseja incluir os itens na transferência ?") Then Exit Sub
        Dim n As Integer
        For n = 0 To tbEstoque.Rows.Count - 1
            ' Only rows with a positive quantity are copied. For example, a row with qtde 5 and
            ' qtde_transferir 2 adds one transfer item with qtde 2.
            If tbEstoque.Rows(n)("qtde_transferir") > 0 Then
                frmMP_TransferenciaFullItens.tbTransferenciaItem.Rows.Add()
                ' The row just added is the last one, so it is addressed by Count - 1.
                With frmMP_TransferenciaFullItens.tbTransferenciaItem.Rows(frmMP_TransferenciaFullItens.tbTransferenciaItem.Rows.Count - 1)
                    .Item("cod_lojasaida") = stLoja.codigo
                    .Item("cod_produto") = tbEstoque.Rows(n)("cod_produto")
                    .Item("qtde") = tbEstoque.Rows(n)("qtde_transferir")
                    .Item("codbarras") = tbEstoque.Rows(n)("codbarras")
                    .Item("descricao_modelo") = tbEstoque.Rows(n)("descricao_modelo")
                    .Item("cor_aux") = tbEstoque.Rows(n)("cor_aux")
                    .Item("descricao_tamanho") = tbEstoque.Rows(n)("descricao_tamanho")
                    .Item("descricao_marca") = tbEstoque.Rows(n)("descricao_marca")
                    .Item("descricao_categoria") = tbEstoque.Rows(n)("descricao_categoria")
                    .Item("fantasia") = stLoja.fantasia
                End With
            End If
        Next
        ' Marks the appended rows as unchanged in the destination table.
        frmMP_TransferenciaFullItens.tbTransferenciaItem.AcceptChanges()
        Me.Dispose()
    End Sub

    Private Sub cmdTransferirTudo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTransferirTudo.ItemClick
        If tbEstoque.Rows.Count = 0 Then Exit Sub
        If Not confirma("Estoque", "Deseja selecionar todo estoque para transferência ?") Then Exit Sub
        ' Type 1 sets every row's transfer quantity to its full stock quantity.
        transferir_marcar(1, 0)
    End Sub

    Private Sub cmdLimpar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLimpar.ItemClick
        If tbEstoque.Rows.Count = 0 Then Exit Sub
        If Not confirma("Estoque", "Deseja limpar todas as quantidades ?") Then Exit Sub
        ' Type 2 resets every row's transfer quantity to 0.
        transferir_marcar(2, 0)

    End Sub

    Private Sub cmdTransferirMarca_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTransferirMarca.ItemClick
        If tbEstoque.Rows.Count = 0 Then Exit Sub
        If Not linha_valida(GridView1) Then Exit Sub
        ' Takes the brand code of the focused grid row; every row with that brand then gets its
        ' full quantity.
        Dim wn_marca As Integer = tbEstoque.Rows(wn_linhadev(GridView1))("codigo_marca")
        transferir_marcar(4, wn_marca)
    End Sub
    Private Sub cmdTransferirModelo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTransferirModelo.ItemClick
        If tbEstoque.Rows.Count = 0 Then Exit Sub
        If Not linha_valida(GridView1) Then Exit Sub
        ' Same as the brand button, but it matches rows by the focused row's model code.
        Dim wn_modelo As Integer = tbEstoque.Rows(wn_linhadev(GridView1))("codigo_modelo")
        transferir_marcar(3, wn_modelo)


    End Sub


    ''' <summary>
    ''' wn_tipo 1 fills all rows, 2 clears all rows, 3 fills rows whose model equals wn_codigo, and
    ''' 4 fills rows whose brand equals it. In cases 3 and 4, rows that don't match keep their
    ''' current value; any other wn_tipo changes nothing. For example, with models 10, 10 and 12,
    ''' stock 3, 4 and 5, and tipo 3 with code 10, the rows become 3, 4 and unchanged. The function
    ''' always returns True.
    ''' </summary>
    Function transferir_marcar(wn_tipo As Integer, wn_codigo As Integer) As Boolean
        Dim n As Integer
        For n = 0 To tbEstoque.Rows.Count - 1
            With tbEstoque.Rows(n)
                Select Case wn_tipo
                    Case 1
                        .Item("qtde_transferir") = .Item("qtde")
                    Case 2
                        .Item("qtde_transferir") = 0
                    Case 3
                        If .Item("codigo_modelo") = wn_codigo Then .Item("qtde_transferir") = .Item("qtde")
                    Case 4
                        If .Item("codigo_marca") = wn_codigo Then .Item("qtde_transferir") = .Item("qtde")
                End Select
            End With
        Next
        ' Commits the edits so the rows no longer show as modified.
        tbEstoque.AcceptChanges()
        Return True
    End Function

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Closes without copying anything into the transfer.
        Me.Dispose()
    End Sub
End Class
