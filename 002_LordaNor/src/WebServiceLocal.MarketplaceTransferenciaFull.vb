' Three transactional routines maintain full-account stock transfers in SQL Server. One replaces a
' transfer's item list and recomputes its total. One posts the transfer by moving each item's
' quantity out of the source store's stock into the full account's stock, with ledger rows on both
' sides. One deletes a transfer with its items. Each builds its parameterized commands up front on
' one connection, opens it and starts a transaction, binds every command to that transaction, then
' runs the steps and commits, so a failure anywhere undoes all writes of that call; results return
' as a one-row retornoDataTable whose vf is True only after a commit.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DevExpress.XtraBars.Docking2010.Views.Tabbed
Imports System.Data.OleDb
Imports System.Net.NetworkInformation
Imports System.Net.Http
Imports System.Security.Policy
Partial Module WebServiceLocal
    ''' <summary>
    ''' Replaces the item list of full transfer wn_codigotransferencia with the rows of tbItens
    ''' (columns cod_lojasaida, cod_produto, qtde). It also sets cod_status to 6 in table
    ''' transferencia for every codigo in tbTransferencias, and stores the summed quantity on the
    ''' transferenciafull header. On success the returned row's codigo holds that total, not a
    ''' record key.
    ''' </summary>
    Public Function frmMP_Incluir_Itens_TransferenciaFull(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer, ByVal tbItens As DataTable, ByVal tbTransferencias As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb As New dsRetornoWeb.retornoDataTable, i As Integer, qtde_total As Integer = 0
        ' The result row is created before any database work so every return path, including a
        ' connection failure, has a row to fill; vf starts False and only the success path sets it
        ' True.
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False
        tb.Rows(0)("codigo") = 0

        Dim cmdTransferencia As New SqlCommand
        cmdTransferencia.Connection = cn
        ' This targets table transferencia, not transferenciafull, and runs once per row of
        ' tbTransferencias; an empty tbTransferencias simply skips it.
        cmdTransferencia.CommandText = "update transferencia set cod_status=6 where codigo=@pcodigo"
        cmdTransferencia.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdExcluirItens As New SqlCommand
        cmdExcluirItens.Connection = cn
        ' Deleting all current items before inserting makes the call a full replacement: calling
        ' it twice with the same tbItens leaves the same rows, not duplicates.
        cmdExcluirItens.CommandText = "delete from transferenciafull_item  where cod_transferencia=@pcod_transferencia"
        cmdExcluirItens.Parameters.Add("pcod_transferencia", SqlDbType.Int)
        cmdExcluirItens.Parameters("pcod_transferencia").Value = wn_codigotransferencia

        Dim cmdInserirItem As New SqlCommand
        cmdInserirItem.Connection = cn
        cmdInserirItem.CommandText = "insert into transferenciafull_item (cod_transferencia,cod_lojasaida,cod_produto,qtde) values " +
            "(@pcod_transferencia,@pcod_lojasaida,@pcod_produto,@pqtde)"
        cmdInserirItem.Parameters.Add("pcod_transferencia", SqlDbType.Int)
        cmdInserirItem.Parameters.Add("pcod_lojasaida", SqlDbType.Int)
        cmdInserirItem.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdInserirItem.Parameters.Add("pqtde", SqlDbType.Int)

        Dim cmdQtdeTotal As New SqlCommand
        cmdQtdeTotal.Connection = cn
        ' isnull turns the sum over zero rows into 0, so an empty tbItens yields a total of 0
        ' instead of NULL, which could not be converted into the Integer qtde_total.
        cmdQtdeTotal.CommandText = "select isnull(sum(qtde),0) as qtde_total from transferenciafull_item  where cod_transferencia=@pcod_transferencia"
        cmdQtdeTotal.Parameters.Add("pcod_transferencia", SqlDbType.Int)
        cmdQtdeTotal.Parameters("pcod_transferencia").Value = wn_codigotransferencia

        Dim cmdAtualizarQtde As New SqlCommand
        cmdAtualizarQtde.Connection = cn
        cmdAtualizarQtde.CommandText = "update transferenciafull set qtde_total=@pqtde_total where codigo=@pcodigo"
        cmdAtualizarQtde.Parameters.Add("pqtde_total", SqlDbType.Int)
        cmdAtualizarQtde.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim transac As SqlTransaction

        Try
            Call abrir_cnSQL(cn)
            ' SqlClient requires every command run on a connection with a pending local
            ' transaction to carry that transaction, so each command is assigned here before any
            ' of them executes.
            transac = cn.BeginTransaction
            cmdTransferencia.Transaction = transac
            cmdExcluirItens.Transaction = transac
            cmdInserirItem.Transaction = transac
            cmdQtdeTotal.Transaction = transac
            cmdAtualizarQtde.Transaction = transac
        Catch ex As Exception
            Call fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        Try
            For i = 0 To tbTransferencias.Rows.Count - 1
                cmdTransferencia.Parameters("pcodigo").Value = tbTransferencias.Rows(i)("codigo")
                cmdTransferencia.ExecuteNonQuery()
            Next

            ' The delete runs before the inserts; in the other order the rows just inserted would
            ' be removed again by this statement.
            cmdExcluirItens.ExecuteNonQuery()

            For i = 0 To tbItens.Rows.Count - 1
                Dim rown As DataRow = tbItens.Rows(i)
                ' The transfer code is the same for every row; only the store, product and
                ' quantity vary per item.
                cmdInserirItem.Parameters("pcod_transferencia").Value = wn_codigotransferencia
                cmdInserirItem.Parameters("pcod_lojasaida").Value = rown("cod_lojasaida")
                cmdInserirItem.Parameters("pcod_produto").Value = rown("cod_produto")
                cmdInserirItem.Parameters("pqtde").Value = rown("qtde")
                cmdInserirItem.ExecuteNonQuery()
                rown = Nothing
            Next

            ' The total is read back inside the same transaction instead of being added up from
            ' tbItens, so it counts exactly the rows now stored; items with qtde 3 and 5 give 8.
            qtde_total = cmdQtdeTotal.ExecuteScalar


            cmdAtualizarQtde.Parameters("pqtde_total").Value = qtde_total
            cmdAtualizarQtde.Parameters("pcodigo").Value = wn_codigotransferencia

            cmdAtualizarQtde.ExecuteNonQuery()


            transac.Commit()

            Call fechar_cn(cn)

            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
            ' codigo carries the new total, 8 in the example above, back to the caller.
            tb.Rows(0)("codigo") = qtde_total
            Return tb
        Catch ex As Exception
            Try
                ' The transaction always exists here, because a failure to start it has already
                ' returned. If Rollback itself throws, the connection is still closed and the
                ' original error text is kept.
                transac.Rollback()
                Call fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            End Try
        End Try
        ' Reached only from the error handlers, with vf False and the message already set.
        Return tb
    End Function

    ''' <summary>
    ''' Posts full transfer wn_codigotransferencia by marking the header with today's dtsaida and
    ''' cod_status 2. For each item it then takes qtde out of the source store's estoque row and
    ''' adds it to the estoquefull row of account wn_codcontafull, writing one ledger row on each
    ''' side. The item list is read from transferenciafull_item, not passed in, so it reflects what
    ''' frmMP_Incluir_Itens_TransferenciaFull last saved.
    ''' </summary>
    Public Function frmMP_efetivar_entrada_transferencia(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer, ByVal wn_codcontafull As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb As New dsRetornoWeb.retornoDataTable, i As Integer, codestoque As Integer, codestoquefull As Integer

        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        Dim tbItens As New DataTable("itens")

        Dim cmdItens As New SqlCommand
        cmdItens.Connection = cn
        ' The inner joins supply cod_modelo, which the stock inserts and ledger rows need. An item
        ' whose product has no matching produto or modelo_cor row is left out of tbItens and is
        ' not moved.
        cmdItens.CommandText = "select transferenciafull_item.*,modelo_cor.cod_modelo from transferenciafull_item inner join produto on transferenciafull_item.cod_produto=produto.codigo" +
                                " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where cod_transferencia=@pcod_transferencia"
        cmdItens.Parameters.Add("pcod_transferencia", SqlDbType.Int)
        cmdItens.Parameters("pcod_transferencia").Value = wn_codigotransferencia

        Dim daItens As New SqlDataAdapter

        Dim cmdTransferencia As New SqlCommand
        cmdTransferencia.Connection = cn
        cmdTransferencia.CommandText = "update transferenciafull set dtsaida=@pdtsaida,cod_status=2 where codigo=@pcodigo"
        cmdTransferencia.Parameters.Add("pdtsaida", SqlDbType.Date)
        cmdTransferencia.Parameters.Add("pcodigo", SqlDbType.Int)
        ' Today is the local date with no time part; the same date is also written to both ledger
        ' rows of every item.
        cmdTransferencia.Parameters("pdtsaida").Value = Today
        cmdTransferencia.Parameters("pcodigo").Value = wn_codigotransferencia


        Dim cmdConsultarEstoque As New SqlCommand
        cmdConsultarEstoque.Connection = cn
        cmdConsultarEstoque.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
        cmdConsultarEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdConsultarEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)

        Dim cmdNovoEstoque As New SqlCommand
        cmdNovoEstoque.Connection = cn
        cmdNovoEstoque.CommandText = "insert into estoque (cod_loja,cod_produto,cod_modelo,qtde) values (@pcod_loja,@pcod_produto,@pcod_modelo,@pqtde)"
        cmdNovoEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdNovoEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdNovoEstoque.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmdNovoEstoque.Parameters.Add("pqtde", SqlDbType.Int)

        Dim cmdAdicionarEstoque As New SqlCommand
        cmdAdicionarEstoque.Connection = cn
        ' Subtracts, since the source store gives up the transferred quantity: an existing row
        ' with qtde 10 and an item of 4 ends at 6.
        cmdAdicionarEstoque.CommandText = "update estoque set qtde=qtde-@pqtde where codigo=@pcodigo"
        cmdAdicionarEstoque.Parameters.Add("pqtde", SqlDbType.Int)
        cmdAdicionarEstoque.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdEstoqueCC As New SqlCommand
        cmdEstoqueCC.Connection = cn
        cmdEstoqueCC.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values " +
            "(@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        cmdEstoqueCC.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmdEstoqueCC.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdEstoqueCC.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdEstoqueCC.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmdEstoqueCC.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdEstoqueCC.Parameters.Add("pqtde", SqlDbType.Int)
        cmdEstoqueCC.Parameters.Add("pcod_relacao", SqlDbType.Int)

        Dim cmdConsultarEstoqueFull As New SqlCommand
        cmdConsultarEstoqueFull.Connection = cn
        cmdConsultarEstoqueFull.CommandText = "select codigo from estoquefull where cod_contafull=@pcod_contafull and cod_produto=@pcod_produto"
        cmdConsultarEstoqueFull.Parameters.Add("pcod_contafull", SqlDbType.Int)
        cmdConsultarEstoqueFull.Parameters.Add("pcod_produto", SqlDbType.Int)

        Dim cmdAdicionarEstoquefull As New SqlCommand
        cmdAdicionarEstoquefull.Connection = cn
        cmdAdicionarEstoquefull.CommandText = "update estoquefull set qtde=qtde+@pqtde where codigo=@pcodigo"
        cmdAdicionarEstoquefull.Parameters.Add("pqtde", SqlDbType.Int)
        cmdAdicionarEstoquefull.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdNovoEstoquefull As New SqlCommand
        cmdNovoEstoquefull.Connection = cn
        cmdNovoEstoquefull.CommandText = "insert into estoquefull (cod_contafull,cod_produto,qtde,cod_modelo) values (@pcod_contafull,@pcod_produto,@pqtde,@pcod_modelo)"
        cmdNovoEstoquefull.Parameters.Add("pcod_contafull", SqlDbType.Int)
        cmdNovoEstoquefull.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdNovoEstoquefull.Parameters.Add("pqtde", SqlDbType.Int)
        cmdNovoEstoquefull.Parameters.Add("pcod_modelo", SqlDbType.Int)

        Dim cmdEstoqueccfull As New SqlCommand
        cmdEstoqueccfull.Connection = cn
        cmdEstoqueccfull.CommandText = "insert into estoqueccfull (dtmovimento,cod_contafull,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values " +
            "(@pdtmovimento,@pcod_contafull,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        cmdEstoqueccfull.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmdEstoqueccfull.Parameters.Add("pcod_contafull", SqlDbType.Int)
        cmdEstoqueccfull.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdEstoqueccfull.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmdEstoqueccfull.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdEstoqueccfull.Parameters.Add("pqtde", SqlDbType.Int)
        cmdEstoqueccfull.Parameters.Add("pcod_relacao", SqlDbType.Int)

        Dim reader As SqlDataReader
        Dim transac As SqlTransaction

        Try
            Call abrir_cnSQL(cn)
            transac = cn.BeginTransaction
            cmdItens.Transaction = transac
            cmdTransferencia.Transaction = transac
            cmdConsultarEstoque.Transaction = transac
            cmdNovoEstoque.Transaction = transac
            cmdAdicionarEstoque.Transaction = transac
            cmdEstoqueCC.Transaction = transac
            cmdConsultarEstoqueFull.Transaction = transac
            cmdAdicionarEstoquefull.Transaction = transac
            cmdNovoEstoquefull.Transaction = transac
            cmdEstoqueccfull.Transaction = transac
        Catch ex As Exception
            Call fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        Try
            ' Fill runs the item query on the already open connection inside the transaction, and
            ' because the connection was open, Fill leaves it open for the commands that follow.
            daItens = New SqlDataAdapter(cmdItens)
            daItens.Fill(tbItens)

            ' The header is updated even when no items are found, so a transfer without items is
            ' still marked with cod_status 2 and today's date.
            cmdTransferencia.ExecuteNonQuery()

            For i = 0 To tbItens.Rows.Count - 1
                Dim rown As DataRow = tbItens.Rows(i)
                ' Reset for each item so a stock code found for an earlier item is not reused; 0
                ' here means no estoque row exists for this store and product.
                codestoque = 0
                cmdConsultarEstoque.Parameters("pcod_loja").Value = rown("cod_lojasaida")
                cmdConsultarEstoque.Parameters("pcod_produto").Value = rown("cod_produto")
                reader = cmdConsultarEstoque.ExecuteReader
                If reader.Read Then
                    codestoque = reader.GetInt32(0)
                End If
                ' The reader must be closed before the next command runs, because on a
                ' SqlConnection without multiple active result sets no other command can execute
                ' while a reader is open.
                reader.Close()
                ' With no stock row yet, one is created holding the negated quantity, so an item
                ' of 4 starts that store's stock at -4; the balance is allowed to go below zero.
                If codestoque = 0 Then
                    cmdNovoEstoque.Parameters("pcod_loja").Value = rown("cod_lojasaida")
                    cmdNovoEstoque.Parameters("pcod_produto").Value = rown("cod_produto")
                    cmdNovoEstoque.Parameters("pcod_modelo").Value = rown("cod_modelo")
                    cmdNovoEstoque.Parameters("pqtde").Value = rown("qtde") * -1
                    cmdNovoEstoque.ExecuteNonQuery()
                Else
                    cmdAdicionarEstoque.Parameters("pqtde").Value = rown("qtde")
                    cmdAdicionarEstoque.Parameters("pcodigo").Value = codestoque
                    cmdAdicionarEstoque.ExecuteNonQuery()
                End If

                cmdEstoqueCC.Parameters("pdtmovimento").Value = Today
                cmdEstoqueCC.Parameters("pcod_loja").Value = rown("cod_lojasaida")
                cmdEstoqueCC.Parameters("pcod_produto").Value = rown("cod_produto")
                cmdEstoqueCC.Parameters("pcod_modelo").Value = rown("cod_modelo")
                ' The store-side movement is logged with type code 24 and a negative quantity,
                ' linked to the transfer through cod_relacao.
                cmdEstoqueCC.Parameters("pcod_tipo").Value = 24
                cmdEstoqueCC.Parameters("pqtde").Value = rown("qtde") * -1
                cmdEstoqueCC.Parameters("pcod_relacao").Value = wn_codigotransferencia


                cmdEstoqueCC.ExecuteNonQuery()

                ' The full account side repeats the lookup-or-insert pattern, keyed by account and
                ' product only, with no store involved.
                codestoquefull = 0
                'estoque full
                cmdConsultarEstoqueFull.Parameters("pcod_contafull").Value = wn_codcontafull
                cmdConsultarEstoqueFull.Parameters("pcod_produto").Value = rown("cod_produto")
                reader = cmdConsultarEstoqueFull.ExecuteReader
                If reader.Read Then
                    codestoquefull = reader.GetInt32(0)
                End If
                reader.Close()
                If codestoquefull = 0 Then
                    cmdNovoEstoquefull.Parameters("pcod_contafull").Value = wn_codcontafull
                    cmdNovoEstoquefull.Parameters("pcod_produto").Value = rown("cod_produto")
                    ' A new full-stock row starts at the positive item quantity, the mirror of the
                    ' negative value written on the store side.
                    cmdNovoEstoquefull.Parameters("pqtde").Value = rown("qtde")
                    cmdNovoEstoquefull.Parameters("pcod_modelo").Value = rown("cod_modelo")
                    cmdNovoEstoquefull.ExecuteNonQuery()
                Else
                    ' Adds to the existing balance: a row holding 3 with an item of 4 becomes 7.
                    cmdAdicionarEstoquefull.Parameters("pqtde").Value = rown("qtde")
                    cmdAdicionarEstoquefull.Parameters("pcodigo").Value = codestoquefull
                    cmdAdicionarEstoquefull.ExecuteNonQuery()
                End If

                cmdEstoqueccfull.Parameters("pdtmovimento").Value = Today
                cmdEstoqueccfull.Parameters("pcod_contafull").Value = wn_codcontafull
                cmdEstoqueccfull.Parameters("pcod_produto").Value = rown("cod_produto")
                cmdEstoqueccfull.Parameters("pcod_modelo").Value = rown("cod_modelo")
                ' The full-account ledger row uses type code 2 with the positive quantity, so the
                ' two ledger rows written for one item sum to zero.
                cmdEstoqueccfull.Parameters("pcod_tipo").Value = 2
                cmdEstoqueccfull.Parameters("pqtde").Value = rown("qtde")
                cmdEstoqueccfull.Parameters("pcod_relacao").Value = wn_codigotransferencia


                cmdEstoqueccfull.ExecuteNonQuery()

                rown = Nothing
            Next


            ' Committing only after the loop means a failure on any item undoes the header change
            ' and every earlier item's stock and ledger writes.
            transac.Commit()

            Call fechar_cn(cn)

            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
            Return tb
        Catch ex As Exception
            Try
                transac.Rollback()
                Call fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            End Try
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Deletes full transfer wn_codigotransferencia and all its items in one transaction. Only
    ''' these two tables are touched; stock, full-stock and ledger rows posted for this transfer
    ''' stay as they are.
    ''' </summary>
    Public Function frmMP_Excluir_TransferenciaFull(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb As New dsRetornoWeb.retornoDataTable

        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        Dim cmdExcluirItens As New SqlCommand
        cmdExcluirItens.Connection = cn
        cmdExcluirItens.CommandText = "delete from transferenciafull_item  where cod_transferencia=@pcod_transferencia"
        cmdExcluirItens.Parameters.Add("pcod_transferencia", SqlDbType.Int)
        cmdExcluirItens.Parameters("pcod_transferencia").Value = wn_codigotransferencia

        Dim cmdExcluirTransferencia As New SqlCommand
        cmdExcluirTransferencia.Connection = cn
        cmdExcluirTransferencia.CommandText = "delete from transferenciafull where codigo=@pcodigo"
        cmdExcluirTransferencia.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdExcluirTransferencia.Parameters("pcodigo").Value = wn_codigotransferencia

        Dim transac As SqlTransaction

        Try
            Call abrir_cnSQL(cn)
            transac = cn.BeginTransaction
            cmdExcluirTransferencia.Transaction = transac
            cmdExcluirItens.Transaction = transac
        Catch ex As Exception
            Call fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        Try

            ' Items are deleted before the header, so no item row is left referring to a removed
            ' transfer. A code with no matching rows still succeeds, because deleting zero rows is
            ' not an error.
            cmdExcluirItens.ExecuteNonQuery()
            cmdExcluirTransferencia.ExecuteNonQuery()

            transac.Commit()

            Call fechar_cn(cn)

            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
            Return tb
        Catch ex As Exception
            Try
                transac.Rollback()
                Call fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                ' Unlike the other two routines, a failed rollback here reports a fixed
                ' communication message instead of the original error text.
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try
        Return tb
    End Function

End Module
