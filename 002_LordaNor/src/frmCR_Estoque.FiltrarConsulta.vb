' Runs the stock query for the form and supports the grid's toolbar actions. filtrar_consulta
' reads the brand, supplier and store choices and stores them in form-level fields. It then
' fetches the rows either through a direct call or through the SOAP web-service client, depending
' on wc_tipoacesso, and binds the result to GridView1 through tbestoque_por_marca. Most toolbar
' handlers first check the selected row and copy its model data into stModelo before opening a
' dialog. The mass price update and the receipt-date update work on the whole table and rely on
' the filter fields saved by the last successful query.
Imports LordaNor.webLordaNorRetaguarda
Imports DevExpress.XtraBars

Partial Public Class frmCR_Estoque
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only after a non-empty result has been bound. It returns False if validation
    ''' fails, if the query comes back empty, or if an exception is thrown.
    ''' </summary>
    Public Function filtrar_consulta() As Boolean

        ' Only a user whose cod_loja is 0 picks stores from the checklist. Any other user is
        ' forced to their own store further down.
        If stUsuario.cod_loja = 0 Then
            If verifica_combo_loja() = False Then
                Return False
            End If
        End If

        ' In both radio groups the value 1 turns the filter on. Turning both on is rejected, so at
        ' most one of the two codes below is nonzero. Turning both off is allowed, and the query
        ' then runs with both codes at 0.
        If optMarca.EditValue = 1 And optFornecedor.EditValue = 1 Then
            mensagem("Atenção!", "Deve ser feito filtro para MARCA ou FORNECEDOR.")
            Return False
        End If

        ' All filter fields are reset so that codes from a previous query do not carry over into
        ' this one.
        wn_codmarca = 0
        wn_codfornecedor = 0
        wn_filtromarca = 0

        wn_codloja = 0
        wn_filtroloja = 0

        If optMarca.EditValue = 1 Then
            wn_codmarca = LookUpEdit1.EditValue
            wn_filtromarca = wn_codmarca
        End If

        If optFornecedor.EditValue = 1 Then
            wn_codfornecedor = LookUpEdit2.EditValue
            ' wn_filtromarca also takes the supplier code. Later checks treat it as "brand or
            ' supplier chosen", not as a brand code only.
            wn_filtromarca = wn_codfornecedor
        End If

        'verifica as lojas que apearecer?o como coluna ou se ? apenas uma loja
        'retona 0 se for todas as lojas
        'retorna -1 se estiver selecionada alguma coisa entre o check box
        If stUsuario.cod_loja <> 0 Then
            wn_codloja = stUsuario.cod_loja
            wn_filtroloja = stUsuario.cod_loja
        Else
            ' Store coding: 0 means all stores (optLoja is not 1), -1 means several stores are
            ' checked, and any other value is the single store's code. For example, checking
            ' stores 3 and 7 gives -1, while checking only 3 gives 3.
            If optLoja.EditValue = 1 Then
                If cmbLoja.Properties.Items.GetCheckedValues.Count = 1 Then
                    wn_codloja = cmbLoja.Properties.Items.GetCheckedValues(0)
                    wn_filtroloja = cmbLoja.Properties.Items.GetCheckedValues(0) 'se for zero ou nude significa que ? para lojas
                Else
                    wn_codloja = -1
                    wn_filtroloja = -1
                End If
            End If
        End If


        Dim wn_linha As Integer
        ' tbEnvioLojas is the store list sent to the query. It stays empty when wn_codloja is 0,
        ' which is the all-stores case.
        tbEnvioLojas.Rows.Clear()
        If wn_codloja = -1 Then 'mais de uma loja selecionada
            For wn_linha = 0 To cmbLoja.Properties.Items.GetCheckedValues.Count - 1
                Dim obj As Object = cmbLoja.Properties.Items.GetCheckedValues(wn_linha)
                tbEnvioLojas.Rows.Add()
                ' Rows are addressed by index. This works because the table was cleared just
                ' above, so row wn_linha is the row that was just added.
                tbEnvioLojas.Rows(wn_linha).Item("codigo") = CInt(obj.ToString)
                obj = Nothing
            Next
        Else
            If wn_codloja <> 0 Then ' somente a loja especidicada
                tbEnvioLojas.Rows.Add()
                tbEnvioLojas.Rows(0).Item("codigo") = wn_codloja
            End If
        End If

        wn_cor = optDetalhado.EditValue

        ' This local variable hides the form field of the same name. The value sent to the query
        ' is True when optDetalhado is 1.
        Dim wl_coragrupada As Boolean = False 'vai 0 nesta variavel porque asla? de bolsa ? considerado cor igual
        If optDetalhado.EditValue = 1 Then wl_coragrupada = True


        tbestoque_por_marca.Rows.Clear()

        Try

            exibir_aguardando()

            ' An optEstoqueZero value of 1 selects the CompletoNovo variant, and any other value
            ' uses the Completo call. Both variants take the same arguments.
            If optEstoqueZero.EditValue = 1 Then
                ' With access type "D" the query function is called directly; any other type goes
                ' through the web-service client.
                If wc_tipoacesso = "D" Then
                    tbestoque_por_marca = dsCR_Estoque_Geral_CompletoNovo(wn_wregcliente, wl_coragrupada, wn_codmarca, wn_codfornecedor, tbEnvioLojas)
                Else

                    Dim conn As New ServiceNVRetaguardaSoapClient
                    ' The client created by New is replaced straight away by the object that
                    ' criar_obj_web returns.
                    conn = criar_obj_web(5)
                    tbestoque_por_marca = conn.dsCR_Estoque_Geral_CompletoNovo(wn_wregcliente, wl_coragrupada, wn_codmarca, wn_codfornecedor, tbEnvioLojas)

                End If

            Else

                If wc_tipoacesso = "D" Then
                    tbestoque_por_marca = dsCR_Estoque_Geral_Completo(wn_wregcliente, wl_coragrupada, wn_codmarca, wn_codfornecedor, tbEnvioLojas)
                Else
                    Dim conn As New ServiceNVRetaguardaSoapClient
                    conn = criar_obj_web(5)
                    tbestoque_por_marca = conn.dsCR_Estoque_Geral_Completo(wn_wregcliente, wl_coragrupada, wn_codmarca, wn_codfornecedor, tbEnvioLojas)

                End If

            End If

            ' The wait indicator is closed before the empty check so the error message is shown
            ' without it. The Catch closes it too when the call throws.
            fechar_aguardando()
            ' This returns before the table is rebound. The binding source therefore keeps its
            ' previous table while tbestoque_por_marca already holds the new, empty one.
            If tb_Vazia(tbestoque_por_marca) Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ' This sets the form field, not the local flag above, and the mapping is reversed:
            ' option 1 gives False here and option 2 gives True.
            Select Case optDetalhado.EditValue
                Case 1
                    Me.wl_coragrupada = False
                Case 2
                    Me.wl_coragrupada = True
            End Select

            ' Both columns are added to the returned table. datarecebepedido stays empty until
            ' cmdAtualizaRecebimento fills it. mesano stays "VAZIO" when dtrecebeult is null or is
            ' not a date.
            tbestoque_por_marca.Columns.Add("mesano", GetType(String)) 'aqui vai ser armazenado m?s e ano ? parte
            tbestoque_por_marca.Columns.Add("datarecebepedido", GetType(Date))
            For wn_linha = 0 To tbestoque_por_marca.Rows.Count - 1
                With tbestoque_por_marca.Rows(wn_linha)
                    .Item("mesano") = "VAZIO"
                    If Not IsDBNull(.Item("dtrecebeult")) Then
                        If IsDate(.Item("dtrecebeult")) Then
                            .Item("mesano") = retorna_mes_ano(.Item("dtrecebeult"), True, True)
                        End If
                    End If
                    ' Rows are numbered from 1 in the order the query returned them. cmdNumerar
                    ' can later renumber them in grid order.
                    .Item("numerolinha") = wn_linha + 1
                End With
            Next

            ' Accepting the changes keeps the added columns and numbers from showing as pending
            ' row edits.
            tbestoque_por_marca.AcceptChanges()

            EstoquegeralnovoBindingSource.DataSource = tbestoque_por_marca

            ' The average markup is the GridColumn3 summary divided by the GridColumn2 summary,
            ' with a zero summary shown as 0,00 instead of dividing. For example, summaries of
            ' 1500 and 1000 give 1.5, formatted with two decimals.
            If GridView1.Columns("GridColumn2").SummaryItem.SummaryValue = 0 Then
                lblMarkupMedio.Text = "0,00"
            Else
                lblMarkupMedio.Text = Format(GridView1.Columns("GridColumn3").SummaryItem.SummaryValue / GridView1.Columns("GridColumn2").SummaryItem.SummaryValue, "n2")
            End If
            lblMarkupMedioEfetivo.Text = ""

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub cmdEstoque_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdEstoque.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        ' wn_linhadev turns the grid's focused row into the row index that consultar_estoque
        ' receives.
        consultar_estoque(wn_linhadev(GridView1))
    End Sub

    Private Sub cmdGradeVendas_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdGradeVendas.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub

        ' The selected row is read from tbestoque_por_marca by the index that wn_linhadev returns.
        ' The brand and gender codes are turned into descriptions through the lookup tables in
        ' dsTabelas.
        With tbestoque_por_marca.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
        End With

        ' confirma is reset first so that a cancelled date dialog cannot reuse an earlier
        ' confirmation.
        stPegaData.confirma = False
        stPegaData.titulo = "Período de Vendas"
        frmPegaData.ShowDialog()
        If Not stPegaData.confirma Then Exit Sub

        ' Disposing the default form instance first means the next access creates a new instance,
        ' so the grid opens without state from its last use.
        frmGradeVendasModelo.Dispose()
        frmGradeVendasModelo.ShowDialog()

    End Sub

    Private Sub cmdPrecoVenda_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdPrecoVenda.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        editar_preco(wn_linhadev(GridView1))
    End Sub

    Private Sub cmdPrecoCusto_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdPrecoCusto.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        editar_preco_custo(wn_linhadev(GridView1))
    End Sub

    ''' <summary>
    ''' The report title reflects the brand and store filters only. A supplier filter adds nothing
    ''' to the title.
    ''' </summary>
    Private Sub cmdImprimir_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdImprimirLista.ItemClick
        If optMarca.EditValue = 1 Then
            If optLoja.EditValue = 1 Then
                botao_imprimir(GridControl1, GridView1, "Relatório de Estoque Marca: " & LookUpEdit1.Text & " - Loja(s): " & cmbLoja.Text, True)
            Else
                botao_imprimir(GridControl1, GridView1, "Relatório de Estoque Marca " & LookUpEdit1.Text, True)
            End If
        Else
            If optLoja.EditValue = 1 Then
                botao_imprimir(GridControl1, GridView1, "Relatório de Estoque Loja(s): " & cmbLoja.Text, True)
            Else
                botao_imprimir(GridControl1, GridView1, "Relatório de Estoque", True)
            End If
        End If
    End Sub

    Private Sub cmdFotos_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdFotos.ItemClick

        ' The digital-folder configuration is checked before the row check. A missing photo folder
        ' therefore stops the action even when a row is selected.
        If Not verifica_nomes_pastas_digitais() Then
            erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Exit Sub
        End If

        If stDigital.pasta_fotos = "" Then
            mensagem("Atenção!", "Para utilizar o arquivo digital de fotos, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
            Exit Sub
        End If

        If Not linha_valida(GridView1) Then Exit Sub

        With tbestoque_por_marca.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))
        End With

        ' so_exibir is set before the photo form is recreated and shown.
        stDigital.so_exibir = True
        frmDigitalFotos.Dispose()
        frmDigitalFotos.ShowDialog()

    End Sub

    Private Sub cmdRecebimentos_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdRecebimentos.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub

        With tbestoque_por_marca.Rows(wn_linhadev(GridView1))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.cod_modelo = .Item("codigo_modelo")
        End With

        ' wc_nomeform tells the option dialog which form called it. wn_auxvarint is reset to 0 so
        ' that closing the dialog without a choice opens nothing.
        wc_nomeform = Me.Name
        wn_auxvarint = 0
        frmCR_OpcaoRecebimento.ShowDialog()

        Select Case wn_auxvarint

            Case 0

            Case 1
                frmEstoqueRecebimentos.ShowDialog()
            Case 2
                frmCR_UltimosRecebimentosModelo.ShowDialog()

        End Select

    End Sub

    Private Sub cmdTransferencia_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdTransferencia.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub

        With tbestoque_por_marca.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))
        End With

        ' Both rotation dates are set to the first day of the current month.
        stTransferenciaAuto.dtgiro1 = primeiro_dia(Today)
        stTransferenciaAuto.dtgiro2 = primeiro_dia(Today)
        frmTransferenciaEstoque.Dispose()
        frmTransferenciaEstoque.ShowDialog()
    End Sub

    Private Sub cmdAlteracaoPreco_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdAlteracaoPreco.ItemClick

        ' This action works on the whole result rather than on a selected row, so it only needs
        ' the table to be non-empty.
        If tbestoque_por_marca.Rows.Count = 0 Then Exit Sub


        ' Any pending grid edit is committed into the table before the mass-update dialog reads
        ' it.
        EstoquegeralnovoBindingSource.EndEdit()
        GridView1.PostEditor()

        ' A codigo_modelocor of 0 in the first row is taken to mean the query was not detailed by
        ' colour. Only the first row is checked.
        If tbestoque_por_marca.Rows(0).Item("codigo_modelocor") = 0 Then
            mensagem("Atenção!", "Atualização de preços só pode ser feita quando a consulta for DETALHADA POR COR.")
            Exit Sub
        End If

        wc_nomeform = Me.Name
        wl_confirma = False
        frmCR_EstoqueAlteracaoPrecosMassa.ShowDialog()
        ' After a confirmed update the query is run again so the grid shows the new prices.
        If wl_confirma = True Then
            filtrar_consulta()
        End If

    End Sub

    Private Sub cmdEstoqueVendas_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdEstoqueVendas.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub

        With tbestoque_por_marca.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))
        End With

        ' The dialog is seeded with three ranges: remembered range 1, the current month, and
        ' remembered range 2.
        stPegaData.inicio = stPegaData.dtiniciomemoria1
        stPegaData.final = stPegaData.dtfinalmemoria1
        stPegaData.inicio2 = primeiro_dia(Today)
        stPegaData.final2 = ultimo_dia(Today)
        stPegaData.inicio3 = stPegaData.dtiniciomemoria2
        stPegaData.final3 = stPegaData.dtfinalmemoria2

        stPegaData.confirma = False
        frmPedeDatasConsultaCompleta.ShowDialog()
        If Not stPegaData.confirma Then Exit Sub

        frmEstoqueVendasComprasAgrupado.Dispose()
        frmEstoqueVendasComprasAgrupado.ShowDialog()

    End Sub

    Private Sub cmdDataRecebimento_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdDataRecebimento.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub

        With tbestoque_por_marca.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))
        End With

        wc_nomeform = Me.Name

        frmAlteraDataUltimo.ShowDialog()

    End Sub

    Private Sub cmdAtualizaRecebimento_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdAtualizaRecebimento.ItemClick

        If tbestoque_por_marca.Rows.Count = 0 Then Exit Sub

        ' The update needs one specific store. Both 0 (all stores) and -1 (several stores) are
        ' refused with the same message.
        If wn_filtroloja = 0 Then
            mensagem("Atenção!", "Atualização de datas de acordo com o recebimento do pedido de compras, só pode ser feita quando a consulta for de uma LOJA específica.")
            Exit Sub
        End If

        If wn_filtroloja = -1 Then
            mensagem("Atenção!", "Atualização de datas de acordo com o recebimento do pedido de compras, só pode ser feita quando a consulta for de uma LOJA específica.")
            Exit Sub
        End If

        If tbestoque_por_marca.Rows(0).Item("codigo_modelocor") = 0 Then
            mensagem("Atenção!", "Atualização de datas de acordo com o recebimento do pedido de compras, só pode ser feita quando a consulta for DETALHADA POR COR.")
            Exit Sub
        End If

        ' wn_filtromarca is nonzero when either a brand or a supplier filter was applied in the
        ' last query.
        If wn_filtromarca = 0 Then
            mensagem("Atenção!", "Atualização de datas de acordo com o recebimento do pedido de compras, só pode ser feita quando a consulta for de uma MARCA ou FORNECEDOR específico.")
            Exit Sub
        End If


        If Not confirma("Data Recebimeto", "Pode atualizar Data de Recebimento do Pedido ?") Then Exit Sub


        Dim wn_linhacod As Integer

        Dim tbcodigos As New DataTable("codigos")

        tbcodigos.Columns.Add("cod_modelocor", GetType(Integer))
        Dim dsaux2 As DataTable

        ' One code is added per stock row, with rows lined up by index and duplicates kept. The
        ' list is sent as a table parameter together with the single store code.
        For wn_linhacod = 0 To tbestoque_por_marca.Rows.Count - 1
            With tbestoque_por_marca.Rows(wn_linhacod)
                tbcodigos.Rows.Add()
                tbcodigos.Rows(wn_linhacod).Item("cod_modelocor") = .Item("codigo_modelocor")
            End With
        Next

        tbcodigos.AcceptChanges()

        dsaux2 = New DataTable

        Dim wn_I As Integer


        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dsaux2 = dsCR_datas_recebimento_estoque_geral(wn_wregcliente, wn_filtroloja, tbcodigos)
            Else
                Dim conn As New ServiceNVRetaguardaSoapClient
                conn = criar_obj_web(0)
                dsaux2 = conn.dsCR_datas_recebimento_estoque_geral(wn_wregcliente, wn_filtroloja, tbcodigos)
            End If

            fechar_aguardando()
            ' An empty reply ends the action and leaves all dates as they were.
            If tb_Vazia(dsaux2) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            ' For each returned code, the first stock row with the same codigo_modelocor receives
            ' the date. Stock rows with no match keep their current value, and a later duplicate
            ' of an already matched code gets nothing.
            For wn_linhacod = 0 To dsaux2.Rows.Count - 1
                For wn_I = 0 To tbestoque_por_marca.Rows.Count - 1
                    With tbestoque_por_marca.Rows(wn_I)
                        If dsaux2.Rows(wn_linhacod).Item("cod_modelocor") = .Item("codigo_modelocor") Then
                            .Item("datarecebepedido") = dsaux2.Rows(wn_linhacod).Item("datarecebepedido")
                            Exit For
                        End If
                    End With
                Next
            Next
            ' The new dates are written into the table already bound to the grid, and
            ' AcceptChanges clears the row states those writes create.
            tbestoque_por_marca.AcceptChanges()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try


    End Sub

    Private Sub cmdNumerar_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdNumerar.ItemClick

        If GridView1.RowCount = 0 Then Exit Sub
        Dim wn_I As Integer
        For wn_I = 0 To GridView1.RowCount - 1
            ' GetDataSourceRowIndex maps each visible grid position to its table row, so the
            ' numbers follow the current sort. Rows hidden by a grid filter keep their old
            ' numbers.
            With tbestoque_por_marca.Rows(GridView1.GetDataSourceRowIndex(wn_I))
                .Item("numerolinha") = wn_I + 1
            End With
        Next

    End Sub

    ''' <summary>
    ''' An optLoja value of 2 means all stores, so no check is needed. When every store is checked,
    ''' the form switches to option 2 and disables the checklist, so filtrar_consulta then treats
    ''' the query as all stores with an empty store list.
    ''' </summary>
    Public Function verifica_combo_loja() As Boolean
        If optLoja.EditValue = 2 Then
            Return True
        End If
        If cmbLoja.Properties.Items.GetCheckedValues.Count = 0 Then
            mensagem("Atenção!", "Selecione pelo menos uma loja.")
            cmbLoja.Focus()
            Return False
        End If
        If cmbLoja.Properties.Items.Count = cmbLoja.Properties.Items.GetCheckedValues.Count Then
            optLoja.EditValue = 2
            cmbLoja.Enabled = False
            Return True
        End If
        Return True
    End Function

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optMarca.SelectedIndexChanged
        ' The brand lookup is editable only while the brand filter is on (value 1), which matches
        ' how filtrar_consulta reads it.
        If optMarca.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

    Private Sub optFornecedor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optFornecedor.SelectedIndexChanged
        ' The supplier lookup is editable only while the supplier filter is on, mirroring the
        ' brand option above.
        If optFornecedor.EditValue = 1 Then
            LookUpEdit2.Enabled = True
        Else
            LookUpEdit2.Enabled = False
        End If

    End Sub

End Class
