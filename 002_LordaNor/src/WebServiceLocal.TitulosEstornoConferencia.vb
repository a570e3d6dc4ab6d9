' Batch updates of payable titles, purchase notes and product models run against the database
' selected by wn_registro. Every public function follows the same sequence: it builds a one-row
' result table, opens the connection, and begins one transaction that all of its commands share.
' It then applies the changes row by row, and either commits or rolls back the whole batch.
' Callers read the outcome only from the "mensagem" and "vf" columns of the returned row. The
' functions share no state; each one creates and closes its own connection.
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Partial Module WebServiceLocal

    ''' <summary>
    ''' Moves every title listed in tbTitulos to the local wn_codigolocal, as a single
    ''' all-or-nothing transaction.
    ''' </summary>
    Public Function frmCP_TituloAlterarLocalMarcados(ByVal wn_registro As Integer, wn_codigolocal As Integer, tbTitulos As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The result row starts with vf False and an empty message, so vf becomes True only after
        ' a successful commit.
        Dim tabela As New dsRetornoWeb.retornoDataTable
        tabela.Rows.Add()
        tabela.Rows(0)("mensagem") = ""
        tabela.Rows(0)("vf") = False

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "update cp_titulo set cod_local=@pcod_local where codigo=@pcodigo"
        cm.Parameters.Add("pcod_local", SqlDbType.Int)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        ' The target local is the same for every row, so it is bound once here; only pcodigo
        ' changes inside the loop.
        cm.Parameters("pcod_local").Value = wn_codigolocal

        Dim tran As SqlTransaction

        ' Opening the connection and starting the transaction sit in their own Try, so a
        ' connection failure returns a fixed message before any update runs. Because of that early
        ' return, tran is always assigned by the time the second Try executes.
        Try
            Call Rotinas.abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cm.Transaction = tran
        Catch ex As Exception
            Call Rotinas.fechar_cn(cn)
            tabela.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tabela.Rows(0)("vf") = False
            Return tabela
        End Try

        Dim li_p1 As Integer
        Try
            ' Each row needs a "codigo" column. An empty table skips the loop and still commits
            ' with vf True, and a code that matches no title updates zero rows without raising an
            ' error.
            For li_p1 = 0 To tbTitulos.Rows.Count - 1
                With tbTitulos.Rows(li_p1)
                    cm.Parameters("pcodigo").Value = .Item("codigo")
                    cm.ExecuteNonQuery()
                End With
            Next

            ' The commit comes only after every row has been updated, so an exception on any row
            ' leaves all earlier rows uncommitted for the rollback below.
            tran.Commit()
            Call Rotinas.fechar_cn(cn)

            tabela.Rows(0)("mensagem") = ""
            tabela.Rows(0)("vf") = True
        Catch ex As Exception
            ' The rollback has its own Try because it can fail too, for example when the
            ' connection has dropped. In that case the generic communication message replaces the
            ' error text that mensagem_erro_comum would otherwise build.
            Try
                tran.Rollback()
                Call Rotinas.fechar_cn(cn)
                tabela.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tabela.Rows(0)("vf") = False
            Catch ex2 As Exception
                Call Rotinas.fechar_cn(cn)
                tabela.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tabela.Rows(0)("vf") = False
            End Try
        End Try

        Return tabela
    End Function

    ''' <summary>
    ''' Reverses the payment of each listed title: it returns the title to status 1 and clears its
    ''' payment data. When the title was paid from an account, the function also writes a credit
    ''' back to that account's statement.
    ''' </summary>
    Public Function frmTitulo_Pagos_EstornoMultiplo(ByVal wn_registro As Integer, tbTitulos As DataTable, wn_codusuario As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tabela As New dsRetornoWeb.retornoDataTable
        tabela.Rows.Add()
        tabela.Rows(0)("mensagem") = ""
        tabela.Rows(0)("vf") = False

        Dim cm As New SqlCommand
        cm.Connection = cn
        ' Only pcodigo appears in this statement; the payment date, write-off date, account,
        ' payment form, paid value and write-off user are all set to null.
        cm.CommandText = "update cp_titulo set cod_status=1,dtpagamento=null,dtbaixa=null,cod_cc=null,cod_formapagto=null,vlpago=null,cod_usuariobaixa=null where codigo=@pcodigo"
        cm.Parameters.Add("pdtpagamento", SqlDbType.Date)
        cm.Parameters.Add("pdtbaixa", SqlDbType.Date)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pdtpagamento").Value = Today
        cm.Parameters("pdtbaixa").Value = Today

        Dim saldo As Double = 0

        Dim re As SqlDataReader
        Dim cm_cc As New SqlCommand
        cm_cc.Connection = cn
        ' The updlock and holdlock hints keep the latest statement row for the account locked
        ' until the transaction ends. Another transaction therefore cannot read the same last
        ' balance and write a competing one in the meantime.
        cm_cc.CommandText = "select top 1 saldo from cp_extrato with (updlock, holdlock) where cod_cc=@pcod_cc order by codigo desc"
        cm_cc.Parameters.Add("pcod_cc", SqlDbType.Int)

        Dim cm_extrato As New SqlCommand
        cm_extrato.Connection = cn
        cm_extrato.CommandText = "insert into cp_extrato (descricao,data,hora,cod_cc,cod_titulo,cod_usuario,tipodc,valorc,valord,saldo) values (@pdescricao,@pdata,@phora,@pcod_cc,@pcod_titulo,@pcod_usuario,@ptipodc,@pvalorc,@pvalord,@psaldo)"
        cm_extrato.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm_extrato.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cm_extrato.Parameters.Add("phora", SqlDbType.VarChar)
        cm_extrato.Parameters.Add("pcod_cc", SqlDbType.Int)
        cm_extrato.Parameters.Add("pcod_titulo", SqlDbType.Int)
        cm_extrato.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm_extrato.Parameters.Add("ptipodc", SqlDbType.VarChar)
        cm_extrato.Parameters.Add("pvalorc", SqlDbType.Decimal)
        cm_extrato.Parameters.Add("pvalord", SqlDbType.Decimal)
        cm_extrato.Parameters.Add("psaldo", SqlDbType.Decimal)

        Dim tran As SqlTransaction

        Try
            Call Rotinas.abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cm.Transaction = tran
            cm_cc.Transaction = tran
            ' All three commands join the same transaction, so the title updates and the statement
            ' inserts commit or roll back together.
            cm_extrato.Transaction = tran
        Catch ex As Exception
            Call Rotinas.fechar_cn(cn)
            tabela.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tabela.Rows(0)("vf") = False
            Return tabela
        End Try

        Dim li_p1 As Integer
        Try
            For li_p1 = 0 To tbTitulos.Rows.Count - 1
                With tbTitulos.Rows(li_p1)
                    cm.Parameters("pcodigo").Value = .Item("codigo")
                    cm.ExecuteNonQuery()

                    ' A "codcc" of 0 means the title has no account movement to undo. Only the
                    ' status update runs for it, and no statement row is written.
                    If .Item("codcc") <> 0 Then
                        ' The balance is reset for each row, so an account with no statement rows
                        ' starts from 0 rather than from the previous title's balance.
                        saldo = 0
                        cm_cc.Parameters("pcod_cc").Value = .Item("codcc")
                        ' The reader must be closed before cm_extrato runs. While a reader is open
                        ' on a connection, other commands on it fail unless multiple active result
                        ' sets are enabled.
                        re = cm_cc.ExecuteReader
                        If re.Read Then
                            saldo = re.GetDecimal(0)
                        End If
                        re.Close()
                        ' The new balance is the last balance plus the reversed amount. For
                        ' example, a last saldo of 500.00 and a vlpago of 120.00 give 620.00; with
                        ' no prior statement row, the result is 120.00.
                        saldo += .Item("vlpago")

                        cm_extrato.Parameters("pdescricao").Value = .Item("descricao")
                        cm_extrato.Parameters("pdata").Value = Rotinas.data12(Today)
                        ' The time is stored as text, with the hour and minute each passed through
                        ' Rotinas.strzeron with width 2 and then joined by a colon.
                        cm_extrato.Parameters("phora").Value = Rotinas.strzeron(Hour(Now), 2) & ":" & Rotinas.strzeron(Minute(Now), 2)
                        cm_extrato.Parameters("pcod_cc").Value = .Item("codcc")
                        cm_extrato.Parameters("pcod_titulo").Value = .Item("codigo")
                        cm_extrato.Parameters("pcod_usuario").Value = wn_codusuario
                        ' The entry is recorded as a credit ("C"): the paid amount goes to valorc,
                        ' valord is 0, and the running saldo computed above is stored alongside.
                        cm_extrato.Parameters("ptipodc").Value = "C"
                        cm_extrato.Parameters("pvalorc").Value = .Item("vlpago")
                        cm_extrato.Parameters("pvalord").Value = 0
                        cm_extrato.Parameters("psaldo").Value = saldo

                        cm_extrato.ExecuteNonQuery()
                    End If
                End With
            Next

            ' The commit happens only once every title and its statement entry have been written,
            ' so a failure on any row undoes the whole batch.
            tran.Commit()
            Call Rotinas.fechar_cn(cn)

            tabela.Rows(0)("mensagem") = ""
            tabela.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tran.Rollback()
                Call Rotinas.fechar_cn(cn)
                tabela.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tabela.Rows(0)("vf") = False
            Catch ex2 As Exception
                Call Rotinas.fechar_cn(cn)
                tabela.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tabela.Rows(0)("vf") = False
            End Try
        End Try

        Return tabela
    End Function

    ''' <summary>
    ''' Sets a new NCM on each listed model and queues an update notice for every active store.
    ''' </summary>
    Public Function frmNotas_AcertoNCM(ByVal wn_registro As Integer, tbAcertoNCM As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tabela As New dsRetornoWeb.retornoDataTable
        tabela.Rows.Add()
        tabela.Rows(0)("mensagem") = ""
        tabela.Rows(0)("vf") = False

        Dim da As SqlDataAdapter
        Dim dt_lojas As New DataTable("lojas")
        Dim cm_lojas As New SqlCommand
        cm_lojas.Connection = cn
        ' The list of active stores is read once, inside the transaction, and reused for every
        ' model in the batch.
        cm_lojas.CommandText = "select codigo from loja where ativo=1"

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "update modelo set ncm=@pncm where codigo=@pcodigo"
        cm.Parameters.Add("pncm", SqlDbType.VarChar)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm_modelo_atualiza As New SqlCommand
        cm_modelo_atualiza.Connection = cn
        cm_modelo_atualiza.CommandText = "insert into modelo_atualiza (loja,cod_modelo,operacao) values (@ploja,@pcod_modelo,@poperacao)"
        cm_modelo_atualiza.Parameters.Add("ploja", SqlDbType.Int)
        cm_modelo_atualiza.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cm_modelo_atualiza.Parameters.Add("poperacao", SqlDbType.VarChar)

        Dim cm_loja As New SqlCommand
        cm_loja.Connection = cn
        cm_loja.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cm_loja.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tran As SqlTransaction

        Try
            Call Rotinas.abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cm_lojas.Transaction = tran
            cm.Transaction = tran
            cm_modelo_atualiza.Transaction = tran
            cm_loja.Transaction = tran
        Catch ex As Exception
            Call Rotinas.fechar_cn(cn)
            tabela.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tabela.Rows(0)("vf") = False
            Return tabela
        End Try

        Dim li_p1 As Integer
        Dim li_p2 As Integer
        Try
            ' The adapter runs on the connection that is already open and within the transaction,
            ' so the store list reflects the same transaction context as the updates.
            da = New SqlDataAdapter(cm_lojas)
            da.Fill(dt_lojas)

            For li_p1 = 0 To tbAcertoNCM.Rows.Count - 1
                cm.Parameters("pncm").Value = tbAcertoNCM.Rows(li_p1).Item("ncm")
                cm.Parameters("pcodigo").Value = tbAcertoNCM.Rows(li_p1).Item("cod_modelo")
                cm.ExecuteNonQuery()

                ' For every model, each active store gets one modelo_atualiza row and one
                ' increment of its "comunica" counter. For example, 3 models and 4 active stores
                ' produce 12 inserts and 12 increments, and each store's counter rises by 3.
                For li_p2 = 0 To dt_lojas.Rows.Count - 1
                    With dt_lojas.Rows(li_p2)
                        'controle de publicacao
                        cm_modelo_atualiza.Parameters("ploja").Value = .Item("codigo")
                        cm_modelo_atualiza.Parameters("pcod_modelo").Value = tbAcertoNCM.Rows(li_p1).Item("cod_modelo")
                        ' Operation "U" marks the queued entry as an update of an existing model.
                        cm_modelo_atualiza.Parameters("poperacao").Value = "U"
                        cm_modelo_atualiza.ExecuteNonQuery()

                        'controle de publicacao
                        cm_loja.Parameters("pcodigo").Value = .Item("codigo")
                        ' The counter is incremented once per model rather than once per batch, so
                        ' it grows by the number of models sent to the store.
                        cm_loja.ExecuteNonQuery()
                    End With
                Next
            Next

            tran.Commit()
            Call Rotinas.fechar_cn(cn)

            tabela.Rows(0)("mensagem") = ""
            tabela.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tran.Rollback()
                Call Rotinas.fechar_cn(cn)
                tabela.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tabela.Rows(0)("vf") = False
            Catch ex2 As Exception
                Call Rotinas.fechar_cn(cn)
                tabela.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tabela.Rows(0)("vf") = False
            End Try
        End Try

        Return tabela
    End Function

    ''' <summary>
    ''' Sets the conference status of each listed note. Each row supplies its own target status in
    ''' "novostatus", so one batch can move different notes to different statuses.
    ''' </summary>
    Public Function frmNotas_Alterar_StatusConferencia_Multiplo(ByVal wn_registro As Integer, tbListaNotas As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tabela As New dsRetornoWeb.retornoDataTable
        tabela.Rows.Add()
        tabela.Rows(0)("mensagem") = ""
        tabela.Rows(0)("vf") = False

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "update cp_nota set cod_statusconferencia=@pcod_statusconferencia where codigo=@pcodigo"
        cm.Parameters.Add("pcod_statusconferencia", SqlDbType.Int)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tran As SqlTransaction

        Try
            Call Rotinas.abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cm.Transaction = tran
        Catch ex As Exception
            Call Rotinas.fechar_cn(cn)
            tabela.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tabela.Rows(0)("vf") = False
            Return tabela
        End Try

        Dim li_p1 As Integer
        Try
            For li_p1 = 0 To tbListaNotas.Rows.Count - 1
                With tbListaNotas.Rows(li_p1)
                    ' Both parameters are rebound on every row, because the status can differ from
                    ' one row to the next.
                    cm.Parameters("pcod_statusconferencia").Value = .Item("novostatus")
                    cm.Parameters("pcodigo").Value = .Item("codigo")
                    cm.ExecuteNonQuery()
                End With
            Next

            tran.Commit()
            Call Rotinas.fechar_cn(cn)

            tabela.Rows(0)("mensagem") = ""
            tabela.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tran.Rollback()
                Call Rotinas.fechar_cn(cn)

                tabela.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tabela.Rows(0)("vf") = False
            Catch ex2 As Exception
                Call Rotinas.fechar_cn(cn)
                tabela.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tabela.Rows(0)("vf") = False
            End Try
        End Try

        Return tabela
    End Function

    ''' <summary>
    ''' Applies the same per-row status change as the notes version, this time to the title
    ''' conference status in cp_titulo. Each row needs "codigo" and "novostatus".
    ''' </summary>
    Public Function frmTitulos_Alterar_StatusConferencia_Multiplo(ByVal wn_registro As Integer, tbListaNotas As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tabela As New dsRetornoWeb.retornoDataTable
        tabela.Rows.Add()
        tabela.Rows(0)("mensagem") = ""
        tabela.Rows(0)("vf") = False

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "update cp_titulo set cod_statusconferenciatitulo=@pcod_statusconferenciatitulo where codigo=@pcodigo"
        cm.Parameters.Add("pcod_statusconferenciatitulo", SqlDbType.Int)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tran As SqlTransaction

        Try
            Call Rotinas.abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cm.Transaction = tran
        Catch ex As Exception
            Call Rotinas.fechar_cn(cn)
            tabela.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tabela.Rows(0)("vf") = False
            Return tabela
        End Try

        Dim li_p1 As Integer
        Try
            For li_p1 = 0 To tbListaNotas.Rows.Count - 1
                With tbListaNotas.Rows(li_p1)
                    cm.Parameters("pcod_statusconferenciatitulo").Value = .Item("novostatus")
                    cm.Parameters("pcodigo").Value = .Item("codigo")
                    cm.ExecuteNonQuery()
                End With
            Next

            tran.Commit()
            Call Rotinas.fechar_cn(cn)

            tabela.Rows(0)("mensagem") = ""
            tabela.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tran.Rollback()
                Call Rotinas.fechar_cn(cn)

                tabela.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tabela.Rows(0)("vf") = False
            Catch ex2 As Exception
                Call Rotinas.fechar_cn(cn)
                tabela.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tabela.Rows(0)("vf") = False
            End Try
        End Try

        Return tabela
    End Function

    ''' <summary>
    ''' Sets the "ativo" flag of one record, by code, in a table whose name the caller passes in.
    ''' </summary>
    Public Function status_pagar_generico(ByVal wn_registro As Integer, ByVal wc_tabela As String, wn_codigo As Integer, wl_ativo As Boolean) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tabela As New dsRetornoWeb.retornoDataTable
        tabela.Rows.Add()
        tabela.Rows(0)("mensagem") = ""
        tabela.Rows(0)("vf") = False

        ' The table name is concatenated into the SQL, so it must match this pattern first: one
        ' identifier, optionally prefixed by one dotted part. "cp_titulo" and "dbo.cp_titulo"
        ' pass, while a name containing a space or a semicolon fails. Appending "" turns a Nothing
        ' argument into an empty string, which fails the match instead of throwing.
        If Not Regex.IsMatch(wc_tabela & "", "^[A-Za-z_][A-Za-z0-9_]*(\.[A-Za-z_][A-Za-z0-9_]*)?$") Then
            tabela.Rows(0)("mensagem") = "Tabela inválida."
            tabela.Rows(0)("vf") = False
            Return tabela
        End If

        Dim cm As New SqlCommand
        cm.Connection = cn
        ' Only the table name is concatenated; the flag and the code still travel as parameters.
        cm.CommandText = "update " & wc_tabela & " set ativo=@pativo where codigo=@pcodigo"
        cm.Parameters.Add("pativo", SqlDbType.Bit)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pativo").Value = wl_ativo
        cm.Parameters("pcodigo").Value = wn_codigo

        Dim tran As SqlTransaction

        Try
            Call Rotinas.abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cm.Transaction = tran
        Catch ex As Exception
            Call Rotinas.fechar_cn(cn)
            tabela.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tabela.Rows(0)("vf") = False
            Return tabela
        End Try

        ' A code that matches no row updates nothing, yet the update still commits and returns vf
        ' True.
        Try
            cm.ExecuteNonQuery()

            tran.Commit()
            Call Rotinas.fechar_cn(cn)

            tabela.Rows(0)("mensagem") = ""
            tabela.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tran.Rollback()
                Call Rotinas.fechar_cn(cn)

                tabela.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tabela.Rows(0)("vf") = False
            Catch ex2 As Exception
                Call Rotinas.fechar_cn(cn)
                tabela.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tabela.Rows(0)("vf") = False
            End Try
        End Try

        Return tabela
    End Function

End Module
