''' <summary>
''' Provides the adjustment screen for one purchase order: it loads the order's items and supporting
''' lookup tables from the server, shows them in GridView2, and runs edits against the server (add
''' size, change quantity or price, delete items, change supplier). Every server call picks between
''' WebServiceLocal and a SOAP client by wc_tipoacesso. It shares state with other forms through
''' stPedido, stModeloCor, stFornecedor, wl_confirma and the selected row of frmPedidos.GridView1. A
''' checkbox column "marcar", added in the query, lets the user select rows for the bulk actions.
''' stPedido.confirma is set to True after any confirmed change.
''' </summary>
Public Class frmPedidoCompraAjustes
    Public tbCor As New DataTable
    Public tbTamanho As New DataTable
    Public tbLoja As New DataTable
    Public tbModelo_cor As New DataTable
    Public tbModelo As New DataTable
    Public tbPedcompra_item_ajustes As New DataTable


    Private Sub frmPedidoCompraAjustes_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The saved grid layout is restored before loading, so it applies to the columns as soon
        ' as the data is bound.
        carregar_layout_grid(GridView2, Me.Name)
        fraItens.Text = "Pedido: " + stPedido.codigopedido + " - " + stFornecedor.fantasia

        ' If loading fails, the error has already been shown, and the form is disposed rather than
        ' left open without data.
        If Not (carrega_dataset()) Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Builds a SELECT description for the order's items and fetches it along with five lookup
    ''' tables. It binds all six to their BindingSources only if every table comes back with rows,
    ''' and returns False otherwise or on any exception.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        Dim TABELAS As New DataTable("tabelas")
        Dim CAMPOS As New DataTable("campos")
        Dim JOIN As New DataTable("join")
        Dim WHERE As New DataTable("where")
        Dim ORDER As New DataTable("order")
        Dim GROUP As New DataTable("group")

        tabelas_SELECT_criar(TABELAS, CAMPOS, JOIN, WHERE, ORDER, GROUP)
        tabelas_SELECT_inserirtabela(TABELAS, "pedcompra_item", "pedcompra_item", 0)
        tabelas_SELECT_inserircampos(CAMPOS, "pedcompra_item", "pedcompra_item.*")
        ' Adds a bit column that is always 0, so each loaded row starts unmarked and the grid has
        ' an editable checkbox for the bulk actions.
        tabelas_SELECT_inserircampos(CAMPOS, "pedcompra_item", "CAST(0 AS bit) AS marcar")
        ' Filters items by cod_pedcompra = stPedido.codigo; the date, string, float and boolean
        ' arguments are filler, since the type given is "Int".
        tabelas_SELECT_inserirwhere(WHERE, "pedcompra_item", "cod_pedcompra", "Int", stPedido.codigo, Today(), "", 0.0F, False, "=")
        tabelas_SELECT_inserirorder(ORDER, "pedcompra_item", "codigo")

        ' These clear the tables currently held, but the assignments below replace each field with
        ' the table the service returns.
        tbCor.Rows.Clear()
        tbTamanho.Rows.Clear()
        tbLoja.Rows.Clear()
        tbModelo_cor.Rows.Clear()
        tbModelo.Rows.Clear()
        tbPedcompra_item_ajustes.Rows.Clear()

        Try
            exibir_aguardando()

            ' "D" selects WebServiceLocal; any other access type goes through the SOAP client
            ' returned by criar_obj_web(0), which replaces the instance created with New.
            If wc_tipoacesso = "D" Then
                tbCor = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cor", "descricao")
                tbTamanho = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "tamanho", "ordem")
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbModelo_cor = WebServiceLocal.dsProduto_modelo_cor_codpedcompra(wn_wregcliente, stPedido.codigo)
                tbModelo = WebServiceLocal.dsProduto_modelo_codpedcompra(wn_wregcliente, stPedido.codigo)
                tbPedcompra_item_ajustes = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, TABELAS, CAMPOS, WHERE, JOIN, ORDER, GROUP)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                tbCor = ws.carrega_cadastro_padrao(wn_wregcliente, "cor", "descricao")
                tbTamanho = ws.carrega_cadastro_padrao(wn_wregcliente, "tamanho", "ordem")
                tbLoja = ws.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbModelo_cor = ws.dsProduto_modelo_cor_codpedcompra(wn_wregcliente, stPedido.codigo)
                tbModelo = ws.dsProduto_modelo_codpedcompra(wn_wregcliente, stPedido.codigo)
                tbPedcompra_item_ajustes = ws.select_tabelas_padrao_unica(wn_wregcliente, TABELAS, CAMPOS, WHERE, JOIN, ORDER, GROUP)
            End If

            fechar_aguardando()

            ' Or, not OrElse, so every table is checked; a single empty lookup (for example, no
            ' stores) makes the whole load fail.
            If tb_Vazia(tbCor) Or tb_Vazia(tbTamanho) Or tb_Vazia(tbLoja) Or tb_Vazia(tbModelo_cor) Or tb_Vazia(tbModelo) Or tb_Vazia(tbPedcompra_item_ajustes) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
            Else
                Me.CorBindingSource.DataSource = tbCor
                Me.TamanhoBindingSource.DataSource = tbTamanho
                Me.LojaBindingSource.DataSource = tbLoja
                Me.ModelocorBindingSource.DataSource = tbModelo_cor
                Me.ModeloBindingSource.DataSource = tbModelo
                Me.PedcompraitemBindingSource.DataSource = tbPedcompra_item_ajustes

                carrega_dataset = True
            End If
        Catch ex As Exception
            ' The wait indicator is closed here as well, because an exception skips the close
            ' above.
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_dataset = False
        End Try
    End Function

    ''' <summary>
    ''' Reloads only the item table for the given order and rebinds it; the lookup tables stay as
    ''' they were. Because "marcar" comes back as 0, every mark is cleared after a reload. An empty
    ''' result is not treated as a failure here, unlike carrega_dataset.
    ''' </summary>
    Public Function carrega_pedido(ByVal wn_codigo As Integer) As Boolean
        Dim TABELAS As New DataTable("tabelas")
        Dim CAMPOS As New DataTable("campos")
        Dim JOIN As New DataTable("join")
        Dim WHERE As New DataTable("where")
        Dim ORDER As New DataTable("order")
        Dim GROUP As New DataTable("group")

        tabelas_SELECT_criar(TABELAS, CAMPOS, JOIN, WHERE, ORDER, GROUP)
        tabelas_SELECT_inserirtabela(TABELAS, "pedcompra_item", "pedcompra_item", 0)
        tabelas_SELECT_inserircampos(CAMPOS, "pedcompra_item", "pedcompra_item.*")
        tabelas_SELECT_inserircampos(CAMPOS, "pedcompra_item", "CAST(0 AS bit) AS marcar")
        tabelas_SELECT_inserirwhere(WHERE, "pedcompra_item", "cod_pedcompra", "Int", wn_codigo, Today(), "", 0.0F, False, "=")
        tabelas_SELECT_inserirorder(ORDER, "pedcompra_item", "codigo")

        tbPedcompra_item_ajustes.Rows.Clear()

        Try
            exibir_aguardando()


            If wc_tipoacesso = "D" Then
                tbPedcompra_item_ajustes = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, TABELAS, CAMPOS, WHERE, JOIN, ORDER, GROUP)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                tbPedcompra_item_ajustes = ws.select_tabelas_padrao_unica(wn_wregcliente, TABELAS, CAMPOS, WHERE, JOIN, ORDER, GROUP)
            End If

            fechar_aguardando()


            Me.PedcompraitemBindingSource.DataSource = tbPedcompra_item_ajustes


            carrega_pedido = True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_pedido = False
        End Try
    End Function

    ''' <summary>
    ''' Sends the codigo of every marked row to the server for deletion and returns True only when
    ''' the call succeeds and the response's first row has vf = True. A connection failure and a
    ''' server refusal give different messages.
    ''' </summary>
    Public Function excluir_produto() As Boolean
        Dim wl_conecta_web As Boolean = True
        ' A one-column table of item codes is what the service receives; with three marked rows it
        ' holds three rows.
        Dim itens As New DataTable("itens")

        itens.Columns.Add("codigo", GetType(Integer))

        Dim p As Integer

        For p = 0 To tbPedcompra_item_ajustes.Rows.Count - 1
            With tbPedcompra_item_ajustes.Rows(p)
                If .Item("marcar") = True Then
                    itens.Rows.Add()
                    itens.Rows(itens.Rows.Count - 1).Item("codigo") = .Item("codigo")
                End If
            End With
        Next

        Dim vf As Boolean = True
        Dim tb_resposta As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_resposta = WebServiceLocal.frmPedidosAjustaes_excluir_produto(wn_wregcliente, stPedido.codigo, stPedido.codigopedido, stUsuario.codigo, itens)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                tb_resposta = ws.frmPedidosAjustaes_excluir_produto(wn_wregcliente, stPedido.codigo, stPedido.codigopedido, stUsuario.codigo, itens)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' vf is False only when the call threw, so tb_resposta is read only after a completed
        ' call.
        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            excluir_produto = False
        Else
            If tb_resposta.Rows(0).Item("vf") = False Then
                erro_comum(tb_resposta.Rows(0).Item("mensagem"))
                excluir_produto = False
            Else
                excluir_produto = True
            End If
        End If
    End Function

    ''' <summary>
    ''' Copies the selected item's model, color and model-color codes into stModeloCor, looks up the
    ''' color and model descriptions, and opens the size-inclusion dialog. It reloads the items only
    ''' if the dialog confirmed.
    ''' </summary>
    Private Sub cmdIncluirTamanho_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdIncluirTamanho.ItemClick
        If Not (linha_valida(GridView2)) Then
            mensagem("Atenção!", "Selecione o produto que você quer que o tamanho seja incluido.")
            Exit Sub
        End If

        ' wn_linhadev gives the index into tbPedcompra_item_ajustes for the grid's current row, so
        ' the table row matches what the user sees even when sorted.
        With tbPedcompra_item_ajustes.Rows(wn_linhadev(GridView2))
            stModeloCor.cod_modelocor = .Item("cod_modelocor")
            stModeloCor.descr_cor = find_dataset(tbModelo_cor, "codigo", "cor_aux", stModeloCor.cod_modelocor)
            stModeloCor.descr_modelo = find_dataset(tbModelo, "codigo", "descricao", CInt(.Item("cod_modelo")))
            stModeloCor.cod_modelo = .Item("cod_modelo")
            stModeloCor.cod_cor = .Item("cod_cor")
        End With
        ' Reset before each dialog so that only a confirmation made during this dialog leads to
        ' the reload below.
        wl_confirma = False
        frmIncluirTamanhoPedido.ShowDialog()

        If wl_confirma Then
            stPedido.confirma = True
            carrega_pedido(stPedido.codigo)
        End If
    End Sub

    ''' <summary>
    ''' Opens the single-item quantity dialog for the current row; here no reload follows a
    ''' confirmation.
    ''' </summary>
    Private Sub cmdAlterarQuantidade_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlterarQuantidade.ItemClick
        If Not (linha_valida(GridView2)) Then Exit Sub

        wl_confirma = False
        frmAlteraQuantidadePedcompra.ShowDialog()

        If wl_confirma Then
            stPedido.confirma = True
        End If
    End Sub

    Private Sub cmdAlterarQuantidadeMarcados_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlterarQuantidadeMarcados.ItemClick
        ' Commits any checkbox edit still open in the grid, so a box clicked just before the
        ' button counts in the scan below.
        Me.PedcompraitemBindingSource.EndEdit()
        Me.GridView2.PostEditor()

        Dim wn_linha As Integer

        Dim existe_marcado As Boolean = False

        ' The scan stops at the first marked row, since only the existence of a mark matters here.
        For wn_linha = 0 To tbPedcompra_item_ajustes.Rows.Count - 1
            With tbPedcompra_item_ajustes.Rows(wn_linha)
                If .Item("marcar") = True Then
                    existe_marcado = True
                    Exit For
                End If
            End With
        Next

        If Not (existe_marcado) Then
            mensagem("Atenção!", "Marque os produtos que você deseja alterar a quantidade.")
            Exit Sub
        End If

        wl_confirma = False
        frmAlteraQuantidadePedcompraMultiplo.ShowDialog()

        If wl_confirma Then
            stPedido.confirma = True
        End If
    End Sub

    ''' <summary>
    ''' Computes the order's bonus text from the five discount fields of the order selected in
    ''' frmPedidos, then asks for a model and color. The price dialog opens only if that selection
    ''' was confirmed.
    ''' </summary>
    Private Sub cmdAlterarPreco_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlterarPreco.ItemClick
        If GridView2.RowCount = 0 Then Exit Sub

        stModeloCor.confirma = False
        ' The form name is stored so the selection dialog can know which screen called it.
        stPedido.formulario = Me.Name

        With frmPedidos.tbPedcompra_consulta.Rows(wn_linhadev(frmPedidos.GridView1))
            stPedido.bonificacao = exibe_bonificacao(CSng(.Item("desc1")), CSng(.Item("desc2")), CSng(.Item("desc3")), CSng(.Item("desc4")), CSng(.Item("desc5")))
        End With

        frmSelecionaModeloCorPedcompra.ShowDialog()

        If stModeloCor.confirma Then
            wl_confirma = False
            frmAlteraPrecoPedcompraAjustes.ShowDialog()

            If wl_confirma Then
                stPedido.confirma = True
                carrega_pedido(stPedido.codigo)
            End If
        End If
    End Sub

    Private Sub cmdExcluirMarcados_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirMarcados.ItemClick
        ' Pending grid edits are committed first so the mark counts reflect what is on screen.
        Me.PedcompraitemBindingSource.EndEdit()
        Me.GridView2.PostEditor()

        Dim wn_linha As Integer

        Dim existe_marcado As Boolean = False
        Dim existe_recebido As Boolean = False
        Dim wn_qtde_marcado As Integer = 0

        ' Counts marked rows and stops at the first marked row with a nonzero "recebido". The
        ' count can then be partial, but that case exits before the count is used.
        For wn_linha = 0 To tbPedcompra_item_ajustes.Rows.Count - 1
            With tbPedcompra_item_ajustes.Rows(wn_linha)
                If .Item("marcar") = True Then
                    wn_qtde_marcado = wn_qtde_marcado + 1
                    existe_marcado = True
                    If .Item("recebido") <> 0 Then
                        existe_recebido = True
                        Exit For
                    End If
                End If
            End With
        Next

        If Not (existe_marcado) Then
            mensagem("Atenção!", "Marque os produtos que você deseja excluir.")
            Exit Sub
        End If

        If existe_recebido Then
            mensagem("Atenção!", "Produtos com recebimento total e/ou parcial não podem ser excluídos. Desmarque os produtos nesta condição antes de excluir.")
            Exit Sub
        End If

        ' Refuses to empty the order: with 4 items all marked, 4 = Rows.Count and nothing is
        ' deleted; marking 3 of 4 proceeds.
        If wn_qtde_marcado = tbPedcompra_item_ajustes.Rows.Count Then
            mensagem("Atenção!", "Não podem ser excluídos todos os produtos.")
            Exit Sub
        End If

        If confirma("Excluir", "Confirma a exclusão de " & wn_qtde_marcado & " produto(s) marcado(s) ?") Then
            ' After a successful deletion the items are reloaded from the server, which also
            ' clears all marks.
            If excluir_produto() Then
                stPedido.confirma = True
                carrega_pedido(stPedido.codigo)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Prepares stFornecedor for a selection-only lookup limited to purchase-order suppliers and
    ''' opens frmFornecedor. After the user confirms a different supplier, it updates
    ''' pedcompra.cod_fornecedor on the server and mirrors the change in frmPedidos.
    ''' </summary>
    Private Sub cmdAlterarFornecedor_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlterarFornecedor.ItemClick
        stFornecedor.codigo = 0
        stFornecedor.confirma = False
        stFornecedor.mostrarelecionar = True
        stFornecedor.pedidocompra = True
        stFornecedor.mostrartodos = False
        stFornecedor.somenteselecionar = False
        stFornecedor.permitirindefinido = False
        stFornecedor.leituraXML = False
        stFornecedor.nomeform = Me.Name

        frmFornecedor.ShowDialog()

        If Not (stFornecedor.confirma) Then Exit Sub

        ' Compares against the supplier of the order row selected in frmPedidos, not a value held
        ' by this form.
        If frmPedidos.tbPedcompra_consulta.Rows(wn_linhadev(frmPedidos.GridView1)).Item("cod_fornecedor") = stFornecedor.codigo Then
            mensagem("Atenção!", "Deve ser selecionado um fornecedor diferente para alteração.")
            Exit Sub
        End If


        Dim ret As Boolean = confirma("Fornecedor", "Pode alterar Pedido par Fornecedor " & stFornecedor.fantasia & "? ")

        If Not (ret) Then
            Exit Sub
        End If

        ' The order and supplier codes are copied to locals before building the update.
        Dim wn_pedido As Integer = stPedido.codigo
        Dim wn_cod_fornecedor As Integer = stFornecedor.codigo

        Dim TABELAS As New DataTable("tabelas")
        Dim CAMPOS As New DataTable("campos")
        tabelas_IUD_criar(TABELAS, CAMPOS)

        ' Describes an UPDATE of table pedcompra where codigo = wn_pedido, setting only
        ' cod_fornecedor.
        tabelas_IUD_inserirtabela(TABELAS, "update", "pedcompra", "codigo", wn_pedido)
        tabelas_IUD_inserircampo(CAMPOS, "pedcompra", "cod_fornecedor", "Int", wn_cod_fornecedor, Today(), "", 0.0F, False)

        Dim vf As Boolean = True
        Dim tb_resposta As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_resposta = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, TABELAS, CAMPOS, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                tb_resposta = ws.atualizar_tabelas_padrao(wn_wregcliente, TABELAS, CAMPOS, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            If tb_resposta.Rows(0).Item("vf") = False Then
                erro_comum(tb_resposta.Rows(0).Item("mensagem"))
            Else
                ' On success the list row in frmPedidos is patched directly, so it shows the new
                ' supplier without a reload, and this form closes.
                With frmPedidos
                    .tbPedcompra_consulta.Rows(wn_linhadev(.GridView1)).Item("fantasia") = stFornecedor.fantasia
                    .tbPedcompra_consulta.Rows(wn_linhadev(.GridView1)).Item("cod_fornecedor") = stFornecedor.codigo
                End With
                Me.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks every item whose cod_modelocor equals the current row's, for example all sizes and
    ''' stores of one model-color. Existing marks are kept, since rows are only set to True.
    ''' </summary>
    Private Sub cmdMarcarIguais_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdMarcarIguais.ItemClick
        If Not (linha_valida(GridView2)) Then Exit Sub

        Dim wn_linha As Integer
        Dim wn_cor As Integer = tbPedcompra_item_ajustes.Rows(wn_linhadev(GridView2)).Item("cod_modelocor")

        exibir_aguardando()
        For wn_linha = 0 To tbPedcompra_item_ajustes.Rows.Count - 1
            With tbPedcompra_item_ajustes.Rows(wn_linha)
                If .Item("cod_modelocor") = wn_cor Then
                    .Item("marcar") = True
                End If
            End With
        Next
        ' Accepting changes keeps the mark edits from remaining as pending row changes in the
        ' table.
        tbPedcompra_item_ajustes.AcceptChanges()
        fechar_aguardando()
    End Sub

    ''' <summary>
    ''' Marks every item of the same store as the current row, adding to any marks already set.
    ''' </summary>
    Private Sub cmdMarcarLoja_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdMarcarLoja.ItemClick
        If Not (linha_valida(GridView2)) Then Exit Sub

        Dim wn_linha As Integer
        Dim wn_loja As Integer = tbPedcompra_item_ajustes.Rows(wn_linhadev(GridView2)).Item("cod_loja")

        exibir_aguardando()
        For wn_linha = 0 To tbPedcompra_item_ajustes.Rows.Count - 1
            With tbPedcompra_item_ajustes.Rows(wn_linha)
                If .Item("cod_loja") = wn_loja Then
                    .Item("marcar") = True
                End If
            End With
        Next
        tbPedcompra_item_ajustes.AcceptChanges()
        fechar_aguardando()
    End Sub

    ''' <summary>
    ''' Marks all rows; unlike the two handlers above, AcceptChanges is not called here.
    ''' </summary>
    Private Sub cmdMarcarTudo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdMarcarTudo.ItemClick
        Dim wn_linha As Integer

        For wn_linha = 0 To tbPedcompra_item_ajustes.Rows.Count - 1
            With tbPedcompra_item_ajustes.Rows(wn_linha)
                .Item("marcar") = True
            End With
        Next
    End Sub

    ''' <summary>
    ''' Clears the mark on every row.
    ''' </summary>
    Private Sub cmdDesmarcarTudo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDesmarcarTudo.ItemClick
        Dim wn_linha As Integer

        For wn_linha = 0 To tbPedcompra_item_ajustes.Rows.Count - 1
            With tbPedcompra_item_ajustes.Rows(wn_linha)
                .Item("marcar") = False
            End With
        Next
    End Sub

    ''' <summary>
    ''' Saves the current grid layout under this form's name, the same key carrega_layout_grid reads
    ''' on load.
    ''' </summary>
    Private Sub BarButtonItem24_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem24.ItemClick
        salvar_layout_grid(GridView2, Me.Name, True)
    End Sub

    ''' <summary>
    ''' Deletes the saved layout stored under this form's name.
    ''' </summary>
    Private Sub BarButtonItem25_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem25.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub
    Private Sub BarButtonItem26_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem26.ItemClick
        Me.Dispose()
    End Sub
End Class
