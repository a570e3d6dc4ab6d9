' Runs database operations on the payables tables. Each function builds its connection from
' wn_registro, runs all of its SQL inside one transaction and reports the outcome in a one-row
' result table with mensagem and vf columns, plus codigo in the first function. If opening the
' connection or starting the transaction fails, a fixed message is returned before any SQL runs. A
' later failure rolls the transaction back and takes its text from mensagem_erro_comum, and a
' second fixed message is used if the rollback itself throws. The functions copy an invoice and
' its instalments one year forward, set a cost-centre code on chosen instalments, and insert or
' update a cost centre or group, inserting when the given code is zero.
Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' Copies the cp_nota row whose codigo is wn_codigonota, and every cp_titulo row linked to it,
    ''' into new rows dated one year later. On success it returns vf True with the new codigo. The
    ''' parameter wn_codigonota does two jobs: it first selects the source rows, and after the
    ''' insert it holds the new identity value.
    ''' </summary>
    Public Function frmNotasDuplicarAno(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        Dim tbErro As New dsRetornoWeb.retornoDataTable

        cn.ConnectionString = string_conexao(wn_registro)

        ' The row starts as a failure result, and each exit path writes all three columns, so
        ' callers can always read row 0.
        tbErro.Rows.Add()
        tbErro.Rows(0)("mensagem") = ""
        tbErro.Rows(0)("vf") = False
        tbErro.Rows(0)("codigo") = 0

        Dim cmd_ln As New SqlClient.SqlCommand
        cmd_ln.Connection = cn
        cmd_ln.CommandText = "select * from cp_nota where codigo=@pcodigo"
        cmd_ln.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_ln.Parameters("pcodigo").Value = wn_codigonota
        Dim cmd_lt As New SqlClient.SqlCommand
        cmd_lt.Connection = cn
        cmd_lt.CommandText = "select * from cp_titulo where cod_nota=@pcod_nota"
        cmd_lt.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmd_lt.Parameters("pcod_nota").Value = wn_codigonota
        Dim cmd_in As New SqlClient.SqlCommand
        cmd_in.Connection = cn
        ' The trailing SELECT of scope_identity returns the identity created by this insert in
        ' this scope, which ExecuteScalar reads back. Casting it to int keeps the CInt below from
        ' seeing a decimal.
        cmd_in.CommandText = "insert into cp_nota (nota,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,dtemissao,dtlanca,vlbruto,vldesconto,vlliquido,cod_pedido,cod_usuario,automatico,obs,chaveacesso,chavecnpj) " &
                                            "values (@pnota,@pcod_ccusto,@pcod_fornecedor,@pcod_grupo,@pcod_subgrupo,@pdtemissao,@pdtlanca,@pvlbruto,@pvldesconto,@pvlliquido,@pcod_pedido,@pcod_usuario,@pautomatico,@pobs,@pchaveacesso,@pchavecnpj); " &
                                            "select cast(scope_identity() as int)"
        cmd_in.Parameters.Add("pnota", SqlDbType.VarChar)
        cmd_in.Parameters.Add("pcod_ccusto", SqlDbType.Int)
        cmd_in.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cmd_in.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cmd_in.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cmd_in.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmd_in.Parameters.Add("pdtlanca", SqlDbType.Date)
        cmd_in.Parameters.Add("pvlbruto", SqlDbType.Decimal)
        cmd_in.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmd_in.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cmd_in.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmd_in.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmd_in.Parameters.Add("pautomatico", SqlDbType.VarChar)
        cmd_in.Parameters.Add("pobs", SqlDbType.VarChar)
        cmd_in.Parameters.Add("pchaveacesso", SqlDbType.VarChar)
        cmd_in.Parameters.Add("pchavecnpj", SqlDbType.Int)
        Dim cmd_atualizarnota As New SqlClient.SqlCommand
        cmd_atualizarnota.Connection = cn
        ' Converting with style 112 (yyyymmdd) and storing the text back into the date column
        ' drops any time-of-day part, so the saved emission date is a bare date.
        cmd_atualizarnota.CommandText = "update cp_nota set dtemissao=CONVERT(VARCHAR(12),dtemissao,112) where codigo=@pcodigo"
        cmd_atualizarnota.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim cmd_it As New SqlClient.SqlCommand
        cmd_it.Connection = cn
        cmd_it.CommandText = "insert into cp_titulo (cod_nota,nparcela,titulo,cod_local,cod_status,extra,dtvencimento,vloriginal,vldesconto,vljuros,documento,dtincidencia) " &
                                            "values (@pcod_nota,@pnparcela,@ptitulo,@pcod_local,@pcod_status,@pextra,@pdtvencimento,@pvloriginal,@pvldesconto,@pvljuros,@pdocumento,@pdtincidencia)"
        cmd_it.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmd_it.Parameters.Add("pnparcela", SqlDbType.Int)
        cmd_it.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cmd_it.Parameters.Add("pcod_local", SqlDbType.Int)
        cmd_it.Parameters.Add("pcod_status", SqlDbType.Int)
        cmd_it.Parameters.Add("pextra", SqlDbType.VarChar)
        cmd_it.Parameters.Add("pdtvencimento", SqlDbType.Date)
        cmd_it.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cmd_it.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmd_it.Parameters.Add("pvljuros", SqlDbType.Decimal)
        cmd_it.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cmd_it.Parameters.Add("pdtincidencia", SqlDbType.Date)

        Dim cmd_atualizartitulo As New SqlClient.SqlCommand
        cmd_atualizartitulo.Connection = cn
        ' Strips the time from both dates of every instalment of the new invoice. It runs after
        ' each instalment insert, and later runs reapply the same result to rows already
        ' converted.
        cmd_atualizartitulo.CommandText = "update cp_titulo set dtvencimento=CONVERT(VARCHAR(12),dtvencimento,112),dtincidencia=CONVERT(VARCHAR(12),dtincidencia,112) where cod_nota=@pcod_nota"
        cmd_atualizartitulo.Parameters.Add("pcod_nota", SqlDbType.Int)

        Dim tbNota As New DataTable("nota")
        Dim tbTitulo As New DataTable("titulo")
        Dim da As SqlClient.SqlDataAdapter
        Dim dt, dt1 As DateTime
        Dim wn_i As Integer
        Dim tr As SqlTransaction

        ' The commands are built before the connection opens, and each one is given tr. SqlClient
        ' refuses to run a command that lacks the pending transaction on a connection that has
        ' one.
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd_ln.Transaction = tr
            cmd_lt.Transaction = tr
            cmd_in.Transaction = tr
            cmd_it.Transaction = tr
            cmd_atualizarnota.Transaction = tr
            cmd_atualizartitulo.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tbErro.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbErro.Rows(0)("vf") = False
            tbErro.Rows(0)("codigo") = 0
            Return tbErro
        End Try

        Try
            ' Both source reads run inside the transaction and finish before any insert, so the
            ' copy loop works from fully loaded tables.
            da = New SqlDataAdapter(cmd_ln)
            da.Fill(tbNota)

            da = New SqlDataAdapter(cmd_lt)
            da.Fill(tbTitulo)


            ' If no cp_nota row has that codigo, Rows(0) throws, and the catch rolls back and
            ' reports the error with codigo 0.
            With tbNota.Rows(0)
                dt = CDate(.Item("dtemissao"))
                ' AddYears keeps the month and day but clamps an invalid day. For example, an
                ' emission of 2024-02-29 becomes 2025-02-28.
                dt = dt.AddYears(1)

                cmd_in.Parameters("pnota").Value = .Item("nota")
                cmd_in.Parameters("pcod_ccusto").Value = .Item("cod_ccusto")
                cmd_in.Parameters("pcod_fornecedor").Value = .Item("cod_fornecedor")
                cmd_in.Parameters("pcod_grupo").Value = .Item("cod_grupo")
                cmd_in.Parameters("pcod_subgrupo").Value = .Item("cod_subgrupo")
                cmd_in.Parameters("pdtemissao").Value = dt
                ' The launch date is not copied; the copy gets the current day.
                cmd_in.Parameters("pdtlanca").Value = Today()
                cmd_in.Parameters("pvlbruto").Value = .Item("vlbruto")
                cmd_in.Parameters("pvldesconto").Value = .Item("vldesconto")
                cmd_in.Parameters("pvlliquido").Value = .Item("vlliquido")
                cmd_in.Parameters("pcod_pedido").Value = .Item("cod_pedido")
                cmd_in.Parameters("pcod_usuario").Value = .Item("cod_usuario")
                cmd_in.Parameters("pautomatico").Value = .Item("automatico")
                cmd_in.Parameters("pobs").Value = .Item("obs")
                cmd_in.Parameters("pchaveacesso").Value = .Item("chaveacesso")
                cmd_in.Parameters("pchavecnpj").Value = .Item("chavecnpj")
                ' The new invoice's codigo is the identity value generated by this insert,
                ' and every copied instalment below is attached to that value.
                wn_codigonota = CInt(cmd_in.ExecuteScalar())

                cmd_atualizarnota.Parameters("pcodigo").Value = wn_codigonota
                cmd_atualizarnota.ExecuteNonQuery()
            End With

            ' If the invoice has no instalments, the loop is skipped and the copied invoice alone
            ' is committed.
            For wn_i = 0 To tbTitulo.Rows.Count - 1
                With tbTitulo.Rows(wn_i)
                    ' Each instalment keeps its nparcela, titulo, cod_local, extra, values and
                    ' documento. Only the due and incidence dates move a year forward, and the row
                    ' is attached to the new invoice.
                    dt = CDate(.Item("dtvencimento"))
                    dt = dt.AddYears(1)
                    dt = data_sem_hora(dt)
                    dt1 = CDate(.Item("dtincidencia"))
                    dt1 = dt1.AddYears(1)
                    dt1 = data_sem_hora(dt1)

                    cmd_it.Parameters("pcod_nota").Value = wn_codigonota
                    cmd_it.Parameters("pnparcela").Value = .Item("nparcela")
                    cmd_it.Parameters("ptitulo").Value = .Item("titulo")
                    cmd_it.Parameters("pcod_local").Value = .Item("cod_local")
                    ' The status is always 1 on the copy, whatever the source instalment had.
                    cmd_it.Parameters("pcod_status").Value = 1
                    cmd_it.Parameters("pextra").Value = .Item("extra")
                    cmd_it.Parameters("pdtvencimento").Value = dt
                    cmd_it.Parameters("pvloriginal").Value = .Item("vloriginal")
                    cmd_it.Parameters("pvldesconto").Value = .Item("vldesconto")
                    cmd_it.Parameters("pvljuros").Value = .Item("vljuros")
                    cmd_it.Parameters("pdocumento").Value = .Item("documento")
                    cmd_it.Parameters("pdtincidencia").Value = dt1
                    cmd_it.ExecuteNonQuery()

                    cmd_atualizartitulo.Parameters("pcod_nota").Value = wn_codigonota
                    cmd_atualizartitulo.ExecuteNonQuery()

                End With
            Next

            ' The commit runs only after the invoice and every instalment insert have succeeded,
            ' so a failure anywhere before it leaves no part of the copy in the database.
            tr.Commit()
            fechar_cn(cn)

            tbErro.Rows(0)("mensagem") = ""
            tbErro.Rows(0)("vf") = True
            tbErro.Rows(0)("codigo") = wn_codigonota
        Catch ex As Exception
            Try
                ' If the rollback or the close throws, the inner handler still closes the
                ' connection and returns a generic message with vf False.
                tr.Rollback()
                fechar_cn(cn)
                tbErro.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbErro.Rows(0)("vf") = False
                tbErro.Rows(0)("codigo") = 0
            Catch ex1 As Exception
                fechar_cn(cn)
                tbErro.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbErro.Rows(0)("vf") = False
                tbErro.Rows(0)("codigo") = 0
            End Try
        End Try

        Return tbErro
    End Function

    ''' <summary>
    ''' Sets cod_cc to the same value on every cp_titulo whose codigo appears in the codigo column
    ''' of tbTitulos. All updates share one transaction, so either every listed row changes or none
    ''' does.
    ''' </summary>
    Public Function frmCP_TituloAlterarCCPrevistaMarcados(ByVal wn_registro As Integer, ByVal wn_codigocc As Integer, ByVal tbTitulos As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        Dim tbErro As New dsRetornoWeb.retornoDataTable

        cn.ConnectionString = string_conexao(wn_registro)

        tbErro.Rows.Add()
        tbErro.Rows(0)("mensagem") = ""
        tbErro.Rows(0)("vf") = False

        Dim cmd_at As New SqlClient.SqlCommand
        cmd_at.Connection = cn
        cmd_at.CommandText = "update cp_titulo set cod_cc=@pcod_cc where codigo=@pcodigo"
        cmd_at.Parameters.Add("pcod_cc", SqlDbType.Int)
        cmd_at.Parameters.Add("pcodigo", SqlDbType.Int)

        ' A code of zero means no cost centre, and the column is set to NULL.
        If wn_codigocc = 0 Then
            cmd_at.Parameters("pcod_cc").Value = DBNull.Value
        Else
            cmd_at.Parameters("pcod_cc").Value = wn_codigocc
        End If

        Dim tr As SqlTransaction
        Dim wn_i As Integer

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd_at.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tbErro.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbErro.Rows(0)("vf") = False
            Return tbErro
        End Try

        Try
            ' An empty table runs no update, yet the commit still succeeds and vf is True. A
            ' codigo that matches no row updates nothing and raises no error.
            For wn_i = 0 To tbTitulos.Rows.Count - 1
                With tbTitulos.Rows(wn_i)
                    ' The row's codigo value is passed as-is into the Int parameter, so a value
                    ' that cannot convert fails at execution and rolls back all earlier updates.
                    cmd_at.Parameters("pcodigo").Value = .Item("codigo")
                    cmd_at.ExecuteNonQuery()
                End With
            Next

            tr.Commit()
            fechar_cn(cn)

            tbErro.Rows(0)("mensagem") = ""
            tbErro.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tbErro.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbErro.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tbErro.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbErro.Rows(0)("vf") = False
            End Try
        End Try

        Return tbErro
    End Function

    ''' <summary>
    ''' Saves a cp_ccusto row. A wn_codigo of 0 inserts a new row, and any other value updates the
    ''' row with that codigo. A zero in wn_codloja, wn_codcc or wn_codccloja is stored as NULL.
    ''' </summary>
    Public Function frmCP_CentroCustoManutencao_UINovo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codloja As Integer, wl_rateio As Boolean, wn_codcc As Integer, wn_codccloja As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        Dim tbErro As New dsRetornoWeb.retornoDataTable

        cn.ConnectionString = string_conexao(wn_registro)

        tbErro.Rows.Add()
        tbErro.Rows(0)("mensagem") = ""
        tbErro.Rows(0)("vf") = False

        ' Both commands get all their values before the connection opens, and only one of them
        ' runs, depending on wn_codigo.
        Dim cmd_in As New SqlClient.SqlCommand
        cmd_in.Connection = cn
        ' On insert, vlrateio is always written as 0. The update never touches vlrateio, so an
        ' existing value is kept.
        cmd_in.CommandText = "insert into cp_ccusto (descricao,cod_loja,rateio,vlrateio,cod_cc,cod_ccloja) values (@pdescricao,@pcod_loja,@prateio,0,@pcod_cc,@pcod_ccloja)"
        cmd_in.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd_in.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_in.Parameters.Add("prateio", SqlDbType.Bit)
        cmd_in.Parameters.Add("pcod_cc", SqlDbType.Int)
        cmd_in.Parameters.Add("pcod_ccloja", SqlDbType.Int)
        cmd_in.Parameters("pdescricao").Value = wc_descricao
        ' IIf returns Object, which lets DBNull.Value and an Integer share one expression. Both
        ' branches are evaluated, which is harmless for these constants.
        cmd_in.Parameters("pcod_loja").Value = IIf(wn_codloja = 0, DBNull.Value, wn_codloja)
        cmd_in.Parameters("prateio").Value = wl_rateio
        cmd_in.Parameters("pcod_cc").Value = IIf(wn_codcc = 0, DBNull.Value, wn_codcc)
        cmd_in.Parameters("pcod_ccloja").Value = IIf(wn_codccloja = 0, DBNull.Value, wn_codccloja)

        Dim cmd_up As New SqlClient.SqlCommand
        cmd_up.Connection = cn
        cmd_up.CommandText = "update cp_ccusto set descricao=@pdescricao,cod_loja=@pcod_loja,rateio=@prateio,cod_cc=@pcod_cc,cod_ccloja=@pcod_ccloja where codigo=@pcodigo"
        cmd_up.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd_up.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_up.Parameters.Add("prateio", SqlDbType.Bit)
        cmd_up.Parameters.Add("pcod_cc", SqlDbType.Int)
        cmd_up.Parameters.Add("pcod_ccloja", SqlDbType.Int)
        cmd_up.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_up.Parameters("pdescricao").Value = wc_descricao
        cmd_up.Parameters("pcod_loja").Value = IIf(wn_codloja = 0, DBNull.Value, wn_codloja)
        cmd_up.Parameters("prateio").Value = wl_rateio
        cmd_up.Parameters("pcod_cc").Value = IIf(wn_codcc = 0, DBNull.Value, wn_codcc)
        cmd_up.Parameters("pcod_ccloja").Value = IIf(wn_codccloja = 0, DBNull.Value, wn_codccloja)
        cmd_up.Parameters("pcodigo").Value = wn_codigo

        Dim tr As SqlTransaction

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd_in.Transaction = tr
            cmd_up.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tbErro.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbErro.Rows(0)("vf") = False
            Return tbErro
        End Try

        Try
            ' Insert or update is chosen only by whether wn_codigo is zero. A nonzero code that
            ' matches no row updates nothing and still reports vf True.
            If wn_codigo = 0 Then
                cmd_in.ExecuteNonQuery()
            Else
                cmd_up.ExecuteNonQuery()
            End If

            tr.Commit()
            fechar_cn(cn)

            tbErro.Rows(0)("mensagem") = ""
            tbErro.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tbErro.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbErro.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tbErro.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbErro.Rows(0)("vf") = False
            End Try
        End Try

        Return tbErro
    End Function

    ''' <summary>
    ''' Saves a cp_grupo row. When wn_codigo is 0 it inserts with mercadoria 0, ativo 1 and an ordem
    ''' one past the current highest. Otherwise it updates only descricao and cod_grupoDRE of that
    ''' codigo, leaving ordem, mercadoria and ativo unchanged. A wn_codgrupoDRE of 0 is stored as
    ''' NULL.
    ''' </summary>
    Public Function frmCP_GrupoManutencao_UI(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codgrupoDRE As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        Dim tbErro As New dsRetornoWeb.retornoDataTable

        cn.ConnectionString = string_conexao(wn_registro)

        tbErro.Rows.Add()
        tbErro.Rows(0)("mensagem") = ""
        tbErro.Rows(0)("vf") = False

        Dim cmd_in As New SqlClient.SqlCommand
        cmd_in.Connection = cn
        cmd_in.CommandText = "insert into cp_grupo (descricao,mercadoria,ativo,cod_grupoDRE,ordem) values (@pdescricao,0,1,@pcod_grupoDRE,@pordem)"
        cmd_in.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd_in.Parameters.Add("pcod_grupoDRE", SqlDbType.Int)
        cmd_in.Parameters.Add("pordem", SqlDbType.Int)
        cmd_in.Parameters("pdescricao").Value = wc_descricao
        cmd_in.Parameters("pcod_grupoDRE").Value = IIf(wn_codgrupoDRE = 0, DBNull.Value, wn_codgrupoDRE)

        Dim cmd_up As New SqlClient.SqlCommand
        cmd_up.Connection = cn
        cmd_up.CommandText = "update cp_grupo set descricao=@pdescricao,cod_grupoDRE=@pcod_grupoDRE where codigo=@pcodigo"
        cmd_up.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd_up.Parameters.Add("pcod_grupoDRE", SqlDbType.Int)
        cmd_up.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_up.Parameters("pdescricao").Value = wc_descricao
        cmd_up.Parameters("pcod_grupoDRE").Value = IIf(wn_codgrupoDRE = 0, DBNull.Value, wn_codgrupoDRE)
        cmd_up.Parameters("pcodigo").Value = wn_codigo

        Dim cmd_sel As New SqlClient.SqlCommand
        cmd_sel.Connection = cn
        ' This is run inside the same transaction as the insert, so the ordem it reads and the new
        ' row are written together.
        cmd_sel.CommandText = "select top 1 ordem from cp_grupo order by ordem desc"

        Dim tr As SqlTransaction
        Dim wn_ordem As Integer = 0

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd_in.Transaction = tr
            cmd_up.Transaction = tr
            cmd_sel.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tbErro.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbErro.Rows(0)("vf") = False
            Return tbErro
        End Try

        Try
            If wn_codigo = 0 Then
                ' For an empty table, ExecuteScalar returns Nothing and CInt(Nothing) is 0, so the
                ' first group gets ordem 1. If the highest ordem is 7, the new group gets 8. If
                ' the top value is NULL, the cast of DBNull throws and the insert is rolled back.
                wn_ordem = CInt(cmd_sel.ExecuteScalar())
                wn_ordem = wn_ordem + 1
                cmd_in.Parameters("pordem").Value = wn_ordem
                cmd_in.ExecuteNonQuery()
            Else
                ' Only the update runs when a code is given; pordem is never set, because cmd_in
                ' is not executed on this path.
                cmd_up.ExecuteNonQuery()
            End If

            tr.Commit()
            fechar_cn(cn)

            tbErro.Rows(0)("mensagem") = ""
            tbErro.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' A rollback failure falls through to the inner handler, which closes the
                ' connection and returns the generic communication message with vf False.
                tr.Rollback()
                fechar_cn(cn)
                tbErro.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbErro.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tbErro.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbErro.Rows(0)("vf") = False
            End Try
        End Try

        Return tbErro
    End Function

End Module
