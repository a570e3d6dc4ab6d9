' Builds five grouped sales summaries over the form's date range, each split by store, and can
' restrict them to one brand. The summaries are by brand, group, gender, category and subcategory.
' All five queries are described as rows in shared DataTables and fetched in one service call into
' dsAgrupado, then bound to five grids. The navigation-bar handlers copy the selected GridView1
' row of tbVendas_modelo into VariaveisPublicas.stModelo before opening a modal form, so that
' structure is filled before each dialog appears. Other handlers print, close the form, toggle the
' brand lookup, and save or delete grid layouts under matching keys.
Imports DevExpress.XtraNavBar

Partial Public Class frmCR_VendasModelo
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only after the service returns at least one table and the five bindings are
    ''' set. It returns False on an empty result or on an exception, after showing the error
    ''' message.
    ''' </summary>
    Public Function carregar_vendas_agrupamentos() As Boolean

        ' Zero means no brand filter. A brand code is taken from LookUpEdit1 only when
        ' RadioGroup1's value is 1. For example, radio 1 with lookup 7 adds modelo.cod_marca = 7
        ' to all five queries. Any other radio value leaves 0, and the brand conditions are
        ' skipped, as they are when the lookup itself holds 0.
        Dim wnCodMarca As Integer = 0
        If RadioGroup1.EditValue = 1 Then wnCodMarca = LookUpEdit1.EditValue

        ' Both ends of the range pass through Rotinas.data_sem_hora before being used as bounds on
        ' venda_cabec.dtvenda.
        Dim dtinicio1 As DateTime = Rotinas.data_sem_hora(dtInicio.DateTime)
        Dim dtfinal1 As DateTime = Rotinas.data_sem_hora(dtFinal.DateTime)

        ' The six tables carry the pieces of every query: table, columns, joins, conditions,
        ' ordering and grouping. Each row is tagged with a query alias. tabelas_SELECT_criar is
        ' called on them before any insert helper adds rows. The order table receives no entries
        ' here.
        Dim tabelas As New DataTable("tabelas")
        Dim CAMPOS As New DataTable("campos")
        Dim JOIN As New DataTable("join")
        Dim WHERE As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        Rotinas.tabelas_SELECT_criar(tabelas, CAMPOS, JOIN, WHERE, order, group)

        ' Registers a query over venda_item under the alias venda_itemmarca. The result tables are
        ' looked up by these alias names when binding, so an alias must not change without its
        ' binding.
        Rotinas.tabelas_SELECT_inserirtabela(tabelas, "venda_item", "venda_itemmarca", 0)
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemmarca", "sum(venda_item.qtde) as qtde_venda")
        ' Each unit value is multiplied by qtde per item before summing. For example, items with
        ' qtde 3 at 10.00 and qtde 1 at 5.00 give total_venda 35.00. Cost and discount totals
        ' follow the same rule.
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemmarca", "sum(venda_item.precoliquido * venda_item.qtde) as total_venda")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemmarca", "sum(venda_item.precocusto * venda_item.qtde) as total_custo")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemmarca", "sum(venda_item.desconto_v * venda_item.qtde) as total_desconto")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemmarca", "modelo.cod_marca")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemmarca", "venda_cabec.cod_loja")
        ' The joins chain item to sale header, product, model color and model. Because they are
        ' inner joins, items without a complete chain drop out of every total.
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemmarca", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemmarca", "inner join produto on venda_item.cod_produto=produto.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemmarca", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemmarca", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        ' Both date bounds are inclusive. For Date conditions the value travels in the sixth
        ' argument with 0 in the integer slot. The Int brand condition below is the reverse, with
        ' Today filling the unused date slot.
        Rotinas.tabelas_SELECT_inserirwhere(WHERE, "venda_itemmarca", "venda_cabec.dtvenda", "Date", 0, dtinicio1, "", 0, False, ">=")
        Rotinas.tabelas_SELECT_inserirwhere(WHERE, "venda_itemmarca", "venda_cabec.dtvenda", "Date", 0, dtfinal1, "", 0, False, "<=")
        If wnCodMarca <> 0 Then Rotinas.tabelas_SELECT_inserirwhere(WHERE, "venda_itemmarca", "modelo.cod_marca", "Int", wnCodMarca, Today, "", 0, False, "=")
        ' The grouping keys match the two non-aggregated columns, giving one row per brand per
        ' store.
        Rotinas.tabelas_SELECT_inserirgroup(group, "venda_itemmarca", "modelo.cod_marca")
        Rotinas.tabelas_SELECT_inserirgroup(group, "venda_itemmarca", "venda_cabec.cod_loja")


        ' Same columns, joins and conditions as the brand query, but keyed by modelo.cod_grupo.
        ' The optional filter still applies to modelo.cod_marca.
        Rotinas.tabelas_SELECT_inserirtabela(tabelas, "venda_item", "venda_itemgrupo", 0)
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemgrupo", "sum(venda_item.qtde) as qtde_venda")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemgrupo", "sum(venda_item.precoliquido * venda_item.qtde) as total_venda")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemgrupo", "sum(venda_item.precocusto * venda_item.qtde) as total_custo")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemgrupo", "sum(venda_item.desconto_v * venda_item.qtde) as total_desconto")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemgrupo", "modelo.cod_grupo")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemgrupo", "venda_cabec.cod_loja")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemgrupo", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemgrupo", "inner join produto on venda_item.cod_produto=produto.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemgrupo", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemgrupo", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        Rotinas.tabelas_SELECT_inserirwhere(WHERE, "venda_itemgrupo", "venda_cabec.dtvenda", "Date", 0, dtinicio1, "", 0, False, ">=")
        Rotinas.tabelas_SELECT_inserirwhere(WHERE, "venda_itemgrupo", "venda_cabec.dtvenda", "Date", 0, dtfinal1, "", 0, False, "<=")
        If wnCodMarca <> 0 Then Rotinas.tabelas_SELECT_inserirwhere(WHERE, "venda_itemgrupo", "modelo.cod_marca", "Int", wnCodMarca, Today, "", 0, False, "=")
        Rotinas.tabelas_SELECT_inserirgroup(group, "venda_itemgrupo", "modelo.cod_grupo")
        Rotinas.tabelas_SELECT_inserirgroup(group, "venda_itemgrupo", "venda_cabec.cod_loja")

        ' Repeats the pattern keyed by modelo.cod_genero and store, under its own alias.
        Rotinas.tabelas_SELECT_inserirtabela(tabelas, "venda_item", "venda_itemgenero", 0)
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemgenero", "sum(venda_item.qtde) as qtde_venda")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemgenero", "sum(venda_item.precoliquido * venda_item.qtde) as total_venda")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemgenero", "sum(venda_item.precocusto * venda_item.qtde) as total_custo")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemgenero", "sum(venda_item.desconto_v * venda_item.qtde) as total_desconto")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemgenero", "modelo.cod_genero")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemgenero", "venda_cabec.cod_loja")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemgenero", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemgenero", "inner join produto on venda_item.cod_produto=produto.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemgenero", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemgenero", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        Rotinas.tabelas_SELECT_inserirwhere(WHERE, "venda_itemgenero", "venda_cabec.dtvenda", "Date", 0, dtinicio1, "", 0, False, ">=")
        Rotinas.tabelas_SELECT_inserirwhere(WHERE, "venda_itemgenero", "venda_cabec.dtvenda", "Date", 0, dtfinal1, "", 0, False, "<=")
        If wnCodMarca <> 0 Then Rotinas.tabelas_SELECT_inserirwhere(WHERE, "venda_itemgenero", "modelo.cod_marca", "Int", wnCodMarca, Today, "", 0, False, "=")
        Rotinas.tabelas_SELECT_inserirgroup(group, "venda_itemgenero", "modelo.cod_genero")
        Rotinas.tabelas_SELECT_inserirgroup(group, "venda_itemgenero", "venda_cabec.cod_loja")

        ' Repeats the pattern keyed by modelo.cod_categoria and store.
        Rotinas.tabelas_SELECT_inserirtabela(tabelas, "venda_item", "venda_itemcategoria", 0)
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemcategoria", "sum(venda_item.qtde) as qtde_venda")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemcategoria", "sum(venda_item.precoliquido * venda_item.qtde) as total_venda")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemcategoria", "sum(venda_item.precocusto * venda_item.qtde) as total_custo")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemcategoria", "sum(venda_item.desconto_v * venda_item.qtde) as total_desconto")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemcategoria", "modelo.cod_categoria")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemcategoria", "venda_cabec.cod_loja")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemcategoria", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemcategoria", "inner join produto on venda_item.cod_produto=produto.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemcategoria", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemcategoria", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        Rotinas.tabelas_SELECT_inserirwhere(WHERE, "venda_itemcategoria", "venda_cabec.dtvenda", "Date", 0, dtinicio1, "", 0, False, ">=")
        Rotinas.tabelas_SELECT_inserirwhere(WHERE, "venda_itemcategoria", "venda_cabec.dtvenda", "Date", 0, dtfinal1, "", 0, False, "<=")
        If wnCodMarca <> 0 Then Rotinas.tabelas_SELECT_inserirwhere(WHERE, "venda_itemcategoria", "modelo.cod_marca", "Int", wnCodMarca, Today, "", 0, False, "=")
        Rotinas.tabelas_SELECT_inserirgroup(group, "venda_itemcategoria", "modelo.cod_categoria")
        Rotinas.tabelas_SELECT_inserirgroup(group, "venda_itemcategoria", "venda_cabec.cod_loja")


        ' Last query of the batch, keyed by modelo.cod_subcategoria and store. All five aliases
        ' travel together in one request.
        Rotinas.tabelas_SELECT_inserirtabela(tabelas, "venda_item", "venda_itemsubcategoria", 0)
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemsubcategoria", "sum(venda_item.qtde) as qtde_venda")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemsubcategoria", "sum(venda_item.precoliquido * venda_item.qtde) as total_venda")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemsubcategoria", "sum(venda_item.precocusto * venda_item.qtde) as total_custo")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemsubcategoria", "sum(venda_item.desconto_v * venda_item.qtde) as total_desconto")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemsubcategoria", "modelo.cod_subcategoria")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "venda_itemsubcategoria", "venda_cabec.cod_loja")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemsubcategoria", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemsubcategoria", "inner join produto on venda_item.cod_produto=produto.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemsubcategoria", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "venda_itemsubcategoria", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        Rotinas.tabelas_SELECT_inserirwhere(WHERE, "venda_itemsubcategoria", "venda_cabec.dtvenda", "Date", 0, dtinicio1, "", 0, False, ">=")
        Rotinas.tabelas_SELECT_inserirwhere(WHERE, "venda_itemsubcategoria", "venda_cabec.dtvenda", "Date", 0, dtfinal1, "", 0, False, "<=")
        If wnCodMarca <> 0 Then Rotinas.tabelas_SELECT_inserirwhere(WHERE, "venda_itemsubcategoria", "modelo.cod_marca", "Int", wnCodMarca, Today, "", 0, False, "=")
        Rotinas.tabelas_SELECT_inserirgroup(group, "venda_itemsubcategoria", "modelo.cod_subcategoria")
        Rotinas.tabelas_SELECT_inserirgroup(group, "venda_itemsubcategoria", "venda_cabec.cod_loja")

        ' Old result tables are removed before the new fetch. If the fetch throws, dsAgrupado
        ' keeps no tables.
        dsAgrupado.Tables.Clear()

        Try

            Rotinas.exibir_aguardando()

            ' Access type "D" calls WebServiceLocal directly. Any other value goes through the
            ' SOAP client returned by Rotinas.criar_obj_web(0). Both calls pass the condition
            ' table before the join table, an order that differs from tabelas_SELECT_criar's
            ' parameters.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsAgrupado = WebServiceLocal.select_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tabelas, CAMPOS, WHERE, JOIN, order, group)
            Else
                Dim bb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                bb = Rotinas.criar_obj_web(0)
                dsAgrupado = bb.select_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tabelas, CAMPOS, WHERE, JOIN, order, group)
            End If

            ' The wait indicator is closed before the result is checked, and again in the Catch
            ' block, so it does not stay open when an exception occurs.
            Rotinas.fechar_aguardando()

            ' A dataset with no tables is treated as a failed query rather than an empty report.
            If dsAgrupado.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ' DataTableCollection's name indexer returns Nothing for a missing alias, so an absent
            ' result leaves that binding without data instead of throwing.
            BindingMarca.DataSource = dsAgrupado.Tables("venda_itemmarca")
            BindingGrupo.DataSource = dsAgrupado.Tables("venda_itemgrupo")
            BindingGenero.DataSource = dsAgrupado.Tables("venda_itemgenero")
            BindingCategoria.DataSource = dsAgrupado.Tables("venda_itemcategoria")
            BindingSubcategoria.DataSource = dsAgrupado.Tables("venda_itemsubcategoria")

            ' All five summary grids start with their groups collapsed after each load.
            GridView2.CollapseAllGroups()
            GridView3.CollapseAllGroups()
            GridView4.CollapseAllGroups()
            GridView5.CollapseAllGroups()
            GridView6.CollapseAllGroups()

            Return True

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
        End Try

        ' Reached only after the Catch block has handled an exception.
        Return False

    End Function


    ''' <summary>
    ''' Works from the row index given by wn_linhadev for GridView1 in tbVendas_modelo. It copies
    ''' the model code and description, and looks up the brand, gender and category descriptions by
    ''' code in tbMarca, tbGenero and tbCategoria. The other model-based links repeat this copy, so
    ''' stModelo is set before each dialog opens.
    ''' </summary>
    Private Sub navEstoque_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navEstoque.LinkClicked

        ' Without a valid selected row nothing is copied and no form opens.
        If Rotinas.linha_valida(GridView1) = False Then Exit Sub

        Dim row As DataRow = tbVendas_modelo.Rows(wn_linhadev(GridView1))

        VariaveisPublicas.stModelo.cod_modelo = row("codigo_modelo")
        VariaveisPublicas.stModelo.descr_modelo = row("descricao")
        VariaveisPublicas.stModelo.descr_marca = Rotinas.find_dataset(tbMarca, "codigo", "descricao", row("cod_marca"))
        VariaveisPublicas.stModelo.descr_genero = Rotinas.find_dataset(tbGenero, "codigo", "descricao", row("cod_genero"))
        VariaveisPublicas.stModelo.descr_categoria = Rotinas.find_dataset(tbCategoria, "codigo", "descricao", row("cod_categoria"))

        row = Nothing

        ' Dispose is called before ShowDialog, as in the other link handlers.
        frmEstoque.Dispose()
        frmEstoque.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens the photo viewer for the selected model. It first requires that the digital folder
    ''' configuration can be checked and that a photo folder path is set.
    ''' </summary>
    Private Sub navFoto_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navFoto.LinkClicked

        If Rotinas.verifica_nomes_pastas_digitais() = False Then
            Rotinas.erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Exit Sub
        End If

        ' An empty pasta_fotos means the digital folder was never configured. The user is told
        ' where to set it, and the handler stops before touching the grid.
        If stDigital.pasta_fotos = "" Then
            Rotinas.mensagem("Atenção!", "Para utilizar o arquivo digital de fotos, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
            Exit Sub
        End If

        If Rotinas.linha_valida(GridView1) = False Then Exit Sub

        Dim row As DataRow = tbVendas_modelo.Rows(wn_linhadev(GridView1))

        VariaveisPublicas.stModelo.cod_modelo = row("codigo_modelo")
        VariaveisPublicas.stModelo.descr_modelo = row("descricao")
        VariaveisPublicas.stModelo.descr_marca = Rotinas.find_dataset(tbMarca, "codigo", "descricao", row("cod_marca"))
        VariaveisPublicas.stModelo.descr_genero = Rotinas.find_dataset(tbGenero, "codigo", "descricao", row("cod_genero"))
        VariaveisPublicas.stModelo.descr_categoria = Rotinas.find_dataset(tbCategoria, "codigo", "descricao", row("cod_categoria"))

        row = Nothing

        ' so_exibir is set to True before the photo form opens.
        VariaveisPublicas.stDigital.so_exibir = True
        frmDigitalFotos.Dispose()
        frmDigitalFotos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Also asks for date ranges before opening the stock, sales and purchases view. It proceeds
    ''' only if the date dialog sets stPegaData.confirma.
    ''' </summary>
    Private Sub navEstoqueVendas_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navEstoqueVendas.LinkClicked

        If Rotinas.linha_valida(GridView1) = False Then Exit Sub

        Dim row As DataRow = tbVendas_modelo.Rows(wn_linhadev(GridView1))

        VariaveisPublicas.stModelo.cod_modelo = row("codigo_modelo")
        VariaveisPublicas.stModelo.descr_modelo = row("descricao")
        VariaveisPublicas.stModelo.descr_marca = Rotinas.find_dataset(tbMarca, "codigo", "descricao", row("cod_marca"))
        VariaveisPublicas.stModelo.descr_genero = Rotinas.find_dataset(tbGenero, "codigo", "descricao", row("cod_genero"))
        VariaveisPublicas.stModelo.descr_categoria = Rotinas.find_dataset(tbCategoria, "codigo", "descricao", row("cod_categoria"))

        row = Nothing

        ' The first two ranges default to the form's own period. The third runs from today to 60
        ' days ahead; for example, a today of the 1st gives a third final date 60 days later.
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.inicio2 = dtInicio.DateTime
        stPegaData.final2 = dtFinal.DateTime
        stPegaData.inicio3 = Today
        stPegaData.final3 = Today.AddDays(60)
        ' confirma is reset first, so a dialog closed without confirming leaves it False and the
        ' handler exits.
        stPegaData.confirma = False
        frmPedeDatasConsultaCompleta.ShowDialog()
        If stPegaData.confirma = False Then Exit Sub

        frmEstoqueVendasComprasAgrupado.Dispose()
        frmEstoqueVendasComprasAgrupado.ShowDialog()

    End Sub

    ''' <summary>
    ''' Copies the selected model and opens the stock transfer form.
    ''' </summary>
    Private Sub navTransferencias_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navTransferencias.LinkClicked

        If Rotinas.linha_valida(GridView1) = False Then Exit Sub

        Dim row As DataRow = tbVendas_modelo.Rows(wn_linhadev(GridView1))

        VariaveisPublicas.stModelo.cod_modelo = row("codigo_modelo")
        VariaveisPublicas.stModelo.descr_modelo = row("descricao")
        VariaveisPublicas.stModelo.descr_marca = Rotinas.find_dataset(tbMarca, "codigo", "descricao", row("cod_marca"))
        VariaveisPublicas.stModelo.descr_genero = Rotinas.find_dataset(tbGenero, "codigo", "descricao", row("cod_genero"))
        VariaveisPublicas.stModelo.descr_categoria = Rotinas.find_dataset(tbCategoria, "codigo", "descricao", row("cod_categoria"))

        row = Nothing

        ' Both dtgiro1 and dtgiro2 are set to Rotinas.primeiro_dia(Today) before the transfer form
        ' opens.
        stTransferenciaAuto.dtgiro1 = Rotinas.primeiro_dia(Today)
        stTransferenciaAuto.dtgiro2 = Rotinas.primeiro_dia(Today)

        frmTransferenciaEstoque.Dispose()
        frmTransferenciaEstoque.ShowDialog()

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints GridView1 with a title that embeds the formatted start and end dates of the
        ' current range.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Vendas por Modelo - Período de " + format_data(dtInicio.DateTime) + " até " + format_data(dtFinal.DateTime), False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Keeps the brand lookup editable only for the radio value that carregar_vendas_agrupamentos
    ''' treats as a brand filter, which is 1.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        If RadioGroup1.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' GridView1 is saved under the form's Name with True as the last argument. GridView2 to
    ''' GridView6 use the suffixes _2 to _6 with False. The delete handler uses the same keys and
    ''' flags, so the two must stay in step.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
        salvar_layout_grid(GridView2, Me.Name + "_2", False)
        salvar_layout_grid(GridView3, Me.Name + "_3", False)
        salvar_layout_grid(GridView4, Me.Name + "_4", False)
        salvar_layout_grid(GridView5, Me.Name + "_5", False)
        salvar_layout_grid(GridView6, Me.Name + "_6", False)
    End Sub

    ''' <summary>
    ''' Deletes the six layouts saved by cmdSalvarLayout, using the same key for each grid.
    ''' </summary>
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
        excluir_layout_grid(Me.Name + "_2", False)
        excluir_layout_grid(Me.Name + "_3", False)
        excluir_layout_grid(Me.Name + "_4", False)
        excluir_layout_grid(Me.Name + "_5", False)
        excluir_layout_grid(Me.Name + "_6", False)
    End Sub

End Class
