' Marketplace and NF-e data operations against the SQL Server database chosen by wn_registro
' through string_conexao. The two write functions open the connection with Rotinas.abrir_cnSQL,
' begin one transaction, attach it to every command, run the commands, and then commit or roll
' back before Rotinas.fechar_cn. They report the outcome in a single-row retorno table whose
' mensagem and vf columns start as empty and False. The read functions fill DataTables or a
' DataSet and return an emptied result on failure. The last function returns a scalar with -1 as
' its error value.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.ServiceModel

Partial Module WebServiceLocal

    ''' <summary>
    ''' Moves each item of a withdrawal from the full account's stock into the store's stock. Each
    ''' movement writes a ledger row on both sides, and the withdrawal header gets today's date and
    ''' status 2. For example, an item with qtde 5, store stock 10 and full stock 8 ends with store
    ''' 15, full 3, an estoquecc row of +5 and an estoqueccfull row of -5. vf is True only after the
    ''' commit succeeds.
    ''' </summary>
    Public Function frmMP_efetivar_retirada_full(wn_registro As Integer, wn_codretirada As Integer, wn_codcontafull As Integer, wn_codloja As Integer) As DataTable

        ' Declarar conexão
        Dim con As New SqlClient.SqlConnection
        ' Atribuir string de conexão
        con.ConnectionString = string_conexao(wn_registro)
        ' Inicializar classe de dataset
        Dim dsRetorno As New dsRetornoWeb.retornoDataTable
        ' Adicionar nova linha
        dsRetorno.Rows.Add()
        ' Zerar mensagem retorno
        dsRetorno.Rows(0)("mensagem") = ""
        ' Zerar validação
        dsRetorno.Rows(0)("vf") = False

        ' Criar tabela de itens
        Dim dtItens As New DataTable("itens")

        ' Comando SELECT dos itens
        Dim sqlComandoItens As New SqlClient.SqlCommand
        ' Every SqlCommand here is bound to the same connection and later to the same transaction,
        ' so all writes commit or roll back together.
        sqlComandoItens.Connection = con
        ' The inner joins bring cod_modelo for each item, which every stock and ledger insert
        ' needs. Items whose product has no produto or modelo_cor match are dropped by the joins
        ' and get no stock movement.
        sqlComandoItens.CommandText = "select retiradafull_item.*,modelo_cor.cod_modelo from retiradafull_item inner join produto on retiradafull_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where cod_retirada=@pcod_retirada"
        sqlComandoItens.Parameters.Add("pcod_retirada", SqlDbType.Int)
        sqlComandoItens.Parameters("pcod_retirada").Value = wn_codretirada
        ' Data adapter
        Dim dataAdapter As New SqlClient.SqlDataAdapter

        ' Comando UPDATE dos cabecalhos
        Dim sqlComandoCabec As New SqlClient.SqlCommand
        sqlComandoCabec.Connection = con
        ' The header is updated before the item loop, but it is inside the transaction. A failure
        ' on any later item therefore undoes the date and the status change too.
        sqlComandoCabec.CommandText = "update retiradafull set dtsaida=@pdtsaida,cod_status=2 where codigo=@pcodigo"
        sqlComandoCabec.Parameters.Add("pdtsaida", SqlDbType.Date)
        sqlComandoCabec.Parameters.Add("pcodigo", SqlDbType.Int)
        sqlComandoCabec.Parameters("pdtsaida").Value = Today
        sqlComandoCabec.Parameters("pcodigo").Value = wn_codretirada

        ' Comando SELECT do estoque
        Dim sqlComandoEstoque As New SqlClient.SqlCommand
        sqlComandoEstoque.Connection = con
        ' Finds the store's stock row for one product; only the first returned codigo is read.
        sqlComandoEstoque.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
        sqlComandoEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        sqlComandoEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        ' The reader is reopened for each item and must be closed before the next command runs on
        ' this connection. Without that, the following ExecuteNonQuery would fail while the reader
        ' is still open.
        Dim drEstoque As SqlClient.SqlDataReader
        ' Declarar INSERT e UPDATE de estoque
        Dim sqlInsertEstoque As New SqlClient.SqlCommand
        sqlInsertEstoque.Connection = con
        sqlInsertEstoque.CommandText = "insert into estoque (cod_loja,cod_produto,cod_modelo,qtde) values (@pcod_loja,@pcod_produto,@pcod_modelo,@pqtde)"
        sqlInsertEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        sqlInsertEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        sqlInsertEstoque.Parameters.Add("pcod_modelo", SqlDbType.Int)
        sqlInsertEstoque.Parameters.Add("pqtde", SqlDbType.Int)

        Dim sqlUpdateEstoque As New SqlClient.SqlCommand
        sqlUpdateEstoque.Connection = con
        ' The increment is done inside SQL, relative to the stored value, so the current quantity
        ' is never read into memory.
        sqlUpdateEstoque.CommandText = "update estoque set qtde=qtde+@pqtde where codigo=@pcodigo"
        sqlUpdateEstoque.Parameters.Add("pqtde", SqlDbType.Int)
        sqlUpdateEstoque.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Declarar insert do lançamento do estoque
        Dim sqlInsertEstoqueCC As New SqlClient.SqlCommand
        sqlInsertEstoqueCC.Connection = con
        sqlInsertEstoqueCC.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values (@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        sqlInsertEstoqueCC.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        sqlInsertEstoqueCC.Parameters.Add("pcod_loja", SqlDbType.Int)
        sqlInsertEstoqueCC.Parameters.Add("pcod_produto", SqlDbType.Int)
        sqlInsertEstoqueCC.Parameters.Add("pcod_modelo", SqlDbType.Int)
        sqlInsertEstoqueCC.Parameters.Add("pcod_tipo", SqlDbType.Int)
        sqlInsertEstoqueCC.Parameters.Add("pqtde", SqlDbType.Int)
        sqlInsertEstoqueCC.Parameters.Add("pcod_relacao", SqlDbType.Int)

        ' Declarar comando select do estoquefull
        Dim sqlComandoEstoqueFull As New SqlClient.SqlCommand
        sqlComandoEstoqueFull.Connection = con
        sqlComandoEstoqueFull.CommandText = "select codigo from estoquefull where cod_contafull=@pcod_contafull and cod_produto=@pcod_produto"
        sqlComandoEstoqueFull.Parameters.Add("pcod_contafull", SqlDbType.Int)
        sqlComandoEstoqueFull.Parameters.Add("pcod_produto", SqlDbType.Int)
        Dim drEstoqueFull As SqlClient.SqlDataReader
        ' Declarar INSERT e UPDATE de estoquefull
        Dim sqlUpdateEstoqueFull As New SqlClient.SqlCommand
        sqlUpdateEstoqueFull.Connection = con
        ' Full stock is decreased by qtde here, matching the negated value used when a new
        ' full-stock row is created.
        sqlUpdateEstoqueFull.CommandText = "update estoquefull set qtde=qtde-@pqtde where codigo=@pcodigo"
        sqlUpdateEstoqueFull.Parameters.Add("pqtde", SqlDbType.Int)
        sqlUpdateEstoqueFull.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Runs only when no full-stock row exists. It receives qtde multiplied by -1, so a product
        ' withdrawn with qtde 4 starts at -4.
        Dim sqlInsertEstoqueFull As New SqlClient.SqlCommand
        sqlInsertEstoqueFull.Connection = con
        sqlInsertEstoqueFull.CommandText = "insert into estoquefull (cod_contafull,cod_produto,qtde,cod_modelo) values (@pcod_contafull,@pcod_produto,@pqtde,@pcod_modelo)"
        sqlInsertEstoqueFull.Parameters.Add("pcod_contafull", SqlDbType.Int)
        sqlInsertEstoqueFull.Parameters.Add("pcod_produto", SqlDbType.Int)
        sqlInsertEstoqueFull.Parameters.Add("pqtde", SqlDbType.Int)
        sqlInsertEstoqueFull.Parameters.Add("pcod_modelo", SqlDbType.Int)

        ' Declarar insert do lançamento do estoquefull
        Dim sqlInsertEstoqueCCFull As New SqlClient.SqlCommand
        sqlInsertEstoqueCCFull.Connection = con
        sqlInsertEstoqueCCFull.CommandText = "insert into estoqueccfull (dtmovimento,cod_contafull,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values (@pdtmovimento,@pcod_contafull,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        sqlInsertEstoqueCCFull.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        sqlInsertEstoqueCCFull.Parameters.Add("pcod_contafull", SqlDbType.Int)
        sqlInsertEstoqueCCFull.Parameters.Add("pcod_produto", SqlDbType.Int)
        sqlInsertEstoqueCCFull.Parameters.Add("pcod_modelo", SqlDbType.Int)
        sqlInsertEstoqueCCFull.Parameters.Add("pcod_tipo", SqlDbType.Int)
        sqlInsertEstoqueCCFull.Parameters.Add("pqtde", SqlDbType.Int)
        sqlInsertEstoqueCCFull.Parameters.Add("pcod_relacao", SqlDbType.Int)

        ' Declarar variáveis a serem usadas
        Dim intLinha As Integer
        ' Shared by both lookups and reset to 0 before each one. A value of 0 is treated as "no
        ' row found", which selects the insert branch.
        Dim intCodEstoque As Integer
        ' Assigned only inside the first Try. If that block fails, the function returns before the
        ' second Try uses the transaction.
        Dim objTransaction As SqlClient.SqlTransaction

        ' This block only opens the connection and starts the transaction. A failure here returns
        ' the connection message without touching any data.
        Try
            Rotinas.abrir_cnSQL(con)
            ' Inicializar transacao
            objTransaction = con.BeginTransaction()
            ' Atribuir comandos a transação
            sqlComandoItens.Transaction = objTransaction
            sqlComandoCabec.Transaction = objTransaction
            sqlComandoEstoque.Transaction = objTransaction
            sqlInsertEstoque.Transaction = objTransaction
            sqlUpdateEstoque.Transaction = objTransaction
            sqlInsertEstoqueCC.Transaction = objTransaction
            sqlComandoEstoqueFull.Transaction = objTransaction
            sqlUpdateEstoqueFull.Transaction = objTransaction
            sqlInsertEstoqueFull.Transaction = objTransaction
            sqlInsertEstoqueCCFull.Transaction = objTransaction
        Catch ex As Exception
            Rotinas.fechar_cn(con)
            dsRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dsRetorno.Rows(0)("vf") = False
            Return dsRetorno
        End Try

        Try
            ' Carregar itens
            dataAdapter = New SqlClient.SqlDataAdapter(sqlComandoItens)
            ' Fill runs on the already open connection inside the transaction, and it leaves the
            ' connection open for the commands that follow.
            dataAdapter.Fill(dtItens)
            ' Gravar cabec
            sqlComandoCabec.ExecuteNonQuery()
            ' Lançar itens
            For intLinha = 0 To dtItens.Rows.Count - 1
                ' With no items, the loop body never runs and only the header update is committed.
                Dim drLinha As DataRow = dtItens.Rows(intLinha)
                ' Buscar estoque
                intCodEstoque = 0
                sqlComandoEstoque.Parameters("pcod_loja").Value = wn_codloja
                sqlComandoEstoque.Parameters("pcod_produto").Value = drLinha("cod_produto")
                ' The reader runs inside the transaction, so it also sees rows inserted earlier in
                ' this same loop.
                drEstoque = sqlComandoEstoque.ExecuteReader()
                If drEstoque.Read() Then
                    intCodEstoque = drEstoque.GetInt32(0)
                End If
                ' Closing here frees the connection for the insert or update that comes next.
                drEstoque.Close()
                ' A missing row creates a store stock row with qtde as the initial quantity; an
                ' existing row is incremented by qtde.
                If intCodEstoque = 0 Then
                    ' Lancar novo estoque
                    sqlInsertEstoque.Parameters("pcod_loja").Value = wn_codloja
                    sqlInsertEstoque.Parameters("pcod_produto").Value = drLinha("cod_produto")
                    sqlInsertEstoque.Parameters("pcod_modelo").Value = drLinha("cod_modelo")
                    sqlInsertEstoque.Parameters("pqtde").Value = drLinha("qtde")
                    sqlInsertEstoque.ExecuteNonQuery()
                Else
                    ' Atualizar estoque
                    sqlUpdateEstoque.Parameters("pqtde").Value = drLinha("qtde")
                    sqlUpdateEstoque.Parameters("pcodigo").Value = intCodEstoque
                    sqlUpdateEstoque.ExecuteNonQuery()
                End If
                ' Lançar CC do estoque
                sqlInsertEstoqueCC.Parameters("pdtmovimento").Value = Today
                sqlInsertEstoqueCC.Parameters("pcod_loja").Value = wn_codloja
                sqlInsertEstoqueCC.Parameters("pcod_produto").Value = drLinha("cod_produto")
                sqlInsertEstoqueCC.Parameters("pcod_modelo").Value = drLinha("cod_modelo")
                ' The store ledger uses the fixed cod_tipo 25 and a positive qtde. cod_relacao
                ' ties the entry to the withdrawal code.
                sqlInsertEstoqueCC.Parameters("pcod_tipo").Value = 25
                sqlInsertEstoqueCC.Parameters("pqtde").Value = drLinha("qtde")
                sqlInsertEstoqueCC.Parameters("pcod_relacao").Value = wn_codretirada
                sqlInsertEstoqueCC.ExecuteNonQuery()
                ' Buscar estoquefull
                intCodEstoque = 0
                sqlComandoEstoqueFull.Parameters("pcod_contafull").Value = wn_codcontafull
                sqlComandoEstoqueFull.Parameters("pcod_produto").Value = drLinha("cod_produto")
                drEstoqueFull = sqlComandoEstoqueFull.ExecuteReader()
                If drEstoqueFull.Read() Then
                    intCodEstoque = drEstoqueFull.GetInt32(0)
                End If
                drEstoqueFull.Close()
                ' The same not-found rule applies to the full account. It is keyed by
                ' wn_codcontafull instead of the store.
                If intCodEstoque = 0 Then
                    ' Lancar novo estoquefull
                    sqlInsertEstoqueFull.Parameters("pcod_contafull").Value = wn_codcontafull
                    sqlInsertEstoqueFull.Parameters("pcod_produto").Value = drLinha("cod_produto")
                    sqlInsertEstoqueFull.Parameters("pqtde").Value = drLinha("qtde") * (-1)
                    sqlInsertEstoqueFull.Parameters("pcod_modelo").Value = drLinha("cod_modelo")
                    sqlInsertEstoqueFull.ExecuteNonQuery()
                Else
                    ' Atualizar estoquefull
                    sqlUpdateEstoqueFull.Parameters("pqtde").Value = drLinha("qtde")
                    ' The update subtracts the positive qtde, while the insert branch stores the
                    ' negated value, so both branches lower the full balance by the same amount.
                    sqlUpdateEstoqueFull.Parameters("pcodigo").Value = intCodEstoque
                    sqlUpdateEstoqueFull.ExecuteNonQuery()
                End If
                ' Lançar CC do estoquefull
                sqlInsertEstoqueCCFull.Parameters("pdtmovimento").Value = Today
                sqlInsertEstoqueCCFull.Parameters("pcod_contafull").Value = wn_codcontafull
                sqlInsertEstoqueCCFull.Parameters("pcod_produto").Value = drLinha("cod_produto")
                sqlInsertEstoqueCCFull.Parameters("pcod_modelo").Value = drLinha("cod_modelo")
                ' The full ledger uses the fixed cod_tipo 7 and a negated qtde. Each item
                ' therefore writes opposite signs in estoquecc and estoqueccfull.
                sqlInsertEstoqueCCFull.Parameters("pcod_tipo").Value = 7
                sqlInsertEstoqueCCFull.Parameters("pqtde").Value = drLinha("qtde") * (-1)
                sqlInsertEstoqueCCFull.Parameters("pcod_relacao").Value = wn_codretirada
                sqlInsertEstoqueCCFull.ExecuteNonQuery()
            Next
            ' Commitar
            objTransaction.Commit()
            ' The connection is closed only after the commit, and the success flag is set after
            ' that.
            Rotinas.fechar_cn(con)
            dsRetorno.Rows(0)("mensagem") = ""
            dsRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            ' The rollback itself can fail, for example when the connection has dropped. In that
            ' case the generic communication message replaces the detailed error text.
            Try
                ' Desfazer inserts
                objTransaction.Rollback()
                Rotinas.fechar_cn(con)
                ' The original exception message is passed to mensagem_erro_comum together with
                ' the registry, and the result becomes the returned text.
                dsRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dsRetorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(con)
                dsRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dsRetorno.Rows(0)("vf") = False
            End Try
        End Try

        ' Retorno do método
        Return dsRetorno

    End Function

    ''' <summary>
    ''' Links a marketplace order to an invoice in one transaction. It stores the note code and
    ''' today's date as dtfiscal on mp_pedido, detaches every nfe_cabec currently pointing at the
    ''' order, and then points the chosen note at it. After the commit, the chosen note is the only
    ''' nfe_cabec referencing that order.
    ''' </summary>
    Public Function frmMP_VincularPedidoNFe_Velmerex(wn_registro As Integer, wn_codpedidomp As Integer, wn_codnota As Integer) As DataTable

        ' Declarar conexão
        Dim con As New SqlClient.SqlConnection
        ' Atribuir string de conexão
        con.ConnectionString = string_conexao(wn_registro)
        ' Inicializar classe de dataset
        Dim dsRetorno As New dsRetornoWeb.retornoDataTable
        ' Adicionar nova linha
        dsRetorno.Rows.Add()
        ' Zerar mensagem retorno
        dsRetorno.Rows(0)("mensagem") = ""
        ' Zerar validação
        dsRetorno.Rows(0)("vf") = False

        ' Declarar update de cabecalho do pedido
        Dim sqlComandoCabec As New SqlClient.SqlCommand
        sqlComandoCabec.Connection = con
        sqlComandoCabec.CommandText = "update mp_pedido set cod_notavenda=@pcod_notavenda,dtfiscal=@pdtfiscal where codigo=@pcodigo"
        sqlComandoCabec.Parameters.Add("pcod_notavenda", SqlDbType.Int)
        sqlComandoCabec.Parameters.Add("pdtfiscal", SqlDbType.Date)
        sqlComandoCabec.Parameters.Add("pcodigo", SqlDbType.Int)
        sqlComandoCabec.Parameters("pcod_notavenda").Value = wn_codnota
        sqlComandoCabec.Parameters("pdtfiscal").Value = Today
        sqlComandoCabec.Parameters("pcodigo").Value = wn_codpedidomp

        ' Declarar update de nota para eliminar vinculo
        Dim sqlComandoOffNota As New SqlClient.SqlCommand
        sqlComandoOffNota.Connection = con
        ' This has no codigo filter, so it detaches every note linked to the order, including the
        ' one about to be linked again.
        sqlComandoOffNota.CommandText = "update nfe_cabec set cod_pedidomp=null where cod_pedidomp=@pcod_pedidomp"
        sqlComandoOffNota.Parameters.Add("pcod_pedidomp", SqlDbType.Int)
        sqlComandoOffNota.Parameters("pcod_pedidomp").Value = wn_codpedidomp

        ' Declarar update de nota para vincular
        Dim sqlComandoOnNota As New SqlClient.SqlCommand
        sqlComandoOnNota.Connection = con
        sqlComandoOnNota.CommandText = "update nfe_cabec set cod_pedidomp=@pcod_pedidomp where codigo=@pcodigo"
        sqlComandoOnNota.Parameters.Add("pcod_pedidomp", SqlDbType.Int)
        sqlComandoOnNota.Parameters.Add("pcodigo", SqlDbType.Int)
        sqlComandoOnNota.Parameters("pcod_pedidomp").Value = wn_codpedidomp
        sqlComandoOnNota.Parameters("pcodigo").Value = wn_codnota

        ' Declarar variáveis a serem usadas
        Dim objTransaction As SqlClient.SqlTransaction

        Try
            Rotinas.abrir_cnSQL(con)
            ' Inicializar transacao
            objTransaction = con.BeginTransaction()
            ' Atribuir comandos a transação
            sqlComandoCabec.Transaction = objTransaction
            ' All three commands share the transaction, so a partial link can never be committed.
            sqlComandoOffNota.Transaction = objTransaction
            sqlComandoOnNota.Transaction = objTransaction
        Catch ex As Exception
            Rotinas.fechar_cn(con)
            dsRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dsRetorno.Rows(0)("vf") = False
            Return dsRetorno
        End Try

        Try
            ' Executar comandos
            sqlComandoCabec.ExecuteNonQuery()
            ' The unlink must run before the link. In the reverse order, the newly set
            ' cod_pedidomp would be cleared again.
            sqlComandoOffNota.ExecuteNonQuery()
            sqlComandoOnNota.ExecuteNonQuery()
            ' Commitar
            objTransaction.Commit()
            Rotinas.fechar_cn(con)
            dsRetorno.Rows(0)("mensagem") = ""
            dsRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' Desfazer alterações
                objTransaction.Rollback()
                Rotinas.fechar_cn(con)
                dsRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dsRetorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(con)
                dsRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dsRetorno.Rows(0)("vf") = False
            End Try
        End Try

        ' Retorno do método
        Return dsRetorno

    End Function

    ''' <summary>
    ''' Gathers everything needed to display or issue one note into a single DataSet: emitter store,
    ''' CFOP, header, items, references, freight, carrier, states, units and parameters. On any
    ''' error, all tables are removed, so callers receive a DataSet with zero tables rather than
    ''' partial data.
    ''' </summary>
    Public Function dsNFE_carreganota(wn_registro As Integer, wn_codemissor As Integer, wn_codcfop As Integer, wn_codnota As Integer) As DataSet
        'Declarações
        Dim con As New SqlClient.SqlConnection
        Dim dataAdapter As SqlClient.SqlDataAdapter
        'Atribuições
        con.ConnectionString = string_conexao(wn_registro)
        'Data set
        Dim dsGeral As New DataSet
        ' The named tables are created first because each Fill targets dsGeral.Tables by name.
        ' Without them the lookup would return Nothing.
        Rotinas.criar_tabela("loja", dsGeral)
        Rotinas.criar_tabela("nfe_cfop", dsGeral)
        Rotinas.criar_tabela("nfe_cabec", dsGeral)
        Rotinas.criar_tabela("nfe_itens", dsGeral)
        Rotinas.criar_tabela("nfe_ref", dsGeral)
        Rotinas.criar_tabela("nfe_frete", dsGeral)
        Rotinas.criar_tabela("nfe_transportadora", dsGeral)
        Rotinas.criar_tabela("nfe_estados", dsGeral)
        Rotinas.criar_tabela("a_estado", dsGeral)
        Rotinas.criar_tabela("unidade", dsGeral)
        Rotinas.criar_tabela("parametros", dsGeral)

        Dim sqlComando As New SqlClient.SqlCommand
        sqlComando.Connection = con
        sqlComando.CommandText = "Select serie,ultimanota,cod_regime,razaonfe,fantasia,ie,cnpj from loja where codigo=@pcodigo"
        sqlComando.Parameters.Add("pcodigo", SqlDbType.Int)
        sqlComando.Parameters("pcodigo").Value = wn_codemissor

        Dim sqlComandoCFOP As New SqlClient.SqlCommand
        sqlComandoCFOP.Connection = con
        sqlComandoCFOP.CommandText = "Select * from nfe_cfop where codigo=@pcodigo"
        sqlComandoCFOP.Parameters.Add("pcodigo", SqlDbType.Int)
        sqlComandoCFOP.Parameters("pcodigo").Value = wn_codcfop

        Dim sqlCabecalho As New SqlClient.SqlCommand
        sqlCabecalho.Connection = con
        sqlCabecalho.CommandText = "Select * from nfe_cabec where codigo=@pcodigo"
        sqlCabecalho.Parameters.Add("pcodigo", SqlDbType.Int)
        sqlCabecalho.Parameters("pcodigo").Value = wn_codnota

        Dim sqlItens As New SqlClient.SqlCommand
        sqlItens.Connection = con
        ' Items and references are keyed by cod_cabec, which is the same wn_codnota used to load
        ' the header.
        sqlItens.CommandText = "Select * from nfe_itens where cod_cabec=@pcod_cabec"
        sqlItens.Parameters.Add("pcod_cabec", SqlDbType.Int)
        sqlItens.Parameters("pcod_cabec").Value = wn_codnota

        Dim sqlRef As New SqlClient.SqlCommand
        sqlRef.Connection = con
        sqlRef.CommandText = "Select * from nfe_ref where cod_cabec=@pcod_cabec"
        sqlRef.Parameters.Add("pcod_cabec", SqlDbType.Int)
        sqlRef.Parameters("pcod_cabec").Value = wn_codnota

        Dim sqlFrete As New SqlClient.SqlCommand
        sqlFrete.Connection = con
        ' Freight is not filtered by note. All rows are loaded, highest codigo first.
        sqlFrete.CommandText = "Select * from nfe_frete order by codigo desc"

        Dim sqlTransp As New SqlClient.SqlCommand
        sqlTransp.Connection = con
        sqlTransp.CommandText = "Select * from nfe_transportadora where codigo=@pcodigo"
        ' The value is set later from the loaded header, because the carrier code is known only
        ' after the header query.
        sqlTransp.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim sqlNFEEST As New SqlClient.SqlCommand
        sqlNFEEST.Connection = con
        sqlNFEEST.CommandText = "Select * from nfe_estados"

        Dim sqlASTEST As New SqlClient.SqlCommand
        sqlASTEST.Connection = con
        sqlASTEST.CommandText = "Select * from a_estado order by sigla"

        Dim sqlunid As New SqlClient.SqlCommand
        sqlunid.Connection = con
        sqlunid.CommandText = "Select * from unidade"

        Dim sqlparam As New SqlClient.SqlCommand
        sqlparam.Connection = con
        sqlparam.CommandText = "select DescricaoItemNFE from parametros"

        'Carregar
        Try
            ' No explicit open is needed here. SqlDataAdapter.Fill opens a closed connection and
            ' closes it again for each query.
            dataAdapter = New SqlClient.SqlDataAdapter(sqlComando)
            dataAdapter.Fill(dsGeral.Tables("loja"))
            dataAdapter = New SqlClient.SqlDataAdapter(sqlComandoCFOP)
            dataAdapter.Fill(dsGeral.Tables("nfe_cfop"))
            dataAdapter = New SqlClient.SqlDataAdapter(sqlCabecalho)
            dataAdapter.Fill(dsGeral.Tables("nfe_cabec"))
            dataAdapter = New SqlClient.SqlDataAdapter(sqlItens)
            dataAdapter.Fill(dsGeral.Tables("nfe_itens"))
            dataAdapter = New SqlClient.SqlDataAdapter(sqlRef)
            dataAdapter.Fill(dsGeral.Tables("nfe_ref"))
            dataAdapter = New SqlClient.SqlDataAdapter(sqlFrete)
            dataAdapter.Fill(dsGeral.Tables("nfe_frete"))
            'Buscar transportadora
            If dsGeral.Tables("nfe_cabec").Rows.Count <> 0 Then
                If Not IsDBNull(dsGeral.Tables("nfe_cabec").Rows(0)("cod_transportadora")) Then
                    sqlTransp.Parameters("pcodigo").Value = dsGeral.Tables("nfe_cabec").Rows(0)("cod_transportadora")
                    dataAdapter = New SqlClient.SqlDataAdapter(sqlTransp)
                    dataAdapter.Fill(dsGeral.Tables("nfe_transportadora"))
                End If
            End If
            'Dataadapters extras
            dataAdapter = New SqlClient.SqlDataAdapter(sqlNFEEST)
            dataAdapter.Fill(dsGeral.Tables("nfe_estados"))
            dataAdapter = New SqlClient.SqlDataAdapter(sqlASTEST)
            dataAdapter.Fill(dsGeral.Tables("a_estado"))
            dataAdapter = New SqlClient.SqlDataAdapter(sqlunid)
            dataAdapter.Fill(dsGeral.Tables("unidade"))
            dataAdapter = New SqlClient.SqlDataAdapter(sqlparam)
            dataAdapter.Fill(dsGeral.Tables("parametros"))
        Catch ex As Exception
            ' Clearing the collection discards the tables that were already filled, so a failure
            ' at any step yields an empty DataSet.
            dsGeral.Tables.Clear()
        End Try
        Return dsGeral
    End Function

    ''' <summary>
    ''' Searches suppliers whose address razao or fantasia contains wc_Nome, limited to
    ''' usarpedcompra=1 and ordered by fantasia. The left join returns one row per address, so a
    ''' supplier with two matching addresses appears twice. A supplier without an address can still
    ''' match through fantasia. An empty wc_Nome becomes '%%', which matches every non-null name.
    ''' Wildcard characters typed by the user keep their LIKE meaning.
    ''' </summary>
    Public Function dsNFE_fornecedor_partenome(wn_registro As Integer, wc_Nome As String) As DataTable
        'Declarações
        Dim con As New SqlClient.SqlConnection
        Dim dataAdapter As SqlClient.SqlDataAdapter
        'Atribuições
        con.ConnectionString = string_conexao(wn_registro)

        'Data table
        Dim dtt As New DataTable("retorno")

        Dim sqlComando As New SqlClient.SqlCommand
        sqlComando.Connection = con
        ' The parameter is concatenated with % inside SQL, so the search text is never built into
        ' the command string.
        sqlComando.CommandText = "Select fornecedor.fantasia,fornecedor.cod_pessoa,fornecedor_endereco.* from fornecedor left join fornecedor_endereco On fornecedor.codigo=fornecedor_endereco.cod_fornecedor where ((fornecedor_endereco.razao Like '%' + @pNome + '%') or (fornecedor.fantasia LIKE '%' + @pNome + '%')) and usarpedcompra=1 order by fornecedor.fantasia"
        sqlComando.Parameters.Add("pNome", SqlDbType.VarChar)
        sqlComando.Parameters("pNome").Value = wc_Nome

        'Carregar
        Try
            dataAdapter = New SqlClient.SqlDataAdapter(sqlComando)
            dataAdapter.Fill(dtt)
        Catch ex As Exception
            ' On failure the columns are removed, so the caller receives a table with no schema.
            dtt.Columns.Clear()
        End Try
        Return dtt
    End Function

    ''' <summary>
    ''' Returns the store's ultimanota, or -1 when the query fails. When no store row matches,
    ''' ExecuteScalar returns Nothing and CInt turns it into 0. When ultimanota is null, CInt on
    ''' DBNull throws, and the catch returns -1.
    ''' </summary>
    Public Function dsNFE_numero_nota(wn_registro As Integer, wn_codigoloja As Integer) As Integer
        'Declarações
        Dim con As New SqlClient.SqlConnection
        'Atribuições
        con.ConnectionString = string_conexao(wn_registro)

        ' -1 is the value returned when the connection or the conversion fails.
        Dim n As Integer = -1 ' Número de retorno

        Dim sqlComando As New SqlClient.SqlCommand
        sqlComando.Connection = con
        sqlComando.CommandText = "select ultimanota from loja where codigo=@pcodigo"
        sqlComando.Parameters.Add("pcodigo", SqlDbType.VarChar)
        sqlComando.Parameters("pcodigo").Value = wn_codigoloja

        'Executar comando
        Try
            Rotinas.abrir_cnSQL(con)
            ' ExecuteScalar reads only the first column of the first row.
            n = CInt(sqlComando.ExecuteScalar())
            Rotinas.fechar_cn(con)
        Catch ex As Exception
            ' The connection is closed in both paths, so the open from abrir_cnSQL is always
            ' paired with a close.
            Rotinas.fechar_cn(con)
            n = -1
        End Try

        Return n

    End Function


End Module
