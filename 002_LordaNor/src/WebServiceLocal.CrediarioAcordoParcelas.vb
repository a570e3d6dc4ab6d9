' Records credit contract agreements, reopens paid installments and logs client contacts, each
' inside one SqlTransaction, and runs a filtered installment report. Every writer opens the
' connection from string_conexao(wn_registro) through Rotinas.abrir_cnSQL, binds its commands to
' the transaction, and reports the outcome in a one-row retorno table with mensagem, vf and, where
' set, codigo. If opening or beginning fails, a writer returns a fixed connection message without
' trying a rollback. If execution fails, it rolls back, closes the connection and stores the
' mensagem_erro_comum text, or a fixed message when the rollback itself throws. The report builds
' its WHERE, ORDER BY and day-count column from flags and returns a plain DataTable.
Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' Inserts the new contract, numbers it, inserts its installments, then marks every listed old
    ''' contract and installment and links each one to the new contract in cred_acordo. The contract
    ''' is written first because every later statement needs its identity. On success codigo holds
    ''' the new contract's code, otherwise 0. Empty tbParcelas or tbParcelasAcordadas tables just
    ''' make their loops run zero times.
    ''' </summary>
    Public Function frmCredGravarContratoAcordo(ByVal wn_registro As Integer, ByVal tbContrato As DataTable, ByVal tbParcelas As DataTable, ByVal tbParcelasAcordadas As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        Dim lc_mensagem As String
        Dim ln_i As Integer
        Dim ln_returnvalue As Integer
        Dim lc_ncontrato As String
        cn.ConnectionString = string_conexao(wn_registro)

        ' The row starts at failure values, so any early return reports vf False and codigo 0
        ' unless the success path overwrites them.
        Dim lt_retorno As New dsRetornoWeb.retornoDataTable
        lt_retorno.Rows.Add()
        lt_retorno.Rows(0)("mensagem") = ""
        lt_retorno.Rows(0)("vf") = False
        lt_retorno.Rows(0)("codigo") = 0

        Dim sql As New SqlCommand
        sql.Connection = cn
        ' The trailing select in the same batch lets ExecuteScalar return the identity that
        ' SCOPE_IDENTITY gives for this insert, without a second round trip.
        sql.CommandText = "insert into cred_contrato (codcli,codloja,codplano,codstatus,codusuario,tipoacordo,dtemissao,hremissao,qtdparcelas,vlcompra,vlentrada,vlsaldo,vltac,vljuros,vltotal) values " &
            "(@pcodcli,@pcodloja,@pcodplano,@pcodstatus,@pcodusuario,@ptipoacordo,@pdtemissao,@phremissao,@pqtdparcelas,@pvlcompra,@pvlentrada,@pvlsaldo,@pvltac,@pvljuros,@pvltotal); select cast(scope_identity() as int)"
        sql.Parameters.Add("pcodcli", SqlDbType.Int)
        sql.Parameters.Add("pcodloja", SqlDbType.Int)
        sql.Parameters.Add("pcodplano", SqlDbType.Int)
        sql.Parameters.Add("pcodstatus", SqlDbType.Int)
        sql.Parameters.Add("pcodusuario", SqlDbType.Int)
        sql.Parameters.Add("ptipoacordo", SqlDbType.Int)
        sql.Parameters.Add("pdtemissao", SqlDbType.Date)
        sql.Parameters.Add("phremissao", SqlDbType.Time)
        sql.Parameters.Add("pqtdparcelas", SqlDbType.Int)
        sql.Parameters.Add("pvlcompra", SqlDbType.Decimal)
        sql.Parameters.Add("pvlentrada", SqlDbType.Decimal)
        sql.Parameters.Add("pvlsaldo", SqlDbType.Decimal)
        sql.Parameters.Add("pvltac", SqlDbType.Decimal)
        sql.Parameters.Add("pvljuros", SqlDbType.Decimal)
        sql.Parameters.Add("pvltotal", SqlDbType.Decimal)

        ' Only row 0 of tbContrato is read. With no rows, Rows(0) throws here, before any Try, so
        ' the exception reaches the caller instead of the retorno table. Cell values are bound as
        ' they are, so a DBNull cell is written as NULL.
        With tbContrato.Rows(0)
            sql.Parameters("pcodcli").Value = .Item("codcli")
            sql.Parameters("pcodloja").Value = .Item("codloja")
            sql.Parameters("pcodplano").Value = .Item("codplano")
            sql.Parameters("pcodstatus").Value = .Item("codstatus")
            sql.Parameters("pcodusuario").Value = .Item("codusuario")
            sql.Parameters("ptipoacordo").Value = .Item("tipoacordo")
            sql.Parameters("pdtemissao").Value = .Item("dtemissao")
            sql.Parameters("phremissao").Value = .Item("hremissao")
            sql.Parameters("pqtdparcelas").Value = .Item("qtdparcelas")
            sql.Parameters("pvlcompra").Value = .Item("vlcompra")
            sql.Parameters("pvlentrada").Value = .Item("vlentrada")
            sql.Parameters("pvlsaldo").Value = .Item("vlsaldo")
            sql.Parameters("pvltac").Value = .Item("vltac")
            sql.Parameters("pvljuros").Value = .Item("vljuros")
            sql.Parameters("pvltotal").Value = .Item("vltotal")
        End With

        ' This command is built once and reused for every installment row. Each pass assigns all
        ' sixteen parameters, so no value carries over from the previous row.
        Dim sqlparcela As New SqlCommand
        sqlparcela.Connection = cn
        sqlparcela.CommandText = "insert into cred_parcela (codcontrato,tipoentrada,nparcela,descrparcela,dtvencimento,valor,dtpagamento,hrpagamento,vlmulta,vljuros,vldesconto,vlpago,codlojapagto,liberamulta,liberajuros,codstatus) values " &
                                 "(@pcodcontrato,@ptipoentrada,@pnparcela,@pdescrparcela,@pdtvencimento,@pvalor,@pdtpagamento,@phrpagamento,@pvlmulta,@pvljuros,@pvldesconto,@pvlpago,@pcodlojapagto,@pliberamulta,@pliberajuros,@pcodstatus)"
        sqlparcela.Parameters.Add("pcodcontrato", SqlDbType.Int)
        sqlparcela.Parameters.Add("ptipoentrada", SqlDbType.Int)
        sqlparcela.Parameters.Add("pnparcela", SqlDbType.Int)
        sqlparcela.Parameters.Add("pdescrparcela", SqlDbType.VarChar)
        sqlparcela.Parameters.Add("pdtvencimento", SqlDbType.Date)
        sqlparcela.Parameters.Add("pvalor", SqlDbType.Decimal)
        sqlparcela.Parameters.Add("pdtpagamento", SqlDbType.Date)
        sqlparcela.Parameters.Add("phrpagamento", SqlDbType.Time)
        sqlparcela.Parameters.Add("pvlmulta", SqlDbType.Decimal)
        sqlparcela.Parameters.Add("pvljuros", SqlDbType.Decimal)
        sqlparcela.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        sqlparcela.Parameters.Add("pvlpago", SqlDbType.Decimal)
        sqlparcela.Parameters.Add("pcodlojapagto", SqlDbType.Int)
        sqlparcela.Parameters.Add("pliberamulta", SqlDbType.Int)
        sqlparcela.Parameters.Add("pliberajuros", SqlDbType.Int)
        sqlparcela.Parameters.Add("pcodstatus", SqlDbType.Int)

        Dim sql_update_ncontrato As New SqlCommand
        sql_update_ncontrato.Connection = cn
        ' The contract number is written by a separate update because it is derived from the
        ' identity, which only exists after the insert.
        sql_update_ncontrato.CommandText = "update cred_contrato set ncontrato=@pncontrato where codigo=@pcodigo"
        sql_update_ncontrato.Parameters.Add("pncontrato", SqlDbType.VarChar)
        sql_update_ncontrato.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim sql_update_contrato_base As New SqlCommand
        sql_update_contrato_base.Connection = cn
        ' Each settled source contract is set to status 5. Only pcodigo changes from row to row.
        sql_update_contrato_base.CommandText = "update cred_contrato set codstatus=5 where codigo=@pcodigo"
        sql_update_contrato_base.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim sql_update_parcela_base As New SqlCommand
        sql_update_parcela_base.Connection = cn
        ' Settled installments are set to status 4 and get a payment date, time and store.
        sql_update_parcela_base.CommandText = "update cred_parcela set codstatus=4,dtpagamento=@pdtpagamento,hrpagamento=@phrpagamento,codlojapagto=@pcodlojapagto where codigo=@pcodigo"
        sql_update_parcela_base.Parameters.Add("pdtpagamento", SqlDbType.Date)
        sql_update_parcela_base.Parameters.Add("phrpagamento", SqlDbType.Time)
        sql_update_parcela_base.Parameters.Add("pcodlojapagto", SqlDbType.Int)
        sql_update_parcela_base.Parameters.Add("pcodigo", SqlDbType.Int)
        ' The payment date, time and store come from the new contract's emission data and store.
        ' They are the same for every settled installment, so they are set once here and only
        ' pcodigo is assigned inside the loop.
        sql_update_parcela_base.Parameters("pdtpagamento").Value = tbContrato.Rows(0)("dtemissao")
        sql_update_parcela_base.Parameters("phrpagamento").Value = tbContrato.Rows(0)("hremissao")
        sql_update_parcela_base.Parameters("pcodlojapagto").Value = tbContrato.Rows(0)("codloja")

        Dim sql_insert_parcela_acordada As New SqlCommand
        sql_insert_parcela_acordada.Connection = cn
        ' Each row links one settled installment and its original contract to the new contract's
        ' code.
        sql_insert_parcela_acordada.CommandText = "insert into cred_acordo (codcontratonovo,codcontrato,codparcela) values (@pcodcontratonovo,@pcodcontrato,@pcodparcela)"
        sql_insert_parcela_acordada.Parameters.Add("pcodcontratonovo", SqlDbType.Int)
        sql_insert_parcela_acordada.Parameters.Add("pcodcontrato", SqlDbType.Int)
        sql_insert_parcela_acordada.Parameters.Add("pcodparcela", SqlDbType.Int)

        lc_ncontrato = ""
        Dim tr As SqlTransaction
        Dim ln_codigo As Integer

        ' Opening and beginning the transaction are kept apart from the writes, so a failure here
        ' returns the connection message with no transaction to roll back. Every command gets the
        ' transaction assigned, because SqlClient refuses to execute a command without it while
        ' the connection has a pending local transaction.
        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            sql.Transaction = tr
            sqlparcela.Transaction = tr
            sql_update_ncontrato.Transaction = tr
            sql_update_contrato_base.Transaction = tr
            sql_update_parcela_base.Transaction = tr
            sql_insert_parcela_acordada.Transaction = tr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            lt_retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            lt_retorno.Rows(0)("vf") = False
            lt_retorno.Rows(0)("codigo") = 0
            Return lt_retorno
        End Try

        Try
            ' The insert returns the new contract's code from its own batch.
            ln_codigo = sql.ExecuteScalar
            ' The number comes from Rotinas.codigocompleto_modulo11 applied to the identity. It is
            ' written back inside the same transaction, so a later failure also undoes the number.
            lc_ncontrato = Rotinas.codigocompleto_modulo11(ln_codigo)
            sql_update_ncontrato.Parameters("pncontrato").Value = lc_ncontrato
            sql_update_ncontrato.Parameters("pcodigo").Value = ln_codigo
            sql_update_ncontrato.ExecuteNonQuery()

            ' Every installment row is tied to the new contract's identity rather than to any
            ' contract code the row may carry.
            For ln_i = 0 To tbParcelas.Rows.Count - 1
                With tbParcelas.Rows(ln_i)
                    sqlparcela.Parameters("pcodcontrato").Value = ln_codigo
                    sqlparcela.Parameters("ptipoentrada").Value = .Item("tipoentrada")
                    sqlparcela.Parameters("pnparcela").Value = .Item("nparcela")
                    sqlparcela.Parameters("pdescrparcela").Value = .Item("descrparcela")
                    sqlparcela.Parameters("pdtvencimento").Value = .Item("dtvencimento")
                    sqlparcela.Parameters("pvalor").Value = .Item("valor")
                    sqlparcela.Parameters("pdtpagamento").Value = .Item("dtpagamento")
                    sqlparcela.Parameters("phrpagamento").Value = .Item("hrpagamento")
                    sqlparcela.Parameters("pvlmulta").Value = .Item("vlmulta")
                    sqlparcela.Parameters("pvljuros").Value = .Item("vljuros")
                    sqlparcela.Parameters("pvldesconto").Value = .Item("vldesconto")
                    sqlparcela.Parameters("pvlpago").Value = .Item("vlpago")
                    sqlparcela.Parameters("pcodlojapagto").Value = .Item("codlojapagto")
                    sqlparcela.Parameters("pliberamulta").Value = .Item("liberamulta")
                    sqlparcela.Parameters("pliberajuros").Value = .Item("liberajuros")
                    sqlparcela.Parameters("pcodstatus").Value = .Item("codstatus")
                    sqlparcela.ExecuteNonQuery()
                End With
            Next

            ' Each row must provide codigocontrato and codigoparcela. A contract with several
            ' settled installments appears in several rows, so its status update simply runs again
            ' with the same result.
            For ln_i = 0 To tbParcelasAcordadas.Rows.Count - 1
                With tbParcelasAcordadas.Rows(ln_i)
                    sql_update_contrato_base.Parameters("pcodigo").Value = .Item("codigocontrato")
                    sql_update_contrato_base.ExecuteNonQuery()

                    sql_update_parcela_base.Parameters("pcodigo").Value = .Item("codigoparcela")
                    sql_update_parcela_base.ExecuteNonQuery()

                    sql_insert_parcela_acordada.Parameters("pcodcontratonovo").Value = ln_codigo
                    sql_insert_parcela_acordada.Parameters("pcodcontrato").Value = .Item("codigocontrato")
                    sql_insert_parcela_acordada.Parameters("pcodparcela").Value = .Item("codigoparcela")
                    sql_insert_parcela_acordada.ExecuteNonQuery()
                End With
            Next

            ' The connection is closed after the commit, and only then is the identity reported in
            ' codigo, so a caller never gets a code for uncommitted data.
            tr.Commit()
            Rotinas.fechar_cn(cn)
            lt_retorno.Rows(0)("mensagem") = ""
            lt_retorno.Rows(0)("vf") = True
            lt_retorno.Rows(0)("codigo") = ln_codigo
        Catch ex As Exception
            ' The rollback gets its own Try because it can throw as well, for example when the
            ' connection is already broken. Both paths still close the connection and reset codigo
            ' to 0.
            Try
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                ' The exception text and the registro are passed to mensagem_erro_comum, and
                ' whatever it returns becomes the caller's message.
                lt_retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                lt_retorno.Rows(0)("vf") = False
                lt_retorno.Rows(0)("codigo") = 0
            Catch exx As Exception
                Rotinas.fechar_cn(cn)
                lt_retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                lt_retorno.Rows(0)("vf") = False
                lt_retorno.Rows(0)("codigo") = 0
            End Try
        End Try

        Return lt_retorno
    End Function

    ''' <summary>
    ''' Reverses a settlement in one transaction. The contract goes to status 2, and the installment
    ''' goes to status 1 with its payment date, time and store cleared and vlpago set to 0.
    ''' Affected-row counts are not checked, so codes matching no rows still return vf True. No
    ''' codigo is set in this retorno.
    ''' </summary>
    Public Function frmCredAbrirParcela(ByVal wn_registro As Integer, ByVal wn_codigoparcela As Integer, ByVal wn_codigocontrato As Integer) As DataTable

        Dim cn As New SqlClient.SqlConnection
        Dim lc_mensagem As String
        cn.ConnectionString = string_conexao(wn_registro)

        Dim lt_retorno As New dsRetornoWeb.retornoDataTable
        lt_retorno.Rows.Add()
        lt_retorno.Rows(0)("mensagem") = ""
        lt_retorno.Rows(0)("vf") = False

        Dim sql As New SqlCommand
        sql.Connection = cn
        sql.CommandText = "update cred_contrato set codstatus=2 where codigo=@pcodigo"
        sql.Parameters.Add("pcodigo", SqlDbType.Int)
        sql.Parameters("pcodigo").Value = wn_codigocontrato

        Dim sql_parcela As New SqlCommand
        sql_parcela.Connection = cn
        ' Setting vlpago to 0 rather than NULL, and clearing the other three payment columns to
        ' NULL, leaves the installment looking never paid.
        sql_parcela.CommandText = "update cred_parcela set codstatus=1,dtpagamento=null,hrpagamento=null,vlpago=0,codlojapagto=null where codigo=@pcodigo"
        sql_parcela.Parameters.Add("pcodigo", SqlDbType.Int)
        sql_parcela.Parameters("pcodigo").Value = wn_codigoparcela

        Dim tr As SqlTransaction

        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            sql.Transaction = tr
            sql_parcela.Transaction = tr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            lt_retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            lt_retorno.Rows(0)("vf") = False
            Return lt_retorno
        End Try

        Try

            sql.ExecuteNonQuery()
            sql_parcela.ExecuteNonQuery()

            tr.Commit()
            Rotinas.fechar_cn(cn)
            lt_retorno.Rows(0)("mensagem") = ""
            lt_retorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                lt_retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                lt_retorno.Rows(0)("vf") = False
            Catch exx As Exception
                Rotinas.fechar_cn(cn)
                lt_retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                lt_retorno.Rows(0)("vf") = False
            End Try
        End Try

        Return lt_retorno
    End Function

    ''' <summary>
    ''' Inserts a contact record and, in the same transaction, applies up to three optional updates
    ''' chosen by the arguments. On success codigo holds the new contact's code.
    ''' </summary>
    Public Function frmCredInserirChamado(ByVal wn_registro As Integer, ByVal wn_codcli As Integer, ByVal wn_codtipo As Integer, ByVal wn_codstatus As Integer,
                                          ByVal wn_codusuario As Integer, ByVal wd_datacontato As Date, ByVal wc_descricao As String, ByVal wn_chamadobase As Integer,
                                          ByVal wl_atualizacliente As Boolean, ByVal wn_negativar As Integer) As DataTable


        Dim cn As New SqlClient.SqlConnection
        Dim lc_mensagem As String
        cn.ConnectionString = string_conexao(wn_registro)

        Dim lt_retorno As New dsRetornoWeb.retornoDataTable
        lt_retorno.Rows.Add()
        lt_retorno.Rows(0)("mensagem") = ""
        lt_retorno.Rows(0)("vf") = False
        lt_retorno.Rows(0)("codigo") = 0

        Dim sql As New SqlCommand
        sql.Connection = cn
        sql.CommandText = "insert into cred_chamado (codcli,codtipo,codstatus,codusuario,datacadastro,datacontato,descricao) values " &
                          "(@pcodcli,@pcodtipo,@pcodstatus,@pcodusuario,@pdatacadastro,@pdatacontato,@pdescricao); select cast(scope_identity() as int)"
        sql.Parameters.Add("pcodcli", SqlDbType.Int)
        sql.Parameters.Add("pcodtipo", SqlDbType.Int)
        sql.Parameters.Add("pcodstatus", SqlDbType.Int)
        sql.Parameters.Add("pcodusuario", SqlDbType.Int)
        sql.Parameters.Add("pdatacadastro", SqlDbType.Date)
        sql.Parameters.Add("pdatacontato", SqlDbType.Date)
        sql.Parameters.Add("pdescricao", SqlDbType.VarChar)

        sql.Parameters("pcodcli").Value = wn_codcli
        sql.Parameters("pcodtipo").Value = wn_codtipo
        sql.Parameters("pcodstatus").Value = wn_codstatus
        sql.Parameters("pcodusuario").Value = wn_codusuario
        ' The registration date is the current date of the machine running this code, while the
        ' contact date comes from the caller.
        sql.Parameters("pdatacadastro").Value = Today
        sql.Parameters("pdatacontato").Value = wd_datacontato
        sql.Parameters("pdescricao").Value = wc_descricao

        Dim sql_chamado_base As New SqlCommand
        sql_chamado_base.Connection = cn
        ' The earlier contact given in wn_chamadobase is set to status 1 when a new one is
        ' recorded on top of it.
        sql_chamado_base.CommandText = "update cred_chamado set codstatus=1 where codigo=@pcodigo"
        sql_chamado_base.Parameters.Add("pcodigo", SqlDbType.Int)
        sql_chamado_base.Parameters("pcodigo").Value = wn_chamadobase

        Dim sql_cliente_contato As New SqlCommand
        sql_cliente_contato.Connection = cn
        sql_cliente_contato.CommandText = "update clientes set dataultimocontato=@pdataultimocontato where codigo=@pcodigo"
        sql_cliente_contato.Parameters.Add("pdataultimocontato", SqlDbType.Date)
        sql_cliente_contato.Parameters.Add("pcodigo", SqlDbType.Int)
        ' The client's last-contact date is also taken from Today, not from wd_datacontato.
        sql_cliente_contato.Parameters("pdataultimocontato").Value = Today
        sql_cliente_contato.Parameters("pcodigo").Value = wn_codcli

        Dim sql_cliente_negativar As New SqlCommand
        sql_cliente_negativar.Connection = cn
        sql_cliente_negativar.CommandText = "update clientes set negativado=@pnegativado where codigo=@pcodigo"
        sql_cliente_negativar.Parameters.Add("pnegativado", SqlDbType.Int)
        sql_cliente_negativar.Parameters.Add("pcodigo", SqlDbType.Int)
        sql_cliente_negativar.Parameters("pnegativado").Value = wn_negativar
        sql_cliente_negativar.Parameters("pcodigo").Value = wn_codcli

        Dim tr As SqlTransaction
        Dim ln_codigo As Integer = 0

        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            sql.Transaction = tr
            sql_chamado_base.Transaction = tr
            sql_cliente_contato.Transaction = tr
            sql_cliente_negativar.Transaction = tr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            lt_retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            lt_retorno.Rows(0)("vf") = False
            lt_retorno.Rows(0)("codigo") = 0
            Return lt_retorno
        End Try

        Try
            ' The insert returns the new contact's code from its own batch.
            ln_codigo = sql.ExecuteScalar
            ' A base code of 0 means there is no earlier contact, so no update runs.
            If wn_chamadobase <> 0 Then sql_chamado_base.ExecuteNonQuery()
            If wl_atualizacliente Then sql_cliente_contato.ExecuteNonQuery()
            ' A negative wn_negativar leaves the client's flag unchanged. For example, -1 skips
            ' the update, while 0 or 1 is written as given.
            If wn_negativar >= 0 Then sql_cliente_negativar.ExecuteNonQuery()
            tr.Commit()
            Rotinas.fechar_cn(cn)
            lt_retorno.Rows(0)("mensagem") = ""
            lt_retorno.Rows(0)("vf") = True
            lt_retorno.Rows(0)("codigo") = ln_codigo
        Catch ex As Exception
            Try
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                lt_retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                lt_retorno.Rows(0)("vf") = False
                lt_retorno.Rows(0)("codigo") = 0
            Catch exx As Exception
                Rotinas.fechar_cn(cn)
                lt_retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                lt_retorno.Rows(0)("vf") = False
                lt_retorno.Rows(0)("codigo") = 0
            End Try
        End Try

        Return lt_retorno

    End Function

    ''' <summary>
    ''' Reads installments joined to their contract and client in one of three modes. If wl_limpar
    ''' is set, it filters on cred_parcela.codigo = 0 and binds no date or day parameters, so the
    ''' full column set comes back with only rows whose code is 0. If wl_aberto is set, it lists
    ''' status-1 installments by due date or by days overdue. Otherwise it lists installments of any
    ''' other status whose payment date falls in the range.
    ''' </summary>
    Public Function frmParcelasDetalhado_Consulta(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_dias1 As Integer,
                                            ByVal wn_dias2 As Integer, ByVal wl_aberto As Boolean, ByVal wl_limpar As Boolean, ByVal wn_codloja As Integer) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim lt_retorno As New DataTable("retorno")

        Dim lc_filtro As String
        Dim lc_order As String
        Dim lc_dias As String

        If wl_limpar Then
            lc_filtro = "where cred_parcela.codigo = 0"
            lc_order = "order by cred_parcela.codigo"
            lc_dias = "DATEDIFF(day,dtvencimento,getdate()) as diasatraso"
        Else
            If wl_aberto Then
                ' A wn_dias1 of -1 selects the due-date range. Any other value filters on days
                ' overdue. For example, a due date 10 days ago with dias1 5 and dias2 30 is
                ' included and shows diasatraso 10.
                If wn_dias1 = -1 Then
                    lc_filtro = "where cred_parcela.codstatus = 1 and cred_parcela.dtvencimento >= @pinicio and cred_parcela.dtvencimento <= @pfinal"
                Else
                    lc_filtro = "where cred_parcela.codstatus = 1 and DATEDIFF(day,dtvencimento,getdate()) >= @pdias1 and DATEDIFF(day,dtvencimento,getdate()) <= @pdias2"
                End If
                lc_order = "order by cred_parcela.dtvencimento,clientes.nome"
                lc_dias = "DATEDIFF(day,dtvencimento,getdate()) as diasatraso"
            Else
                ' Here diasatraso counts the days from due date to payment. A due date on the 1st
                ' paid on the 4th gives 3, and a payment made early gives a negative number.
                lc_filtro = "where cred_parcela.codstatus <> 1 and cred_parcela.dtpagamento >= @pinicio and cred_parcela.dtpagamento <= @pfinal"
                lc_order = "order by cred_parcela.dtpagamento,clientes.nome"
                lc_dias = "DATEDIFF(day,dtvencimento,dtpagamento) as diasatraso"
            End If
        End If
        ' A store code of 0 means every store. The clause can be appended with "and" because every
        ' branch above already starts its filter with "where".
        If wn_codloja <> 0 Then
            lc_filtro = lc_filtro & " and cred_contrato.codloja=@pcodloja"
        End If

        Dim sql As New SqlCommand
        sql.Connection = cn
        ' marcar and valorcorrigido are constant columns that always come back as 0 from the
        ' database. The vljuros column adds interest and penalty with NULLs taken as 0, so a NULL
        ' interest with a 2.50 penalty gives 2.50.
        sql.CommandText = "select cast(0 as bit) as marcar,cast(0 as decimal) as valorcorrigido," & lc_dias & ",clientes.nome,clientes.cpf,clientes.fonecelular,clientes.foneres,clientes.fonecom," &
              "clientes.cod_statuscrediario,clientes.negativado,clientes.cod_lojacadastro,clientes.dataultimocontato," &
              "clientes.tipologradouro,clientes.logradouro,clientes.numero,clientes.complemento,clientes.bairro,clientes.cidade,clientes.estado,clientes.cep," &
              "cred_contrato.codigo as codigocontrato,cred_contrato.codcli,cred_contrato.ncontrato,cred_contrato.codloja,cred_contrato.codstatus as statuscontrato," &
              "cred_contrato.tipoacordo,cred_contrato.dtemissao,cred_contrato.qtdparcelas,cred_contrato.vlcompra,cred_contrato.vlentrada,cred_contrato.vltotal," &
              "cred_parcela.codstatus as statusparcela,cred_parcela.nparcela,cred_parcela.descrparcela,cred_parcela.dtvencimento,cred_parcela.valor,cred_parcela.dtpagamento," &
              "cred_parcela.vlpago,cred_parcela.ndoc,cred_parcela.liberamulta,cred_parcela.liberajuros,isnull(cred_parcela.vljuros,0) + isnull(cred_parcela.vlmulta,0) as vljuros,cred_parcela.codlojapagto " &
              "from cred_parcela inner join cred_contrato on cred_parcela.codcontrato=cred_contrato.codigo " &
              "inner join clientes on cred_contrato.codcli=clientes.codigo " &
              lc_filtro & " " & lc_order

        ' The parameters added here must mirror the filter branches above exactly. Each
        ' placeholder in the text needs a matching parameter, or the query fails.
        If wl_limpar = False Then
            If wl_aberto Then
                If wn_dias1 = -1 Then
                    ' Both dates are bound as smalldatetime, so any time part of wd_dtinicio and
                    ' wd_dtfinal is kept to the minute and takes part in the comparison.
                    sql.Parameters.Add("pinicio", SqlDbType.SmallDateTime)
                    sql.Parameters.Add("pfinal", SqlDbType.SmallDateTime)
                    sql.Parameters("pinicio").Value = wd_dtinicio
                    sql.Parameters("pfinal").Value = wd_dtfinal
                Else
                    sql.Parameters.Add("pdias1", SqlDbType.Int)
                    sql.Parameters.Add("pdias2", SqlDbType.Int)
                    sql.Parameters("pdias1").Value = wn_dias1
                    sql.Parameters("pdias2").Value = wn_dias2
                End If
            Else
                sql.Parameters.Add("pinicio", SqlDbType.SmallDateTime)
                sql.Parameters.Add("pfinal", SqlDbType.SmallDateTime)
                sql.Parameters("pinicio").Value = wd_dtinicio
                sql.Parameters("pfinal").Value = wd_dtfinal
            End If
        End If

        If wn_codloja <> 0 Then
            sql.Parameters.Add("pcodloja", SqlDbType.Int)
            sql.Parameters("pcodloja").Value = wn_codloja
        End If

        Try
            ' SqlDataAdapter.Fill opens the closed connection itself and closes it again
            ' afterwards, so no explicit open, close or transaction is used here.
            Dim da As New SqlDataAdapter(sql)
            da.Fill(lt_retorno)
        Catch ex As Exception
            ' On any error the table comes back with its columns removed. The caller receives a
            ' table named retorno with no columns instead of an exception.
            lt_retorno.Columns.Clear()
        End Try

        Return lt_retorno

    End Function

End Module
