' Serves payroll data for employees. One function replaces a month's launched entries for a set of
' employees inside a single transaction. Three read-only queries return the employees of a
' workplace, a month's overtime rows, and a month's entries of one folha kind alongside the staff
' list. Each function opens its own SqlConnection from string_conexao(wn_registro), so the calls
' share no state and need no order. The reads swallow errors and return an emptied table or
' DataSet, while the write reports its outcome in a one-row table with mensagem, vf and codigo.
Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' Deletes, then re-inserts, func_pdfuncionario rows for wn_mes/wn_ano, both steps in one
    ''' transaction, so a caller resending the same batch gets replacement rather than duplicates.
    ''' </summary>
    Public Function frmFuncLancamentoVerbaAutomatica(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_codlanca As Integer, ByVal tbFuncionario As DataTable, ByVal tbEnvio As DataTable) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The single result row starts as failure (vf False), so any path that returns before the
        ' success assignments still reports vf False.
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False
        tbRetorno.Rows(0)("codigo") = 0

        Dim i As Integer

        ' Built once with typed parameters; the loop below only swaps values and re-executes for
        ' each tbEnvio row.
        Dim cmdgrava As New SqlCommand
        cmdgrava.Connection = cn
        cmdgrava.CommandText = "insert into func_pdfuncionario (codfunc,cod_pd,emissao,vencimento,valor,obs,anoref,mesref,codlanca,tiporecibo) values (@pcodfunc,@pcod_pd,@pemissao,@pvencimento,@pvalor,@pobs,@panoref,@pmesref,@pcodlanca,@ptiporecibo)"
        cmdgrava.Parameters.Add("pcodfunc", SqlDbType.Int)
        cmdgrava.Parameters.Add("pcod_pd", SqlDbType.Int)
        cmdgrava.Parameters.Add("pemissao", SqlDbType.Date)
        cmdgrava.Parameters.Add("pvencimento", SqlDbType.Date)
        cmdgrava.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmdgrava.Parameters.Add("pobs", SqlDbType.VarChar)
        cmdgrava.Parameters.Add("panoref", SqlDbType.Int)
        cmdgrava.Parameters.Add("pmesref", SqlDbType.Int)
        cmdgrava.Parameters.Add("pcodlanca", SqlDbType.Int)
        cmdgrava.Parameters.Add("ptiporecibo", SqlDbType.Int)

        ' Scoped by employee, month, year and wn_codlanca, so entries with any other codlanca for
        ' that month are left untouched.
        Dim cmdApaga As New SqlCommand
        cmdApaga.Connection = cn
        cmdApaga.CommandText = "delete from func_pdfuncionario where codfunc=@pcodfunc and mesref=@pmesref and anoref=@panoref and codlanca=@pcodlanca"
        cmdApaga.Parameters.Add("pcodfunc", SqlDbType.Int)
        cmdApaga.Parameters.Add("panoref", SqlDbType.Int)
        cmdApaga.Parameters.Add("pmesref", SqlDbType.Int)
        cmdApaga.Parameters.Add("pcodlanca", SqlDbType.Int)

        Dim transacao As SqlTransaction

        Try
            ' If opening or beginning the transaction fails, nothing has been executed yet, so the
            ' function returns the connection message without a rollback.
            abrir_cnSQL(cn)
            transacao = cn.BeginTransaction()

            ' SqlClient refuses to execute a command on a connection with a pending transaction
            ' unless the command carries that transaction, so both commands need it.
            cmdgrava.Transaction = transacao
            cmdApaga.Transaction = transacao

        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            tbRetorno.Rows(0)("codigo") = 0
            Return tbRetorno
        End Try

        Try

            'Primeiro passo apagar a lista enviada

            For i = 0 To tbFuncionario.Rows.Count - 1

                Dim row As DataRow = tbFuncionario.Rows(i)

                ' The delete list is tbFuncionario, not tbEnvio. If tbFuncionario holds employees
                ' 5 and 7 but tbEnvio only has rows for 5, employee 7 ends with no entries for
                ' this month and code.
                cmdApaga.Parameters("pcodfunc").Value = row("codfunc")
                cmdApaga.Parameters("panoref").Value = wn_ano
                cmdApaga.Parameters("pmesref").Value = wn_mes
                cmdApaga.Parameters("pcodlanca").Value = wn_codlanca
                cmdApaga.ExecuteNonQuery()

            Next

            'Segundo passo gravar

            For i = 0 To tbEnvio.Rows.Count - 1

                Dim row As DataRow = tbEnvio.Rows(i)
                cmdgrava.Parameters("pcodfunc").Value = row("codfunc")
                cmdgrava.Parameters("pcod_pd").Value = row("codpd")
                ' Issue and due dates both take the same datalanca value from the row.
                cmdgrava.Parameters("pemissao").Value = row("datalanca")
                cmdgrava.Parameters("pvencimento").Value = row("datalanca")
                cmdgrava.Parameters("pvalor").Value = row("valor")
                cmdgrava.Parameters("pobs").Value = row("obs")
                ' Reference year and month come from the arguments, not from the row, so every
                ' inserted row lands in the month that was just cleared.
                cmdgrava.Parameters("panoref").Value = wn_ano
                cmdgrava.Parameters("pmesref").Value = wn_mes
                ' The inserted codlanca is read from each row, while the delete filters on
                ' wn_codlanca. A later call only removes rows whose codlanca matches its own
                ' wn_codlanca.
                cmdgrava.Parameters("pcodlanca").Value = row("codlanca")
                cmdgrava.Parameters("ptiporecibo").Value = row("tiporecibo")
                cmdgrava.ExecuteNonQuery()

            Next

            ' Commit happens only after every delete and insert succeeds. A failure on any row
            ' undoes the deletes as well.
            transacao.Commit()
            fechar_cn(cn)

            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
            tbRetorno.Rows(0)("codigo") = 0

        Catch ex As Exception

            Try
                ' If Rollback itself throws, for example on a broken connection, the inner catch
                ' replaces the detailed message with a generic communication message.
                transacao.Rollback()
                fechar_cn(cn)

                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0

            Catch ex2 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0
            End Try

        End Try

        Return tbRetorno

    End Function

    ''' <summary>
    ''' Returns nome and codigo of employees at wn_loja with cod_status=1, sorted by name.
    ''' </summary>
    Public Function frmFuncLoja(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wl_sofixos As Boolean) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim wsql_funcao As String = ""
        ' With wl_sofixos set, employees whose cod_funcao belongs to a func_funcao row with
        ' vendedor=1 are excluded.
        If wl_sofixos Then
            ' The fragment keeps its leading and trailing spaces because it is spliced between
            ' "cod_status=1 " and "order by".
            wsql_funcao = " and cod_funcao not in (select codigo from func_funcao where vendedor=1) "
        End If
        Dim daFunc As SqlDataAdapter
        Dim tbFunc As New DataTable("retorno")
        Dim cmdFunc As New SqlCommand
        cmdFunc.Connection = cn
        cmdFunc.CommandText = "select func_cadastro.nome, func_cadastro.codigo from " &
            " func_cadastro " &
            " where " &
            " cod_lojatrabalho=@pcod_lojatrabalho and cod_status=1 " & wsql_funcao &
            "order by func_cadastro.nome"
        cmdFunc.Parameters.Add("pcod_lojatrabalho", SqlDbType.Int)
        cmdFunc.Parameters("pcod_lojatrabalho").Value = wn_loja
        Try
            ' The adapter opens the closed connection for Fill and closes it again, so no explicit
            ' open or close is needed here.
            daFunc = New SqlDataAdapter(cmdFunc)
            daFunc.Fill(tbFunc)
        Catch ex As Exception
            ' On any error the caller gets a table with no columns instead of an exception.
            tbFunc.Columns.Clear()
        End Try

        Return tbFunc

    End Function
    ''' <summary>
    ''' Lists every func_hrextra row, plus the employee name, whose dthrextra falls in the given
    ''' month and year. For example, wn_mes=3 matches any dthrextra whose month part is 3 within
    ''' wn_ano.
    ''' </summary>
    Public Function frmFolhaConsultaHoraExtra(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_loja As Integer) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim daHorasExtras As SqlDataAdapter
        Dim tbHorasExtras As New DataTable("retorno")
        Dim cmdHorasExtras As New SqlCommand
        cmdHorasExtras.Connection = cn
        ' cod_lojatrabalho is unqualified here; it resolves against whichever joined table has
        ' that column.
        cmdHorasExtras.CommandText = "select func_hrextra.*, func_cadastro.nome from " &
            " func_hrextra " &
            " inner join func_cadastro on func_hrextra.codfunc=func_cadastro.codigo" &
            " where " &
            " cod_lojatrabalho=@pcod_lojatrabalho and year(dthrextra)=@pano and MONTH(dthrextra)=@pmes order by func_cadastro.nome"
        cmdHorasExtras.Parameters.Add("pcod_lojatrabalho", SqlDbType.Int)
        cmdHorasExtras.Parameters.Add("pano", SqlDbType.Int)
        cmdHorasExtras.Parameters.Add("pmes", SqlDbType.Int)
        cmdHorasExtras.Parameters("pcod_lojatrabalho").Value = wn_loja
        cmdHorasExtras.Parameters("pano").Value = wn_ano
        cmdHorasExtras.Parameters("pmes").Value = wn_mes
        Try
            daHorasExtras = New SqlDataAdapter(cmdHorasExtras)
            daHorasExtras.Fill(tbHorasExtras)
        Catch ex As Exception
            tbHorasExtras.Columns.Clear()
        End Try

        Return tbHorasExtras

    End Function
    ''' <summary>
    ''' Fills two tables that criar_tabela adds to the DataSet, "vale" and "funcionarios", for the
    ''' same workplace and period.
    ''' </summary>
    Public Function frmFolhaLancamentoVale(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As DataSet

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        criar_tabela("vale", ds)
        criar_tabela("funcionarios", ds)
        Dim daVale As SqlDataAdapter
        Dim daFuncionarios As SqlDataAdapter
        Dim cmdVale As New SqlCommand
        cmdVale.Connection = cn
        ' Takes only entries whose cod_pd is a func_pd code with idfolha=10, for employees working
        ' at wn_codloja in the given month and year.
        cmdVale.CommandText = "select func_pdfuncionario.codfunc, func_pdfuncionario.valor from " &
            " func_pdfuncionario " &
            " where " &
            " anoref=@pano and " &
            " mesref=@pmes and " &
            " cod_pd in (select codigo from func_pd where idfolha=10) and " &
            "codfunc in (select codigo from func_cadastro where cod_lojatrabalho=@pcodloja)"
        cmdVale.Parameters.Add("pmes", SqlDbType.Int)
        cmdVale.Parameters.Add("pano", SqlDbType.Int)
        cmdVale.Parameters.Add("pcodloja", SqlDbType.Int)
        cmdVale.Parameters("pmes").Value = wn_mes
        cmdVale.Parameters("pano").Value = wn_ano
        cmdVale.Parameters("pcodloja").Value = wn_codloja

        Dim cmdFuncionarios As New SqlCommand
        cmdFuncionarios.Connection = cn
        ' valor is returned as a constant 0 decimal, giving each employee row a value column
        ' alongside the codfunc/valor pairs in "vale".
        cmdFuncionarios.CommandText = "select codigo as codfunc,nome,cod_funcao,cast(0 as decimal) as valor " &
            "from func_cadastro " &
            "where cod_lojatrabalho=@pcodloja and" &
            " cod_status=1"
        cmdFuncionarios.Parameters.Add("pcodloja", SqlDbType.Int)
        cmdFuncionarios.Parameters("pcodloja").Value = wn_codloja

        Try

            daVale = New SqlDataAdapter(cmdVale)
            daVale.Fill(ds.Tables("vale"))

            daFuncionarios = New SqlDataAdapter(cmdFuncionarios)
            daFuncionarios.Fill(ds.Tables("funcionarios"))

        Catch ex As Exception
            ' Both tables are dropped even if the first Fill had succeeded, so on error the
            ' DataSet comes back with no tables at all.
            ds.Tables.Clear()
        End Try

        Return ds

    End Function

End Module
