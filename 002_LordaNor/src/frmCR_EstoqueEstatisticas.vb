''' <summary>
''' Builds a stock summary grouped by brand, gender, group, category and store, and then fills in
''' how much of each combination sold in a chosen date range. On load, carregar_dataset fetches the
''' lookup tables that feed the filter lookups, going through WebServiceLocal when wc_tipoacesso is
''' "D" and otherwise through the SOAP client returned by criar_obj_web(0). SimpleButton5 runs the
''' stock query and records the brand or default-supplier filter in wn_codmarca and
''' wn_codfornecedor. SimpleButton1 reuses those filters for the sales query and writes its totals
''' into tbEstoque_detalhado, so it only has rows to fill after SimpleButton5 has run.
''' </summary>
Public Class frmCR_EstoqueEstatisticas
    ''' <summary>
    ''' Brand code used by the last stock query, or 0 when no brand filter was applied; the sales
    ''' query applies the same value so both results cover the same products.
    ''' </summary>
    Dim wn_codmarca As Integer
    ''' <summary>
    ''' Default-supplier code used by the last stock query, or 0 when unused; like wn_codmarca, it
    ''' is read again by the sales query.
    ''' </summary>
    Dim wn_codfornecedor As Integer
    Dim tbMarca As New DataTable
    Dim tbFornecedor As New DataTable
    Dim tbLoja_resumo As New DataTable
    Dim tbCategoria As New DataTable
    Dim tbGrupo As New DataTable
    Dim tbGenero As New DataTable
    ''' <summary>
    ''' Result of the stock query, bound to the grid; its unb_qtdevenda column is overwritten in
    ''' place by the sales button.
    ''' </summary>
    Dim tbEstoque_detalhado As New DataTable

    ''' <summary>
    ''' Defaults to filtering by brand: RadioGroup1 at 1 enables the brand lookup, and RadioGroup2
    ''' at 2 disables the supplier lookup.
    ''' </summary>
    Private Sub frmCR_EstoqueEstatisticas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Restores any grid layout saved under this form's name, the same key used by the save and
        ' delete buttons.
        carregar_layout_grid(GridView1, Me.Name)
        wn_codmarca = 0
        wn_codfornecedor = 0
        RadioGroup1.EditValue = 1
        LookUpEdit1.Enabled = True
        RadioGroup2.EditValue = 2
        LookUpEdit2.Enabled = False
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        fraVendas.Visible = True
        tbEstoque_detalhado.Rows.Clear()
        ' When the lookup tables cannot be loaded, the form disposes itself instead of opening
        ' without data.
        If carregar_dataset() = False Then
            Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when all six tables come back with data; any empty table or exception
    ''' shows an error and returns False, which makes the Load handler close the form.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        tbMarca.Rows.Clear()
        tbFornecedor.Rows.Clear()
        tbLoja_resumo.Rows.Clear()
        tbCategoria.Rows.Clear()
        tbGrupo.Rows.Clear()
        tbGenero.Rows.Clear()
        Try
            exibir_aguardando()
            ' Both branches issue the same six calls; only the object that receives them differs.
            If wc_tipoacesso = "D" Then
                tbMarca = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbFornecedor = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "fornecedor", "codigo,fantasia", "fantasia", "")
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbCategoria = WebServiceLocal.dsProduto_categoria(wn_wregcliente)
                tbGrupo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
                tbGenero = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "genero", "descricao")
            Else
                Dim banco As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                banco = criar_obj_web(0)
                tbMarca = banco.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbFornecedor = banco.carrega_cadastro_padrao_campos(wn_wregcliente, "fornecedor", "codigo,fantasia", "fantasia", "")
                tbLoja_resumo = banco.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbCategoria = banco.dsProduto_categoria(wn_wregcliente)
                tbGrupo = banco.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
                tbGenero = banco.carrega_cadastro_padrao(wn_wregcliente, "genero", "descricao")
            End If
            fechar_aguardando()
            ' Or evaluates every check, and a single empty table fails the whole load.
            If tb_Vazia(tbMarca) Or tb_Vazia(tbFornecedor) Or tb_Vazia(tbLoja_resumo) Or tb_Vazia(tbCategoria) Or tb_Vazia(tbGrupo) Or tb_Vazia(tbGenero) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                MarcaBindingSource.DataSource = tbMarca
                FornecedorBindingSource.DataSource = tbFornecedor
                LojaBindingSource.DataSource = tbLoja_resumo
                CategoriaBindingSource.DataSource = tbCategoria
                GrupoBindingSource.DataSource = tbGrupo
                GeneroBindingSource.DataSource = tbGenero
                ' Preselects the first brand and supplier; row 0 is present because empty tables
                ' were rejected just above.
                LookUpEdit1.EditValue = tbMarca.Rows(0).Item("codigo")
                LookUpEdit2.EditValue = tbFornecedor.Rows(0).Item("codigo")
                Return True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Both lookups active at once is rejected, so at most one filter is applied below; with
        ' both groups off, the query covers all brands.
        If RadioGroup1.EditValue = 1 And RadioGroup2.EditValue = 1 Then
            mensagem("Atenção!", "Escolha MARCA ou FORNECEDOR PADRÃO.")
            Exit Sub
        End If
        '###################################################################################################
        ' PREPARAR COMANDO SELECT
        '###################################################################################################
        Dim _tabelas As New DataTable("tabelas")
        Dim _campos As New DataTable("campos")
        Dim _join As New DataTable("join")
        Dim _where As New DataTable("where")
        Dim _order As New DataTable("order")
        Dim _group As New DataTable("group")
        tabelas_SELECT_criar(_tabelas, _campos, _join, _where, _order, _group)
        tabelas_SELECT_inserirtabela(_tabelas, "estoque", "estoque", 0)
        ' CAMPOS
        tabelas_SELECT_inserircampos(_campos, "estoque", "sum(estoque.qtde) as estoque_total")
        tabelas_SELECT_inserircampos(_campos, "estoque", "modelo.cod_marca")
        tabelas_SELECT_inserircampos(_campos, "estoque", "modelo.cod_genero")
        tabelas_SELECT_inserircampos(_campos, "estoque", "modelo.cod_grupo")
        tabelas_SELECT_inserircampos(_campos, "estoque", "modelo.cod_categoria")
        tabelas_SELECT_inserircampos(_campos, "estoque", "estoque.cod_loja")
        ' Adds a zero-valued unb_qtdevenda column to the result so the sales button has a column
        ' to write its totals into.
        tabelas_SELECT_inserircampos(_campos, "estoque", "CAST(0 AS int) AS unb_qtdevenda")
        ' JOIN
        tabelas_SELECT_inserirjoin(_join, "estoque", "inner join modelo on estoque.cod_modelo=modelo.codigo")
        ' The marca join is needed only for the cod_fornecedorpadrao filter, since the default
        ' supplier is stored on the brand.
        tabelas_SELECT_inserirjoin(_join, "estoque", "inner join marca on modelo.cod_marca=marca.codigo")
        ' WHERE
        wn_codmarca = 0
        wn_codfornecedor = 0
        If RadioGroup1.EditValue = 1 Then
            wn_codmarca = LookUpEdit1.EditValue
            wn_codfornecedor = 0
            tabelas_SELECT_inserirwhere(_where, "estoque", "modelo.cod_marca", "Int", wn_codmarca, Today, "", 0, False, "=")
        End If
        If RadioGroup2.EditValue = 1 Then
            wn_codmarca = 0
            wn_codfornecedor = LookUpEdit2.EditValue
            tabelas_SELECT_inserirwhere(_where, "estoque", "marca.cod_fornecedorpadrao", "Int", wn_codfornecedor, Today, "", 0, False, "=")
        End If
        ' GROUP BY
        tabelas_SELECT_inserirgroup(_group, "estoque", "modelo.cod_marca")
        tabelas_SELECT_inserirgroup(_group, "estoque", "modelo.cod_genero")
        tabelas_SELECT_inserirgroup(_group, "estoque", "modelo.cod_grupo")
        tabelas_SELECT_inserirgroup(_group, "estoque", "modelo.cod_categoria")
        tabelas_SELECT_inserirgroup(_group, "estoque", "estoque.cod_loja")
        '###################################################################################################
        ' FIM
        '###################################################################################################
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbEstoque_detalhado = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, _tabelas, _campos, _where, _join, _order, _group)
            Else
                Dim banco As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                banco = criar_obj_web(0)
                tbEstoque_detalhado = banco.select_tabelas_padrao_unica(wn_wregcliente, _tabelas, _campos, _where, _join, _order, _group)
            End If
            fechar_aguardando()
            ' An empty result is reported as an error and the grid keeps its previous binding.
            If tb_Vazia(tbEstoque_detalhado) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            EstoquedetalhadoBindingSource.DataSource = tbEstoque_detalhado
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        If RadioGroup1.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        If RadioGroup2.EditValue = 1 Then
            LookUpEdit2.Enabled = True
        Else
            LookUpEdit2.Enabled = False
        End If
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Relatório de Estoque", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub

    ''' <summary>
    ''' Matches sales totals to the rows of the last stock query by their five grouping keys and
    ''' stores each total in unb_qtdevenda.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim wrow As DataRow
        Dim i As Integer
        Dim wn_achou As Integer = 0
        Dim _vendas_lancamento As New DataTable
        ' Both bounds pass through data_sem_hora before being used as the >= and <= limits on
        ' venda_cabec.dtvenda.
        Dim wd_inicial As Date = data_sem_hora(dtInicio.DateTime)
        Dim wd_final As Date = data_sem_hora(dtFinal.DateTime)
        '###################################################################################################
        ' PREPARAR COMANDO SELECT VENDAS
        '###################################################################################################
        Dim _tabelas As New DataTable("tabelas")
        Dim _campos As New DataTable("campos")
        Dim _join As New DataTable("join")
        Dim _where As New DataTable("where")
        Dim _order As New DataTable("order")
        Dim _group As New DataTable("group")
        tabelas_SELECT_criar(_tabelas, _campos, _join, _where, _order, _group)
        tabelas_SELECT_inserirtabela(_tabelas, "venda_item", "venda_item", 0)
        ' CAMPOS
        tabelas_SELECT_inserircampos(_campos, "venda_item", "sum(venda_item.qtde) as total_venda")
        tabelas_SELECT_inserircampos(_campos, "venda_item", "modelo.cod_marca")
        tabelas_SELECT_inserircampos(_campos, "venda_item", "modelo.cod_genero")
        tabelas_SELECT_inserircampos(_campos, "venda_item", "modelo.cod_grupo")
        tabelas_SELECT_inserircampos(_campos, "venda_item", "modelo.cod_categoria")
        tabelas_SELECT_inserircampos(_campos, "venda_item", "venda_cabec.cod_loja")
        ' JOIN
        tabelas_SELECT_inserirjoin(_join, "venda_item", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        tabelas_SELECT_inserirjoin(_join, "venda_item", "inner join produto on venda_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(_join, "venda_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(_join, "venda_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(_join, "venda_item", "inner join marca on modelo.cod_marca=marca.codigo")
        ' WHERE
        tabelas_SELECT_inserirwhere(_where, "venda_item", "venda_cabec.dtvenda", "Date", 0, wd_inicial, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(_where, "venda_item", "venda_cabec.dtvenda", "Date", 0, wd_final, "", 0, False, "<=")
        ' Applies whichever filter the last stock query used, keeping sales and stock restricted
        ' to the same brand or supplier.
        If Not wn_codmarca = 0 Then
            tabelas_SELECT_inserirwhere(_where, "venda_item", "modelo.cod_marca", "Int", wn_codmarca, Today, "", 0, False, "=")
        End If
        If Not wn_codfornecedor = 0 Then
            tabelas_SELECT_inserirwhere(_where, "venda_item", "marca.cod_fornecedorpadrao", "Int", wn_codfornecedor, Today, "", 0, False, "=")
        End If
        ' GROUP BY
        tabelas_SELECT_inserirgroup(_group, "venda_item", "modelo.cod_marca")
        tabelas_SELECT_inserirgroup(_group, "venda_item", "modelo.cod_genero")
        tabelas_SELECT_inserirgroup(_group, "venda_item", "modelo.cod_grupo")
        tabelas_SELECT_inserirgroup(_group, "venda_item", "modelo.cod_categoria")
        tabelas_SELECT_inserirgroup(_group, "venda_item", "venda_cabec.cod_loja")
        '###################################################################################################
        ' FIM
        '###################################################################################################
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                _vendas_lancamento = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, _tabelas, _campos, _where, _join, _order, _group)
            Else
                Dim banco As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                banco = criar_obj_web(0)
                _vendas_lancamento = banco.select_tabelas_padrao_unica(wn_wregcliente, _tabelas, _campos, _where, _join, _order, _group)
            End If
            ' Only a result without columns counts as failure; an empty sales result still
            ' continues and leaves every row at zero.
            If _vendas_lancamento.Columns.Count = 0 Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            ' zerar vendas
            For i = 0 To tbEstoque_detalhado.Rows.Count - 1
                wrow = tbEstoque_detalhado.Rows(i)
                wrow("unb_qtdevenda") = 0
            Next
            ' lançar vendas
            For i = 0 To tbEstoque_detalhado.Rows.Count - 1
                wrow = tbEstoque_detalhado.Rows(i)
                ' Linear scan of the sales rows for each stock row; the first row whose five keys
                ' all match supplies the total. For example, a stock row with marca 3, genero 1,
                ' grupo 2, categoria 5 and loja 1 takes total_venda 12 from the sales row with
                ' those same keys.
                For a As Integer = 0 To _vendas_lancamento.Rows.Count - 1
                    If wrow("cod_marca") = _vendas_lancamento.Rows(a).Item("cod_marca") And wrow("cod_genero") = _vendas_lancamento.Rows(a).Item("cod_genero") And wrow("cod_grupo") = _vendas_lancamento.Rows(a).Item("cod_grupo") And wrow("cod_categoria") = _vendas_lancamento.Rows(a).Item("cod_categoria") And wrow("cod_loja") = _vendas_lancamento.Rows(a).Item("cod_loja") Then
                        wrow("unb_qtdevenda") = _vendas_lancamento.Rows(a).Item("total_venda")
                        Exit For
                    End If
                Next
            Next
            ' Marks the written totals as unchanged rows of the bound table.
            tbEstoque_detalhado.AcceptChanges()
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Exchanges dates with the picker through the shared stPegaData structure, copying them back
    ''' only when the picker sets confirma.
    ''' </summary>
    Private Sub fraColunas_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraVendas.CustomButtonClick
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False
        ' Disposing the default instance first makes ShowDialog open a newly created picker form.
        My.Forms.frmPegaDataCompleta.Dispose()
        My.Forms.frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub
    ''' <summary>
    ''' Saves the grid layout under this form's name, which the Load handler reads back.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
