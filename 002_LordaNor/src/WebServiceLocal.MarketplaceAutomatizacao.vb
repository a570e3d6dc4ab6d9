' Writes marketplace automation settings and order status changes to SQL Server, returning a
' one-row result table whose "vf" column flags success and whose "mensagem" column carries any
' error text. Each function follows the same pattern. It builds and fills its parameterized
' commands, then opens the connection from string_conexao(wn_registro) through abrir_cnSQL and
' begins a transaction. Next it runs the commands, commits and closes. A failure while opening or
' beginning returns a fixed message with nothing written. A failure while executing rolls
' everything back and reports the text produced by mensagem_erro_comum.
' mp_configurar_automatizacao replaces the whole automation configuration, while the other two add
' a status history row, and frmMP_Auto_MudaStatus also updates the order's status.
Imports LordaNor.Rotinas
Imports System.Data.SqlClient
Imports LordaNor.MySQLFunctions

Partial Module WebServiceLocal

    ''' <summary>
    ''' Saves the complete automation setup as one unit. Only row 0 of tbParametros is read. The two
    ''' store lists are fully replaced by the rows of tbLojaAtende and tbLojaTransfere, so an empty
    ''' table leaves that list empty. Only channels listed in tbCanal are updated. The per-computer
    ''' stock message flag is recomputed for every computer from tbComputadores.
    ''' </summary>
    Public Function mp_configurar_automatizacao(wn_registro As Integer, tbParametros As DataTable, tbLojaAtende As DataTable, tbLojaTransfere As DataTable, tbCanal As DataTable, tbComputadores As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The result row starts as a failure with an empty message, and every return path below
        ' overwrites both columns.
        Dim tbRet As New dsRetornoWeb.retornoDataTable
        tbRet.Rows.Add()
        tbRet.Rows(0)("mensagem") = ""
        tbRet.Rows(0)("vf") = False

        Dim cmdPar As New SqlCommand
        cmdPar.Connection = cn
        ' The statement has no WHERE clause, so every row of mp_parametros receives these values.
        ' The table is treated as a single settings record.
        cmdPar.CommandText = "update mp_parametros set computador_sincronizacao=@pcomputador_sincronizacao,computador_estoque=@pcomputador_estoque," &
            "auto_direcionapedido=@pauto_direcionapedido,auto_direcionaatende=@pauto_direcionaatende," &
            "auto_direcionatransfere=@pauto_direcionatransfere,auto_prioridade=@pauto_prioridade," &
            "auto_codlojaprioridade=@pauto_codlojaprioridade,auto_confirmaprioridade=@pauto_confirmaprioridade," &
            "auto_emiteprioridade=@pauto_emiteprioridade,auto_qtdemissaoprioridade=@pauto_qtdemissaoprioridade," &
            "auto_qtdemissaoatende=@pauto_qtdemissaoatende,PedidosEntreLojas=@pPedidosEntreLojas," &
            "enviosmspedidointerno=@penviosmspedidointerno,msgsmspedidointerno=@pmsgsmspedidointerno," &
            "MargemPadraoLojas=@pMargemPadraoLojas,MargemDiferenciadaLojas=@pMargemDiferenciadaLojas,CanalLojas=@pCanalLojas," &
            "auto_redirecinar_recusas=@pauto_redirecinar_recusas,estoqueautomatico=@pestoqueautomatico,auto_fulfillment=@pauto_fulfillment," &
            "cancelamentofullautomatico=@pcancelamentofullautomatico,diasbuscacancelamentofull=@pdiasbuscacancelamentofull"

        cmdPar.Parameters.Add("pcomputador_sincronizacao", SqlDbType.Int)
        cmdPar.Parameters.Add("pcomputador_estoque", SqlDbType.Int)
        cmdPar.Parameters.Add("pauto_direcionapedido", SqlDbType.Bit)
        cmdPar.Parameters.Add("pauto_direcionaatende", SqlDbType.Int)
        cmdPar.Parameters.Add("pauto_direcionatransfere", SqlDbType.Int)
        cmdPar.Parameters.Add("pauto_prioridade", SqlDbType.Bit)
        cmdPar.Parameters.Add("pauto_codlojaprioridade", SqlDbType.Int)
        cmdPar.Parameters.Add("pauto_confirmaprioridade", SqlDbType.Bit)
        cmdPar.Parameters.Add("pauto_emiteprioridade", SqlDbType.Bit)
        cmdPar.Parameters.Add("pauto_qtdemissaoprioridade", SqlDbType.Int)
        cmdPar.Parameters.Add("pauto_qtdemissaoatende", SqlDbType.Int)
        cmdPar.Parameters.Add("pPedidosEntreLojas", SqlDbType.Bit)
        cmdPar.Parameters.Add("penviosmspedidointerno", SqlDbType.Bit)
        cmdPar.Parameters.Add("pmsgsmspedidointerno", SqlDbType.VarChar)
        cmdPar.Parameters.Add("pMargemPadraoLojas", SqlDbType.Int)
        cmdPar.Parameters.Add("pMargemDiferenciadaLojas", SqlDbType.Int)
        cmdPar.Parameters.Add("pCanalLojas", SqlDbType.Int)
        cmdPar.Parameters.Add("pauto_redirecinar_recusas", SqlDbType.Bit)
        cmdPar.Parameters.Add("pestoqueautomatico", SqlDbType.Bit)
        cmdPar.Parameters.Add("pauto_fulfillment", SqlDbType.Bit)
        cmdPar.Parameters.Add("pcancelamentofullautomatico", SqlDbType.Bit)
        cmdPar.Parameters.Add("pdiasbuscacancelamentofull", SqlDbType.Int)
        ' This block sits outside any Try and before the connection is opened, so an empty
        ' tbParametros or a missing column raises straight to the caller instead of producing a
        ' result row.
        With tbParametros.Rows(0)
            cmdPar.Parameters("pcomputador_sincronizacao").Value = .Item("computador_sincronizacao")
            cmdPar.Parameters("pcomputador_estoque").Value = .Item("computador_estoque")
            cmdPar.Parameters("pauto_direcionapedido").Value = .Item("auto_direcionapedido")
            cmdPar.Parameters("pauto_direcionaatende").Value = .Item("auto_direcionaatende")
            cmdPar.Parameters("pauto_direcionatransfere").Value = .Item("auto_direcionatransfere")
            cmdPar.Parameters("pauto_prioridade").Value = .Item("auto_prioridade")
            ' When priority automation is off, the stored priority data is overwritten with NULL
            ' and both priority flags with False, whatever the incoming row holds. For example,
            ' auto_prioridade False with auto_codlojaprioridade 5 stores NULL, so no stale
            ' priority store survives.
            If .Item("auto_prioridade") = True Then
                cmdPar.Parameters("pauto_codlojaprioridade").Value = .Item("auto_codlojaprioridade")
                cmdPar.Parameters("pauto_confirmaprioridade").Value = .Item("auto_confirmaprioridade")
                cmdPar.Parameters("pauto_emiteprioridade").Value = .Item("auto_emiteprioridade")
            Else
                cmdPar.Parameters("pauto_codlojaprioridade").Value = DBNull.Value
                cmdPar.Parameters("pauto_confirmaprioridade").Value = False
                cmdPar.Parameters("pauto_emiteprioridade").Value = False
            End If

            cmdPar.Parameters("pauto_qtdemissaoprioridade").Value = .Item("auto_qtdemissaoprioridade")
            cmdPar.Parameters("pauto_qtdemissaoatende").Value = .Item("auto_qtdemissaoatende")
            cmdPar.Parameters("pPedidosEntreLojas").Value = .Item("PedidosEntreLojas")
            cmdPar.Parameters("penviosmspedidointerno").Value = .Item("enviosmspedidointerno")
            cmdPar.Parameters("pmsgsmspedidointerno").Value = .Item("msgsmspedidointerno")
            cmdPar.Parameters("pMargemPadraoLojas").Value = .Item("MargemPadraoLojas")
            cmdPar.Parameters("pMargemDiferenciadaLojas").Value = .Item("MargemDiferenciadaLojas")
            ' The stores' channel is kept only while orders between stores are enabled, and is
            ' otherwise written as NULL.
            If .Item("PedidosEntreLojas") = True Then
                cmdPar.Parameters("pCanalLojas").Value = .Item("CanalLojas")
            Else
                cmdPar.Parameters("pCanalLojas").Value = DBNull.Value
            End If
            cmdPar.Parameters("pauto_redirecinar_recusas").Value = .Item("auto_redirecinar_recusas")
            cmdPar.Parameters("pestoqueautomatico").Value = .Item("estoqueautomatico")
            cmdPar.Parameters("pauto_fulfillment").Value = .Item("auto_fulfillment")
            cmdPar.Parameters("pcancelamentofullautomatico").Value = .Item("cancelamentofullautomatico")
            cmdPar.Parameters("pdiasbuscacancelamentofull").Value = .Item("diasbuscacancelamentofull")

        End With

        ' These deletes have no WHERE clause and empty both store tables. Followed by the inserts,
        ' they turn the save into a full replacement rather than a merge.
        Dim cmdDelAtende As New SqlCommand
        cmdDelAtende.Connection = cn
        cmdDelAtende.CommandText = "delete from mp_autolojaatende"

        Dim cmdDelTransfere As New SqlCommand
        cmdDelTransfere.Connection = cn
        cmdDelTransfere.CommandText = "delete from mp_autolojatransfere"

        Dim cmdLojaAtende As New SqlCommand
        cmdLojaAtende.Connection = cn
        ' A single command object is reused for every row of tbLojaAtende, and only the parameter
        ' values change on each pass.
        cmdLojaAtende.CommandText = "insert into mp_autolojaatende (cod_loja,ordem,rodizio,auto_confirma,auto_emitenf) " &
            "values (@pcod_loja,@pordem,@prodizio,@pauto_confirma,@pauto_emitenf)"
        cmdLojaAtende.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdLojaAtende.Parameters.Add("pordem", SqlDbType.Int)
        cmdLojaAtende.Parameters.Add("prodizio", SqlDbType.Int)
        cmdLojaAtende.Parameters.Add("pauto_confirma", SqlDbType.Bit)
        cmdLojaAtende.Parameters.Add("pauto_emitenf", SqlDbType.Bit)


        Dim cmdLojaTransfere As New SqlCommand
        cmdLojaTransfere.Connection = cn
        ' The transfer list has the same shape as the list of serving stores, plus a destination
        ' store per row and without the confirmation flag.
        cmdLojaTransfere.CommandText = "insert into mp_autolojatransfere (cod_loja,cod_lojadestino,ordem,rodizio,auto_emitenf) " &
            "values (@pcod_loja,@pcod_lojadestino,@pordem,@prodizio,@pauto_emitenf)"
        cmdLojaTransfere.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdLojaTransfere.Parameters.Add("pcod_lojadestino", SqlDbType.Int)
        cmdLojaTransfere.Parameters.Add("pordem", SqlDbType.Int)
        cmdLojaTransfere.Parameters.Add("prodizio", SqlDbType.Int)
        cmdLojaTransfere.Parameters.Add("pauto_emitenf", SqlDbType.Bit)

        Dim cmdCanal As New SqlCommand
        cmdCanal.Connection = cn
        ' Channels absent from tbCanal keep their current auto_confirmadados, because only the
        ' codes passed in are touched.
        cmdCanal.CommandText = "update mp_canal set auto_confirmadados=@pauto_confirmadados where codigo=@pcodigo"
        cmdCanal.Parameters.Add("pauto_confirmadados", SqlDbType.Bit)
        cmdCanal.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdLimpaMSGEstoqueMP As New SqlCommand
        cmdLimpaMSGEstoqueMP.Connection = cn
        ' The stock message flag works in two steps. First it is cleared on every computer, then
        ' it is set to 1 for the marked ones. Any computer missing from tbComputadores, or marked
        ' False there, ends at 0.
        cmdLimpaMSGEstoqueMP.CommandText = "update computadores set mensagemestoquemp=0"

        Dim cmdAtualizaMSGEstoqueMP As New SqlCommand
        cmdAtualizaMSGEstoqueMP.Connection = cn
        cmdAtualizaMSGEstoqueMP.CommandText = "update computadores set mensagemestoquemp=1 where codigo=@pcodigo"
        cmdAtualizaMSGEstoqueMP.Parameters.Add("pcodigo", SqlDbType.Int)

        ' All eight commands are bound to the transaction before any of them runs. SqlClient
        ' rejects a command on a connection that has a pending local transaction unless the
        ' command's Transaction property is set.
        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction()
            cmdPar.Transaction = trans
            cmdDelAtende.Transaction = trans
            cmdDelTransfere.Transaction = trans
            cmdLojaAtende.Transaction = trans
            cmdLojaTransfere.Transaction = trans
            cmdCanal.Transaction = trans
            cmdLimpaMSGEstoqueMP.Transaction = trans
            cmdAtualizaMSGEstoqueMP.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            tbRet.Rows(0)("mensagem") = "Erro na mudança de Status."
            tbRet.Rows(0)("vf") = False
            Return tbRet
        End Try

        Try

            ' Order matters. The deletes must run before the inserts, or the freshly inserted
            ' store rows would be wiped. An exception at any step, including the parameters
            ' update, rolls back every change made so far.
            cmdPar.ExecuteNonQuery()
            cmdDelAtende.ExecuteNonQuery()
            cmdDelTransfere.ExecuteNonQuery()

            Dim i As Integer
            Dim reg As DataRow
            For i = 0 To tbLojaAtende.Rows.Count - 1
                reg = tbLojaAtende.Rows(i)
                cmdLojaAtende.Parameters("pcod_loja").Value = reg.Item("cod_loja")
                cmdLojaAtende.Parameters("pordem").Value = reg.Item("ordem")
                cmdLojaAtende.Parameters("prodizio").Value = reg.Item("rodizio")
                cmdLojaAtende.Parameters("pauto_confirma").Value = reg.Item("auto_confirma")
                cmdLojaAtende.Parameters("pauto_emitenf").Value = reg.Item("auto_emitenf")
                cmdLojaAtende.ExecuteNonQuery()
            Next

            For i = 0 To tbLojaTransfere.Rows.Count - 1
                reg = tbLojaTransfere.Rows(i)
                cmdLojaTransfere.Parameters("pcod_loja").Value = reg.Item("cod_loja")
                cmdLojaTransfere.Parameters("pcod_lojadestino").Value = reg.Item("cod_lojadestino")
                cmdLojaTransfere.Parameters("pordem").Value = reg.Item("ordem")
                cmdLojaTransfere.Parameters("prodizio").Value = reg.Item("rodizio")
                cmdLojaTransfere.Parameters("pauto_emitenf").Value = reg.Item("auto_emitenf")
                cmdLojaTransfere.ExecuteNonQuery()
            Next

            For i = 0 To tbCanal.Rows.Count - 1
                reg = tbCanal.Rows(i)
                cmdCanal.Parameters("pauto_confirmadados").Value = reg.Item("auto_confirmadados")
                cmdCanal.Parameters("pcodigo").Value = reg.Item("codigo")
                cmdCanal.ExecuteNonQuery()
            Next

            cmdLimpaMSGEstoqueMP.ExecuteNonQuery()

            For i = 0 To tbComputadores.Rows.Count - 1
                reg = tbComputadores.Rows(i)
                ' Only rows whose flag is True issue an update, and the rest rely on the global
                ' clear that ran just before.
                If reg.Item("mensagemestoquemp") = True Then
                    cmdAtualizaMSGEstoqueMP.Parameters("pcodigo").Value = reg.Item("codigo")
                    cmdAtualizaMSGEstoqueMP.ExecuteNonQuery()
                End If
            Next


            ' The commit happens before the connection is closed. The success flag is set only
            ' after both succeed.
            trans.Commit()
            fechar_cn(cn)
            tbRet.Rows(0)("mensagem") = ""
            tbRet.Rows(0)("vf") = True
        Catch ex As Exception
            ' The rollback is wrapped in its own Try because it can also throw, for example if the
            ' connection has already dropped. In that case a generic communication message
            ' replaces the detailed one, and the connection is still closed.
            Try
                trans.Rollback()
                fechar_cn(cn)
                ' The caller receives the text built by mensagem_erro_comum from the exception
                ' message, not the raw exception.
                tbRet.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbRet.Rows(0)("vf") = False
            Catch exx As Exception
                fechar_cn(cn)
                tbRet.Rows(0)("mensagem") = "Houve um problema na comunicação."
                tbRet.Rows(0)("vf") = False
            End Try
        End Try
        Return tbRet
    End Function

    ''' <summary>
    ''' Records one status transition for an order in mp_statuspedidohistorico without touching the
    ''' order row itself. The transaction wraps a single insert.
    ''' </summary>
    Public Function mp_ocorrencia_erro_web(wn_registro As Integer, wn_codpedido As Integer, wn_codusuario As Integer, wn_codstatusde As Integer, wn_codstatuspara As Integer, wc_obs As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRet As New dsRetornoWeb.retornoDataTable
        tbRet.Rows.Add()
        tbRet.Rows(0)("mensagem") = ""
        tbRet.Rows(0)("vf") = False
        ' The observation is cut to its first 100 characters and then upper-cased. A shorter text
        ' keeps its full length, so "falha no envio" is stored as "FALHA NO ENVIO".
        wc_obs = UCase(Mid(wc_obs, 1, 100))


        Dim cmdHist As New SqlCommand
        cmdHist.Connection = cn
        cmdHist.CommandText = "insert into mp_statuspedidohistorico (cod_pedido,cod_usuario,cod_statusde," &
            "cod_statuspara,dtmovimento,obs) values (@pcod_pedido,@pcod_usuario,@pcod_statusde," &
            "@pcod_statuspara,@pdtmovimento,@pobs)"

        cmdHist.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmdHist.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdHist.Parameters.Add("pcod_statusde", SqlDbType.Int)
        cmdHist.Parameters.Add("pcod_statuspara", SqlDbType.Int)
        ' The Date type keeps only the calendar day. Since Today carries no time, several
        ' movements of the same order on one day share the same dtmovimento and cannot be ordered
        ' by it.
        cmdHist.Parameters.Add("pdtmovimento", SqlDbType.Date)
        cmdHist.Parameters.Add("pobs", SqlDbType.VarChar)


        cmdHist.Parameters("pcod_pedido").Value = wn_codpedido
        cmdHist.Parameters("pcod_usuario").Value = wn_codusuario
        cmdHist.Parameters("pcod_statusde").Value = wn_codstatusde
        cmdHist.Parameters("pcod_statuspara").Value = wn_codstatuspara
        ' The date comes from the web server's clock, not the database server's.
        cmdHist.Parameters("pdtmovimento").Value = Today
        cmdHist.Parameters("pobs").Value = wc_obs

        Dim trans As SqlTransaction
        ' This follows the same open-and-begin pattern as above. A failure here returns before any
        ' insert.
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction()
            cmdHist.Transaction = trans

        Catch ex As Exception
            fechar_cn(cn)
            tbRet.Rows(0)("mensagem") = "Erro na mudança de Status."
            tbRet.Rows(0)("vf") = False
            Return tbRet
        End Try

        Try

            ' If the insert fails, for instance because the order or user codes are rejected by
            ' the database, the rollback path reports the error.
            cmdHist.ExecuteNonQuery()
            trans.Commit()

            fechar_cn(cn)
            tbRet.Rows(0)("mensagem") = ""
            tbRet.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                tbRet.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbRet.Rows(0)("vf") = False
            Catch exx As Exception
                fechar_cn(cn)
                tbRet.Rows(0)("mensagem") = "Houve um problema na comunicação."
                tbRet.Rows(0)("vf") = False
            End Try
        End Try
        Return tbRet
    End Function

    ''' <summary>
    ''' Moves an order to wn_codstatuspara and logs the transition in the same transaction, so the
    ''' status and its history cannot diverge. The argument order differs from
    ''' mp_ocorrencia_erro_web, with the user code coming after the two status codes. wn_codstatusde
    ''' is only recorded, never compared with the order's current status.
    ''' </summary>
    Public Function frmMP_Auto_MudaStatus(wn_registro As Integer, wn_codpedido As Integer, wn_codstatusde As Integer, wn_codstatuspara As Integer, wn_codusuario As Integer, wc_obs As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRet As New dsRetornoWeb.retornoDataTable
        tbRet.Rows.Add()
        tbRet.Rows(0)("mensagem") = ""
        tbRet.Rows(0)("vf") = False
        wc_obs = UCase(Mid(wc_obs, 1, 100))

        Dim cmdPedido As New SqlCommand
        cmdPedido.Connection = cn
        ' If no order has this code, the update affects zero rows without raising. The history row
        ' is still inserted and committed.
        cmdPedido.CommandText = "update mp_pedido set cod_status=@pcod_status where codigo=@pcodigo"
        cmdPedido.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdPedido.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdPedido.Parameters("pcod_status").Value = wn_codstatuspara
        cmdPedido.Parameters("pcodigo").Value = wn_codpedido

        Dim cmdHist As New SqlCommand
        cmdHist.Connection = cn
        cmdHist.CommandText = "insert into mp_statuspedidohistorico (cod_pedido,cod_usuario,cod_statusde," &
            "cod_statuspara,dtmovimento,obs) values (@pcod_pedido,@pcod_usuario,@pcod_statusde," &
            "@pcod_statuspara,@pdtmovimento,@pobs)"

        cmdHist.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmdHist.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdHist.Parameters.Add("pcod_statusde", SqlDbType.Int)
        cmdHist.Parameters.Add("pcod_statuspara", SqlDbType.Int)
        cmdHist.Parameters.Add("pdtmovimento", SqlDbType.Date)
        cmdHist.Parameters.Add("pobs", SqlDbType.VarChar)


        cmdHist.Parameters("pcod_pedido").Value = wn_codpedido
        cmdHist.Parameters("pcod_usuario").Value = wn_codusuario
        cmdHist.Parameters("pcod_statusde").Value = wn_codstatusde
        cmdHist.Parameters("pcod_statuspara").Value = wn_codstatuspara
        cmdHist.Parameters("pdtmovimento").Value = Today
        cmdHist.Parameters("pobs").Value = wc_obs

        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction()
            cmdPedido.Transaction = trans
            cmdHist.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            ' The opening-failure message here differs from the one returned by the other two
            ' functions for the same situation.
            tbRet.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRet.Rows(0)("vf") = False
            Return tbRet
        End Try

        Try

            ' The status update runs first and the history insert second. A failure in either
            ' rolls back both, so the order never shows a new status without its history row.
            cmdPedido.ExecuteNonQuery()
            cmdHist.ExecuteNonQuery()
            trans.Commit()

            fechar_cn(cn)
            tbRet.Rows(0)("mensagem") = ""
            tbRet.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                tbRet.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbRet.Rows(0)("vf") = False
            Catch exx As Exception
                fechar_cn(cn)
                ' This fallback message is longer than the other functions' equivalent and asks
                ' the user to check the connection and retry.
                tbRet.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRet.Rows(0)("vf") = False
            End Try
        End Try
        Return tbRet

    End Function

End Module
