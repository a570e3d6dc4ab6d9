''' <summary>
''' Lists supplier defect groups, one row per group with its total cost, and lets the user either
''' hand a chosen group code back through stNFE or open it in frmDefeitoFornecedorIncluir. Each
''' query is described by six descriptor DataTables (tables, fields, joins, where, order, group).
''' These go to select_tabelas_padrao_unica, which runs in this process or through the web service
''' depending on wc_tipoacesso. carrega_dataset runs at load and fills the lookup tables that the
''' other methods reuse. filtrar_defeitos and filtrar_defeitos_codigo then replace only
''' tbDefeito_agrupado, which the selection and print handlers read by grid row.
''' </summary>
Public Class frmDefeitosFornecedorNFE
    ''' <summary>
    ''' Lookup tables are filled only by carrega_dataset and bound to their binding sources there.
    ''' The filter methods leave them as loaded, and navImprimir also uses tbFornecedor to look up
    ''' the supplier's name.
    ''' </summary>
    Dim tbDefeito_status As New DataTable
    Dim tbUsuario As New DataTable
    Dim tbFornecedor As New DataTable

    ''' <summary>
    ''' Holds the current result set behind DefeitoagrupadoBindingSource. Each query assigns a new
    ''' table returned by the data layer, and the selection and print handlers index into it by grid
    ''' row, so it must stay the table the grid is bound to.
    ''' </summary>
    Public tbDefeito_agrupado As New DataTable


    Private Sub frmDefeitosFornecedorNFE_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Restores the saved grid layout keyed by the form name; cmdSalvarLayout and
        ' cmdExcluirLayout use the same key.
        carregar_layout_grid(GridView1, Me.Name)

        ' Starts with the date filter active from one month ago up to today. carrega_dataset
        ' applies these two dates whatever optEmissao holds, so they must be set before it runs.
        optEmissao.EditValue = 1
        dtEmissao1.Enabled = True
        dtEmissao2.Enabled = True

        dtEmissao1.DateTime = Today.AddMonths(-1)
        dtEmissao2.DateTime = Today

        ' Status option 2 leaves LookUpEdit3 disabled and adds no status condition in
        ' carrega_dataset. Its preset value 1 is used only after the user switches optStatus to 1.
        optStatus.EditValue = 2
        LookUpEdit3.Enabled = False

        LookUpEdit3.EditValue = 1


        ' A failed initial load disposes the form at once, so the navigation buttons are enabled
        ' only after all four tables arrive.
        If Not carrega_dataset() Then
            Me.Dispose()

        Else
            liberar_bloquear_botoes(NavBarControl1)

        End If
    End Sub

    ''' <summary>
    ''' Builds the grouped defect query with the date range and the optional status filter, then
    ''' loads the three lookup tables and the result in one pass. On success it rebinds all four
    ''' binding sources and returns True. It returns False after showing an error when tb_Vazia
    ''' flags any table or a call throws.
    ''' </summary>
    Public Function carrega_dataset() As Boolean

        Dim wt_tabelas As New DataTable("tabelas")
        Dim wt_campos As New DataTable("campos")
        Dim wt_join As New DataTable("join")
        Dim wt_where As New DataTable("where")
        Dim wt_order As New DataTable("order")
        Dim wt_group As New DataTable("group")

        ' The six descriptor tables are created before any row is added; each inserir call below
        ' appends one clause fragment under the table alias.
        tabelas_SELECT_criar(wt_tabelas, wt_campos, wt_join, wt_where, wt_order, wt_group)

        tabelas_SELECT_inserirtabela(wt_tabelas, "defeito_agrupado", "defeito_agrupado", 0)

        ' The cost total per group is the sum over its items of quantity times the colour model's
        ' cost price. For example, items of 2 at 10.00 and 3 at 5.00 give 35.00.
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "sum(defeito_agrupado_item.qtde * modelo_cor.precocusto) as custototal")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.codigo")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.cod_fornecedor")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.dtemissao")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.usuario_emissao")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.cod_status")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.qtde_pares")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.chavecnpjfornecedor")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.cod_lojaemissao")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.tratativa")

        ' Because these are inner joins, a defect header with no items, or with items whose
        ' product or colour model has no match, yields no row at all.
        tabelas_SELECT_inserirjoin(wt_join, "defeito_agrupado", "inner join defeito_agrupado_item on defeito_agrupado.codigo=defeito_agrupado_item.cod_defeito")
        tabelas_SELECT_inserirjoin(wt_join, "defeito_agrupado", "inner join produto on defeito_agrupado_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(wt_join, "defeito_agrupado", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")


        ' Both bounds are inclusive and are taken straight from the date editors.
        tabelas_SELECT_inserirwhere(wt_where, "defeito_agrupado", "dtemissao", "Date", 0, dtEmissao1.DateTime, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(wt_where, "defeito_agrupado", "dtemissao", "Date", 0, dtEmissao2.DateTime, "", 0, False, "<=")

        ' Status is filtered only in option 1, using the value chosen in LookUpEdit3.
        If optStatus.EditValue = 1 Then
            tabelas_SELECT_inserirwhere(wt_where, "defeito_agrupado", "cod_status", "Int", LookUpEdit3.EditValue, Today, "", 0, False, "=")
        End If


        tabelas_SELECT_inserirorder(wt_order, "defeito_agrupado", "defeito_agrupado.codigo")

        ' Every selected column that is not aggregated is repeated in the group list, so the SUM
        ' collapses items into one row per header codigo. A field added to the select list must be
        ' added here too.
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.codigo")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.cod_fornecedor")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.dtemissao")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.usuario_emissao")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.cod_status")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.qtde_pares")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.chavecnpjfornecedor")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.cod_lojaemissao")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.tratativa")


        ' Clearing the tables in place first leaves any grid already bound to them empty if the
        ' load below fails or throws.
        tbDefeito_status.Rows.Clear()

        tbUsuario.Rows.Clear()
        tbFornecedor.Rows.Clear()

        tbDefeito_agrupado.Rows.Clear()
        Try


            exibir_aguardando()

            ' Access type D runs the data helpers in this process. Any other value sends the same
            ' calls, with the same descriptor tables, through the web service client returned by
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbDefeito_status = carrega_cadastro_padrao(wn_wregcliente, "defeito_status",
                                                           "codigo")

                tbUsuario = carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao",
                                                           "cod_loja", "descricao", "")

                tbFornecedor = dsFornecedor_fornecedor_resumo(wn_wregcliente)


                tbDefeito_agrupado = select_tabelas_padrao_unica(wn_wregcliente, wt_tabelas,
                                                      wt_campos, wt_where, wt_join, wt_order, wt_group)

            Else
                Dim WSSERVICE As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WSSERVICE = criar_obj_web(0)
                    tbDefeito_status = WSSERVICE.carrega_cadastro_padrao(wn_wregcliente, "defeito_status",
                                                       "codigo")

                    tbUsuario = WSSERVICE.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao",
                                                               "cod_loja", "descricao", "")

                    tbFornecedor = WSSERVICE.dsFornecedor_fornecedor_resumo(wn_wregcliente)


                    tbDefeito_agrupado = WSSERVICE.select_tabelas_padrao_unica(wn_wregcliente, wt_tabelas,
                                                        wt_campos, wt_where, wt_join, wt_order, wt_group)


            End If
            fechar_aguardando()


                ' All four tables must come back with data. An empty defect result, such as a date
                ' range with no records, is treated the same as a server failure and makes the
                ' load return False.
                If tb_Vazia(tbDefeito_status) Or tb_Vazia(tbUsuario) _
                    Or tb_Vazia(tbFornecedor) Or tb_Vazia(tbDefeito_agrupado) Then

                    erro_comum("Não foi possível carregar tabelas do Servidor.")

                    carrega_dataset = False
                Else
                ' The binding sources are repointed because each call above returned new DataTable
                ' objects rather than filling the existing ones.
                Me.DefeitostatusBindingSource1.DataSource = tbDefeito_status
                Me.UsuarioBindingSource.DataSource = tbUsuario
                Me.FornecedorBindingSource.DataSource = tbFornecedor
                Me.DefeitoagrupadoBindingSource.DataSource = tbDefeito_agrupado

                carrega_dataset = True
                End If


        Catch ex As Exception
            ' Closes the waiting indicator on the exception path as well, before the message is
            ' shown.
            fechar_aguardando()
            erro_comum(ex.Message)

            carrega_dataset = False

        End Try

    End Function

    Private Sub optEmissao_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optEmissao.SelectedIndexChanged
        ' The date editors are editable only while emission option 1 is selected; filtrar_defeitos
        ' reads the same option to decide whether to filter by date.
        dtEmissao1.Enabled = IIf(optEmissao.EditValue = 1, True, False)
        dtEmissao2.Enabled = IIf(optEmissao.EditValue = 1, True, False)
    End Sub

    Private Sub optStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optStatus.SelectedIndexChanged
        ' Follows the status option: LookUpEdit3 is usable only in option 1, the only case in
        ' which its value filters.
        LookUpEdit3.Enabled = IIf(optStatus.EditValue = 1, True, False)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_defeitos()
    End Sub

    ''' <summary>
    ''' Re-runs the grouped defect query with the current filter options and replaces only
    ''' tbDefeito_agrupado, leaving the lookup tables untouched. It returns True on success and
    ''' False after an error message.
    ''' </summary>
    Public Function filtrar_defeitos()

        Dim wl_filtraremissao As Boolean = False
        ' These wide default bounds never reach the query, because the date conditions are added
        ' only when wl_filtraremissao is set.
        Dim wdt_emissao1 As Date = "01/01/1980"
        Dim wdt_emissao2 As Date = "01/01/2075"

        If optEmissao.EditValue = 1 Then
            wl_filtraremissao = True
            wdt_emissao1 = dtEmissao1.DateTime
            wdt_emissao2 = dtEmissao2.DateTime
        End If

        ' Zero means no status filter. With option 1 selected and a status code of 0 in
        ' LookUpEdit3, no status condition is added either.
        Dim wn_status As Integer = 0
        If optStatus.EditValue = 1 Then
            wn_status = LookUpEdit3.EditValue
        End If


        ' Uses the same field, join, order and group lists as carrega_dataset, with only the where
        ' conditions differing. Any change to the query shape must be made in all three builders.
        Dim wt_tabelas As New DataTable("tabelas")
        Dim wt_campos As New DataTable("campos")
        Dim wt_join As New DataTable("join")
        Dim wt_where As New DataTable("where")
        Dim wt_order As New DataTable("order")
        Dim wt_group As New DataTable("group")

        tabelas_SELECT_criar(wt_tabelas, wt_campos, wt_join, wt_where, wt_order, wt_group)

        tabelas_SELECT_inserirtabela(wt_tabelas, "defeito_agrupado", "defeito_agrupado", 0)

        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "sum(defeito_agrupado_item.qtde * modelo_cor.precocusto) as custototal")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.codigo")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.cod_fornecedor")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.dtemissao")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.usuario_emissao")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.cod_status")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.qtde_pares")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.chavecnpjfornecedor")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.cod_lojaemissao")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.tratativa")

        tabelas_SELECT_inserirjoin(wt_join, "defeito_agrupado", "inner join defeito_agrupado_item on defeito_agrupado.codigo=defeito_agrupado_item.cod_defeito")
        tabelas_SELECT_inserirjoin(wt_join, "defeito_agrupado", "inner join produto on defeito_agrupado_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(wt_join, "defeito_agrupado", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")

        If wl_filtraremissao Then
            tabelas_SELECT_inserirwhere(wt_where, "defeito_agrupado", "dtemissao", "Date", 0, wdt_emissao1, "", 0, False, ">=")
            tabelas_SELECT_inserirwhere(wt_where, "defeito_agrupado", "dtemissao", "Date", 0, wdt_emissao2, "", 0, False, "<=")
        End If

        If wn_status <> 0 Then
            tabelas_SELECT_inserirwhere(wt_where, "defeito_agrupado", "cod_status", "Int", wn_status, Today, "", 0, False, "=")
        End If

        tabelas_SELECT_inserirorder(wt_order, "defeito_agrupado", "defeito_agrupado.codigo")

        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.codigo")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.cod_fornecedor")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.dtemissao")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.usuario_emissao")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.cod_status")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.qtde_pares")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.chavecnpjfornecedor")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.cod_lojaemissao")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.tratativa")

        ' Clearing the bound table before the call leaves the grid empty if the query fails or
        ' throws.
        tbDefeito_agrupado.Rows.Clear()
        Try

            If wc_tipoacesso = "D" Then
                tbDefeito_agrupado = select_tabelas_padrao_unica(wn_wregcliente, wt_tabelas,
                                         wt_campos, wt_where, wt_join, wt_order, wt_group)

            Else
                Dim WSSERVICE As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WSSERVICE = criar_obj_web(0)

                    tbDefeito_agrupado = WSSERVICE.select_tabelas_padrao_unica(wn_wregcliente, wt_tabelas,
                                                 wt_campos, wt_where, wt_join, wt_order, wt_group)

            End If
            fechar_aguardando()

                ' A filter that matches nothing is reported with the same server-failure message,
                ' and the grid stays empty.
                If tb_Vazia(tbDefeito_agrupado) Then

                    erro_comum("Não foi possível carregar tabelas do Servidor.")

                    filtrar_defeitos = False
                Else
                    Me.DefeitoagrupadoBindingSource.DataSource = tbDefeito_agrupado

                filtrar_defeitos = True
            End If


        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)

            filtrar_defeitos = False

        End Try

    End Function

    ''' <summary>
    ''' Loads the single defect group whose codigo equals wn_codigo, ignoring the date and status
    ''' options, and binds it to the grid. It returns True when a row is found and False after an
    ''' error message otherwise.
    ''' </summary>
    Public Function filtrar_defeitos_codigo(ByVal wn_codigo As Integer)

        Dim wt_tabelas As New DataTable("tabelas")
        Dim wt_campos As New DataTable("campos")
        Dim wt_join As New DataTable("join")
        Dim wt_where As New DataTable("where")
        Dim wt_order As New DataTable("order")
        Dim wt_group As New DataTable("group")

        tabelas_SELECT_criar(wt_tabelas, wt_campos, wt_join, wt_where, wt_order, wt_group)

        tabelas_SELECT_inserirtabela(wt_tabelas, "defeito_agrupado", "defeito_agrupado", 0)

        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "sum(defeito_agrupado_item.qtde * modelo_cor.precocusto) as custototal")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.codigo")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.cod_fornecedor")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.dtemissao")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.usuario_emissao")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.cod_status")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.qtde_pares")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.chavecnpjfornecedor")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.cod_lojaemissao")
        tabelas_SELECT_inserircampos(wt_campos, "defeito_agrupado", "defeito_agrupado.tratativa")

        tabelas_SELECT_inserirjoin(wt_join, "defeito_agrupado", "inner join defeito_agrupado_item on defeito_agrupado.codigo=defeito_agrupado_item.cod_defeito")
        tabelas_SELECT_inserirjoin(wt_join, "defeito_agrupado", "inner join produto on defeito_agrupado_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(wt_join, "defeito_agrupado", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")

        ' The code is the only condition, so a group outside the current date range still shows.
        tabelas_SELECT_inserirwhere(wt_where, "defeito_agrupado", "defeito_agrupado.codigo", "Int", wn_codigo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirorder(wt_order, "defeito_agrupado", "defeito_agrupado.codigo")

        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.codigo")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.cod_fornecedor")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.dtemissao")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.usuario_emissao")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.cod_status")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.qtde_pares")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.chavecnpjfornecedor")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.cod_lojaemissao")
        tabelas_SELECT_inserirgroup(wt_group, "defeito_agrupado", "defeito_agrupado.tratativa")

        tbDefeito_agrupado.Rows.Clear()
        Try

            If wc_tipoacesso = "D" Then
                tbDefeito_agrupado = select_tabelas_padrao_unica(wn_wregcliente, wt_tabelas,
                                         wt_campos, wt_where, wt_join, wt_order, wt_group)

            Else
                Dim WSSERVICE As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WSSERVICE = criar_obj_web(0)

                    tbDefeito_agrupado = WSSERVICE.select_tabelas_padrao_unica(wn_wregcliente, wt_tabelas,
                                                 wt_campos, wt_where, wt_join, wt_order, wt_group)

            End If
            fechar_aguardando()

                ' An unknown code yields no rows and is reported with the generic server message.
                If tb_Vazia(tbDefeito_agrupado) Then

                    erro_comum("Não foi possível carregar tabelas do Servidor.")

                    filtrar_defeitos_codigo = False
                Else
                    Me.DefeitoagrupadoBindingSource.DataSource = tbDefeito_agrupado

                filtrar_defeitos_codigo = True
            End If


        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)

            filtrar_defeitos_codigo = False

        End Try

    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        ' Does nothing unless linha_valida accepts the grid's current row.
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' The result of wn_linhadev is used directly as a row index into tbDefeito_agrupado, so
        ' the grid row must line up with the table's row order.
        With tbDefeito_agrupado.Rows(wn_linhadev(GridView1))
            ' The chosen group's codigo is handed over through stNFE.codtransferencia before the
            ' form is disposed.
            stNFE.codtransferencia = CInt(.Item("codigo"))

        End With
        Me.Dispose()
    End Sub


    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        If linha_valida(GridView1) Then
            With tbDefeito_agrupado.Rows(wn_linhadev(GridView1))
                ' Fills stDefeito and stFornecedor for frmDefeitoFornecedorIncluir with operation
                ' code P, confirma reset to False, and the supplier code from the row.
                stDefeito.confirma = False

                stDefeito.codigo = .Item("codigo")

                stDefeito.operacao = "P"

                stFornecedor.codigo = .Item("cod_fornecedor")

                ' The fantasy name comes from the tbFornecedor table cached at load, matched on
                ' the row's cod_fornecedor.
                stFornecedor.fantasia = find_dataset(tbFornecedor, "codigo", "fantasia", .Item("cod_fornecedor"))


            End With
            ' The dialog is shown modally, so this form waits until it closes.
            frmDefeitoFornecedorIncluir.ShowDialog()
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Convert.ToInt32 on the spin editor's Decimal value rounds half-way values to the nearest
        ' even number.
        filtrar_defeitos_codigo(System.Convert.ToInt32(spinTransferencia.Value))
    End Sub

    Private Sub spinTransferencia_KeyPress(sender As Object, e As KeyPressEventArgs) Handles spinTransferencia.KeyPress
        ' Pressing Enter in the spin editor runs the same lookup as SimpleButton2.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            filtrar_defeitos_codigo(System.Convert.ToInt32(spinTransferencia.Value))
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form without setting stNFE, unlike navSelecionar.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves the current column layout under the form name, the same key carregar_layout_grid
        ' reads at load.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
