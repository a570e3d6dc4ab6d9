' Saves a store's settings or a store logo in SQL Server inside one transaction and reports the
' outcome in a one-row result table with mensagem and vf columns. Both functions build a
' connection from string_conexao for the given registro and prepare every command before opening
' it. They then open the connection with abrir_cnSQL and begin a transaction. Next they run the
' data change, insert a loja_atualiza row and increment comunica for each affected store. Success
' commits and sets vf True, and any failure rolls back and returns a message instead. Every path
' that hands back the result table calls fechar_cn first.
Imports System.Data.SqlClient
Imports LordaNor.Rotinas

Partial Module WebServiceLocal


    ''' <summary>
    ''' Saves one store. wn_codigo 0 inserts a new row under wn_codigoclientelordanor; any other
    ''' value updates the row with that codigo. Returns a one-row table whose vf is True only after
    ''' commit, with mensagem holding the error text otherwise.
    ''' </summary>
    Public Function frmLojasManutencao_IU(wn_registro As Integer, wn_codigo As Integer, wn_codigoclientelordanor As Integer, tbLoja As DataTable) As DataTable

        ' Each call builds its own connection from string_conexao(wn_registro). It stays closed
        ' until abrir_cnSQL runs in the first Try, so all commands can be prepared without
        ' touching the database.
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The return row starts with an empty message and vf False, so each exit only overwrites
        ' those two fields. A successful call also leaves mensagem empty, so callers must test vf
        ' rather than the message.
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False

        Dim cm_Inc As New SqlCommand
        cm_Inc.Connection = cn
        ' The batch inserts the store and then selects scope_identity() cast to int in the same
        ' command. ExecuteScalar therefore returns the codigo generated by this insert in this
        ' scope. Parameters are matched by name, so the order of the Add calls below need not
        ' follow the column list.
        cm_Inc.CommandText = "insert into loja (codigocliente,fantasia,razao,ativo,comunica,siglaloja,nomeetiqueta,deposito,desconto,titulo_pedido,subtitulo_pedido,vias_pedido,dias_alteracao,dias_cancelamento,dias_reabertura,dias_transferircaixa,dias_corrigirdata,dias_excluirnota,banca_autorizacao,bloqueiavenda,descontovm,descontosupervisor,periodorelatorioloja,exibircasaloja,permitetrocadinheiro,atacado_usar,atacado_desconto,atacado_qtdminimo,atacado_vlminimo,atacado_combo,atacado_multiplos) values (@pcodigocliente,@pfantasia,@prazao,@pativo,@pcomunica,@psiglaloja,@pnomeetiqueta,@pdeposito,@pdesconto,@ptitulo_pedido,@psubtitulo_pedido,@pvias_pedido,@pdias_alteracao,@pdias_cancelamento,@pdias_reabertura,@pdias_transferircaixa,@pdias_corrigirdata,@pdias_excluirnota,@pbanca_autorizacao,@pbloqueiavenda,@pdescontovm,@pdescontosupervisor,@pperiodorelatorioloja,@pexibircasaloja,@ppermitetrocadinheiro,@patacado_usar,@patacado_desconto,@patacado_qtdminimo,@patacado_vlminimo,@patacado_combo,@patacado_multiplos); select cast(scope_identity() as int)"
        cm_Inc.Parameters.Add("pcodigocliente", SqlDbType.Int)
        cm_Inc.Parameters.Add("pfantasia", SqlDbType.VarChar)
        cm_Inc.Parameters.Add("prazao", SqlDbType.VarChar)
        cm_Inc.Parameters.Add("pativo", SqlDbType.Bit)
        cm_Inc.Parameters.Add("pcomunica", SqlDbType.Int)
        cm_Inc.Parameters.Add("psiglaloja", SqlDbType.VarChar)
        cm_Inc.Parameters.Add("pnomeetiqueta", SqlDbType.VarChar)
        cm_Inc.Parameters.Add("pdeposito", SqlDbType.Bit)
        cm_Inc.Parameters.Add("pdesconto", SqlDbType.Decimal)
        cm_Inc.Parameters.Add("ptitulo_pedido", SqlDbType.VarChar)
        cm_Inc.Parameters.Add("psubtitulo_pedido", SqlDbType.VarChar)
        cm_Inc.Parameters.Add("pvias_pedido", SqlDbType.Int)
        cm_Inc.Parameters.Add("pdias_alteracao", SqlDbType.Int)
        cm_Inc.Parameters.Add("pdias_cancelamento", SqlDbType.Int)
        cm_Inc.Parameters.Add("pdias_reabertura", SqlDbType.Int)
        cm_Inc.Parameters.Add("pdias_transferircaixa", SqlDbType.Int)
        cm_Inc.Parameters.Add("pdias_corrigirdata", SqlDbType.Int)
        cm_Inc.Parameters.Add("pdias_excluirnota", SqlDbType.Int)
        cm_Inc.Parameters.Add("pbanca_autorizacao", SqlDbType.VarChar)
        cm_Inc.Parameters.Add("pbloqueiavenda", SqlDbType.VarChar)
        cm_Inc.Parameters.Add("pdescontovm", SqlDbType.Decimal)
        cm_Inc.Parameters.Add("pdescontosupervisor", SqlDbType.Decimal)
        cm_Inc.Parameters.Add("pperiodorelatorioloja", SqlDbType.Int)
        cm_Inc.Parameters.Add("pexibircasaloja", SqlDbType.VarChar)
        cm_Inc.Parameters.Add("ppermitetrocadinheiro", SqlDbType.Bit)
        cm_Inc.Parameters.Add("patacado_usar", SqlDbType.Bit)
        cm_Inc.Parameters.Add("patacado_qtdminimo", SqlDbType.Int)
        cm_Inc.Parameters.Add("patacado_vlminimo", SqlDbType.Decimal)
        cm_Inc.Parameters.Add("patacado_desconto", SqlDbType.Bit)
        cm_Inc.Parameters.Add("patacado_combo", SqlDbType.Bit)
        cm_Inc.Parameters.Add("patacado_multiplos", SqlDbType.Bit)

        ' Only the first row of tbLoja is read. An empty table throws here, outside any Try and
        ' before the connection opens, so that exception reaches the caller instead of the result
        ' table. Both commands are filled even though only one will run.
        With tbLoja.Rows(0)

            ' The client code comes from the wn_codigoclientelordanor argument, not from tbLoja.
            cm_Inc.Parameters("pcodigocliente").Value = wn_codigoclientelordanor
            cm_Inc.Parameters("pfantasia").Value = .Item("fantasia")
            cm_Inc.Parameters("prazao").Value = .Item("razao")
            ' A new store always starts with ativo False and comunica 0, whatever the row holds.
            ' The increment later in the same transaction then leaves comunica at 1 once the
            ' insert commits.
            cm_Inc.Parameters("pativo").Value = False
            cm_Inc.Parameters("pcomunica").Value = 0
            cm_Inc.Parameters("psiglaloja").Value = .Item("siglaloja")
            cm_Inc.Parameters("pnomeetiqueta").Value = .Item("nomeetiqueta")
            ' Row values are passed through as Object, so a DBNull in the row is sent as NULL and
            ' the column's own constraints decide whether it is accepted.
            cm_Inc.Parameters("pdeposito").Value = .Item("deposito")
            cm_Inc.Parameters("pdesconto").Value = .Item("desconto")
            cm_Inc.Parameters("ptitulo_pedido").Value = .Item("titulo_pedido")
            cm_Inc.Parameters("psubtitulo_pedido").Value = .Item("subtitulo_pedido")
            cm_Inc.Parameters("pvias_pedido").Value = .Item("vias_pedido")
            cm_Inc.Parameters("pdias_alteracao").Value = .Item("dias_alteracao")
            cm_Inc.Parameters("pdias_cancelamento").Value = .Item("dias_cancelamento")
            cm_Inc.Parameters("pdias_reabertura").Value = .Item("dias_reabertura")
            cm_Inc.Parameters("pdias_transferircaixa").Value = .Item("dias_transferircaixa")
            cm_Inc.Parameters("pdias_corrigirdata").Value = .Item("dias_corrigirdata")
            cm_Inc.Parameters("pdias_excluirnota").Value = .Item("dias_excluirnota")
            cm_Inc.Parameters("pbanca_autorizacao").Value = .Item("banca_autorizacao")
            cm_Inc.Parameters("pbloqueiavenda").Value = .Item("bloqueiavenda")
            cm_Inc.Parameters("pdescontovm").Value = .Item("descontovm")
            cm_Inc.Parameters("pdescontosupervisor").Value = .Item("descontosupervisor")
            cm_Inc.Parameters("pperiodorelatorioloja").Value = .Item("periodorelatorioloja")
            cm_Inc.Parameters("pexibircasaloja").Value = .Item("exibircasaloja")
            cm_Inc.Parameters("ppermitetrocadinheiro").Value = .Item("permitetrocadinheiro")
            cm_Inc.Parameters("patacado_usar").Value = .Item("atacado_usar")
            cm_Inc.Parameters("patacado_qtdminimo").Value = .Item("atacado_qtdminimo")
            cm_Inc.Parameters("patacado_vlminimo").Value = .Item("atacado_vlminimo")
            cm_Inc.Parameters("patacado_desconto").Value = .Item("atacado_desconto")
            cm_Inc.Parameters("patacado_combo").Value = .Item("atacado_combo")
            cm_Inc.Parameters("patacado_multiplos").Value = .Item("atacado_multiplos")

        End With

        ' The update writes the same editable columns as the insert but leaves codigocliente,
        ' ativo and comunica alone. Activation state and the counter therefore survive an edit.
        Dim cm_Alt As New SqlCommand
        cm_Alt.Connection = cn
        cm_Alt.CommandText = "update loja set fantasia=@pfantasia,razao=@prazao,siglaloja=@psiglaloja,nomeetiqueta=@pnomeetiqueta,deposito=@pdeposito,desconto=@pdesconto,titulo_pedido=@ptitulo_pedido,subtitulo_pedido=@psubtitulo_pedido,vias_pedido=@pvias_pedido,dias_alteracao=@pdias_alteracao,dias_cancelamento=@pdias_cancelamento,dias_reabertura=@pdias_reabertura,dias_transferircaixa=@pdias_transferircaixa,dias_corrigirdata=@pdias_corrigirdata,dias_excluirnota=@pdias_excluirnota,banca_autorizacao=@pbanca_autorizacao,bloqueiavenda=@pbloqueiavenda,descontovm=@pdescontovm,descontosupervisor=@pdescontosupervisor,periodorelatorioloja=@pperiodorelatorioloja,exibircasaloja=@pexibircasaloja,permitetrocadinheiro=@ppermitetrocadinheiro,atacado_usar=@patacado_usar,atacado_desconto=@patacado_desconto,atacado_qtdminimo=@patacado_qtdminimo,atacado_vlminimo=@patacado_vlminimo,atacado_combo=@patacado_combo,atacado_multiplos=@patacado_multiplos where codigo=@pcodigo"
        cm_Alt.Parameters.Add("pfantasia", SqlDbType.VarChar)
        cm_Alt.Parameters.Add("prazao", SqlDbType.VarChar)
        cm_Alt.Parameters.Add("psiglaloja", SqlDbType.VarChar)
        cm_Alt.Parameters.Add("pnomeetiqueta", SqlDbType.VarChar)
        cm_Alt.Parameters.Add("pdeposito", SqlDbType.Bit)
        cm_Alt.Parameters.Add("pdesconto", SqlDbType.Decimal)
        cm_Alt.Parameters.Add("ptitulo_pedido", SqlDbType.VarChar)
        cm_Alt.Parameters.Add("psubtitulo_pedido", SqlDbType.VarChar)
        cm_Alt.Parameters.Add("pvias_pedido", SqlDbType.Int)
        cm_Alt.Parameters.Add("pdias_alteracao", SqlDbType.Int)
        cm_Alt.Parameters.Add("pdias_cancelamento", SqlDbType.Int)
        cm_Alt.Parameters.Add("pdias_reabertura", SqlDbType.Int)
        cm_Alt.Parameters.Add("pdias_transferircaixa", SqlDbType.Int)
        cm_Alt.Parameters.Add("pdias_corrigirdata", SqlDbType.Int)
        cm_Alt.Parameters.Add("pdias_excluirnota", SqlDbType.Int)
        cm_Alt.Parameters.Add("pbanca_autorizacao", SqlDbType.VarChar)
        cm_Alt.Parameters.Add("pbloqueiavenda", SqlDbType.VarChar)
        cm_Alt.Parameters.Add("pdescontovm", SqlDbType.Decimal)
        cm_Alt.Parameters.Add("pdescontosupervisor", SqlDbType.Decimal)
        cm_Alt.Parameters.Add("pperiodorelatorioloja", SqlDbType.Int)
        cm_Alt.Parameters.Add("pexibircasaloja", SqlDbType.VarChar)
        cm_Alt.Parameters.Add("ppermitetrocadinheiro", SqlDbType.Bit)
        cm_Alt.Parameters.Add("patacado_usar", SqlDbType.Bit)
        cm_Alt.Parameters.Add("patacado_qtdminimo", SqlDbType.Int)
        cm_Alt.Parameters.Add("patacado_vlminimo", SqlDbType.Decimal)
        cm_Alt.Parameters.Add("patacado_desconto", SqlDbType.Bit)
        cm_Alt.Parameters.Add("patacado_combo", SqlDbType.Bit)
        cm_Alt.Parameters.Add("patacado_multiplos", SqlDbType.Bit)
        cm_Alt.Parameters.Add("pcodigo", SqlDbType.Int)

        With tbLoja.Rows(0)

            cm_Alt.Parameters("pfantasia").Value = .Item("fantasia")
            cm_Alt.Parameters("prazao").Value = .Item("razao")
            cm_Alt.Parameters("psiglaloja").Value = .Item("siglaloja")
            cm_Alt.Parameters("pnomeetiqueta").Value = .Item("nomeetiqueta")
            cm_Alt.Parameters("pdeposito").Value = .Item("deposito")
            cm_Alt.Parameters("pdesconto").Value = .Item("desconto")
            cm_Alt.Parameters("ptitulo_pedido").Value = .Item("titulo_pedido")
            cm_Alt.Parameters("psubtitulo_pedido").Value = .Item("subtitulo_pedido")
            cm_Alt.Parameters("pvias_pedido").Value = .Item("vias_pedido")
            cm_Alt.Parameters("pdias_alteracao").Value = .Item("dias_alteracao")
            cm_Alt.Parameters("pdias_cancelamento").Value = .Item("dias_cancelamento")
            cm_Alt.Parameters("pdias_reabertura").Value = .Item("dias_reabertura")
            cm_Alt.Parameters("pdias_transferircaixa").Value = .Item("dias_transferircaixa")
            cm_Alt.Parameters("pdias_corrigirdata").Value = .Item("dias_corrigirdata")
            cm_Alt.Parameters("pdias_excluirnota").Value = .Item("dias_excluirnota")
            cm_Alt.Parameters("pbanca_autorizacao").Value = .Item("banca_autorizacao")
            cm_Alt.Parameters("pbloqueiavenda").Value = .Item("bloqueiavenda")
            cm_Alt.Parameters("pdescontovm").Value = .Item("descontovm")
            cm_Alt.Parameters("pdescontosupervisor").Value = .Item("descontosupervisor")
            cm_Alt.Parameters("pperiodorelatorioloja").Value = .Item("periodorelatorioloja")
            cm_Alt.Parameters("pexibircasaloja").Value = .Item("exibircasaloja")
            cm_Alt.Parameters("ppermitetrocadinheiro").Value = .Item("permitetrocadinheiro")
            cm_Alt.Parameters("patacado_usar").Value = .Item("atacado_usar")
            cm_Alt.Parameters("patacado_qtdminimo").Value = .Item("atacado_qtdminimo")
            cm_Alt.Parameters("patacado_vlminimo").Value = .Item("atacado_vlminimo")
            cm_Alt.Parameters("patacado_desconto").Value = .Item("atacado_desconto")
            cm_Alt.Parameters("patacado_combo").Value = .Item("atacado_combo")
            cm_Alt.Parameters("patacado_multiplos").Value = .Item("atacado_multiplos")
            ' If no loja row has codigo wn_codigo, the update affects zero rows without raising an
            ' error. The log row and the comunica update below still run, and the call reports vf
            ' True.
            cm_Alt.Parameters("pcodigo").Value = wn_codigo

        End With



        Dim cm_loja_atualiza_inserir As New SqlCommand
        cm_loja_atualiza_inserir.Connection = cn
        cm_loja_atualiza_inserir.CommandText = "insert into loja_atualiza (loja,cod_loja,operacao) values (@ploja,@pcod_loja,@poperacao)"
        cm_loja_atualiza_inserir.Parameters.Add("ploja", SqlDbType.Int)
        cm_loja_atualiza_inserir.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm_loja_atualiza_inserir.Parameters.Add("poperacao", SqlDbType.VarChar)

        ' comunica is incremented rather than assigned, so each successful save raises it by one.
        ' For example, a store at 4 is at 5 after one edit.
        Dim cm_loja_comunica As New SqlCommand
        cm_loja_comunica.Connection = cn
        cm_loja_comunica.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cm_loja_comunica.Parameters.Add("pcodigo", SqlDbType.Int)

        ' tran is declared outside both Try blocks so that the second block can commit or roll
        ' back the transaction begun in the first.
        Dim tran As SqlTransaction

        'ABRINDO SQL E INICIANDO TRANSAÇÃO
        Try

            ' Every command must be given this transaction before any Execute call. SqlClient
            ' refuses to run a command on a connection with a pending local transaction unless the
            ' command's Transaction is set.
            abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cm_Inc.Transaction = tran
            cm_Alt.Transaction = tran
            cm_loja_atualiza_inserir.Transaction = tran
            cm_loja_comunica.Transaction = tran

        Catch exKi As Exception

            ' fechar_cn runs whether abrir_cnSQL or BeginTransaction failed. The caller gets only
            ' this fixed text and never the exception's own message.
            fechar_cn(cn)

            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False

            frmLojasManutencao_IU = tbRetorno

            Exit Function

        End Try

        'INICIANDO ATUALIZAÇÃO
        Try

            Dim tp_operacao As String
            Dim wn_codigoinc As Integer

            ' Only wn_codigo 0 inserts. Any other value, negative ones included, is treated as the
            ' codigo of an existing store to update.
            If wn_codigo = 0 Then

                ' The insert returns the new store's code.
                wn_codigoinc = CInt(cm_Inc.ExecuteScalar)
                tp_operacao = "I"

            Else

                cm_Alt.ExecuteNonQuery()
                tp_operacao = "U"

                ' Both branches leave wn_codigoinc holding the affected store's codigo, so the log
                ' and counter steps below work the same way for insert and update.
                wn_codigoinc = wn_codigo

            End If

            ' These two statements share the store change's transaction. Either the store change,
            ' the log row and the counter increment all commit together, or none of them do.
            cm_loja_atualiza_inserir.Parameters("ploja").Value = wn_codigoinc
            cm_loja_atualiza_inserir.Parameters("pcod_loja").Value = wn_codigoinc
            cm_loja_atualiza_inserir.Parameters("poperacao").Value = tp_operacao
            cm_loja_atualiza_inserir.ExecuteNonQuery()

            cm_loja_comunica.Parameters("pcodigo").Value = wn_codigoinc
            cm_loja_comunica.ExecuteNonQuery()

            ' vf becomes True only after Commit returns. An exception from any statement above, or
            ' from Commit itself, jumps to the Catch and leaves vf False.
            tran.Commit()
            fechar_cn(cn)

            tbRetorno.Rows(0).Item("mensagem") = ""
            tbRetorno.Rows(0).Item("vf") = True
            frmLojasManutencao_IU = tbRetorno

        Catch ex As Exception

            Try

                ' If Rollback itself throws, the inner Catch closes the connection and returns a
                ' generic connection message instead.
                tran.Rollback()
                fechar_cn(cn) 'Em caso de erro, ja retorna com a conexão fechada.

                ' The message of the original failure, not any later one, is passed to
                ' mensagem_erro_comum together with the registro and True. Its result is the text
                ' the caller sees.
                tbRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)

                tbRetorno.Rows(0).Item("vf") = False
                frmLojasManutencao_IU = tbRetorno

            Catch ex0 As Exception

                ' This generic text replaces the original failure's message, so ex.Message is not
                ' returned on this path.
                fechar_cn(cn)
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
                frmLojasManutencao_IU = tbRetorno

            End Try

        End Try

    End Function

    ''' <summary>
    ''' Stores the logo from the first row of tbLoja. With wn_codigoloja 0 it writes the logo to
    ''' every loja row and logs an update for each active store. With any other value it writes only
    ''' that store. The result table has the same shape and meaning as in frmLojasManutencao_IU.
    ''' </summary>
    Public Function frmLojas_Logo(wn_registro As Integer, wn_codigoloja As Integer, tbLoja As DataTable) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        ' tb is filled with active store codes only in the wn_codigoloja 0 branch and stays empty
        ' otherwise.
        Dim tb As New DataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False

        Dim cm_un As New SqlCommand
        cm_un.Connection = cn
        cm_un.CommandText = "update loja set logo=@plogo where codigo=@pcodigo"
        cm_un.Parameters.Add("plogo", SqlDbType.Image)
        cm_un.Parameters.Add("pcodigo", SqlDbType.Int)
        ' The logo is bound before the connection opens. An empty tbLoja throws here, outside any
        ' Try, and the exception goes to the caller. A DBNull logo writes NULL to the column.
        cm_un.Parameters("plogo").Value = tbLoja.Rows(0).Item("logo")
        cm_un.Parameters("pcodigo").Value = wn_codigoloja

        Dim cm_un_lojas As New SqlCommand
        cm_un_lojas.Connection = cn
        ' This update has no where clause, so it changes the logo of every loja row, inactive
        ' stores included. The loop below logs and bumps comunica only for rows with ativo=1. With
        ' three stores of which two are active, all three get the logo but only two loja_atualiza
        ' rows are written.
        cm_un_lojas.CommandText = "update loja set logo=@plogo"
        cm_un_lojas.Parameters.Add("plogo", SqlDbType.Image)
        cm_un_lojas.Parameters("plogo").Value = tbLoja.Rows(0).Item("logo")

        Dim cm_loja As New SqlCommand
        cm_loja.Connection = cn
        cm_loja.CommandText = "select codigo from loja where ativo=1"

        Dim cm_loja_atualiza_inserir As New SqlCommand
        cm_loja_atualiza_inserir.Connection = cn
        cm_loja_atualiza_inserir.CommandText = "insert into loja_atualiza (loja,cod_loja,operacao) values (@ploja,@pcod_loja,@poperacao)"
        cm_loja_atualiza_inserir.Parameters.Add("ploja", SqlDbType.Int)
        cm_loja_atualiza_inserir.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm_loja_atualiza_inserir.Parameters.Add("poperacao", SqlDbType.VarChar)

        Dim cm_loja_comunica As New SqlCommand
        cm_loja_comunica.Connection = cn
        cm_loja_comunica.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cm_loja_comunica.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tran As SqlTransaction

        'ABRINDO SQL E INICIANDO TRANSAÇÃO
        Try

            ' cm_loja is enlisted too, because the SqlDataAdapter below runs it on this connection
            ' while the transaction is pending.
            abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cm_un.Transaction = tran
            cm_un_lojas.Transaction = tran
            cm_loja.Transaction = tran
            cm_loja_atualiza_inserir.Transaction = tran
            cm_loja_comunica.Transaction = tran

        Catch exKi As Exception

            fechar_cn(cn)

            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False

            frmLojas_Logo = tbRetorno

            Exit Function

        End Try

        'INICIANDO ATUALIZAÇÃO
        Try

            If wn_codigoloja = 0 Then

                ' The logo update runs before the active stores are read, and both run inside one
                ' transaction on one connection.
                cm_un_lojas.ExecuteNonQuery()

                ' Fill finds the connection already open and leaves it open, so the commands in
                ' the loop can still use it afterwards.
                Dim Da As New SqlDataAdapter(cm_loja)
                Da.Fill(tb)

                ' Each active store gets one loja_atualiza row with operacao U and a comunica
                ' increment. The same command objects are reused, with their parameter values
                ' overwritten on each pass. With no active stores the loop does nothing, yet the
                ' logo update still commits.
                For i As Integer = 0 To tb.Rows.Count - 1

                    With tb.Rows(i)

                        cm_loja_atualiza_inserir.Parameters("ploja").Value = .Item("codigo")
                        cm_loja_atualiza_inserir.Parameters("pcod_loja").Value = .Item("codigo")
                        cm_loja_atualiza_inserir.Parameters("poperacao").Value = "U"
                        cm_loja_atualiza_inserir.ExecuteNonQuery()

                        cm_loja_comunica.Parameters("pcodigo").Value = .Item("codigo")
                        cm_loja_comunica.ExecuteNonQuery()

                    End With

                Next


            Else

                ' As with an unknown codigo when saving a store, an update that matches no row
                ' still writes the log row, runs the counter update and reports vf True.
                cm_un.ExecuteNonQuery()

                cm_loja_atualiza_inserir.Parameters("ploja").Value = wn_codigoloja
                cm_loja_atualiza_inserir.Parameters("pcod_loja").Value = wn_codigoloja
                cm_loja_atualiza_inserir.Parameters("poperacao").Value = "U"
                cm_loja_atualiza_inserir.ExecuteNonQuery()

                cm_loja_comunica.Parameters("pcodigo").Value = wn_codigoloja
                cm_loja_comunica.ExecuteNonQuery()

            End If

            ' A single Commit covers the logo change together with every log row and counter
            ' increment.
            tran.Commit()
            fechar_cn(cn)

            tbRetorno.Rows(0).Item("mensagem") = ""
            tbRetorno.Rows(0).Item("vf") = True
            frmLojas_Logo = tbRetorno

        Catch ex As Exception

            Try

                ' If Rollback itself throws, the inner Catch closes the connection and returns a
                ' generic connection message.
                tran.Rollback()
                fechar_cn(cn) 'Em caso de erro, ja retorna com a conexão fechada.

                tbRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbRetorno.Rows(0).Item("vf") = False
                frmLojas_Logo = tbRetorno

            Catch ex0 As Exception

                fechar_cn(cn)
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
                frmLojas_Logo = tbRetorno

            End Try

        End Try

    End Function

End Module
