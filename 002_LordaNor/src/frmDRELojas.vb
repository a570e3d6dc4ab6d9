''' <summary>
''' Builds a comparative DRE grid for two to ten checked stores over a chosen date range. On load
''' the form fetches reference tables into dsInicio. The compare button then fetches each store's
''' period values, scales office costs by that store's apportionment percentage, and adds everything
''' into that store's column of the subgrupos table. Once every store has loaded, montar_grid_final
''' lays out header, group, subgroup, result and spacer rows in DsDRE.esqueletoloja.
''' apurar_subtotais then rolls the subgroup values up, and calcular_percentuais expresses each row
''' against the first row. The order matters: zerar_linha_valores must run before any store loads,
''' and the grid must be built before the percentages are computed.
''' </summary>
Public Class frmDRELojas
    ''' <summary>
    ''' Reference tables used throughout: lojas, matriz, ccusto, grupodre, grupos and subgrupos. The
    ''' subgrupos table also serves as the accumulator for every store's lj01 to lj10 values.
    ''' </summary>
    Dim dsInicio As New DataSet
    ''' <summary>
    ''' Values returned for the store currently being loaded; each call of carregar_distribuir_loja
    ''' replaces it.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' Apportionment percentage for the store being loaded. carregar_distribuir_loja sets it just
    ''' before montagem_valores reads it, so it always belongs to the current store.
    ''' </summary>
    Dim wn_percentualescritorio As Single

    Private Sub frmDRE_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' The period defaults to the range primeiro_dia and ultimo_dia return for today. The
        ' visual option starts at 1 (all rows shown) and the source option at "N" (fonte and
        ' incidencia columns hidden).
        wn_percentualescritorio = 0
        dtVence1.DateTime = primeiro_dia(Today)
        dtVence2.DateTime = ultimo_dia(Today)
        optVisual.EditValue = 1
        optFonte.EditValue = "N"
        ' If the reference tables cannot be loaded the form disposes itself, because every later
        ' step reads dsInicio.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Returns False both when the call throws and when the service answers with a DataSet holding
    ''' no tables. An error message is shown in either case.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        dsInicio.Tables.Clear()
        ' Clears the displayed grid so rows from an earlier comparison do not remain over the new
        ' reference data.
        DsDRE.esqueletoloja.Rows.Clear()

        Try
            exibir_aguardando()
            ' When wc_tipoacesso is "D" the data comes from WebServiceLocal. Otherwise it comes
            ' from the SOAP client that criar_obj_web(0) returns, which replaces the client
            ' created on the line before.
            If wc_tipoacesso = "D" Then
                dsInicio = WebServiceLocal.dsDRE_carregar_iniciais_loja(wn_wregcliente)
            Else
                Dim itfWebsevice As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                itfWebsevice = criar_obj_web(0)
                dsInicio = itfWebsevice.dsDRE_carregar_iniciais_loja(wn_wregcliente)
            End If
            fechar_aguardando()
            If dsInicio.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Binds the lojas table so the store selector lists the stores returned by the server.
            LojaBindingSource.DataSource = dsInicio.Tables("lojas")

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Runs the whole comparison. Each checked store gets the next column slot, 1 to 10, in the
    ''' order GetCheckedValues returns them. Slot i feeds columns ljNN and pNN.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        If verifica_combo_loja() = False Then Exit Sub
        Dim i As Integer, wn_cod_loja As Integer = 10, wn_codccusto = 0, wn_codccustomatriz As Integer = 0, sucesso As Boolean = True, wn_indicecoluna As Integer = 1
        ' Matrix cost-center code taken from the first row of the matriz table; it stays 0 when
        ' that table is empty.
        If dsInicio.Tables("matriz").Rows.Count <> 0 Then wn_codccustomatriz = CInt(dsInicio.Tables("matriz").Rows(0)("codigo"))

        exibir_aguardando()
        ' Hides all store columns and zeroes every accumulator before loading. Without this,
        ' values and columns from a previous run would add onto the new ones.
        ocultar_todas_colunas()
        'Esqueleto
        zerar_linha_valores()
        For i = 0 To cmbLoja.Properties.Items.GetCheckedValues().Count - 1
            ' The checked value is converted implicitly to Integer, so it must be a numeric store
            ' code.
            wn_cod_loja = (cmbLoja.Properties.Items.GetCheckedValues()(i).ToString())
            ' wn_codccusto is 0 for every store. A failed load stops the loop so no later store is
            ' fetched.
            sucesso = carregar_distribuir_loja(wn_indicecoluna, wn_cod_loja, wn_codccusto, wn_codccustomatriz)
            If sucesso = False Then Exit For
            exibir_coluna(wn_indicecoluna, wn_cod_loja)
            wn_indicecoluna += 1
        Next
        If sucesso Then
            ' The grid is assembled only after every store has been added into subgrupos, because
            ' each output row copies all ten columns at once.
            montar_grid_final()

            wn_indicecoluna = 1
            ' Percentages are computed only for the slots that were filled, one per checked store.
            For i = 0 To cmbLoja.Properties.Items.GetCheckedValues().Count - 1
                calcular_percentuais(wn_indicecoluna)
                wn_indicecoluna += 1
            Next

            troca_visual()
        Else
            ' On failure, any columns already shown and any partial grid are cleared so no
            ' half-built comparison stays visible.
            ocultar_todas_colunas()
            DsDRE.esqueletoloja.Rows.Clear()
        End If
        fechar_aguardando()
    End Sub
    ''' <summary>
    ''' Shows the value and percentage columns for slot wn_indice and captions the value column with
    ''' the store's siglaloja from the lojas table. wn_indice must be 1 to 10; verifica_combo_loja
    ''' caps the selection at 10.
    ''' </summary>
    Public Function exibir_coluna(wn_indice As Integer, wn_loja As Integer) As Boolean
        Dim wc_colunavalor As String = "", wc_colunapercent As String = "", wc_loja As String
        wc_loja = find_dataset(dsInicio.Tables("lojas"), "codigo", "siglaloja", wn_loja)
        Select Case wn_indice
            Case 1
                wc_colunavalor = "lj01"
                wc_colunapercent = "p01"
            Case 2
                wc_colunavalor = "lj02"
                wc_colunapercent = "p02"
            Case 3
                wc_colunavalor = "lj03"
                wc_colunapercent = "p03"
            Case 4
                wc_colunavalor = "lj04"
                wc_colunapercent = "p04"
            Case 5
                wc_colunavalor = "lj05"
                wc_colunapercent = "p05"
            Case 6
                wc_colunavalor = "lj06"
                wc_colunapercent = "p06"
            Case 7
                wc_colunavalor = "lj07"
                wc_colunapercent = "p07"
            Case 8
                wc_colunavalor = "lj08"
                wc_colunapercent = "p08"
            Case 9
                wc_colunavalor = "lj09"
                wc_colunapercent = "p09"
            Case 10
                wc_colunavalor = "lj10"
                wc_colunapercent = "p10"
        End Select
        GridView2.Columns(wc_colunavalor).Visible = True
        GridView2.Columns(wc_colunavalor).Caption = wc_loja
        GridView2.Columns(wc_colunapercent).Visible = True


        Return True
    End Function
    ''' <summary>
    ''' Hides all ten value columns and all ten percentage columns, so only slots filled in the
    ''' current run are shown again.
    ''' </summary>
    Public Function ocultar_todas_colunas() As Boolean
        GridView2.Columns("lj01").Visible = False
        GridView2.Columns("lj02").Visible = False
        GridView2.Columns("lj03").Visible = False
        GridView2.Columns("lj04").Visible = False
        GridView2.Columns("lj05").Visible = False
        GridView2.Columns("lj06").Visible = False
        GridView2.Columns("lj07").Visible = False
        GridView2.Columns("lj08").Visible = False
        GridView2.Columns("lj09").Visible = False
        GridView2.Columns("lj10").Visible = False
        GridView2.Columns("p01").Visible = False
        GridView2.Columns("p02").Visible = False
        GridView2.Columns("p03").Visible = False
        GridView2.Columns("p04").Visible = False
        GridView2.Columns("p05").Visible = False
        GridView2.Columns("p06").Visible = False
        GridView2.Columns("p07").Visible = False
        GridView2.Columns("p08").Visible = False
        GridView2.Columns("p09").Visible = False
        GridView2.Columns("p10").Visible = False

        Return True
    End Function
    ''' <summary>
    ''' Fetches one store's values for the chosen period. It then takes the store's apportionment
    ''' percentage and adds the values into column slot wn_indice. Returns False after showing an
    ''' error when the call throws or when no tables come back.
    ''' </summary>
    Public Function carregar_distribuir_loja(wn_indice As Integer, wn_loja As Integer, wn_codccusto As Integer, wn_codccustomatriz As Integer) As Boolean
        Dim erroflag As Boolean = False
        ds.Tables.Clear()

        Try
            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.dsDRE_carregar_valores_loja(wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime, wn_loja, wn_codccusto, wn_codccustomatriz)
            Else
                Dim itfWebsevice As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                itfWebsevice = criar_obj_web(0)
                ds = itfWebsevice.dsDRE_carregar_valores_loja(wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime, wn_loja, wn_codccusto, wn_codccustomatriz)
            End If
            If ds.Tables.Count = 0 Then erroflag = True
            If erroflag = False Then
                ' The percentage must be set before montagem_valores, which scales the office rows
                ' by it.
                wn_percentualescritorio = determinar_percentual_rateio(wn_loja)
                montagem_valores(ds, wn_indice)
            End If

            If erroflag = True Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Accepts only a selection of 2 to 10 stores. That upper limit matches the ten column slots
    ''' lj01 to lj10.
    ''' </summary>
    Public Function verifica_combo_loja() As Boolean
        If cmbLoja.Properties.Items.GetCheckedValues().Count = 0 Then
            mensagem("Atenção!", "Selecione pelo menos duas lojas.")
            cmbLoja.Focus()
            Return False
        End If
        If cmbLoja.Properties.Items.GetCheckedValues().Count = 1 Then
            mensagem("Atenção!", "Selecione pelo menos duas loja.")
            cmbLoja.Focus()
            Return False
        End If
        If cmbLoja.Properties.Items.GetCheckedValues().Count > 10 Then
            mensagem("Atenção!", "Selecione no máximo 10 lojas.")
            cmbLoja.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Returns vlrateio from the first ccusto row whose cod_loja matches. It returns 0 when the
    ''' store code is 0 or no row matches, and that 0 removes the office share from the store
    ''' entirely.
    ''' </summary>
    Public Function determinar_percentual_rateio(wn_codloja As Integer) As Single
        Dim i As Integer
        Dim wn_percentual As Single = 0

        If wn_codloja <> 0 Then
            For i = 0 To dsInicio.Tables("ccusto").Rows.Count - 1
                With dsInicio.Tables("ccusto").Rows(i)
                    If .Item("cod_loja") = wn_codloja Then
                        wn_percentual = .Item("vlrateio")
                        Exit For
                    End If
                End With
            Next
        End If
        Return wn_percentual
    End Function
    ''' <summary>
    ''' Adds each table returned for a store into the matching subgrupos row of column wn_indice.
    ''' Target rows are found by their idDRE marker, by the mercadoria flag, or by codigo_subgrupo.
    ''' When a target row is missing, that table's values are skipped.
    ''' </summary>
    Public Function montagem_valores(dsBase As DataSet, wn_indice As Integer) As Boolean
        Dim i As Integer, wn_linha As Integer, wn_subgrupo As Integer
        Dim wc_coluna As String = ""
        Select Case wn_indice
            Case 1
                wc_coluna = "lj01"
            Case 2
                wc_coluna = "lj02"
            Case 3
                wc_coluna = "lj03"
            Case 4
                wc_coluna = "lj04"
            Case 5
                wc_coluna = "lj05"
            Case 6
                wc_coluna = "lj06"
            Case 7
                wc_coluna = "lj07"
            Case 8
                wc_coluna = "lj08"
            Case 9
                wc_coluna = "lj09"
            Case 10
                wc_coluna = "lj10"
        End Select

        ' idDRE 1 receives each sales row's valorliquido.
        wn_linha = retornar_linha("idDRE", 1)
        If wn_linha <> -1 Then
            For i = 0 To dsBase.Tables("vendas").Rows.Count - 1
                With dsBase.Tables("vendas").Rows(i)
                    colocar_valor_coluna(wn_linha, wc_coluna, .Item("valorliquido"), "Sistema", 0)
                End With
            Next
        End If
        ' With no idDRE 8 row present, all discounts from desconto_geral go into idDRE 2. With one
        ' present, customer discounts go into idDRE 2 and cashback discounts into idDRE 8.
        wn_linha = retornar_linha("idDRE", 8)
        If wn_linha = -1 Then
            wn_linha = retornar_linha("idDRE", 2)
            If wn_linha <> -1 Then
                For i = 0 To dsBase.Tables("desconto_geral").Rows.Count - 1
                    With dsBase.Tables("desconto_geral").Rows(i)
                        colocar_valor_coluna(wn_linha, wc_coluna, .Item("valordesconto"), "Sistema", 0)
                    End With
                Next
            End If
        Else
            wn_linha = retornar_linha("idDRE", 2)
            If wn_linha <> -1 Then
                For i = 0 To dsBase.Tables("desconto_cliente").Rows.Count - 1
                    With dsBase.Tables("desconto_cliente").Rows(i)
                        colocar_valor_coluna(wn_linha, wc_coluna, .Item("valordesconto"), "Sistema", 0)
                    End With
                Next
            End If
            wn_linha = retornar_linha("idDRE", 8)
            If wn_linha <> -1 Then
                For i = 0 To dsBase.Tables("desconto_cashback").Rows.Count - 1
                    With dsBase.Tables("desconto_cashback").Rows(i)
                        colocar_valor_coluna(wn_linha, wc_coluna, .Item("valordesconto"), "Sistema", 0)
                    End With
                Next
            End If
        End If

        ' idDRE 3 receives employee discounts.
        wn_linha = retornar_linha("idDRE", 3)
        If wn_linha <> -1 Then
            For i = 0 To dsBase.Tables("desconto_funcionario").Rows.Count - 1
                With dsBase.Tables("desconto_funcionario").Rows(i)
                    colocar_valor_coluna(wn_linha, wc_coluna, .Item("valordesconto"), "Sistema", 0)
                End With
            Next
        End If
        ' Goods cost goes to the first subgrupos row flagged as mercadoria.
        wn_linha = retornar_linha_mercadoria()
        If wn_linha <> -1 Then
            For i = 0 To dsBase.Tables("custo").Rows.Count - 1
                With dsBase.Tables("custo").Rows(i)
                    colocar_valor_coluna(wn_linha, wc_coluna, .Item("valorcusto"), "Sistema", 0)
                End With
            Next
        End If

        Dim singlepercentualescritorio As Single = 0
        ' Converts the percentage to a factor: a rateio of 25 gives 0.25, so an office value of
        ' 1000 adds 250. A rateio of 0 leaves the factor at 0, so office rows add nothing.
        If wn_percentualescritorio <> 0 Then singlepercentualescritorio = wn_percentualescritorio / 100
        ' Office payables and office provisions both go into the idDRE 4 row, each tagged with its
        ' own source label and incidencia.
        wn_linha = retornar_linha("idDRE", 4)
        If wn_linha <> -1 Then
            For i = 0 To dsBase.Tables("escritorio").Rows.Count - 1
                With dsBase.Tables("escritorio").Rows(i)
                    colocar_valor_coluna(wn_linha, wc_coluna, .Item("valor") * singlepercentualescritorio, "Contas à Pagar", .Item("incidencia"))
                End With
            Next
        End If
        wn_linha = retornar_linha("idDRE", 4)
        If wn_linha <> -1 Then
            For i = 0 To dsBase.Tables("escritorioprovisoes").Rows.Count - 1
                With dsBase.Tables("escritorioprovisoes").Rows(i)
                    colocar_valor_coluna(wn_linha, wc_coluna, .Item("valor") * singlepercentualescritorio, "Provisões", .Item("incidencia"))
                End With
            Next
        End If

        ' The subgroup row is looked up again only when codigo_subgrupo changes from the previous
        ' row. Rows arriving grouped by subgroup therefore need one search per group. A failed
        ' lookup leaves wn_linha at -1, so the next row searches again.
        wn_linha = -1 : wn_subgrupo = -1
        For i = 0 To dsBase.Tables("pagar").Rows.Count - 1
            With dsBase.Tables("pagar").Rows(i)
                If wn_linha = -1 Then
                    wn_linha = retornar_linha("codigo_subgrupo", .Item("codigo_subgrupo"))
                    wn_subgrupo = .Item("codigo_subgrupo")
                Else
                    If .Item("codigo_subgrupo") <> wn_subgrupo Then
                        wn_linha = retornar_linha("codigo_subgrupo", .Item("codigo_subgrupo"))
                        wn_subgrupo = .Item("codigo_subgrupo")
                    End If
                End If
                If wn_linha <> -1 Then
                    colocar_valor_coluna(wn_linha, wc_coluna, .Item("valor"), "Contas à Pagar", .Item("incidencia"))
                End If
            End With
        Next

        ' Same cached lookup as for payables, applied to provisions.
        wn_linha = -1 : wn_subgrupo = -1
        For i = 0 To dsBase.Tables("provisoes").Rows.Count - 1
            With dsBase.Tables("provisoes").Rows(i)
                If wn_linha = -1 Then
                    wn_linha = retornar_linha("codigo_subgrupo", .Item("codigo_subgrupo"))
                    wn_subgrupo = .Item("codigo_subgrupo")
                Else
                    If .Item("codigo_subgrupo") <> wn_subgrupo Then
                        wn_linha = retornar_linha("codigo_subgrupo", .Item("codigo_subgrupo"))
                        wn_subgrupo = .Item("codigo_subgrupo")
                    End If
                End If
                If wn_linha <> -1 Then
                    colocar_valor_coluna(wn_linha, wc_coluna, .Item("valor"), "Provisões", .Item("incidencia"))
                End If
            End With
        Next
        ' Fees from debito, credito and outros go into idDRE 5, 6 and 7 respectively.
        wn_linha = retornar_linha("idDRE", 5)
        If wn_linha <> -1 Then
            For i = 0 To dsBase.Tables("debito").Rows.Count - 1
                With dsBase.Tables("debito").Rows(i)
                    colocar_valor_coluna(wn_linha, wc_coluna, .Item("valortaxa"), "Sistema", 0)
                End With
            Next
        End If
        wn_linha = retornar_linha("idDRE", 6)
        If wn_linha <> -1 Then
            For i = 0 To dsBase.Tables("credito").Rows.Count - 1
                With dsBase.Tables("credito").Rows(i)
                    colocar_valor_coluna(wn_linha, wc_coluna, .Item("valortaxa"), "Sistema", 0)
                End With
            Next
        End If
        wn_linha = retornar_linha("idDRE", 7)
        If wn_linha <> -1 Then
            For i = 0 To dsBase.Tables("outros").Rows.Count - 1
                With dsBase.Tables("outros").Rows(i)
                    colocar_valor_coluna(wn_linha, wc_coluna, .Item("valortaxa"), "Sistema", 0)
                End With
            Next
        End If
        Return True
    End Function
    ''' <summary>
    ''' Adds wn_valor onto the current cell, so the cell must already hold a number, as
    ''' zerar_linha_valores ensures. fonte and incidencia are overwritten, so the last value written
    ''' to a row decides what those columns show.
    ''' </summary>
    Public Function colocar_valor_coluna(wn_linha As Integer, wc_coluna As String, wn_valor As Double, wc_fonte As String, wc_incidencia As String) As Boolean
        dsInicio.Tables("subgrupos").Rows(wn_linha).Item(wc_coluna) = dsInicio.Tables("subgrupos").Rows(wn_linha).Item(wc_coluna) + wn_valor
        dsInicio.Tables("subgrupos").Rows(wn_linha).Item("fonte") = wc_fonte
        dsInicio.Tables("subgrupos").Rows(wn_linha).Item("incidencia") = wc_incidencia
        Return True
    End Function
    ''' <summary>
    ''' Linear search returning the index of the first subgrupos row whose wc_campo equals
    ''' wn_conteudo, or -1 when none does.
    ''' </summary>
    Public Function retornar_linha(wc_campo As String, wn_conteudo As Integer) As Integer
        Dim i As Integer, wn_linha As Integer = -1
        For i = 0 To dsInicio.Tables("subgrupos").Rows.Count - 1
            With dsInicio.Tables("subgrupos").Rows(i)
                If .Item(wc_campo) = wn_conteudo Then
                    wn_linha = i
                    Exit For
                End If
            End With
        Next
        Return wn_linha
    End Function
    ''' <summary>
    ''' Returns the index of the first subgrupos row with mercadoria set, or -1.
    ''' </summary>
    Public Function retornar_linha_mercadoria() As Integer
        Dim i As Integer, wn_linha As Integer = -1
        For i = 0 To dsInicio.Tables("subgrupos").Rows.Count - 1
            With dsInicio.Tables("subgrupos").Rows(i)
                If .Item("mercadoria") = True Then
                    wn_linha = i
                    Exit For
                End If
            End With
        Next
        Return wn_linha
    End Function
    ''' <summary>
    ''' Resets every value and percentage slot to 0 and clears fonte and incidencia. Accumulation in
    ''' colocar_valor_coluna depends on starting from 0.
    ''' </summary>
    Public Function zerar_linha_valores() As Boolean
        Dim i As Integer
        For i = 0 To dsInicio.Tables("subgrupos").Rows.Count - 1
            With dsInicio.Tables("subgrupos").Rows(i)
                .item("lj01") = 0
                .item("p01") = 0
                .item("lj02") = 0
                .item("p02") = 0
                .item("lj03") = 0
                .item("p03") = 0
                .item("lj04") = 0
                .item("p04") = 0
                .item("lj05") = 0
                .item("p05") = 0
                .item("lj06") = 0
                .item("p06") = 0
                .item("lj07") = 0
                .item("p07") = 0
                .item("lj08") = 0
                .item("p08") = 0
                .item("lj09") = 0
                .item("p09") = 0
                .item("lj10") = 0
                .item("p10") = 0
                .item("fonte") = DBNull.Value
                .item("incidencia") = DBNull.Value
            End With
        Next
        Return True
    End Function
    ''' <summary>
    ''' Rebuilds the display rows from the grupodre table, using codigocor as the row kind: 1 for a
    ''' grupoDRE header, 2 for a group, 3 for a subgroup, 4 for a result line, 5 for a blank spacer.
    ''' A result line is emitted whenever codigo_gruporesultadoDRE changes between consecutive
    ''' grupodre rows, so rows of one result group must be adjacent.
    ''' </summary>
    Public Function montar_grid_final() As Boolean
        Dim i As Integer, wn_grupoDRE_pai As Integer = -1
        DsDRE.esqueletoloja.Rows.Clear()

        For i = 0 To dsInicio.Tables("grupodre").Rows.Count - 1
            ' The first grupodre row has no previous result group, so no result line is emitted
            ' before it.
            If wn_grupoDRE_pai <> -1 Then
                If wn_grupoDRE_pai <> dsInicio.Tables("grupodre").Rows(i).Item("codigo_gruporesultadoDRE") Then
                    DsDRE.esqueletoloja.Rows.Add()

                    With DsDRE.esqueletoloja.Rows(DsDRE.esqueletoloja.Rows.Count - 1)
                        .Item("codigocor") = 4
                        ' The result line closing the previous run is labelled with that run's
                        ' result-group description; a blank spacer follows it.
                        .Item("descricao") = find_dataset(dsInicio.Tables("grupodre"), "codigo_gruporesultadoDRE", "gruporesultadoDRE_descricao", wn_grupoDRE_pai)
                    End With
                    DsDRE.esqueletoloja.Rows.Add()

                    With DsDRE.esqueletoloja.Rows(DsDRE.esqueletoloja.Rows.Count - 1)
                        .Item("codigocor") = 5
                        .Item("descricao") = ""
                    End With

                End If
            End If

            DsDRE.esqueletoloja.Rows.Add()
            With DsDRE.esqueletoloja.Rows(DsDRE.esqueletoloja.Rows.Count - 1)
                .Item("codigocor") = 1
                .Item("descricao") = dsInicio.Tables("grupodre").Rows(i).Item("grupoDRE_descricao")
                ' Remembers this row's result group so the next row can tell whether a run has
                ' ended.
                wn_grupoDRE_pai = dsInicio.Tables("grupodre").Rows(i).Item("codigo_gruporesultadoDRE")
            End With
            preencher_grupos_subgrupos(dsInicio.Tables("grupodre").Rows(i).Item("codigo_grupoDRE"))
        Next


        ' Closes the last run, which the loop never closes because it only emits a result line
        ' when the group changes.
        DsDRE.esqueletoloja.Rows.Add()
        With DsDRE.esqueletoloja.Rows(DsDRE.esqueletoloja.Rows.Count - 1)
            .Item("codigocor") = 4
            .Item("descricao") = find_dataset(dsInicio.Tables("grupodre"), "codigo_gruporesultadoDRE", "gruporesultadoDRE_descricao", wn_grupoDRE_pai)
        End With
        ' Subtotals are computed for all ten slots, including slots with no store, whose values
        ' are all 0.
        apurar_subtotais("lj01")
        apurar_subtotais("lj02")
        apurar_subtotais("lj03")
        apurar_subtotais("lj04")
        apurar_subtotais("lj05")
        apurar_subtotais("lj06")
        apurar_subtotais("lj07")
        apurar_subtotais("lj08")
        apurar_subtotais("lj09")
        apurar_subtotais("lj10") 'Sub Totais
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
    ''' For each group belonging to wn_grupoDRE, adds a group row followed by one subgroup row for
    ''' every subgrupos row of that group. Rows keep the order of the grupos and subgrupos tables.
    ''' </summary>
    Public Function preencher_grupos_subgrupos(wn_grupoDRE As Integer) As Boolean
        Dim i As Integer, j As Integer
        For i = 0 To dsInicio.Tables("grupos").Rows.Count - 1
            If dsInicio.Tables("grupos").Rows(i).Item("codigo_grupoDRE") = wn_grupoDRE Then
                DsDRE.esqueletoloja.Rows.Add()

                With DsDRE.esqueletoloja.Rows(DsDRE.esqueletoloja.Rows.Count - 1)
                    .Item("codigocor") = 2
                    .Item("descricao") = dsInicio.Tables("grupos").Rows(i).Item("grupo_descricao")
                End With
                For j = 0 To dsInicio.Tables("subgrupos").Rows.Count - 1
                    If dsInicio.Tables("grupos").Rows(i).Item("codigo_grupo") = dsInicio.Tables("subgrupos").Rows(j).Item("codigo_grupo") Then
                        inserir_linha_final_subgrupo(j)
                    End If
                Next
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Copies the subgroup's ten accumulated values plus fonte and incidencia into a new display
    ''' row. Percentage columns are left for calcular_percentuais to fill.
    ''' </summary>
    Public Function inserir_linha_final_subgrupo(wn_linhatb As Integer) As Boolean
        Dim wn_redutor As Double = 0
        Dim wn_valortotal As Double = 0
        DsDRE.esqueletoloja.Rows.Add()

        With DsDRE.esqueletoloja.Rows(DsDRE.esqueletoloja.Rows.Count - 1)
            .Item("codigocor") = 3
            .Item("descricao") = dsInicio.Tables("subgrupos").Rows(wn_linhatb).Item("subgrupo_descricao")

            .Item("lj01") = dsInicio.Tables("subgrupos").Rows(wn_linhatb).Item("lj01")
            .Item("lj02") = dsInicio.Tables("subgrupos").Rows(wn_linhatb).Item("lj02")
            .Item("lj03") = dsInicio.Tables("subgrupos").Rows(wn_linhatb).Item("lj03")
            .Item("lj04") = dsInicio.Tables("subgrupos").Rows(wn_linhatb).Item("lj04")
            .Item("lj05") = dsInicio.Tables("subgrupos").Rows(wn_linhatb).Item("lj05")
            .Item("lj06") = dsInicio.Tables("subgrupos").Rows(wn_linhatb).Item("lj06")
            .Item("lj07") = dsInicio.Tables("subgrupos").Rows(wn_linhatb).Item("lj07")
            .Item("lj08") = dsInicio.Tables("subgrupos").Rows(wn_linhatb).Item("lj08")
            .Item("lj09") = dsInicio.Tables("subgrupos").Rows(wn_linhatb).Item("lj09")
            .Item("lj10") = dsInicio.Tables("subgrupos").Rows(wn_linhatb).Item("lj10")

            .Item("fonte") = dsInicio.Tables("subgrupos").Rows(wn_linhatb).Item("fonte")
            .Item("incidencia") = dsInicio.Tables("subgrupos").Rows(wn_linhatb).Item("incidencia")
        End With
        Return True
    End Function
    ''' <summary>
    ''' Writes each row's value in slot wn_indice as a percentage of the first display row's value,
    ''' which is the first grupoDRE header. Example: a header of 2000 and a row of 500 give 25. When
    ''' the base is 0 or null no percentages are written. Rows with a null value, such as spacers,
    ''' are skipped.
    ''' </summary>
    Public Function calcular_percentuais(wn_indice As Integer) As Boolean
        Dim wc_coluna As String = "", wc_coluna2 As String = ""

        Select Case wn_indice
            Case 1
                wc_coluna = "lj01"
                wc_coluna2 = "p01"
            Case 2
                wc_coluna = "lj02"
                wc_coluna2 = "p02"
            Case 3
                wc_coluna = "lj03"
                wc_coluna2 = "p03"
            Case 4
                wc_coluna = "lj04"
                wc_coluna2 = "p04"
            Case 5
                wc_coluna = "lj05"
                wc_coluna2 = "p05"
            Case 6
                wc_coluna = "lj06"
                wc_coluna2 = "p06"
            Case 7
                wc_coluna = "lj07"
                wc_coluna2 = "p07"
            Case 8
                wc_coluna = "lj08"
                wc_coluna2 = "p08"
            Case 9
                wc_coluna = "lj09"
                wc_coluna2 = "p09"
            Case 10
                wc_coluna = "lj10"
                wc_coluna2 = "p10"
        End Select

        Dim wn_valorcalculo As Double = 0
        Dim wn_valordoitem As Double = 0

        If IsDBNull(DsDRE.esqueletoloja.Rows(0).Item(wc_coluna)) = False Then wn_valorcalculo = DsDRE.esqueletoloja.Rows(0).Item(wc_coluna)
        Dim i As Integer
        For i = 0 To DsDRE.esqueletoloja.Rows.Count - 1
            With DsDRE.esqueletoloja.Rows(i)
                If wn_valorcalculo <> 0 Then
                    If IsDBNull(.Item(wc_coluna)) = False Then
                        .Item(wc_coluna2) = (.Item(wc_coluna) / wn_valorcalculo * 100)
                    End If
                End If
            End With
        Next

        Return True
    End Function
    ''' <summary>
    ''' Works in two passes. The first pass walks backwards, so subgroup rows are seen before their
    ''' group and header. Example: a header, group A with subgroups 100 and 50, then group B with
    ''' 30, gives B = 30, A = 150 and header = 180.
    ''' </summary>
    Public Function apurar_subtotais(wc_coluna As String) As Boolean
        Dim i As Integer, wn_valor As Double = 0, wn_valortotal As Double = 0

        For i = DsDRE.esqueletoloja.Rows.Count - 1 To 0 Step -1
            With DsDRE.esqueletoloja.Rows(i)

                If .Item("codigocor") = 3 Then
                    ' wn_valor holds the sum for the current group and wn_valortotal the sum for
                    ' the current header; both also pick up subgroups that sit directly under a
                    ' header.
                    wn_valor += .Item(wc_coluna)
                    wn_valortotal += .Item(wc_coluna)
                End If


                If .Item("codigocor") = 2 Then
                    .Item(wc_coluna) = wn_valor
                    wn_valor = 0
                End If
                If .Item("codigocor") = 1 Then
                    .Item(wc_coluna) = wn_valortotal
                    wn_valor = 0
                    wn_valortotal = 0
                End If
            End With
        Next

        ' The second pass walks forwards and gives each result line the running sum of all header
        ' rows above it, without resetting. Headers of 1000 and then -400 give result lines of
        ' 1000 and then 600.
        wn_valortotal = 0
        For i = 0 To DsDRE.esqueletoloja.Rows.Count - 1
            With DsDRE.esqueletoloja.Rows(i)
                If .Item("codigocor") = 1 Then
                    wn_valortotal += .Item(wc_coluna)
                End If
                If .Item("codigocor") = 4 Then
                    .Item(wc_coluna) = wn_valortotal
                End If
            End With
        Next

        Return True
    End Function

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        ' The print title carries the selected period in short date format.
        Dim wc_titulo As String = "DRE Comparativo Lojas - Período de " & Format(dtVence1.DateTime, "d") & " até " & Format(dtVence2.DateTime, "d")
        botao_imprimir(GridControl2, GridView2, wc_titulo, True)
    End Sub
    ''' <summary>
    ''' Option 1 shows every row. Any other value filters out subgroup rows (codigocor 3), leaving
    ''' headers, groups and result lines.
    ''' </summary>
    Public Function troca_visual() As Boolean
        If optVisual.EditValue = 1 Then
            GridView2.ClearColumnsFilter()
        Else
            GridView2.ActiveFilterString = "[codigocor] <> 3"
        End If

        Return True
    End Function
    Private Sub optVisual_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optVisual.SelectedIndexChanged
        troca_visual()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        frmDRE_DetalheEscritorio.ShowDialog()
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Shows or hides the source columns with the same rule montar_grid_final applies after
    ''' building the grid.
    ''' </summary>
    Private Sub optFonte_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optFonte.SelectedIndexChanged
        If optFonte.EditValue = "N" Then
            GridView2.Columns("fonte").Visible = False
            GridView2.Columns("incidencia").Visible = False
        Else
            GridView2.Columns("fonte").Visible = True
            GridView2.Columns("incidencia").Visible = True
        End If
    End Sub
End Class
