' Rewrites the stored payment breakdown of a sale or operation, and closes a cash register record.
' Each function runs in its own SQL transaction on the connection chosen by the registro number.
' corrigir_pagamento_venda deletes the payment and instalment rows of the caller's type group and
' inserts one payment row per row of tbFormas. For payment methods whose instalment control is
' active, it also writes dated instalment rows and stores their average receipt days. It then sets
' the commission base on the sale header, may write an audit log row, and commits. Both functions
' report through a one-row table with mensagem and vf, and vf becomes True only after a commit
' succeeds.
Partial Module WebServiceLocal

    ''' <summary>
    ''' Replaces the payments of record wn_chaveretaguarda with the rows of tbFormas, which must
    ''' supply cod_vendapagto, valor, qtde and NSU per payment method. wn_codvendatipo selects both
    ''' the type group that is cleared and the key column that is filled. wd_datafinanceiro is the
    ''' payment date and the base for every due date. wn_bccomissao is written to the header only
    ''' when wl_existeformasemcomissao is True.
    ''' </summary>
    Public Function corrigir_pagamento_venda(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_chaveretaguarda As Integer,
        ByVal wn_codvendatipo As Integer,
        ByVal wd_datafinanceiro As Date, ByVal tbFormas As DataTable, ByVal wl_existeformasemcomissao As Boolean,
        ByVal wn_bccomissao As Single) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' Result row: mensagem stays empty on success and when the connection cannot be opened. It
        ' holds the exception text when a step inside the transaction fails.
        Dim tbRetorno As New DataTable("retorno")
        tbRetorno.Columns.Add("mensagem", GetType(String))
        tbRetorno.Columns.Add("vf", GetType(Boolean))
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False

        Dim ln_linha, ln_parcelas, ln_wtipo As Integer

        ' Starts as the local date but is replaced by the database server's clock before use, so
        ' the log row carries server time.
        Dim ldata_hoje As Date = Today
        Dim lhora_hoje As String

        ' Per payment row accumulators: total days to each due date and number of instalments
        ' written, used to compute the average receipt days.
        Dim ln_Somadias As Integer = 0
        Dim ln_parcelassoma As Integer = 0
        Dim ln_dias As Integer = 0

        'Obtem a data/hora atual do servidor
        Dim cmdHora As New SqlClient.SqlCommand
        cmdHora.Connection = cn
        cmdHora.CommandText = "select getdate()"

        Dim lcomplemento_tipo As String
        ' Types 1 to 3 form one group and types above 3 another, so a correction never deletes the
        ' other group's payments for the same key. For example, type 2 appends "and cod_tipo<=3"
        ' and type 5 appends "and cod_tipo>3".
        If wn_codvendatipo <= 3 Then
            lcomplemento_tipo = " and cod_tipo<=3"
        Else
            lcomplemento_tipo = " and cod_tipo>3"
        End If

        Dim cmdApaga_venda_financeiro As New SqlClient.SqlCommand
        cmdApaga_venda_financeiro.Connection = cn
        ' The appended clause is always one of the two fixed literals above. Only the key is a
        ' parameter.
        cmdApaga_venda_financeiro.CommandText = "delete from venda_financeiro where cod_origem=@pcod_origem" & lcomplemento_tipo
        cmdApaga_venda_financeiro.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdApaga_venda_financeiro.Parameters("pcod_origem").Value = wn_chaveretaguarda

        Dim cmdApaga_venda_parcelas As New SqlClient.SqlCommand
        cmdApaga_venda_parcelas.Connection = cn
        ' Like the payment delete, this one only touches instalments whose payment row belongs to
        ' the caller's type group.
        cmdApaga_venda_parcelas.CommandText = "delete from venda_parcelas where cod_venda=@pcod_venda and cod_financeiro in (select codigo from venda_financeiro where cod_origem=@pcod_venda" & lcomplemento_tipo & ")"
        cmdApaga_venda_parcelas.Parameters.Add("pcod_venda", SqlDbType.Int)
        cmdApaga_venda_parcelas.Parameters("pcod_venda").Value = wn_chaveretaguarda

        Dim cmdInsere_venda_financeiro As New SqlClient.SqlCommand
        cmdInsere_venda_financeiro.Connection = cn
        cmdInsere_venda_financeiro.CommandText = "insert into venda_financeiro (cod_origem,cod_pagto,valor,parcelas,cod_tipo,data,cod_loja,NSU,cod_chavevenda,cod_chaveoperacao) values (@pcod_origem,@pcod_pagto,@pvalor,@pparcelas,@pcod_tipo,@pdata,@pcod_loja,@pNSU,@pcod_chavevenda,@pcod_chaveoperacao)"
        cmdInsere_venda_financeiro.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdInsere_venda_financeiro.Parameters.Add("pcod_pagto", SqlDbType.Int)
        cmdInsere_venda_financeiro.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmdInsere_venda_financeiro.Parameters.Add("pparcelas", SqlDbType.Int)
        cmdInsere_venda_financeiro.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdInsere_venda_financeiro.Parameters.Add("pdata", SqlDbType.Date)
        cmdInsere_venda_financeiro.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInsere_venda_financeiro.Parameters.Add("pNSU", SqlDbType.VarChar)
        cmdInsere_venda_financeiro.Parameters.Add("pcod_chavevenda", SqlDbType.Int)
        cmdInsere_venda_financeiro.Parameters.Add("pcod_chaveoperacao", SqlDbType.Int)

        ' Used when the caller flags a payment method outside commission. The header's commission
        ' base then becomes the value the caller computed.
        Dim cmdUpdate_Cabec_comcomissao As New SqlClient.SqlCommand
        cmdUpdate_Cabec_comcomissao.Connection = cn
        cmdUpdate_Cabec_comcomissao.CommandText = "update venda_cabec set bccomissao=@pbccomissao where codigo=@pcodigo"
        cmdUpdate_Cabec_comcomissao.Parameters.Add("pbccomissao", SqlDbType.Decimal)
        cmdUpdate_Cabec_comcomissao.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUpdate_Cabec_comcomissao.Parameters("pbccomissao").Value = wn_bccomissao
        cmdUpdate_Cabec_comcomissao.Parameters("pcodigo").Value = wn_chaveretaguarda

        ' Otherwise the whole net value of the sale is the commission base.
        Dim cmdUpdate_Cabec_semcomissao As New SqlClient.SqlCommand
        cmdUpdate_Cabec_semcomissao.Connection = cn
        cmdUpdate_Cabec_semcomissao.CommandText = "update venda_cabec set bccomissao=vlliquido where codigo=@pcodigo"
        cmdUpdate_Cabec_semcomissao.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUpdate_Cabec_semcomissao.Parameters("pcodigo").Value = wn_chaveretaguarda

        Dim cmdUpdate_Cabec_vlbccomissao_zerado As New SqlClient.SqlCommand
        cmdUpdate_Cabec_vlbccomissao_zerado.Connection = cn
        ' Runs after either update above and caps the base at the net value. For example, a base
        ' of 150 against vlliquido 120 becomes 120, while 100 stays 100.
        cmdUpdate_Cabec_vlbccomissao_zerado.CommandText = "update venda_cabec set bccomissao=vlliquido where bccomissao>vlliquido and codigo=@pcodigo"
        cmdUpdate_Cabec_vlbccomissao_zerado.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUpdate_Cabec_vlbccomissao_zerado.Parameters("pcodigo").Value = wn_chaveretaguarda

        Dim cmdLogs As New SqlClient.SqlCommand
        cmdLogs.Connection = cn
        cmdLogs.CommandText = "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave) values (@pcod_tipo,@pcod_origem,@pcod_loja,@pcod_usuario,@pdata,@phora,@pndocumento,@pchave)"
        cmdLogs.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdLogs.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdLogs.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdLogs.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdLogs.Parameters.Add("pdata", SqlDbType.Date)
        cmdLogs.Parameters.Add("phora", SqlDbType.VarChar)
        cmdLogs.Parameters.Add("pndocumento", SqlDbType.VarChar)
        cmdLogs.Parameters.Add("pchave", SqlDbType.Int)

        Dim cmdVerificaLog As New SqlClient.SqlCommand
        cmdVerificaLog.Connection = cn
        ' Logging is switched per log type: a row is written only when this lookup returns ativo
        ' True.
        cmdVerificaLog.CommandText = "select ativo from logs_tipo where codigo=@pcodigo"
        cmdVerificaLog.Parameters.Add("pcodigo", SqlDbType.Int)

        'venda_pagto pela parcela do documento

        Dim cmdPagtoParcelas As New SqlClient.SqlCommand
        cmdPagtoParcelas.Connection = cn
        ' General instalment settings for a payment method at a given instalment count. It is
        ' consulted only when no store-specific row exists.
        cmdPagtoParcelas.CommandText = "select periodicidade,controleativo,taxa,tabeladiferenciada,antecipar from venda_pagto inner join venda_pagtoparcelas on venda_pagto.codigo=venda_pagtoparcelas.cod_vendapagto where venda_pagto.codigo=@pcod_vendapagto and qtdparcelas=@pqtdparcelas"
        cmdPagtoParcelas.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        cmdPagtoParcelas.Parameters.Add("pqtdparcelas", SqlDbType.Int)

        Dim drPagtoparcelas As SqlClient.SqlDataReader

        'venda_pagto pela parcela da loja se estiver
        Dim cmdPagtoParcelasloja As New SqlClient.SqlCommand
        cmdPagtoParcelasloja.Connection = cn
        ' Store-specific override of the same settings, filtered by the caller's store, which is
        ' fixed for the whole call.
        cmdPagtoParcelasloja.CommandText = "select periodicidade,controleativo,taxa,tabeladiferenciada,antecipar from venda_pagto inner join venda_pagtoparcelasloja on venda_pagto.codigo=venda_pagtoparcelasloja.cod_vendapagto where venda_pagtoparcelasloja.cod_loja=@pcod_loja and venda_pagto.codigo=@pcod_vendapagto and qtdparcelas=@pqtdparcelas"
        cmdPagtoParcelasloja.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdPagtoParcelasloja.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        cmdPagtoParcelasloja.Parameters.Add("pqtdparcelas", SqlDbType.Int)
        cmdPagtoParcelasloja.Parameters("pcod_loja").Value = wn_codigoloja

        Dim drPagtoparcelaloja As SqlClient.SqlDataReader

        ' Settings of the current payment row. The flags are reset at the top of each iteration,
        ' and periodicidade is overwritten whenever a lookup finds a row.
        Dim ll_pagto_e_loja As Boolean = False
        Dim wn_pagto_periodicidade As Integer = 0
        Dim wn_pagto_controleativo As Boolean = False
        Dim wn_pagto_taxa As Single = 0
        Dim wn_pagto_tabeladif As Integer = 0
        Dim wl_antecipar As Boolean = False

        Dim cmdInsere_parcelas As New SqlClient.SqlCommand
        cmdInsere_parcelas.Connection = cn
        cmdInsere_parcelas.CommandText = "insert into venda_parcelas (cod_tipooperacao,cod_venda,cod_operacao,cod_financeiro,cod_conta,nparcela," &
    "qtdparcelas,vencimento,valorbruto,taxa,valorliquido,NSU) values (@pcod_tipooperacao,@pcod_venda,@pcod_operacao,@pcod_financeiro," &
    "@pcod_conta,@pnparcela,@pqtdparcelas,@pvencimento,@pvalorbruto,@ptaxa,@pvalorliquido,@pNSU)"
        cmdInsere_parcelas.Parameters.Add("pcod_tipooperacao", SqlDbType.Int)
        cmdInsere_parcelas.Parameters.Add("pcod_venda", SqlDbType.Int)
        cmdInsere_parcelas.Parameters.Add("pcod_operacao", SqlDbType.Int)
        cmdInsere_parcelas.Parameters.Add("pcod_financeiro", SqlDbType.Int)
        cmdInsere_parcelas.Parameters.Add("pcod_conta", SqlDbType.Int)
        cmdInsere_parcelas.Parameters.Add("pnparcela", SqlDbType.Int)
        cmdInsere_parcelas.Parameters.Add("pqtdparcelas", SqlDbType.Int)
        cmdInsere_parcelas.Parameters.Add("pvencimento", SqlDbType.SmallDateTime)
        cmdInsere_parcelas.Parameters.Add("pvalorbruto", SqlDbType.Decimal)
        cmdInsere_parcelas.Parameters.Add("ptaxa", SqlDbType.Decimal)
        cmdInsere_parcelas.Parameters.Add("pvalorliquido", SqlDbType.Decimal)
        cmdInsere_parcelas.Parameters.Add("pNSU", SqlDbType.VarChar)

        Dim wn_valor_parcela As Single = 0
        Dim dd_vencimento As Date = Today

        Dim cmdUlt_cod_financeiro As New SqlClient.SqlCommand
        cmdUlt_cod_financeiro.Connection = cn
        ' Returns the highest codigo among payment rows of this type and key. Inside the
        ' transaction, that is the payment row just inserted in the current iteration, which the
        ' instalments must point to.
        cmdUlt_cod_financeiro.CommandText = "select top 1 codigo from venda_financeiro where cod_tipo=@pcod_tipo and cod_origem=@cod_origem order by codigo desc"
        cmdUlt_cod_financeiro.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdUlt_cod_financeiro.Parameters.Add("cod_origem", SqlDbType.Int)

        Dim ln_codigo_financ As Integer = 0

        'titulo no caixa da loja
        Dim cmdContaCorrente As New SqlClient.SqlCommand
        cmdContaCorrente.Connection = cn
        ' Bank account that receives this payment method at this store. When there is none,
        ' instalments are written with a null account.
        cmdContaCorrente.CommandText = "select cod_conta from cp_contacorrenteconcilia where cod_loja=@pcod_loja and cod_vendapagto=@pcod_vendapagto"
        cmdContaCorrente.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdContaCorrente.Parameters.Add("pcod_vendapagto", SqlDbType.Int)

        Dim drContaCorrente As SqlClient.SqlDataReader
        Dim ln_codigo_contacorrente As Integer = 0

        Dim cmdUpdateMediaRecebimento As New SqlClient.SqlCommand
        cmdUpdateMediaRecebimento.Connection = cn
        ' Stores the average days between the payment date and the instalment due dates on the
        ' payment row.
        cmdUpdateMediaRecebimento.CommandText = "update venda_financeiro set mediarecebimento=@pmediarecebimento where codigo=@pcodigo"
        cmdUpdateMediaRecebimento.Parameters.Add("pmediarecebimento", SqlDbType.Decimal)
        cmdUpdateMediaRecebimento.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tr As SqlClient.SqlTransaction
        Try


            ' Every command is bound to the same transaction. SqlClient rejects a command on a
            ' connection with a pending local transaction unless its Transaction is set, so a new
            ' command must be added here too.
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction

            cmdHora.Transaction = tr
            cmdApaga_venda_financeiro.Transaction = tr
            cmdApaga_venda_parcelas.Transaction = tr
            cmdInsere_venda_financeiro.Transaction = tr
            cmdUpdate_Cabec_comcomissao.Transaction = tr
            cmdUpdate_Cabec_semcomissao.Transaction = tr
            cmdUpdate_Cabec_vlbccomissao_zerado.Transaction = tr
            cmdLogs.Transaction = tr
            cmdVerificaLog.Transaction = tr

            cmdPagtoParcelas.Transaction = tr
            cmdPagtoParcelasloja.Transaction = tr
            cmdInsere_parcelas.Transaction = tr
            cmdUlt_cod_financeiro.Transaction = tr
            cmdContaCorrente.Transaction = tr
            cmdUpdateMediaRecebimento.Transaction = tr

        Catch exTR As Exception
            ' A failure to open or begin returns vf False with an empty message, which callers
            ' cannot tell apart from other failures by text.
            fechar_cn(cn)
            tbRetorno.Rows(0).Item("vf") = False
            Return tbRetorno
        End Try

        Try

            ' The server clock is split into an "HH:mm" string and a date without time, both used
            ' only for the log row.
            ldata_hoje = cmdHora.ExecuteScalar
            lhora_hoje = strzeron(Hour(ldata_hoje), 2) & ":" & strzeron(Minute(ldata_hoje), 2)
            ldata_hoje = data_sem_hora(ldata_hoje)

            ' Instalments are deleted before payments because their delete selects payment codes
            ' through a subquery on venda_financeiro. If the payments were removed first, the
            ' subquery would match nothing and the old instalments would remain.
            cmdApaga_venda_parcelas.ExecuteNonQuery()

            cmdApaga_venda_financeiro.ExecuteNonQuery()

            ' One payment row is inserted per tbFormas row. An empty table leaves the sale with no
            ' payments in this type group, though the header updates still run.
            For ln_linha = 0 To tbFormas.Rows.Count - 1
                With tbFormas.Rows(ln_linha)

                    cmdInsere_venda_financeiro.Parameters("pcod_origem").Value = wn_chaveretaguarda
                    cmdInsere_venda_financeiro.Parameters("pcod_pagto").Value = .Item("cod_vendapagto")
                    cmdInsere_venda_financeiro.Parameters("pvalor").Value = .Item("valor")
                    cmdInsere_venda_financeiro.Parameters("pparcelas").Value = .Item("qtde")
                    cmdInsere_venda_financeiro.Parameters("pcod_tipo").Value = wn_codvendatipo
                    cmdInsere_venda_financeiro.Parameters("pdata").Value = wd_datafinanceiro
                    cmdInsere_venda_financeiro.Parameters("pcod_loja").Value = wn_codigoloja
                    cmdInsere_venda_financeiro.Parameters("pNSU").Value = .Item("NSU")
                    ' The key goes into cod_chavevenda for types 1 to 3 and into cod_chaveoperacao
                    ' otherwise, and the other column is set to null.
                    If wn_codvendatipo <= 3 Then
                        cmdInsere_venda_financeiro.Parameters("pcod_chavevenda").Value = wn_chaveretaguarda
                        cmdInsere_venda_financeiro.Parameters("pcod_chaveoperacao").Value = System.DBNull.Value
                    Else
                        cmdInsere_venda_financeiro.Parameters("pcod_chavevenda").Value = System.DBNull.Value
                        cmdInsere_venda_financeiro.Parameters("pcod_chaveoperacao").Value = wn_chaveretaguarda
                    End If
                    cmdInsere_venda_financeiro.ExecuteNonQuery() 'grava o pagamento

                    ' The flags are cleared so that a method with no settings row in either table
                    ' does not inherit the previous row's control, rate or mode.
                    ll_pagto_e_loja = False
                    wn_pagto_controleativo = False
                    wn_pagto_taxa = 0
                    wn_pagto_tabeladif = 0
                    wl_antecipar = False

                    cmdPagtoParcelasloja.Parameters("pcod_vendapagto").Value = .Item("cod_vendapagto")
                    cmdPagtoParcelasloja.Parameters("pqtdparcelas").Value = .Item("qtde")
                    ' The store-specific row wins. The reader is closed before the next command
                    ' runs because the connection carries one open reader at a time.
                    drPagtoparcelaloja = cmdPagtoParcelasloja.ExecuteReader
                    If drPagtoparcelaloja.Read Then
                        ll_pagto_e_loja = True
                        wn_pagto_periodicidade = drPagtoparcelaloja.GetInt32(0)
                        wn_pagto_controleativo = drPagtoparcelaloja.GetBoolean(1)
                        wn_pagto_taxa = drPagtoparcelaloja.GetDecimal(2)
                        wn_pagto_tabeladif = drPagtoparcelaloja.GetInt32(3)
                        wl_antecipar = drPagtoparcelaloja.GetBoolean(4)
                    End If
                    drPagtoparcelaloja.Close()

                    ' Falls back to the general table. If neither table has a row for this method
                    ' and count, controleativo stays False and no instalments are written for it.
                    If Not ll_pagto_e_loja Then
                        cmdPagtoParcelas.Parameters("pcod_vendapagto").Value = .Item("cod_vendapagto")
                        cmdPagtoParcelas.Parameters("pqtdparcelas").Value = .Item("qtde")
                        drPagtoparcelas = cmdPagtoParcelas.ExecuteReader
                        If drPagtoparcelas.Read Then
                            wn_pagto_periodicidade = drPagtoparcelas.GetInt32(0)
                            wn_pagto_controleativo = drPagtoparcelas.GetBoolean(1)
                            wn_pagto_taxa = drPagtoparcelas.GetDecimal(2)
                            wn_pagto_tabeladif = drPagtoparcelas.GetInt32(3)
                            wl_antecipar = drPagtoparcelas.GetBoolean(4)
                        End If
                        drPagtoparcelas.Close()

                    End If

                    'insere as parcelas

                    If wn_pagto_controleativo Then

                        'p/ o parcelas_financeiro

                        Dim dataAux As Date = wd_datafinanceiro
                        ' Only methods with active control reach here. dataAux becomes the first
                        ' due date, and dataCalculo is the same day of the following month, used
                        ' by the table mode.
                        Dim dia As Integer = wd_datafinanceiro.Day
                        Dim dataCalculo As Date = wd_datafinanceiro.AddMonths(1)
                        Dim strDataCalculo As String = ""
                        Dim ln_parcela As Integer

                        'calcula data
                        If wn_pagto_tabeladif = 0 Then
                            ' Mode 0: the first due date is one period after the payment date. For
                            ' example, the 10th with a 30-day period gives the 9th or 10th of the
                            ' next month, depending on month length. Modes other than 0 and 1
                            ' leave the first due date on the payment date.
                            dataAux = dataAux.AddDays(wn_pagto_periodicidade)
                        ElseIf wn_pagto_tabeladif = 1 Then

                            ' Mode 1 maps the payment day into fixed due days of the following
                            ' month: days 1 to 7 go to the 7th, 8 to 15 to the 15th, 16 to 22 to
                            ' the 22nd, and 23 to 31 to the 30th. For example, 20 January gives 22
                            ' February.
                            Select Case dia
                                Case 1 To 7
                                    strDataCalculo = "07/" & strzeron(dataCalculo.Month, 2) & "/" & strzeron(dataCalculo.Year, 4)
                                    dataAux = DateTime.ParseExact(strDataCalculo, "dd/MM/yyyy", Nothing)
                                Case 8 To 15
                                    strDataCalculo = "15/" & strzeron(dataCalculo.Month, 2) & "/" & strzeron(dataCalculo.Year, 4)
                                    dataAux = DateTime.ParseExact(strDataCalculo, "dd/MM/yyyy", Nothing)
                                Case 16 To 22
                                    strDataCalculo = "22/" & strzeron(dataCalculo.Month, 2) & "/" & strzeron(dataCalculo.Year, 4)
                                    dataAux = DateTime.ParseExact(strDataCalculo, "dd/MM/yyyy", Nothing)
                                Case 23 To 31
                                    strDataCalculo = "30/" & strzeron(dataCalculo.Month, 2) & "/" & strzeron(dataCalculo.Year, 4)
                                    ' The 30th does not exist in February, so the date is tried as
                                    ' 30, then 29, then 28. For example, 25 January gives 29
                                    ' February in a leap year and 28 February otherwise.
                                    If IsDate(strDataCalculo) Then
                                        dataAux = DateTime.ParseExact(strDataCalculo, "dd/MM/yyyy", Nothing)
                                    Else
                                        strDataCalculo = "29/" & strzeron(dataCalculo.Month, 2) & "/" & strzeron(dataCalculo.Year, 4)
                                        If IsDate(strDataCalculo) Then
                                            dataAux = DateTime.ParseExact(strDataCalculo, "dd/MM/yyyy", Nothing)
                                        Else
                                            strDataCalculo = "28/" & strzeron(dataCalculo.Month, 2) & "/" & strzeron(dataCalculo.Year, 4)
                                            dataAux = DateTime.ParseExact(strDataCalculo, "dd/MM/yyyy", Nothing)
                                        End If
                                    End If
                            End Select
                        End If

                        cmdUlt_cod_financeiro.Parameters("pcod_tipo").Value = wn_codvendatipo
                        cmdUlt_cod_financeiro.Parameters("cod_origem").Value = wn_chaveretaguarda
                        ' Looked up only after the payment insert of this same iteration, so the
                        ' instalments link to their own payment row.
                        ln_codigo_financ = cmdUlt_cod_financeiro.ExecuteScalar

                        'titulo no caixa da loja
                        ln_codigo_contacorrente = 0
                        ' The account is reset first so a method without a mapping does not reuse
                        ' the previous method's account.
                        cmdContaCorrente.Parameters("pcod_loja").Value = wn_codigoloja
                        cmdContaCorrente.Parameters("pcod_vendapagto").Value = .Item("cod_vendapagto")
                        drContaCorrente = cmdContaCorrente.ExecuteReader
                        If drContaCorrente.Read Then
                            ln_codigo_contacorrente = drContaCorrente.GetInt32(0)
                        End If
                        drContaCorrente.Close()

                        ' The averages restart for each payment row because each row gets its own
                        ' average receipt figure.
                        ln_Somadias = 0
                        ln_parcelassoma = 0
                        ln_dias = 0

                        ln_parcela = .Item("qtde")

                        ' Advance mode collapses the instalments into a single one carrying the
                        ' whole value, due on the first due date.
                        If wl_antecipar Then ln_parcela = 1

                        For ln_parcelas = 1 To ln_parcela

                            ' The net value removes the rate percentage and then divides by the
                            ' count. For example, valor 300, taxa 2.5 and 3 instalments give 300 ×
                            ' 0.975 = 292.5, and 292.5 / 3 = 97.50 each. Because each part is
                            ' rounded separately, the parts may not add back exactly to the total.
                            wn_valor_parcela = .Item("valor") * (1 - wn_pagto_taxa / 100)

                            wn_valor_parcela = wn_valor_parcela / ln_parcela

                            wn_valor_parcela = Math.Round(wn_valor_parcela, 2)

                            If Not wl_antecipar Then
                                ' Instalment n falls (n−1) periods after the first due date, so
                                ' with a 30-day period the offsets are 0, 30, 60 and so on. In
                                ' advance mode the single instalment uses the first due date.
                                dd_vencimento = dataAux.AddDays((ln_parcelas - 1) * wn_pagto_periodicidade)
                            Else
                                dd_vencimento = dataAux
                            End If

                            ' Weekend due dates are moved to the following Monday: Saturday gains
                            ' two days and Sunday gains one.
                            If dd_vencimento.DayOfWeek = DayOfWeek.Saturday Then
                                dd_vencimento = dd_vencimento.AddDays(2)
                            Else
                                If dd_vencimento.DayOfWeek = DayOfWeek.Sunday Then
                                    dd_vencimento = dd_vencimento.AddDays(1)
                                End If
                            End If

                            ' Instalments from this function are always operation type 1, linked
                            ' by sale key with a null operation key, whatever wn_codvendatipo was.
                            cmdInsere_parcelas.Parameters("pcod_tipooperacao").Value = 1
                            cmdInsere_parcelas.Parameters("pcod_venda").Value = wn_chaveretaguarda
                            cmdInsere_parcelas.Parameters("pcod_operacao").Value = System.DBNull.Value
                            cmdInsere_parcelas.Parameters("pcod_financeiro").Value = ln_codigo_financ

                            If ln_codigo_contacorrente <> 0 Then
                                cmdInsere_parcelas.Parameters("pcod_conta").Value = ln_codigo_contacorrente
                            Else
                                cmdInsere_parcelas.Parameters("pcod_conta").Value = System.DBNull.Value
                            End If

                            cmdInsere_parcelas.Parameters("pnparcela").Value = ln_parcelas
                            cmdInsere_parcelas.Parameters("pqtdparcelas").Value = ln_parcela
                            cmdInsere_parcelas.Parameters("pvencimento").Value = dd_vencimento
                            ' Gross is the plain share of the value, rounded to cents. For
                            ' example, 300 over 3 gives 100.00, against a net of 97.50 at 2.5
                            ' percent.
                            cmdInsere_parcelas.Parameters("pvalorbruto").Value = Math.Round(.Item("valor") / ln_parcela, 2)
                            cmdInsere_parcelas.Parameters("ptaxa").Value = wn_pagto_taxa
                            cmdInsere_parcelas.Parameters("pvalorliquido").Value = wn_valor_parcela
                            cmdInsere_parcelas.Parameters("pNSU").Value = .Item("NSU")
                            cmdInsere_parcelas.ExecuteNonQuery() 'insere nas parcelas

                            ln_parcelassoma = ln_parcelassoma + 1
                            ' Days are counted from the payment date to the due date after the
                            ' weekend shift, so a moved date adds its extra days to the average.
                            ln_dias = DateDiff(DateInterval.Day, wd_datafinanceiro, dd_vencimento)

                            ln_Somadias = ln_Somadias + ln_dias


                        Next

                        ' The guard skips the update when qtde is zero or less and no instalment
                        ' was written. For example, due dates 30, 60 and 90 days out give an
                        ' average of 60.
                        If ln_parcelassoma <> 0 Then
                            cmdUpdateMediaRecebimento.Parameters("pmediarecebimento").Value = Math.Round(ln_Somadias / ln_parcelassoma, 2)
                            cmdUpdateMediaRecebimento.Parameters("pcodigo").Value = ln_codigo_financ
                            cmdUpdateMediaRecebimento.ExecuteNonQuery()
                        End If

                    End If

                End With
            Next

            ' The header update runs once, after all payment rows are in place.
            If wl_existeformasemcomissao Then
                cmdUpdate_Cabec_comcomissao.ExecuteNonQuery()
            Else
                cmdUpdate_Cabec_semcomissao.ExecuteNonQuery()
            End If

            ' This always runs after the choice above, so a caller value above the net value is
            ' capped.
            cmdUpdate_Cabec_vlbccomissao_zerado.ExecuteNonQuery()

            'log retaguarda
            ln_wtipo = 53
            cmdVerificaLog.Parameters("pcodigo").Value = ln_wtipo
            ' Log type 53 is written with origin 5, using the server time taken at the start, only
            ' if that log type is active.
            If cmdVerificaLog.ExecuteScalar = True Then
                cmdLogs.Parameters("pcod_tipo").Value = ln_wtipo
                cmdLogs.Parameters("pcod_origem").Value = 5
                cmdLogs.Parameters("pcod_loja").Value = wn_codigoloja
                cmdLogs.Parameters("pcod_usuario").Value = wn_codigousuario
                cmdLogs.Parameters("pdata").Value = ldata_hoje
                cmdLogs.Parameters("phora").Value = lhora_hoje
                cmdLogs.Parameters("pndocumento").Value = wn_chaveretaguarda
                cmdLogs.Parameters("pchave").Value = wn_chaveretaguarda
                cmdLogs.ExecuteNonQuery()
            End If

            ' Nothing becomes permanent before this commit. Any exception earlier rolls back the
            ' deletes and every insert together.
            tr.Commit()
            fechar_cn(cn)

            tbRetorno.Rows(0).Item("vf") = True

        Catch exTR As Exception
            Try
                ' An exception raised by the rollback is swallowed so the connection is still
                ' closed and the original message is still returned.
                tr.Rollback()
            Catch exROLL As Exception
            End Try
            fechar_cn(cn)
            tbRetorno.Rows(0).Item("mensagem") = exTR.Message
            tbRetorno.Rows(0).Item("vf") = False
        End Try

        Return tbRetorno

    End Function

    ''' <summary>
    ''' Marks cash register record wn_codigo as status 1 and copies the opening date and time into
    ''' the closing fields, so the record closes with zero duration. The result uses the typed
    ''' return table with mensagem and vf.
    ''' </summary>
    Public Function frmCaixa_FecharAdmVelmerex(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As DataTable

        Dim cn As New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False

        Dim cmdUpdate As New SqlClient.SqlCommand
        cmdUpdate.Connection = cn
        ' The affected row count is not read, so a codigo with no matching row still reports
        ' success.
        cmdUpdate.CommandText = "update venda_caixa set cod_status = 1,dtfecha=dtabre,hrfecha=hrabre where codigo=@pcodigo"
        cmdUpdate.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUpdate.Parameters("pcodigo").Value = wn_codigo

        Dim tr As SqlClient.SqlTransaction

        Try
            Call abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmdUpdate.Transaction = tr
        Catch exABRECN As Exception
            ' A failure to open or begin returns a fixed Portuguese message about the database
            ' connection.
            Call fechar_cn(cn)
            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False
            Return tbRetorno
        End Try

        Try

            ' A single update, but it runs in a transaction so the error path below rolls it back.
            cmdUpdate.ExecuteNonQuery()

            tr.Commit()

            Call fechar_cn(cn)

            tbRetorno.Rows(0).Item("mensagem") = ""
            tbRetorno.Rows(0).Item("vf") = True

        Catch exTR As Exception
            Try

                tr.Rollback()
                Call fechar_cn(cn)
                ' When the rollback succeeds, the message comes from mensagem_erro_comum, built
                ' from the registro and the exception text.
                tbRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, exTR.Message, True)
                tbRetorno.Rows(0).Item("vf") = False

            Catch exROLL As Exception
                ' When the rollback itself fails, a fixed Portuguese message asking the user to
                ' check the connection is returned instead.
                Call fechar_cn(cn)
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tbRetorno

    End Function

End Module
