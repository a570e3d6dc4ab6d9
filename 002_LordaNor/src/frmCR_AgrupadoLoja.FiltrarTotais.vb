' Builds a per-store sales report with optional monthly targets and a comparison against an
' earlier period. The search handler validates the hour, group and gender filters and turns the
' checked lists into code tables. It then loads the period rows, and the targets and
' earlier-period rows when needed, either by local calls or through the web client depending on
' wc_tipoacesso. Per-row averages, target and comparison columns are derived before binding to the
' grid. The grid's custom footers rebuild ratios from other columns' totals, kept in form-level
' fields between summary stages, and the remaining handlers print, close, and save or delete the
' grid layout.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Extensions
Imports DevExpress.Utils
Imports DevExpress.Data
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Math
Partial Public Class frmCR_AgrupadoLoja
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs in a fixed order: validate, build filter tables, empty old results, fetch, check,
    ''' derive columns, bind. Every validation failure exits before the bound tables are touched, so
    ''' the previous report stays visible.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        ' validar campos de data
        If optHora.EditValue = 1 Then
            ' Hours are required only when optHora is 1; an empty box shows a message and moves
            ' focus to it.
            If Me.hrInicio.Text = "" Then
                mensagem("Atenção!", "Informe o horário inicial da consulta.")
                Me.hrInicio.Focus()
                Exit Sub
            End If

            If Me.hrFinal.Text = "" Then
                mensagem("Atenção!", "Informe o horário final da consulta.")
                Me.hrFinal.Focus()
                Exit Sub
            End If
        End If

        Dim wc_hora_inicio As String = ""
        Dim wc_hora_fim As String = ""

        If optHora.EditValue = 1 Then
            ' Seconds are appended so the range covers the whole final minute. For example, 08:00
            ' and 17:30 become 08:00:00 and 17:30:59. When optHora is not 1, both strings stay
            ' empty.
            wc_hora_inicio = hrInicio.Text & ":00"
            wc_hora_fim = hrFinal.Text & ":59"
        End If

        Dim i As Integer

        Dim wn_meses_vendas As Boolean = False

        ' Month and year come from the start date only and select which month's store targets are
        ' loaded.
        Dim mes As Integer = dtInicio.DateTime.Month
        Dim ano As Integer = dtInicio.DateTime.Year

        If dtInicio.DateTime.Month = dtFinal.DateTime.Month And dtInicio.DateTime.Year = dtFinal.DateTime.Year And dtInicio.DateTime.Day = 1 And ultimo_dia(dtInicio.DateTime) = dtFinal.DateTime Then
            wn_meses_vendas = True
        End If

        ' Targets are loaded whenever both dates fall in the same month and year. For a range
        ' crossing months, tbmetas_loja is emptied further down instead.
        If dtInicio.DateTime.Month = dtFinal.DateTime.Month And dtInicio.DateTime.Year = dtFinal.DateTime.Year Then
            wn_meses_vendas = True
        End If

        ' Brand and seller stay 0 unless their radio group is 1, in which case the lookup's
        ' selected value is used.
        Dim wn_marca As Integer = 0
        Dim wn_fornecedor As Integer = 0
        Dim wn_pessoa_vendedora As Integer = 0

        If RadioGroup1.EditValue = 1 Then

            wn_marca = LookUpEdit1.EditValue

        End If

        If RadioGroup3.EditValue = 1 Then

            wn_pessoa_vendedora = LookUpEdit3.EditValue

        End If

        ' Stays "T" unless a strict subset of groups is checked, which switches it to "V". The
        ' code table is sent only in the "V" case.
        Dim wc_grupos As String = "T"

        Dim wn_contagem_grupo As Integer = 0

        Dim dtGrupos As New DataTable("grupos")
        dtGrupos.Columns.Add("codigo", GetType(Integer))

        ' realiza a validação da quantidade de grupos selecionados
        For i = 0 To cmbGrupo.Properties.Items.Count - 1
            ' Item i of the check list is matched to row i of the "grupo" table, so the list must
            ' keep the same order as that table.
            If cmbGrupo.Properties.Items.Item(i).CheckState = CheckState.Checked Then

                dtGrupos.Rows.Add()
                dtGrupos.Rows(dtGrupos.Rows.Count - 1).Item("codigo") = dsTabelas.Tables("grupo").Rows(i).Item("codigo")

                wn_contagem_grupo = wn_contagem_grupo + 1
            End If
        Next


        ' With RadioGroup2 at 1, at least one group must be checked, and checking every group
        ' counts as no filter. For example, 3 of 10 checked gives "V" with 3 codes, while 10 of 10
        ' gives "T".
        If RadioGroup2.EditValue = 1 Then
            If wn_contagem_grupo = 0 Then
                mensagem("Atenção!", "Escolha pelo menos 1 grupo.")
                Exit Sub
            End If

            If wn_contagem_grupo <> dsTabelas.Tables("grupo").Rows.Count Then
                wc_grupos = "V"
            End If
        End If

        If wc_grupos = "T" Then
            ' Emptied so that an all-groups choice, or RadioGroup2 not being 1, sends an empty
            ' table even when boxes are ticked.
            dtGrupos.Rows.Clear()
        End If
        'fim select grupos


        Dim wc_generos As String = "T"
        Dim wn_contagem_genero As Integer = 0

        Dim dtGeneros As New DataTable("generos")
        dtGeneros.Columns.Add("codigo", GetType(Integer))

        'Select itens generos
        For i = 0 To cmbGenero.Properties.Items.Count - 1
            ' Same scheme as groups: check-list index i is read from row i of the "genero" table.
            If cmbGenero.Properties.Items.Item(i).CheckState = CheckState.Checked Then

                dtGeneros.Rows.Add()
                dtGeneros.Rows(dtGeneros.Rows.Count - 1).Item("codigo") = dsTabelas.Tables("genero").Rows(i).Item("codigo")

                wn_contagem_genero = wn_contagem_genero + 1
            End If
        Next


        ' Gender filter follows the group rules with optGenero: none checked is refused, all
        ' checked is treated as "T".
        If optGenero.EditValue = 1 Then
            If wn_contagem_genero = 0 Then
                mensagem("Atenção!", "Escolha pelo menos 1 gênero.")
                Exit Sub
            End If

            If wn_contagem_genero <> dsTabelas.Tables("genero").Rows.Count Then
                wc_generos = "V"
            End If
        End If

        If wc_generos = "T" Then
            dtGeneros.Rows.Clear()
        End If

        ' Both ranges go through data_sem_hora; time of day is filtered only through the hour
        ' strings built above.
        Dim dtIniPer As Date = data_sem_hora(dtInicio.DateTime)
        Dim dtFimPer As Date = data_sem_hora(dtFinal.DateTime)

        Dim dtIniPerAnterior As Date = data_sem_hora(dtInicioAnterior.DateTime)
        Dim dtFimPerAnterior As Date = data_sem_hora(dtFinalAnterior.DateTime)

        ' These objects are still bound to the grid from a previous run, so clearing them empties
        ' the display before the new tables replace the references.
        tbagrupado_loja.Rows.Clear()
        tbanterior.Rows.Clear()

        Try

            ' The waiting screen is closed right after the fetch, again on each early exit, and in
            ' the Catch block.
            exibir_aguardando()

            If wn_meses_vendas = True Then

                ' When wc_tipoacesso is "D", the local function is called; otherwise the
                ' same-named method runs on the web client.
                If wc_tipoacesso = "D" Then
                    tbmetas_loja = dsVenda_metas_loja_mes_ano(wn_wregcliente, mes, ano)
                Else

                    Dim webLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    ' The client created with New is replaced by the one returned from
                    ' criar_obj_web(0), and only that one is used.
                    webLordaNor = criar_obj_web(0)

                    tbmetas_loja = webLordaNor.dsVenda_metas_loja_mes_ano(wn_wregcliente, mes, ano)

                End If

            Else
                ' Outside a single month, the existing target table is emptied rather than
                ' reloaded, so each store's meta lookup runs against no rows.
                tbmetas_loja.Rows.Clear()
            End If

            'CARREGANDO DADOS DO PERÍODO
            If wc_tipoacesso = "D" Then
                ' The earlier period uses exactly the same filters, store and options; only the
                ' dates differ, so the two tables are comparable store by store.
                tbagrupado_loja = dsCR_agrupado_loja_marca_grupo_base_zero(wn_wregcliente, dtIniPer, dtFimPer, wn_marca, wn_pessoa_vendedora, wc_grupos, dtGrupos, wc_generos, dtGeneros, wc_hora_inicio, wc_hora_fim, stUsuario.cod_loja, optBaseZero.EditValue, Me.optVendasCashback.EditValue)

                If optComparar.EditValue = 2 Then
                    tbanterior = dsCR_agrupado_loja_marca_grupo_base_zero(wn_wregcliente, dtIniPerAnterior, dtFimPerAnterior, wn_marca, wn_pessoa_vendedora, wc_grupos, dtGrupos, wc_generos, dtGeneros, wc_hora_inicio, wc_hora_fim, stUsuario.cod_loja, optBaseZero.EditValue, Me.optVendasCashback.EditValue)
                End If
            Else

                Dim webLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webLordaNor = criar_obj_web(0)

                tbagrupado_loja = webLordaNor.dsCR_agrupado_loja_marca_grupo_base_zero(wn_wregcliente, dtIniPer, dtFimPer, wn_marca, wn_pessoa_vendedora, wc_grupos, dtGrupos, wc_generos, dtGeneros, wc_hora_inicio, wc_hora_fim, stUsuario.cod_loja, optBaseZero.EditValue, Me.optVendasCashback.EditValue)

                If optComparar.EditValue = 2 Then
                    tbanterior = webLordaNor.dsCR_agrupado_loja_marca_grupo_base_zero(wn_wregcliente, dtIniPerAnterior, dtFimPerAnterior, wn_marca, wn_pessoa_vendedora, wc_grupos, dtGrupos, wc_generos, dtGeneros, wc_hora_inicio, wc_hora_fim, stUsuario.cod_loja, optBaseZero.EditValue, Me.optVendasCashback.EditValue)

                End If

            End If

            fechar_aguardando()

            ' An empty result aborts the report with an error message. When comparing, an empty
            ' earlier-period table aborts it as well.
            If tb_Vazia(tbagrupado_loja) Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            If optComparar.EditValue = 2 Then

                If tb_Vazia(tbanterior) Then
                    fechar_aguardando()
                    erro_comum("Não foi possível processar consulta. Dados anteriores")
                    Exit Sub
                End If

            End If

            ' valor_PA is items per sale, qtde_total / qtde_vendas. For example, 150 items over 60
            ' sales gives 2.5; zero sales gives 0 instead of dividing.
            For i = 0 To tbagrupado_loja.Rows.Count - 1
                With (tbagrupado_loja.Rows(i))

                    If .Item("qtde_vendas") = 0 Then
                        .Item("valor_PA") = 0
                    Else
                        .Item("valor_PA") = .Item("qtde_total") / .Item("qtde_vendas")

                    End If

                End With

            Next

            For i = 0 To tbagrupado_loja.Rows.Count - 1
                With (tbagrupado_loja.Rows(i))

                    ' Each store's meta is looked up by cod_loja in tbmetas_loja, through
                    ' find_dataset_dec.
                    .Item("meta") = find_dataset_dec(tbmetas_loja, "cod_loja", "meta_loja", .Item("cod_loja"))

                End With

            Next

            ' Comparison columns are filled only when optComparar is 2, by row index through
            ' preencher_ano_anterior.
            If optComparar.EditValue = 2 Then
                For i = 0 To tbagrupado_loja.Rows.Count - 1
                    With (tbagrupado_loja.Rows(i))

                        preencher_ano_anterior(i)

                    End With
                Next
            End If

            ' Accepting changes marks the derived values as original before the table is handed to
            ' the binding source.
            tbagrupado_loja.AcceptChanges()

            AgrupadolojaBindingSource.DataSource = tbagrupado_loja

            metaBindingSource1.DataSource = tbmetas_loja

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Fills the comparison columns of one current row from tbanterior. It starts by setting
    ''' vendacompara to the whole current sale, so a store missing from the earlier period shows its
    ''' full sale as the difference. Every earlier-period row with the same cod_loja overwrites the
    ''' columns, so with duplicates the last match wins. Always returns True.
    ''' </summary>
    Public Function preencher_ano_anterior(wn_linha As Integer) As Boolean


        tbagrupado_loja.Rows(wn_linha).Item("vendacompara") = tbagrupado_loja.Rows(wn_linha).Item("valor_total")

        For I As Integer = 0 To tbanterior.Rows.Count - 1

            With (tbanterior.Rows(I))

                If .Item("cod_loja") = tbagrupado_loja.Rows(wn_linha).Item("cod_loja") Then

                    tbagrupado_loja.Rows(wn_linha).Item("custoanterior") = .Item("custo_total")

                    tbagrupado_loja.Rows(wn_linha).Item("vendaanterior") = .Item("valor_total")

                    ' Earlier result is earlier sales minus earlier cost.
                    tbagrupado_loja.Rows(wn_linha).Item("resultadoanterior") = .Item("valor_total") - .Item("custo_total")

                    ' crescimento is the percent change of the current result against the earlier
                    ' one. For example, current 1200 - 800 = 400 against an earlier 250 gives 400
                    ' * 100 / 250 - 100 = 60. A zero earlier result gives 0.
                    Dim wn_aux As Double = tbagrupado_loja.Rows(wn_linha).Item("valor_total") - tbagrupado_loja.Rows(wn_linha).Item("custo_total")

                    If tbagrupado_loja.Rows(wn_linha).Item("resultadoanterior") = 0 Then
                        wn_aux = 0
                    Else
                        wn_aux = wn_aux * 100
                        wn_aux = wn_aux / tbagrupado_loja.Rows(wn_linha).Item("resultadoanterior")
                        wn_aux = wn_aux - 100
                    End If
                    tbagrupado_loja.Rows(wn_linha).Item("crescimento") = wn_aux

                    ' vendacompara becomes the sales difference, and resultadovenda the percent
                    ' change of sales. For example, 5000 now against 4000 before gives 5000 * 100
                    ' / 4000 - 100 = 25. Zero earlier sales give 0.
                    tbagrupado_loja.Rows(wn_linha).Item("vendacompara") = tbagrupado_loja.Rows(wn_linha).Item("valor_total") - tbagrupado_loja.Rows(wn_linha).Item("vendaanterior")

                    If tbagrupado_loja.Rows(wn_linha).Item("vendaanterior") = 0 Then
                        wn_aux = 0
                    Else
                        wn_aux = tbagrupado_loja.Rows(wn_linha).Item("valor_total")

                        wn_aux = wn_aux * 100
                        wn_aux = wn_aux / tbagrupado_loja.Rows(wn_linha).Item("vendaanterior")
                        wn_aux = wn_aux - 100
                    End If

                    tbagrupado_loja.Rows(wn_linha).Item("resultadovenda") = wn_aux

                End If

            End With

        Next

        Return True

    End Function

    ''' <summary>
    ''' The print title names only the brand or the group choice. When RadioGroup1 is 1, the brand
    ''' wins even if a group filter is also set; gender and seller filters are not mentioned.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        If RadioGroup1.EditValue = 2 And RadioGroup2.EditValue = 2 Then
            botao_imprimir(GridControl1, GridView1, "Vendas Agrupado por Loja - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), True)
        Else

            If RadioGroup1.EditValue = 1 Then
                botao_imprimir(GridControl1, GridView1, "Vendas Agrupado por Loja - Marca: " & LookUpEdit1.Text & " - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), True)
            Else
                botao_imprimir(GridControl1, GridView1, "Vendas Agrupado por Loja - Grupo: " & cmbGrupo.Text & " - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), True)
            End If

        End If

    End Sub

    ''' <summary>
    ''' The total-footer item's Tag selects a formula. Each formula reads other columns' footer
    ''' SummaryValue totals instead of row values, so those columns need their own total summaries.
    ''' The Calculate stage, raised per row, recomputes the same ratio each time; Start resets the
    ''' form-level field and Finalize publishes it.
    ''' </summary>
    Private Sub GridView1_CustomSummaryCalculate(sender As Object, e As CustomSummaryEventArgs) Handles GridView1.CustomSummaryCalculate

        ' The summary ID is the value of the corresponding Tag property
        If e.IsTotalSummary Then
            Select Case Convert.ToInt32(e.Item.Tag)

                Case 1
                    ' calculo total ticket médio
                    Select Case e.SummaryProcess
                        Case CustomSummaryProcess.Start
                            totticket = 0
                        Case CustomSummaryProcess.Calculate
                            If GridView1.Columns.Item("qtde_vendas").SummaryItem.SummaryValue <> 0 Then
                                ' Average ticket is total sales / number of sales. For example,
                                ' 30000 / 600 gives 50.
                                totticket = GridView1.Columns.Item("valor_total").SummaryItem.SummaryValue / GridView1.Columns.Item("qtde_vendas").SummaryItem.SummaryValue
                            End If
                        Case CustomSummaryProcess.Finalize
                            e.TotalValue = totticket
                    End Select

                Case 2
                    ' calculo total médio peça
                    Select Case e.SummaryProcess
                        Case CustomSummaryProcess.Start
                            totpa = 0
                        Case CustomSummaryProcess.Calculate
                            If GridView1.Columns.Item("qtde_vendas").SummaryItem.SummaryValue <> 0 Then
                                ' Items per sale for the whole grid, taken from totals rather than
                                ' averaging the rows' valor_PA.
                                totpa = Me.GridView1.Columns.Item("qtde_total").SummaryItem.SummaryValue / Me.GridView1.Columns.Item("qtde_vendas").SummaryItem.SummaryValue
                            End If

                        Case CustomSummaryProcess.Finalize
                            e.TotalValue = totpa
                    End Select

                Case 3
                    ' calculo total tmeta
                    Select Case e.SummaryProcess
                        Case CustomSummaryProcess.Start
                            totmeta = 0
                        Case CustomSummaryProcess.Calculate
                            If GridView1.Columns.Item("meta").SummaryItem.SummaryValue <> 0 Then
                                ' Percent of target reached. For example, 45000 sold against a
                                ' 50000 meta gives 90.
                                totmeta = (100 * GridView1.Columns.Item("valor_total").SummaryItem.SummaryValue) / GridView1.Columns.Item("meta").SummaryItem.SummaryValue
                            End If

                        Case CustomSummaryProcess.Finalize
                            e.TotalValue = totmeta
                    End Select

                Case 4
                    'calculo markup
                    Select Case e.SummaryProcess
                        Case CustomSummaryProcess.Start
                            totmarkup = 0
                        Case CustomSummaryProcess.Calculate
                            If GridView1.Columns.Item("custo_total").SummaryItem.SummaryValue <> 0 Then
                                ' Markup as a plain ratio of sales to cost. For example, 30000 /
                                ' 20000 gives 1.5.
                                totmarkup = GridView1.Columns.Item("valor_total").SummaryItem.SummaryValue / GridView1.Columns.Item("custo_total").SummaryItem.SummaryValue
                            End If

                        Case CustomSummaryProcess.Finalize
                            e.TotalValue = totmarkup
                    End Select

                Case 5
                    'calculo totmargem
                    Select Case e.SummaryProcess
                        Case CustomSummaryProcess.Start
                            totmargem = 0
                        Case CustomSummaryProcess.Calculate
                            If GridView1.Columns.Item("valor_total").SummaryItem.SummaryValue <> 0 Then
                                ' Margin percent. For example, (1 - 20000 / 30000) * 100 is about
                                ' 33.33.
                                totmargem = (1 - (GridView1.Columns.Item("custo_total").SummaryItem.SummaryValue / GridView1.Columns.Item("valor_total").SummaryItem.SummaryValue)) * 100
                            End If

                        Case CustomSummaryProcess.Finalize
                            e.TotalValue = totmargem
                    End Select

                Case 6
                    'calculo totmedia peça
                    Select Case e.SummaryProcess
                        Case CustomSummaryProcess.Start
                            totmediapeca = 0
                        Case CustomSummaryProcess.Calculate
                            If GridView1.Columns.Item("qtde_total").SummaryItem.SummaryValue <> 0 Then
                                ' Average price per item: sales total divided by item total.
                                totmediapeca = GridView1.Columns.Item("valor_total").SummaryItem.SummaryValue / GridView1.Columns.Item("qtde_total").SummaryItem.SummaryValue
                            End If

                        Case CustomSummaryProcess.Finalize
                            e.TotalValue = totmediapeca
                    End Select

                Case 7
                    'calculo total desconto
                    Select Case e.SummaryProcess
                        Case CustomSummaryProcess.Start
                            totdesconto = 0
                        Case CustomSummaryProcess.Calculate
                            If GridView1.Columns.Item("valor_total").SummaryItem.SummaryValue <> 0 Then
                                ' Discount as a share of the gross amount (sales plus discount).
                                ' For example, 3000 discount on 27000 sales gives 100 * 3000 /
                                ' 30000 = 10.
                                totdesconto = (100 * GridView1.Columns.Item("desconto_total").SummaryItem.SummaryValue) / (GridView1.Columns.Item("valor_total").SummaryItem.SummaryValue + GridView1.Columns.Item("desconto_total").SummaryItem.SummaryValue)
                            End If

                        Case CustomSummaryProcess.Finalize
                            e.TotalValue = totdesconto
                    End Select

                Case 8
                    'calculo crescimentoperc
                    Select Case e.SummaryProcess
                        Case CustomSummaryProcess.Start
                            totcrescimento = 0
                        Case CustomSummaryProcess.Calculate
                            If GridView1.Columns.Item("resultadoanterior").SummaryItem.SummaryValue <> 0 Then
                                ' Same formula as the row-level crescimento, applied to column
                                ' totals: current result as a percent of the earlier result, minus
                                ' 100.
                                totcrescimento = GridView1.Columns.Item("valor_total").SummaryItem.SummaryValue - GridView1.Columns.Item("custo_total").SummaryItem.SummaryValue
                                totcrescimento = (totcrescimento * 100) / GridView1.Columns.Item("resultadoanterior").SummaryItem.SummaryValue
                                totcrescimento = totcrescimento - 100

                            End If

                        Case CustomSummaryProcess.Finalize
                            e.TotalValue = totcrescimento
                    End Select

                Case 9
                    'calculo crescimento venda
                    Select Case e.SummaryProcess
                        Case CustomSummaryProcess.Start
                            totcrescimentovenda = 0
                        Case CustomSummaryProcess.Calculate
                            If GridView1.Columns.Item("vendaanterior").SummaryItem.SummaryValue <> 0 Then
                                ' The sales total is converted with CDec before the percent change
                                ' against earlier sales. For example, 5000 against 4000 gives 25.
                                totcrescimentovenda = CDec(GridView1.Columns.Item("valor_total").SummaryItem.SummaryValue)

                                totcrescimentovenda = (totcrescimentovenda * 100) / GridView1.Columns.Item("vendaanterior").SummaryItem.SummaryValue
                                totcrescimentovenda = totcrescimentovenda - 100

                            End If

                        Case CustomSummaryProcess.Finalize
                            e.TotalValue = totcrescimentovenda
                    End Select

                Case 10
                    'calculo percentual peça única
                    Select Case e.SummaryProcess
                        Case CustomSummaryProcess.Start
                            percentualPU = 0
                        Case CustomSummaryProcess.Calculate
                            If GridView1.Columns.Item("qtde_vendas").SummaryItem.SummaryValue <> 0 Then
                                ' Share of sales counted in vendaPU. For example, 120 out of 600
                                ' sales gives 20.
                                percentualPU = GridView1.Columns.Item("vendaPU").SummaryItem.SummaryValue / GridView1.Columns.Item("qtde_vendas").SummaryItem.SummaryValue * 100

                            End If

                        Case CustomSummaryProcess.Finalize
                            e.TotalValue = percentualPU
                    End Select

            End Select
        End If


    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under the form's Name; the delete button removes it using the same
        ' key.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
