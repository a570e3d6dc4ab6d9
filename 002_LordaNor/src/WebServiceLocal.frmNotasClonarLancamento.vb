' Copies one cp_nota row and its cp_titulo rows into a new note for each row of tbCentrosCusto,
' giving each copy that row's codigo as its cost centre. All SQL commands are built first and
' share one connection. Once the connection opens they are all enlisted in one transaction. The
' source note and its installments are read once and then replayed in a loop. The loop inserts the
' note, normalises its dates and inserts each installment by status. The outcome comes back as a
' one-row table with mensagem, vf and codigo.
Imports System.Data.SqlClient
Imports LordaNor.Rotinas
Imports RestSharp
Imports System.Convert
Imports LordaNor.modFuncoes_auxiliares
Imports LordaNor.modFuncoes_criptografia
Imports RestSharp.Authenticators
Imports LordaNor.modEmail
Imports Newtonsoft.Json
Imports LordaNor.modEnvioDeEmails
Imports System.Xml.Serialization

Partial Module WebServiceLocal

    ''' <summary>
    ''' wn_registro picks the connection string and is passed to the error formatter, and
    ''' wn_codigonota names the note to copy. Success returns vf True and codigo set to the last
    ''' note created. With an empty tbCentrosCusto nothing is inserted, the commit still runs, and
    ''' codigo comes back as the source code unchanged. Any failure returns vf False, codigo 0 and a
    ''' message.
    ''' </summary>
    Public Function frmNotasClonarLancamento(wn_registro As Integer, wn_codigonota As Integer, tbCentrosCusto As DataTable) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The single return row starts with failure-like defaults, and each exit path below
        ' overwrites all three fields before returning.
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False
        tbRetorno.Rows(0).Item("codigo") = 0

        Dim cmNota As New SqlCommand
        cmNota.Connection = cn
        ' Only row 0 of the result is used. If the code does not exist, tbNota stays empty and
        ' Rows(0) throws on the first loop pass, which sends control to the rollback path.
        cmNota.CommandText = "select * from cp_nota where codigo=@pcodigo"
        cmNota.Parameters.Add("pcodigo", SqlDbType.Int)
        cmNota.Parameters("pcodigo").Value = wn_codigonota

        Dim cmTitulos As New SqlCommand
        cmTitulos.Connection = cn
        ' The installments are filled into tbTitulos before any insert, so the set copied is fixed
        ' and the copies this method inserts are never read back as sources.
        cmTitulos.CommandText = "select * from cp_titulo where cod_nota=@pcod_nota"
        cmTitulos.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmTitulos.Parameters("pcod_nota").Value = wn_codigonota

        Dim cmNotaInsert As New SqlCommand
        cmNotaInsert.Connection = cn
        ' The trailing SCOPE_IDENTITY select makes ExecuteScalar return the identity of the row
        ' just inserted. The parameter objects are created once and only their values change on
        ' each pass.
        cmNotaInsert.CommandText = "insert into cp_nota (nota,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,dtemissao,dtlanca,vlbruto,vldesconto,vlliquido,cod_pedido,cod_usuario,automatico,obs,chaveacesso,chavecnpj) values (@pnota,@pcod_ccusto,@pcod_fornecedor,@pcod_grupo,@pcod_subgrupo,@pdtemissao,@pdtlanca,@pvlbruto,@pvldesconto,@pvlliquido,@pcod_pedido,@pcod_usuario,@pautomatico,@pobs,@pchaveacesso,@pchavecnpj); select CAST(SCOPE_IDENTITY() AS int)"
        cmNotaInsert.Parameters.Add("pnota", SqlDbType.VarChar)
        cmNotaInsert.Parameters.Add("pcod_ccusto", SqlDbType.Int)
        cmNotaInsert.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cmNotaInsert.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cmNotaInsert.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cmNotaInsert.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmNotaInsert.Parameters.Add("pdtlanca", SqlDbType.Date)
        cmNotaInsert.Parameters.Add("pvlbruto", SqlDbType.Decimal)
        cmNotaInsert.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmNotaInsert.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cmNotaInsert.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmNotaInsert.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmNotaInsert.Parameters.Add("pautomatico", SqlDbType.VarChar)
        cmNotaInsert.Parameters.Add("pobs", SqlDbType.VarChar)
        cmNotaInsert.Parameters.Add("pchaveacesso", SqlDbType.VarChar)
        cmNotaInsert.Parameters.Add("pchavecnpj", SqlDbType.Int)

        Dim cmNotaUpdateData As New SqlCommand
        cmNotaUpdateData.Connection = cn
        ' Runs once per copy, after the insert and keyed by the code it returned, so only the
        ' new note is touched. Style 112 of CONVERT is yyyymmdd.
        cmNotaUpdateData.CommandText = "update cp_nota set dtemissao=CONVERT(VARCHAR(12),dtemissao,112) where codigo=@pcodigo"
        cmNotaUpdateData.Parameters.Add("pcodigo", SqlDbType.Int)


        Dim cmTituloInsert1 As New SqlCommand
        cmTituloInsert1.Connection = cn
        ' Used for status 1 installments, which carry no payment data, so the payment columns are
        ' left to their table defaults.
        cmTituloInsert1.CommandText = "insert into cp_titulo (cod_nota,nparcela,titulo,cod_local,cod_status,extra,dtvencimento,vloriginal,vldesconto,vljuros,documento,dtincidencia) values (@pcod_nota,@pnparcela,@ptitulo,@pcod_local,@pcod_status,@pextra,@pdtvencimento,@pvloriginal,@pvldesconto,@pvljuros,@pdocumento,@pdtincidencia)"
        cmTituloInsert1.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmTituloInsert1.Parameters.Add("pnparcela", SqlDbType.Int)
        cmTituloInsert1.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cmTituloInsert1.Parameters.Add("pcod_local", SqlDbType.Int)
        cmTituloInsert1.Parameters.Add("pcod_status", SqlDbType.Int)
        cmTituloInsert1.Parameters.Add("pextra", SqlDbType.VarChar)
        cmTituloInsert1.Parameters.Add("pdtvencimento", SqlDbType.Date)
        cmTituloInsert1.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cmTituloInsert1.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmTituloInsert1.Parameters.Add("pvljuros", SqlDbType.Decimal)
        cmTituloInsert1.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cmTituloInsert1.Parameters.Add("pdtincidencia", SqlDbType.Date)

        Dim cmTituloInsert2 As New SqlCommand
        cmTituloInsert2.Connection = cn
        ' Used for status 2 installments and adds the payment columns cod_cc, cod_formapagto,
        ' dtpagamento, dtbaixa and vlpago to the copy.
        cmTituloInsert2.CommandText = "insert into cp_titulo (cod_nota,nparcela,titulo,cod_local,cod_status,extra,dtvencimento,vloriginal,vldesconto,vljuros,documento,dtincidencia,cod_cc,cod_formapagto,dtpagamento,dtbaixa,vlpago) values (@pcod_nota,@pnparcela,@ptitulo,@pcod_local,@pcod_status,@pextra,@pdtvencimento,@pvloriginal,@pvldesconto,@pvljuros,@pdocumento,@pdtincidencia,@pcod_cc,@pcod_formapagto,@pdtpagamento,@pdtbaixa,@pvlpago)"
        cmTituloInsert2.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmTituloInsert2.Parameters.Add("pnparcela", SqlDbType.Int)
        cmTituloInsert2.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cmTituloInsert2.Parameters.Add("pcod_local", SqlDbType.Int)
        cmTituloInsert2.Parameters.Add("pcod_status", SqlDbType.Int)
        cmTituloInsert2.Parameters.Add("pextra", SqlDbType.VarChar)
        cmTituloInsert2.Parameters.Add("pdtvencimento", SqlDbType.Date)
        cmTituloInsert2.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cmTituloInsert2.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmTituloInsert2.Parameters.Add("pvljuros", SqlDbType.Decimal)
        cmTituloInsert2.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cmTituloInsert2.Parameters.Add("pdtincidencia", SqlDbType.Date)
        cmTituloInsert2.Parameters.Add("pcod_cc", SqlDbType.Int)
        cmTituloInsert2.Parameters.Add("pcod_formapagto", SqlDbType.Int)
        cmTituloInsert2.Parameters.Add("pdtpagamento", SqlDbType.Date)
        cmTituloInsert2.Parameters.Add("pdtbaixa", SqlDbType.Date)
        cmTituloInsert2.Parameters.Add("pvlpago", SqlDbType.Decimal)

        Dim cmTituloUpdate3 As New SqlCommand
        cmTituloUpdate3.Connection = cn
        ' Normalises both dates on every installment of one note at once. It runs after that
        ' note's installment loop so it covers all of them, and its key is the new code so the
        ' source installments are untouched.
        cmTituloUpdate3.CommandText = "update cp_titulo set dtvencimento=CONVERT(VARCHAR(12),dtvencimento,112),dtincidencia=CONVERT(VARCHAR(12),dtincidencia,112) where cod_nota=@pcod_nota"
        cmTituloUpdate3.Parameters.Add("pcod_nota", SqlDbType.Int)

        Dim tbNota As New DataTable("nota")
        Dim tbTitulos As New DataTable("titulo")

        ' Assigned in the first Try. If BeginTransaction fails, that block returns, so the second
        ' block always sees a started transaction.
        Dim transacao As SqlTransaction

        Try

            ' Failures while opening or starting the transaction are reported with a fixed
            ' connection message, and nothing has been written at that point.
            abrir_cnSQL(cn)

            transacao = cn.BeginTransaction()

            ' SqlClient requires every command run on a connection with a pending local
            ' transaction to carry that transaction, the two selects included, or execution
            ' throws.
            cmNota.Transaction = transacao
            cmTitulos.Transaction = transacao
            cmNotaInsert.Transaction = transacao
            cmTituloInsert1.Transaction = transacao
            cmTituloInsert2.Transaction = transacao
            cmNotaUpdateData.Transaction = transacao
            cmTituloUpdate3.Transaction = transacao

        Catch ex As Exception


            ' This path returns at once with codigo 0 and skips the copy work entirely.
            fechar_cn(cn)

            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False
            tbRetorno.Rows(0).Item("codigo") = 0

            Return tbRetorno

        End Try

        Dim daNotas As SqlDataAdapter
        Dim daTitulos As SqlDataAdapter
        Dim y As Integer
        Dim z As Integer

        Try

            ' Fill runs on the already open connection inside the transaction.
            daNotas = New SqlDataAdapter(cmNota)
            daNotas.Fill(tbNota)

            daTitulos = New SqlDataAdapter(cmTitulos)
            daTitulos.Fill(tbTitulos)

            ' Each cost-centre row produces one full copy. For example, 3 rows give 3 new notes,
            ' each with its own copies of every installment, and the returned codigo is the third
            ' note's.
            For z = 0 To tbCentrosCusto.Rows.Count - 1

                With tbNota.Rows(0)
                    cmNotaInsert.Parameters("pnota").Value = .Item("nota")
                    cmNotaInsert.Parameters("pcod_ccusto").Value = tbCentrosCusto.Rows(z).Item("codigo")
                    cmNotaInsert.Parameters("pcod_fornecedor").Value = .Item("cod_fornecedor")
                    cmNotaInsert.Parameters("pcod_grupo").Value = .Item("cod_grupo")
                    cmNotaInsert.Parameters("pcod_subgrupo").Value = .Item("cod_subgrupo")
                    cmNotaInsert.Parameters("pdtemissao").Value = .Item("dtemissao")
                    ' The copy's launch date is today rather than the source's, while the other
                    ' note fields are copied as they are.
                    cmNotaInsert.Parameters("pdtlanca").Value = Today
                    cmNotaInsert.Parameters("pvlbruto").Value = .Item("vlbruto")
                    cmNotaInsert.Parameters("pvldesconto").Value = .Item("vldesconto")
                    cmNotaInsert.Parameters("pvlliquido").Value = .Item("vlliquido")
                    cmNotaInsert.Parameters("pcod_pedido").Value = .Item("cod_pedido")
                    cmNotaInsert.Parameters("pcod_usuario").Value = .Item("cod_usuario")
                    cmNotaInsert.Parameters("pautomatico").Value = .Item("automatico")
                    cmNotaInsert.Parameters("pobs").Value = .Item("obs")
                    cmNotaInsert.Parameters("pchaveacesso").Value = .Item("chaveacesso")
                    cmNotaInsert.Parameters("pchavecnpj").Value = .Item("chavecnpj")

                    ' From here on, wn_codigonota holds the new note's code, returned by the
                    ' insert itself. The installments below and the returned codigo use this value.
                    wn_codigonota = CInt(cmNotaInsert.ExecuteScalar())

                    ' Runs straight after the insert, so the date update for each copy happens
                    ' before its installments are written.
                    cmNotaUpdateData.Parameters("pcodigo").Value = wn_codigonota
                    cmNotaUpdateData.ExecuteNonQuery()

                End With

                ' The same source installments are replayed for every copy, each time pointed at
                ' the current value of wn_codigonota.
                For y = 0 To tbTitulos.Rows.Count - 1
                    With tbTitulos.Rows(y)

                        ' A status other than 1 or 2 matches no Case, so that installment is not
                        ' copied.
                        Select Case .Item("cod_status")
                            Case 1 'aberto
                                ' wn_codigonota here is the code just returned by the note insert,
                                ' which ties this installment to the new copy.
                                cmTituloInsert1.Parameters("pcod_nota").Value = wn_codigonota
                                cmTituloInsert1.Parameters("pnparcela").Value = .Item("nparcela")
                                cmTituloInsert1.Parameters("ptitulo").Value = .Item("titulo")
                                cmTituloInsert1.Parameters("pcod_local").Value = .Item("cod_local")
                                ' The status is written as a literal that matches the Case branch,
                                ' so it always agrees with the set of columns inserted.
                                cmTituloInsert1.Parameters("pcod_status").Value = 1
                                cmTituloInsert1.Parameters("pextra").Value = .Item("extra")
                                cmTituloInsert1.Parameters("pdtvencimento").Value = .Item("dtvencimento")
                                cmTituloInsert1.Parameters("pvloriginal").Value = .Item("vloriginal")
                                cmTituloInsert1.Parameters("pvldesconto").Value = .Item("vldesconto")
                                cmTituloInsert1.Parameters("pvljuros").Value = .Item("vljuros")
                                cmTituloInsert1.Parameters("pdocumento").Value = .Item("documento")
                                cmTituloInsert1.Parameters("pdtincidencia").Value = .Item("dtincidencia")
                                cmTituloInsert1.ExecuteNonQuery()
                            Case 2 'baixado
                                ' Same linkage as the open case, but the paid-installment command
                                ' also carries the payment fields of the source row.
                                cmTituloInsert2.Parameters("pcod_nota").Value = wn_codigonota
                                cmTituloInsert2.Parameters("pnparcela").Value = .Item("nparcela")
                                cmTituloInsert2.Parameters("ptitulo").Value = .Item("titulo")
                                cmTituloInsert2.Parameters("pcod_local").Value = .Item("cod_local")
                                cmTituloInsert2.Parameters("pcod_status").Value = 2
                                cmTituloInsert2.Parameters("pextra").Value = .Item("extra")
                                cmTituloInsert2.Parameters("pdtvencimento").Value = .Item("dtvencimento")
                                cmTituloInsert2.Parameters("pvloriginal").Value = .Item("vloriginal")
                                cmTituloInsert2.Parameters("pvldesconto").Value = .Item("vldesconto")
                                cmTituloInsert2.Parameters("pvljuros").Value = .Item("vljuros")
                                cmTituloInsert2.Parameters("pdocumento").Value = .Item("documento")
                                cmTituloInsert2.Parameters("pdtincidencia").Value = .Item("dtincidencia")
                                cmTituloInsert2.Parameters("pcod_cc").Value = .Item("cod_cc")
                                cmTituloInsert2.Parameters("pcod_formapagto").Value = .Item("cod_formapagto")
                                cmTituloInsert2.Parameters("pdtpagamento").Value = .Item("dtpagamento")
                                cmTituloInsert2.Parameters("pdtbaixa").Value = .Item("dtbaixa")
                                cmTituloInsert2.Parameters("pvlpago").Value = .Item("vlpago")
                                cmTituloInsert2.ExecuteNonQuery()
                        End Select

                    End With
                Next

                ' Placed after the inner loop so that one update covers all installments just
                ' inserted for this copy.
                cmTituloUpdate3.Parameters("pcod_nota").Value = wn_codigonota
                cmTituloUpdate3.ExecuteNonQuery()

            Next


            ' The commit happens only after every copy is done, so a failure in any iteration
            ' rolls back all copies together.
            transacao.Commit()

            fechar_cn(cn)

            tbRetorno.Rows(0).Item("mensagem") = ""
            tbRetorno.Rows(0).Item("vf") = True
            ' After the loop wn_codigonota holds the last copy's code, so the caller receives only
            ' that one.
            tbRetorno.Rows(0).Item("codigo") = wn_codigonota

        Catch ex As Exception

            Try

                ' Rollback undoes every note and installment inserted in this call.
                transacao.Rollback()
                fechar_cn(cn)

                ' The message is built from the exception text and the registry number, and codigo
                ' is reset to 0 to mark the failure.
                tbRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbRetorno.Rows(0).Item("vf") = False
                tbRetorno.Rows(0).Item("codigo") = 0

            Catch ex2 As Exception

                fechar_cn(cn)

                ' Reached when rollback or the error formatting itself throws, for example on a
                ' broken connection, and a fixed message is returned instead.
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
                tbRetorno.Rows(0).Item("codigo") = 0

            End Try
        End Try

        ' Single exit for the copy path, reached by both success and the handled failures.
        Return tbRetorno

    End Function

End Module
