' Copies models picked in a stock grid into a list table on another form. It also opens a stock
' dialog for one model and refreshes sales totals per model for a date range. Both
' selecionar_modelo and consultar_estoque load the shared stModelo structure from a row of
' tbestoque_por_marca. Marca, genero and categoria descriptions are resolved through the dsTabelas
' lookup tables. The sales refresh sends a SELECT to a local or remote service and writes the
' returned sums back into tbestoque_por_marca. It then derives an average markup from the grid's
' column summaries; wn_cor, wn_codloja and wn_codmarca decide the query's grouping and filters.
Partial Public Class frmPR_ModelosEstoque
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Walks every grid row and handles only the selected ones. Returns True when at least one new
    ''' model was added, and False when nothing was selected or every selected model was already
    ''' included.
    ''' </summary>
    Public Function selecionar_modelo() As Boolean
        selecionar_modelo = False
        Dim wn_linha As Integer
        For wn_linha = 0 To GridView1.RowCount - 1
            If GridView1.IsRowSelected(wn_linha) = True Then
                Dim wr_modelo As DataRow
                ' GetDataSourceRowIndex turns the grid's row handle into the index of the
                ' underlying DataTable row, so sorting or filtering the grid still reads the right
                ' model.
                wr_modelo = tbestoque_por_marca.Rows(GridView1.GetDataSourceRowIndex(wn_linha))
                ' A model whose code is already in the list is skipped, and skipping it does not
                ' turn the return value to True.
                If modelo_ja_incluido_pelo_codigo(wr_modelo("codigo_modelo")) = False Then
                    stModelo.cod_modelo = wr_modelo("codigo_modelo")
                    stModelo.descr_modelo = wr_modelo("modelo_descricao")
                    ' Each description is looked up by matching the row's code against the
                    ' "codigo" column of the lookup table and taking its "descricao".
                    stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", wr_modelo("cod_marca"))
                    stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", wr_modelo("cod_genero"))
                    stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", wr_modelo("cod_categoria"))
                    stModelo.precovenda = wr_modelo("precovenda")
                    ' The target table is picked by the form name stored in stPromocao.nomeform.
                    ' For any other name, stModelo is still filled and the function still returns
                    ' True, but no row is added anywhere.
                    Select Case stPromocao.nomeform
                        Case "frmPR_EditarLista"
                            ' Rows.Add() with no values appends a blank row, so the lines below
                            ' fill it by addressing the last row (Count - 1).
                            frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows.Add()
                            frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows(frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows.Count - 1)("cod_modelo") = stModelo.cod_modelo
                            frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows(frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows.Count - 1)("descricao") = stModelo.descr_modelo
                            frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows(frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows.Count - 1)("marca") = stModelo.descr_marca
                            frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows(frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows.Count - 1)("genero") = stModelo.descr_genero
                            frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows(frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows.Count - 1)("categoria") = stModelo.descr_categoria
                            frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows(frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows.Count - 1)("precopadrao") = stModelo.precovenda
                            ' The default price takes the model's sale price, while precoliquido
                            ' starts at 0.
                            frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows(frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows.Count - 1)("precoliquido") = 0
                        Case "frmPR_EditarListaBrinde"
                            frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows.Add()
                            frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows(frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows.Count - 1)("cod_modelo") = stModelo.cod_modelo
                            frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows(frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows.Count - 1)("descricao") = stModelo.descr_modelo
                            frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows(frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows.Count - 1)("marca") = stModelo.descr_marca
                            frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows(frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows.Count - 1)("genero") = stModelo.descr_genero
                            frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows(frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows.Count - 1)("categoria") = stModelo.descr_categoria
                            frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows(frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows.Count - 1)("precopadrao") = stModelo.precovenda
                            frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows(frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows.Count - 1)("precoliquido") = 0
                        ' This table only receives the code and the descriptions, with no price
                        ' columns.
                        Case "frmPR_ComboListaProdutos"
                            frmPR_ComboListaProdutos.tbCombo.Rows.Add()
                            frmPR_ComboListaProdutos.tbCombo.Rows(frmPR_ComboListaProdutos.tbCombo.Rows.Count - 1)("cod_modelo") = stModelo.cod_modelo
                            frmPR_ComboListaProdutos.tbCombo.Rows(frmPR_ComboListaProdutos.tbCombo.Rows.Count - 1)("descricao") = stModelo.descr_modelo
                            frmPR_ComboListaProdutos.tbCombo.Rows(frmPR_ComboListaProdutos.tbCombo.Rows.Count - 1)("marca") = stModelo.descr_marca
                            frmPR_ComboListaProdutos.tbCombo.Rows(frmPR_ComboListaProdutos.tbCombo.Rows.Count - 1)("genero") = stModelo.descr_genero
                            frmPR_ComboListaProdutos.tbCombo.Rows(frmPR_ComboListaProdutos.tbCombo.Rows.Count - 1)("categoria") = stModelo.descr_categoria
                    End Select
                    selecionar_modelo = True
                End If
                wr_modelo = Nothing
            End If
        Next
    End Function
    ''' <summary>
    ''' Does nothing unless linha_valida accepts the current grid row. Otherwise the index from
    ''' wn_linhadev is passed on and used directly as a row index of tbestoque_por_marca.
    ''' </summary>
    Private Sub navEstoque_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEstoque.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        consultar_estoque(wn_linhadev(GridView1))
    End Sub

    ''' <summary>
    ''' Loads stModelo from the given DataTable row and opens the stock form modally. The argument
    ''' must be a data-table index, not a grid row handle, and the function always returns True.
    ''' </summary>
    Public Function consultar_estoque(ByVal wn_linha As Integer) As Boolean
        Dim wr_estoque As DataRow
        wr_estoque = tbestoque_por_marca.Rows(wn_linha)
        stModelo.cod_modelo = wr_estoque("codigo_modelo")
        stModelo.descr_modelo = wr_estoque("modelo_descricao")
        stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", wr_estoque("cod_marca"))
        stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", wr_estoque("cod_genero"))
        stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", wr_estoque("cod_categoria"))

        wr_estoque = Nothing

        ' Disposing the default form instance first makes the next reference create a fresh
        ' frmEstoque, so the dialog loads again and reads the current stModelo.
        frmEstoque.Dispose()
        frmEstoque.ShowDialog()

        consultar_estoque = True
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Recomputes quantity, sale value and cost value per model for the chosen period and writes
    ''' them into the unb_ columns of tbestoque_por_marca.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim resultado As DataTable
        Dim wn_linha As Integer
        Dim wn_codregistro As Integer
        Dim wn_registro As Integer
        Dim wd_inicio As Date
        Dim wd_fim As Date

        wn_codregistro = 0

        resultado = New DataTable

        ' Times are stripped so both bounds compare whole days. With >= and <= below, sales on the
        ' start and end dates are both included.
        wd_inicio = data_sem_hora(dtInicio.DateTime)
        wd_fim = data_sem_hora(dtFinal.DateTime)

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")

        ' Prepares the six tables that describe the SELECT; each call below adds one table, field,
        ' join, condition or grouping to them.
        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)

        tabelas_SELECT_inserirtabela(tbTabelas, "venda_item", "venda_item", 0)

        ' Each model gets three sums: units sold, units times net price, and units times cost
        ' price.
        tabelas_SELECT_inserircampos(tbCampos, "venda_item", "sum(venda_item.qtde) as total_venda")
        tabelas_SELECT_inserircampos(tbCampos, "venda_item", "sum(venda_item.qtde * venda_item.precoliquido) as valor_venda")
        tabelas_SELECT_inserircampos(tbCampos, "venda_item", "sum(venda_item.qtde * venda_item.precocusto) as valor_custo")

        ' With wn_cor = 1 results are per model-color, otherwise per model. The same choice is
        ' made for the grouping and for the matching loop, so all three must stay consistent.
        If wn_cor = 1 Then
            tabelas_SELECT_inserircampos(tbCampos, "venda_item", "modelo_cor.codigo")
        Else
            tabelas_SELECT_inserircampos(tbCampos, "venda_item", "modelo.codigo")
        End If

        tabelas_SELECT_inserirjoin(tbJoin, "venda_item", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "venda_item", "inner join produto on venda_item.cod_produto=produto.codigo")
        ' Sale item leads to product, then model-color, then model, so both the model-color code
        ' and the model's brand are reachable for fields and filters.
        tabelas_SELECT_inserirjoin(tbJoin, "venda_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "venda_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")

        tabelas_SELECT_inserirwhere(tbWhere, "venda_item", "venda_cabec.dtvenda", "Date", 0, wd_inicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tbWhere, "venda_item", "venda_cabec.dtvenda", "Date", 0, wd_fim, "", 0, False, "<=")

        ' The store filter is added only for a nonzero code. A code of -1 takes the multi-store
        ' call below, which does not use these tables.
        If wn_codloja <> 0 Then
            tabelas_SELECT_inserirwhere(tbWhere, "venda_item", "venda_cabec.cod_loja", "Int", wn_codloja, Today, "", 0, False, "=")
        End If
        'Seleciona marca de acordo com o item selecionado no combo.
        If wn_codmarca <> 0 Then
            tabelas_SELECT_inserirwhere(tbWhere, "venda_item", "modelo.cod_marca", "Int", wn_codmarca, Today, "", 0, False, "=")
        End If

        If wn_cor = 1 Then
            tabelas_SELECT_inserirgroup(tbGroup, "venda_item", "modelo_cor.codigo")
        Else
            tabelas_SELECT_inserirgroup(tbGroup, "venda_item", "modelo.codigo")
        End If

        Try
            Call exibir_aguardando()

            ' For all stores, the service receives the parameters and tbEnvioLojas directly
            ' instead of the built SELECT tables.
            If wn_codloja = -1 Then

                ' Access type "D" calls WebServiceLocal; any other type goes through the SOAP
                ' client returned by criar_obj_web(0).
                If wc_tipoacesso = "D" Then
                    resultado = WebServiceLocal.dsCR_estoque_por_marca_atualizar_vendas_variaslojas(wn_wregcliente, wn_cor, wd_inicio, wd_fim, wn_codmarca, 0, tbEnvioLojas)
                Else
                    Dim x As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    x = criar_obj_web(0)
                    resultado = x.dsCR_estoque_por_marca_atualizar_vendas_variaslojas(wn_wregcliente, wn_cor, wd_inicio, wd_fim, wn_codmarca, 0, tbEnvioLojas)
                End If

            Else
                If wc_tipoacesso = "D" Then
                    resultado = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
                Else
                    Dim x As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    x = criar_obj_web(0)
                    resultado = x.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
                End If
            End If

            ' A result with no columns is treated as a failed query: the error is shown and the
            ' existing sales figures are left untouched.
            If resultado.Columns.Count = 0 Then
                Call fechar_aguardando()
                Call erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ''''Limpando dados de vendas atuais.
            For wn_linha = 0 To tbestoque_por_marca.Rows.Count - 1
                Dim wr_registro As DataRow
                wr_registro = tbestoque_por_marca.Rows(wn_linha)
                ' Zeroing first means models with no sales in the period show 0 instead of the
                ' figures from a previous search.
                wr_registro("unb_qtdevenda") = 0
                wr_registro("unb_valorvenda") = 0
                wr_registro("unb_valorcusto") = 0
                wr_registro = Nothing
            Next

            For wn_linha = 0 To tbestoque_por_marca.Rows.Count - 1
                Dim wr_estoque As DataRow
                wr_estoque = tbestoque_por_marca.Rows(wn_linha)
                ' Linear search of the result for this row's code, stopping at the first match.
                ' For example, with wn_cor = 1 and codigo_modelocor 15, the result row with codigo
                ' 15 supplies its total_venda, valor_venda and valor_custo.
                For wn_registro = 0 To resultado.Rows.Count - 1
                    If wn_cor = 1 Then
                        wn_codregistro = wr_estoque("codigo_modelocor")
                    Else
                        wn_codregistro = wr_estoque("codigo_modelo")
                    End If
                    If wn_codregistro = resultado.Rows(wn_registro)("codigo") Then
                        wr_estoque("unb_qtdevenda") = resultado.Rows(wn_registro)("total_venda")
                        wr_estoque("unb_valorvenda") = resultado.Rows(wn_registro)("valor_venda")
                        wr_estoque("unb_valorcusto") = resultado.Rows(wn_registro)("valor_custo")
                        Exit For
                    End If
                Next
                wr_estoque = Nothing
            Next
            ' Marks the recalculated values as unchanged so they do not appear as pending edits of
            ' the table.
            tbestoque_por_marca.AcceptChanges()

            Call fechar_aguardando()

            ' Markup is total sale value divided by total cost from the grid summaries, e.g. 1500
            ' / 1000 gives 1,50. A zero cost total shows 0,00 instead of dividing by zero.
            If GridView1.Columns("unb_valorcusto").SummaryItem.SummaryValue = 0 Then
                lblMarkupMedioEfetivo.Text = "0,00"
            Else
                lblMarkupMedioEfetivo.Text = Format(GridView1.Columns("unb_valorvenda").SummaryItem.SummaryValue / GridView1.Columns("unb_valorcusto").SummaryItem.SummaryValue, "n2")
            End If

        Catch ex As Exception
            ' The waiting indicator is closed before the message so it does not stay open after a
            ' failure.
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
        End Try

    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Stores the grid's current layout under this form's name.
        Call salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Removes the layout stored under this form's name.
        Call excluir_layout_grid(Me.Name, True)
    End Sub

End Class
