' Shows stock figures per store, with optional column groups for sales, receivables, overdue,
' purchases and received items, each tied to its own date range. Each checkbox enables its combo
' or frame and shows or hides its grid columns; ordenar_colunas then puts the visible columns back
' in fixed positions. When filtering, consiste_campos validates first, and it can uncheck a list
' filter whose items are all selected. Next, carrega_lista_padrao builds the code lists and a
' five-row date table is filled. The query then runs either directly or through the web service,
' and markups are computed on the result. The date buttons and the model picker pass values
' through the shared stPegaData and stModelo structures.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraReports.UI
Imports LordaNor.RelatoriosXtraReport

Partial Public Class frmCR_EstoqueVendaPedido
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Seeds stPegaData with the current sales range and clears confirma, so a cancelled dialog
    ''' leaves the fields untouched. Disposing the default form instance makes the next reference
    ''' open a fresh dialog, not one holding old state.
    ''' </summary>
    Private Sub cmdHojeVendas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHojeVendas.Click
        stPegaData.inicio = dtVenda1.DateTime
        stPegaData.final = dtVenda2.DateTime
        stPegaData.confirma = False
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma Then
            dtVenda1.DateTime = stPegaData.inicio
            dtVenda2.DateTime = stPegaData.final
        End If
    End Sub

    ''' <summary>
    ''' Same shared-structure exchange as the sales button, applied to the receivables range.
    ''' </summary>
    Private Sub cmdHojeReceber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHojeReceber.Click
        stPegaData.inicio = dtReceber1.DateTime
        stPegaData.final = dtReceber2.DateTime
        stPegaData.confirma = False
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma Then
            dtReceber1.DateTime = stPegaData.inicio
            dtReceber2.DateTime = stPegaData.final
        End If
    End Sub

    ''' <summary>
    ''' Same exchange, for the overdue range.
    ''' </summary>
    Private Sub cmdHojeAtraso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHojeAtraso.Click
        stPegaData.inicio = dtAtrasado1.DateTime
        stPegaData.final = dtAtrasado2.DateTime
        stPegaData.confirma = False
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma Then
            dtAtrasado1.DateTime = stPegaData.inicio
            dtAtrasado2.DateTime = stPegaData.final
        End If
    End Sub

    ''' <summary>
    ''' Same exchange, for the purchases range.
    ''' </summary>
    Private Sub cmdHojeCompras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHojeCompras.Click
        stPegaData.inicio = dtCompras1.DateTime
        stPegaData.final = dtCompras2.DateTime
        stPegaData.confirma = False
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma Then
            dtCompras1.DateTime = stPegaData.inicio
            dtCompras2.DateTime = stPegaData.final
        End If
    End Sub

    ''' <summary>
    ''' Same exchange, for the received range.
    ''' </summary>
    Private Sub cmdHojeRecebido_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHojeRecebido.Click
        stPegaData.inicio = dtRecebido1.DateTime
        stPegaData.final = dtRecebido2.DateTime
        stPegaData.confirma = False
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma Then
            dtRecebido1.DateTime = stPegaData.inicio
            dtRecebido2.DateTime = stPegaData.final
        End If
    End Sub
    ''' <summary>
    ''' Each list checkbox only enables or disables its combo. The checked items are read later, at
    ''' validation and filtering time.
    ''' </summary>
    Private Sub rGrupo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rGrupo.CheckedChanged
        cmbGrupo.Enabled = rGrupo.Checked
    End Sub

    Private Sub rGenero_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rGenero.CheckedChanged
        cmbGenero.Enabled = rGenero.Checked
    End Sub

    Private Sub rCategoria_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rCategoria.CheckedChanged
        cmbCategoria.Enabled = rCategoria.Checked
    End Sub

    Private Sub rsubCategoria_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rSubCategoria.CheckedChanged
        cmbSubCategoria.Enabled = rSubCategoria.Checked
    End Sub

    Private Sub rMarca_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rMarca.CheckedChanged
        cmbMarca.Enabled = rMarca.Checked
    End Sub

    ''' <summary>
    ''' Making a column visible does not give it a fixed place, so ordenar_colunas runs after every
    ''' visibility change to restore the set order.
    ''' </summary>
    Private Sub rVendas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rVendas.CheckedChanged
        fraVendas.Enabled = rVendas.Checked
        GridView1.Columns("qtd_vendas").Visible = rVendas.Checked
        GridView1.Columns("valor_vendas").Visible = rVendas.Checked
        ordenar_colunas()
    End Sub

    Private Sub rReceber_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rReceber.CheckedChanged
        fraReceber.Enabled = rReceber.Checked
        GridView1.Columns("qtd_receber").Visible = rReceber.Checked
        GridView1.Columns("vendas_receber").Visible = rReceber.Checked
        GridView1.Columns("custo_receber").Visible = rReceber.Checked
        ordenar_colunas()
    End Sub

    Private Sub rAtrasado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rAtrasado.CheckedChanged
        fraAtradado.Enabled = rAtrasado.Checked
        GridView1.Columns("qtd_atrasado").Visible = rAtrasado.Checked
        GridView1.Columns("vendas_atrasado").Visible = rAtrasado.Checked
        GridView1.Columns("custo_atrasado").Visible = rAtrasado.Checked
        ordenar_colunas()
    End Sub

    Private Sub rCompras_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rCompras.CheckedChanged
        fraCompras.Enabled = rCompras.Checked
        GridView1.Columns("qtd_compras").Visible = rCompras.Checked
        GridView1.Columns("vendas_compras").Visible = rCompras.Checked
        GridView1.Columns("custo_compras").Visible = rCompras.Checked
        ordenar_colunas()
    End Sub

    Private Sub rRecebido_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rRecebido.CheckedChanged
        fraRecebido.Enabled = rRecebido.Checked
        GridView1.Columns("qtd_recebido").Visible = rRecebido.Checked
        GridView1.Columns("vendas_recebido").Visible = rRecebido.Checked
        GridView1.Columns("custo_recebido").Visible = rRecebido.Checked
        ordenar_colunas()
    End Sub

    ''' <summary>
    ''' Only enables the price frame. The minimum and maximum are read only while this box is
    ''' checked.
    ''' </summary>
    Private Sub rPreco_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rPreco.CheckedChanged
        fraValor.Enabled = rPreco.Checked
    End Sub

    Private Sub navFiltrar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFiltrar.LinkClicked
        Dim wc_sql As String
        Dim tbListaGrupo As New DataTable("listagrupo")
        Dim tbListaGenero As New DataTable("listagenero")
        Dim tbListaCategoria As New DataTable("listacategoria")
        Dim tbListaSubCategoria As New DataTable("listasubcategoria")
        Dim tbListaMarca As New DataTable("listamarca")
        Dim tbDatas As New DataTable("datas")
        Dim wf_valor_minimo, wf_valor_maximo As Single

        ' Validation must come before the lists are built. When every item of a list is checked,
        ' controle_combo unchecks that filter, so carrega_lista_padrao then leaves its list empty.
        If Not consiste_campos() Then Exit Sub

        ' Each list is a single integer "codigo" column. A list stays empty when its checkbox is
        ' off.
        tbListaGrupo.Columns.Add("codigo", GetType(Integer))
        tbListaGenero.Columns.Add("codigo", GetType(Integer))
        tbListaCategoria.Columns.Add("codigo", GetType(Integer))
        tbListaSubCategoria.Columns.Add("codigo", GetType(Integer))
        tbListaMarca.Columns.Add("codigo", GetType(Integer))
        tbDatas.Columns.Add("filtrar", GetType(Boolean))
        tbDatas.Columns.Add("inicio", GetType(DateTime))
        tbDatas.Columns.Add("final", GetType(DateTime))

        carrega_lista_padrao(cmbGrupo, tbGrupo, tbListaGrupo, rGrupo)
        carrega_lista_padrao(cmbGenero, tbGenero, tbListaGenero, rGenero)
        carrega_lista_padrao(cmbCategoria, tbCategoria, tbListaCategoria, rCategoria)
        carrega_lista_padrao(cmbSubCategoria, tbSubCategoria, tbListaSubCategoria, rSubCategoria)
        carrega_lista_padrao(cmbMarca, tbMarca, tbListaMarca, rMarca)

        ' One row per range, always in the same order: sales, receivables, overdue, purchases,
        ' received. Unchecked ranges are still sent, with filtrar False, so the table always has
        ' five rows.
        tbDatas.Rows.Add()
        tbDatas.Rows(0)("filtrar") = rVendas.Checked
        tbDatas.Rows(0)("inicio") = dtVenda1.DateTime
        tbDatas.Rows(0)("final") = dtVenda2.DateTime
        tbDatas.Rows.Add()
        tbDatas.Rows(1)("filtrar") = rReceber.Checked
        tbDatas.Rows(1)("inicio") = dtReceber1.DateTime
        tbDatas.Rows(1)("final") = dtReceber2.DateTime
        tbDatas.Rows.Add()
        tbDatas.Rows(2)("filtrar") = rAtrasado.Checked
        tbDatas.Rows(2)("inicio") = dtAtrasado1.DateTime
        tbDatas.Rows(2)("final") = dtAtrasado2.DateTime
        tbDatas.Rows.Add()
        tbDatas.Rows(3)("filtrar") = rCompras.Checked
        tbDatas.Rows(3)("inicio") = dtCompras1.DateTime
        tbDatas.Rows(3)("final") = dtCompras2.DateTime
        tbDatas.Rows.Add()
        tbDatas.Rows(4)("filtrar") = rRecebido.Checked
        tbDatas.Rows(4)("inicio") = dtRecebido1.DateTime
        tbDatas.Rows(4)("final") = dtRecebido2.DateTime


        ' Drops the previous result before the new query, so a failed query does not leave stale
        ' figures in memory.
        tbEstoque.Rows.Clear()

        ' Both limits stay 0 when the price filter is off. When it is on, consiste_campos has
        ' already rejected both-zero, inverted and negative limits.
        wf_valor_minimo = 0 : wf_valor_maximo = 0
        If rPreco.Checked Then wf_valor_minimo = calMinimo.Value : wf_valor_maximo = calMaximo.Value

        Try
            exibir_aguardando()
            ' Access type "D" calls the query function in-process. Any other value goes through
            ' the web service client.
            If (wc_tipoacesso = "D") Then
                tbEstoque = dsCR_estoque_vendas_pedido(wn_wregcliente, wn_codigomodelo, tbListaGrupo, tbListaGenero, tbListaCategoria, tbListaSubCategoria, tbListaMarca, tbDatas, wf_valor_minimo, wf_valor_maximo)
            Else
                ' The instance created here is replaced at once by the client returned from
                ' criar_obj_web(0).
                Dim objws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objws = criar_obj_web(0)
                tbEstoque = objws.dsCR_estoque_vendas_pedido(wn_wregcliente, wn_codigomodelo, tbListaGrupo, tbListaGenero, tbListaCategoria, tbListaSubCategoria, tbListaMarca, tbDatas, wf_valor_minimo, wf_valor_maximo)
            End If
            ' The wait indicator is closed on success here, and in the Catch block on failure.
            fechar_aguardando()

            ' An empty result shows an error and leaves. The wait indicator has already been
            ' closed at this point.
            If tb_Vazia(tbEstoque) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ' Per-row markup is sale value over cost, rounded to 2 places, and is set only when
            ' both are positive. For example, venda 150 and custo 100 give 1.5. Rows with a zero
            ' or negative value keep whatever the query returned.
            For i As Integer = 0 To tbEstoque.Rows.Count - 1
                With tbEstoque.Rows(i)
                    If .Item("venda_estoque") > 0 And .Item("custo_estoque") > 0 Then
                        .Item("markup_estoque") = Math.Round(.Item("venda_estoque") / .Item("custo_estoque"), 2)
                    End If
                End With
            Next

            ' Commits the markup edits so the table is bound with no pending row changes.
            tbEstoque.AcceptChanges()
            EstoquevaloresBindingSource.DataSource = tbEstoque

            ' The average markup is the ratio of the column totals, not the mean of the row
            ' markups. Rows 150/100 and 50/50 give 200/150 = 1.33, while their row markups average
            ' 1.25. It falls back to the literal "0,00" when either total is not positive.
            If GridView1.Columns("venda_estoque").SummaryItem.SummaryValue > 0 And GridView1.Columns("custo_estoque").SummaryItem.SummaryValue > 0 Then
                lblMarkupMedio.Text = Format(GridView1.Columns("venda_estoque").SummaryItem.SummaryValue / GridView1.Columns("custo_estoque").SummaryItem.SummaryValue, "n2")
            Else
                lblMarkupMedio.Text = "0,00"
            End If

        Catch excecao As Exception
            ' Closes the wait indicator before showing the exception message, so it does not stay
            ' open.
            fechar_aguardando()
            erro_comum(excecao.Message)
        End Try
    End Sub

    'consistencia dos campos
    Public Function consiste_campos() As Boolean
        '********** Dados Comum *************
        If Not controle_combo(cmbGrupo, tbGrupo, rGrupo, "Selecione pelo menos um Grupo.") Then Return False
        ' The checks run in order and the first failure stops validation with its message. Later
        ' controls are not checked, and any filter already unchecked for being fully selected
        ' stays unchecked.
        If Not controle_combo(cmbGenero, tbGenero, rGenero, "Selecione pelo menos um Gênero.") Then Return False
        If Not controle_combo(cmbCategoria, tbCategoria, rCategoria, "Selecione pelo menos uma Categoria.") Then Return False
        If Not controle_combo(cmbSubCategoria, tbSubCategoria, rSubCategoria, "Selecione pelo menos uma Sub Categoria.") Then Return False
        If Not controle_combo(cmbMarca, tbMarca, rMarca, "Selecione pelo menos uma Marca.") Then Return False

        ' Option 1 requires a model picked through the group button. Option 2 skips this check.
        If optModelo.EditValue = 1 And wn_codigomodelo = 0 Then
            mensagem("Atenção!", "Selecione o modelo.")
            Return False
        End If

        ' Order matters. Both-zero is rejected first, then minimum above maximum, then negatives.
        ' A minimum of -5 with a maximum of 10 passes the second test and fails the third. A
        ' minimum of 0 with a maximum of 10 is accepted.
        If rPreco.Checked Then
            If calMinimo.Value = 0 And calMaximo.Value = 0 Then
                mensagem("Atenção!", "Informe o " & "Preço de Venda Mínimo e Máximo para o produto.")
                Return False
            ElseIf calMinimo.Value > calMaximo.Value Then
                mensagem("Atenção!", "Preço de Venda Mínimo não pode ser maior que o Máximo.")
                Return False
            ElseIf calMinimo.Value < 0 Or calMaximo.Value < 0 Then
                mensagem("Atenção!", "Preço de Venda inválido.")
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Opens the model picker only for option 1. The flags are set before showing the dialog:
    ''' selection-only buttons, no supplier restriction, and confirma cleared so a cancel keeps the
    ''' current model.
    ''' </summary>
    Private Sub GroupControl22_CustomButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraModelo.CustomButtonClick
        If optModelo.EditValue = 2 Then Exit Sub

        stModelo.confirma = False
        stModelo.botao_selecionar = True
        stModelo.so_botao_selecionar = True
        stModelo.cod_fornecedorfiltrar = 0

        frmModelos.ShowDialog()
        If stModelo.confirma Then
            wn_codigomodelo = stModelo.cod_modelo
            ' The label joins brand, model and gender descriptions with single spaces.
            lblModelo.Text = stModelo.descr_marca & " " & stModelo.descr_modelo & " " & stModelo.descr_genero
        End If
    End Sub

    Private Sub optModelo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optModelo.SelectedIndexChanged
        ' Switching either way discards any earlier pick: option 1 needs a model chosen again
        ' through the group button, and option 2 sends no model to the query.
        wn_codigomodelo = 0
        lblModelo.Text = ""
    End Sub

    ''' <summary>
    ''' The base stock columns always take positions 0 to 4. Each optional group has reserved
    ''' positions (sales 5–6, receivables 7–9, overdue 10–12, purchases 13–15, received 16–18), and
    ''' -1 hides a column. The Boolean result is always True and callers ignore it.
    ''' </summary>
    Public Function ordenar_colunas() As Boolean
        GridView1.Columns("cod_loja").VisibleIndex = 0
        GridView1.Columns("qtd_estoque").VisibleIndex = 1
        GridView1.Columns("venda_estoque").VisibleIndex = 2
        GridView1.Columns("custo_estoque").VisibleIndex = 3
        GridView1.Columns("markup_estoque").VisibleIndex = 4

        If rVendas.Checked Then
            GridView1.Columns("qtd_vendas").VisibleIndex = 5
            GridView1.Columns("valor_vendas").VisibleIndex = 6
        Else
            GridView1.Columns("qtd_vendas").VisibleIndex = -1
            GridView1.Columns("valor_vendas").VisibleIndex = -1
        End If

        If rReceber.Checked Then
            GridView1.Columns("qtd_receber").VisibleIndex = 7
            GridView1.Columns("vendas_receber").VisibleIndex = 8
            GridView1.Columns("custo_receber").VisibleIndex = 9
        Else
            GridView1.Columns("qtd_receber").VisibleIndex = -1
            GridView1.Columns("vendas_receber").VisibleIndex = -1
            GridView1.Columns("custo_receber").VisibleIndex = -1
        End If

        If rAtrasado.Checked Then
            GridView1.Columns("qtd_atrasado").VisibleIndex = 10
            GridView1.Columns("vendas_atrasado").VisibleIndex = 11
            GridView1.Columns("custo_atrasado").VisibleIndex = 12
        Else
            GridView1.Columns("qtd_atrasado").VisibleIndex = -1
            GridView1.Columns("vendas_atrasado").VisibleIndex = -1
            GridView1.Columns("custo_atrasado").VisibleIndex = -1
        End If

        If rCompras.Checked Then
            GridView1.Columns("qtd_compras").VisibleIndex = 13
            GridView1.Columns("vendas_compras").VisibleIndex = 14
            GridView1.Columns("custo_compras").VisibleIndex = 15
        Else
            GridView1.Columns("qtd_compras").VisibleIndex = -1
            GridView1.Columns("vendas_compras").VisibleIndex = -1
            GridView1.Columns("custo_compras").VisibleIndex = -1
        End If

        If rRecebido.Checked Then
            GridView1.Columns("qtd_recebido").VisibleIndex = 16
            GridView1.Columns("vendas_recebido").VisibleIndex = 17
            GridView1.Columns("custo_recebido").VisibleIndex = 18
        Else
            GridView1.Columns("qtd_recebido").VisibleIndex = -1
            GridView1.Columns("vendas_recebido").VisibleIndex = -1
            GridView1.Columns("custo_recebido").VisibleIndex = -1
        End If

        Return True
    End Function

    'select de combos
    Public Function controle_combo(ByVal cmbPadrao As DevExpress.XtraEditors.CheckedComboBoxEdit, ByVal tbPadrao As DataTable, ByVal rPadrao As DevExpress.XtraEditors.CheckEdit, ByVal wc_frase As String)
        ' Counts checked items only while the filter is on. An unchecked filter always passes.
        Dim wn_selecionados As Integer
        If rPadrao.Checked Then
            wn_selecionados = 0
            For wn_1 = 0 To cmbPadrao.Properties.Items.Count - 1
                If cmbPadrao.Properties.Items(wn_1).CheckState = CheckState.Checked Then wn_selecionados = wn_selecionados + 1
            Next
            ' A checked filter with nothing selected fails with the caller's message.
            If wn_selecionados = 0 Then
                mensagem("Atenção!", wc_frase)
                Return False
            Else
                ' If every row is selected, for example 5 of 5, the filter is turned off instead.
                ' Its CheckedChanged handler then disables the combo, and the query receives an
                ' empty list for it.
                If tbPadrao.Rows.Count = wn_selecionados Then
                    rPadrao.Checked = False
                End If
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Adds the code of each checked item to the list. The code at item position wn_1 is taken from
    ''' row wn_1 of tbPadrao, so the combo items must be in the same order as the table rows.
    ''' </summary>
    Public Function carrega_lista_padrao(ByVal cmbPadrao As DevExpress.XtraEditors.CheckedComboBoxEdit, ByVal tbPadrao As DataTable, ByVal tbListaPadrao As DataTable, ByVal rPadrao As DevExpress.XtraEditors.CheckEdit) As Boolean
        If rPadrao.Checked Then
            For wn_1 = 0 To cmbPadrao.Properties.Items.Count - 1
                If cmbPadrao.Properties.Items(wn_1).CheckState = CheckState.Checked Then
                    tbListaPadrao.Rows.Add()
                    With tbListaPadrao.Rows(tbListaPadrao.Rows.Count - 1)
                        .Item("codigo") = tbPadrao.Rows(wn_1)("codigo")
                    End With
                End If
            Next
        End If

        Return True
    End Function

    Private Sub navImprimir_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Hands the grid and its current layout to the shared print routine, with this report
        ' title.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Estoque/Vendas/Recebimento", True)
    End Sub

    Private Sub navSair_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form. Because date dialogs are reset the same way, reopening it
        ' through its default instance creates a new form.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvarLayout.Click
        ' The saved layout is keyed by the form name, so each form keeps its own grid layout.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirLayout.Click
        ' Removes the layout stored under this form's name.
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
