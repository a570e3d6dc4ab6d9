' Builds an electronic invoice header and its item rows inside a DataSet, from a marketplace order
' already loaded into that same DataSet. preencher_dados_basicos_auto reads the order tables
' (mp_pedido, mp_pedidoitem, mp_canal, loja, mp_parametros, and optionally a CFOP table named by
' the caller) and writes nfe_cabec and nfe_itens. For each item it gets a unit discount from the
' proportional-discount helper. It takes the description from retorna_descricao_item_filho or from
' the parent description, depending on a parameter, and a tax amount from retorna_valor_ibpt. A
' final pass reconciles the rounded item discounts against the order's total discount.
Partial Module automatizacao_status

    ''' <summary>
    ''' Expects nfe_cabec and nfe_itens to be empty, because new rows are addressed by index 0 and
    ''' by the loop counter. If wc_tabelacfop is empty, cod_cfop and natop are left unset. Any
    ''' exception is caught and reported only as a False return, and rows already added stay in
    ''' place.
    ''' </summary>
    Function preencher_dados_basicos_auto(ByVal dsNota As DataSet, wc_tabelacfop As String) As Boolean
        Try

            Dim wc_infcompl As String = ""
            ' The complementary info text is the recipient name, a line break, then the channel
            ' description and the marketplace order id.
            wc_infcompl = "DESTINATARIO: " & dsNota.Tables("mp_pedido").Rows(0).Item("enome")
            wc_infcompl = wc_infcompl & vbNewLine
            wc_infcompl = wc_infcompl & "PEDIDO " & wcp(dsNota.Tables("mp_canal").Rows(0).Item("descricao"), False) & " " & dsNota.Tables("mp_pedido").Rows(0).Item("original_id")




            dsNota.Tables("nfe_cabec").Rows.Add()
            With dsNota.Tables("nfe_cabec").Rows(0)
                .Item("cod_emissor") = dsNota.Tables("loja").Rows(0).Item("codigo")
                .Item("serie") = dsNota.Tables("loja").Rows(0).Item("serie")
                .Item("nota") = 0
                .Item("dtemissao") = Today
                .Item("cod_transportadora") = DBNull.Value
                ' The CFOP code and natureza both come from the first row of the table whose name
                ' the caller passes.
                If wc_tabelacfop <> "" Then .Item("cod_cfop") = dsNota.Tables(wc_tabelacfop).Rows(0).Item("codigo")
                ' The freight mode code depends only on whether the order's freight value is
                ' nonzero.
                If dsNota.Tables("mp_pedido").Rows(0).Item("vlfrete") <> 0 Then
                    .Item("cod_frete") = 0
                Else
                    .Item("cod_frete") = 9
                End If
                .Item("cod_status") = 2
                .Item("transp_indefinido") = True

                If wc_tabelacfop <> "" Then
                    .Item("natop") = dsNota.Tables(wc_tabelacfop).Rows(0).Item("natureza")
                End If
                .Item("d_razaonfe") = wcp(dsNota.Tables("mp_pedido").Rows(0).Item("fnome"), False)
                ' A non-blank fcpf selects the CPF branch and clears CNPJ and IE. Otherwise CNPJ
                ' and IE come from the order and CPF is cleared.
                If Trim(dsNota.Tables("mp_pedido").Rows(0).Item("fcpf")) <> "" Then
                    .Item("d_codpessoa") = 1
                    .Item("d_cpf") = dsNota.Tables("mp_pedido").Rows(0).Item("fcpf")
                    .Item("d_cnpj") = ""
                    .Item("d_ie") = ""
                Else
                    .Item("d_codpessoa") = 2
                    .Item("d_cpf") = ""
                    .Item("d_cnpj") = dsNota.Tables("mp_pedido").Rows(0).Item("cnpj")
                    .Item("d_ie") = dsNota.Tables("mp_pedido").Rows(0).Item("ie")
                End If
                .Item("d_rg") = ""
                .Item("d_cep") = dsNota.Tables("mp_pedido").Rows(0).Item("fcep")
                .Item("d_tipologradouro") = ""
                .Item("d_logradouro") = wcp(dsNota.Tables("mp_pedido").Rows(0).Item("fendereco"), False)
                .Item("d_numero") = wcp(dsNota.Tables("mp_pedido").Rows(0).Item("fnumero"), False)
                .Item("d_complemento") = wcp(dsNota.Tables("mp_pedido").Rows(0).Item("fcomplemento"), False)
                .Item("d_bairro") = wcp(dsNota.Tables("mp_pedido").Rows(0).Item("fbairro"), False)
                .Item("d_cidade") = wcp(dsNota.Tables("mp_pedido").Rows(0).Item("fcidade"), False)
                .Item("d_estado") = dsNota.Tables("mp_pedido").Rows(0).Item("festado")
                .Item("d_email") = ""
                .Item("d_cidadeibge") = dsNota.Tables("mp_pedido").Rows(0).Item("fibge")
                .Item("qtdvolumes") = 1
                .Item("infCpl") = wc_infcompl
                ' Header totals are copied directly from the order, not summed from the item rows
                ' built below.
                .Item("tot_frete") = dsNota.Tables("mp_pedido").Rows(0).Item("vlfrete")
                .Item("tot_desconto") = dsNota.Tables("mp_pedido").Rows(0).Item("vldesconto")
                .Item("tot_produtos") = dsNota.Tables("mp_pedido").Rows(0).Item("vlsubtotal")
                .Item("voutras") = 0
                .Item("tot_nota") = dsNota.Tables("mp_pedido").Rows(0).Item("vltotal")
                .Item("especie") = "CAIXAS"
                .Item("pesol") = 1
                .Item("pesob") = 1
            End With

            'itens
            Dim wn_valorprodutos As Single = dsNota.Tables("mp_pedido").Rows(0).Item("vlsubtotal")
            Dim wn_descontototal As Single = dsNota.Tables("mp_pedido").Rows(0).Item("vldesconto")
            Dim wn_qtdtotal As Integer = 0
            ' Total quantity across all items is computed first, because the per-item discount
            ' helper needs it along with the order subtotal and total discount.
            For i = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
                wn_qtdtotal = wn_qtdtotal + dsNota.Tables("mp_pedidoitem").Rows(i).Item("qtd")
            Next
            Dim wn_qtditem As Integer = 0
            Dim wn_precoitem As Single = 0
            Dim wn_descontoitem As Single = 0
            For i = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
                dsNota.Tables("nfe_itens").Rows.Add()
                ' Rows(i) is the row just added only because nfe_itens started empty and exactly
                ' one row is added per order item.
                With dsNota.Tables("nfe_itens").Rows(i)
                    .Item("codigoproduto") = dsNota.Tables("mp_pedidoitem").Rows(i).Item("sku")
                    If dsNota.Tables("mp_parametros").Rows(0).Item("tipoitemnfe") = "F" Then
                        .Item("descricaoproduto") = retorna_descricao_item_filho(dsNota, i)
                    Else
                        .Item("descricaoproduto") = wcp(dsNota.Tables("mp_pedidoitem").Rows(i).Item("descricaopai"), True)
                    End If
                    .Item("ncm") = dsNota.Tables("mp_pedidoitem").Rows(i).Item("ncm")
                    .Item("unidadeproduto") = wcp(dsNota.Tables("mp_pedidoitem").Rows(i).Item("descricao_unidade"), False)
                    .Item("qtd") = dsNota.Tables("mp_pedidoitem").Rows(i).Item("qtd")
                    .Item("precobruto") = dsNota.Tables("mp_pedidoitem").Rows(i).Item("preco")
                    wn_qtditem = dsNota.Tables("mp_pedidoitem").Rows(i).Item("qtd")
                    wn_precoitem = dsNota.Tables("mp_pedidoitem").Rows(i).Item("preco")
                    ' Net price and line totals are derived from the helper's unit discount and
                    ' rounded to two decimals. For example, price 30.00, unit discount 2.50 and
                    ' qty 2 give precoliquido 27.50, totalproduto 55.00 and totalprodutobruto
                    ' 60.00.
                    wn_descontoitem = retorna_desconto_unitario_proporcional(wn_qtditem, wn_precoitem, wn_valorprodutos, wn_descontototal, wn_qtdtotal)
                    .Item("desconto") = wn_descontoitem
                    .Item("precoliquido") = Math.Round(wn_precoitem - wn_descontoitem, 2)
                    .Item("totalproduto") = Math.Round((wn_precoitem - wn_descontoitem) * wn_qtditem, 2)
                    .Item("totalprodutobruto") = Math.Round((wn_precoitem) * wn_qtditem, 2)


                    If i = 0 And dsNota.Tables("mp_pedido").Rows(0).Item("vloutras") <> 0 Then
                        .Item("voutras") = 0
                    Else
                        .Item("voutras") = 0
                    End If
                    .Item("origemproduto") = 0
                    .Item("reducaobase") = 0
                    ' totalimposto from the order item is passed as a percentage to apply to price
                    ' times quantity.
                    .Item("vl_ibpt") = retorna_valor_ibpt(dsNota.Tables("mp_pedidoitem").Rows(i).Item("preco"), dsNota.Tables("mp_pedidoitem").Rows(i).Item("qtd"), dsNota.Tables("mp_pedidoitem").Rows(i).Item("totalimposto"))
                End With
            Next

            'valida se desconto acertado nos itens
            Dim wn_desctotalitens As Single = 0
            Dim wn2_descontototal As Single = 0
            ' Reconciliation runs only when the order has a discount. The sum of qtd times unit
            ' discount is rounded and compared with the order discount.
            If wn_descontototal <> 0 Then
                For i = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                    With dsNota.Tables("nfe_itens").Rows(i)
                        wn_desctotalitens = wn_desctotalitens + (.Item("qtd") * .Item("desconto"))
                    End With
                Next
                wn_desctotalitens = Math.Round(wn_desctotalitens, 2)
                If wn_desctotalitens <> wn_descontototal Then
                    wn2_descontototal = Math.Round(wn_descontototal - wn_desctotalitens, 2)
                    'se desconto maior do que desconto calculado adiciona ao desconto item, se for menor desconta
                    For i = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                        With dsNota.Tables("nfe_itens").Rows(i)
                            If .Item("qtd") = 1 Then
                                .Item("desconto") = Math.Round(.Item("desconto") + wn2_descontototal, 2)
                                .Item("precoliquido") = Math.Round(.Item("precoliquido") - wn2_descontototal, 2)
                                .Item("totalproduto") = Math.Round(.Item("totalproduto") - wn2_descontototal, 2)
                                Exit For
                            End If
                        End With
                    Next
                End If
            End If

            preencher_dados_basicos_auto = True
        Catch ex As Exception
            preencher_dados_basicos_auto = False
        End Try

    End Function

    ''' <summary>
    ''' Returns price times quantity times percentage/100, rounded to two decimals. For example,
    ''' 50.00 times 2 times 13.45/100 gives 13.45.
    ''' </summary>
    Function retorna_valor_ibpt(wn_preco As Single, wn_qtd As Integer, wn_percentual As Single) As Single
        Dim wn_retorno As Single = 0
        Dim wn_calc As Single = 0

        wn_retorno = wn_preco * wn_qtd
        wn_calc = wn_percentual / 100
        wn_retorno = wn_retorno * wn_calc
        wn_retorno = Math.Round(wn_retorno, 2)
        Return wn_retorno
    End Function


    ''' <summary>
    ''' Joins produtomp, cormp and tamanhonet of the given order item row, each trimmed, with single
    ''' spaces between them.
    ''' </summary>
    Function retorna_descricao_item_filho(dsNota As DataSet, wn_linha As Integer) As String
        Dim wc_retorno As String
        With dsNota.Tables("mp_pedidoitem").Rows(wn_linha)
            wc_retorno = Trim(.Item("produtomp")) & " " & Trim(.Item("cormp")) & " " & Trim(.Item("tamanhonet"))
            ' The outer Trim removes edge spaces left when the first or last part is blank, before
            ' the text goes through wcp.
            wc_retorno = Trim(wc_retorno)
            wc_retorno = wcp(wc_retorno, True)
        End With
        Return wc_retorno

    End Function


End Module
