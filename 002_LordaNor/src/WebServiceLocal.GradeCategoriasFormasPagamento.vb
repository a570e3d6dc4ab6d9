' Saves three kinds of maintenance records: a grade's size quantities, a product category, and a
' purchase payment method with its day values. Each function builds its parameterized commands
' first, opens the connection chosen by wn_registro, begins one transaction, enlists every command
' in it, then runs its writes and commits. Each returns a one-row dsRetornoWeb table whose vf
' column is True only after a commit; otherwise mensagem carries error text. If opening or
' beginning fails, the function returns before writing anything, and any failure after that rolls
' back every write of the call.
Imports System.Data.SqlClient


Partial Module WebServiceLocal

    ''' <summary>
    ''' Replaces the whole set of size rows for grade wn_codigograde with the rows of tbAuxGrade and
    ''' renames the grade, all in one transaction. Each row must have cod_tamanho and qtde columns.
    ''' Example: with three rows, the old rows are deleted, three rows are inserted, and then the
    ''' description update runs.
    ''' </summary>
    Public Function frmCadastroGradeTamanho_salvar(wn_registro As Integer, wn_codigograde As Integer, wc_descricaograde As String,
                                                   tbAuxGrade As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The result row starts as a failure with an empty message, so any early return reports vf
        ' False unless a later step sets it.
        Dim ret As New dsRetornoWeb.retornoDataTable
        ret.Rows.Add()
        ret.Rows(0)("mensagem") = ""
        ret.Rows(0)("vf") = False

        Dim cmdDeleta As New SqlClient.SqlCommand
        cmdDeleta.Connection = cn
        cmdDeleta.CommandText = "delete from gradetamanho where cod_grade=@pcod_grade"
        cmdDeleta.Parameters.Add("pcod_grade", SqlDbType.Int)
        cmdDeleta.Parameters("pcod_grade").Value = wn_codigograde

        Dim cmdInsere As New SqlClient.SqlCommand
        cmdInsere.Connection = cn
        cmdInsere.CommandText = "insert into gradetamanho (cod_grade,cod_tamanho,qtde) values (@pcod_grade,@pcod_tamanho,@pqtde)"
        cmdInsere.Parameters.Add("pcod_grade", SqlDbType.Int)
        cmdInsere.Parameters.Add("pcod_tamanho", SqlDbType.Int)
        cmdInsere.Parameters.Add("pqtde", SqlDbType.Int)
        ' The grade code stays the same for every insert; only size and quantity are set per row
        ' inside the loop.
        cmdInsere.Parameters("pcod_grade").Value = wn_codigograde


        Dim cmdUpGrade As New SqlClient.SqlCommand
        cmdUpGrade.Connection = cn
        cmdUpGrade.CommandText = "update grade set descricao=@pdescricao where codigo=@pcodigo"
        cmdUpGrade.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdUpGrade.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUpGrade.Parameters("pdescricao").Value = wc_descricaograde
        cmdUpGrade.Parameters("pcodigo").Value = wn_codigograde

        Dim tran As SqlTransaction

        Try
            abrir_cnSQL(cn)

            tran = cn.BeginTransaction
            ' Every command has to carry the transaction, because SqlClient refuses to run a
            ' command on a connection with a pending local transaction unless that command is
            ' enlisted in it.
            cmdDeleta.Transaction = tran
            cmdInsere.Transaction = tran
            cmdUpGrade.Transaction = tran

        Catch ex As Exception
            ' Reached when opening the connection or beginning the transaction fails; nothing has
            ' been written yet, so no rollback is attempted.
            fechar_cn(cn)

            ret.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ret.Rows(0)("vf") = False
            Return ret
        End Try

        Try

            ' Deleting first lets the loop rebuild the set from scratch; an empty tbAuxGrade
            ' leaves the grade with no size rows after the commit.
            cmdDeleta.ExecuteNonQuery()

            Dim r As DataRow


            For f = 0 To tbAuxGrade.Rows.Count - 1
                r = tbAuxGrade.Rows(f)

                ' Values are passed exactly as the row holds them; a missing column or a value the
                ' server rejects raises an exception, and the rollback then also undoes the
                ' delete.
                cmdInsere.Parameters("pcod_tamanho").Value = r("cod_tamanho")
                cmdInsere.Parameters("pqtde").Value = r("qtde")

                cmdInsere.ExecuteNonQuery()

                r = Nothing
            Next

            ' The rename runs last; an unknown code only updates zero rows and raises nothing, so
            ' the size rows are still committed.
            cmdUpGrade.ExecuteNonQuery()

            tran.Commit()
            fechar_cn(cn)

            ret.Rows(0)("mensagem") = ""
            ret.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' The rollback has its own handler because it can also fail, for example when the
                ' connection has dropped; in that case the caller gets a generic communication
                ' message instead of the original error.
                tran.Rollback()
                fechar_cn(cn)

                ' The original exception text goes through mensagem_erro_comum, together with
                ' wn_registro, before it reaches the caller.
                ret.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                ret.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                ret.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                ret.Rows(0)("vf") = False
            End Try
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Inserts a category when wn_codigo is 0 and otherwise updates the category with that code. In
    ''' the same transaction it queues one categoria_atualiza row for each active store and raises
    ''' that store's comunica counter.
    ''' </summary>
    Public Function frmCategoriasManutencao_IU(wn_registro As Integer, wn_codigo As Integer,
                                               wc_descricao As String, wn_tributos As Single,
                                               wn_pontos As Integer, wc_ncmpadrao As String) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim ret As New dsRetornoWeb.retornoDataTable
        Dim tb As New DataTable

        ret.Rows.Add()
        ret.Rows(0)("mensagem") = ""
        ret.Rows(0)("vf") = False

        Dim da As SqlClient.SqlDataAdapter

        Dim cmdInsere As New SqlClient.SqlCommand
        cmdInsere.Connection = cn
        ' The trailing select returns the identity generated by this insert in its own scope, cast
        ' to int, so ExecuteScalar yields the new category code.
        cmdInsere.CommandText = "insert into categoria (descricao,tributos_aproximados,pontos,ncmpadrao)" +
            " values (@pdescricao,@ptributos_aproximados,@ppontos,@pncmpadrao); select cast(scope_identity() as int)"
        cmdInsere.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdInsere.Parameters.Add("ptributos_aproximados", SqlDbType.Decimal)
        cmdInsere.Parameters.Add("ppontos", SqlDbType.Int)
        cmdInsere.Parameters.Add("pncmpadrao", SqlDbType.VarChar)
        cmdInsere.Parameters("pdescricao").Value = wc_descricao
        ' wn_tributos is a Single sent through a Decimal parameter; the same value feeds both the
        ' insert and the update.
        cmdInsere.Parameters("ptributos_aproximados").Value = wn_tributos
        cmdInsere.Parameters("ppontos").Value = wn_pontos
        cmdInsere.Parameters("pncmpadrao").Value = wc_ncmpadrao

        Dim cmdUp As New SqlClient.SqlCommand
        cmdUp.Connection = cn
        cmdUp.CommandText = "update categoria set descricao=@pdescricao," +
            "tributos_aproximados=@ptributos_aproximados,pontos=@ppontos,ncmpadrao=@pncmpadrao where codigo=@pcodigo"
        cmdUp.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdUp.Parameters.Add("ptributos_aproximados", SqlDbType.Decimal)
        cmdUp.Parameters.Add("ppontos", SqlDbType.Int)
        cmdUp.Parameters.Add("pncmpadrao", SqlDbType.VarChar)
        cmdUp.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUp.Parameters("pdescricao").Value = wc_descricao
        cmdUp.Parameters("ptributos_aproximados").Value = wn_tributos
        cmdUp.Parameters("ppontos").Value = wn_pontos
        cmdUp.Parameters("pncmpadrao").Value = wc_ncmpadrao
        cmdUp.Parameters("pcodigo").Value = wn_codigo


        Dim cmdCatAtu As New SqlClient.SqlCommand
        cmdCatAtu.Connection = cn
        ' Each row records which store must learn of the change, which category changed, and
        ' whether it was inserted (I) or updated (U).
        cmdCatAtu.CommandText = "insert into categoria_atualiza (loja,cod_categoria,operacao) values (@ploja,@pcodigo,@poperacao)"
        cmdCatAtu.Parameters.Add("ploja", SqlDbType.Int)
        cmdCatAtu.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdCatAtu.Parameters.Add("poperacao", SqlDbType.VarChar)
        Dim cmdLojaAtu As New SqlClient.SqlCommand
        cmdLojaAtu.Connection = cn
        ' Runs once per store per saved category, so comunica grows by one for every category
        ' change queued for that store.
        cmdLojaAtu.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmdLojaAtu.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdLojas As New SqlClient.SqlCommand
        cmdLojas.Connection = cn
        cmdLojas.CommandText = "select codigo from loja where ativo=1"

        Dim tran As SqlTransaction

        Try
            abrir_cnSQL(cn)

            tran = cn.BeginTransaction
            cmdInsere.Transaction = tran
            cmdUp.Transaction = tran

            cmdCatAtu.Transaction = tran
            cmdLojaAtu.Transaction = tran
            cmdLojas.Transaction = tran
        Catch ex As Exception
            fechar_cn(cn)

            ret.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ret.Rows(0)("vf") = False
            Return ret
        End Try

        Try
            ' The active-store list is read on the same connection inside the transaction, before
            ' the category write.
            da = New SqlClient.SqlDataAdapter(cmdLojas)
            da.Fill(tb)

            Dim operacao As String
            Dim cod_registro As Integer

            ' Example: wn_codigo 0 with four active stores inserts the category and gets its new
            ' code, say 57. It then writes four categoria_atualiza rows (store, 57, I) and four
            ' comunica increments. With no active stores, only the insert or update runs.
            If wn_codigo = 0 Then
                cod_registro = CInt(cmdInsere.ExecuteScalar()) 'Inserindo

                operacao = "I"
            Else
                cmdUp.ExecuteNonQuery() 'Atualizando

                operacao = "U"
                cod_registro = wn_codigo
            End If

            For f = 0 To tb.Rows.Count - 1
                Dim r = tb.Rows(f)

                cmdCatAtu.Parameters("ploja").Value = r("codigo")
                ' For an update, cod_registro is wn_codigo, so the queued rows refer to the
                ' existing category.
                cmdCatAtu.Parameters("pcodigo").Value = cod_registro
                cmdCatAtu.Parameters("poperacao").Value = operacao
                cmdCatAtu.ExecuteNonQuery()

                cmdLojaAtu.Parameters("pcodigo").Value = r("codigo")
                cmdLojaAtu.ExecuteNonQuery()

                r = Nothing
            Next

            tran.Commit()
            fechar_cn(cn)

            ret.Rows(0)("mensagem") = ""
            ret.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tran.Rollback()
                fechar_cn(cn)

                ' A failure in the insert, the update or any per-store step lands here, so the
                ' category and all store notifications are undone together.
                ret.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                ret.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                ret.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                ret.Rows(0)("vf") = False
            End Try
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Inserts or updates a purchase payment method and rewrites its day rows from tbDias. Each row
    ''' of tbDias must carry a qtde column.
    ''' </summary>
    Public Function frmFormasPagamentoCompraManutencao_IU(wn_registro As Integer, wn_codigo As Integer, wc_descricao As String,
                                                          wn_vezes As Integer, tbDias As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim ret As New dsRetornoWeb.retornoDataTable
        ret.Rows.Add()
        ret.Rows(0)("mensagem") = ""
        ret.Rows(0)("vf") = False

        Dim cmdInsere As New SqlClient.SqlCommand
        cmdInsere.Connection = cn
        ' Uses the same scope_identity pattern as the category insert to return the new payment
        ' method code.
        cmdInsere.CommandText = "insert into formapagto (descricao,qtdevezes) values (@pdescricao,@pqtdevezes); select cast(scope_identity() as int)"
        cmdInsere.Parameters.Add("pdescricao", SqlDbType.VarChar)
        ' wn_vezes is bound to a Decimal parameter in both the insert and the update.
        cmdInsere.Parameters.Add("pqtdevezes", SqlDbType.Decimal)
        cmdInsere.Parameters("pdescricao").Value = wc_descricao
        cmdInsere.Parameters("pqtdevezes").Value = wn_vezes

        Dim cmdUp As New SqlClient.SqlCommand
        cmdUp.Connection = cn
        cmdUp.CommandText = "update formapagto set descricao=@pdescricao,qtdevezes=@pqtdevezes where codigo=@pcodigo"
        cmdUp.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdUp.Parameters.Add("pqtdevezes", SqlDbType.Decimal)
        cmdUp.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUp.Parameters("pdescricao").Value = wc_descricao
        cmdUp.Parameters("pqtdevezes").Value = wn_vezes
        cmdUp.Parameters("pcodigo").Value = wn_codigo



        Dim cmdDeleta As New SqlClient.SqlCommand
        cmdDeleta.Connection = cn
        cmdDeleta.CommandText = "delete from formapagto_dias where cod_formapagto=@pcod_formapagto"
        ' The code is filled in only on the update path; a new record has no day rows to remove.
        cmdDeleta.Parameters.Add("pcod_formapagto", SqlDbType.Int)

        Dim cmdInsereDias As New SqlClient.SqlCommand
        cmdInsereDias.Connection = cn
        cmdInsereDias.CommandText = "insert into formapagto_dias (cod_formapagto,qtde) values (@pcod_formapagto,@pqtde)"
        cmdInsereDias.Parameters.Add("pcod_formapagto", SqlDbType.Int)
        cmdInsereDias.Parameters.Add("pqtde", SqlDbType.Int)

        Dim tran As SqlTransaction

        Try
            abrir_cnSQL(cn)

            tran = cn.BeginTransaction
            cmdInsere.Transaction = tran
            cmdUp.Transaction = tran
            cmdDeleta.Transaction = tran
            cmdInsereDias.Transaction = tran

        Catch ex As Exception
            fechar_cn(cn)

            ret.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ret.Rows(0)("vf") = False
            Return ret
        End Try

        Try
            Dim cod_registro As Integer

            ' Only the update path deletes existing day rows before the loop reinserts them, so an
            ' edit replaces the old list rather than appending to it.
            If wn_codigo = 0 Then
                cod_registro = CInt(cmdInsere.ExecuteScalar()) 'Inserindo
            Else
                cmdUp.ExecuteNonQuery() 'Atualizando

                cod_registro = wn_codigo

                cmdDeleta.Parameters("pcod_formapagto").Value = cod_registro
                cmdDeleta.ExecuteNonQuery() 'Deletando
            End If

            ' Example: tbDias rows with qtde 30, 60 and 90 for code 12 produce rows (12,30),
            ' (12,60) and (12,90). The number of rows follows tbDias, not wn_vezes.
            For f = 0 To tbDias.Rows.Count - 1
                cmdInsereDias.Parameters("pcod_formapagto").Value = cod_registro
                cmdInsereDias.Parameters("pqtde").Value = tbDias.Rows(f)("qtde")
                cmdInsereDias.ExecuteNonQuery()
            Next

            tran.Commit()
            fechar_cn(cn)

            ret.Rows(0)("mensagem") = ""
            ret.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' Undoes the insert or update together with any deleted or inserted day rows of
                ' this call.
                tran.Rollback()
                fechar_cn(cn)

                ret.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                ret.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                ret.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                ret.Rows(0)("vf") = False
            End Try
        End Try

        Return ret
    End Function

End Module
