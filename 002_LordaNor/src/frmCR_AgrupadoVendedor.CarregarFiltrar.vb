' Builds a form that reports sales totals grouped by seller and compares them with each seller's
' monthly goal. On load, carregar_dataset fetches the lookup tables into dsTabelas and fills the
' filter controls from them. It fetches either through local functions or through the retaguarda
' web service, depending on wc_tipoacesso. SimpleButton5_Click turns the filter controls into
' query arguments and loads tbagrupado_vendedor. It then adds zero rows for active sellers with no
' sales and derives the average-per-sale and period-goal columns. The check-list filters depend on
' their items staying in the same order as the rows of the matching dsTabelas tables.
Imports System.ComponentModel
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors

Partial Public Class frmCR_AgrupadoVendedor
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Starts from the base form's creation parameters and ORs CP_NOCLOSE_BUTTON into the window
    ''' class style, so that bit is set on top of whatever XtraForm already requests.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Runs in a fixed order: set the default filter state, load dsTabelas, then fill the check
    ''' lists from it. If carregar_dataset fails, the form disposes itself and skips the rest, so no
    ''' code below runs against an empty dataset.
    ''' </summary>
    Private Sub frmCR_AgrupadoVendedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call carregar_layout_grid(GridView1, Me.Name)

        ' Value 2 on each radio group means "no filter", and the matching editor starts disabled.
        ' The SelectedIndexChanged handlers below enable an editor only when its group reads 1.
        RadioGroup1.EditValue = 2
        LookUpEdit1.Enabled = False

        RadioGroup2.EditValue = 2
        cmbGrupo.Enabled = False

        optGenero.EditValue = 2
        cmbGenero.Enabled = False

        RadioGroup4.EditValue = 2
        cmbCategoria.Enabled = False

        RadioGroup3.EditValue = 2
        LookUpEdit3.Enabled = False


        ' The default period runs from the first day of the current month to today.
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = Today

        tbagrupado_vendedor.Rows.Clear()

        optDtCadastro.EditValue = 2
        dtCadastro.DateTime = Today

        dtCadastro.Enabled = False

        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Items are added in the same order as the table rows, and each starts checked.
        ' SimpleButton5_Click relies on this: it reads a code by taking a checked item's index and
        ' using it as a row index into the same table.
        cmbGrupo.Properties.Items.Clear()
        For wn_i As Integer = 0 To dsTabelas.Tables("grupo").Rows.Count - 1
            With dsTabelas.Tables("grupo").Rows(wn_i)
                cmbGrupo.Properties.Items.Add(.Item("descricao"), True)
            End With
        Next
        cmbGenero.Properties.Items.Clear()
        For wn_i As Integer = 0 To dsTabelas.Tables("genero").Rows.Count - 1
            With dsTabelas.Tables("genero").Rows(wn_i)
                cmbGenero.Properties.Items.Add(.Item("descricao"), True)
            End With
        Next
        cmbCategoria.Properties.Items.Clear()
        For wn_i As Integer = 0 To dsTabelas.Tables("categoria").Rows.Count - 1
            With dsTabelas.Tables("categoria").Rows(wn_i)
                cmbCategoria.Properties.Items.Add(.Item("descricao"), True)
            End With
        Next

    End Sub

    ''' <summary>
    ''' Passes the current period to frmPegaDataCompleta through the shared stPegaData structure. It
    ''' copies the dates back only when the dialog sets confirma, so cancelling leaves dtInicio and
    ''' dtFinal unchanged.
    ''' </summary>
    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False

        ' Disposing the default form instance first means the ShowDialog call below opens a
        ' freshly created instance, not one left over from an earlier use.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()

        If stPegaData.confirma Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub


    ''' <summary>
    ''' Describes one multi-table SELECT as rows in six helper tables (tables, fields, joins, where,
    ''' order, group). It sends that description to select_tabelas_padrao and stores the returned
    ''' DataSet in dsTabelas, replacing whatever was there. Returns False after showing an error
    ''' when nothing comes back or any step throws.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        Dim dt_Tabelas As New DataTable("tabelas")
        Dim dt_campos As New DataTable("campos")
        Dim dt_Join As New DataTable("join")
        Dim dt_where As New DataTable("where")
        Dim dt_order As New DataTable("order")
        Dim dt_group As New DataTable("group")

        Call tabelas_SELECT_criar(dt_Tabelas, dt_campos, dt_Join, dt_where, dt_order, dt_group)

        Call tabelas_SELECT_inserirtabela(dt_Tabelas, "marca", "marca", 0)
        Call tabelas_SELECT_inserircampos(dt_campos, "marca", "*")
        Call tabelas_SELECT_inserirorder(dt_order, "marca", "descricao")

        Call tabelas_SELECT_inserirtabela(dt_Tabelas, "grupo", "grupo", 0)
        Call tabelas_SELECT_inserircampos(dt_campos, "grupo", "*")
        Call tabelas_SELECT_inserirorder(dt_order, "grupo", "descricao")

        Call tabelas_SELECT_inserirtabela(dt_Tabelas, "genero", "genero", 0)
        Call tabelas_SELECT_inserircampos(dt_campos, "genero", "*")
        Call tabelas_SELECT_inserirorder(dt_order, "genero", "descricao")

        Call tabelas_SELECT_inserirtabela(dt_Tabelas, "categoria", "categoria", 0)
        Call tabelas_SELECT_inserircampos(dt_campos, "categoria", "*")
        ' Categories are sorted by ordem descending first, then by descricao, so this order
        ' decides the item order in cmbCategoria.
        Call tabelas_SELECT_inserirorder(dt_order, "categoria", "ordem desc")
        Call tabelas_SELECT_inserirorder(dt_order, "categoria", "descricao")


        Call tabelas_SELECT_inserirtabela(dt_Tabelas, "loja", "loja", 0)
        Call tabelas_SELECT_inserircampos(dt_campos, "loja", "codigo")
        Call tabelas_SELECT_inserircampos(dt_campos, "loja", "fantasia")
        Call tabelas_SELECT_inserircampos(dt_campos, "loja", "siglaloja")
        Call tabelas_SELECT_inserirorder(dt_order, "loja", "fantasia")

        Call tabelas_SELECT_inserirtabela(dt_Tabelas, "venda_tipo", "venda_tipo", 0)
        Call tabelas_SELECT_inserircampos(dt_campos, "venda_tipo", "*")
        ' Only venda_tipo rows whose tipovenda equals 1 are fetched.
        Call tabelas_SELECT_inserirwhere(dt_where, "venda_tipo", "tipovenda", "Int", 1, Today, "", 0.0F, False, "=")


        Call tabelas_SELECT_inserirtabela(dt_Tabelas, "vendedor", "vendedor", 0)
        Call tabelas_SELECT_inserircampos(dt_campos, "vendedor", "*")
        Call tabelas_SELECT_inserirorder(dt_order, "vendedor", "descricao")

        Call tabelas_SELECT_inserirtabela(dt_Tabelas, "vendedor_tipo", "vendedor_tipo", 0)
        Call tabelas_SELECT_inserircampos(dt_campos, "vendedor_tipo", "*")
        Call tabelas_SELECT_inserirorder(dt_order, "vendedor_tipo", "codigo")

        Call tabelas_SELECT_inserirtabela(dt_Tabelas, "parametros", "parametros", 0)
        Call tabelas_SELECT_inserircampos(dt_campos, "parametros", "pesodiaweb")


        dsTabelas.Tables.Clear()
        Try
            Call exibir_aguardando()
            ' Access type "D" calls the local select function. Any other value sends the same
            ' arguments to the retaguarda SOAP service.
            If wc_tipoacesso = "D" Then
                dsTabelas = select_tabelas_padrao(wn_wregcliente, dt_Tabelas, dt_campos, dt_where, dt_Join, dt_order, dt_group)
            Else
                Dim cls_retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                cls_retaguarda = criar_obj_web(0)
                dsTabelas = cls_retaguarda.select_tabelas_padrao(wn_wregcliente, dt_Tabelas, dt_campos, dt_where, dt_Join, dt_order, dt_group)
            End If
            Call fechar_aguardando()
            ' An empty DataSet counts as failure. The caller then disposes the form.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            GrupoBindingSource.DataSource = dsTabelas.Tables("grupo")
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            VendatipoBindingSource.DataSource = dsTabelas.Tables("venda_tipo")
            VendedorBindingSource.DataSource = dsTabelas.Tables("vendedor")
            VendedortipoBindingSource.DataSource = dsTabelas.Tables("vendedor_tipo")

            AgrupadovendedorBindingSource.DataSource = tbagrupado_vendedor
            metaBindingSource1.DataSource = tbmetas_loja

            ' Preselects the first marca and venda_tipo. If either table has no rows, indexing row
            ' 0 throws, and the Catch below turns that into a False result.
            LookUpEdit1.EditValue = dsTabelas.Tables("marca").Rows(0).Item("codigo")
            LookUpEdit3.EditValue = dsTabelas.Tables("venda_tipo").Rows(0).Item("codigo")

            Return True
        Catch ex As Exception
            Call fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' This handler and the five like it follow one rule: EditValue 1 enables the paired editor,
    ''' and any other value disables it. The disabled editor's value is ignored by
    ''' SimpleButton5_Click.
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
    Private Sub RadioGroup4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup4.SelectedIndexChanged
        If RadioGroup4.EditValue = 1 Then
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

    Private Sub optDtCadastro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optDtCadastro.SelectedIndexChanged
        If optDtCadastro.EditValue = 1 Then
            dtCadastro.Enabled = True
        Else
            dtCadastro.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Validates the filters, fetches the monthly goals and the grouped sales, then fills the
    ''' derived columns of tbagrupado_vendedor. It stops with a message if an enabled check-list
    ''' filter has nothing checked, or if the query returns an empty table.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim wn_i As Integer
        Dim wl_mensal As Boolean
        wl_mensal = False
        Dim wn_mes As Integer = dtInicio.DateTime.Month
        Dim wn_ano As Integer = dtInicio.DateTime.Year
        If dtInicio.DateTime.Month = dtFinal.DateTime.Month And dtInicio.DateTime.Year = dtFinal.DateTime.Year And dtInicio.DateTime.Day = 1 And ultimo_dia(dtInicio.DateTime) = dtFinal.DateTime Then
            wl_mensal = True
        End If
        ' After this assignment wl_mensal is True whatever the check above found, so goals are
        ' always fetched for the month and year of dtInicio.
        wl_mensal = True
        ' A value of 0 is passed when the marca or sale-type filter is off.
        Dim wn_filtro_marca As Integer = 0
        Dim wn_filtro_vtipo As Integer = 0
        If RadioGroup1.EditValue = 1 Then
            wn_filtro_marca = Me.LookUpEdit1.EditValue
        End If
        If RadioGroup3.EditValue = 1 Then
            wn_filtro_vtipo = Me.LookUpEdit3.EditValue
        End If

        Dim wc_grupo As String = "T"
        Dim wn_grupos_selecionados As Integer = 0
        Dim dtGrupos As New DataTable("grupos")
        dtGrupos.Columns.Add("codigo", GetType(Integer))
        ' Codes are collected even when the group filter is off. The item index doubles as the row
        ' index into dsTabelas "grupo".
        For wn_i = 0 To cmbGrupo.Properties.Items.Count - 1
            If cmbGrupo.Properties.Items(wn_i).CheckState = CheckState.Checked Then
                dtGrupos.Rows.Add()
                dtGrupos.Rows(dtGrupos.Rows.Count - 1).Item("codigo") = dsTabelas.Tables("grupo").Rows(wn_i).Item("codigo")
                wn_grupos_selecionados += 1
            End If
        Next
        ' "T" (all) is kept when the filter is off or when every group is checked. "V" is used
        ' only for a partial selection. Example: with 5 groups and 3 checked, the result is "V"
        ' with 3 codes; with all 5 checked, it stays "T".
        If RadioGroup2.EditValue = 1 Then
            If wn_grupos_selecionados = 0 Then
                mensagem("Atenção!", "Escolha pelo menos 1 grupo.")
                Exit Sub
            Else
                If wn_grupos_selecionados <> dsTabelas.Tables("grupo").Rows.Count Then
                    wc_grupo = "V"
                End If
            End If
        End If
        ' With "T", the code list is emptied, so only the flag carries the choice.
        If wc_grupo = "T" Then
            dtGrupos.Rows.Clear()
        End If

        Dim wc_genero As String = "T"
        Dim wn_generos_selecionados As Integer = 0
        Dim dtgeneros As New DataTable("generos")
        dtgeneros.Columns.Add("codigo", GetType(Integer))
        For wn_i = 0 To cmbGenero.Properties.Items.Count - 1
            If cmbGenero.Properties.Items(wn_i).CheckState = CheckState.Checked Then
                dtgeneros.Rows.Add()
                dtgeneros.Rows(dtgeneros.Rows.Count - 1).Item("codigo") = dsTabelas.Tables("genero").Rows(wn_i).Item("codigo")
                wn_generos_selecionados += 1
            End If
        Next
        If optGenero.EditValue = 1 Then
            If wn_generos_selecionados = 0 Then
                mensagem("Atenção!", "Escolha pelo menos 1 gênero.")
                Exit Sub
            Else
                If wn_generos_selecionados <> dsTabelas.Tables("genero").Rows.Count Then
                    wc_genero = "V"
                End If
            End If
        End If
        If wc_genero = "T" Then
            dtgeneros.Rows.Clear()
        End If

        Dim wc_categoria As String = "T"
        Dim wn_categorias_selecionados As Integer = 0
        Dim dtcategorias As New DataTable("categorias")
        dtcategorias.Columns.Add("codigo", GetType(Integer))
        For wn_i = 0 To cmbCategoria.Properties.Items.Count - 1
            If cmbCategoria.Properties.Items(wn_i).CheckState = CheckState.Checked Then
                dtcategorias.Rows.Add()
                dtcategorias.Rows(dtcategorias.Rows.Count - 1).Item("codigo") = dsTabelas.Tables("categoria").Rows(wn_i).Item("codigo")
                wn_categorias_selecionados += 1
            End If
        Next
        If RadioGroup4.EditValue = 1 Then
            If wn_categorias_selecionados = 0 Then
                mensagem("Atenção!", "Escolha pelo menos 1 categoria.")
                Exit Sub
            Else
                If wn_categorias_selecionados <> dsTabelas.Tables("categoria").Rows.Count Then
                    wc_categoria = "V"
                End If
            End If
        End If
        If wc_categoria = "T" Then
            dtcategorias.Rows.Clear()
        End If


        ' Times are stripped so that both ends of the period are whole dates.
        Dim wd_inicio As Date = data_sem_hora(Me.dtInicio.DateTime)
        Dim wd_final As Date = data_sem_hora(Me.dtFinal.DateTime)

        Dim wl_cadastro As Boolean = False
        Dim wd_cadastro As Date = Today
        ' The registration-date filter applies only when its option is 1 and the chosen date is
        ' not today. Picking today therefore counts as no filter.
        If optDtCadastro.EditValue = 1 Then
            If Me.dtCadastro.DateTime <> Today Then
                wl_cadastro = True
                wd_cadastro = dtCadastro.DateTime
            End If
        End If

        Try
            exibir_aguardando()
            ' Store and seller goals are fetched for the start date's month and year. The 0
            ' argument is passed as the store for the seller goals.
            If wl_mensal Then
                If wc_tipoacesso = "D" Then
                    tbmetas_loja = dsVenda_metas_loja_mes_ano(wn_wregcliente, wn_mes, wn_ano)
                    tbMetas_vendedor = dsVenda_metas_vendedor_loja_mes_ano(wn_wregcliente, 0, wn_mes, wn_ano)
                Else
                    Dim cls_Retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    cls_Retaguarda = criar_obj_web(0)
                    tbmetas_loja = cls_Retaguarda.dsVenda_metas_loja_mes_ano(wn_wregcliente, wn_mes, wn_ano)
                    tbMetas_vendedor = cls_Retaguarda.dsVenda_metas_vendedor_loja_mes_ano(wn_wregcliente, 0, wn_mes, wn_ano)
                End If
            Else
                tbmetas_loja.Rows.Clear()
                tbMetas_vendedor.Rows.Clear()
            End If
            If wc_tipoacesso = "D" Then
                ' Replaces tbagrupado_vendedor with a new table object. This is why the binding
                ' source is reassigned further down.
                tbagrupado_vendedor = dsCR_agrupado_vendedor_marca_tipo_grupo_categoria(wn_wregcliente, wd_inicio, wd_final, wn_filtro_marca, wn_filtro_vtipo, wc_grupo, dtGrupos, wc_genero, dtgeneros, wc_categoria, stUsuario.cod_loja, dtcategorias, wl_cadastro, wd_cadastro)
            Else
                Dim cls_Retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                cls_Retaguarda = criar_obj_web(0)
                tbagrupado_vendedor = cls_Retaguarda.dsCR_agrupado_vendedor_marca_tipo_grupo_categoria(wn_wregcliente, wd_inicio, wd_final, wn_filtro_marca, wn_filtro_vtipo, wc_grupo, dtGrupos, wc_genero, dtgeneros, wc_categoria, stUsuario.cod_loja, dtcategorias, wl_cadastro, wd_cadastro)
            End If
            ' An empty result ends the click with an error. Zero rows for sellers without sales
            ' are added only after this check passes.
            If tb_Vazia(tbagrupado_vendedor) Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            ' When pesodiaweb is 2, every active seller gets a row, even with no sales, through
            ' incluir_vendedor_sem_venda.
            If dsTabelas.Tables("parametros").Rows(0).Item("pesodiaweb") = 2 Then
                For wn_i = 0 To dsTabelas.Tables("vendedor").Rows.Count - 1
                    With dsTabelas.Tables("vendedor").Rows(wn_i)
                        If dsTabelas.Tables("vendedor").Rows(wn_i).Item("ativo") = True Then
                            incluir_vendedor_sem_venda(wn_i)
                        End If
                    End With
                Next
            End If
            ' valor_PA is units per sale. For example, 12 units over 4 sales gives 3. A row with
            ' no sales gets 0 instead of a division by zero.
            For wn_i = 0 To tbagrupado_vendedor.Rows.Count - 1
                With tbagrupado_vendedor.Rows(wn_i)
                    If .Item("qtde_vendas") = 0 Then
                        .Item("valor_PA") = 0
                    Else
                        .Item("valor_PA") = .Item("qtde_total") / .Item("qtde_vendas")
                    End If
                    .Item("meta") = devolver_meta_vendedor(.Item("cod_loja"), .Item("cod_vendedor"))

                End With
            Next
            Dim wn_pesosdomes As Single = 0
            Dim wn_diasnomes As Integer = Date.DaysInMonth(wd_inicio.Year, wd_inicio.Month)
            Dim wn_diastrabalhados As Single = 0

            Dim wn_pesodomes_parcial As Single = 0

            ' The same pesodiaweb value is passed to peso_dia for every day's weight.
            Dim wn_pesododia_trabalhado As Integer = dsTabelas.Tables("parametros").Rows(0).Item("pesodiaweb")

            ' Period goals are computed only when the start and end fall in the same month.
            ' Otherwise the metaperiodo columns are not touched here.
            If wd_inicio.Year = wd_final.Year And wd_inicio.Month = wd_final.Month Then
                wn_pesosdomes = peso_dia(wd_inicio, wn_pesododia_trabalhado)
                Dim wn_indice As Integer = 0
                ' Adds the weight of each day from wd_inicio onward, one day per step, for
                ' (wd_final.Day - wd_inicio.Day + 1) days. Starting on day 1 with the period ending
                ' on the 10th weighs 10 days. If the end day is earlier than the start day, the loop
                ' does not run and every period target below comes out as 0.
                For wn_i = wd_inicio.Day To wd_final.Day
                    wn_pesodomes_parcial += peso_dia(wd_inicio.AddDays(wn_indice), wn_pesododia_trabalhado)
                    wn_indice += 1
                Next
                For wn_i = 0 To tbagrupado_vendedor.Rows.Count - 1
                    With tbagrupado_vendedor.Rows(wn_i)
                        Dim wn_meta_vendedor As Single = .Item("meta")
                        ' The summed day weights act as a percentage of the monthly goal. For
                        ' example, a goal of 10000 with weights summing to 25 gives 2500. Sales of
                        ' 2000 then give metaperiodo 80, metaperiodoreais 2500 and metaperiododif
                        ' 500. A zero goal sets all three to 0 and avoids dividing by zero.
                        wn_meta_vendedor = wn_meta_vendedor * wn_pesodomes_parcial / 100
                        If wn_meta_vendedor = 0 Then
                            .Item("metaperiodo") = 0
                            .Item("metaperiodoreais") = 0
                            .Item("metaperiododif") = 0
                        Else
                            .Item("metaperiodo") = (.Item("valor_total") * 100) / wn_meta_vendedor
                            .Item("metaperiodoreais") = wn_meta_vendedor
                            .Item("metaperiododif") = wn_meta_vendedor - .Item("valor_total")
                        End If
                    End With
                Next
            End If

            ' Sets every row, including added and edited ones, to the Unchanged state.
            tbagrupado_vendedor.AcceptChanges()

            fechar_aguardando()
            ' The bindings must be reassigned because both tables are new objects. The old
            ' bindings would still show the previous tables.
            AgrupadovendedorBindingSource.DataSource = tbagrupado_vendedor
            metaBindingSource1.DataSource = tbmetas_loja
            ' Groups are expanded only for a user tied to one store, meaning cod_loja is not 0.
            If stUsuario.cod_loja <> 0 Then
                Me.GridView1.ExpandAllGroups()
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Adds a zero-valued row for the seller at row wn_linha of dsTabelas "vendedor" when that
    ''' seller is missing from tbagrupado_vendedor. Users with store 0 may add any seller; other
    ''' users may add only sellers of their own store. Always returns True.
    ''' </summary>
    Function incluir_vendedor_sem_venda(wn_linha As Integer) As Boolean
        Dim wn_i As Integer
        Dim wl_incluir As Boolean = True
        For wn_i = 0 To tbagrupado_vendedor.Rows.Count - 1
            With tbagrupado_vendedor.Rows(wn_i)
                ' Matching uses the seller code only. A seller found under any store counts as
                ' present, and no row is added.
                If .Item("cod_vendedor") = dsTabelas.Tables("vendedor").Rows(wn_linha).Item("codigo") Then
                    wl_incluir = False
                    Exit For
                End If
            End With
        Next
        If wl_incluir Then
            Dim wl_tem_permissao As Boolean = False
            If stUsuario.cod_loja = 0 Then
                wl_tem_permissao = True
            Else
                If dsTabelas.Tables("vendedor").Rows(wn_linha).Item("cod_loja") = stUsuario.cod_loja Then
                    wl_tem_permissao = True
                End If
            End If
            If wl_tem_permissao Then
                ' The new row copies the seller's store, code and type and zeroes every numeric
                ' column. The caller's later pass then gives it valor_PA 0 and looks up its goal.
                tbagrupado_vendedor.Rows.Add()
                With tbagrupado_vendedor.Rows(tbagrupado_vendedor.Rows.Count - 1)
                    .Item("qtde_total") = 0
                    .Item("qtde_vendas") = 0
                    .Item("valor_total") = 0
                    .Item("cod_loja") = dsTabelas.Tables("vendedor").Rows(wn_linha).Item("cod_loja")
                    .Item("cod_vendedor") = dsTabelas.Tables("vendedor").Rows(wn_linha).Item("codigo")
                    .Item("cod_tipo") = dsTabelas.Tables("vendedor").Rows(wn_linha).Item("cod_tipo")
                    .Item("valor_PA") = 0
                    .Item("meta") = 0
                    .Item("metaperiodo") = 0
                    .Item("metaperiodoreais") = 0
                    .Item("metaperiododif") = 0
                    .Item("pontos_total") = 0
                End With
            End If
        End If
        Return True
    End Function

End Class
