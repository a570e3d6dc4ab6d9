' Three routines that change card-sale conciliation data in the database, one call per unit of
' work. Each routine opens its own connection from string_conexao(wn_registro), starts a
' transaction, runs parameterized commands, and commits or rolls back. It then reports the outcome
' in a one-row table whose "mensagem" and "vf" fields the caller reads.
' frmConciliacao_associar_NSU attaches an NSU to one financeiro record and its installments.
' frmConciliacao_conciliar applies a batch of matched transactions and rebuilds their
' installments. frmConciliacao_atualiza_cabec_arquivo recomputes one imported file's conciliation
' summary from its transactions.
Imports System.Data.SqlClient
Partial Module WebServiceLocal
#Region "conciliacao"

    ''' <summary>
    ''' Sets the given NSU on one venda_financeiro record and on all of its venda_parcelas rows in a
    ''' single transaction. The financeiro row is put back to cod_statusconcilia 1, and cod_concilia
    ''' and cod_arquivo are cleared, so any earlier link to a conciliation file is dropped.
    ''' </summary>
    Public Function frmConciliacao_associar_NSU(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_nsu As String) As DataTable
        Dim wcn As New SqlConnection

        wcn.ConnectionString = string_conexao(wn_registro)

        ' The result row starts as a failure with an empty message, and every exit path below
        ' overwrites both fields before returning.
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim wcm As New SqlCommand
        wcm.Connection = wcn
        ' wn_codigo identifies the financeiro row here, and below it is used as cod_financeiro for
        ' the parcelas, so both statements act on the same payment record.
        wcm.CommandText = "update venda_financeiro set nsu=@pnsu,cod_concilia=null,cod_statusconcilia=1,cod_arquivo=null where codigo=@pcodigo"
        wcm.Parameters.Add("pnsu", SqlDbType.VarChar)
        wcm.Parameters.Add("pcodigo", SqlDbType.Int)
        wcm.Parameters("pnsu").Value = wc_nsu
        wcm.Parameters("pcodigo").Value = wn_codigo

        Dim wcmParcelas As New SqlCommand
        wcmParcelas.Connection = wcn
        wcmParcelas.CommandText = "update venda_parcelas set NSU=@pnsu where cod_financeiro = @pcod_financeiro"
        wcmParcelas.Parameters.Add("pnsu", SqlDbType.VarChar)
        wcmParcelas.Parameters.Add("pcod_financeiro", SqlDbType.Int)
        wcmParcelas.Parameters("pnsu").Value = wc_nsu
        wcmParcelas.Parameters("pcod_financeiro").Value = wn_codigo

        Dim wtr As SqlTransaction
        ' Opening the connection and starting the transaction have their own Try, so a connection
        ' failure returns a fixed message without trying to roll back a transaction that was never
        ' started.
        Try
            abrir_cnSQL(wcn)
            wtr = wcn.BeginTransaction
            wcm.Transaction = wtr
            wcmParcelas.Transaction = wtr
        Catch ex As Exception
            fechar_cn(wcn)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try
        Try
            ' Both updates run under wtr, so if the parcelas update fails, the rollback in the
            ' Catch also undoes the financeiro update.
            wcm.ExecuteNonQuery()
            wcmParcelas.ExecuteNonQuery()
            wtr.Commit()
            fechar_cn(wcn)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
            Return retorno
        Catch ex As Exception
            ' Rollback has its own Try because it can throw as well, for example when the
            ' connection has dropped. In that case the generic communication message replaces the
            ' formatted original error.
            Try
                wtr.Rollback()
                fechar_cn(wcn)
                ' The error text shown to the caller comes from mensagem_erro_comum, built from
                ' the registro and the exception message.
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
                Return retorno
            Catch ex2 As Exception
                fechar_cn(wcn)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
                Return retorno
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Applies a batch of conciliation results from ds. Table "cabec" holds one row per
    ''' venda_financeiro record, and table "item" holds the installments, joined to cabec by
    ''' codigotransacao. For each cabec row the routine overwrites value, installment count, NSU and
    ''' file links, sets cod_statusconcilia 2, replaces the record's parcelas and stores the average
    ''' days to receipt. The whole batch is one transaction, so one failing row discards every
    ''' change.
    ''' </summary>
    Public Function frmConciliacao_conciliar(ByVal wn_registro As Integer, ByVal ds As DataSet) As DataTable
        Dim wcn As New SqlConnection

        wcn.ConnectionString = string_conexao(wn_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        ' The five commands are built once with typed parameters and reused for every row; only
        ' their parameter values change inside the loops.
        Dim wcmUpdate As New SqlCommand
        wcmUpdate.Connection = wcn
        wcmUpdate.CommandText = "update venda_financeiro set valor=@pvalor,parcelas=@pparcelas,nsu=@pnsu,cod_concilia=@pcod_concilia,cod_statusconcilia=2,cod_arquivo=@pcod_arquivo where codigo=@pcodigo"
        wcmUpdate.Parameters.Add("pvalor", SqlDbType.Decimal)
        wcmUpdate.Parameters.Add("pparcelas", SqlDbType.Int)
        wcmUpdate.Parameters.Add("pnsu", SqlDbType.VarChar)
        wcmUpdate.Parameters.Add("pcod_concilia", SqlDbType.Int)
        wcmUpdate.Parameters.Add("pcod_arquivo", SqlDbType.Int)
        wcmUpdate.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim wcmUpdatecod_pagto As New SqlCommand
        wcmUpdatecod_pagto.Connection = wcn
        wcmUpdatecod_pagto.CommandText = "update venda_financeiro set cod_pagto=@pcod_pagto where codigo=@pcodigo"
        wcmUpdatecod_pagto.Parameters.Add("pcod_pagto", SqlDbType.Int)
        wcmUpdatecod_pagto.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim wcmDeleteParcela As New SqlCommand
        wcmDeleteParcela.Connection = wcn
        wcmDeleteParcela.CommandText = "delete from venda_parcelas where cod_financeiro=@pcod_financeiro"
        wcmDeleteParcela.Parameters.Add("pcod_financeiro", SqlDbType.Int)
        Dim wcmInsertParcela As New SqlCommand
        wcmInsertParcela.Connection = wcn
        wcmInsertParcela.CommandText = "insert into venda_parcelas (cod_tipooperacao,cod_venda,cod_operacao,cod_financeiro,cod_conta,nparcela,qtdparcelas,vencimento,valorbruto,taxa,valorliquido,NSU) values (@pcod_tipooperacao,@pcod_venda,@pcod_operacao,@pcod_financeiro,@pcod_conta,@pnparcela,@pqtdparcelas,@pvencimento,@pvalorbruto,@ptaxa,@pvalorliquido,@pNSU)"
        wcmInsertParcela.Parameters.Add("pcod_tipooperacao", SqlDbType.Int)
        wcmInsertParcela.Parameters.Add("pcod_venda", SqlDbType.Int)
        wcmInsertParcela.Parameters.Add("pcod_operacao", SqlDbType.Int)
        wcmInsertParcela.Parameters.Add("pcod_financeiro", SqlDbType.Int)
        wcmInsertParcela.Parameters.Add("pcod_conta", SqlDbType.Int)
        wcmInsertParcela.Parameters.Add("pnparcela", SqlDbType.Int)
        wcmInsertParcela.Parameters.Add("pqtdparcelas", SqlDbType.Int)
        wcmInsertParcela.Parameters.Add("pvencimento", SqlDbType.SmallDateTime)
        wcmInsertParcela.Parameters.Add("pvalorbruto", SqlDbType.Decimal)
        wcmInsertParcela.Parameters.Add("ptaxa", SqlDbType.Decimal)
        wcmInsertParcela.Parameters.Add("pvalorliquido", SqlDbType.Decimal)
        wcmInsertParcela.Parameters.Add("pNSU", SqlDbType.VarChar)
        Dim wcmUpdatemedia As New SqlCommand
        wcmUpdatemedia.Connection = wcn
        wcmUpdatemedia.CommandText = "update venda_financeiro set mediarecebimento=@pmediarecebimento where codigo=@pcodigo"
        wcmUpdatemedia.Parameters.Add("pmediarecebimento", SqlDbType.Decimal)
        wcmUpdatemedia.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim wtr As SqlTransaction
        Dim i, ii As Integer
        Dim totaldias As Integer = 0
        Dim qtd As Integer = 0
        Dim dias As Integer = 0
        Try
            abrir_cnSQL(wcn)
            wtr = wcn.BeginTransaction
            wcmUpdate.Transaction = wtr
            wcmUpdatecod_pagto.Transaction = wtr
            wcmDeleteParcela.Transaction = wtr
            wcmInsertParcela.Transaction = wtr
            wcmUpdatemedia.Transaction = wtr
        Catch ex As Exception
            fechar_cn(wcn)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try
        Try
            ' If cabec has no rows, nothing is executed, the empty transaction is committed and vf
            ' comes back True.
            For i = 0 To ds.Tables("cabec").Rows.Count - 1
                With ds.Tables("cabec").Rows(i)
                    wcmUpdate.Parameters("pvalor").Value = .Item("valor")
                    wcmUpdate.Parameters("pparcelas").Value = .Item("qtdparcelas")
                    wcmUpdate.Parameters("pnsu").Value = .Item("nsu")
                    wcmUpdate.Parameters("pcod_concilia").Value = .Item("codigotransacao")
                    wcmUpdate.Parameters("pcod_arquivo").Value = .Item("codigoarquivo")
                    wcmUpdate.Parameters("pcodigo").Value = .Item("codigofinanceiro")
                    wcmUpdate.ExecuteNonQuery()
                    ' A cod_pagto of 0 means the row carries no payment code, so the existing
                    ' cod_pagto column is left untouched.
                    If .Item("cod_pagto") <> 0 Then
                        wcmUpdatecod_pagto.Parameters("pcod_pagto").Value = .Item("cod_pagto")
                        wcmUpdatecod_pagto.Parameters("pcodigo").Value = .Item("codigofinanceiro")
                        wcmUpdatecod_pagto.ExecuteNonQuery()
                    End If
                    ' All existing parcelas of this financeiro are deleted before the matching
                    ' item rows are inserted. If no item row matches, the record is left with no
                    ' installments and mediarecebimento keeps its old value.
                    wcmDeleteParcela.Parameters("pcod_financeiro").Value = .Item("codigofinanceiro")
                    wcmDeleteParcela.ExecuteNonQuery()
                    ' The counters are reset for each cabec row so the average covers only this
                    ' record's installments.
                    totaldias = 0
                    qtd = 0
                    dias = 0
                    ' The whole item table is scanned for every cabec row, matching on
                    ' codigotransacao, so the work grows with cabec rows times item rows.
                    For ii = 0 To ds.Tables("item").Rows.Count - 1
                        If .Item("codigotransacao") = ds.Tables("item").Rows(ii).Item("codigotransacao") Then
                            ' The values taken from the cabec row are repeated on every inserted
                            ' installment: operation type, sale, operation, account, qtdparcelas,
                            ' taxa and NSU. Only the installment number, due date and gross and
                            ' net amounts come from the item row.
                            wcmInsertParcela.Parameters("pcod_tipooperacao").Value = .Item("cod_tipooperacao")
                            ' A zero cod_venda, cod_operacao or cod_conta is stored as NULL rather
                            ' than 0; the same rule follows for the next two fields.
                            If .Item("cod_venda") = 0 Then
                                wcmInsertParcela.Parameters("pcod_venda").Value = DBNull.Value
                            Else
                                wcmInsertParcela.Parameters("pcod_venda").Value = .Item("cod_venda")
                            End If
                            If .Item("cod_operacao") = 0 Then
                                wcmInsertParcela.Parameters("pcod_operacao").Value = DBNull.Value
                            Else
                                wcmInsertParcela.Parameters("pcod_operacao").Value = .Item("cod_operacao")
                            End If

                            If .Item("cod_conta") = 0 Then
                                wcmInsertParcela.Parameters("pcod_conta").Value = DBNull.Value
                            Else
                                wcmInsertParcela.Parameters("pcod_conta").Value = .Item("cod_conta")
                            End If
                            wcmInsertParcela.Parameters("pcod_financeiro").Value = .Item("codigofinanceiro")
                            wcmInsertParcela.Parameters("pqtdparcelas").Value = .Item("qtdparcelas")
                            wcmInsertParcela.Parameters("ptaxa").Value = .Item("taxa")
                            wcmInsertParcela.Parameters("pNSU").Value = .Item("NSU")

                            wcmInsertParcela.Parameters("pnparcela").Value = ds.Tables("item").Rows(ii).Item("nparcela")
                            wcmInsertParcela.Parameters("pvencimento").Value = ds.Tables("item").Rows(ii).Item("vencimento")
                            wcmInsertParcela.Parameters("pvalorbruto").Value = ds.Tables("item").Rows(ii).Item("vlbruto")
                            wcmInsertParcela.Parameters("pvalorliquido").Value = ds.Tables("item").Rows(ii).Item("vlliquido")

                            wcmInsertParcela.ExecuteNonQuery()
                            qtd = qtd + 1
                            ' dias counts calendar days from the cabec "data" to this
                            ' installment's due date; for example, data 1 March and vencimento 31
                            ' March give 30.
                            dias = DateDiff(DateInterval.Day, .Item("data"), ds.Tables("item").Rows(ii).Item("vencimento"))
                            totaldias = totaldias + dias
                        End If
                    Next
                    ' The average is written only when at least one item matched, which avoids
                    ' dividing by zero. VB "/" divides as floating point, so the result is not
                    ' truncated. For example, installments at 30 and 61 days give totaldias 91,
                    ' qtd 2 and mediarecebimento 45.5.
                    If qtd <> 0 Then
                        wcmUpdatemedia.Parameters("pmediarecebimento").Value = Math.Round(totaldias / qtd, 2)
                        wcmUpdatemedia.Parameters("pcodigo").Value = .Item("codigofinanceiro")
                        wcmUpdatemedia.ExecuteNonQuery()
                    End If

                End With

            Next

            ' The commit happens only after every cabec row and its installments have been
            ' processed.
            wtr.Commit()
            fechar_cn(wcn)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
            Return retorno
        Catch ex As Exception
            Try
                wtr.Rollback()
                fechar_cn(wcn)
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
                Return retorno
            Catch ex2 As Exception
                fechar_cn(wcn)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
                Return retorno
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Recomputes the summary of one imported file in co_arquivo from its co_transacao rows. It
    ''' counts the rows with cod_status 2, sums their vlliquido and derives the file status from
    ''' those figures. It writes the status, count and value back in one transaction and also
    ''' returns them in the result row.
    ''' </summary>
    Public Function frmConciliacao_atualiza_cabec_arquivo(ByVal wn_registro As Integer, ByVal wn_codigoarquivo As Integer) As DataTable
        Dim wcn As New SqlConnection

        wcn.ConnectionString = string_conexao(wn_registro)

        ' Unlike the other two routines, this result table is built here with extra status, qtd
        ' and valor columns. On any failure these keep their defaults of 1, 0 and 0.
        Dim retorno As New DataTable("retorno")
        retorno.Columns.Add("mensagem", GetType(System.String))
        retorno.Columns.Add("vf", GetType(System.Boolean))
        retorno.Columns.Add("status", GetType(System.Int32))
        retorno.Columns.Add("qtd", GetType(System.Int32))
        retorno.Columns.Add("valor", GetType(System.Decimal))

        Dim wdt_co_transacao As New DataTable("co_transacao")

        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False
        retorno.Rows(0)("status") = 1
        retorno.Rows(0)("qtd") = 0
        retorno.Rows(0)("valor") = 0

        Dim wda As SqlDataAdapter

        Dim wcmTotais As New SqlCommand
        wcmTotais.Connection = wcn
        ' The select runs under the same transaction as the later update, because both commands
        ' are bound to wtr.
        wcmTotais.CommandText = "select cod_status,vlliquido from co_transacao where cod_arquivo=@pcod_arquivo"
        wcmTotais.Parameters.Add("pcod_arquivo", SqlDbType.Int)
        wcmTotais.Parameters("pcod_arquivo").Value = wn_codigoarquivo

        Dim wcmUpdateArquivo As New SqlCommand
        wcmUpdateArquivo.Connection = wcn
        wcmUpdateArquivo.CommandText = "update co_arquivo set cod_status=@pcod_status,qtdconciliado=@pqtdconciliado,vlconciliado=@pvlconciliado where codigo=@pcodigo"
        wcmUpdateArquivo.Parameters.Add("pcod_status", SqlDbType.Int)
        wcmUpdateArquivo.Parameters.Add("pqtdconciliado", SqlDbType.Int)
        wcmUpdateArquivo.Parameters.Add("pvlconciliado", SqlDbType.Decimal)
        wcmUpdateArquivo.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim wtr As SqlTransaction
        Dim wn_status As Integer = 1
        Dim qtt As Integer = 0
        Dim qtc As Integer = 0
        Dim valor As Decimal = 0
        Dim i As Integer
        Try
            abrir_cnSQL(wcn)
            wtr = wcn.BeginTransaction
            wcmTotais.Transaction = wtr
            wcmUpdateArquivo.Transaction = wtr
        Catch ex As Exception
            fechar_cn(wcn)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try
        Try
            wda = New SqlDataAdapter(wcmTotais)
            wda.Fill(wdt_co_transacao)
            ' qtt counts every transaction of the file, while qtc counts only those with
            ' cod_status 2, and only their vlliquido is added to valor.
            For i = 0 To wdt_co_transacao.Rows.Count - 1
                With wdt_co_transacao.Rows(i)
                    If .Item("cod_status") = 2 Then
                        qtc = qtc + 1
                        valor = valor + .Item("vlliquido")
                    End If
                    qtt = qtt + 1
                End With
            Next
            ' With 4 transactions of which 4 have status 2, the file status becomes 3; with 1 of 4
            ' it becomes 2; with none it stays 1. A file with no transactions has qtc = qtt = 0,
            ' so it is also marked 3, with quantity and value 0.
            If qtc = qtt Then
                wn_status = 3 'Conciliado
            Else
                If qtc <> 0 Then
                    wn_status = 2 'Parcialmente Conciliado
                End If
            End If
            wcmUpdateArquivo.Parameters("pcod_status").Value = wn_status
            wcmUpdateArquivo.Parameters("pqtdconciliado").Value = qtc
            wcmUpdateArquivo.Parameters("pvlconciliado").Value = valor
            wcmUpdateArquivo.Parameters("pcodigo").Value = wn_codigoarquivo
            wcmUpdateArquivo.ExecuteNonQuery()
            wtr.Commit()
            fechar_cn(wcn)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
            ' The returned status, qtd and valor are the same values just written to co_arquivo,
            ' so the caller can show them without reading the file again.
            retorno.Rows(0)("status") = wn_status
            retorno.Rows(0)("qtd") = qtc
            retorno.Rows(0)("valor") = valor
            Return retorno
        Catch ex As Exception
            Try
                wtr.Rollback()
                fechar_cn(wcn)
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
                Return retorno
            Catch ex2 As Exception
                fechar_cn(wcn)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
                Return retorno
            End Try
        End Try
    End Function

#End Region

End Module
