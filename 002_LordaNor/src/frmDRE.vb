''' <summary>
''' Builds a month-by-month result grid for a chosen period and scope of stores. On load, reference
''' tables (stores, cost centres, head office, subgroups, groups and result groupings) are fetched
''' once into dsInicio, either through WebServiceLocal or through a SOAP client, depending on
''' wc_tipoacesso. Each query fetches the period's value tables into ds, zeroes the month columns of
''' dsInicio's "subgrupos" table, and adds every value row into its matching subgroup row. It then
''' rebuilds DsDRE.esqueleto as a flat list of rows tagged by codigocor and computes subtotals per
''' column. "subgrupos" is the shared accumulator, so zerar_linha_valores must run before
''' montagem_valores, and montar_grid_final after it.
''' </summary>
Public Class frmDRE
  ''' <summary>
  ''' Holds the reference tables for the life of the form; its "subgrupos" table also carries the
  ''' accumulated month values of the last query.
  ''' </summary>
  Dim dsInicio As New DataSet
  ''' <summary>
  ''' Holds the value tables of the last query; it is replaced on each click of SimpleButton8.
  ''' </summary>
  Dim ds As New DataSet
  ''' <summary>
  ''' Percentage of the office amounts charged to the chosen store; it must be set by
  ''' determinar_percentual_rateio before montagem_valores reads it.
  ''' </summary>
  Dim wn_percentualescritorio As Single

  Private Sub frmDRE_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    wn_percentualescritorio = 0

    ' The default period runs from primeiro_dia to ultimo_dia, both applied to today.
    dtVence1.DateTime = primeiro_dia(Today())
    dtVence2.DateTime = ultimo_dia(Today())
    ' Option 2 sends zero for both store and head office, and it is the only option that enables
    ' the provisions frame, matching optLoja_SelectedIndexChanged_1.
    optLoja.EditValue = 2
    optProvMatriz.EditValue = "N"
    fraProvisoesMatriz.Enabled = True
    cmbLoja.Enabled = False
    optVisual.EditValue = 1
    optFonte.EditValue = "N"

    ' Without reference tables no query can run, so a failed load disposes the form.
    If Me.carrega_dataset() = False Then
      Me.Dispose()
    End If
  End Sub

  Public Function carrega_dataset() As Boolean
    ' Both the old tables and the grid skeleton are emptied first, so a failed load leaves no
    ' stale rows.
    dsInicio.Tables.Clear()
    DsDRE.esqueleto.Rows.Clear()
    Try
      exibir_aguardando()

      ' Both branches call dsDRE_carregar_iniciais with the same client code; only the transport
      ' differs.
      If wc_tipoacesso = "D" Then
        dsInicio = WebServiceLocal.dsDRE_carregar_iniciais(wn_wregcliente)
      Else
        Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
        ws = criar_obj_web(0)
        dsInicio = ws.dsDRE_carregar_iniciais(wn_wregcliente)
      End If

      fechar_aguardando()
      ' An empty dataset is treated as a server failure.
      If dsInicio.Tables.Count = 0 Then
        erro_comum("Não foi possível carregar tabelas do Servidor.")
        Return False
      End If

      LojaBindingSource.DataSource = dsInicio.Tables("lojas")
      ' Preselects the first store; an empty "lojas" table throws here, and the Catch turns that
      ' into False.
      cmbLoja.EditValue = dsInicio.Tables("lojas").Rows(0)("codigo")

      Return True
    Catch ex As Exception
      fechar_aguardando()
      erro_comum(ex.Message)
      Return False
    End Try
  End Function

  ''' <summary>
  ''' Turns the scope option into store, head office and provision codes, fetches values for the
  ''' period, and rebuilds the grid.
  ''' </summary>
  Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
    Dim ws_erro As Boolean = False
    Dim wn_loja As Integer = 0
    Dim wn_matriz As Integer = 0
    Dim wn_matprov As Integer = 0

    ' Option 1 sends the chosen store code. Option 2 sends zeros plus, when optProvMatriz is "N",
    ' the first "matriz" code as wn_matprov (e.g. codigo 7 gives wn_matprov = 7). Option 3 sends
    ' the head office code, or stops with a message if none exists. Any other value sends all
    ' zeros.
    Select Case optLoja.EditValue
      Case 1
        wn_loja = cmbLoja.EditValue
        wn_matriz = 0
      Case 2
        wn_loja = 0
        wn_matriz = 0
        If optProvMatriz.EditValue = "N" Then
          If dsInicio.Tables("matriz").Rows.Count <> 0 Then
            wn_matprov = dsInicio.Tables("matriz").Rows(0)("codigo")
          End If
        End If
      Case 3
        wn_loja = 0
        If dsInicio.Tables("matriz").Rows.Count = 0 Then
          mensagem("Atenção!", "Não existe Centro de Custo Matriz definido.")
          Exit Sub
        End If
        wn_matriz = dsInicio.Tables("matriz").Rows(0)("codigo")
    End Select

    ds.Tables.Clear()
    Try
      exibir_aguardando()

      If wc_tipoacesso = "D" Then
        ds = WebServiceLocal.dsDRE_carregar_valores(wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime, wn_loja, wn_matriz, wn_matprov)
      Else
        Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
        ws = criar_obj_web(0)
        ds = ws.dsDRE_carregar_valores(wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime, wn_loja, wn_matriz, wn_matprov)
      End If
      ' An empty result skips every build step; the error message is shown only after the wait
      ' indicator is closed.
      If ds.Tables.Count = 0 Then
        ws_erro = True
      End If

      ' Order matters: zero the accumulators, make all month columns visible again so
      ' ocultar_colunas starts fresh, set the percentage used by montagem_valores, accumulate,
      ' then build the grid.
      If ws_erro = False Then
        zerar_linha_valores()
        exibir_colunas()
        wn_percentualescritorio = determinar_percentual_rateio(wn_loja)

        montagem_valores()
        montar_grid_final()
      End If

      fechar_aguardando()
      If ws_erro = True Then
        erro_comum("Não foi possível processar consulta.")
        Exit Sub
      End If

      ' The row filter is reapplied only after a successful build.
      troca_visual()
    Catch ex As Exception
      fechar_aguardando()
      erro_comum(ex.Message)
    End Try
  End Sub

#Region "Montagem Visão Geral"
  ''' <summary>
  ''' Returns 0 when no store is chosen. Otherwise it returns vlrateio from the first "ccusto" row
  ''' whose cod_loja matches, or 0 if none matches. The value is a percent and is divided by 100 by
  ''' the caller.
  ''' </summary>
  Public Function determinar_percentual_rateio(ByVal wn_codloja As Integer) As Single
    Dim ctl As Integer
    Dim ctlrd As DataRow
    Dim wn_perc As Single = 0

    If wn_codloja = 0 Then Return 0

    For ctl = 0 To dsInicio.Tables("ccusto").Rows.Count - 1
      ctlrd = dsInicio.Tables("ccusto").Rows(ctl)
      If ctlrd("cod_loja") = wn_codloja Then
        wn_perc = ctlrd("vlrateio")
        Exit For
      End If
      ctlrd = Nothing
    Next

    Return wn_perc
  End Function

  ''' <summary>
  ''' Each source table adds its amounts into one subgroup row, found by idDRE or codigo_subgrupo,
  ''' in the column named for the row's month. A table whose target row is missing is skipped
  ''' entirely. The function always returns True.
  ''' </summary>
  Public Function montagem_valores() As Boolean
    Dim wn_contador As Integer
    ' Net sales go into the subgroup whose idDRE is 1.
    Dim wn_linha As Integer = retornar_linha("idDRE", 1)
    Dim wc_campo As String
    Dim wc_categoria As Integer
    Dim wn_percentual As Single
    Dim wn_total As Double

    If wn_linha <> -1 Then
      For wn_contador = 0 To ds.Tables("vendas").Rows.Count - 1
        Dim row As DataRow = ds.Tables("vendas").Rows(wn_contador)
        wc_campo = retornar_nome_coluna(row("mes"))
        colocar_valor_coluna(wn_linha, wc_campo, row("valorliquido"), "Sistema", 0)
        row = Nothing
      Next
    End If

    ' Whether a subgroup with idDRE 8 exists decides the discount split. Without it,
    ' "desconto_geral" goes into idDRE 2. With it, "desconto_cliente" goes into idDRE 2 and
    ' "desconto_cashback" into idDRE 8.
    wn_linha = retornar_linha("idDRE", 8)
    If wn_linha = -1 Then
      wn_linha = retornar_linha("idDRE", 2)
      If wn_linha <> -1 Then
        For wn_contador = 0 To ds.Tables("desconto_geral").Rows.Count - 1
          Dim row As DataRow = ds.Tables("desconto_geral").Rows(wn_contador)
          wc_campo = retornar_nome_coluna(row("mes"))
          colocar_valor_coluna(wn_linha, wc_campo, row("valordesconto"), "Sistema", 0)
          row = Nothing
        Next
      End If
    Else
      wn_linha = retornar_linha("idDRE", 2)
      If wn_linha <> -1 Then
        For wn_contador = 0 To ds.Tables("desconto_cliente").Rows.Count - 1
          Dim row As DataRow = ds.Tables("desconto_cliente").Rows(wn_contador)
          wc_campo = retornar_nome_coluna(row("mes"))
          colocar_valor_coluna(wn_linha, wc_campo, row("valordesconto"), "Sistema", 0)
          row = Nothing
        Next
      End If

      wn_linha = retornar_linha("idDRE", 8)
      If wn_linha <> -1 Then
        For wn_contador = 0 To ds.Tables("desconto_cashback").Rows.Count - 1
          Dim row As DataRow = ds.Tables("desconto_cashback").Rows(wn_contador)
          wc_campo = retornar_nome_coluna(row("mes"))
          colocar_valor_coluna(wn_linha, wc_campo, row("valordesconto"), "Sistema", 0)
          row = Nothing
        Next
      End If
    End If

    wn_linha = retornar_linha("idDRE", 3)
    If wn_linha <> -1 Then
      For wn_contador = 0 To ds.Tables("desconto_funcionario").Rows.Count - 1
        Dim row As DataRow = ds.Tables("desconto_funcionario").Rows(wn_contador)
        wc_campo = retornar_nome_coluna(row("mes"))
        colocar_valor_coluna(wn_linha, wc_campo, row("valordesconto"), "Sistema", 0)
        row = Nothing
      Next
    End If

    ' Cost goes into the first subgroup flagged as mercadoria.
    wn_linha = retornar_linha_mercadoria()
    If wn_linha <> -1 Then
      For wn_contador = 0 To ds.Tables("custo").Rows.Count - 1
        Dim row As DataRow = ds.Tables("custo").Rows(wn_contador)
        wc_campo = retornar_nome_coluna(row("mes"))
        colocar_valor_coluna(wn_linha, wc_campo, row("valorcusto"), "Sistema", 0)
        row = Nothing
      Next
    End If

    ' daqui pra baixo lança o rateio do escritorio
    wn_percentual = 1
    ' All stores or head office take the full office amount; a chosen store takes its vlrateio
    ' (none without a matching row). Example: a rate of 25 gives 0.25, so 1000 becomes 250.
    If optLoja.EditValue = 1 Then wn_percentual = wn_percentualescritorio / 100

    ' Both office tables feed idDRE 4 scaled by wn_percentual, and each write records the row's
    ' own incidencia.
    wn_linha = retornar_linha("idDRE", 4)
    If wn_linha <> -1 Then
      For wn_contador = 0 To ds.Tables("escritorio").Rows.Count - 1
        Dim row As DataRow = ds.Tables("escritorio").Rows(wn_contador)
        wc_campo = retornar_nome_coluna(row("mes"))
        colocar_valor_coluna(wn_linha, wc_campo, row("valor") * wn_percentual, "Contas à Pagar", row("incidencia"))
        row = Nothing
      Next
    End If

    wn_linha = retornar_linha("idDRE", 4)
    If wn_linha <> -1 Then
      For wn_contador = 0 To ds.Tables("escritorioprovisoes").Rows.Count - 1
        Dim row As DataRow = ds.Tables("escritorioprovisoes").Rows(wn_contador)
        wc_campo = retornar_nome_coluna(row("mes"))
        colocar_valor_coluna(wn_linha, wc_campo, row("valor") * wn_percentual, "Provisões", row("incidencia"))
        row = Nothing
      Next
    End If

    ' The row lookup is repeated only when codigo_subgrupo changes from the previous row: codes
    ' 10, 10, 12 need two lookups. After a miss, wn_linha is -1, so the next row looks up again
    ' even if its code is the same. Rows with no matching subgroup are dropped.
    wn_linha = -1
    wc_categoria = -1
    For wn_contador = 0 To ds.Tables("pagar").Rows.Count - 1
      Dim row As DataRow = ds.Tables("pagar").Rows(wn_contador)

      If wn_linha = -1 Then
        wn_linha = retornar_linha("codigo_subgrupo", row("codigo_subgrupo"))
        wc_categoria = row("codigo_subgrupo")
      Else
        If row("codigo_subgrupo") <> wc_categoria Then
          wn_linha = retornar_linha("codigo_subgrupo", row("codigo_subgrupo"))
          wc_categoria = row("codigo_subgrupo")
        End If
      End If

      wc_campo = retornar_nome_coluna(row("mes"))

      If wn_linha <> -1 Then
        colocar_valor_coluna(wn_linha, wc_campo, row("valor"), "Contas à Pagar", row("incidencia"))
      End If

      row = Nothing
    Next

    ' Same lookup scheme as "pagar", with the source recorded as "Provisões".
    wn_linha = -1
    wc_categoria = -1
    For wn_contador = 0 To ds.Tables("provisoes").Rows.Count - 1
      Dim row As DataRow = ds.Tables("provisoes").Rows(wn_contador)

      If wn_linha = -1 Then
        wn_linha = retornar_linha("codigo_subgrupo", row("codigo_subgrupo"))
        wc_categoria = row("codigo_subgrupo")
      Else
        If row("codigo_subgrupo") <> wc_categoria Then
          wn_linha = retornar_linha("codigo_subgrupo", row("codigo_subgrupo"))
          wc_categoria = row("codigo_subgrupo")
        End If
      End If

      wc_campo = retornar_nome_coluna(row("mes"))

      If wn_linha <> -1 Then
        colocar_valor_coluna(wn_linha, wc_campo, row("valor"), "Provisões", row("incidencia"))
      End If

      row = Nothing
    Next

    ' Debit, credit and other fees (valortaxa) go into idDRE 5, 6 and 7.
    wn_linha = retornar_linha("idDRE", 5)
    If wn_linha <> -1 Then
      For wn_contador = 0 To ds.Tables("debito").Rows.Count - 1
        Dim row As DataRow = ds.Tables("debito").Rows(wn_contador)
        wc_campo = retornar_nome_coluna(row("mes"))
        colocar_valor_coluna(wn_linha, wc_campo, row("valortaxa"), "Sistema", 0)
        row = Nothing
      Next
    End If

    wn_linha = retornar_linha("idDRE", 6)
    If wn_linha <> -1 Then
      For wn_contador = 0 To ds.Tables("credito").Rows.Count - 1
        Dim row As DataRow = ds.Tables("credito").Rows(wn_contador)
        wc_campo = retornar_nome_coluna(row("mes"))
        colocar_valor_coluna(wn_linha, wc_campo, row("valortaxa"), "Sistema", 0)
        row = Nothing
      Next
    End If

    wn_linha = retornar_linha("idDRE", 7)
    If wn_linha <> -1 Then
      For wn_contador = 0 To ds.Tables("outros").Rows.Count - 1
        Dim row As DataRow = ds.Tables("outros").Rows(wn_contador)
        wc_campo = retornar_nome_coluna(row("mes"))
        colocar_valor_coluna(wn_linha, wc_campo, row("valortaxa"), "Sistema", 0)
        row = Nothing
      Next
    End If

    ' TOTAL is recomputed for every subgroup row, including untouched ones, which sum to 0. JAN
    ' 100 plus MAR 50 gives 150.
    wn_total = 0
    For wn_contador = 0 To dsInicio.Tables("subgrupos").Rows.Count - 1
      Dim row As DataRow = dsInicio.Tables("subgrupos").Rows(wn_contador)
      wn_total = row("JAN") + row("FEV") + row("MAR") + row("ABR") + row("MAI") + row("JUN") + row("JUL") + row("AGO") + row("SEP") + row("OUT") + row("NOV") + row("DEZ")
      row("TOTAL") = wn_total
      row = Nothing
    Next

    Return True
  End Function

  ''' <summary>
  ''' Adds to the current cell rather than replacing it, so it relies on zerar_linha_valores having
  ''' set 0. fonte and incidencia are overwritten, so a row shows whichever source wrote last. A
  ''' month outside 1 to 12 yields no month column name.
  ''' </summary>
  Public Function colocar_valor_coluna(ByVal wn_linha As Integer, ByVal wc_coluna As String, ByVal wn_valor As Double, ByVal wc_fonte As String, ByVal wc_incidencia As String) As Boolean
    dsInicio.Tables("subgrupos").Rows(wn_linha)(wc_coluna) = dsInicio.Tables("subgrupos").Rows(wn_linha)(wc_coluna) + wn_valor
    dsInicio.Tables("subgrupos").Rows(wn_linha)("fonte") = wc_fonte
    dsInicio.Tables("subgrupos").Rows(wn_linha)("incidencia") = wc_incidencia
    Return True
  End Function

  ''' <summary>
  ''' Linear scan returning the index of the first "subgrupos" row whose field equals the value, or
  ''' -1; later duplicates are never reached.
  ''' </summary>
  Public Function retornar_linha(ByVal wc_campo As String, ByVal wn_conteudo As Integer) As Integer
    Dim wn_contador As Integer
    Dim wn_linha As Integer = -1

    For wn_contador = 0 To dsInicio.Tables("subgrupos").Rows.Count - 1
      Dim row As DataRow = dsInicio.Tables("subgrupos").Rows(wn_contador)
      If row(wc_campo) = wn_conteudo Then
        wn_linha = wn_contador
        Exit For
      End If
      row = Nothing
    Next

    Return wn_linha
  End Function

  ''' <summary>
  ''' Returns the index of the first row with mercadoria True, or -1.
  ''' </summary>
  Public Function retornar_linha_mercadoria() As Integer
    Dim wn_contador As Integer
    Dim wn_linha As Integer = -1

    For wn_contador = 0 To dsInicio.Tables("subgrupos").Rows.Count - 1
      Dim row As DataRow = dsInicio.Tables("subgrupos").Rows(wn_contador)
      If row("mercadoria") = True Then
        wn_linha = wn_contador
        Exit For
      End If
      row = Nothing
    Next

    Return wn_linha
  End Function

  ''' <summary>
  ''' Month 1 to 12 gives the column name used in "subgrupos", esqueleto and GridView2; any other
  ''' number gives an empty name.
  ''' </summary>
  Public Function retornar_nome_coluna(ByVal wn_mes As Integer) As String
    Dim wc_columm As String = ""
    Select Case wn_mes
      Case 1 : wc_columm = "JAN"
      Case 2 : wc_columm = "FEV"
      Case 3 : wc_columm = "MAR"
      Case 4 : wc_columm = "ABR"
      Case 5 : wc_columm = "MAI"
      Case 6 : wc_columm = "JUN"
      Case 7 : wc_columm = "JUL"
      Case 8 : wc_columm = "AGO"
      Case 9 : wc_columm = "SEP"
      Case 10 : wc_columm = "OUT"
      Case 11 : wc_columm = "NOV"
      Case 12 : wc_columm = "DEZ"
    End Select
    Return wc_columm
  End Function

  ''' <summary>
  ''' Resets every month and TOTAL to 0, and clears fonte and incidencia, so values from the
  ''' previous query do not accumulate.
  ''' </summary>
  Public Function zerar_linha_valores() As Boolean
    Dim wn_contador As Integer
    For wn_contador = 0 To dsInicio.Tables("subgrupos").Rows.Count - 1
      Dim row As DataRow = dsInicio.Tables("subgrupos").Rows(wn_contador)
      row("JAN") = 0
      row("FEV") = 0
      row("MAR") = 0
      row("ABR") = 0
      row("MAI") = 0
      row("JUN") = 0
      row("JUL") = 0
      row("AGO") = 0
      row("SEP") = 0
      row("OUT") = 0
      row("NOV") = 0
      row("DEZ") = 0
      row("TOTAL") = 0
      row("fonte") = DBNull.Value
      row("incidencia") = DBNull.Value
      row = Nothing
    Next
    Return True
  End Function

#End Region

  ''' <summary>
  ''' Walks "grupodre" in row order. Each row emits a codigocor 1 row and then its groups and
  ''' subgroups. When codigo_gruporesultadoDRE differs from the previous row, a codigocor 4 row
  ''' named for the previous result group and a blank codigocor 5 row come first. Rows with the same
  ''' result code must therefore be adjacent, or that result group is closed more than once.
  ''' </summary>
  Public Function montar_grid_final() As Boolean
    Dim wn_grupod As Integer = -1
    Dim wn_tot As Integer
    DsDRE.esqueleto.Rows.Clear()
    For wn_tot = 0 To dsInicio.Tables("grupodre").Rows.Count - 1

      If wn_grupod <> -1 Then
        If wn_grupod <> dsInicio.Tables("grupodre").Rows(wn_tot)("codigo_gruporesultadoDRE") Then
          DsDRE.esqueleto.Rows.Add()
          Dim row As DataRow = DsDRE.esqueleto.Rows(DsDRE.esqueleto.Rows.Count - 1)
          row("codigocor") = 4
          row("descricao") = find_dataset(dsInicio.Tables("grupodre"), "codigo_gruporesultadoDRE", "gruporesultadoDRE_descricao", wn_grupod)
          row = Nothing

          DsDRE.esqueleto.Rows.Add()
          Dim rows As DataRow = DsDRE.esqueleto.Rows(DsDRE.esqueleto.Rows.Count - 1)
          rows("codigocor") = 5
          rows("descricao") = ""
          rows = Nothing
        End If
      End If

      DsDRE.esqueleto.Rows.Add()
      Dim rowv As DataRow = DsDRE.esqueleto.Rows(DsDRE.esqueleto.Rows.Count - 1)
      rowv("codigocor") = 1
      rowv("descricao") = dsInicio.Tables("grupodre").Rows(wn_tot)("grupoDRE_descricao")
      wn_grupod = dsInicio.Tables("grupodre").Rows(wn_tot)("codigo_gruporesultadoDRE")
      rowv = Nothing
      preencher_grupos_subgrupos(dsInicio.Tables("grupodre").Rows(wn_tot)("codigo_grupoDRE"))

    Next

    ' Closes the last result group; with an empty "grupodre", wn_grupod is still -1 when it is
    ' looked up.
    DsDRE.esqueleto.Rows.Add()
    Dim rowf As DataRow = DsDRE.esqueleto.Rows(DsDRE.esqueleto.Rows.Count - 1)
    rowf("codigocor") = 4
    rowf("descricao") = find_dataset(dsInicio.Tables("grupodre"), "codigo_gruporesultadoDRE", "gruporesultadoDRE_descricao", wn_grupod)
    rowf = Nothing
 
    ' Subtotals can only be computed once every row exists; TOTAL is handled like a month.
    apurar_subtotais("JAN")
    apurar_subtotais("FEV")
    apurar_subtotais("MAR")
    apurar_subtotais("ABR")
    apurar_subtotais("MAI")
    apurar_subtotais("JUN")
    apurar_subtotais("JUL")
    apurar_subtotais("AGO")
    apurar_subtotais("SEP")
    apurar_subtotais("OUT")
    apurar_subtotais("NOV")
    apurar_subtotais("DEZ")
    apurar_subtotais("TOTAL")

    ' Only month columns can be hidden; TOTAL stays as it is.
    ocultar_colunas("JAN")
    ocultar_colunas("FEV")
    ocultar_colunas("MAR")
    ocultar_colunas("ABR")
    ocultar_colunas("MAI")
    ocultar_colunas("JUN")
    ocultar_colunas("JUL")
    ocultar_colunas("AGO")
    ocultar_colunas("SEP")
    ocultar_colunas("OUT")
    ocultar_colunas("NOV")
    ocultar_colunas("DEZ")

    ' Same visibility rule as optFonte_SelectedIndexChanged.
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
  ''' For each "grupos" row in this grupoDRE, adds a codigocor 2 row followed by its subgroups in
  ''' "subgrupos" order.
  ''' </summary>
  Public Function preencher_grupos_subgrupos(ByVal wn_grupoDRE As Integer) As Boolean
    Dim wn_tot As Integer
    Dim wn_tot2 As Integer

    For wn_tot = 0 To dsInicio.Tables("grupos").Rows.Count - 1
      If dsInicio.Tables("grupos").Rows(wn_tot)("codigo_grupoDRE") = wn_grupoDRE Then
        DsDRE.esqueleto.Rows.Add()
        Dim row As DataRow = DsDRE.esqueleto.Rows(DsDRE.esqueleto.Rows.Count - 1)
        row("codigocor") = 2
        row("descricao") = dsInicio.Tables("grupos").Rows(wn_tot)("grupo_descricao")
        row = Nothing

        For wn_tot2 = 0 To dsInicio.Tables("subgrupos").Rows.Count - 1
          If dsInicio.Tables("grupos").Rows(wn_tot)("codigo_grupo") = dsInicio.Tables("subgrupos").Rows(wn_tot2)("codigo_grupo") Then
            inserir_linha_final_subgrupo(wn_tot2)
          End If
        Next
      End If
    Next

    Return True
  End Function

  ''' <summary>
  ''' Copies the accumulated values into a codigocor 3 row; these are the only rows apurar_subtotais
  ''' sums.
  ''' </summary>
  Public Function inserir_linha_final_subgrupo(ByVal wn_linhatb As Integer) As Boolean
    DsDRE.esqueleto.Rows.Add()
    Dim row As DataRow = DsDRE.esqueleto.Rows(DsDRE.esqueleto.Rows.Count - 1)

    row("codigocor") = 3
    row("descricao") = dsInicio.Tables("subgrupos").Rows(wn_linhatb)("subgrupo_descricao")
    row("JAN") = dsInicio.Tables("subgrupos").Rows(wn_linhatb)("JAN")
    row("FEV") = dsInicio.Tables("subgrupos").Rows(wn_linhatb)("FEV")
    row("MAR") = dsInicio.Tables("subgrupos").Rows(wn_linhatb)("MAR")
    row("ABR") = dsInicio.Tables("subgrupos").Rows(wn_linhatb)("ABR")
    row("MAI") = dsInicio.Tables("subgrupos").Rows(wn_linhatb)("MAI")
    row("JUN") = dsInicio.Tables("subgrupos").Rows(wn_linhatb)("JUN")
    row("JUL") = dsInicio.Tables("subgrupos").Rows(wn_linhatb)("JUL")
    row("AGO") = dsInicio.Tables("subgrupos").Rows(wn_linhatb)("AGO")
    row("SEP") = dsInicio.Tables("subgrupos").Rows(wn_linhatb)("SEP")
    row("OUT") = dsInicio.Tables("subgrupos").Rows(wn_linhatb)("OUT")
    row("NOV") = dsInicio.Tables("subgrupos").Rows(wn_linhatb)("NOV")
    row("DEZ") = dsInicio.Tables("subgrupos").Rows(wn_linhatb)("DEZ")
    row("TOTAL") = dsInicio.Tables("subgrupos").Rows(wn_linhatb)("TOTAL")

    row("fonte") = dsInicio.Tables("subgrupos").Rows(wn_linhatb)("fonte")
    row("incidencia") = dsInicio.Tables("subgrupos").Rows(wn_linhatb)("incidencia")
    row = Nothing
    Return True
  End Function

  ''' <summary>
  ''' The first pass runs bottom-up, so each heading sees the rows beneath it. Subgroup rows (3) add
  ''' to a running subtotal and total. A group row (2) takes the subtotal, and a codigocor 1 row
  ''' takes the total; each reset what they consumed. The second pass runs top-down, and each
  ''' codigocor 4 row takes the running sum of all codigocor 1 rows above it, never reset. Example:
  ''' 1000 and -400 before the first 4 row give 600; a further -100 gives 500 at the next.
  ''' </summary>
  Public Function apurar_subtotais(ByVal wc_coluna As String) As Boolean
    Dim wn_tot As Integer
    Dim wn_subtotal As Double
    Dim wn_total As Double

    wn_subtotal = 0
    wn_total = 0

    For wn_tot = DsDRE.esqueleto.Rows.Count - 1 To 0 Step -1
      Dim row As DataRow = DsDRE.esqueleto.Rows(wn_tot)

      If row("codigocor") = 3 Then
        wn_subtotal = wn_subtotal + row(wc_coluna)
        wn_total = wn_total + row(wc_coluna)
      End If
      If row("codigocor") = 2 Then
        row(wc_coluna) = wn_subtotal
        wn_subtotal = 0
      End If

      If row("codigocor") = 1 Then
        row(wc_coluna) = wn_total
        wn_subtotal = 0
        wn_total = 0
      End If

      row = Nothing
    Next

    wn_total = 0
    For wn_tot = 0 To DsDRE.esqueleto.Rows.Count - 1
      Dim row As DataRow = DsDRE.esqueleto.Rows(wn_tot)
      If row("codigocor") = 1 Then
        wn_total = wn_total + row(wc_coluna)
      End If
      If row("codigocor") = 4 Then
        row(wc_coluna) = wn_total
      End If
      row = Nothing
    Next

    Return True
  End Function

  ''' <summary>
  ''' Scans for any non-null, nonzero value and hides the column only if none is found. It never
  ''' shows a column; exibir_colunas does that before each query.
  ''' </summary>
  Public Function ocultar_colunas(ByVal wc_coluna As String) As Boolean
    Dim wn_linha As Integer
    Dim wc_semvalor As Boolean = True
    For wn_linha = DsDRE.esqueleto.Rows.Count - 1 To 0 Step -1
      Dim row As DataRow = DsDRE.esqueleto.Rows(wn_linha)
      If IsDBNull(row(wc_coluna)) = False Then
        If row(wc_coluna) <> 0 Then
          wc_semvalor = False
          Exit For
        End If
      End If
      row = Nothing
    Next
    If wc_semvalor = True Then
      GridView2.Columns(wc_coluna).Visible = False
    End If
    Return True
  End Function

  ''' <summary>
  ''' Restores visibility and the fixed January to December order that ocultar_colunas may have
  ''' changed.
  ''' </summary>
  Public Function exibir_colunas() As Boolean
    GridView2.Columns("JAN").Visible = True
    GridView2.Columns("FEV").Visible = True
    GridView2.Columns("MAR").Visible = True
    GridView2.Columns("ABR").Visible = True
    GridView2.Columns("MAI").Visible = True
    GridView2.Columns("JUN").Visible = True
    GridView2.Columns("JUL").Visible = True
    GridView2.Columns("AGO").Visible = True
    GridView2.Columns("SEP").Visible = True
    GridView2.Columns("OUT").Visible = True
    GridView2.Columns("NOV").Visible = True
    GridView2.Columns("DEZ").Visible = True

    GridView2.Columns("JAN").VisibleIndex = 1
    GridView2.Columns("FEV").VisibleIndex = 2
    GridView2.Columns("MAR").VisibleIndex = 3
    GridView2.Columns("ABR").VisibleIndex = 4
    GridView2.Columns("MAI").VisibleIndex = 5
    GridView2.Columns("JUN").VisibleIndex = 6
    GridView2.Columns("JUL").VisibleIndex = 7
    GridView2.Columns("AGO").VisibleIndex = 8
    GridView2.Columns("SEP").VisibleIndex = 9
    GridView2.Columns("OUT").VisibleIndex = 10
    GridView2.Columns("NOV").VisibleIndex = 11
    GridView2.Columns("DEZ").VisibleIndex = 12

    Return True
  End Function

  ''' <summary>
  ''' Only option 1 uses the store combo, and only option 2 uses the provisions frame. Leaving
  ''' option 2 resets optProvMatriz to "N", so options 1 and 3 never carry that choice.
  ''' </summary>
  Private Sub optLoja_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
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

  ''' <summary>
  ''' The print title gets a store or head office suffix for options 1 and 3; option 2 has none.
  ''' </summary>
  Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
    Dim wc_descricao As String = "DRE Gerencial - Período de " & Format(dtVence1.DateTime, "d") & " até " & Format(dtVence2.DateTime, "d")

    Select Case optLoja.EditValue
      Case 1 : wc_descricao = wc_descricao & " - Loja: " & cmbLoja.Text
      Case 3 : wc_descricao = wc_descricao & " - Matriz"
    End Select

    botao_imprimir(GridControl2, GridView2, wc_descricao, True)
  End Sub

#Region "Troca Visualição"
  ''' <summary>
  ''' Option 1 shows every row; otherwise the filter hides the codigocor 3 rows, leaving headings
  ''' and subtotals.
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
#End Region

#Region "Rotina para Controle do Escritorio"
  ''' <summary>
  ''' Opens the detail dialog modally; nothing here reloads values when it closes.
  ''' </summary>
  Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
    frmDRE_DetalheEscritorio.ShowDialog()
  End Sub
#End Region

  Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
    Me.Dispose()
  End Sub

  ''' <summary>
  ''' Applies the same rule as the end of montar_grid_final, without needing a new query.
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
