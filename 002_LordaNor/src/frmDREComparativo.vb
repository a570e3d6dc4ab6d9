''' <summary>
''' Builds a comparative income-statement grid for a current date range and a prior one. Reference
''' tables (stores, cost centres, DRE groups, groups and subgroups) are loaded once into dsInicio.
''' Each filter run fetches raw values for both ranges, adds them into the periodo1 and periodo2
''' columns of the subgroups table, and then rebuilds DsDRE.esqueletocompara from the group
''' hierarchy. Grid rows are typed by codigocor: 1 DRE group header, 2 group, 3 subgroup, 4 result
''' line and 5 blank spacer; the subtotal, percentage and filter steps all key off that code.
''' Subgroup columns must be zeroed before values are distributed, and the grid must be built and
''' subtotalled before percentages are computed.
''' </summary>
Public Class frmDREComparativo
    ''' <summary>
    ''' Reference tables from the server. Its subgrupos table also acts as the accumulator that
    ''' montagem_valores fills for both periods.
    ''' </summary>
    Dim dsInicio As New DataSet
    ''' <summary>
    ''' Raw values for the current range (dtVence1 to dtVence2), replaced on each filter run.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' Raw values for the comparison range (dtAnterior1 to dtAnterior2), replaced on each filter
    ''' run.
    ''' </summary>
    Dim dsAntes As New DataSet
    ''' <summary>
    ''' Office apportionment percentage of the chosen store, read from ccusto. It is 0 unless a
    ''' single store is selected.
    ''' </summary>
    Dim wn_percentualescritorio As Single


#Region "Carregar Informações"

    ''' <summary>
    ''' Defaults to the current month and the same span one year earlier, with all-stores mode and
    ''' matriz provisions set to "N". Closes the form if the reference tables fail to load.
    ''' </summary>
    Private Sub frmDRE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wn_percentualescritorio = 0
        dtVence1.DateTime = primeiro_dia(Today())
        dtVence2.DateTime = ultimo_dia(Today())

        dtAnterior1.DateTime = dtVence1.DateTime.AddYears(-1)
        ' The previous end date is passed through ultimo_dia after the year shift. The fraAnterior
        ' panel button only shifts both dates by a year.
        dtAnterior2.DateTime = ultimo_dia(dtVence2.DateTime.AddYears(-1))

        optLoja.EditValue = 2
        optProvMatriz.EditValue = "N"
        fraProvisoesMatriz.Enabled = True

        cmbLoja.Enabled = False

        optVisual.EditValue = 1
        optFonte.EditValue = "N"

        '--------------------------------------------------------------
        'carregando os dados pela primeira vez
        '--------------------------------------------------------------
        If Not carrega_dataset() Then Me.Dispose()
    End Sub

    ''' <summary>
    ''' Returns False on an empty reply or on any exception, after closing the wait indicator, so
    ''' the load handler can dispose the form. Data comes from WebServiceLocal when wc_tipoacesso is
    ''' "D" and from the retaguarda SOAP client otherwise; both branches call the same method with
    ''' wn_wregcliente.
    ''' </summary>
    Function carrega_dataset() As Boolean
        dsInicio.Tables.Clear()
        DsDRE.esqueletocompara.Rows.Clear()

        '--------------------------------------------------------------
        'carregando os dados pela primeira vez
        '--------------------------------------------------------------
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dsInicio = WebServiceLocal.dsDRE_carregar_iniciais_semagrupar(wn_wregcliente)
            Else
                Dim wi_retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wi_retaguarda = criar_obj_web(0)
                dsInicio = wi_retaguarda.dsDRE_carregar_iniciais_semagrupar(wn_wregcliente)
            End If
            fechar_aguardando()

            If dsInicio.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            ' An empty lojas table makes Rows(0) on the next line throw, which reaches the Catch
            ' and returns False.
            LojaBindingSource.DataSource = dsInicio.Tables("lojas")
            cmbLoja.EditValue = dsInicio.Tables("lojas").Rows(0)("codigo")

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

#End Region


#Region "Filtrar"

    ''' <summary>
    ''' Runs one comparison. It maps the store option to three filter codes, fetches both periods
    ''' with the same codes, and rebuilds the grid.
    ''' </summary>
    Private Sub SimpleButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton8.Click
        Dim wc_erro As Boolean = False
        Dim wn_cod_ccusto As Integer = 0
        Dim wn_centrocusto As Integer = 0
        Dim wn_matriz As Integer = 0

        ' Mode 1 filters by the chosen store's code. Mode 2 takes all stores and passes the matriz
        ' code only while matriz provisions are "N". Mode 3 filters by the matriz cost centre, and
        ' exits with a warning before anything is cleared if no matriz row exists.
        Select Case optLoja.EditValue
            Case 1
                wn_cod_ccusto = cmbLoja.EditValue
                wn_centrocusto = 0

            Case 2
                wn_cod_ccusto = 0
                wn_centrocusto = 0
                If optProvMatriz.EditValue = "N" Then
                    If dsInicio.Tables("matriz").Rows.Count <> 0 Then
                        wn_matriz = dsInicio.Tables("matriz").Rows(0)("codigo")
                    End If
                End If
            Case 3
                wn_cod_ccusto = 0
                If dsInicio.Tables("matriz").Rows.Count = 0 Then
                    mensagem("Atenção!", "Não existe Centro de Custo Matriz definido.")
                    Exit Sub
                Else
                    wn_centrocusto = dsInicio.Tables("matriz").Rows(0)("codigo")
                End If
        End Select

        ds.Tables.Clear()
        dsAntes.Tables.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.dsDRE_carregar_valores_semagrupar(wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime, wn_cod_ccusto, wn_centrocusto, wn_matriz)
                dsAntes = WebServiceLocal.dsDRE_carregar_valores_semagrupar(wn_wregcliente, dtAnterior1.DateTime, dtAnterior2.DateTime, wn_cod_ccusto, wn_centrocusto, wn_matriz)
            Else
                Dim wi_retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wi_retaguarda = criar_obj_web(0)
                ds = wi_retaguarda.dsDRE_carregar_valores_semagrupar(wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime, wn_cod_ccusto, wn_centrocusto, wn_matriz)
                dsAntes = wi_retaguarda.dsDRE_carregar_valores_semagrupar(wn_wregcliente, dtAnterior1.DateTime, dtAnterior2.DateTime, wn_cod_ccusto, wn_centrocusto, wn_matriz)
            End If

            ' If either reply has no tables, nothing below is recomputed, so the grid keeps the
            ' previous run's rows and only the error message is shown.
            If ds.Tables.Count = 0 Then wc_erro = True
            If dsAntes.Tables.Count = 0 Then wc_erro = True

            ' Order matters here. Values are added with +=, so subgroup columns must be zeroed
            ' first. The apportionment percentage must be set before montagem_valores reads it,
            ' and percentages need the subtotals written by montar_grid_final.
            If wc_erro = False Then
                'zerar coluna
                zerar_linha_valores()

                wn_percentualescritorio = determinar_percentual_rateio(wn_cod_ccusto)

                'distribuição dos valores
                montagem_valores(ds, "periodo1")
                montagem_valores(dsAntes, "periodo2")

                montar_grid_final()
                calcular_percentuais()

            End If

            fechar_aguardando()

            If wc_erro = True Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ' Reapplies the summary filter, since the grid rows were just rebuilt.
            troca_visual()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

#End Region

#Region "Agregação das linhas"

    ''' <summary>
    ''' Scans ccusto linearly for the first row whose cod_loja matches and returns its vlrateio.
    ''' Returns 0 when the code is 0 or when no row matches.
    ''' </summary>
    Function determinar_percentual_rateio(ByVal wn_codloja As Integer) As Single
        Dim wn_cont As Integer
        Dim wn_percentual As Single = 0

        If wn_codloja = 0 Then Return 0

        For wn_cont = 0 To dsInicio.Tables("ccusto").Rows.Count - 1
            With dsInicio.Tables("ccusto").Rows(wn_cont)
                If .Item("cod_loja") = wn_codloja Then
                    wn_percentual = .Item("vlrateio")
                    Exit For
                End If
            End With
        Next wn_cont

        Return wn_percentual
    End Function

    ''' <summary>
    ''' Adds every source table of one period into the given column (periodo1 or periodo2) of the
    ''' subgrupos rows. Most sources target the subgroup tagged with a fixed idDRE code. Cost goes
    ''' to the subgroup flagged mercadoria, and payables and provisions go to the subgroup matching
    ''' each row's codigo_subgrupo. A source whose target subgroup is absent is skipped without
    ''' notice. Always returns True.
    ''' </summary>
    Function montagem_valores(ByVal dsBase As DataSet, ByVal wc_campo As String) As Boolean
        Dim wn_cont As Integer
        Dim wn_linha As Integer
        Dim wn_codigo_linha As Integer
        Dim wn_valor As Single

        'determinar tipo de venda
        wn_linha = retornar_linha("idDRE", 1)
        ' Net sales of every row go to the idDRE 1 subgroup.
        If wn_linha <> -1 Then
            For wn_cont = 0 To dsBase.Tables("vendas").Rows.Count - 1
                With dsBase.Tables("vendas").Rows(wn_cont)
                    colocar_valor_coluna(wn_linha, wc_campo, .Item("valorliquido"), "Sistema", 0)
                End With
            Next wn_cont
        End If

        'distribuição dos descontos gerais
        wn_linha = retornar_linha("idDRE", 8)
        ' With no subgroup tagged idDRE 8, general discounts go to idDRE 2. When one exists,
        ' customer discounts go to idDRE 2 and cashback discounts go to idDRE 8 instead.
        If wn_linha = -1 Then
            'somar desconto ao campo 2 "Descontos e devoluções"
            wn_linha = retornar_linha("idDRE", 2)
            If wn_linha <> -1 Then
                For wn_cont = 0 To dsBase.Tables("desconto_geral").Rows.Count - 1
                    With dsBase.Tables("desconto_geral").Rows(wn_cont)
                        colocar_valor_coluna(wn_linha, wc_campo, .Item("valordesconto"), "Sistema", 0)
                    End With
                Next wn_cont
            End If
        Else
            wn_linha = retornar_linha("idDRE", 2)
            If wn_linha <> -1 Then
                For wn_cont = 0 To dsBase.Tables("desconto_cliente").Rows.Count - 1
                    With dsBase.Tables("desconto_cliente").Rows(wn_cont)
                        colocar_valor_coluna(wn_linha, wc_campo, .Item("valordesconto"), "Sistema", 0)
                    End With
                Next wn_cont
            End If

            wn_linha = retornar_linha("idDRE", 8)
            If wn_linha <> -1 Then
                For wn_cont = 0 To dsBase.Tables("desconto_cashback").Rows.Count - 1
                    With dsBase.Tables("desconto_cashback").Rows(wn_cont)
                        colocar_valor_coluna(wn_linha, wc_campo, .Item("valordesconto"), "Sistema", 0)
                    End With
                Next wn_cont
            End If
        End If

        'desconto de funcionarios
        wn_linha = retornar_linha("idDRE", 3)
        If wn_linha <> -1 Then
            For wn_cont = 0 To dsBase.Tables("desconto_funcionario").Rows.Count - 1
                With dsBase.Tables("desconto_funcionario").Rows(wn_cont)
                    colocar_valor_coluna(wn_linha, wc_campo, .Item("valordesconto"), "Sistema", 0)
                End With
            Next wn_cont
        End If

        'verificar valor do CMV
        wn_linha = retornar_linha_mercadoria()
        If wn_linha <> -1 Then
            ' All cost values go to the first subgroup whose mercadoria flag is set, not to an
            ' idDRE code.
            For wn_cont = 0 To dsBase.Tables("custo").Rows.Count - 1
                With dsBase.Tables("custo").Rows(wn_cont)
                    colocar_valor_coluna(wn_linha, wc_campo, .Item("valorcusto"), "Sistema", 0)
                End With
            Next wn_cont
        End If

        'ratear valor das despesas do escritório
        wn_valor = 1
        ' Office expenses enter in full except in single-store mode, where they are scaled by that
        ' store's share. For example, with vlrateio 25 an office expense of 4000 adds 1000. A
        ' store missing from ccusto gets factor 0 and so receives no office expenses.
        If optLoja.EditValue = 1 Then
            wn_valor = wn_percentualescritorio / 100
        End If
        wn_linha = retornar_linha("idDRE", 4)
        If wn_linha <> -1 Then
            For wn_cont = 0 To dsBase.Tables("escritorio").Rows.Count - 1
                With dsBase.Tables("escritorio").Rows(wn_cont)
                    colocar_valor_coluna(wn_linha, wc_campo, .Item("valor") * wn_valor, "Contas à Pagar", .Item("incidencia"))
                End With
            Next wn_cont
        End If

        'ratear valor das provisões de contas do escritório
        wn_linha = retornar_linha("idDRE", 4)
        If wn_linha <> -1 Then
            For wn_cont = 0 To dsBase.Tables("escritorioprovisoes").Rows.Count - 1
                With dsBase.Tables("escritorioprovisoes").Rows(wn_cont)
                    colocar_valor_coluna(wn_linha, wc_campo, .Item("valor") * wn_valor, "Provisões", .Item("incidencia"))
                End With
            Next wn_cont
        End If

        'Distribuir valores de contas a pagar
        wn_codigo_linha = -1
        ' Here wn_linha holds the last seen codigo_subgrupo, not a row index. The lookup is redone
        ' only when that code changes or the last lookup failed. This saves searches when rows
        ' arrive grouped by subgroup and stays correct for any order.
        wn_linha = -1
        For wn_cont = 0 To dsBase.Tables("pagar").Rows.Count - 1
            With dsBase.Tables("pagar").Rows(wn_cont)
                If wn_codigo_linha = -1 Then
                    wn_codigo_linha = retornar_linha("codigo_subgrupo", .Item("codigo_subgrupo"))
                    wn_linha = .Item("codigo_subgrupo")
                Else
                    If .Item("codigo_subgrupo") <> wn_linha Then
                        wn_codigo_linha = retornar_linha("codigo_subgrupo", .Item("codigo_subgrupo"))
                        wn_linha = .Item("codigo_subgrupo")
                    End If
                End If

                If wn_codigo_linha <> -1 Then
                    colocar_valor_coluna(wn_codigo_linha, wc_campo, .Item("valor"), "Contas à Pagar", .Item("incidencia"))
                End If
            End With
        Next wn_cont

        'Distribuir valores das Provisões
        wn_codigo_linha = -1
        ' Same cached subgroup lookup as for payables, labelled as provisions.
        wn_linha = -1
        For wn_cont = 0 To dsBase.Tables("provisoes").Rows.Count - 1
            With dsBase.Tables("provisoes").Rows(wn_cont)
                If wn_codigo_linha = -1 Then
                    wn_codigo_linha = retornar_linha("codigo_subgrupo", .Item("codigo_subgrupo"))
                    wn_linha = .Item("codigo_subgrupo")
                Else
                    If .Item("codigo_subgrupo") <> wn_linha Then
                        wn_codigo_linha = retornar_linha("codigo_subgrupo", .Item("codigo_subgrupo"))
                        wn_linha = .Item("codigo_subgrupo")
                    End If
                End If

                If wn_codigo_linha <> -1 Then
                    colocar_valor_coluna(wn_codigo_linha, wc_campo, .Item("valor"), "Provisões", .Item("incidencia"))
                End If
            End With
        Next wn_cont

        'distribuição da taxa de débito
        wn_linha = retornar_linha("idDRE", 5)
        ' Debit fees, credit card fees and other receipt types each go to their own subgroup
        ' (idDRE 5, 6 and 7). All three read the valortaxa column.
        If wn_linha <> -1 Then
            For wn_cont = 0 To dsBase.Tables("debito").Rows.Count - 1
                With dsBase.Tables("debito").Rows(wn_cont)
                    colocar_valor_coluna(wn_linha, wc_campo, .Item("valortaxa"), "Sistema", 0)
                End With
            Next wn_cont
        End If

        'distribuição da taxa de cartao de crédito
        wn_linha = retornar_linha("idDRE", 6)
        If wn_linha <> -1 Then
            For wn_cont = 0 To dsBase.Tables("credito").Rows.Count - 1
                With dsBase.Tables("credito").Rows(wn_cont)
                    colocar_valor_coluna(wn_linha, wc_campo, .Item("valortaxa"), "Sistema", 0)
                End With
            Next wn_cont
        End If

        'distribuição de outros tipos de recebimentos
        wn_linha = retornar_linha("idDRE", 7)
        If wn_linha <> -1 Then
            For wn_cont = 0 To dsBase.Tables("outros").Rows.Count - 1
                With dsBase.Tables("outros").Rows(wn_cont)
                    colocar_valor_coluna(wn_linha, wc_campo, .Item("valortaxa"), "Sistema", 0)
                End With
            Next wn_cont
        End If

        Return True
    End Function

    ''' <summary>
    ''' Adds the value into the row's column and overwrites fonte and incidencia. When several
    ''' sources hit one subgroup, the labels shown are those of the last value added. Callers must
    ''' pass a valid row index, never -1.
    ''' </summary>
    Function colocar_valor_coluna(ByVal wn_linha As Integer, ByVal wc_coluna As String, ByVal wn_valor As Double, ByVal wc_fonte As String, ByVal wc_incidencia As String) As Boolean
        dsInicio.Tables("subgrupos").Rows(wn_linha)(wc_coluna) += wn_valor
        dsInicio.Tables("subgrupos").Rows(wn_linha)("fonte") = wc_fonte
        dsInicio.Tables("subgrupos").Rows(wn_linha)("incidencia") = wc_incidencia

        Return True
    End Function

    ''' <summary>
    ''' Returns the index of the first subgrupos row whose field equals the given value, or -1 when
    ''' none matches. Each call is a full linear scan.
    ''' </summary>
    Function retornar_linha(ByVal wc_campo As String, ByVal wn_conteudo As Integer) As Integer
        Dim wn_cont As Integer

        retornar_linha = -1
        For wn_cont = 0 To dsInicio.Tables("subgrupos").Rows.Count - 1
            With dsInicio.Tables("subgrupos").Rows(wn_cont)
                If .Item(wc_campo) = wn_conteudo Then
                    retornar_linha = wn_cont
                    Exit For
                End If
            End With
        Next wn_cont

    End Function

    ''' <summary>
    ''' Same scan, matching the first row whose mercadoria flag is True; returns -1 if there is
    ''' none.
    ''' </summary>
    Function retornar_linha_mercadoria() As Integer
        Dim wn_cont As Integer

        retornar_linha_mercadoria = -1
        For wn_cont = 0 To dsInicio.Tables("subgrupos").Rows.Count - 1
            With dsInicio.Tables("subgrupos").Rows(wn_cont)
                If .Item("mercadoria") = True Then
                    retornar_linha_mercadoria = wn_cont
                    Exit For
                End If
            End With
        Next wn_cont

    End Function

#End Region

#Region "Carregar GRID FInal"

    '----------------------------------------------------------
    'recuperar valores a serem apresentados
    '----------------------------------------------------------
    Function zerar_linha_valores() As Boolean
        ' Resets both periods' values and percentages to 0 and clears fonte and incidencia, so
        ' montagem_valores can accumulate from scratch on each run.
        Dim wn_cont As Integer

        For wn_cont = 0 To dsInicio.Tables("subgrupos").Rows.Count - 1
            With dsInicio.Tables("subgrupos").Rows(wn_cont)
                .Item("periodo1") = 0
                .Item("por1") = 0
                .Item("periodo2") = 0
                .Item("por2") = 0
                .Item("fonte") = DBNull.Value
                .Item("incidencia") = DBNull.Value
            End With
        Next wn_cont

        Return True
    End Function

    ''' <summary>
    ''' Rebuilds the grid from grupodre. Result groups are delimited by changes between consecutive
    ''' rows, so grupodre must list each result group contiguously. On each change, a result row (4)
    ''' named after the previous result group and a spacer (5) go in before the next DRE header (1).
    ''' Each header is followed by its groups and subgroups, and a final result row closes the last
    ''' block.
    ''' </summary>
    Function montar_grid_final() As Boolean
        Dim wn_cont As Integer
        Dim wn_grupoat As Integer = -1

        DsDRE.esqueletocompara.Rows.Clear()

        'mostrar os grupos
        For wn_cont = 0 To dsInicio.Tables("grupodre").Rows.Count - 1

            ' The first DRE group never triggers a result row, because there is no previous result
            ' group yet.
            If wn_grupoat <> -1 Then
                If wn_grupoat <> dsInicio.Tables("grupodre").Rows(wn_cont).Item("codigo_gruporesultadoDRE") Then
                    DsDRE.esqueletocompara.Rows.Add()
                    With DsDRE.esqueletocompara.Rows(DsDRE.esqueletocompara.Rows.Count - 1)
                        .Item("codigocor") = 4
                        .Item("descricao") = find_dataset(dsInicio.Tables("grupodre"), "codigo_gruporesultadoDRE", "gruporesultadoDRE_descricao", wn_grupoat)
                    End With

                    DsDRE.esqueletocompara.Rows.Add()
                    With DsDRE.esqueletocompara.Rows(DsDRE.esqueletocompara.Rows.Count - 1)
                        .Item("codigocor") = 5
                        .Item("descricao") = ""
                    End With
                End If
            End If

            DsDRE.esqueletocompara.Rows.Add()
            With DsDRE.esqueletocompara.Rows(DsDRE.esqueletocompara.Rows.Count - 1)
                .Item("codigocor") = 1
                .Item("descricao") = dsInicio.Tables("grupodre").Rows(wn_cont).Item("grupoDRE_descricao")
                wn_grupoat = dsInicio.Tables("grupodre").Rows(wn_cont).Item("codigo_gruporesultadoDRE")
            End With

            preencher_grupos_subgrupos(dsInicio.Tables("grupodre").Rows(wn_cont).Item("codigo_grupoDRE"))
        Next wn_cont

        DsDRE.esqueletocompara.Rows.Add()
        With DsDRE.esqueletocompara.Rows(DsDRE.esqueletocompara.Rows.Count - 1)
            .Item("codigocor") = 4
            .Item("descricao") = find_dataset(dsInicio.Tables("grupodre"), "codigo_gruporesultadoDRE", "gruporesultadoDRE_descricao", wn_grupoat)
        End With

        ' Subtotals run once per period column, after every row exists.
        apurar_subtotais("periodo1")
        apurar_subtotais("periodo2")

        If optFonte.EditValue = "N" Then
            GridView2.Columns("fonte").Visible = False
            GridView2.Columns("incidencia").Visible = False
        Else
            GridView2.Columns("fonte").Visible = True
            GridView2.Columns("incidencia").Visible = True
        End If
        Return True
    End Function

    ''' <summary>
    ''' Adds a header row (codigocor 2) for each group belonging to this DRE group. Each header is
    ''' followed by one line per subgroup of that group, in table order.
    ''' </summary>
    Function preencher_grupos_subgrupos(ByVal wn_grupoDRE As Integer) As Boolean
        Dim wn_conta As Integer
        Dim wn_contb As Integer

        'mostrar os grupos
        For wn_conta = 0 To dsInicio.Tables("grupos").Rows.Count - 1

            If dsInicio.Tables("grupos").Rows(wn_conta).Item("codigo_grupoDRE") = wn_grupoDRE Then
                'slocar a linha
                DsDRE.esqueletocompara.Rows.Add()
                With DsDRE.esqueletocompara.Rows(DsDRE.esqueletocompara.Rows.Count - 1)
                    .Item("codigocor") = 2
                    .Item("descricao") = dsInicio.Tables("grupos").Rows(wn_conta).Item("grupo_descricao")
                End With

                'SOMAR GRUPOS
                For wn_contb = 0 To dsInicio.Tables("subgrupos").Rows.Count - 1
                    If dsInicio.Tables("grupos").Rows(wn_conta).Item("codigo_grupo") = dsInicio.Tables("subgrupos").Rows(wn_contb).Item("codigo_grupo") Then
                        inserir_linha_final_subgrupo(wn_contb)
                    End If
                Next wn_contb
            End If
        Next wn_conta

        Return True
    End Function

    ''' <summary>
    ''' Copies one subgroup's accumulated values and labels into a new codigocor 3 row. Its
    ''' percentage columns are left unset for calcular_percentuais.
    ''' </summary>
    Function inserir_linha_final_subgrupo(ByVal wn_linhatb As Integer) As Boolean
        Dim wn_valor_per1 As Double = 0
        Dim wn_valor_per2 As Double = 0

        DsDRE.esqueletocompara.Rows.Add()
        With DsDRE.esqueletocompara.Rows(DsDRE.esqueletocompara.Rows.Count - 1)
            .Item("codigocor") = 3
            .Item("descricao") = dsInicio.Tables("subgrupos").Rows(wn_linhatb).Item("subgrupo_descricao")
            .Item("periodo1") = dsInicio.Tables("subgrupos").Rows(wn_linhatb).Item("periodo1")
            .Item("periodo2") = dsInicio.Tables("subgrupos").Rows(wn_linhatb).Item("periodo2")
            .Item("fonte") = dsInicio.Tables("subgrupos").Rows(wn_linhatb).Item("fonte")
            .Item("incidencia") = dsInicio.Tables("subgrupos").Rows(wn_linhatb).Item("incidencia")
        End With

        Return True
    End Function

    ''' <summary>
    ''' Percentages are relative to the first grid row, the first DRE group header, whose totals
    ''' apurar_subtotais has already set. With a base of 50000, a row of 5000 gets 10. A zero base
    ''' leaves that period's percentages unset, and rows with null values, such as spacers, are
    ''' skipped.
    ''' </summary>
    Function calcular_percentuais() As Boolean
        Dim wn_per_1 As Double = 0
        Dim wn_per_2 As Double = 0
        Dim wn_por1 As Double = 0
        Dim wn_por2 As Double = 0
        Dim wn_conta As Integer

        If Not IsDBNull(DsDRE.esqueletocompara.Rows(0).Item("periodo1")) Then
            wn_per_1 = DsDRE.esqueletocompara.Rows(0).Item("periodo1")
        End If

        If Not IsDBNull(DsDRE.esqueletocompara.Rows(0).Item("periodo2")) Then
            wn_per_2 = DsDRE.esqueletocompara.Rows(0).Item("periodo2")
        End If

        ' diferenca is the difference of the raw values. Each side counts as 0 when its base is
        ' zero or its value is null.
        For wn_conta = 0 To DsDRE.esqueletocompara.Rows.Count - 1
            With DsDRE.esqueletocompara.Rows(wn_conta)
                wn_por1 = 0
                wn_por2 = 0

                If wn_per_1 <> 0 Then
                    If Not IsDBNull(.Item("periodo1")) Then
                        .Item("por1") = .Item("periodo1") / wn_per_1 * 100
                        wn_por1 = .Item("periodo1")
                    End If
                End If

                If wn_per_2 <> 0 Then
                    If Not IsDBNull(.Item("periodo2")) Then
                        .Item("por2") = .Item("periodo2") / wn_per_2 * 100
                        wn_por2 = .Item("periodo2")
                    End If
                End If

                .Item("diferenca") = wn_por1 - wn_por2
            End With
        Next wn_conta

        ' p_diferenca compares the two percentages, treating a missing percentage as 0.
        Dim wn_perc1 As Single = 0
        Dim wn_perc2 As Single = 0
        For wn_conta = 0 To DsDRE.esqueletocompara.Rows.Count - 1
            With DsDRE.esqueletocompara.Rows(wn_conta)

                wn_perc1 = 0
                wn_perc2 = 0

                If Not IsDBNull(.Item("por1")) Then
                    wn_perc1 = .Item("por1")
                End If

                If Not IsDBNull(.Item("por2")) Then
                    wn_perc2 = .Item("por2")
                End If

                .Item("p_diferenca") = wn_perc1 - wn_perc2
            End With
        Next wn_conta

        Return True
    End Function

    ''' <summary>
    ''' Fills the totals of one period column in two passes over the grid.
    ''' </summary>
    Function apurar_subtotais(ByVal wc_coluna As String) As Boolean
        Dim wn_cont As Integer
        Dim wn_somagrupo As Double = 0
        Dim wn_somadre As Double = 0

        'somar subtotais
        For wn_cont = DsDRE.esqueletocompara.Rows.Count - 1 To 0 Step -1
            ' Walking upward, subgroup values (3) accumulate. Each group header (2) takes the sum
            ' of the subgroup lines below it. Each DRE header (1) takes the sum of every subgroup
            ' line in its block, and then both sums restart. Result and spacer rows are passed
            ' over.
            With DsDRE.esqueletocompara.Rows(wn_cont)
                'somar os subtotais
                If .Item("codigocor") = 3 Then
                    wn_somagrupo += .Item(wc_coluna)
                    wn_somadre += .Item(wc_coluna)
                End If

                If .Item("codigocor") = 2 Then
                    .Item(wc_coluna) = wn_somagrupo
                    wn_somagrupo = 0
                End If

                If .Item("codigocor") = 1 Then
                    .Item(wc_coluna) = wn_somadre
                    wn_somagrupo = 0
                    wn_somadre = 0
                End If

            End With
        Next wn_cont

        ' Walking downward, each result row (4) gets the running total of all DRE headers above
        ' it, and this total is never reset. Result lines are therefore cumulative: groups
        ' totalling 1000 and -300 give 700 on the result row after them.
        wn_somadre = 0
        For wn_cont = 0 To DsDRE.esqueletocompara.Rows.Count - 1
            With DsDRE.esqueletocompara.Rows(wn_cont)
                'somar os subtotais
                If .Item("codigocor") = 1 Then
                    wn_somadre += .Item(wc_coluna)
                End If

                If .Item("codigocor") = 4 Then
                    .Item(wc_coluna) = wn_somadre
                End If
            End With
        Next wn_cont

        Return True
    End Function

#End Region

#Region "Eventos de quando alterar loja"
    ''' <summary>
    ''' The store combo is active only in single-store mode, and the matriz provisions choice only
    ''' in all-stores mode. Leaving mode 2 forces that choice back to "N".
    ''' </summary>
    Private Sub optLoja_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLoja.SelectedIndexChanged
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If

        If optLoja.EditValue = 2 Then
            fraProvisoesMatriz.Enabled = True
        Else
            fraProvisoesMatriz.Enabled = False
            optProvMatriz.EditValue = "N"
        End If

    End Sub

#End Region

#Region "Imprimir Gráfico"

    ''' <summary>
    ''' Titles the printout with both date ranges. Mode 1 adds the store name and mode 3 adds
    ''' "Matriz"; mode 2 adds nothing.
    ''' </summary>
    Private Sub SimpleButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton9.Click
        Dim wc_descricao As String = "DRE Comparativo - Período Atual: " & Format(dtVence1.DateTime, "d") & " até " & Format(dtVence2.DateTime, "d") & " - Período Anterior: " & Format(dtAnterior1.DateTime, "d") & " até " & Format(dtAnterior2.DateTime, "d")

        Select Case optLoja.EditValue
            Case 1
                wc_descricao += " - Loja: " & cmbLoja.Text
            Case 3
                wc_descricao += " - Matriz"
        End Select

        botao_imprimir(GridControl2, GridView2, wc_descricao, True)

    End Sub

#End Region

#Region "Alterar o visual"

    ''' <summary>
    ''' Option 1 shows every row. Any other value hides subgroup lines (codigocor 3), leaving
    ''' headers, group totals and result rows.
    ''' </summary>
    Function troca_visual() As Boolean
        If optVisual.EditValue = 1 Then
            GridView2.ClearColumnsFilter()
        Else
            GridView2.ActiveFilterString = "[codigocor] <> 3"
        End If

        Return True
    End Function

    Private Sub optVisual_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optVisual.SelectedIndexChanged
        troca_visual()
    End Sub
#End Region

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmDRE_DetalheEscritorio.ShowDialog()
    End Sub

    Private Sub SimpleButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton10.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Shows or hides the source columns immediately, using the same rule that montar_grid_final
    ''' applies on each run.
    ''' </summary>
    Private Sub optFonte_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optFonte.SelectedIndexChanged
        If optFonte.EditValue = "N" Then
            GridView2.Columns("fonte").Visible = False
            GridView2.Columns("incidencia").Visible = False
        Else
            GridView2.Columns("fonte").Visible = True
            GridView2.Columns("incidencia").Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Resets the comparison range to the current range shifted back one year, without the
    ''' ultimo_dia call used at load.
    ''' </summary>
    Private Sub fraAnterior_CustomButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraAnterior.CustomButtonClick
        dtAnterior1.DateTime = dtVence1.DateTime.AddYears(-1)
        dtAnterior2.DateTime = dtVence2.DateTime.AddYears(-1)
    End Sub

End Class
