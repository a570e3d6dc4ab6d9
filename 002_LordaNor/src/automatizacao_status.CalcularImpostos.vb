Partial Module automatizacao_status

    ' Impostos dos itens e totais da nota montada pela emissão automática (mesma regra da emissão pela tela).
    ' Colunas da tabela de CFOP por regime: N_ lucro presumido (3), S_ simples nacional (1), Sub_ (2).
    Public Function calcular_impostos_auto(ByVal dsNota As DataSet, ByVal wc_tabelacfop As String) As Boolean
        Try
            Dim wn_total_icms As Single = 0
            Dim wn_base As Single = 0
            Dim wn_aliquota As Single = 0
            Dim wn_total_baseicms As Single = 0
            Dim wn_aliquotaicms As Single = 0
            ' The regime, and below the CFOP rates, come only from the first row of "loja" and of
            ' the chosen CFOP table.
            Dim wn_regime As Integer = dsNota.Tables("loja").Rows(0).Item("cod_regime")
            Dim rCfop As DataRow = dsNota.Tables(wc_tabelacfop).Rows(0)
            Dim wc_p As String = ""
            ' Any regime other than 1, 2 or 3 leaves wc_p empty. Items then get only their ICMS
            ' bases, and their tax columns keep whatever they held.
            Select Case wn_regime
                Case 3
                    wc_p = "N_"
                Case 1
                    wc_p = "S_"
                Case 2
                    wc_p = "Sub_"
            End Select

            Dim icont As Integer = 0
            For icont = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                With dsNota.Tables("nfe_itens").Rows(icont)
                    .Item("baseicmsunitario") = .Item("precoliquido")
                    ' O frete entra na base de ICMS do primeiro item.
                    If icont = 0 And dsNota.Tables("mp_pedido").Rows(0)("vlfrete") <> 0 Then
                        .Item("baseicmstotal") = .Item("totalproduto") + dsNota.Tables("mp_pedido").Rows(0)("vlfrete")
                    Else
                        .Item("baseicmstotal") = .Item("totalproduto")
                    End If
                    ' The rate depends only on the note, the CFOP table and the order's state, not
                    ' on the item, so every item receives the same value.
                    wn_aliquotaicms = devolve_aliquota_icms_auto(dsNota, wc_tabelacfop, dsNota.Tables("mp_pedido").Rows(0)("festado"))
                    If wc_p <> "" Then
                        ' ICMS: no simples sobre o total do produto; nos demais sobre a base com frete.
                        .Item("P_icms_aliquota") = wn_aliquotaicms
                        .Item("P_icms_cst") = rCfop(wc_p & "icms_cst")
                        wn_aliquota = wn_aliquotaicms
                        If wn_regime = 1 Then
                            ' With totalproduto 100, freight 10 on the first item and a rate of
                            ' 18, the simples regime gives 100 * 18 / 100 = 18. Other regimes give
                            ' 110 * 18 / 100 = 19.8.
                            wn_base = .Item("totalproduto") * wn_aliquota / 100
                        Else
                            wn_base = .Item("baseicmstotal") * wn_aliquota / 100
                        End If
                        wn_base = RotinasNFE.truncar(wn_base)
                        .Item("P_icms_valor") = wn_base
                        ' This is set to the current item's ICMS, not added to a running total. It
                        ' feeds that item's PIS and COFINS base below.
                        wn_total_icms = wn_base

                        ' IPI: no simples sobre a base com frete e sem CST de redução.
                        .Item("P_ipi_aliquota") = rCfop(wc_p & "ipi_aliquota")
                        If wn_regime <> 1 And .Item("reducaobase") <> 0 Then
                            .Item("P_ipi_cst") = rCfop(wc_p & "ipi_cstreducao")
                        Else
                            .Item("P_ipi_cst") = rCfop(wc_p & "ipi_cst")
                        End If
                        wn_aliquota = rCfop(wc_p & "ipi_aliquota")
                        If wn_regime = 1 Then
                            ' IPI reverses the ICMS choice. In the same example, simples uses 110
                            ' * rate and other regimes use 100 * rate.
                            wn_base = .Item("baseicmstotal") * wn_aliquota / 100
                        Else
                            wn_base = .Item("totalproduto") * wn_aliquota / 100
                        End If
                        wn_base = RotinasNFE.truncar(wn_base)
                        .Item("P_ipi_valor") = wn_base

                        .Item("P_pis_aliquota") = rCfop(wc_p & "pis_aliquota")
                        wn_aliquota = rCfop(wc_p & "pis_aliquota")
                        .Item("P_pis_cst") = rCfop(wc_p & "pis_cst")
                        ' The PIS base comes from the whole CFOP table together with the regime,
                        ' this item's ICMS, both item totals and the reduction flag. The COFINS
                        ' base below repeats the same call with the same arguments.
                        wn_total_baseicms = NFeRotinas.retorna_BC_PIS_COFINS(dsNota.Tables(wc_tabelacfop), wn_regime, wn_total_icms, .Item("baseicmstotal"), .Item("totalproduto"), .Item("reducaobase"))
                        wn_base = wn_total_baseicms * wn_aliquota / 100
                        wn_base = RotinasNFE.truncar(wn_base)
                        .Item("P_pis_valor") = wn_base

                        .Item("P_cofins_aliquota") = rCfop(wc_p & "cofins_aliquota")
                        wn_aliquota = rCfop(wc_p & "cofins_aliquota")
                        .Item("P_cofins_cst") = rCfop(wc_p & "cofins_cst")
                        wn_total_baseicms = NFeRotinas.retorna_BC_PIS_COFINS(dsNota.Tables(wc_tabelacfop), wn_regime, wn_total_icms, .Item("baseicmstotal"), .Item("totalproduto"), .Item("reducaobase"))
                        wn_base = wn_total_baseicms * wn_aliquota / 100
                        wn_base = RotinasNFE.truncar(wn_base)
                        .Item("P_cofins_valor") = wn_base
                    End If
                End With
            Next
            ' Marks the recalculated item rows as unchanged, so the new values look like the
            ' original state of the table.
            dsNota.Tables("nfe_itens").AcceptChanges()

            Dim wn_tot_nota As Single = 0
            Dim wn_desconto As Single = 0
            Dim wn_tot_produtos As Single = 0
            Dim wn_tot_produtos_bruto As Single = 0
            Dim wn_tot_bc As Single = 0
            Dim wn_tot_icms As Single = 0
            Dim wn_tot_ipi As Single = 0
            Dim wn_tot_pis As Single = 0
            Dim wn_tot_cofins As Single = 0
            Dim wn_voutras As Single = 0
            Dim wn_ibpt As Single = 0
            For icont = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                With dsNota.Tables("nfe_itens").Rows(icont)
                    ' The discount is stored per unit, so it is multiplied by the quantity. A unit
                    ' discount of 2.5 on 4 units adds 10.
                    wn_desconto = wn_desconto + (.Item("desconto") * .Item("qtd"))
                    wn_tot_produtos = wn_tot_produtos + .Item("totalproduto")
                    wn_tot_produtos_bruto = wn_tot_produtos_bruto + .Item("totalprodutobruto")
                    wn_tot_bc = wn_tot_bc + .Item("baseicmstotal")
                    ' Each item tax is rounded to 2 decimals before it is summed, so the header
                    ' totals match the sum of the rounded item values.
                    wn_tot_icms = wn_tot_icms + Math.Round(.Item("P_icms_valor"), 2)
                    wn_tot_ipi = wn_tot_ipi + Math.Round(.Item("P_ipi_valor"), 2)
                    wn_tot_pis = wn_tot_pis + Math.Round(.Item("P_pis_valor"), 2)
                    wn_tot_cofins = wn_tot_cofins + Math.Round(.Item("P_cofins_valor"), 2)
                    wn_ibpt = wn_ibpt + Math.Round(.Item("vl_ibpt"), 2)
                End With
            Next
            ' Only products, header freight, IPI and voutras (always 0 here) make up the note
            ' total. ICMS, PIS and COFINS are not added. For example, 200 + 15 + 10 = 225.
            wn_tot_nota = wn_tot_produtos + dsNota.Tables("nfe_cabec").Rows(0)("tot_frete") + wn_tot_ipi + wn_voutras
            With dsNota.Tables("nfe_cabec").Rows(0)
                .Item("tot_desconto") = wn_desconto
                ' tot_produtos takes the gross product total, while tot_nota above is built from
                ' the net totalproduto.
                .Item("tot_produtos") = wn_tot_produtos_bruto
                .Item("tot_bc") = wn_tot_bc
                .Item("tot_icms") = Math.Round(wn_tot_icms, 2)
                .Item("tot_ipi") = Math.Round(wn_tot_ipi, 2)
                .Item("tot_pis") = Math.Round(wn_tot_pis, 2)
                .Item("tot_cofins") = Math.Round(wn_tot_cofins, 2)
                .Item("tot_nota") = wn_tot_nota
                .Item("voutras") = wn_voutras
                .Item("tot_ibpt") = wn_ibpt
            End With
            dsNota.Tables("nfe_cabec").AcceptChanges()
            Return True
        Catch ex As Exception
            ' Any exception yields False without reporting the error. Item rows processed before
            ' the failure keep their new values.
            Return False
        End Try
    End Function

    ' Alíquota de ICMS: da tabela de estados (nfe_estados) quando o CFOP manda usá-la, senão a do CFOP.
    Public Function devolve_aliquota_icms_auto(ByVal dsNota As DataSet, ByVal wc_tabelacfop As String, ByVal wc_estado As String) As Single
        Dim wn_valoricms As Single = 0
        Try
            Dim rCfop As DataRow = dsNota.Tables(wc_tabelacfop).Rows(0)
            Dim wc_opcao As String = ""
            Dim wc_p As String = ""
            ' The regime codes map as in calcular_impostos_auto. Each regime also has its own
            ' column flag that decides whether the state table is used.
            Select Case dsNota.Tables("loja").Rows(0).Item("cod_regime")
                Case 3
                    wc_opcao = "optICMSTabelaNormal"
                    wc_p = "N_"
                Case 1
                    wc_opcao = "optICMSTabelaSimples"
                    wc_p = "S_"
                Case 2
                    wc_opcao = "optICMSTabelaSub"
                    wc_p = "Sub_"
            End Select
            ' An unrecognised regime returns a rate of 0.
            If wc_p <> "" Then
                ' A flag of 1 takes the rate from nfe_estados, matched by the state code in sigla.
                ' Return CFOPs read the icmsdevolucao column instead of icms.
                If rCfop(wc_opcao) = 1 Then
                    If rCfop("devolucao") = True Then
                        wn_valoricms = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icmsdevolucao", wc_estado)
                    Else
                        wn_valoricms = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icms", wc_estado)
                    End If
                Else
                    wn_valoricms = rCfop(wc_p & "icms_aliquota")
                End If
            End If
        Catch ex As Exception
            ' Any failure, such as a missing table or column, returns a rate of 0. The caller then
            ' computes 0 ICMS for the item.
            wn_valoricms = 0
        End Try
        Return wn_valoricms
    End Function

End Module
