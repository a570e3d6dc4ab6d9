''' <summary>
''' Presents a sales report grouped by seller, driven by filter controls and lookup tables fetched
''' from a server. On load it restores the grid layout, sets every filter option to 2 ("all") with
''' its selector disabled, and calls carregar_dataset, which loads the lookup tables into dsTabelas
''' through WebServiceLocal or a SOAP client, chosen by wc_tipoacesso. The query button turns the
''' checked group, genre and category items into code tables with a "T"/"V" flag, requests the
''' grouped rows, computes valor_PA per row and rebinds the grid. The grid's custom total summaries
''' derive ratios from other columns' totals, using three form-level fields as scratch state.
''' </summary>
Public Class frmCR_AgrupadoGrupoVendedor

    ''' <summary>
    ''' Holds the lookup tables returned by carregar_dataset; the check-list items are built in the
    ''' same row order, so item i in a combo always refers to row i of the matching table here.
    ''' </summary>
    Private dsTabelas As New DataSet

    ''' <summary>
    ''' Replaced by the service result on every query, so the binding source must be pointed at it
    ''' again after each call.
    ''' </summary>
    Private tbagrupado_vendedor As New DataTable

    ''para somarização personalizada
    Dim totticket As Decimal = 0
    Dim totpa As Decimal = 0
    Dim totmediapeca As Decimal = 0

    ''' <summary>
    ''' OR'ed into the window class style in CreateParams, which disables the title-bar close
    ''' button; the form is then closed through navSair, which disposes it.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON = &H200
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' Order matters: the defaults are set before the data load, and if carregar_dataset fails the
    ''' form is disposed and the combos are never filled.
    ''' </summary>
    Private Sub frmCR_AgrupadoGrupoVendedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Rotinas.carregar_layout_grid(GridView1, Me.Name) 'carregar layout

        RadioGroup1.EditValue = 2 '' todas marcas

        LookUpEdit1.Enabled = False

        RadioGroup2.EditValue = 2 '' todos vendedores


        cmbGrupo.Enabled = False

        optGenero.EditValue = 2 '' todos os generos
        cmbGenero.Enabled = False

        optCategoria.EditValue = 2 '' todas os categorias
        cmbCategoria.Enabled = False

        RadioGroup3.EditValue = 2 '' todos os tipos de vendas
        LookUpEdit3.Enabled = False

        dtInicio.DateTime = Rotinas.primeiro_dia(Today)
        dtFinal.DateTime = Today

        ' Starts the result grid empty; the table is already bound by carregar_dataset only after
        ' this point.
        tbagrupado_vendedor.Rows.Clear()

        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        Dim i As Integer

        ''grupos linha
        cmbGrupo.Properties.Items.Clear()
        ' Each item is added already checked (second argument True), so "specific" mode starts
        ' with everything selected; item order mirrors row order, which the query relies on.
        For i = 0 To dsTabelas.Tables("grupo").Rows.Count - 1
            With dsTabelas.Tables("grupo").Rows(i)
                cmbGrupo.Properties.Items.Add(.Item("descricao"), True)
            End With
        Next

        ''generos linha
        cmbGenero.Properties.Items.Clear()
        For i = 0 To dsTabelas.Tables("genero").Rows.Count - 1
            With dsTabelas.Tables("genero").Rows(i)
                cmbGenero.Properties.Items.Add(.Item("descricao"), True)
            End With
        Next

        ''categorias linha
        cmbCategoria.Properties.Items.Clear()
        For i = 0 To dsTabelas.Tables("categoria").Rows.Count - 1
            With dsTabelas.Tables("categoria").Rows(i)
                cmbCategoria.Properties.Items.Add(.Item("descricao"), True)
            End With
        Next
    End Sub

    ''' <summary>
    ''' Copies the current period into stPegaData and sets confirma to False, so cancelling the date
    ''' dialog leaves dtInicio and dtFinal untouched; disposing the default instance first makes
    ''' ShowDialog open a new instance of the dialog.
    ''' </summary>
    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub

    ''' <summary>
    ''' Describes the SELECTs as small tables (tables, fields, joins, where, order, group) via the
    ''' Rotinas.tabelas_SELECT_* helpers, sends them in one call, and returns False when the result
    ''' has no tables or any step throws.
    ''' </summary>
    Function carregar_dataset() As Boolean
        Dim dttabelas As DataTable = New DataTable("tabelas")
        Dim dtcampos As DataTable = New DataTable("campos")
        Dim dtjoin As DataTable = New DataTable("join")
        Dim dtwhere As DataTable = New DataTable("where")
        Dim dtorder As DataTable = New DataTable("order")
        Dim dtgroup As DataTable = New DataTable("group")

        ' estrutura principal das tabelas
        Call Rotinas.tabelas_SELECT_criar(dttabelas, dtcampos, dtjoin, dtwhere, dtorder, dtgroup)

        ''marcas 
        Call Rotinas.tabelas_SELECT_inserirtabela(dttabelas, "marca", "marca", 0)
        Call Rotinas.tabelas_SELECT_inserircampos(dtcampos, "marca", "*")
        Call Rotinas.tabelas_SELECT_inserirorder(dtorder, "marca", "descricao")

        ''grupo de produto
        Call Rotinas.tabelas_SELECT_inserirtabela(dttabelas, "grupo", "grupo", 0)
        Call Rotinas.tabelas_SELECT_inserircampos(dtcampos, "grupo", "*")
        Call Rotinas.tabelas_SELECT_inserirorder(dtorder, "grupo", "descricao")

        ''generos
        Call Rotinas.tabelas_SELECT_inserirtabela(dttabelas, "genero", "genero", 0)
        Call Rotinas.tabelas_SELECT_inserircampos(dtcampos, "genero", "*")
        Call Rotinas.tabelas_SELECT_inserirorder(dtorder, "genero", "descricao")

        '' categorias
        Call Rotinas.tabelas_SELECT_inserirtabela(dttabelas, "categoria", "categoria", 0)
        Call Rotinas.tabelas_SELECT_inserircampos(dtcampos, "categoria", "*")
        ' Categories are sorted by ordem descending and then by descricao, and that order fixes
        ' the positions of the cmbCategoria items.
        Call Rotinas.tabelas_SELECT_inserirorder(dtorder, "categoria", "ordem desc")
        Call Rotinas.tabelas_SELECT_inserirorder(dtorder, "categoria", "descricao")

        'tipos de vendas - filtro obrigatorio somente vendas
        Call Rotinas.tabelas_SELECT_inserirtabela(dttabelas, "venda_tipo", "venda_tipo", 0)
        Call Rotinas.tabelas_SELECT_inserircampos(dtcampos, "venda_tipo", "*")
        ' Requests only venda_tipo rows whose tipovenda equals 1 (typed as Int, compared with
        ' "=").
        Call Rotinas.tabelas_SELECT_inserirwhere(dtwhere, "venda_tipo", "tipovenda", "Int", 1, Today, "", 0F, False, "=")

        ''grupos de vendedores
        Call Rotinas.tabelas_SELECT_inserirtabela(dttabelas, "vendedor_grupo", "vendedor_grupo", 0)
        Call Rotinas.tabelas_SELECT_inserircampos(dtcampos, "vendedor_grupo", "*")
        Call Rotinas.tabelas_SELECT_inserirorder(dtorder, "vendedor_grupo", "descricao")

        'parametros 
        Call Rotinas.tabelas_SELECT_inserirtabela(dttabelas, "parametros", "parametros", 0)
        ' Only the pesodiaweb column is requested from parametros.
        Call Rotinas.tabelas_SELECT_inserircampos(dtcampos, "parametros", "pesodiaweb")

        ' Cleared before the call; on success dsTabelas is replaced by the returned DataSet
        ' anyway, and on failure it stays empty.
        dsTabelas.Tables.Clear()

        Try
            Call Rotinas.exibir_aguardando()

            ' wc_tipoacesso "D" uses WebServiceLocal; any other value uses the SOAP client from
            ' Rotinas.criar_obj_web(0), which replaces the instance created with New.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, dttabelas, dtcampos, dtwhere, dtjoin, dtorder, dtgroup)
            Else
                Dim wk_obj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wk_obj = Rotinas.criar_obj_web(0)    ''0=retaguarda
                dsTabelas = wk_obj.select_tabelas_padrao(wn_wregcliente, dttabelas, dtcampos, dtwhere, dtjoin, dtorder, dtgroup)

            End If

            ' The waiting indicator is closed before any error message, so the message is not
            ' shown while it is still open.
            Call Rotinas.fechar_aguardando()

            If dsTabelas.Tables.Count = 0 Then
                Call Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            GrupoBindingSource.DataSource = dsTabelas.Tables("grupo")
            VendatipoBindingSource.DataSource = dsTabelas.Tables("venda_tipo")
            VendedorgrupoBindingSource.DataSource = dsTabelas.Tables("vendedor_grupo")
            AgrupadovendedorBindingSource.DataSource = tbagrupado_vendedor

            ''marcas
            LookUpEdit1.EditValue = dsTabelas.Tables("marca").Rows(0).Item("codigo")
            '' tipos de venda
            LookUpEdit3.EditValue = dsTabelas.Tables("venda_tipo").Rows(0).Item("codigo")

            Return True

        Catch ex As Exception
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Option value 1 means "choose one/some" and enables the matching selector; any other value,
    ''' such as the 2 set on load, disables it. The next handlers follow the same rule for groups,
    ''' genres, categories and sale types.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        If RadioGroup1.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        If RadioGroup2.EditValue = 1 Then
            cmbGrupo.Enabled = True
        Else
            cmbGrupo.Enabled = False
        End If
    End Sub

    Private Sub optGenero_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optGenero.SelectedIndexChanged
        If optGenero.EditValue = 1 Then
            cmbGenero.Enabled = True
        Else
            cmbGenero.Enabled = False
        End If
    End Sub

    Private Sub RadioGroup4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optCategoria.SelectedIndexChanged
        If optCategoria.EditValue = 1 Then
            cmbCategoria.Enabled = True
        Else
            cmbCategoria.Enabled = False
        End If
    End Sub

    Private Sub RadioGroup3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup3.SelectedIndexChanged
        If RadioGroup3.EditValue = 1 Then
            LookUpEdit3.Enabled = True
        Else
            LookUpEdit3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Builds the filters from the controls, calls the grouped-by-seller query and binds the
    ''' result; validation failures exit before any server call.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim i As Integer
        Dim wkmes As Integer
        Dim wkanos As Integer
        Dim wkcodmarca As Integer
        Dim wkcodtipovenda As Integer
        Dim wksomariza As String
        Dim wktotalgrupos As Integer
        Dim wksomarizagenero As String
        Dim wktotalgeneros As Integer
        Dim wksomarizacategoria As String
        Dim wktotalcategorias As Integer


        wkmes = Me.dtInicio.DateTime.Month
        wkanos = Me.dtInicio.DateTime.Year

        ' A code of 0 is sent when the brand or sale-type option is not 1, i.e. no single brand or
        ' sale type is chosen.
        wkcodmarca = 0
        wkcodtipovenda = 0


        ''marcas
        If RadioGroup1.EditValue = 1 Then
            wkcodmarca = LookUpEdit1.EditValue
        End If

        ''tipo das vendas
        If RadioGroup3.EditValue = 1 Then
            wkcodtipovenda = LookUpEdit3.EditValue
        End If


        ''processando os grupos
        wksomariza = "T"
        wktotalgrupos = 0

        Dim dttable_grupos As New DataTable("grupos")
        dttable_grupos.Columns.Add("codigo", GetType(Integer))

        ' Checked items are collected even when the option is "all"; the code comes from the same
        ' row index in dsTabelas "grupo".
        For i = 0 To cmbGrupo.Properties.Items.Count - 1
            If cmbGrupo.Properties.Items(i).CheckState = CheckState.Checked Then
                dttable_grupos.Rows.Add()
                dttable_grupos.Rows(dttable_grupos.Rows.Count - 1)("codigo") = dsTabelas.Tables("grupo").Rows(i)("codigo")
                wktotalgrupos += 1
            End If
        Next

        ' In "specific" mode at least one group must be checked; the flag becomes "V" only when
        ' fewer than all are checked. Example: 5 groups with 3 checked gives "V" with 3 codes,
        ' while all 5 checked stays "T".
        If RadioGroup2.EditValue = 1 Then
            ''grupos
            If wktotalgrupos = 0 Then
                Rotinas.mensagem("Atenção!", "Escolha pelo menos 1 grupo.")
                Exit Sub
            End If

            If wktotalgrupos <> dsTabelas.Tables("grupo").Rows.Count Then
                wksomariza = "V"
            End If
        End If


        ' With "T" the code table is sent empty, so the server receives no group codes.
        If wksomariza = "T" Then
            dttable_grupos.Rows.Clear()
        End If

        ''processando os generos
        wksomarizagenero = "T"
        wktotalgeneros = 0

        Dim dttable_generos As New DataTable("generos")
        dttable_generos.Columns.Add("codigo", GetType(Integer))

        For i = 0 To cmbGenero.Properties.Items.Count - 1
            If cmbGenero.Properties.Items(i).CheckState = CheckState.Checked Then
                dttable_generos.Rows.Add()
                dttable_generos.Rows(dttable_generos.Rows.Count - 1)("codigo") = dsTabelas.Tables("genero").Rows(i)("codigo")
                wktotalgeneros += 1
            End If
        Next

        ' Genres use the same rule as groups: none checked aborts, a partial selection gives "V"
        ' with its codes, a full selection or "all" gives "T" with an empty table.
        If optGenero.EditValue = 1 Then
            ''generos
            If wktotalgeneros = 0 Then
                Rotinas.mensagem("Atenção!", "Escolha pelo menos 1 gênero.")
                Exit Sub
            End If

            If wktotalgeneros <> dsTabelas.Tables("genero").Rows.Count Then
                wksomarizagenero = "V"
            End If
        End If


        If wksomarizagenero = "T" Then
            dttable_generos.Rows.Clear()
        End If


        ' categorias
        wksomarizacategoria = "T"
        wktotalcategorias = 0

        Dim dttable_categorias As New DataTable("categorias")
        dttable_categorias.Columns.Add("codigo", GetType(Integer))

        For i = 0 To cmbCategoria.Properties.Items.Count - 1
            If cmbCategoria.Properties.Items(i).CheckState = CheckState.Checked Then
                dttable_categorias.Rows.Add()
                dttable_categorias.Rows(dttable_categorias.Rows.Count - 1)("codigo") = dsTabelas.Tables("categoria").Rows(i)("codigo")
                wktotalcategorias += 1
            End If
        Next

        ' Categories follow the same rule; the codes come from dsTabelas "categoria" in its
        ' ordem/descricao order.
        If optCategoria.EditValue = 1 Then
            If wktotalcategorias = 0 Then
                Rotinas.mensagem("Atenção!", "Escolha pelo menos 1 categoria.")
                Exit Sub
            End If

            If wktotalcategorias <> dsTabelas.Tables("categoria").Rows.Count Then
                wksomarizacategoria = "V"
            End If
        End If

        If wksomarizacategoria = "T" Then
            dttable_categorias.Rows.Clear()
        End If

        ' Both ends of the period are passed through Rotinas.data_sem_hora, so whole days are
        ' sent.
        Dim dtatual As DateTime = Rotinas.data_sem_hora(Me.dtInicio.DateTime)
        Dim wkdtfinal As DateTime = Rotinas.data_sem_hora(Me.dtFinal.DateTime)

        Try
            Call Rotinas.exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbagrupado_vendedor = WebServiceLocal.dsCR_agrupado_grupo_vendedor(wn_wregcliente, dtatual, wkdtfinal, wkcodmarca, wkcodtipovenda, wksomariza, dttable_grupos, wksomarizagenero, dttable_generos, wksomarizacategoria, dttable_categorias)
            Else
                Dim wk_obj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wk_obj = Rotinas.criar_obj_web(0)    ''0=retaguarda
                tbagrupado_vendedor = wk_obj.dsCR_agrupado_grupo_vendedor(wn_wregcliente, dtatual, wkdtfinal, wkcodmarca, wkcodtipovenda, wksomariza, dttable_grupos, wksomarizagenero, dttable_generos, wksomarizacategoria, dttable_categorias)

            End If

            ' On an empty result the old table stays bound to the grid, because the binding source
            ' still references it while the field already holds the new table.
            If Rotinas.tb_Vazia(tbagrupado_vendedor) = True Then
                Call Rotinas.fechar_aguardando()
                Call Rotinas.erro_comum("Não foi possível processar consulta.")
                Exit Try
            End If

            'aqui vou calcular o valor pa
            For i = 0 To tbagrupado_vendedor.Rows.Count - 1
                With tbagrupado_vendedor.Rows(i)
                    If .Item("qtde_vendas") = 0 Then
                        .Item("valor_PA") = 0
                    Else
                        .Item("valor_PA") = .Item("qtde_total") / .Item("qtde_vendas")
                    End If
                End With
            Next

            ' Marks the computed valor_PA values as unchanged rows.
            tbagrupado_vendedor.AcceptChanges()

            Call Rotinas.fechar_aguardando()

            ' Rebinding is needed because the field now refers to a different DataTable from the
            ' one bound earlier.
            AgrupadovendedorBindingSource.DataSource = tbagrupado_vendedor
        Catch ex As Exception
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The printed title includes the brand text only when a single brand is selected; both titles
    ''' carry the formatted period.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        If RadioGroup1.EditValue = 1 Then
            Call ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Vendas Agrupado por Vendedor - Marca: " + LookUpEdit1.Text + " - Período de " + format_data(dtInicio.DateTime) + " até " + format_data(dtFinal.DateTime), False)
        Else
            Call ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Vendas Agrupado por Vendedor - Período de " + format_data(dtInicio.DateTime) + " até " + format_data(dtFinal.DateTime), False)

        End If
    End Sub

    ''' <summary>
    ''' The summary item's Tag picks a ratio of other columns' totals: 1 is valor_total/qtde_vendas,
    ''' 2 is qtde_total/qtde_vendas, 6 is valor_total/qtde_total. Calculate runs per row but
    ''' recomputes the same ratio each time, so the result depends only on those totals. Example:
    ''' valor_total 1000 and qtde_vendas 40 give 25 for tag 1.
    ''' </summary>
    Private Sub GridView1_CustomSummaryCalculate(sender As Object, e As DevExpress.Data.CustomSummaryEventArgs) Handles GridView1.CustomSummaryCalculate
        ''somarização personalizada
        If e.IsTotalSummary Then

            Select Case Convert.ToInt32(e.Item.Tag)
                Case 1
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                            totticket = 0
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                            ' When the denominator total is 0 the value keeps the 0 set at Start,
                            ' so the total shows 0.
                            If Me.GridView1.Columns("qtde_vendas").SummaryItem.SummaryValue <> 0 Then
                                totticket = Me.GridView1.Columns("valor_total").SummaryItem.SummaryValue / Me.GridView1.Columns("qtde_vendas").SummaryItem.SummaryValue
                            End If
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            e.TotalValue = totticket
                    End Select
                Case 2
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                            totpa = 0
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                            If Me.GridView1.Columns("qtde_vendas").SummaryItem.SummaryValue <> 0 Then
                                totpa = Me.GridView1.Columns("qtde_total").SummaryItem.SummaryValue / Me.GridView1.Columns("qtde_vendas").SummaryItem.SummaryValue
                            End If
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            e.TotalValue = totpa
                    End Select
                Case 6
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                            totmediapeca = 0
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                            If Me.GridView1.Columns("qtde_total").SummaryItem.SummaryValue <> 0 Then
                                totmediapeca = Me.GridView1.Columns("valor_total").SummaryItem.SummaryValue / Me.GridView1.Columns("qtde_total").SummaryItem.SummaryValue
                            End If
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            e.TotalValue = totmediapeca
                    End Select
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Disposing is how the form closes, since its close button is disabled through CreateParams.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Saves the grid layout under Me.Name, the same key that carregar_layout_grid reads on load.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        Call Rotinas.salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    ''' <summary>
    ''' Deletes the layout stored under Me.Name, so the key read on load no longer finds the saved
    ''' layout.
    ''' </summary>
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Call Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub
End Class
