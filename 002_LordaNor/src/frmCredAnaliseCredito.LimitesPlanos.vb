' Checks a customer's pre-analysis fields against configured thresholds and turns the last stored
' credit analysis into available limits and installment plans shown on the form.
' consistir_pre_analise marks failing analise_campos rows. verificar_se_preanalise_ok reduces
' those marks, or a same-day release with codorigem 1, to a status of 0, 1 or 2.
' exibir_limites_planos combines that status with the analysis validity period to set the shared
' fields wn_limitec and wn_limites through calcular_limites_atualizados. exibir_planos_disponiveis
' then fills cred_planosc (plans with entry) and cred_planoss (plans without entry) and calls
' calcular_parcelamento, which the two buttons rerun after the purchase values change, so flags
' must be set before limits and limits before plans.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient

Partial Public Class frmCredAnaliseCredito
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Applies each enabled threshold rule from the single cred_parametros row to the pre-analysis
    ''' field rows, clearing aprovado when a value falls outside the limit. It only ever sets
    ''' aprovado to False, so rows must already hold True; a rule whose flag is off leaves its row
    ''' unchanged, and IDs without a Case are not checked here.
    ''' </summary>
    Public Function consistir_pre_analise() As Boolean
        Dim wn_x As Integer

        For wn_x = 0 To DsCrediario.analise_campos.Rows.Count - 1
            With DsCrediario.analise_campos.Rows(wn_x)
                Select Case .Item("ID")
                    Case 1
                        ' Each rule is gated by its own f-prefixed flag and compared with the
                        ' matching v-prefixed value; ID 1 fails only when valorint is strictly
                        ' below vidade, so an equal value passes.
                        If dsTabelas.Tables("cred_parametros").Rows.Item(0).Item("fidade") = True Then
                            If .Item("valorint") < dsTabelas.Tables("cred_parametros").Rows.Item(0).Item("vidade") Then
                                .Item("aprovado") = False
                            End If
                        End If
                    Case 2
                        If dsTabelas.Tables("cred_parametros").Rows.Item(0).Item("frenda") = True Then
                            If .Item("valordec") < dsTabelas.Tables("cred_parametros").Rows.Item(0).Item("vrenda") Then
                                .Item("aprovado") = False
                            End If
                        End If
                    ' IDs 9 to 11 are upper bounds: a row fails only when its value is strictly
                    ' greater than the parameter, e.g. valorint 5 against vatrasoaberto 5 still
                    ' passes.
                    Case 9
                        If dsTabelas.Tables("cred_parametros").Rows.Item(0).Item("fatrasoaberto") = True Then
                            If .Item("valorint") > dsTabelas.Tables("cred_parametros").Rows.Item(0).Item("vatrasoaberto") Then
                                .Item("aprovado") = False
                            End If
                        End If
                    Case 10
                        If dsTabelas.Tables("cred_parametros").Rows.Item(0).Item("fmediaatraso") = True Then
                            If .Item("valordec") > dsTabelas.Tables("cred_parametros").Rows.Item(0).Item("vmediaatraso") Then
                                .Item("aprovado") = False
                            End If
                        End If
                    Case 11
                        If dsTabelas.Tables("cred_parametros").Rows.Item(0).Item("fmaioratraso") = True Then
                            If .Item("valorint") > dsTabelas.Tables("cred_parametros").Rows.Item(0).Item("vmaioratraso") Then
                                .Item("aprovado") = False
                            End If
                        End If
                    Case 12
                        ' Unlike the other rules, this one applies when its flag is False: then
                        ' any positive valorint fails the row, while with fvendeemacordo True the
                        ' row is never failed here.
                        If dsTabelas.Tables("cred_parametros").Rows.Item(0).Item("fvendeemacordo") = False Then
                            If .Item("valorint") > 0 Then
                                .Item("aprovado") = False
                            End If
                        End If
                End Select
            End With
        Next
    End Function


    ''' <summary>
    ''' Sets the status text, picture and the shared limits wn_limitec and wn_limites, then fills
    ''' every limit label from them; it does not fill the plan tables itself.
    ''' </summary>
    Public Function exibir_limites_planos() As Boolean
        Dim wn_resultado, wn_validade As Integer
        Dim wd_datainicio, wd_datafim As Date
        Dim wc_texto As String
        Dim wn_valorparcelamberto As Single

        ' A failing pre-analysis (2) takes precedence, so even an unexpired analysis yields zero
        ' limits; statuses 0 and 1 fall through to the analysis-date checks.
        wn_resultado = verificar_se_preanalise_ok()

        If wn_resultado = 2 Then
            lblSituacao.ForeColor = Color.DarkRed
            lblSituacao.Text = "Pré Análise Reprovada."
            wn_limitec = 0
            wn_limites = 0
            pctAnalise.SvgImage = pctReprova.SvgImage
            cmdAnalise.Enabled = False
        Else

            'se não houver análise cadastrada
            If dsTabelas.Tables("cred_analise").Rows.Count = 0 Then
                fraAnalise.Text = "Última Análise não Cadastrada"
                fraAnalise.AppearanceCaption.ForeColor = Color.Red
                wn_limitec = 0
                wn_limites = 0
                lblSituacao.ForeColor = Color.DarkRed
                lblSituacao.Text = "Necessário realizar nova análise de crédito."
                pctAnalise.SvgImage = pctReprova.SvgImage
                cmdAnalise.Enabled = True
            Else
                'condicao para analise -- data analise valida (validade a contar da data de emissao da analise)

                wc_texto = ""
                ' The analysis stays valid for validadeconsulta days counted from the date in row
                ' 0, e.g. an analysis dated on day 1 of a 31-day month with validadeconsulta 30
                ' ends on day 31, and today counts as valid up to and including that day.
                wn_validade = CInt(dsTabelas.Tables("cred_parametros").Rows.Item(0).Item("validadeconsulta"))
                wd_datainicio = CDate(dsTabelas.Tables("cred_analise").Rows.Item(0).Item("data"))
                wd_datafim = wd_datainicio.AddDays(wn_validade)
                wc_texto = "Última Análise - Válida até: " + Format(wd_datafim, "d")

                'se a data atual for menor ou igual à data expiracao da analise
                If Rotinas.data_1_menorigual_2(wd_datadehoje, wd_datafim) Then
                    fraAnalise.Text = wc_texto
                    fraAnalise.AppearanceCaption.ForeColor = Color.Navy
                    calcular_limites_atualizados()
                    ' With tipocalculo 1 a still-valid analysis cannot be redone from this form;
                    ' the other calculation types leave cmdAnalise enabled.
                    If dsTabelas.Tables("cred_parametros").Rows.Item(0).Item("tipocalculo") = 1 Then    'por faixa score
                        cmdAnalise.Enabled = False
                    Else
                        cmdAnalise.Enabled = True
                    End If
                Else
                    fraAnalise.Text = wc_texto + " - EXPIRADA"
                    fraAnalise.AppearanceCaption.ForeColor = Color.Red
                    wn_limitec = 0
                    wn_limites = 0
                    lblSituacao.ForeColor = Color.DarkRed
                    lblSituacao.Text = "Necessário realizar nova análise de crédito."
                    pctAnalise.SvgImage = pctReprova.SvgImage
                    cmdAnalise.Enabled = True
                End If
            End If
        End If
        lblLimiteC.Text = "R$ " + Format(wn_limitec, "n2")
        lblLimiteS.Text = "R$ " + Format(wn_limites, "n2")

        ' The plans frame is hidden only when both limits are zero, so a positive limit of either
        ' kind shows it.
        If wn_limitec = 0 And wn_limites = 0 Then
            fraPlanos.Visible = False
        Else
            fraPlanos.Visible = True
        End If


        ' A tipocalculo other than 1, 2 or 3 leaves lblTipoAnalise unchanged.
        Select Case dsTabelas.Tables("cred_parametros").Rows.Item(0).Item("tipocalculo")
            Case 1
                lblTipoAnalise.Text = "Faixas de Score"
            Case 2
                lblTipoAnalise.Text = "Faixas de Renda"
            Case 3
                lblTipoAnalise.Text = "Valores Fixos"
        End Select

        ' The singular "dia" is used for 1 or any lower value, the plural from 2 up.
        If dsTabelas.Tables("cred_parametros").Rows.Item(0).Item("validadeconsulta") <= 1 Then
            lblValidade.Text = dsTabelas.Tables("cred_parametros").Rows.Item(0).Item("validadeconsulta") & " dia"
        Else
            lblValidade.Text = dsTabelas.Tables("cred_parametros").Rows.Item(0).Item("validadeconsulta") & " dias"
        End If

        ' Field ID 6's decimal value is the amount both calculated limits subtract as open
        ' installments, so the same figure is shown under both columns.
        wn_valorparcelamberto = pegar_valor_preananlise(6, "D")

        'limite bruto
        If dsTabelas.Tables("cred_analise").Rows.Count = 0 Then
            lblLimiteTotalC.Text = "R$ " + Format(0, "n2")
            lblLimiteTotalS.Text = "R$ " + Format(0, "n2")

        Else
            With dsTabelas.Tables("cred_analise").Rows.Item(0)
                lblLimiteTotalC.Text = "R$ " + Format(.Item("limitec"), "n2")
                lblLimiteTotalS.Text = "R$ " + Format(.Item("limites"), "n2")
            End With
        End If

        'parcelas em aberto
        lblParcelasAbertoC.Text = "R$ " + Format(wn_valorparcelamberto, "n2")
        lblParcelasAbertoS.Text = "R$ " + Format(wn_valorparcelamberto, "n2")

        'limite liquido
        lblLimiteLiquidoC.Text = "R$ " + Format(wn_limitec, "n2")
        lblLimiteLiquidoS.Text = "R$ " + Format(wn_limites, "n2")

        Return True
    End Function

    ''' <summary>
    ''' Turns the status into net limits: for 0 and 1 each stored limit minus field ID 6's decimal
    ''' value, for 2 zero. Example: limitec 1500 and an ID 6 value of 400.5 give 1099.5, while an ID
    ''' 6 value of 2000 gives -500, which the floor below turns into 0. A status of 0 or 1 requires
    ''' at least one cred_analise row.
    ''' </summary>
    Public Function calcular_limites_atualizados() As Boolean
        Select Case verificar_se_preanalise_ok()
            Case 0          'pre-analise aprovada
                lblSituacao.ForeColor = Color.Black
                lblSituacao.Text = "Pré Análise Aprovada."
                With dsTabelas.Tables("cred_analise").Rows.Item(0)
                    wn_limitec = .Item("limitec") - pegar_valor_preananlise(6, "D")
                    wn_limites = .Item("limites") - pegar_valor_preananlise(6, "D")
                End With
                pctAnalise.SvgImage = pctAprova.SvgImage
            Case 1          'liberado pela retaguarda
                lblSituacao.ForeColor = Color.Black
                lblSituacao.Text = "Liberado pela Retaguarda."
                With dsTabelas.Tables("cred_analise").Rows.Item(0)
                    wn_limitec = .Item("limitec") - pegar_valor_preananlise(6, "D")
                    wn_limites = .Item("limites") - pegar_valor_preananlise(6, "D")
                End With
                pctAnalise.SvgImage = pctAprova.SvgImage
            Case 2          'pre-analise reprovada
                lblSituacao.ForeColor = Color.DarkRed
                lblSituacao.Text = "Pré Análise Reprovada."
                wn_limitec = 0
                wn_limites = 0
                pctAnalise.SvgImage = pctReprova.SvgImage
        End Select

        ' Negative results are floored at 0 before rounding, so open installments larger than the
        ' limit never produce a negative limit.
        If wn_limitec < 0 Then
            wn_limitec = 0
        End If

        If wn_limites < 0 Then
            wn_limites = 0
        End If

        ' Rounding to cents keeps the limits comparable with the rounded purchase value that
        ' calcular_parcelamento compares against them.
        wn_limitec = Math.Round(wn_limitec, 2)
        wn_limites = Math.Round(wn_limites, 2)

        Return True
    End Function

    ''' <summary>
    ''' Returns 0 (approved), 1 (released) or 2 (failed). The release check runs first, so a
    ''' same-day analysis with codorigem 1 reports 1 even when field rows failed.
    ''' </summary>
    Public Function verificar_se_preanalise_ok() As Integer
        Dim wn_situacao, wn_x As Integer

        wn_situacao = 0         'aprovado

        If dsTabelas.Tables("cred_analise").Rows.Count <> 0 Then
            ' The release only counts when the analysis date equals wd_datadehoje; an older
            ' released analysis falls back to the field checks.
            If dsTabelas.Tables("cred_analise").Rows.Item(0).Item("data") = wd_datadehoje Then
                If dsTabelas.Tables("cred_analise").Rows.Item(0).Item("codorigem") = 1 Then          'liberado pela retaguarda
                    Return 1
                End If
            End If
        End If

        ' The first row with aprovado False ends the scan with 2; an empty analise_campos table
        ' yields 0.
        For wn_x = 0 To DsCrediario.analise_campos.Rows.Count - 1
            With DsCrediario.analise_campos.Rows(wn_x)
                If .Item("aprovado") = False Then
                    wn_situacao = 2         'reprovado
                    Exit For
                End If
            End With
        Next
        Return wn_situacao
    End Function

    ''' <summary>
    ''' Returns the first analise_campos row whose id matches, reading valorint for type "I" and
    ''' valordec for any other type string, or 0 when no row matches; the value is converted to
    ''' Single.
    ''' </summary>
    Public Function pegar_valor_preananlise(wn_id As Integer, wc_tipo As String) As Single
        Dim wn_x As Integer
        Dim wn_valor As Single

        wn_valor = 0

        For wn_x = 0 To DsCrediario.analise_campos.Rows.Count - 1
            With DsCrediario.analise_campos.Rows(wn_x)
                If .Item("id") = wn_id Then
                    If wc_tipo = "I" Then
                        wn_valor = .Item("valorint")
                    Else
                        wn_valor = .Item("valordec")
                    End If
                    Exit For
                End If
            End With
        Next
        Return wn_valor
    End Function

    ''' <summary>
    ''' Rebuilds both plan tables from cred_planos on every call, starting the purchase editors at
    ''' the full limits so the first calculation assumes the whole limit is spent.
    ''' </summary>
    Public Function exibir_planos_disponiveis() As Boolean
        Dim wn_x As Integer
        Dim wd_dataatualfatura As Date

        DsCrediario.cred_planosc.Rows.Clear()
        DsCrediario.cred_planoss.Rows.Clear()

        vlcomprac.EditValue = wn_limitec
        vlcompras.EditValue = wn_limites

        ' Plans with tementrada "S" go only to the with-entry table and all others only to the
        ' other table, and each table is filled only when its own limit is positive, so a zero
        ' limit leaves its grid empty.
        If wn_limitec > 0 Then
            For wn_x = 0 To dsTabelas.Tables("cred_planos").Rows.Count - 1
                If dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("tementrada") = "S" Then
                    DsCrediario.cred_planosc.Rows.Add()
                    With DsCrediario.cred_planosc.Rows(DsCrediario.cred_planosc.Rows.Count - 1)
                        .Item("codigo") = dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("codigo")
                        .Item("descricao") = dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("descricao")
                        .Item("qtdparcelas") = dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("qtdparcelas")
                        .Item("vlentrada") = 0
                        .Item("vlparcelas") = 0
                        ' wn_primeirasegundacompra 1 selects the 1-suffixed columns and jurosnovo;
                        ' any other value selects the 2-suffixed columns and jurosrenova.
                        If wn_primeirasegundacompra = 1 Then
                            .Item("pentrada") = dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("vlentrada1")
                            ' The fee is charged only when the plan enables it with "S" and
                            ' cobrar_tac agrees for the plan's incidence code; otherwise vtac is
                            ' 0.
                            If dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("usartac1") = "S" Then
                                If Me.cobrar_tac(dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("incidetac1")) Then
                                    .Item("vtac") = dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("vltac1")
                                Else
                                    .Item("vtac") = 0
                                End If
                            Else
                                .Item("vtac") = 0
                            End If
                            .Item("juros") = dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("jurosnovo")
                        Else
                            .Item("pentrada") = dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("vlentrada2")
                            If dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("usartac2") = "S" Then
                                If Me.cobrar_tac(dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("incidetac2")) Then
                                    .Item("vtac") = dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("vltac2")
                                Else
                                    .Item("vtac") = 0
                                End If
                            Else
                                .Item("vtac") = 0
                            End If
                            .Item("juros") = dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("jurosrenova")
                        End If
                        .Item("liberado") = True
                        .Item("coefprimeiraparcela") = dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("coefprimeiraparcela")
                    End With
                End If
            Next
        End If

        If wn_limites > 0 Then
            For wn_x = 0 To dsTabelas.Tables("cred_planos").Rows.Count - 1
                ' These rows get no pentrada or vlentrada, since calcular_parcelamento finances
                ' the whole vlcompras amount for this table.
                If dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("tementrada") <> "S" Then
                    DsCrediario.cred_planoss.Rows.Add()
                    With DsCrediario.cred_planoss.Rows(DsCrediario.cred_planoss.Rows.Count - 1)
                        .Item("codigo") = dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("codigo")
                        .Item("descricao") = dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("descricao")
                        .Item("qtdparcelas") = dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("qtdparcelas")
                        .Item("vlparcelas") = 0
                        If wn_primeirasegundacompra = 1 Then
                            If dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("usartac1") = "S" Then
                                If Me.cobrar_tac(dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("incidetac1")) Then
                                    .Item("vtac") = dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("vltac1")
                                Else
                                    .Item("vtac") = 0
                                End If
                            Else
                                .Item("vtac") = 0
                            End If
                            .Item("juros") = dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("jurosnovo")
                        Else
                            If dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("usartac2") = "S" Then
                                If Me.cobrar_tac(dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("incidetac2")) Then
                                    .Item("vtac") = dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("vltac2")
                                Else
                                    .Item("vtac") = 0
                                End If
                            Else
                                .Item("vtac") = 0
                            End If
                            .Item("juros") = dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("jurosrenova")
                        End If
                        .Item("liberado") = True
                        .Item("coefprimeiraparcela") = dsTabelas.Tables("cred_planos").Rows.Item(wn_x).Item("coefprimeiraparcela")
                    End With
                End If
            Next
        End If

        ' Mode 0 with row -1 computes every row of both tables from the percentage entries just
        ' loaded.
        Me.calcular_parcelamento(False, 0, -1, 0)

        Return True
    End Function

    ''' <summary>
    ''' wl_manterentrada True uses wn_valorentrada as the entry instead of the percentage; wn_linha
    ''' -1 means all rows, otherwise only that row of cred_planosc; wn_qualplanocalcular 0 computes
    ''' both tables, 1 only cred_planosc and 2 only cred_planoss.
    ''' </summary>
    Public Function calcular_parcelamento(wl_manterentrada As Boolean, wn_valorentrada As Single, wn_linha As Integer, wn_qualplanocalcular As Integer) As Boolean
        Dim wn_x, wn_linhainicial, wn_linhafinal As Integer
        Dim wn_valorfinanciamento, wn_entrada, wn_juros, wn_parcelas, wn_primeiroj As Single
        Dim wl_manter As Boolean
        Dim wn_tac, wn_diferencalc, wn_comprac, wn_auxiliar As Single
        Dim wn_auxint As Integer

        wn_diferencalc = 0
        wn_comprac = Math.Round(vlcomprac.Value, 2)

        ' The part of the purchase above wn_limitec is kept in wn_diferencalc and added to the
        ' percentage entry below, so the financed amount stays at the limit minus its percentage
        ' entry; a purchase at or below the limit leaves it 0.
        If wn_comprac <> wn_limitec Then
            If wn_comprac > wn_limitec Then         'comprou acima do limite
                wn_diferencalc = wn_comprac - wn_limitec
                wn_diferencalc = Math.Round(wn_diferencalc, 2)
            End If
        End If

        wn_linhainicial = 0
        wn_linhafinal = DsCrediario.cred_planosc.Rows.Count - 1

        ' Only the with-entry loop honours a single row; the cred_planoss loop below always covers
        ' every row.
        If Not wn_linha = -1 Then
            wn_linhainicial = wn_linha
            wn_linhafinal = wn_linha
        End If

        'calcular tds_planoscs
        If wn_qualplanocalcular = 0 Or wn_qualplanocalcular = 1 Then
            For wn_x = wn_linhainicial To wn_linhafinal
                With DsCrediario.cred_planosc.Rows(wn_x)
                    If wl_manterentrada = False Then
                        If wn_diferencalc = 0 Then
                            ' Without excess, a purchase of 800 with pentrada 10 gives an entry of
                            ' 80. With limit 1000, purchase 1200 and pentrada 10, the excess 200
                            ' is added to 10% of the limit, giving 300 and leaving 900 to finance.
                            wn_entrada = Math.Round((vlcomprac.EditValue * .Item("pentrada") / 100), 2)
                            .Item("vlentrada") = wn_entrada
                        Else
                            wn_entrada = Math.Round((wn_limitec * .Item("pentrada") / 100), 2)
                            wn_entrada = wn_entrada + wn_diferencalc
                            wn_entrada = Math.Round(wn_entrada, 2)
                            .Item("vlentrada") = wn_entrada
                        End If
                    Else
                        wn_entrada = wn_valorentrada
                        .Item("vlentrada") = wn_valorentrada
                    End If
                    wn_tac = .Item("vtac")
                    ' Interest is a flat percentage of the financed amount, and the fee is added
                    ' after interest: 900 at juros 5 gives 45, plus vtac 20 makes 965, which over
                    ' 10 installments is 96.5 each. The installment value itself is not rounded.
                    wn_valorfinanciamento = vlcomprac.EditValue - wn_entrada
                    wn_juros = wn_valorfinanciamento * .Item("juros") / 100
                    wn_valorfinanciamento = wn_valorfinanciamento + wn_juros + .Item("vtac")
                    wn_valorfinanciamento = Math.Round(wn_valorfinanciamento, 2)
                    wn_parcelas = wn_valorfinanciamento / .Item("qtdparcelas")
                    .Item("vljuros") = Math.Round(wn_juros, 2)
                    .Item("vlparcelas") = wn_parcelas

                    ' The row stays selectable only when consiste_valores_maximos_minimos accepts
                    ' the total and the installment, and its result replaces liberado on every
                    ' recalculation.
                    If Not consiste_valores_maximos_minimos((.Item("qtdparcelas") * wn_parcelas), wn_parcelas, False) Then
                        .Item("liberado") = False
                    Else
                        .Item("liberado") = True
                    End If
                End With
            Next
            ' The choose button is enabled after any calculation of this table, whether or not a
            ' row ends up liberado.
            cmdEscolherC.Enabled = True
        End If

        'planoss
        If wn_qualplanocalcular = 0 Or wn_qualplanocalcular = 2 Then
            ' This table has no entry, so the full vlcompras amount is financed using the same
            ' interest, fee and installment rule.
            For wn_x = 0 To DsCrediario.cred_planoss.Rows.Count - 1
                With DsCrediario.cred_planoss.Rows(wn_x)
                    wn_tac = .Item("vtac")
                    wn_valorfinanciamento = CSng(vlcompras.EditValue)
                    wn_juros = wn_valorfinanciamento * .Item("juros") / 100
                    wn_valorfinanciamento = wn_valorfinanciamento + wn_juros + .Item("vtac")
                    wn_valorfinanciamento = Math.Round(wn_valorfinanciamento, 2)
                    wn_parcelas = wn_valorfinanciamento / .Item("qtdparcelas")
                    .Item("vljuros") = Math.Round(wn_juros, 2)
                    .Item("vlparcelas") = wn_parcelas
                    If Not consiste_valores_maximos_minimos((.Item("qtdparcelas") * wn_parcelas), wn_parcelas, False) Then
                        .Item("liberado") = False
                    Else
                        .Item("liberado") = True
                    End If
                End With
            Next
            cmdEscolherS.Enabled = True
        End If
        Return True
    End Function

    ''' <summary>
    ''' Incidence 1 always charges the fee. For any other value the fee is charged unless a contract
    ''' with codstatus 1, 2 or 4 and tipoacordo 0 was issued in the same month and year as
    ''' wd_datadehoje. A contract like that issued earlier in the current month waives the fee, but
    ''' one issued in the previous month does not.
    ''' </summary>
    Public Function cobrar_tac(wn_incidencia As Integer) As Boolean
        Dim wn_x, wn_mes As Integer
        Dim wd_data As Date

        ' Assigning to the function name sets the return value, so finishing the loop without a
        ' match returns True.
        Cobrar_tac = True

        If wn_incidencia = 1 Then            '1 sempre, 2 olhar mes atual
            Cobrar_tac = True
            Exit Function
        End If

        'incidecia 2
        For wn_x = 0 To dsTabelas.Tables("cred_contrato").Rows.Count - 1
            With dsTabelas.Tables("cred_contrato").Rows.Item(wn_x)
                If .Item("codstatus") = 1 Or .Item("codstatus") = 2 Or .Item("codstatus") = 4 Then
                    If .Item("tipoacordo") = 0 Then
                        wd_data = CDate(.Item("dtemissao"))
                        If (wd_data.Month = wd_datadehoje.Month) And (wd_data.Year = wd_datadehoje.Year) Then
                            Cobrar_tac = False
                            Exit Function
                        End If
                    End If
                End If
            End With
        Next

    End Function


    ''' <summary>
    ''' Recomputes only the with-entry table, resetting entries from percentages; a purchase above
    ''' the limit is not refused here but is absorbed into the entry by calcular_parcelamento.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.calcular_parcelamento(False, 0, -1, 1)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' The without-entry purchase has no entry to absorb an excess, so it is capped at
        ' wn_limites with a warning before the table is recomputed.
        If vlcompras.EditValue > wn_limites Then
            Rotinas.mensagem("Atenção!", "Limite acima do permitido.")
            vlcompras.EditValue = wn_limites
            vlcompras.Focus()
        End If
        Me.calcular_parcelamento(False, 0, -1, 2)
    End Sub

End Class
