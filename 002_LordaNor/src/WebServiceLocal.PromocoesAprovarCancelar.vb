' Approves or cancels a promotion header, in a regular and a "brinde" variant, and queues the
' change for each store linked to it. Each function builds its commands on one SqlConnection from
' string_conexao(wn_registro) and opens a single transaction. Inside it, the function sets the
' header's cod_status (2 to approve, 3 to cancel), loads the linked stores, and for each store
' writes queue rows and increments loja.comunica. Approval queues header, item and model rows with
' operacao 'I'. Cancellation queues the literal status update as a script in script_atualiza.
' Every function returns a one-row table whose vf is True only after Commit succeeds.
Imports Newtonsoft
Imports RestSharp
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports System.ServiceModel

Partial Module WebServiceLocal
    ''' <summary>
    ''' Approves regular promotion wn_codigo in the database chosen by wn_registro and returns a
    ''' one-row result table with mensagem and vf.
    ''' </summary>
    Public Function frmPR_aprovarpromocao(ByVal wn_registro As Integer, wn_codigo As Integer) As DataTable
        Dim scn As New SqlConnection
        scn.ConnectionString = string_conexao(wn_registro)

        ' The result row starts with an empty message and vf False, so any early return reports
        ' failure unless a later step overwrites it.
        Dim dt As New dsRetornoWeb.retornoDataTable

        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim sSQL As New SqlCommand
        sSQL.Connection = scn
        ' Status 2 is written first but stays inside the transaction, so a later failure rolls it
        ' back together with the queue rows.
        sSQL.CommandText = "update pr_cabec Set cod_status=2 where codigo=@pcodigo"
        sSQL.Parameters.Add("pcodigo", SqlDbType.Int)
        sSQL.Parameters("pcodigo").Value = wn_codigo

        ' One adapter variable is reused for the three Fill calls below; each call replaces the
        ' previous adapter.
        Dim dSQL As SqlDataAdapter
        Dim dt_lojas As New DataTable
        Dim sql_lojas As New SqlCommand
        sql_lojas.Connection = scn
        ' Stores are linked to the header through pr_lojas.cod_cabec; only these stores receive
        ' queue rows.
        sql_lojas.CommandText = "Select cod_loja from pr_lojas where cod_cabec=@pcod_cabec"
        sql_lojas.Parameters.Add("pcod_cabec", SqlDbType.Int)
        sql_lojas.Parameters("pcod_cabec").Value = wn_codigo

        Dim dt_itens As New DataTable
        Dim sql_itens As New SqlCommand
        sql_itens.Connection = scn
        sql_itens.CommandText = "Select codigo from pr_itens where cod_cabec=@pcod_cabec"
        sql_itens.Parameters.Add("pcod_cabec", SqlDbType.Int)
        sql_itens.Parameters("pcod_cabec").Value = wn_codigo

        Dim dt_modelos As New DataTable
        Dim sql_modelos As New SqlCommand
        sql_modelos.Connection = scn
        sql_modelos.CommandText = "Select codigo from pr_modelos where cod_cabec=@pcod_cabec"
        sql_modelos.Parameters.Add("pcod_cabec", SqlDbType.Int)
        sql_modelos.Parameters("pcod_cabec").Value = wn_codigo

        ' IF NOT EXISTS keeps one queue row per (store, header) pair, so approving the same
        ' promotion twice does not duplicate it. The comunica increment still runs each time.
        Dim ssqlinsert As New SqlCommand
        ssqlinsert.Connection = scn
        ssqlinsert.CommandText = "IF not EXISTS (SELECT * FROM pr_cabec_atualiza WHERE cod_pr_cabec=@pcod_pr_cabec and loja=@ploja) insert into pr_cabec_atualiza (loja,cod_pr_cabec,operacao) values (@ploja,@pcod_pr_cabec,'I')"
        ssqlinsert.Parameters.Add("ploja", SqlDbType.Int)
        ssqlinsert.Parameters.Add("pcod_pr_cabec", SqlDbType.Int)

        ' Same per-store guard as the header insert, keyed on each item code from pr_itens.
        Dim ssqlinsert_itens As New SqlCommand
        ssqlinsert_itens.Connection = scn
        ssqlinsert_itens.CommandText = "IF not EXISTS (SELECT * FROM pr_itens_atualiza WHERE cod_pr_itens=@pcod_pr_itens and loja=@ploja) insert into pr_itens_atualiza (loja,cod_pr_itens,operacao) values (@ploja,@pcod_pr_itens,'I')"
        ssqlinsert_itens.Parameters.Add("ploja", SqlDbType.Int)
        ssqlinsert_itens.Parameters.Add("pcod_pr_itens", SqlDbType.Int)

        ' Same per-store guard, keyed on each model code from pr_modelos.
        Dim ssqlinsert_modelos As New SqlCommand
        ssqlinsert_modelos.Connection = scn
        ssqlinsert_modelos.CommandText = "IF not EXISTS (SELECT * FROM pr_modelos_atualiza WHERE cod_pr_modelos=@pcod_pr_modelos and loja=@ploja) insert into pr_modelos_atualiza (loja,cod_pr_modelos,operacao) values (@ploja,@pcod_pr_modelos,'I')"
        ssqlinsert_modelos.Parameters.Add("ploja", SqlDbType.Int)
        ssqlinsert_modelos.Parameters.Add("pcod_pr_modelos", SqlDbType.Int)

        ' This counter update runs once per queue attempt, not once per store. With 2 stores, 3
        ' items and 1 model, each store runs it 1+3+1 = 5 times, 10 executions in all, even when
        ' IF NOT EXISTS skips the insert.
        Dim ssqlinserts As New SqlCommand
        ssqlinserts.Connection = scn
        ssqlinserts.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        ssqlinserts.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Declared outside both Try blocks so the second block's Catch can roll back the
        ' transaction opened in the first.
        Dim scmd As SqlTransaction

        Try
            ' SqlCommand requires its Transaction property to match a pending transaction on its
            ' connection, so every command is bound here before any of them runs.
            abrir_cnSQL(scn)
            scmd = scn.BeginTransaction

            sSQL.Transaction = scmd
            sql_lojas.Transaction = scmd
            sql_itens.Transaction = scmd
            sql_modelos.Transaction = scmd
            ssqlinsert.Transaction = scmd
            ssqlinsert_itens.Transaction = scmd
            ssqlinsert_modelos.Transaction = scmd
            ssqlinserts.Transaction = scmd

        Catch ex As Exception
            ' A failure to open the connection or begin the transaction ends the call here, before
            ' any data changes.
            fechar_cn(scn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try

        Try
            sSQL.ExecuteNonQuery()

            ' Loading all three lists fully with Fill avoids keeping a data reader open on the
            ' connection while the loop issues commands on it.
            dSQL = New SqlDataAdapter(sql_lojas)
            dSQL.Fill(dt_lojas)

            dSQL = New SqlDataAdapter(sql_itens)
            dSQL.Fill(dt_itens)

            dSQL = New SqlDataAdapter(sql_modelos)
            dSQL.Fill(dt_modelos)

            ' With no linked stores the loop does nothing, yet the status change still commits and
            ' vf becomes True.
            For Each rowl As DataRow In dt_lojas.Rows

                ' Parameter objects are reused across iterations, and only their values are
                ' overwritten before each ExecuteNonQuery.
                ssqlinsert.Parameters("ploja").Value = rowl("cod_loja")
                ssqlinsert.Parameters("pcod_pr_cabec").Value = wn_codigo
                ssqlinsert.ExecuteNonQuery()

                ssqlinserts.Parameters("pcodigo").Value = rowl("cod_loja")
                ssqlinserts.ExecuteNonQuery()

                ' Every item is queued for every store, so the insert count is stores × items.
                For Each rowi As DataRow In dt_itens.Rows
                    ssqlinsert_itens.Parameters("ploja").Value = rowl("cod_loja")
                    ssqlinsert_itens.Parameters("pcod_pr_itens").Value = rowi("codigo")
                    ssqlinsert_itens.ExecuteNonQuery()

                    ssqlinserts.Parameters("pcodigo").Value = rowl("cod_loja")
                    ssqlinserts.ExecuteNonQuery()
                Next

                ' Models follow the same stores × models pattern as items.
                For Each rowm As DataRow In dt_modelos.Rows
                    ssqlinsert_modelos.Parameters("ploja").Value = rowl("cod_loja")
                    ssqlinsert_modelos.Parameters("pcod_pr_modelos").Value = rowm("codigo")
                    ssqlinsert_modelos.ExecuteNonQuery()

                    ssqlinserts.Parameters("pcodigo").Value = rowl("cod_loja")
                    ssqlinserts.ExecuteNonQuery()
                Next
            Next

            ' Commit makes the status change and all queue rows visible together; vf is set to
            ' True only after it returns.
            scmd.Commit()

            fechar_cn(scn)

            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True
        Catch ex As Exception
            ' Rollback is wrapped in its own Try because it can throw, for example on a broken
            ' connection. In that case a fixed message replaces the detailed one.
            Try
                scmd.Rollback()
                fechar_cn(scn)
                ' The original exception text is passed to mensagem_erro_comum together with
                ' wn_registro to build the returned message.
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(scn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
            End Try
        End Try

        Return dt

    End Function

    ''' <summary>
    ''' Cancels regular promotion wn_codigo by setting status 3. Unlike approval, it queues one SQL
    ''' script per store instead of per-table rows.
    ''' </summary>
    Public Function frmPR_cancelarpromocao(ByVal wn_registro As Integer, wn_codigo As Integer) As DataTable
        Dim scn As New SqlConnection
        scn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New dsRetornoWeb.retornoDataTable

        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim sSQL As New SqlCommand
        sSQL.Connection = scn
        ' Status 3 is applied locally inside the transaction, and the same statement is replayed
        ' through the queued script below.
        sSQL.CommandText = "update pr_cabec set cod_status=3 where codigo=@pcodigo"
        sSQL.Parameters.Add("pcodigo", SqlDbType.Int)
        sSQL.Parameters("pcodigo").Value = wn_codigo

        Dim dSQL As SqlDataAdapter
        Dim dt_lojas As New DataTable

        Dim sql_lojas As New SqlCommand
        sql_lojas.Connection = scn
        sql_lojas.CommandText = "select cod_loja from pr_lojas where cod_cabec=@pcod_cabec"
        sql_lojas.Parameters.Add("pcod_cabec", SqlDbType.Int)
        sql_lojas.Parameters("pcod_cabec").Value = wn_codigo

        Dim ssqlinsert_script_lojas As New SqlCommand
        ssqlinsert_script_lojas.Connection = scn
        ' Each store gets a plain insert with deletar 0 and no existence check, so cancelling the
        ' same promotion twice queues the script twice.
        ssqlinsert_script_lojas.CommandText = "insert into script_atualiza (loja,script,deletar) values (@ploja,@pscript,0)"
        ssqlinsert_script_lojas.Parameters.Add("ploja", SqlDbType.Int)
        ssqlinsert_script_lojas.Parameters.Add("pscript", SqlDbType.VarChar)

        Dim ssqlinsert_lojas As New SqlCommand
        ssqlinsert_lojas.Connection = scn
        ' Unlike approval, this counter rises exactly once per linked store.
        ssqlinsert_lojas.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        ssqlinsert_lojas.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim scmd As SqlTransaction

        Dim sSQL_aux As String

        ' The script text is built from the integer itself. For wn_codigo 57 it becomes "update
        ' pr_cabec set cod_status=3 where codigo=57", which is stored verbatim for each store.
        sSQL_aux = "update pr_cabec set cod_status=3 where codigo=" + wn_codigo.ToString

        Try
            abrir_cnSQL(scn)
            ' All four commands share this transaction, so the status change, script rows and
            ' counters commit or roll back together.
            scmd = scn.BeginTransaction

            sSQL.Transaction = scmd
            sql_lojas.Transaction = scmd
            ssqlinsert_script_lojas.Transaction = scmd
            ssqlinsert_lojas.Transaction = scmd
        Catch ex As Exception
            ' A connection or transaction failure returns before any statement runs.
            fechar_cn(scn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try

        Try
            sSQL.ExecuteNonQuery()

            dSQL = New SqlDataAdapter(sql_lojas)
            ' The store list is loaded fully before the loop, which then reuses the same
            ' connection for inserts and updates.
            dSQL.Fill(dt_lojas)

            For Each rowl As DataRow In dt_lojas.Rows
                ' The script value is identical on every iteration; only the store parameter
                ' changes.
                ssqlinsert_script_lojas.Parameters("pscript").Value = sSQL_aux
                ssqlinsert_script_lojas.Parameters("ploja").Value = rowl("cod_loja")
                ssqlinsert_script_lojas.ExecuteNonQuery()

                ssqlinsert_lojas.Parameters("pcodigo").Value = rowl("cod_loja")
                ssqlinsert_lojas.ExecuteNonQuery()
            Next

            ' The status update and all per-store scripts become visible together on commit.
            scmd.Commit()

            fechar_cn(scn)

            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True

        Catch ex As Exception
            Try
                ' If Rollback itself fails, the inner Catch closes the connection and returns a
                ' generic message instead of the original error.
                scmd.Rollback()
                fechar_cn(scn)
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(scn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
            End Try
        End Try

        Return dt

    End Function

    ''' <summary>
    ''' Approves a "brinde" promotion wn_codigo. The flow matches the regular approval but uses the
    ''' brinde tables and has no item list.
    ''' </summary>
    Public Function frmPR_aprovarpromocaobrinde(ByVal wn_registro As Integer, wn_codigo As Integer) As DataTable
        Dim scn As New SqlConnection
        scn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New dsRetornoWeb.retornoDataTable

        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim sSQL As New SqlCommand
        sSQL.Connection = scn
        ' Status 2 on pr_cabecbrinde is written first inside the transaction and is undone by
        ' rollback on any later failure.
        sSQL.CommandText = "update pr_cabecbrinde set cod_status=2 where codigo=@pcodigo"
        sSQL.Parameters.Add("pcodigo", SqlDbType.Int)
        sSQL.Parameters("pcodigo").Value = wn_codigo

        Dim dSQL As SqlDataAdapter
        Dim dt_lojas As New DataTable

        Dim sql_lojas As New SqlCommand
        sql_lojas.Connection = scn
        ' Linked stores come from pr_lojasbrinde by cod_cabec.
        sql_lojas.CommandText = "select cod_loja from pr_lojasbrinde where cod_cabec=@pcod_cabec"
        sql_lojas.Parameters.Add("pcod_cabec", SqlDbType.Int)
        sql_lojas.Parameters("pcod_cabec").Value = wn_codigo

        Dim dt_modelos As New DataTable
        Dim sql_modelos As New SqlCommand
        sql_modelos.Connection = scn
        sql_modelos.CommandText = "select codigo from pr_modelosbrinde where cod_cabec=@pcod_cabec"
        sql_modelos.Parameters.Add("pcod_cabec", SqlDbType.Int)
        sql_modelos.Parameters("pcod_cabec").Value = wn_codigo

        Dim ssqlinsert As New SqlCommand
        ssqlinsert.Connection = scn
        ' Guarded insert: at most one header queue row per (store, brinde header) pair, however
        ' many times approval runs.
        ssqlinsert.CommandText = "IF not EXISTS (SELECT * FROM pr_cabecbrinde_atualiza WHERE cod_pr_cabecbrinde=@pcod_pr_cabecbrinde and loja=@ploja) insert into pr_cabecbrinde_atualiza (loja,cod_pr_cabecbrinde,operacao) values (@ploja,@pcod_pr_cabecbrinde,'I')"
        ssqlinsert.Parameters.Add("ploja", SqlDbType.Int)
        ssqlinsert.Parameters.Add("pcod_pr_cabecbrinde", SqlDbType.Int)

        Dim ssqlinsert_modelos As New SqlCommand
        ssqlinsert_modelos.Connection = scn
        ' Same guard per (store, brinde model) pair.
        ssqlinsert_modelos.CommandText = "IF not EXISTS (SELECT * FROM pr_modelosbrinde_atualiza WHERE cod_pr_modelosbrinde=@pcod_pr_modelosbrinde and loja=@ploja) insert into pr_modelosbrinde_atualiza (loja,cod_pr_modelosbrinde,operacao) values (@ploja,@pcod_pr_modelosbrinde,'I')"
        ssqlinsert_modelos.Parameters.Add("ploja", SqlDbType.Int)
        ssqlinsert_modelos.Parameters.Add("pcod_pr_modelosbrinde", SqlDbType.Int)

        Dim ssqlinserts As New SqlCommand
        ssqlinserts.Connection = scn
        ' This runs once for the header and once per model for each store. With 3 stores and 2
        ' models that is 3 × (1+2) = 9 increments.
        ssqlinserts.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        ssqlinserts.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim scmd As SqlTransaction

        Try
            abrir_cnSQL(scn)
            ' Each command is bound to this transaction before execution, as SqlCommand requires
            ' on a connection with a pending transaction.
            scmd = scn.BeginTransaction

            sSQL.Transaction = scmd
            sql_lojas.Transaction = scmd
            sql_modelos.Transaction = scmd
            ssqlinsert.Transaction = scmd
            ssqlinsert_modelos.Transaction = scmd
            ssqlinserts.Transaction = scmd

        Catch ex As Exception
            ' Failure here returns before any change is made.
            fechar_cn(scn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try

        Try
            sSQL.ExecuteNonQuery()

            dSQL = New SqlDataAdapter(sql_lojas)
            ' Both lists are fully loaded before the loop starts issuing commands on the same
            ' connection.
            dSQL.Fill(dt_lojas)

            dSQL = New SqlDataAdapter(sql_modelos)
            dSQL.Fill(dt_modelos)

            ' No linked stores means nothing is queued, but the status change is still committed.
            For Each rowl As DataRow In dt_lojas.Rows
                ssqlinsert.Parameters("ploja").Value = rowl("cod_loja")
                ssqlinsert.Parameters("pcod_pr_cabecbrinde").Value = wn_codigo
                ssqlinsert.ExecuteNonQuery()

                ssqlinserts.Parameters("pcodigo").Value = rowl("cod_loja")
                ssqlinserts.ExecuteNonQuery()

                ' Every brinde model is queued for every store.
                For Each rowm As DataRow In dt_modelos.Rows
                    ssqlinsert_modelos.Parameters("ploja").Value = rowl("cod_loja")
                    ssqlinsert_modelos.Parameters("pcod_pr_modelosbrinde").Value = rowm("codigo")
                    ssqlinsert_modelos.ExecuteNonQuery()

                    ssqlinserts.Parameters("pcodigo").Value = rowl("cod_loja")
                    ssqlinserts.ExecuteNonQuery()
                Next
            Next

            ' Commit publishes the status and all queue rows together; only then is vf set to
            ' True.
            scmd.Commit()

            fechar_cn(scn)

            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' Rollback can fail on a broken connection, so it has its own Try with a fixed
                ' fallback message.
                scmd.Rollback()
                fechar_cn(scn)
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(scn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
            End Try
        End Try

        Return dt

    End Function

    ''' <summary>
    ''' Cancels a "brinde" promotion by setting status 3 and queuing the same update as a script for
    ''' each store linked in pr_lojasbrinde.
    ''' </summary>
    Public Function frmPR_cancelarpromocaobrinde(ByVal wn_registro As Integer, wn_codigo As Integer) As DataTable
        Dim scn As New SqlConnection
        scn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New dsRetornoWeb.retornoDataTable

        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim sSQL As New SqlCommand
        sSQL.Connection = scn
        ' The local update and the queued script carry the same statement text.
        sSQL.CommandText = "update pr_cabecbrinde set cod_status=3 where codigo=@pcodigo"
        sSQL.Parameters.Add("pcodigo", SqlDbType.Int)
        sSQL.Parameters("pcodigo").Value = wn_codigo

        Dim dSQL As SqlDataAdapter
        Dim dt_lojas As New DataTable

        Dim sql_lojas As New SqlCommand
        sql_lojas.Connection = scn
        sql_lojas.CommandText = "select cod_loja from pr_lojasbrinde where cod_cabec=@pcod_cabec"
        sql_lojas.Parameters.Add("pcod_cabec", SqlDbType.Int)
        sql_lojas.Parameters("pcod_cabec").Value = wn_codigo

        Dim ssqlinsert_script_lojas As New SqlCommand
        ssqlinsert_script_lojas.Connection = scn
        ' Plain insert with no duplicate check: each call adds one script row per store.
        ssqlinsert_script_lojas.CommandText = "insert into script_atualiza (loja,script,deletar) values (@ploja,@pscript,0)"
        ssqlinsert_script_lojas.Parameters.Add("ploja", SqlDbType.Int)
        ssqlinsert_script_lojas.Parameters.Add("pscript", SqlDbType.VarChar)

        Dim ssqlinsert_lojas As New SqlCommand
        ssqlinsert_lojas.Connection = scn
        ' The counter rises once per linked store.
        ssqlinsert_lojas.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        ssqlinsert_lojas.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim scmd As SqlTransaction

        Dim sSQL_aux As String

        ' For wn_codigo 57 the stored script is "update pr_cabecbrinde set cod_status=3 where
        ' codigo=57".
        sSQL_aux = "update pr_cabecbrinde set cod_status=3 where codigo=" + wn_codigo.ToString
        Try
            abrir_cnSQL(scn)
            ' All four commands are bound to this one transaction before any executes.
            scmd = scn.BeginTransaction

            sSQL.Transaction = scmd
            sql_lojas.Transaction = scmd
            ssqlinsert_script_lojas.Transaction = scmd
            ssqlinsert_lojas.Transaction = scmd
        Catch ex As Exception
            ' A connection failure returns the generic connection message with vf False.
            fechar_cn(scn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try

        Try
            sSQL.ExecuteNonQuery()

            dSQL = New SqlDataAdapter(sql_lojas)
            ' The store list is loaded fully before the loop reuses the connection.
            dSQL.Fill(dt_lojas)

            For Each rowl As DataRow In dt_lojas.Rows
                ' Only the store value changes between iterations; the script text stays fixed.
                ssqlinsert_script_lojas.Parameters("pscript").Value = sSQL_aux
                ssqlinsert_script_lojas.Parameters("ploja").Value = rowl("cod_loja")
                ssqlinsert_script_lojas.ExecuteNonQuery()

                ssqlinsert_lojas.Parameters("pcodigo").Value = rowl("cod_loja")
                ssqlinsert_lojas.ExecuteNonQuery()
            Next

            ' The status change and all queued scripts commit together.
            scmd.Commit()

            fechar_cn(scn)

            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' If Rollback throws, the inner Catch still closes the connection and reports a
                ' fixed message.
                scmd.Rollback()
                fechar_cn(scn)
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(scn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
            End Try
        End Try

        Return dt

    End Function

End Module
