''' <summary>
''' Shows stock movement for one brand on a DevExpress grid, with an optional filter to a single
''' store and a start date. On load, carregar_dataset fetches the brand, store, group, gender and
''' category lookup tables into dsTabelas and binds them to the combos. cmdFiltrar_Click then
''' fetches a multi-table dataset into dsEstoque. preencher_campos merges the side tables into the
''' "estoque" rows, derives the initial and forecast quantities and, if asked, drops all-zero rows.
''' The photo and print links read the current "estoque" row and the lookup tables, so they rely on
''' a filter having been run.
''' </summary>
Public Class frmCR_EstoqueMovimentacaoMarca
    Dim dsTabelas As New DataSet
    Dim dsEstoque As New DataSet
    ''' <summary>
    ''' Restores the saved grid layout first, then loads the lookups; the default option values
    ''' below are set only if that load succeeds.
    ''' </summary>
    Private Sub frmCR_EstoqueMovimentacaoMarca_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)

        ' On failure the form is disposed before any defaults are applied, so the caller gets no
        ' usable window.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        dtInicio.DateTime = primeiro_dia(Today)
        optLoja.EditValue = 2
        cmbLoja.Enabled = False
        optEstoqueZero.EditValue = 2
        optDetalhado.EditValue = 2
    End Sub

    ''' <summary>
    ''' Builds one batch of select requests, sends it in a single call and binds each returned table
    ''' by its request name. Returns False, after showing a message, when nothing comes back or any
    ''' step throws.
    ''' </summary>
    Function carregar_dataset() As Boolean
        Dim wtab As New dsApoio.TabelasSelectDataTable

        inserir_pedido_select(wtab, "marca", "marca", "*", "", 0, "", 0, "descricao", "", "")
        ' Only stores flagged ativoretaguarda = 1 are requested, sorted by fantasia, so the store
        ' combo lists just those.
        inserir_pedido_select(wtab, "loja", "loja", "codigo,fantasia,siglaloja,prefixo_parcelamento", "ativoretaguarda", 1, "", 0, "fantasia", "", "")
        inserir_pedido_select(wtab, "grupo", "grupo", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wtab, "genero", "genero", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wtab, "categoria", "categoria", "*", "", 0, "", 0, "codigo", "", "")

        dsTabelas.Tables.Clear()
        Try
            exibir_aguardando()

            ' Access type "D" calls WebServiceLocal directly; any other value goes through the
            ' SOAP client built by criar_obj_web.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, wtab)
            Else
                Dim wws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wws = criar_obj_web(0)
                dsTabelas = wws.carrega_lista_tabelas(wn_wregcliente, wtab)
            End If

            fechar_aguardando()
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            GrupoBindingSource.DataSource = dsTabelas.Tables("grupo")
            GeneroBindingSource.DataSource = dsTabelas.Tables("genero")
            CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")

            ' Preselects the first brand and first store so EditValue is never empty when the
            ' filter is run; an empty table makes Rows(0) throw, which the Catch reports.
            cmbMarca.EditValue = dsTabelas.Tables("marca").Rows(0).Item("codigo")
            cmbLoja.EditValue = dsTabelas.Tables("loja").Rows(0).Item("codigo")

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Option values are 1 and 2: optLoja 1 means one store, and store code 0 is passed for all
    ''' stores; optDetalhado 1 switches to per-colour detail.
    ''' </summary>
    Private Sub cmdFiltrar_Click(sender As Object, e As EventArgs) Handles cmdFiltrar.Click
        Dim wn_codmarca As Integer = cmbMarca.EditValue
        Dim wn_codloja As Integer = 0
        If optLoja.EditValue = 1 Then
            wn_codloja = cmbLoja.EditValue
        End If
        Dim wl_detalhado_cor As Boolean = False
        If optDetalhado.EditValue = 1 Then
            wl_detalhado_cor = True
        End If
        Dim wlSucess As Boolean = True
        dsEstoque.Tables.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsEstoque = WebServiceLocal.dsCR_Estoque_Movimentacao_Marca(wn_wregcliente, wl_detalhado_cor, wn_codmarca, wn_codloja, dtInicio.DateTime)
            Else
                Dim wws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wws = criar_obj_web(5)
                dsEstoque = wws.dsCR_Estoque_Movimentacao_Marca(wn_wregcliente, wl_detalhado_cor, wn_codmarca, wn_codloja, dtInicio.DateTime)
            End If

            ' A reply with no tables counts as failure: the wait screen is closed and a message
            ' shown, and the grid keeps its previous binding.
            If dsEstoque.Tables.Count = 0 Then wlSucess = False
            If wlSucess = True Then
                preencher_campos(wl_detalhado_cor, wn_codloja)
                fechar_aguardando()
            Else
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ' Binding happens only after preencher_campos has filled and pruned the rows, so the
            ' grid never shows the raw service values.
            EstoquemovimentacaoBindingSource.DataSource = dsEstoque.Tables("estoque")

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Each side table is matched against "estoque" by key, which is codigo_modelocor in colour
    ''' detail and codigo_modelo otherwise. Its quantity is copied into a fixed column of the first
    ''' matching row. Estoque rows with no match keep whatever value the service sent. When a side
    ''' table repeats a key, the later row overwrites the earlier one.
    ''' </summary>
    Function preencher_campos(wl_detalhado_cor As Boolean, wn_codloja As Integer) As Boolean
        Dim n_w, linha As Integer
        Dim wstrow As String = ""

        If wl_detalhado_cor = True Then
            wstrow = "codigo_modelocor"
        Else
            wstrow = "codigo_modelo"
        End If

        ' For a single store, total_estoque is replaced by that store's figure from "estoqueloja",
        ' so the derived columns below work on store stock rather than the overall total.
        If wn_codloja <> 0 Then
            Dim wnum As Integer = dsEstoque.Tables("estoqueloja").Rows.Count - 1
            For linha = 0 To wnum
                Dim wnumitens As Integer = dsEstoque.Tables("estoque").Rows.Count - 1
                For n_w = 0 To wnumitens
                    If dsEstoque.Tables("estoqueloja").Rows(linha).Item(wstrow) = dsEstoque.Tables("estoque").Rows(n_w).Item(wstrow) Then
                        dsEstoque.Tables("estoque").Rows(n_w).Item("total_estoque") = dsEstoque.Tables("estoqueloja").Rows(linha).Item("total_estoque")
                        Exit For
                    End If
                Next
            Next
        End If

        Dim w_num As Integer = dsEstoque.Tables("vendas").Rows.Count - 1
        For linha = 0 To w_num
            Dim wnumitens As Integer = dsEstoque.Tables("estoque").Rows.Count - 1
            For n_w = 0 To wnumitens
                If dsEstoque.Tables("vendas").Rows(linha).Item(wstrow) = dsEstoque.Tables("estoque").Rows(n_w).Item(wstrow) Then
                    dsEstoque.Tables("estoque").Rows(n_w).Item("unb_qtdvenda") = dsEstoque.Tables("vendas").Rows(linha).Item("quantidade")
                    Exit For
                End If
            Next
        Next

        w_num = dsEstoque.Tables("recebido").Rows.Count - 1
        For linha = 0 To w_num
            Dim wnumitens As Integer = dsEstoque.Tables("estoque").Rows.Count - 1
            For n_w = 0 To wnumitens
                If dsEstoque.Tables("recebido").Rows(linha).Item(wstrow) = dsEstoque.Tables("estoque").Rows(n_w).Item(wstrow) Then
                    dsEstoque.Tables("estoque").Rows(n_w).Item("unb_qtdrecebido") = dsEstoque.Tables("recebido").Rows(linha).Item("quantidade")
                    Exit For
                End If
            Next
        Next

        w_num = dsEstoque.Tables("tentra").Rows.Count - 1
        For linha = 0 To w_num
            Dim wnumitens As Integer = dsEstoque.Tables("estoque").Rows.Count - 1
            For n_w = 0 To wnumitens
                If dsEstoque.Tables("tentra").Rows(linha).Item(wstrow) = dsEstoque.Tables("estoque").Rows(n_w).Item(wstrow) Then
                    dsEstoque.Tables("estoque").Rows(n_w).Item("unb_qtdtentra") = dsEstoque.Tables("tentra").Rows(linha).Item("quantidade")
                    Exit For
                End If
            Next
        Next

        w_num = dsEstoque.Tables("tsai").Rows.Count - 1
        For linha = 0 To w_num
            Dim wnumitens As Integer = dsEstoque.Tables("estoque").Rows.Count - 1
            For n_w = 0 To wnumitens
                If dsEstoque.Tables("tsai").Rows(linha).Item(wstrow) = dsEstoque.Tables("estoque").Rows(n_w).Item(wstrow) Then
                    dsEstoque.Tables("estoque").Rows(n_w).Item("unb_qtdtsai") = dsEstoque.Tables("tsai").Rows(linha).Item("quantidade")
                    Exit For
                End If
            Next
        Next
        w_num = dsEstoque.Tables("receber").Rows.Count - 1
        For linha = 0 To w_num
            Dim wnumitens As Integer = dsEstoque.Tables("estoque").Rows.Count - 1
            For n_w = 0 To wnumitens
                If dsEstoque.Tables("receber").Rows(linha).Item(wstrow) = dsEstoque.Tables("estoque").Rows(n_w).Item(wstrow) Then
                    dsEstoque.Tables("estoque").Rows(n_w).Item("unb_qtdreceber") = dsEstoque.Tables("receber").Rows(linha).Item("quantidade")
                    Exit For
                End If
            Next
        Next

        ' Works the stock back to the start date: inicial = total + venda + tsai − recebido −
        ' tentra. For example, 10 + 3 + 1 − 5 − 2 = 7. Previsto adds the pending quantity, so 10 +
        ' 4 = 14. Null cells in these columns would make the arithmetic throw.
        Dim n_linha As Integer = dsEstoque.Tables("estoque").Rows.Count - 1
        For linha = 0 To n_linha
            With dsEstoque.Tables("estoque").Rows(linha)
                .Item("unb_qtdinicial") = .Item("total_estoque") + .Item("unb_qtdvenda") + .Item("unb_qtdtsai") - .Item("unb_qtdrecebido") - .Item("unb_qtdtentra")
                .Item("unb_qtdprevisto") = .Item("total_estoque") + .Item("unb_qtdreceber")
            End With
        Next

        ' With optEstoqueZero at 2, rows whose six quantity columns are all zero are removed. The
        ' loop runs backwards so that deleting a row does not shift the indexes still to be
        ' visited.
        If optEstoqueZero.EditValue = 2 Then
            For linha = dsEstoque.Tables("estoque").Rows.Count - 1 To 0 Step -1
                With dsEstoque.Tables("estoque").Rows(linha)
                    If .Item("total_estoque") = 0 And
                        .Item("unb_qtdvenda") = 0 And
                        .Item("unb_qtdrecebido") = 0 And
                        .Item("unb_qtdtsai") = 0 And
                        .Item("unb_qtdtentra") = 0 And
                        .Item("unb_qtdreceber") = 0 Then
                        .Delete()
                    End If

                End With
            Next
        End If

        ' Commits the edits and removes the rows marked as deleted, so row indexes in "estoque"
        ' line up with what the grid shows.
        dsEstoque.Tables("estoque").AcceptChanges()
        Return True
    End Function

    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        ' The store combo is usable only when optLoja is 1, the single-store mode.
        cmbLoja.Enabled = IIf(optLoja.EditValue = 2, False, True)
    End Sub

    ''' <summary>
    ''' Needs the digital folder setting and a valid grid row; if either check fails it leaves
    ''' before touching dsEstoque.
    ''' </summary>
    Private Sub navFotos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFotos.LinkClicked
        If Not verifica_nomes_pastas_digitais() Then
            erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Exit Sub
        End If
        If stDigital.pasta_fotos = "" Then
            mensagem("Atenção!", "Para utilizar o arquivo digital de fotos, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
            Exit Sub
        End If

        If Not linha_valida(GridView1) Then Exit Sub

        ' The dataset row comes from wn_linhadev(GridView1), which maps the grid's current row to
        ' an index in "estoque". The brand, gender and category codes are turned into descriptions
        ' through the lookup tables in dsTabelas.
        With dsEstoque.Tables("estoque").Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))
        End With

        stDigital.so_exibir = True

        ' Disposing the default instance first makes the next reference create a fresh form, so
        ' the dialog opens with the newly set stModelo and stDigital values.
        frmDigitalFotos.Dispose()
        frmDigitalFotos.ShowDialog()
    End Sub


    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' In single-store mode the title adds the store name as shown in the combo.
        If optLoja.EditValue = 1 Then
            botao_imprimir(GridControl1, GridView1, "Relatório de Movimentação de Estoque - Loja: " & cmbLoja.Text, True)
        Else
            botao_imprimir(GridControl1, GridView1, "Relatório de Movimentação de Estoque", True)
        End If

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Layouts are saved and deleted under the form's Name, the same key used when they are loaded
    ''' on Load.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
