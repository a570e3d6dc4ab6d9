' Builds a ranking of the top-selling brands for a chosen period, with optional filters for store,
' group and categories. On load, carregar_dataset fetches the store, supplier, group and category
' tables and binds them to the combos. It then restores the last filters from the space-separated
' string in stLocal.melhoresmarcas. The query button fetches the ranked brands and the per-brand
' stock, writes each brand's stock and position into its row, and derives averages from the grid
' column totals. It then saves the filters back into that same string, field by field in the order
' that Load reads them.
Imports DevExpress.XtraEditors.CheckedComboBoxEdit
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmCR_MelhoresMarcas
    Public tbmelhores_marcas As New DataTable
    Dim tbestoque_marca As New DataTable
    Public tbLoja_resumo As New DataTable
    Dim tbFornecedor As New DataTable
    Dim tbGrupo As New DataTable
    Dim tbCategoria As New DataTable
    Public wd_inicio As Date
    Public wd_final As Date
    Public tbListaCategoria As New DataTable("listacategoria")
    Public wn_grupo As Integer = 0

    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' Adds the Windows class style bit 0x200 (CS_NOCLOSE) to the window class, which disables the
    ''' title-bar close button, so the form is closed through the Sair link instead.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp

        End Get
    End Property
    Private Sub frmCR_MelhoresMarcas_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The saved grid layout is applied before any data is bound.
        carregar_layout_grid(GridView1, Me.Name)
        tbmelhores_marcas.Rows.Clear()
        ' If the lookup tables fail to load, the form disposes itself while still inside Load.
        If carregar_dataset() = False Then
            Dispose()
        Else
            ' Option value 2 means "all" and value 1 means a specific choice, as the
            ' SelectedIndexChanged handlers show, so the group and category combos start disabled.
            optGrupo.EditValue = 2
            optCategoria.EditValue = 2
            cmbGrupo.Enabled = False
            cmbCategoria.Enabled = False
            ' An empty config string means no query has been saved yet, so defaults apply: top 25,
            ' the current month, order option 1 and all stores.
            If stLocal.melhoresmarcas = "" Then
                SpinEdit1.Value = 25
                dtInicio.DateTime = primeiro_dia(Today)
                dtFinal.DateTime = ultimo_dia(Today)
                optOrdem.EditValue = 1
                optLoja.EditValue = 2
                cmbLoja.Enabled = False
            Else
                Dim wn_valor As Integer = 0
                ' The config fields are read by position: 1 start date, 2 end date, 3 count, 4
                ' order, 5 store option, 6 store code. This matches the order of the string built
                ' after a query.
                SpinEdit1.Value = Val(parte_variavel_config(stLocal.melhoresmarcas, 3))
                dtInicio.DateTime = parte_variavel_config(stLocal.melhoresmarcas, 1)
                dtFinal.DateTime = parte_variavel_config(stLocal.melhoresmarcas, 2)
                wn_valor = Val(parte_variavel_config(stLocal.melhoresmarcas, 4))
                optOrdem.EditValue = wn_valor
                wn_valor = Val(parte_variavel_config(stLocal.melhoresmarcas, 5))
                optLoja.EditValue = wn_valor
                ' The saved store code is applied only when option 1 was saved. With option 2,
                ' cmbLoja keeps the first store chosen in carregar_dataset.
                If wn_valor = 2 Then
                    cmbLoja.Enabled = False
                Else
                    cmbLoja.Enabled = True
                    wn_valor = Val(parte_variavel_config(stLocal.melhoresmarcas, 6))
                    cmbLoja.EditValue = wn_valor
                End If
            End If

            ' The summary labels stay blank until a query fills them.
            lblMediaCusto.Text = ""
            lblMediaVenda.Text = ""
            lblMediaDesconto.Text = ""
            lblMarkupMedio.Text = ""
            lblVendaEstoque.Text = ""
        End If

    End Sub
    Public Function carregar_dataset() As Boolean
        tbLoja_resumo.Rows.Clear()
        tbFornecedor.Rows.Clear()
        Try
            exibir_aguardando()
            'carrega tabelas principais    
            If wc_tipoacesso = "D" Then
                ' Access type "D" calls WebServiceLocal directly; any other type goes through the
                ' SOAP client from criar_obj_web(0). Both branches request the same four tables
                ' with the same arguments.
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbFornecedor = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "fornecedor", "codigo,fantasia", "codigo", "")
                tbGrupo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
                tbCategoria = WebServiceLocal.dsProduto_categoria(wn_wregcliente)
            Else
                Dim ws_servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_servico = criar_obj_web(0)
                tbLoja_resumo = ws_servico.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbFornecedor = ws_servico.carrega_cadastro_padrao_campos(wn_wregcliente, "fornecedor", "codigo,fantasia", "codigo", "")
                tbGrupo = ws_servico.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
                tbCategoria = ws_servico.dsProduto_categoria(wn_wregcliente)
            End If

            ' The waiting indicator is closed on this path and also in the Catch block.
            fechar_aguardando()
            ' If any one of the four tables is empty, the function returns False and the Load
            ' handler disposes the form.
            If tb_Vazia(tbLoja_resumo) Or tb_Vazia(tbFornecedor) Or tb_Vazia(tbGrupo) Or tb_Vazia(tbCategoria) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carregar_dataset = False
                Exit Function
            End If
            LojaBindingSource.DataSource = tbLoja_resumo
            FornecedorBindingSource.DataSource = tbFornecedor
            GrupoBindingSource.DataSource = tbGrupo
            CategoriaBindingSource.DataSource = tbCategoria

            ' Row 0 exists here because empty tables were rejected above, so the first store and
            ' the first group become the preselected values.
            cmbLoja.EditValue = tbLoja_resumo.Rows(0)("codigo")
            cmbGrupo.EditValue = tbGrupo.Rows(0)("codigo")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub GroupControl47_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl47.CustomButtonClick
        ' Dates are passed to and from the date dialog through stPegaData. confirma is reset
        ' first, so closing the dialog without confirming leaves both date fields unchanged.
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False
        ' The previous default instance is disposed so that ShowDialog opens a fresh form.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub

    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If
    End Sub

    Private Sub optGrupo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optGrupo.SelectedIndexChanged
        If optGrupo.EditValue = 1 Then
            cmbGrupo.Enabled = True
        Else
            cmbGrupo.Enabled = False
        End If

    End Sub
    Private Sub optCategoria_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optCategoria.SelectedIndexChanged
        If optCategoria.EditValue = 1 Then
            cmbCategoria.Enabled = True
        Else
            cmbCategoria.Enabled = False
        End If
    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Validation runs only for specific categories. controle_combo may switch optCategoria to
        ' 2 when every category is checked. For example, with 5 categories all checked, the check
        ' below then skips filling the list and an empty category list is sent.
        If optCategoria.EditValue = 1 Then
            If Not controle_combo(cmbCategoria, tbCategoria, "Selecione pelo menos uma Categoria.") Then Exit Sub
        End If
        Dim wn_retorno, wn_contador As Integer
        Dim wb_erro As Boolean = False
        ' Times are stripped so the period runs from whole day to whole day.
        wd_inicio = data_sem_hora(dtInicio.DateTime)
        wd_final = data_sem_hora(dtFinal.DateTime)
        Dim wn_loja As Integer = 0
        ' A store or group value of 0 is passed when the "all" option is selected.
        If optLoja.EditValue = 1 Then wn_loja = cmbLoja.EditValue
        If optGrupo.EditValue = 1 Then wn_grupo = cmbGrupo.EditValue Else wn_grupo = 0
        ' The first query adds the single "codigo" column; later queries only clear the rows, so
        ' the list holds just the current selection.
        If tbListaCategoria.Columns.Count = 0 Then
            tbListaCategoria.Columns.Add("codigo", GetType(Integer))
        Else
            tbListaCategoria.Rows.Clear()
        End If

        If optCategoria.EditValue = 1 Then
            carrega_lista_padrao(cmbCategoria, tbCategoria, tbListaCategoria)
        End If
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' The ranking takes the count from SpinEdit1 and the order option; the stock query
                ' takes the same store, group and category filters without the dates.
                tbmelhores_marcas = WebServiceLocal.dsCR_melhores_marcas(wn_wregcliente, SpinEdit1.EditValue, optOrdem.EditValue, wn_loja, wd_inicio, wd_final, wn_grupo, tbListaCategoria)
                tbestoque_marca = WebServiceLocal.dsCR_melhores_marcas_estoque(wn_wregcliente, wn_loja, wn_grupo, tbListaCategoria)
            Else
                Dim ws_servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_servico = criar_obj_web(0)
                tbmelhores_marcas = ws_servico.dsCR_melhores_marcas(wn_wregcliente, SpinEdit1.EditValue, optOrdem.EditValue, wn_loja, wd_inicio, wd_final, wn_grupo, tbListaCategoria)
                tbestoque_marca = ws_servico.dsCR_melhores_marcas_estoque(wn_wregcliente, wn_loja, wn_grupo, tbListaCategoria)
            End If
            ' If either result is empty, the query is reported as failed and nothing is bound.
            If tb_Vazia(tbmelhores_marcas) Or tb_Vazia(tbestoque_marca) Then
                wb_erro = True
            End If
            If Not wb_erro Then
                ' Each brand row gets the stock looked up by marca_codigo and a 1-based position
                ' in the order returned, so the third row gets unb_posicao 3.
                For wn_contador = 0 To tbmelhores_marcas.Rows.Count - 1
                    With tbmelhores_marcas.Rows(wn_contador)
                        .Item("unb_estoque") = find_dataset_int(tbestoque_marca, "marca_codigo", "estoque_total", .Item("marca_codigo"))
                        .Item("unb_posicao") = wn_contador + 1
                    End With
                Next
            End If
            fechar_aguardando()
            If wb_erro Then
                erro_comum("Não foi possível processar consulta.")

                Exit Sub
            End If
            ' Binding happens before the grid column summaries are read, because the averages
            ' below are derived from those totals.
            MelhoresmarcasBindingSource.DataSource = tbmelhores_marcas
            estoque_marcaBindingSource1.DataSource = tbestoque_marca
            ' Average cost is total cost divided by total quantity, guarded against zero quantity:
            ' cost 500 over quantity 50 gives 10,00.
            If GridView1.Columns("total_qtde").SummaryItem.SummaryValue = 0 Then
                lblMediaCusto.Text = "0,00"
            Else
                lblMediaCusto.Text = Format(GridView1.Columns("total_custo").SummaryItem.SummaryValue / GridView1.Columns("total_qtde").SummaryItem.SummaryValue, "n2")
            End If
            If GridView1.Columns("total_qtde").SummaryItem.SummaryValue = 0 Then
                lblMediaVenda.Text = "0,00"
            Else
                lblMediaVenda.Text = Format(GridView1.Columns("total_venda").SummaryItem.SummaryValue / GridView1.Columns("total_qtde").SummaryItem.SummaryValue, "n2")
            End If
            ' The discount percentage is taken over gross value (sale plus discount): sale 900
            ' with discount 100 gives 100*100/1000 = 10,00.
            If GridView1.Columns("total_venda").SummaryItem.SummaryValue = 0 And GridView1.Columns("total_desconto").SummaryItem.SummaryValue = 0 Then
                lblMediaDesconto.Text = "0,00"
            Else
                lblMediaDesconto.Text = Format((GridView1.Columns("total_desconto").SummaryItem.SummaryValue * 100) / (GridView1.Columns("total_venda").SummaryItem.SummaryValue + GridView1.Columns("total_desconto").SummaryItem.SummaryValue), "n2")
            End If
            ' Markup is shown as a ratio of sale to cost: 900 over 600 gives 1,50.
            If GridView1.Columns("total_custo").SummaryItem.SummaryValue = 0 Then
                lblMarkupMedio.Text = "0,00"
            Else
                lblMarkupMedio.Text = Format(GridView1.Columns("total_venda").SummaryItem.SummaryValue / GridView1.Columns("total_custo").SummaryItem.SummaryValue, "n2")
            End If
            ' Sold quantity as a percentage of stock: quantity 50 against stock 200 gives 25,00.
            If GridView1.Columns("unb_estoque").SummaryItem.SummaryValue = 0 Then
                lblVendaEstoque.Text = "0,00"
            Else
                lblVendaEstoque.Text = Format(100 * GridView1.Columns("total_qtde").SummaryItem.SummaryValue / GridView1.Columns("unb_estoque").SummaryItem.SummaryValue, "n2")
            End If
            ' Fields are written in the order Load reads back, positions 1 to 6. The store code is
            ' saved even when all stores are selected, but Load ignores it in that case.
            stLocal.melhoresmarcas = format_data(wd_inicio) & " " & format_data(wd_final) & " " & SpinEdit1.Value & " " & optOrdem.EditValue & " " & optLoja.EditValue & " " & cmbLoja.EditValue
            gravar_config()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Counts the checked items. With none checked, it shows the message and returns False. When
    ''' the number checked equals the table's row count, it sets optCategoria to 2, whichever combo
    ''' was passed in.
    ''' </summary>
    Public Function controle_combo(cmbPadrao As DevExpress.XtraEditors.CheckedComboBoxEdit, tbPadrao As Data.DataTable, wc_frase As String)
        Dim wn_contador As Integer
        Dim wn_seleciona = 0
        For wn_contador = 0 To cmbPadrao.Properties.Items.Count - 1
            If cmbPadrao.Properties.Items(wn_contador).CheckState = CheckState.Checked Then
                wn_seleciona += 1
            End If
        Next
        If wn_seleciona = 0 Then
            mensagem("Atenção!", wc_frase)
            Return False
        End If

        If tbPadrao.Rows.Count = wn_seleciona Then
            optCategoria.EditValue = 2
        End If
        Return True
    End Function
    ''' <summary>
    ''' Copies the codigo of the table row at the same index as each checked item, so this depends
    ''' on the combo items being in the same order as the table rows. The function always returns
    ''' True.
    ''' </summary>
    Public Function carrega_lista_padrao(cmbPadrao As DevExpress.XtraEditors.CheckedComboBoxEdit, tbPadrao As Data.DataTable, tbListaPadrao As Data.DataTable) As Boolean
        Dim wn_contador As Integer
        For wn_contador = 0 To cmbPadrao.Properties.Items.Count - 1
            If cmbPadrao.Properties.Items(wn_contador).CheckState = CheckState.Checked Then
                tbListaPadrao.Rows.Add()
                With tbListaPadrao.Rows(tbListaPadrao.Rows.Count - 1)
                    .Item("codigo") = tbPadrao.Rows(wn_contador).Item("codigo")
                End With
            End If
        Next
        Return True
    End Function

    Private Sub navMarcaPorLoja_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcaPorLoja.LinkClicked
        ' A valid grid row is required before opening the per-store breakdown.
        If Not linha_valida(GridView1) Then Exit Sub
        frmCR_MelhoresMarcasPorLoja.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title is prefixed with the ranking size, for example "25 Melhores Marcas".
        botao_imprimir(GridControl1, GridView1, SpinEdit1.Value & " Melhores Marcas", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing is how the form closes, since its close button is disabled.
        Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves the layout under the form name, the same key that Load uses to restore it.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Removes the layout stored under the form name.
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
