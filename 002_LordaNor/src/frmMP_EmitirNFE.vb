''' <summary>
''' Builds and records the invoice for one marketplace order. On load it fetches a DataSet for
''' stMarketPlace.codpedido, picks the issuing store and the CFOP table, and fills the nfe_cabec and
''' nfe_itens tables with prorated discounts. It then computes taxes and totals, and each step
''' depends on what the previous one left in dsNota. Nearly every method shares dsNota and
''' wc_tabelacfop and reads only Rows(0) of loja, mp_pedido, mp_parametros and the CFOP table. On
''' confirmation grava_nfe_lordanor sends dsNota with a sale DataSet from criar_ds_venda to the
''' server, and for tipofatura "N" the note is then emitted and the next order status is chosen.
''' </summary>
Public Class frmMP_EmitirNFE
    ''' <summary>
    ''' carrega_dataset replaces this whole with whatever the service returns, so its tables and
    ''' columns come from the server. Later steps add rows to its nfe_cabec and nfe_itens tables by
    ''' index, so those tables must arrive empty.
    ''' </summary>
    Public dsNota As New DataSet
    ''' <summary>
    ''' Holds the name of the dsNota table whose Rows(0) supplies cod_cfop, natureza, CSTs and
    ''' rates: nfe_cfopdentro, nfe_cfopfora, nfe_cfopdentrost or nfe_cfopforast. Only
    ''' verificar_tipo_cfop sets it, and it must be set before preencher_dados_basicos,
    ''' calcular_impostos or devolve_aliquota_icms run.
    ''' </summary>
    Dim wc_tabelacfop As String = ""

    Private Sub frmMP_EmitirNFE_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' tipofatura "N" means a real NF-e is issued, so the issuing store frame is shown. Any
        ' other value only confirms the order, and the caption then depends on whether operacao is
        ' "V".
        If stMarketPlace.tipofatura = "N" Then
            Text = "Emitir NF-e do Pedido"
            navSelecionar.Caption = "Emitir"
            fraLojaEmissora.Visible = True
        Else
            If stMarketPlace.operacao = "V" Then
                Text = "Utilizar Declaração de Conteúdo"
            Else
                Text = "Confirmar produtos prontos para envio"
            End If
            navSelecionar.Caption = "Confirmar"
            fraLojaEmissora.Visible = False
        End If

        ' Each step below runs only while erros is still False, so the first failing check stops
        ' the chain. The failing step has already shown its own message.
        Dim erros As Boolean = False

        ' grava_nfe_lordanor takes the server's note code only while codnota is 0, so it must be
        ' reset for each order opened here.
        stNFE.codnota = 0

        If carrega_dataset() = False Then
            erros = True
        End If

        If erros = False Then
            ' criar_ds_venda later reads comissao from vendedor Rows(0). An order whose channel
            ' has no vendor row is therefore rejected here, before anything is built.
            If dsNota.Tables("vendedor").Rows.Count = 0 Then
                mensagem("Atenção!", "Não foi configurado o vendedor para este canal de vendas. Faça a configuração para o canal: " & dsNota.Tables("mp_canal").Rows(0)("descricao") & ".")
                erros = True
            End If
        End If

        If erros = False Then
            ' This first choice uses loja Rows(0), which is the final emitter only when a single
            ' store came back. After the user narrows the list, the choice is made again.
            If verificar_tipo_cfop() = False Then
                erros = True
            End If
        End If

        If erros = False Then
            If stMarketPlace.tipofatura = "N" Then
                'Se existir mais de uma loja em nota
                If dsNota.Tables("loja").Rows.Count > 1 Then
                    stNFE.codemissor = 0
                    frmMP_emissorlista.ShowDialog()
                    If stNFE.codemissor = 0 Then
                        erros = True
                    Else
                        ' After eliminar_lojas_emissoras only the chosen store remains, as loja
                        ' Rows(0), which is what every later step reads. Its estado may differ
                        ' from the first store's, so the CFOP table is chosen again.
                        eliminar_lojas_emissoras(stNFE.codemissor)
                        If verificar_tipo_cfop() = False Then
                            erros = True
                        End If
                    End If
                End If
            Else

            End If
        End If

        If erros = False Then
            ' calcular_impostos needs the header and item rows that preencher_dados_basicos adds,
            ' so it runs only after that succeeds.
            If preencher_dados_basicos() Then
                If calcular_impostos() Then
                    lblDestinatario.Text = dsNota.Tables("nfe_cabec").Rows(0)("d_razaonfe")
                    lblNatureza.Text = dsNota.Tables("nfe_cabec").Rows(0)("natop")
                    ' The emitter label comes from find_dataset over the loja table, keyed by
                    ' codigo against the header's cod_emissor.
                    lblEmissor.Text = find_dataset(dsNota.Tables("loja"), "codigo", "fantasia", dsNota.Tables("nfe_cabec").Rows(0)("cod_emissor"))
                    ' The tot_nota shown here is the value rewritten by calcular_impostos (net
                    ' products plus freight and IPI). It is not the order's vltotal, which was
                    ' stored first.
                    lblValorNota.Text = "R$ " + Format(dsNota.Tables("nfe_cabec").Rows(0)("tot_nota"), "n2")

                    ' Binding nfe_itens lets the grid edit descricaoproduto in place once
                    ' navEditar enables that column. navSelecionar commits those edits with
                    ' EndEdit.
                    NfeitensBindingSource.DataSource = dsNota.Tables("nfe_itens")
                Else
                    erros = True
                End If
            Else
                erros = True
            End If
        End If

        ' Any failure disposes the form from inside Load, so the caller gets a closed form and no
        ' note is saved.
        If erros = True Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Returns True after setting wc_tabelacfop. It returns False, with a message, only for a
    ''' tipofatura "N" order that mixes items with and without cod_regimeentrada 1. Same state
    ''' versus other state is decided by comparing the store's estado with the order's festado.
    ''' </summary>
    Public Function verificar_tipo_cfop() As Boolean
        'verifica se a loja é do mesmo estado, então mesma tabela de CFOP
        If dsNota.Tables("loja").Rows(0)("estado") = dsNota.Tables("mp_pedido").Rows(0)("festado") Then
            'Verificar se o CFOP se repete para simples nacional ou lucro presumido, aí a tabela utilizada continuará, não há diferença
            If dsNota.Tables("mp_parametros").Rows(0)("cfopdentro") = dsNota.Tables("mp_parametros").Rows(0)("cfopdentrost") Then
                ' When the parameters give the same CFOP for both variants of this direction, the
                ' method returns the plain table at once and skips the item count.
                wc_tabelacfop = "nfe_cfopdentro"
                Return True
            End If
        Else
            'Verificar se o CFOP se repete para simples nacional ou lucro presumido, aí a tabela utilizada continuará, não há diferença
            If dsNota.Tables("mp_parametros").Rows(0)("cfopfora") = dsNota.Tables("mp_parametros").Rows(0)("cfopforast") Then
                wc_tabelacfop = "nfe_cfopfora"
                Return True
            End If
        End If


        Dim icont As Integer = 0
        Dim qtd_com_regime As Integer = 0
        Dim qtd_sem_regime As Integer = 0

        ' Counts item rows, not quantities. For example, two rows with regime 1 and one row with
        ' another value give qtd_com_regime 2 and qtd_sem_regime 1.
        For icont = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
            With dsNota.Tables("mp_pedidoitem").Rows(icont)
                If .Item("cod_regimeentrada") = 1 Then
                    qtd_com_regime = qtd_com_regime + 1
                Else
                    qtd_sem_regime = qtd_sem_regime + 1
                End If
            End With
        Next

        ' A mixed order is refused only when an NF-e is to be issued. For other tipofatura values
        ' it falls through and, since qtd_com_regime is nonzero, takes the table without the st
        ' suffix.
        If qtd_com_regime <> 0 And qtd_sem_regime <> 0 Then
            'Emitir com regime de entrada somente
            If stMarketPlace.tipofatura = "N" Then
                mensagem("Atenção!", "Existem produtos com regimes de entrada diferentes para esse pedido. NF-e deve ser feita na rotina externa.")
                Return False
            End If
        End If

        ' Any item with cod_regimeentrada 1 selects nfe_cfopdentro or nfe_cfopfora. Only orders
        ' where no item has it use the st tables, and an order with no item rows also lands in the
        ' st branch.
        If qtd_com_regime <> 0 Then
            'com regime de entrada
            If dsNota.Tables("loja").Rows(0)("estado") = dsNota.Tables("mp_pedido").Rows(0)("festado") Then
                wc_tabelacfop = "nfe_cfopdentro"
            Else
                wc_tabelacfop = "nfe_cfopfora"
            End If
        Else
            'sem regime de entrada
            If dsNota.Tables("loja").Rows(0)("estado") = dsNota.Tables("mp_pedido").Rows(0)("festado") Then
                wc_tabelacfop = "nfe_cfopdentrost"
            Else
                wc_tabelacfop = "nfe_cfopforast"
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Deletes every loja row whose codigo differs from wn_codigo and commits with AcceptChanges,
    ''' so the chosen store becomes Rows(0). Walking from the last index down keeps the remaining
    ''' indexes valid if Delete removes a row at once. It always returns True, and if no row
    ''' matches, the loja table ends empty.
    ''' </summary>
    Public Function eliminar_lojas_emissoras(ByVal wn_codigo As Integer) As Boolean
        Dim icont As Integer = 0
        For icont = dsNota.Tables("loja").Rows.Count - 1 To 0 Step -1
            With dsNota.Tables("loja").Rows(icont)
                If .Item("codigo") <> wn_codigo Then
                    .Delete()
                End If
            End With
        Next

        dsNota.Tables("loja").AcceptChanges()

        Return True
    End Function

    Function carrega_dataset() As Boolean
        ' If the service call throws, dsNota stays as this emptied set and False is returned.
        dsNota.Tables.Clear()
        Try
            exibir_aguardando()
            ' wc_tipoacesso "D" goes through WebServiceLocal, and any other value uses the SOAP
            ' client returned by criar_obj_web(0). Both take the client registration, the order
            ' code and the access type.
            If wc_tipoacesso = "D" Then
                dsNota = WebServiceLocal.frmMP_CarregarEmissaoNFE(wn_wregcliente, stMarketPlace.codpedido, wc_tipoacesso)
            Else
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servico = criar_obj_web(0)
                dsNota = servico.frmMP_CarregarEmissaoNFE(wn_wregcliente, stMarketPlace.codpedido, wc_tipoacesso)
            End If
            fechar_aguardando()
            ' A reply with no tables counts as failure, since every later step indexes named
            ' tables of dsNota.
            If dsNota.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
            Return True
        Catch ex As Exception
            ' The waiting indicator is closed on both paths before any message is shown.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Adds the single nfe_cabec row and one nfe_itens row per mp_pedidoitem row, copying recipient
    ''' data from the order. The totals stored here are provisional: calcular_impostos later
    ''' overwrites tot_desconto, tot_produtos and tot_nota. Any exception is reported and turns into
    ''' False.
    ''' </summary>
    Public Function preencher_dados_basicos() As Boolean
        Try
            Dim wc_historico As String = ""
            ' The history has two lines, the recipient name and then "PEDIDO" followed by the
            ' channel description and the order's original_id. It is stored in infCpl below.
            wc_historico = "DESTINATARIO: " & dsNota.Tables("mp_pedido").Rows(0)("enome")
            wc_historico += vbNewLine
            wc_historico += "PEDIDO " + wcp(dsNota.Tables("mp_canal").Rows(0)("descricao")) & " " & dsNota.Tables("mp_pedido").Rows(0)("original_id")

            dsNota.Tables("nfe_cabec").Rows.Add()

            With dsNota.Tables("nfe_cabec").Rows(0)
                .Item("cod_emissor") = dsNota.Tables("loja").Rows(0)("codigo")
                .Item("serie") = dsNota.Tables("loja").Rows(0)("serie")
                .Item("nota") = 0
                .Item("dtemissao") = Today
                .Item("cod_transportadora") = DBNull.Value
                ' cod_cfop and natop come from the CFOP table picked by verificar_tipo_cfop, so
                ' that must already have run.
                .Item("cod_cfop") = dsNota.Tables(wc_tabelacfop).Rows(0)("codigo")


                'Verifica se tem frete
                'Se tem frete
                If dsNota.Tables("mp_pedido").Rows(0)("vlfrete") <> 0 Then
                    .Item("cod_frete") = 0
                Else
                    .Item("cod_frete") = 9
                End If


                .Item("cod_status") = 2
                .Item("transp_indefinido") = True
                .Item("natop") = dsNota.Tables(wc_tabelacfop).Rows(0)("natureza")

                .Item("d_razaonfe") = wcp(dsNota.Tables("mp_pedido").Rows(0)("fnome"))
                ' A non-blank fcpf sets d_codpessoa 1 and blanks the CNPJ and IE. Otherwise the
                ' order's cnpj and ie are used with d_codpessoa 2, and criar_ds_venda applies the
                ' same test to cpfcnpj.
                If Trim(dsNota.Tables("mp_pedido").Rows(0)("fcpf")) <> "" Then
                    .Item("d_codpessoa") = 1
                    .Item("d_cpf") = dsNota.Tables("mp_pedido").Rows(0)("fcpf")
                    .Item("d_cnpj") = ""
                    .Item("d_ie") = ""
                Else
                    .Item("d_codpessoa") = 2
                    .Item("d_cpf") = ""
                    .Item("d_cnpj") = dsNota.Tables("mp_pedido").Rows(0)("cnpj")
                    .Item("d_ie") = dsNota.Tables("mp_pedido").Rows(0)("ie")
                End If
                .Item("d_rg") = ""
                .Item("d_cep") = dsNota.Tables("mp_pedido").Rows(0)("fcep")
                .Item("d_tipologradouro") = ""
                .Item("d_logradouro") = wcp(dsNota.Tables("mp_pedido").Rows(0)("fendereco"))
                .Item("d_numero") = wcp(dsNota.Tables("mp_pedido").Rows(0)("fnumero"))
                .Item("d_complemento") = wcp(dsNota.Tables("mp_pedido").Rows(0)("fcomplemento"))
                .Item("d_bairro") = wcp(dsNota.Tables("mp_pedido").Rows(0)("fbairro"))
                .Item("d_cidade") = wcp(dsNota.Tables("mp_pedido").Rows(0)("fcidade"))
                .Item("d_estado") = dsNota.Tables("mp_pedido").Rows(0)("festado")
                .Item("d_email") = ""
                .Item("d_cidadeibge") = dsNota.Tables("mp_pedido").Rows(0)("fibge")

                ' Volume count, species and both weights are fixed values, not derived from the
                ' items.
                .Item("qtdvolumes") = 1
                .Item("infCpl") = wc_historico
                .Item("tot_frete") = dsNota.Tables("mp_pedido").Rows(0)("vlfrete")
                .Item("tot_desconto") = dsNota.Tables("mp_pedido").Rows(0)("vldesconto")
                .Item("tot_produtos") = dsNota.Tables("mp_pedido").Rows(0)("vlsubtotal")
                .Item("voutras") = 0
                ' tot_nota starts as the order's vltotal and is replaced by the computed sum in
                ' calcular_impostos.
                .Item("tot_nota") = dsNota.Tables("mp_pedido").Rows(0)("vltotal")
                .Item("especie") = "CAIXAS"
                .Item("pesol") = 1
                .Item("pesob") = 1

            End With


            ' wn_valorfrete holds the order subtotal (vlsubtotal), which is the denominator for
            ' each item's share of the discount.
            Dim wn_valorfrete As Single = dsNota.Tables("mp_pedido").Rows(0)("vlsubtotal")
            Dim wn_descontototal As Single = dsNota.Tables("mp_pedido").Rows(0)("vldesconto")
            Dim wn_qtdtotal As Integer = 0
            Dim icont As Integer

            'Retorna qtd total
            For icont = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
                wn_qtdtotal = wn_qtdtotal + dsNota.Tables("mp_pedidoitem").Rows(icont).Item("qtd")
            Next


            Dim wn_qtdaplicar As Integer = 0
            Dim wn_unitarioaplicar As Single = 0
            Dim wn_descontounitario As Single = 0

            'Insere Itens com Destaque de IMPOSTOS
            For icont = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
                ' Using Rows(icont) right after Rows.Add assumes nfe_itens starts empty, so each
                ' new row lines up with the mp_pedidoitem row of the same index.
                dsNota.Tables("nfe_itens").Rows.Add()
                With dsNota.Tables("nfe_itens").Rows(icont)

                    .Item("codigoproduto") = dsNota.Tables("mp_pedidoitem").Rows(icont).Item("sku")
                    ' tipoitemnfe "F" builds the description from the child fields through
                    ' retorna_descricao_item_filho; any other value uses descricaopai.
                    If dsNota.Tables("mp_parametros").Rows(0)("tipoitemnfe") = "F" Then
                        .Item("descricaoproduto") = retorna_descricao_item_filho(icont)
                    Else
                        .Item("descricaoproduto") = wcp(dsNota.Tables("mp_pedidoitem").Rows(icont).Item("descricaopai"))
                    End If
                    .Item("ncm") = dsNota.Tables("mp_pedidoitem").Rows(icont).Item("ncm")
                    .Item("unidadeproduto") = wcp(dsNota.Tables("mp_pedidoitem").Rows(icont).Item("descricao_unidade"))
                    .Item("qtd") = dsNota.Tables("mp_pedidoitem").Rows(icont).Item("qtd")
                    .Item("precobruto") = dsNota.Tables("mp_pedidoitem").Rows(icont).Item("preco")
                    wn_qtdaplicar = dsNota.Tables("mp_pedidoitem").Rows(icont).Item("qtd")
                    wn_unitarioaplicar = dsNota.Tables("mp_pedidoitem").Rows(icont).Item("preco")
                    ' Example: subtotal 200, discount 20, and an item of qtd 2 at 50. Its base of
                    ' 100 is 50% of the order, so it gets 10 of the discount, or 5 per unit.
                    ' precoliquido is then 45, totalproduto 90 and totalprodutobruto 100.
                    wn_descontounitario = retorna_desconto_unitario_proporcional(wn_qtdaplicar, wn_unitarioaplicar, wn_valorfrete, wn_descontototal, wn_qtdtotal)
                    .Item("desconto") = wn_descontounitario
                    .Item("precoliquido") = Math.Round(wn_unitarioaplicar - wn_descontounitario, 2)

                    .Item("totalproduto") = Math.Round((wn_unitarioaplicar - wn_descontounitario) * wn_qtdaplicar, 2)
                    .Item("totalprodutobruto") = Math.Round(wn_unitarioaplicar * wn_qtdaplicar, 2)

                    If icont = 0 And dsNota.Tables("mp_pedido").Rows(0)("vloutras") <> 0 Then
                        .Item("voutras") = 0
                    Else
                        .Item("voutras") = 0
                    End If
                    .Item("origemproduto") = 0

                    .Item("reducaobase") = 0

                    ' vl_ibpt is the item's gross total times the totalimposto percent, rounded to
                    ' cents. calcular_impostos sums it into tot_ibpt.
                    .Item("vl_ibpt") = retorna_valor_ibpt(dsNota.Tables("mp_pedidoitem").Rows(icont).Item("preco"), dsNota.Tables("mp_pedidoitem").Rows(icont).Item("qtd"), dsNota.Tables("mp_pedidoitem").Rows(icont).Item("totalimposto"))

                End With
            Next


            ''Se tiver desconto pelo MP
            ''Aqui, já existem os itens, mas sem descontos
            If wn_descontototal = 0 Then
            Else
                ' Per-unit discounts are rounded to cents, so their sum times quantity can miss
                ' the order discount by a few cents. Example: three single units at 10 with a
                ' discount of 10 get 3.33 each, a total of 9.99, leaving 0.01.
                Dim total_desconto As Single = 0
                For icont = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                    With dsNota.Tables("nfe_itens").Rows(icont)
                        total_desconto = total_desconto + (.Item("qtd") * .Item("desconto"))
                    End With
                Next
                total_desconto = Math.Round(total_desconto, 2)

                If total_desconto <> wn_descontototal Then
                    Dim dif As Single = wn_descontototal - total_desconto

                    dif = Math.Round(dif, 2)

                    ''Aplica diferença na primeira linha
                    ''Linha 1: VALORTOTALLINHA1 - DIFERENCA
                    For icont = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                        With dsNota.Tables("nfe_itens").Rows(icont)
                            If .Item("qtd") = 1 Then
                                .Item("desconto") = Math.Round(.Item("desconto") + dif, 2)
                                .Item("precoliquido") = Math.Round(.Item("precoliquido") - dif, 2)
                                .Item("totalproduto") = Math.Round(.Item("totalproduto") - dif, 2)
                                Exit For
                            End If
                        End With
                    Next
                End If
            End If

            Return True
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Joins the trimmed produtomp, cormp and tamanhonet with single spaces. It then trims the
    ''' result, so an empty last part leaves no trailing space, and normalises it with wcp.
    ''' </summary>
    Public Function retorna_descricao_item_filho(ByVal wn_linha As Integer) As String
        With dsNota.Tables("mp_pedidoitem").Rows(wn_linha)
            retorna_descricao_item_filho = Trim(.Item("produtomp")) + " " + Trim(.Item("cormp")) + " " + Trim(.Item("tamanhonet"))
            retorna_descricao_item_filho = Trim(retorna_descricao_item_filho)
            retorna_descricao_item_filho = wcp(retorna_descricao_item_filho)
        End With
    End Function

    ''' <summary>
    ''' Returns the per-unit discount rounded to cents: the item's share of wn_total (qtd times
    ''' wn_unitario over wn_total) is applied to wn_descontototal and divided by qtd. A zero
    ''' discount gives 0, and a total order quantity of 1 gives the whole discount. Example: qtd 1,
    ''' unit 30, total 90 and discount 9 give a 33.33% share, so 3 for the item and 3.00 per unit. A
    ''' zero wn_total or wn_qtd divides by zero in Single arithmetic.
    ''' </summary>
    Public Function retorna_desconto_unitario_proporcional(ByVal wn_qtd As Integer, ByVal wn_unitario As Single, ByVal wn_total As Single, ByVal wn_descontototal As Single, ByVal wn_totalitenspedido As Integer) As Single
        Dim wn_calculo As Single = 0

        ''Se o pedido não tiver desconto
        If wn_descontototal = 0 Then
            wn_calculo = 0
        Else
            ''Se só houver um item
            If wn_totalitenspedido = 1 Then
                wn_calculo = wn_descontototal
            Else
                ''Cálculo Base
                Dim wn_base As Single = 0
                wn_base = wn_qtd * wn_unitario

                ''Descobre percentual que possui no pedido
                Dim wn_parcial As Single = 0
                wn_parcial = 100 * wn_base / wn_total

                ''Desconto aplicado nesse item
                Dim resto As Single = 0
                resto = wn_descontototal * wn_parcial / 100

                ''Desconto na unidade
                resto = resto / wn_qtd
                wn_calculo = Math.Round(resto, 2)
            End If
        End If

        Return wn_calculo
    End Function

    ''' <summary>
    ''' Multiplies price by quantity and by wn_percentual/100, rounding to cents. For example, price
    ''' 25, qtd 2 and 12 percent give 6.00.
    ''' </summary>
    Public Function retorna_valor_ibpt(ByVal wn_preco As Single, ByVal wn_qtd As Integer, ByVal wn_percentual As Single) As Single
        Dim wn_precototal As Single = 0
        Dim wn_percentualaplicar As Single = 0

        wn_precototal = wn_preco * wn_qtd
        wn_percentualaplicar = wn_percentual / 100
        wn_precototal = wn_precototal * wn_percentualaplicar
        wn_precototal = Math.Round(wn_precototal, 2)

        Return wn_precototal
    End Function

    ''' <summary>
    ''' Fills each nfe_itens row's ICMS, IPI, PIS and COFINS rate, CST and value from the loja
    ''' Rows(0) cod_regime and the CFOP table, then sums the items into nfe_cabec. Columns are read
    ''' with the prefix N_, S_ or Sub_ for regimes 3, 1 and 2. Any other regime leaves the tax
    ''' columns untouched, and any exception is reported and returns False.
    ''' </summary>
    Public Function calcular_impostos() As Boolean
        Try
            Dim wn_total_icms As Single = 0
            Dim wn_base As Single = 0
            Dim wn_aliquota As Single = 0
            Dim wn_total_baseicms As Single = 0
            Dim wn_aliquotaicms As Single = 0

            Dim icont As Integer = 0

            For icont = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                With dsNota.Tables("nfe_itens").Rows(icont)
                    ' The unit ICMS base is the discounted unit price.
                    .Item("baseicmsunitario") = .Item("precoliquido")

                    ''Verifica se tem frete
                    ''Se tem frete
                    If icont = 0 And dsNota.Tables("mp_pedido").Rows(0)("vlfrete") <> 0 Then
                        .Item("baseicmstotal") = .Item("totalproduto") + dsNota.Tables("mp_pedido").Rows(0)("vlfrete")
                    Else
                        .Item("baseicmstotal") = .Item("totalproduto")
                    End If

                    ' The rate depends only on the buyer's state and the CFOP table, so it is the
                    ' same for every item.
                    wn_aliquotaicms = devolve_aliquota_icms(dsNota.Tables("mp_pedido").Rows(0)("festado"))

                    Select Case dsNota.Tables("loja").Rows(0).Item("cod_regime")

                        ' Regime 3 applies ICMS to baseicmstotal, which includes freight on the
                        ' first item, and IPI to totalproduto. Each tax value passes through
                        ' RotinasNFE.truncar before being stored. Example: a base of 100 at 12%
                        ' gives 12 before truncar.
                        Case 3 'Lucro Presumido
                            .Item("P_icms_aliquota") = wn_aliquotaicms
                            .Item("P_icms_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("N_icms_cst")
                            wn_aliquota = wn_aliquotaicms
                            wn_base = .Item("baseicmstotal") * wn_aliquota / 100
                            wn_base = RotinasNFE.truncar(wn_base)
                            .Item("P_icms_valor") = wn_base

                            'Capturar BASE ICMSTOTAL
                            wn_total_icms = wn_base

                            .Item("P_ipi_aliquota") = dsNota.Tables(wc_tabelacfop).Rows(0)("N_ipi_aliquota")

                            ' reducaobase is set to 0 for every item by preencher_dados_basicos,
                            ' so in this flow the N_ipi_cst column is the one taken.
                            If .Item("reducaobase") <> 0 Then
                                .Item("P_ipi_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("N_ipi_cstreducao")
                            Else
                                .Item("P_ipi_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("N_ipi_cst")
                            End If

                            wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("N_ipi_aliquota")
                            wn_base = .Item("totalproduto") * wn_aliquota / 100
                            wn_base = RotinasNFE.truncar(wn_base)
                            .Item("P_ipi_valor") = wn_base

                            .Item("P_pis_aliquota") = dsNota.Tables(wc_tabelacfop).Rows(0)("N_pis_aliquota")
                            wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("N_pis_aliquota")
                            .Item("P_pis_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("N_pis_cst")
                            ' The item's own ICMS value, both bases and reducaobase go to
                            ' retorna_BC_PIS_COFINS. Its result is used as the base for PIS, and
                            ' the same call is repeated for COFINS.
                            wn_total_baseicms = NFeRotinas.retorna_BC_PIS_COFINS(dsNota.Tables(wc_tabelacfop), dsNota.Tables("loja").Rows(0)("cod_regime"), wn_total_icms, .Item("baseicmstotal"), .Item("totalproduto"), .Item("reducaobase"))
                            wn_base = wn_total_baseicms * wn_aliquota / 100
                            wn_base = RotinasNFE.truncar(wn_base)
                            .Item("P_pis_valor") = wn_base

                            .Item("P_cofins_aliquota") = dsNota.Tables(wc_tabelacfop).Rows(0)("N_cofins_aliquota")
                            wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("N_cofins_aliquota")
                            .Item("P_cofins_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("N_cofins_cst")
                            wn_total_baseicms = NFeRotinas.retorna_BC_PIS_COFINS(dsNota.Tables(wc_tabelacfop), dsNota.Tables("loja").Rows(0)("cod_regime"), wn_total_icms, .Item("baseicmstotal"), .Item("totalproduto"), .Item("reducaobase"))
                            wn_base = wn_total_baseicms * wn_aliquota / 100
                            wn_base = RotinasNFE.truncar(wn_base)
                            .Item("P_cofins_valor") = wn_base

                        ' Regime 1 swaps the bases of the other two cases: ICMS on totalproduto,
                        ' without freight, and IPI on baseicmstotal. It has no separate IPI CST
                        ' for a reduced base.
                        Case 1 'Simples Nacional

                            .Item("P_icms_aliquota") = wn_aliquotaicms
                            .Item("P_icms_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("S_icms_cst")
                            wn_aliquota = wn_aliquotaicms
                            wn_base = .Item("totalproduto") * wn_aliquota / 100
                            wn_base = RotinasNFE.truncar(wn_base)
                            .Item("P_icms_valor") = wn_base

                            'Capturar BASE ICMSTOTAL
                            wn_total_icms = wn_base

                            .Item("P_ipi_aliquota") = dsNota.Tables(wc_tabelacfop).Rows(0)("S_ipi_aliquota")
                            .Item("P_ipi_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("S_ipi_cst")
                            wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("S_ipi_aliquota")
                            wn_base = .Item("baseicmstotal") * wn_aliquota / 100
                            wn_base = RotinasNFE.truncar(wn_base)
                            .Item("P_ipi_valor") = wn_base

                            .Item("P_pis_aliquota") = dsNota.Tables(wc_tabelacfop).Rows(0)("S_pis_aliquota")
                            wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("S_pis_aliquota")
                            .Item("P_pis_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("S_pis_cst")
                            wn_total_baseicms = NFeRotinas.retorna_BC_PIS_COFINS(dsNota.Tables(wc_tabelacfop), dsNota.Tables("loja").Rows(0)("cod_regime"), wn_total_icms, .Item("baseicmstotal"), .Item("totalproduto"), .Item("reducaobase"))
                            wn_base = wn_total_baseicms * wn_aliquota / 100
                            wn_base = RotinasNFE.truncar(wn_base)
                            .Item("P_pis_valor") = wn_base

                            .Item("P_cofins_aliquota") = dsNota.Tables(wc_tabelacfop).Rows(0)("S_cofins_aliquota")
                            wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("S_cofins_aliquota")
                            .Item("P_cofins_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("S_cofins_cst")
                            wn_total_baseicms = NFeRotinas.retorna_BC_PIS_COFINS(dsNota.Tables(wc_tabelacfop), dsNota.Tables("loja").Rows(0)("cod_regime"), wn_total_icms, .Item("baseicmstotal"), .Item("totalproduto"), .Item("reducaobase"))
                            wn_base = wn_total_baseicms * wn_aliquota / 100
                            wn_base = RotinasNFE.truncar(wn_base)
                            .Item("P_cofins_valor") = wn_base

                        ' Regime 2 uses the same bases as regime 3, read from the Sub_ columns,
                        ' including the reduced-base IPI CST choice.
                        Case 2
                            .Item("P_icms_aliquota") = wn_aliquotaicms
                            .Item("P_icms_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_icms_cst")
                            wn_aliquota = wn_aliquotaicms
                            wn_base = .Item("baseicmstotal") * wn_aliquota / 100
                            wn_base = RotinasNFE.truncar(wn_base)
                            .Item("P_icms_valor") = wn_base

                            'Capturar BASE ICMSTOTAL
                            wn_total_icms = wn_base

                            .Item("P_ipi_aliquota") = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_ipi_aliquota")
                            If .Item("reducaobase") <> 0 Then
                                .Item("P_ipi_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_ipi_cstreducao")
                            Else
                                .Item("P_ipi_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_ipi_cst")
                            End If

                            wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_ipi_aliquota")
                            wn_base = .Item("totalproduto") * wn_aliquota / 100
                            wn_base = RotinasNFE.truncar(wn_base)
                            .Item("P_ipi_valor") = wn_base

                            .Item("P_pis_aliquota") = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_pis_aliquota")
                            wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_pis_aliquota")
                            .Item("P_pis_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_pis_cst")
                            wn_total_baseicms = NFeRotinas.retorna_BC_PIS_COFINS(dsNota.Tables(wc_tabelacfop), dsNota.Tables("loja").Rows(0)("cod_regime"), wn_total_icms, .Item("baseicmstotal"), .Item("totalproduto"), .Item("reducaobase"))
                            wn_base = wn_total_baseicms * wn_aliquota / 100
                            wn_base = RotinasNFE.truncar(wn_base)
                            .Item("P_pis_valor") = wn_base

                            .Item("P_cofins_aliquota") = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_cofins_aliquota")
                            wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_cofins_aliquota")
                            .Item("P_cofins_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_cofins_cst")
                            wn_total_baseicms = NFeRotinas.retorna_BC_PIS_COFINS(dsNota.Tables(wc_tabelacfop), dsNota.Tables("loja").Rows(0)("cod_regime"), wn_total_icms, .Item("baseicmstotal"), .Item("totalproduto"), .Item("reducaobase"))
                            wn_base = wn_total_baseicms * wn_aliquota / 100
                            wn_base = RotinasNFE.truncar(wn_base)
                            .Item("P_cofins_valor") = wn_base

                    End Select
                End With
            Next

            ' Commits the computed item values as the rows' current values before they are summed
            ' and later sent by grava_nfe_lordanor.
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

            ''Soma os valores calculados acima
            For icont = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                With dsNota.Tables("nfe_itens").Rows(icont)
                    wn_desconto = wn_desconto + (.Item("desconto") * .Item("qtd"))
                    wn_tot_produtos = wn_tot_produtos + .Item("totalproduto")
                    wn_tot_produtos_bruto = wn_tot_produtos_bruto + .Item("totalprodutobruto")
                    wn_tot_bc = wn_tot_bc + .Item("baseicmstotal")
                    wn_tot_icms = wn_tot_icms + Math.Round(.Item("P_icms_valor"), 2)
                    wn_tot_ipi = wn_tot_ipi + Math.Round(.Item("P_ipi_valor"), 2)
                    wn_tot_pis = wn_tot_pis + Math.Round(.Item("P_pis_valor"), 2)
                    wn_tot_cofins = wn_tot_cofins + Math.Round(.Item("P_cofins_valor"), 2)
                    wn_ibpt = wn_ibpt + Math.Round(.Item("vl_ibpt"), 2)
                End With
            Next

            ' tot_nota is net products plus header freight plus IPI plus wn_voutras, which stays
            ' 0. Example: net products 140, freight 10 and IPI 0 give 150. tot_produtos keeps the
            ' gross sum, and tot_desconto the sum of desconto times qtd.
            wn_tot_nota = wn_tot_produtos + dsNota.Tables("nfe_cabec").Rows(0)("tot_frete") + wn_tot_ipi + wn_voutras
            With dsNota.Tables("nfe_cabec").Rows(0)
                .Item("tot_desconto") = wn_desconto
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
            erro_comum(Err.Description)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Returns the ICMS rate. When the regime's opt flag in the CFOP table is 1, it looks up the
    ''' buyer's state in nfe_estados by sigla, taking icmsdevolucao for a devolucao CFOP and icms
    ''' otherwise. Otherwise it uses the table's fixed rate column for that regime. Any exception,
    ''' and any regime other than 1, 2 or 3, gives 0.
    ''' </summary>
    Public Function devolve_aliquota_icms(ByVal wc_estado As String) As Single
        Dim wn_valoricms As Single = 0

        'Capturar Aliquota conforme Estado
        Try

            Select Case dsNota.Tables("loja").Rows(0).Item("cod_regime")
                Case 3 'Lucro Presumido
                    If dsNota.Tables(wc_tabelacfop).Rows(0)("optICMSTabelaNormal") = 1 Then
                        If dsNota.Tables(wc_tabelacfop).Rows(0)("devolucao") = True Then
                            wn_valoricms = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icmsdevolucao", wc_estado)
                        Else
                            wn_valoricms = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icms", wc_estado)
                        End If
                    Else
                        wn_valoricms = dsNota.Tables(wc_tabelacfop).Rows(0)("N_icms_aliquota")
                    End If

                Case 1 'Simples Nacional
                    If dsNota.Tables(wc_tabelacfop).Rows(0)("optICMSTabelaSimples") = 1 Then
                        If dsNota.Tables(wc_tabelacfop).Rows(0)("devolucao") = True Then
                            wn_valoricms = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icmsdevolucao", wc_estado)
                        Else
                            wn_valoricms = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icms", wc_estado)
                        End If
                    Else
                        wn_valoricms = dsNota.Tables(wc_tabelacfop).Rows(0)("S_icms_aliquota")
                    End If

                Case 2
                    If dsNota.Tables(wc_tabelacfop).Rows(0)("optICMSTabelaSub") = 1 Then
                        If dsNota.Tables(wc_tabelacfop).Rows(0)("devolucao") = True Then
                            wn_valoricms = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icmsdevolucao", wc_estado)
                        Else
                            wn_valoricms = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icms", wc_estado)
                        End If
                    Else
                        wn_valoricms = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_icms_aliquota")
                    End If
            End Select

        Catch ex As Exception
            wn_valoricms = 0
        End Try

        Return wn_valoricms
    End Function

    ''' <summary>
    ''' Normalises text for the note: it trims, upper-cases, then passes the text through acentos
    ''' with True. It is used for recipient address fields, item descriptions and units.
    ''' </summary>
    Public Function wcp(ByVal wc_string As String) As String
        Dim wc_retorno As String = Trim(wc_string)
        wc_retorno = UCase(wc_retorno)
        wc_retorno = acentos(wc_retorno, True)
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Validates the items, asks for confirmation and saves through grava_nfe_lordanor. For
    ''' tipofatura "N" it then emits the NF-e and sets stMarketPlace.codnovostatus for the caller.
    ''' The form is disposed only after a successful save; on failure it stays open so the user can
    ''' retry.
    ''' </summary>
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        Dim wl_integrar_status_fatura As Boolean = True

        ' EndEdit pushes any pending grid edit of descricaoproduto into nfe_itens before the
        ' length check and the save read it.
        NfeitensBindingSource.EndEdit()

        If dsNota.Tables("nfe_itens").Rows.Count = 0 Then
            mensagem("Atenção!", "Nota sem itens. Entrar em contato com o Suporte LordaNor.")
            Exit Sub
        End If

        ' Descriptions longer than 120 characters stop the save here. The user can shorten them
        ' after enabling edits with navEditar.
        If verificar_tamanho_descricao_itens() = False Then Exit Sub

        If stMarketPlace.tipofatura = "N" Then
            If confirma("Emitir", "Confirma emissão da NF-e ?") = False Then Exit Sub
        Else
            If stMarketPlace.operacao = "V" Then
                If confirma("Confirmar", "Confirma utilização da Declaração de Conteúdo para o pedido ?") = False Then Exit Sub
            Else
                If confirma("Confirmar", "Confirma produtos prontos para envio ?") = False Then Exit Sub
            End If
        End If

        Dim wl_entr_loja As Boolean = False

        ' localchamada "R" means the order was opened from frmMP_Pedidos, and any other value
        ' means frmMP_PedidosLoja. The flag is read from that form's focused grid row, so that
        ' selection must still point at this order.
        If stMarketPlace.localchamada = "R" Then

            If frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1))("pedidoentrelojas") = True Then
                wl_entr_loja = True
            End If
        Else

            If frmMP_PedidosLoja.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_PedidosLoja.GridView1))("pedidoentrelojas") = True Then
                wl_entr_loja = True
            End If
        End If

        ' grava_nfe_lordanor stores the note and fills stNFE.codnota and the header's nota number,
        ' which the emission below uses.
        If grava_nfe_lordanor() = True Then

            If stMarketPlace.tipofatura = "N" Then
                With dsNota.Tables("nfe_cabec").Rows(0)
                    stNFE.codemissor = .Item("cod_emissor")
                    stNFE.codcfop = .Item("cod_cfop")
                End With
                stNFE.codtransportadora = 0
                stNFE.confirma = False
                stNFE.tipoemissao = "N"
                stNFE.notamarketplace = True
                stNFE.notamarketplaceVE = "V"
                stNFE.codpedidomp = stMarketPlace.codpedido

                ' sucessonfe is cleared before NFeEmitir and read after it, so only a success
                ' recorded during this emission counts.
                stMarketPlace.sucessonfe = False

                stNFE.notamarketplacepuxarbase64 = stMarketPlace.enviararquivoxml

                ' The number returned by the server, together with serie and natop, is left in
                ' stMarketPlace for code that runs after emission.
                stMarketPlace.nfe_auto_nota = dsNota.Tables("nfe_cabec").Rows(0)("nota")
                stMarketPlace.nfe_auto_serie = dsNota.Tables("nfe_cabec").Rows(0)("serie")
                stMarketPlace.nfe_auto_natop = dsNota.Tables("nfe_cabec").Rows(0)("natop")
                stMarketPlace.pedidoentrelojas = wl_entr_loja

                stNFE.wl_visualizarINI = False
                NFeRotinas.NFeEmitir(stNFE.codnota, "on")
                stMarketPlace.confirmanfe = True

                ' For a sale ("V"), a successful emission writes the note code back into the
                ' calling form's grid row. Status 14 follows for orders between stores or channels
                ' with bloqueiofatura. Otherwise, when status_apos_emitir_nfe is True the note is
                ' sent to the marketplace, giving 14 on success and 12 on failure; when it is
                ' False, codnovostatus is left unchanged. A failed emission gives 13.
                If dsNota.Tables("mp_pedido").Rows(0)("operacao") = "V" Then
                    If stMarketPlace.sucessonfe = True Then
                        If stMarketPlace.localchamada = "R" Then
                            frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1))("cod_notavenda") = stNFE.codnota
                        Else
                            frmMP_PedidosLoja.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_PedidosLoja.GridView1))("cod_notavenda") = stNFE.codnota
                        End If

                        If wl_entr_loja = False Then

                            If dsNota.Tables("mp_canal").Rows(0)("bloqueiofatura") = True Then
                                stMarketPlace.codnovostatus = 14
                            Else
                                Select Case stMarketPlace.status_apos_emitir_nfe
                                    ' Case wl_integrar_status_fatura matches True, since that
                                    ' local is never changed from True.
                                    Case wl_integrar_status_fatura
                                        If integrar_nfe_marketplace_auto(dsNota) Then
                                            stMarketPlace.codnovostatus = 14
                                        Else
                                            stMarketPlace.codnovostatus = 12
                                        End If
                                    Case False
                                End Select
                            End If
                        Else
                            stMarketPlace.codnovostatus = 14
                        End If
                    Else
                        stMarketPlace.codnovostatus = 13
                    End If
                Else
                    ' For other operations only emission success matters: 14 on success and 13
                    ' otherwise.
                    If stMarketPlace.sucessonfe = True Then
                        stMarketPlace.codnovostatus = 14
                    Else
                        stMarketPlace.codnovostatus = 13
                    End If
                End If

            Else
                ' Confirmation without an NF-e needs only the save and always sets status 14.
                stMarketPlace.codnovostatus = 14
                stMarketPlace.confirmanfe = True
            End If

            Me.Dispose()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Trims each description in place, then stops at the first one longer than 120 characters with
    ''' a message naming its product code. Rows after it are not trimmed in that pass.
    ''' </summary>
    Public Function verificar_tamanho_descricao_itens() As Boolean
        Dim retorno As Boolean = True
        Dim icont As Integer = 0
        For icont = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
            With dsNota.Tables("nfe_itens").Rows(icont)
                .Item("descricaoproduto") = Trim(.Item("descricaoproduto"))

                If Len(.Item("descricaoproduto")) > 120 Then
                    mensagem("Atenção!", "Descrição do produto código " & .Item("codigoproduto") & " está maior que o máximo permitido de 120 caracteres. Abrevie a descrição.")
                    retorno = False
                    Exit For
                End If

            End With
        Next

        Return retorno
    End Function

    ''' <summary>
    ''' Returns True only when the server reports vf True. The reply row's codigo becomes
    ''' stNFE.codnota and its codigo2 becomes the header's nota. Both are taken only while codnota
    ''' is still 0, so a retry after a successful save keeps the first codes.
    ''' </summary>
    Public Function grava_nfe_lordanor() As Boolean
        Dim l_ok As Boolean = True
        Dim dt_retorno As New DataTable
        Dim ds_venda As New DataSet
        ds_venda = criar_ds_venda()

        ' criar_ds_venda returns a DataSet with no tables after any error, which it has already
        ' reported, so the save is skipped.
        If ds_venda.Tables.Count = 0 Then Return False

        ' The order's cod_lojadestino travels with the call, alongside the order code and
        ' tipofatura.
        Dim wn_codloja_destino As Integer = dsNota.Tables("mp_pedido").Rows(0)("cod_lojadestino")

        ' Both branches send the same arguments; only the transport differs. Any exception sets
        ' l_ok False and is reported below as a connection failure, whatever its cause.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt_retorno = WebServiceLocal.frmMP_NotaSalvar(wn_wregcliente, stMarketPlace.codpedido, wn_codloja_destino, stMarketPlace.tipofatura, dsNota, ds_venda)

            Catch ex As Exception
                l_ok = False

            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servico = criar_obj_web(0)
                dt_retorno = servico.frmMP_NotaSalvar(wn_wregcliente, stMarketPlace.codpedido, wn_codloja_destino, stMarketPlace.tipofatura, dsNota, ds_venda)

            Catch ex As Exception
                l_ok = False

            Finally
                fechar_aguardando()
            End Try
        End If

        If l_ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            ' Only the first row of the returned table is read. When vf is False, its mensagem
            ' text is shown as is.
            If dt_retorno.Rows(0)("vf") = False Then
                erro_comum(dt_retorno.Rows(0)("mensagem"))
                Return False
            End If

            If stNFE.codnota = 0 Then
                stNFE.codnota = dt_retorno.Rows(0)("codigo")

                dsNota.Tables("nfe_cabec").Rows(0)("nota") = dt_retorno.Rows(0)("codigo2")
            End If

            Return True
        End If

    End Function

    ''' <summary>
    ''' Builds the sale record sent along with the note: one venda_cabec row, one venda_item row per
    ''' order item, and one venda_financeiro row for a single cash payment. Any exception is
    ''' reported and the tables are cleared, which grava_nfe_lordanor treats as failure.
    ''' </summary>
    Public Function criar_ds_venda() As DataSet
        Dim ds_venda As New DataSet
        Dim icont As Integer = 0

        Try
            criar_tabela("venda_cabec", ds_venda)
            criar_tabela("venda_item", ds_venda)
            criar_tabela("venda_financeiro", ds_venda)

            ds_venda.Tables("venda_cabec").Columns.Add("cod_tipo", GetType(Integer))
            ds_venda.Tables("venda_cabec").Columns.Add("cod_loja", GetType(Integer))
            ds_venda.Tables("venda_cabec").Columns.Add("cod_usuario", GetType(Integer))
            ds_venda.Tables("venda_cabec").Columns.Add("cod_vendedor", GetType(Integer))
            ds_venda.Tables("venda_cabec").Columns.Add("cod_caixa", GetType(Integer))
            ds_venda.Tables("venda_cabec").Columns.Add("pedido", GetType(Integer))

            ds_venda.Tables("venda_cabec").Columns.Add("estacao", GetType(String))
            ds_venda.Tables("venda_cabec").Columns.Add("dtvenda", GetType(Date))
            ds_venda.Tables("venda_cabec").Columns.Add("hrvenda", GetType(String))
            ds_venda.Tables("venda_cabec").Columns.Add("vldesconto", GetType(Single))
            ds_venda.Tables("venda_cabec").Columns.Add("vlliquido", GetType(Single))
            ds_venda.Tables("venda_cabec").Columns.Add("comissao", GetType(Single))
            ds_venda.Tables("venda_cabec").Columns.Add("bccomissao", GetType(Single))
            ds_venda.Tables("venda_cabec").Columns.Add("cpfcnpj", GetType(String))

            ds_venda.Tables("venda_item").Columns.Add("cod_produto", GetType(Integer))
            ds_venda.Tables("venda_item").Columns.Add("cod_operacao", GetType(Integer))
            ds_venda.Tables("venda_item").Columns.Add("qtde", GetType(Integer))
            ds_venda.Tables("venda_item").Columns.Add("precopadrao", GetType(Single))
            ds_venda.Tables("venda_item").Columns.Add("desconto_v", GetType(Single))
            ds_venda.Tables("venda_item").Columns.Add("precoliquido", GetType(Single))
            ds_venda.Tables("venda_item").Columns.Add("precocusto", GetType(Single))
            ds_venda.Tables("venda_item").Columns.Add("cod_modelo", GetType(Integer))

            ds_venda.Tables("venda_financeiro").Columns.Add("cod_pagto", GetType(Integer))
            ds_venda.Tables("venda_financeiro").Columns.Add("valor", GetType(Single))
            ds_venda.Tables("venda_financeiro").Columns.Add("parcelas", GetType(Integer))
            ds_venda.Tables("venda_financeiro").Columns.Add("cod_tipo", GetType(Integer))
            ds_venda.Tables("venda_financeiro").Columns.Add("data", GetType(Date))
            ds_venda.Tables("venda_financeiro").Columns.Add("cod_loja", GetType(Integer))

            ds_venda.Tables("venda_cabec").Rows.Add()
            With ds_venda.Tables("venda_cabec").Rows(0)
                .Item("cod_tipo") = 1
                ' The sale is recorded against the parameters' cod_lojavirtual, not the store that
                ' issues the note. cod_vendedor comes from the channel, while comissao comes from
                ' vendedor Rows(0), whose presence the load checks.
                .Item("cod_loja") = dsNota.Tables("mp_parametros").Rows(0)("cod_lojavirtual")
                .Item("cod_usuario") = stUsuario.codigo
                .Item("cod_vendedor") = dsNota.Tables("mp_canal").Rows(0)("cod_vendedor")
                .Item("pedido") = stMarketPlace.codpedido
                .Item("estacao") = "CX00"
                'utilizar data de pagamento 
                If dsNota.Tables("mp_parametros").Rows(0)("dataregistrovenda") = 1 Then
                    .Item("dtvenda") = Today
                Else
                    .Item("dtvenda") = dsNota.Tables("mp_pedido").Rows(0)("dtcompra")
                End If

                .Item("hrvenda") = "00:00"
                .Item("vldesconto") = dsNota.Tables("mp_pedido").Rows(0)("vldesconto")
                ' Net value and commission base are both subtotal minus discount; for example, 200
                ' minus 20 gives 180.
                .Item("vlliquido") = Math.Round(dsNota.Tables("mp_pedido").Rows(0)("vlsubtotal") - dsNota.Tables("mp_pedido").Rows(0)("vldesconto"), 2)
                .Item("comissao") = dsNota.Tables("vendedor").Rows(0)("comissao")
                .Item("bccomissao") = Math.Round(dsNota.Tables("mp_pedido").Rows(0)("vlsubtotal") - dsNota.Tables("mp_pedido").Rows(0)("vldesconto"), 2)

                If Trim(dsNota.Tables("mp_pedido").Rows(0)("fcpf")) <> "" Then
                    .Item("cpfcnpj") = dsNota.Tables("mp_pedido").Rows(0)("fcpf")
                Else
                    .Item("cpfcnpj") = dsNota.Tables("mp_pedido").Rows(0)("cnpj")
                End If
            End With

            ' The item discounts repeat the proration used for nfe_itens, with the subtotal as
            ' base, so sale items and note items get the same unit discounts.
            Dim wn_origem As Single = dsNota.Tables("mp_pedido").Rows(0)("vlsubtotal")
            Dim wn_desconto As Single = dsNota.Tables("mp_pedido").Rows(0)("vldesconto")

            Dim wn_qtdtotal As Integer = 0
            For icont = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
                wn_qtdtotal += dsNota.Tables("mp_pedidoitem").Rows(icont).Item("qtd")
            Next

            Dim wn_qtd_item As Integer = 0
            Dim wn_preco_item As Single = 0
            Dim wn_desconto_item As Single = 0

            For icont = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
                With dsNota.Tables("mp_pedidoitem").Rows(icont)
                    ds_venda.Tables("venda_item").Rows.Add()
                    ds_venda.Tables("venda_item").Rows(icont)("cod_produto") = .Item("cod_produto")
                    ds_venda.Tables("venda_item").Rows(icont)("cod_operacao") = 1
                    ds_venda.Tables("venda_item").Rows(icont)("qtde") = .Item("qtd")
                    ds_venda.Tables("venda_item").Rows(icont)("precopadrao") = .Item("preco")

                    wn_qtd_item = .Item("qtd")
                    wn_preco_item = .Item("preco")
                    wn_desconto_item = retorna_desconto_unitario_proporcional(wn_qtd_item, wn_preco_item, wn_origem, wn_desconto, wn_qtdtotal)
                    ds_venda.Tables("venda_item").Rows(icont)("desconto_v") = wn_desconto_item
                    ds_venda.Tables("venda_item").Rows(icont)("precoliquido") = Math.Round(wn_preco_item - wn_desconto_item, 2)
                    ds_venda.Tables("venda_item").Rows(icont)("precocusto") = .Item("precocusto")
                    ds_venda.Tables("venda_item").Rows(icont)("cod_modelo") = .Item("cod_modelo")

                End With
            Next

            ''Se tiver desconto pelo MP
            ''Aqui, já existem os itens, mas sem descontos
            If wn_desconto = 0 Then
            Else
                Dim total_desconto As Single = 0
                For icont = 0 To ds_venda.Tables("venda_item").Rows.Count - 1
                    With ds_venda.Tables("venda_item").Rows(icont)
                        total_desconto = total_desconto + (.Item("qtde") * .Item("desconto_v"))
                    End With
                Next
                total_desconto = Math.Round(total_desconto, 2)

                ' The rounding leftover is corrected as for nfe_itens, on the first row with qtde
                ' 1. venda_item has no line total, so only desconto_v and precoliquido change.
                If total_desconto <> wn_desconto Then
                    Dim dif As Single = wn_desconto - total_desconto

                    dif = Math.Round(dif, 2)

                    ''Aplica diferença na primeira linha
                    ''Linha 1: VALORTOTALLINHA1 - DIFERENCA
                    For icont = 0 To ds_venda.Tables("venda_item").Rows.Count - 1
                        With ds_venda.Tables("venda_item").Rows(icont)
                            If .Item("qtde") = 1 Then
                                .Item("desconto_v") = Math.Round(.Item("desconto_v") + dif, 2)
                                .Item("precoliquido") = Math.Round(.Item("precoliquido") - dif, 2)
                                Exit For
                            End If
                        End With
                    Next
                End If
            End If

            ' A single cash payment row carries the whole net value, using the parameters'
            ' cod_formapagto and cod_lojavirtual.
            ds_venda.Tables("venda_financeiro").Rows.Add()
            With ds_venda.Tables("venda_financeiro").Rows(0)
                .Item("cod_pagto") = dsNota.Tables("mp_parametros").Rows(0)("cod_formapagto")
                .Item("valor") = Math.Round(dsNota.Tables("mp_pedido").Rows(0)("vlsubtotal") - dsNota.Tables("mp_pedido").Rows(0)("vldesconto"), 2)
                .Item("parcelas") = 1
                .Item("cod_tipo") = 1 'Á Vista
                'utilizar data de pagamento 
                If dsNota.Tables("mp_parametros").Rows(0)("dataregistrovenda") = 1 Then
                    .Item("data") = Today
                Else
                    .Item("data") = dsNota.Tables("mp_pedido").Rows(0)("dtcompra")
                End If

                .Item("cod_loja") = dsNota.Tables("mp_parametros").Rows(0)("cod_lojavirtual")
            End With

        Catch ex As Exception
            erro_comum(Err.Description)
            ds_venda.Tables.Clear()
        End Try
        Return ds_venda
    End Function

    ''' <summary>
    ''' Reports the emitted note to the marketplace through informar_nfe_plugg and returns True only
    ''' for HTTP 200 or 201 in stMarketPlace.StatusCode. The order id comes from the focused grid
    ''' row of the form chosen by wc_local ("R" or other). The access key comes from
    ''' stNFE.chaveacesso, so this runs after emission. Failures show a message and return False.
    ''' </summary>
    Public Function integrar_nfe_marketplace(ByVal wc_local As String) As Boolean
        Dim idplugg As String = ""

        If wc_local = "R" Then
            idplugg = frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1))("idplugg")
        Else
            idplugg = frmMP_PedidosLoja.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_PedidosLoja.GridView1))("idplugg")
        End If

        Dim wc_nfe_key As String = stNFE.chaveacesso
        Dim wc_ftp_host As String = dsNota.Tables("mp_parametros").Rows(0).Item("ftp_host")
        ' The public XML link is built from the access key and the parameters' ftp_host.
        Dim wc_nfe_xmllink As String = montar_link_publico_xml(stNFE.chaveacesso, wc_ftp_host)
        Dim wc_nfe_number As String = dsNota.Tables("nfe_cabec").Rows(0).Item("nota")
        Dim wc_nfe_serie As String = dsNota.Tables("nfe_cabec").Rows(0).Item("serie")
        Dim wc_nfe_emissao As Date = dsNota.Tables("nfe_cabec").Rows(0).Item("dtemissao")
        Dim wc_nfe_cfop As String = dsNota.Tables("nfe_cabec").Rows(0).Item("cod_cfop")

        Dim ws_ret As Boolean = False
        ' The marketplace status sent is the statusplugg mapped to local status 14 in
        ' mp_statuspedido.
        Dim wc_status As String = find_dataset(dsNota.Tables("mp_statuspedido"), "codigo", "statusplugg", 14)

        Try
            If informar_nfe_plugg(idplugg, wc_nfe_key, wc_nfe_xmllink, wc_nfe_number, wc_nfe_serie, wc_nfe_emissao, wc_nfe_cfop, wc_status) = True Then

                Select Case stMarketPlace.StatusCode
                    Case 200, 201
                        ws_ret = True
                    ' For a 400 reply, the text kept in stMarketPlace.Resposta400 is added to the
                    ' message.
                    Case 400
                        mensagem("Atenção!", "Retorno não identificado código " + stMarketPlace.StatusCode.ToString + " - " + stMarketPlace.Resposta400)
                    Case Else
                        mensagem("Atenção!", "Retorno não identificado código " + stMarketPlace.StatusCode.ToString + ".")
                End Select
            Else
                mensagem("Atenção!", "Não foi possível fazer a integração da NF-e.")
            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try

        Return ws_ret

    End Function

    ''' <summary>
    ''' Enables editing of the item description column, so overlong descriptions can be shortened
    ''' before navSelecionar checks the 120-character limit.
    ''' </summary>
    Private Sub navEditar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEditar.LinkClicked
        GridView2.Columns("descricaoproduto").OptionsColumn.AllowEdit = True
        GridView2.Columns("descricaoproduto").OptionsColumn.AllowFocus = True
    End Sub

    ''' <summary>
    ''' Closes without saving; this form sends nothing to the server until navSelecionar succeeds.
    ''' </summary>
    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        Me.Dispose()
    End Sub
End Class
