' Builds the per-item `<det>` part of the in-memory invoice text for the form by appending tags to
' the shared string wc_tagenvio. montagem_det resets the form-level running totals, loops over
' every row of the nfe_itens table and emits each item's product, ICMS, IPI, PIS, COFINS and
' optional IBS/CBS groups. For each tax, a per-regime option column of the first nfe_cfop row
' picks which variant of the group is written. For interstate sales to non-contributors it calls
' retorna_tag_interestadual_naocontribuinte, which looks up state rates through retorna_valor_fcp
' and adds to the same totals, so that helper relies on montagem_det having reset them first.
Imports LordaNor.Rotinas
Imports LordaNor.RotinasNFE
Imports LordaNor.RotinasTexto

Partial Public Class frmNFE_Emitir
    Inherits DevExpress.XtraEditors.XtraForm

    '========= GERAR NFE NA MEMORIA
    '=============================
    'variaveis temporarias
    '=============================
    Function montagem_det() As Boolean
        ' wn_indtagimposto is reused for all four taxes of every item. If the store's cod_regime
        ' is not 1, 2 or 3, no Select branch assigns it, so it keeps the value left by the
        ' previous tax, or 1 on the very first one.
        Dim wi, wn_indtagimposto As Integer, ws_codEAN13 As String = ""
        wn_indtagimposto = 1

        ' These form-level totals are zeroed here and then summed item by item, both in this loop
        ' and inside retorna_tag_interestadual_naocontribuinte. Calling that helper without this
        ' reset would carry sums over from an earlier invoice.
        wn_totFCB = 0
        wn_totdest = 0
        wn_totremet = 0
        wn_totbcst = 0
        wn_totalAproveitaCredito = 0
        '================


        wn_auxreforma1 = 0
        wn_auxreforma2 = 0
        wn_totIBS = 0
        wn_totCBS = 0
        wn_totBASE_Reforma = 0

        ' Holds the current item's baseicmstotal for the IBS/CBS block. It is declared as Single,
        ' so the product with the rates below is computed in single precision before rounding.
        Dim wn_baseCalculo As Single = 0

        '################# FASE 1 ########################################
        'ATENÇÃO - VALORES ESTATICOS PARA TESTE 

        Dim pIBS As Single = 0.1
        ' The rates are written as percentages, so 0.1 means 0.1 percent. They are divided by 100
        ' further down before being applied to the base.
        Dim pCBS As Single = 0.9
        Dim cst As String = "000"
        Dim cclasstrib As String = "000001"

        wl_semgruporeforma = False

        ' The condition is true only when the first nfe_cfop row's codigo is 5152, 5409, 5905 or
        ' 5906. In that case both rates become zero, the CST/class pair is replaced and
        ' wl_semgruporeforma suppresses the gIBSCBS subgroup for every item.
        If Not (dsNota.Tables("nfe_cfop").Rows(0)("codigo") <> 5152 And dsNota.Tables("nfe_cfop").Rows(0)("codigo") <> 5409 And dsNota.Tables("nfe_cfop").Rows(0)("codigo") <> 5905) Or
                dsNota.Tables("nfe_cfop").Rows(0)("codigo") = 5906 Then
            'percentuais
            pIBS = 0
            pCBS = 0
            cst = "410"
            cclasstrib = "410002"

            wl_semgruporeforma = True
        End If


        ' Worked example with the default rates and a base of 32.90: the IBS fraction is 0.001,
        ' giving 0.0329, which rounds to 0.03. The CBS fraction is 0.009, giving 0.2961, which
        ' rounds to 0.30. These are the values in the sample block further down.
        Dim pIBS_calc As Single = pIBS / 100
        Dim pCBS_calc As Single = pCBS / 100

        'exemplo valores
        'adicionar o cClassTrib no cabeçalho @segunda oferta
        wc_tagenvio = wc_tagenvio & "<cClassTrib>000001</cClassTrib>"

        Dim wn_auxibs As Single = 0
        Dim wn_auxcbs As Single = 0

        ' With no rows in nfe_itens the loop body never runs, and the result is just
        ' `<det></det>`.
        wc_tagenvio = wc_tagenvio & "<det>"

        ' Each row yields one `<detItem>` element, in table order. All header values are read from
        ' row 0 of their tables, so those tables must hold at least one row.
        For wi = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
            With dsNota.Tables("nfe_itens").Rows(wi)

                wc_tagenvio = wc_tagenvio & "<detItem>"

                ' The item's code is used only when it is non-null, non-blank and passes
                ' my_isnumeric. Otherwise the literal SEM GTIN goes into both cEAN and cEANTrib.
                ws_codEAN13 = "SEM GTIN"

                If IsDBNull(.Item("codEANnota")) = False Then
                    If Trim(.Item("codEANnota")) <> "" Then
                        If my_isnumeric(.Item("codEANnota")) Then
                            ws_codEAN13 = Trim(.Item("codEANnota"))
                        End If
                    End If
                End If

                wc_tagenvio = wc_tagenvio & "<prod>"
                wc_tagenvio = wc_tagenvio & "<cProd>" & Trim(.Item("codigoproduto")) & "</cProd>"
                wc_tagenvio = wc_tagenvio & "<cEAN>" & ws_codEAN13 & "</cEAN>"
                wc_tagenvio = wc_tagenvio & "<xProd>" & automatizacao_status.wcp(.Item("descricaoproduto"), True) & "</xProd>"
                wc_tagenvio = wc_tagenvio & "<NCM>" & Trim(.Item("ncm")) & "</NCM>"
                wc_tagenvio = wc_tagenvio & "<EXTIPI></EXTIPI>"
                ' Every item gets the same CFOP, taken from the invoice header row rather than
                ' from the item.
                wc_tagenvio = wc_tagenvio & "<CFOP>" & dsNota.Tables("nfe_cabec").Rows(0)("cod_cfop") & "</CFOP>"
                wc_tagenvio = wc_tagenvio & "<uCOM>" & Trim(RotinasTexto.acentos(.Item("unidadeproduto"), True)) & "</uCOM>"
                ' The quantity is passed with precision 4 for qCOM but 2 for qTrib, while the unit
                ' price uses 2 in both.
                wc_tagenvio = wc_tagenvio & "<qCOM>" & RotinasNFE.retorna_valor_string(.Item("qtd"), 4) & "</qCOM>"
                wc_tagenvio = wc_tagenvio & "<vUnCom>" & RotinasNFE.retorna_valor_string(.Item("precobruto"), 2) & "</vUnCom>"
                wc_tagenvio = wc_tagenvio & "<vProd>" & RotinasNFE.retorna_valor_string(.Item("totalprodutobruto"), 2) & "</vProd>"
                wc_tagenvio = wc_tagenvio & "<cEANTrib>" & ws_codEAN13 & "</cEANTrib>"
                wc_tagenvio = wc_tagenvio & "<uTrib>" & Trim(RotinasTexto.acentos(.Item("unidadeproduto"), True)) & "</uTrib>"
                wc_tagenvio = wc_tagenvio & "<qTrib>" & RotinasNFE.retorna_valor_string(.Item("qtd"), 2) & "</qTrib>"
                wc_tagenvio = wc_tagenvio & "<vUnTrib>" & RotinasNFE.retorna_valor_string(.Item("precobruto"), 2) & "</vUnTrib>"

                ' The whole header freight is placed on the first item only (wi = 0). No vFrete
                ' tag is written at all when tot_frete is zero.
                If dsNota.Tables("nfe_cabec").Rows(0)("tot_frete") <> 0 Then
                    If wi = 0 Then
                        wc_tagenvio = wc_tagenvio & "<vFrete>" & RotinasNFE.retorna_valor_string(dsNota.Tables("nfe_cabec").Rows(0)("tot_frete"), 2) & "</vFrete>"
                    End If
                End If

                ' Discount and other charges are written for every item, even when they are zero.
                ' indTot is always 1.
                wc_tagenvio = wc_tagenvio & "<vDesc>" & RotinasNFE.retorna_valor_string(.Item("tot_desconto_item"), 2) & "</vDesc>"
                wc_tagenvio = wc_tagenvio & "<vOutro_item>" & RotinasNFE.retorna_valor_string(.Item("voutras"), 2) & "</vOutro_item>"
                wc_tagenvio = wc_tagenvio & "<indTot>1</indTot>"

                wc_tagenvio = wc_tagenvio & "</prod>"

                wc_tagenvio = wc_tagenvio & "<imposto>"

                wc_tagenvio = wc_tagenvio & "<vTotTrib>0.00</vTotTrib>"

                ' The regime code selects one column family of the CFOP row: 3 reads the Normal
                ' column, 1 the Simples column and 2 the Sub column. The same pattern repeats
                ' before IPI, PIS and COFINS.
                Select Case dsNota.Tables("loja").Rows(0)("cod_regime")
                    Case 3
                        wn_indtagimposto = dsNota.Tables("nfe_cfop").Rows(0)("optBaseNormalICMS")
                    Case 1
                        wn_indtagimposto = dsNota.Tables("nfe_cfop").Rows(0)("optBaseSimplesICMS")
                    Case 2
                        wn_indtagimposto = dsNota.Tables("nfe_cfop").Rows(0)("optBaseSubICMS")
                End Select

                '########################### ICMS ###################################
                wc_tagenvio = wc_tagenvio & "<ICMS>"
                ' orig and CST are always written inside `<ICMS>`, whatever the option value. With
                ' option 3, or any value not listed, they are the only regime-driven content.
                wc_tagenvio = wc_tagenvio & "<orig>" & .Item("origemproduto") & "</orig>"
                wc_tagenvio = wc_tagenvio & "<CST>" & Trim(.Item("P_icms_cst")) & "</CST>"

                Select Case wn_indtagimposto
                    Case 1
                        ' When reducaobase, rounded to two places, is non-zero, modBC comes first
                        ' and is followed by pRedBC. Without a reduction, vBC precedes modBC and
                        ' no pRedBC is written.
                        If Math.Round(.Item("reducaobase"), 2) <> 0 Then
                            wc_tagenvio = wc_tagenvio & "<modBC>3</modBC>"
                            wc_tagenvio = wc_tagenvio & "<pRedBC>" & RotinasNFE.retorna_valor_string(.Item("reducaobase"), 2) & "</pRedBC>"
                            wc_tagenvio = wc_tagenvio & "<vBC>" & RotinasNFE.retorna_valor_string(.Item("baseicmstotal"), 2) & "</vBC>"
                            wc_tagenvio = wc_tagenvio & "<pICMS>" & RotinasNFE.retorna_valor_string(.Item("P_icms_aliquota"), 2) & "</pICMS>"
                            wc_tagenvio = wc_tagenvio & "<vICMS_icms>" & RotinasNFE.retorna_valor_string(.Item("P_icms_valor"), 2) & "</vICMS_icms>"
                        Else
                            wc_tagenvio = wc_tagenvio & "<vBC>" & RotinasNFE.retorna_valor_string(.Item("baseicmstotal"), 2) & "</vBC>"
                            wc_tagenvio = wc_tagenvio & "<modBC>3</modBC>"
                            wc_tagenvio = wc_tagenvio & "<pICMS>" & RotinasNFE.retorna_valor_string(.Item("P_icms_aliquota"), 2) & "</pICMS>"
                            wc_tagenvio = wc_tagenvio & "<vICMS_icms>" & RotinasNFE.retorna_valor_string(.Item("P_icms_valor"), 2) & "</vICMS_icms>"
                        End If
                    ' Option 2 writes a zero base, rate and value, with modBC fixed at 3.
                    Case 2
                        'NÃO TRIBUTADO
                        wc_tagenvio = wc_tagenvio & "<modBC>3</modBC>"
                        wc_tagenvio = wc_tagenvio & "<vBC>0.00</vBC>"
                        wc_tagenvio = wc_tagenvio & "<pICMS>0.00</pICMS>"
                        wc_tagenvio = wc_tagenvio & "<vICMS_icms>0.00</vICMS_icms>"
                    Case 3
                        'NÃO TEM NESTE CASO... MAS PODEMOS MELHORAR PARA OUTROS CASOS POSSIVEIS
                End Select


                ' The credit tags are added inside `<ICMS>` for every item whenever the credit
                ' table has any row, independently of the option chosen above. Only the first
                ' row's aliquota is used.
                If dsNota.Tables("nfe_cfopaproveitacredito").Rows.Count <> 0 Then
                    'gera ICMSSN
                    Dim wn_calvICMS As Single = 0
                    Dim wn_calpICMS As Single = dsNota.Tables("nfe_cfopaproveitacredito").Rows(0)("aliquota")

                    ' The credit is computed on totalproduto, not on the bruto total. For example,
                    ' totalproduto 200 at aliquota 2.5 gives 5.00, which is also added to
                    ' wn_totalAproveitaCredito.
                    wn_calvICMS = (.Item("totalproduto") * wn_calpICMS) / 100
                    wn_calvICMS = Math.Round(wn_calvICMS, 2)

                    wc_tagenvio = wc_tagenvio & "<pCredSN>" & RotinasNFE.retorna_valor_string(wn_calpICMS, 2) & "</pCredSN>"
                    wc_tagenvio = wc_tagenvio & "<vCredICMSSN>" & RotinasNFE.retorna_valor_string(wn_calvICMS, 2) & "</vCredICMSSN>"

                    wn_totalAproveitaCredito = wn_totalAproveitaCredito + wn_calvICMS

                End If

                wc_tagenvio = wc_tagenvio & "</ICMS>"
                '########################### ICMS ###################################


                Select Case dsNota.Tables("loja").Rows(0)("cod_regime")
                    Case 3
                        ' The same regime-to-column mapping as for ICMS, now reading the IPI
                        ' option columns.
                        wn_indtagimposto = dsNota.Tables("nfe_cfop").Rows(0)("optBaseNormalIPI")
                    Case 1
                        wn_indtagimposto = dsNota.Tables("nfe_cfop").Rows(0)("optBaseSimplesIPI")
                    Case 2
                        wn_indtagimposto = dsNota.Tables("nfe_cfop").Rows(0)("optBaseSubIPI")
                End Select

                '########################### IPI ###################################
                Select Case wn_indtagimposto
                    ' Option 1 writes the full group with totalproduto as base plus the item's
                    ' rate and value. Option 2 writes zero base and value. Option 4 writes only
                    ' the CST. Option 3, or any other value, omits `<IPI>` entirely.
                    Case 1
                        wc_tagenvio = wc_tagenvio & "<IPI>"
                        'IMUNE.. NÃO INCIDENCIA...
                        wc_tagenvio = wc_tagenvio & "<cEnq>999</cEnq>"
                        wc_tagenvio = wc_tagenvio & "<CSTIPI>"
                        wc_tagenvio = wc_tagenvio & "<CST_IPI>" & Trim(.Item("P_ipi_cst")) & "</CST_IPI>"
                        wc_tagenvio = wc_tagenvio & "<vBC_IPI>" & RotinasNFE.retorna_valor_string(.Item("totalproduto"), 2) & "</vBC_IPI>"
                        wc_tagenvio = wc_tagenvio & "<pIPI>" & RotinasNFE.retorna_valor_string(.Item("P_ipi_aliquota"), 2) & "</pIPI>"
                        wc_tagenvio = wc_tagenvio & "<vIPI>" & RotinasNFE.retorna_valor_string(.Item("P_ipi_valor"), 2) & "</vIPI>"
                        wc_tagenvio = wc_tagenvio & "</CSTIPI>"
                        wc_tagenvio = wc_tagenvio & "</IPI>"
                    Case 2
                        wc_tagenvio = wc_tagenvio & "<IPI>"
                        'IMUNE.. NÃO INCIDENCIA...
                        wc_tagenvio = wc_tagenvio & "<cEnq>999</cEnq>"
                        wc_tagenvio = wc_tagenvio & "<CSTIPI>"
                        wc_tagenvio = wc_tagenvio & "<CST_ipi>" & Trim(.Item("P_ipi_cst")) & "</CST_ipi>"
                        wc_tagenvio = wc_tagenvio & "<vBC_ipi>0.00</vBC_ipi>"
                        wc_tagenvio = wc_tagenvio & "<vIPI>0.00</vIPI>"
                        wc_tagenvio = wc_tagenvio & "</CSTIPI>"
                        wc_tagenvio = wc_tagenvio & "</IPI>"
                    Case 3
                        'NÃO TEM NESTE CASO... MAS PODEMOS MELHORAR
                    Case 4
                        wc_tagenvio = wc_tagenvio & "<IPI>"
                        'IMUNE.. NÃO INCIDENCIA...
                        wc_tagenvio = wc_tagenvio & "<cEnq>999</cEnq>"
                        wc_tagenvio = wc_tagenvio & "<CSTIPI>"
                        wc_tagenvio = wc_tagenvio & "<CST_ipi>" & Trim(.Item("P_ipi_cst")) & "</CST_ipi>"
                        wc_tagenvio = wc_tagenvio & "</CSTIPI>"
                        wc_tagenvio = wc_tagenvio & "</IPI>"
                End Select


                '########################### IPI ###################################

                Select Case dsNota.Tables("loja").Rows(0)("cod_regime")
                    Case 3
                        ' This selects the PIS option column for the regime. The result overwrites
                        ' wn_indtagimposto again.
                        wn_indtagimposto = dsNota.Tables("nfe_cfop").Rows(0)("optBaseNormalPIS")
                    Case 1
                        wn_indtagimposto = dsNota.Tables("nfe_cfop").Rows(0)("optBaseSimplesPIS")
                    Case 2
                        wn_indtagimposto = dsNota.Tables("nfe_cfop").Rows(0)("optBaseSubPIS")
                End Select

                '########################### PIS ###################################
                wc_tagenvio = wc_tagenvio & "<PIS>"
                wc_tagenvio = wc_tagenvio & "<CST_pis>" & Trim(.Item("P_pis_cst")) & "</CST_pis>"

                Select Case wn_indtagimposto
                    Case 1
                        ' Base choice for PIS: with a non-zero reduction, baseicmstotal is used if
                        ' the CFOP's reduzPISCOFINS is True and totalproduto otherwise. Without a
                        ' reduction, baseicmstotal is used. Rate and value always come from the
                        ' item's PIS columns.
                        If Math.Round(.Item("reducaobase"), 2) <> 0 Then

                            If dsNota.Tables("nfe_cfop").Rows(0)("reduzPISCOFINS") = True Then
                                wc_tagenvio = wc_tagenvio & "<vBC_pis>" & RotinasNFE.retorna_valor_string(.Item("baseicmstotal"), 2) & "</vBC_pis>"
                            Else
                                wc_tagenvio = wc_tagenvio & "<vBC_pis>" & RotinasNFE.retorna_valor_string(.Item("totalproduto"), 2) & "</vBC_pis>"
                            End If

                        Else
                            wc_tagenvio = wc_tagenvio & "<vBC_pis>" & RotinasNFE.retorna_valor_string(.Item("baseicmstotal"), 2) & "</vBC_pis>"
                        End If
                        wc_tagenvio = wc_tagenvio & "<pPIS>" & RotinasNFE.retorna_valor_string(.Item("P_pis_aliquota"), 2) & "</pPIS>"
                        wc_tagenvio = wc_tagenvio & "<vPIS>" & RotinasNFE.retorna_valor_string(.Item("P_pis_valor"), 2) & "</vPIS>"
                    Case 2
                        wc_tagenvio = wc_tagenvio & "<vBC_pis>0.00</vBC_pis>"
                        wc_tagenvio = wc_tagenvio & "<pPIS>0.00</pPIS>"
                        wc_tagenvio = wc_tagenvio & "<vPIS>0.00</vPIS>"
                    ' With option 3, or any unlisted value, `<PIS>` still opens and closes,
                    ' holding only the CST.
                    Case 3
                        'NÃO TEM NESTE CASO... MAS PODEMOS MELHORAR
                End Select
                wc_tagenvio = wc_tagenvio & "</PIS>"
                '########################### PIS ###################################

                Select Case dsNota.Tables("loja").Rows(0)("cod_regime")
                    Case 3
                        ' This selects the COFINS option column for the regime.
                        wn_indtagimposto = dsNota.Tables("nfe_cfop").Rows(0)("optBaseNormalCOFINS")
                    Case 1
                        wn_indtagimposto = dsNota.Tables("nfe_cfop").Rows(0)("optBaseSimplesCOFINS")
                    Case 2
                        wn_indtagimposto = dsNota.Tables("nfe_cfop").Rows(0)("optBaseSubCOFINS")
                End Select

                '########################### COFINS ###################################
                wc_tagenvio = wc_tagenvio & "<COFINS>"
                wc_tagenvio = wc_tagenvio & "<CST_cofins>" & Trim(.Item("P_cofins_cst")) & "</CST_cofins>"

                Select Case wn_indtagimposto
                    Case 1
                        ' Uses the same three-way base choice as PIS, driven by reducaobase and
                        ' reduzPISCOFINS.
                        If Math.Round(.Item("reducaobase"), 2) <> 0 Then

                            If dsNota.Tables("nfe_cfop").Rows(0)("reduzPISCOFINS") = True Then
                                wc_tagenvio = wc_tagenvio & "<vBC_cofins>" & RotinasNFE.retorna_valor_string(.Item("baseicmstotal"), 2) & "</vBC_cofins>"
                            Else
                                wc_tagenvio = wc_tagenvio & "<vBC_cofins>" & RotinasNFE.retorna_valor_string(.Item("totalproduto"), 2) & "</vBC_cofins>"
                            End If

                        Else
                            wc_tagenvio = wc_tagenvio & "<vBC_cofins>" & RotinasNFE.retorna_valor_string(.Item("baseicmstotal"), 2) & "</vBC_cofins>"
                        End If

                        wc_tagenvio = wc_tagenvio & "<pCOFINS>" & RotinasNFE.retorna_valor_string(.Item("P_cofins_aliquota"), 2) & "</pCOFINS>"
                        wc_tagenvio = wc_tagenvio & "<vCOFINS>" & RotinasNFE.retorna_valor_string(.Item("P_cofins_valor"), 2) & "</vCOFINS>"
                    Case 2
                        wc_tagenvio = wc_tagenvio & "<vBC_cofins>0.00</vBC_cofins>"
                        wc_tagenvio = wc_tagenvio & "<pCOFINS>0.00</pCOFINS>"
                        wc_tagenvio = wc_tagenvio & "<vCOFINS>0.00</vCOFINS>"
                    Case 3
                        'NÃO TEM NESTE CASO... MAS PODEMOS MELHORAR
                End Select
                wc_tagenvio = wc_tagenvio & "</COFINS>"
                '########################### COFINS ###################################


                '########################## REFORMA TRIBUTARIA ##########################
                If ativar_reforma(dsNota.Tables("parametros").Rows(0)("fase_reforma_tributaria"), dsNota.Tables("loja").Rows(0)("cod_regime")) Then

                    ' The IBS/CBS block runs only when ativar_reforma accepts the configured phase
                    ' and regime. The base and both totals accumulate even in the no-group case,
                    ' where the zero rates add nothing to the tax totals but the base still grows.
                    wn_baseCalculo = .Item("baseicmstotal")
                    wn_totBASE_Reforma = wn_totBASE_Reforma + wn_baseCalculo


                    ' Each tax is rounded to two places per item before being summed. The invoice
                    ' totals are therefore sums of rounded item values, not a rounding of the
                    ' summed bases.
                    wn_auxreforma1 = Math.Round(wn_baseCalculo * pIBS_calc, 2)

                    wn_totIBS = wn_totIBS + wn_auxreforma1

                    wn_auxreforma2 = Math.Round(wn_baseCalculo * pCBS_calc, 2)

                    wn_totCBS = wn_totCBS + wn_auxreforma2

                    wc_tagenvio = wc_tagenvio & "<IBSCBS>"

                    wc_tagenvio = wc_tagenvio & "<CST>" & cst & "</CST>"
                    wc_tagenvio = wc_tagenvio & "<cClassTrib>" & cclasstrib & "</cClassTrib>"

                    ' When wl_semgruporeforma is True, `<IBSCBS>` carries only CST and cClassTrib.
                    ' The municipal IBS share is always written as zero.
                    If wl_semgruporeforma = False Then
                        wc_tagenvio = wc_tagenvio & "<gIBSCBS>"

                        wc_tagenvio = wc_tagenvio & "<vBC>" & RotinasNFE.retorna_valor_string(wn_baseCalculo, 2) & "</vBC>"
                        wc_tagenvio = wc_tagenvio & "<gIBSUF>"
                        wc_tagenvio = wc_tagenvio & "<pIBSUF>" & RotinasNFE.retorna_valor_string(pIBS, 4) & "</pIBSUF>"
                        wc_tagenvio = wc_tagenvio & "<vIBSUF>" & RotinasNFE.retorna_valor_string(wn_auxreforma1, 2) & "</vIBSUF>"
                        wc_tagenvio = wc_tagenvio & "</gIBSUF>"
                        wc_tagenvio = wc_tagenvio & "<gIBSMun>"
                        wc_tagenvio = wc_tagenvio & "<pIBSMun>0.0000</pIBSMun>"
                        wc_tagenvio = wc_tagenvio & "<vIBSMun>0.00</vIBSMun>"
                        wc_tagenvio = wc_tagenvio & "</gIBSMun>"
                        wc_tagenvio = wc_tagenvio & "<vIBS>" & RotinasNFE.retorna_valor_string(wn_auxreforma1, 2) & "</vIBS>"
                        wc_tagenvio = wc_tagenvio & "<gCBS>"
                        wc_tagenvio = wc_tagenvio & "<pCBS>" & RotinasNFE.retorna_valor_string(pCBS, 4) & "</pCBS>"
                        wc_tagenvio = wc_tagenvio & "<vCBS>" & RotinasNFE.retorna_valor_string(wn_auxreforma2, 2) & "</vCBS>"
                        wc_tagenvio = wc_tagenvio & "</gCBS>"
                        wc_tagenvio = wc_tagenvio & "</gIBSCBS>"
                    End If


                    ' The commented block below shows the output for a 32.90 base with the default
                    ' rates.
                    wc_tagenvio = wc_tagenvio & "</IBSCBS>"

                    '<IBSCBS>
                    '<CST>000</CST>
                    '<cClassTrib>000001</cClassTrib>
                    '<gIBSCBS>
                    '<vBC>32.90</vBC>
                    '<gIBSUF>
                    '<pIBSUF>0.1000</pIBSUF>
                    '<vIBSUF>0.03</vIBSUF>
                    '</gIBSUF>
                    '<gIBSMun>
                    '<pIBSMun>0.0000</pIBSMun>
                    '<vIBSMun>0.00</vIBSMun>
                    '</gIBSMun>
                    '<vIBS>0.03</vIBS>
                    '<gCBS>
                    '<pCBS>0.9000</pCBS>
                    '<vCBS>0.30</vCBS>
                    '</gCBS>
                    '</gIBSCBS>
                    '</IBSCBS>

                End If
                '########################## REFORMA TRIBUTARIA  ##########################

                If wl_interestadualnaocontribuinte = True Then
                    ' The flag is a form-level field set outside this method. The returned
                    ' `<ICMSUFDest>` group sits inside `<imposto>`, after the IBS/CBS block, and
                    ' uses the item's baseicmstotal.
                    wc_tagenvio = wc_tagenvio & retorna_tag_interestadual_naocontribuinte(dsNota.Tables("nfe_cabec").Rows(0)("d_estado"), .Item("baseicmstotal"))
                End If
                '!!############### ICMSUFDEST
                '<ICMSUFDest>
                '    <vBCUFDest>100.00</vBCUFDest>
                '    <pFCPUFDest>2.00</pFCPUFDest>
                '    <pICMSUFDest>18.00</pICMSUFDest>
                '    <pICMSInter>12.00</pICMSInter>
                '    <pICMSInterPart>80.0000</pICMSInterPart>
                '    <vFCPUFDest>2.00</vFCPUFDest>
                '    <vICMSUFDest>2.00</vICMSUFDest>
                '    <vICMSUFRemet>4.00</vICMSUFRemet>
                '</ICMSUFDest>

                wc_tagenvio = wc_tagenvio & "</imposto>"


                '###############################################################

                wc_tagenvio = wc_tagenvio & "<infADProd></infADProd>"
                wc_tagenvio = wc_tagenvio & "</detItem>"

            End With
        Next

        ' The method always returns True. Missing tables, rows or columns surface as exceptions
        ' rather than as a False result.
        wc_tagenvio = wc_tagenvio & "</det>"

        Return True
    End Function

    ''' <summary>
    ''' This is a linear scan of nfe_estados for the first row whose sigla equals the given state.
    ''' It returns that row's column named by wc_variavel, converted to Single, or 0 when no row
    ''' matches or the table is empty.
    ''' </summary>
    Function retorna_valor_fcp(ByVal wc_estado As String, ByVal wc_variavel As String) As Single

        Dim wn_retorno As Single = 0

        For wi As Integer = 0 To dsNota.Tables("nfe_estados").Rows.Count - 1
            With dsNota.Tables("nfe_estados").Rows(wi)
                ' The comparison is plain equality, so the state code must match sigla exactly.
                ' Exit For keeps the first match when there are duplicates.
                If .Item("sigla") = wc_estado Then
                    wn_retorno = .Item(wc_variavel)
                    Exit For
                End If
            End With
        Next
        Return wn_retorno
    End Function
    ''' <summary>
    ''' Returns the `&lt;ICMSUFDest&gt;` XML fragment for one item and, as a side effect, adds its
    ''' computed amounts to wn_totFCB, wn_totdest and wn_totremet.
    ''' </summary>
    Function retorna_tag_interestadual_naocontribuinte(ByVal wc_ufdestino As String, ByVal wn_basecalculo As Single) As String

        '   <pFCPUFDest>2.00</pFCPUFDest>
        '   <pICMSUFDest>18.00</pICMSUFDest>
        '   <pICMSInter>12.00</pICMSInter>
        '   <pICMSInterPart>80.0000</pICMSInterPart>
        '   <vFCPUFDest>2.00</vFCPUFDest>
        '   <vICMSUFDest>2.00</vICMSUFDest>
        '   <vICMSUFRemet>4.00</vICMSUFRemet>

        Dim wc_retorno As String = ""

        Dim wn_pfcpufdest As Single
        Dim wn_picmsufdest As Single
        Dim wn_picmsInterPart As Single
        Dim wn_picmsInter As Single
        Dim wn_vicmsufDest As Single
        Dim wn_vicmsufRemet As Single
        Dim wn_vFCPUFDest As Single
        Dim wn_aliqinter As Single
        Dim wn_basefcp As Single
        ' All three rates come from the destination state's row. A state that is not found yields
        ' zeros, and with zero rates every amount below is 0.00.
        wn_picmsufdest = retorna_valor_fcp(wc_ufdestino, "icmslocal")
        ' The destination share is fixed at 100 percent, so the value computed for the destination
        ' is the full rate difference applied to the base.
        wn_picmsInterPart = 100
        wn_pfcpufdest = retorna_valor_fcp(wc_ufdestino, "fcp")
        wn_picmsInter = retorna_valor_fcp(wc_ufdestino, "icmsinter")


        wn_vicmsufDest = 0

        wn_vicmsufRemet = 0

        wn_basefcp = 0

        wn_basefcp = 0

        ' Worked example: base 100, icmslocal 18, icmsinter 12 and fcp 2 give a difference of 6.
        ' The destination value is then 6.00, the sender value is 0.00 and the FCP value is 2.00.
        wn_aliqinter = wn_picmsufdest - wn_picmsInter

        wn_basefcp = wn_basecalculo

        wn_vicmsufDest = (wn_basefcp * wn_aliqinter) / 100

        ' Applying the share percentage here means any change to wn_picmsInterPart moves value
        ' between the destination and the sender.
        wn_vicmsufDest = (wn_vicmsufDest * wn_picmsInterPart) / 100
        wn_vicmsufDest = Math.Round(wn_vicmsufDest, 2)

        ' The sender value is the rounded full difference minus the destination value. With the
        ' share at 100 it always comes out as 0.
        wn_vicmsufRemet = (wn_basefcp * wn_aliqinter) / 100
        wn_vicmsufRemet = Math.Round(wn_vicmsufRemet, 2)
        wn_vicmsufRemet = wn_vicmsufRemet - wn_vicmsufDest


        ' FCP is computed on the original base with its own rate and rounded separately.
        wn_vFCPUFDest = (wn_basecalculo * wn_pfcpufdest) / 100
        wn_vFCPUFDest = Math.Round(wn_vFCPUFDest, 2)

        wc_retorno = ""
        wc_retorno = wc_retorno & "<ICMSUFDest>"
        'USANDO BASE AJUSTADA
        wc_retorno = wc_retorno & "<vBCUFDest>" & RotinasNFE.retorna_valor_string(wn_basecalculo, 2) & "</vBCUFDest>"
        wc_retorno = wc_retorno & "<vBCFCPUFDest>" & RotinasNFE.retorna_valor_string(wn_basecalculo, 2) & "</vBCFCPUFDest>"
        wc_retorno = wc_retorno & "<pFCPUFDest>" & RotinasNFE.retorna_valor_string(wn_pfcpufdest, 4) & "</pFCPUFDest>"
        wc_retorno = wc_retorno & "<pICMSUFDest>" & RotinasNFE.retorna_valor_string(wn_picmsufdest, 4) & "</pICMSUFDest>"
        wc_retorno = wc_retorno & "<pICMSInter>" & RotinasNFE.retorna_valor_string(wn_picmsInter, 4) & "</pICMSInter>"
        wc_retorno = wc_retorno & "<pICMSInterPart>" & RotinasNFE.retorna_valor_string(wn_picmsInterPart, 4) & "</pICMSInterPart>"
        wc_retorno = wc_retorno & "<vFCPUFDest>" & RotinasNFE.retorna_valor_string(wn_vFCPUFDest, 2) & "</vFCPUFDest>"

        'devemos validar se for devolução... NO XML para finnfe = 4 ENVIAR VVALOR ZERO
        If dsNota.Tables("nfe_cfop").Rows(0)("finNFE") = 4 Then
            ' When finNFE is 4, the tag carries zero, but the total further down still adds the
            ' computed destination value.
            wc_retorno = wc_retorno & "<vICMSUFDest>" & RotinasNFE.retorna_valor_string(0, 2) & "</vICMSUFDest>"
        Else
            'USANDO BASE AJUSTADA
            wc_retorno = wc_retorno & "<vICMSUFDest>" & RotinasNFE.retorna_valor_string(wn_vicmsufDest, 2) & "</vICMSUFDest>"
        End If

        wc_retorno = wc_retorno & "<vICMSUFRemet>" & RotinasNFE.retorna_valor_string(wn_vicmsufRemet, 2) & "</vICMSUFRemet>"
        wc_retorno = wc_retorno & "</ICMSUFDest>"


        ' These are the totals reset at the start of montagem_det. They grow by one item's amounts
        ' on each call.
        wn_totFCB = wn_totFCB + wn_vFCPUFDest
        wn_totdest = wn_totdest + wn_vicmsufDest
        wn_totremet = wn_totremet + wn_vicmsufRemet

        Return wc_retorno

    End Function


End Class
