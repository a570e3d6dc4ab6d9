Imports System.Data.SqlClient

Partial Module WebServiceLocal

#Region "lojas"
    ''' <summary>
    ''' Returns code, trade name and abbreviation of the stores with ativo=1, ordered by codigo, in
    ''' a table named retorno like the other lookups in this module.
    ''' </summary>
    Public Function dsCadastros_loja_resumo_ativas(ByVal wn_registro As Integer) As DataTable
        Return wsb_consulta(wn_registro, "retorno", "select codigo,fantasia,siglaloja from loja where ativo=1 order by codigo")
    End Function

    ''' <summary>
    ''' Filters on ativoretaguarda instead of ativo and also returns prefixo_parcelamento, so a
    ''' store can appear in this list and not in the one above, or the other way round.
    ''' </summary>
    Public Function dsCadastros_loja_resumo_ativasretaguarda(ByVal wn_registro As Integer) As DataTable
        Return wsb_consulta(wn_registro, "retorno", "select codigo,fantasia,siglaloja,prefixo_parcelamento from loja where ativoretaguarda=1 order by codigo")
    End Function

    ''' <summary>
    ''' No filter on ativo, so inactive stores are included too.
    ''' </summary>
    Public Function dsCadastros_loja_resumo_todas(ByVal wn_registro As Integer) As DataTable
        Return wsb_consulta(wn_registro, "retorno", "select codigo,fantasia,siglaloja from loja order by codigo")
    End Function
#End Region

#Region "cashback e cupom de desconto"
    ''' <summary>
    ''' Groups messages by year and month, newest month first; a month with no messages gives no
    ''' row, not a row with zero.
    ''' </summary>
    Public Function CB_QtdSMSEnviado(ByVal wn_registro As Integer) As DataTable
        Return wsb_consulta(wn_registro, "retorno", "select month(dtmensagem) as mes,year(dtmensagem) as ano,count(*) as qtde from cb_mensagem group by year(dtmensagem),month(dtmensagem) order by year(dtmensagem) desc,month(dtmensagem) desc")
    End Function

    ''' <summary>
    ''' Uses the database clock (getdate) and matches both month and year, so the same month of
    ''' earlier years is not counted; count(*) returns one row with 0 when there are no messages.
    ''' </summary>
    Public Function CB_QtdSMSEnviadoMesCorrente(ByVal wn_registro As Integer) As DataTable
        Return wsb_consulta(wn_registro, "retorno", "select count(*) as qtde from cb_mensagem where month(dtmensagem)=month(getdate()) and year(dtmensagem)=year(getdate())")
    End Function

    ' Status 1 (em aberto) past its validity becomes 4 (vencido).
    Public Function CB_MudarStatusVencido(ByVal wn_registro As Integer) As Boolean
        ' The comparison is strictly earlier than today (application clock), so a credit whose
        ' validity is today stays open until the next day; whatever wsb_exec returns is stored in
        ' the retorno codigo.
        Dim tb As DataTable = wsb_gravar(wn_registro, Sub(cm, rr)
                                                             rr("codigo") = wsb_exec(cm, "update cb_cabec set cod_status=4 where cod_status=1 and dtvalidade<@phoje", "phoje", Today)
                                                         End Sub)
        ' Reads the vf column of the first row of the table returned by wsb_gravar; the method
        ' needs that row to exist.
        Return tb.Rows(0)("vf")
    End Function

    ''' <summary>
    ''' Cashback is cod_tipo 1; coupon reports call CDESC_ConsultaGerencial directly with their own
    ''' type.
    ''' </summary>
    Public Function CB_ConsultaGerencial(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer) As DataTable
        Return CDESC_ConsultaGerencial(wn_registro, wd_inicio, wd_final, wn_loja, 1)
    End Function

    ' Credits used (dtefetiva) in the period, per day.
    Public Function CDESC_ConsultaGerencial(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wn_codtipo As Integer) As DataTable
        ' The average and percentage columns come back as zero decimal(18,2) values and nothing
        ' here fills them; store 0 matches every store through @ploja=0, and both date ends are
        ' inclusive, e.g. 1 to 31 March covers dtefetiva 1 March through 31 March.
        Return wsb_consulta(wn_registro, "retorno", "select dtefetiva,count(*) as qtde,sum(vlemissao) as vlcashback,sum(vlvenda) as vlvenda,cast(0 as decimal(18,2)) as medcashback,cast(0 as decimal(18,2)) as medvenda,cast(0 as decimal(18,2)) as percentual" &
                           " from cb_cabec where dtefetiva>=@pinicio and dtefetiva<=@pfinal and cod_tipo=@pcodtipo and (cod_lojacb=@ploja or @ploja=0) group by dtefetiva order by dtefetiva",
                           "pinicio", wd_inicio.Date, "pfinal", wd_final.Date, "pcodtipo", wn_codtipo, "ploja", wn_loja)
    End Function

    ''' <summary>
    ''' Ends in where 1=1 so callers can append " and ..." clauses freely; ok, retorno, mensagem and
    ''' errodetalhe are blank per-row columns, ultimoenvio is the latest message date (null with no
    ''' message), and the inner join drops credits without a customer row. CB_SelectContatoLoja
    ''' searches this exact text " as ultimoenvio from", so editing it changes that query.
    ''' </summary>
    Private Const a1_cb_campos As String = "select cb_cabec.*,clientes.nome,clientes.fonecelular,clientes.bloqueiosms,cast(0 as bit) as ok,cast('' as varchar(200)) as retorno,cast('' as varchar(500)) as mensagem,cast('' as varchar(500)) as errodetalhe" &
        ",(select max(dtmensagem) from cb_mensagem where cb_mensagem.cod_cabec=cb_cabec.codigo) as ultimoenvio from cb_cabec inner join clientes on cb_cabec.cod_cliente=clientes.codigo where 1=1"

    ' Options 1 turn a filter on (emissao, validade, compra); dias -1 and the other zeros leave it off.
    Public Function CB_SelectAdministrar(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wn_tipodata As Integer, ByVal wn_dtemissao As Integer, ByVal wd_emissao1 As Date, ByVal wd_emissao2 As Date, ByVal wn_dtvalidade As Integer, ByVal wd_validade1 As Date, ByVal wd_validade2 As Date, ByVal wn_dias As Integer, ByVal wn_status As Integer, ByVal wn_codtipo As Integer, ByVal wn_codloja As Integer, ByVal wn_naocompra As Integer, ByVal wd_dtnaocompra As Date, ByVal wn_valorcash As Integer, ByVal wn_valor1 As Single, ByVal wn_valor2 As Single,
                                         ByVal tbLojas As DataTable, ByVal wn_compra As Integer, ByVal wd_compra1 As Date, ByVal wd_compra2 As Date) As DataTable
        ' wo holds alternating parameter names and values; the fixed ones are added even when
        ' their filter stays off, so unused parameters are still sent.
        Dim wo As New List(Of Object)
        Dim wc_sql As String = a1_cb_campos & " and cb_cabec.cod_tipo=@pcodtipo"
        wo.AddRange({"pcodtipo", wn_codtipo, "pemissao1", wd_emissao1.Date, "pemissao2", wd_emissao2.Date, "pvalidade1", wd_validade1.Date, "pvalidade2", wd_validade2.Date,
                     "phoje", Today, "plimite", Today.AddDays(wn_dias), "pvalor1", wn_valor1, "pvalor2", wn_valor2, "pnaocompra", wd_dtnaocompra.Date, "pcompra1", wd_compra1.Date, "pcompra2", wd_compra2.Date})
        ' The optional customer and status/store parameters are added only together with their
        ' clause.
        If wn_codcliente <> 0 Then wc_sql &= " and cb_cabec.cod_cliente=@pcodcliente" : wo.AddRange({"pcodcliente", wn_codcliente})
        If wn_dtemissao = 1 Then wc_sql &= " and cb_cabec.dtemissao>=@pemissao1 and cb_cabec.dtemissao<=@pemissao2"
        If wn_dtvalidade = 1 Then wc_sql &= " and cb_cabec.dtvalidade>=@pvalidade1 and cb_cabec.dtvalidade<=@pvalidade2"
        ' The meaning of wn_dias depends on wn_tipodata; e.g. with dias 10 and tipodata 2 only
        ' credits issued on or before today minus 10 days are kept, otherwise only credits whose
        ' validity falls between today and today plus 10 days (dias 0 keeps validity exactly
        ' today).
        If wn_dias >= 0 Then
            If wn_tipodata = 2 Then
                wc_sql &= " and cb_cabec.dtemissao<=@pemissaodias"
                wo.AddRange({"pemissaodias", Today.AddDays(-wn_dias)})
            Else
                wc_sql &= " and cb_cabec.dtvalidade>=@phoje and cb_cabec.dtvalidade<=@plimite"
            End If
        End If
        ' Status 0 means any status.
        If wn_status <> 0 Then wc_sql &= " and cb_cabec.cod_status=@pstatus" : wo.AddRange({"pstatus", wn_status})
        ' This single store and the store list below both apply when both are given.
        If wn_codloja <> 0 Then wc_sql &= " and cb_cabec.cod_lojacb=@pcodloja" : wo.AddRange({"pcodloja", wn_codloja})
        ' wsb_filtro_lista returns the clause and adds its parameters to wo, so it must run before
        ' wo.ToArray at the end.
        wc_sql &= wsb_filtro_lista("cb_cabec.cod_lojacb", tbLojas, "ploja", wo)
        ' Keeps only customers with no sale on or after the given date.
        If wn_naocompra = 1 Then wc_sql &= " and not exists (select 1 from venda_cabec where venda_cabec.codcliente=cb_cabec.cod_cliente and venda_cabec.dtvenda>=@pnaocompra)"
        If wn_valorcash = 1 Then wc_sql &= " and cb_cabec.vlemissao>=@pvalor1 and cb_cabec.vlemissao<=@pvalor2"
        ' Keeps only customers with at least one sale inside the inclusive purchase range.
        If wn_compra = 1 Then wc_sql &= " and exists (select 1 from venda_cabec where venda_cabec.codcliente=cb_cabec.cod_cliente and venda_cabec.dtvenda>=@pcompra1 and venda_cabec.dtvenda<=@pcompra2)"
        Return wsb_consulta(wn_registro, "retorno", wc_sql & " order by clientes.nome", wo.ToArray)
    End Function

    ' Open credits of one store (0 = all) for the store to contact; periodo 1 filters the validity; vendedor "S" adds the
    ' seller of the customer's latest sale (cod_vendedor).
    Public Function CB_SelectContatoLoja(ByVal wn_registro As Integer, ByVal wn_periodo As Integer, ByVal wd_validade1 As Date, ByVal wd_validade2 As Date, ByVal wn_codtipo As Integer, ByVal wn_codloja As Integer, ByVal wc_vendedor As String) As DataTable
        ' Only open credits (status 1) of the given type; store 0 matches every store through
        ' @pcodloja=0.
        Dim wc_sql As String = a1_cb_campos & " and cb_cabec.cod_tipo=@pcodtipo and cb_cabec.cod_status=1 and (cb_cabec.cod_lojacb=@pcodloja or @pcodloja=0)"
        ' Replace inserts the extra column before " from"; if the text is not found the SQL is
        ' left unchanged and no cod_vendedor column comes back. The latest sale is chosen by date,
        ' then by codigo for sales on the same day, and the value is null when the customer has no
        ' sale.
        If wc_vendedor = "S" Then wc_sql = wc_sql.Replace(" as ultimoenvio from", " as ultimoenvio,(select top 1 venda_cabec.cod_vendedor from venda_cabec where venda_cabec.codcliente=cb_cabec.cod_cliente order by venda_cabec.dtvenda desc,venda_cabec.codigo desc) as cod_vendedor from")
        If wn_periodo = 1 Then wc_sql &= " and cb_cabec.dtvalidade>=@pvalidade1 and cb_cabec.dtvalidade<=@pvalidade2"
        ' The validity parameters are always passed but only used when periodo is 1.
        Return wsb_consulta(wn_registro, "retorno", wc_sql & " order by cb_cabec.dtvalidade,clientes.nome", "pcodtipo", wn_codtipo, "pcodloja", wn_codloja, "pvalidade1", wd_validade1.Date, "pvalidade2", wd_validade2.Date)
    End Function

    ''' <summary>
    ''' Each row of tbEnvio must carry codigo, cod_tipomsg and cod_wa; an empty table updates
    ''' nothing, and the table from wsb_gravar is returned as is.
    ''' </summary>
    Public Function CB_ConfigurarEnvioAutomatico(ByVal wn_registro As Integer, ByVal tbEnvio As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                             For Each lin As DataRow In tbEnvio.Rows
                                                 wsb_exec(cm, "update loja set cod_tipomsg=@pcod_tipomsg,cod_wa=@pcod_wa where codigo=@pcodigo", "pcod_tipomsg", lin("cod_tipomsg"), "pcod_wa", lin("cod_wa"), "pcodigo", lin("codigo"))
                                             Next
                                         End Sub)
    End Function

    ''' <summary>
    ''' Wraps the single code in a one-column table so the mass routine does the work; wn_validade
    ''' is a number of days counted from today.
    ''' </summary>
    Public Function CB_RenegociarCashback(ByVal wn_registro As Integer, ByVal wn_codcashback As Integer, ByVal wn_validade As Integer, ByVal wn_percentual As Single) As DataTable
        Dim tb As New DataTable("envio")
        tb.Columns.Add("codigo", GetType(Integer))
        tb.Rows.Add(wn_codcashback)
        Return CB_ReativarCashback_MassaDataPercentual(wn_registro, wn_validade, wn_percentual, tb)
    End Function

    ' Reopens the listed credits once: new validity from today and a new minimum percentage.
    Public Function CB_ReativarCashback_MassaDataPercentual(ByVal wn_registro As Integer, ByVal wn_validade As Integer, ByVal wn_percentual As Single, ByVal tbCodigos As DataTable) As DataTable
        ' Each listed credit goes back to status 1 whatever its current status, e.g. wn_validade
        ' 30 sets the validity to today plus 30 days, and cashbackreativado=1 marks it as
        ' reopened.
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                             For Each lin As DataRow In tbCodigos.Rows
                                                 wsb_exec(cm, "update cb_cabec set cod_status=1,dtvalidade=@pdtvalidade,percentualmincabec=@ppercentual,cashbackreativado=1 where codigo=@pcodigo",
                                                        "pdtvalidade", Today.AddDays(wn_validade), "ppercentual", wn_percentual, "pcodigo", lin("codigo"))
                                             Next
                                             ' The retorno codigo is the number of codes in the
                                             ' list, not the number of rows the updates changed.
                                             rr("codigo") = tbCodigos.Rows.Count
                                         End Sub)
    End Function

    ''' <summary>
    ''' Both writes run inside the same wsb_gravar callback: the message log row and the credit's
    ''' current phone and message type; date and time are saved in separate fields from Today and
    ''' Now.TimeOfDay.
    ''' </summary>
    Public Function CB_RegistrarNovaMensagem(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_celular As String, ByVal wn_tipomsg As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                             wsb_exec(cm, "insert into cb_mensagem (cod_cabec,cod_tipomsg,dtmensagem,hrmensagem,celmensagem) values (@pcod_cabec,@pcod_tipomsg,@pdtmensagem,@phrmensagem,@pcelmensagem)",
                                                    "pcod_cabec", wn_codigo, "pcod_tipomsg", wn_tipomsg, "pdtmensagem", Today, "phrmensagem", Now.TimeOfDay, "pcelmensagem", wc_celular)
                                             wsb_exec(cm, "update cb_cabec set celatual=@pcelatual,cod_tipomsg=@pcod_tipomsg where codigo=@pcodigo", "pcelatual", wc_celular, "pcod_tipomsg", wn_tipomsg, "pcodigo", wn_codigo)
                                             rr("codigo") = wn_codigo
                                         End Sub)
    End Function

    ''' <summary>
    ''' Cashback path: coupon code 0 and the list of sales that produced the credit.
    ''' </summary>
    Public Function CB_RegistrarLordaNor(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wc_codigocb As String, ByVal wc_celular As String, ByVal wn_valor As Single, ByVal wn_tipo As Integer, ByVal wn_tipomsg As Integer, ByVal wn_codstatus As Integer, ByVal wn_diasvalidade As Integer, ByVal wn_codlojacb As Integer, ByVal tbListaVendas As DataTable) As DataTable
        Return a1_registrar_credito(wn_registro, wn_codcliente, wc_codigocb, wc_celular, wn_valor, wn_tipo, wn_tipomsg, wn_codstatus, wn_diasvalidade, wn_codlojacb, 0, tbListaVendas)
    End Function

    ''' <summary>
    ''' Coupon path: no sales list, so vlvenda stays 0 and no sale gets linked.
    ''' </summary>
    Public Function CDESC_RegistrarLordaNor(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wc_codigocb As String, ByVal wc_celular As String, ByVal wn_valor As Single, ByVal wn_tipo As Integer, ByVal wn_tipomsg As Integer, ByVal wn_codstatus As Integer, ByVal wn_diasvalidade As Integer, ByVal wn_codlojacb As Integer, ByVal wn_codigocupom As Integer) As DataTable
        Return a1_registrar_credito(wn_registro, wn_codcliente, wc_codigocb, wc_celular, wn_valor, wn_tipo, wn_tipomsg, wn_codstatus, wn_diasvalidade, wn_codlojacb, wn_codigocupom, Nothing)
    End Function

    ' Saves the credit (cashback or coupon) with its first message and ties the listed sales to it.
    ' The retorno carries codigo, dtemissao and dtvalidade.
    Private Function a1_registrar_credito(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wc_codigocb As String, ByVal wc_celular As String, ByVal wn_valor As Single, ByVal wn_tipo As Integer, ByVal wn_tipomsg As Integer, ByVal wn_codstatus As Integer, ByVal wn_diasvalidade As Integer, ByVal wn_codlojacb As Integer, ByVal wn_codcupom As Integer, ByVal tbListaVendas As DataTable) As DataTable
        ' Both dates are fixed once before the callback so the values saved match the ones
        ' returned, e.g. 15 validity days on the 10th give a validity of the 25th.
        Dim wd_emissao As Date = Today
        Dim wd_validade As Date = Today.AddDays(wn_diasvalidade)
        Dim tb As DataTable = wsb_gravar(wn_registro, Sub(cm, rr)
                                                             ' Adds up vlliquido of each listed sale; isnull
                                                             ' makes an unknown code add 0, and a code listed
                                                             ' twice is added twice.
                                                             Dim wn_vlvenda As Decimal = 0
                                                             If tbListaVendas IsNot Nothing Then
                                                                 For Each lin As DataRow In tbListaVendas.Rows
                                                                     wn_vlvenda += wsb_escalar(cm, "select isnull(sum(vlliquido),0) from venda_cabec where codigo=@pcodigo", "pcodigo", lin("codigo"))
                                                                 Next
                                                             End If
                                                             ' The insert and the select scope_identity run in
                                                             ' one command, so the new credit code comes back
                                                             ' from wsb_escalar; phone and value fill both the
                                                             ' emission and current columns, and the minimum
                                                             ' percentage is copied from the top row of
                                                             ' cb_parametros, or 0 when that table is empty.
                                                             Dim wn_codigo As Integer = wsb_escalar(cm, "insert into cb_cabec (cod_cliente,codigocb,celemissao,celatual,vlemissao,vlemissaoinicial,cod_tipo,cod_tipomsg,cod_status,dtemissao,hremissao,dtvalidade,cod_lojacb,vlvenda,cod_cupom,percentualmincabec,cashbackreativado)" &
                                                                    " values (@pcod_cliente,@pcodigocb,@pcel,@pcel,@pvalor,@pvalor,@pcod_tipo,@pcod_tipomsg,@pcod_status,@pdtemissao,@phremissao,@pdtvalidade,@pcod_lojacb,@pvlvenda,@pcod_cupom,isnull((select top 1 percentualmin from cb_parametros),0),0); select cast(scope_identity() as int)",
                                                                    "pcod_cliente", wn_codcliente, "pcodigocb", wc_codigocb, "pcel", wc_celular, "pvalor", wn_valor, "pcod_tipo", wn_tipo, "pcod_tipomsg", wn_tipomsg, "pcod_status", wn_codstatus,
                                                                    "pdtemissao", wd_emissao, "phremissao", Now.TimeOfDay, "pdtvalidade", wd_validade, "pcod_lojacb", wn_codlojacb, "pvlvenda", wn_vlvenda, "pcod_cupom", wn_codcupom)
                                                             ' The first message row carries the emission date,
                                                             ' so the new credit already counts in
                                                             ' CB_QtdSMSEnviado.
                                                             wsb_exec(cm, "insert into cb_mensagem (cod_cabec,cod_tipomsg,dtmensagem,hrmensagem,celmensagem) values (@pcod_cabec,@pcod_tipomsg,@pdtmensagem,@phrmensagem,@pcelmensagem)",
                                                                    "pcod_cabec", wn_codigo, "pcod_tipomsg", wn_tipomsg, "pdtmensagem", wd_emissao, "phrmensagem", Now.TimeOfDay, "pcelmensagem", wc_celular)
                                                             ' Linking the sales to the new credit is what
                                                             ' removes them from CB_SelectGerarCredito, which
                                                             ' only takes sales with cod_cashback null.
                                                             If tbListaVendas IsNot Nothing Then
                                                                 For Each lin As DataRow In tbListaVendas.Rows
                                                                     wsb_exec(cm, "update venda_cabec set cod_cashback=@pcod_cashback where codigo=@pcodigo", "pcod_cashback", wn_codigo, "pcodigo", lin("codigo"))
                                                                 Next
                                                             End If
                                                             rr("codigo") = wn_codigo
                                                         End Sub)
        ' The date columns are added to the first row after wsb_gravar returns, so that row must
        ' exist.
        tb.Columns.Add("dtemissao", GetType(Date))
        tb.Columns.Add("dtvalidade", GetType(Date))
        tb.Rows(0)("dtemissao") = wd_emissao
        tb.Rows(0)("dtvalidade") = wd_validade
        Return tb
    End Function

    Public Function CB_ApagarLordaNor(ByVal wn_registro As Integer, ByVal wn_codcashback As Integer, ByVal tbListaVendas As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                             ' Sales are found by cod_cashback, so every sale
                                             ' linked to this credit is freed and can be credited
                                             ' again through CB_SelectGerarCredito.
                                             wsb_exec(cm, "update venda_cabec set cod_cashback=null where cod_cashback=@pcodigo", "pcodigo", wn_codcashback)
                                             ' Messages and links are removed before the header
                                             ' row that they point to.
                                             wsb_exec(cm, "delete from cb_mensagem where cod_cabec=@pcodigo", "pcodigo", wn_codcashback)
                                             wsb_exec(cm, "delete from cb_cabec where codigo=@pcodigo", "pcodigo", wn_codcashback)
                                             rr("codigo") = wn_codcashback
                                         End Sub)
    End Function

    ' Sales of the period not yet credited (vendas), their payments with the cashback percentage of the
    ' payment type (financeiro) and their customers (clientes); the form works out the values.
    Public Function CB_SelectGerarCredito(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_vlminimo As Single, ByVal tbLojas As DataTable, ByVal wc_considerarvendadesconto As String, ByVal wl_permitirparafuncionario As Boolean) As DataSet
        ' wo starts with the period and minimum value; the store list adds its parameters below,
        ' and the same array wp serves all three queries.
        Dim ds As New DataSet
        Dim wo As New List(Of Object)
        wo.AddRange({"pinicio", wd_inicio.Date, "pfinal", wd_final.Date, "pvlminimo", wn_vlminimo})
        ' The same where text is reused as a subquery in the financeiro and clientes queries, so
        ' the three tables describe the same set of sales.
        Dim wc_where As String = " where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and venda_cabec.codcliente>0 and venda_cabec.cod_cashback is null and venda_cabec.vlliquido>=@pvlminimo" &
            wsb_filtro_lista("venda_cabec.cod_loja", tbLojas, "ploja", wo)
        ' Only "N" drops sales with a discount; any other value keeps them.
        If wc_considerarvendadesconto = "N" Then wc_where &= " and isnull(venda_cabec.vldesconto,0)=0"
        ' Employees are recognised by a CPF shared between clientes and func_cadastro.
        If Not wl_permitirparafuncionario Then wc_where &= " and venda_cabec.codcliente not in (select clientes.codigo from clientes inner join func_cadastro on clientes.cpf=func_cadastro.cpf)"
        Dim wp() As Object = wo.ToArray
        ' OrElse stops at the first query that fails; financeiro takes only payment rows with
        ' cod_tipo up to 3, with a null cashback percentage read as 0, and the valorcashback
        ' columns start at zero.
        If Not wsb_consulta_ds(wn_registro, ds, "vendas", "select venda_cabec.codigo,venda_cabec.codcliente,venda_cabec.cod_loja,venda_cabec.dtvenda,venda_cabec.vlliquido,cast(0 as decimal(18,2)) as valorcashback from venda_cabec" & wc_where & " order by venda_cabec.dtvenda,venda_cabec.codigo", wp) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "financeiro", "select venda_financeiro.cod_origem,venda_financeiro.valor,isnull(venda_pagto.cashback,0) as cashback from venda_financeiro inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo" &
                              " where venda_financeiro.cod_tipo<=3 and venda_financeiro.cod_origem in (select venda_cabec.codigo from venda_cabec" & wc_where & ")", wp) OrElse
           Not wsb_consulta_ds(wn_registro, ds, "clientes", "select clientes.codigo as codcliente,clientes.nome,clientes.fonecelular,cast(0 as bit) as ok,cast(0 as decimal(18,2)) as valorcashback,0 as cod_lojacb,cast('' as varchar(200)) as retorno,cast('' as varchar(500)) as mensagem,cast('' as varchar(500)) as errodetalhe" &
                              " from clientes where clientes.codigo in (select venda_cabec.codcliente from venda_cabec" & wc_where & ") order by clientes.nome", wp) Then
            ' A fresh empty DataSet is returned, so tables loaded before the failure are not
            ' handed back.
            Return New DataSet
        End If
        Return ds
    End Function

    ' codigo 0 saves a new coupon; the retorno codigo is the coupon's code.
    Public Function CDESC_CriarCupom(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_marca As Integer, ByVal wn_categoria As Integer, ByVal wn_codmsg As Integer, ByVal wn_desconto As Single, ByVal wn_validade As Integer, ByVal wn_vlminimo As Single, ByVal wl_valorvariavel As Boolean) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                             ' One parameter array serves both statements; the
                                             ' insert ignores pcodigo and the update ignores
                                             ' pdtcriacao, so editing keeps the creation date.
                                             Dim wo() As Object = {"pdescricao", wc_descricao, "pcod_marca", wn_marca, "pcod_categoria", wn_categoria, "pcod_tipomsg", wn_codmsg, "pdesconto", wn_desconto, "pvalidadedias", wn_validade, "pvlminimo", wn_vlminimo, "pvalorvariavel", wl_valorvariavel, "pcodigo", wn_codigo, "pdtcriacao", Today}
                                             If wn_codigo = 0 Then
                                                 ' A new coupon starts active (ativo=1), and
                                                 ' wl_valorvariavel is saved in cupomreais.
                                                 rr("codigo") = wsb_escalar(cm, "insert into cb_cupomdesconto (descricao,cod_marca,cod_categoria,cod_tipomsg,desconto,validadedias,compraminima,cupomreais,ativo,dtcriacao) values (@pdescricao,@pcod_marca,@pcod_categoria,@pcod_tipomsg,@pdesconto,@pvalidadedias,@pvlminimo,@pvalorvariavel,1,@pdtcriacao); select cast(scope_identity() as int)", wo)
                                             Else
                                                 ' The update leaves ativo untouched.
                                                 wsb_exec(cm, "update cb_cupomdesconto set descricao=@pdescricao,cod_marca=@pcod_marca,cod_categoria=@pcod_categoria,cod_tipomsg=@pcod_tipomsg,desconto=@pdesconto,validadedias=@pvalidadedias,compraminima=@pvlminimo,cupomreais=@pvalorvariavel where codigo=@pcodigo", wo)
                                                 rr("codigo") = wn_codigo
                                             End If
                                         End Sub)
    End Function

    ' A coupon is in use while a credit made from it is still open; one row per such credit.
    Public Function CDESC_CupomEmUso(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As DataTable
        ' An empty table means no open credit uses the coupon; cod_tipo is not checked.
        Return wsb_consulta(wn_registro, "retorno", "select codigo from cb_cabec where cod_cupom=@pcodigo and cod_status=1", "pcodigo", wn_codigo)
    End Function

    ' Customers for a coupon campaign; a code of 0 (or option 0) leaves that filter off.
    Public Function CDESC_GerarCupom(ByVal wn_registro As Integer, ByVal wn_pessoa As Integer, ByVal wn_sexo As Integer, ByVal wn_ecivil As Integer, ByVal wn_mes As Integer, ByVal wc_messtring As String, ByVal wn_grupo1 As Integer, ByVal wn_grupo2 As Integer, ByVal wl_semcupomvalido As Boolean,
                                     ByVal wn_periodocompra As Integer, ByVal wn_marca As Integer, ByVal wn_genero As Integer, ByVal wn_categoria As Integer, ByVal wn_tamanho As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date,
                                     ByVal wn_periodocadastro As Integer, ByVal wd_iniciocadastro As Date, ByVal wd_finalcadastro As Date, ByVal wn_loja As Integer,
                                     ByVal wn_semcompra As Integer, ByVal wd_iniciosemcompra As Date, ByVal wd_finalsemcompra As Date, ByVal wn_recompra As Integer, ByVal wd_iniciorecompra As Date, ByVal wd_finalrecompra As Date) As DataTable
        ' Only customers with a non-blank cellphone; cod_lojacb comes from the registration store,
        ' 0 when null, and the blank ok/retorno/mensagem/errodetalhe columns match those of
        ' a1_cb_campos.
        Dim wc_sql As String = "select clientes.codigo,clientes.codigo as codcliente,clientes.nome,clientes.fonecelular,isnull(clientes.cod_lojacadastro,0) as cod_lojacb,cast(0 as bit) as ok,cast('' as varchar(200)) as retorno,cast('' as varchar(500)) as mensagem,cast('' as varchar(500)) as errodetalhe" &
            " from clientes where isnull(clientes.fonecelular,'')<>''"
        If wn_pessoa <> 0 Then wc_sql &= " and clientes.codpessoa=@ppessoa"
        If wn_sexo <> 0 Then wc_sql &= " and clientes.codsexo=@psexo"
        If wn_ecivil <> 0 Then wc_sql &= " and clientes.codecivil=@pecivil"
        If wn_mes <> 0 Then wc_sql &= " and month(clientes.nascimento)=@pmes"
        If wn_grupo1 <> 0 Then wc_sql &= " and clientes.codgrupo1=@pgrupo1"
        If wn_grupo2 <> 0 Then wc_sql &= " and clientes.codgrupo2=@pgrupo2"
        If wn_loja <> 0 Then wc_sql &= " and clientes.cod_lojacadastro=@ploja"
        ' The upper bound is the day after the final date with a strict comparison, so
        ' registrations at any hour of the final day are included, e.g. final 31 May gives
        ' datacadastro before 1 June.
        If wn_periodocadastro = 1 Then wc_sql &= " and clientes.datacadastro>=@pcad1 and clientes.datacadastro<@pcad2"
        ' Excludes customers holding any open non-cashback credit (cod_tipo other than 1) whose
        ' validity is today or later.
        If wl_semcupomvalido Then wc_sql &= " and not exists (select 1 from cb_cabec where cb_cabec.cod_cliente=clientes.codigo and cb_cabec.cod_tipo<>1 and cb_cabec.cod_status=1 and cb_cabec.dtvalidade>=@phoje)"
        ' All product filters sit inside one exists subquery, so they must match on the same sale
        ' item, e.g. brand and size set together need an item of that brand in that size.
        If wn_periodocompra = 1 Or wn_marca <> 0 Or wn_genero <> 0 Or wn_categoria <> 0 Or wn_tamanho <> 0 Then
            wc_sql &= " and exists (select 1 from venda_cabec inner join venda_item on venda_item.cod_venda=venda_cabec.codigo inner join produto on venda_item.cod_produto=produto.codigo" &
                " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo where venda_cabec.codcliente=clientes.codigo"
            If wn_periodocompra = 1 Then wc_sql &= " and venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal"
            If wn_marca <> 0 Then wc_sql &= " and modelo.cod_marca=@pmarca"
            If wn_genero <> 0 Then wc_sql &= " and modelo.cod_genero=@pgenero"
            If wn_categoria <> 0 Then wc_sql &= " and modelo.cod_categoria=@pcategoria"
            If wn_tamanho <> 0 Then wc_sql &= " and produto.cod_tamanho=@ptamanho"
            wc_sql &= ")"
        End If
        ' Customers with no sale inside the inclusive range.
        If wn_semcompra = 1 Then wc_sql &= " and not exists (select 1 from venda_cabec where venda_cabec.codcliente=clientes.codigo and venda_cabec.dtvenda>=@psem1 and venda_cabec.dtvenda<=@psem2)"
        ' Customers with at least one sale inside the inclusive range.
        If wn_recompra = 1 Then wc_sql &= " and exists (select 1 from venda_cabec where venda_cabec.codcliente=clientes.codigo and venda_cabec.dtvenda>=@pre1 and venda_cabec.dtvenda<=@pre2)"
        ' Every parameter is passed whether or not its clause was added.
        Return wsb_consulta(wn_registro, "retorno", wc_sql & " order by clientes.nome", "ppessoa", wn_pessoa, "psexo", wn_sexo, "pecivil", wn_ecivil, "pmes", wn_mes, "pgrupo1", wn_grupo1, "pgrupo2", wn_grupo2, "ploja", wn_loja,
                           "pcad1", wd_iniciocadastro.Date, "pcad2", wd_finalcadastro.Date.AddDays(1), "phoje", Today, "pinicio", wd_inicio.Date, "pfinal", wd_final.Date, "pmarca", wn_marca, "pgenero", wn_genero,
                           "pcategoria", wn_categoria, "ptamanho", wn_tamanho, "psem1", wd_iniciosemcompra.Date, "psem2", wd_finalsemcompra.Date, "pre1", wd_iniciorecompra.Date, "pre2", wd_finalrecompra.Date)
    End Function
#End Region

End Module
