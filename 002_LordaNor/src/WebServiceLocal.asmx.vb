' Holds four database write routines that share one pattern. Each builds parameterized SqlCommands
' on a connection from string_conexao(wn_registro), opens it with abrir_cnSQL and runs every write
' inside a single SqlTransaction. The outcome goes back in a one-row retorno table: "vf" is True
' with an empty "mensagem" on commit. If opening or beginning the transaction fails, a fixed
' connection message comes back and nothing is written. A failure during the work rolls back,
' closes the connection and returns text from mensagem_erro_comum. Callers must read vf, because
' failures inside the try blocks are caught and never rethrown.
Imports System.Data.SqlClient
Imports System.Math
Imports Newtonsoft.Json
Imports RestSharp

Partial Module WebServiceLocal

    ''' <summary>
    ''' Moves orders listed in tbPedidos in batch. Each row's "codigo" is looked up in mp_pedido,
    ''' and only orders whose cod_status is currently 14 are set to 19 and get a history row. Orders
    ''' at any other status are skipped silently, and vf is still True. For example, with three rows
    ''' at statuses 14, 19 and 14, two orders change and two history rows are written. An empty
    ''' tbPedidos commits an empty transaction and returns True.
    ''' </summary>
    Public Function frmMP_Auto_StatusEnviadoLote(ByVal wn_registro As Integer, ByVal wn_codusuario As Integer, ByVal tbPedidos As DataTable) As DataTable

        'FUNCAO PARA SALVAR NO BANCO

        Dim nRegistro As New SqlClient.SqlConnection
        Dim sr As New SqlClient.SqlCommand
        Dim sc As New SqlClient.SqlCommand
        Dim st As New SqlClient.SqlCommand
        Dim iSatus As Integer

        nRegistro.ConnectionString = string_conexao(wn_registro)
        '**************
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        ' The single result row is pre-filled as a failure, so any early return already carries vf
        ' False.
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False

        sr.Connection = nRegistro
        sr.CommandText = "select cod_status from mp_pedido where codigo=@pcodigo"
        sr.Parameters.Add("pcodigo", SqlDbType.Int)

        sc.Connection = nRegistro
        sc.CommandText = "update mp_pedido set cod_status=@pcod_status where codigo=@pcodigo"
        sc.Parameters.Add("pcod_status", SqlDbType.Int)
        sc.Parameters.Add("pcodigo", SqlDbType.Int)
        ' The target status and the history fields below are fixed for the whole batch, so they
        ' are set once here. Only the order code changes per row inside the loop.
        sc.Parameters("pcod_status").Value = 19

        st.Connection = nRegistro
        st.CommandText = "insert into mp_statuspedidohistorico (cod_pedido,cod_usuario,cod_statusde,cod_statuspara,dtmovimento,obs) values (@pcod_pedido,@pcod_usuario,@pcod_statusde,@pcod_statuspara,@pdtmovimento,@pobs)"
        st.Parameters.Add("pcod_pedido", SqlDbType.Int)
        st.Parameters.Add("pcod_usuario", SqlDbType.Int)
        st.Parameters.Add("pcod_statusde", SqlDbType.Int)
        st.Parameters.Add("pcod_statuspara", SqlDbType.Int)
        st.Parameters.Add("pdtmovimento", SqlDbType.Date)
        st.Parameters.Add("pobs", SqlDbType.VarChar)
        st.Parameters("pcod_usuario").Value = wn_codusuario
        st.Parameters("pcod_statusde").Value = 14
        st.Parameters("pcod_statuspara").Value = 19
        ' Today is read once, so every history row in the batch carries the same date and no time
        ' of day.
        st.Parameters("pdtmovimento").Value = Today
        st.Parameters("pobs").Value = "MUDANÇA DE STATUS EM LOTE"

        ' Declared outside the Try so that the later Try and Catch blocks can commit or roll back
        ' the same transaction.
        Dim trans_slv As SqlClient.SqlTransaction
        Dim i As Integer
        Try
            Call abrir_cnSQL(nRegistro)
            trans_slv = nRegistro.BeginTransaction
            ' All three commands must be enlisted, because ADO.NET refuses to run a command on a
            ' connection with a pending local transaction unless its Transaction is set.
            sr.Transaction = trans_slv
            sc.Transaction = trans_slv
            st.Transaction = trans_slv
        Catch ex As Exception
            Call fechar_cn(nRegistro)
            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False
            Return tbRetorno
        End Try
        Try

            For i = 0 To tbPedidos.Rows.Count - 1
                With tbPedidos.Rows(i)
                    sr.Parameters("pcodigo").Value = .Item("codigo")
                    ' A missing order makes ExecuteScalar return Nothing, which converts to 0 and
                    ' skips the row. A NULL cod_status arrives as DBNull, whose conversion throws,
                    ' and that rolls back the whole batch.
                    iSatus = sr.ExecuteScalar
                    If iSatus = 14 Then
                        sc.Parameters("pcodigo").Value = .Item("codigo")
                        sc.ExecuteNonQuery()

                        st.Parameters("pcod_pedido").Value = .Item("codigo")
                        st.ExecuteNonQuery()
                    End If
                End With
            Next

            ' The commit comes only after every row is processed, so one failing row undoes the
            ' updates already made for earlier rows.
            trans_slv.Commit()
            Call fechar_cn(nRegistro)
            tbRetorno.Rows(0).Item("mensagem") = ""
            tbRetorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                ' The rollback has its own Try because the connection may already be unusable. In
                ' that case the fixed communication message replaces the normal error text.
                trans_slv.Rollback()
                Call fechar_cn(nRegistro)
                tbRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)      'Incluido funcao "mensagem_erro_comum" para tratar erro de Lock, no caso de Timeout, 18/07/2023
                tbRetorno.Rows(0).Item("vf") = False
            Catch exr As Exception
                Call fechar_cn(nRegistro)
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
            End Try
        End Try
        Return tbRetorno
    End Function
    ''' <summary>
    ''' Stamps sincro_pedido_data in mp_parametros with the database server's current date and time,
    ''' returning the same one-row result table. The UPDATE has no WHERE clause, so it writes to
    ''' every row of mp_parametros. It succeeds even when that table is empty.
    ''' </summary>
    Public Function frmMP_Auto_DataSincroPedidos(ByVal wn_registro As Integer) As DataTable

        'FUNCAO PARA SALVAR NO BANCO

        Dim nRegistro As New SqlClient.SqlConnection
        Dim sc As New SqlClient.SqlCommand

        nRegistro.ConnectionString = string_conexao(wn_registro)
        '**************
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False

        sc.Connection = nRegistro
        ' GETDATE() is evaluated by SQL Server, so the stamp uses the database server's clock and
        ' keeps the time of day. The other routines here use the web process's Today instead.
        sc.CommandText = "update mp_parametros set sincro_pedido_data=GETDATE()"

        Dim trans As SqlClient.SqlTransaction
        Try
            Call abrir_cnSQL(nRegistro)
            trans = nRegistro.BeginTransaction
            sc.Transaction = trans
        Catch ex As Exception
            Call fechar_cn(nRegistro)
            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False
            Return tbRetorno
        End Try
        Try

            sc.ExecuteNonQuery()

            trans.Commit()
            Call fechar_cn(nRegistro)
            tbRetorno.Rows(0).Item("mensagem") = ""
            tbRetorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                Call fechar_cn(nRegistro)
                tbRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)      'Incluido funcao "mensagem_erro_comum" para tratar erro de Lock, no caso de Timeout, 18/07/2023
                tbRetorno.Rows(0).Item("vf") = False
            Catch exr As Exception
                Call fechar_cn(nRegistro)
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
            End Try
        End Try
        Return tbRetorno
    End Function
    ''' <summary>
    ''' Stores wn_codigopedido as the rodizio value of one store row, then writes each product's
    ''' qtdtotal into estoquemomento of that order's items. Both steps run in one transaction.
    ''' </summary>
    Public Function frmMP_Auto_RodizioQuantidadesAtendimento(ByVal wn_registro As Integer, ByVal wn_codigopedido As Integer, ByVal wn_lojaatende As Integer, ByVal wn_lojatransfereorigem As Integer, ByVal tbEstoqueTotal As DataTable) As DataTable

        'FUNCAO PARA SALVAR NO BANCO

        Dim nRegistro As New SqlClient.SqlConnection
        Dim sr As New SqlClient.SqlCommand
        Dim sc As New SqlClient.SqlCommand


        nRegistro.ConnectionString = string_conexao(wn_registro)
        '**************
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False

        sr.Connection = nRegistro
        ' A nonzero wn_lojaatende chooses mp_autolojaatende keyed by that store, and
        ' wn_lojatransfereorigem is ignored. Otherwise mp_autolojatransfere keyed by
        ' wn_lojatransfereorigem is used. For example, (5, 9) updates mp_autolojaatende where
        ' cod_loja=5, while (0, 9) updates mp_autolojatransfere where cod_loja=9. An unmatched
        ' store updates zero rows and still counts as success.
        If wn_lojaatende <> 0 Then
            sr.CommandText = "update mp_autolojaatende set rodizio=@prodizio where cod_loja=@pcod_loja"
            sr.Parameters.Add("prodizio", SqlDbType.Int)
            sr.Parameters.Add("pcod_loja", SqlDbType.Int)
            sr.Parameters("prodizio").Value = wn_codigopedido
            sr.Parameters("pcod_loja").Value = wn_lojaatende
        Else
            sr.CommandText = "update mp_autolojatransfere set rodizio=@prodizio where cod_loja=@pcod_loja"
            sr.Parameters.Add("prodizio", SqlDbType.Int)
            sr.Parameters.Add("pcod_loja", SqlDbType.Int)
            sr.Parameters("prodizio").Value = wn_codigopedido
            sr.Parameters("pcod_loja").Value = wn_lojatransfereorigem
        End If

        sc.Connection = nRegistro
        sc.CommandText = "update mp_pedidoitem set estoquemomento=@pestoquemomento where cod_pedido=@pcod_pedido and cod_produto=@pcod_produto"
        sc.Parameters.Add("pestoquemomento", SqlDbType.Int)
        sc.Parameters.Add("pcod_pedido", SqlDbType.Int)
        sc.Parameters.Add("pcod_produto", SqlDbType.Int)


        Dim trans_slv As SqlClient.SqlTransaction
        Dim i As Integer
        Try
            Call abrir_cnSQL(nRegistro)
            trans_slv = nRegistro.BeginTransaction
            sr.Transaction = trans_slv
            sc.Transaction = trans_slv
        Catch ex As Exception
            Call fechar_cn(nRegistro)
            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False
            Return tbRetorno
        End Try
        Try

            ' The rodizio update runs before the item loop, so a failing item update also rolls it
            ' back.
            sr.ExecuteNonQuery()

            ' Each row needs "qtdtotal" and "cod_produto". A product that is not an item of the
            ' order matches nothing and is ignored. If a product is repeated, the last row's
            ' quantity remains.
            For i = 0 To tbEstoqueTotal.Rows.Count - 1
                With tbEstoqueTotal.Rows(i)
                    sc.Parameters("pestoquemomento").Value = .Item("qtdtotal")
                    sc.Parameters("pcod_pedido").Value = wn_codigopedido
                    sc.Parameters("pcod_produto").Value = .Item("cod_produto")
                    sc.ExecuteNonQuery()
                End With
            Next

            trans_slv.Commit()
            Call fechar_cn(nRegistro)
            tbRetorno.Rows(0).Item("mensagem") = ""
            tbRetorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                trans_slv.Rollback()
                Call fechar_cn(nRegistro)
                tbRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)      'Incluido funcao "mensagem_erro_comum" para tratar erro de Lock, no caso de Timeout, 18/07/2023
                tbRetorno.Rows(0).Item("vf") = False
            Catch exr As Exception
                Call fechar_cn(nRegistro)
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
            End Try
        End Try
        Return tbRetorno
    End Function
    ''' <summary>
    ''' Redirects an emitted order from wn_lojaentra to wn_lojasai. For every item, stock at
    ''' wn_lojasai drops by qtd and stock at wn_lojaentra rises by qtd. Two estoquecc ledger rows
    ''' record the movement. The order's three store columns are then set to wn_lojasai, and a
    ''' history row is logged. Everything commits together or not at all.
    ''' </summary>
    Public Function frmMP_Auto_RevogarPedidoConfirmadoEmitido(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_usuario As Integer, ByVal wn_lojaentra As Integer, ByVal wn_lojasai As Integer, ByVal wn_statusatual As Integer) As DataTable

        'FUNCAO PARA SALVAR NO BANCO

        Dim nRegistro As New SqlClient.SqlConnection
        Dim st1 As New SqlClient.SqlCommand
        Dim st2 As New SqlClient.SqlCommand
        Dim sl As New SqlClient.SqlCommand
        Dim sll As New SqlClient.SqlDataAdapter
        Dim sle As New SqlClient.SqlCommand
        ' One reader variable is reused for both stock lookups. Each reader must be closed before
        ' the next command runs on this connection, because a connection allows only one open
        ' reader by default.
        Dim dr As SqlClient.SqlDataReader
        Dim si As New SqlClient.SqlCommand
        Dim sm As New SqlClient.SqlCommand
        Dim al As New SqlClient.SqlCommand
        Dim hs As New SqlClient.SqlCommand
        Dim tbitensPedido As New DataTable("itens")
        Dim tbitensPedido1 As New DataTable("itens")

        nRegistro.ConnectionString = string_conexao(wn_registro)

        '**************
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False

        sl.Connection = nRegistro
        ' Loads the order's items. Each row later needs cod_produto, cod_modelo and qtd.
        sl.CommandText = "select cod_produto,cod_modelo,qtd from mp_pedidoitem where cod_pedido=@pcod_pedido"
        sl.Parameters.Add("pcod_pedido", SqlDbType.Int)
        sl.Parameters("pcod_pedido").Value = wn_codpedido

        sle.Connection = nRegistro
        sle.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
        sle.Parameters.Add("pcod_loja", SqlDbType.Int)
        sle.Parameters.Add("pcod_produto", SqlDbType.Int)

        st1.Connection = nRegistro
        st1.CommandText = "insert into estoque (cod_loja,cod_produto,cod_modelo,qtde) values (@pcod_loja,@pcod_produto,@pcod_modelo,@pqtde)"
        st1.Parameters.Add("pcod_loja", SqlDbType.Int)
        st1.Parameters.Add("pcod_produto", SqlDbType.Int)
        st1.Parameters.Add("pcod_modelo", SqlDbType.Int)
        st1.Parameters.Add("pqtde", SqlDbType.Int)

        st2.Connection = nRegistro
        st2.CommandText = "update estoque set qtde=qtde-@pqtde where codigo=@pcodigo"
        st2.Parameters.Add("pqtde", SqlDbType.Int)
        st2.Parameters.Add("pcodigo", SqlDbType.Int)

        al.Connection = nRegistro
        al.CommandText = "update estoque set qtde=qtde+@pqtde where codigo=@pcodigo"
        al.Parameters.Add("pqtde", SqlDbType.Int)
        al.Parameters.Add("pcodigo", SqlDbType.Int)

        si.Connection = nRegistro
        si.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values (@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        si.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        si.Parameters.Add("pcod_loja", SqlDbType.Int)
        si.Parameters.Add("pcod_produto", SqlDbType.Int)
        si.Parameters.Add("pcod_modelo", SqlDbType.Int)
        si.Parameters.Add("pcod_tipo", SqlDbType.Int)
        si.Parameters.Add("pqtde", SqlDbType.Int)
        si.Parameters.Add("pcod_relacao", SqlDbType.Int)

        sm.Connection = nRegistro
        sm.CommandText = "update mp_pedido set cod_loja=@pcod_loja,cod_lojadestino=@pcod_lojadestino,cod_lojaacao=@pcod_lojaacao where codigo=@pcodigo"
        sm.Parameters.Add("pcod_loja", SqlDbType.Int)
        sm.Parameters.Add("pcod_lojadestino", SqlDbType.Int)
        sm.Parameters.Add("pcod_lojaacao", SqlDbType.Int)
        sm.Parameters.Add("pcodigo", SqlDbType.Int)

        ' The order update and the history row do not depend on the items, so their values are
        ' fixed once before the transaction.
        sm.Parameters("pcod_loja").Value = wn_lojasai
        sm.Parameters("pcod_lojadestino").Value = wn_lojasai
        sm.Parameters("pcod_lojaacao").Value = wn_lojasai
        sm.Parameters("pcodigo").Value = wn_codpedido

        hs.Connection = nRegistro
        hs.CommandText = "insert into mp_statuspedidohistorico (cod_pedido,cod_usuario,cod_statusde,cod_statuspara,dtmovimento,obs) values (@pcod_pedido,@pcod_usuario,@pcod_statusde,@pcod_statuspara,@pdtmovimento,@pobs)"
        hs.Parameters.Add("pcod_pedido", SqlDbType.Int)
        hs.Parameters.Add("pcod_usuario", SqlDbType.Int)
        hs.Parameters.Add("pcod_statusde", SqlDbType.Int)
        hs.Parameters.Add("pcod_statuspara", SqlDbType.Int)
        hs.Parameters.Add("pdtmovimento", SqlDbType.Date)
        hs.Parameters.Add("pobs", SqlDbType.VarChar)

        hs.Parameters("pcod_pedido").Value = wn_codpedido
        hs.Parameters("pcod_usuario").Value = wn_usuario
        hs.Parameters("pcod_statusde").Value = wn_statusatual
        ' From and to are both wn_statusatual: the history records the redirect without changing
        ' the order's status.
        hs.Parameters("pcod_statuspara").Value = wn_statusatual
        hs.Parameters("pdtmovimento").Value = Today
        hs.Parameters("pobs").Value = "ATENDIMENTO EMITIDO FOI REDIRECIONADO"


        Dim trans_slv As SqlClient.SqlTransaction
        Dim i As Integer
        Dim j As Integer
        Try
            Call abrir_cnSQL(nRegistro)
            trans_slv = nRegistro.BeginTransaction
            sl.Transaction = trans_slv
            sle.Transaction = trans_slv
            st1.Transaction = trans_slv
            st2.Transaction = trans_slv
            al.Transaction = trans_slv
            si.Transaction = trans_slv
            sm.Transaction = trans_slv
            hs.Transaction = trans_slv
        Catch ex As Exception
            Call fechar_cn(nRegistro)
            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False
            Return tbRetorno
        End Try
        Try
            '****************
            'INCLUI O ESTOQUE

            sll = New SqlClient.SqlDataAdapter(sl)
            ' The whole item list is buffered in memory first, so no reader is open while the
            ' per-item stock writes run on the same connection. Fill runs inside the transaction
            ' because sl was enlisted.
            sll.Fill(tbitensPedido1)

            ' An order with no items makes no stock or ledger changes, but the store reassignment
            ' and history row are still written.
            For i = 0 To tbitensPedido1.Rows.Count - 1
                With tbitensPedido1.Rows(i)

                    'SE NAO EXISTIR ESTOQUE PARA A LOJA, INCLUIR EM ESTOQUE
                    j = 0
                    sle.Parameters("pcod_loja").Value = wn_lojasai
                    sle.Parameters("pcod_produto").Value = .Item("cod_produto")
                    dr = sle.ExecuteReader
                    If dr.Read = True Then
                        ' GetInt32 requires estoque.codigo to be an integer column. A different
                        ' type throws, and the whole redirect rolls back.
                        j = dr.GetInt32(0)
                    End If
                    dr.Close()
                    If j = 0 Then

                        st1.Parameters("pcod_loja").Value = wn_lojasai
                        st1.Parameters("pcod_produto").Value = .Item("cod_produto")
                        st1.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                        ' With no stock row at the leaving store, one is created with the negated
                        ' quantity. For example, qtd 3 gives qtde -3, so stock can go negative
                        ' rather than being refused.
                        st1.Parameters("pqtde").Value = (.Item("qtd") * (-1))
                        st1.ExecuteNonQuery()
                    Else
                        st2.Parameters("pqtde").Value = .Item("qtd")
                        st2.Parameters("pcodigo").Value = j
                        ' An existing row is decremented in SQL (qtde=qtde-@pqtde), so the new
                        ' value is computed from the committed row, not from a value read earlier.
                        ' For example, 10 with qtd 3 leaves 7.
                        st2.ExecuteNonQuery()

                    End If

                    ''************************

                    j = 0
                    sle.Parameters("pcod_loja").Value = wn_lojaentra
                    sle.Parameters("pcod_produto").Value = .Item("cod_produto")
                    dr = sle.ExecuteReader
                    If dr.Read = True Then
                        j = dr.GetInt32(0)
                    End If
                    dr.Close()
                    ' This mirrors the leaving-store step, but the receiving store gains the
                    ' quantity: a new row starts at +qtd, or an existing row is incremented.
                    If j = 0 Then

                        st1.Parameters("pcod_loja").Value = wn_lojaentra
                        st1.Parameters("pcod_produto").Value = .Item("cod_produto")
                        st1.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                        st1.Parameters("pqtde").Value = .Item("qtd")
                        st1.ExecuteNonQuery()
                    Else

                        al.Parameters("pqtde").Value = .Item("qtd")
                        al.Parameters("pcodigo").Value = j
                        al.ExecuteNonQuery()
                    End If


                    ' One ledger row is written per store per item. The leaving store gets
                    ' cod_tipo 18 with -qtd and the receiving store gets cod_tipo 22 with +qtd, so
                    ' for qtd 3 the two rows are -3 and +3. Both carry the order code as
                    ' cod_relacao.
                    si.Parameters("pdtmovimento").Value = Today
                    si.Parameters("pcod_loja").Value = wn_lojasai
                    si.Parameters("pcod_produto").Value = .Item("cod_produto")
                    si.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                    si.Parameters("pcod_tipo").Value = 18
                    si.Parameters("pqtde").Value = (.Item("qtd") * (-1))
                    si.Parameters("pcod_relacao").Value = wn_codpedido
                    si.ExecuteNonQuery()

                    si.Parameters("pdtmovimento").Value = Today
                    si.Parameters("pcod_loja").Value = wn_lojaentra
                    si.Parameters("pcod_produto").Value = .Item("cod_produto")
                    si.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                    si.Parameters("pcod_tipo").Value = 22
                    si.Parameters("pqtde").Value = .Item("qtd")
                    si.Parameters("pcod_relacao").Value = wn_codpedido
                    si.ExecuteNonQuery()
                End With
            Next

            ' The order update and history insert run after all items, so an item failure leaves
            ' the order's stores unchanged once the transaction is rolled back.
            sm.ExecuteNonQuery()
            hs.ExecuteNonQuery()

            ' The commit is reached only if every stock, ledger, order and history write
            ' succeeded.
            trans_slv.Commit()
            Call fechar_cn(nRegistro)
            tbRetorno.Rows(0).Item("mensagem") = ""
            tbRetorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                trans_slv.Rollback()
                Call fechar_cn(nRegistro)
                tbRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)      'Incluido funcao "mensagem_erro_comum" para tratar erro de Lock, no caso de Timeout, 18/07/2023
                tbRetorno.Rows(0).Item("vf") = False
            Catch exr As Exception
                Call fechar_cn(nRegistro)
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
            End Try
        End Try
        Return tbRetorno
    End Function

End Module
