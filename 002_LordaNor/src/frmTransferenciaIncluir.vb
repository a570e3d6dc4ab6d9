''' <summary>
''' Builds, authorizes or views one stock transfer between two stores as an editable grid of
''' products and quantities. stTransferencia.operacao ("I", "A" or "P") must be set before the form
''' loads; it decides which links show and whether quantities can be edited. carregar_itens fetches
''' the item rows, the store list and the transfer header into the form's tables.
''' carregar_estoque_origem_destino then fills each row's stock at the origin and destination
''' stores. Typed codes add rows or raise quantities, and efetivar_transferencia sends the
''' product/quantity pairs to the server and keeps the returned transfer code in
''' stTransferencia.codigo. stOrigemDestino is shared with the caller: this form fills it for
''' existing transfers and only reads it for new ones.
''' </summary>
Public Class frmTransferenciaIncluir
    ''' <summary>
    ''' Rows bound to the grid, one per product, carrying display columns, the quantity to transfer
    ''' and the two stock figures. Every method here locates rows by index into this table, so rows
    ''' are physically removed rather than just marked deleted.
    ''' </summary>
    Public tbTransferencia_incluir As New DataTable
    ''' <summary>
    ''' Store summary from the server, used only to turn the header's store codes into their
    ''' "fantasia" names.
    ''' </summary>
    Dim tbLojas As New DataTable
    ''' <summary>
    ''' Header of the transfer being edited. For an existing transfer its first row supplies the
    ''' origin (cod_lojasaida) and destination (cod_lojaentrada) store codes.
    ''' </summary>
    Dim tbtransferencia As New DataTable
    ''' <summary>
    ''' Last stock response from the server, with cod_produto, estoqueorigem and estoquedestino per
    ''' product.
    ''' </summary>
    Dim tbEstoque As New DataTable

    Private Sub frmTransferenciaIncluir_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Restores the saved grid layout under this form's Name, the same key cmdSalvarLayout and
        ' cmdExcluirLayout use.
        Call carregar_layout_grid(GridView1, Name)
        Dim cp_restringir_produto As Boolean = True

        ' "I" is a new transfer, "A" is an authorization and "P" is read-only viewing. Only "P"
        ' locks the transferir column, hides save and delete, shows print and relabels the cancel
        ' link "Fechar".
        Select Case stTransferencia.operacao
            Case "I"
                'Cadastro selecionar produto/+ tamanhos para transferir
                fraCodigo.Visible = True

                navSalvar.Visible = True
                navExcluir.Visible = True
                navImprimir.Visible = False

                GridView1.Columns("transferir").OptionsColumn.AllowFocus = True
                GridView1.Columns("transferir").OptionsColumn.AllowEdit = True
                navCancelar.Caption = "Cancelar"
            Case "A"
                'Autorização
                fraCodigo.Visible = True

                navSalvar.Visible = True
                navExcluir.Visible = True
                navImprimir.Visible = False

                GridView1.Columns("transferir").OptionsColumn.AllowFocus = True
                GridView1.Columns("transferir").OptionsColumn.AllowEdit = True
                cp_restringir_produto = carregar_itens()
                navCancelar.Caption = "Cancelar"
            Case "P"
                'Visualização
                fraCodigo.Visible = False

                navSalvar.Visible = False
                navExcluir.Visible = False
                navImprimir.Visible = True

                GridView1.Columns("transferir").OptionsColumn.AllowFocus = False
                GridView1.Columns("transferir").OptionsColumn.AllowEdit = False
                cp_restringir_produto = carregar_itens()
                navCancelar.Caption = "Fechar"

                ' View mode drops the grid's conditional formatting, so rows print and display
                ' without highlighting.
                GridView1.FormatConditions.Clear()
        End Select

        Dim wb_abrir As Boolean = True
        ' Any load failure closes the form through Dispose before it is shown. The stock lookup is
        ' skipped for "I" because the new transfer starts from whatever items the query returned.
        If Not carregar_itens() Then
            wb_abrir = False
        Else
            If Not stTransferencia.operacao = "I" Then
                ' An argument of 0 refreshes the stock of every row rather than a single row.
                If Not carregar_estoque_origem_destino(0) Then
                    wb_abrir = False
                End If
            End If
        End If
        If wb_abrir Then
            ' For "I" these names come from stOrigemDestino as the caller left it; carregar_itens
            ' only fills them for existing transfers.
            LabelControl1.Text = stOrigemDestino.origem_descr
            LabelControl2.Text = stOrigemDestino.destino_descr

            If stTransferencia.operacao = "I" Then
                ' A new transfer has no number until the server assigns one on save.
                LabelControl3.Text = "NOVA"
            Else
                LabelControl3.Text = stTransferencia.codigo
            End If

            ' The stock column captions carry the store names, so the grid and the printout show
            ' which store each figure belongs to.
            GridView1.Columns("estoqueorigem").Caption = "Estoque " & stOrigemDestino.origem_descr
            GridView1.Columns("estoquedestino").Caption = "Estoque " & stOrigemDestino.destino_descr

            TextEdit1.Text = ""
            TextEdit2.Text = ""
        Else
            Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Describes the item query through the tabelas_SELECT_* helpers, as separate tables of source
    ''' tables, fields, joins, filter, order and grouping. It then fetches the items, the store list
    ''' and the header in one waiting session and binds them to the form. It returns True only when
    ''' all three arrive and, for an existing transfer, the header row exists.
    ''' </summary>
    Function carregar_itens()
        Dim tb_tabelas As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        Dim tb_join As New DataTable("join")
        Dim tb_where As New DataTable("where")
        Dim tb_order As New DataTable("order")
        Dim tb_group As New DataTable("group")

        tabelas_SELECT_criar(tb_tabelas, tb_campos, tb_join, tb_where, tb_order, tb_group)
        tabelas_SELECT_inserirtabela(tb_tabelas, "transferencia_item", "transferencia_item", 0)

        tabelas_SELECT_inserircampos(tb_campos, "transferencia_item", "produto.codbarras")
        tabelas_SELECT_inserircampos(tb_campos, "transferencia_item", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(tb_campos, "transferencia_item", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(tb_campos, "transferencia_item", "tamanho.descricao as descricao_tamanho")
        tabelas_SELECT_inserircampos(tb_campos, "transferencia_item", "produto.codigo as cod_produto")
        ' The two stock columns come back as integer zeros, so the grid has typed columns that
        ' carregar_estoque_origem_destino can fill in afterwards.
        tabelas_SELECT_inserircampos(tb_campos, "transferencia_item", "CAST(0 AS int) AS estoqueorigem")
        tabelas_SELECT_inserircampos(tb_campos, "transferencia_item", "CAST(0 AS int) AS estoquedestino")
        ' The editable quantity shown as "transferir" is qtde_original, while the stored qtde
        ' appears separately as "transferido".
        tabelas_SELECT_inserircampos(tb_campos, "transferencia_item", "transferencia_item.qtde_original as transferir")
        tabelas_SELECT_inserircampos(tb_campos, "transferencia_item", "qtde as transferido")
        tabelas_SELECT_inserircampos(tb_campos, "transferencia_item", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(tb_campos, "transferencia_item", "modelo.ncm,modelo.cod_unidade,modelo.cod_categoria")
        tabelas_SELECT_inserircampos(tb_campos, "transferencia_item", "modelo_cor.precocusto")
        tabelas_SELECT_inserircampos(tb_campos, "transferencia_item", "modelo_cor.precovenda")

        tabelas_SELECT_inserirjoin(tb_join, "transferencia_item", "inner join produto on transferencia_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(tb_join, "transferencia_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tb_join, "transferencia_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tb_join, "transferencia_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(tb_join, "transferencia_item", "inner join marca on modelo.cod_marca=marca.codigo")

        ' Filters the items by the current transfer code as an Int equality.
        tabelas_SELECT_inserirwhere(tb_where, "transferencia_item", "transferencia_item.cod_transferencia", "Int", stTransferencia.codigo, Today, "", 0, False, "=")
        ' The list is ordered by model description, then colour.
        tabelas_SELECT_inserirorder(tb_order, "transferencia_item", "descricao_modelo")
        tabelas_SELECT_inserirorder(tb_order, "transferencia_item", "cor_aux")

        ' The server results below replace these table instances, and the binding sources are
        ' repointed to them afterwards.
        tbTransferencia_incluir.Rows.Clear()
        tbtransferencia.Rows.Clear()
        tbLojas.Rows.Clear()

        Try
            exibir_aguardando()
            ' A wc_tipoacesso of "D" uses WebServiceLocal. Any other value goes through the SOAP
            ' client returned by criar_obj_web(0). Every server call in this form uses the same
            ' split.
            If wc_tipoacesso = "D" Then
                tbLojas = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbTransferencia_incluir = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
                tbtransferencia = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "transferencia", "codigo", "codigo", stTransferencia.codigo)
            Else
                Dim wec_rotinas As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wec_rotinas = criar_obj_web(0)

                tbLojas = wec_rotinas.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbTransferencia_incluir = wec_rotinas.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
                tbtransferencia = wec_rotinas.carrega_cadastro_padrao_int(wn_wregcliente, "transferencia", "codigo", "codigo", stTransferencia.codigo)
            End If

            fechar_aguardando()

            ' A tb_Vazia result on any one of the three tables aborts with a generic server error.
            If tb_Vazia(tbLojas) Or tb_Vazia(tbTransferencia_incluir) Or tb_Vazia(tbtransferencia) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                ' Only an existing transfer must have its header row. A new one is allowed to have
                ' no header.
                If Not stTransferencia.operacao = "I" Then
                    If tbtransferencia.Rows.Count = 0 Then
                        mensagem("Atenção!", "Transferência número " & stTransferencia.codigo & " não encontrada.")
                        Return False
                    End If
                End If
            End If

            lojaBindingSource2.DataSource = tbLojas
            TransferenciaincluirBindingSource.DataSource = tbTransferencia_incluir
            transferenciaBindingSource1.DataSource = tbtransferencia

            If Not stTransferencia.operacao = "I" Then
                ' Fills both the codes and the display names of the two stores.
                ' efetivar_transferencia and the stock lookups send these codes to the server.
                With tbtransferencia.Rows(0)
                    stOrigemDestino.origem_descr = find_dataset(tbLojas, "codigo", "fantasia", .Item("cod_lojasaida"))
                    stOrigemDestino.destino_descr = find_dataset(tbLojas, "codigo", "fantasia", .Item("cod_lojaentrada"))
                    stOrigemDestino.origem = .Item("cod_lojasaida")
                    stOrigemDestino.destino = .Item("cod_lojaentrada")
                End With
            End If

            Return True
        Catch ex As Exception
            ' The waiting indicator is closed before the error is shown, so it does not stay open
            ' after a failed call.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress
        ' so_numeros_dev decides whether the typed key is swallowed. The Enter check below still
        ' runs either way.
        e.Handled = so_numeros_dev(e, TextEdit1)
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            TextEdit1.Text = Trim(TextEdit1.Text)
            If TextEdit1.Text = "" Then
                Return
            End If
            ' Val keeps only the leading numeric part and drops leading zeros ("0042x" gives 42).
            ' strzeron then rebuilds a 13-character code before it is matched against codbarras.
            TextEdit1.Text = strzeron(Val(TextEdit1.Text), 13)
            incluir_produto_grid(TextEdit1.Text)
            TextEdit1.Text = ""
            TextEdit1.Focus()
        End If
    End Sub

    Private Sub TextEdit2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit2.KeyPress
        e.Handled = so_numeros_dev(e, TextEdit2)
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            TextEdit2.Text = Trim(TextEdit2.Text)
            If TextEdit2.Text = "" Then
                Return
            End If
            ' The own-code field is matched as typed (only trimmed), with no numeric
            ' normalisation.
            incluir_produto_grid_antigo(TextEdit2.Text)
            TextEdit2.Text = ""
            TextEdit2.Focus()
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        TextEdit1.Text = Trim(TextEdit1.Text)
        TextEdit2.Text = Trim(TextEdit2.Text)
        ' The button does nothing when both fields are blank. If both are filled, the barcode
        ' field wins and both are cleared.
        If TextEdit1.Text = "" And TextEdit2.Text = "" Then
            Return
        End If

        If Not TextEdit1.Text = "" Then
            TextEdit1.Text = strzeron(Val(TextEdit1.Text), 13)
            incluir_produto_grid(TextEdit1.Text)
            TextEdit1.Text = ""
            TextEdit2.Text = ""
            TextEdit1.Focus()
        Else
            incluir_produto_grid_antigo(TextEdit2.Text)
            TextEdit1.Text = ""
            TextEdit2.Text = ""
            TextEdit2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Asks the server for the origin and destination stock of the listed products and copies the
    ''' figures into tbTransferencia_incluir. A wn_linha of 0 means all rows; any other value means
    ''' just that row. When the first product is added to an empty table its index is 0, so the "all
    ''' rows" path refreshes exactly that row anyway.
    ''' </summary>
    Function carregar_estoque_origem_destino(ByVal wn_linha As Integer) As Boolean
        tbEstoque.Rows.Clear()

        Dim tb_produtos As New DataTable("produtos")
        tb_produtos.Columns.Add("cod_produto", GetType(Integer))
        Dim n_i As Integer
        Dim n_x As Integer
        Dim n_a As Integer
        If wn_linha = 0 Then
            ' One product entry per grid row, in the same order. Duplicate products are sent as
            ' they stand.
            For n_a = 0 To tbTransferencia_incluir.Rows.Count - 1
                With tbTransferencia_incluir.Rows(n_a)
                    tb_produtos.Rows.Add()
                    tb_produtos.Rows(n_a)("cod_produto") = .Item("cod_produto")
                End With
            Next
        Else
            With tbTransferencia_incluir.Rows(wn_linha)
                tb_produtos.Rows.Add()
                tb_produtos.Rows(0)("cod_produto") = .Item("cod_produto")
            End With
        End If

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbEstoque = WebServiceLocal.frmTransferencia_Estoque_Origem_Destino(wn_wregcliente, stOrigemDestino.origem, stOrigemDestino.destino, tb_produtos)
            Else
                Dim wec_rotinas As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wec_rotinas = criar_obj_web(0)
                tbEstoque = wec_rotinas.frmTransferencia_Estoque_Origem_Destino(wn_wregcliente, stOrigemDestino.origem, stOrigemDestino.destino, tb_produtos)
            End If

            fechar_aguardando()

            If tb_Vazia(tbEstoque) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Each grid row takes the first response row with the same cod_produto. A row with no
            ' match keeps its current stock values, which are zero for newly added products.
            If wn_linha = 0 Then
                For n_i = 0 To tbTransferencia_incluir.Rows.Count - 1
                    With tbTransferencia_incluir.Rows(n_i)
                        For n_x = 0 To tbEstoque.Rows.Count - 1
                            If .Item("cod_produto") = tbEstoque.Rows(n_x)("cod_produto") Then
                                .Item("estoqueorigem") = tbEstoque.Rows(n_x)("estoqueorigem")
                                .Item("estoquedestino") = tbEstoque.Rows(n_x)("estoquedestino")
                                Exit For
                            End If
                        Next
                    End With
                Next
            Else
                ' In single-row mode the first response row is assumed to belong to the one
                ' product that was sent.
                With tbTransferencia_incluir.Rows(wn_linha)
                    .Item("estoqueorigem") = tbEstoque.Rows(0)("estoqueorigem")
                    .Item("estoquedestino") = tbEstoque.Rows(0)("estoquedestino")
                End With
            End If

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Adds a product by barcode, or counts it again if it is already listed. Scanning the same
    ''' code three times gives one row with transferir = 3. A new row starts at 1 with zero stock
    ''' and then gets its stock from the server. A failed stock lookup only warns; the row stays.
    ''' </summary>
    Function incluir_produto_grid(ByVal wc_codigoproduto As String) As Boolean
        Dim wb_incluir As Boolean = True
        Dim wn_produtolinha As Integer = -1

        For n_i = 0 To tbTransferencia_incluir.Rows.Count - 1
            With tbTransferencia_incluir.Rows(n_i)
                ' Existing rows are matched on codbarras, the same column
                ' incluir_produto_grid_antigo fills with the own code.
                If .Item("codbarras") = wc_codigoproduto Then
                    wn_produtolinha = n_i
                    Exit For
                End If
            End With
        Next

        Dim cp_acao_grid As Integer = 0
        If wn_produtolinha = -1 Then
            Dim tb_tabelas As New DataTable("tabelas")
            Dim tb_campos As New DataTable("campos")
            Dim tb_join As New DataTable("join")
            Dim tb_where As New DataTable("where")
            Dim tb_order As New DataTable("order")
            Dim tb_group As New DataTable("group")

            tabelas_SELECT_criar(tb_tabelas, tb_campos, tb_join, tb_where, tb_order, tb_group)
            tabelas_SELECT_inserirtabela(tb_tabelas, "produto", "produto", 0)

            tabelas_SELECT_inserircampos(tb_campos, "produto", "produto.codbarras")
            tabelas_SELECT_inserircampos(tb_campos, "produto", "modelo.descricao as modelo_descricao")
            tabelas_SELECT_inserircampos(tb_campos, "produto", "modelo_cor.cor_aux")
            tabelas_SELECT_inserircampos(tb_campos, "produto", "modelo_cor.precovenda")
            tabelas_SELECT_inserircampos(tb_campos, "produto", "tamanho.descricao as tamanho_descricao")
            tabelas_SELECT_inserircampos(tb_campos, "produto", "produto.codigo")
            tabelas_SELECT_inserircampos(tb_campos, "produto", "marca.descricao as marca_descricao")

            tabelas_SELECT_inserirjoin(tb_join, "produto", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
            tabelas_SELECT_inserirjoin(tb_join, "produto", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
            tabelas_SELECT_inserirjoin(tb_join, "produto", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
            tabelas_SELECT_inserirjoin(tb_join, "produto", "inner join marca on modelo.cod_marca=marca.codigo")

            ' Filters on the barcode as a String equality, so the 13-character form built by the
            ' callers must match the stored value exactly.
            tabelas_SELECT_inserirwhere(tb_where, "produto", "produto.codbarras", "String", 0, Today, wc_codigoproduto, 0, False, "=")

            Dim tb_produto As New DataTable

            Try
                exibir_aguardando()
                If wc_tipoacesso = "D" Then
                    tb_produto = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
                Else
                    Dim wec_rotinas As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    wec_rotinas = criar_obj_web(0)
                    tb_produto = wec_rotinas.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
                End If

                fechar_aguardando()

                If tb_Vazia(tb_produto) Then
                    erro_comum("Não foi possível carregar tabelas do Servidor.")
                    Return False
                End If

                ' A query that succeeds with zero rows means the code is unknown, which is
                ' reported separately from a server failure.
                If tb_produto.Rows.Count = 0 Then
                    mensagem("Atenção!", "Produto não cadastrado.")
                    Return False
                End If

                ' Copies the product fields into the grid's column names; the query aliases differ
                ' from them (for example modelo_descricao becomes descricao_modelo).
                tbTransferencia_incluir.Rows.Add()
                With tbTransferencia_incluir.Rows(tbTransferencia_incluir.Rows.Count - 1)
                    .Item("codbarras") = tb_produto.Rows(0).Item("codbarras")
                    .Item("descricao_modelo") = tb_produto.Rows(0).Item("modelo_descricao")
                    .Item("cor_aux") = tb_produto.Rows(0).Item("cor_aux")
                    .Item("precovenda") = tb_produto.Rows(0).Item("precovenda")
                    .Item("descricao_tamanho") = tb_produto.Rows(0).Item("tamanho_descricao")
                    .Item("cod_produto") = tb_produto.Rows(0).Item("codigo")
                    .Item("descricao_marca") = tb_produto.Rows(0).Item("marca_descricao")
                    .Item("transferir") = 1

                    .Item("estoqueorigem") = 0
                    .Item("estoquedestino") = 0
                End With

                ' The index of the row just appended selects single-row mode, unless it is 0 (see
                ' carregar_estoque_origem_destino).
                If Not carregar_estoque_origem_destino(tbTransferencia_incluir.Rows.Count - 1) Then
                    mensagem("Atenção!", "Não foi possível carregar o estoque para o produto informado.")
                End If
                Return True
            Catch ex As Exception
                fechar_aguardando()
                erro_comum(ex.Message)
                Return False
            End Try
        Else
            With tbTransferencia_incluir.Rows(wn_produtolinha)
                ' A repeated code only raises the quantity by 1. No server call is made.
                .Item("transferir") = .Item("transferir") + 1
            End With

            Return True
        End If
    End Function

    ''' <summary>
    ''' Works the same way as incluir_produto_grid, but looks the product up by produto.codproprio.
    ''' </summary>
    Function incluir_produto_grid_antigo(ByVal wc_codigoproduto As String) As Boolean
        Dim wb_incluir As Boolean = True
        Dim wn_produtolinha As Integer = -1

        For n_i = 0 To tbTransferencia_incluir.Rows.Count - 1
            With tbTransferencia_incluir.Rows(n_i)
                ' The own code is compared with codbarras because new rows below store codproprio
                ' in that column. Entering the same own code again therefore finds the row and
                ' raises its quantity.
                If .Item("codbarras") = wc_codigoproduto Then
                    wn_produtolinha = n_i
                    Exit For
                End If
            End With
        Next

        Dim cp_acao_grid As Integer = 0
        If wn_produtolinha = -1 Then
            Dim tb_tabelas As New DataTable("tabelas")
            Dim tb_campos As New DataTable("campos")
            Dim tb_join As New DataTable("join")
            Dim tb_where As New DataTable("where")
            Dim tb_order As New DataTable("order")
            Dim tb_group As New DataTable("group")

            tabelas_SELECT_criar(tb_tabelas, tb_campos, tb_join, tb_where, tb_order, tb_group)
            tabelas_SELECT_inserirtabela(tb_tabelas, "produto", "produto", 0)

            tabelas_SELECT_inserircampos(tb_campos, "produto", "produto.codproprio")
            tabelas_SELECT_inserircampos(tb_campos, "produto", "modelo.descricao as modelo_descricao")
            tabelas_SELECT_inserircampos(tb_campos, "produto", "modelo_cor.cor_aux")
            tabelas_SELECT_inserircampos(tb_campos, "produto", "modelo_cor.precovenda")
            tabelas_SELECT_inserircampos(tb_campos, "produto", "tamanho.descricao as tamanho_descricao")
            tabelas_SELECT_inserircampos(tb_campos, "produto", "produto.codigo")
            tabelas_SELECT_inserircampos(tb_campos, "produto", "marca.descricao as marca_descricao")

            tabelas_SELECT_inserirjoin(tb_join, "produto", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
            tabelas_SELECT_inserirjoin(tb_join, "produto", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
            tabelas_SELECT_inserirjoin(tb_join, "produto", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
            tabelas_SELECT_inserirjoin(tb_join, "produto", "inner join marca on modelo.cod_marca=marca.codigo")

            tabelas_SELECT_inserirwhere(tb_where, "produto", "produto.codproprio", "String", 0, Today, wc_codigoproduto, 0, False, "=")

            Dim tb_produto As New DataTable

            Try
                exibir_aguardando()
                If wc_tipoacesso = "D" Then
                    tb_produto = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
                Else
                    Dim wec_rotinas As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    wec_rotinas = criar_obj_web(0)
                    tb_produto = wec_rotinas.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
                End If

                fechar_aguardando()

                If tb_Vazia(tb_produto) Then
                    erro_comum("Não foi possível carregar tabelas do Servidor.")
                    Return False
                End If

                If tb_produto.Rows.Count = 0 Then
                    mensagem("Atenção!", "Produto não cadastrado.")
                    Return False
                End If

                tbTransferencia_incluir.Rows.Add()
                With tbTransferencia_incluir.Rows(tbTransferencia_incluir.Rows.Count - 1)
                    ' Storing codproprio in codbarras is what lets the duplicate check above match
                    ' own codes.
                    .Item("codbarras") = tb_produto.Rows(0).Item("codproprio")
                    .Item("descricao_modelo") = tb_produto.Rows(0).Item("modelo_descricao")
                    .Item("cor_aux") = tb_produto.Rows(0).Item("cor_aux")
                    .Item("precovenda") = tb_produto.Rows(0).Item("precovenda")
                    .Item("descricao_tamanho") = tb_produto.Rows(0).Item("tamanho_descricao")
                    .Item("cod_produto") = tb_produto.Rows(0).Item("codigo")
                    .Item("descricao_marca") = tb_produto.Rows(0).Item("marca_descricao")
                    .Item("transferir") = 1

                    .Item("estoqueorigem") = 0
                    .Item("estoquedestino") = 0
                End With

                If Not carregar_estoque_origem_destino(tbTransferencia_incluir.Rows.Count - 1) Then
                    mensagem("Atenção!", "Não foi possível carregar o estoque para o produto informado.")
                End If
                Return True
            Catch ex As Exception
                fechar_aguardando()
                erro_comum(ex.Message)
                Return False
            End Try
        Else
            With tbTransferencia_incluir.Rows(wn_produtolinha)
                .Item("transferir") = .Item("transferir") + 1
            End With

            Return True
        End If
    End Function

    Private Sub cmdBuscar_Click(sender As Object, e As EventArgs) Handles cmdBuscar.Click
        ' Puts the model list into selection-only mode with no supplier filter. stModelo.confirma
        ' is cleared first, so only an actual selection there sets it.
        stModelo.confirma = False
        stModelo.botao_selecionar = True
        stModelo.so_botao_selecionar = True
        stModelo.cod_fornecedorfiltrar = 0
        frmModelos.ShowDialog()

        If stModelo.confirma Then
            ' frmTransferencia is told which form opened it through
            ' stTransferencia.formulario_chamada.
            stTransferencia.formulario_chamada = Name
            frmTransferencia.ShowDialog()
        End If
    End Sub

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' Commits a quantity still being edited in the grid, so the summary check and the rows
        ' sent to the server include it.
        TransferenciaincluirBindingSource.EndEdit()

        If Not consiste_campos() Then
            Return
        End If

        If efetivar_transferencia() Then
            ' stTransferencia.confirma tells the caller that the save succeeded;
            ' stTransferencia.codigo already holds the server's code by this point.
            stTransferencia.confirma = True
            Dispose()
        End If
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then
            Return
        End If

        ' The grid row chosen by wn_linhadev is used directly as an index into
        ' tbTransferencia_incluir.
        With tbTransferencia_incluir.Rows(wn_linhadev(GridView1))
            If confirma("Excluir Linha", "Pode excluir produto: " & .Item("descricao_modelo") & " - " & .Item("cor_aux") & " - " & .Item("descricao_tamanho") & " ?") Then
                ' AcceptChanges right after Delete removes the row physically. Index loops
                ' elsewhere would otherwise reach a deleted row, and reading its fields throws.
                .Delete()
                tbTransferencia_incluir.AcceptChanges()
            End If
        End With
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The printout title has two lines: the transfer number, then the origin and destination
        ' store names.
        Dim lb_titulo As String = "Transferência nº " & stTransferencia.codigo
        lb_titulo = lb_titulo & vbNewLine & "Origem: " & stOrigemDestino.origem_descr & " - Destino: " & stOrigemDestino.destino_descr
        botao_imprimir(GridControl1, GridView1, lb_titulo, True)
    End Sub

    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        ' View mode closes straight away. Editing modes ask before discarding the grid.
        If stTransferencia.operacao = "P" Then
            Dispose()
        Else
            If confirma("Cancelar", "Deseja cancelar o processo de transferência ?") Then
                Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then sends one cod_produto/transferir pair per grid row with the
    ''' transfer code, the user, the operation and both store codes. The server's reply decides the
    ''' outcome. On success the returned codigo becomes stTransferencia.codigo, which gives a new
    ''' transfer its number for the caller.
    ''' </summary>
    Function efetivar_transferencia() As Boolean
        If Not confirma("Confirmar", "Pode salvar a(s) transferência(s) ?") Then
            Return False
        End If

        Dim tb_transferenciaitem As New DataTable("itens")
        Dim n As Integer

        Try
            tb_transferenciaitem.Columns.Add("cod_produto", GetType(Integer))
            tb_transferenciaitem.Columns.Add("transferir", GetType(Integer))

            For n = 0 To tbTransferencia_incluir.Rows.Count - 1
                With tbTransferencia_incluir.Rows(n)
                    tb_transferenciaitem.Rows.Add()
                    ' Rows are written by index n because the loop adds exactly one item row per
                    ' grid row.
                    tb_transferenciaitem.Rows(n)("cod_produto") = .Item("cod_produto")
                    tb_transferenciaitem.Rows(n)("transferir") = .Item("transferir")
                End With
            Next
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

        ' wb_erro stays True when the server call returns and becomes False only when it throws.
        ' The Finally block closes the waiting indicator in both cases.
        Dim wb_erro As Boolean = True
        Dim tb_retorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_retorno = WebServiceLocal.frmTransfenciaIncluir_Efetivar(wn_wregcliente, stTransferencia.codigo, stUsuario.codigo, stTransferencia.operacao, stOrigemDestino.origem, stOrigemDestino.destino, tb_transferenciaitem)
            Catch ex As Exception
                wb_erro = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wec_rotinas As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wec_rotinas = criar_obj_web(0)
                tb_retorno = wec_rotinas.frmTransfenciaIncluir_Efetivar(wn_wregcliente, stTransferencia.codigo, stUsuario.codigo, stTransferencia.operacao, stOrigemDestino.origem, stOrigemDestino.destino, tb_transferenciaitem)
            Catch ex As Exception
                wb_erro = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' A thrown call is reported as a connection problem. Errors the server reports itself come
        ' back in the reply table.
        If Not wb_erro Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            ' The first reply row carries vf and mensagem. vf False means the server refused the
            ' save, and its own message is shown.
            If tb_retorno.Rows(0).Item("vf") = False Then
                erro_comum(tb_retorno.Rows(0).Item("mensagem"))
                Return False
            Else
                If stTransferencia.operacao = "I" Then
                    ' Only a newly created transfer gets the reminder that it still needs
                    ' authorization before the store starts separating items.
                    mensagem("Transferência", "Transferência cadastrada." & vbNewLine & "Deve ser AUTORIZADA para que a loja inicie o processo de separação.")
                End If
                stTransferencia.codigo = tb_retorno.Rows(0).Item("codigo")
                Return True
            End If
        End If
    End Function

    Function consiste_campos() As Boolean
        ' Saving is refused while the transferir column's grid summary value is zero.
        If GridView1.Columns("transferir").SummaryItem.SummaryValue = 0 Then
            mensagem("Atenção!", "Informe a quantidade a ser transferida.")
            Return False
        End If

        Return True
    End Function

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves the current grid layout under this form's Name, which Load restores on the next
        ' opening.
        salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Name, True)
    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        If (e.Control AndAlso e.KeyCode = Keys.V) Then
            ' Ctrl+V replaces the whole field with the clipboard text. The pasted text does not
            ' pass through so_numeros_dev, and Enter or the button is still needed to add the
            ' product.
            TextEdit1.Text = Clipboard.GetText
        End If
    End Sub

    Private Sub TextEdit2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit2.KeyDown
        If (e.Control AndAlso e.KeyCode = Keys.V) Then
            ' Same paste handling for the own-code field. The pasted text is later used as typed,
            ' apart from trimming.
            TextEdit2.Text = Clipboard.GetText
        End If
    End Sub
End Class
