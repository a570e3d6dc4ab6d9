' Builds the item section of an invoice as markup text appended to the form-level string
' wc_tagenvio, with one detItem for each row of nfe_itens: product data followed by ICMS, IPI,
' PIS, COFINS, optional IBS/CBS and optional destination-state ICMS blocks. Which tax fields
' appear is chosen for each tax from option columns of the first nfe_cfop row, selected by the
' store's cod_regime. montagem_det zeroes the form-level running totals first.
' retorna_tag_interestadual_naocontribuinte, called from its loop, adds destination-state amounts
' to those totals and reads state rates through retorna_valor_fcp, so the totals are reset only by
' a fresh call of montagem_det.
Partial Public Class frmNFE_QG_Emitir
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True once the loop finishes; an exception from a missing table, row or column
    ''' propagates instead. It reads row 0 of nfe_cfop, nfe_cabec, loja and parametros, so each
    ''' needs at least one row, while an empty nfe_itens yields just an empty det element.
    ''' </summary>
    Function montagem_det() As Boolean
        Dim i As Integer
        Dim z As Integer = 1
        Dim wc_ean As String = ""
        Dim dr2 As DataRow
        Dim wn_base As Single
        ' These running totals are form-level fields shared with
        ' retorna_tag_interestadual_naocontribuinte; zeroing them here keeps a second emission
        ' from adding onto the first.
        wn_totFCB = 0
        wn_totdest = 0
        wn_totremet = 0
        wn_totbcst = 0
        wn_totalAproveitaCredito = 0
        wn_auxreforma1 = 0
        wn_auxreforma2 = 0
        wn_totIBS = 0
        wn_totCBS = 0
        wn_totBASE_Reforma = 0

        Dim wn_auxbase As Single = 0
        ' IBS and CBS rates are percentages: 0.1 and 0.9 are written to pIBSUF and pCBS as they
        ' are, and divided by 100 below to get the multipliers 0.001 and 0.009.
        Dim wn_IBS As Single = 0.1
        Dim wn_cbs As Single = 0.9
        Dim wc_cst_reforma As String = "000"
        Dim wc_cclass_reforma As String = "000001" 'alterado conforme solicitado no redmine 3798 #nota39900x
        wl_semgruporeforma = False

        ' For these two CFOP codes the reform rates become zero and wl_semgruporeforma suppresses
        ' the gIBSCBS group, leaving only CST and cClassTrib inside IBSCBS.
        If dsNota.Tables("nfe_cfop").Rows(0)("codigo") = 5152 Or dsNota.Tables("nfe_cfop").Rows(0)("codigo") = 5409 Then
            wn_IBS = 0
            wn_cbs = 0
            wc_cst_reforma = "410"
            wc_cclass_reforma = "410002" 'redmine 3823 -#nota39911
            wl_semgruporeforma = True
        End If



        Dim wn_IBS_rate As Single = wn_IBS / 100
        Dim wn_cbs_rate As Single = wn_cbs / 100
        ' Written once, ahead of the det group, with a fixed value that does not follow the CFOP
        ' branch above.
        wc_tagenvio += "<cClassTrib>000001</cClassTrib>"

        Dim wn_icms As Single = 0
        Dim wn_base_icms As Single = 0

        wc_tagenvio += "<det>"
        For i = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
            Dim dr As DataRow = dsNota.Tables("nfe_itens").Rows(i)
            wc_tagenvio += "<detItem>"
            wc_ean = "SEM GTIN"
            ' EAN falls back to SEM GTIN when the column is null, blank or rejected by
            ' my_isnumeric; the same value feeds both cEAN and cEANTrib.
            If IsDBNull(dr("codEANnota")) = False Then
                If Trim(dr("codEANnota")) <> "" Then
                    If my_isnumeric(dr("codEANnota")) = True Then
                        wc_ean = Trim(dr("codEANnota"))
                    End If
                End If
            End If
            wc_tagenvio += "<prod>"
            wc_tagenvio += "<cProd>" & Trim(dr("codigoproduto")) & "</cProd>"
            wc_tagenvio += "<cEAN>" & wc_ean & "</cEAN>"
            wc_tagenvio += "<xProd>" & wcp(dr("descricaoproduto"), True) & "</xProd>"
            wc_tagenvio += "<NCM>" & Trim(dr("ncm")) & "</NCM>"
            wc_tagenvio += "<EXTIPI></EXTIPI>"
            ' CFOP comes from the invoice header, so every item carries the same code.
            wc_tagenvio += "<CFOP>" & dsNota.Tables("nfe_cabec").Rows(0)("cod_cfop") & "</CFOP>"
            wc_tagenvio += "<uCOM>" & Trim(acentos(dr("unidadeproduto"), True)) & "</uCOM>"
            ' Quantity and value fields are written as zero whatever the item row holds; only the
            ' decimal places differ, four for qCOM and two for the rest.
            wc_tagenvio += "<qCOM>" & retorna_valor_string(0, 4) & "</qCOM>" 'alterado por conta da reforma tributária
            wc_tagenvio += "<vUnCom>" & retorna_valor_string(0, 2) & "</vUnCom>" 'alterado por conta da reforma tributária
            wc_tagenvio += "<vProd>" & retorna_valor_string(0, 2) & "</vProd>" 'alterado por conta da reforma tributária
            wc_tagenvio += "<cEANTrib>" & wc_ean & "</cEANTrib>" 'campo adicionado
            wc_tagenvio += "<uTrib>" & Trim(acentos(dr("unidadeproduto"), True)) & "</uTrib>" 'campo adicionado
            wc_tagenvio += "<qTrib>" & retorna_valor_string(0, 2) & "</qTrib>" 'adicionado por conta da reforma
            wc_tagenvio += "<vUnTrib>" & retorna_valor_string(0, 2) & "</vUnTrib>" 'campo adicionado


            wc_tagenvio += "<vFrete>" & retorna_valor_string(0, 2) & "</vFrete>"
            wc_tagenvio += "<vDesc>" & retorna_valor_string(0, 2) & "</vDesc>"
            wc_tagenvio += "<vOutro_item>" & retorna_valor_string(0, 2) & "</vOutro_item>"
            wc_tagenvio += "<indTot>1</indTot>" 'Inserido 16/09/2014
            wc_tagenvio += "</prod>"
            wc_tagenvio += "<imposto>"
            wc_tagenvio += "<vTotTrib>0.00</vTotTrib>" 'alterado por conta da reforma tributária
            ' Picks the ICMS option from the column matching cod_regime 3, 1 or 2; any other
            ' regime leaves z unassigned by every select in the loop, so it stays at its initial 1
            ' throughout.
            Select Case dsNota.Tables("loja").Rows(0)("cod_regime")
                Case 3
                    z = dsNota.Tables("nfe_cfop").Rows(0)("optBaseNormalICMS")
                Case 1
                    z = dsNota.Tables("nfe_cfop").Rows(0)("optBaseSimplesICMS")
                Case 2
                    z = dsNota.Tables("nfe_cfop").Rows(0)("optBaseSubICMS")
            End Select
            wc_tagenvio += "<ICMS>"
            wc_tagenvio += "<orig>" & dr("origemproduto") & "</orig>"
            wc_tagenvio += "<CST>" & Trim(dr("P_icms_cst")) & "</CST>"
            ' Option 1 writes the stored base, rate and value, option 2 writes zeros, and option 3
            ' or any other value leaves ICMS with only orig and CST. With a reduction, pRedBC is
            ' added and vBC follows modBC; without one, vBC precedes modBC.
            Select Case z
                Case 1  'OBS ALTERADO PARA A FUNCÃO MATH.ROUND 11/03/2021 VALENDO PARA TODAS AS EMISSOES COM CFOP 5101 DEVIDO A ALTERACAO NO CALCULO DE ICMS DE 10/02/2019
                    ' Rounding to two places means a tiny reducaobase such as 0.004 counts as no
                    ' reduction.
                    If Math.Round(dr("reducaobase"), 2) <> 0 Then
                        wc_tagenvio += "<modBC>3</modBC>"
                        wc_tagenvio += "<pRedBC>" & retorna_valor_string(dr("reducaobase"), 2) & "</pRedBC>"
                        wc_tagenvio += "<vBC>" & retorna_valor_string(dr("baseicmstotal"), 2) & "</vBC>"
                        wc_tagenvio += "<pICMS>" & retorna_valor_string(dr("P_icms_aliquota"), 2) & "</pICMS>"
                        wc_tagenvio += "<vICMS_icms>" & retorna_valor_string(dr("P_icms_valor"), 2) & "</vICMS_icms>"
                    Else
                        wc_tagenvio += "<vBC>" & retorna_valor_string(dr("baseicmstotal"), 2) & "</vBC>"
                        wc_tagenvio += "<modBC>3</modBC>"
                        wc_tagenvio += "<pICMS>" & retorna_valor_string(dr("P_icms_aliquota"), 2) & "</pICMS>"
                        wc_tagenvio += "<vICMS_icms>" & retorna_valor_string(dr("P_icms_valor"), 2) & "</vICMS_icms>"
                    End If
                Case 2
                    wc_tagenvio += "<modBC>3</modBC>"
                    wc_tagenvio += "<vBC>0.00</vBC>"
                    wc_tagenvio += "<pICMS>0.00</pICMS>"
                    wc_tagenvio += "<vICMS_icms>0.00</vICMS_icms>"
                Case 3
            End Select

            ' Credit fields are added to every item whenever nfe_cfopaproveitacredito has any row,
            ' using only the first row's rate. Example: totalproduto 200.00 at aliquota 1.5 gives
            ' 3.00, which is also added to wn_totalAproveitaCredito.
            If dsNota.Tables("nfe_cfopaproveitacredito").Rows.Count <> 0 Then
                Dim wn_valor, wn_aliq As Single
                wn_valor = 0
                wn_aliq = dsNota.Tables("nfe_cfopaproveitacredito").Rows(0)("aliquota")
                wn_valor = dr("totalproduto") * wn_aliq / 100
                wn_valor = Math.Round(wn_valor, 2)
                wc_tagenvio += "<pCredSN>" & retorna_valor_string(wn_aliq, 2) & "</pCredSN>"
                wc_tagenvio += "<vCredICMSSN>" & retorna_valor_string(wn_valor, 2) & "</vCredICMSSN>"
                wn_totalAproveitaCredito += wn_valor
            End If

            wc_tagenvio += "</ICMS>"

            ' Same regime lookup as for ICMS, now reading the IPI option.
            Select Case dsNota.Tables("loja").Rows(0)("cod_regime")
                Case 3
                    z = dsNota.Tables("nfe_cfop").Rows(0)("optBaseNormalIPI")
                Case 1
                    z = dsNota.Tables("nfe_cfop").Rows(0)("optBaseSimplesIPI")
                Case 2
                    z = dsNota.Tables("nfe_cfop").Rows(0)("optBaseSubIPI")
            End Select

            ' Option 1 uses totalproduto as the IPI base with the stored rate and value; 2 writes
            ' zero base and value without a rate; 4 writes only the CST; 3 and any other value
            ' emit no IPI element.
            Select Case z
                Case 1 'ipi
                    wc_tagenvio += "<IPI>"
                    wc_tagenvio += "<cEnq>999</cEnq>"
                    wc_tagenvio += "<CSTIPI>"
                    wc_tagenvio += "<CST_IPI>" & Trim(dr("P_ipi_cst")) & "</CST_IPI>"
                    wc_tagenvio += "<vBC_IPI>" & retorna_valor_string(dr("totalproduto"), 2) & "</vBC_IPI>"
                    wc_tagenvio += "<pIPI>" & retorna_valor_string(dr("P_ipi_aliquota"), 2) & "</pIPI>"
                    wc_tagenvio += "<vIPI>" & retorna_valor_string(dr("P_ipi_valor"), 2) & "</vIPI>"
                    wc_tagenvio += "</CSTIPI>"
                    wc_tagenvio += "</IPI>"
                Case 2
                    wc_tagenvio += "<IPI>"
                    wc_tagenvio += "<cEnq>999</cEnq>"
                    wc_tagenvio += "<CSTIPI>"
                    wc_tagenvio += "<CST_ipi>" & Trim(dr("P_ipi_cst")) & "</CST_ipi>"
                    wc_tagenvio += "<vBC_ipi>0.00</vBC_ipi>"
                    wc_tagenvio += "<vIPI>0.00</vIPI>"
                    wc_tagenvio += "</CSTIPI>"
                    wc_tagenvio += "</IPI>"
                Case 3
                Case 4
                    wc_tagenvio += "<IPI>"
                    wc_tagenvio += "<cEnq>999</cEnq>"
                    wc_tagenvio += "<CSTIPI>"
                    wc_tagenvio += "<CST_ipi>" & Trim(dr("P_ipi_cst")) & "</CST_ipi>"
                    wc_tagenvio += "</CSTIPI>"
                    wc_tagenvio += "</IPI>"
            End Select


            Select Case dsNota.Tables("loja").Rows(0)("cod_regime")
                Case 3
                    z = dsNota.Tables("nfe_cfop").Rows(0)("optBaseNormalPIS")
                Case 1
                    z = dsNota.Tables("nfe_cfop").Rows(0)("optBaseSimplesPIS")
                Case 2
                    z = dsNota.Tables("nfe_cfop").Rows(0)("optBaseSubPIS")
            End Select
            ' The PIS element and its CST are always written; the option only decides which
            ' amounts follow.
            wc_tagenvio += "<PIS>"
            wc_tagenvio += "<CST_pis>" & Trim(dr("P_pis_cst")) & "</CST_pis>"
            Select Case z
                Case 1  'OBS ALTERADO PARA A FUNCÃO MATH.ROUND 11/03/2021 VALENDO PARA TODAS AS EMISSOES COM CFOP 5101 DEVIDO A ALTERACAO NO CALCULO DE PIS DE 10/02/2019
                    ' With a reduction and reduzPISCOFINS set, the reduced baseicmstotal is the
                    ' base; with a reduction but the flag off, the full totalproduto; with no
                    ' reduction, baseicmstotal. Example: totalproduto 100.00 reduced to
                    ' baseicmstotal 80.00 gives 80.00 when the flag is set, else 100.00.
                    If Math.Round(dr("reducaobase"), 2) <> 0 Then
                        If dsNota.Tables("nfe_cfop").Rows(0)("reduzPISCOFINS") = True Then
                            wc_tagenvio += "<vBC_pis>" & retorna_valor_string(dr("baseicmstotal"), 2) & "</vBC_pis>"
                        Else
                            wc_tagenvio += "<vBC_pis>" & retorna_valor_string(dr("totalproduto"), 2) & "</vBC_pis>"
                        End If

                    Else
                        wc_tagenvio += "<vBC_pis>" & retorna_valor_string(dr("baseicmstotal"), 2) & "</vBC_pis>"
                    End If

                    wc_tagenvio += "<pPIS>" & retorna_valor_string(dr("P_pis_aliquota"), 2) & "</pPIS>"
                    wc_tagenvio += "<vPIS>" & retorna_valor_string(dr("P_pis_valor"), 2) & "</vPIS>"
                Case 2
                    wc_tagenvio += "<vBC_pis>0.00</vBC_pis>"
                    wc_tagenvio += "<pPIS>0.00</pPIS>"
                    wc_tagenvio += "<vPIS>0.00</vPIS>"
                Case 3
            End Select
            wc_tagenvio += "</PIS>"

            Select Case dsNota.Tables("loja").Rows(0)("cod_regime")
                Case 3
                    z = dsNota.Tables("nfe_cfop").Rows(0)("optBaseNormalCOFINS")
                Case 1
                    z = dsNota.Tables("nfe_cfop").Rows(0)("optBaseSimplesCOFINS")
                Case 2
                    z = dsNota.Tables("nfe_cfop").Rows(0)("optBaseSubCOFINS")
            End Select
            ' COFINS mirrors the PIS logic field for field, with its own option columns and stored
            ' rate and value.
            wc_tagenvio += "<COFINS>"
            wc_tagenvio += "<CST_cofins>" & Trim(dr("P_cofins_cst")) & "</CST_cofins>"
            Select Case z
                Case 1  'OBS ALTERADO PARA A FUNCÃO MATH.ROUND 11/03/2021 VALENDO PARA TODAS AS EMISSOES COM CFOP 5101 DEVIDO A ALTERACAO NO CALCULO DE COFINS DE 10/02/2019
                    If Math.Round(dr("reducaobase"), 2) <> 0 Then
                        If dsNota.Tables("nfe_cfop").Rows(0)("reduzPISCOFINS") = True Then
                            wc_tagenvio += "<vBC_cofins>" & retorna_valor_string(dr("baseicmstotal"), 2) & "</vBC_cofins>"
                        Else
                            wc_tagenvio += "<vBC_cofins>" & retorna_valor_string(dr("totalproduto"), 2) & "</vBC_cofins>"
                        End If
                    Else
                        wc_tagenvio += "<vBC_cofins>" & retorna_valor_string(dr("baseicmstotal"), 2) & "</vBC_cofins>"
                    End If

                    wc_tagenvio += "<pCOFINS>" & retorna_valor_string(dr("P_cofins_aliquota"), 2) & "</pCOFINS>"
                    wc_tagenvio += "<vCOFINS>" & retorna_valor_string(dr("P_cofins_valor"), 2) & "</vCOFINS>"
                Case 2
                    wc_tagenvio += "<vBC_cofins>0.00</vBC_cofins>"
                    wc_tagenvio += "<pCOFINS>0.00</pCOFINS>"
                    wc_tagenvio += "<vCOFINS>0.00</vCOFINS>"
                Case 3
            End Select
            wc_tagenvio += "</COFINS>"

            ' ativar_reforma decides from the phase parameter and the store regime whether any
            ' IBS/CBS element is emitted for the item.
            If ativar_reforma(dsNota.Tables("parametros").Rows(0)("fase_reforma_tributaria"), dsNota.Tables("loja").Rows(0)("cod_regime")) Then

                ' The reform base is the item's ICMS base, not totalproduto.
                wn_base = dr("baseicmstotal")  'alterado pelo redmine 4142 -#nota43030 continua normal -#nota43039 deve ser 1,61

                ' Totals grow even when the group is suppressed; then the rates are zero, so only
                ' wn_totBASE_Reforma increases. Each item is rounded before summing, e.g. base
                ' 100.00 gives IBS 0.10 and CBS 0.90.
                wn_totBASE_Reforma += wn_base
                wn_auxreforma1 = Math.Round(wn_base * wn_IBS_rate, 2)
                wn_totIBS += wn_auxreforma1

                wn_auxreforma2 = Math.Round(wn_base * wn_cbs_rate, 2)
                wn_totCBS += wn_auxreforma2

                wc_tagenvio += "<IBSCBS>"
                wc_tagenvio += "<CST>" & wc_cst_reforma & "</CST>"
                wc_tagenvio += "<cClassTrib>" & wc_cclass_reforma & "</cClassTrib>"
                If wl_semgruporeforma = False Then

                    wc_tagenvio += "<gIBSCBS>"

                    wc_tagenvio += "<vBC>" & retorna_valor_string(wn_base, 2) & "</vBC>"

                    wc_tagenvio += "<gIBSUF>"
                    wc_tagenvio += "<pIBSUF>" & retorna_valor_string(wn_IBS, 4) & "</pIBSUF>"
                    wc_tagenvio += "<vIBSUF>" & retorna_valor_string(wn_auxreforma1, 2) & "</vIBSUF>"
                    wc_tagenvio += "</gIBSUF>"

                    wc_tagenvio += "<gIBSMun>"
                    ' Municipal IBS is always written as zero rate and zero value.
                    wc_tagenvio += "<pIBSMun>0.0000</pIBSMun>"
                    wc_tagenvio += "<vIBSMun>0.00</vIBSMun>"
                    wc_tagenvio += "</gIBSMun>"

                    wc_tagenvio += "<vIBS>" & retorna_valor_string(wn_auxreforma1, 2) & "</vIBS>"

                    wc_tagenvio += "<gCBS>"
                    wc_tagenvio += "<pCBS>" & retorna_valor_string(wn_cbs, 4) & "</pCBS>"
                    wc_tagenvio += "<vCBS>" & retorna_valor_string(wn_auxreforma2, 2) & "</vCBS>"
                    wc_tagenvio += "</gCBS>"

                    wc_tagenvio += "</gIBSCBS>"

                End If


                wc_tagenvio += "</IBSCBS>"
            End If
            ' The destination-state block is appended to each item while the form flag is set, and
            ' its amounts also go into the form totals.
            If wl_interestadualnaocontribuinte = True Then
                wc_tagenvio += retorna_tag_interestadual_naocontribuinte(dsNota.Tables("nfe_cabec").Rows(0)("d_estado"), dr("baseicmstotal"))
            End If
            wc_tagenvio += "</imposto>"
            wc_tagenvio += "<infADProd></infADProd>" 'alterado por conta da reforma tributária
            wc_tagenvio += "</detItem>"
            dr = Nothing
        Next
        wc_tagenvio += "</det>"
        montagem_det = True
    End Function
    ''' <summary>
    ''' Searches nfe_estados in order for the first row whose sigla equals wc_estado and returns
    ''' column wc_variavel of that row converted to Single, or 0 when no state matches. The column
    ''' name must exist or the indexing throws.
    ''' </summary>
    Public Function retorna_valor_fcp(wc_estado As String, wc_variavel As String) As Single
        Dim i As Integer
        Dim dr As DataRow
        retorna_valor_fcp = 0
        For i = 0 To dsNota.Tables("nfe_estados").Rows.Count - 1
            dr = dsNota.Tables("nfe_estados").Rows(i)
            If dr("sigla") = wc_estado Then
                retorna_valor_fcp = dr(wc_variavel)
                Exit For
            End If
            dr = Nothing
        Next
    End Function

    ''' <summary>
    ''' Builds the ICMSUFDest block for one item from the destination state's local, interstate and
    ''' FCP rates, and adds the computed amounts to wn_totFCB, wn_totdest and wn_totremet.
    ''' </summary>
    Public Function retorna_tag_interestadual_naocontribuinte(wc_ufdestino As String, wn_basecalculo As Single) As String
        Dim wn_pICMSUFdest As Single
        Dim wn_pICMSinter, wn_pICMSinterpart As Single
        Dim wn_basecalc, wn_bcfcp_uf_dest, wn_pfcp_uf_dest As Single
        Dim wn_difal, wn_vICMSUFdest, wn_vICMSUfremet, wn_vfcpufdest As Single
        retorna_tag_interestadual_naocontribuinte = ""
        wn_pICMSUFdest = retorna_valor_fcp(wc_ufdestino, "icmslocal")
        ' With the destination share fixed at 100 percent, the whole difference goes to the
        ' destination and the sender amount works out to zero. Example: base 1000.00, icmslocal
        ' 18, icmsinter 12, fcp 2 gives difference 6, vICMSUFDest 60.00, vICMSUFRemet 60.00 -
        ' 60.00 = 0.00 and vFCPUFDest 20.00.
        wn_pICMSinterpart = 100
        wn_pfcp_uf_dest = retorna_valor_fcp(wc_ufdestino, "fcp")
        wn_pICMSinter = retorna_valor_fcp(wc_ufdestino, "icmsinter")
        wn_vICMSUFdest = 0
        wn_vICMSUfremet = 0
        wn_difal = 0
        wn_basecalc = 0
        wn_bcfcp_uf_dest = 0
        wn_vfcpufdest = 0
        ' A destination rate below the interstate rate makes the difference, and with it the
        ' destination ICMS amount, negative.
        wn_difal = wn_pICMSUFdest - wn_pICMSinter
        wn_basecalc = wn_basecalculo
        wn_vICMSUFdest = wn_basecalc * wn_difal / 100
        wn_vICMSUFdest = wn_vICMSUFdest * wn_pICMSinterpart / 100
        wn_vICMSUFdest = Math.Round(wn_vICMSUFdest, 2)
        wn_vICMSUfremet = wn_basecalc * wn_difal / 100
        wn_vICMSUfremet = Math.Round(wn_vICMSUfremet, 2)
        wn_vICMSUfremet -= wn_vICMSUFdest
        wn_vfcpufdest = wn_basecalc * wn_pfcp_uf_dest / 100
        wn_vfcpufdest = Math.Round(wn_vfcpufdest, 2)
        retorna_tag_interestadual_naocontribuinte = ""
        retorna_tag_interestadual_naocontribuinte += "<ICMSUFDest>"
        retorna_tag_interestadual_naocontribuinte += "<vBCUFDest>" & retorna_valor_string(wn_basecalculo, 2) & "</vBCUFDest>"
        ' The FCP base reuses the same item base as vBCUFDest.
        retorna_tag_interestadual_naocontribuinte += "<vBCFCPUFDest>" & retorna_valor_string(wn_basecalculo, 2) & "</vBCFCPUFDest>"
        retorna_tag_interestadual_naocontribuinte += "<pFCPUFDest>" & retorna_valor_string(wn_pfcp_uf_dest, 4) & "</pFCPUFDest>"
        retorna_tag_interestadual_naocontribuinte += "<pICMSUFDest>" & retorna_valor_string(wn_pICMSUFdest, 4) & "</pICMSUFDest>"
        retorna_tag_interestadual_naocontribuinte += "<pICMSInter>" & retorna_valor_string(wn_pICMSinter, 4) & "</pICMSInter>"
        retorna_tag_interestadual_naocontribuinte += "<pICMSInterPart>" & retorna_valor_string(wn_pICMSinterpart, 4) & "</pICMSInterPart>"
        retorna_tag_interestadual_naocontribuinte += "<vFCPUFDest>" & retorna_valor_string(wn_vfcpufdest, 2) & "</vFCPUFDest>"
        ' When finNFE is 4 the tag shows zero, yet wn_totdest below still adds the computed value.
        If dsNota.Tables("nfe_cfop").Rows(0)("finNFE") = 4 Then
            retorna_tag_interestadual_naocontribuinte += "<vICMSUFDest>" & retorna_valor_string(0, 2) & "</vICMSUFDest>"
        Else
            retorna_tag_interestadual_naocontribuinte += "<vICMSUFDest>" & retorna_valor_string(wn_vICMSUFdest, 2) & "</vICMSUFDest>"
        End If
        retorna_tag_interestadual_naocontribuinte += "<vICMSUFRemet>" & retorna_valor_string(wn_vICMSUfremet, 2) & "</vICMSUFRemet>"
        retorna_tag_interestadual_naocontribuinte += "</ICMSUFDest>"
        wn_totFCB += wn_vfcpufdest
        wn_totdest += wn_vICMSUFdest
        wn_totremet += wn_vICMSUfremet
    End Function
End Class
