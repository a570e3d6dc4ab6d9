' Writes store directory settings and builds caixa closing reports on SQL Server, with each
' function opening its own connection from string_conexao(wn_registro). frmLojas_Letra sets
' diretorio_raiz and letra_raiz on one store or on all stores inside a single transaction. It
' queues a loja_atualiza row and bumps comunica for each affected store, then reports the outcome
' through a one-row retornoDataTable. The two report functions run the same eight aggregate
' queries into named tables of a new dsImpressao: one selects rows by caixa code, the other by
' station, opening date and store. The functions share no state, and each call stands alone.
Imports LordaNor.dsRetornoWeb
Imports System.Data.SqlClient
Imports LordaNor.dsVenda

Partial Module WebServiceLocal
    ''' <summary>
    ''' Returns a one-row table in which vf is True only after the transaction commits, and mensagem
    ''' is then empty. On any failure vf stays False and mensagem holds a message, so no exception
    ''' reaches the caller and the caller must check vf. wn_codigoloja = 0 selects every store; any
    ''' other value targets the store with that codigo.
    ''' </summary>
    Public Function frmLojas_Letra(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer,
                         ByVal wn_diretorioraiz As Integer, ByVal wc_letraraiz As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' Row 0 is created before anything can fail, so every return path, including the early
        ' connection failure, has a row to write mensagem and vf into.
        Dim retorno As New retornoDataTable
        ' Filled only in the all-stores branch, with the codigo of each active store.
        Dim wt_reg As New DataTable

        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim adapter As SqlDataAdapter

        Dim sql_update As New SqlCommand
        sql_update.Connection = cn

        ' If no store has this codigo, the update changes nothing, but the branch still queues a
        ' loja_atualiza row and commits, and vf comes back True.
        sql_update.CommandText = "update " &
                                    "loja set " &
                                        "diretorio_raiz=@pdiretorio_raiz," &
                                        "letra_raiz=@pletra_raiz " &
                                    "where " &
                                        "codigo=@pcodigo"

        sql_update.Parameters.Add("pdiretorio_raiz", SqlDbType.Int)
        sql_update.Parameters.Add("pletra_raiz", SqlDbType.VarChar)
        sql_update.Parameters.Add("pcodigo", SqlDbType.Int)

        sql_update.Parameters("pdiretorio_raiz").Value = wn_diretorioraiz
        sql_update.Parameters("pletra_raiz").Value = wc_letraraiz
        sql_update.Parameters("pcodigo").Value = wn_codigoloja

        Dim sql_updatetodas As New SqlCommand
        sql_updatetodas.Connection = cn

        ' This update has no WHERE, so it also rewrites inactive stores, while the notification
        ' loop below reaches only stores with ativo=1.
        sql_updatetodas.CommandText = "update " &
                                    "loja set " &
                                        "diretorio_raiz=@pdiretorio_raiz," &
                                        "letra_raiz=@pletra_raiz"

        sql_updatetodas.Parameters.Add("pdiretorio_raiz", SqlDbType.Int)
        sql_updatetodas.Parameters.Add("pletra_raiz", SqlDbType.VarChar)

        sql_updatetodas.Parameters("pdiretorio_raiz").Value = wn_diretorioraiz
        sql_updatetodas.Parameters("pletra_raiz").Value = wc_letraraiz

        Dim sql_select_lojas As New SqlCommand

        sql_select_lojas.Connection = cn

        sql_select_lojas.CommandText = "select codigo from loja where ativo=1"

        Dim sql_insert_loja_atualiza As New SqlCommand
        sql_insert_loja_atualiza.Connection = cn

        ' Parameters are added once and only their values change per store, so one command object
        ' serves the whole loop. loja and cod_loja always get the same code, with operacao "U".
        sql_insert_loja_atualiza.CommandText = "insert into loja_atualiza (loja,cod_loja,operacao) values (@ploja,@pcod_loja,@poperacao)"
        sql_insert_loja_atualiza.Parameters.Add("ploja", SqlDbType.Int)
        sql_insert_loja_atualiza.Parameters.Add("pcod_loja", SqlDbType.Int)
        sql_insert_loja_atualiza.Parameters.Add("poperacao", SqlDbType.VarChar)

        Dim sql_update_loja_comunica As New SqlCommand
        sql_update_loja_comunica.Connection = cn

        ' Adds one per call, so a store handled twice in the same run would end up two higher.
        sql_update_loja_comunica.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        sql_update_loja_comunica.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tran As SqlTransaction

        Try
            ' BeginTransaction throws unless cn is open, so abrir_cnSQL must leave the connection
            ' open. Any failure here returns early with the fixed connection message, before any
            ' update has run.
            Call abrir_cnSQL(cn)

            tran = cn.BeginTransaction

            ' While a local transaction is pending on cn, every command executed on it must carry
            ' that transaction or it throws. This includes sql_select_lojas, which the adapter
            ' runs, so all five commands are enlisted before the second Try.
            sql_update.Transaction = tran
            sql_updatetodas.Transaction = tran
            sql_select_lojas.Transaction = tran
            sql_insert_loja_atualiza.Transaction = tran
            sql_update_loja_comunica.Transaction = tran

        Catch ex As Exception
            Call fechar_cn(cn)

            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False

            Return retorno
        End Try

        Try
            'Salvar Alterar

            Dim i As Integer

            ' Example: with wn_codigoloja = 0 and active stores 1, 5 and 7, all stores get the new
            ' values. Three loja_atualiza rows (1,1,"U"), (5,5,"U") and (7,7,"U") are inserted and
            ' three comunica increments run, all in one transaction. With wn_codigoloja = 5, only
            ' store 5 is updated and queued.
            If wn_codigoloja = 0 Then
                sql_updatetodas.ExecuteNonQuery()

                ' The connection is already open here, so Fill leaves it open and reads inside the
                ' pending transaction.
                adapter = New SqlDataAdapter(sql_select_lojas)
                adapter.Fill(wt_reg)

                ' With no active stores the loop runs zero times, and the blanket update still
                ' commits.
                For i = 0 To wt_reg.Rows.Count - 1
                    Dim row As DataRow = wt_reg.Rows(i)

                    sql_insert_loja_atualiza.Parameters("ploja").Value = row("codigo")
                    sql_insert_loja_atualiza.Parameters("pcod_loja").Value = row("codigo")
                    sql_insert_loja_atualiza.Parameters("poperacao").Value = "U"
                    sql_insert_loja_atualiza.ExecuteNonQuery()

                    sql_update_loja_comunica.Parameters("pcodigo").Value = row("codigo")
                    sql_update_loja_comunica.ExecuteNonQuery()
                Next
            Else
                sql_update.ExecuteNonQuery()

                sql_insert_loja_atualiza.Parameters("ploja").Value = wn_codigoloja
                sql_insert_loja_atualiza.Parameters("pcod_loja").Value = wn_codigoloja
                sql_insert_loja_atualiza.Parameters("poperacao").Value = "U"
                sql_insert_loja_atualiza.ExecuteNonQuery()

                sql_update_loja_comunica.Parameters("pcodigo").Value = wn_codigoloja
                sql_update_loja_comunica.ExecuteNonQuery()
            End If

            ' Commit comes only after every write. An exception anywhere above skips it, and the
            ' rollback then discards the store update and all queued rows together.
            tran.Commit()

            Call fechar_cn(cn)

            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' tran is assigned at this point because the first Try returns whenever
                ' BeginTransaction fails. If Rollback itself throws, the inner Catch replaces the
                ' detailed message with a generic communication one.
                tran.Rollback()

                Call fechar_cn(cn)

                ' The text comes from mensagem_erro_comum, built from the exception message for
                ' this wn_registro.
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False

            Catch ex2 As Exception
                Call fechar_cn(cn)

                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Fills eight named tables of a new dsImpressao with totals for the caixa whose code is
    ''' wn_codigocaixa. cn is never opened here. SqlDataAdapter.Fill opens a closed connection and
    ''' closes it again after each fill, so each of the eight queries opens and closes it once.
    ''' </summary>
    Public Function frmListagemCaixaImprimeFechamento(ByVal wn_registro As Integer, ByVal wn_codigocaixa As Integer) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim ds As New dsImpressao

        '------------------------------------------------------------------------------
        'Loja

        Dim adapter As SqlDataAdapter
        ' The first query sums vlliquido and counts sales per venda_tipo, grouped by description
        ' and code and ordered by code. Two types with the same description therefore still appear
        ' as separate rows.
        Dim sql As New SqlCommand
        sql.Connection = cn

        'Vendas

        sql.CommandText = "Select sum(vlliquido) As valor,count(venda_cabec.codigo) As qtd,venda_tipo.descricao from venda_cabec inner join venda_tipo On venda_cabec.cod_tipo= venda_tipo.codigo where venda_cabec.cod_caixa=@pcod_caixa group by venda_tipo.descricao,venda_tipo.codigo order by venda_tipo.codigo"
        sql.Parameters.Add("pcod_caixa", SqlDbType.Int)
        sql.Parameters("pcod_caixa").Value = wn_codigocaixa

        '------------------------------------------------------------------------------
        'Outras operações

        Dim sql_outrasoperacoes As New SqlCommand
        sql_outrasoperacoes.Connection = cn

        ' Same shape as the sales query, but over caixa_operacoes per venda_movimento. Rows are
        ' ordered first by the movement's cod_tipo, then by its code.
        sql_outrasoperacoes.CommandText = "Select sum(vlliquido) As valor,count(caixa_operacoes.codigo) As qtd,venda_movimento.descricao from caixa_operacoes inner join venda_movimento On caixa_operacoes.cod_movimento=venda_movimento.codigo where caixa_operacoes.cod_caixa=@pcod_caixa group by venda_movimento.descricao,venda_movimento.codigo,venda_movimento.cod_tipo order by venda_movimento.cod_tipo,venda_movimento.codigo"
        sql_outrasoperacoes.Parameters.Add("pcod_caixa", SqlDbType.Int)
        sql_outrasoperacoes.Parameters("pcod_caixa").Value = wn_codigocaixa

        '------------------------------------------------------------------------------
        'Totais por Grupo de Pagamento

        Dim sqlgrupos As New SqlCommand
        sqlgrupos.Connection = cn

        ' The query links venda_financeiro to its source through cod_tipo. Entries with cod_tipo
        ' up to 3 are matched by cod_origem against this caixa's venda_cabec codes, and those
        ' above 3 against its caixa_operacoes codes. Example: an entry with cod_tipo 2 and
        ' cod_origem 40 counts only if sale 40 belongs to the caixa.
        sqlgrupos.CommandText = "Select sum(venda_financeiro.valor) As valor,count(venda_financeiro.codigo) As qtd,venda_pagtogrupo.descricao from venda_financeiro inner join venda_pagto On venda_financeiro.cod_pagto=venda_pagto.codigo inner join venda_pagtogrupo On venda_pagto.cod_grupo=venda_pagtogrupo.codigo where (venda_financeiro.cod_tipo <=3 And cod_origem In (Select codigo from venda_cabec where cod_caixa=@pcod_caixa)) Or (venda_financeiro.cod_tipo >3 And cod_origem In (Select codigo from caixa_operacoes where cod_caixa=@pcod_caixa)) group by venda_pagtogrupo.descricao,venda_pagtogrupo.codigo order by venda_pagtogrupo.codigo"
        sqlgrupos.Parameters.Add("pcod_caixa", SqlDbType.Int)
        sqlgrupos.Parameters("pcod_caixa").Value = wn_codigocaixa

        '------------------------------------------------------------------------------
        'Totais por Forma de Pagamento

        Dim sqlpagtos As New SqlCommand
        sqlpagtos.Connection = cn

        ' Uses the same source rule as the group totals, but groups per payment method. Rows are
        ' ordered by group, then method code, so methods of one group stay together.
        sqlpagtos.CommandText = "Select sum(venda_financeiro.valor) As valor,count(venda_financeiro.codigo) As qtd,venda_pagto.descricao from venda_financeiro inner join venda_pagto On venda_financeiro.cod_pagto=venda_pagto.codigo where (venda_financeiro.cod_tipo <=3 And cod_origem In (Select codigo from venda_cabec where cod_caixa=@pcod_caixa)) Or (venda_financeiro.cod_tipo >3 And cod_origem In (Select codigo from caixa_operacoes where cod_caixa=@pcod_caixa)) group by venda_pagto.descricao,venda_pagto.cod_grupo,venda_pagto.codigo order by venda_pagto.cod_grupo,venda_pagto.codigo"
        sqlpagtos.Parameters.Add("pcod_caixa", SqlDbType.Int)
        sqlpagtos.Parameters("pcod_caixa").Value = wn_codigocaixa

        '------------------------------------------------------------------------------
        'Totais por Cartao

        Dim sqlpagtos_cpo As New SqlCommand
        sqlpagtos_cpo.Connection = cn

        ' No aggregation here: one row per financial entry, limited to payment groups 3 and 4.
        ' Rows are ordered by group, then description, with the largest value first within each
        ' description.
        sqlpagtos_cpo.CommandText = "Select venda_financeiro.valor,venda_pagto.descricao from venda_financeiro inner join venda_pagto On venda_financeiro.cod_pagto=venda_pagto.codigo where ((venda_financeiro.cod_tipo <=3 And cod_origem In (Select codigo from venda_cabec where cod_caixa=@pcod_caixa)) Or (venda_financeiro.cod_tipo >3 And cod_origem In (Select codigo from caixa_operacoes where cod_caixa=@pcod_caixa))) And (venda_pagto.cod_grupo=3 Or venda_pagto.cod_grupo=4) order by venda_pagto.cod_grupo,venda_pagto.descricao,venda_financeiro.valor desc"
        sqlpagtos_cpo.Parameters.Add("pcod_caixa", SqlDbType.Int)
        sqlpagtos_cpo.Parameters("pcod_caixa").Value = wn_codigocaixa

        '------------------------------------------------------------------------------
        'Totais por Vendedor

        Dim sqlvendedor As New SqlCommand
        sqlvendedor.Connection = cn

        ' Grouping is by vendedor.descricao only, so two sellers with identical descriptions are
        ' merged into one total.
        sqlvendedor.CommandText = "Select sum(venda_cabec.vlliquido) As valor,count(venda_cabec.codigo) As qtd,vendedor.descricao from venda_cabec inner join vendedor On venda_cabec.cod_vendedor=vendedor.codigo where venda_cabec.cod_caixa=@pcod_caixa group by vendedor.descricao order by vendedor.descricao"
        sqlvendedor.Parameters.Add("pcod_caixa", SqlDbType.Int)
        sqlvendedor.Parameters("pcod_caixa").Value = wn_codigocaixa

        Dim sql_venda_dinheiro As New SqlCommand
        sql_venda_dinheiro.Connection = cn
        ' Only payment code 1 on sale entries with cod_tipo up to 3. qtd counts joined rows rather
        ' than distinct sales, so a sale with two code-1 entries adds 2 to qtd and both values to
        ' valor.
        sql_venda_dinheiro.CommandText = "Select sum(venda_financeiro.valor) As valor,count(venda_cabec.codigo) As qtd,venda_pagto.descricao from (venda_cabec inner join venda_financeiro On venda_cabec.codigo=venda_financeiro.cod_origem And venda_financeiro.cod_tipo<=3) inner join venda_pagto On venda_financeiro.cod_pagto=venda_pagto.codigo where venda_cabec.cod_caixa=@pcod_caixa And venda_financeiro.cod_pagto=1 group by venda_pagto.descricao,venda_pagto.cod_grupo,venda_pagto.codigo order by venda_pagto.cod_grupo,venda_pagto.codigo"
        sql_venda_dinheiro.Parameters.Add("pcod_caixa", SqlDbType.Int)
        sql_venda_dinheiro.Parameters("pcod_caixa").Value = wn_codigocaixa

        Dim sql_outras_dinheiro As New SqlCommand
        sql_outras_dinheiro.Connection = cn
        ' Movement counterpart of the query above: code-1 entries with cod_tipo above 3, linked to
        ' caixa_operacoes. qtd again counts joined entry rows per movement.
        sql_outras_dinheiro.CommandText = "Select sum(venda_financeiro.valor) As valor,count(caixa_operacoes.codigo) As qtd,venda_movimento.descricao from (caixa_operacoes inner join venda_movimento On caixa_operacoes.cod_movimento=venda_movimento.codigo) inner join venda_financeiro On venda_financeiro.cod_origem=caixa_operacoes.codigo And venda_financeiro.cod_tipo>3 where caixa_operacoes.cod_caixa=@pcod_caixa And venda_financeiro.cod_pagto=1 group by venda_movimento.descricao,venda_movimento.codigo,venda_movimento.cod_tipo order by venda_movimento.cod_tipo,venda_movimento.codigo"
        sql_outras_dinheiro.Parameters.Add("pcod_caixa", SqlDbType.Int)
        sql_outras_dinheiro.Parameters("pcod_caixa").Value = wn_codigocaixa

        ' Fills run in a fixed order, and the first one that throws stops the rest. The Catch then
        ' drops every table, including those already filled.
        Try
            adapter = New SqlDataAdapter(sql)
            adapter.Fill(ds.Tables("caixa_venda"))

            adapter = New SqlDataAdapter(sql_outrasoperacoes)
            adapter.Fill(ds.Tables("caixa_outrasoperacoes"))

            adapter = New SqlDataAdapter(sqlgrupos)
            adapter.Fill(ds.Tables("caixa_grupos"))

            adapter = New SqlDataAdapter(sqlpagtos)
            adapter.Fill(ds.Tables("caixa_formas"))

            adapter = New SqlDataAdapter(sqlpagtos_cpo)
            adapter.Fill(ds.Tables("caixa_cartoes"))

            adapter = New SqlDataAdapter(sqlvendedor)
            adapter.Fill(ds.Tables("caixa_vendedores"))

            adapter = New SqlDataAdapter(sql_venda_dinheiro)
            adapter.Fill(ds.Tables("dinheiro"))

            adapter = New SqlDataAdapter(sql_outras_dinheiro)
            adapter.Fill(ds.Tables("outras_dinheiro"))
        Catch ex As Exception
            ' Clear removes the tables themselves, not just their rows. The caller receives a
            ' dataset with no tables, where ds.Tables("caixa_venda") returns Nothing.
            ds.Tables.Clear()
        End Try

        Return ds

    End Function

    ''' <summary>
    ''' Builds the same eight tables as frmListagemCaixaImprimeFechamento. Here the caixa is
    ''' selected by station, by its opening date (venda_caixa.dtabre) and by store, so every caixa
    ''' matching all three contributes. cn is again opened and closed by each Fill. On any failure
    ''' the returned dataset has no tables.
    ''' </summary>
    Public Function frmListagemCaixaImprimeFechamentoEstacoes(ByVal wn_registro As Integer, ByVal wc_estacao As String,
                                                              ByVal wd_datacaixa As Date, ByVal wn_loja As Integer) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim ds As New dsImpressao

        '------------------------------------------------------------------------------
        'Loja

        Dim adapter As SqlDataAdapter
        Dim sql As New SqlCommand
        sql.Connection = cn

        'Vendas

        sql.CommandText = "Select sum(vlliquido) As valor,count(venda_cabec.codigo) As qtd,venda_tipo.descricao from venda_cabec inner join venda_tipo On venda_cabec.cod_tipo=venda_tipo.codigo inner join venda_caixa On venda_cabec.cod_caixa=venda_caixa.codigo where venda_cabec.estacao=@pestacao And venda_caixa.dtabre=@pdtabre And venda_caixa.cod_loja=@ploja group by venda_tipo.descricao,venda_tipo.codigo order by venda_tipo.codigo"
        ' The three parameters are declared in the same way on all eight commands, and each
        ' command needs its own set because SqlParameter objects cannot be shared between
        ' commands.
        sql.Parameters.Add("pestacao", SqlDbType.VarChar)
        ' SqlDbType.Date sends only the date part of wd_datacaixa, so its time of day plays no
        ' part in the match on dtabre.
        sql.Parameters.Add("pdtabre", SqlDbType.Date)
        sql.Parameters.Add("ploja", SqlDbType.Int)
        sql.Parameters("pestacao").Value = wc_estacao
        sql.Parameters("pdtabre").Value = wd_datacaixa
        sql.Parameters("ploja").Value = wn_loja

        '------------------------------------------------------------------------------
        'Outras operações

        Dim sql_outrasoperacoes As New SqlCommand
        sql_outrasoperacoes.Connection = cn

        ' Sums vlliquido per venda_movimento for caixa_operacoes rows whose caixa matches the
        ' opening date and store, keeping only rows from the given station.
        sql_outrasoperacoes.CommandText = "Select sum(vlliquido) As valor,count(caixa_operacoes.codigo) As qtd,venda_movimento.descricao from caixa_operacoes inner join venda_movimento On caixa_operacoes.cod_movimento=venda_movimento.codigo inner join venda_caixa On caixa_operacoes.cod_caixa=venda_caixa.codigo where caixa_operacoes.estacao=@pestacao And venda_caixa.dtabre=@pdtabre And venda_caixa.cod_loja=@ploja group by venda_movimento.descricao,venda_movimento.codigo,venda_movimento.cod_tipo order by venda_movimento.cod_tipo,venda_movimento.codigo"
        sql_outrasoperacoes.Parameters.Add("pestacao", SqlDbType.VarChar)
        sql_outrasoperacoes.Parameters.Add("pdtabre", SqlDbType.Date)
        sql_outrasoperacoes.Parameters.Add("ploja", SqlDbType.Int)
        sql_outrasoperacoes.Parameters("pestacao").Value = wc_estacao
        sql_outrasoperacoes.Parameters("pdtabre").Value = wd_datacaixa
        sql_outrasoperacoes.Parameters("ploja").Value = wn_loja

        '------------------------------------------------------------------------------
        'Totais por Grupo de Pagamento

        Dim sqlgrupos As New SqlCommand
        sqlgrupos.Connection = cn

        ' Keeps the cod_tipo split of the single-caixa version, with each subquery joining
        ' venda_caixa to resolve the source codes. Entries whose cod_origem lies outside the
        ' matching caixas are ignored.
        sqlgrupos.CommandText = "Select sum(venda_financeiro.valor) As valor,count(venda_financeiro.codigo) As qtd,venda_pagtogrupo.descricao from venda_financeiro inner join venda_pagto On venda_financeiro.cod_pagto=venda_pagto.codigo inner join venda_pagtogrupo On venda_pagto.cod_grupo=venda_pagtogrupo.codigo where (venda_financeiro.cod_tipo <=3 And cod_origem In (Select venda_cabec.codigo from venda_cabec inner join venda_caixa On venda_cabec.cod_caixa=venda_caixa.codigo where venda_caixa.estacao=@pestacao And venda_caixa.dtabre=@pdtabre And venda_caixa.cod_loja=@ploja)) Or (venda_financeiro.cod_tipo >3 And cod_origem In (Select caixa_operacoes.codigo from caixa_operacoes inner join venda_caixa On caixa_operacoes.cod_caixa=venda_caixa.codigo where venda_caixa.estacao=@pestacao And venda_caixa.dtabre=@pdtabre And venda_caixa.cod_loja=@ploja)) group by venda_pagtogrupo.descricao,venda_pagtogrupo.codigo order by venda_pagtogrupo.codigo"
        sqlgrupos.Parameters.Add("pestacao", SqlDbType.VarChar)
        sqlgrupos.Parameters.Add("pdtabre", SqlDbType.Date)
        sqlgrupos.Parameters.Add("ploja", SqlDbType.Int)
        sqlgrupos.Parameters("pestacao").Value = wc_estacao
        sqlgrupos.Parameters("pdtabre").Value = wd_datacaixa
        sqlgrupos.Parameters("ploja").Value = wn_loja

        '------------------------------------------------------------------------------
        'Totais por Forma de Pagamento

        Dim sqlpagtos As New SqlCommand
        sqlpagtos.Connection = cn

        ' Per-method totals over the same filtered entries as the group query, ordered by group,
        ' then method code.
        sqlpagtos.CommandText = "Select sum(venda_financeiro.valor) As valor,count(venda_financeiro.codigo) As qtd,venda_pagto.descricao from venda_financeiro inner join venda_pagto On venda_financeiro.cod_pagto=venda_pagto.codigo where (venda_financeiro.cod_tipo <=3 And cod_origem In (Select venda_cabec.codigo from venda_cabec inner join venda_caixa On venda_cabec.cod_caixa=venda_caixa.codigo where venda_caixa.estacao=@pestacao And venda_caixa.dtabre=@pdtabre And venda_caixa.cod_loja=@ploja)) Or (venda_financeiro.cod_tipo >3 And cod_origem In (Select caixa_operacoes.codigo from caixa_operacoes inner join venda_caixa On caixa_operacoes.cod_caixa=venda_caixa.codigo where venda_caixa.estacao=@pestacao And venda_caixa.dtabre=@pdtabre And venda_caixa.cod_loja=@ploja)) group by venda_pagto.descricao,venda_pagto.cod_grupo,venda_pagto.codigo order by venda_pagto.cod_grupo,venda_pagto.codigo"
        sqlpagtos.Parameters.Add("pestacao", SqlDbType.VarChar)
        sqlpagtos.Parameters.Add("pdtabre", SqlDbType.Date)
        sqlpagtos.Parameters.Add("ploja", SqlDbType.Int)
        sqlpagtos.Parameters("pestacao").Value = wc_estacao
        sqlpagtos.Parameters("pdtabre").Value = wd_datacaixa
        sqlpagtos.Parameters("ploja").Value = wn_loja

        '------------------------------------------------------------------------------
        'Totais por Cartao

        Dim sqlpagtos_cpo As New SqlCommand
        sqlpagtos_cpo.Connection = cn

        ' Lists each entry of payment groups 3 and 4 individually, using the same station, date
        ' and store filter. Rows are ordered by group, then description, with the largest value
        ' first.
        sqlpagtos_cpo.CommandText = "Select venda_financeiro.valor,venda_pagto.descricao from venda_financeiro inner join venda_pagto On venda_financeiro.cod_pagto=venda_pagto.codigo where ((venda_financeiro.cod_tipo <=3 And cod_origem In (Select venda_cabec.codigo from venda_cabec inner join venda_caixa On venda_cabec.cod_caixa=venda_caixa.codigo where venda_caixa.estacao=@pestacao And venda_caixa.dtabre=@pdtabre And venda_caixa.cod_loja=@ploja)) Or (venda_financeiro.cod_tipo >3 And cod_origem In (Select caixa_operacoes.codigo from caixa_operacoes inner join venda_caixa On caixa_operacoes.cod_caixa=venda_caixa.codigo where venda_caixa.estacao=@pestacao And venda_caixa.dtabre=@pdtabre And venda_caixa.cod_loja=@ploja))) And (venda_pagto.cod_grupo=3 Or venda_pagto.cod_grupo=4) order by venda_pagto.cod_grupo,venda_pagto.descricao,venda_financeiro.valor desc"
        sqlpagtos_cpo.Parameters.Add("pestacao", SqlDbType.VarChar)
        sqlpagtos_cpo.Parameters.Add("pdtabre", SqlDbType.Date)
        sqlpagtos_cpo.Parameters.Add("ploja", SqlDbType.Int)
        sqlpagtos_cpo.Parameters("pestacao").Value = wc_estacao
        sqlpagtos_cpo.Parameters("pdtabre").Value = wd_datacaixa
        sqlpagtos_cpo.Parameters("ploja").Value = wn_loja

        '------------------------------------------------------------------------------
        'Totais por Vendedor

        Dim sqlvendedor As New SqlCommand
        sqlvendedor.Connection = cn

        ' Seller totals cover sales whose own estacao matches and whose caixa opened on the given
        ' date in the given store. They are grouped by seller description only.
        sqlvendedor.CommandText = "Select sum(venda_cabec.vlliquido) As valor,count(venda_cabec.codigo) As qtd,vendedor.descricao from venda_cabec inner join vendedor On venda_cabec.cod_vendedor=vendedor.codigo inner join venda_caixa On venda_cabec.cod_caixa=venda_caixa.codigo where venda_cabec.estacao=@pestacao And venda_caixa.dtabre=@pdtabre And venda_caixa.cod_loja=@ploja group by vendedor.descricao order by vendedor.descricao"
        sqlvendedor.Parameters.Add("pestacao", SqlDbType.VarChar)
        sqlvendedor.Parameters.Add("pdtabre", SqlDbType.Date)
        sqlvendedor.Parameters.Add("ploja", SqlDbType.Int)
        sqlvendedor.Parameters("pestacao").Value = wc_estacao
        sqlvendedor.Parameters("pdtabre").Value = wd_datacaixa
        sqlvendedor.Parameters("ploja").Value = wn_loja

        Dim sql_venda_dinheiro As New SqlCommand
        sql_venda_dinheiro.Connection = cn
        ' Code-1 sale entries for the station, date and store. qtd counts joined entry rows, so a
        ' sale with two matching entries adds 2.
        sql_venda_dinheiro.CommandText = "Select sum(venda_financeiro.valor) As valor,count(venda_cabec.codigo) As qtd,venda_pagto.descricao from (venda_cabec inner join venda_financeiro On venda_cabec.codigo=venda_financeiro.cod_origem And venda_financeiro.cod_tipo<=3) inner join venda_pagto On venda_financeiro.cod_pagto=venda_pagto.codigo inner join venda_caixa On venda_cabec.cod_caixa=venda_caixa.codigo where venda_cabec.estacao=@pestacao And venda_caixa.dtabre=@pdtabre And venda_caixa.cod_loja=@ploja And venda_financeiro.cod_pagto=1 And venda_caixa.dtabre=@pdtabre group by venda_pagto.descricao,venda_pagto.cod_grupo,venda_pagto.codigo order by venda_pagto.cod_grupo,venda_pagto.codigo"
        sql_venda_dinheiro.Parameters.Add("pestacao", SqlDbType.VarChar)
        sql_venda_dinheiro.Parameters.Add("pdtabre", SqlDbType.Date)
        sql_venda_dinheiro.Parameters.Add("ploja", SqlDbType.Int)
        sql_venda_dinheiro.Parameters("pestacao").Value = wc_estacao
        sql_venda_dinheiro.Parameters("pdtabre").Value = wd_datacaixa
        sql_venda_dinheiro.Parameters("ploja").Value = wn_loja

        Dim sql_outras_dinheiro As New SqlCommand
        sql_outras_dinheiro.Connection = cn
        ' Code-1 movement entries with cod_tipo above 3, filtered like the query above. Results
        ' are grouped and ordered per movement as in the other-operations table.
        sql_outras_dinheiro.CommandText = "Select sum(venda_financeiro.valor) As valor,count(caixa_operacoes.codigo) As qtd,venda_movimento.descricao from (caixa_operacoes inner join venda_movimento On caixa_operacoes.cod_movimento=venda_movimento.codigo) inner join venda_financeiro On venda_financeiro.cod_origem=caixa_operacoes.codigo And venda_financeiro.cod_tipo>3 inner join venda_caixa On caixa_operacoes.cod_caixa=venda_caixa.codigo where caixa_operacoes.estacao=@pestacao And venda_caixa.dtabre=@pdtabre And venda_caixa.cod_loja=@ploja And venda_financeiro.cod_pagto=1 And venda_caixa.dtabre=@pdtabre group by venda_movimento.descricao,venda_movimento.codigo,venda_movimento.cod_tipo order by venda_movimento.cod_tipo,venda_movimento.codigo"
        sql_outras_dinheiro.Parameters.Add("pestacao", SqlDbType.VarChar)
        sql_outras_dinheiro.Parameters.Add("pdtabre", SqlDbType.Date)
        sql_outras_dinheiro.Parameters.Add("ploja", SqlDbType.Int)
        sql_outras_dinheiro.Parameters("pestacao").Value = wc_estacao
        sql_outras_dinheiro.Parameters("pdtabre").Value = wd_datacaixa
        sql_outras_dinheiro.Parameters("ploja").Value = wn_loja

        ' Same fill order and all-or-nothing failure handling as the single-caixa report: the
        ' first exception stops the remaining fills.
        Try
            adapter = New SqlDataAdapter(sql)
            adapter.Fill(ds.Tables("caixa_venda"))

            adapter = New SqlDataAdapter(sql_outrasoperacoes)
            adapter.Fill(ds.Tables("caixa_outrasoperacoes"))

            adapter = New SqlDataAdapter(sqlgrupos)
            adapter.Fill(ds.Tables("caixa_grupos"))

            adapter = New SqlDataAdapter(sqlpagtos)
            adapter.Fill(ds.Tables("caixa_formas"))

            adapter = New SqlDataAdapter(sqlpagtos_cpo)
            adapter.Fill(ds.Tables("caixa_cartoes"))

            adapter = New SqlDataAdapter(sqlvendedor)
            adapter.Fill(ds.Tables("caixa_vendedores"))

            adapter = New SqlDataAdapter(sql_venda_dinheiro)
            adapter.Fill(ds.Tables("dinheiro"))

            adapter = New SqlDataAdapter(sql_outras_dinheiro)
            adapter.Fill(ds.Tables("outras_dinheiro"))
        Catch ex As Exception
            ' Every table is removed, so the caller must check the table count before reading any
            ' named table.
            ds.Tables.Clear()
        End Try

        Return ds

    End Function

End Module
