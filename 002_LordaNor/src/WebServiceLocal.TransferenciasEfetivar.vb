' Writes store-to-store transfer data to SQL Server. Each function builds its connection from
' string_conexao(wn_registro) and its parameterized commands, then opens the connection with
' abrir_cnSQL. It starts one transaction, attaches every command to it, runs the work, commits and
' closes with fechar_cn. On failure it rolls back and reports a message from mensagem_erro_comum,
' or a fixed text if the rollback itself throws. Together the functions create or edit a manual
' transfer, stage automatic transfers in transferencia_auto, delete staged rows, turn prepared
' data into real transfers, and replace a store's list of blocked destinations.
Imports System.Data.SqlClient
Imports System.Xml.Serialization
Imports RestSharp
Imports System.Data.OleDb
Imports Newtonsoft.Json.Linq

Partial Module WebServiceLocal

#Region "Tranferencia Loja"
    ''' <summary>
    ''' Saves a manual transfer and its items in one transaction. When wc_operacao is "I" a new
    ''' header is inserted and its identity becomes the code. Otherwise header wn_codigo gets a new
    ''' total and loses all its items. In both cases the items are then rebuilt from tbItens, and
    ''' the row returned carries codigo, mensagem and vf.
    ''' </summary>
    Public Function frmTransfenciaIncluir_Efetivar(wn_registro As Integer,
                                            wn_codigo As Integer,
                                            wn_usuario As Integer,
                                            wc_operacao As String,
                                            wn_lojaorigem As Integer,
                                            wn_lojadestino As Integer,
                                            tbItens As DataTable) As DataTable

        Dim cn As New SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        ' The single result row starts as a failure (codigo 0, vf False), so every exit path
        ' returns exactly one row and only the success branch has to flip it.
        Dim tbRet As New dsRetornoWeb.retornoDataTable
        tbRet.Rows.Add()
        tbRet.Rows(0)("codigo") = 0
        tbRet.Rows(0)("mensagem") = ""
        tbRet.Rows(0)("vf") = False

        ' The total is summed over every row before any database work, e.g. transferir values 3, 0
        ' and 2 give qtde_total 5, while only the two nonzero rows later become items.
        Dim vn_qtde_total As Integer = 0
        Dim ln As Integer
        For ln = 0 To tbItens.Rows.Count - 1
            vn_qtde_total += tbItens.Rows(ln)("transferir")
        Next


        ' The batch ends with select cast(scope_identity() as int), so ExecuteScalar returns the
        ' identity generated by this insert in the same scope rather than one from another
        ' session.
        Dim cmdIns As New SqlCommand
        cmdIns.Connection = cn
        cmdIns.CommandText = "insert into transferencia (dtemissao,usuario_emissao,cod_lojasaida,cod_lojaentrada,cod_status,cod_origem,qtde_total) values (@pdtemissao,@pusuario_emissao,@pcod_lojasaida,@pcod_lojaentrada,@pcod_status,@pcod_origem,@pqtde_total); select cast(scope_identity() as int)"
        cmdIns.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmdIns.Parameters.Add("pusuario_emissao", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_lojasaida", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_lojaentrada", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdIns.Parameters.Add("pqtde_total", SqlDbType.Int)
        cmdIns.Parameters("pdtemissao").Value = Date.Today
        cmdIns.Parameters("pusuario_emissao").Value = wn_usuario
        cmdIns.Parameters("pcod_lojasaida").Value = wn_lojaorigem
        cmdIns.Parameters("pcod_lojaentrada").Value = wn_lojadestino
        ' Manual transfers are always created with cod_status 1 and cod_origem 1; automatically
        ' generated ones below use status 2.
        cmdIns.Parameters("pcod_status").Value = 1
        cmdIns.Parameters("pcod_origem").Value = 1
        cmdIns.Parameters("pqtde_total").Value = vn_qtde_total

        ' The edit path changes only qtde_total; stores, user and status of the existing header
        ' are left as they were.
        Dim cmdUpd As New SqlCommand
        cmdUpd.Connection = cn
        cmdUpd.CommandText = "update transferencia set qtde_total=@pqtde_total where codigo=@pcodigo"
        cmdUpd.Parameters.Add("pqtde_total", SqlDbType.Int)
        cmdUpd.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUpd.Parameters("pqtde_total").Value = vn_qtde_total
        cmdUpd.Parameters("pcodigo").Value = wn_codigo

        ' Items are replaced wholesale on edit: this delete clears every item of the transfer
        ' before the same insert loop used for new transfers runs.
        Dim cmdExcItem As New SqlCommand
        cmdExcItem.Connection = cn
        cmdExcItem.CommandText = "delete from transferencia_item where cod_transferencia=@pcod_transferencia"
        cmdExcItem.Parameters.Add("pcod_transferencia", SqlDbType.Int)

        Dim cmdInsItem As New SqlCommand
        cmdInsItem.Connection = cn
        ' The column qtde is always written as the literal 0; only qtde_original carries the
        ' requested amount.
        cmdInsItem.CommandText = "insert into transferencia_item (cod_transferencia,cod_produto,qtde_original,qtde) values (@pcod_transferencia,@pcod_produto,@pqtde_original,0)"
        cmdInsItem.Parameters.Add("pcod_transferencia", SqlDbType.Int)
        cmdInsItem.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdInsItem.Parameters.Add("pqtde_original", SqlDbType.Int)

        Dim vn_codigo As Integer = 0

        ' The inner Try handles everything after the transaction starts, so this outer catch
        ' effectively covers failures to open the connection or begin the transaction.
        Try
            abrir_cnSQL(cn)
            Dim trans As SqlTransaction = cn.BeginTransaction
            cmdIns.Transaction = trans
            cmdUpd.Transaction = trans
            cmdExcItem.Transaction = trans
            cmdInsItem.Transaction = trans

            Try
                ' The comparison is exact and case-sensitive; any value other than "I", including
                ' an empty string, is treated as an edit of wn_codigo.
                If wc_operacao = "I" Then
                    ' The insert returns the new transfer's codigo.
                    vn_codigo = cmdIns.ExecuteScalar()
                Else
                    cmdUpd.ExecuteNonQuery()
                    vn_codigo = wn_codigo
                    cmdExcItem.Parameters("pcod_transferencia").Value = vn_codigo
                    cmdExcItem.ExecuteNonQuery()
                End If

                ' The transfer code is the same for every item, so it is set once before the loop
                ' and only product and quantity change per row.
                cmdInsItem.Parameters("pcod_transferencia").Value = vn_codigo
                For ln = 0 To tbItens.Rows.Count - 1
                    Dim rwItens As DataRow = tbItens.Rows(ln)
                    ' Rows whose transferir is not zero are inserted, which includes negative
                    ' values; zero rows are skipped.
                    If rwItens("transferir") <> 0 Then
                        cmdInsItem.Parameters("pcod_produto").Value = rwItens("cod_produto")
                        cmdInsItem.Parameters("pqtde_original").Value = rwItens("transferir")
                        cmdInsItem.ExecuteNonQuery()
                    End If
                Next

                ' Commit happens before the result is marked successful, so vf becomes True only
                ' after the data is durable.
                trans.Commit()

                fechar_cn(cn)
                tbRet.Rows(0)("codigo") = vn_codigo
                tbRet.Rows(0)("mensagem") = ""
                tbRet.Rows(0)("vf") = True

            Catch exTrans As Exception
                ' If Rollback itself throws, for example because the connection dropped, the
                ' nested catch still closes the connection and returns a generic communication
                ' message.
                Try
                    trans.Rollback()
                    fechar_cn(cn)
                    tbRet.Rows(0)("codigo") = 0
                    tbRet.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, exTrans.Message, True)
                    tbRet.Rows(0)("vf") = False
                Catch exTranErro As Exception
                    fechar_cn(cn)
                    tbRet.Rows(0)("codigo") = 0
                    tbRet.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                    tbRet.Rows(0)("vf") = False
                End Try
            End Try

        Catch exC As Exception
            fechar_cn(cn)
            tbRet.Rows(0)("codigo") = 0
            tbRet.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRet.Rows(0)("vf") = False
            Return tbRet
        End Try

        Return tbRet
    End Function
    ''' <summary>
    ''' Stages automatic transfers of one model, color and size from wn_lojasaida to each
    ''' destination in tbEnvio (column codigo is the destination store, qtd the quantity). It then
    ''' returns every staged row for that model, read inside the same transaction. On any failure it
    ''' returns a table with no columns and no message, so callers can tell failure only by the
    ''' empty shape.
    ''' </summary>
    Public Function frmTransfenciaEstoqueLojas_Salvar(wn_registro As Integer,
                                               wn_modelo As Integer,
                                               wn_modelocor As Integer,
                                               wn_tamanho As Integer,
                                               wn_lojasaida As Integer,
                                               wn_codusuario As Integer,
                                               tbEnvio As DataTable) As DataTable

        Dim cn As New SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRet As New DataTable("pendentes")

        ' Random.Next excludes its upper bound, so idpasso falls in 1 to 9,999,999. One value is
        ' shared by all rows inserted in this call, marking them as a batch, but nothing prevents
        ' two calls from drawing the same number.
        Dim R As New Random()
        Dim vn_idpasso As Integer = R.Next(1, 10000000)

        Dim cmdIns As New SqlCommand
        cmdIns.Connection = cn

        cmdIns.CommandText = "insert into transferencia_auto (dtemissao,cod_lojasaida,cod_lojaentrada,cod_modelo,cod_modelocor,cod_tamanho,qtde_original,idpasso,cod_usuario) values (@pdtemissao,@pcod_lojasaida,@pcod_lojaentrada,@pcod_modelo,@pcod_modelocor,@pcod_tamanho,@pqtde_original,@pidpasso,@pcod_usuario)"

        cmdIns.Parameters.Add("pdtemissao", SqlDbType.Date)

        cmdIns.Parameters.Add("pcod_lojasaida", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_lojaentrada", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_tamanho", SqlDbType.Int)
        cmdIns.Parameters.Add("pqtde_original", SqlDbType.Int)
        cmdIns.Parameters.Add("pidpasso", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_usuario", SqlDbType.Int)

        Dim cmdPen As New SqlCommand
        cmdPen.Connection = cn
        ' The pending query filters only by cod_modelo, so the result also includes rows staged
        ' earlier, by other users, and for other colors and sizes of the model.
        cmdPen.CommandText = "SELECT qtde_original,cod_tamanho,cod_lojaentrada,cod_lojasaida,cod_modelocor from transferencia_auto where cod_modelo=@pcod_modelo"
        cmdPen.Parameters.Add("pcod_modelo", SqlDbType.Int)

        cmdPen.Parameters("pcod_modelo").Value = wn_modelo

        Dim dt As SqlDataAdapter

        ' trans is declared outside the first Try so the second block can use it; a connection
        ' failure returns before that block is reached.
        Dim trans As SqlTransaction
        Dim ln As Integer
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmdIns.Transaction = trans
            cmdPen.Transaction = trans

        Catch exC As Exception
            fechar_cn(cn)
            ' At this point tbRet has never been filled, so clearing its columns just guarantees
            ' the empty failure shape.
            tbRet.Columns.Clear()
            Return tbRet
        End Try

        Try
            For ln = 0 To tbEnvio.Rows.Count - 1
                Dim rwEnvio As DataRow = tbEnvio.Rows(ln)

                ' All nine parameters are reassigned on every row even though only destination and
                ' quantity vary per row.
                cmdIns.Parameters("pdtemissao").Value = Date.Today
                cmdIns.Parameters("pcod_lojasaida").Value = wn_lojasaida
                cmdIns.Parameters("pcod_lojaentrada").Value = rwEnvio("codigo")
                cmdIns.Parameters("pcod_modelo").Value = wn_modelo
                cmdIns.Parameters("pcod_modelocor").Value = wn_modelocor
                cmdIns.Parameters("pcod_tamanho").Value = wn_tamanho
                cmdIns.Parameters("pqtde_original").Value = rwEnvio("qtd")
                cmdIns.Parameters("pidpasso").Value = vn_idpasso
                cmdIns.Parameters("pcod_usuario").Value = wn_codusuario
                cmdIns.ExecuteNonQuery()
            Next

            ' Fill uses cmdPen, which already holds the open connection and the transaction, so
            ' the query sees the rows just inserted before the commit.
            dt = New SqlDataAdapter(cmdPen)
            dt.Fill(tbRet)


            trans.Commit()

            fechar_cn(cn)
        Catch exDadosCabec As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                ' Fill may already have loaded rows when Commit fails, so columns are cleared here
                ' too, to return the same empty failure shape.
                tbRet.Columns.Clear()
            Catch exTran As Exception
                fechar_cn(cn)
                tbRet.Columns.Clear()
            End Try
        End Try
        Return tbRet

    End Function
    ''' <summary>
    ''' Deletes staged automatic transfers whose codigo appears in tbExcluir, all or none in one
    ''' transaction. An empty table commits nothing and still reports success, and codes with no
    ''' matching row delete zero rows without raising an error.
    ''' </summary>
    Public Function frmTransferenciaAuto_Excluir(wn_registro As Integer, tbExcluir As DataTable) As DataTable
        Dim cn As New SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRet As New dsRetornoWeb.retornoDataTable
        tbRet.Rows.Add()
        ' Unlike the transfer-saving function, this result row never sets codigo; callers get only
        ' mensagem and vf.
        tbRet.Rows(0)("mensagem") = ""
        tbRet.Rows(0)("vf") = False

        Dim ln As Integer
        Dim cmdExc As New SqlCommand
        cmdExc.Connection = cn
        cmdExc.CommandText = "delete from transferencia_auto where codigo=@pcodigo"
        cmdExc.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmdExc.Transaction = trans

        Catch exC As Exception
            fechar_cn(cn)
            tbRet.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRet.Rows(0)("vf") = False
            Return tbRet
        End Try

        Try
            For ln = 0 To tbExcluir.Rows.Count - 1
                Dim rwExcluir As DataRow = tbExcluir.Rows(ln)
                cmdExc.Parameters("pcodigo").Value = rwExcluir("codigo")
                cmdExc.ExecuteNonQuery()
            Next
            trans.Commit()
            fechar_cn(cn)
            tbRet.Rows(0)("mensagem") = ""
            tbRet.Rows(0)("vf") = True
        Catch exDadosCabec As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                tbRet.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, exDadosCabec.Message, True)
                tbRet.Rows(0)("vf") = False
            Catch exTran As Exception
                fechar_cn(cn)
                tbRet.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRet.Rows(0)("vf") = False
            End Try
        End Try

        Return tbRet
    End Function
    ''' <summary>
    ''' Turns caller-prepared data into real transfers. Each tbCabec row becomes a transferencia
    ''' header with status 2, and the tbItem rows sharing its chave become that header's items. The
    ''' staging table is then cleared, all of it when wn_tipotransferenciaauto is 1, otherwise only
    ''' wn_usuario's rows. Everything runs in one transaction, so a failure leaves both the
    ''' transfers and the staging data untouched.
    ''' </summary>
    Public Function frmTransferecnaiAuto_Gerar(wn_registro As Integer,
                                   wn_usuario As Integer,
                                   wn_tipotransferenciaauto As Integer,
                                   tbCabec As DataTable,
                                   tbItem As DataTable) As DataTable

        Dim cn As New SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRet As New dsRetornoWeb.retornoDataTable
        tbRet.Rows.Add()
        tbRet.Rows(0)("mensagem") = ""
        tbRet.Rows(0)("vf") = False

        Dim ln As Integer
        Dim rw As Integer

        Dim cmdIns As New SqlCommand
        cmdIns.Connection = cn
        cmdIns.CommandText = "insert into transferencia (dtemissao,usuario_emissao,cod_lojasaida,cod_lojaentrada,cod_status,cod_origem,qtde_total) values (@pdtemissao,@pusuario_emissao,@pcod_lojasaida,@pcod_lojaentrada,@pcod_status,@pcod_origem,@pqtde_total); select cast(scope_identity() as int)"
        cmdIns.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmdIns.Parameters.Add("pusuario_emissao", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_lojasaida", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_lojaentrada", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdIns.Parameters.Add("pqtde_total", SqlDbType.Int)


        Dim cmdInsItem As New SqlCommand
        cmdInsItem.Connection = cn
        cmdInsItem.CommandText = "insert into transferencia_item (cod_transferencia,cod_produto,qtde_original,qtde) values (@pcod_transferencia,@pcod_produto,@pqtde_original,0)"
        cmdInsItem.Parameters.Add("pcod_transferencia", SqlDbType.Int)
        cmdInsItem.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdInsItem.Parameters.Add("pqtde_original", SqlDbType.Int)

        Dim cmdExc As New SqlCommand
        cmdExc.Connection = cn
        ' This delete has no WHERE clause and removes every staged row for all users.
        cmdExc.CommandText = "delete from transferencia_auto"

        Dim cmdExccod_usuario As New SqlCommand
        cmdExccod_usuario.Connection = cn
        cmdExccod_usuario.CommandText = "delete from transferencia_auto where cod_usuario=@pcod_usuario"
        cmdExccod_usuario.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdExccod_usuario.Parameters("pcod_usuario").Value = wn_usuario

        Dim vn_codigo As Integer

        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmdIns.Transaction = trans
            cmdInsItem.Transaction = trans
            cmdExc.Transaction = trans
            cmdExccod_usuario.Transaction = trans

        Catch exC As Exception
            fechar_cn(cn)
            tbRet.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRet.Rows(0)("vf") = False
            Return tbRet
        End Try

        Try
            ' Each header's qtde_total is taken from the caller's row as given, not summed from
            ' the matching items, so the two can differ.
            For ln = 0 To tbCabec.Rows.Count - 1
                Dim rwCabec As DataRow = tbCabec.Rows(ln)
                cmdIns.Parameters("pdtemissao").Value = Date.Today
                cmdIns.Parameters("pusuario_emissao").Value = wn_usuario
                cmdIns.Parameters("pcod_lojasaida").Value = rwCabec("cod_lojasaida")
                cmdIns.Parameters("pcod_lojaentrada").Value = rwCabec("cod_lojaentrada")
                cmdIns.Parameters("pcod_status").Value = 2
                cmdIns.Parameters("pcod_origem").Value = 1
                cmdIns.Parameters("pqtde_total").Value = rwCabec("qtde_total")
                vn_codigo = cmdIns.ExecuteScalar()

                ' Every header scans all item rows. Items whose chave matches no header are never
                ' inserted, and items matching several headers are inserted under each one.
                ' Example: headers A and B with items A, A and B give the first transfer two items
                ' and the second one.
                For rw = 0 To tbItem.Rows.Count - 1
                    If rwCabec("chave") = tbItem.Rows(rw)("chave") Then
                        cmdInsItem.Parameters("pcod_transferencia").Value = vn_codigo
                        cmdInsItem.Parameters("pcod_produto").Value = tbItem.Rows(rw)("cod_produto")
                        cmdInsItem.Parameters("pqtde_original").Value = tbItem.Rows(rw)("qtde_original")
                        cmdInsItem.ExecuteNonQuery()
                    End If
                Next
            Next

            ' The staging rows are deleted only after all inserts, inside the same transaction, so
            ' a failure in either step rolls both back together.
            If wn_tipotransferenciaauto = 1 Then
                cmdExc.ExecuteNonQuery()
            Else
                cmdExccod_usuario.ExecuteNonQuery()
            End If

            trans.Commit()

            fechar_cn(cn)
            tbRet.Rows(0)("mensagem") = ""
            tbRet.Rows(0)("vf") = True

        Catch exDadosCabec As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                tbRet.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, exDadosCabec.Message, True)
                tbRet.Rows(0)("vf") = False
            Catch exTran As Exception
                fechar_cn(cn)
                tbRet.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRet.Rows(0)("vf") = False
            End Try
        End Try

        Return tbRet
    End Function

    ''' <summary>
    ''' Replaces the set of destination stores blocked for wn_codlojaorigem. All existing rows for
    ''' that origin are deleted, then one row is inserted per cod_destino in tbBloqueio. An empty
    ''' tbBloqueio therefore removes every block for the origin. If any insert fails, the rollback
    ''' restores the previous list.
    ''' </summary>
    Public Function frmTransferencia_Bloqueio_Loja(wn_registro As Integer, wn_codlojaorigem As Integer, tbBloqueio As DataTable) As DataTable
        Dim cn As New SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRet As New dsRetornoWeb.retornoDataTable
        tbRet.Rows.Add()
        tbRet.Rows(0)("mensagem") = ""
        tbRet.Rows(0)("vf") = False

        Dim ln As Integer
        Dim cmdExc As New SqlCommand
        cmdExc.Connection = cn
        cmdExc.CommandText = "delete from loja_bloqueio_transferencia where cod_origem=@pcod_origem"
        cmdExc.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdExc.Parameters("pcod_origem").Value = wn_codlojaorigem

        Dim cmdIns As New SqlCommand
        cmdIns.Connection = cn
        cmdIns.CommandText = "insert into loja_bloqueio_transferencia (cod_origem,cod_destino) values (@pcod_origem,@pcod_destino)"
        cmdIns.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_destino", SqlDbType.Int)

        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmdExc.Transaction = trans
            cmdIns.Transaction = trans

        Catch exC As Exception
            fechar_cn(cn)
            tbRet.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRet.Rows(0)("vf") = False
            Return tbRet
        End Try

        Try
            ' The delete runs first so that, after commit, the stored destinations match
            ' tbBloqueio exactly.
            cmdExc.ExecuteNonQuery()

            For ln = 0 To tbBloqueio.Rows.Count - 1
                Dim rwBloqueio As DataRow = tbBloqueio.Rows(ln)
                ' The origin always comes from the parameter, never from the table rows, so every
                ' inserted row belongs to the store whose old rows were just deleted.
                cmdIns.Parameters("pcod_origem").Value = wn_codlojaorigem
                cmdIns.Parameters("pcod_destino").Value = rwBloqueio("cod_destino")
                cmdIns.ExecuteNonQuery()
            Next
            trans.Commit()
            fechar_cn(cn)
            tbRet.Rows(0)("mensagem") = ""
            tbRet.Rows(0)("vf") = True
        Catch exDadosCabec As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                tbRet.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, exDadosCabec.Message, True)
                tbRet.Rows(0)("vf") = False
            Catch exTran As Exception
                fechar_cn(cn)
                tbRet.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRet.Rows(0)("vf") = False
            End Try
        End Try

        Return tbRet


    End Function

#End Region

End Module
