''' <summary>
''' Calculates sales commissions for one store over a date range and totals them per salesperson. On
''' load, the store, salesperson and group lookups come either from WebServiceLocal (when
''' wc_tipoacesso is "D") or from the SOAP client returned by criar_obj_web(0), and the summary
''' table is prepared. The calculate button describes a two-result query as six spec tables and
''' receives dsComissoes with "venda_cabec" sale totals and "venda_item" per-group rows.
''' calcular_comissoes then walks the item rows, fills each row's share and commission, and
''' accumulates per-salesperson totals into tbResumo through incluir_no_resumo. The grids are bound
''' to both results only after this calculation.
''' </summary>
Public Class frmComissoesCalculos

    Dim tbLoja As New DataTable
    Dim tbVendedor As New DataTable
    Dim tbGrupo As New DataTable
    ''' <summary>
    ''' Holds the "venda_cabec" and "venda_item" tables from the last query; each calculation
    ''' replaces it with the service result.
    ''' </summary>
    Dim dsComissoes As New DataSet
    ''' <summary>
    ''' One row per salesperson, rebuilt from scratch by calcular_comissoes on every calculation.
    ''' </summary>
    Dim tbResumo As New DataTable

    Private Sub frmComissoesCalculos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        carregar_layout_grid(GridView2, Me.Name)
        ProgressBarControl1.Visible = False

        ' The period defaults to what primeiro_dia and ultimo_dia return for today.
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)

        ' If the lookups fail to load, the form disposes itself before the summary columns are
        ' created.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        Else

            ' Columns are added only on the first load so a repeated load does not try to add
            ' duplicate column names; their Single types match the CSng values passed to
            ' incluir_no_resumo.
            If tbResumo.Columns.Count = 0 Then

                tbResumo.Columns.Add("cod_vendedor", GetType(Integer))
                tbResumo.Columns.Add("total_venda", GetType(Single))
                tbResumo.Columns.Add("total_bccomissao", GetType(Single))
                tbResumo.Columns.Add("total_comissao", GetType(Single))
            Else

                tbResumo.Rows.Clear()

            End If


        End If

    End Sub

    ''' <summary>
    ''' Returns False on an empty table or any exception, which makes the Load handler close the
    ''' form.
    ''' </summary>
    Function carrega_dataset() As Boolean

        tbLoja.Rows.Clear()
        tbVendedor.Rows.Clear()
        tbGrupo.Rows.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then

                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbVendedor = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "vendedor", "descricao")
                tbGrupo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client actually used is the one criar_obj_web(0) returns.
                ws = criar_obj_web(0)
                tbLoja = ws.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbVendedor = ws.carrega_cadastro_padrao(wn_wregcliente, "vendedor", "descricao")
                tbGrupo = ws.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")

            End If
            fechar_aguardando()

            ' All three lookups are required; the waiting indicator has already been closed, so
            ' the error message is not hidden behind it.
            If tb_Vazia(tbLoja) Or tb_Vazia(tbVendedor) Or tb_Vazia(tbGrupo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Preselects the first store so the calculate button always has a cod_loja to filter
            ' on.
            LookUpEdit2.EditValue = tbLoja.Rows(0).Item("codigo")

            LojaresumoBindingSource.DataSource = tbLoja
            VendedorBindingSource.DataSource = tbVendedor
            GrupoBindingSource.DataSource = tbGrupo
            Return True
        Catch ex As Exception
            ' The indicator is also closed here because the exception may come between
            ' exibir_aguardando and fechar_aguardando.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        Dim wn_dtinicio As Date
        Dim wn_dtfinal As Date
        Dim wn_codloja As Integer

        ' Time parts are dropped so both date bounds are compared as plain day values from the
        ' pickers.
        wn_dtinicio = data_sem_hora(dtInicio.DateTime)
        wn_dtfinal = data_sem_hora(dtFinal.DateTime)
        wn_codloja = LookUpEdit2.EditValue

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbGroup As New DataTable("group")

        ' Each spec row is tagged with the result table it belongs to, which is why the same
        ' filters are added once for "venda_cabec" and once for "venda_item".
        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tborder, tbGroup)

        'tabela precipal ***********
        tabelas_SELECT_inserirtabela(tbTabelas, "venda_cabec", "venda_cabec", 0)

        ' The "venda_cabec" result has one row per sale with total_item = sum of qtde ×
        ' precoliquido. retorna_valor_itens reads this value as the denominator of each group's
        ' share.
        tabelas_SELECT_inserircampos(tbCampos, "venda_cabec", "venda_cabec.codigo")
        tabelas_SELECT_inserircampos(tbCampos, "venda_cabec", "venda_cabec.bccomissao")
        tabelas_SELECT_inserircampos(tbCampos, "venda_cabec", "sum(venda_item.qtde * venda_item.precoliquido) as total_item")

        ' Both results filter qtde > 0 with the same store and dates, so the group totals add up
        ' to the sale total they are divided by.
        tabelas_SELECT_inserirwhere(tbWhere, "venda_cabec", "venda_item.qtde", "Int", 0, Today, "", 0, False, ">")
        tabelas_SELECT_inserirwhere(tbWhere, "venda_cabec", "venda_cabec.cod_loja", "Int", wn_codloja, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(tbWhere, "venda_cabec", "venda_cabec.dtvenda", "Date", 0, wn_dtinicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tbWhere, "venda_cabec", "venda_cabec.dtvenda", "Date", 0, wn_dtfinal, "", 0, False, "<=")

        tabelas_SELECT_inserirjoin(tbJoin, "venda_cabec", "inner join venda_item on venda_cabec.codigo=venda_item.cod_venda")
        tabelas_SELECT_inserirgroup(tbGroup, "venda_cabec", "venda_cabec.codigo")
        tabelas_SELECT_inserirgroup(tbGroup, "venda_cabec", "venda_cabec.bccomissao")

        tabelas_SELECT_inserirtabela(tbTabelas, "venda_item", "venda_item", 0)

        tabelas_SELECT_inserircampos(tbCampos, "venda_item", "venda_item.cod_venda")
        ' The "venda_item" result has one row per sale and product group (with the other grouped
        ' columns) and that group's total_item.
        tabelas_SELECT_inserircampos(tbCampos, "venda_item", "modelo.cod_grupo")
        tabelas_SELECT_inserircampos(tbCampos, "venda_item", "grupo.comissaogrupo")
        tabelas_SELECT_inserircampos(tbCampos, "venda_item", "vlliquido")
        tabelas_SELECT_inserircampos(tbCampos, "venda_item", "bccomissao")
        tabelas_SELECT_inserircampos(tbCampos, "venda_item", "cod_vendedor")
        tabelas_SELECT_inserircampos(tbCampos, "venda_item", "pedido")
        tabelas_SELECT_inserircampos(tbCampos, "venda_item", "dtvenda")
        tabelas_SELECT_inserircampos(tbCampos, "venda_item", "sum(venda_item.qtde * venda_item.precoliquido) as total_item")
        ' Zero placeholder columns give calcular_comissoes a place to write its results.
        tabelas_SELECT_inserircampos(tbCampos, "venda_item", "cast(0 as decimal) as percentual_item")
        tabelas_SELECT_inserircampos(tbCampos, "venda_item", "cast(0 as decimal) as comissao_apurada")

        tabelas_SELECT_inserirjoin(tbJoin, "venda_item", "inner join venda_cabec on venda_cabec.codigo=venda_item.cod_venda")
        ' The join chain item → produto → modelo_cor → modelo → grupo is what brings comissaogrupo
        ' onto each row.
        tabelas_SELECT_inserirjoin(tbJoin, "venda_item", "inner join produto on venda_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "venda_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "venda_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "venda_item", "inner join grupo on modelo.cod_grupo=grupo.codigo")

        tabelas_SELECT_inserirwhere(tbWhere, "venda_item", "venda_item.qtde", "Int", 0, Today, "", 0, False, ">")
        tabelas_SELECT_inserirwhere(tbWhere, "venda_item", "venda_cabec.cod_loja", "Int", wn_codloja, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(tbWhere, "venda_item", "venda_cabec.dtvenda", "Date", 0, wn_dtinicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tbWhere, "venda_item", "venda_cabec.dtvenda", "Date", 0, wn_dtfinal, "", 0, False, "<=")

        ' Ordering by cod_venda is required: calcular_comissoes finds the first row of each sale
        ' by comparing it with the previous row.
        tabelas_SELECT_inserirorder(tborder, "venda_item", "cod_venda")
        tabelas_SELECT_inserirgroup(tbGroup, "venda_item", "venda_item.cod_venda")
        tabelas_SELECT_inserirgroup(tbGroup, "venda_item", "vlliquido")
        tabelas_SELECT_inserirgroup(tbGroup, "venda_item", "bccomissao")
        tabelas_SELECT_inserirgroup(tbGroup, "venda_item", "cod_vendedor")
        tabelas_SELECT_inserirgroup(tbGroup, "venda_item", "pedido")
        tabelas_SELECT_inserirgroup(tbGroup, "venda_item", "dtvenda")
        tabelas_SELECT_inserirgroup(tbGroup, "venda_item", "modelo.cod_grupo")
        tabelas_SELECT_inserirgroup(tbGroup, "venda_item", "grupo.comissaogrupo")

        dsComissoes.Tables.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then

                dsComissoes = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tborder, tbGroup)

            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsComissoes = ws.select_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tborder, tbGroup)
            End If
            fechar_aguardando()

            ' A result with no tables stops here, before calcular_comissoes indexes tables by
            ' name.
            If dsComissoes.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ' Runs before binding so the grids show the filled percentual_item and
            ' comissao_apurada columns.
            calcular_comissoes()


            GridView2.CollapseAllGroups()
            GridView2.RefreshEditor(True)
            ComissoescalculoBindingSource.DataSource = dsComissoes.Tables("venda_item")
            ComissoesBindingSource.DataSource = tbResumo

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Exit Sub
        End Try


    End Sub

    Function calcular_comissoes() As Boolean

        Dim i As Integer

        Dim wn_total_itens As Single
        Dim wn_percentual_item As Double
        Dim wn_comissao_calculada As Double

        ProgressBarControl1.Visible = True
        ProgressBarControl1.EditValue = 0
        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.Properties.PercentView = True
        ' Maximum equals the row count, so one PerformStep per row ends exactly at 100%.
        ProgressBarControl1.Properties.Maximum = dsComissoes.Tables("venda_item").Rows.Count
        ProgressBarControl1.Properties.Minimum = 0

        ' Clearing first stops a repeated click from adding onto the previous totals.
        tbResumo.Rows.Clear()

        For i = 0 To dsComissoes.Tables("venda_item").Rows.Count - 1

            With dsComissoes.Tables("venda_item").Rows(i)

                ' Rows are ordered by cod_venda; only the first group row of a sale adds its value
                ' and base to the summary.
                Dim wl_primeira_linha As Boolean = (i = 0) OrElse CInt(dsComissoes.Tables("venda_item").Rows(i - 1).Item("cod_venda")) <> CInt(.Item("cod_venda"))

                ' When bccomissao is zero, the row keeps its zero share and commission and
                ' contributes only its sale value.
                If .Item("bccomissao") <> 0 Then

                    ' Example: sale total 200 and group total_item 50 give a share of 25; with
                    ' bccomissao 120 and comissaogrupo 5, the commission is 120 × 25 / 100 = 30,
                    ' then 30 × 5 / 100 = 1.5.
                    wn_total_itens = retorna_valor_itens(.Item("cod_venda"))
                    wn_percentual_item = retorna_coeficiente(wn_total_itens, .Item("total_item"))
                    wn_comissao_calculada = retorna_comissao_calculada(.Item("bccomissao"), wn_percentual_item, .Item("comissaogrupo"))

                    .Item("percentual_item") = wn_percentual_item
                    .Item("comissao_apurada") = wn_comissao_calculada
                    ' vlliquido and bccomissao are per-sale values repeated on every group row of
                    ' that sale. Passing them only on the sale's first row counts each sale once,
                    ' while each row's own commission is always added.
                    incluir_no_resumo(.Item("cod_vendedor"), If(wl_primeira_linha, CSng(.Item("vlliquido")), 0), If(wl_primeira_linha, CSng(.Item("bccomissao")), 0), wn_comissao_calculada)

                Else
                    incluir_no_resumo(.Item("cod_vendedor"), If(wl_primeira_linha, CSng(.Item("vlliquido")), 0), 0, 0)
                End If

            End With
            ProgressBarControl1.PerformStep()
            ' Update repaints the bar because the loop runs on the UI thread.
            ProgressBarControl1.Update()
        Next

        tbResumo.AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Finds the salesperson's row by linear search, then either creates it with the given values
    ''' or adds them to the existing totals. It always returns True.
    ''' </summary>
    Function incluir_no_resumo(wn_codvendedor As Integer, wn_vendas As Single, wn_bc As Single, wn_comissao As Double) As Boolean

        Dim i As Integer = -1

        For j As Integer = 0 To tbResumo.Rows.Count - 1

            With tbResumo.Rows(j)

                If .Item("cod_vendedor") = wn_codvendedor Then
                    i = j
                    Exit For
                End If

            End With

        Next

        If i = -1 Then

            ' Adds an empty row, which is then filled through its index at the end of the
            ' collection.
            tbResumo.Rows.Add()
            i = tbResumo.Rows.Count - 1

            With tbResumo.Rows(i)
                .Item("cod_vendedor") = wn_codvendedor
                .Item("total_venda") = wn_vendas
                .Item("total_bccomissao") = wn_bc
                .Item("total_comissao") = wn_comissao
            End With

        Else
            With tbResumo.Rows(i)

                .Item("total_venda") += wn_vendas
                .Item("total_bccomissao") += wn_bc
                .Item("total_comissao") += wn_comissao

            End With

        End If

        Return True
    End Function

    ''' <summary>
    ''' Scans "venda_cabec" for the sale. If no row matches, it returns 0, which makes
    ''' retorna_coeficiente return 0; if several rows match, the last one wins.
    ''' </summary>
    Function retorna_valor_itens(wn_codigovenda As Integer) As Single
        Dim wn_retorno As Single = 0

        For i As Integer = 0 To dsComissoes.Tables("venda_cabec").Rows.Count - 1

            With dsComissoes.Tables("venda_cabec").Rows(i)

                If .Item("codigo") = wn_codigovenda Then
                    wn_retorno = .Item("total_item")
                End If

            End With

        Next

        Return wn_retorno

    End Function

    ''' <summary>
    ''' Gives the smaller value as a percentage of the larger, e.g. 50 of 200 → 25. A non-positive
    ''' larger value yields 0 instead of dividing by zero.
    ''' </summary>
    Function retorna_coeficiente(wn_valormaior As Double, wn_valormenor As Double) As Double

        Dim wn_retorno As Double

        wn_retorno = 0

        If wn_valormaior > 0 Then
            wn_retorno = (wn_valormenor * 100) / wn_valormaior
        End If

        Return wn_retorno

    End Function

    ''' <summary>
    ''' Applies two percentages in turn: first the item share to the base, then the group rate to
    ''' that result.
    ''' </summary>
    Function retorna_comissao_calculada(wn_bc As Double, wn_percentualitem As Double, wn_comissao As Single) As Double
        Dim wn_retorno As Double = 0

        wn_retorno = (wn_bc * wn_percentualitem) / 100
        wn_retorno = (wn_retorno * wn_comissao) / 100

        Return wn_retorno

    End Function

    Private Sub navConfigurar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConfigurar.LinkClicked
        ' comissaogrupo is read by the query, so rates shown in the grid reflect changes only
        ' after the calculation is run again.
        frmComissaoGrupo.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints GridControl1/GridView1 with the selected period in the title, while the layout
        ' buttons work on GridView2.
        botao_imprimir(Me.GridControl1, Me.GridView1, "Relatório de Comissões por Grupo - Período " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Layouts are stored under the form's name, the same key the Load handler uses to restore
        ' GridView2.
        salvar_layout_grid(GridView2, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
