' Records settlements of cp_titulo rows, edits a single title, and saves cost-center split values
' in cp_ccusto. Each public function opens a connection from string_conexao(wn_registro) and
' starts one transaction. It binds every prepared command to that transaction and commits only
' after all writes succeed, so a failure part-way leaves the database unchanged. Commands are
' built once with typed parameters and re-executed with new values for each input row. Callers
' read the outcome from row 0 of a retornoDataTable: vf is True on success, and mensagem holds the
' error text otherwise.
Imports System.Data.SqlClient
Imports System.Data

Partial Module WebServiceLocal
    ''' <summary>
    ''' For each row of tbBaixa this updates the title given by codigo with its settlement data and
    ''' appends a debit line to cp_extrato carrying a running balance. When the row's automatico is
    ''' "S", it also copies the title's cp_nota and creates a new title one month later. The
    ''' result's codigo is the id of the last note created this way, or 0 if no row was automatico.
    ''' </summary>
    Public Function frmTitulo_Pagar_Multiplo_Confirma(wn_registro As Integer, tbBaixa As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' Row 0 is the only result row; it starts as a failure with an empty message, so every
        ' early exit already has vf = False.
        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        ' Holds the id returned by the most recent cp_nota insert; each automatic row overwrites
        ' it, so only the last one reaches the result.
        Dim n_cod_nota_parcela As Integer
        Dim i As Integer

        Dim dta As SqlDataAdapter
        Dim tbNota As New DataTable("nota")

        Dim dtvencimento As Date
        Dim dtincidencia As Date

        Dim cmdi_cpt As New SqlClient.SqlCommand
        cmdi_cpt.Connection = cn
        ' The parameter names are added without the @ prefix; SqlClient still matches them to the
        ' @-prefixed placeholders in the text.
        cmdi_cpt.CommandText = "insert into cp_titulo " &
                               "(cod_nota,nparcela,titulo,cod_local," &
                               "cod_status,extra,dtvencimento,vloriginal,vldesconto,documento,cod_cc,dtincidencia) " &
                               "values " &
                               "(@pcod_nota,@pnparcela,@ptitulo,@pcod_local," &
                               "@pcod_status,@pextra,@pdtvencimento,@pvloriginal,@pvldesconto,@pdocumento,@pcod_cc,@pdtincidencia)"
        cmdi_cpt.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmdi_cpt.Parameters.Add("pnparcela", SqlDbType.Int)
        cmdi_cpt.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cmdi_cpt.Parameters.Add("pcod_local", SqlDbType.Int)
        cmdi_cpt.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdi_cpt.Parameters.Add("pextra", SqlDbType.VarChar)
        cmdi_cpt.Parameters.Add("pdtvencimento", SqlDbType.Date)
        cmdi_cpt.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cmdi_cpt.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmdi_cpt.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cmdi_cpt.Parameters.Add("pcod_cc", SqlDbType.Int)
        cmdi_cpt.Parameters.Add("pdtincidencia", SqlDbType.Date)

        Dim cmdu_cpt_cd As New SqlClient.SqlCommand
        cmdu_cpt_cd.Connection = cn
        ' Keyed by cod_nota rather than codigo, so it normalizes the dates of every title under
        ' the newly created note, not just the one inserted.
        cmdu_cpt_cd.CommandText = "update cp_titulo set dtvencimento=CONVERT(VARCHAR(12),dtvencimento,112),dtincidencia=CONVERT(VARCHAR(12),dtincidencia,112) where cod_nota=@pcod_nota"
        cmdu_cpt_cd.Parameters.Add("pcod_nota", SqlDbType.Int)

        Dim cmdu_cpt_baixa As New SqlClient.SqlCommand
        cmdu_cpt_baixa.Connection = cn
        ' The status, settlement date and user are set here; payment values and the account come
        ' straight from the tbBaixa row.
        cmdu_cpt_baixa.CommandText = "update cp_titulo set cod_cc=@pcod_cc,cod_formapagto=@pcod_formapagto,dtpagamento=@pdtpagamento," &
                            "vldesconto=@pvldesconto,vljuros=@pvljuros,vlpago=@pvlpago,documento=@pdocumento," &
                            "cod_status=@pcod_status,dtbaixa=@pdtbaixa,cod_usuariobaixa=@pcod_usuariobaixa " &
                            "where codigo=@pcodigo"
        cmdu_cpt_baixa.Parameters.Add("pcod_cc", SqlDbType.Int)
        cmdu_cpt_baixa.Parameters.Add("pcod_formapagto", SqlDbType.Int)
        cmdu_cpt_baixa.Parameters.Add("pdtpagamento", SqlDbType.Date)
        cmdu_cpt_baixa.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmdu_cpt_baixa.Parameters.Add("pvljuros", SqlDbType.Decimal)
        cmdu_cpt_baixa.Parameters.Add("pvlpago", SqlDbType.Decimal)
        cmdu_cpt_baixa.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cmdu_cpt_baixa.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdu_cpt_baixa.Parameters.Add("pdtbaixa", SqlDbType.Date)
        cmdu_cpt_baixa.Parameters.Add("pcod_usuariobaixa", SqlDbType.Int)
        cmdu_cpt_baixa.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdu_cpt_ajustadata As New SqlClient.SqlCommand
        cmdu_cpt_ajustadata.Connection = cn
        cmdu_cpt_ajustadata.CommandText = "update cp_titulo set dtpagamento=CONVERT(VARCHAR(12),dtpagamento,112) where codigo=@pcodigo"
        cmdu_cpt_ajustadata.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cms_cpn As New SqlClient.SqlCommand
        cms_cpn.Connection = cn
        cms_cpn.CommandText = "select * from cp_nota where codigo=@pcodigo"
        cms_cpn.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdi_cpn As New SqlClient.SqlCommand
        cmdi_cpn.Connection = cn
        ' The trailing select runs in the same batch, so scope_identity() yields the identity
        ' generated by this insert and not one generated by a trigger.
        cmdi_cpn.CommandText = "insert into cp_nota " &
                               "(nota,cod_ccusto,cod_fornecedor,cod_grupo," &
                               "cod_subgrupo,dtemissao,dtlanca,vlbruto,vldesconto," &
                               "vlliquido,cod_pedido,cod_usuario,automatico,obs) values " &
                               "(@pnota,@pcod_ccusto,@pcod_fornecedor,@pcod_grupo," &
                               "@pcod_subgrupo,@pdtemissao,@pdtlanca,@pvlbruto,@pvldesconto," &
                               "@pvlliquido,@pcod_pedido,@pcod_usuario,@pautomatico,@pobs); " &
                               "select cast(scope_identity() as int)"
        cmdi_cpn.Parameters.Add("pnota", SqlDbType.VarChar)
        cmdi_cpn.Parameters.Add("pcod_ccusto", SqlDbType.Int)
        cmdi_cpn.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cmdi_cpn.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cmdi_cpn.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cmdi_cpn.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmdi_cpn.Parameters.Add("pdtlanca", SqlDbType.Date)
        cmdi_cpn.Parameters.Add("pvlbruto", SqlDbType.Decimal)
        cmdi_cpn.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmdi_cpn.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cmdi_cpn.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmdi_cpn.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdi_cpn.Parameters.Add("pautomatico", SqlDbType.VarChar)
        cmdi_cpn.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim cmde_cp_nota As New SqlClient.SqlCommand
        cmde_cp_nota.Connection = cn
        ' Rewrites dtemissao through its style-112 text, keeping only the date part, on the note
        ' just inserted.
        cmde_cp_nota.CommandText = "update cp_nota set dtemissao=CONVERT(VARCHAR(12),dtemissao,112) where codigo=@pcodigo"
        cmde_cp_nota.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Running balance for the statement lines; it starts from the latest saldo and is reduced
        ' by each row's vlpago.
        Dim n_saldo_ant As Double = 0
        Dim dr As SqlDataReader

        Dim cms_cpext_ult As New SqlClient.SqlCommand
        cms_cpext_ult.Connection = cn
        ' The updlock and holdlock hints keep the read rows locked until the transaction ends, so
        ' another caller posting to the same cod_cc waits instead of reading the same starting
        ' balance.
        cms_cpext_ult.CommandText = "select top 1 saldo from cp_extrato with (updlock, holdlock) where cod_cc=@pcod_cc order by codigo desc"
        cms_cpext_ult.Parameters.Add("pcod_cc", SqlDbType.Int)

        Dim cmdi_cpext As New SqlClient.SqlCommand
        cmdi_cpext.Connection = cn
        cmdi_cpext.CommandText = "insert into cp_extrato (descricao,data,hora,cod_cc," &
                                 "cod_titulo,cod_usuario," &
                                 "tipodc,valorc,valord,saldo) values (" &
                                 "@pdescricao,@pdata,@phora,@pcod_cc," &
                                 "@pcod_titulo,@pcod_usuario," &
                                 "@ptipodc,@pvalorc,@pvalord,@psaldo)"
        cmdi_cpext.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdi_cpext.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cmdi_cpext.Parameters.Add("phora", SqlDbType.VarChar)
        cmdi_cpext.Parameters.Add("pcod_cc", SqlDbType.Int)
        cmdi_cpext.Parameters.Add("pcod_titulo", SqlDbType.Int)
        cmdi_cpext.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdi_cpext.Parameters.Add("ptipodc", SqlDbType.VarChar)
        cmdi_cpext.Parameters.Add("pvalorc", SqlDbType.Decimal)
        cmdi_cpext.Parameters.Add("pvalord", SqlDbType.Decimal)
        cmdi_cpext.Parameters.Add("psaldo", SqlDbType.Decimal)

        Dim trn As SqlClient.SqlTransaction
        ' Opening and binding happen before any write, so a failure here needs no rollback and
        ' returns a fixed connection message.
        Try
            abrir_cnSQL(cn)
            trn = cn.BeginTransaction
            cmdi_cpt.Transaction = trn
            cmdu_cpt_baixa.Transaction = trn
            cms_cpn.Transaction = trn
            cmdi_cpn.Transaction = trn
            cmde_cp_nota.Transaction = trn
            cmdu_cpt_cd.Transaction = trn
            cmdu_cpt_ajustadata.Transaction = trn
            cms_cpext_ult.Transaction = trn
            cmdi_cpext.Transaction = trn
        Catch ex1 As Exception
            fechar_cn(cn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try


        Try

            n_saldo_ant = 0
            ' The starting balance is read only for the first row's cod_cc. Every later row keeps
            ' subtracting from that same total, whatever its own cod_cc is. An empty tbBaixa
            ' throws on Rows(0) here, which goes to the catch below.
            cms_cpext_ult.Parameters("pcod_cc").Value = tbBaixa.Rows(0)("cod_cc")
            dr = cms_cpext_ult.ExecuteReader
            ' If the account has no statement lines yet, the balance starts at 0.
            If dr.Read Then
                n_saldo_ant = dr.GetDecimal(0)
            End If
            dr.Close()

            ' Rows are processed in table order. The saldo written on each statement line depends
            ' on every earlier row, so reordering the input changes the stored balances.
            For i = 0 To tbBaixa.Rows.Count - 1

                With tbBaixa.Rows(i)

                    cmdu_cpt_baixa.Parameters("pcod_cc").Value = .Item("cod_cc")
                    cmdu_cpt_baixa.Parameters("pcod_formapagto").Value = .Item("cod_formapagto")
                    cmdu_cpt_baixa.Parameters("pdtpagamento").Value = .Item("dtpagamento")
                    cmdu_cpt_baixa.Parameters("pvldesconto").Value = .Item("vldesconto")
                    cmdu_cpt_baixa.Parameters("pvljuros").Value = .Item("vljuros")
                    cmdu_cpt_baixa.Parameters("pvlpago").Value = .Item("vlpago")
                    cmdu_cpt_baixa.Parameters("pdocumento").Value = .Item("documento")
                    ' The status code is fixed to 2 rather than read from the row. dtbaixa is the
                    ' server's current date, independent of the row's dtpagamento.
                    cmdu_cpt_baixa.Parameters("pcod_status").Value = 2
                    cmdu_cpt_baixa.Parameters("pdtbaixa").Value = Today
                    cmdu_cpt_baixa.Parameters("pcod_usuariobaixa").Value = .Item("cod_usuario")
                    cmdu_cpt_baixa.Parameters("pcodigo").Value = .Item("codigo")
                    cmdu_cpt_baixa.ExecuteNonQuery()

                    ' This round-trips dtpagamento through style 112 text (yyyymmdd), so what is
                    ' stored is parsed back from that text. It runs after the update above because
                    ' it reads the value just written.
                    cmdu_cpt_ajustadata.Parameters("pcodigo").Value = .Item("codigo")
                    cmdu_cpt_ajustadata.ExecuteNonQuery()

                    ' Worked example: a previous saldo of 1000 and two rows paying 200 and 300
                    ' give statement lines with saldo 800 and then 500.
                    n_saldo_ant = n_saldo_ant - .Item("vlpago")

                    cmdi_cpext.Parameters("pdescricao").Value = .Item("descricao")
                    cmdi_cpext.Parameters("pdata").Value = Today
                    ' The time is stored as text: the hour and minute are each passed through
                    ' strzeron with width 2 and joined by a colon.
                    cmdi_cpext.Parameters("phora").Value = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
                    cmdi_cpext.Parameters("pcod_cc").Value = .Item("cod_cc")
                    cmdi_cpext.Parameters("pcod_titulo").Value = .Item("codigo")
                    cmdi_cpext.Parameters("pcod_usuario").Value = .Item("cod_usuario")
                    ' Each settlement is written as a debit: valorc is 0 and valord carries the
                    ' amount paid.
                    cmdi_cpext.Parameters("ptipodc").Value = "D"
                    cmdi_cpext.Parameters("pvalorc").Value = 0
                    cmdi_cpext.Parameters("pvalord").Value = .Item("vlpago")
                    cmdi_cpext.Parameters("psaldo").Value = n_saldo_ant
                    cmdi_cpext.ExecuteNonQuery()

                    ' Only rows flagged "S" get a new note and a next-month title; other rows stop
                    ' after the statement line.
                    If .Item("automatico") = "S" Then

                        ' Clearing first ensures Rows(0) below is the note just fetched for this
                        ' row and not one left over from a previous iteration.
                        tbNota.Rows.Clear()
                        cms_cpn.Parameters("pcodigo").Value = .Item("cod_nota")
                        ' Fill runs the select inside the open transaction through cms_cpn. If
                        ' cod_nota matches no note, Rows(0) throws and the whole batch rolls back.
                        dta = New SqlDataAdapter(cms_cpn)
                        dta.Fill(tbNota)

                        With tbNota.Rows(0)
                            cmdi_cpn.Parameters("pnota").Value = .Item("nota")
                            cmdi_cpn.Parameters("pcod_ccusto").Value = .Item("cod_ccusto")
                            cmdi_cpn.Parameters("pcod_fornecedor").Value = .Item("cod_fornecedor")
                            cmdi_cpn.Parameters("pcod_grupo").Value = .Item("cod_grupo")
                            cmdi_cpn.Parameters("pcod_subgrupo").Value = .Item("cod_subgrupo")
                            ' The copy takes today's date for emission and launch; amounts,
                            ' supplier, grouping and remarks are copied unchanged from the source
                            ' note.
                            cmdi_cpn.Parameters("pdtemissao").Value = Today
                            cmdi_cpn.Parameters("pdtlanca").Value = Today
                            cmdi_cpn.Parameters("pvlbruto").Value = .Item("vlbruto")
                            cmdi_cpn.Parameters("pvldesconto").Value = .Item("vldesconto")
                            cmdi_cpn.Parameters("pvlliquido").Value = .Item("vlliquido")
                            cmdi_cpn.Parameters("pcod_pedido").Value = .Item("cod_pedido")
                            cmdi_cpn.Parameters("pcod_usuario").Value = .Item("cod_usuario")
                            cmdi_cpn.Parameters("pautomatico").Value = .Item("automatico")
                            cmdi_cpn.Parameters("pobs").Value = .Item("obs")
                            ' The new note's id is returned by the insert itself.
                            n_cod_nota_parcela = CInt(cmdi_cpn.ExecuteScalar)

                            cmde_cp_nota.Parameters("pcodigo").Value = n_cod_nota_parcela
                            cmde_cp_nota.ExecuteNonQuery()

                        End With


                        ' AddMonths keeps the day but clamps it to the target month's length. For
                        ' example, a due date of January 31 becomes the last day of February.
                        dtvencimento = .Item("dtvencimento")
                        dtvencimento = dtvencimento.AddMonths(1)

                        dtincidencia = .Item("dtincidencia")
                        dtincidencia = dtincidencia.AddMonths(1)

                        cmdi_cpt.Parameters("pcod_nota").Value = n_cod_nota_parcela
                        ' The new title is always installment 1 with status 1, extra "N" and an
                        ' empty documento. Its amounts and account are copied from the row being
                        ' settled.
                        cmdi_cpt.Parameters("pnparcela").Value = 1
                        cmdi_cpt.Parameters("ptitulo").Value = .Item("titulo")
                        cmdi_cpt.Parameters("pcod_local").Value = .Item("cod_local")
                        cmdi_cpt.Parameters("pcod_status").Value = 1
                        cmdi_cpt.Parameters("pextra").Value = "N"
                        ' Only the due date passes through data_sem_hora. The incidence date goes
                        ' in as computed, and the cod_nota update right after normalizes both
                        ' dates through style 112.
                        cmdi_cpt.Parameters("pdtvencimento").Value = data_sem_hora(dtvencimento)
                        cmdi_cpt.Parameters("pvloriginal").Value = .Item("vloriginal")
                        cmdi_cpt.Parameters("pvldesconto").Value = .Item("vldesconto")
                        cmdi_cpt.Parameters("pdocumento").Value = ""
                        cmdi_cpt.Parameters("pcod_cc").Value = .Item("cod_cc")
                        cmdi_cpt.Parameters("pdtincidencia").Value = dtincidencia
                        cmdi_cpt.ExecuteNonQuery()

                        cmdu_cpt_cd.Parameters("pcod_nota").Value = n_cod_nota_parcela
                        cmdu_cpt_cd.ExecuteNonQuery()

                    End If

                End With

            Next

            ' Commit comes only after every row has succeeded, so a bad row rolls back the
            ' settlements of all rows before it.
            trn.Commit()
            fechar_cn(cn)

            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True
            ' When no row was automatico, n_cod_nota_parcela was never assigned, so codigo is 0.
            dt.Rows(0)("codigo") = n_cod_nota_parcela


        Catch ex As Exception

            ' If the rollback itself fails, for example because the connection is gone, the nested
            ' catch replaces the server error with a generic communication message.
            Try
                trn.Rollback()
                fechar_cn(cn)
                ' mensagem_erro_comum builds the message from the exception text for this
                ' wn_registro.
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
                dt.Rows(0)("codigo") = 0
            Catch ex2 As Exception
                fechar_cn(cn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
                dt.Rows(0)("codigo") = 0
            End Try

        End Try

        Return dt

    End Function
    ''' <summary>
    ''' Writes each row's vlrateio into cp_ccusto for the matching codigo inside one transaction, so
    ''' either every value is saved or none is. Rows whose codigo matches nothing are skipped
    ''' silently by the update.
    ''' </summary>
    Public Function frmCP_CentroCustoRateio_Salvar(wn_registro As Integer, tbRateio As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim cmdu_cpcc As New SqlClient.SqlCommand
        cmdu_cpcc.Connection = cn
        ' One prepared update is reused for every row, with only its two parameter values replaced
        ' each time.
        cmdu_cpcc.CommandText = "update cp_ccusto set vlrateio=@pvlrateio where codigo=@pcodigo"
        cmdu_cpcc.Parameters.Add("pvlrateio", SqlDbType.Decimal)
        cmdu_cpcc.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim trn As SqlClient.SqlTransaction
        Dim i As Integer
        Try
            ' Opening and beginning the transaction are kept apart from the writes, so a
            ' connection failure returns before any update runs.
            abrir_cnSQL(cn)
            trn = cn.BeginTransaction
            cmdu_cpcc.Transaction = trn
        Catch ex1 As Exception
            fechar_cn(cn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try


        Try
            ' An empty tbRateio runs no update and still commits and reports success.
            For i = 0 To tbRateio.Rows.Count - 1
                With tbRateio.Rows(i)
                    cmdu_cpcc.Parameters("pvlrateio").Value = .Item("vlrateio")
                    cmdu_cpcc.Parameters("pcodigo").Value = .Item("codigo")
                    cmdu_cpcc.ExecuteNonQuery()
                End With
            Next

            ' Commit happens only after every row has been updated; an exception on any row rolls
            ' back the earlier ones.
            trn.Commit()
            fechar_cn(cn)

            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True

        Catch ex As Exception

            ' A failed rollback leads to the generic communication message instead of the server's
            ' error text.
            Try
                trn.Rollback()
                fechar_cn(cn)
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
            End Try

        End Try

        Return dt

    End Function
    ''' <summary>
    ''' Overwrites the editable fields of one cp_titulo row, identified by wn_codigotitulo, then
    ''' normalizes its two dates. Both updates run in one transaction. A codigo that matches no row
    ''' updates nothing but still returns vf True.
    ''' </summary>
    Public Function frmCP_TituloEditar(wn_registro As Integer,
                                 wn_codigotitulo As Integer,
                                 wn_nparcela As Integer,
                                 wc_titulo As String,
                                 wd_dtvencimento As Date,
                                 wn_vloriginal As Decimal,
                                 wn_vldesconto As Decimal,
                                 wn_vljuros As Decimal,
                                 wn_codlocal As Integer,
                                 wc_documento As String,
                                 wc_extra As String,
                                 wd_dtincidencia As Date) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim cmdu_cpt As New SqlClient.SqlCommand
        cmdu_cpt.Connection = cn
        ' Only these columns are changed; status, payment fields, note link and account are left
        ' as stored.
        cmdu_cpt.CommandText = "update cp_titulo set nparcela=@pnparcela,titulo=@ptitulo,cod_local=@pcod_local,extra=@pextra,dtvencimento=@pdtvencimento,vloriginal=@pvloriginal,vldesconto=@pvldesconto,vljuros=@pvljuros,documento=@pdocumento,dtincidencia=@pdtincidencia where codigo=@pcodigo"
        cmdu_cpt.Parameters.Add("pnparcela", SqlDbType.Int)
        cmdu_cpt.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cmdu_cpt.Parameters.Add("pcod_local", SqlDbType.Int)
        cmdu_cpt.Parameters.Add("pextra", SqlDbType.VarChar)
        cmdu_cpt.Parameters.Add("pdtvencimento", SqlDbType.Date)
        cmdu_cpt.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cmdu_cpt.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmdu_cpt.Parameters.Add("pvljuros", SqlDbType.Decimal)
        cmdu_cpt.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cmdu_cpt.Parameters.Add("pdtincidencia", SqlDbType.Date)
        cmdu_cpt.Parameters.Add("pcodigo", SqlDbType.Int)
        ' Parameter values are bound before the connection opens, since they depend only on the
        ' arguments.
        cmdu_cpt.Parameters("pnparcela").Value = wn_nparcela
        cmdu_cpt.Parameters("ptitulo").Value = wc_titulo
        cmdu_cpt.Parameters("pcod_local").Value = wn_codlocal
        cmdu_cpt.Parameters("pextra").Value = wc_extra
        cmdu_cpt.Parameters("pdtvencimento").Value = wd_dtvencimento
        cmdu_cpt.Parameters("pvloriginal").Value = wn_vloriginal
        cmdu_cpt.Parameters("pvldesconto").Value = wn_vldesconto
        cmdu_cpt.Parameters("pvljuros").Value = wn_vljuros
        cmdu_cpt.Parameters("pdocumento").Value = wc_documento
        cmdu_cpt.Parameters("pdtincidencia").Value = wd_dtincidencia
        cmdu_cpt.Parameters("pcodigo").Value = wn_codigotitulo

        Dim cmdu_cpt_cd As New SqlClient.SqlCommand
        cmdu_cpt_cd.Connection = cn
        ' Runs after the main update because it reads the dates that update just wrote, rewriting
        ' them through style-112 text so any time part is dropped.
        cmdu_cpt_cd.CommandText = "update cp_titulo set dtvencimento=CONVERT(VARCHAR(12),dtvencimento,112),dtincidencia=CONVERT(VARCHAR(12),dtincidencia,112) where codigo=@pcodigo"
        cmdu_cpt_cd.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdu_cpt_cd.Parameters("pcodigo").Value = wn_codigotitulo

        Dim trn As SqlClient.SqlTransaction
        Try
            ' A connection or transaction failure returns here before either update has run.
            abrir_cnSQL(cn)
            trn = cn.BeginTransaction
            cmdu_cpt.Transaction = trn
            cmdu_cpt_cd.Transaction = trn
        Catch ex1 As Exception
            fechar_cn(cn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try


        Try
            ' The edit and the date normalization commit together; if the second fails, the first
            ' is rolled back too.
            cmdu_cpt.ExecuteNonQuery()
            cmdu_cpt_cd.ExecuteNonQuery()
            trn.Commit()
            fechar_cn(cn)

            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True

        Catch ex As Exception

            ' If the rollback itself throws, the nested catch reports the generic communication
            ' message, and vf stays False in both paths.
            Try
                trn.Rollback()
                fechar_cn(cn)
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
            End Try

        End Try

        Return dt

    End Function

End Module
