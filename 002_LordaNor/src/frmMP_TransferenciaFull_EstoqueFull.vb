''' <summary>
''' Lets the user choose how much of each stock item in a Full account to add to a withdrawal, then
''' copies those choices into the item list of another open form. On load, it finds the account from
''' the row selected in frmMP_RetiradasFull's grid. It then builds SELECT descriptor tables and
''' fetches that account's positive stock into tbEstoque, which is bound to the grid. The toolbar
''' buttons fill the editable qtde_transferir column through transferir_marcar, either by hand or in
''' bulk. Confirming appends each row with a positive qtde_transferir to
''' frmMP_RetiradaFullItens.tbTransferenciaItem, so both forms must already be loaded.
''' </summary>
Public Class frmMP_TransferenciaFull_EstoqueFull
    ''' <summary>
    ''' Shared by every handler; carregar_itens replaces it with the server result, so all later
    ''' reads see the fetched rows.
    ''' </summary>
    Dim tbEstoque As New DataTable

    Private Sub frmMP_TransferenciaFull_EstoqueFull_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not carregar_itens() Then
            ' A failed load disposes the form inside its own Load event, so the user never sees an
            ' empty grid.
            Me.Dispose()
        End If
    End Sub

    Function carregar_itens()
        Dim wn_contafull As Integer = 0

        ' The account comes from the other form's selected row, at the index wn_linhadev returns
        ' for its GridView1. Without a valid selection there, this line throws before the Try
        ' block.
        wn_contafull = frmMP_RetiradasFull.tbtransferencia.Rows(wn_linhadev(frmMP_RetiradasFull.GridView1))("cod_contafull")

        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        ' The six descriptor tables must be initialised here before the insert calls below add
        ' rows to them.
        Call tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)

        Call tabelas_SELECT_inserirtabela(tbtabelas, "estoquefull", "estoquefull", 0)

        Call tabelas_SELECT_inserircampos(tbcampos, "estoquefull", "estoquefull.*")
        Call tabelas_SELECT_inserircampos(tbcampos, "estoquefull", "produto.codbarras")
        Call tabelas_SELECT_inserircampos(tbcampos, "estoquefull", "modelo.codigo as codigo_modelo")
        Call tabelas_SELECT_inserircampos(tbcampos, "estoquefull", "modelo.descricao as descricao_modelo")
        Call tabelas_SELECT_inserircampos(tbcampos, "estoquefull", "modelo_cor.cor_aux")
        Call tabelas_SELECT_inserircampos(tbcampos, "estoquefull", "tamanho.descricao as descricao_tamanho")
        Call tabelas_SELECT_inserircampos(tbcampos, "estoquefull", "marca.descricao as descricao_marca")
        Call tabelas_SELECT_inserircampos(tbcampos, "estoquefull", "marca.codigo as codigo_marca")
        Call tabelas_SELECT_inserircampos(tbcampos, "estoquefull", "categoria.descricao as descricao_categoria")
        ' Constant zero column, so every row starts with nothing selected and the grid has a
        ' numeric cell to edit.
        Call tabelas_SELECT_inserircampos(tbcampos, "estoquefull", "cast(0 as int) as qtde_transferir")

        Call tabelas_SELECT_inserirjoin(tbjoin, "estoquefull", "inner join produto on estoquefull.cod_produto=produto.codigo")
        Call tabelas_SELECT_inserirjoin(tbjoin, "estoquefull", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Call tabelas_SELECT_inserirjoin(tbjoin, "estoquefull", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        Call tabelas_SELECT_inserirjoin(tbjoin, "estoquefull", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        Call tabelas_SELECT_inserirjoin(tbjoin, "estoquefull", "inner join marca on modelo.cod_marca=marca.codigo")
        Call tabelas_SELECT_inserirjoin(tbjoin, "estoquefull", "inner join categoria on modelo.cod_categoria=categoria.codigo")

        ' Filters rows to the selected account; the next filter keeps only rows with qtde greater
        ' than zero.
        Call tabelas_SELECT_inserirwhere(tbwhere, "estoquefull", "estoquefull.cod_contafull", "Int", wn_contafull, Today, "", 0, False, "=")
        Call tabelas_SELECT_inserirwhere(tbwhere, "estoquefull", "estoquefull.qtde", "Int", 0, Today, "", 0, False, ">")
        Call tabelas_SELECT_inserirorder(tborder, "estoquefull", "modelo.descricao")
        Call tabelas_SELECT_inserirorder(tborder, "estoquefull", "cor_aux")

        tbEstoque.Rows.Clear()

        Try

            Call exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly; any other value goes through the
            ' SOAP client. Both send the same descriptor tables.
            If wc_tipoacesso = "D" Then
                tbEstoque = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            Else
                Dim xCliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                xCliente = criar_obj_web(0)
                tbEstoque = xCliente.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            End If
            Call fechar_aguardando()

            ' An empty result, including an account with no positive stock, shows the error and
            ' returns False, which closes the form.
            If tb_Vazia(tbEstoque) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            TransferenciafullitensexibirBindingSource.DataSource = tbEstoque

            Return True

        Catch ex As Exception
            ' The wait indicator is closed here as well, so an exception does not leave it open.
            Call fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub cmdConfirma_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdConfirma.ItemClick
        ' Commits the value still in the active grid editor, so a quantity typed just before
        ' clicking is counted.
        GridView1.PostEditor()
        If tbEstoque.Rows.Count = 0 Then Exit Sub
        If Not confirma("Incluir", "Deseja incluir os itens na retirada ?") Then Exit Sub

        For i As Integer = 0 To tbEstoque.Rows.Count - 1
            ' Only positive quantities are copied. For example, a row with qtde 5 and
            ' qtde_transferir 3 adds one item with qtde 3, while a row left at 0 is skipped.
            If tbEstoque.Rows(i)("qtde_transferir") > 0 Then
                frmMP_RetiradaFullItens.tbTransferenciaItem.Rows.Add()
                ' Fills the row that was just appended, which is the last one in the table.
                With frmMP_RetiradaFullItens.tbTransferenciaItem.Rows(frmMP_RetiradaFullItens.tbTransferenciaItem.Rows.Count - 1)
                    .Item("cod_produto") = tbEstoque.Rows(i)("cod_produto")
                    .Item("qtde") = tbEstoque.Rows(i)("qtde_transferir")
                    .Item("codbarras") = tbEstoque.Rows(i)("codbarras")
                    .Item("descricao_modelo") = tbEstoque.Rows(i)("descricao_modelo")
                    .Item("cor_aux") = tbEstoque.Rows(i)("cor_aux")
                    .Item("descricao_tamanho") = tbEstoque.Rows(i)("descricao_tamanho")
                    .Item("descricao_marca") = tbEstoque.Rows(i)("descricao_marca")
                    .Item("descricao_categoria") = tbEstoque.Rows(i)("descricao_categoria")
                End With

            End If
        Next
        ' Marks the appended rows as unchanged in the target table before this form closes.
        frmMP_RetiradaFullItens.tbTransferenciaItem.AcceptChanges()
        Me.Dispose()

    End Sub

    Private Sub cmdTransferirTudo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTransferirTudo.ItemClick
        If tbEstoque.Rows.Count = 0 Then Exit Sub
        If Not confirma("Estoque", "Deseja selecionar todo estoque para transferência ?") Then Exit Sub

        ' Mode 1 fills every row with its full stock; mode 2 clears every row; modes 3 and 4 fill
        ' by model or brand code.
        transferir_marcar(1, 0)
    End Sub

    Private Sub cmdLimpar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLimpar.ItemClick
        If tbEstoque.Rows.Count = 0 Then Exit Sub
        If Not confirma("Estoque", "Deseja limpar todas as quantidades ?") Then Exit Sub

        transferir_marcar(2, 0)
    End Sub

    Private Sub cmdTransferirMarca_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTransferirMarca.ItemClick
        If tbEstoque.Rows.Count = 0 Then Exit Sub
        If Not linha_valida(GridView1) Then Exit Sub

        ' Takes the brand of the focused row; transferir_marcar then fills every row of that
        ' brand, not just this one.
        Dim LocalCodigoMarca As Integer = tbEstoque.Rows(wn_linhadev(GridView1))("codigo_marca")

        transferir_marcar(4, LocalCodigoMarca)
    End Sub

    Private Sub cmdTransferirModelo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTransferirModelo.ItemClick
        If tbEstoque.Rows.Count = 0 Then Exit Sub
        If Not linha_valida(GridView1) Then Exit Sub

        Dim LocalCodigoModelo As Integer = tbEstoque.Rows(wn_linhadev(GridView1))("codigo_modelo")

        transferir_marcar(3, LocalCodigoModelo)

    End Sub

    ''' <summary>
    ''' Sets qtde_transferir to the row's full qtde for rows matching the mode; in modes 3 and 4,
    ''' non-matching rows keep their current value. For example, mode 3 with code 12 fills only rows
    ''' whose codigo_modelo is 12. An unknown mode changes nothing, and the function always returns
    ''' True.
    ''' </summary>
    Function transferir_marcar(wn_tipo As Integer, wn_codigo As Integer) As Boolean

        For i As Integer = 0 To tbEstoque.Rows.Count - 1
            With tbEstoque.Rows(i)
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

        ' Commits the new values so the table carries no pending row changes.
        tbEstoque.AcceptChanges()

        Return True

    End Function

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Closes without copying anything to the item list.
        Me.Dispose()
    End Sub
End Class
