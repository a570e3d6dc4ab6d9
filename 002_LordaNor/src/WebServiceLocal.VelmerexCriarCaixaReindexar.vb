' Two service calls, each returning a one-row table whose "mensagem" holds an error text and "vf"
' is True only after a successful commit. frmVelmerexCriarCaixa inserts an open cash register row,
' queues an equivalent insert script for the store in script_atualiza, and increments the store's
' comunica counter, all in one transaction. frmReindexarTodasTabelas runs a reindexing stored
' procedure against a database whose name is derived from the registration number. Both open the
' connection and begin the transaction before any command runs. Connection failures, execution
' failures and failed rollbacks each produce their own message.
Partial Module WebServiceLocal

    ''' <summary>
    ''' Uses wd_dtabre as both the open and close date, with status 1 and both times fixed at
    ''' '00:00'.
    ''' </summary>
    Public Function frmVelmerexCriarCaixa(wn_registro As Integer,
                                         wn_codigoloja As Integer,
                                         wn_codigousuario As Integer,
                                         wc_estacao As String,
                                         wd_dtabre As Date) As DataTable

        Dim acn As New SqlClient.SqlConnection
        acn.ConnectionString = string_conexao(wn_registro)

        Dim dr As New dsRetornoWeb.retornoDataTable
        ' The row starts as a failure, so every early return reports vf = False unless it is
        ' overwritten.
        dr.Rows.Add() : dr.Rows(0)("mensagem") = "" : dr.Rows(0)("vf") = False


        Dim cmdcx As New SqlClient.SqlCommand
        With cmdcx
            .Connection = acn
            ' scope_identity() returns the identity created by this insert, so ExecuteScalar
            ' yields the new key. The cast to int lets CInt convert it directly.
            .CommandText = "insert into venda_caixa (cod_loja,cod_usuario,estacao,dtabre,dtfecha,cod_status,hrabre,hrfecha) values (@pcod_loja,@pcod_usuario,@pestacao,@pdtabre,@pdtfecha,1,'00:00','00:00'); select cast(scope_identity() as int)"
            .Parameters.Add("pcod_loja", SqlDbType.Int)
            .Parameters.Add("pcod_usuario", SqlDbType.Int)
            .Parameters.Add("pestacao", SqlDbType.VarChar)
            .Parameters.Add("pdtabre", SqlDbType.Date)
            .Parameters.Add("pdtfecha", SqlDbType.Date)
            .Parameters("pcod_loja").Value = wn_codigoloja
            .Parameters("pcod_usuario").Value = wn_codigousuario
            .Parameters("pestacao").Value = wc_estacao
            .Parameters("pdtabre").Value = wd_dtabre
            .Parameters("pdtfecha").Value = wd_dtabre
        End With

        Dim cmdlog As New SqlClient.SqlCommand
        With cmdlog
            .Connection = acn
            .CommandText = "insert into script_atualiza (loja,script,deletar) values (@ploja,@pscript,0)"
            .Parameters.Add("ploja", SqlDbType.Int)
            .Parameters.Add("pscript", SqlDbType.VarChar)
        End With

        Dim cmdloja As New SqlClient.SqlCommand
        With cmdloja
            .Connection = acn
            ' Runs in the same transaction, so the counter only rises when the queued script is
            ' committed with it.
            .CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
            .Parameters.Add("pcodigo", SqlDbType.Int)
            .Parameters("pcodigo").Value = wn_codigoloja
        End With

        Dim wc_script As String = ""
        Dim xn_chaveCaixa As Integer

        ' Builds a yyyymmdd literal, which SQL Server reads the same under any date setting, for
        ' the text script below.
        Dim xs_dtabre As String = strzeron(wd_dtabre.Year, 4) & strzeron(wd_dtabre.Month, 2) & strzeron(wd_dtabre.Day, 2)

        Dim MyTrans As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(acn)
            ' Each command must be attached to this transaction, since SqlClient rejects commands
            ' on a connection with a pending transaction otherwise.
            MyTrans = acn.BeginTransaction
            cmdcx.Transaction = MyTrans
            cmdlog.Transaction = MyTrans
            cmdloja.Transaction = MyTrans
        Catch ex As Exception
            fechar_cn(acn)
            dr.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dr.Rows(0)("vf") = False
            Return dr
        End Try


        Try

            ' The new row's key is returned by the insert itself. It is stored as chaveretaguarda
            ' so the store-side row points to this one.
            xn_chaveCaixa = CInt(cmdcx.ExecuteScalar)

            wc_script = "insert into venda_caixa (cod_usuario,cod_status,estacao,dtabre,hrabre,dtfecha,hrfecha,chaveretaguarda) values ("
            ' The script is stored as text to run later, so values are inlined rather than
            ' parameterised. The station name is trimmed and its single quotes are doubled. The
            ' store is identified by the ploja column instead of cod_loja.
            wc_script = wc_script + wn_codigousuario.ToString + ",1,'" + Replace(Trim(wc_estacao), "'", "''") + "','" + xs_dtabre + "','00:00','" + xs_dtabre + "','00:00'," + xn_chaveCaixa.ToString + ")"

            cmdlog.Parameters("pscript").Value = wc_script
            cmdlog.Parameters("ploja").Value = wn_codigoloja
            cmdlog.ExecuteNonQuery()

            cmdloja.ExecuteNonQuery()

            MyTrans.Commit()

            fechar_cn(acn)
            dr.Rows(0)("mensagem") = ""
            dr.Rows(0)("vf") = True

        Catch ex As Exception
            Try
                ' MyTrans is always assigned here, because a failed BeginTransaction returned
                ' earlier.
                MyTrans.Rollback()
                fechar_cn(acn)
                dr.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dr.Rows(0)("vf") = False
            Catch exx As Exception
                fechar_cn(acn)
                dr.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dr.Rows(0)("vf") = False
            End Try
        End Try

        Return dr

    End Function

    Public Function frmReindexarTodasTabelas(wn_registro As Integer) As DataTable

        Dim acn As New SqlClient.SqlConnection
        acn.ConnectionString = string_conexao(wn_registro)

        Dim dr As New dsRetornoWeb.retornoDataTable
        dr.Rows.Add() : dr.Rows(0)("mensagem") = "" : dr.Rows(0)("vf") = False


        ' The database name is "DB" plus wn_registro minus a fixed offset, so 1357930 gives "DB6".
        Dim xc_banco As String = "DB" + CStr(wn_registro - 1357924)
        Dim cmdex As New SqlClient.SqlCommand
        With cmdex
            ' Reindexing can run long, so the timeout is raised to 600 seconds from the default of
            ' 30.
            .CommandTimeout = 600
            .Connection = acn
            ' Sent as a text command, so @pbanco is passed positionally as the procedure's first
            ' argument.
            .CommandText = "sp_LordaNorReindexar @pbanco"
            .Parameters.Add("pbanco", SqlDbType.VarChar)
            .Parameters("pbanco").Value = xc_banco
        End With

        Dim MyTrans As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(acn)
            MyTrans = acn.BeginTransaction
            cmdex.Transaction = MyTrans
        Catch ex As Exception
            fechar_cn(acn)
            dr.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dr.Rows(0)("vf") = False
            Return dr
        End Try

        Try
            ' The procedure runs inside the transaction, so an error rolls back any work it did
            ' within it.
            cmdex.ExecuteNonQuery()
            MyTrans.Commit()
            fechar_cn(acn)
            dr.Rows(0)("mensagem") = ""
            dr.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                MyTrans.Rollback()
                fechar_cn(acn)
                dr.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dr.Rows(0)("vf") = False
            Catch exx As Exception
                fechar_cn(acn)
                dr.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dr.Rows(0)("vf") = False
            End Try
        End Try
        Return dr

    End Function

End Module
