' Employee data access for a multi-database web service: saving an employee record, listing
' birthdays, totalling payment and discount entries, and marking entries as settled. Each function
' builds its own SqlConnection from string_conexao(wn_registro), so the caller's registration
' number picks the database on every call. The read-only queries fill a DataTable through
' SqlDataAdapter; on any error they return that table with its columns cleared. The two write
' functions instead open the connection with abrir_cnSQL, run inside a SqlTransaction, and report
' through a one-row retornoDataTable whose codigo, mensagem and vf fields carry the result.
Imports System.Data.SqlClient
Imports LordaNor.dsRetornoWeb

Partial Module WebServiceLocal

    '-----------INICIO FUNCIONARIO------------------------------------------------------
    Public Function frmFichaFuncionario_Salvar(wn_registro As Integer,
                                               wn_codigo As Integer,
                                               tbFuncionario As DataTable) As DataTable
        ' A new connection per call, never shared between functions; fechar_cn closes it on every
        ' exit path once it has been opened.
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The single return row starts as a failure (codigo 0, empty message, vf False), and only
        ' the success branch after the commit flips vf to True.
        Dim tbRetorno As New retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("codigo") = 0
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False

        Dim cm As New SqlCommand
        cm.Connection = cn


        ' wn_codigo 0 means a new employee; any other value is treated as the codigo of an
        ' existing row to overwrite.
        If wn_codigo = 0 Then
            ' The insert and the select run as one batch, so ExecuteScalar reads scope_identity()
            ' from the same scope and gets the identity just created by this insert.
            cm.CommandText = "insert into func_cadastro " &
                             "(" &
                             "nome," &
                             "cod_lojatrabalho," &
                             "cod_lojaregistro," &
                             "cod_funcao," &
                             "cod_vendedor," &
                             "cod_horario," &
                             "cod_status," &
                             "cod_tipo," &
                             "cod_sexo," &
                             "cod_ecivil," &
                             "cod_escolaridade," &
                             "salario," &
                             "nascimento," &
                             "admissao," &
                             "demissao," &
                             "motivodemissao," &
                             "pensaoalimenticia," &
                             "cpf," &
                             "rg_numero," &
                             "rg_data," &
                             "carteiratrabalho," &
                             "pis," &
                             "nomepai," &
                             "nomemae," &
                             "naturalidade," &
                             "obs," &
                             "cep," &
                             "tipologradouro," &
                             "logradouro," &
                             "numero," &
                             "complemento," &
                             "cidade," &
                             "estado," &
                             "email," &
                             "fones," &
                             "bairro," &
                             "cod_cc," &
                             "dtregistro," &
                             "optValeTransporte," &
                             "optBloqueioVM," &
                             "VMlimite," &
                             "limitehoraextra," &
                             "tituloeleitor" &
                             ") values (" &
                             "@pnome," &
                             "@pcod_lojatrabalho," &
                             "@pcod_lojaregistro," &
                             "@pcod_funcao," &
                             "@pcod_vendedor," &
                             "@pcod_horario," &
                             "@pcod_status," &
                             "@pcod_tipo," &
                             "@pcod_sexo," &
                             "@pcod_ecivil," &
                             "@pcod_escolaridade," &
                             "@psalario," &
                             "@pnascimento," &
                             "@padmissao," &
                             "@pdemissao," &
                             "@pmotivodemissao," &
                             "@ppensaoalimenticia," &
                             "@pcpf," &
                             "@prg_numero," &
                             "@prg_data," &
                             "@pcarteiratrabalho," &
                             "@ppis," &
                             "@pnomepai," &
                             "@pnomemae," &
                             "@pnaturalidade," &
                             "@pobs," &
                             "@pcep," &
                             "@ptipologradouro," &
                             "@plogradouro," &
                             "@pnumero," &
                             "@pcomplemento," &
                             "@pcidade," &
                             "@pestado," &
                             "@pemail," &
                             "@pfones," &
                             "@pbairro," &
                             "@pcod_cc," &
                             "@pdtregistro," &
                             "@poptValeTransporte," &
                             "@poptBloqueioVM," &
                             "@pVMlimite," &
                             "@plimitehoraextra," &
                             "@ptituloeleitor" &
                             "); select cast(scope_identity() as int)"
        Else
            ' The update writes every column listed in the insert, so the caller must send the
            ' complete record. The affected-row count is not checked, so a codigo matching no row
            ' still commits and returns vf True with that codigo.
            cm.CommandText = "update func_cadastro set " &
                "nome=@pnome," &
                "cod_lojatrabalho=@pcod_lojatrabalho," &
                "cod_lojaregistro=@pcod_lojaregistro," &
                "cod_funcao=@pcod_funcao," &
                "cod_vendedor=@pcod_vendedor," &
                "cod_horario=@pcod_horario," &
                "cod_status=@pcod_status," &
                "cod_tipo=@pcod_tipo," &
                "cod_sexo=@pcod_sexo," &
                "cod_ecivil=@pcod_ecivil," &
                "cod_escolaridade=@pcod_escolaridade," &
                "salario=@psalario," &
                "nascimento=@pnascimento," &
                "admissao=@padmissao," &
                "demissao=@pdemissao," &
                "motivodemissao=@pmotivodemissao," &
                "pensaoalimenticia=@ppensaoalimenticia," &
                "cpf=@pcpf," &
                "rg_numero=@prg_numero," &
                "rg_data=@prg_data," &
                "carteiratrabalho=@pcarteiratrabalho," &
                "pis=@ppis," &
                "nomepai=@pnomepai," &
                "nomemae=@pnomemae," &
                "naturalidade=@pnaturalidade," &
                "obs=@pobs," &
                "cep=@pcep," &
                "tipologradouro=@ptipologradouro," &
                "logradouro=@plogradouro," &
                "numero=@pnumero," &
                "complemento=@pcomplemento," &
                "cidade=@pcidade," &
                "estado=@pestado," &
                "email=@pemail," &
                "fones=@pfones," &
                "bairro=@pbairro," &
                "cod_cc=@pcod_cc," &
                "dtregistro=@pdtregistro," &
                "optValeTransporte=@poptValeTransporte," &
                "optBloqueioVM=@poptBloqueioVM," &
                "VMlimite=@pVMlimite," &
                "limitehoraextra=@plimitehoraextra," &
                "tituloeleitor=@ptituloeleitor " &
                "where codigo=@pcodigo"
        End If

        ' Parameters are matched to the SQL by name, not by position, so the order of these Add
        ' calls does not have to follow the column list. Only the SqlDbType is fixed here; values
        ' are assigned later from the caller's row.
        cm.Parameters.Add("pnome", SqlDbType.VarChar)
        cm.Parameters.Add("pcod_lojatrabalho", SqlDbType.Int)
        cm.Parameters.Add("pcod_lojaregistro", SqlDbType.Int)
        cm.Parameters.Add("pcod_funcao", SqlDbType.Int)
        cm.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        cm.Parameters.Add("pcod_horario", SqlDbType.Int)
        cm.Parameters.Add("pcod_status", SqlDbType.Int)
        cm.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cm.Parameters.Add("pcod_sexo", SqlDbType.Int)
        cm.Parameters.Add("pcod_ecivil", SqlDbType.Int)
        cm.Parameters.Add("pcod_escolaridade", SqlDbType.Int)
        cm.Parameters.Add("psalario", SqlDbType.Decimal)
        cm.Parameters.Add("pnascimento", SqlDbType.Date)
        cm.Parameters.Add("padmissao", SqlDbType.Date)
        cm.Parameters.Add("pdemissao", SqlDbType.Date)
        cm.Parameters.Add("pmotivodemissao", SqlDbType.VarChar)
        cm.Parameters.Add("ppensaoalimenticia", SqlDbType.Bit)
        cm.Parameters.Add("pcpf", SqlDbType.VarChar)
        cm.Parameters.Add("prg_numero", SqlDbType.VarChar)
        cm.Parameters.Add("prg_data", SqlDbType.Date)
        cm.Parameters.Add("pcarteiratrabalho", SqlDbType.VarChar)
        cm.Parameters.Add("ppis", SqlDbType.VarChar)
        cm.Parameters.Add("pnomepai", SqlDbType.VarChar)
        cm.Parameters.Add("pnomemae", SqlDbType.VarChar)
        cm.Parameters.Add("pnaturalidade", SqlDbType.VarChar)
        cm.Parameters.Add("pobs", SqlDbType.VarChar)
        cm.Parameters.Add("pcep", SqlDbType.VarChar)
        cm.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
        cm.Parameters.Add("plogradouro", SqlDbType.VarChar)
        cm.Parameters.Add("pnumero", SqlDbType.VarChar)
        cm.Parameters.Add("pcomplemento", SqlDbType.VarChar)
        cm.Parameters.Add("pbairro", SqlDbType.VarChar)
        cm.Parameters.Add("pcidade", SqlDbType.VarChar)
        cm.Parameters.Add("pestado", SqlDbType.VarChar)
        cm.Parameters.Add("pemail", SqlDbType.VarChar)
        cm.Parameters.Add("pfones", SqlDbType.VarChar)
        cm.Parameters.Add("pcod_cc", SqlDbType.Int)
        cm.Parameters.Add("pdtregistro", SqlDbType.Date)
        cm.Parameters.Add("poptValeTransporte", SqlDbType.Bit)
        cm.Parameters.Add("poptBloqueioVM", SqlDbType.Bit)
        cm.Parameters.Add("pVMlimite", SqlDbType.Decimal)
        cm.Parameters.Add("plimitehoraextra", SqlDbType.Int)
        cm.Parameters.Add("ptituloeleitor", SqlDbType.VarChar)
        ' pcodigo exists only for the update text. Its later value assignment is guarded by the
        ' same test, so the insert command never carries an extra parameter.
        If Not wn_codigo = 0 Then cm.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim trans As SqlTransaction
        Dim wn_novocodigo As Integer
        ' Opening and starting the transaction are in their own Try, so a connection failure
        ' returns a fixed message before any rollback is attempted.
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cm.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0).Item("codigo") = 0
            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False
            Return tbRetorno
        End Try

        Try
            ' Only the first row of tbFuncionario is read, and its column names must match those
            ' used here. An empty table or a missing column throws inside this Try and ends in the
            ' rollback branch.
            With tbFuncionario.Rows(0)
                cm.Parameters("pnome").Value = .Item("nome")
                cm.Parameters("pcod_lojatrabalho").Value = .Item("cod_lojatrabalho")
                cm.Parameters("pcod_lojaregistro").Value = .Item("cod_lojaregistro")
                cm.Parameters("pcod_funcao").Value = .Item("cod_funcao")
                cm.Parameters("pcod_vendedor").Value = .Item("cod_vendedor")
                cm.Parameters("pcod_horario").Value = .Item("cod_horario")
                cm.Parameters("pcod_status").Value = .Item("cod_status")
                cm.Parameters("pcod_tipo").Value = .Item("cod_tipo")
                cm.Parameters("pcod_sexo").Value = .Item("cod_sexo")
                cm.Parameters("pcod_ecivil").Value = .Item("cod_ecivil")
                cm.Parameters("pcod_escolaridade").Value = .Item("cod_escolaridade")
                cm.Parameters("psalario").Value = .Item("salario")
                cm.Parameters("pnascimento").Value = .Item("nascimento")
                cm.Parameters("padmissao").Value = .Item("admissao")
                cm.Parameters("pdemissao").Value = .Item("demissao")
                cm.Parameters("pmotivodemissao").Value = .Item("motivodemissao")
                cm.Parameters("ppensaoalimenticia").Value = .Item("pensaoalimenticia")
                cm.Parameters("pcpf").Value = .Item("cpf")
                cm.Parameters("prg_numero").Value = .Item("rg_numero")
                cm.Parameters("prg_data").Value = .Item("rg_data")
                cm.Parameters("pcarteiratrabalho").Value = .Item("carteiratrabalho")
                cm.Parameters("ppis").Value = .Item("pis")
                cm.Parameters("pnomepai").Value = .Item("nomepai")
                cm.Parameters("pnomemae").Value = .Item("nomemae")
                cm.Parameters("pnaturalidade").Value = .Item("naturalidade")
                cm.Parameters("pobs").Value = .Item("obs")
                cm.Parameters("pcep").Value = .Item("cep")
                cm.Parameters("ptipologradouro").Value = .Item("tipologradouro")
                cm.Parameters("plogradouro").Value = .Item("logradouro")
                cm.Parameters("pnumero").Value = .Item("numero")
                cm.Parameters("pcomplemento").Value = .Item("complemento")
                cm.Parameters("pbairro").Value = .Item("bairro")
                cm.Parameters("pcidade").Value = .Item("cidade")
                cm.Parameters("pestado").Value = .Item("estado")
                cm.Parameters("pemail").Value = .Item("email")
                cm.Parameters("pfones").Value = .Item("fones")
                cm.Parameters("pcod_cc").Value = .Item("cod_cc")
                cm.Parameters("pdtregistro").Value = .Item("dtregistro")
                cm.Parameters("poptValeTransporte").Value = .Item("optValeTransporte")
                cm.Parameters("poptBloqueioVM").Value = .Item("optBloqueioVM")
                cm.Parameters("pVMlimite").Value = .Item("VMlimite")
                cm.Parameters("plimitehoraextra").Value = .Item("limitehoraextra")
                cm.Parameters("ptituloeleitor").Value = .Item("tituloeleitor")

                If Not wn_codigo = 0 Then cm.Parameters("pcodigo").Value = wn_codigo
            End With

            ' On update the code already known is reused as the result. On insert the new identity
            ' comes back from the appended select.
            If Not wn_codigo = 0 Then
                cm.ExecuteNonQuery()
                wn_novocodigo = wn_codigo
            Else
                ' The insert returns the code it has just generated.
                wn_novocodigo = cm.ExecuteScalar
            End If

            ' Commit comes before closing, because closing with the transaction still open would
            ' not keep the changes.
            trans.Commit()
            fechar_cn(cn)

            ' The caller gets the row's codigo in both modes, e.g. an insert that creates identity
            ' 57 returns codigo 57 with vf True.
            tbRetorno.Rows(0).Item("codigo") = wn_novocodigo
            tbRetorno.Rows(0).Item("mensagem") = ""
            tbRetorno.Rows(0).Item("vf") = True

        Catch ex As Exception
            ' Rollback is wrapped again because it can itself throw, for instance when the
            ' connection has dropped. In that case a generic communication message replaces the
            ' formatted error.
            Try
                trans.Rollback()
                fechar_cn(cn)
                tbRetorno.Rows(0).Item("codigo") = 0
                ' The exception text goes through mensagem_erro_comum with this registration
                ' number before it reaches the caller.
                tbRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbRetorno.Rows(0).Item("vf") = False
            Catch ex_2 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0).Item("codigo") = 0
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tbRetorno
    End Function

    ''' <summary>
    ''' Lists employees whose birth month equals wn_mes, in any year. wn_status picks all records,
    ''' only cod_status 1, or only cod_status 2.
    ''' </summary>
    Public Function frmFuncionariosAniversariantes(wn_registro As Integer,
                                                   wn_mes As Integer,
                                                   wn_status As Integer) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New DataTable("retorno")

        Dim sqlda As SqlDataAdapter
        Dim sqlcmm As New SqlCommand
        sqlcmm.Connection = cn
        ' The three texts differ only in the cod_status filter. With no matching Case no command
        ' text is set, and the Fill below lands in the Catch.
        Select Case wn_status
            Case 0 'tudo
                ' Rows are ordered by the full birth date, so the year sorts first. Someone born
                ' 1980-03-25 comes before someone born 1990-03-02, even though the 2nd comes
                ' earlier in the month.
                sqlcmm.CommandText = "Select nome, cod_lojatrabalho, cod_lojaregistro, nascimento from func_cadastro " &
                                     "where month(nascimento) =@pmes " &
                                     "order by nascimento"
            Case 1 'apenas contratado
                sqlcmm.CommandText = "Select nome, cod_lojatrabalho, cod_lojaregistro, nascimento from func_cadastro " &
                                     "where cod_status=1 and month(nascimento) =@pmes " &
                                     "order by nascimento"
            Case 2 'apenas demitido
                sqlcmm.CommandText = "Select nome, cod_lojatrabalho, cod_lojaregistro, nascimento from func_cadastro " &
                                     "where cod_status=2 and month(nascimento) =@pmes " &
                                     "order by nascimento"
        End Select

        ' month() yields 1 to 12, so a wn_mes outside that range simply matches no rows.
        sqlcmm.Parameters.Add("pmes", SqlDbType.Int)

        sqlcmm.Parameters("pmes").Value = wn_mes

        ' SqlDataAdapter.Fill opens a closed connection itself and closes it again afterwards,
        ' which is why these read functions never call abrir_cnSQL.
        Try
            sqlda = New SqlDataAdapter(sqlcmm)
            sqlda.Fill(tb)
        Catch ex As Exception
            ' Clearing the columns lets a caller tell a failure (no columns) apart from a query
            ' that found nothing (columns but no rows).
            tb.Columns.Clear()
        End Try

        Return tb

    End Function
    '-----------FINAL FUNCIONARIO------------------------------------------------------

    Public Function frmCarregaPDGeral_Agrupado(ByVal wn_registro As Integer,
                                               ByVal wn_qualloja As Integer,
                                               ByVal wn_loja As Integer,
                                               ByVal wd_inicio As Date,
                                               ByVal wd_final As Date,
                                               ByVal wn_codtipopd As Integer) As DataTable

        ' Builds one net total per employee over the vencimento range: the sum of "P" entries
        ' minus the sum of "D" entries, each joined to the employee's name and function
        ' description.
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbPrincipal As New DataTable("retorno")
        Dim tbDesconto As New DataTable("descontos")

        ' The same select is run twice, once per pd letter, so both result tables have the same
        ' columns: codigo, nome, valortotal and descricao_funcao.
        Dim comandosql As String = "select func_cadastro.codigo,"
        comandosql &= "func_cadastro.nome,"
        comandosql &= "sum(func_pdfuncionario.valor) as valortotal,"
        comandosql &= "func_funcao.descricao as descricao_funcao"
        comandosql &= " from func_pdfuncionario"
        comandosql &= " inner join func_cadastro on func_pdfuncionario.codfunc=func_cadastro.codigo"
        comandosql &= " inner join func_pd on func_pdfuncionario.cod_pd=func_pd.codigo"
        comandosql &= " inner join func_funcao on func_cadastro.cod_funcao=func_funcao.codigo"

        ' This fragment ends with the GROUP BY, so it has to be appended last, after every other
        ' filter.
        Dim wcwhere As String = "vencimento>=@pdtinicio and vencimento<=@pdtfinal and func_pd.pd=@ppd" & _
                                " group by func_cadastro.codigo,func_cadastro.nome,func_funcao.descricao"

        Dim wcQualExp As String = ""

        Dim daPrincipal As SqlDataAdapter

        Dim cm As New SqlCommand
        cm.Connection = cn

        ' wn_qualloja chooses which store column @ploja is compared against: the employee's work
        ' store, the registration store, or cod_lojalanca.
        Select Case wn_qualloja
            Case 1
                wcQualExp = "cod_lojatrabalho=@ploja"
            Case 2
                wcQualExp = "cod_lojaregistro=@ploja"
            Case 3
                wcQualExp = "cod_lojalanca=@ploja"
        End Select

        ' The function-type filter is added only when wn_codtipopd is non-zero; 0 means every
        ' type. The parameter Add and its value below follow the same test.
        If Not wn_codtipopd = 0 Then wcQualExp &= " and func_pd.cod_tipopd=@pcod_tipopd"

        ' For example, wn_qualloja 2 with wn_codtipopd 5 gives "... where cod_lojaregistro=@ploja
        ' and func_pd.cod_tipopd=@pcod_tipopd and vencimento>=@pdtinicio ... group by ...".
        cm.CommandText = comandosql & " where " & wcQualExp & " and " & wcwhere

        cm.Parameters.Add("ploja", SqlDbType.Int)
        If Not wn_codtipopd = 0 Then cm.Parameters.Add("pcod_tipopd", SqlDbType.Int)
        cm.Parameters.Add("pdtinicio", SqlDbType.Date)
        cm.Parameters.Add("pdtfinal", SqlDbType.Date)
        cm.Parameters.Add("ppd", SqlDbType.VarChar)

        cm.Parameters("ploja").Value = wn_loja
        If Not wn_codtipopd = 0 Then cm.Parameters("pcod_tipopd").Value = wn_codtipopd
        cm.Parameters("pdtinicio").Value = wd_inicio
        cm.Parameters("pdtfinal").Value = wd_final

        ' Only ppd changes between the two runs. A new adapter wraps the same command each time,
        ' and the fills go into separate tables.
        Try
            cm.Parameters("ppd").Value = "P"
            daPrincipal = New SqlDataAdapter(cm)
            daPrincipal.Fill(tbPrincipal)

            cm.Parameters("ppd").Value = "D"
            daPrincipal = New SqlDataAdapter(cm)
            daPrincipal.Fill(tbDesconto)

            Dim wn_c1, wn_c2 As Integer
            Dim wb_vf As Boolean
            ' Each discount total is merged into the payment table by employee codigo. Both tables
            ' are grouped by codigo, so each codigo appears at most once in each table and the
            ' inner loop can stop at its first match.
            For wn_c1 = 0 To tbDesconto.Rows.Count - 1
                wb_vf = False
                For wn_c2 = 0 To tbPrincipal.Rows.Count - 1
                    If tbDesconto.Rows(wn_c1).Item("codigo") = tbPrincipal.Rows(wn_c2).Item("codigo") Then
                        ' Worked case: employee 7 with payments 1500 and discounts 200 ends with
                        ' valortotal 1300.
                        tbPrincipal.Rows(wn_c2).Item("valortotal") = tbPrincipal.Rows(wn_c2).Item("valortotal") - tbDesconto.Rows(wn_c1).Item("valortotal")
                        wb_vf = True
                        Exit For
                    End If
                Next
                If wb_vf = False Then
                    ' An employee with discounts but no payments gets a new row with a negated
                    ' total, e.g. discounts of 50 become -50. descricao_funcao is left unset on
                    ' such rows.
                    tbPrincipal.Rows.Add()
                    With tbPrincipal.Rows(tbPrincipal.Rows.Count - 1)
                        .Item("codigo") = tbDesconto.Rows(wn_c1).Item("codigo")
                        .Item("nome") = tbDesconto.Rows(wn_c1).Item("nome")
                        .Item("valortotal") = tbDesconto.Rows(wn_c1).Item("valortotal") * -1
                    End With
                End If
            Next

            ' AcceptChanges marks the edited and added rows as unchanged, so the returned table
            ' shows no pending changes.
            tbPrincipal.AcceptChanges()
        Catch ex As Exception
            tbPrincipal.Columns.Clear()
        End Try

        Return tbPrincipal

    End Function

    Public Function frmGraficoDespesasFuncioarios(wn_registro As Integer,
                                                  wd_inicio As Date,
                                                  wd_final As Date,
                                                  wn_lojainicio As Integer,
                                                  wn_lojafinal As Integer,
                                                  wn_usarloja As Integer) As DataTable

        ' Totals "D" entries per func_pd description over a vencimento range, restricted to an
        ' inclusive range of store codes. wn_usarloja picks which store column the range applies
        ' to.
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New DataTable("retorno")
        Dim da As SqlDataAdapter

        Dim cm As New SqlCommand
        cm.Connection = cn

        ' Cases 1 and 2 filter on the employee's work or registration store in func_cadastro. Case
        ' 3 filters on cod_lojalanca in func_pdfuncionario itself. With any other value no command
        ' text is set and the Catch returns a table without columns.
        Select Case wn_usarloja
            Case 1
                cm.CommandText = "select sum(func_pdfuncionario.valor) as valor_total,func_pd.descricao,func_pd.codigo" & _
            " from func_pdfuncionario" & _
            " inner join func_pd on func_pdfuncionario.cod_pd=func_pd.codigo" & _
            " inner join func_cadastro on func_pdfuncionario.codfunc=func_cadastro.codigo" & _
            " where func_pdfuncionario.vencimento>=@pinicio and func_pdfuncionario.vencimento<=@pfinal and func_cadastro.cod_lojatrabalho>=@plojainicio and func_cadastro.cod_lojatrabalho<=@plojafinal and func_pd.pd='D'" & _
            " group by func_pd.descricao,func_pd.codigo" & _
            " order by func_pd.descricao"
            Case 2
                cm.CommandText = "select sum(func_pdfuncionario.valor) as valor_total,func_pd.descricao,func_pd.codigo" & _
            " from func_pdfuncionario" & _
            " inner join func_pd on func_pdfuncionario.cod_pd=func_pd.codigo" & _
            " inner join func_cadastro on func_pdfuncionario.codfunc=func_cadastro.codigo" & _
            " where func_pdfuncionario.vencimento>=@pinicio and func_pdfuncionario.vencimento<=@pfinal and func_cadastro.cod_lojaregistro>=@plojainicio and func_cadastro.cod_lojaregistro<=@plojafinal and func_pd.pd='D'" & _
            " group by func_pd.descricao,func_pd.codigo" & _
            " order by func_pd.descricao"
            Case 3
                cm.CommandText = "select sum(func_pdfuncionario.valor) as valor_total,func_pd.descricao,func_pd.codigo" & _
            " from func_pdfuncionario" & _
            " inner join func_pd on func_pdfuncionario.cod_pd=func_pd.codigo" & _
            " inner join func_cadastro on func_pdfuncionario.codfunc=func_cadastro.codigo" & _
            " where func_pdfuncionario.vencimento>=@pinicio and func_pdfuncionario.vencimento<=@pfinal and func_pdfuncionario.cod_lojalanca>=@plojainicio and func_pdfuncionario.cod_lojalanca<=@plojafinal and func_pd.pd='D'" & _
            " group by func_pd.descricao,func_pd.codigo" & _
            " order by func_pd.descricao"
        End Select


        ' Both store bounds are inclusive, so passing the same code twice, e.g. 4 and 4, limits
        ' the totals to that one store.
        cm.Parameters.Add("pinicio", SqlDbType.Date)
        cm.Parameters.Add("pfinal", SqlDbType.Date)
        cm.Parameters.Add("plojainicio", SqlDbType.Int)
        cm.Parameters.Add("plojafinal", SqlDbType.Int)

        cm.Parameters("pinicio").Value = wd_inicio
        cm.Parameters("pfinal").Value = wd_final
        cm.Parameters("plojainicio").Value = wn_lojainicio
        cm.Parameters("plojafinal").Value = wn_lojafinal

        Try
            da = New SqlDataAdapter(cm)
            da.Fill(tb)
        Catch ex As Exception
            tb.Columns.Clear()
        End Try

        Return tb

    End Function

    Public Function dsComissaoProdutoSelneren(wn_registro As Integer,
                                           wd_inicio As Date,
                                           wd_final As Date) As DataTable
        ' Sums, per cod_vendedor, the quantity and the net value of items sold between the two
        ' dates, counting only products reached through the modelo_cor and modelo tables that
        ' belong to brand code 398.
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New DataTable("retorno")

        Dim da As SqlDataAdapter

        Dim cm As New SqlCommand
        cm.Connection = cn

        ' The nested IN subqueries walk product, then model-colour, then model to reach cod_marca.
        ' valortotal multiplies each item's qtde by its precoliquido before summing, so an item
        ' with qtde 2 and precoliquido 50 adds 2 to qtdetotal and 100 to valortotal.
        cm.CommandText =
           "select sum(venda_item.qtde) as qtdetotal, sum(venda_item.qtde * venda_item.precoliquido) as valortotal, venda_cabec.cod_vendedor from venda_item" &
           " inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo" &
           " where " &
           " venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal" &
           " and venda_item.cod_produto in (select codigo from produto where cod_modelocor in (select codigo from modelo_cor where cod_modelo in (select codigo from modelo where cod_marca=398)))" &
           " group by venda_cabec.cod_vendedor"

        ' Both date bounds are inclusive, because the filter uses >= and <=.
        cm.Parameters.Add("pinicio", SqlDbType.Date)
        cm.Parameters.Add("pfinal", SqlDbType.Date)

        cm.Parameters("pinicio").Value = wd_inicio
        cm.Parameters("pfinal").Value = wd_final

        Try
            da = New SqlDataAdapter(cm)
            da.Fill(tb)
        Catch ex As Exception
            tb.Columns.Clear()
        End Try


        Return tb

    End Function

    Public Function frmFuncPD_Alterar_PAGO_ABERTO(wn_registro As Integer,
                                                  wc_pago As String,
                                                  tbChaves As DataTable) As DataTable
        ' Sets liquidado to the same wc_pago value on every func_pdfuncionario row whose chave is
        ' listed in tbChaves, all inside one transaction. Either all listed rows change or, after
        ' a rollback, none do.
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' This return row uses only mensagem and vf; codigo keeps its default here.
        Dim tbRetorno As New retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False

        Dim cm As New SqlCommand
        cm.Connection = cn
        ' One command is reused for every key; only the parameter values change between
        ' executions.
        cm.CommandText = "update func_pdfuncionario set liquidado=@pliquidado where chave=@pchave"
        cm.Parameters.Add("pliquidado", SqlDbType.VarChar)
        cm.Parameters.Add("pchave", SqlDbType.Int)

        Dim trans As SqlTransaction
        Dim wn_c As Integer
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cm.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False
            Return tbRetorno
        End Try

        Try
            ' An empty tbChaves runs no update and still commits, returning vf True. A key that
            ' matches no row is not detected and does not fail the batch.
            For wn_c = 0 To tbChaves.Rows.Count - 1
                With tbChaves.Rows(wn_c)
                    ' wc_pago is the same on every pass; it is set inside the loop together with
                    ' the key.
                    cm.Parameters("pliquidado").Value = wc_pago
                    cm.Parameters("pchave").Value = .Item("chave")
                    cm.ExecuteNonQuery()
                End With
            Next

            ' The commit happens only after every key has been updated. Any failure inside the
            ' loop goes to the rollback, which undoes the keys already processed in this call.
            trans.Commit()
            fechar_cn(cn)

            tbRetorno.Rows(0).Item("mensagem") = ""
            tbRetorno.Rows(0).Item("vf") = True

        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                tbRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbRetorno.Rows(0).Item("vf") = False
            Catch ex_2 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tbRetorno

    End Function

End Module
