' Reads and writes the marketplace fulfilment stock tables through ADO.NET commands, each function
' opening its own connection from string_conexao for the given registry. One function rebuilds or
' schedules the automatic stock queue and another writes counted stock back per account. Both run
' inside a single transaction and report the outcome rather than throwing. The rest are read-only
' queries that fill DataTables or DataSets for screens: stock totals per model, a per-model grid
' of colours, sizes and accounts, a movement statement over a date range, and the transfers that
' touch a model. On failure, the read functions return the table or dataset with its columns or
' tables cleared, and callers must check for that instead of catching an exception.
Partial Module WebServiceLocal

    ''' <summary>
    ''' Picks one of four actions from the flags. It can clear the schedule, set the schedule date,
    ''' rebuild the whole queue, or append one model's products. The action runs inside a
    ''' transaction, and the function returns True only if the commit succeeds.
    ''' </summary>
    Public Function frmMP_CriarFilaEstoqueTotal(ByVal wn_registro As Integer, ByVal wl_soagendar As Boolean, ByVal wd_data As Date, ByVal wl_cancelar As Boolean, ByVal wn_codmodelo As Integer) As Boolean
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim cm1 As New SqlClient.SqlCommand
        cm1.Connection = cn
        ' Empties the whole queue. Only the full rebuild (wn_codmodelo = 0) runs it.
        cm1.CommandText = "delete from mp_autofilaestoque"
        Dim cm2 As New SqlClient.SqlCommand
        cm2.Connection = cn
        ' Queues every product whose colour has a row in mp_modelo_cor. Products with no such link
        ' are left out by the inner join.
        cm2.CommandText = "insert into mp_autofilaestoque (cod_produto) select produto.codigo from produto inner join mp_modelo_cor on produto.cod_modelocor=mp_modelo_cor.cod_modelocor"
        Dim cm2unico As New SqlClient.SqlCommand
        cm2unico.Connection = cn
        ' Appends only the products of one marketplace model and does not delete first, so rows
        ' already in the queue stay there.
        cm2unico.CommandText = "insert into mp_autofilaestoque (cod_produto) select produto.codigo from produto inner join mp_modelo_cor on produto.cod_modelocor=mp_modelo_cor.cod_modelocor where cod_modelomp=@pcod_modelomp"
        cm2unico.Parameters.Add("pcod_modelomp", SqlDbType.Int)
        cm2unico.Parameters("pcod_modelomp").Value = wn_codmodelo
        Dim cm3 As New SqlClient.SqlCommand
        cm3.Connection = cn
        ' Clears the scheduled run. It is the whole cancel action and also the last step of a full
        ' rebuild.
        cm3.CommandText = "update mp_parametros set programa_atualizacao=null"
        Dim cm3AGENDAR As New SqlClient.SqlCommand
        cm3AGENDAR.Connection = cn
        cm3AGENDAR.CommandText = "update mp_parametros set programa_atualizacao=@pdata"
        cm3AGENDAR.Parameters.Add("pdata", SqlDbType.DateTime)
        cm3AGENDAR.Parameters("pdata").Value = wd_data
        Dim transaction As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cn)
            ' Each command must be given the transaction explicitly, because SqlClient refuses to
            ' execute a command on a connection that has a pending transaction unless the command
            ' is enlisted in it.
            transaction = cn.BeginTransaction
            cm1.Transaction = transaction
            cm2.Transaction = transaction
            cm2unico.Transaction = transaction
            cm3.Transaction = transaction
            cm3AGENDAR.Transaction = transaction
        Catch ex As Exception
            fechar_cn(cn)
            Return False
        End Try
        Try
            ' The flags are checked in order. wl_cancelar wins over wl_soagendar, and wd_data is
            ' only used when scheduling. For example, cancelar=False, soagendar=False,
            ' codmodelo=12 appends model 12's products and leaves the schedule unchanged.
            If wl_cancelar Then
                cm3.ExecuteNonQuery()
            Else
                If wl_soagendar Then
                    cm3AGENDAR.ExecuteNonQuery()
                Else
                    If wn_codmodelo = 0 Then
                        cm1.ExecuteNonQuery()
                        cm2.ExecuteNonQuery()
                        cm3.ExecuteNonQuery()
                    Else
                        cm2unico.ExecuteNonQuery()
                    End If
                End If
            End If
            '=== FINALIZANDO CONEXÃO
            transaction.Commit()
            fechar_cn(cn)
            Return True
        Catch ex As Exception
            transaction.Rollback()
            fechar_cn(cn)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns one row per model with total_estoque. With wn_conta = 0 the total is summed over
    ''' every fulfilment account in one query. Otherwise the skeleton rows are built with zero
    ''' totals and then overwritten with that account's sums.
    ''' </summary>
    Public Function frmMP_ConsultarEstoqueFull(ByVal wn_registro As Integer, ByVal wn_conta As Integer, ByVal wn_marca As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tbretorno As New DataTable("retorno")
        Dim tbaux As New DataTable("aux")
        Dim strwhere As String = ""
        Dim jazendoupara As String = ""
        ' strwhere starts empty, so only the first branch can run here. The function still builds
        ' the clause as a list so more filters can be appended with "and".
        If wn_marca <> 0 Then
            If strwhere = "" Then
                strwhere = " modelo.cod_marca=@pcod_marca "
            Else
                strwhere = strwhere & " and modelo.cod_marca=@pcod_marca "
            End If
        End If
        If strwhere <> "" Then
            strwhere = " where " & strwhere
        End If
        Dim da As SqlClient.SqlDataAdapter
        Dim cmsql As New SqlClient.SqlCommand
        cmsql.Connection = cn
        ' The left join plus isnull gives models that have products but no estoquefull rows a
        ' total of 0. The inner join to produto drops models that have no products at all.
        cmsql.CommandText = "select isnull(sum(estoquefull.qtde),0) as total_estoque,mp_modelo.produtomp,modelo.descricao,modelo.cod_marca,modelo.cod_genero,modelo.cod_categoria,mp_modelo.codigo as codigo_modelomp, modelo.codigo as codigo_modelo from modelo " & _
                                       "inner join mp_modelo on mp_modelo.cod_modelo=modelo.codigo " & _
                                       "inner join modelo_cor on modelo_cor.cod_modelo=modelo.codigo " & _
                                       "inner join produto on produto.cod_modelocor=modelo_cor.codigo " & _
                                       "inner join marca on modelo.cod_marca=marca.codigo " & _
                                       " left join estoquefull on produto.codigo=estoquefull.cod_produto " & _
                                       strwhere & "group by mp_modelo.produtomp, modelo.descricao, modelo.cod_marca, modelo.cod_genero, modelo.cod_categoria, mp_modelo.codigo, modelo.codigo order by mp_modelo.produtomp"
        If wn_marca <> 0 Then
            cmsql.Parameters.Add("pcod_marca", SqlDbType.Int)
            cmsql.Parameters("pcod_marca").Value = wn_marca
        End If
        Dim cmsqlconta As New SqlClient.SqlCommand 'esta consulta apress apenas para criar os campos
        cmsqlconta.Connection = cn
        ' Same joins, filter and grouping as cmsql, so the row set and column names match. This
        ' keeps the later lookup by codigo_modelo consistent with the all-accounts path.
        cmsqlconta.CommandText = "select cast(0 as int) as total_estoque,mp_modelo.produtomp,modelo.descricao,modelo.cod_marca,modelo.cod_genero,modelo.cod_categoria,mp_modelo.codigo as codigo_modelomp, modelo.codigo as codigo_modelo from modelo " & _
                                       "inner join mp_modelo on mp_modelo.cod_modelo=modelo.codigo " & _
                                       "inner join modelo_cor on modelo_cor.cod_modelo=modelo.codigo " & _
                                       "inner join produto on produto.cod_modelocor=modelo_cor.codigo " & _
                                       "inner join marca on modelo.cod_marca=marca.codigo " & _
                                       " left join estoquefull on produto.codigo=estoquefull.cod_produto " & _
                                       strwhere & "group by mp_modelo.produtomp, modelo.descricao, modelo.cod_marca, modelo.cod_genero, modelo.cod_categoria, mp_modelo.codigo, modelo.codigo order by mp_modelo.produtomp"
        If wn_marca <> 0 Then
            cmsqlconta.Parameters.Add("pcod_marca", SqlDbType.Int)
            cmsqlconta.Parameters("pcod_marca").Value = wn_marca
        End If

        ' strwhere already carries its own " where ", so with a brand filter of 3 the result is "
        ' where  modelo.cod_marca=@pcod_marca  and estoquefull.cod_contafull=@pcod_contafull ".
        ' Without a brand it is just the account clause.
        If strwhere = "" Then
            jazendoupara = " where estoquefull.cod_contafull=@pcod_contafull "
        Else
            jazendoupara = strwhere & " and estoquefull.cod_contafull=@pcod_contafull "
        End If
        Dim cmsql2 As New SqlClient.SqlCommand
        cmsql2.Connection = cn
        ' Groups on estoquefull.cod_modelo, so the total comes from the model code stored on the
        ' stock row, not from the product joins used by the skeleton. Models with no stock in this
        ' account produce no row.
        cmsql2.CommandText = "select isnull(sum(estoquefull.qtde),0) as total_estoque,estoquefull.cod_modelo from estoquefull inner join modelo on estoquefull.cod_modelo=modelo.codigo " & jazendoupara & "group by estoquefull.cod_modelo"
        cmsql2.Parameters.Add("pcod_contafull", SqlDbType.Int)
        cmsql2.Parameters("pcod_contafull").Value = wn_conta
        If wn_marca <> 0 Then
            cmsql2.Parameters.Add("pcod_marca", SqlDbType.Int)
            cmsql2.Parameters("pcod_marca").Value = wn_marca
        End If
        Try
            ' Fill opens and closes the closed connection on its own, so no explicit open is
            ' needed here.
            If wn_conta = 0 Then 'consultar tudo
                da = New SqlClient.SqlDataAdapter(cmsql)
                da.Fill(tbretorno)
            Else 'consultar apenas uma conta espcífica
                da = New SqlClient.SqlDataAdapter(cmsqlconta)
                da.Fill(tbretorno)
                da = New SqlClient.SqlDataAdapter(cmsql2)
                da.Fill(tbaux)
                ' Nested scan that copies each account total onto the first skeleton row with the
                ' same model code. Skeleton rows with no match keep 0, and totals for models
                ' absent from the skeleton are dropped.
                For c As Integer = 0 To tbaux.Rows.Count - 1
                    For cc As Integer = 0 To tbretorno.Rows.Count - 1
                        If tbaux.Rows(c)("cod_modelo") = tbretorno.Rows(cc)("codigo_modelo") Then
                            tbretorno.Rows(cc)("total_estoque") = tbaux.Rows(c)("total_estoque")
                            Exit For
                        End If
                    Next
                Next
                ' Marks the edited totals as unchanged, so the returned table carries no pending
                ' modifications.
                tbretorno.AcceptChanges()
            End If
        Catch ex As Exception
            ' The caller recognises failure by a table with no columns.
            tbretorno.Columns.Clear()
        End Try
        Return tbretorno
    End Function

    ''' <summary>
    ''' Fills the typed dsEstoqueFull with four tables for one model: accounts, the model's colours,
    ''' the available sizes, and stock rows per product and account.
    ''' </summary>
    Public Function consultar_estoque_fulfillment(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer) As DataSet
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New dsEstoqueFull
        Try
            Dim cmsql1 As New SqlClient.SqlCommand 'aqui consulta os tamanhos
            cmsql1.Connection = cn
            ' The size list comes from a single colour's products, in tamanho.ordem order. Sizes
            ' that exist only on other colours do not appear.
            cmsql1.CommandText = "select tamanho.codigo,tamanho.descricao from produto inner join tamanho on produto.cod_tamanho=tamanho.codigo where produto.cod_modelocor=@pcod_modelocor order by tamanho.ordem"
            cmsql1.Parameters.Add("pcod_modelocor", SqlDbType.Int)

            Dim cmsql2 As New SqlClient.SqlCommand
            cmsql2.Connection = cn
            ' Lists every fulfilment account with its channel description as fantasia, independent
            ' of the model.
            cmsql2.CommandText = "select mp_contafull.codigo,mp_contacanal.descricao as fantasia from mp_contafull inner join mp_contacanal on mp_contafull.cod_contacanal=mp_contacanal.codigo order by mp_contacanal.descricao"
            Dim cm3 As New SqlClient.SqlCommand
            cm3.Connection = cn
            cm3.CommandText = "select modelo_cor.cor_aux,modelo_cor.codigo as cod_modelocor from modelo_cor where cod_modelo=@pcod_modelo order by modelo_cor.cor_aux"
            cm3.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cm3.Parameters("pcod_modelo").Value = wn_codigomodelo


            Dim cm4 As New SqlClient.SqlCommand
            cm4.Connection = cn
            ' Covers every account, with cod_contafull renamed to cod_loja so it matches the loja
            ' table.
            cm4.CommandText = "select estoquefull.qtde,tamanho.codigo,cod_contafull as cod_loja,cod_modelocor,produto.codigo as cod_produto from estoquefull inner join produto on estoquefull.cod_produto=produto.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo where estoquefull.cod_modelo=@pcod_modelo order by tamanho.ordem"
            cm4.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cm4.Parameters("pcod_modelo").Value = wn_codigomodelo

            ' The order matters: modelo_cor must be filled before cmsql1 can take its colour code.
            Dim cmdap As New SqlClient.SqlDataAdapter(cmsql2)
            cmdap.Fill(ds.loja)
            cmdap = New SqlClient.SqlDataAdapter(cm3)
            cmdap.Fill(ds.modelo_cor)
            ' Uses the first colour by cor_aux. With no colours the size query runs with 0.
            If ds.modelo_cor.Rows.Count <> 0 Then
                cmsql1.Parameters("pcod_modelocor").Value = ds.modelo_cor.Rows(0)("cod_modelocor")
            Else
                cmsql1.Parameters("pcod_modelocor").Value = 0
            End If
            cmdap = New SqlClient.SqlDataAdapter(cmsql1)
            cmdap.Fill(ds.tamanhos_disponiveis)
            cmdap = New SqlClient.SqlDataAdapter(cm4)
            cmdap.Fill(ds.estoque_por_modelocor_loja)
        Catch ex As Exception
            ' A failure returns the dataset with all its tables removed rather than partly filled.
            ds.Tables.Clear()
        End Try
        Return ds
    End Function

    ''' <summary>
    ''' Writes counted stock for one fulfilment account. Each row of tbDiferencas must supply
    ''' cod_produto, cod_modelo, qtde (the new absolute quantity) and qtdeantiga (the previous one).
    ''' Each row sets estoquefull to qtde and logs the signed difference in estoqueccfull, all in
    ''' one transaction.
    ''' </summary>
    Public Function frmMP_EfetivarLancarEstoqueFull(wn_registro As Integer, wn_contafull As Integer, tbDiferencas As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        ' The result is a single row: vf is True only after a successful commit, and mensagem
        ' carries the error text otherwise.
        Dim tbr As New dsRetornoWeb.retornoDataTable
        tbr.Rows.Add()
        tbr.Rows(0)("mensagem") = ""
        tbr.Rows(0)("vf") = False
        Dim controle As Integer
        Dim l_incluir As Boolean = True
        Dim n_codigo As Integer = 0
        Dim cm_consultar As New SqlClient.SqlCommand
        cm_consultar.Connection = cn
        ' Finds the existing stock row for this account and product. Its presence decides between
        ' update and insert.
        cm_consultar.CommandText = "select codigo from estoquefull where cod_contafull=@pcod_contafull and cod_produto=@pcod_produto"
        cm_consultar.Parameters.Add("pcod_contafull", SqlDbType.Int)
        cm_consultar.Parameters.Add("pcod_produto", SqlDbType.Int)
        Dim drconsulta As SqlClient.SqlDataReader

        Dim cm_update As New SqlClient.SqlCommand
        cm_update.Connection = cn
        cm_update.CommandText = "update estoquefull set qtde=@pqtde where codigo=@pcodigo"
        cm_update.Parameters.Add("pqtde", SqlDbType.Int)
        cm_update.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim cm_incluir As New SqlClient.SqlCommand
        cm_incluir.Connection = cn
        cm_incluir.CommandText = "insert into estoquefull (cod_contafull,cod_produto,qtde,cod_modelo) values (@pcod_contafull,@pcod_produto,@pqtde,@pcod_modelo)"
        cm_incluir.Parameters.Add("pcod_contafull", SqlDbType.Int)
        cm_incluir.Parameters.Add("pcod_produto", SqlDbType.Int)
        cm_incluir.Parameters.Add("pqtde", SqlDbType.Int)
        cm_incluir.Parameters.Add("pcod_modelo", SqlDbType.Int)

        Dim cm_incluir_ccfull As New SqlClient.SqlCommand
        cm_incluir_ccfull.Connection = cn
        cm_incluir_ccfull.CommandText = "insert into estoqueccfull (dtmovimento,cod_contafull,cod_produto,cod_modelo,cod_tipo,qtde) values (@pdtmovimento,@pcod_contafull,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde)"
        cm_incluir_ccfull.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cm_incluir_ccfull.Parameters.Add("pcod_contafull", SqlDbType.Int)
        cm_incluir_ccfull.Parameters.Add("pcod_produto", SqlDbType.Int)
        cm_incluir_ccfull.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cm_incluir_ccfull.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cm_incluir_ccfull.Parameters.Add("pqtde", SqlDbType.Int)

        Dim transaction As SqlClient.SqlTransaction
        Dim v_diferenca As Integer = 0
        Try
            abrir_cnSQL(cn)
            ' Every command is enlisted in the transaction, so the whole batch is committed or
            ' rolled back together.
            transaction = cn.BeginTransaction
            cm_consultar.Transaction = transaction
            cm_update.Transaction = transaction
            cm_incluir.Transaction = transaction
            cm_incluir_ccfull.Transaction = transaction
        Catch ex As Exception
            fechar_cn(cn)
            tbr.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbr.Rows(0)("vf") = False
            Return tbr
        End Try
        Try
            For controle = 0 To tbDiferencas.Rows.Count - 1
                With tbDiferencas.Rows(controle)
                    ' Reset on each row so a previous row's lookup result cannot carry over.
                    l_incluir = True
                    n_codigo = 0
                    cm_consultar.Parameters("pcod_contafull").Value = wn_contafull
                    cm_consultar.Parameters("pcod_produto").Value = .Item("cod_produto")
                    drconsulta = cm_consultar.ExecuteReader
                    If drconsulta.Read Then
                        l_incluir = False
                        n_codigo = drconsulta.GetInt32(0)
                    End If
                    ' The reader has to be closed before the next command runs, because a
                    ' connection without multiple active result sets cannot execute while a reader
                    ' is open.
                    drconsulta.Close()
                    If l_incluir Then
                        cm_incluir.Parameters("pcod_contafull").Value = wn_contafull
                        cm_incluir.Parameters("pcod_produto").Value = .Item("cod_produto")
                        cm_incluir.Parameters("pqtde").Value = .Item("qtde")
                        cm_incluir.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                        cm_incluir.ExecuteNonQuery()
                    Else
                        ' Sets the absolute counted quantity, not an increment. The difference is
                        ' only recorded in the movement log.
                        cm_update.Parameters("pqtde").Value = .Item("qtde")
                        cm_update.Parameters("pcodigo").Value = n_codigo
                        cm_update.ExecuteNonQuery()
                    End If
                    ' The movement is stamped with today's date at midnight, which is what the
                    ' statement queries later filter on.
                    cm_incluir_ccfull.Parameters("pdtmovimento").Value = Today
                    cm_incluir_ccfull.Parameters("pcod_contafull").Value = wn_contafull
                    cm_incluir_ccfull.Parameters("pcod_produto").Value = .Item("cod_produto")
                    cm_incluir_ccfull.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                    ' For example, qtde 7 and qtdeantiga 10 give -3, logged as type 5 with qtde
                    ' -3. A difference of 0 also falls to type 5 with qtde 0. Quantities stay
                    ' signed, so summing them gives the net change.
                    v_diferenca = .Item("qtde") - .Item("qtdeantiga")
                    If v_diferenca > 0 Then
                        cm_incluir_ccfull.Parameters("pcod_tipo").Value = 4 'Entrada Estoque Full
                    Else
                        cm_incluir_ccfull.Parameters("pcod_tipo").Value = 5 'Baixa Estoque Full
                    End If
                    cm_incluir_ccfull.Parameters("pqtde").Value = v_diferenca
                    cm_incluir_ccfull.ExecuteNonQuery()
                End With
            Next
            '=== FINALIZANDO CONEXÃO
            transaction.Commit()
            fechar_cn(cn)
            tbr.Rows(0)("mensagem") = ""
            tbr.Rows(0)("vf") = True
        Catch ex As Exception
            ' Rollback itself can fail when the connection is lost, so it has its own handler with
            ' a generic connection message.
            Try
                transaction.Rollback()
                fechar_cn(cn)
                tbr.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbr.Rows(0)("vf") = False
            Catch exc As Exception
                fechar_cn(cn)
                tbr.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbr.Rows(0)("vf") = False
            End Try
        End Try
        Return tbr
    End Function

    ''' <summary>
    ''' Builds a stock statement for one model between two dates from the estoqueccfull movement
    ''' log. The movements are given at four levels of detail, together with current totals from
    ''' estoquefull in total and per account.
    ''' </summary>
    Public Function dsConsultas_ExtratoProdutoFulfillment(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As DataSet
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet

        ' criar_tabela is called for each name before the fills, which then fill ds.Tables by
        ' these names.
        criar_tabela("estoquecc1", ds)
        criar_tabela("estoquecc2", ds)
        criar_tabela("estoquecc3", ds)
        criar_tabela("estoquecc4", ds)
        criar_tabela("estoqueatual1", ds)
        criar_tabela("estoqueatual2", ds)

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' Net movement per day and type across all accounts. Because quantities are signed, a day
        ' with +5 and -2 of the same type shows 3. The saldo column is 0 in every row returned
        ' here.
        cm.CommandText = "select isnull(sum(estoqueccfull.qtde),0) as quantidade, " & _
                            " estoqueccfull.dtmovimento, " & _
                            " estoqueccfull.cod_tipo, " & _
                            " cast(0 as int) as saldo " & _
                            " from   estoqueccfull " & _
                            " where  estoqueccfull.cod_modelo=@pcodmodelo and estoqueccfull.dtmovimento>=@pinicio and estoqueccfull.dtmovimento<=@pfinal group by estoqueccfull.dtmovimento,estoqueccfull.cod_tipo order by estoqueccfull.dtmovimento"
        cm.Parameters.Add("pcodmodelo", SqlDbType.Int)
        ' Date parameters carry no time. Movements are stored at midnight, so rows dated exactly
        ' wd_final pass the <= test and the end day is included.
        cm.Parameters.Add("pinicio", SqlDbType.Date)
        cm.Parameters.Add("pfinal", SqlDbType.Date)
        cm.Parameters("pcodmodelo").Value = wn_codmodelo
        cm.Parameters("pinicio").Value = wd_inicio
        cm.Parameters("pfinal").Value = wd_final
        'estoque atual 1
        Dim cmea1 As New SqlClient.SqlCommand
        cmea1.Connection = cn
        ' This total comes from estoquefull, summed across accounts. estoqueatual2 below holds the
        ' per-account fulfilment totals.
        cmea1.CommandText = "select isnull(sum(qtde),0) as estoqueatual from estoquefull where cod_modelo=@pcodmodelo"
        cmea1.Parameters.Add("pcodmodelo", SqlDbType.Int)
        cmea1.Parameters("pcodmodelo").Value = wn_codmodelo

        Dim cm2 As New SqlClient.SqlCommand
        cm2.Connection = cn
        ' Same as the first statement but split by account as well.
        cm2.CommandText = "select isnull(sum(estoqueccfull.qtde),0) as quantidade," & _
                            " estoqueccfull.cod_contafull," & _
                            " estoqueccfull.dtmovimento," & _
                            " estoqueccfull.cod_tipo," & _
                            " cast(0 as int) as saldo" & _
                            " from  estoqueccfull" & _
                            " where estoqueccfull.cod_modelo=@pcodmodelo and estoqueccfull.dtmovimento>=@pinicio and estoqueccfull.dtmovimento<=@pfinal group by estoqueccfull.cod_contafull,estoqueccfull.dtmovimento,estoqueccfull.cod_tipo order by estoqueccfull.dtmovimento"
        cm2.Parameters.Add("pcodmodelo", SqlDbType.Int)
        cm2.Parameters.Add("pinicio", SqlDbType.Date)
        cm2.Parameters.Add("pfinal", SqlDbType.Date)
        cm2.Parameters("pcodmodelo").Value = wn_codmodelo
        cm2.Parameters("pinicio").Value = wd_inicio
        cm2.Parameters("pfinal").Value = wd_final
        'estoque atual 2
        Dim cmea2 As New SqlClient.SqlCommand
        cmea2.Connection = cn
        ' Current stock per account. Accounts with no rows for this model are absent rather than
        ' 0.
        cmea2.CommandText = "select isnull(sum(qtde),0) as estoqueatual,cod_contafull from estoquefull where cod_modelo=@pcodmodelo group by cod_contafull"
        cmea2.Parameters.Add("pcodmodelo", SqlDbType.Int)
        cmea2.Parameters("pcodmodelo").Value = wn_codmodelo

        Dim cm3 As New SqlClient.SqlCommand
        cm3.Connection = cn
        ' Adds colour to the grouping. Movements whose product lacks a colour link are dropped by
        ' the inner joins.
        cm3.CommandText = "select isnull(sum(estoqueccfull.qtde),0) as quantidade," & _
                            " estoqueccfull.cod_contafull," & _
                            " estoqueccfull.dtmovimento," & _
                            " estoqueccfull.cod_tipo," & _
                            " modelo_cor.cor_aux," & _
                            " cast(0 as int) as saldo" & _
                            " from  estoqueccfull inner join produto on estoqueccfull.cod_produto=produto.codigo" & _
                            " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo" & _
                            " where estoqueccfull.cod_modelo=@pcodmodelo and estoqueccfull.dtmovimento>=@pinicio and estoqueccfull.dtmovimento<=@pfinal group by estoqueccfull.cod_contafull,estoqueccfull.dtmovimento,estoqueccfull.cod_tipo,modelo_cor.cor_aux order by estoqueccfull.dtmovimento,modelo_cor.cor_aux"
        cm3.Parameters.Add("pcodmodelo", SqlDbType.Int)
        cm3.Parameters.Add("pinicio", SqlDbType.Date)
        cm3.Parameters.Add("pfinal", SqlDbType.Date)
        cm3.Parameters("pcodmodelo").Value = wn_codmodelo
        cm3.Parameters("pinicio").Value = wd_inicio
        cm3.Parameters("pfinal").Value = wd_final

        Dim cm4 As New SqlClient.SqlCommand
        cm4.Connection = cn
        ' Not aggregated: one row per movement with colour and size, ordered by date, colour and
        ' size order.
        cm4.CommandText = "select estoqueccfull.qtde as quantidade," & _
                            " estoqueccfull.cod_contafull," & _
                            " estoqueccfull.dtmovimento," & _
                            " estoqueccfull.cod_tipo," & _
                            " modelo_cor.cor_aux," & _
                            " tamanho.descricao as tamanho_descricao," & _
                            " cast(0 as int) as saldo" & _
                            " from  estoqueccfull inner join produto on estoqueccfull.cod_produto=produto.codigo" & _
                            " inner join tamanho on produto.cod_tamanho=tamanho.codigo" & _
                            " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo" & _
                            " where estoqueccfull.cod_modelo=@pcodmodelo and estoqueccfull.dtmovimento>=@pinicio and estoqueccfull.dtmovimento<=@pfinal order by estoqueccfull.dtmovimento,modelo_cor.cor_aux,tamanho.ordem"
        cm4.Parameters.Add("pcodmodelo", SqlDbType.Int)
        cm4.Parameters.Add("pinicio", SqlDbType.Date)
        cm4.Parameters.Add("pfinal", SqlDbType.Date)
        cm4.Parameters("pcodmodelo").Value = wn_codmodelo
        cm4.Parameters("pinicio").Value = wd_inicio
        cm4.Parameters("pfinal").Value = wd_final

        ' All six fills share the one connection string and open and close it themselves. A
        ' failure part-way stops the remaining fills.
        Try
            Dim da As New SqlClient.SqlDataAdapter(cm)
            da.Fill(ds.Tables("estoquecc1"))
            da = New SqlClient.SqlDataAdapter(cmea1)
            da.Fill(ds.Tables("estoqueatual1"))

            da = New SqlClient.SqlDataAdapter(cm2)
            da.Fill(ds.Tables("estoquecc2"))
            da = New SqlClient.SqlDataAdapter(cmea2)
            da.Fill(ds.Tables("estoqueatual2"))

            da = New SqlClient.SqlDataAdapter(cm3)
            da.Fill(ds.Tables("estoquecc3"))

            da = New SqlClient.SqlDataAdapter(cm4)
            da.Fill(ds.Tables("estoquecc4"))
        Catch ex As Exception
            ' As in the other readers, a failure leaves a dataset with no tables.
            ds.Tables.Clear()
        End Try
        Return ds
    End Function

    ''' <summary>
    ''' Returns each transferenciafull header that has at least one item for a product of model
    ''' wn_codigo. It adds a qtd_transferida column that is always 0 here.
    ''' </summary>
    Public Function dsTransferenciafull_transferencia_modelo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tbr As New DataTable("retorno")
        Dim sql As New SqlClient.SqlCommand
        sql.Connection = cn
        ' The nested IN subqueries act as a filter, so a transfer with several matching items
        ' still appears once, ordered by codigo.
        sql.CommandText = "select *,cast(0 as int) as qtd_transferida from transferenciafull WHERE codigo in (select cod_transferencia from  transferenciafull_item where cod_produto in (select produto.codigo from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where modelo_cor.cod_modelo=@pcod_modelo)) ORDER BY codigo"
        sql.Parameters.Add("pcod_modelo", SqlDbType.Int)
        sql.Parameters("pcod_modelo").Value = wn_codigo
        Try
            Dim da = New SqlClient.SqlDataAdapter(sql)
            da.Fill(tbr)
        Catch ex As Exception
            ' An empty, column-less table signals failure.
            tbr.Columns.Clear()
        End Try
        Return tbr
    End Function

    ''' <summary>
    ''' Collects the item lines of several transfers into one table by running the same query once
    ''' per code in the codigo column of tbCodigos.
    ''' </summary>
    Public Function dsTransferenciafull_itens_transferencias(ByVal wn_registro As Integer, ByVal tbCodigos As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tbr As New DataTable("retorno")
        Dim sql As New SqlClient.SqlCommand
        sql.Connection = cn
        ' Inner joins to model, colour, size, brand and category mean that items whose product
        ' lacks any of these links are not returned.
        sql.CommandText = "select transferencia.cod_lojasaida,transferencia_item.cod_produto," & _
                            "transferencia_item.qtde_original,produto.codbarras," & _
                            "modelo.descricao as descricao_modelo," & _
                            "modelo_cor.cor_aux,tamanho.descricao as descricao_tamanho," & _
                            "marca.descricao as descricao_marca," & _
                            "categoria.descricao as descricao_categoria" & _
                            " from transferencia_item" & _
                            " inner join transferencia on transferencia_item.cod_transferencia=transferencia.codigo" & _
                            " inner join produto on transferencia_item.cod_produto=produto.codigo" & _
                            " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo" & _
                            " inner join modelo on modelo_cor.cod_modelo=modelo.codigo" & _
                            " inner join tamanho on produto.cod_tamanho=tamanho.codigo" & _
                            " inner join marca on modelo.cod_marca=marca.codigo" & _
                            " inner join categoria on modelo.cod_categoria=categoria.codigo" & _
                            " where transferencia_item.cod_transferencia = @pcod_transferencia"
        sql.Parameters.Add("pcod_transferencia", SqlDbType.Int)
        Try
            Dim da = New SqlClient.SqlDataAdapter(sql)
            ' Each Fill appends to tbr. The first call creates the columns, and later calls add
            ' rows in tbCodigos order.
            For c As Integer = 0 To tbCodigos.Rows.Count - 1
                With tbCodigos.Rows(c)
                    sql.Parameters("pcod_transferencia").Value = .Item("codigo")
                    da.Fill(tbr)
                End With
            Next
        Catch ex As Exception
            ' A failure on any code clears the columns of the whole result, not only the rows for
            ' that code.
            tbr.Columns.Clear()
        End Try
        Return tbr
    End Function
End Module
