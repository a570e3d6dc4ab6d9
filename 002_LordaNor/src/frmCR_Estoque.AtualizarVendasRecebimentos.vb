' Fills the sales and receivables columns of the per-brand stock table tbestoque_por_marca, and
' opens detail dialogs for a chosen row. Ribbon buttons and the side panel pick a date range,
' partly through the shared stPegaData fields, then call atualizar_vendas or
' atualizar_recebimentos. Each of these fetches a DataTable either through WebServiceLocal or
' through a SOAP client, depending on wc_tipoacesso. It then clears its columns on every row and
' copies values across by matching the model code or the model-color code, as chosen by wn_cor.
' The dialog helpers copy the selected row's model data into stModelo before opening another form,
' so that shared state has to be filled before each ShowDialog call.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.Parameters
Imports LordaNor.webLordaNorRetaguarda

Partial Public Class frmCR_Estoque
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Although named RadioGroup2, this handles optLoja; the store combo is enabled only when the
    ''' option value is 1, and any other value disables it.
    ''' </summary>
    Private Sub RadioGroup2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLoja.SelectedIndexChanged
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' wn_linha indexes tbestoque_por_marca.Rows directly, so an out-of-range index throws; the
    ''' brand, gender and category descriptions are looked up in dsTabelas by the row's codes. The
    ''' function always returns True.
    ''' </summary>
    Public Function consultar_estoque(ByVal wn_linha As Integer) As Boolean
        With tbestoque_por_marca.Rows(wn_linha)
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))
        End With

        ' Disposing the default instance first makes VB's My.Forms create a fresh frmEstoque on
        ' the next access, so the dialog opens without state left from a previous use.
        frmEstoque.Dispose()
        frmEstoque.ShowDialog()

        Return True
    End Function

    ''' <summary>
    ''' Fills stModelo the same way as consultar_estoque, but also stores this form's name in
    ''' wc_nomeform before opening frmConsultaPreco. This dialog is not disposed first, so its
    ''' default instance is reused.
    ''' </summary>
    Public Function editar_preco(ByVal wn_linha As Integer) As Boolean
        With tbestoque_por_marca.Rows(wn_linha)
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))
        End With

        wc_nomeform = Me.Name
        frmConsultaPreco.ShowDialog()

        Return True
    End Function

    ''' <summary>
    ''' Same stModelo setup and wc_nomeform assignment as editar_preco, but it opens frmAlterarCusto
    ''' instead.
    ''' </summary>
    Public Function editar_preco_custo(ByVal wn_linha As Integer) As Boolean
        With tbestoque_por_marca.Rows(wn_linha)
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))
        End With

        wc_nomeform = Me.Name
        frmAlterarCusto.ShowDialog()

        Return True
    End Function


    ''' <summary>
    ''' The dialog is prefilled from the first remembered pair, so the last confirmed sales range
    ''' reappears. confirma is cleared first, so closing without confirming skips the refresh and
    ''' leaves the remembered range unchanged.
    ''' </summary>
    Private Sub cmdAtualizarVendas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAtualizarVendas.ItemClick
        stPegaData.confirma = False
        stPegaData.titulo = "Período de Vendas"
        stPegaData.inicio = stPegaData.dtiniciomemoria1
        stPegaData.final = stPegaData.dtfinalmemoria1
        frmPegaData.ShowDialog()
        If stPegaData.confirma = False Then
            Exit Sub
        End If
        stPegaData.dtiniciomemoria1 = stPegaData.inicio
        stPegaData.dtfinalmemoria1 = stPegaData.final
        atualizar_vendas(stPegaData.inicio, stPegaData.final)
    End Sub

    ''' <summary>
    ''' Uses the second remembered pair, so the receivables range is kept separately from the sales
    ''' range.
    ''' </summary>
    Private Sub cmdAtualizarAReceber_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAtualizarAReceber.ItemClick
        stPegaData.confirma = False
        stPegaData.titulo = "Período à Receber"
        stPegaData.inicio = stPegaData.dtiniciomemoria2
        stPegaData.final = stPegaData.dtfinalmemoria2
        frmPegaData.ShowDialog()
        If stPegaData.confirma = False Then
            Exit Sub
        End If
        stPegaData.dtiniciomemoria2 = stPegaData.inicio
        stPegaData.dtfinalmemoria2 = stPegaData.final
        atualizar_recebimentos(stPegaData.inicio, stPegaData.final)
    End Sub

    ''' <summary>
    ''' Returns False when the stock table is empty or the result has no columns. It returns True
    ''' otherwise, including after an exception has been caught and shown.
    ''' </summary>
    Public Function atualizar_vendas(ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date) As Boolean
        If tbestoque_por_marca.Rows.Count = 0 Then Return False

        Dim wn_linhagrid, wn_linhatabela, wn_codigo As Integer
        wn_codigo = 0

        Dim tbEstoque As New DataTable
        Dim wd_data As Date = data_sem_hora(wd_dtinicio)
        Dim wd_data2 As Date = data_sem_hora(wd_dtfinal)
        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        ' These six tables describe a grouped SELECT that sums quantity, quantity times net price
        ' and quantity times cost price per code. They are sent only in the single-store branch
        ' below.
        tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)
        tabelas_SELECT_inserirtabela(tbtabelas, "venda_item", "venda_item", 0)
        tabelas_SELECT_inserircampos(tbcampos, "venda_item", "sum(venda_item.qtde) as total_venda")
        tabelas_SELECT_inserircampos(tbcampos, "venda_item", "sum(venda_item.qtde * venda_item.precoliquido) as valor_venda")
        tabelas_SELECT_inserircampos(tbcampos, "venda_item", "sum(venda_item.qtde * venda_item.precocusto) as valor_custo")
        ' wn_cor = 1 selects model-color granularity. The same choice drives the GROUP BY and the
        ' row matching further down, so all three must agree or codes will not line up.
        If wn_cor = 1 Then
            tabelas_SELECT_inserircampos(tbcampos, "venda_item", "modelo_cor.codigo")
        Else
            tabelas_SELECT_inserircampos(tbcampos, "venda_item", "modelo.codigo")
        End If

        ' The join chain reaches venda_cabec for the date and store, and goes through produto and
        ' modelo_cor to modelo and marca for the brand and supplier filters.
        tabelas_SELECT_inserirjoin(tbjoin, "venda_item", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "venda_item", "inner join produto on venda_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "venda_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "venda_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "venda_item", "inner join marca on modelo.cod_marca=marca.codigo")

        ' Both bounds are inclusive (>= start and <= end).
        tabelas_SELECT_inserirwhere(tbwhere, "venda_item", "venda_cabec.dtvenda", "Date", 0, wd_data, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tbwhere, "venda_item", "venda_cabec.dtvenda", "Date", 0, wd_data2, "", 0, False, "<=")
        ' A value of zero means no filter for store, brand or supplier. The store value -1 still
        ' adds a condition here, but that path calls a different server method that does not
        ' receive these tables.
        If wn_codloja <> 0 Then
            tabelas_SELECT_inserirwhere(tbwhere, "venda_item", "venda_cabec.cod_loja", "Int", wn_codloja, Today, "", 0, False, "=")
        End If
        If wn_codmarca <> 0 Then
            tabelas_SELECT_inserirwhere(tbwhere, "venda_item", "modelo.cod_marca", "Int", wn_codmarca, Today, "", 0, False, "=")
        End If
        If wn_codfornecedor <> 0 Then
            tabelas_SELECT_inserirwhere(tbwhere, "venda_item", "marca.cod_fornecedorpadrao", "Int", wn_codfornecedor, Today, "", 0, False, "=")
        End If

        If wn_cor = 1 Then
            tabelas_SELECT_inserirgroup(tbgroup, "venda_item", "modelo_cor.codigo")
        Else
            tabelas_SELECT_inserirgroup(tbgroup, "venda_item", "modelo.codigo")
        End If

        Try
            exibir_aguardando()

            ' wn_codloja = -1 selects the multi-store server method, which receives the store list
            ' tbEnvioLojas instead of the built query. Access type "D" calls WebServiceLocal; any
            ' other type gets its client from criar_obj_web(0).
            If wn_codloja = -1 Then
                If wc_tipoacesso = "D" Then
                    tbEstoque = WebServiceLocal.dsCR_estoque_por_marca_atualizar_vendas_variaslojas(wn_wregcliente, wn_cor, wd_data, wd_data2, wn_codmarca, wn_codfornecedor, tbEnvioLojas)
                Else
                    Dim nwsa As ServiceNVRetaguardaSoapClient

                    nwsa = New ServiceNVRetaguardaSoapClient
                    nwsa = criar_obj_web(0)
                    tbEstoque = nwsa.dsCR_estoque_por_marca_atualizar_vendas_variaslojas(wn_wregcliente, wn_cor, wd_data, wd_data2, wn_codmarca, wn_codfornecedor, tbEnvioLojas)
                End If
            Else
                If wc_tipoacesso = "D" Then
                    tbEstoque = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
                Else
                    Dim nwsa As ServiceNVRetaguardaSoapClient

                    nwsa = New ServiceNVRetaguardaSoapClient
                    nwsa = criar_obj_web(0)
                    tbEstoque = nwsa.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
                End If
            End If


            ' A result without columns counts as failure. The wait indicator is closed before the
            ' error message, and the grid is left untouched.
            If tbEstoque.Columns.Count = 0 Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ' Every row is zeroed first, so rows with no sales in the new period show 0 rather
            ' than figures from an earlier refresh.
            For wn_linhagrid = 0 To tbestoque_por_marca.Rows.Count - 1
                With tbestoque_por_marca.Rows(wn_linhagrid)
                    .Item("unb_qtdevenda") = 0
                    .Item("unb_valorvenda") = 0
                    .Item("unb_valorcusto") = 0
                    .Item("unb_giro") = 0
                    .Item("unb_giro2") = 0
                    .Item("unb_gmroi") = 0
                End With
            Next

            Dim wn_giro, wn_giro2, wn_gmroi, wn_diasesgotar As Single

            wn_giro = 0
            wn_giro2 = 0
            wn_gmroi = 0


            'LOOP PARA POSICIONAR NA LINHA DA GRID E ALTERAR O REGISTRO
            For wn_linhagrid = 0 To tbestoque_por_marca.Rows.Count - 1
                ' For each stock row, the result rows are scanned until the first code match (Exit
                ' For), so the cost grows with both row counts and any duplicate codes after the
                ' first are ignored.
                With tbestoque_por_marca.Rows(wn_linhagrid)
                    'LOOP PARA POSICIONAR NA LINHA DA TABELA OBTIDA E PASSAR O VALOR PARA GRID
                    For wn_linhatabela = 0 To tbEstoque.Rows.Count - 1
                        If wn_cor = 1 Then
                            wn_codigo = .Item("codigo_modelocor")
                        Else
                            wn_codigo = .Item("codigo_modelo")
                        End If
                        If wn_codigo = tbEstoque.Rows(wn_linhatabela).Item("codigo") Then
                            .Item("unb_qtdevenda") = tbEstoque.Rows(wn_linhatabela).Item("total_venda")
                            .Item("unb_valorvenda") = tbEstoque.Rows(wn_linhatabela).Item("valor_venda")
                            .Item("unb_valorcusto") = tbEstoque.Rows(wn_linhatabela).Item("valor_custo")

                            wn_giro = 0
                            wn_giro2 = 0
                            wn_gmroi = 0
                            ' Giro is sold units as a percentage of stock plus sold. For example,
                            ' stock 30 and sold 10 give 10*100/40 = 25. GMROI is margin divided by
                            ' giro: sales 500 and cost 300 give 200/25 = 8. Both guards avoid
                            ' dividing by zero.
                            If .Item("total_estoque") + .Item("unb_qtdevenda") <> 0 Then
                                wn_giro = (.Item("unb_qtdevenda") * 100) / (.Item("total_estoque") + .Item("unb_qtdevenda"))

                                If wn_giro <> 0 Then
                                    wn_gmroi = (.Item("unb_valorvenda") - .Item("unb_valorcusto")) / wn_giro
                                End If
                            End If


                            wn_giro = Math.Round(wn_giro, 2)
                            wn_gmroi = Math.Round(wn_gmroi, 2)
                            .Item("unb_giro") = wn_giro
                            ' giro2 is stock divided by sold units; with the numbers above, 30/10
                            ' = 3. When nothing was sold it stays 0, and the column keeps the 0 it
                            ' was reset to.
                            If .Item("unb_qtdevenda") <> 0 Then
                                wn_giro2 = (.Item("total_estoque") / .Item("unb_qtdevenda"))
                                wn_giro2 = Math.Round(wn_giro2, 2)
                            End If

                            If wn_giro2 <> 0 Then
                                .Item("unb_giro2") = wn_giro2
                            End If
                            .Item("unb_gmroi") = wn_gmroi

                            Exit For
                        End If
                    Next
                End With
            Next

            Dim wn_dias As Integer
            ' Days are counted inclusively, so the 1st to the 31st gives 30 + 1 = 31. If the end
            ' date is before the start date, the count is 0 or less and unb_diasesgotar keeps
            ' whatever it held, because it is not cleared above.
            wn_dias = DateDiff(DateInterval.Day, wd_data, wd_data2)
            wn_dias = wn_dias + 1

            If wn_dias > 0 Then
                'POR ENQUANTO CALCULA A MEDIA DE VENDAS DIARIA SIMPLES
                For wn_linhagrid = 0 To tbestoque_por_marca.Rows.Count - 1
                    With tbestoque_por_marca.Rows(wn_linhagrid)
                        ' Days to sell out = stock / (sold / days). With 10 sold over 31 days the
                        ' daily rate is about 0.3226, and stock 30 gives 93. Rows with no positive
                        ' sales get 0.
                        If .Item("unb_qtdevenda") > 0 Then
                            wn_diasesgotar = .Item("unb_qtdevenda") / wn_dias
                            wn_diasesgotar = .Item("total_estoque") / wn_diasesgotar
                            .Item("unb_diasesgotar") = Math.Round(wn_diasesgotar, 0)
                        Else
                            .Item("unb_diasesgotar") = 0
                        End If
                    End With
                Next
                tbestoque_por_marca.AcceptChanges()
            End If

            ' AcceptChanges marks the edited rows as unchanged, so the table does not report these
            ' computed values as pending edits.
            tbestoque_por_marca.AcceptChanges()
            fechar_aguardando()

            ' The effective average markup is the ratio of the valor-venda column summary to the
            ' valor-custo column summary, so 500 over 300 shows "1,67" in the n2 format. A zero
            ' cost summary shows a fixed "0,00" instead of dividing.
            If GridView1.Columns.Item("unb_valorcusto").SummaryItem.SummaryValue = 0 Then
                Me.lblMarkupMedioEfetivo.Text = "0,00"
            Else
                Me.lblMarkupMedioEfetivo.Text = Format(GridView1.Columns.Item("unb_valorvenda").SummaryItem.SummaryValue / GridView1.Columns.Item("unb_valorcusto").SummaryItem.SummaryValue, "n2")
            End If


        Catch ex As Exception
            ' Any exception closes the wait indicator and shows its message; execution then falls
            ' through to Return True.
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Same flow as atualizar_vendas, but no query is built on the client. Both server methods
    ''' receive the filters directly, and the single-store method also takes wn_codloja.
    ''' </summary>
    Public Function atualizar_recebimentos(ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date) As Boolean
        If tbestoque_por_marca.Rows.Count = 0 Then Return False

        Dim wn_linhagrid, wn_linhatabela, wn_codigo As Integer
        wn_codigo = 0

        Dim tbReceber As New DataTable
        Dim wd_data As Date = data_sem_hora(wd_dtinicio)
        Dim wd_data2 As Date = data_sem_hora(wd_dtfinal)

        Try
            exibir_aguardando()

            ' As in the sales refresh, -1 selects the multi-store method with tbEnvioLojas, and
            ' "D" chooses WebServiceLocal over a criar_obj_web client.
            If wn_codloja = -1 Then
                If wc_tipoacesso = "D" Then
                    tbReceber = WebServiceLocal.dsCR_estoque_por_marca_atualizar_receber_variaslojas(wn_wregcliente, wn_cor, wd_data, wd_data2, wn_codmarca, wn_codfornecedor, tbEnvioLojas)
                Else
                    Dim nwsa As ServiceNVRetaguardaSoapClient

                    nwsa = New ServiceNVRetaguardaSoapClient
                    nwsa = criar_obj_web(0)
                    tbReceber = nwsa.dsCR_estoque_por_marca_atualizar_receber_variaslojas(wn_wregcliente, wn_cor, wd_data, wd_data2, wn_codmarca, wn_codfornecedor, tbEnvioLojas)
                End If
            Else
                If wc_tipoacesso = "D" Then
                    tbReceber = WebServiceLocal.dsCR_estoque_por_marca_atualizar_receber(wn_wregcliente, wn_cor, wd_data, wd_data2, wn_codloja, wn_codmarca, wn_codfornecedor)
                Else
                    Dim nwsa As ServiceNVRetaguardaSoapClient

                    nwsa = New ServiceNVRetaguardaSoapClient
                    nwsa = criar_obj_web(0)
                    tbReceber = nwsa.dsCR_estoque_por_marca_atualizar_receber(wn_wregcliente, wn_cor, wd_data, wd_data2, wn_codloja, wn_codmarca, wn_codfornecedor)
                End If
            End If

            If tbReceber.Columns.Count = 0 Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ' Quantities and price are reset to 0 and the date to DBNull, so rows without
            ' receivables show an empty date rather than a stale one.
            For wn_linhagrid = 0 To tbestoque_por_marca.Rows.Count - 1
                With tbestoque_por_marca.Rows(wn_linhagrid)
                    .Item("unb_qtdreceber") = 0
                    .Item("unb_precovenda") = 0
                    .Item("unb_datareceber") = DBNull.Value
                End With
            Next

            For wn_linhagrid = 0 To tbestoque_por_marca.Rows.Count - 1
                With tbestoque_por_marca.Rows(wn_linhagrid)
                    For wn_linhatabela = 0 To tbReceber.Rows.Count - 1

                        If wn_cor = 1 Then
                            wn_codigo = .Item("codigo_modelocor")
                        Else
                            wn_codigo = .Item("codigo_modelo")
                        End If
                        ' Only the first result row with the matching code is copied: total
                        ' quantity to receive, its date and its sale price.
                        If wn_codigo = tbReceber.Rows(wn_linhatabela).Item("codigo") Then
                            .Item("unb_qtdreceber") = tbReceber.Rows(wn_linhatabela).Item("qtde_totalreceber")
                            .Item("unb_datareceber") = tbReceber.Rows(wn_linhatabela).Item("unb_datareceber")
                            .Item("unb_precovenda") = tbReceber.Rows(wn_linhatabela).Item("unb_precovenda")

                            Exit For

                        End If
                    Next
                End With
            Next

            tbestoque_por_marca.AcceptChanges()
            fechar_aguardando()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try


        Return True

    End Function

    ''' <summary>
    ''' A double-click on a valid row copies that row's model description to the clipboard; the row
    ''' index comes from wn_linhadev.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim modelo As String = tbestoque_por_marca.Rows.Item(wn_linhadev(GridView1)).Item("modelo_descricao")
        My.Computer.Clipboard.SetText(modelo)
    End Sub

    Private Sub cmdSalvarLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvarLayout2.ItemClick
        ' The layout is stored under this form's name, so saving and deleting act on the same
        ' entry.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirLayout2.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair2.ItemClick
        ' Disposing closes the form; the next access to its default instance builds a new one.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The complete date dialog is preloaded with the panel's current dates and recreated through
    ''' Dispose. The panel dates change only when the user confirms.
    ''' </summary>
    Private Sub fraColunasMarinho_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraColunasMarinho.CustomButtonClick
        'BOTÃO ALTERAR DATAS
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        'permite editar as datas
        If stPegaData.confirma Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub

    ''' <summary>
    ''' The panel caption follows the mode: value 1 means sales and value 2 means receivables. Any
    ''' other value leaves the caption unchanged.
    ''' </summary>
    Private Sub optAtualizarColunas_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optAtualizarColunas.SelectedIndexChanged
        Select Case optAtualizarColunas.EditValue
            Case 1
                fraColunasMarinho.Text = "Atualizar Vendas"
            Case 2
                fraColunasMarinho.Text = "Atualizar Recebimentos"
        End Select
    End Sub

    ''' <summary>
    ''' Runs the refresh for the selected mode using the panel dates, not the remembered stPegaData
    ''' ranges; any other mode value does nothing.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Select Case optAtualizarColunas.EditValue
            Case 1
                atualizar_vendas(dtInicio.DateTime, dtFinal.DateTime)
            Case 2
                atualizar_recebimentos(dtInicio.DateTime, dtFinal.DateTime)
        End Select
    End Sub

    Private Sub cmdMarinho_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdMarinho.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        Dim wn_linha As Integer = wn_linhadev(GridView1)
        With tbestoque_por_marca.Rows(wn_linha)
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))
        End With

        ' Three ranges are preset: month to date, the whole current month, and today through 60
        ' days ahead. For example, on the 15th of a 30-day month these are the 1st to 15th, the
        ' 1st to 30th, and the 15th to 60 days later.
        stPegaData.inicio = primeiro_dia(Today) 'obtém o primeiro dia do mês atual
        stPegaData.final = Today
        stPegaData.inicio2 = primeiro_dia(Today) 'obtém o primeiro dia do mês atual
        stPegaData.final2 = ultimo_dia(Today)
        stPegaData.inicio3 = Today
        stPegaData.final3 = Today.AddDays(60)

        stPegaData.confirma = False
        frmPedeDatasConsultaCompleta.ShowDialog()
        If stPegaData.confirma = False Then
            Exit Sub
        End If

        ' The grouped sales and purchases form is recreated and shown only after the date dialog
        ' was confirmed.
        frmEstoqueVendasComprasAgrupado.Dispose()
        frmEstoqueVendasComprasAgrupado.ShowDialog()


    End Sub
End Class
