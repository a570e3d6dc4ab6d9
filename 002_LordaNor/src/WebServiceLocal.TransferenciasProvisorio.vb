' Each routine runs SQL Server commands against the database selected by wn_registro, building
' parameterized SqlCommand objects first and then opening the connection. The three routines that
' write put every statement in one transaction and commit only after the last step succeeds. They
' return a one-row table whose "vf" column is True on success and whose "mensagem" column holds
' the error text. A failure while opening returns early with a fixed message; a failure in a later
' step rolls back and takes its text from mensagem_erro_comum. The entry routine moves item
' quantities from an origin store to a destination store and writes two estoquecc rows per item,
' while the last routine only reads both stores' quantities for a list of products.
Imports System.Data
Imports System.Data.SqlClient
Imports System.ServiceModel

Partial Module WebServiceLocal

    ''' <summary>
    ''' Replaces all of rpe_parametros and one store's rpe_parcelamento rows with the caller's data
    ''' in one transaction. Row 0 of tbParametros supplies cod_loja, cod_rpe, dns, rpe_u, rpe_p and
    ''' rpe_b. Each tbParcelamento row needs ok, qtdparcelas and parceladoadm columns.
    ''' </summary>
    Function frmLojasCartaoProprio_Salvar(ByVal wn_registro As Integer, ByVal tbParametros As DataTable, ByVal tbParcelamento As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The result row starts as vf = False, so every path reports failure unless it reaches the
        ' success assignment after Commit.
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        Dim cmdDeleteParametros As New SqlCommand
        cmdDeleteParametros.Connection = cn
        ' There is no where clause, so every row is removed, not only this store's. After commit
        ' the table holds just the one row inserted below.
        cmdDeleteParametros.CommandText = "delete from rpe_parametros"

        Dim cmdDeleteParcela As New SqlCommand
        cmdDeleteParcela.Connection = cn
        cmdDeleteParcela.CommandText = "delete from rpe_parcelamento where cod_loja=@pcod_loja"
        cmdDeleteParcela.Parameters.Add("pcod_loja", SqlDbType.Int)
        ' Row 0 is read here, outside any Try, so tbParametros must have at least one row before
        ' the function can build its result table.
        cmdDeleteParcela.Parameters("pcod_loja").Value = tbParametros.Rows(0)("cod_loja")

        Dim cmdInsertParametros As New SqlCommand
        cmdInsertParametros.Connection = cn
        cmdInsertParametros.CommandText = "insert into rpe_parametros (dns,rpe_u,rpe_p,rpe_b) values (@pdns,@prpe_u,@prpe_p,@prpe_b)"
        cmdInsertParametros.Parameters.Add("pdns", SqlDbType.VarChar)
        cmdInsertParametros.Parameters.Add("prpe_u", SqlDbType.VarChar)
        cmdInsertParametros.Parameters.Add("prpe_p", SqlDbType.VarChar)
        cmdInsertParametros.Parameters.Add("prpe_b", SqlDbType.VarChar)
        cmdInsertParametros.Parameters("pdns").Value = tbParametros.Rows(0)("dns")
        cmdInsertParametros.Parameters("prpe_u").Value = tbParametros.Rows(0)("rpe_u")
        cmdInsertParametros.Parameters("prpe_p").Value = tbParametros.Rows(0)("rpe_p")
        cmdInsertParametros.Parameters("prpe_b").Value = tbParametros.Rows(0)("rpe_b")

        Dim cmdInsertParcela As New SqlCommand
        cmdInsertParcela.Connection = cn
        cmdInsertParcela.CommandText = "insert into rpe_parcelamento (cod_loja,cod_rpe,qtdparcelas,parceladoadm) values (" & _
                                       "@pcod_loja,@pcod_rpe,@pqtdparcelas,@pparceladoadm)"
        ' The parameters are declared once and their values are reassigned for each selected row
        ' in the loop, so one command object serves every insert.
        cmdInsertParcela.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInsertParcela.Parameters.Add("pcod_rpe", SqlDbType.Int)
        cmdInsertParcela.Parameters.Add("pqtdparcelas", SqlDbType.Int)
        cmdInsertParcela.Parameters.Add("pparceladoadm", SqlDbType.Bit)

        Dim tr As SqlTransaction
        Dim c As Integer

        Try
            abrir_cnSQL(cn)
            ' All four commands join the same transaction; SqlClient rejects a command that runs
            ' on a connection with a pending transaction unless the command carries that
            ' transaction.
            tr = cn.BeginTransaction()
            cmdDeleteParametros.Transaction = tr
            cmdDeleteParcela.Transaction = tr
            cmdInsertParametros.Transaction = tr
            cmdInsertParcela.Transaction = tr
        Catch ex As Exception
            ' Any exception from abrir_cnSQL or BeginTransaction ends the call with the fixed
            ' connection message and vf = False, before any statement runs.
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            ' The deletes run before the inserts so that the fresh rows are not removed. The
            ' parcelamento delete is keyed by the same cod_loja used for the inserts.
            cmdDeleteParametros.ExecuteNonQuery()
            cmdDeleteParcela.ExecuteNonQuery()
            cmdInsertParametros.ExecuteNonQuery()

            For c = 0 To tbParcelamento.Rows.Count - 1

                Dim linha As DataRow = tbParcelamento.Rows(c)
                ' Only rows flagged ok are saved. For example, three rows flagged True, False,
                ' True give two inserts. If no row is flagged, the store ends with no installment
                ' rows.
                If linha("ok") = True Then
                    ' cod_loja and cod_rpe come from tbParametros row 0 on every pass, so every
                    ' inserted row belongs to the same store and cod_rpe.
                    cmdInsertParcela.Parameters("pcod_loja").Value = tbParametros.Rows(0)("cod_loja")
                    cmdInsertParcela.Parameters("pcod_rpe").Value = tbParametros.Rows(0)("cod_rpe")
                    cmdInsertParcela.Parameters("pqtdparcelas").Value = linha("qtdparcelas")
                    cmdInsertParcela.Parameters("pparceladoadm").Value = linha("parceladoadm")
                    cmdInsertParcela.ExecuteNonQuery()
                End If

            Next

            ' Commit comes after the loop, so the two deletes and every insert take effect
            ' together or not at all.
            tr.Commit()
            fechar_cn(cn)

            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True

        Catch ex As Exception
            Try
                ' Rolling back also undoes both deletes, so a failed save leaves the earlier
                ' parameters and installments in place.
                tr.Rollback()
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                ' Reached when Rollback itself throws. The transaction's outcome is then not
                ' confirmed, and the caller gets a generic communication message.
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try

        Return tbRetorno
    End Function

    ''' <summary>
    ''' Records the departure of transfer wn_codigo. It sets dtsaida to today, usuario_saida to
    ''' wn_usuario and cod_status to 3, then copies qtde_original into qtde for every item of that
    ''' transfer. It changes no estoque rows.
    ''' </summary>
    Function frmTransfencias_efetivar_saida_provisorio(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_usuario As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        Dim tbItens As New DataTable("itens")

        Dim cmdItens As New SqlCommand
        cmdItens.Connection = cn
        ' The item codes are read inside the transaction, so the per-item updates touch the same
        ' set of items that the select returned.
        cmdItens.CommandText = "select codigo from transferencia_item where cod_transferencia=@pcod_transferencia"
        cmdItens.Parameters.Add("pcod_transferencia", SqlDbType.Int)
        cmdItens.Parameters("pcod_transferencia").Value = wn_codigo
        Dim daItens As New SqlDataAdapter()

        Dim cmdUpdate As New SqlCommand
        cmdUpdate.Connection = cn
        cmdUpdate.CommandText = "update transferencia set dtsaida=@pdtsaida,usuario_saida=@pusuario_saida,cod_status=@pcod_status where codigo=@pcodigo"
        cmdUpdate.Parameters.Add("pdtsaida", SqlDbType.Date)
        cmdUpdate.Parameters.Add("pusuario_saida", SqlDbType.Int)
        cmdUpdate.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdUpdate.Parameters.Add("pcodigo", SqlDbType.Int)
        ' Today carries no time part, which matches the Date parameter type.
        cmdUpdate.Parameters("pdtsaida").Value = Today
        cmdUpdate.Parameters("pusuario_saida").Value = wn_usuario
        cmdUpdate.Parameters("pcod_status").Value = 3
        cmdUpdate.Parameters("pcodigo").Value = wn_codigo

        Dim cmdUpdateItens As New SqlCommand
        cmdUpdateItens.Connection = cn
        ' Each item is updated by its own codigo, so this statement runs once per row returned by
        ' cmdItens.
        cmdUpdateItens.CommandText = "update transferencia_item set qtde=qtde_original where codigo=@pcodigo"
        cmdUpdateItens.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tr As SqlTransaction
        Dim c As Integer
        Dim linha As DataRow

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            cmdItens.Transaction = tr
            cmdUpdate.Transaction = tr
            cmdUpdateItens.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            daItens = New SqlDataAdapter(cmdItens)
            ' Fill runs cmdItens on the already open connection and inside the transaction; it
            ' leaves the connection open for the updates that follow.
            daItens.Fill(tbItens)

            cmdUpdate.ExecuteNonQuery()
            ' A transfer with no items still gets its header updated and committed; the loop body
            ' simply never runs.
            For c = 0 To tbItens.Rows.Count - 1
                linha = tbItens.Rows(c)
                cmdUpdateItens.Parameters("pcodigo").Value = linha("codigo")
                cmdUpdateItens.ExecuteNonQuery()
            Next

            ' The header and all item updates are committed together, so a failure on any item
            ' leaves the transfer's status and date unchanged.
            tr.Commit()
            fechar_cn(cn)

            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True

        Catch ex As Exception
            Try
                ' Rolling back keeps the transfer's status from changing while only part of its
                ' items have been reset.
                tr.Rollback()
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try

        Return tbRetorno
    End Function

    ''' <summary>
    ''' Records the arrival of transfer wn_codigo and moves its stock. It sets the arrival date,
    ''' user, motorista and status 4, takes each item's qtde off the origin store and adds it to the
    ''' chosen destination store. Each item also gets two estoquecc rows whose cod_relacao is
    ''' wn_codigo.
    ''' </summary>
    Function frmTransfencias_efetivar_entrada_provisorio(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_usuario As Integer, ByVal wn_motorista As Integer, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal wn_LojaMovEstoque As Integer) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' Zero means no separate store was given, so stock goes to wn_lojadestino. For example,
        ' with wn_lojadestino = 12, wn_LojaMovEstoque = 0 moves stock to 12, and wn_LojaMovEstoque
        ' = 20 moves it to 20.
        If wn_LojaMovEstoque = 0 Then
            wn_LojaMovEstoque = wn_lojadestino
        End If

        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        Dim tbItens As New DataTable("itens")

        Dim cmdItens As New SqlCommand
        cmdItens.Connection = cn
        ' The joins add cod_modelo to each item, which the estoque and estoquecc inserts need.
        ' Because they are inner joins, an item whose product or modelo_cor row is missing is left
        ' out and moves no stock.
        cmdItens.CommandText = "select transferencia_item.*,modelo_cor.cod_modelo " & _
                               "from transferencia_item " & _
                               "inner join produto on transferencia_item.cod_produto=produto.codigo " & _
                               "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo " & _
                               "where cod_transferencia=@pcod_transferencia"
        cmdItens.Parameters.Add("pcod_transferencia", SqlDbType.Int)
        cmdItens.Parameters("pcod_transferencia").Value = wn_codigo
        Dim daItens As New SqlDataAdapter()

        Dim cmdUpdate As New SqlCommand
        cmdUpdate.Connection = cn
        cmdUpdate.CommandText = "update transferencia set dtentrada=@pdtentrada,usuario_entrada=@pusuario_entrada,cod_status=@pcod_status,cod_motorista=@pcod_motorista where codigo=@pcodigo"
        cmdUpdate.Parameters.Add("pdtentrada", SqlDbType.Date)
        cmdUpdate.Parameters.Add("pusuario_entrada", SqlDbType.Int)
        cmdUpdate.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdUpdate.Parameters.Add("pcod_motorista", SqlDbType.Int)
        cmdUpdate.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUpdate.Parameters("pdtentrada").Value = Today
        cmdUpdate.Parameters("pusuario_entrada").Value = wn_usuario
        cmdUpdate.Parameters("pcod_status").Value = 4
        cmdUpdate.Parameters("pcod_motorista").Value = wn_motorista
        cmdUpdate.Parameters("pcodigo").Value = wn_codigo

        Dim cmdExisteEstoque As New SqlCommand
        cmdExisteEstoque.Connection = cn
        ' Returns the estoque row id for one store and product. The loop reads only the first row
        ' returned, and an id of 0 is treated as no row.
        cmdExisteEstoque.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
        cmdExisteEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdExisteEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        Dim dr As SqlDataReader

        Dim cmdInsert As New SqlCommand
        cmdInsert.Connection = cn
        ' Used when a store has no estoque row for the product yet. It creates the row with the
        ' signed quantity already applied.
        cmdInsert.CommandText = "insert into estoque (cod_loja,cod_produto,cod_modelo,qtde) values (@pcod_loja,@pcod_produto,@pcod_modelo,@pqtde)"
        cmdInsert.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInsert.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdInsert.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmdInsert.Parameters.Add("pqtde", SqlDbType.Int)

        Dim cmdUpdateEstoque As New SqlCommand
        cmdUpdateEstoque.Connection = cn
        ' Subtracts from the origin row; cmdUpdateEstoqueEntrada below differs only by adding to
        ' the destination row.
        cmdUpdateEstoque.CommandText = "update estoque set qtde=qtde-@pqtde where codigo=@pcodigo"
        cmdUpdateEstoque.Parameters.Add("pqtde", SqlDbType.Int)
        cmdUpdateEstoque.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdUpdateEstoqueEntrada As New SqlCommand
        cmdUpdateEstoqueEntrada.Connection = cn
        cmdUpdateEstoqueEntrada.CommandText = "update estoque set qtde=qtde+@pqtde where codigo=@pcodigo"
        cmdUpdateEstoqueEntrada.Parameters.Add("pqtde", SqlDbType.Int)
        cmdUpdateEstoqueEntrada.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdInsertMovimentacao As New SqlCommand
        cmdInsertMovimentacao.Connection = cn
        cmdInsertMovimentacao.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao,atualizamp) values (@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao,@patualizamp)"
        cmdInsertMovimentacao.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmdInsertMovimentacao.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInsertMovimentacao.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdInsertMovimentacao.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmdInsertMovimentacao.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdInsertMovimentacao.Parameters.Add("pqtde", SqlDbType.Int)
        cmdInsertMovimentacao.Parameters.Add("pcod_relacao", SqlDbType.Int)
        cmdInsertMovimentacao.Parameters.Add("patualizamp", SqlDbType.Bit)

        Dim cmdUsaEstoqueMp As New SqlCommand
        cmdUsaEstoqueMp.Connection = cn
        cmdUsaEstoqueMp.CommandText = "select usaestoquemp from loja where codigo=@pcodigo"
        cmdUsaEstoqueMp.Parameters.Add("pcodigo", SqlDbType.Int)
        ' These flags hold loja.usaestoquemp for the origin store and for the store that receives
        ' stock.
        Dim cOrigem As Boolean = False
        Dim cDestino As Boolean = False
        ' The flag stays True unless the two stores' usaestoquemp values match. Its final value is
        ' written to atualizamp on both ledger rows of every item.
        Dim lIgualOrigemDestino As Boolean = True

        Dim tr As SqlTransaction
        Dim c As Integer
        Dim ce As Integer
        Dim linha As DataRow

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            cmdItens.Transaction = tr
            cmdUpdate.Transaction = tr
            cmdExisteEstoque.Transaction = tr
            cmdInsert.Transaction = tr
            cmdUpdateEstoque.Transaction = tr
            cmdUpdateEstoqueEntrada.Transaction = tr
            cmdInsertMovimentacao.Transaction = tr
            cmdUsaEstoqueMp.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            daItens = New SqlDataAdapter(cmdItens)
            daItens.Fill(tbItens)

            cmdUpdate.ExecuteNonQuery()

            'verifica se usa loja origem e destino estoque
            cmdUsaEstoqueMp.Parameters("pcodigo").Value = wn_lojaorigem
            ' ExecuteScalar returns an Object that is implicitly converted to Boolean. If no loja
            ' row exists, the result is Nothing, which converts to False; a DBNull value would
            ' throw and roll back the transaction.
            cOrigem = cmdUsaEstoqueMp.ExecuteScalar
            cmdUsaEstoqueMp.Parameters("pcodigo").Value = wn_LojaMovEstoque
            cDestino = cmdUsaEstoqueMp.ExecuteScalar
            ' For example, origin True and destination False keep the flag True, while True/True
            ' or False/False set it to False.
            If cOrigem = cDestino Then lIgualOrigemDestino = False

            For c = 0 To tbItens.Rows.Count - 1
                linha = tbItens.Rows(c)
                'origem
                ce = 0
                ' Origin side: find this product's estoque row in the origin store.
                cmdExisteEstoque.Parameters("pcod_loja").Value = wn_lojaorigem
                cmdExisteEstoque.Parameters("pcod_produto").Value = linha("cod_produto")
                ' The reader is closed before the next command runs, because a connection that
                ' does not allow multiple active result sets rejects new commands while a reader
                ' is open.
                dr = cmdExisteEstoque.ExecuteReader()
                If dr.Read() Then
                    ce = dr.GetInt32(0)
                End If
                dr.Close()

                ' With qtde = 5, a missing origin row is created with -5, and an existing row
                ' holding 8 drops to 3. Nothing stops the origin quantity from going negative.
                If ce = 0 Then
                    cmdInsert.Parameters("pcod_loja").Value = wn_lojaorigem
                    cmdInsert.Parameters("pcod_produto").Value = linha("cod_produto")
                    cmdInsert.Parameters("pcod_modelo").Value = linha("cod_modelo")
                    cmdInsert.Parameters("pqtde").Value = linha("qtde") * -1
                    cmdInsert.ExecuteNonQuery()
                Else
                    cmdUpdateEstoque.Parameters("pqtde").Value = linha("qtde")
                    cmdUpdateEstoque.Parameters("pcodigo").Value = ce
                    cmdUpdateEstoque.ExecuteNonQuery()
                End If

                'destino
                ce = 0
                ' Destination side uses wn_LojaMovEstoque, which the fallback above already set
                ' from wn_lojadestino when it was 0.
                cmdExisteEstoque.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                cmdExisteEstoque.Parameters("pcod_produto").Value = linha("cod_produto")
                dr = cmdExisteEstoque.ExecuteReader()
                If dr.Read() Then
                    ce = dr.GetInt32(0)
                End If
                dr.Close()

                ' With qtde = 5, a missing destination row is created with 5, and an existing row
                ' holding 2 rises to 7.
                If ce = 0 Then
                    cmdInsert.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                    cmdInsert.Parameters("pcod_produto").Value = linha("cod_produto")
                    cmdInsert.Parameters("pcod_modelo").Value = linha("cod_modelo")
                    cmdInsert.Parameters("pqtde").Value = linha("qtde")
                    cmdInsert.ExecuteNonQuery()
                Else
                    cmdUpdateEstoqueEntrada.Parameters("pqtde").Value = linha("qtde")
                    cmdUpdateEstoqueEntrada.Parameters("pcodigo").Value = ce
                    cmdUpdateEstoqueEntrada.ExecuteNonQuery()
                End If

                'movimentação
                cmdInsertMovimentacao.Parameters("pdtmovimento").Value = Today
                ' The origin ledger row uses cod_tipo 6 and a negative quantity. Together with the
                ' destination row below, the item's two entries sum to zero.
                cmdInsertMovimentacao.Parameters("pcod_loja").Value = wn_lojaorigem
                cmdInsertMovimentacao.Parameters("pcod_produto").Value = linha("cod_produto")
                cmdInsertMovimentacao.Parameters("pcod_modelo").Value = linha("cod_modelo")
                cmdInsertMovimentacao.Parameters("pcod_tipo").Value = 6
                cmdInsertMovimentacao.Parameters("pqtde").Value = linha("qtde") * -1
                cmdInsertMovimentacao.Parameters("pcod_relacao").Value = wn_codigo
                cmdInsertMovimentacao.Parameters("patualizamp").Value = lIgualOrigemDestino
                cmdInsertMovimentacao.ExecuteNonQuery()

                cmdInsertMovimentacao.Parameters("pdtmovimento").Value = Today
                ' The destination ledger row uses cod_tipo 5 and a positive quantity. It is linked
                ' to the same transfer through cod_relacao.
                cmdInsertMovimentacao.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                cmdInsertMovimentacao.Parameters("pcod_produto").Value = linha("cod_produto")
                cmdInsertMovimentacao.Parameters("pcod_modelo").Value = linha("cod_modelo")
                cmdInsertMovimentacao.Parameters("pcod_tipo").Value = 5
                cmdInsertMovimentacao.Parameters("pqtde").Value = linha("qtde")
                cmdInsertMovimentacao.Parameters("pcod_relacao").Value = wn_codigo
                cmdInsertMovimentacao.Parameters("patualizamp").Value = lIgualOrigemDestino
                cmdInsertMovimentacao.ExecuteNonQuery()

            Next

            ' Commit follows the last item, so the header update, every stock change and every
            ' ledger row are applied together.
            tr.Commit()
            fechar_cn(cn)

            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True

        Catch ex As Exception
            Try
                ' Rolling back undoes the status change as well, so the transfer can be submitted
                ' again after a failure part way through.
                tr.Rollback()
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try

        Return tbRetorno
    End Function

    ''' <summary>
    ''' Looks up, for each product in tbProduto, its current estoque quantity in the origin and in
    ''' the destination store. A product with no estoque row in a store is reported as 0. It only
    ''' reads data, so it uses no transaction.
    ''' </summary>
    Function frmTransferencia_Estoque_Origem_Destino(ByVal wn_registro As Integer, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal tbProduto As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The result table is built here rather than taken from dsRetornoWeb. Callers read
        ' cod_produto, estoqueorigem and estoquedestino by name.
        Dim tbRetorno As New DataTable("retorno")
        tbRetorno.Columns.Add("cod_produto", Type.GetType("System.Int32"))
        tbRetorno.Columns.Add("estoqueorigem", Type.GetType("System.Int32"))
        tbRetorno.Columns.Add("estoquedestino", Type.GetType("System.Int32"))

        Dim c As Integer

        Dim cmdEstoque As New SqlCommand
        cmdEstoque.Connection = cn
        cmdEstoque.CommandText = "select qtde from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
        cmdEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        Dim dr As SqlDataReader

        Try

            abrir_cnSQL(cn)

            For c = 0 To tbProduto.Rows.Count - 1
                Dim linha As DataRow = tbProduto.Rows(c)
                ' One result row is added per input row in the same order, so index c addresses
                ' the same product in both tables.
                tbRetorno.Rows.Add()
                tbRetorno.Rows(c)("cod_produto") = linha("cod_produto")
                tbRetorno.Rows(c)("estoqueorigem") = 0
                tbRetorno.Rows(c)("estoquedestino") = 0
                'origem

                cmdEstoque.Parameters("pcod_loja").Value = wn_lojaorigem
                cmdEstoque.Parameters("pcod_produto").Value = linha("cod_produto")
                ' Only the first matching row is read. GetInt32 needs qtde to be a non-null int,
                ' otherwise it throws and the catch below runs.
                dr = cmdEstoque.ExecuteReader()
                If dr.Read() Then
                    tbRetorno.Rows(c)("estoqueorigem") = dr.GetInt32(0)
                End If
                dr.Close()

                'destino
                cmdEstoque.Parameters("pcod_loja").Value = wn_lojadestino
                cmdEstoque.Parameters("pcod_produto").Value = linha("cod_produto")
                dr = cmdEstoque.ExecuteReader()
                If dr.Read() Then
                    tbRetorno.Rows(c)("estoquedestino") = dr.GetInt32(0)
                End If
                dr.Close()
            Next

            fechar_cn(cn)
        Catch ex As Exception
            fechar_cn(cn)
            ' On success the three columns exist even when tbProduto is empty, so a result without
            ' columns means the reads failed.
            tbRetorno.Columns.Clear() 'sel codigo 0 ou nao existe coluna, houve erro na rotina
        End Try

        Return tbRetorno

    End Function

End Module
