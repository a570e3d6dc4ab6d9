Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' Saves one payable note with its single installment, repeated wn_qtdvezes times one month
    ''' apart, all in one transaction. Only row 0 of tbCabecalho and tbTituloIncluir is read. On
    ''' success the status row's codigo is the first note's code, otherwise 0.
    ''' </summary>
    Function frmNotasLancar_Salvar_UnicaRecorrente(ByVal wn_registro As Integer, ByVal wn_qtdvezes As Integer, ByVal tbCabecalho As DataTable, ByVal tbTituloIncluir As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        ' All commands in this function share this one connection, which SqlClient requires
        ' because a local transaction belongs to a single connection; string_conexao(wn_registro)
        ' chooses which database it points at.
        cn.ConnectionString = string_conexao(wn_registro)
        ' The same status table is returned on every path, and callers read mensagem, vf and
        ' codigo from its row 0.
        Dim tb_ret1 As New dsRetornoWeb.retornoDataTable
        ' The status row stays at failure values until the commit succeeds.
        tb_ret1.Rows.Add()
        tb_ret1.Rows(0)("mensagem") = ""
        tb_ret1.Rows(0)("vf") = False
        tb_ret1.Rows(0)("codigo") = 0
        ' Commands are built once, and only their parameter values change on each pass.
        Dim cmd_nota As New SqlClient.SqlCommand
        cmd_nota.Connection = cn
        ' The insert and the SCOPE_IDENTITY select go as one batch, so ExecuteScalar returns the
        ' identity produced by this insert and not one from another session or from a trigger.
        cmd_nota.CommandText = "insert into cp_nota " +
           "(nota,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,dtemissao,dtlanca,vlbruto,vldesconto,vlliquido,cod_pedido,cod_usuario,automatico,obs,chaveacesso,chavecnpj) values " +
            "(@pnota,@pcod_ccusto,@pcod_fornecedor,@pcod_grupo,@pcod_subgrupo,@pdtemissao,@pdtlanca,@pvlbruto,@pvldesconto,@pvlliquido,@pcod_pedido,@pcod_usuario,@pautomatico,@pobs,@pchaveacesso,@pchavecnpj); " +
            "select cast(SCOPE_IDENTITY() as int)"
        ' Parameters are only declared here with their SQL types; every value is assigned inside
        ' the loop, once per repetition.
        cmd_nota.Parameters.Add("pnota", SqlDbType.VarChar)
        cmd_nota.Parameters.Add("pcod_ccusto", SqlDbType.Int)
        cmd_nota.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cmd_nota.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cmd_nota.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        ' Date parameters carry just the calendar day, so any time part on dtemissao is not
        ' stored.
        cmd_nota.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmd_nota.Parameters.Add("pdtlanca", SqlDbType.Date)
        cmd_nota.Parameters.Add("pvlbruto", SqlDbType.Decimal)
        cmd_nota.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmd_nota.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cmd_nota.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmd_nota.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmd_nota.Parameters.Add("pautomatico", SqlDbType.VarChar)
        cmd_nota.Parameters.Add("pobs", SqlDbType.VarChar)
        cmd_nota.Parameters.Add("pchaveacesso", SqlDbType.VarChar)
        ' pchavecnpj is typed Int, so whatever linha_pai holds for it must convert to an integer;
        ' the loop sends NULL in place of 0.
        cmd_nota.Parameters.Add("pchavecnpj", SqlDbType.Int)
        '
        Dim cmd_nota_alterar_a_data As New SqlClient.SqlCommand
        cmd_nota_alterar_a_data.Connection = cn
        ' Rewrites the stored emission date through its style 112 text form (yyyymmdd), which
        ' keeps only the day part. It must run after the insert, keyed by the code returned for
        ' that note.
        cmd_nota_alterar_a_data.CommandText = "update cp_nota set dtemissao=CONVERT(VARCHAR(12),dtemissao,112) where codigo=@pcodigo"
        cmd_nota_alterar_a_data.Parameters.Add("pcodigo", SqlDbType.Int)
        '
        Dim cmd_titulo As New SqlClient.SqlCommand
        cmd_titulo.Connection = cn
        ' This installment insert also writes cod_cc, which the year-ahead copy in
        ' frmNotasDuplicarAno leaves out.
        cmd_titulo.CommandText = "insert into cp_titulo " +
           "(cod_nota,nparcela,titulo,cod_local,cod_status,extra,dtvencimento,vloriginal,vldesconto,vljuros,documento,cod_cc,dtincidencia) values " +
            "(@pcod_nota,@pnparcela,@ptitulo,@pcod_local,@pcod_status,@pextra,@pdtvencimento,@pvloriginal,@pvldesconto,@pvljuros,@pdocumento,@pcod_cc,@pdtincidencia)"
        cmd_titulo.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmd_titulo.Parameters.Add("pnparcela", SqlDbType.Int)
        cmd_titulo.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cmd_titulo.Parameters.Add("pcod_local", SqlDbType.Int)
        cmd_titulo.Parameters.Add("pcod_status", SqlDbType.Int)
        cmd_titulo.Parameters.Add("pextra", SqlDbType.VarChar)
        cmd_titulo.Parameters.Add("pdtvencimento", SqlDbType.Date)
        cmd_titulo.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cmd_titulo.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmd_titulo.Parameters.Add("pvljuros", SqlDbType.Decimal)
        cmd_titulo.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cmd_titulo.Parameters.Add("pcod_cc", SqlDbType.Int)
        cmd_titulo.Parameters.Add("pdtincidencia", SqlDbType.Date)
        '
        Dim cmd_titulo_alterar_a_data As New SqlClient.SqlCommand
        cmd_titulo_alterar_a_data.Connection = cn
        ' Same style 112 rewrite for both installment dates, applied to every installment of the
        ' given note.
        cmd_titulo_alterar_a_data.CommandText = "update cp_titulo set " +
            "dtvencimento=CONVERT(VARCHAR(12),dtvencimento,112),dtincidencia=CONVERT(VARCHAR(12),dtincidencia,112) where cod_nota=@pcod_nota"
        cmd_titulo_alterar_a_data.Parameters.Add("pcod_nota", SqlDbType.Int)
        '
        Dim transacao As SqlClient.SqlTransaction
        ' Opening and BeginTransaction get their own Try, so a failure here returns the connection
        ' message before any insert has run. Each command is then given the transaction, because
        ' SqlClient refuses to execute a command with no transaction on a connection that has a
        ' pending local one.
        Try
            Rotinas.abrir_cnSQL(cn)
            transacao = cn.BeginTransaction()
            cmd_nota.Transaction = transacao
            cmd_titulo.Transaction = transacao
            cmd_nota_alterar_a_data.Transaction = transacao
            cmd_titulo_alterar_a_data.Transaction = transacao
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb_ret1.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_ret1.Rows(0)("vf") = False
            tb_ret1.Rows(0)("codigo") = 0
            Return tb_ret1
        End Try
        '
        Dim cod1 As Integer
        Dim dtemissao As DateTime
        Dim dtvencimento As DateTime
        Dim dtincidencia As DateTime
        Dim d As Integer
        Dim cod_primeiro As Integer = 0
        ' Everything in this block runs inside the transaction; an exception on any pass goes to
        ' the catch, which rolls back the notes from earlier passes too, so a partial series is
        ' never kept.
        Try
            ' Each pass shifts from the original dates by d = i - 1 months, so the dates don't
            ' drift: 31 Jan with wn_qtdvezes 3 gives 31 Jan, then 28 or 29 Feb, then 31 Mar. When
            ' wn_qtdvezes is zero or less nothing is inserted, the empty transaction commits, and
            ' vf is True with codigo 0.
            For i = 1 To wn_qtdvezes
                ' On an empty tbCabecalho this throws on the first pass, and the catch rolls back
                ' with nothing written.
                Dim linha_pai As DataRow = tbCabecalho.Rows(0) ' só tem 1 linha
                '
                d = i - 1
                '
                dtemissao = linha_pai("dtemissao")
                ' For example, with i = 4 d is 3, so an emission date of 15 Jan becomes 15 Apr;
                ' the base is always the input value, never the previous pass's result.
                dtemissao = dtemissao.AddMonths(d)
                '
                dtvencimento = tbTituloIncluir.Rows(0)("dtvencimento")
                ' The due date moves by the same d as the emission date, so every repetition keeps
                ' the original month offset between them: due 10 Feb on pass 2 becomes 10 Mar.
                dtvencimento = dtvencimento.AddMonths(d)
                '
                dtincidencia = tbTituloIncluir.Rows(0)("dtincidencia")
                ' Incidence follows the same rule, so all three dates of one repetition fall in
                ' the same shifted month.
                dtincidencia = dtincidencia.AddMonths(d)
                '
                cmd_nota.Parameters("pnota").Value = linha_pai("nota")
                cmd_nota.Parameters("pcod_ccusto").Value = linha_pai("cod_ccusto")
                cmd_nota.Parameters("pcod_fornecedor").Value = linha_pai("cod_fornecedor")
                cmd_nota.Parameters("pcod_grupo").Value = linha_pai("cod_grupo")
                cmd_nota.Parameters("pcod_subgrupo").Value = linha_pai("cod_subgrupo")
                ' Only this date and the launch date differ from the header row; the other note
                ' fields below repeat it unchanged.
                cmd_nota.Parameters("pdtemissao").Value = dtemissao
                ' The launch date is today's date, the same for every repetition.
                cmd_nota.Parameters("pdtlanca").Value = Today
                ' The amounts are copied as they are on every pass, so with vlliquido 100 and
                ' wn_qtdvezes 3 the series totals 300.
                cmd_nota.Parameters("pvlbruto").Value = linha_pai("vlbruto")
                cmd_nota.Parameters("pvldesconto").Value = linha_pai("vldesconto")
                cmd_nota.Parameters("pvlliquido").Value = linha_pai("vlliquido")
                cmd_nota.Parameters("pcod_pedido").Value = linha_pai("cod_pedido")
                cmd_nota.Parameters("pcod_usuario").Value = linha_pai("cod_usuario")
                cmd_nota.Parameters("pautomatico").Value = linha_pai("automatico")
                cmd_nota.Parameters("pobs").Value = linha_pai("obs")
                cmd_nota.Parameters("pchaveacesso").Value = linha_pai("chaveacesso")
                ' A zero key is stored as NULL rather than 0.
                If linha_pai("chavecnpj") = 0 Then
                    cmd_nota.Parameters("pchavecnpj").Value = System.DBNull.Value
                Else
                    cmd_nota.Parameters("pchavecnpj").Value = linha_pai("chavecnpj")
                End If
                ' The code is returned by the insert itself, in the same batch, so it is the code
                ' of the note just inserted.
                cod1 = cmd_nota.ExecuteScalar
                '
                If i = 1 Then cod_primeiro = cod1
                '
                cmd_nota_alterar_a_data.Parameters("pcodigo").Value = cod1
                ' pcodigo is cod1, so only the note just inserted is rewritten; notes from earlier
                ' passes were rewritten on their own pass.
                cmd_nota_alterar_a_data.ExecuteNonQuery()
                '
                Dim linha_filho As DataRow = tbTituloIncluir.Rows(0) ' só tem 1 linha
                '
                cmd_titulo.Parameters("pcod_nota").Value = cod1
                ' The installment number follows the loop, so the n-th monthly note's installment
                ' gets n.
                cmd_titulo.Parameters("pnparcela").Value = i
                ' Title, place, extra, values and document are the same on every repetition; only
                ' the dates, nparcela and cod_nota change.
                cmd_titulo.Parameters("ptitulo").Value = linha_filho("titulo")
                cmd_titulo.Parameters("pcod_local").Value = linha_filho("cod_local")
                ' New installments always start at status 1, whatever the input row holds.
                cmd_titulo.Parameters("pcod_status").Value = 1
                cmd_titulo.Parameters("pextra").Value = linha_filho("extra")
                cmd_titulo.Parameters("pdtvencimento").Value = Rotinas.data_sem_hora(dtvencimento)
                cmd_titulo.Parameters("pvloriginal").Value = linha_filho("vloriginal")
                cmd_titulo.Parameters("pvldesconto").Value = linha_filho("vldesconto")
                cmd_titulo.Parameters("pvljuros").Value = linha_filho("vljuros")
                cmd_titulo.Parameters("pdocumento").Value = linha_filho("documento")
                ' As with chavecnpj, zero means no cost center and becomes NULL.
                If linha_filho("cod_cc") = 0 Then
                    cmd_titulo.Parameters("pcod_cc").Value = System.DBNull.Value
                Else
                    cmd_titulo.Parameters("pcod_cc").Value = linha_filho("cod_cc")
                End If
                cmd_titulo.Parameters("pdtincidencia").Value = Rotinas.data_sem_hora(dtincidencia)
                ' Exactly one installment is inserted per note, so each note in the series ends up
                ' with a single cp_titulo row.
                cmd_titulo.ExecuteNonQuery()
                '
                cmd_titulo_alterar_a_data.Parameters("pcod_nota").Value = cod1
                ' Because the note just received its only installment, this rewrite by cod_nota
                ' touches just that one row.
                cmd_titulo_alterar_a_data.ExecuteNonQuery()
                '
                linha_filho = Nothing
                linha_pai = Nothing
            Next
            ' The commit comes after the last pass, so with wn_qtdvezes 12 all 12 notes and 12
            ' installments become visible together or none do.
            transacao.Commit()
            Rotinas.fechar_cn(cn)
            tb_ret1.Rows(0)("mensagem") = ""
            tb_ret1.Rows(0)("vf") = True
            ' Only the first code is returned; the codes of later repetitions are not reported to
            ' the caller.
            tb_ret1.Rows(0)("codigo") = cod_primeiro
        Catch ex As Exception
            ' Rollback has its own Try because it can itself fail, for instance when the
            ' connection is already broken; that case gets the fixed communication message.
            Try
                transacao.Rollback()
                Rotinas.fechar_cn(cn)
                ' The exception text is passed through mensagem_erro_comum to build the message
                ' shown to the caller.
                tb_ret1.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb_ret1.Rows(0)("vf") = False
                tb_ret1.Rows(0)("codigo") = 0
            Catch ey As Exception
                ' This path also closes the connection, only after the message is set instead of
                ' before.
                tb_ret1.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_ret1.Rows(0)("vf") = False
                tb_ret1.Rows(0)("codigo") = 0
                Rotinas.fechar_cn(cn)
            End Try
        End Try
        Return tb_ret1
    End Function

    ''' <summary>
    ''' Updates one installment and renames a note in one transaction. The note is addressed by
    ''' wn_codigonota as given, independently of the installment code.
    ''' </summary>
    Function frmCP_TituloEditar_com_Nota(ByVal wn_registro As Integer, ByVal wn_codigotitulo As Integer, ByVal wn_nparcela As Integer, ByVal wc_titulo As String, ByVal wd_dtvencimento As DateTime, ByVal wn_vloriginal As Decimal, ByVal wn_vldesconto As Decimal, ByVal wn_vljuros As Decimal, ByVal wn_codlocal As Integer, ByVal wc_documento As String, ByVal wc_extra As String, ByVal wd_dtincidencia As DateTime, ByVal wn_codigonota As Integer, ByVal wc_nota As String) As DataTable
        ' Same shape as the recurring save: one connection, one status row, commands prepared
        ' before the connection opens.
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb_ret1 As New dsRetornoWeb.retornoDataTable
        tb_ret1.Rows.Add()
        tb_ret1.Rows(0)("mensagem") = ""
        tb_ret1.Rows(0)("vf") = False
        ' All parameter values are known from the arguments, so they are set once here instead of
        ' after the transaction starts.
        Dim cmd_titulo As New SqlClient.SqlCommand
        cmd_titulo.Connection = cn
        ' cod_status and cod_nota are not in the set list, so the installment keeps its status and
        ' stays on its current note.
        cmd_titulo.CommandText = "update cp_titulo set " +
            "nparcela=@pnparcela,titulo=@ptitulo,cod_local=@pcod_local,extra=@pextra,dtvencimento=@pdtvencimento," +
            "vloriginal=@pvloriginal,vldesconto=@pvldesconto,vljuros=@pvljuros,documento=@pdocumento,dtincidencia=@pdtincidencia " +
            "where codigo=@pcodigo"
        cmd_titulo.Parameters.Add("pnparcela", SqlDbType.Int)
        cmd_titulo.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cmd_titulo.Parameters.Add("pcod_local", SqlDbType.Int)
        cmd_titulo.Parameters.Add("pextra", SqlDbType.VarChar)
        cmd_titulo.Parameters.Add("pdtvencimento", SqlDbType.Date)
        cmd_titulo.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cmd_titulo.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmd_titulo.Parameters.Add("pvljuros", SqlDbType.Decimal)
        cmd_titulo.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cmd_titulo.Parameters.Add("pdtincidencia", SqlDbType.Date)
        cmd_titulo.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_titulo.Parameters("pnparcela").Value = wn_nparcela
        cmd_titulo.Parameters("ptitulo").Value = wc_titulo
        cmd_titulo.Parameters("pcod_local").Value = wn_codlocal
        cmd_titulo.Parameters("pextra").Value = wc_extra
        cmd_titulo.Parameters("pdtvencimento").Value = wd_dtvencimento
        cmd_titulo.Parameters("pvloriginal").Value = wn_vloriginal
        cmd_titulo.Parameters("pvldesconto").Value = wn_vldesconto
        cmd_titulo.Parameters("pvljuros").Value = wn_vljuros
        cmd_titulo.Parameters("pdocumento").Value = wc_documento
        cmd_titulo.Parameters("pdtincidencia").Value = wd_dtincidencia
        ' An installment code that matches no row updates nothing, raises no error, and the call
        ' still ends with vf True.
        cmd_titulo.Parameters("pcodigo").Value = wn_codigotitulo
        '
        Dim cmd_alterar_a_data_titulo As New SqlClient.SqlCommand
        cmd_alterar_a_data_titulo.Connection = cn
        ' The same style 112 date rewrite as in the save, but keyed by the installment code
        ' instead of cod_nota, so only this installment is touched.
        cmd_alterar_a_data_titulo.CommandText = "update cp_titulo set " +
            "dtvencimento=CONVERT(VARCHAR(12),dtvencimento,112),dtincidencia=CONVERT(VARCHAR(12),dtincidencia,112) " +
            "where codigo=@pcodigo"
        cmd_alterar_a_data_titulo.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_alterar_a_data_titulo.Parameters("pcodigo").Value = wn_codigotitulo
        '
        Dim cmd_nota As New SqlClient.SqlCommand
        cmd_nota.Connection = cn
        ' Only the nota text changes here; all the note's other columns keep their values.
        cmd_nota.CommandText = "update cp_nota set nota=@pnota where codigo=@pcodigo"
        cmd_nota.Parameters.Add("pnota", SqlDbType.VarChar)
        cmd_nota.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_nota.Parameters("pnota").Value = wc_nota
        cmd_nota.Parameters("pcodigo").Value = wn_codigonota
        '
        Dim transacao As SqlClient.SqlTransaction
        Try
            Rotinas.abrir_cnSQL(cn)
            transacao = cn.BeginTransaction()
            cmd_titulo.Transaction = transacao
            cmd_alterar_a_data_titulo.Transaction = transacao
            cmd_nota.Transaction = transacao
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb_ret1.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_ret1.Rows(0)("vf") = False
            Return tb_ret1
        End Try
        ' Reached only after BeginTransaction succeeded, so transacao is set here.
        Try
            cmd_titulo.ExecuteNonQuery()
            ' Has to follow the installment update, since it rewrites the dates that update just
            ' wrote.
            cmd_alterar_a_data_titulo.ExecuteNonQuery()
            ' The rename runs last; if it fails, the catch also rolls back the installment changes
            ' already made.
            cmd_nota.ExecuteNonQuery()
            transacao.Commit()
            Rotinas.fechar_cn(cn)
            tb_ret1.Rows(0)("mensagem") = ""
            tb_ret1.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                transacao.Rollback()
                Rotinas.fechar_cn(cn)
                tb_ret1.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb_ret1.Rows(0)("vf") = False
            Catch ey As Exception
                tb_ret1.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_ret1.Rows(0)("vf") = False
                Rotinas.fechar_cn(cn)
            End Try
        End Try
        Return tb_ret1
    End Function

    ''' <summary>
    ''' Renames a color and, for each row in tbLojas, queues a 'U' record and bumps that store's
    ''' comunica counter, all in one transaction.
    ''' </summary>
    Function frmAlterarCor_Confirma(
                                wn_registro As Integer,
                                wn_codigomodelocor As Integer,
                                wc_descrmodelocor As String,
                                tbLojas As DataTable
                                ) As DataTable
        '
        Dim cn As New SqlClient.SqlConnection
        ' The rename and the per-store updates share this connection and, further down, one
        ' transaction.
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb_ret1 As New dsRetornoWeb.retornoDataTable
        tb_ret1.Rows.Add()
        tb_ret1.Rows(0)("mensagem") = ""
        tb_ret1.Rows(0)("vf") = False
        ' The new description is written to cor_aux of the modelo_cor row whose codigo is
        ' wn_codigomodelocor.
        Dim cmd_modelo_cor As New SqlClient.SqlCommand
        cmd_modelo_cor.Connection = cn
        cmd_modelo_cor.CommandText = "update modelo_cor set cor_aux=@pcor_aux where codigo=@pcodigo"
        cmd_modelo_cor.Parameters.Add("pcor_aux", SqlDbType.VarChar)
        cmd_modelo_cor.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_modelo_cor.Parameters("pcor_aux").Value = wc_descrmodelocor
        cmd_modelo_cor.Parameters("pcodigo").Value = wn_codigomodelocor
        '
        Dim cmd_atualiza_modelo_cor_atualiza As New SqlClient.SqlCommand
        cmd_atualiza_modelo_cor_atualiza.Connection = cn
        ' One queue row is inserted per store row in tbLojas, each pairing that store with the
        ' renamed color and operation 'U'.
        cmd_atualiza_modelo_cor_atualiza.CommandText = "insert into modelo_cor_atualiza (loja,cod_modelo_cor,operacao) " +
                                                    "values (@ploja,@pcod_modelo_cor,@poperacao)"
        cmd_atualiza_modelo_cor_atualiza.Parameters.Add("ploja", SqlDbType.Int)
        cmd_atualiza_modelo_cor_atualiza.Parameters.Add("pcod_modelo_cor", SqlDbType.Int)
        cmd_atualiza_modelo_cor_atualiza.Parameters.Add("poperacao", SqlDbType.VarChar)
        cmd_atualiza_modelo_cor_atualiza.Parameters("pcod_modelo_cor").Value = wn_codigomodelocor
        ' The operation code and color code are the same for every store, and only ploja changes
        ' per row.
        cmd_atualiza_modelo_cor_atualiza.Parameters("poperacao").Value = "U"
        '
        Dim cmd_atualiza_comunica As New SqlClient.SqlCommand
        cmd_atualiza_comunica.Connection = cn
        ' Incrementing in SQL adds to whatever the counter holds at update time instead of writing
        ' back a value read earlier.
        cmd_atualiza_comunica.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmd_atualiza_comunica.Parameters.Add("pcodigo", SqlDbType.Int)
        '
        Dim w_codloja As Integer
        Dim transacao As SqlClient.SqlTransaction
        ' If opening or BeginTransaction fails, the function returns before the rename, so no
        ' store is queued.
        Try
            Rotinas.abrir_cnSQL(cn)
            transacao = cn.BeginTransaction()
            cmd_modelo_cor.Transaction = transacao
            cmd_atualiza_modelo_cor_atualiza.Transaction = transacao
            cmd_atualiza_comunica.Transaction = transacao
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb_ret1.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_ret1.Rows(0)("vf") = False
            Return tb_ret1
        End Try
        '
        Try
            ' The rename runs before any queue row; if it throws, no store is queued or counted.
            cmd_modelo_cor.ExecuteNonQuery()
            ' With no store rows only the rename happens. A store code listed twice gets two queue
            ' rows and has its counter raised by 2.
            For w_codloja = 0 To tbLojas.Rows.Count - 1
                ' Each tbLojas row must carry a codigo column; the same value is used as the queue
                ' row's loja and as the loja key for the counter.
                cmd_atualiza_modelo_cor_atualiza.Parameters("ploja").Value = tbLojas.Rows(w_codloja)("codigo")
                cmd_atualiza_modelo_cor_atualiza.ExecuteNonQuery()
                cmd_atualiza_comunica.Parameters("pcodigo").Value = tbLojas.Rows(w_codloja)("codigo")
                ' A store code that no loja row has makes this update change nothing without
                ' error, while its queue row from the line above is still inserted.
                cmd_atualiza_comunica.ExecuteNonQuery()
            Next
            ' Rename, queue rows and counter increments are committed together, so no store sees a
            ' queue entry whose counter was not raised, or the reverse.
            transacao.Commit()
            Rotinas.fechar_cn(cn)
            tb_ret1.Rows(0)("mensagem") = ""
            tb_ret1.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                transacao.Rollback()
                Rotinas.fechar_cn(cn)
                tb_ret1.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb_ret1.Rows(0)("vf") = False
            Catch ey As Exception
                Rotinas.fechar_cn(cn)
                tb_ret1.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_ret1.Rows(0)("vf") = False
            End Try
        End Try
        ' As in the other functions, vf is True only when the commit and close above both
        ' completed.
        Return tb_ret1
    End Function

End Module
