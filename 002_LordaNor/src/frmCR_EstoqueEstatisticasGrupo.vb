''' <summary>
''' Shows stock totals per store, brand and one extra grouping column (group, gender or category),
''' then adds sales quantities for a chosen date range next to them. On load the grid layout and
''' default filters are set up, and carregar_dataset uses wn_auxvarint to pick the grouping and
''' loads the lookup tables, either through WebServiceLocal or a SOAP client depending on
''' wc_tipoacesso. SimpleButton5 builds a stock query from the tabelas_SELECT_* description tables,
''' stores the result in tbEstoque_detalhado and records the brand or supplier filter it used.
''' SimpleButton1 must run after it: it runs a sales query with the same keys and filter, then
''' copies each total into the matching stock row's unb_qtdevenda column.
''' </summary>
Public Class frmCR_EstoqueEstatisticasGrupo
    ''' <summary>
    ''' Filter codes recorded by the last stock query and reused by the sales query; at most one of
    ''' the two is nonzero, and zero means no filter.
    ''' </summary>
    Dim wn_codmarca As Integer
    Dim wn_codfornecedor As Integer
    Dim tbMarca As New DataTable
    Dim tbFornecedor As New DataTable
    Dim tbLoja_resumo As New DataTable
    Dim tbTabela As New DataTable
    ''' <summary>
    ''' Result of the last stock query and the grid's data source; the sales step writes
    ''' unb_qtdevenda straight into these rows.
    ''' </summary>
    Dim tbEstoque_detalhado As New DataTable
    ''' <summary>
    ''' Set in carregar_dataset from the grouping mode; wc_tiporelatorio picks which modelo column
    ''' goes into the SELECT and GROUP BY, and wc_variavelcompara names the result column used to
    ''' match sales rows to stock rows.
    ''' </summary>
    Private wc_tiporelatorio, wc_tipoprint, wc_variavelcompara As String

    '13/01/2023
    Private Sub frmCR_EstoqueEstatisticasGrupo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Restores the grid layout saved under this form's name by cmdSalvarLayout.
        Call carregar_layout_grid(Me.GridView1, Me.Name)

        wn_codmarca = 0
        wn_codfornecedor = 0

        ' Brand filter starts active and supplier filter inactive, the same enabled states the two
        ' SelectedIndexChanged handlers would set.
        RadioGroup1.EditValue = 1
        LookUpEdit1.Enabled = True

        RadioGroup2.EditValue = 2
        LookUpEdit2.Enabled = False

        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)

        fraVendas.Visible = True

        tbEstoque_detalhado.Rows.Clear()

        'carrega dataset
        If carregar_dataset() = False Then Dispose()
    End Sub

    '13/01/2023
    Public Function carregar_dataset() As Boolean
        tbMarca.Rows.Clear()
        tbFornecedor.Rows.Clear()
        tbLoja_resumo.Rows.Clear()
        tbTabela.Rows.Clear()

        'definir variaveis
        Dim wc_tabelaagrupamento As String = ""

        ' wn_auxvarint is read from outside this form; only 2, 3 and 4 are handled, and any other
        ' value leaves the table name empty and the three report strings unset.
        Select Case wn_auxvarint
            Case 2  'grupo
                wc_tabelaagrupamento = "grupo"
                Me.Text = "Estoque Agrupado por Loja - Marca/Grupo"
                wc_tiporelatorio = "GRUPO"
                wc_tipoprint = " - Grupo"
                wc_variavelcompara = "cod_grupo"

                ' Only the active grouping column is shown, and AllowShowHide is off for the other
                ' two so the user cannot bring them back from the column chooser.
                Me.GridView1.Columns("cod_grupo").Visible = True
                Me.GridView1.Columns("cod_genero").Visible = False
                Me.GridView1.Columns("cod_categoria").Visible = False

                Me.GridView1.Columns("cod_grupo").OptionsColumn.AllowShowHide = True
                Me.GridView1.Columns("cod_genero").OptionsColumn.AllowShowHide = False
                Me.GridView1.Columns("cod_categoria").OptionsColumn.AllowShowHide = False

            Case 3  'genero
                wc_tabelaagrupamento = "genero"
                Me.Text = "Estoque Agrupado por Loja - Marca/Gênero"
                wc_tiporelatorio = "GENERO"
                wc_tipoprint = " - Gênero"
                wc_variavelcompara = "cod_genero"

                Me.GridView1.Columns("cod_grupo").Visible = False
                Me.GridView1.Columns("cod_genero").Visible = True
                Me.GridView1.Columns("cod_categoria").Visible = False

                Me.GridView1.Columns("cod_grupo").OptionsColumn.AllowShowHide = False
                Me.GridView1.Columns("cod_genero").OptionsColumn.AllowShowHide = True
                Me.GridView1.Columns("cod_categoria").OptionsColumn.AllowShowHide = False

            Case 4  'categoria
                wc_tabelaagrupamento = "categoria"
                Me.Text = "Estoque Agrupado por Loja - Marca/Categoria"
                wc_tiporelatorio = "CATEGORIA"
                wc_tipoprint = " - Categoria"
                wc_variavelcompara = "cod_categoria"

                Me.GridView1.Columns("cod_grupo").Visible = False
                Me.GridView1.Columns("cod_genero").Visible = False
                Me.GridView1.Columns("cod_categoria").Visible = True

                Me.GridView1.Columns("cod_grupo").OptionsColumn.AllowShowHide = False
                Me.GridView1.Columns("cod_genero").OptionsColumn.AllowShowHide = False
                Me.GridView1.Columns("cod_categoria").OptionsColumn.AllowShowHide = True


        End Select

        Try
            'carrega dados de tabelas de servidor remoto
            exibir_aguardando()
            ' "D" uses the local service object; any other access type goes through a SOAP client
            ' from criar_obj_web(0), with the same four calls and arguments.
            If wc_tipoacesso = "D" Then
                tbMarca = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbFornecedor = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "fornecedor", "codigo,fantasia", "fantasia", "")
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbTabela = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, wc_tabelaagrupamento, "codigo")

            Else

                'declara webservice
                Dim wsk As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                'atribui webservice
                wsk = criar_obj_web(0)

                'faz chamada
                tbMarca = wsk.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbFornecedor = wsk.carrega_cadastro_padrao_campos(wn_wregcliente, "fornecedor", "codigo,fantasia", "fantasia", "")
                tbLoja_resumo = wsk.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbTabela = wsk.carrega_cadastro_padrao(wn_wregcliente, wc_tabelaagrupamento, "codigo")

            End If
            fechar_aguardando()

            'valida retorno
            If tb_Vazia(tbMarca) = True Or tb_Vazia(tbFornecedor) = True Or tb_Vazia(tbLoja_resumo) = True Or tb_Vazia(tbTabela) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")

                Return False
            End If

            'carrega tabelas
            MarcaBindingSource.DataSource = tbMarca
            FornecedorBindingSource.DataSource = tbFornecedor

            LojaBindingSource.DataSource = tbLoja_resumo
            ' One table feeds all three grouping binding sources, since each form instance loads
            ' only the table for its own grouping mode.
            CategoriaBindingSource.DataSource = tbTabela
            GrupoBindingSource.DataSource = tbTabela
            GeneroBindingSource.DataSource = tbTabela

            'inicializa lookupedit
            LookUpEdit1.EditValue = tbMarca.Rows(0).Item("codigo")
            LookUpEdit2.EditValue = tbFornecedor.Rows(0).Item("codigo")

            Return True

        Catch ex As Exception
            ' Closes the wait indicator on errors too, so it is not left open when the load fails.
            fechar_aguardando()
            erro_comum(ex.Message)

            Return False
        End Try

    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' A value of 1 marks a filter as chosen; both chosen at once is rejected, while neither
        ' chosen runs the query with no brand or supplier filter.
        If RadioGroup1.EditValue = 1 And RadioGroup2.EditValue = 1 Then
            mensagem("Atenção!", "Escolha MARCA ou FORNECEDOR PADRÃO.")
            Exit Sub
        End If

        'declaração de tabelas de tableadapters
        Dim tbTabelasSelectdaConsulta As New DataTable("tabelas")
        Dim tbCamposSelectdaConsulta As New DataTable("campos")
        Dim tbJoinSelectdaConsulta As New DataTable("join")
        Dim tbWhereSelectdaConsulta As New DataTable("where")
        Dim tbOrderSelectdaConsulta As New DataTable("order")
        Dim tbGroupSelectdaConsulta As New DataTable("group")

        Call tabelas_SELECT_criar(tbTabelasSelectdaConsulta, tbCamposSelectdaConsulta, tbJoinSelectdaConsulta, tbWhereSelectdaConsulta, tbOrderSelectdaConsulta, tbGroupSelectdaConsulta)

        'preenche tabelas de tableadapters
        Call tabelas_SELECT_inserirtabela(tbTabelasSelectdaConsulta, "estoque", "estoque", 0)

        'insere campos
        Call tabelas_SELECT_inserircampos(tbCamposSelectdaConsulta, "estoque", "sum(estoque.qtde) as estoque_total")
        Call tabelas_SELECT_inserircampos(tbCamposSelectdaConsulta, "estoque", "modelo.cod_marca")
        Call tabelas_SELECT_inserircampos(tbCamposSelectdaConsulta, "estoque", "estoque.cod_loja")
        ' A constant zero column gives every result row an unb_qtdevenda slot that the sales step
        ' fills in later.
        Call tabelas_SELECT_inserircampos(tbCamposSelectdaConsulta, "estoque", "CAST(0 AS int) AS unb_qtdevenda")

        ' The grouping column is added to both the field list and the GROUP BY below; the two
        ' Select Case blocks must stay in step or the aggregate query is invalid.
        Select Case wc_tiporelatorio
            Case "GRUPO"
                Call tabelas_SELECT_inserircampos(tbCamposSelectdaConsulta, "estoque", "modelo.cod_grupo")
            Case "GENERO"
                Call tabelas_SELECT_inserircampos(tbCamposSelectdaConsulta, "estoque", "modelo.cod_genero")
            Case "CATEGORIA"
                Call tabelas_SELECT_inserircampos(tbCamposSelectdaConsulta, "estoque", "modelo.cod_categoria")

        End Select

        'insere joins padrao
        Call tabelas_SELECT_inserirjoin(tbJoinSelectdaConsulta, "estoque", "inner join modelo on estoque.cod_modelo=modelo.codigo")
        Call tabelas_SELECT_inserirjoin(tbJoinSelectdaConsulta, "estoque", "inner join marca on modelo.cod_marca=marca.codigo")

        'grava where 
        wn_codmarca = 0
        wn_codfornecedor = 0
        If RadioGroup1.EditValue = 1 Then
            wn_codmarca = LookUpEdit1.EditValue
            wn_codfornecedor = 0

            Call tabelas_SELECT_inserirwhere(tbWhereSelectdaConsulta, "estoque", "modelo.cod_marca", "Int", wn_codmarca, Today, "", 0, False, "=")
        End If
        If RadioGroup2.EditValue = 1 Then   'fornecedor
            wn_codmarca = 0
            wn_codfornecedor = LookUpEdit2.EditValue

            Call tabelas_SELECT_inserirwhere(tbWhereSelectdaConsulta, "estoque", "marca.cod_fornecedorpadrao", "Int", wn_codfornecedor, Today, "", 0, False, "=")
        End If

        'grouby
        Call tabelas_SELECT_inserirgroup(tbGroupSelectdaConsulta, "estoque", "modelo.cod_marca")
        Call tabelas_SELECT_inserirgroup(tbGroupSelectdaConsulta, "estoque", "estoque.cod_loja")

        Select Case wc_tiporelatorio
            Case "GRUPO"
                Call tabelas_SELECT_inserirgroup(tbGroupSelectdaConsulta, "estoque", "modelo.cod_grupo")
            Case "GENERO"
                Call tabelas_SELECT_inserirgroup(tbGroupSelectdaConsulta, "estoque", "modelo.cod_genero")
            Case "CATEGORIA"
                Call tabelas_SELECT_inserirgroup(tbGroupSelectdaConsulta, "estoque", "modelo.cod_categoria")

        End Select

        Try
            exibir_aguardando()
            Dim tbConsultaEstoque As New DataTable
            If wc_tipoacesso = "D" Then
                tbConsultaEstoque = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelasSelectdaConsulta, tbCamposSelectdaConsulta, tbWhereSelectdaConsulta, tbJoinSelectdaConsulta, tbOrderSelectdaConsulta, tbGroupSelectdaConsulta)
            Else
                'declara webservice
                Dim wskCR As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                'atribui webservice
                wskCR = criar_obj_web(0)

                'faz chamada
                tbConsultaEstoque = wskCR.select_tabelas_padrao_unica(wn_wregcliente, tbTabelasSelectdaConsulta, tbCamposSelectdaConsulta, tbWhereSelectdaConsulta, tbJoinSelectdaConsulta, tbOrderSelectdaConsulta, tbGroupSelectdaConsulta)
            End If
            fechar_aguardando()

            ' On an empty result the previous tbEstoque_detalhado and grid contents are kept.
            If tb_Vazia(tbConsultaEstoque) = True Then
                erro_comum("Não foi possível processar consulta.")

                Exit Sub
            End If
            ' The grid is bound to this same table, so the later sales update appears in the grid
            ' without rebinding.
            tbEstoque_detalhado = tbConsultaEstoque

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
        ImpressaoDev.botao_imprimir(Me.GridControl1, Me.GridView1, "Relatório de Estoque", False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim ln_setor As Integer
        Dim pn_setor As Integer
        Dim tbSaida As New DataTable

        ' Dates are reduced to whole days and both bounds are inclusive (>= start, <= end).
        Dim ld_datainicio As DateTime = data_sem_hora(dtInicio.DateTime)
        Dim ld_datafim As DateTime = data_sem_hora(dtFinal.DateTime)

        'declaração de tabelas de tableadapters
        Dim tbTabelasSelectdaConsulta As New DataTable("tabelas")
        Dim tbCamposSelectdaConsulta As New DataTable("campos")
        Dim tbJoinSelectdaConsulta As New DataTable("join")
        Dim tbWhereSelectdaConsulta As New DataTable("where")
        Dim tbOrderSelectdaConsulta As New DataTable("order")
        Dim tbGroupSelectdaConsulta As New DataTable("group")

        Call tabelas_SELECT_criar(tbTabelasSelectdaConsulta, tbCamposSelectdaConsulta, tbJoinSelectdaConsulta, tbWhereSelectdaConsulta, tbOrderSelectdaConsulta, tbGroupSelectdaConsulta)

        'preenche tabelas de tableadapters
        Call tabelas_SELECT_inserirtabela(tbTabelasSelectdaConsulta, "venda_item", "venda_item", 0)

        'insere campos
        Call tabelas_SELECT_inserircampos(tbCamposSelectdaConsulta, "venda_item", "sum(venda_item.qtde) as total_venda")
        Call tabelas_SELECT_inserircampos(tbCamposSelectdaConsulta, "venda_item", "modelo.cod_marca")
        Call tabelas_SELECT_inserircampos(tbCamposSelectdaConsulta, "venda_item", "venda_cabec.cod_loja")

        Select Case wc_tiporelatorio
            Case "GRUPO"
                Call tabelas_SELECT_inserircampos(tbCamposSelectdaConsulta, "venda_item", "modelo.cod_grupo")
            Case "GENERO"
                Call tabelas_SELECT_inserircampos(tbCamposSelectdaConsulta, "venda_item", "modelo.cod_genero")
            Case "CATEGORIA"
                Call tabelas_SELECT_inserircampos(tbCamposSelectdaConsulta, "venda_item", "modelo.cod_categoria")
        End Select

        'insere joins
        Call tabelas_SELECT_inserirjoin(tbJoinSelectdaConsulta, "venda_item", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        Call tabelas_SELECT_inserirjoin(tbJoinSelectdaConsulta, "venda_item", "inner join produto on venda_item.cod_produto=produto.codigo")
        Call tabelas_SELECT_inserirjoin(tbJoinSelectdaConsulta, "venda_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Call tabelas_SELECT_inserirjoin(tbJoinSelectdaConsulta, "venda_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        Call tabelas_SELECT_inserirjoin(tbJoinSelectdaConsulta, "venda_item", "inner join marca on modelo.cod_marca=marca.codigo")

        'grava where 
        Call tabelas_SELECT_inserirwhere(tbWhereSelectdaConsulta, "venda_item", "venda_cabec.dtvenda", "Date", 0, ld_datainicio, "", 0, False, ">=")
        Call tabelas_SELECT_inserirwhere(tbWhereSelectdaConsulta, "venda_item", "venda_cabec.dtvenda", "Date", 0, ld_datafim, "", 0, False, "<=")

        'grava where 
        If wn_codmarca <> 0 Then
            Call tabelas_SELECT_inserirwhere(tbWhereSelectdaConsulta, "venda_item", "modelo.cod_marca", "Int", wn_codmarca, Today, "", 0, False, "=")
        End If
        If wn_codfornecedor <> 0 Then
            Call tabelas_SELECT_inserirwhere(tbWhereSelectdaConsulta, "venda_item", "marca.cod_fornecedorpadrao", "Int", wn_codfornecedor, Today, "", 0, False, "=")
        End If

        'grouby
        Call tabelas_SELECT_inserirgroup(tbGroupSelectdaConsulta, "venda_item", "modelo.cod_marca")
        Call tabelas_SELECT_inserirgroup(tbGroupSelectdaConsulta, "venda_item", "venda_cabec.cod_loja")

        Select Case wc_tiporelatorio
            Case "GRUPO"
                Call tabelas_SELECT_inserirgroup(tbGroupSelectdaConsulta, "venda_item", "modelo.cod_grupo")
            Case "GENERO"
                Call tabelas_SELECT_inserirgroup(tbGroupSelectdaConsulta, "venda_item", "modelo.cod_genero")
            Case "CATEGORIA"
                Call tabelas_SELECT_inserirgroup(tbGroupSelectdaConsulta, "venda_item", "modelo.cod_categoria")
        End Select

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbSaida = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelasSelectdaConsulta, tbCamposSelectdaConsulta, tbWhereSelectdaConsulta, tbJoinSelectdaConsulta, tbOrderSelectdaConsulta, tbGroupSelectdaConsulta)
            Else
                'declara webservice
                Dim wskCR As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                'atribui webservice
                wskCR = criar_obj_web(0)

                'faz chamada
                tbSaida = wskCR.select_tabelas_padrao_unica(wn_wregcliente, tbTabelasSelectdaConsulta, tbCamposSelectdaConsulta, tbWhereSelectdaConsulta, tbJoinSelectdaConsulta, tbOrderSelectdaConsulta, tbGroupSelectdaConsulta)
            End If

            'valida retorno
            If tbSaida.Columns.Count = 0 Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")

                Exit Sub
            End If

            ' Clears earlier sales values first, so rows with no sales in the new period show 0
            ' instead of a stale total.
            For ln_setor = 0 To tbEstoque_detalhado.Rows.Count - 1
                With tbEstoque_detalhado.Rows(ln_setor)
                    .Item("unb_qtdevenda") = 0
                End With
            Next

            ' Nested scan: each stock row takes the total_venda of the first sales row with equal
            ' store, brand and grouping code. Example: stock row store 1, brand 7, cod_grupo 3 and
            ' a sales row with the same keys and total_venda 12 set unb_qtdevenda to 12.
            For ln_setor = 0 To tbEstoque_detalhado.Rows.Count - 1

                With tbEstoque_detalhado.Rows(ln_setor)

                    For pn_setor = 0 To tbSaida.Rows.Count - 1
                        If (.Item("cod_loja") = tbSaida.Rows(pn_setor).Item("cod_loja")) And
                           (.Item("cod_marca") = tbSaida.Rows(pn_setor).Item("cod_marca")) And
                           (.Item(wc_variavelcompara) = tbSaida.Rows(pn_setor).Item(wc_variavelcompara)) Then
                            .Item("unb_qtdevenda") = tbSaida.Rows(pn_setor).Item("total_venda")
                            Exit For
                        End If
                    Next pn_setor

                End With

            Next

            ' Marks the edited rows as unchanged, so the written sales values count as the table's
            ' current state.
            tbEstoque_detalhado.AcceptChanges()

            fechar_aguardando()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Passes the current dates to frmPegaDataCompleta through the shared stPegaData structure and
    ''' copies them back only when the dialog sets confirma.
    ''' </summary>
    Private Sub fraColunas_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraVendas.CustomButtonClick
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False

        ' Disposing the default instance first makes ShowDialog open a freshly created dialog each
        ' time.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()

        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final

        End If

    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves under the same form-name key that Load reads back with carregar_layout_grid.
        Call salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Call excluir_layout_grid(Me.Name, True)
    End Sub
End Class
