Partial Module WebServiceLocal

#Region "pedidos de compra, recebimento, conciliacao e consultas externas"
    ' Next order number: the highest numeric order code plus one.
    Public Function novo_numero_pedido(ByVal wn_registro As Integer) As String
        ' With an empty table, isnull turns the max into 0, so the first order gets 1. An
        ' aggregate without grouping returns exactly one row when the query runs, so an empty
        ' result here means the query failed and the stored last error is thrown.
        Dim tb As DataTable = wsb_consulta(wn_registro, "retorno", "select isnull(max(ordem_codigo),0)+1 from pedcompra")
        If tb.Rows.Count = 0 Then Throw New Exception(wsb_ultimo_erro)
        Return CStr(tb.Rows(0)(0))
    End Function

    ''' <summary>
    ''' Tells whether any order already uses the given order code. The code is trimmed first, so a
    ''' value padded with spaces matches the stored one.
    ''' </summary>
    Public Function verifica_pedido_existe(ByVal wn_registro As Integer, ByVal wc_codigopedido As String) As Boolean
        Dim tb As DataTable = wsb_consulta(wn_registro, "retorno", "select count(*) from pedcompra where codigopedido=@pcodigopedido", "pcodigopedido", Trim(wc_codigopedido))
        ' As in novo_numero_pedido, count(*) always yields one row on success, so zero rows can
        ' only come from a failed query.
        If tb.Rows.Count = 0 Then Throw New Exception(wsb_ultimo_erro)
        Return tb.Rows(0)(0) > 0
    End Function

    ' A received XML (repositorio_nfe) can be reconciled only when a purchase order receipt carries its access key.
    Public Function Compras_Conciliacao_XML_VerificarRecebido(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As DataTable
        ' The result row starts as the failure answer (empty message, vf False, codigo 0), and
        ' only the success branch changes vf and codigo.
        Dim dtb As New dsRetornoWeb.retornoDataTable
        dtb.Rows.Add()
        dtb.Rows(0)("mensagem") = ""
        dtb.Rows(0)("vf") = False
        dtb.Rows(0)("codigo") = 0
        ' If several receipts carry the same access key, the first row returned decides the
        ' codigo.
        Dim tb As DataTable = wsb_consulta(wn_registro, "retorno", "select pedcompra_recebecabec.codigo from pedcompra_recebecabec inner join repositorio_nfe on pedcompra_recebecabec.chaveacessonfe=repositorio_nfe.chaveacessonfe where repositorio_nfe.codigo=@pcodigo", "pcodigo", wn_codigo)
        ' A table with no columns is how a failed query shows up; the common error text is put in
        ' mensagem.
        If tb.Columns.Count = 0 Then
            dtb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, wsb_ultimo_erro, True)
        ElseIf tb.Rows.Count = 0 Then
            dtb.Rows(0)("mensagem") = "Este XML não foi recebido em nenhum pedido de compra."
        Else
            dtb.Rows(0)("vf") = True
            dtb.Rows(0)("codigo") = tb.Rows(0)(0)
        End If
        Return dtb
    End Function

    ' Marketplace order: keeps the city IBGE code of the invoice address and moves the status with its history.
    Public Function mp_validardados_ibgestatus_web(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_codigoibge As Integer, ByVal wn_codusuario As Integer, ByVal wn_codstatusde As Integer, ByVal wn_codstatuspara As Integer, ByVal wc_obs As String) As DataTable
        ' The order update and the history insert both run inside the same wsb_gravar callback.
        ' The order code is then written into the result row rr.
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                             wsb_exec(cm, "update mp_pedido set fibge=@pfibge,cod_status=@pcod_status where codigo=@pcodigo", "pfibge", wn_codigoibge, "pcod_status", wn_codstatuspara, "pcodigo", wn_codpedido)
                                             wsb_exec(cm, "insert into mp_statuspedidohistorico (cod_pedido,cod_usuario,cod_statusde,cod_statuspara,dtmovimento,obs) values (@pcod_pedido,@pcod_usuario,@pcod_statusde,@pcod_statuspara,@pdtmovimento,@pobs)",
                                                    "pcod_pedido", wn_codpedido, "pcod_usuario", wn_codusuario, "pcod_statusde", wn_codstatusde, "pcod_statuspara", wn_codstatuspara, "pdtmovimento", Today, "pobs", UCase(Mid(wc_obs & "", 1, 50)))
                                             rr("codigo") = wn_codpedido
                                         End Sub)
    End Function

    ' Receives a purchase order at a store: the receipt header and items, the order items' received and
    ' open quantities, the stock of the store that holds it (LojaMovEstoque, or the store itself) with its
    ' ledger, the new prices and last receipt date of the colours, the models' NCM and the order totals
    ' (cod_statusrecebe 3 when all was received, 2 otherwise).
    Public Function recebimento_pedido(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigopedido As Integer, ByVal wn_codigousuario As Integer, ByVal wc_ndocumento As String, ByVal wn_numeronf As Integer, ByVal wn_valornf As Single, ByVal wd_emissaonf As Date,
                                       ByVal tbModelos As DataTable, ByVal tbProdutos As DataTable, ByVal tbNCM As DataTable, ByVal wl_logqtdok As Boolean, ByVal wd_datarecebeloja As Date, ByVal wn_LojaMovEstoque As Integer) As DataTable
        ' A positive wn_LojaMovEstoque sends the stock to that store. The receipt header itself is
        ' always recorded under wn_codigoloja.
        Dim wn_lojaestoque As Integer = If(wn_LojaMovEstoque > 0, wn_LojaMovEstoque, wn_codigoloja)
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                             ' Sums the quantity received on every product row,
                                             ' including zero rows; the total becomes qtdrecebida
                                             ' in the header.
                                             Dim wn_qtd As Integer = 0
                                             For Each item As DataRow In tbProdutos.Rows
                                                 wn_qtd += item("recebido")
                                             Next
                                             ' scope_identity returns the key of the header just
                                             ' inserted. That key links the receipt lines and
                                             ' stock entries, and it is returned to the caller.
                                             Dim wn_cabec As Integer = wsb_escalar(cm, "insert into pedcompra_recebecabec (cod_pedcompra,cod_loja,data,usuario,numeronf,valornf,emissaonf,qtdrecebida) values (@pcod_pedcompra,@pcod_loja,@pdata,@pusuario,@pnumeronf,@pvalornf,@pemissaonf,@pqtdrecebida); select cast(scope_identity() as int)",
                                                    "pcod_pedcompra", wn_codigopedido, "pcod_loja", wn_codigoloja, "pdata", wd_datarecebeloja.Date, "pusuario", wn_codigousuario, "pnumeronf", wn_numeronf, "pvalornf", wn_valornf, "pemissaonf", wd_emissaonf.Date, "pqtdrecebida", wn_qtd)
                                             For Each item As DataRow In tbProdutos.Rows
                                                 ' The right-hand side reads the old recebido, so
                                                 ' qtde and saldo come out consistent. For example,
                                                 ' with 10 ordered, 4 already received and 3 now,
                                                 ' recebido becomes 7 and saldo 3.
                                                 wsb_exec(cm, "update pedcompra_item set qtde=@pqtde,recebido=isnull(recebido,0)+@precebido,saldo=@pqtde-(isnull(recebido,0)+@precebido) where codigo=@pcodigo",
                                                        "pqtde", item("qtdepedida"), "precebido", item("recebido"), "pcodigo", item("codigo"))
                                                 ' Rows with nothing received still get their ordered
                                                 ' quantity and balance updated above. They get no
                                                 ' receipt line and no stock entry.
                                                 If item("recebido") = 0 Then Continue For
                                                 wsb_exec(cm, "insert into pedcompra_recebeitens (cod_recebecabec,cod_produto,recebido,precocusto,precovenda) values (@pcod_recebecabec,@pcod_produto,@precebido,@pprecocusto,@pprecovenda)",
                                                        "pcod_recebecabec", wn_cabec, "pcod_produto", item("cod_produto"), "precebido", item("recebido"), "pprecocusto", item("precocusto_pedido"), "pprecovenda", item("precovenda_pedido"))
                                                 ' Stock goes to the store chosen above, dated with
                                                 ' the store receipt date and tied to the receipt
                                                 ' header.
                                                 wsb_entrada_estoque(cm, wn_lojaestoque, item("cod_produto"), item("cod_modelo"), item("recebido"), wd_datarecebeloja.Date, wn_cabec)
                                             Next
                                             For Each modelo As DataRow In tbModelos.Rows
                                                 ' Each colour row carries its new sale and cost
                                                 ' prices. The receipt date becomes its last receipt
                                                 ' date.
                                                 wsb_exec(cm, "update modelo_cor set precovenda=@pprecovenda,precocusto=@pprecocusto,dtrecebeult=@pdtrecebeult where codigo=@pcodigo",
                                                        "pprecovenda", modelo("precovenda"), "pprecocusto", modelo("precocusto"), "pdtrecebeult", wd_datarecebeloja.Date, "pcodigo", modelo("codigo"))
                                             Next
                                             For Each ncm As DataRow In tbNCM.Rows
                                                 wsb_exec(cm, "update modelo set ncm=@pncm where codigo=@pcodigo", "pncm", ncm("ncm"), "pcodigo", ncm("codigo"))
                                             Next
                                             ' Totals are summed over all items of the order, not
                                             ' only the rows sent in tbProdutos. The receive
                                             ' status comes from the caller's wl_logqtdok flag
                                             ' rather than from the sums.
                                             wsb_exec(cm, "update pedcompra set qtde=(select isnull(sum(qtde),0) from pedcompra_item where cod_pedcompra=@pcodigo),recebido=(select isnull(sum(recebido),0) from pedcompra_item where cod_pedcompra=@pcodigo)" &
                                                    ",saldo=(select isnull(sum(saldo),0) from pedcompra_item where cod_pedcompra=@pcodigo),cod_statusrecebe=@pcod_statusrecebe where codigo=@pcodigo", "pcodigo", wn_codigopedido, "pcod_statusrecebe", If(wl_logqtdok, 3, 2))
                                             ' The caller gets the new receipt header code, not
                                             ' the order code.
                                             rr("codigo") = wn_cabec
                                         End Sub)
    End Function

    ' Several card operations become one: the first (shown) gets the whole value as one cash payment,
    ' the others are zeroed; their instalments are removed.
    Public Function agrupar_financeiro_conciliacao(ByVal wn_registro As Integer, ByVal wn_valortotal As Single, ByVal tbCodigos As DataTable) As DataTable
        ' Every listed operation loses its instalments and becomes payment type 1. For example,
        ' with three codes and a total of 150, the first gets 150 in 1 instalment and the others 0
        ' in 0.
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                             For i As Integer = 0 To tbCodigos.Rows.Count - 1
                                                 wsb_exec(cm, "delete from venda_parcelas where cod_financeiro=@pcodigo", "pcodigo", tbCodigos.Rows(i)("codigo"))
                                                 wsb_exec(cm, "update venda_financeiro set cod_pagto=1,valor=@pvalor,parcelas=@pparcelas where codigo=@pcodigo",
                                                        "pvalor", If(i = 0, wn_valortotal, 0), "pparcelas", If(i = 0, 1, 0), "pcodigo", tbCodigos.Rows(i)("codigo"))
                                             Next
                                             ' An empty code table writes nothing and returns 0.
                                             rr("codigo") = If(tbCodigos.Rows.Count > 0, tbCodigos.Rows(0)("codigo"), 0)
                                         End Sub)
    End Function

    ' Corrects the payment type of one card operation and rebuilds its instalments (terms and rate of the
    ' store, or of the payment type); a sale also gets its commission base again.
    Public Function corrigir_pagamento_conciliacao(ByVal wn_registro As Integer, ByVal wn_codfinanceiro As Integer, ByVal wd_datafinanceiro As Date, ByVal wn_valorfinanceiro As Single, ByVal wn_bccomissao As Single, ByVal wn_codigoloja As Integer, ByVal wn_codpagto As Integer, ByVal wn_parcelas As Integer, ByVal wc_nsu As String,
                                                   ByVal wn_codtipooperacao As Integer, ByVal wn_codvenda As Integer, ByVal wn_codoperacao As Integer, ByVal wl_existeformasemcomissao As Boolean) As DataTable
        ' Works in four steps: rewrite the operation, delete its old instalments, look up rate,
        ' period and account, then insert the new instalments.
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                             ' The count used for the lookups and the loop is at
                                             ' least 1. The operation row itself stores
                                             ' wn_parcelas as given.
                                             Dim wn_qtd As Integer = Math.Max(wn_parcelas, 1)
                                             wsb_exec(cm, "update venda_financeiro set cod_pagto=@pcod_pagto,parcelas=@pparcelas,nsu=@pnsu,tef=0 where codigo=@pcodigo",
                                                    "pcod_pagto", wn_codpagto, "pparcelas", wn_parcelas, "pnsu", wc_nsu & "", "pcodigo", wn_codfinanceiro)
                                             ' Old instalments are removed before the new set is
                                             ' inserted, so the operation's instalment count
                                             ' matches the new terms.
                                             wsb_exec(cm, "delete from venda_parcelas where cod_financeiro=@pcodigo", "pcodigo", wn_codfinanceiro)
                                             ' The store-specific rate for this payment type and
                                             ' instalment count is tried first. Then comes the
                                             ' general rate of the payment type, and finally 0.
                                             Dim wn_taxa As Object = wsb_escalar(cm, "select taxa from venda_pagtoparcelasloja where cod_loja=@pcod_loja and cod_vendapagto=@pcod_pagto and qtdparcelas=@pqtd", "pcod_loja", wn_codigoloja, "pcod_pagto", wn_codpagto, "pqtd", wn_qtd)
                                             If wn_taxa Is Nothing OrElse IsDBNull(wn_taxa) Then wn_taxa = wsb_escalar(cm, "select taxa from venda_pagtoparcelas where cod_vendapagto=@pcod_pagto and qtdparcelas=@pqtd", "pcod_pagto", wn_codpagto, "pqtd", wn_qtd)
                                             If wn_taxa Is Nothing OrElse IsDBNull(wn_taxa) Then wn_taxa = 0
                                             Dim wn_dias As Object = wsb_escalar(cm, "select periodicidade from venda_pagto where codigo=@pcod_pagto", "pcod_pagto", wn_codpagto)
                                             ' A missing, null or zero periodicity falls back to
                                             ' 30 days between instalments.
                                             If wn_dias Is Nothing OrElse IsDBNull(wn_dias) OrElse wn_dias = 0 Then wn_dias = 30
                                             ' When the store has no account linked to this
                                             ' payment type, the instalments get a null account.
                                             Dim wn_conta As Object = wsb_escalar(cm, "select cod_conta from cp_contacorrenteconcilia where cod_loja=@pcod_loja and cod_vendapagto=@pcod_pagto", "pcod_loja", wn_codigoloja, "pcod_pagto", wn_codpagto)
                                             ' Each instalment gets the same rounded share. For
                                             ' example, 100.00 over 3 gives 33.33 each.
                                             Dim wn_bruto As Decimal = Math.Round(CDec(wn_valorfinanceiro) / wn_qtd, 2)
                                             ' Instalment n falls due n periods after the
                                             ' operation date. With 30 days, that is +30, +60 and
                                             ' so on. The net value removes the rate as a
                                             ' percentage: 33.33 at 2.5 gives 32.50.
                                             For n As Integer = 1 To wn_qtd
                                                 wsb_exec(cm, "insert into venda_parcelas (cod_tipooperacao,cod_venda,cod_operacao,cod_financeiro,cod_conta,nparcela,qtdparcelas,vencimento,valorbruto,taxa,valorliquido,nsu,cod_status) values (@pcod_tipooperacao,@pcod_venda,@pcod_operacao,@pcod_financeiro,@pcod_conta,@pnparcela,@pqtdparcelas,@pvencimento,@pvalorbruto,@ptaxa,@pvalorliquido,@pnsu,1)",
                                                        "pcod_tipooperacao", wn_codtipooperacao, "pcod_venda", wn_codvenda, "pcod_operacao", wn_codoperacao, "pcod_financeiro", wn_codfinanceiro, "pcod_conta", If(wn_conta Is Nothing, DBNull.Value, wn_conta), "pnparcela", n, "pqtdparcelas", wn_qtd,
                                                        "pvencimento", wd_datafinanceiro.Date.AddDays(CInt(wn_dias) * n), "pvalorbruto", wn_bruto, "ptaxa", CDec(wn_taxa), "pvalorliquido", Math.Round(wn_bruto * (1 - CDec(wn_taxa) / 100), 2), "pnsu", wc_nsu & "")
                                             Next
                                             ' A zero sale code means the operation is not tied to
                                             ' a sale, so no commission base is touched.
                                             If wn_codvenda <> 0 Then
                                                 ' With the flag set, the caller's computed base is
                                                 ' stored. Otherwise the sale's net value becomes the
                                                 ' base.
                                                 If wl_existeformasemcomissao Then
                                                     wsb_exec(cm, "update venda_cabec set bccomissao=@pbccomissao where codigo=@pcodigo", "pbccomissao", wn_bccomissao, "pcodigo", wn_codvenda)
                                                 Else
                                                     wsb_exec(cm, "update venda_cabec set bccomissao=vlliquido where codigo=@pcodigo", "pcodigo", wn_codvenda)
                                                 End If
                                             End If
                                             ' The result row carries the financial operation code
                                             ' that was corrected.
                                             rr("codigo") = wn_codfinanceiro
                                         End Sub)
    End Function

    ' Credit bureau (Boa Vista/ACSP) queries: the request goes to the address of the application setting
    ' BoaVistaEndereco (else LN_BOAVISTA_URL, else the stand-in on this machine) with the CPF and the
    ' store's bureau login; the answer text comes back in mensagem.
    Public Function BoaVistaConsultaScore(ByVal wc_cpf As String, ByVal wc_usuario As String, ByVal wc_senha As String) As DataTable
        ' Asks the bureau for a score; the answer and the success flag come back from the shared
        ' request routine.
        Return a8_boavista("score", wc_cpf, wc_usuario, wc_senha)
    End Function

    ''' <summary>
    ''' Same request as the score query with the query type restricao.
    ''' </summary>
    Public Function BoaVistaConsultaRestricao(ByVal wc_cpf As String, ByVal wc_usuario As String, ByVal wc_senha As String) As DataTable
        Return a8_boavista("restricao", wc_cpf, wc_usuario, wc_senha)
    End Function

    ''' <summary>
    ''' Starts from a failure row. vf turns True only after the server answers without an exception.
    ''' </summary>
    Private Function a8_boavista(ByVal wc_consulta As String, ByVal wc_cpf As String, ByVal wc_usuario As String, ByVal wc_senha As String) As DataTable
        Dim dtb As New dsRetornoWeb.retornoDataTable
        dtb.Rows.Add()
        dtb.Rows(0)("vf") = False
        dtb.Rows(0)("codigo") = 0
        ' The nested If falls through only on Nothing, so each source is used only when the one
        ' before it is absent.
        Dim wc_endereco As String = If(System.Configuration.ConfigurationManager.AppSettings("BoaVistaEndereco"), If(Environment.GetEnvironmentVariable("LN_BOAVISTA_URL"), "http://127.0.0.1:8090/boavista"))
        ' Catches a setting or variable that is present but set to an empty value.
        If String.IsNullOrEmpty(wc_endereco) Then
            dtb.Rows(0)("mensagem") = "Endereço da consulta Boa Vista não configurado."
            Return dtb
        End If
        Try
            Using wc As New System.Net.WebClient
                Dim wv As New Specialized.NameValueCollection
                wv.Add("consulta", wc_consulta)
                ' Only digits of the CPF are sent, so "111.222.333-44" goes as "11122233344".
                wv.Add("cpf", RotinasTexto.conteudo_linha_caracteres_validos_string(wc_cpf, "0123456789"))
                wv.Add("usuario", wc_usuario)
                wv.Add("senha", wc_senha)
                ' The response bytes are decoded as UTF-8 and returned unchanged as the message.
                dtb.Rows(0)("mensagem") = System.Text.Encoding.UTF8.GetString(wc.UploadValues(wc_endereco, "POST", wv))
                dtb.Rows(0)("vf") = True
            End Using
        Catch ex As Exception
            ' Any failure, such as a network error or an HTTP error status, ends here with its
            ' message appended, and vf stays False.
            dtb.Rows(0)("mensagem") = "Não foi possível consultar a Boa Vista: " & ex.Message
        End Try
        Return dtb
    End Function
#End Region

End Module
