' Builds the rows of the DsImpressao.relatorio_faltas report and handles the toolbar actions of
' the model list. preencher_gridFixo adds one report row per entry of tbModelos and walks
' tbTamanhos to find that model's sizes. For each size it calls preenche_tamanho_estoqueFixo,
' which uses retorna_coluna_fixa to place the stock in a fixed column (e1 to e23). It then calls
' preenche_totalFixo to write the row total in e24, while column totals build up in
' tbTotalGrade.Rows(0) and the overall total in wn_totalgeralrelatoriofaltas. The toolbar handlers
' copy the selected tbmodelo row into the shared stModelo or stProduto structures before opening a
' modal form that reads them.
Imports System.Security.Policy

Partial Public Class frmModelos
    Inherits DevExpress.XtraEditors.XtraForm

    ' Tabela de modelos 

    Public Function preencher_gridFixo(ByVal tbModelos As DataTable, ByVal tbTamanhos As DataTable, ByVal tbEstoque As DataTable) As Boolean

        Dim c As Integer
        ' Clearing the rows makes each call rebuild the report from scratch, but tbTotalGrade and
        ' wn_totalgeralrelatoriofaltas are not reset here, so they keep adding to whatever they
        ' already hold.
        DsImpressao.relatorio_faltas.Rows.Clear()

        ' Each model row produces exactly one report row, added before its sizes are scanned, so
        ' even a model with no sizes gets a row.
        For c = 0 To tbModelos.Rows.Count - 1

            Dim numlinha, total_estoque_modelocor As Integer
            Dim sairLacoModelo As Integer
            Dim estoqueDoTamanho As Boolean
            Dim codigo As Integer

            DsImpressao.relatorio_faltas.Rows.Add()

            ' The new row is always the last one, and its index is what the helper methods receive
            ' in order to write into it.
            numlinha = DsImpressao.relatorio_faltas.Rows.Count - 1

            With DsImpressao.relatorio_faltas.Rows(numlinha)

                total_estoque_modelocor = 0

                .Item("marca") = tbModelos.Rows(c).Item("descricao_marca")
                .Item("genero") = tbModelos.Rows(c).Item("descricao_genero")
                .Item("categoria") = tbModelos.Rows(c).Item("descricao_categoria")

                .Item("descricao") = tbModelos.Rows(c).Item("descricao_modelo")

                ' With faltasCor = 1 the rows are per model and color, so the color text is shown;
                ' otherwise the field is left as an empty string.
                If stProduto.faltasCor = 1 Then
                    .Item("cor_aux") = tbModelos.Rows(c).Item("cor_aux")

                Else
                    .Item("cor_aux") = ""

                End If


                'MONTA GRADE DE ESTOQUE PER MODELOS E CORES DO PRODUTO
                '----------------------------------------------------------------------
                sairLacoModelo = -1
                total_estoque_modelocor = 0
                estoqueDoTamanho = False

                ' sairLacoModelo works as a small state machine: -1 means no row for this model
                ' has been found yet, 0 means we are inside its run of size rows, and 1 means the
                ' run has just ended. This only works if tbTamanhos keeps each model's sizes next
                ' to each other.
                For i As Integer = 0 To tbTamanhos.Rows.Count - 1

                    ' This branch runs on the iteration after the first non-matching row. It
                    ' writes the row total once, adds it to the overall total, and leaves the loop
                    ' so no later sizes are scanned.
                    If sairLacoModelo = 1 Then

                        'sempre que o modelo cadastrar mais de uma cor, ir¶ ser colocado no meio dos tamanhos uma coluna de total por cor do produto.
                        preenche_totalFixo(numlinha, total_estoque_modelocor)
                        wn_totalgeralrelatoriofaltas += total_estoque_modelocor
                        estoqueDoTamanho = True
                        Exit For
                    End If


                    ' Example: if the size rows are A,B,B,B,C and this model is B, then row A
                    ' leaves the state at -1, the three B rows set it to 0 and add stock, row C
                    ' sets it to 1, and the loop ends when it reaches the end of the table.
                    If tbModelos.Rows(c).Item("codmodelo") = tbTamanhos.Rows(i).Item("codmodelo") Then
                        sairLacoModelo = 0

                        ' Stock is looked up by model-color code when the report is per color, and
                        ' by model code otherwise, so the same size rows serve both report modes.
                        If stProduto.faltasCor = 1 Then
                            codigo = tbModelos.Rows(c).Item("codmodelocor")

                        Else
                            codigo = tbModelos.Rows(c).Item("codmodelo")

                        End If

                        ' The return value is only the stock found for this size, so adding it
                        ' here gives the row total that later goes into e24.
                        total_estoque_modelocor += preenche_tamanho_estoqueFixo(numlinha, tbTamanhos.Rows(i).Item("descricao_tamanho"), tbTamanhos.Rows(i).Item("codtamanho"), codigo, tbEstoque)

                    Else
                        ' A non-matching row after the run switches the state to 1; non-matching
                        ' rows before the run leave it at -1 and are skipped.
                        If sairLacoModelo = 0 Then
                            sairLacoModelo = 1
                            Continue For
                        End If

                    End If

                Next

                ' This flag is still False when the model's run reached the end of tbTamanhos, or
                ' when the ending row was the last one, or when no size matched (total 0). In each
                ' case the total is written here, so it is written exactly once per row.
                If estoqueDoTamanho = False Then
                    'PREENCHE TOTAL AO FINAL DA LINHA NO FINAL DOS TAMANHOS (NO CASO A COLUNA EST¶ FIXA "e24")
                    '----------------------------------------------------------------------------------------------------------
                    'sempre coloca o total do ultimo modelo da cor do produto na ultima coluna
                    preenche_totalFixo(numlinha, total_estoque_modelocor)
                    wn_totalgeralrelatoriofaltas += total_estoque_modelocor
                End If

            End With

        Next


        ' The result is always True; callers get nothing from it beyond completion.
        Return True

    End Function

    ''' <summary>
    ''' Adds the stock of one size to the report row's column for that size, adds the same amount to
    ''' the grade totals row, and returns that stock amount. The size description decides the
    ''' column, and the code passed in (model or model-color) plus the size code decide the stock
    ''' lookup.
    ''' </summary>
    Public Function preenche_tamanho_estoqueFixo(ByVal wn_linha As Integer, ByVal wc_descricaotamanho As String, ByVal wn_codtamanho As Integer, ByVal wn_codigo As Integer, ByVal tbEstoque As DataTable) As Integer

        Dim wn_qtd_estoque As Integer = 0
        Dim wc_coluna As String = retorna_coluna_fixa(wc_descricaotamanho)
        Dim wn_qtd_preencher As Integer = 0


        'retorna o estoque com j§ o saldo
        wn_qtd_estoque = busca_estoque(wn_codigo, wn_codtamanho, tbEstoque)

        With DsImpressao.relatorio_faltas.Rows(wn_linha)

            ' Both branches do the same steps. e1 is also the column for any size
            ' retorna_coluna_fixa does not recognise, so several such sizes add into one cell.
            If wc_coluna = "e1" Then

                If IsDBNull(.Item("e1")) = True Then
                    wn_qtd_preencher = 0
                Else
                    wn_qtd_preencher = .Item("e1")

                End If

                ' The stock is added to what the cell already holds. Example: the cell shows 3 and
                ' the stock is 2, so the cell becomes 5 and the totals row gains 2.
                wn_qtd_preencher = wn_qtd_preencher + wn_qtd_estoque

                'SOMA AQUI O ESTOQUE QUE VEM NA QUERY COM A QTD DA LINHA OU DATAROW
                '------------------------------------------------------------------------------------
                If wn_qtd_preencher = 0 Then
                    ' A zero result is stored as DBNull so the report cell shows blank instead of
                    ' 0; a later addition reads it back as 0.
                    .Item("e1") = DBNull.Value
                Else
                    .Item("e1") = wn_qtd_preencher
                End If

                'SOMA AQUI O TOTAL  DO PRODUTO ARRAY LIST
                '-------------------------------------------------------------------------------
                tbTotalGrade.Rows(0).Item("e1") = tbTotalGrade.Rows(0).Item("e1") + wn_qtd_estoque

            Else

                ' Same steps as the e1 branch, using the mapped column name; tbTotalGrade must
                ' have a first row with a numeric value in that column for the addition.
                If IsDBNull(.Item(wc_coluna)) = True Then
                    wn_qtd_preencher = 0
                Else
                    wn_qtd_preencher = .Item(wc_coluna)

                End If

                wn_qtd_preencher = wn_qtd_preencher + wn_qtd_estoque

                'SOMA AQUI O ESTOQUE QUE VEM NA QUERY COM A QTD DA LINHA OU DATAROW
                '------------------------------------------------------------------------------------
                If wn_qtd_preencher = 0 Then


                    .Item(wc_coluna) = DBNull.Value
                Else
                    .Item(wc_coluna) = wn_qtd_preencher
                End If

                'SOMA AQUI O TOTAL  DO PRODUTO ARRAY LIST
                '-------------------------------------------------------------------------------
                tbTotalGrade.Rows(0).Item(wc_coluna) = tbTotalGrade.Rows(0).Item(wc_coluna) + wn_qtd_estoque
            End If

        End With

        ' This returns the stock from this lookup only, not the cell's new running value, so the
        ' caller's row total counts each size once.
        Return wn_qtd_estoque

    End Function

    ''' <summary>
    ''' Stores a row's total stock in the fixed last column e24 and adds it to the e24 total of the
    ''' grade totals row.
    ''' </summary>
    Public Function preenche_totalFixo(ByVal wn_linha As Integer, ByVal wn_qtd As Integer) As Boolean

        Dim wc_coluna As String = "e24"

        With DsImpressao.relatorio_faltas.Rows(wn_linha)

            ' The cell is overwritten, not added to, so calling this twice for the same row would
            ' still leave one total in the cell but add twice to tbTotalGrade.
            .Item(wc_coluna) = wn_qtd

            'soma aqui para o total do modelo completo
            tbTotalGrade.Rows(0).Item(wc_coluna) = tbTotalGrade.Rows(0).Item(wc_coluna) + wn_qtd

        End With

        Return True
    End Function

    ''' <summary>
    ''' Turns a size description into the name of a report column "eN". Any value not listed below
    ''' falls back to e1.
    ''' </summary>
    Public Function retorna_coluna_fixa(ByVal wc_tamanho As String) As String

        'utiliza este para começar todas as colunas com "e"
        Dim wc_coluna As String = "e1"

        Dim wc_novotamanho As String = wc_tamanho

        'quando for encontrado mais de um numero no tamanho guarda a explicação do tamanho, pois só manda o numero para a coluna do report
        If verificar_texto_existe_string(wc_tamanho, "/") = True Then

            'SO NA EXPLICAÇÃO DO TAMANHO, CASO O NUMERO ESCRITO SEJA SUPERIOR A 10 PEGA SO OS 2 PRIMEIROS ALGARISMOS
            'CASO ESCREVAM 45.1 PEGA SO O 45
            '------------------------------------------------------------------------------------------------------------
            If Len(wc_tamanho) > 2 Then
                ' Only sizes containing "/" are cut down to their first two characters. Example:
                ' "36/37" becomes "36" and maps to e5.
                wc_novotamanho = Mid(wc_tamanho, 1, 2)
            End If
        End If


        ' Sizes 33 to 54 map in order to e2 to e23, one column each, so "33" goes to e2 and "54"
        ' goes to e23.
        Select Case wc_novotamanho

            Case "33"
                wc_coluna = "e2"
            Case "34"
                wc_coluna = "e3"
            Case "35"
                wc_coluna = "e4"
            Case "36"
                wc_coluna = "e5"
            Case "37"
                wc_coluna = "e6"
            Case "38"
                wc_coluna = "e7"
            Case "39"
                wc_coluna = "e8"
            Case "40"
                wc_coluna = "e9"
            Case "41"
                wc_coluna = "e10"
            Case "42"
                wc_coluna = "e11"
            Case "43"
                wc_coluna = "e12"
            Case "44"
                wc_coluna = "e13"
            Case "45"
                wc_coluna = "e14"
            Case "46"
                wc_coluna = "e15"
            Case "47"
                wc_coluna = "e16"
            Case "48"
                wc_coluna = "e17"
            Case "49"
                wc_coluna = "e18"
            Case "50"
                wc_coluna = "e19"
            Case "51"
                wc_coluna = "e20"
            Case "52"
                wc_coluna = "e21"
            Case "53"
                wc_coluna = "e22"
            Case "54"
                wc_coluna = "e23"
            ' A second numeric series, 85 to 160, reuses columns e11 to e22. For example, "100"
            ' lands in e14, the same column as "45", so both share one report column.
            Case "85"
                wc_coluna = "e11"
            Case "90"
                wc_coluna = "e12"
            Case "95"
                wc_coluna = "e13"
            Case "100"
                wc_coluna = "e14"
            Case "105"
                wc_coluna = "e15"
            Case "110"
                wc_coluna = "e16"
            Case "115"
                wc_coluna = "e17"
            Case "120"
                wc_coluna = "e18"
            Case "130"
                wc_coluna = "e19"
            Case "140"
                wc_coluna = "e20"
            Case "150"
                wc_coluna = "e21"
            Case "160"
                wc_coluna = "e22"


        End Select

        ' If no case matched, the default "e1" set at the start is returned.
        Return wc_coluna

    End Function


    ''' <summary>
    ''' Closes the model list only when selecionar_modelo reports a selection; otherwise the form
    ''' stays open.
    ''' </summary>
    Private Sub cmdSelecionarProduto_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSelecionarProduto.ItemClick

        'dispara rotina para selecionar modelo
        If selecionar_modelo() Then

            'se achou dispara para fechar tela de modelos se n§o estiver em branco
            Me.Dispose()

        End If

    End Sub


    Private Sub cmdNovoProduto_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovoProduto.ItemClick

        ' Resetting confirma and the code before the dialog makes sure a cancel is not taken as a
        ' confirmation left over from an earlier use of stProduto.
        stProduto.confirma = False
        stProduto.cod_modelo = 0
        frmProduto.ShowDialog()


        ' The code used to filter the list is the one frmProduto left in stProduto.cod_modelo when
        ' it confirmed.
        If stProduto.confirma = True Then
            'chama rotina para filtrar o modelo 
            filtrar_codigo_produto(stProduto.cod_modelo)

        End If

    End Sub


    Private Sub cmdEditarProduto_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarProduto.ItemClick


        ' Like every per-row action below, this does nothing unless linha_valida accepts the
        ' grid's current row.
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' Inactive models are rejected before any shared state is touched.
        If tbmodelo.Rows(wn_linhadev(GridView1)).Item("ativo") = False Then
            mensagem("Atenção!", "Produto inativo não pode ser editado.")
            Exit Sub
        End If

        stProduto.confirma = False
        ' The selected model's code is passed to frmProduto through stProduto, instead of the 0
        ' used by the new-product action.
        stProduto.cod_modelo = tbmodelo.Rows(wn_linhadev(GridView1)).Item("codigo")
        frmProduto.ShowDialog()

        If stProduto.confirma = True Then
            'chama rotina para filtrar o modelo 
            filtrar_codigo_produto(stProduto.cod_modelo)

        End If

    End Sub

    ''' <summary>
    ''' Fills stModelo with the selected model's code and description, plus brand and gender
    ''' descriptions looked up by code with find_dataset, for the stock form to read.
    ''' </summary>
    Private Sub cmdEstoque_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEstoque.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        With tbmodelo.Rows(wn_linhadev(GridView1))

            stModelo.cod_modelo = .Item("codigo")
            stModelo.descr_modelo = .Item("descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))

        End With

        ' Disposing the default instance first means the next access creates a new frmEstoque, so
        ' it opens fresh with the current stModelo values.
        frmEstoque.Dispose()

        frmEstoque.ShowDialog()

    End Sub


    ''' <summary>
    ''' Prepares stModelo the same way as the stock action, then asks for a sales period before
    ''' showing the sales grid.
    ''' </summary>
    Private Sub cmdGradeVendas_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdGradeVendas.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        With tbmodelo.Rows(wn_linhadev(GridView1))

            stModelo.cod_modelo = .Item("codigo")
            stModelo.descr_modelo = .Item("descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))

        End With


        stPegaData.confirma = False
        stPegaData.titulo = "Período de Vendas"

        frmPegaData.ShowDialog()

        ' If the date dialog is not confirmed, the sales grid is never opened.
        If stPegaData.confirma = False Then
            Exit Sub
        End If

        frmGradeVendasModelo.Dispose()
        frmGradeVendasModelo.ShowDialog()

    End Sub

    ''' <summary>
    ''' Unlike the stock and sales actions, this one also fills the category description and blocks
    ''' inactive models.
    ''' </summary>
    Private Sub cmdConsultaPreco_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdConsultaPreco.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If tbmodelo.Rows(wn_linhadev(GridView1)).Item("ativo") = False Then
            mensagem("Atenção!", "Produto inativo não pode ser editado.")
            Exit Sub
        End If

        With tbmodelo.Rows(wn_linhadev(GridView1))

            stModelo.cod_modelo = .Item("codigo")
            stModelo.descr_modelo = .Item("descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))

        End With

        ' wc_nomeform records this form as the caller before the price form opens.
        wc_nomeform = Me.Name
        frmConsultaPreco.ShowDialog()

    End Sub

    ''' <summary>
    ''' The cost action fills the same stModelo fields as the price query but does not check the
    ''' model's active flag.
    ''' </summary>
    Private Sub cmdPrecoCusto_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPrecoCusto.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        With tbmodelo.Rows(wn_linhadev(GridView1))

            stModelo.cod_modelo = .Item("codigo")
            stModelo.descr_modelo = .Item("descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))

        End With

        'chama tela do form de custos para informar os custos
        wc_nomeform = Me.Name
        frmAlterarCusto.ShowDialog()

    End Sub

    ''' <summary>
    ''' Wholesale price changes are refused for inactive models, with the same message used by the
    ''' edit action.
    ''' </summary>
    Private Sub cmdPrecoAtacado_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPrecoAtacado.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If tbmodelo.Rows(wn_linhadev(GridView1)).Item("ativo") = False Then
            mensagem("Atenção!", "Produto inativo não pode ser editado.")
            Exit Sub
        End If

        With tbmodelo.Rows(wn_linhadev(GridView1))

            stModelo.cod_modelo = .Item("codigo")
            stModelo.descr_modelo = .Item("descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))

        End With

        wc_nomeform = Me.Name
        frmAlterarAtacado.ShowDialog()


    End Sub

    ''' <summary>
    ''' Passes code, description, brand and gender to the points form, with this form's name
    ''' recorded as the caller.
    ''' </summary>
    Private Sub cmdPontos_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPontos.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        With tbmodelo.Rows(wn_linhadev(GridView1))

            stModelo.cod_modelo = .Item("codigo")
            stModelo.descr_modelo = .Item("descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))

        End With

        wc_nomeform = Me.Name
        frmAlterarPontosModelo.ShowDialog()

    End Sub


    Private Sub cmdFotos_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdFotos.ItemClick

        ' The digital folder settings are checked before the row, so a missing configuration is
        ' reported even when no row is selected.
        If verifica_nomes_pastas_digitais() = False Then
            erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Exit Sub
        End If

        'somente para este caso utiliza pasta digital 
        'caso não tenha pasta digital não seta nada
        '-------------------------------------------------------------------------------------------------
        If stDigital.pasta_fotos = "" Then

            mensagem("Atenção!", "Para utilizar o arquivo digital de fotos, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
            Exit Sub

        End If

        ' Row selection is checked only after the photo folder is known to be configured.
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        With tbmodelo.Rows(wn_linhadev(GridView1))

            stModelo.cod_modelo = .Item("codigo")
            stModelo.descr_modelo = .Item("descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))

        End With

        ' so_exibir is set to False for this entry point before the photo form opens.
        stDigital.so_exibir = False

        ' As with the stock form, disposing before ShowDialog gives a newly built photo form on
        ' every click.
        frmDigitalFotos.Dispose()
        frmDigitalFotos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Fills the four basic stModelo fields; the price history form reads them when it opens.
    ''' </summary>
    Private Sub cmdHistoricoPreco_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdHistoricoPreco.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        With tbmodelo.Rows(wn_linhadev(GridView1))

            stModelo.cod_modelo = .Item("codigo")
            stModelo.descr_modelo = .Item("descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))

        End With

        frmHistoricoPrecoModeloCor.ShowDialog()


    End Sub

    Private Sub cmdExcluirModelo_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirModelo.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If


        With tbmodelo.Rows(wn_linhadev(GridView1))

            ' The row is removed from the list only when excluir_modelo reports success; otherwise
            ' tbmodelo is left unchanged.
            If excluir_modelo(.Item("codigo"), .Item("descricao")) = True Then

                .Delete()
                ' AcceptChanges right after Delete takes the deleted row out of tbmodelo at once,
                ' so the grid no longer shows it and later row indexes line up with what is
                ' displayed.
                tbmodelo.AcceptChanges()
                mensagem("Excluir Modelo", "Exclusão efetuada com sucesso.")

            End If

        End With

    End Sub

End Class
