''' <summary>
''' Runs the return ("D") or cancellation ("C") of a marketplace order, as chosen by
''' stMarketPlace.devolucao_cancelamento. On load it may ask the server to split the order's items,
''' then loads dsNota with the order, its items, the sale invoice, the emitter, the CFOP tables and
''' the parameters, and sets up the grid for the mode. On save it checks the user's choices and,
''' when the entry-invoice option is enabled, builds the nfe_cabec, nfe_itens and nfe_ref rows from
''' the checked items and computes their taxes. It then sends dsNota, with a second DataSet of what
''' is left of the sale, to the server. preencher_dados_basicos must run before calcular_impostos
''' and devolve_aliquota_icms, because it sets wc_tabelacfop and creates the rows they read.
''' </summary>
Public Class frmMP_Devolucao
    ''' <summary>
    ''' Shared state for every method in the form. carrega_dataset replaces the whole object with
    ''' the server's DataSet, so keep no reference to an earlier instance.
    ''' </summary>
    Public dsNota As New DataSet
    ''' <summary>
    ''' Name of the CFOP table in dsNota, either "nfe_cfopforaE" or "nfe_cfopdentroE". It is empty
    ''' until preencher_dados_basicos picks one by comparing the emitter's state with the
    ''' customer's.
    ''' </summary>
    Dim wc_tabelacfop As String = ""

    ''' <summary>
    ''' The steps run in order and stop at the first failure. A return at status 19 is split on the
    ''' server before loading, so the loaded rows show the split. A return at status 17 is checked
    ''' after loading. Any failure disposes the form.
    ''' </summary>
    Private Sub frmMP_Devolucao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        optNota.Enabled = True
        ' Zero means nothing is chosen yet, and consiste_campos rejects zero. carrega_dataset may
        ' then force optNota to 2.
        cmbLoja.EditValue = 0
        optNota.EditValue = 0

        Dim wl_erro As Boolean = False
        ' grava_nfe_lordanor copies the server's invoice code only while codnota is zero, so it
        ' must be reset on every opening.
        stNFE.codnota = 0

        If stMarketPlace.devolucao_cancelamento = "D" Then
            If stMarketPlace.codstatusatual = 19 Then
                ' Only a return at status 19 asks the server to split the products. A False
                ' result, such as a lost connection or vf = False, stops the load.
                If Not split_produtos() Then
                    wl_erro = True
                End If
            End If
        End If

        If Not wl_erro Then
            If Not carrega_dataset() Then wl_erro = True
        End If

        If Not wl_erro Then
            If stMarketPlace.devolucao_cancelamento = "D" Then
                If stMarketPlace.codstatusatual = 17 Then
                    ' At status 17 no item may have qtd above 1, otherwise the return is refused
                    ' before the grid is shown.
                    If Not conferir_split_ok() Then wl_erro = True
                End If
            End If
        End If

        If Not wl_erro Then
            ' Reads the first row only, so the server must send at least one mp_pedido row.
            lblCliente.Text = dsNota.Tables("mp_pedido").Rows(0)("fnome")

            Select Case stMarketPlace.devolucao_cancelamento
                Case "D"
                    If stMarketPlace.codstatusatual = 17 Then
                        ' At status 17 rows that already carry a qtddevolver above zero are
                        ' removed, so the grid offers only the items still open.
                        excluir_produtos_ja_devolvidos()
                    End If

                    Me.Text = "Devolução"
                    navSalvar.Caption = "Efetivar Devolução"
                    navAlterar.Visible = True
                    GridView2.Columns("ok").OptionsColumn.AllowEdit = True
                    GridView2.Columns("ok").OptionsColumn.AllowEdit = True
                    GridView2.Columns("qtddevolver").OptionsColumn.AllowEdit = True
                    GridView2.Columns("qtddevolver").OptionsColumn.AllowEdit = True
                    ' Leaving both options empty makes consiste_campos require the user to choose
                    ' them for a return.
                    optValor.EditValue = ""
                    optFrete.EditValue = ""
                Case "C"
                    Me.Text = "Cancelamento"
                    navSalvar.Caption = "Cancelar"
                    navAlterar.Visible = False

                    ' A cancellation always takes every item at full quantity. The grid is then
                    ' locked and both options are preset to "N", so consiste_campos accepts them
                    ' without user input.
                    devolver_tudo()

                    GridView2.Columns("ok").OptionsColumn.AllowEdit = False
                    GridView2.Columns("ok").OptionsColumn.AllowEdit = False
                    GridView2.Columns("qtddevolver").OptionsColumn.AllowEdit = False
                    GridView2.Columns("qtddevolver").OptionsColumn.AllowEdit = False
                    optValor.EditValue = "N"
                    optFrete.EditValue = "N"
            End Select
        Else
            ' Failure leaves the form unusable, so it is disposed instead of shown.
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' wl_erro starts True and turns False only when the web call throws, so here True means the
    ''' call completed. A completed call can still fail through the vf flag in the first returned
    ''' row.
    ''' </summary>
    Function split_produtos() As Boolean
        Dim wl_erro As Boolean = True
        Dim campos As New DataTable

        ' Access type "D" calls WebServiceLocal directly; any other value goes through the SOAP
        ' client from criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                campos = WebServiceLocal.frmMP_SplitProdutosDevolucao(wn_wregcliente, stMarketPlace.codpedido)
            Catch ex As Exception
                wl_erro = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                campos = ws.frmMP_SplitProdutosDevolucao(wn_wregcliente, stMarketPlace.codpedido)
            Catch ex As Exception
                wl_erro = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_erro Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            ' The server reports its result in row 0: vf is the success flag, and mensagem
            ' explains a failure.
            If campos.Rows(0)("vf") = False Then
                erro_comum(campos.Rows(0)("mensagem"))
                Return False
            Else
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Returns False at the first item with qtd above 1 and shows why; the Load handler then
    ''' disposes the form.
    ''' </summary>
    Function conferir_split_ok() As Boolean
        For i = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
            With dsNota.Tables("mp_pedidoitem").Rows(i)
                If .Item("qtd") > 1 Then
                    mensagem("Atenção!", "Este pedido não pode ter devolução total, pois a devolução parcial foi feita antes da atualização do sistema.")
                    Return False
                End If
            End With
        Next

        Return True
    End Function

    Function excluir_produtos_ja_devolvidos() As Boolean
        ' The loop runs backwards so that deleting a row never moves a row that has not been
        ' visited yet.
        For i = dsNota.Tables("mp_pedidoitem").Rows.Count - 1 To 0 Step -1
            With dsNota.Tables("mp_pedidoitem").Rows(i)
                If .Item("qtddevolver") > 0 Then
                    .Delete()
                End If
            End With
        Next

        ' AcceptChanges removes the deleted rows from the collection, so later loops over
        ' Rows.Count see only the rows that remain.
        dsNota.Tables("mp_pedidoitem").AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Returns False on an empty DataSet or on any exception, and closes the wait indicator on both
    ''' paths. optNota is left enabled unless one of the four checks below disables it.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        ' Clears the current instance before it is replaced, so a reload cannot leave old tables
        ' behind.
        dsNota.Tables.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsNota = WebServiceLocal.frmMP_CarregarDevolucao(wn_wregcliente, stMarketPlace.codpedido)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsNota = ws.frmMP_CarregarDevolucao(wn_wregcliente, stMarketPlace.codpedido)
            End If
            fechar_aguardando()

            ' An empty DataSet is how the server reports that the query could not be processed.
            If dsNota.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ' Descriptions are extended before binding, so the grid and the invoice items both
            ' show the longer text.
            complementar_descricao()

            Dim i As Integer

            For i = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
                ' Every item starts unchecked. The user, or devolver_tudo, picks what is returned.
                dsNota.Tables("mp_pedidoitem").Rows(i)("ok") = False
            Next

            ' Four cases force optNota to 2 and disable it: no cod_notavenda on the order, no
            ' nfe_venda row, or a null entry CFOP for inside or outside the state. With optNota
            ' disabled, saving skips building the invoice and sends "D" as the commercial-return
            ' flag.
            If IsDBNull(dsNota.Tables("mp_pedido").Rows(0)("cod_notavenda")) Then
                optNota.EditValue = 2
                optNota.Enabled = False
            End If

            If dsNota.Tables("nfe_venda").Rows.Count = 0 Then
                optNota.EditValue = 2
                optNota.Enabled = False
            End If

            If IsDBNull(dsNota.Tables("mp_parametros").Rows(0)("cfopdentroE")) Then
                optNota.EditValue = 2
                optNota.Enabled = False
            End If

            If IsDBNull(dsNota.Tables("mp_parametros").Rows(0)("cfopforaE")) Then
                optNota.EditValue = 2
                optNota.Enabled = False
            End If

            MpdevolucaoBindingSource.DataSource = dsNota.Tables("mp_pedidoitem")
            LojaBindingSource.DataSource = dsNota.Tables("loja")

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Adds a second line to each description, made of cornet and tamanhonet joined by " - ". A
    ''' description "X" with values "A" and "B" becomes "X", a line break, then "A - B".
    ''' </summary>
    Function complementar_descricao() As Boolean
        For i = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
            With dsNota.Tables("mp_pedidoitem").Rows(i)
                .Item("descricao") = (Trim(.Item("descricao")) & vbNewLine & Trim(.Item("cornet")) & " - " & Trim(.Item("tamanhonet")))
            End With
        Next

        ' Accepting the changes keeps these edits from showing as pending changes in the DataSet.
        dsNota.Tables("mp_pedidoitem").AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Builds the entry invoice in memory from the checked items. Returns False, after showing the
    ''' error, if any step throws.
    ''' </summary>
    Function preencher_dados_basicos() As Boolean
        ' Clearing first lets the user press save again without piling up old header, item or
        ' reference rows.
        dsNota.Tables("nfe_cabec").Rows.Clear()
        dsNota.Tables("nfe_itens").Rows.Clear()
        dsNota.Tables("nfe_ref").Rows.Clear()

        Dim wn_totprodutos As Single = 0

        ' Sums qtddevolver × preco over the checked rows only. For example, 2 × 49.90 plus 1 ×
        ' 30.00 gives 129.80.
        For i = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
            With dsNota.Tables("mp_pedidoitem").Rows(i)
                If .Item("ok") = True Then
                    wn_totprodutos = wn_totprodutos + (.Item("qtddevolver") * .Item("preco"))
                End If
            End With
        Next

        wn_totprodutos = Math.Round(wn_totprodutos, 2)

        Try
            ' Different states select the out-of-state CFOP table, and the same state selects the
            ' in-state one. The choice is kept in wc_tabelacfop for the tax methods.
            If dsNota.Tables("nfe_emissor").Rows(0)("estado") <> dsNota.Tables("mp_pedido").Rows(0)("festado") Then
                wc_tabelacfop = "nfe_cfopforaE"
            Else
                wc_tabelacfop = "nfe_cfopdentroE"
            End If

            ' The note names the number and series of the sale invoice being reversed, taken from
            ' the first nfe_venda row.
            Dim observacao As String = "DEVOLUÇÃO DE PRODUTO REF. NF " & dsNota.Tables("nfe_venda").Rows(0)("nota") & " - SERIE " & dsNota.Tables("nfe_venda").Rows(0)("serie")

            dsNota.Tables("nfe_cabec").Rows.Add()
            ' The table was just cleared, so the added row is always row 0.
            With dsNota.Tables("nfe_cabec").Rows(0)
                .Item("cod_emissor") = dsNota.Tables("nfe_emissor").Rows(0)("codigo")
                .Item("serie") = dsNota.Tables("nfe_emissor").Rows(0)("serie")
                .Item("nota") = 0
                .Item("dtemissao") = Today
                .Item("cod_transportadora") = DBNull.Value
                .Item("cod_cfop") = dsNota.Tables(wc_tabelacfop).Rows(0)("codigo")
                .Item("cod_frete") = 9
                .Item("cod_status") = 2
                .Item("transp_indefinido") = True
                .Item("natop") = dsNota.Tables(wc_tabelacfop).Rows(0)("natureza")
                .Item("d_codpessoa") = 1
                .Item("d_razaonfe") = wcp(dsNota.Tables("mp_pedido").Rows(0)("fnome"), True)
                .Item("d_cnpj") = ""
                .Item("d_ie") = ""
                .Item("d_cpf") = dsNota.Tables("mp_pedido").Rows(0)("fcpf")
                .Item("d_rg") = ""
                .Item("d_cep") = dsNota.Tables("mp_pedido").Rows(0)("fcep")
                .Item("d_tipologradouro") = ""
                .Item("d_logradouro") = wcp(dsNota.Tables("mp_pedido").Rows(0)("fendereco"), True)
                .Item("d_numero") = wcp(dsNota.Tables("mp_pedido").Rows(0)("fnumero"), True)
                .Item("d_complemento") = wcp(dsNota.Tables("mp_pedido").Rows(0)("fcomplemento"), True)
                .Item("d_bairro") = wcp(dsNota.Tables("mp_pedido").Rows(0)("fbairro"), True)
                .Item("d_cidade") = wcp(dsNota.Tables("mp_pedido").Rows(0)("fcidade"), True)
                .Item("d_estado") = dsNota.Tables("mp_pedido").Rows(0)("festado")
                .Item("d_email") = ""
                .Item("d_cidadeibge") = dsNota.Tables("mp_pedido").Rows(0)("fibge")
                .Item("qtdvolumes") = 1
                .Item("infCpl") = observacao

                ' With optFrete "S" the freight is left out of the entry invoice; otherwise the
                ' order's full freight is carried over.
                If optFrete.EditValue = "S" Then
                    .Item("tot_frete") = 0
                Else
                    .Item("tot_frete") = dsNota.Tables("mp_pedido").Rows(0)("vlfrete")
                End If

                ' The order's whole discount is copied here. calcular_impostos later overwrites
                ' tot_desconto, tot_produtos and tot_nota with sums of the item rows.
                .Item("tot_desconto") = dsNota.Tables("mp_pedido").Rows(0)("vldesconto")
                .Item("tot_produtos") = wn_totprodutos
                .Item("voutras") = 0

                ' A provisional total: products minus discount, plus freight unless optFrete is
                ' "S". For example, 129.80 + 15.00 − 10.00 = 134.80.
                If optFrete.EditValue = "S" Then
                    .Item("tot_nota") = Math.Round(wn_totprodutos - dsNota.Tables("mp_pedido").Rows(0)("vldesconto"), 2)
                Else
                    .Item("tot_nota") = Math.Round(wn_totprodutos + dsNota.Tables("mp_pedido").Rows(0)("vlfrete") - dsNota.Tables("mp_pedido").Rows(0)("vldesconto"), 2)
                End If

                .Item("especie") = "CAIXAS"
                .Item("pesol") = 1
                .Item("pesob") = 1
            End With

            ' Holds the order's vlsubtotal. It is the base that each returned line's share of the
            ' discount is measured against.
            Dim wn_descontonf As Single = dsNota.Tables("mp_pedido").Rows(0)("vlsubtotal")
            Dim wn_somadesconto As Single = dsNota.Tables("mp_pedido").Rows(0)("vldesconto")
            Dim wn_totalprodutosqtd As Integer = 0
            Dim i As Integer

            ' Counts the units of every order item, checked or not. A count of 1 means a
            ' single-unit order, which takes the whole discount.
            For i = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
                wn_totalprodutosqtd = wn_totalprodutosqtd + dsNota.Tables("mp_pedidoitem").Rows(i)("qtd")
            Next

            Dim wn_qtddevolver As Integer = 0
            Dim wn_unitario As Single = 0
            Dim wn_desconto_u As Single = 0

            ' Each checked row adds one nfe_itens row at the end of the table.
            For i = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
                If dsNota.Tables("mp_pedidoitem").Rows(i)("ok") = True Then
                    dsNota.Tables("nfe_itens").Rows.Add()

                    With dsNota.Tables("nfe_itens").Rows(dsNota.Tables("nfe_itens").Rows.Count - 1)
                        .Item("codigoproduto") = dsNota.Tables("mp_pedidoitem").Rows(i)("sku")

                        ' Parameter "F" uses the item description, which complementar_descricao
                        ' has already extended. Any other value uses descricaopai.
                        If dsNota.Tables("mp_parametros").Rows(0)("tipoitemnfe") = "F" Then
                            .Item("descricaoproduto") = wcp(dsNota.Tables("mp_pedidoitem").Rows(i)("descricao"), True)
                        Else
                            .Item("descricaoproduto") = wcp(dsNota.Tables("mp_pedidoitem").Rows(i)("descricaopai"), True)
                        End If

                        .Item("ncm") = dsNota.Tables("mp_pedidoitem").Rows(i)("ncm")
                        .Item("unidadeproduto") = wcp(dsNota.Tables("mp_pedidoitem").Rows(i)("descricao_unidade"), True)

                        .Item("qtd") = dsNota.Tables("mp_pedidoitem").Rows(i)("qtddevolver")
                        .Item("precobruto") = dsNota.Tables("mp_pedidoitem").Rows(i)("preco")

                        wn_qtddevolver = dsNota.Tables("mp_pedidoitem").Rows(i)("qtddevolver")
                        wn_unitario = dsNota.Tables("mp_pedidoitem").Rows(i)("preco")
                        ' For example, with a subtotal of 200.00, a discount of 20.00 and 2 units
                        ' at 50.00 returned, the item is 50% of the subtotal. That gives 10.00 of
                        ' discount, or 5.00 per unit, so precoliquido is 45.00, totalproduto 90.00
                        ' and totalprodutobruto 100.00.
                        wn_desconto_u = retorna_desconto_unitario_proporcional(wn_qtddevolver, wn_unitario, wn_descontonf, wn_somadesconto, wn_totalprodutosqtd)

                        .Item("desconto") = wn_desconto_u
                        .Item("precoliquido") = Math.Round(wn_unitario - wn_desconto_u, 2)
                        .Item("totalproduto") = Math.Round((wn_unitario - wn_desconto_u) * wn_qtddevolver, 2)
                        .Item("totalprodutobruto") = Math.Round(wn_unitario * wn_qtddevolver, 2)

                        .Item("voutras") = 0
                        .Item("origemproduto") = 0
                        .Item("reducaobase") = 0
                        .Item("vl_ibpt") = 0
                    End With
                End If
            Next

            Dim wn_ted_desconto As Single = 0
            Dim wn_ted_desconto_totaliza As Single = 0

            ' Per-unit shares are rounded to cents, so their sum can drift from the returned
            ' items' share of the order discount. Example: 10.00 over three single units of 30.00
            ' gives 3.33 each, 9.99 in all, and the 0.01 gap goes to one line.
            If wn_somadesconto <> 0 Then
                ' Rebuilds the total discount the item rows actually carry as qtd × desconto, then
                ' rounds it to cents.
                For i = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                    With dsNota.Tables("nfe_itens").Rows(i)
                        wn_ted_desconto = wn_ted_desconto + (.Item("qtd") * .Item("desconto"))
                    End With
                Next

                wn_ted_desconto = Math.Round(wn_ted_desconto, 2)

                ' A single-unit order targets the whole discount. Otherwise the target is the
                ' discount scaled by returned products over subtotal; for example, 20.00 × 100.00
                ' / 200.00 = 10.00.
                Dim wn_desconto_alvo As Single = wn_somadesconto
                If wn_totalprodutosqtd <> 1 Then
                    wn_desconto_alvo = Math.Round(wn_somadesconto * wn_totprodutos / wn_descontonf, 2)
                End If

                If wn_ted_desconto <> wn_desconto_alvo Then
                    wn_ted_desconto_totaliza = Math.Round(wn_desconto_alvo - wn_ted_desconto, 2)

                    ' The whole gap goes to the first line with qtd 1, where a change to the unit
                    ' value changes the line total by the same amount. If no line has qtd 1, the
                    ' gap stays.
                    For i = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                        With dsNota.Tables("nfe_itens").Rows(i)
                            If .Item("qtd") = 1 Then
                                ' The discount rises by the gap, and the net price and line total
                                ' fall by it, so each line still balances.
                                .Item("desconto") = Math.Round(.Item("desconto") + wn_ted_desconto_totaliza, 2)
                                .Item("precoliquido") = Math.Round(.Item("precoliquido") - wn_ted_desconto_totaliza, 2)
                                .Item("totalproduto") = Math.Round(.Item("totalproduto") - wn_ted_desconto_totaliza, 2)

                                Exit For
                            End If
                        End With
                    Next
                End If
            End If

            ' The single reference row links the entry invoice to the access key of the sale
            ' invoice.
            dsNota.Tables("nfe_ref").Rows.Add()
            dsNota.Tables("nfe_ref").Rows(0)("referencia") = dsNota.Tables("nfe_venda").Rows(0)("chaveacesso")

            Return True
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' wn_total is the order subtotal and wn_descontototal the order discount. Returns 0 when there
    ''' is no discount, the whole discount when the order has one unit, and otherwise the line's
    ''' proportional share divided per unit and rounded to cents.
    ''' </summary>
    Function retorna_desconto_unitario_proporcional(wn_qtd As Integer, wn_unitario As Single, wn_total As Single, wn_descontototal As Single, wn_totalitenspedido As Integer) As Single
        Dim wn_desconto_unitario As Single = 0

        If wn_descontototal = 0 Then
            wn_desconto_unitario = 0
        Else
            If wn_totalitenspedido = 1 Then
                wn_desconto_unitario = wn_descontototal
            Else
                Dim wn_totalprodutonf As Single = wn_qtd * wn_unitario
                ' Scaling to a percentage and back gives descontototal × line / subtotal. For
                ' example, 3 × 30.00 = 90.00 of 90.00 is 100%, so 10.00 of discount becomes 3.33
                ' per unit.
                Dim wn_pporcentagem As Single = 100 * wn_totalprodutonf / wn_total
                Dim wn_total_item_propocional As Single = wn_descontototal * wn_pporcentagem / 100
                wn_total_item_propocional = wn_total_item_propocional / wn_qtd

                wn_desconto_unitario = Math.Round(wn_total_item_propocional, 2)
            End If
        End If

        Return wn_desconto_unitario
    End Function

    ''' <summary>
    ''' Fills the tax columns of every nfe_itens row, then rebuilds the header totals from those
    ''' rows. cod_regime selects the CFOP columns: N_ for 3, S_ for 1, Sub_ for 2. Each tax value is
    ''' base × rate / 100, passed through truncar; for example, 90.00 at 12% gives 10.80 before
    ''' truncar. Any other cod_regime leaves the tax columns as they are. Returns False, after
    ''' showing the error, if anything throws.
    ''' </summary>
    Function calcular_impostos() As Boolean
        Try
            Dim i As Integer
            Dim wn_aliquota As Single = 0
            Dim wn_base As Single = 0
            Dim wn_icms As Single = 0
            Dim wn_aliquota_icms As Single = 0
            Dim wn_base_pis_cofins As Single = 0

            For i = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                With dsNota.Tables("nfe_itens").Rows(i)
                    ' The ICMS base is the line's net value, so the ICMS, IPI and PIS/COFINS bases
                    ' below all start from totalproduto.
                    .Item("baseicmsunitario") = .Item("precoliquido")
                    .Item("baseicmstotal") = .Item("totalproduto")

                    ' The rate depends only on the customer's state, so each row gets the same
                    ' value.
                    wn_aliquota_icms = devolve_aliquota_icms(dsNota.Tables("mp_pedido").Rows(0)("festado"))

                    Select Case dsNota.Tables("nfe_emissor").Rows(0)("cod_regime")
                        Case 3
                            .Item("P_icms_aliquota") = wn_aliquota_icms
                            .Item("P_icms_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("N_icms_cst")
                            wn_aliquota = wn_aliquota_icms
                            wn_base = (.Item("baseicmstotal") * wn_aliquota) / 100
                            wn_base = truncar(wn_base)
                            .Item("P_icms_valor") = wn_base
                            wn_icms = wn_base
                            .Item("P_ipi_aliquota") = dsNota.Tables(wc_tabelacfop).Rows(0)("N_ipi_aliquota")
                            ' A non-zero reducaobase switches to the reduced-base IPI CST.
                            ' preencher_dados_basicos sets reducaobase to 0 on every row, so the
                            ' normal CST is used.
                            If .Item("reducaobase") <> 0 Then
                                .Item("P_ipi_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("N_ipi_cstreducao")
                            Else
                                .Item("P_ipi_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("N_ipi_cst")
                            End If
                            wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("N_ipi_aliquota")
                            wn_base = (.Item("totalproduto") * wn_aliquota) / 100
                            wn_base = truncar(wn_base)
                            .Item("P_ipi_valor") = wn_base
                            .Item("P_pis_aliquota") = dsNota.Tables(wc_tabelacfop).Rows(0)("N_pis_aliquota")
                            wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("N_pis_aliquota")
                            .Item("P_pis_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("N_pis_cst")
                            ' The ICMS value just computed is passed in with the bases. PIS and
                            ' COFINS make the same call with the same arguments, so both use one
                            ' base.
                            wn_base_pis_cofins = retorna_BC_PIS_COFINS(dsNota.Tables(wc_tabelacfop), dsNota.Tables("nfe_emissor").Rows(0)("cod_regime"), wn_icms, .Item("baseicmstotal"), .Item("totalproduto"), .Item("reducaobase"))
                            wn_base = (wn_base_pis_cofins * wn_aliquota) / 100
                            wn_base = truncar(wn_base)
                            .Item("P_pis_valor") = wn_base
                            .Item("P_cofins_aliquota") = dsNota.Tables(wc_tabelacfop).Rows(0)("N_cofins_aliquota")
                            wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("N_cofins_aliquota")
                            .Item("P_cofins_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("N_cofins_cst")
                            wn_base_pis_cofins = retorna_BC_PIS_COFINS(dsNota.Tables(wc_tabelacfop), dsNota.Tables("nfe_emissor").Rows(0)("cod_regime"), wn_icms, .Item("baseicmstotal"), .Item("totalproduto"), .Item("reducaobase"))
                            wn_base = (wn_base_pis_cofins * wn_aliquota) / 100
                            wn_base = truncar(wn_base)
                            .Item("P_cofins_valor") = wn_base
                        Case 1  'SIMPLES
                            .Item("P_icms_aliquota") = wn_aliquota_icms
                            .Item("P_icms_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("S_icms_cst")
                            wn_aliquota = wn_aliquota_icms
                            ' Regime 1 takes ICMS on totalproduto and IPI on baseicmstotal. Both
                            ' hold the same value here, so the results match the other regimes'
                            ' ordering.
                            wn_base = (.Item("totalproduto") * wn_aliquota) / 100
                            wn_base = truncar(wn_base)
                            .Item("P_icms_valor") = wn_base
                            wn_icms = wn_base
                            .Item("P_ipi_aliquota") = dsNota.Tables(wc_tabelacfop).Rows(0)("S_ipi_aliquota")
                            .Item("P_ipi_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("S_ipi_cst")
                            wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("S_ipi_aliquota")
                            wn_base = (.Item("baseicmstotal") * wn_aliquota) / 100
                            wn_base = truncar(wn_base)
                            .Item("P_ipi_valor") = wn_base
                            .Item("P_pis_aliquota") = dsNota.Tables(wc_tabelacfop).Rows(0)("S_pis_aliquota")
                            wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("S_pis_aliquota")
                            .Item("P_pis_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("S_pis_cst")
                            wn_base_pis_cofins = retorna_BC_PIS_COFINS(dsNota.Tables(wc_tabelacfop), dsNota.Tables("nfe_emissor").Rows(0)("cod_regime"), wn_icms, .Item("baseicmstotal"), .Item("totalproduto"), .Item("reducaobase"))
                            wn_base = (wn_base_pis_cofins * wn_aliquota) / 100
                            wn_base = truncar(wn_base)
                            .Item("P_pis_valor") = wn_base
                            .Item("P_cofins_aliquota") = dsNota.Tables(wc_tabelacfop).Rows(0)("S_cofins_aliquota")
                            wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("S_cofins_aliquota")
                            .Item("P_cofins_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("S_cofins_cst")
                            wn_base_pis_cofins = retorna_BC_PIS_COFINS(dsNota.Tables(wc_tabelacfop), dsNota.Tables("nfe_emissor").Rows(0)("cod_regime"), wn_icms, .Item("baseicmstotal"), .Item("totalproduto"), .Item("reducaobase"))
                            wn_base = (wn_base_pis_cofins * wn_aliquota) / 100
                            wn_base = truncar(wn_base)
                            .Item("P_cofins_valor") = wn_base
                        Case 2  'SUBSTITUTO
                            .Item("P_icms_aliquota") = wn_aliquota_icms
                            .Item("P_icms_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_icms_cst")
                            wn_aliquota = wn_aliquota_icms
                            wn_base = (.Item("baseicmstotal") * wn_aliquota) / 100
                            wn_base = truncar(wn_base)
                            .Item("P_icms_valor") = wn_base
                            wn_icms = wn_base
                            .Item("P_ipi_aliquota") = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_ipi_aliquota")
                            If .Item("reducaobase") <> 0 Then
                                .Item("P_ipi_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_ipi_cstreducao")
                            Else
                                .Item("P_ipi_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_ipi_cst")
                            End If
                            wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_ipi_aliquota")
                            wn_base = (.Item("totalproduto") * wn_aliquota) / 100
                            wn_base = truncar(wn_base)
                            .Item("P_ipi_valor") = wn_base
                            .Item("P_pis_aliquota") = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_pis_aliquota")
                            wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_pis_aliquota")
                            .Item("P_pis_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_pis_cst")
                            wn_base_pis_cofins = retorna_BC_PIS_COFINS(dsNota.Tables(wc_tabelacfop), dsNota.Tables("nfe_emissor").Rows(0)("cod_regime"), wn_icms, .Item("baseicmstotal"), .Item("totalproduto"), .Item("reducaobase"))
                            wn_base = (wn_base_pis_cofins * wn_aliquota) / 100
                            wn_base = truncar(wn_base)
                            .Item("P_pis_valor") = wn_base
                            .Item("P_cofins_aliquota") = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_cofins_aliquota")
                            wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_cofins_aliquota")
                            .Item("P_cofins_cst") = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_cofins_cst")
                            wn_base_pis_cofins = retorna_BC_PIS_COFINS(dsNota.Tables(wc_tabelacfop), dsNota.Tables("nfe_emissor").Rows(0)("cod_regime"), wn_icms, .Item("baseicmstotal"), .Item("totalproduto"), .Item("reducaobase"))
                            wn_base = (wn_base_pis_cofins * wn_aliquota) / 100
                            wn_base = truncar(wn_base)
                            .Item("P_cofins_valor") = wn_base
                    End Select
                End With
            Next

            ' Accepts the tax edits so the item rows go to the server as unchanged rows.
            dsNota.Tables("nfe_itens").AcceptChanges()

            Dim wn_totalprodutosdesonto As Single = 0
            Dim wn_totalprodutos As Single = 0
            Dim wn_totalprodutosbruto As Single = 0
            Dim wn_totalbase As Single = 0
            Dim wn_totalicms As Single = 0
            Dim wn_totalipi As Single = 0
            Dim wn_totalPIS As Single = 0
            Dim wn_totalcofins As Single = 0
            Dim wn_totalnota As Single = 0
            Dim wn_totaloutras As Single = 0
            Dim wn_totalibpt As Single = 0

            ' Line taxes are rounded to cents before summing, so the header totals equal the sums
            ' of the rounded line values.
            For i = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                With dsNota.Tables("nfe_itens").Rows(i)
                    wn_totalprodutosdesonto = wn_totalprodutosdesonto + (.Item("desconto") * .Item("qtd"))
                    wn_totalprodutos = wn_totalprodutos + .Item("totalproduto")
                    wn_totalprodutosbruto = wn_totalprodutosbruto + .Item("totalprodutobruto")
                    wn_totalbase = wn_totalbase + .Item("baseicmstotal")
                    wn_totalicms = wn_totalicms + Math.Round(.Item("P_icms_valor"), 2)
                    wn_totalipi = wn_totalipi + Math.Round(.Item("P_ipi_valor"), 2)
                    wn_totalPIS = wn_totalPIS + Math.Round(.Item("P_pis_valor"), 2)
                    wn_totalcofins = wn_totalcofins + Math.Round(.Item("P_cofins_valor"), 2)
                    wn_totaloutras = wn_totaloutras + Math.Round(.Item("voutras"), 2)
                    wn_totalibpt = wn_totalibpt + Math.Round(.Item("vl_ibpt"), 2)
                End With
            Next

            ' The invoice total is net products plus header freight, IPI and other charges; ICMS,
            ' PIS and COFINS are not added. For example, 90.00 + 15.00 + 0 + 0 = 105.00.
            wn_totalnota = wn_totalprodutos + dsNota.Tables("nfe_cabec").Rows(0)("tot_frete") + wn_totalipi + wn_totaloutras

            With dsNota.Tables("nfe_cabec").Rows(0)
                .Item("tot_desconto") = wn_totalprodutosdesonto
                ' The header shows gross products, and discounts are totalled separately,
                ' replacing the net figure preencher_dados_basicos stored.
                .Item("tot_produtos") = wn_totalprodutosbruto
                .Item("tot_bc") = wn_totalbase
                .Item("tot_icms") = Math.Round(wn_totalicms, 2)
                .Item("tot_ipi") = Math.Round(wn_totalipi, 2)
                .Item("tot_pis") = Math.Round(wn_totalPIS, 2)
                .Item("tot_cofins") = Math.Round(wn_totalcofins, 2)
                .Item("tot_nota") = wn_totalnota
                .Item("voutras") = wn_totaloutras
                .Item("tot_ibpt") = wn_totalibpt
            End With

            dsNota.Tables("nfe_cabec").AcceptChanges()

            Return True
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' For each regime a flag equal to 1 takes the rate from nfe_estados by the state's sigla: the
    ''' icmsdevolucao column when the CFOP row's devolucao is True, otherwise icms. A flag with any
    ''' other value uses the fixed rate column of that regime. An unknown regime, or any exception
    ''' such as an empty wc_tabelacfop, yields 0.
    ''' </summary>
    Public Function devolve_aliquota_icms(wc_estado As String) As Single
        Dim wn_aliquota As Single = 0

        Try
            Select Case dsNota.Tables("nfe_emissor").Rows(0)("cod_regime")
                Case 3
                    If dsNota.Tables(wc_tabelacfop).Rows(0)("optICMSTabelaNormal") = 1 Then
                        If dsNota.Tables(wc_tabelacfop).Rows(0)("devolucao") = True Then
                            wn_aliquota = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icmsdevolucao", wc_estado)
                        Else
                            wn_aliquota = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icms", wc_estado)
                        End If
                    Else
                        wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("N_icms_aliquota")
                    End If
                Case 1
                    If dsNota.Tables(wc_tabelacfop).Rows(0)("optICMSTabelaSimples") = 1 Then
                        If dsNota.Tables(wc_tabelacfop).Rows(0)("devolucao") = True Then
                            wn_aliquota = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icmsdevolucao", wc_estado)
                        Else
                            wn_aliquota = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icms", wc_estado)
                        End If
                    Else
                        wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("S_icms_aliquota")
                    End If
                Case 2
                    If dsNota.Tables(wc_tabelacfop).Rows(0)("optICMSTabelaSub") = 1 Then
                        If dsNota.Tables(wc_tabelacfop).Rows(0)("devolucao") = True Then
                            wn_aliquota = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icmsdevolucao", wc_estado)
                        Else
                            wn_aliquota = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icms", wc_estado)
                        End If
                    Else
                        wn_aliquota = dsNota.Tables(wc_tabelacfop).Rows(0)("Sub_icms_aliquota")
                    End If
            End Select
        Catch ex As Exception
            wn_aliquota = 0
        End Try

        Return wn_aliquota
    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' Commits any cell still being edited in the grid to mp_pedidoitem before the checks read
        ' it.
        MpdevolucaoBindingSource.EndEdit()
        If Not consiste_campos() Then Exit Sub
        ' The invoice is built only while optNota is enabled. When it is disabled, the nfe tables
        ' are sent exactly as the server loaded them.
        If optNota.Enabled Then
            If Not preencher_dados_basicos() Then Exit Sub
            If Not calcular_impostos() Then Exit Sub
        End If

        ' Confirmation comes after the invoice is built, so build errors appear before the user is
        ' asked.
        Select Case stMarketPlace.devolucao_cancelamento
            Case "D"
                If Not confirma("Confirmar", "Confirma devolução ?") Then Exit Sub
            Case "C"
                If Not confirma("Confirmar", "Confirma cancelamento ?") Then Exit Sub
        End Select

        If grava_nfe_lordanor() Then
            ' Option 1 can only be set while optNota is enabled, so nfe_cabec row 0 was built
            ' during this click.
            If optNota.EditValue = 1 Then
                With dsNota.Tables("nfe_cabec").Rows(0)
                    stNFE.codemissor = .Item("cod_emissor")
                    stNFE.codcfop = .Item("cod_cfop")
                End With

                stNFE.codtransportadora = 0
                stNFE.confirma = False
                stNFE.tipoemissao = "N"
                stNFE.notamarketplace = True
                stNFE.notamarketplaceVE = "E"
                stNFE.codpedidomp = stMarketPlace.codpedido
                ' Cleared before the call; it stays False unless NFeEmitir sets it.
                stMarketPlace.sucessonfe = False
                stNFE.notamarketplacepuxarbase64 = False
                stMarketPlace.nfe_auto_nota = dsNota.Tables("nfe_cabec").Rows(0)("nota")
                stMarketPlace.nfe_auto_serie = dsNota.Tables("nfe_cabec").Rows(0)("serie")
                stMarketPlace.nfe_auto_natop = dsNota.Tables("nfe_cabec").Rows(0)("natop")
                stMarketPlace.pedidoentrelojas = False
                stNFE.wl_visualizarINI = False

                ' codnota holds the code that grava_nfe_lordanor took from the server.
                NFeEmitir(stNFE.codnota, "on")

                stMarketPlace.confirmanfe = True

                If stMarketPlace.sucessonfe Then
                Else
                    mensagem("Atenção!", "Nf-e de entrada não foi emitida. Faça a correção na rotina de Emissão de Notas Fiscais.")
                End If
            End If

            ' The order change is already saved at this point, so it is confirmed even when the
            ' NF-e was not issued.
            stMarketPlace.confirmapedido = True
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Checks the store, the three options and the quantities, shows the first problem found and
    ''' focuses the control. Returns False for it.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        If cmbLoja.EditValue = 0 Then
            mensagem("Atenção!", "Selecione a loja para a entrada do produto.")
            cmbLoja.Focus()
            Return False
        End If

        If optNota.EditValue = 0 Then
            mensagem("Atenção!", "Escolha uma opção para emissão da NF-e de Entrada.")
            optNota.Focus()
            Return False
        End If

        If optValor.EditValue = "" Then
            mensagem("Atenção!", "Escolha uma opção para Valor do Pedido.")
            optValor.Focus()
            Return False
        End If

        If optFrete.EditValue = "" Then
            mensagem("Atenção!", "Escolha uma opção para Frete.")
            optFrete.Focus()
            Return False
        End If

        Dim wn_qtd As Integer = 0

        ' Checked rows add their qtddevolver and may not exceed qtd; for example, qtd 3 with
        ' qtddevolver 4 is refused. Unchecked rows must have qtddevolver 0.
        For i = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
            With dsNota.Tables("mp_pedidoitem").Rows(i)
                If .Item("ok") = True Then
                    wn_qtd = wn_qtd + dsNota.Tables("mp_pedidoitem").Rows(i)("qtddevolver")

                    If .Item("qtddevolver") > .Item("qtd") Then
                        mensagem("Atenção!", "Existe quantidade a devolver maior que a quantidade do pedido.")
                        Return False
                    End If
                Else
                    If .Item("qtddevolver") <> 0 Then
                        mensagem("Atenção!", "Existe quantidade a devolver sem produto marcado para devolução.")
                        Return False
                    End If
                End If
            End With
        Next

        ' Only the overall total must be above zero, so a checked row at 0 passes when another row
        ' returns units.
        If wn_qtd = 0 Then
            mensagem("Atenção!", "Não foi informada quantidade a devolver.")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Sends dsNota and the remaining-sale DataSet to the server with the store, the
    ''' commercial-return flag and the new status. Returns True only when the server answers with vf
    ''' True.
    ''' </summary>
    Public Function grava_nfe_lordanor() As Boolean
        Dim wl_erro As Boolean = True
        Dim campos As New DataTable
        Dim wl_dataset As New DataSet

        wl_dataset = criar_ds_entrada()

        ' criar_ds_entrada reports failure with an empty DataSet and has already shown the error.
        If wl_dataset.Tables.Count = 0 Then
            Return False
        End If

        Dim wn_codloja As Integer = cmbLoja.EditValue
        Dim wn_novostatus As Integer = retorna_novo_status()
        ' "N" goes with option 1, which issues an entry NF-e; any other option sends "D".
        Dim wc_devolucaocomercial As String = IIf(optNota.EditValue = 1, "N", "D")

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                campos = WebServiceLocal.frmMP_NotaEntradaSalvar(wn_wregcliente, stMarketPlace.codpedido, wn_codloja, wc_devolucaocomercial, wn_novostatus, stUsuario.codigo, dsNota, wl_dataset)
            Catch ex As Exception
                wl_erro = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                campos = ws.frmMP_NotaEntradaSalvar(wn_wregcliente, stMarketPlace.codpedido, wn_codloja, wc_devolucaocomercial, wn_novostatus, stUsuario.codigo, dsNota, wl_dataset)
            Catch ex As Exception
                wl_erro = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_erro Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            If campos.Rows(0)("vf") = False Then
                erro_comum(campos.Rows(0)("mensagem"))
                Return False
            Else
                ' The server's code is kept only when none is set, and the Load handler resets it
                ' to zero each time the form opens.
                If stNFE.codnota = 0 Then
                    stNFE.codnota = campos.Rows(0)("codigo")
                End If

                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' A return gives 16 when every row, checked or not, has qtddevolver equal to qtd, and 17 at
    ''' the first row that differs. An unchecked row has 0 and so makes it 17. A cancellation gives
    ''' 20, and any other mode returns the Integer default 0.
    ''' </summary>
    Function retorna_novo_status() As Integer
        Dim wn_status As Integer

        Select Case stMarketPlace.devolucao_cancelamento
            Case "D"
                wn_status = 16  'Devolução Total

                For i = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
                    With dsNota.Tables("mp_pedidoitem").Rows(i)
                        If .Item("qtd") <> .Item("qtddevolver") Then
                            wn_status = 17  'Devolução Parcial
                            Exit For
                        End If
                    End With
                Next
            Case "C"
                wn_status = 20

        End Select

        Return wn_status
    End Function

    ''' <summary>
    ''' Builds what is left of the sale after the return: one venda_item row per order item with the
    ''' kept quantity, plus header, payment and order totals. Clears all tables on failure.
    ''' </summary>
    Function criar_ds_entrada() As DataSet
        Dim dsEntrada As New DataSet
        Dim vlsubtotal As Single = 0

        Try
            criar_tabela("mp_pedido", dsEntrada)
            criar_tabela("venda_cabec", dsEntrada)
            criar_tabela("venda_item", dsEntrada)
            criar_tabela("venda_financeiro", dsEntrada)

            dsEntrada.Tables("mp_pedido").Columns.Add("vlsubtotal", GetType(Single))
            dsEntrada.Tables("mp_pedido").Columns.Add("vlfrete", GetType(Single))
            dsEntrada.Tables("mp_pedido").Columns.Add("vldesconto", GetType(Single))
            dsEntrada.Tables("mp_pedido").Columns.Add("vltotal", GetType(Single))

            dsEntrada.Tables("venda_cabec").Columns.Add("codigo", GetType(Integer))
            dsEntrada.Tables("venda_cabec").Columns.Add("vlliquido", GetType(Single))
            dsEntrada.Tables("venda_cabec").Columns.Add("bccomissao", GetType(Single))

            dsEntrada.Tables("venda_item").Columns.Add("cod_produto", GetType(Integer))
            dsEntrada.Tables("venda_item").Columns.Add("cod_operacao", GetType(Integer))
            dsEntrada.Tables("venda_item").Columns.Add("qtde", GetType(Integer))
            dsEntrada.Tables("venda_item").Columns.Add("qtddevolver", GetType(Integer))
            dsEntrada.Tables("venda_item").Columns.Add("precopadrao", GetType(Single))
            dsEntrada.Tables("venda_item").Columns.Add("desconto_v", GetType(Single))
            dsEntrada.Tables("venda_item").Columns.Add("precoliquido", GetType(Single))
            dsEntrada.Tables("venda_item").Columns.Add("precocusto", GetType(Single))
            dsEntrada.Tables("venda_item").Columns.Add("cod_modelo", GetType(Integer))

            dsEntrada.Tables("venda_financeiro").Columns.Add("valor", GetType(Single))

            ' Every order row is copied, including unchecked ones, so qtde is the quantity kept;
            ' for example, qtd 3 with qtddevolver 1 gives 2.
            For i = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
                With dsNota.Tables("mp_pedidoitem").Rows(i)
                    dsEntrada.Tables("venda_item").Rows.Add()
                    ' The table starts empty and gets one row per pass, so Rows(i) is the row just
                    ' added.
                    dsEntrada.Tables("venda_item").Rows(i)("cod_produto") = .Item("cod_produto")
                    dsEntrada.Tables("venda_item").Rows(i)("cod_operacao") = 1
                    dsEntrada.Tables("venda_item").Rows(i)("qtde") = .Item("qtd") - .Item("qtddevolver")
                    dsEntrada.Tables("venda_item").Rows(i)("qtddevolver") = .Item("qtddevolver")
                    dsEntrada.Tables("venda_item").Rows(i)("precopadrao") = .Item("preco")
                    dsEntrada.Tables("venda_item").Rows(i)("desconto_v") = 0
                    dsEntrada.Tables("venda_item").Rows(i)("precoliquido") = .Item("preco")
                    dsEntrada.Tables("venda_item").Rows(i)("precocusto") = .Item("precocusto")
                    dsEntrada.Tables("venda_item").Rows(i)("cod_modelo") = .Item("cod_modelo")

                    ' Sums the value kept; for example, 2 × 50.00 adds 100.00. The same figure
                    ' becomes the header's net value, commission base and payment amount.
                    vlsubtotal = vlsubtotal + ((.Item("qtd") - .Item("qtddevolver")) * .Item("preco"))
                End With
            Next

            dsEntrada.Tables("venda_cabec").Rows.Add()
            With dsEntrada.Tables("venda_cabec").Rows(0)
                .Item("codigo") = dsNota.Tables("mp_pedido").Rows(0)("cod_venda")
                .Item("vlliquido") = vlsubtotal
                .Item("bccomissao") = vlsubtotal
            End With

            dsEntrada.Tables("venda_financeiro").Rows.Add()
            With dsEntrada.Tables("venda_financeiro").Rows(0)
                .Item("valor") = vlsubtotal
            End With

            Dim vlfrete As Single = dsNota.Tables("mp_pedido").Rows(0)("vlfrete")
            Dim vldesconto As Single = dsNota.Tables("mp_pedido").Rows(0)("vldesconto")
            Dim vlsubtotalnota As Single = dsNota.Tables("mp_pedido").Rows(0)("vlsubtotal")

            ' optValor "S" replaces the order subtotal with the value kept; otherwise the original
            ' subtotal is sent.
            If optValor.EditValue = "S" Then
                vlsubtotalnota = vlsubtotal
            End If

            If optFrete.EditValue = "S" Then
                vlfrete = 0
            End If

            ' With neither subtotal nor freight left, the discount is dropped so vltotal comes out
            ' 0 rather than negative. For example, a full return with both options "S" gives 0 + 0
            ' − 0.
            If vlsubtotalnota = 0 And vlfrete = 0 Then
                vldesconto = 0
            End If

            dsEntrada.Tables("mp_pedido").Rows.Add()
            With dsEntrada.Tables("mp_pedido").Rows(0)
                .Item("vlsubtotal") = vlsubtotalnota
                .Item("vlfrete") = vlfrete
                .Item("vldesconto") = vldesconto
                .Item("vltotal") = vlsubtotalnota + vlfrete - vldesconto
            End With
        Catch ex As Exception
            erro_comum(Err.Description)
            ' Clearing the tables is how failure is reported: grava_nfe_lordanor stops when it sees
            ' no tables.
            dsEntrada.Tables.Clear()
        End Try

        Return dsEntrada
    End Function

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Checks every item at its full quantity; the user can still edit the grid afterwards when
        ' the mode is a return.
        devolver_tudo()
    End Sub

    ''' <summary>
    ''' Overwrites ok and qtddevolver on every row, ignoring what the user had entered.
    ''' </summary>
    Function devolver_tudo() As Boolean
        For i = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
            dsNota.Tables("mp_pedidoitem").Rows(i)("ok") = True
            dsNota.Tables("mp_pedidoitem").Rows(i)("qtddevolver") = dsNota.Tables("mp_pedidoitem").Rows(i)("qtd")
        Next

        Return True
    End Function

    Private Sub navEditar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEditar.LinkClicked
        ' Lets the user edit the description in the grid. When tipoitemnfe is "F", the edited text
        ' becomes the invoice item's description.
        GridView2.Columns("descricao").OptionsColumn.AllowEdit = True
        GridView2.Columns("descricao").OptionsColumn.AllowFocus = True
    End Sub

    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        ' Closing only disposes the form; no data is sent to the server.
        If confirma("Sair", "Deseja sair sem fazer a devolução ?") Then
            Me.Dispose()
        End If
    End Sub
End Class
