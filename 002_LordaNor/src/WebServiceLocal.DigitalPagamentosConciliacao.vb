' Runs four separate database writes, each one reporting back through a one-row status table with
' columns mensagem and vf that starts empty and False. Every routine prepares parameterized
' commands on a connection from string_conexao, opens it with abrir_cnSQL, and binds every command
' to one transaction before running any of them. A failure while opening returns a fixed
' connection message at once. A failure while running rolls back and returns the text from
' mensagem_erro_comum, and if the rollback itself throws, a fixed communication message is
' returned instead. The routines cover model-color photo links with store notices, editing a cash
' operation and its payable note, rewriting card installments with an average receipt term, and
' bulk status changes on installments.
Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' Changes the photo links of one model-color row according to wc_operacao: "I" inserts, "A"
    ''' updates and "E" deletes. In the same transaction it then records a notice and bumps a
    ''' counter for every store in tbLojas. Only the first row of tbFotos is read, so "I" and "A"
    ''' need at least one row there. A code other than those three fills and runs no photo command,
    ''' but the store loop still runs and commits.
    ''' </summary>
    Public Function frmDigital_ManutencaoFotos_FTP(wn_registro As Integer, wc_operacao As String, wn_codigo As Integer, wn_codmodelocor As Integer,
                                                   tbFotos As DataTable, tbLojas As DataTable) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The status row starts as a failure with an empty message. Only the commit path turns vf
        ' to True, so any early return reports failure.
        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0).Item("mensagem") = ""
        tb.Rows(0).Item("vf") = False

        Dim cmdI As New SqlClient.SqlCommand
        cmdI.Connection = cn
        ' The insert takes cod_modelocor from wn_codmodelocor and the ten link columns from the
        ' caller's row. It does not use wn_codigo.
        cmdI.CommandText = "insert into modelo_cor_fotos (cod_modelocor,linkimg01,linkimg02,linkimg03,linkimg04,linkimg05,linkimg06,linkimg07,linkimg08,linkimg09,linkimg10) " &
                            "values (@pcod_modelocor,@plinkimg01,@plinkimg02,@plinkimg03,@plinkimg04,@plinkimg05,@plinkimg06,@plinkimg07,@plinkimg08,@plinkimg09,@plinkimg10)"
        cmdI.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        cmdI.Parameters.Add("plinkimg01", SqlDbType.VarChar)
        cmdI.Parameters.Add("plinkimg02", SqlDbType.VarChar)
        cmdI.Parameters.Add("plinkimg03", SqlDbType.VarChar)
        cmdI.Parameters.Add("plinkimg04", SqlDbType.VarChar)
        cmdI.Parameters.Add("plinkimg05", SqlDbType.VarChar)
        cmdI.Parameters.Add("plinkimg06", SqlDbType.VarChar)
        cmdI.Parameters.Add("plinkimg07", SqlDbType.VarChar)
        cmdI.Parameters.Add("plinkimg08", SqlDbType.VarChar)
        cmdI.Parameters.Add("plinkimg09", SqlDbType.VarChar)
        cmdI.Parameters.Add("plinkimg10", SqlDbType.VarChar)

        Dim cmdA As New SqlClient.SqlCommand
        cmdA.Connection = cn
        ' The update and the delete target the row by its own codigo (wn_codigo), not by
        ' model-color code. For "A" and "E" the caller must therefore pass the photo row's key.
        cmdA.CommandText = "update modelo_cor_fotos set linkimg01=@plinkimg01,linkimg02=@plinkimg02,linkimg03=@plinkimg03,linkimg04=@plinkimg04,linkimg05=@plinkimg05," &
                            "linkimg06=@plinkimg06,linkimg07=@plinkimg07,linkimg08=@plinkimg08,linkimg09=@plinkimg09,linkimg10=@plinkimg10 where codigo=@pcodigo"
        cmdA.Parameters.Add("plinkimg01", SqlDbType.VarChar)
        cmdA.Parameters.Add("plinkimg02", SqlDbType.VarChar)
        cmdA.Parameters.Add("plinkimg03", SqlDbType.VarChar)
        cmdA.Parameters.Add("plinkimg04", SqlDbType.VarChar)
        cmdA.Parameters.Add("plinkimg05", SqlDbType.VarChar)
        cmdA.Parameters.Add("plinkimg06", SqlDbType.VarChar)
        cmdA.Parameters.Add("plinkimg07", SqlDbType.VarChar)
        cmdA.Parameters.Add("plinkimg08", SqlDbType.VarChar)
        cmdA.Parameters.Add("plinkimg09", SqlDbType.VarChar)
        cmdA.Parameters.Add("plinkimg10", SqlDbType.VarChar)
        cmdA.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdE As New SqlClient.SqlCommand
        cmdE.Connection = cn
        cmdE.CommandText = "delete from modelo_cor_fotos where codigo=@pcodigo"
        cmdE.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Parameter values are filled before the connection opens. A code outside "I", "A" and "E"
        ' matches no case here or in the execution step below.
        Select Case wc_operacao
            Case "I"
                With tbFotos.Rows(0)
                    ' The ten link values are copied as they are, so a DBNull in the row becomes a
                    ' NULL column.
                    cmdI.Parameters("pcod_modelocor").Value = wn_codmodelocor
                    cmdI.Parameters("plinkimg01").Value = .Item("linkimg01")
                    cmdI.Parameters("plinkimg02").Value = .Item("linkimg02")
                    cmdI.Parameters("plinkimg03").Value = .Item("linkimg03")
                    cmdI.Parameters("plinkimg04").Value = .Item("linkimg04")
                    cmdI.Parameters("plinkimg05").Value = .Item("linkimg05")
                    cmdI.Parameters("plinkimg06").Value = .Item("linkimg06")
                    cmdI.Parameters("plinkimg07").Value = .Item("linkimg07")
                    cmdI.Parameters("plinkimg08").Value = .Item("linkimg08")
                    cmdI.Parameters("plinkimg09").Value = .Item("linkimg09")
                    cmdI.Parameters("plinkimg10").Value = .Item("linkimg10")
                End With

            Case "E"
                cmdE.Parameters("pcodigo").Value = wn_codigo

            Case "A"
                With tbFotos.Rows(0)
                    cmdA.Parameters("plinkimg01").Value = .Item("linkimg01")
                    cmdA.Parameters("plinkimg02").Value = .Item("linkimg02")
                    cmdA.Parameters("plinkimg03").Value = .Item("linkimg03")
                    cmdA.Parameters("plinkimg04").Value = .Item("linkimg04")
                    cmdA.Parameters("plinkimg05").Value = .Item("linkimg05")
                    cmdA.Parameters("plinkimg06").Value = .Item("linkimg06")
                    cmdA.Parameters("plinkimg07").Value = .Item("linkimg07")
                    cmdA.Parameters("plinkimg08").Value = .Item("linkimg08")
                    cmdA.Parameters("plinkimg09").Value = .Item("linkimg09")
                    cmdA.Parameters("plinkimg10").Value = .Item("linkimg10")
                    cmdA.Parameters("pcodigo").Value = wn_codigo
                End With
        End Select

        Dim cmdAtualizaLoja As New SqlClient.SqlCommand
        cmdAtualizaLoja.Connection = cn
        cmdAtualizaLoja.CommandText = "insert into modelo_cor_fotos_atualiza (loja,cod_modelo_cor,operacao) values (@ploja,@pcod_modelo_cor,@poperacao)"
        cmdAtualizaLoja.Parameters.Add("ploja", SqlDbType.Int)
        cmdAtualizaLoja.Parameters.Add("pcod_modelo_cor", SqlDbType.Int)
        cmdAtualizaLoja.Parameters.Add("poperacao", SqlDbType.VarChar)

        ' Every notice row uses wn_codmodelocor and the fixed operation "X", whatever wc_operacao
        ' was. Even a delete therefore needs the model-color code to be passed.
        cmdAtualizaLoja.Parameters("pcod_modelo_cor").Value = wn_codmodelocor
        cmdAtualizaLoja.Parameters("poperacao").Value = "X"

        Dim cmdAtualiza As New SqlClient.SqlCommand
        cmdAtualiza.Connection = cn
        ' Each listed store's comunica goes up by one per call. A store listed twice in tbLojas
        ' gets two notice rows and an increase of two.
        cmdAtualiza.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmdAtualiza.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tran As SqlClient.SqlTransaction

        ' Opening and starting the transaction sit in their own Try, so a connection failure
        ' returns before tran is used. That keeps tran assigned in the rollback path below.
        Try
            abrir_cnSQL(cn)

            tran = cn.BeginTransaction
            cmdI.Transaction = tran
            cmdA.Transaction = tran
            cmdE.Transaction = tran
            cmdAtualizaLoja.Transaction = tran
            cmdAtualiza.Transaction = tran

        Catch ex As Exception
            fechar_cn(cn)
            tb.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0).Item("vf") = False
            Return tb
        End Try

        Try
            Select Case wc_operacao
                Case "I" : cmdI.ExecuteNonQuery()
                Case "E" : cmdE.ExecuteNonQuery()
                Case "A" : cmdA.ExecuteNonQuery()
            End Select

            ' With an empty tbLojas, ln is -1 and the loop body never runs, so only the photo
            ' change is committed.
            Dim ln As Integer = tbLojas.Rows.Count - 1
            For i As Integer = 0 To ln

                ' The store key is read from the "codigo" column of each tbLojas row. The same
                ' value feeds both the notice insert and the counter update.
                cmdAtualizaLoja.Parameters("ploja").Value = tbLojas.Rows(i).Item("codigo")
                cmdAtualizaLoja.ExecuteNonQuery()

                cmdAtualiza.Parameters("pcodigo").Value = tbLojas.Rows(i).Item("codigo")
                cmdAtualiza.ExecuteNonQuery()

            Next


            ' The commit happens before the status is set, so vf is True only once every statement
            ' has been committed.
            tran.Commit()
            fechar_cn(cn)

            tb.Rows(0).Item("mensagem") = ""
            tb.Rows(0).Item("vf") = True

        Catch ex As Exception
            ' This nested Try covers a Rollback that throws, for example on a connection that has
            ' already failed. In that case the generic communication message replaces the detailed
            ' one.
            Try
                tran.Rollback()
                fechar_cn(cn)

                ' The detailed error text comes from mensagem_erro_comum, given the registry
                ' number, the exception message and True.
                tb.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                tb.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tb

    End Function

#Region "CARTEIRA DE CHEQUES"

    ''' <summary>
    ''' Edits a cash operation's note and movement, moves its linked venda_financeiro rows from the
    ''' old movement to the new one, and, when a payable note is given, regroups that note and sets
    ''' the place and payment form of its titles. All of this happens in one transaction. The same
    ''' wc_obs text is written to both caixa_operacoes and cp_nota.
    ''' </summary>
    Public Function frmPagamenosLojaEditar(wn_registro As Integer, wn_codigo As Integer, wc_obs As String, wn_codmovimentonovo As Integer,
                                           wn_codmovimentoantigo As Integer, wn_codigocpnota As Integer, wn_codgrupo As Integer, wn_codsubgrupo As Integer,
                                           wn_codlocal As Integer, wn_codformapagto As Integer) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0).Item("mensagem") = ""
        tb.Rows(0).Item("vf") = False

        Dim cmdA As New SqlCommand
        cmdA.Connection = cn
        cmdA.CommandText = "update caixa_operacoes set obs=@pobs,cod_movimento=@pcod_movimentonovo where codigo=@pcodigo"
        cmdA.Parameters.Add("pobs", SqlDbType.VarChar)
        cmdA.Parameters.Add("pcod_movimentonovo", SqlDbType.Int)
        cmdA.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdA.Parameters("pobs").Value = wc_obs
        cmdA.Parameters("pcod_movimentonovo").Value = wn_codmovimentonovo
        cmdA.Parameters("pcodigo").Value = wn_codigo

        Dim cmdB As New SqlCommand
        cmdB.Connection = cn
        ' Only financial rows whose cod_origem is this operation and that still point at
        ' wn_codmovimentoantigo are moved. Rows on any other movement are left alone, and if the
        ' old and new codes are equal the update changes nothing.
        cmdB.CommandText = "update venda_financeiro set cod_movimento=@pcod_movimentonovo where cod_origem=@pcod_origem and cod_movimento=@pcod_movimentoantigo"
        cmdB.Parameters.Add("pcod_movimentonovo", SqlDbType.Int)
        cmdB.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdB.Parameters.Add("pcod_movimentoantigo", SqlDbType.Int)
        cmdB.Parameters("pcod_movimentonovo").Value = wn_codmovimentonovo
        cmdB.Parameters("pcod_origem").Value = wn_codigo
        cmdB.Parameters("pcod_movimentoantigo").Value = wn_codmovimentoantigo

        Dim cmdC As New SqlCommand
        cmdC.Connection = cn
        cmdC.CommandText = "update cp_nota set cod_grupo=@pcod_grupo,cod_subgrupo=@pcod_subgrupo,obs=@pobs where codigo=@pcodigo"
        cmdC.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cmdC.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cmdC.Parameters.Add("pobs", SqlDbType.VarChar)
        cmdC.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdC.Parameters("pcod_grupo").Value = wn_codgrupo
        cmdC.Parameters("pcod_subgrupo").Value = wn_codsubgrupo
        cmdC.Parameters("pobs").Value = wc_obs
        cmdC.Parameters("pcodigo").Value = wn_codigocpnota

        Dim cmdD As New SqlCommand
        cmdD.Connection = cn
        ' Every cp_titulo of the note is changed, since the filter is cod_nota and not a single
        ' title.
        cmdD.CommandText = "update cp_titulo set cod_local=@pcod_local,cod_formapagto=@pcod_formapagto where cod_nota=@pcod_nota"
        cmdD.Parameters.Add("pcod_local", SqlDbType.Int)
        cmdD.Parameters.Add("pcod_formapagto", SqlDbType.Int)
        cmdD.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmdD.Parameters("pcod_local").Value = wn_codlocal
        cmdD.Parameters("pcod_formapagto").Value = wn_codformapagto
        cmdD.Parameters("pcod_nota").Value = wn_codigocpnota

        Dim tran As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cmdA.Transaction = tran
            cmdB.Transaction = tran
            cmdC.Transaction = tran
            cmdD.Transaction = tran
        Catch ex As Exception
            fechar_cn(cn)
            tb.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0).Item("vf") = False
            Return tb
        End Try

        Try

            cmdA.ExecuteNonQuery()
            cmdB.ExecuteNonQuery()

            ' A zero wn_codigocpnota means there is no linked payable note. cmdC and cmdD are then
            ' built but never run, and only the cash and financial updates are committed.
            If wn_codigocpnota <> 0 Then

                cmdC.ExecuteNonQuery()
                cmdD.ExecuteNonQuery()

            End If

            tran.Commit()
            fechar_cn(cn)

            tb.Rows(0).Item("mensagem") = ""
            tb.Rows(0).Item("vf") = True

        Catch ex As Exception
            Try
                tran.Rollback()
                fechar_cn(cn)

                tb.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                tb.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tb

    End Function

#End Region

#Region "CONCILIAÇÃO"

    ''' <summary>
    ''' Writes each edited installment in tbParcelas back to venda_parcelas. It then reloads every
    ''' installment of the financial record named by the first row's cod_financeiro and stores their
    ''' average day distance from that record's date in mediarecebimento. The average covers all
    ''' installments of that record, not only the edited ones. Rows(0) is read before any Try, so
    ''' tbParcelas needs at least one row, and all rows are assumed to belong to the same
    ''' cod_financeiro.
    ''' </summary>
    Public Function frmConciliacaoEditar(wn_registro As Integer, tbParcelas As DataTable) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0).Item("mensagem") = ""
        tb.Rows(0).Item("vf") = False

        ' Holds the reloaded installments used to compute the average.
        Dim tbRetornoReceberTitulos As New DataTable("parcelas")

        Dim cmdA As New SqlCommand
        cmdA.Connection = cn
        cmdA.CommandText = "update venda_parcelas set cod_conta=@pcod_conta,vencimento=@pvencimento,valorbruto=@pvalorbruto,taxa=@ptaxa," &
                            "valorliquido=@pvalorliquido,NSU=@pNSU " &
                            "where codigo=@pcodigo"
        cmdA.Parameters.Add("pcod_conta", SqlDbType.Int)
        cmdA.Parameters.Add("pvencimento", SqlDbType.Date)
        cmdA.Parameters.Add("pvalorbruto", SqlDbType.Decimal)
        cmdA.Parameters.Add("ptaxa", SqlDbType.Decimal)
        cmdA.Parameters.Add("pvalorliquido", SqlDbType.Decimal)
        cmdA.Parameters.Add("pNSU", SqlDbType.VarChar)
        cmdA.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdB As New SqlCommand
        cmdB.Connection = cn
        ' This select runs after the updates and inside the same transaction, so it sees the newly
        ' written due dates.
        cmdB.CommandText = "select * from venda_parcelas where cod_financeiro=@pcod_financeiro"
        cmdB.Parameters.Add("pcod_financeiro", SqlDbType.Int)
        cmdB.Parameters("pcod_financeiro").Value = tbParcelas.Rows(0).Item("cod_financeiro")

        Dim cmdC As New SqlCommand
        cmdC.Connection = cn
        cmdC.CommandText = "select data from venda_financeiro where codigo=@pcodigo"
        cmdC.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdC.Parameters("pcodigo").Value = tbParcelas.Rows(0).Item("cod_financeiro")

        Dim cmdD As New SqlCommand
        cmdD.Connection = cn
        cmdD.CommandText = "update venda_financeiro set mediarecebimento=@pmediarecebimento where codigo=@pcodigo"
        cmdD.Parameters.Add("pmediarecebimento", SqlDbType.Decimal)
        cmdD.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdD.Parameters("pcodigo").Value = tbParcelas.Rows(0).Item("cod_financeiro")

        Dim tran As SqlClient.SqlTransaction
        Dim ldt_atual As Date
        Dim SomaDias As Integer = 0
        Dim SomaIntervalor As Integer = 0
        Dim DataDif As Integer = 0

        Try
            abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cmdA.Transaction = tran
            cmdB.Transaction = tran
            cmdC.Transaction = tran
            cmdD.Transaction = tran
        Catch ex As Exception
            fechar_cn(cn)
            tb.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0).Item("vf") = False
            Return tb
        End Try

        Try

            Dim ln As Integer = tbParcelas.Rows.Count - 1
            For i As Integer = 0 To ln

                With tbParcelas.Rows(i)
                    ' A cod_conta of 0 is stored as NULL, so zero in the caller's table means no
                    ' account.
                    cmdA.Parameters("pcod_conta").Value = IIf(.Item("cod_conta") = 0, DBNull.Value, .Item("cod_conta"))
                    cmdA.Parameters("pvencimento").Value = .Item("vencimento")
                    cmdA.Parameters("pvalorbruto").Value = .Item("valorbruto")
                    cmdA.Parameters("ptaxa").Value = .Item("taxa")
                    cmdA.Parameters("pvalorliquido").Value = .Item("valorliquido")
                    cmdA.Parameters("pNSU").Value = .Item("NSU")
                    cmdA.Parameters("pcodigo").Value = .Item("codigo")
                    cmdA.ExecuteNonQuery()
                End With

            Next

            Dim da As New SqlClient.SqlDataAdapter(cmdB)
            da.Fill(tbRetornoReceberTitulos)

            ' The financial record's date is the base from which every due date is measured.
            ldt_atual = cmdC.ExecuteScalar
            SomaDias = 0
            SomaIntervalor = 0
            DataDif = 0

            Dim lnRetorno As Integer = tbRetornoReceberTitulos.Rows.Count - 1
            For i As Integer = 0 To lnRetorno
                With tbRetornoReceberTitulos.Rows(i)

                    SomaIntervalor = SomaIntervalor + 1

                    ' DateDiff counts whole days from the base date to the due date. A due date
                    ' before the base date gives a negative value, which lowers the average.
                    DataDif = DateDiff(DateInterval.Day, ldt_atual, .Item("vencimento"))

                    ' For example, installments due 30 and 61 days after the base date give
                    ' SomaDias 91 and SomaIntervalor 2. The stored average is then Round(91 / 2,
                    ' 2) = 45.5.
                    SomaDias = SomaDias + DataDif

                End With
            Next

            ' SomaIntervalor counts the reloaded rows. The check avoids dividing by zero when the
            ' record has no installments, and in that case mediarecebimento keeps its previous
            ' value.
            If SomaIntervalor <> 0 Then
                cmdD.Parameters("pmediarecebimento").Value = System.Math.Round(SomaDias / SomaIntervalor, 2)
                cmdD.ExecuteNonQuery()
            End If

            tran.Commit()
            fechar_cn(cn)

            tb.Rows(0).Item("mensagem") = ""
            tb.Rows(0).Item("vf") = True

        Catch ex As Exception
            Try
                tran.Rollback()
                fechar_cn(cn)

                tb.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                tb.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tb

    End Function

    ''' <summary>
    ''' Sets the status of every installment listed in tbBaixa in one transaction, using the same
    ''' command for each row. wn_tipo 2 or 3 stores that status with wd_data as the payment date,
    ''' and wn_tipo 1 sets status 1 and clears the payment date. Only these three values give the
    ''' command a text and parameters.
    ''' </summary>
    Public Function frmConciliacaoBaixaEstornaParcela(wn_registro As Integer, tbBaixa As DataTable, wn_tipo As Integer, wd_data As Date) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0).Item("mensagem") = ""
        tb.Rows(0).Item("vf") = False

        Dim i As Integer

        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn

        Select Case wn_tipo
            Case 2
                cmd.CommandText = "update venda_parcelas set cod_status=2,dtpagamento=@pdtpagamento where codigo=@pcodigo"
                ' SmallDateTime keeps minute precision, so any seconds in wd_data are not kept.
                cmd.Parameters.Add("pdtpagamento", SqlDbType.SmallDateTime)
                cmd.Parameters.Add("pcodigo", SqlDbType.Int)
                cmd.Parameters("pdtpagamento").Value = wd_data
            Case 3
                cmd.CommandText = "update venda_parcelas set cod_status=3,dtpagamento=@pdtpagamento where codigo=@pcodigo"
                cmd.Parameters.Add("pdtpagamento", SqlDbType.SmallDateTime)
                cmd.Parameters.Add("pcodigo", SqlDbType.Int)
                cmd.Parameters("pdtpagamento").Value = wd_data
            Case 1
                ' Status 1 writes NULL into dtpagamento directly in the SQL, so this case needs no
                ' date parameter and ignores wd_data.
                cmd.CommandText = "update venda_parcelas set cod_status=1,dtpagamento=null where codigo=@pcodigo"
                cmd.Parameters.Add("pcodigo", SqlDbType.Int)
        End Select

        Dim tran As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cmd.Transaction = tran
        Catch ex As Exception
            fechar_cn(cn)
            tb.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0).Item("vf") = False
            Return tb
        End Try

        Try

            Dim ln As Integer = tbBaixa.Rows.Count - 1
            ' Only pcodigo changes between rows, taken from each row's "codigo". An empty tbBaixa
            ' commits without changing anything and still reports success.
            For i = 0 To ln
                With tbBaixa.Rows(i)
                    cmd.Parameters("pcodigo").Value = .Item("codigo")
                    cmd.ExecuteNonQuery()
                End With
            Next

            tran.Commit()
            fechar_cn(cn)

            tb.Rows(0).Item("mensagem") = ""
            tb.Rows(0).Item("vf") = True
            ' Unlike the other routines, this one also sets the status row's codigo to 0 on every
            ' outcome, success or failure.
            tb.Rows(0).Item("codigo") = 0

        Catch ex As Exception
            Try
                tran.Rollback()
                fechar_cn(cn)

                tb.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0).Item("vf") = False
                tb.Rows(0).Item("codigo") = 0
            Catch ex2 As Exception
                fechar_cn(cn)
                tb.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0).Item("vf") = False
                tb.Rows(0).Item("codigo") = 0
            End Try
        End Try

        Return tb

    End Function

#End Region

End Module
