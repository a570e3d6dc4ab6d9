Imports System.Data.SqlClient

Partial Module WebServiceLocal


    ''' <summary>
    ''' Saves edits to one combo: the header total in pr_combocabec and the description and price of
    ''' each list row passed in tbLista, all in one transaction. Rows are matched by their own
    ''' "codigo" column, so only existing pr_combolista rows change and none are added. Returns the
    ''' one-row mensagem/vf table with vf True only after the commit.
    ''' </summary>
    Function frmPR_EditarListaCombo(ByVal wn_registro As Integer, ByVal wn_codigocabec As Integer, ByVal wn_valor As Single, ByVal tbLista As DataTable) As DataTable
        Dim cnsql As New SqlClient.SqlConnection
        cnsql.ConnectionString = string_conexao(wn_registro)

        'cria tabela de retorno
        Dim vtRetornoWeb As New dsRetornoWeb.retornoDataTable
        ' The result row starts as vf False with an empty message, so every early return reports
        ' failure unless the success path sets it to True.
        vtRetornoWeb.Rows.Add()
        vtRetornoWeb.Rows(0).Item("mensagem") = ""
        vtRetornoWeb.Rows(0).Item("vf") = False

        Dim cmSql As New SqlCommand
        cmSql.Connection = cnsql
        ' The Single wn_valor goes into a Decimal parameter, so the stored total gets the column's
        ' precision, not float rounding.
        cmSql.CommandText = "update pr_combocabec set valortotal=@pvalortotal where codigo=@pcodigo"
        cmSql.Parameters.Add("pvalortotal", SqlDbType.Decimal)
        cmSql.Parameters.Add("pcodigo", SqlDbType.Int)
        cmSql.Parameters.Item("pvalortotal").Value = wn_valor
        cmSql.Parameters.Item("pcodigo").Value = wn_codigocabec

        Dim cmItens As New SqlCommand
        cmItens.Connection = cnsql
        ' One command is prepared once and reused for every list row; only the parameter values
        ' change inside the loop.
        cmItens.CommandText = "update pr_combolista set descricao=@pdescricao,valorlista=@pvalorlista where codigo=@pcodigo"
        cmItens.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmItens.Parameters.Add("pvalorlista", SqlDbType.Decimal)
        cmItens.Parameters.Add("pcodigo", SqlDbType.Int)


        'cria instrução de banco de dados
        Dim i As Integer
        Dim trans As SqlClient.SqlTransaction

        ' Opening the connection and starting the transaction have their own Try, so a connection
        ' failure returns a fixed message without trying a rollback on a transaction that was
        ' never started.
        Try
            abrir_cnSQL(cnsql)
            trans = cnsql.BeginTransaction
            ' SqlClient rejects commands on a connection that has a pending local transaction
            ' unless their Transaction property is set, so each command is enlisted before use.
            cmSql.Transaction = trans
            cmItens.Transaction = trans
        Catch ex As Exception
            fechar_cn(cnsql)
            vtRetornoWeb.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            vtRetornoWeb.Rows(0).Item("vf") = False
            Return vtRetornoWeb
        End Try

        Try

            ' A zero total means "leave the header as it is". For example, wn_valor = 0 with three
            ' rows in tbLista runs only the three item updates, and the header's valortotal keeps
            ' its old value.
            If wn_valor <> 0 Then
                cmSql.ExecuteNonQuery()
            End If

            ' Each row of tbLista must have descricao, valorlista and codigo columns. A missing
            ' column or a bad value throws, which rolls back the header update and any earlier
            ' rows too. An empty table just commits the header change.
            For i = 0 To tbLista.Rows.Count - 1 Step 1
                Dim vrLista As DataRow = tbLista.Rows(i)
                cmItens.Parameters.Item("pdescricao").Value = vrLista.Item("descricao")
                cmItens.Parameters.Item("pvalorlista").Value = vrLista.Item("valorlista")
                cmItens.Parameters.Item("pcodigo").Value = vrLista.Item("codigo")
                cmItens.ExecuteNonQuery()
                vrLista = Nothing
            Next

            ' The commit comes only after every statement has succeeded, so the combo is never
            ' saved half-edited.
            trans.Commit()
            fechar_cn(cnsql)
            vtRetornoWeb.Rows(0).Item("mensagem") = ""
            vtRetornoWeb.Rows(0).Item("vf") = True

        Catch ex As Exception
            ' Rollback sits in its own Try because it can also fail, for example on a broken
            ' connection. In that case the generic communication message replaces the translated
            ' error.
            Try
                trans.Rollback()
                fechar_cn(cnsql)
                ' The original exception text goes through mensagem_erro_comum together with
                ' wn_registro, not straight to the caller.
                vtRetornoWeb.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                vtRetornoWeb.Rows(0).Item("vf") = False
            Catch exc As Exception
                fechar_cn(cnsql)
                vtRetornoWeb.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                vtRetornoWeb.Rows(0).Item("vf") = False
            End Try

        End Try

        Return vtRetornoWeb

    End Function

    ''' <summary>
    ''' Replaces the set of models linked to one price list of a combo. It deletes every
    ''' pr_combomodelos row for wn_codlista, then inserts one row per entry in tbListaProdutos,
    ''' inside a single transaction. If anything fails, the old set stays in place.
    ''' </summary>
    Function frmPR_EditarProdutosCombo(ByVal wn_registro As Integer, ByVal wn_codigocabec As Integer, ByVal wn_codlista As Integer, ByVal tbListaProdutos As DataTable) As DataTable
        Dim cnsql As New SqlClient.SqlConnection
        cnsql.ConnectionString = string_conexao(wn_registro)

        'cria tabela de retorno
        Dim vtRetornoWeb As New dsRetornoWeb.retornoDataTable
        vtRetornoWeb.Rows.Add()
        vtRetornoWeb.Rows(0).Item("mensagem") = ""
        vtRetornoWeb.Rows(0).Item("vf") = False

        Dim cmSql As New SqlCommand
        cmSql.Connection = cnsql
        ' The delete uses only cod_lista, so every model of this list is removed, whatever
        ' cod_cabec those rows hold.
        cmSql.CommandText = "delete from pr_combomodelos where cod_lista=@pcod_lista"
        cmSql.Parameters.Add("pcod_lista", SqlDbType.Int)
        cmSql.Parameters.Item("pcod_lista").Value = wn_codlista

        Dim cmItens As New SqlCommand
        cmItens.Connection = cnsql
        ' Every inserted row takes cod_cabec and cod_lista from the arguments. Only cod_modelo
        ' comes from the table rows.
        cmItens.CommandText = "insert into pr_combomodelos (cod_cabec,cod_lista,cod_modelo) values (@pcod_cabec,@pcod_lista,@pcod_modelo)"
        cmItens.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmItens.Parameters.Add("pcod_lista", SqlDbType.Int)
        cmItens.Parameters.Add("pcod_modelo", SqlDbType.Int)

        'cria instrução de banco de dados
        Dim i As Integer
        Dim trans As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cnsql)
            trans = cnsql.BeginTransaction
            cmSql.Transaction = trans
            cmItens.Transaction = trans
        Catch ex As Exception
            fechar_cn(cnsql)
            vtRetornoWeb.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            vtRetornoWeb.Rows(0).Item("vf") = False
            Return vtRetornoWeb
        End Try

        Try

            ' Deleting before inserting makes the result exactly the rows passed in. An empty
            ' tbListaProdutos leaves the list with no models, and a repeated cod_modelo is
            ' inserted twice unless the database refuses it.
            cmSql.ExecuteNonQuery()

            ' Each row needs a cod_modelo column. Any insert failure rolls back the delete as
            ' well.
            For i = 0 To tbListaProdutos.Rows.Count - 1 Step 1
                Dim vrLista As DataRow = tbListaProdutos.Rows(i)
                cmItens.Parameters.Item("pcod_cabec").Value = wn_codigocabec
                cmItens.Parameters.Item("pcod_lista").Value = wn_codlista
                cmItens.Parameters.Item("pcod_modelo").Value = vrLista.Item("cod_modelo")
                cmItens.ExecuteNonQuery()
                vrLista = Nothing
            Next

            ' Commit makes the delete and all the inserts visible together.
            trans.Commit()
            fechar_cn(cnsql)
            vtRetornoWeb.Rows(0).Item("mensagem") = ""
            vtRetornoWeb.Rows(0).Item("vf") = True

        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cnsql)
                vtRetornoWeb.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                vtRetornoWeb.Rows(0).Item("vf") = False
            Catch exc As Exception
                fechar_cn(cnsql)
                vtRetornoWeb.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                vtRetornoWeb.Rows(0).Item("vf") = False
            End Try

        End Try

        Return vtRetornoWeb

    End Function

    ''' <summary>
    ''' Approves a combo by setting its status to 2. It then queues the header, its price lists and
    ''' its models for every active store in the *_atualiza tables with operation 'I', and raises
    ''' each store's comunica counter once per queued item. All of this runs in one transaction.
    ''' </summary>
    Function frmPR_aprovarcombo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As DataTable
        Dim cnsql As New SqlClient.SqlConnection
        cnsql.ConnectionString = string_conexao(wn_registro)

        'cria tabela de retorno
        Dim vtRetornoWeb As New dsRetornoWeb.retornoDataTable
        vtRetornoWeb.Rows.Add()
        vtRetornoWeb.Rows(0).Item("mensagem") = ""
        vtRetornoWeb.Rows(0).Item("vf") = False

        Dim cmSql As New SqlCommand
        cmSql.Connection = cnsql
        ' The status change runs first, but it is only kept if the whole queueing loop below
        ' commits.
        cmSql.CommandText = "update pr_combocabec Set cod_status=2 where codigo=@pcodigo"
        cmSql.Parameters.Add("pcodigo", SqlDbType.Int)
        cmSql.Parameters.Item("pcodigo").Value = wn_codigo

        Dim cmLoja As SqlCommand
        Dim dtLoja As New DataTable
        Dim raLoja As SqlDataAdapter

        cmLoja = New SqlCommand
        cmLoja.Connection = cnsql
        ' Only stores with ativo=1 are queued. Inactive stores get neither queue rows nor comunica
        ' increments.
        cmLoja.CommandText = "select codigo from loja where ativo=1"

        Dim dtListaPreco As New DataTable
        Dim cmList As New SqlCommand
        cmList.Connection = cnsql
        cmList.CommandText = "Select codigo from pr_combolista where cod_cabec=@pcod_cabec"
        cmList.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmList.Parameters.Item("pcod_cabec").Value = wn_codigo

        Dim dtItens As New DataTable
        Dim cmItens As New SqlCommand
        cmItens.Connection = cnsql
        cmItens.CommandText = "Select codigo from pr_combomodelos where cod_cabec=@pcod_cabec"
        cmItens.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmItens.Parameters.Item("pcod_cabec").Value = wn_codigo

        Dim cmVinculo As New SqlCommand
        cmVinculo.Connection = cnsql
        ' IF NOT EXISTS keeps one pending row per store and header, so approving the same combo
        ' twice adds no duplicate queue rows.
        cmVinculo.CommandText = "IF not EXISTS (SELECT * FROM pr_combocabec_atualiza WHERE cod_pr_cabec=@pcod_pr_cabec and loja=@ploja) insert into pr_combocabec_atualiza (loja,cod_pr_cabec,operacao) values (@ploja,@pcod_pr_cabec,'I')"
        cmVinculo.Parameters.Add("ploja", System.Data.SqlDbType.Int)
        cmVinculo.Parameters.Add("pcod_pr_cabec", System.Data.SqlDbType.Int)

        Dim cmVinculoLista As New SqlCommand
        cmVinculoLista.Connection = cnsql
        cmVinculoLista.CommandText = "IF not EXISTS (SELECT * FROM pr_combolista_atualiza WHERE cod_pr_lista=@pcod_pr_lista and loja=@ploja) insert into pr_combolista_atualiza (loja,cod_pr_lista,operacao) values (@ploja,@pcod_pr_lista,'I')"
        cmVinculoLista.Parameters.Add("ploja", System.Data.SqlDbType.Int)
        cmVinculoLista.Parameters.Add("pcod_pr_lista", System.Data.SqlDbType.Int)

        Dim cmVinculoItens As New SqlCommand
        cmVinculoItens.Connection = cnsql
        cmVinculoItens.CommandText = "IF not EXISTS (SELECT * FROM pr_combomodelos_atualiza WHERE cod_pr_modelos=@pcod_pr_modelos and loja=@ploja) insert into pr_combomodelos_atualiza (loja,cod_pr_modelos,operacao) values (@ploja,@pcod_pr_modelos,'I')"
        cmVinculoItens.Parameters.Add("ploja", System.Data.SqlDbType.Int)
        cmVinculoItens.Parameters.Add("pcod_pr_modelos", System.Data.SqlDbType.Int)

        Dim cmComunica As New SqlCommand
        cmComunica.Connection = cnsql
        ' comunica is incremented even when the IF NOT EXISTS above inserts nothing, so
        ' re-approving still raises the counter.
        cmComunica.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmComunica.Parameters.Add("pcodigo", System.Data.SqlDbType.Int)


        'cria instrução de banco de dados
        Dim trans As SqlClient.SqlTransaction
        Dim i As Integer
        Dim j As Integer

        Try
            abrir_cnSQL(cnsql)
            trans = cnsql.BeginTransaction
            ' The lookup commands also need the transaction, because SqlDataAdapter.Fill runs them
            ' on the same connection, which holds an open transaction.
            cmSql.Transaction = trans
            cmLoja.Transaction = trans
            cmList.Transaction = trans
            cmItens.Transaction = trans
            cmVinculo.Transaction = trans
            cmVinculoLista.Transaction = trans
            cmVinculoItens.Transaction = trans
            cmComunica.Transaction = trans
        Catch ex As Exception
            fechar_cn(cnsql)
            vtRetornoWeb.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            vtRetornoWeb.Rows(0).Item("vf") = False
            Return vtRetornoWeb
        End Try

        Try

            ' The three lookups below read inside the same transaction, after the status update.
            cmSql.ExecuteNonQuery()

            ' One adapter variable is reused for three lookups. Since the connection is already
            ' open, Fill leaves it open for the commands that follow.
            raLoja = New SqlDataAdapter(cmLoja)
            raLoja.Fill(dtLoja)

            raLoja = New SqlDataAdapter(cmList)
            raLoja.Fill(dtListaPreco)

            raLoja = New SqlDataAdapter(cmItens)
            raLoja.Fill(dtItens)

            ' Per store, the loop queues the header once, each list once and each model once. For
            ' example, 2 active stores, 3 lists and 4 models give comunica +8 per store and 16
            ' increment statements in total.
            For i = 0 To dtLoja.Rows.Count - 1 Step 1

                Dim vrLoja As DataRow = dtLoja.Rows(i)

                cmVinculo.Parameters.Item("ploja").Value = vrLoja.Item("codigo")
                cmVinculo.Parameters.Item("pcod_pr_cabec").Value = wn_codigo
                cmVinculo.ExecuteNonQuery()

                cmComunica.Parameters.Item("pcodigo").Value = vrLoja.Item("codigo")
                ' One increment per queued item ties the counter to how many rows were queued for
                ' that store.
                cmComunica.ExecuteNonQuery()

                For j = 0 To dtListaPreco.Rows.Count - 1 Step 1
                    cmVinculoLista.Parameters.Item("ploja").Value = vrLoja.Item("codigo")
                    cmVinculoLista.Parameters.Item("pcod_pr_lista").Value = dtListaPreco.Rows(j).Item("codigo")
                    cmVinculoLista.ExecuteNonQuery()

                    cmComunica.Parameters.Item("pcodigo").Value = vrLoja.Item("codigo")
                    cmComunica.ExecuteNonQuery()
                Next

                For j = 0 To dtItens.Rows.Count - 1 Step 1

                    cmVinculoItens.Parameters.Item("ploja").Value = vrLoja.Item("codigo")
                    cmVinculoItens.Parameters.Item("pcod_pr_modelos").Value = dtItens.Rows(j).Item("codigo")
                    cmVinculoItens.ExecuteNonQuery()

                    cmComunica.Parameters.Item("pcodigo").Value = vrLoja.Item("codigo")
                    cmComunica.ExecuteNonQuery()
                Next

                vrLoja = Nothing
            Next

            ' Any failure in any store's queueing rolls back everything, including the status
            ' change to 2.
            trans.Commit()
            fechar_cn(cnsql)
            vtRetornoWeb.Rows(0).Item("mensagem") = ""
            vtRetornoWeb.Rows(0).Item("vf") = True

        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cnsql)
                vtRetornoWeb.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                vtRetornoWeb.Rows(0).Item("vf") = False
            Catch exc As Exception
                fechar_cn(cnsql)
                vtRetornoWeb.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                vtRetornoWeb.Rows(0).Item("vf") = False
            End Try

        End Try

        Return vtRetornoWeb

    End Function

    ''' <summary>
    ''' Sets a combo's status to wn_codstatus. For every active store it queues three delete scripts
    ''' with comunica +3, then removes every pending *_atualiza row for this combo. The local combo
    ''' rows are only updated, never deleted here.
    ''' </summary>
    Function frmPR_retorno_pendente_cancelado_combo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_codstatus As Integer) As DataTable
        Dim cnsql As New SqlClient.SqlConnection
        cnsql.ConnectionString = string_conexao(wn_registro)

        'cria tabela de retorno
        Dim vtRetornoWeb As New dsRetornoWeb.retornoDataTable
        vtRetornoWeb.Rows.Add()
        vtRetornoWeb.Rows(0).Item("mensagem") = ""
        vtRetornoWeb.Rows(0).Item("vf") = False

        Dim cmSql As New SqlCommand
        cmSql.Connection = cnsql
        cmSql.CommandText = "update pr_combocabec set cod_status=@pcod_status where codigo=@pcodigo"
        cmSql.Parameters.Add("pcod_status", System.Data.SqlDbType.Int)
        cmSql.Parameters.Add("pcodigo", System.Data.SqlDbType.Int)
        cmSql.Parameters.Item("pcod_status").Value = wn_codstatus
        cmSql.Parameters.Item("pcodigo").Value = wn_codigo

        Dim cmLoja As SqlCommand
        Dim dtLoja As New DataTable
        Dim raLoja As SqlDataAdapter

        cmLoja = New SqlCommand
        cmLoja.Connection = cnsql
        cmLoja.CommandText = "select codigo as cod_loja from loja where ativo=1"

        Dim cmScript As New SqlCommand
        cmScript.Connection = cnsql
        ' Each queued script is stored with deletar=0 for one store. One insert is made per script
        ' per store.
        cmScript.CommandText = "insert into script_atualiza (loja,script,deletar) values (@ploja,@pscript,0)"
        cmScript.Parameters.Add("ploja", System.Data.SqlDbType.Int)
        cmScript.Parameters.Add("pscript", System.Data.SqlDbType.VarChar)

        Dim cmComunica As New SqlCommand
        cmComunica.Connection = cnsql
        ' The +3 matches the three scripts inserted per store below.
        cmComunica.CommandText = "update loja set comunica=comunica+3 where codigo=@pcodigo"
        cmComunica.Parameters.Add("pcodigo", System.Data.SqlDbType.Int)

        Dim cmVinculo As New SqlCommand
        cmVinculo.Connection = cnsql
        ' These deletes drop every pending queue row for this combo across all stores, active or
        ' not, whatever its operation.
        cmVinculo.CommandText = "delete from pr_combocabec_atualiza where cod_pr_cabec  = @pcodigo"
        cmVinculo.Parameters.Add("pcodigo", System.Data.SqlDbType.Int)
        cmVinculo.Parameters.Item("pcodigo").Value = wn_codigo

        Dim cmVinculoLista As New SqlCommand
        cmVinculoLista.Connection = cnsql
        cmVinculoLista.CommandText = "delete from pr_combolista_atualiza where cod_pr_lista in (select codigo from pr_combolista where cod_cabec = @pcodigo)"
        cmVinculoLista.Parameters.Add("pcodigo", System.Data.SqlDbType.Int)
        cmVinculoLista.Parameters.Item("pcodigo").Value = wn_codigo

        Dim cmVinculoItens As New SqlCommand
        cmVinculoItens.Connection = cnsql
        cmVinculoItens.CommandText = "delete from pr_combomodelos_atualiza where cod_pr_modelos in (select codigo from pr_combomodelos where cod_cabec = @pcodigo)"
        cmVinculoItens.Parameters.Add("pcodigo", System.Data.SqlDbType.Int)
        cmVinculoItens.Parameters.Item("pcodigo").Value = wn_codigo

        'cria instrução de banco de dados
        Dim trans As SqlClient.SqlTransaction
        ' The scripts embed wn_codigo as text. For example, wn_codigo = 15 gives "delete from
        ' pr_combomodelos where cod_cabec=15". Since it is an Integer, only digits and a possible
        ' minus sign go into the text.
        Dim strScriptModelos As String = "delete from pr_combomodelos where cod_cabec=" + wn_codigo.ToString
        Dim strScriptLista As String = "delete from pr_combolista where cod_cabec=" + wn_codigo.ToString
        Dim strScriptCabec As String = "delete from pr_combocabec where codigo=" + wn_codigo.ToString
        Dim i As Integer

        Try
            abrir_cnSQL(cnsql)
            trans = cnsql.BeginTransaction
            cmSql.Transaction = trans
            cmLoja.Transaction = trans
            cmScript.Transaction = trans
            cmComunica.Transaction = trans
            cmVinculo.Transaction = trans
            cmVinculoLista.Transaction = trans
            cmVinculoItens.Transaction = trans
        Catch ex As Exception
            fechar_cn(cnsql)
            vtRetornoWeb.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            vtRetornoWeb.Rows(0).Item("vf") = False
            Return vtRetornoWeb
        End Try

        Try

            ' The status update comes before the store loop, so a failure anywhere later also
            ' undoes the status change.
            cmSql.ExecuteNonQuery()

            raLoja = New SqlDataAdapter(cmLoja)
            raLoja.Fill(dtLoja)

            ' This query aliases codigo as cod_loja, so the rows are read through "cod_loja" here,
            ' unlike in frmPR_aprovarcombo.
            For i = 0 To dtLoja.Rows.Count - 1 Step 1

                Dim vrLoja As DataRow = dtLoja.Rows(i)

                ' The scripts are queued as models, then lists, then header, so rows that point at
                ' the header through cod_cabec are deleted before the header itself.
                cmScript.Parameters.Item("pscript").Value = strScriptModelos
                cmScript.Parameters.Item("ploja").Value = vrLoja.Item("cod_loja")
                cmScript.ExecuteNonQuery()

                cmScript.Parameters.Item("pscript").Value = strScriptLista
                cmScript.Parameters.Item("ploja").Value = vrLoja.Item("cod_loja")
                cmScript.ExecuteNonQuery()

                cmScript.Parameters.Item("pscript").Value = strScriptCabec
                cmScript.Parameters.Item("ploja").Value = vrLoja.Item("cod_loja")
                cmScript.ExecuteNonQuery()

                ' One +3 per store follows its three script inserts. For example, 4 active stores
                ' give 12 scripts and four increments of 3.
                cmComunica.Parameters.Item("pcodigo").Value = vrLoja.Item("cod_loja")
                cmComunica.ExecuteNonQuery()

                vrLoja = Nothing
            Next

            ' The queue deletes run after the loop. Their subselects still find this combo's lists
            ' and models because this method never deletes the local rows.
            cmVinculo.ExecuteNonQuery()
            cmVinculoLista.ExecuteNonQuery()
            cmVinculoItens.ExecuteNonQuery()

            trans.Commit()
            fechar_cn(cnsql)
            vtRetornoWeb.Rows(0).Item("mensagem") = ""
            vtRetornoWeb.Rows(0).Item("vf") = True

        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cnsql)
                vtRetornoWeb.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                vtRetornoWeb.Rows(0).Item("vf") = False
            Catch exc As Exception
                fechar_cn(cnsql)
                vtRetornoWeb.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                vtRetornoWeb.Rows(0).Item("vf") = False
            End Try

        End Try

        Return vtRetornoWeb

    End Function

#Region "carrega_cadastro_padrao"
    ''' <summary>
    ''' Reads every column of one table filtered by wc_campo = wc_valor and sorted by wc_ordem. The
    ''' table, column and sort texts are placed into the SQL as given. Only the value is a VarChar
    ''' parameter.
    ''' </summary>
    Function carrega_cadastro_padrao_string(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wc_valor As String) As DataTable
        Dim cnsql As New SqlClient.SqlConnection
        cnsql.ConnectionString = string_conexao(wn_registro)
        Dim retorno As New DataTable("retorno")
        Dim ra As SqlDataAdapter

        Dim cmSql As New SqlCommand
        cmSql.Connection = cnsql
        ' With table "loja", column "codigo" and order "codigo", the text becomes "select * from
        ' loja where codigo=@pvalor order by codigo". An empty wc_ordem leaves a bare "order by",
        ' which fails.
        cmSql.CommandText = "select * from " & wc_nometabela & " where " & wc_campo & "=@pvalor" & " order by " & wc_ordem
        cmSql.Parameters.Add("pvalor", SqlDbType.VarChar)
        cmSql.Parameters.Item("pvalor").Value = wc_valor

        Try
            ra = New SqlDataAdapter(cmSql)
            ra.Fill(retorno)
        Catch ex As Exception
            ' On any error the columns are cleared, so the caller gets an empty table with no
            ' columns rather than an exception.
            retorno.Columns.Clear()
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Like carrega_cadastro_padrao_string, but with no filter. Fill opens and closes the
    ''' connection itself because it is passed in closed.
    ''' </summary>
    Function carrega_cadastro_padrao(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_ordem As String) As DataTable
        Dim cnsql As New SqlClient.SqlConnection
        cnsql.ConnectionString = string_conexao(wn_registro)
        Dim retorno As New DataTable("retorno")
        Dim ra As SqlDataAdapter

        Dim cmSql As New SqlCommand
        cmSql.Connection = cnsql
        cmSql.CommandText = "select * from " & wc_nometabela & " order by " & wc_ordem

        Try
            ra = New SqlDataAdapter(cmSql)
            ra.Fill(retorno)
        Catch ex As Exception
            retorno.Columns.Clear()
        End Try

        Return retorno

    End Function
    ''' <summary>
    ''' Builds "select wc_campos from wc_nometabela", then adds an optional where and up to two sort
    ''' keys. Empty strings drop their clause.
    ''' </summary>
    Function carrega_cadastro_padrao_2order(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem As String, ByVal wc_ordem2 As String, ByVal wc_where As String) As DataTable
        Dim cnsql As New SqlClient.SqlConnection
        cnsql.ConnectionString = string_conexao(wn_registro)
        Dim retorno As New DataTable("retorno")
        Dim ra As SqlDataAdapter

        Dim cmSql As New SqlCommand
        cmSql.Connection = cnsql

        ' Where, order and second order are each wrapped only when non-empty. For example, campos
        ' "codigo,nome", table "loja", where "ativo=1", order "nome" and order2 "codigo" give
        ' "select codigo,nome from loja where ativo=1  order by nome,codigo".
        If wc_where <> "" Then
            wc_where = " where " & wc_where & " "
        End If

        If wc_ordem <> "" Then
            wc_ordem = " order by " & wc_ordem
        End If

        ' wc_ordem2 only ever becomes ",x", so it is a second sort key and needs wc_ordem to be
        ' non-empty to form valid SQL.
        If wc_ordem2 <> "" Then
            wc_ordem2 = "," + wc_ordem2
        End If

        ' Invalid combinations are not checked here. They fail in Fill and come back as a table
        ' with no columns.
        cmSql.CommandText = "select " + wc_campos + " from " & wc_nometabela & wc_where & wc_ordem & wc_ordem2

        Try
            ra = New SqlDataAdapter(cmSql)
            ra.Fill(retorno)
        Catch ex As Exception
            retorno.Columns.Clear()
        End Try

        Return retorno

    End Function
    ''' <summary>
    ''' Same as carrega_cadastro_padrao_string except the filter value is sent as an Int parameter.
    ''' </summary>
    Function carrega_cadastro_padrao_int(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wn_valor As Integer) As DataTable
        Dim cnsql As New SqlClient.SqlConnection
        cnsql.ConnectionString = string_conexao(wn_registro)
        Dim retorno As New DataTable("retorno")
        Dim ra As SqlDataAdapter

        Dim cmSql As New SqlCommand
        cmSql.Connection = cnsql
        cmSql.CommandText = "select * from " & wc_nometabela & " where " & wc_campo & "=@pvalor" & " order by " & wc_ordem
        cmSql.Parameters.Add("pvalor", SqlDbType.Int)
        cmSql.Parameters.Item("pvalor").Value = wn_valor

        Try
            ra = New SqlDataAdapter(cmSql)
            ra.Fill(retorno)
        Catch ex As Exception
            retorno.Columns.Clear()
        End Try

        Return retorno

    End Function
    ''' <summary>
    ''' Combines the column list and two sort keys of carrega_cadastro_padrao_2order with a
    ''' mandatory Int filter on wc_campo.
    ''' </summary>
    Function carrega_cadastro_padrao_int_2order(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem As String, ByVal wc_ordem2 As String, ByVal wc_campo As String, ByVal wn_valor As Integer) As DataTable
        Dim cnsql As New SqlClient.SqlConnection
        cnsql.ConnectionString = string_conexao(wn_registro)
        Dim retorno As New DataTable("retorno")
        Dim ra As SqlDataAdapter

        Dim cmSql As New SqlCommand
        cmSql.Connection = cnsql

        If wc_ordem <> "" Then
            wc_ordem = " order by " & wc_ordem
        End If

        If wc_ordem2 <> "" Then
            wc_ordem2 = "," + wc_ordem2
        End If

        ' For example, campos "*", table "pr_combolista", order "codigo", order2 empty, campo
        ' "cod_cabec" and value 7 give "select * from pr_combolista where cod_cabec=@pvalor  order
        ' by codigo" with @pvalor = 7.
        cmSql.CommandText = "select " + wc_campos + " from " & wc_nometabela & " where " & wc_campo & "=@pvalor " & wc_ordem & wc_ordem2
        cmSql.Parameters.Add("pvalor", SqlDbType.Int)
        cmSql.Parameters.Item("pvalor").Value = wn_valor

        Try
            ra = New SqlDataAdapter(cmSql)
            ra.Fill(retorno)
        Catch ex As Exception
            retorno.Columns.Clear()
        End Try

        Return retorno

    End Function

#End Region

End Module
