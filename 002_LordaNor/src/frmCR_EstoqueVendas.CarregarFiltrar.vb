' Shows a stock-versus-sales report with per-store detail, with all data coming either from local
' functions or from a SOAP web service client, chosen by whether wc_tipoacesso is "D". On load,
' carregar_dataset fills the shared dsTabelas with lookup tables that feed the bindings and filter
' checklists. filtrar_consulta gathers the filters, fills the shared dsConsulta, then calls
' atualizar_vendas to merge sales into the stock rows and atualiza_detalhe_loja to fill
' tbEstoqueVendaLoja for the first product. The checklist item order must match the row order of
' the category and subcategory tables, because codes are read back by index.
Imports DevExpress.XtraEditors

Partial Public Class frmCR_EstoqueVendas
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Restores the grid layout, sets default filters and loads lookup tables; if loading fails the
    ''' form disposes itself and stops before touching dsTabelas.
    ''' </summary>
    Private Sub frmCR_EstoqueVendas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)

        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = Today

        ' Each radio group uses 1 to enable its editor and 2 to disable it, the same rule the
        ' SelectedIndexChanged handlers apply, so the Enabled flags here are set to match.
        optMarca.EditValue = 1
        LookUpEdit1.Enabled = True
        optCategoria.EditValue = 2
        cmbCategoria.Enabled = False

        optSubcategoria.EditValue = 2
        cmbsubcategoria.Enabled = False

        ' Value 1 makes atualizar_vendas delete products whose stock and sales are both zero.
        optEstoqueVendaZero.EditValue = 1

        optLoja.EditValue = 2
        cmbLoja.Enabled = False

        ' Must run before the checklists are filled, since they read the category and subcategory
        ' tables from dsTabelas.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Items are added unchecked and in table row order, so item index N matches row N of the
        ' category table; filtrar_consulta relies on this to get each checked code.
        cmbCategoria.Properties.Items.Clear()
        For wi As Integer = 0 To dsTabelas.Tables("categoria").Rows.Count - 1
            With dsTabelas.Tables("categoria").Rows(wi)
                cmbCategoria.Properties.Items.Add(.Item("descricao"), False)
            End With
        Next

        cmbsubcategoria.Properties.Items.Clear()
        For wi As Integer = 0 To dsTabelas.Tables("subcategoria").Rows.Count - 1
            With dsTabelas.Tables("subcategoria").Rows(wi)
                cmbsubcategoria.Properties.Items.Add(.Item("descricao"), False)
            End With
        Next
    End Sub

    ''' <summary>
    ''' Store picker is usable only when option 1 is selected; otherwise filtrar_consulta sends
    ''' store 0.
    ''' </summary>
    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Passes the current period to the date dialog through the shared stPegaData and copies it
    ''' back only if the dialog sets confirma.
    ''' </summary>
    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        ' Reset first so closing the dialog without confirming leaves the dates unchanged.
        stPegaData.confirma = False
        ' Disposing the default instance makes the next reference create a fresh form, so no state
        ' stays from the last time it was shown.
        Call frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()

        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub

    ''' <summary>
    ''' Builds a request listing eight lookup tables with their columns, filter and sort, fetches
    ''' them into dsTabelas and binds each to its BindingSource; returns False on an empty result or
    ''' any exception.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        Dim dsenv As New dsApoio.TabelasSelectDataTable


        inserir_pedido_select(dsenv, "marca", "marca", "*", "", 0, "", 0, "descricao")
        ' Unlike the others, the store request asks only for codigo and fantasia, passes field
        ' ativoretaguarda with value 1, and sorts by fantasia.
        inserir_pedido_select(dsenv, "loja", "loja", "codigo,fantasia", "ativoretaguarda", 1, "", 0, "fantasia")
        inserir_pedido_select(dsenv, "grupo", "grupo", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dsenv, "genero", "genero", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dsenv, "categoria", "categoria", "*", "", 0, "", 0, "descricao")
        inserir_pedido_select(dsenv, "subcategoria", "subcategoria", "*", "", 0, "", 0, "descricao")
        inserir_pedido_select(dsenv, "colecao", "colecao", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dsenv, "tamanho", "tamanho", "*", "", 0, "", 0, "descricao")


        ' Cleared before the call, so a failed load leaves no stale lookup data.
        dsTabelas.Tables.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsTabelas = carrega_lista_tabelas(wn_wregcliente, dsenv)
            Else
                Dim dao As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                ' The client built on the previous line is replaced by the one criar_obj_web
                ' returns.
                dao = criar_obj_web(0)
                dsTabelas = dao.carrega_lista_tabelas(wn_wregcliente, dsenv)
            End If
            fechar_aguardando()

            ' A result with no tables is treated as a server failure.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            GrupoBindingSource.DataSource = dsTabelas.Tables("grupo")
            GeneroBindingSource.DataSource = dsTabelas.Tables("genero")
            CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")
            SubcategoriaBindingSource.DataSource = dsTabelas.Tables("subcategoria")
            ColecaoBindingSource.DataSource = dsTabelas.Tables("colecao")
            TamanhoBindingSource.DataSource = dsTabelas.Tables("tamanho")

            ' Preselects the first brand and first store; an empty table makes Rows(0) throw,
            ' which is caught below and reported as a load failure.
            LookUpEdit1.EditValue = dsTabelas.Tables("marca").Rows(0).Item("codigo")
            cmbLoja.EditValue = dsTabelas.Tables("loja").Rows(0).Item("codigo")
        Catch ex As Exception
            ' The wait indicator is closed here too, since an exception skips the normal close.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Return True
    End Function


    Private Sub optCategoria_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optCategoria.SelectedIndexChanged
        If optCategoria.EditValue = 1 Then
            cmbCategoria.Enabled = True
        Else
            cmbCategoria.Enabled = False
        End If
    End Sub

    Private Sub optSubcategoria_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optSubcategoria.SelectedIndexChanged
        If optSubcategoria.EditValue = 1 Then
            cmbsubcategoria.Enabled = True
        Else
            cmbsubcategoria.Enabled = False
        End If
    End Sub

    Private Sub cmdFiltrar_Click(sender As Object, e As EventArgs) Handles cmdFiltrar.Click
        filtrar_consulta()
    End Sub

    ''' <summary>
    ''' Validates the filters, runs the report query into dsConsulta, post-processes it and binds
    ''' the grids; returns False after showing a message if validation or any step fails.
    ''' </summary>
    Public Function filtrar_consulta() As Boolean
        ' Stored in form-level fields because atualiza_detalhe_loja later uses the same period for
        ' its sales filter.
        wd_inicio = data_sem_hora(dtInicio.DateTime)
        wd_final = data_sem_hora(dtFinal.DateTime)


        ' Brand and store stay 0 unless their option is 1, in which case the picker value is sent.
        Dim wn_marca As Integer = 0
        If optMarca.EditValue = 1 Then
            wn_marca = LookUpEdit1.EditValue
        End If

        Dim wn_loja As Integer = 0
        If optLoja.EditValue = 1 Then
            wn_loja = cmbLoja.EditValue
        End If

        ' "T" sends an empty code table and "V" sends the checked codes. Checked items are
        ' gathered even when option 2 is set, but then the type stays "T" and the table is
        ' cleared. Checking all items also gives "T": 5 of 5 checked sends an empty list, 3 of 5
        ' sends "V" with three codes.
        Dim wc_categoria_tipo As String = "T"
        Dim wi, wi_qtd As Integer
        wi_qtd = 0

        Dim dtWcategorias As New DataTable("categorias")
        dtWcategorias.Columns.Add("codigo", GetType(Integer))

        For wi = 0 To cmbCategoria.Properties.Items.Count - 1
            If cmbCategoria.Properties.Items(wi).CheckState = CheckState.Checked Then
                Call dtWcategorias.Rows.Add()
                ' The code comes from the category row at the same index as the checked item.
                dtWcategorias.Rows(dtWcategorias.Rows.Count - 1).Item("codigo") = dsTabelas.Tables("categoria").Rows(wi).Item("codigo")
                wi_qtd = wi_qtd + 1
            End If
        Next

        If optCategoria.EditValue = 1 Then
            ' With option 1, no checked item blocks the query.
            If wi_qtd = 0 Then
                mensagem("Atenção!", "Escolha pelo menos uma categoria.")
                Return False
            End If
            If wi_qtd <> dsTabelas.Tables("categoria").Rows.Count Then
                wc_categoria_tipo = "V"
            End If
        End If
        If wc_categoria_tipo = "T" Then
            dtWcategorias.Rows.Clear()
        End If


        ' Same rules as categories, using the subcategory checklist and table.
        Dim wc_subcategoria_tipo As String = "T"

        wi_qtd = 0
        Dim dtWsubcategorias As New DataTable("subcategorias")
        dtWsubcategorias.Columns.Add("codigo", GetType(Integer))

        For wi = 0 To cmbsubcategoria.Properties.Items.Count - 1
            If cmbsubcategoria.Properties.Items(wi).CheckState = CheckState.Checked Then
                Call dtWsubcategorias.Rows.Add()
                dtWsubcategorias.Rows(dtWsubcategorias.Rows.Count - 1).Item("codigo") = dsTabelas.Tables("subcategoria").Rows(wi).Item("codigo")
                wi_qtd = wi_qtd + 1
            End If
        Next

        If optSubcategoria.EditValue = 1 Then
            If wi_qtd = 0 Then
                mensagem("Atenção!", "Escolha pelo menos uma subcategoria.")
                Return False
            End If
            If wi_qtd <> dsTabelas.Tables("subcategoria").Rows.Count Then
                wc_subcategoria_tipo = "V"
            End If
        End If

        If wc_subcategoria_tipo = "T" Then
            dtWsubcategorias.Rows.Clear()
        End If

        ' Previous results are cleared before the new query, so a failure leaves the grids empty
        ' rather than stale.
        dsConsulta.Tables.Clear()
        tbEstoqueVendaLoja.Rows.Clear()

        Try
            'Executa consulta
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsConsulta = dsCR_Estoque_Vendas(wn_wregcliente, wd_inicio, wd_final, wn_marca, wn_loja, wc_categoria_tipo, dtWcategorias, wc_subcategoria_tipo, dtWsubcategorias)
            Else
                Dim dao As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                dao = criar_obj_web(0)
                dsConsulta = dao.dsCR_Estoque_Vendas(wn_wregcliente, wd_inicio, wd_final, wn_marca, wn_loja, wc_categoria_tipo, dtWcategorias, wc_subcategoria_tipo, dtWsubcategorias)
            End If
            fechar_aguardando()

            'Verifica se retornou dados
            If dsConsulta.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ' Must run before binding so the grid shows the computed sales columns and no deleted
            ' rows.
            If atualizar_vendas(wd_inicio, wd_final) = False Then
                Return False
            End If

            EstoquegeralnovoBindingSource.DataSource = dsConsulta.Tables("estoque")
            ' Store detail is loaded only for the first product; with no rows the detail table
            ' stays cleared from above.
            If dsConsulta.Tables("estoque").Rows.Count <> 0 Then
                'Atualiza detalhe de loja
                atualiza_detalhe_loja(dsConsulta.Tables("estoque").Rows(0).Item("codigo_produto"))
            End If
            EstoquevendasBindingSource.DataSource = tbEstoqueVendaLoja

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Brand picker is usable only when option 1 is selected.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optMarca.SelectedIndexChanged
        If optMarca.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Copies each product's sales total into its stock row, computes days until stock runs out
    ''' and, if requested, drops rows with no stock and no sales.
    ''' </summary>
    Public Function atualizar_vendas(wd_dtinicio As DateTime, wd_dtfinal As DateTime) As Boolean
        Try
            exibir_aguardando()

            Dim wn_difdias As Integer
            ' The span counts both ends, so equal start and end dates give 1 and the division
            ' below never has a zero span.
            wn_difdias = DateDiff(DateInterval.Day, wd_dtinicio, wd_dtfinal) + 1

            ' Runs from the last row to the first so a row removed by Delete does not shift the
            ' rows still to be visited.
            For wi As Integer = dsConsulta.Tables("estoque").Rows.Count - 1 To 0 Step -1
                With dsConsulta.Tables("estoque").Rows(wi)
                    ' Reset first so products with no matching sales row show zero sales and zero
                    ' days.
                    .Item("unb_qtdevenda") = 0
                    .Item("unb_diasesgotar") = 0
                    ' Linear scan of the sales table for each product; only the first matching
                    ' code is used.
                    For wi2 As Integer = 0 To dsConsulta.Tables("vendas").Rows.Count - 1
                        If .Item("codigo_produto") = dsConsulta.Tables("vendas").Rows(wi2).Item("codigo") Then
                            .Item("unb_qtdevenda") = dsConsulta.Tables("vendas").Rows(wi2).Item("total_venda")
                            If .Item("unb_qtdevenda") > 0 Then
                                ' Daily rate is sales divided by the day span, and days to run out
                                ' is stock divided by that rate. For 1st to 31st the span is 31,
                                ' so 62 sold gives 2 per day, and stock of 50 gives 25 days.
                                Dim wn_data As Single = .Item("unb_qtdevenda") / wn_difdias
                                wn_data = .Item("total_estoque") / wn_data
                                ' Rounded to a whole day; Math.Round with 0 digits rounds halves
                                ' to even, so 12.5 becomes 12.
                                .Item("unb_diasesgotar") = Math.Round(wn_data, 0)
                            End If
                            Exit For
                        End If
                    Next

                    If optEstoqueVendaZero.EditValue = 1 Then
                        ' Checked after the sales merge, so a product with zero stock but some
                        ' sales is kept.
                        If .Item("total_estoque") = 0 And .Item("unb_qtdevenda") = 0 Then
                            .Delete()
                        End If
                    End If

                End With
            Next
            ' Commits the deletions so deleted rows leave the table before it is bound to the
            ' grid.
            dsConsulta.Tables("estoque").AcceptChanges()

            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Builds two grouped queries for one product, stock per store and sales per store within
    ''' wd_inicio..wd_final, then fills tbEstoqueVendaLoja with one row per store in dsTabelas.
    ''' </summary>
    Public Function atualiza_detalhe_loja(ByVal wn_codigoproduto As Integer) As Boolean
        ' Columns are created only on the first call; later calls reuse them and clear only the
        ' rows.
        If tbEstoqueVendaLoja.Columns.Count = 0 Then
            tbEstoqueVendaLoja.Columns.Add("cod_loja", GetType(Integer))
            tbEstoqueVendaLoja.Columns.Add("qtdestoque", GetType(Integer))
            tbEstoqueVendaLoja.Columns.Add("qtdvenda", GetType(Integer))
        End If

        tbEstoqueVendaLoja.Rows.Clear()

        Dim dta_tabelas As New DataTable("tabelas")
        Dim dta_campos As New DataTable("campos")
        Dim dta_join As New DataTable("join")
        Dim dta_where As New DataTable("where")
        Dim dta_order As New DataTable("order")
        Dim dta_group As New DataTable("group")

        tabelas_SELECT_criar(dta_tabelas, dta_campos, dta_join, dta_where, dta_order, dta_group)
        'ESTOQUE
        tabelas_SELECT_inserirtabela(dta_tabelas, "estoque", "estoque", 0)
        ' Both queries alias their sum as qtdtotal and return cod_loja, the two columns
        ' devolver_qtd reads.
        tabelas_SELECT_inserircampos(dta_campos, "estoque", "isnull(sum(qtde),0) as qtdtotal")
        tabelas_SELECT_inserircampos(dta_campos, "estoque", "cod_loja")

        tabelas_SELECT_inserirwhere(dta_where, "estoque", "cod_produto", "Int", wn_codigoproduto, Today, "", 0, False, "=")

        tabelas_SELECT_inserirgroup(dta_group, "estoque", "cod_loja")

        'VENDAS
        tabelas_SELECT_inserirtabela(dta_tabelas, "venda_item", "venda_item", 0)
        tabelas_SELECT_inserircampos(dta_campos, "venda_item", "isnull(sum(qtde),0) as qtdtotal")
        tabelas_SELECT_inserircampos(dta_campos, "venda_item", "cod_loja")

        ' The join to venda_cabec is needed because the sale date used in the period filter lives
        ' on venda_cabec.
        tabelas_SELECT_inserirjoin(dta_join, "venda_item", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")

        tabelas_SELECT_inserirwhere(dta_where, "venda_item", "cod_produto", "Int", wn_codigoproduto, Today, "", 0, False, "=")
        ' Uses the form-level period set by filtrar_consulta, so this must run after it.
        tabelas_SELECT_inserirwhere(dta_where, "venda_item", "venda_cabec.dtvenda", "Date", 0, wd_inicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(dta_where, "venda_item", "venda_cabec.dtvenda", "Date", 0, wd_final, "", 0, False, "<=")
        tabelas_SELECT_inserirgroup(dta_group, "venda_item", "cod_loja")

        Dim dsselect As New DataSet

        Try
            'Executa consulta
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsselect = select_tabelas_padrao(wn_wregcliente, dta_tabelas, dta_campos, dta_where, dta_join, dta_order, dta_group)
            Else
                Dim dao As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                dao = criar_obj_web(0)
                dsselect = dao.select_tabelas_padrao(wn_wregcliente, dta_tabelas, dta_campos, dta_where, dta_join, dta_order, dta_group)
            End If
            fechar_aguardando()

            'Verifica se retornou dados
            If dsselect.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Rows are addressed by wi, which matches the new row only because the table was
            ' cleared above.
            For wi As Integer = 0 To dsTabelas.Tables("loja").Rows.Count - 1
                With dsTabelas.Tables("loja").Rows(wi)
                    tbEstoqueVendaLoja.Rows.Add()
                    tbEstoqueVendaLoja.Rows(wi).Item("cod_loja") = .Item("codigo")
                    ' A store with no stock or sales row gets 0 from devolver_qtd.
                    tbEstoqueVendaLoja.Rows(wi).Item("qtdestoque") = devolver_qtd(.Item("codigo"), dsselect, "estoque")
                    tbEstoqueVendaLoja.Rows(wi).Item("qtdvenda") = devolver_qtd(.Item("codigo"), dsselect, "venda_item")
                End With
            Next

            EstoquevendasBindingSource.DataSource = tbEstoqueVendaLoja

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Returns qtdtotal of the first row in the named result table whose cod_loja matches, or 0 if
    ''' none does; for example store 3 missing from the estoque result gives 0.
    ''' </summary>
    Public Function devolver_qtd(ByVal wn_codloja As Integer, ByVal ds As DataSet, ByVal wc_tabela As String) As Integer
        Dim wn_ret As Integer = 0
        For wi As Integer = 0 To ds.Tables(wc_tabela).Rows.Count - 1
            With ds.Tables(wc_tabela).Rows(wi)
                If .Item("cod_loja") = wn_codloja Then
                    wn_ret = .Item("qtdtotal")
                    Exit For
                End If
            End With
        Next
        Return wn_ret
    End Function

    ''' <summary>
    ''' Copies the selected product's model data and its brand, gender and category descriptions
    ''' into the shared stModelo, then opens the stock transfer dialog.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Stops with no action when linha_valida rejects the current grid row.
        If linha_valida(GridView1) = False Then Exit Sub

        ' Reads the dsConsulta row at the index wn_linhadev returns for GridView1.
        With dsConsulta.Tables("estoque").Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))
        End With

        ' Both dates in stTransferenciaAuto get the same value from primeiro_dia(Today).
        stTransferenciaAuto.dtgiro1 = primeiro_dia(Today)
        stTransferenciaAuto.dtgiro2 = primeiro_dia(Today)

        ' Disposing the default instance makes ShowDialog open a fresh form that reads the
        ' structures just filled.
        frmTransferenciaEstoque.Dispose()
        frmTransferenciaEstoque.ShowDialog()

    End Sub
End Class
