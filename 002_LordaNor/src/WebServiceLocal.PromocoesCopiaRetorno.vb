' Runs promotion maintenance against the database chosen by wn_registro, each public function
' doing all its writes inside one SqlTransaction and reporting through a one-row retorno table
' whose mensagem and vf columns (and codigo, in the copy routine) tell the caller the outcome.
' frmPR_criarcopiapromocao inserts a new pr_cabec header and copies the source promotion's
' pr_itens or pr_modelos rows and its pr_lojas rows under the new number. frmPR_retorno_pendente
' and frmPR_retorno_pendente_brinde set a header's cod_status to 1, queue delete scripts in
' script_atualiza for every store linked to it, raise each store's loja.comunica, and remove the
' header's pending _atualiza rows. frmPR_CriarCombo inserts a pr_combocabec header and one
' pr_combolista row per row of the caller's table. Every routine opens the connection and begins
' the transaction before running any command, and inserts its header before its child rows.
Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' Copies promotion wn_codigoorigem into a new header with the given description, dates, user
    ''' and type, and returns the new header number in codigo when vf is True. wn_codtipo picks the
    ''' detail table: 1 copies pr_itens rows, 2 copies pr_modelos rows; pr_lojas rows are copied in
    ''' both cases.
    ''' </summary>
    Public Function frmPR_criarcopiapromocao(ByVal wn_registro As Integer, ByVal wc_descricao As String, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_usuario As Integer, ByVal wn_codtipo As Integer, ByVal wn_codigoorigem As Integer) As DataTable
        '
        Dim cn As SqlConnection
        '
        cn = New SqlConnection
        cn.ConnectionString = LordaNor.string_conexao(wn_registro)
        '
        Dim tb As New LordaNor.dsRetornoWeb.retornoDataTable

        ' The single result row starts in the failure state, so each early return reports vf False
        ' and codigo 0 unless the success path overwrites it.
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False
        tb.Rows(0)("codigo") = 0
        '
        Dim tbItens As New DataTable("itens")
        Dim tbLojas As New DataTable("lojas")
        '
        ' Montar os Sqls necessários.
        '
        ' Itens
        Dim cmdItens As New SqlCommand
        cmdItens.Connection = cn
        '
        Select Case wn_codtipo
            Case 1
                cmdItens.CommandText = "select * from pr_itens where cod_cabec=@pcod_cabec"
            Case 2
                cmdItens.CommandText = "select * from pr_modelos where cod_cabec=@pcod_cabec"
        End Select


        ' The source number is bound once here and is reused unchanged by both the item and store
        ' reads.
        cmdItens.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdItens.Parameters("pcod_cabec").Value = wn_codigoorigem
        '
        Dim da As SqlDataAdapter
        '
        Dim cmdLojas As New SqlCommand
        cmdLojas.Connection = cn
        cmdLojas.CommandText = "select * from pr_lojas where cod_cabec=@pcod_cabec"
        cmdLojas.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdLojas.Parameters("pcod_cabec").Value = wn_codigoorigem
        '
        Dim cmdCabec As New SqlCommand
        cmdCabec.Connection = cn
        cmdCabec.CommandText = "insert into pr_cabec (descricao,dtcriacao,cod_usuario,dtinicio,dtfinal,cod_status,cod_tipo) values (@pdescricao,@pdtcriacao,@pcod_usuario,@pdtinicio,@pdtfinal,@pcod_status,@pcod_tipo); select cast(scope_identity() as int)"
        cmdCabec.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdCabec.Parameters.Add("pdtcriacao", SqlDbType.SmallDateTime)
        cmdCabec.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdCabec.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cmdCabec.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        cmdCabec.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdCabec.Parameters.Add("pcod_tipo", SqlDbType.Int)
        '
        cmdCabec.Parameters("pdescricao").Value = wc_descricao
        ' Today carries no time part, so dtcriacao stores the creation date only.
        cmdCabec.Parameters("pdtcriacao").Value = Today
        cmdCabec.Parameters("pcod_usuario").Value = wn_usuario
        cmdCabec.Parameters("pdtinicio").Value = wd_inicio
        cmdCabec.Parameters("pdtfinal").Value = wd_final
        ' A new copy is always created with cod_status 1 and with cod_tipo equal to the requested
        ' wn_codtipo.
        cmdCabec.Parameters("pcod_status").Value = 1
        cmdCabec.Parameters("pcod_tipo").Value = wn_codtipo
        '
        Dim cmdGrava As New SqlCommand
        cmdGrava.Connection = cn
        '
        Select Case wn_codtipo
            Case 1
                ' Only these columns are carried over from each source row; any other column of
                ' pr_itens is not written by this insert.
                cmdGrava.CommandText = "insert into pr_itens (cod_cabec,cod_marca,cod_categoria,desconto,ordem) values (@pcod_cabec,@pcod_marca,@pcod_categoria,@pdesconto,@pordem)"
                cmdGrava.Parameters.Add("pcod_cabec", SqlDbType.Int)
                cmdGrava.Parameters.Add("pcod_marca", SqlDbType.Int)
                cmdGrava.Parameters.Add("pcod_categoria", SqlDbType.Int)
                cmdGrava.Parameters.Add("pdesconto", SqlDbType.Decimal)
                cmdGrava.Parameters.Add("pordem", SqlDbType.Int)
            Case 2
                ' For type 2 the three price columns are copied as they stand, so the copy keeps
                ' the source's precopadrao, desconto_v and precoliquido without recalculation.
                cmdGrava.CommandText = "insert into pr_modelos (cod_cabec,cod_modelo,precopadrao,desconto_v,precoliquido) values (@pcod_cabec,@pcod_modelo,@pprecopadrao,@pdesconto_v,@pprecoliquido)"
                cmdGrava.Parameters.Add("pcod_cabec", SqlDbType.Int)
                cmdGrava.Parameters.Add("pcod_modelo", SqlDbType.Int)
                cmdGrava.Parameters.Add("pprecopadrao", SqlDbType.Decimal)
                cmdGrava.Parameters.Add("pdesconto_v", SqlDbType.Decimal)
                cmdGrava.Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        End Select
        '
        Dim cmdGravaLoja As New SqlCommand
        cmdGravaLoja.Connection = cn
        cmdGravaLoja.CommandText = "insert into pr_lojas (cod_cabec,cod_loja) values (@pcod_cabec,@pcod_loja)"
        cmdGravaLoja.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdGravaLoja.Parameters.Add("pcod_loja", SqlDbType.Int)
        Dim trans As SqlTransaction
        Dim wn_cabecgravado As Integer = 0
        Dim i As Integer
        '
        Try
            ' Opening and beginning the transaction are kept apart from the data work so that a
            ' failure here returns without a rollback, as no transaction exists yet. Each command
            ' must then be enlisted, because SqlClient refuses to run a command on a connection
            ' with a pending local transaction unless its Transaction property matches.
            Rotinas.abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmdItens.Transaction = trans
            cmdLojas.Transaction = trans
            cmdCabec.Transaction = trans
            cmdGrava.Transaction = trans
            cmdGravaLoja.Transaction = trans
        Catch ex As Exception
            ' The connection is closed before returning so a failed BeginTransaction does not
            ' leave it open.
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            tb.Rows(0)("codigo") = 0
            Return tb
        End Try
        '
        Try
            ' grava cabeçalho
            ' The insert returns the new number. It must run before any item or store insert,
            ' because every copied row is stamped with this number as cod_cabec.
            wn_cabecgravado = cmdCabec.ExecuteScalar()
            ' Carregar as tabelas
            da = New SqlDataAdapter(cmdItens)
            ' Source rows are read after the header insert on the same transaction; an origin with
            ' no rows simply yields an empty table and a header with no details.
            da.Fill(tbItens)
            '
            da = New SqlDataAdapter(cmdLojas)
            da.Fill(tbLojas)
            '
            ' Itens da promoção
            '
            Select Case wn_codtipo
                Case 1
                    ' Each source row becomes one insert whose cod_cabec is the new header number.
                    ' For example, if the header insert returns 57 and origin 12 has three item
                    ' rows, three pr_itens rows with cod_cabec 57 are written.
                    For i = 0 To tbItens.Rows.Count - 1
                        Dim rows As DataRow
                        '
                        rows = tbItens.Rows(i)
                        '
                        cmdGrava.Parameters("pcod_cabec").Value = wn_cabecgravado
                        ' Values are passed straight from the DataRow, so a DBNull in the source
                        ' is written as NULL.
                        cmdGrava.Parameters("pcod_marca").Value = rows("cod_marca")
                        cmdGrava.Parameters("pcod_categoria").Value = rows("cod_categoria")
                        cmdGrava.Parameters("pdesconto").Value = rows("desconto")
                        cmdGrava.Parameters("pordem").Value = rows("ordem")
                        cmdGrava.ExecuteNonQuery()
                        rows = Nothing
                    Next
                Case 2
                    For i = 0 To tbItens.Rows.Count - 1
                        '
                        Dim rows As DataRow
                        '
                        rows = tbItens.Rows(i)
                        '
                        cmdGrava.Parameters("pcod_cabec").Value = wn_cabecgravado
                        ' The same cmdGrava object is reused for every row, only its parameter
                        ' values being replaced between executions.
                        cmdGrava.Parameters("pcod_modelo").Value = rows("cod_modelo")
                        cmdGrava.Parameters("pprecopadrao").Value = rows("precopadrao")
                        cmdGrava.Parameters("pdesconto_v").Value = rows("desconto_v")
                        cmdGrava.Parameters("pprecoliquido").Value = rows("precoliquido")
                        cmdGrava.ExecuteNonQuery()
                        rows = Nothing
                    Next
            End Select
            '
            ' Lojas
            For i = 0 To tbLojas.Rows.Count - 1
                ' Stores are copied whatever the type, so the new promotion applies to the same
                ' store set as the origin.
                Dim rows As DataRow
                '
                rows = tbLojas.Rows(i)
                '
                cmdGravaLoja.Parameters("pcod_cabec").Value = wn_cabecgravado
                cmdGravaLoja.Parameters("pcod_loja").Value = rows("cod_loja")
                cmdGravaLoja.ExecuteNonQuery()
                rows = Nothing
            Next
            ' Commit happens only after the header, all details and all stores are written. With
            ' header 57, three items and two stores, six inserts become visible together and
            ' codigo returns 57.
            trans.Commit()
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
            tb.Rows(0)("codigo") = wn_cabecgravado
        Catch ex As Exception
            '
            Try
                ' Rolling back also undoes the header insert, so codigo is reset to 0 and no
                ' partial copy remains.
                trans.Rollback()
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
                tb.Rows(0)("codigo") = 0
            Catch ex2 As Exception
                ' Reached when the rollback itself fails, which typically means the connection was
                ' lost; the generic message replaces the detailed one.
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
                tb.Rows(0)("codigo") = 0
            End Try
            '
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Returns promotion wn_codigo to status 1 and, for each store linked to it in pr_lojas, queues
    ''' scripts that delete the promotion's models, items and header on that store. The result row
    ''' carries mensagem and vf only.
    ''' </summary>
    Public Function frmPR_retorno_pendente(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As DataTable
        '
        Dim cn As SqlConnection
        '
        cn = New SqlConnection
        cn.ConnectionString = LordaNor.string_conexao(wn_registro)
        '
        Dim tb As New LordaNor.dsRetornoWeb.retornoDataTable

        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        Dim cmdCabec As New SqlCommand
        cmdCabec.Connection = cn
        ' The status change is the first write, so a missing wn_codigo updates nothing and the
        ' routine still continues through the remaining steps.
        cmdCabec.CommandText = "update pr_cabec set cod_status=1 where codigo=@pcodigo"
        cmdCabec.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdCabec.Parameters("pcodigo").Value = wn_codigo

        Dim da As SqlDataAdapter

        Dim tbLojas As New DataTable

        Dim cmdLojas As New SqlCommand
        cmdLojas.Connection = cn
        ' Only cod_loja is needed, since each store gets the same scripts and only its code
        ' varies.
        cmdLojas.CommandText = "select cod_loja from pr_lojas where cod_cabec=@pcod_cabec"
        cmdLojas.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdLojas.Parameters("pcod_cabec").Value = wn_codigo

        Dim cmdAtualizaLoja As New SqlCommand
        cmdAtualizaLoja.Connection = cn
        ' Every queued script is inserted with deletar 0.
        cmdAtualizaLoja.CommandText = "insert into script_atualiza (loja,script,deletar) values (@ploja,@pscript,0)"
        cmdAtualizaLoja.Parameters.Add("ploja", SqlDbType.Int)
        cmdAtualizaLoja.Parameters.Add("pscript", SqlDbType.VarChar)

        Dim cmdAtualizaAtualiza As New SqlCommand
        cmdAtualizaAtualiza.Connection = cn
        ' Each store's comunica grows by 3, the same as the number of scripts queued for that
        ' store in the loop below.
        cmdAtualizaAtualiza.CommandText = "update loja set comunica=comunica+3 where codigo=@pcodigo"
        cmdAtualizaAtualiza.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Agora apaga os dados da Promoção de comunicação para garantir que não serão mandados para as lojas implantadas.
        Dim cmdApagaAtualizaCabec As New SqlCommand
        cmdApagaAtualizaCabec.Connection = cn
        ' These deletes clear the header's pending communication rows so the promotion is not sent
        ' again to stores that already received it.
        cmdApagaAtualizaCabec.CommandText = "delete from pr_cabec_atualiza where cod_pr_cabec  = @pcodigo"
        cmdApagaAtualizaCabec.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdApagaAtualizaCabec.Parameters("pcodigo").Value = wn_codigo
        '
        Dim cmdApagaAtualizaItens As New SqlCommand
        cmdApagaAtualizaItens.Connection = cn
        ' The subquery finds the items through pr_items of this header, which still exist locally
        ' because this routine only queues remote deletes and never deletes pr_itens here.
        cmdApagaAtualizaItens.CommandText = "delete from pr_itens_atualiza where cod_pr_itens in (select codigo from pr_itens where cod_cabec = @pcodigo)"
        cmdApagaAtualizaItens.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdApagaAtualizaItens.Parameters("pcodigo").Value = wn_codigo
        '
        Dim cmdApagaAtualizaModelos As New SqlCommand
        cmdApagaAtualizaModelos.Connection = cn
        cmdApagaAtualizaModelos.CommandText = "delete from pr_modelos_atualiza where cod_pr_modelos in (select codigo from pr_modelos where cod_cabec = @pcodigo)"
        cmdApagaAtualizaModelos.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdApagaAtualizaModelos.Parameters("pcodigo").Value = wn_codigo

        Dim trans As SqlTransaction
        Dim i As Integer
        '
        ' Sql de apagar o que foi feito.
        Dim wc_sql_pr_modelos As String = "delete from pr_modelos where cod_cabec=" & wn_codigo.ToString
        ' The scripts are plain text built by appending the integer code, so wn_codigo 57 yields
        ' "delete from pr_itens where cod_cabec=57"; they are stored for the stores and not run
        ' against this database.
        Dim wc_sql_pr_itens As String = "delete from pr_itens where cod_cabec=" & wn_codigo.ToString
        Dim wc_sql_pr_cabec As String = "delete from pr_cabec where codigo=" & wn_codigo.ToString
        '
        Try
            ' Same split as in the copy routine: connection failure returns early, and every
            ' command is enlisted in the one transaction.
            Rotinas.abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmdCabec.Transaction = trans
            cmdLojas.Transaction = trans
            cmdAtualizaLoja.Transaction = trans
            cmdAtualizaAtualiza.Transaction = trans
            cmdApagaAtualizaCabec.Transaction = trans
            cmdApagaAtualizaItens.Transaction = trans
            cmdApagaAtualizaModelos.Transaction = trans
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try
        '
        Try
            ' grava cabeçalho
            cmdCabec.ExecuteNonQuery()

            ' Carregar as tabelas
            da = New SqlDataAdapter(cmdLojas)
            ' The store list is read after the status update and before any _atualiza delete,
            ' inside the same transaction.
            da.Fill(tbLojas)
            '
            ' Gravar em script desta loja, que apaga o que ela recebeu antes.
            For i = 0 To tbLojas.Rows.Count - 1
                Dim rows As DataRow
                '
                rows = tbLojas.Rows(i)
                '
                cmdAtualizaLoja.Parameters("pscript").Value = wc_sql_pr_modelos
                cmdAtualizaLoja.Parameters("ploja").Value = rows("cod_loja")
                cmdAtualizaLoja.ExecuteNonQuery()
                '
                cmdAtualizaLoja.Parameters("pscript").Value = wc_sql_pr_itens
                cmdAtualizaLoja.Parameters("ploja").Value = rows("cod_loja")
                cmdAtualizaLoja.ExecuteNonQuery()
                '
                cmdAtualizaLoja.Parameters("pscript").Value = wc_sql_pr_cabec
                cmdAtualizaLoja.Parameters("ploja").Value = rows("cod_loja")
                cmdAtualizaLoja.ExecuteNonQuery()
                '
                ' Atualizar a comunicação desta Loja
                cmdAtualizaAtualiza.Parameters("pcodigo").Value = rows("cod_loja")
                ' The comunica increment is applied once per store row, right after that store's
                ' scripts.
                cmdAtualizaAtualiza.ExecuteNonQuery()
                rows = Nothing
            Next
            ' These run after the loop and only once, whatever the number of stores; with no
            ' linked stores the routine still sets the status and clears the pending rows.
            cmdApagaAtualizaCabec.ExecuteNonQuery()
            cmdApagaAtualizaItens.ExecuteNonQuery()
            cmdApagaAtualizaModelos.ExecuteNonQuery()
            ' Commit makes the status change, the queued scripts, the comunica increments and the
            ' deletes visible together; any failure before this rolls all of them back.
            trans.Commit()
            Rotinas.fechar_cn(cn)
            '
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch ex As Exception
            '
            Try
                trans.Rollback()
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
            '
        End Try
        Return tb
    End Function


    ''' <summary>
    ''' Works like frmPR_retorno_pendente on the brinde tables: status 1 on pr_cabecbrinde, delete
    ''' scripts for pr_modelosbrinde and pr_cabecbrinde per store in pr_lojasbrinde, and removal of
    ''' the pending brinde _atualiza rows. There is no item table here, so only two scripts are
    ''' queued per store.
    ''' </summary>
    Public Function frmPR_retorno_pendente_brinde(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As DataTable
        '
        Dim cn As SqlConnection
        '
        cn = New SqlConnection
        cn.ConnectionString = LordaNor.string_conexao(wn_registro)
        '
        Dim tb As New LordaNor.dsRetornoWeb.retornoDataTable

        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False
        '
        Dim cmdCabec As New SqlCommand
        cmdCabec.Connection = cn
        cmdCabec.CommandText = "update pr_cabecbrinde set cod_status=1 where codigo=@pcodigo"
        cmdCabec.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdCabec.Parameters("pcodigo").Value = wn_codigo
        '
        Dim da As SqlDataAdapter
        '
        Dim tbLojas As New DataTable
        '
        Dim cmdLojas As New SqlCommand
        cmdLojas.Connection = cn
        ' Stores are read from pr_lojasbrinde, not pr_lojas, so only stores linked to the brinde
        ' header receive scripts.
        cmdLojas.CommandText = "select cod_loja from pr_lojasbrinde where cod_cabec=@pcod_cabec"
        cmdLojas.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdLojas.Parameters("pcod_cabec").Value = wn_codigo
        '
        Dim cmdAtualizaLoja As New SqlCommand
        cmdAtualizaLoja.Connection = cn
        cmdAtualizaLoja.CommandText = "insert into script_atualiza (loja,script,deletar) values (@ploja,@pscript,0)"
        cmdAtualizaLoja.Parameters.Add("ploja", SqlDbType.Int)
        cmdAtualizaLoja.Parameters.Add("pscript", SqlDbType.VarChar)
        '
        Dim cmdAtualizaAtualiza As New SqlCommand
        cmdAtualizaAtualiza.Connection = cn
        ' Each store's comunica grows by 2, matching the two scripts queued per store in the loop
        ' below.
        cmdAtualizaAtualiza.CommandText = "update loja set comunica=comunica+2 where codigo=@pcodigo"
        cmdAtualizaAtualiza.Parameters.Add("pcodigo", SqlDbType.Int)
        '
        ' Agora apaga os dados da Promoção de comunicação para garantir que não serão mandados para as lojas implantadas.
        Dim cmdApagaAtualizaCabec As New SqlCommand
        cmdApagaAtualizaCabec.Connection = cn
        cmdApagaAtualizaCabec.CommandText = "delete from pr_cabecbrinde_atualiza where cod_pr_cabecbrinde = @pcodigo"
        cmdApagaAtualizaCabec.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdApagaAtualizaCabec.Parameters("pcodigo").Value = wn_codigo
        '
        Dim cmdApagaAtualizaModelos As New SqlCommand
        cmdApagaAtualizaModelos.Connection = cn
        ' The subquery relies on pr_modelosbrinde rows still existing locally; they remain because
        ' the model delete is only queued as text for the stores.
        cmdApagaAtualizaModelos.CommandText = "delete from pr_modelosbrinde_atualiza  where cod_pr_modelosbrinde in (select codigo from pr_modelosbrinde where cod_cabec = @pcodigo)"
        cmdApagaAtualizaModelos.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdApagaAtualizaModelos.Parameters("pcodigo").Value = wn_codigo
        '
        Dim trans As SqlTransaction
        Dim i As Integer
        '
        ' Sql de apagar o que foi feito.
        Dim wc_sql_pr_modelos As String = "delete from pr_modelosbrinde where cod_cabec=" & wn_codigo.ToString
        ' Like the non-brinde scripts these are plain text with the code appended, for example
        ' "delete from pr_cabecbrinde where codigo=57" for wn_codigo 57.
        Dim wc_sql_pr_cabec As String = "delete from pr_cabecbrinde where codigo=" & wn_codigo.ToString
        '
        Try
            Rotinas.abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmdCabec.Transaction = trans
            cmdLojas.Transaction = trans
            cmdAtualizaLoja.Transaction = trans
            cmdAtualizaAtualiza.Transaction = trans
            cmdApagaAtualizaCabec.Transaction = trans
            cmdApagaAtualizaModelos.Transaction = trans
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try
        '
        Try
            ' grava cabeçalho
            cmdCabec.ExecuteNonQuery()

            ' Carregar as tabelas
            da = New SqlDataAdapter(cmdLojas)
            da.Fill(tbLojas)
            '
            ' Gravar em script desta loja, que apaga o que ela recebeu antes.
            For i = 0 To tbLojas.Rows.Count - 1
                Dim rows As DataRow
                '
                rows = tbLojas.Rows(i)
                '
                cmdAtualizaLoja.Parameters("pscript").Value = wc_sql_pr_modelos
                cmdAtualizaLoja.Parameters("ploja").Value = rows("cod_loja")
                cmdAtualizaLoja.ExecuteNonQuery()
                '
                cmdAtualizaLoja.Parameters("pscript").Value = wc_sql_pr_cabec
                cmdAtualizaLoja.Parameters("ploja").Value = rows("cod_loja")
                cmdAtualizaLoja.ExecuteNonQuery()
                '
                ' Atualizar a comunicação desta Loja
                cmdAtualizaAtualiza.Parameters("pcodigo").Value = rows("cod_loja")
                cmdAtualizaAtualiza.ExecuteNonQuery()
                rows = Nothing
            Next
            ' The pending rows are removed once after all stores are processed, and with the
            ' loop's work they commit or roll back as one unit.
            cmdApagaAtualizaCabec.ExecuteNonQuery()
            cmdApagaAtualizaModelos.ExecuteNonQuery()
            trans.Commit()
            Rotinas.fechar_cn(cn)
            '
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch ex As Exception
            '
            Try
                ' On rollback none of the scripts or comunica increments remain, so a retry starts
                ' from the original state.
                trans.Rollback()
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
            '
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Creates a combo header and one list row per row of tbLista. tbLista must have descricao and
    ''' valorlista columns; a missing column or a Nothing table throws inside the second Try and
    ''' rolls the header back. The result row carries mensagem and vf only.
    ''' </summary>
    Public Function frmPR_CriarCombo(ByVal wn_registro As Integer, ByVal wc_descricao As String, ByVal wn_codusuario As Integer, ByVal wn_tipo As Integer, ByVal wn_qtd As Integer, ByVal wn_valor As Single, ByVal tbLista As DataTable) As DataTable
        '
        Dim cn As SqlConnection
        '
        cn = New SqlConnection
        cn.ConnectionString = LordaNor.string_conexao(wn_registro)

        Dim tb As New LordaNor.dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        Dim cmdCabec As New SqlCommand
        cmdCabec.Connection = cn
        ' The batch inserts the header and returns its identity in one round trip, and the list
        ' rows below depend on that number.
        cmdCabec.CommandText = "insert into pr_combocabec (descricao,dtcriacao,cod_usuario,cod_status,cod_tipo,qtd,valortotal) values (@pdescricao,@pdtcriacao,@pcod_usuario,@pcod_status,@pcod_tipo,@pqtd,@pvalortotal); select cast(scope_identity() as int)"
        cmdCabec.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdCabec.Parameters.Add("pdtcriacao", SqlDbType.SmallDateTime)
        cmdCabec.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdCabec.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdCabec.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdCabec.Parameters.Add("pqtd", SqlDbType.Int)
        cmdCabec.Parameters.Add("pvalortotal", SqlDbType.Decimal)

        cmdCabec.Parameters("pdescricao").Value = wc_descricao
        cmdCabec.Parameters("pdtcriacao").Value = Today
        cmdCabec.Parameters("pcod_usuario").Value = wn_codusuario
        cmdCabec.Parameters("pcod_status").Value = 1
        cmdCabec.Parameters("pcod_tipo").Value = wn_tipo
        cmdCabec.Parameters("pqtd").Value = wn_qtd
        ' wn_valor arrives as Single and is sent as a Decimal parameter, so it goes through a
        ' Single to Decimal conversion on the way.
        cmdCabec.Parameters("pvalortotal").Value = wn_valor
        '
        Dim cmdLista As New SqlCommand
        cmdLista.Connection = cn
        ' Each list row stores only the header number, the description and the list value taken
        ' from the caller's row.
        cmdLista.CommandText = "insert into pr_combolista (cod_cabec,descricao,valorlista) values (@pcod_cabec,@pdescricao,@pvalorlista)"
        cmdLista.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdLista.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdLista.Parameters.Add("pvalorlista", SqlDbType.Decimal)

        Dim trans As SqlTransaction
        Dim wn_cabecgravado As Integer = 0
        Dim i As Integer

        Try
            ' Connection and transaction are set up before any insert, and both commands are
            ' enlisted so the header and list rows share one transaction.
            Rotinas.abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmdCabec.Transaction = trans
            cmdLista.Transaction = trans
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try
        '
        Try
            ' grava cabeçalho
            ' The insert returns the combo number, which every pr_combolista row below carries.
            wn_cabecgravado = cmdCabec.ExecuteScalar
            ' Carregar as tabelas
            For i = 0 To tbLista.Rows.Count - 1
                ' An empty tbLista leaves a header with no list rows, which still commits with vf
                ' True.
                Dim rows As DataRow
                '
                rows = tbLista.Rows(i)
                ' Every list row gets the same header number. If the header insert returns 40 and
                ' tbLista has four rows, four pr_combolista rows with cod_cabec 40 are written.
                cmdLista.Parameters("pcod_cabec").Value = wn_cabecgravado
                cmdLista.Parameters("pdescricao").Value = rows("descricao")
                cmdLista.Parameters("pvalorlista").Value = rows("valorlista")
                cmdLista.ExecuteNonQuery()
                rows = Nothing
            Next
            ' Commit happens only after every list row is written, so the header never becomes
            ' visible with only part of its list.
            trans.Commit()
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch ex As Exception
            '
            Try
                ' Rollback removes the header too, so a failed call leaves no combo behind.
                trans.Rollback()
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
            '
        End Try
        Return tb
    End Function


End Module
