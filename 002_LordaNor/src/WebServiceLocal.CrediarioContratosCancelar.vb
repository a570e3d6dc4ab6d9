' Implements three credit-contract database services, each opening its own connection from
' string_conexao(wn_registro) and sharing no state with the others. Each function builds all its
' SqlCommand objects first, then opens the connection, then runs them. Cancelling and deleting a
' contract run all their writes in one transaction and report the outcome in a one-row table whose
' vf column is True only after a commit. Loading a client's contracts for an agreement fills a
' DataSet with twelve named tables. Errors there are absorbed rather than thrown.
Imports System.Data.SqlClient
Imports LordaNor.dsTelemarketing

Imports DevExpress.XtraRichEdit.Model
Imports LordaNor.BNV
Imports LordaNor.DadosV2

Imports System.Net.Http
Imports Newtonsoft.Json
Imports RestSharp
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors

Partial Module WebServiceLocal

    '***** SERVIÇOS *****

    Function frmCredCancelarContrato(wn_registro As Integer, wn_contrato As Integer, wn_status As Integer, wd_data As Date, wc_hora As String, wn_codloja As Integer) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The return row starts as an empty message with vf False, so every early return reports
        ' failure unless a later step overwrites it.
        Dim dt_retorno As New dsRetornoWeb.retornoDataTable
        dt_retorno.Rows.Add()
        dt_retorno.Rows(0).Item("mensagem") = ""
        dt_retorno.Rows(0).Item("vf") = False

        Dim cm1 As New SqlCommand
        cm1.Connection = cn
        cm1.CommandText = "update cred_contrato set codstatus=3 where codigo=@pcodigo"
        cm1.Parameters.Add("pcodigo", SqlDbType.Int)
        cm1.Parameters("pcodigo").Value = wn_contrato

        Dim cm2 As New SqlCommand
        cm2.Connection = cn
        ' cm2 changes only parcels whose codstatus is still 1, while cm3 changes every parcel of
        ' the contract. Both stamp the same date, time and store.
        cm2.CommandText = "update cred_parcela set codstatus=3,dtpagamento=@pdtpagamento,hrpagamento=@phrpagamento,codlojapagto=@pcodlojapagto where codstatus=1 and codcontrato=@pcodcontrato"
        cm2.Parameters.Add("pdtpagamento", SqlDbType.Date)
        cm2.Parameters.Add("phrpagamento", SqlDbType.Time)
        cm2.Parameters.Add("pcodlojapagto", SqlDbType.Int)
        cm2.Parameters.Add("pcodcontrato", SqlDbType.Int)
        cm2.Parameters("pdtpagamento").Value = wd_data
        ' The time string is converted to the SQL Time type when the command runs. A string that
        ' cannot convert fails inside the second Try, so the transaction is rolled back like any
        ' other failure.
        cm2.Parameters("phrpagamento").Value = wc_hora
        cm2.Parameters("pcodlojapagto").Value = wn_codloja
        cm2.Parameters("pcodcontrato").Value = wn_contrato

        Dim cm3 As New SqlCommand
        cm3.Connection = cn
        cm3.CommandText = "update cred_parcela set codstatus=3,dtpagamento=@pdtpagamento,hrpagamento=@phrpagamento,codlojapagto=@pcodlojapagto where codcontrato=@pcodcontrato"
        cm3.Parameters.Add("pdtpagamento", SqlDbType.Date)
        cm3.Parameters.Add("phrpagamento", SqlDbType.Time)
        cm3.Parameters.Add("pcodlojapagto", SqlDbType.Int)
        cm3.Parameters.Add("pcodcontrato", SqlDbType.Int)
        cm3.Parameters("pdtpagamento").Value = wd_data
        cm3.Parameters("phrpagamento").Value = wc_hora
        cm3.Parameters("pcodlojapagto").Value = wn_codloja
        cm3.Parameters("pcodcontrato").Value = wn_contrato

        Dim tran As SqlTransaction
        ' Opening the connection and starting the transaction get their own Try block. If either
        ' fails, no transaction exists, so the function returns without attempting a rollback.
        Try
            abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cm1.Transaction = tran
            cm2.Transaction = tran
            cm3.Transaction = tran
        Catch ex As Exception
            fechar_cn(cn)
            dt_retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt_retorno.Rows(0).Item("vf") = False
            Return dt_retorno
        End Try
        Try
            cm1.ExecuteNonQuery()
            ' Only a status of exactly 2 takes the narrower update. For example, with wn_status 2,
            ' a contract whose parcels have statuses 1, 1 and 2 ends with the first two set to 3
            ' and the third keeping its old payment data. Any other value sets all three to 3.
            If wn_status = 2 Then
                cm2.ExecuteNonQuery()
            Else
                cm3.ExecuteNonQuery()
            End If
            ' The commit comes before closing, because closing the connection with an open
            ' transaction would discard the updates.
            tran.Commit()
            fechar_cn(cn)
            dt_retorno.Rows(0).Item("mensagem") = ""
            dt_retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            ' The rollback can itself throw, for example if the connection has dropped. The inner
            ' Catch then still closes the connection and returns a generic message.
            Try
                tran.Rollback()
                fechar_cn(cn)
                dt_retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dt_retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                dt_retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt_retorno.Rows(0).Item("vf") = False
            End Try
        End Try
        Return dt_retorno

    End Function

    Function frmCredExcluirContrato(wn_registro As Integer, wn_contrato As Integer) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt_retorno As New dsRetornoWeb.retornoDataTable
        dt_retorno.Rows.Add()
        dt_retorno.Rows(0).Item("mensagem") = ""
        dt_retorno.Rows(0).Item("vf") = False

        ' This table holds the agreement rows whose codcontratonovo is this contract. The loop
        ' below reads each row's codcontrato and codparcela.
        Dim dt As New DataTable("cred_acordo")

        Dim cm1 As New SqlCommand
        cm1.Connection = cn
        cm1.CommandText = "delete cred_contrato where codigo=@pcodigo"
        cm1.Parameters.Add("pcodigo", SqlDbType.Int)
        cm1.Parameters("pcodigo").Value = wn_contrato

        Dim cm2 As New SqlCommand
        cm2.Connection = cn
        cm2.CommandText = "delete from cred_parcela where codcontrato=@pcodcontrato"
        cm2.Parameters.Add("pcodcontrato", SqlDbType.Int)
        cm2.Parameters("pcodcontrato").Value = wn_contrato

        Dim cm3 As New SqlCommand
        cm3.Connection = cn
        cm3.CommandText = "select * from cred_acordo where codcontratonovo=@pcodcontratonovo"
        cm3.Parameters.Add("pcodcontratonovo", SqlDbType.Int)
        cm3.Parameters("pcodcontratonovo").Value = wn_contrato

        Dim cm4 As New SqlCommand
        cm4.Connection = cn
        cm4.CommandText = "update cred_contrato set codstatus=2 where codigo=@pcodigo"
        ' cm4 and cm5 get their parameter values inside the loop, once per agreement row, and are
        ' reused for each row.
        cm4.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm5 As New SqlCommand
        cm5.Connection = cn
        cm5.CommandText = "update cred_parcela set codstatus=1,dtpagamento=null,hrpagamento=null,codlojapagto=null where codigo=@pcodigo"
        cm5.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm6 As New SqlCommand
        cm6.Connection = cn
        cm6.CommandText = "delete from cred_acordo where codcontratonovo=@pcodcontratonovo"
        cm6.Parameters.Add("pcodcontratonovo", SqlDbType.Int)
        cm6.Parameters("pcodcontratonovo").Value = wn_contrato

        Dim tran As SqlTransaction
        Try
            abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cm1.Transaction = tran
            cm2.Transaction = tran
            cm3.Transaction = tran
            cm4.Transaction = tran
            cm5.Transaction = tran
            cm6.Transaction = tran
        Catch ex As Exception
            fechar_cn(cn)
            dt_retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt_retorno.Rows(0).Item("vf") = False
            Return dt_retorno
        End Try
        Try
            ' The connection is already open and cm3 carries the transaction, so Fill reads within
            ' the transaction and leaves the connection open for the commands that follow.
            Dim adp As New SqlDataAdapter(cm3)
            adp.Fill(dt)
            ' Each agreement row puts its codcontrato back to status 2 and its codparcela back to
            ' status 1 with the payment fields cleared. For example, rows (10, 55) and (10, 56)
            ' update contract 10 twice, with the same result, and reopen parcels 55 and 56. With
            ' no rows, the loop is skipped and only the deletes run.
            For i = 0 To dt.Rows.Count - 1
                With dt.Rows(i)
                    cm4.Parameters("pcodigo").Value = .Item("codcontrato")
                    cm4.ExecuteNonQuery()
                    cm5.Parameters("pcodigo").Value = .Item("codparcela")
                    cm5.ExecuteNonQuery()
                End With
            Next
            ' The agreement rows are deleted only after the loop has read them. The parcels are
            ' then deleted before the contract itself, and all steps commit or roll back together.
            cm6.ExecuteNonQuery()
            cm2.ExecuteNonQuery()
            cm1.ExecuteNonQuery()
            tran.Commit()
            fechar_cn(cn)
            dt_retorno.Rows(0).Item("mensagem") = ""
            dt_retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tran.Rollback()
                fechar_cn(cn)
                ' Any failure in the loop or the deletes rolls back the restored statuses as well,
                ' so no partial reversal is left in the database.
                dt_retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dt_retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                dt_retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt_retorno.Rows(0).Item("vf") = False
            End Try
        End Try
        Return dt_retorno

    End Function

    Function frmCredCarregaContratosClienteParaAcordo(wn_registro As Integer, wn_codcli As Integer) As DataSet

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim ds As New DataSet
        ' The tables are created by name before filling, so each adapter below targets a table
        ' that callers can look up by the same name.
        criar_tabela("cred_contrato", ds)
        criar_tabela("cred_parcelaaberto", ds)
        criar_tabela("cred_parametros", ds)
        criar_tabela("cred_planosacordo", ds)
        criar_tabela("loja", ds)
        criar_tabela("datahoje", ds)
        criar_tabela("cred_faixajuros", ds)
        criar_tabela("cred_status", ds)
        criar_tabela("cred_statusparcela", ds)
        criar_tabela("status_geral", ds)
        criar_tabela("cred_faixaacordoparcelado", ds)
        criar_tabela("cred_faixaacordoavista", ds)

        Dim cm1 As New SqlCommand
        cm1.Connection = cn
        ' The inner join drops any contract whose codusuario has no matching usuario row. Only
        ' contracts with codstatus 2 or lower are returned.
        cm1.CommandText = "select cred_contrato.*,usuario.descricao as nome_usuario from cred_contrato inner join usuario on cred_contrato.codusuario=usuario.codigo where codstatus<=2 and codcli=@pcodcli order by codigo"
        cm1.Parameters.Add("pcodcli", SqlDbType.Int)
        cm1.Parameters("pcodcli").Value = wn_codcli

        Dim cm2 As New SqlCommand
        cm2.Connection = cn
        ' The five leading columns are constant zeros from the query, giving the rows room for
        ' computed values. Parcel status is not filtered, so every parcel of each included
        ' contract is returned, ordered by contract and then parcel number.
        cm2.CommandText = "select cast(0 as int) as diasatraso,cast(0 as decimal) as valorcorrigido,cast(0 as decimal) as valorcorrigidoavista,cast(0 as decimal) as jurosparcelado,cast(0 as decimal) as jurosavista,cred_parcela.*,cred_contrato.ncontrato from cred_parcela inner join cred_contrato on cred_parcela.codcontrato=cred_contrato.codigo where cred_contrato.codcli=@pcodcli and cred_contrato.codstatus<=2 order by cred_contrato.codigo,cred_parcela.nparcela"
        cm2.Parameters.Add("pcodcli", SqlDbType.Int)
        cm2.Parameters("pcodcli").Value = wn_codcli

        Dim cm3 As New SqlCommand
        cm3.Connection = cn
        cm3.CommandText = "select * from cred_parametros"

        Dim cm4 As New SqlCommand
        cm4.Connection = cn
        ' Only plans with codstatus 1 are loaded, ordered by installment count.
        cm4.CommandText = "select * from cred_planosacordo where codstatus=1 order by qtdparcelas"

        Dim cm5 As New SqlCommand
        cm5.Connection = cn
        cm5.CommandText = "select codigo,fantasia from loja"

        Dim cm6 As New SqlCommand
        cm6.Connection = cn
        ' The range tables here and in cm10 and cm11 are sorted by inicio, so their rows come back
        ' in ascending order of range start.
        cm6.CommandText = "select * from cred_faixajuros order by inicio"

        Dim cm7 As New SqlCommand
        cm7.Connection = cn
        cm7.CommandText = "select * from cred_status"

        Dim cm8 As New SqlCommand
        cm8.Connection = cn
        cm8.CommandText = "select * from cred_statusparcela"

        Dim cm9 As New SqlCommand
        cm9.Connection = cn
        cm9.CommandText = "select * from status_geral"

        Dim cm10 As New SqlCommand
        cm10.Connection = cn
        cm10.CommandText = "select * from cred_faixaacordoparcelado order by inicio"

        Dim cm11 As New SqlCommand
        cm11.Connection = cn
        cm11.CommandText = "select * from cred_faixaacordoavista order by inicio"

        Dim cm12 As New SqlCommand
        cm12.Connection = cn
        ' The current date comes from the database server's clock, not from the machine running
        ' this code.
        cm12.CommandText = "select getdate() as hoje"

        ' No explicit open is needed here, because SqlDataAdapter.Fill opens a closed connection
        ' for each call and closes it again afterwards.
        Try
            Dim adp As SqlDataAdapter

            adp = New SqlDataAdapter(cm1)
            adp.Fill(ds.Tables("cred_contrato"))

            adp = New SqlDataAdapter(cm2)
            adp.Fill(ds.Tables("cred_parcelaaberto"))

            adp = New SqlDataAdapter(cm3)
            adp.Fill(ds.Tables("cred_parametros"))

            adp = New SqlDataAdapter(cm4)
            adp.Fill(ds.Tables("cred_planosacordo"))

            adp = New SqlDataAdapter(cm5)
            adp.Fill(ds.Tables("loja"))

            adp = New SqlDataAdapter(cm6)
            adp.Fill(ds.Tables("cred_faixajuros"))

            adp = New SqlDataAdapter(cm7)
            adp.Fill(ds.Tables("cred_status"))

            adp = New SqlDataAdapter(cm8)
            adp.Fill(ds.Tables("cred_statusparcela"))

            adp = New SqlDataAdapter(cm9)
            adp.Fill(ds.Tables("status_geral"))

            adp = New SqlDataAdapter(cm10)
            adp.Fill(ds.Tables("cred_faixaacordoparcelado"))

            adp = New SqlDataAdapter(cm11)
            adp.Fill(ds.Tables("cred_faixaacordoavista"))

            adp = New SqlDataAdapter(cm12)
            adp.Fill(ds.Tables("datahoje"))

        Catch ex As Exception
            ' On any failure, every table is removed, including ones already filled. The caller
            ' therefore receives an empty DataSet instead of an exception or partial data.
            ds.Tables.Clear()
        End Try

        Return ds

    End Function


End Module
