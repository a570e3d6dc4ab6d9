Partial Module WebServiceLocal
    ' Lança um crédito (tipodc "C") ou débito ("D") avulso no extrato da conta, levando o saldo adiante.
    Function frmContaCorrente_Lancar(ByVal wn_registro As String, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wc_tipodc As String, ByVal wn_valor As Double, ByVal wn_codusuario As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The single return row starts as a failure with an empty message. Every exit path then
        ' sets vf and mensagem on this same row, and callers read vf to tell success from failure.
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        Dim sld As Double = 0
        Dim dr As SqlClient.SqlDataReader
        Dim cmdsaldo As New SqlClient.SqlCommand
        cmdsaldo.Connection = cn
        ' The update locks taken here are held until the transaction ends. A concurrent posting to
        ' the same account that reads its saldo the same way therefore waits, instead of carrying
        ' the same balance forward twice.
        cmdsaldo.CommandText = "select top 1 saldo from cp_extrato with (updlock, holdlock) where cod_cc=@pcod_cc order by codigo desc"
        cmdsaldo.Parameters.Add("pcod_cc", SqlDbType.Int)
        Dim cmdextrato As New SqlClient.SqlCommand
        cmdextrato.Connection = cn
        cmdextrato.CommandText = "insert into cp_extrato (descricao,data,hora,cod_cc,cod_usuario,tipodc,valorc,valord,saldo) values (@pdescricao,@pdata,@phora,@pcod_cc,@pcod_usuario,@ptipodc,@pvalorc,@pvalord,@psaldo)"
        cmdextrato.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdextrato.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cmdextrato.Parameters.Add("phora", SqlDbType.VarChar)
        cmdextrato.Parameters.Add("pcod_cc", SqlDbType.Int)
        cmdextrato.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdextrato.Parameters.Add("ptipodc", SqlDbType.VarChar)
        cmdextrato.Parameters.Add("pvalorc", SqlDbType.Decimal)
        cmdextrato.Parameters.Add("pvalord", SqlDbType.Decimal)
        cmdextrato.Parameters.Add("psaldo", SqlDbType.Decimal)

        Dim tr As SqlClient.SqlTransaction
        ' A failure to open the connection or to start the transaction returns before anything is
        ' read or written.
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            ' Both commands must carry the pending transaction, or SqlClient throws when they run
            ' on this connection.
            cmdsaldo.Transaction = tr
            cmdextrato.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            Return retorno
        End Try

        Try
            cmdsaldo.Parameters("pcod_cc").Value = wn_codcc
            ' The balance carried forward is the saldo of the account's row with the highest
            ' codigo, or 0 if the account has no rows. A NULL saldo makes GetDecimal throw, which
            ' rolls the posting back.
            dr = cmdsaldo.ExecuteReader
            If dr.Read Then sld = dr.GetDecimal(0)
            ' The reader has to be closed before the insert runs on the same connection.
            dr.Close()
            ' Only an exact "C" is a credit. Any other value is posted as a debit, yet ptipodc
            ' still stores it as given. Example: last saldo 200 and wn_valor 50 give saldo 250 as
            ' a credit, or 150 as a debit.
            If wc_tipodc = "C" Then
                sld = sld + wn_valor
                cmdextrato.Parameters("pvalorc").Value = wn_valor
                cmdextrato.Parameters("pvalord").Value = 0
            Else
                sld = sld - wn_valor
                cmdextrato.Parameters("pvalorc").Value = 0
                cmdextrato.Parameters("pvalord").Value = wn_valor
            End If
            cmdextrato.Parameters("pdescricao").Value = wc_descricao
            cmdextrato.Parameters("pdata").Value = data12(Today)
            ' The time is stored as text, hour and minute joined by a colon.
            cmdextrato.Parameters("phora").Value = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
            cmdextrato.Parameters("pcod_cc").Value = wn_codcc
            cmdextrato.Parameters("pcod_usuario").Value = wn_codusuario
            cmdextrato.Parameters("ptipodc").Value = wc_tipodc
            ' Each row keeps the account's running balance after this posting, which the next
            ' posting reads back as its starting point.
            cmdextrato.Parameters("psaldo").Value = sld
            cmdextrato.ExecuteNonQuery()

            ' vf becomes True only after the commit succeeds.
            tr.Commit()
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            ' If the rollback or the close itself throws, a generic connection message replaces
            ' the specific error.
            Try
                tr.Rollback()
                fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return retorno
    End Function

    ' Consulta com parâmetros @p0, @p1... na ordem de wo_valores.
    Private Function f1_consulta(ByVal wn_registro As Integer, ByVal wc_query As String, ByVal ParamArray wo_valores() As Object) As DataTable
        ' No transaction and no error handling are used here, so any SQL or connection error
        ' reaches the caller as an exception.
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim retorno As New DataTable("retorno")
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = wc_query
        ' Each value becomes @p0, @p1 and so on, in argument order, with its type inferred from
        ' the value. buscar_compras_cliente, for example, maps wn_top to @p0, the client to @p1
        ' and the two dates to @p2 and @p3.
        For i As Integer = 0 To wo_valores.Length - 1
            cm.Parameters.AddWithValue("p" & i, wo_valores(i))
        Next
        Dim da As New SqlClient.SqlDataAdapter(cm)
        ' Fill opens the closed connection and closes it again, so cn is never opened explicitly.
        da.Fill(retorno)
        Return retorno
    End Function

    ' Vendas do cliente no período, as mais recentes primeiro (wn_top linhas).
    Public Function buscar_compras_cliente(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wn_top As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As DataTable
        ' between includes both dates. Sales on the same date are ordered by descending codigo, so
        ' the newest comes first.
        Return f1_consulta(wn_registro, "select top (@p0) venda_cabec.codigo,venda_cabec.cod_tipo,venda_cabec.pedido,venda_cabec.dtvenda,venda_cabec.estacao,venda_cabec.vlliquido,venda_cabec.vldesconto,loja.fantasia,venda_tipo.descricao as vendatipo_descricao from venda_cabec left join loja on venda_cabec.cod_loja=loja.codigo left join venda_tipo on venda_cabec.cod_tipo=venda_tipo.codigo where venda_cabec.codcliente=@p1 and venda_cabec.dtvenda between @p2 and @p3 order by venda_cabec.dtvenda desc,venda_cabec.codigo desc", wn_top, wn_codcliente, wd_inicio, wd_final)
    End Function

    ' Vendas (tabela "vendas") e demais operações (tabela "outras") de um caixa.
    Public Function frmListagemCaixaDetalhe_carregar(ByVal wn_registro As Integer, ByVal wn_codcaixa As Integer) As DataSet
        Dim ds As New DataSet
        ' The left join keeps sales whose cod_tipo has no venda_tipo row; their
        ' vendatipo_descricao is NULL.
        Dim tb As DataTable = f1_consulta(wn_registro, "select venda_cabec.codigo,venda_cabec.cod_tipo,venda_cabec.pedido,venda_cabec.dtvenda,venda_cabec.hrvenda,venda_cabec.estacao,venda_cabec.vlliquido,venda_tipo.descricao as vendatipo_descricao from venda_cabec left join venda_tipo on venda_cabec.cod_tipo=venda_tipo.codigo where venda_cabec.cod_caixa=@p0 order by venda_cabec.codigo", wn_codcaixa)
        ' The tables are renamed so callers can find them in the DataSet as "vendas" and "outras".
        tb.TableName = "vendas"
        ds.Tables.Add(tb)
        ' The two left joins keep operations with no matching type or movement, leaving those
        ' descriptions NULL.
        tb = f1_consulta(wn_registro, "select caixa_operacoes.codigo,caixa_operacoes.cod_tipo,caixa_operacoes.dtoperacao,caixa_operacoes.estacao,caixa_operacoes.obs,caixa_operacoes.vlliquido,venda_tipo.descricao as vendatipo_descricao,venda_movimento.descricao as vendamovimento_descricao from caixa_operacoes left join venda_tipo on caixa_operacoes.cod_tipo=venda_tipo.codigo left join venda_movimento on caixa_operacoes.cod_movimento=venda_movimento.codigo where caixa_operacoes.cod_caixa=@p0 order by caixa_operacoes.codigo", wn_codcaixa)
        tb.TableName = "outras"
        ds.Tables.Add(tb)
        Return ds
    End Function

    ' Total de vendas e de comissão por vendedor no período.
    Public Function frmComissoes_carregar(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As DataTable
        ' Commission is rounded to two decimals per sale before summing, and a NULL comissao
        ' counts as 0. Example: vlliquido 250.00 at 3 gives 7.50. The inner join drops sales with
        ' no matching vendedor. The store shown is the vendedor's.
        Return f1_consulta(wn_registro, "select vendedor.codigo,vendedor.descricao,loja.fantasia,sum(venda_cabec.vlliquido) as vlliquido,sum(round(venda_cabec.vlliquido*isnull(venda_cabec.comissao,0)/100,2)) as total_comissao from venda_cabec inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo left join loja on vendedor.cod_loja=loja.codigo where venda_cabec.dtvenda between @p0 and @p1 group by vendedor.codigo,vendedor.descricao,loja.fantasia order by loja.fantasia,vendedor.descricao", wd_inicio, wd_final)
    End Function

    ' Vendas de um vendedor no período, com o percentual e o valor de comissão de cada uma.
    Public Function frmComissoesDetalhe_carregar(ByVal wn_registro As Integer, ByVal wn_codvendedor As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As DataTable
        ' This uses the same per-sale rounding as frmComissoes_carregar, so the rows'
        ' total_comissao add up to that vendedor's summary figure for the same period. The store
        ' shown here, however, is the sale's own store.
        Return f1_consulta(wn_registro, "select venda_cabec.codigo,venda_cabec.cod_tipo,venda_cabec.pedido,venda_cabec.dtvenda,venda_cabec.estacao,venda_cabec.vlliquido,isnull(venda_cabec.comissao,0) as comissao,round(venda_cabec.vlliquido*isnull(venda_cabec.comissao,0)/100,2) as total_comissao,loja.fantasia from venda_cabec left join loja on venda_cabec.cod_loja=loja.codigo where venda_cabec.cod_vendedor=@p0 and venda_cabec.dtvenda between @p1 and @p2 order by venda_cabec.dtvenda,venda_cabec.codigo", wn_codvendedor, wd_inicio, wd_final)
    End Function

    ' Peças vendidas do modelo no período, por loja, cor e tamanho.
    Public Function frmGradeVendasModelo_carregar(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As DataTable
        ' The inner joins drop items whose sale, product, colour, size or store has no match.
        ' tamanho.ordem is grouped so it can order sizes by their configured sequence. Example:
        ' quantities 1 at 50 and 3 at 40 in one store, colour and size give qtde 4 and valor 170.
        Return f1_consulta(wn_registro, "select loja.fantasia,modelo_cor.cor_aux,tamanho.descricao as tamanho,tamanho.ordem,sum(venda_item.qtde) as qtde,sum(venda_item.precoliquido*venda_item.qtde) as valor from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo inner join produto on venda_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo inner join loja on venda_cabec.cod_loja=loja.codigo where modelo_cor.cod_modelo=@p0 and venda_cabec.dtvenda between @p1 and @p2 group by loja.fantasia,modelo_cor.cor_aux,tamanho.descricao,tamanho.ordem order by loja.fantasia,modelo_cor.cor_aux,tamanho.ordem", wn_codmodelo, wd_inicio, wd_final)
    End Function

    ' Recebimentos de pedidos de compra no período, com as parcelas por ordem de vencimento em branco.
    Public Function frmCR_Recebimento_Detalhado_carregar(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As DataTable
        ' The cast drops the time of day, so receipts at any hour of the final date are included.
        Return f1_consulta(wn_registro, "select pedcompra_recebecabec.codigo,pedcompra_recebecabec.data,pedcompra_recebecabec.numeronf,pedcompra_recebecabec.valornf,pedcompra_recebecabec.qtdrecebida,loja.fantasia from pedcompra_recebecabec left join loja on pedcompra_recebecabec.cod_loja=loja.codigo where cast(pedcompra_recebecabec.data as date) between @p0 and @p1 order by pedcompra_recebecabec.data", wd_inicio, wd_final)
    End Function

End Module
