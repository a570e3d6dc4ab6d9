' These routines each take a connection string chosen by wn_registro, open their own connection,
' and either return data or report the outcome in a one-row retorno table whose mensagem and vf
' columns the caller reads. The routines that write run all their commands in one SqlTransaction,
' so a failure on any row rolls back the whole call. frmTransfenciaEstoqueLojasMultiplo_Salvar and
' frmTransfenciaAuto_VoltarPasso work as a pair on transferencia_auto: each save stamps its rows
' with one idpasso, and the undo deletes the rows of the newest idpasso of a model. The two
' venda_movimento routines write the movement and then, per store listed, queue an 'I' or 'U' row
' in venda_movimento_atualiza and bump that store's comunica counter.
Imports System.Data.SqlClient
Partial Module WebServiceLocal


    ''' <summary>
    ''' Records one transfer row per line of tbEnvio for a single model and colour, then returns
    ''' every pending transfer row of the model. On a failure the returned table has no columns.
    ''' </summary>
    Public Function frmTransfenciaEstoqueLojasMultiplo_Salvar(ByVal wn_registro As Integer, ByVal wn_modelo As Integer, ByVal wn_modelocor As Integer, ByVal wn_codusuario As Integer, ByVal tbEnvio As DataTable) As DataTable
        Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbPendente As New DataTable("pendentes")

        Dim _Random As New Random
        ' One value per call, stamped as idpasso on every row inserted below, so all rows of this
        ' save form one group that frmTransfenciaAuto_VoltarPasso can delete together.
        ' Random.Next(1, 10000000) returns 1 to 9999999 and never 0, which matters because the
        ' undo routine reads 0 as "no step exists".
        Dim wn_seqtransferencia As Integer = _Random.Next(1, 10000000)

        Dim cmdInsertTransferencia As SqlCommand = New SqlCommand
        cmdInsertTransferencia.Connection = cn
        ' The command and its parameters are built once and reused for every row of tbEnvio; only
        ' the parameter values change inside the loop.
        cmdInsertTransferencia.CommandText = "insert into transferencia_auto " &
            "(dtemissao,cod_lojasaida,cod_lojaentrada,cod_modelo,cod_modelocor,cod_tamanho,qtde_original,idpasso,cod_usuario) " &
            "values " &
            "(@pdtemissao,@pcod_lojasaida,@pcod_lojaentrada,@pcod_modelo,@pcod_modelocor,@pcod_tamanho,@pqtde_original,@pidpasso,@pcod_usuario)"

        cmdInsertTransferencia.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmdInsertTransferencia.Parameters.Add("pcod_lojasaida", SqlDbType.Int)
        cmdInsertTransferencia.Parameters.Add("pcod_lojaentrada", SqlDbType.Int)
        cmdInsertTransferencia.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmdInsertTransferencia.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        cmdInsertTransferencia.Parameters.Add("pcod_tamanho", SqlDbType.Int)
        cmdInsertTransferencia.Parameters.Add("pqtde_original", SqlDbType.Int)
        cmdInsertTransferencia.Parameters.Add("pidpasso", SqlDbType.Int)
        cmdInsertTransferencia.Parameters.Add("pcod_usuario", SqlDbType.Int)

        Dim cmdSelect As New SqlCommand
        cmdSelect.Connection = cn
        ' Filters on model only, so the result includes rows of every colour and of earlier saves,
        ' not just the rows inserted by this call.
        cmdSelect.CommandText = "SELECT qtde_original,cod_tamanho,cod_lojaentrada,cod_lojasaida,cod_modelocor from transferencia_auto where cod_modelo=@pcod_modelo"
        cmdSelect.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmdSelect.Parameters("pcod_modelo").Value = wn_modelo

        Dim daSelect As SqlClient.SqlDataAdapter

        Dim tn As SqlTransaction
        Dim i As Integer
        Try
            ' If opening the connection or starting the transaction fails, nothing has been
            ' written and the caller gets the empty, column-less table.
            Call abrir_cnSQL(cn)
            tn = cn.BeginTransaction
            cmdInsertTransferencia.Transaction = tn
            ' The select shares the transaction so that, running on the same connection, it sees
            ' the rows this call has inserted but not yet committed.
            cmdSelect.Transaction = tn
        Catch ex As Exception
            Call fechar_cn(cn)
            Return tbPendente
        End Try

        Try

            ' With an empty tbEnvio no row is inserted; the select still runs and returns the
            ' model's existing rows, and the empty transaction is committed.
            For i = 0 To tbEnvio.Rows.Count - 1
                With tbEnvio.Rows(i)

                    ' Today carries only the date, matching the Date parameter type.
                    cmdInsertTransferencia.Parameters("pdtemissao").Value = Today
                    ' Each tbEnvio row must have the columns cod_lojasaida, cod_lojaentrada,
                    ' cod_tamanho and qtd; a missing column throws and sends the call to the
                    ' rollback below. Model, colour, user and idpasso come from the arguments and
                    ' are the same for every row.
                    cmdInsertTransferencia.Parameters("pcod_lojasaida").Value = .Item("cod_lojasaida")
                    cmdInsertTransferencia.Parameters("pcod_lojaentrada").Value = .Item("cod_lojaentrada")
                    cmdInsertTransferencia.Parameters("pcod_modelo").Value = wn_modelo
                    cmdInsertTransferencia.Parameters("pcod_modelocor").Value = wn_modelocor
                    cmdInsertTransferencia.Parameters("pcod_tamanho").Value = .Item("cod_tamanho")
                    cmdInsertTransferencia.Parameters("pqtde_original").Value = .Item("qtd")
                    cmdInsertTransferencia.Parameters("pidpasso").Value = wn_seqtransferencia
                    cmdInsertTransferencia.Parameters("pcod_usuario").Value = wn_codusuario

                    cmdInsertTransferencia.ExecuteNonQuery()

                End With
            Next

            ' retorno 
            daSelect = New SqlClient.SqlDataAdapter(cmdSelect)
            ' Fill runs before Commit, inside the transaction, so the returned rows and the
            ' inserts succeed or fail together.
            daSelect.Fill(tbPendente)

            tn.Commit()
            Call fechar_cn(cn)

        Catch ex As Exception
            ' Rollback removes every row inserted by this call. Clearing the columns is how the
            ' caller tells a failure from a model that simply has no rows.
            Try
                tn.Rollback()
                Call fechar_cn(cn)
                tbPendente.Columns.Clear()
            Catch ex2 As Exception
                ' Reached when Rollback itself throws; the connection is still closed and the
                ' result still marked as failed by having no columns.
                Call fechar_cn(cn)
                tbPendente.Columns.Clear()
            End Try
        End Try

        Return tbPendente
    End Function

    ''' <summary>
    ''' For each row of tbCodigos, reads the transfer key from column codigo and writes the totals
    ''' into columns qtd_transferida and valor_transferido of that same table, which is then
    ''' returned. It only reads from the database, so no transaction is used.
    ''' </summary>
    Public Function frmTransferenciaQuantidadeTransferida(wn_registro As Integer, tbCodigos As DataTable) As DataTable
        Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim drSelect As SqlClient.SqlDataReader

        Dim cmdSelect As SqlClient.SqlCommand
        cmdSelect = New SqlClient.SqlCommand

        cmdSelect.Connection = cn
        ' valor weights each item's quantity by its colour's cost price. Example: items of 2 units
        ' at 10.00 and 3 units at 5.00 give total 5 and valor 35.00.
        cmdSelect.CommandText = "select sum(qtde) as total, " &
                                    " sum(modelo_cor.precocusto * transferencia_item.qtde) as valor  " &
                                    "  from  " &
                                    "  transferencia_item  " &
                                    "  inner join produto on transferencia_item.cod_produto=produto.codigo  " &
                                    "  inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo  " &
                                    "  where  " &
                                    "  cod_transferencia=@pcod_transferencia"
        cmdSelect.Parameters.Add("pcod_transferencia", SqlDbType.Int)


        Try
            Call abrir_cnSQL(cn)
        Catch ex As Exception
            Call fechar_cn(cn)
            ' On failure the caller's own table is stripped of its columns and returned, so the
            ' caller detects the error by the column count.
            tbCodigos.Columns.Clear()
            Return tbCodigos
        End Try

        Try

            Dim i As Integer

            For i = 0 To tbCodigos.Rows.Count - 1

                cmdSelect.Parameters("pcod_transferencia").Value = tbCodigos.Rows(i).Item("codigo")
                ' The reader is closed at the end of each pass because a connection without
                ' multiple active result sets allows only one open reader at a time.
                drSelect = cmdSelect.ExecuteReader
                ' An aggregate without GROUP BY returns one row even when no item matches; its
                ' sums are then NULL and are written as 0 and 0D.
                If drSelect.Read() Then
                    tbCodigos.Rows(i).Item("qtd_transferida") = If(drSelect.IsDBNull(0), 0, drSelect.GetInt32(0))
                    tbCodigos.Rows(i).Item("valor_transferido") = If(drSelect.IsDBNull(1), 0D, drSelect.GetDecimal(1))
                End If
                drSelect.Close()
            Next

            Call fechar_cn(cn)

            ' Accepting the changes makes the written totals the rows' original values, so the
            ' returned rows are in the Unchanged state.
            tbCodigos.AcceptChanges()

        Catch ex As Exception
            ' A failure part-way through the loop still clears all columns, discarding the totals
            ' already written.
            Call fechar_cn(cn)
            tbCodigos.Columns.Clear()
        End Try

        Return tbCodigos
    End Function

    ''' <summary>
    ''' Undoes the most recent save of a model by deleting every transferencia_auto row of its
    ''' newest idpasso. vf is True only when a step was found and deleted.
    ''' </summary>
    Public Function frmTransfenciaAuto_VoltarPasso(wn_registro As Integer, ByVal wn_modelo As Integer) As DataTable
        Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The row is filled with an empty message and False first, so every return path hands back
        ' one defined row.
        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0).Item("mensagem") = ""
        tb.Rows(0).Item("vf") = False

        Dim cmdDelete As New SqlClient.SqlCommand
        cmdDelete.Connection = cn
        cmdDelete.CommandText = "delete from transferencia_auto where idpasso=@pidpasso"
        cmdDelete.Parameters.Add("pidpasso", SqlDbType.Int)

        'Verifica qual o ultimo passo para deletar
        Dim cmdSelect As New SqlClient.SqlCommand
        cmdSelect.Connection = cn
        ' The row with the highest codigo for the model names the newest step; the delete then
        ' filters on idpasso alone, removing every row of that step.
        cmdSelect.CommandText = "select top 1 idpasso from transferencia_auto where cod_modelo = @pcod_modelo order by codigo desc"
        cmdSelect.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmdSelect.Parameters("pcod_modelo").Value = wn_modelo

        Dim tn As SqlClient.SqlTransaction
        Dim _idUltimaDelecao As Integer

        Try
            Call abrir_cnSQL(cn)
            tn = cn.BeginTransaction
            cmdDelete.Transaction = tn
            cmdSelect.Transaction = tn
        Catch ex As Exception
            Call fechar_cn(cn)
            tb.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0).Item("vf") = False
            Return tb
        End Try

        Try

            ' When the model has no rows ExecuteScalar returns Nothing, which converts to 0 in the
            ' Integer, giving the "no operations" branch below.
            _idUltimaDelecao = cmdSelect.ExecuteScalar()

            ' Saves never stamp 0 as idpasso, so 0 can only mean that no step was found.
            If _idUltimaDelecao <> 0 Then
                cmdDelete.Parameters("pidpasso").Value = _idUltimaDelecao
                cmdDelete.ExecuteNonQuery()
            End If

            ' Committed even when nothing was deleted, which ends the transaction before the
            ' connection is closed.
            tn.Commit()
            Call fechar_cn(cn)

            If _idUltimaDelecao = 0 Then
                tb.Rows(0).Item("mensagem") = "Não existem operações para esse Modelo/Referência."
                tb.Rows(0).Item("vf") = False
            Else
                tb.Rows(0).Item("mensagem") = ""
                tb.Rows(0).Item("vf") = True
            End If

        Catch ex As Exception
            Try
                tn.Rollback()
                Call fechar_cn(cn)
                ' The message text comes from mensagem_erro_comum, given the registry and the
                ' exception text.
                tb.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                ' Used when Rollback itself throws, for example when the connection has already
                ' been lost.
                tb.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tb
    End Function

    ''' <summary>
    ''' Replaces all store targets of one month and year with the rows of tbMetas, as a single
    ''' transaction. vf is True on success.
    ''' </summary>
    Public Function frmMetasLojas_Salvar(wn_registro As Integer, wn_mes As Integer, wn_ano As Integer, ByVal tbMetas As DataTable) As DataTable
        Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0).Item("mensagem") = ""
        tb.Rows(0).Item("vf") = False

        Dim cmdInsert As New SqlClient.SqlCommand
        cmdInsert.Connection = cn
        ' mes and ano are set once below and shared by every insert; only the store and the four
        ' target values change per row.
        cmdInsert.CommandText = "insert into metas_loja (cod_loja,mes,ano,meta_loja,segundameta,terceirameta,meta_vendedor) values (@pcod_loja,@pmes,@pano,@pmeta_loja,@psegundameta,@pterceirameta,@pmeta_vendedor)"
        cmdInsert.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInsert.Parameters.Add("pmes", SqlDbType.Int)
        cmdInsert.Parameters.Add("pano", SqlDbType.Int)
        cmdInsert.Parameters.Add("pmeta_loja", SqlDbType.Decimal)
        cmdInsert.Parameters.Add("psegundameta", SqlDbType.Decimal)
        cmdInsert.Parameters.Add("pterceirameta", SqlDbType.Decimal)
        cmdInsert.Parameters.Add("pmeta_vendedor", SqlDbType.Decimal)
        cmdInsert.Parameters("pmes").Value = wn_mes
        cmdInsert.Parameters("pano").Value = wn_ano


        Dim cmdDelete As New SqlClient.SqlCommand
        cmdDelete.Connection = cn
        ' The delete covers every store for the period, not only the stores listed in tbMetas, so
        ' tbMetas must hold the full set. Example: if the period had stores 1, 2 and 3 and tbMetas
        ' lists 1 and 2, store 3 has no target after commit.
        cmdDelete.CommandText = "delete from metas_loja where mes=@pmes and ano=@pano"
        cmdDelete.Parameters.Add("pmes", SqlDbType.Int)
        cmdDelete.Parameters.Add("pano", SqlDbType.Int)
        cmdDelete.Parameters("pmes").Value = wn_mes
        cmdDelete.Parameters("pano").Value = wn_ano

        Dim tn As SqlClient.SqlTransaction
        Dim i As Integer
        Try
            Call abrir_cnSQL(cn)
            tn = cn.BeginTransaction
            cmdInsert.Transaction = tn
            cmdDelete.Transaction = tn
        Catch ex As Exception
            Call fechar_cn(cn)
            tb.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0).Item("vf") = False
            Return tb
        End Try

        Try

            ' The delete runs first and inside the transaction, so if any insert fails the
            ' rollback restores the previous targets. An empty tbMetas clears the period and still
            ' reports success.
            cmdDelete.ExecuteNonQuery()

            For i = 0 To tbMetas.Rows.Count - 1
                With tbMetas.Rows(i)
                    ' Each row needs the columns cod_loja, meta_loja, segundameta, terceirameta
                    ' and meta_vendedor.
                    cmdInsert.Parameters("pcod_loja").Value = .Item("cod_loja")
                    cmdInsert.Parameters("pmeta_loja").Value = .Item("meta_loja")
                    cmdInsert.Parameters("psegundameta").Value = .Item("segundameta")
                    cmdInsert.Parameters("pterceirameta").Value = .Item("terceirameta")
                    cmdInsert.Parameters("pmeta_vendedor").Value = .Item("meta_vendedor")
                    cmdInsert.ExecuteNonQuery()
                End With
            Next

            tn.Commit()
            Call fechar_cn(cn)

            tb.Rows(0).Item("mensagem") = ""
            tb.Rows(0).Item("vf") = True

        Catch ex As Exception
            Try
                tn.Rollback()
                Call fechar_cn(cn)
                tb.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                tb.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tb
    End Function

    ''' <summary>
    ''' Inserts one venda_movimento row and, for each store in tbLojas, queues an 'I' entry for it
    ''' and raises that store's comunica counter, all in one transaction.
    ''' </summary>
    Public Function frmVendaMovimentoManutencao_I(ByVal wn_registro As Integer, ByVal wc_descricao As String, ByVal wn_codtipo As Integer, ByVal wc_ID As String, ByVal tbLojas As DataTable, wl_configurar As Boolean, wn_codsubgrupo As Integer, wn_codlocal As Integer, wn_codformapagto As Integer) As DataTable
        Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0).Item("mensagem") = ""
        tb.Rows(0).Item("vf") = False

        'Inserir
        Dim cmdInsert As New SqlClient.SqlCommand
        cmdInsert.Connection = cn
        cmdInsert.CommandText = "insert into venda_movimento " &
            "(descricao,cod_tipo,IDmovimento,cod_subgrupo,cod_formapagto,cod_local)" &
            " values " &
            "(@pdescricao,@pcod_tipo,@pIDmovimento,@pcod_subgrupo,@pcod_formapagto,@pcod_local); select cast(scope_identity() as int)"
        cmdInsert.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdInsert.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdInsert.Parameters.Add("pIDmovimento", SqlDbType.VarChar)
        cmdInsert.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cmdInsert.Parameters.Add("pcod_formapagto", SqlDbType.Int)
        cmdInsert.Parameters.Add("pcod_local", SqlDbType.Int)
        cmdInsert.Parameters("pdescricao").Value = wc_descricao
        cmdInsert.Parameters("pcod_tipo").Value = wn_codtipo
        cmdInsert.Parameters("pIDmovimento").Value = wc_ID
        ' When wl_configurar is False the three fields are stored as NULL and the subgroup,
        ' payment form and location arguments are ignored.
        cmdInsert.Parameters("pcod_subgrupo").Value = IIf(wl_configurar, wn_codsubgrupo, DBNull.Value)
        cmdInsert.Parameters("pcod_formapagto").Value = IIf(wl_configurar, wn_codformapagto, DBNull.Value)
        cmdInsert.Parameters("pcod_local").Value = IIf(wl_configurar, wn_codlocal, DBNull.Value)

        'Inserindo na tabela temporária para comunicação offline
        Dim cmdInsertAtualiza As New SqlClient.SqlCommand
        cmdInsertAtualiza.Connection = cn
        ' The operation code 'I' is fixed in the SQL; only the store and the movement key vary per
        ' row.
        cmdInsertAtualiza.CommandText = "insert into venda_movimento_atualiza (loja,cod_venda_movimento,operacao) values (@ploja,@pcod_venda_movimento,'I')"
        cmdInsertAtualiza.Parameters.Add("ploja", SqlDbType.Int)
        cmdInsertAtualiza.Parameters.Add("pcod_venda_movimento", SqlDbType.Int)

        Dim cmdUpdateLoja As New SqlClient.SqlCommand
        cmdUpdateLoja.Connection = cn
        ' comunica is incremented once per listed store, so a store listed twice gets two queue
        ' rows and is raised by 2.
        cmdUpdateLoja.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmdUpdateLoja.Parameters.Add("pcodigo", SqlDbType.Int)


        Dim tn As SqlClient.SqlTransaction
        Dim i, _ID As Integer
        Try
            Call abrir_cnSQL(cn)
            tn = cn.BeginTransaction
            cmdInsert.Transaction = tn
            cmdInsertAtualiza.Transaction = tn
            cmdUpdateLoja.Transaction = tn
        Catch ex As Exception
            Call fechar_cn(cn)
            tb.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0).Item("vf") = False
            Return tb
        End Try

        Try

            ' The insert returns the key of the new row from the same batch, inside the same
            ' transaction.
            _ID = cmdInsert.ExecuteScalar

            ' Each tbLojas row needs a codigo column. With no stores the movement is still
            ' inserted and the call reports success.
            For i = 0 To tbLojas.Rows.Count - 1
                With tbLojas.Rows(i)

                    cmdInsertAtualiza.Parameters("ploja").Value = .Item("codigo")
                    ' Every queue row points to the same new key returned by the insert.
                    cmdInsertAtualiza.Parameters("pcod_venda_movimento").Value = _ID
                    cmdInsertAtualiza.ExecuteNonQuery()

                    cmdUpdateLoja.Parameters("pcodigo").Value = .Item("codigo")
                    cmdUpdateLoja.ExecuteNonQuery()

                End With
            Next

            tn.Commit()
            Call fechar_cn(cn)

            tb.Rows(0).Item("mensagem") = ""
            tb.Rows(0).Item("vf") = True

        Catch ex As Exception
            Try
                tn.Rollback()
                Call fechar_cn(cn)
                tb.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                tb.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tb
    End Function

    ''' <summary>
    ''' Updates the venda_movimento row wn_codigo and, per store in tbLojas, queues a 'U' entry and
    ''' raises comunica, following the same steps and transaction as the insert routine.
    ''' </summary>
    Public Function frmVendaMovimentoManutencao_U(wn_registro As Integer, wn_codigo As Integer, wc_descricao As String, wn_codtipo As Integer, wc_ID As String, ByVal tbLojas As DataTable, wl_configurar As Boolean, wn_codsubgrupo As Integer, wn_codlocal As Integer, wn_codformapagto As Integer) As DataTable
        Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0).Item("mensagem") = ""
        tb.Rows(0).Item("vf") = False

        'Update
        Dim cmdUpdate As New SqlClient.SqlCommand
        cmdUpdate.Connection = cn
        ' If no row has codigo wn_codigo the update affects zero rows without an error, and the
        ' queue rows and counters are still written.
        cmdUpdate.CommandText = "update venda_movimento set descricao=@pdescricao,cod_tipo=@pcod_tipo,IDmovimento=@pIDmovimento,cod_subgrupo=@pcod_subgrupo,cod_formapagto=@pcod_formapagto,cod_local=@pcod_local where codigo=@pcodigo"
        cmdUpdate.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdUpdate.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdUpdate.Parameters.Add("pIDmovimento", SqlDbType.VarChar)
        cmdUpdate.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cmdUpdate.Parameters.Add("pcod_formapagto", SqlDbType.Int)
        cmdUpdate.Parameters.Add("pcod_local", SqlDbType.Int)
        cmdUpdate.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUpdate.Parameters("pdescricao").Value = wc_descricao
        cmdUpdate.Parameters("pcod_tipo").Value = wn_codtipo
        cmdUpdate.Parameters("pIDmovimento").Value = wc_ID
        ' Same rule as on insert: without wl_configurar these three columns are set to NULL,
        ' clearing any values stored before.
        cmdUpdate.Parameters("pcod_subgrupo").Value = IIf(wl_configurar, wn_codsubgrupo, DBNull.Value)
        cmdUpdate.Parameters("pcod_formapagto").Value = IIf(wl_configurar, wn_codformapagto, DBNull.Value)
        cmdUpdate.Parameters("pcod_local").Value = IIf(wl_configurar, wn_codlocal, DBNull.Value)
        cmdUpdate.Parameters("pcodigo").Value = wn_codigo


        'Inserindo na tabela temporária para comunicação offline
        Dim cmdInsertAtualiza As New SqlClient.SqlCommand
        cmdInsertAtualiza.Connection = cn
        cmdInsertAtualiza.CommandText = "insert into venda_movimento_atualiza (loja,cod_venda_movimento,operacao) values (@ploja,@pcod_venda_movimento,'U')"
        cmdInsertAtualiza.Parameters.Add("ploja", SqlDbType.Int)
        cmdInsertAtualiza.Parameters.Add("pcod_venda_movimento", SqlDbType.Int)

        Dim cmdUpdateLoja As New SqlClient.SqlCommand
        cmdUpdateLoja.Connection = cn
        cmdUpdateLoja.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmdUpdateLoja.Parameters.Add("pcodigo", SqlDbType.Int)


        Dim tn As SqlClient.SqlTransaction
        Dim i As Integer
        Try
            Call abrir_cnSQL(cn)
            tn = cn.BeginTransaction
            cmdUpdate.Transaction = tn
            cmdInsertAtualiza.Transaction = tn
            cmdUpdateLoja.Transaction = tn
        Catch ex As Exception
            Call fechar_cn(cn)
            tb.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0).Item("vf") = False
            Return tb
        End Try

        Try
            ' The update runs before the queue rows, inside the same transaction, so a failure on
            ' any store also undoes the change to the movement.
            cmdUpdate.ExecuteNonQuery()

            For i = 0 To tbLojas.Rows.Count - 1
                With tbLojas.Rows(i)

                    cmdInsertAtualiza.Parameters("ploja").Value = .Item("codigo")
                    ' The movement's key does not change on update, so every queue row carries
                    ' wn_codigo.
                    cmdInsertAtualiza.Parameters("pcod_venda_movimento").Value = wn_codigo
                    cmdInsertAtualiza.ExecuteNonQuery()

                    cmdUpdateLoja.Parameters("pcodigo").Value = .Item("codigo")
                    cmdUpdateLoja.ExecuteNonQuery()

                End With
            Next

            ' Commit comes only after every store has been queued and counted; vf is set to True
            ' only after it succeeds.
            tn.Commit()
            Call fechar_cn(cn)

            tb.Rows(0).Item("mensagem") = ""
            tb.Rows(0).Item("vf") = True

        Catch ex As Exception
            Try
                tn.Rollback()
                Call fechar_cn(cn)
                tb.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                tb.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tb
    End Function
End Module
