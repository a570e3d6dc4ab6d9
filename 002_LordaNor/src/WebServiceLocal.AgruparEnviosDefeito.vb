' Three transactional save routines for defect records, each run against the database whose
' connection string `string_conexao` returns for `wn_registro`. Every function opens its own
' connection and starts one transaction. It binds each of its commands to that transaction, runs
' all writes, and commits. Any failure rolls back and reports `vf` = False with a message. Two of
' the routines then set a defect header's status by comparing the quantity of its items that carry
' status 4 with the quantity of all its items: equal gives 4, otherwise 6. Each returns a one-row
' `dsRetornoWeb.retornoDataTable` whose `codigo` column carries a different value per function.
Imports System.Data.SqlClient
Partial Module WebServiceLocal
    ''' <summary>
    ''' Merges the rows of `tbListaSelecionados` (`codigo`, `cod_produto`, `qtde`) into grouped
    ''' defect `wn_codigodefeitoagrupado`, keeping one item row per product. It then recomputes the
    ''' status of every defect header listed in `tbListaCabec` (`codigo`). On success the result's
    ''' `codigo` holds the grouped defect's total quantity, not a key.
    ''' </summary>
    Public Function frmAgruparEnvios_Salvar(ByVal wn_registro As Integer, ByVal wn_codigodefeitoagrupado As Integer, ByVal tbListaSelecionados As DataTable, ByVal tbListaCabec As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The result row starts as a failure with an empty message and `codigo` 0; only the
        ' success path sets `vf` to True.
        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False
        tb.Rows(0)("codigo") = 0

        ' In-memory working copy of the group's existing items, filled from `select *`, so its
        ' columns follow the table (`codigo`, `cod_defeito`, `cod_produto`, `qtde`); merging
        ' happens here and is written back in a second loop.
        Dim tbItens As New DataTable("defeitos_agrupado")
        Dim da As SqlDataAdapter

        'GUARDAR OS ITENS EXISTENTES EM TABELA (DATAADAPTER)
        'PARA ACHAR ITEM EXISTENTE UTILIZAR SELECT DO DATATABLE (QDO FIZER DIRETO NO BANCO OCORRE ERRO NO LOOP DO TABELA)
        Dim sqM As New SqlClient.SqlCommand
        sqM.Connection = cn
        sqM.CommandText = "select * from defeito_agrupado_item where cod_defeito=@pcod_defeito"
        sqM.Parameters.Add("pcod_defeito", SqlDbType.Int)
        sqM.Parameters("pcod_defeito").Value = wn_codigodefeitoagrupado


        Dim sqN As New SqlClient.SqlCommand
        sqN.Connection = cn
        ' Runs once per selected row, setting that `defeito_item` to status 4, which the header
        ' status check at the end relies on.
        sqN.CommandText = "update defeito_item set cod_status=4 where codigo=@pcodigo"
        sqN.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim sqP As New SqlClient.SqlCommand
        sqP.Connection = cn
        ' Recomputes `qtde_pares` from the item rows stored in the database, so it must run after
        ' the insert/update loop; run earlier it would store the previous sum.
        sqP.CommandText = "update defeito_agrupado set qtde_pares=(select isnull(sum(qtde),0) from defeito_agrupado_item where cod_defeito=defeito_agrupado.codigo) where codigo=@pcodigo"
        sqP.Parameters.Add("pcodigo", SqlDbType.Int)
        sqP.Parameters("pcodigo").Value = wn_codigodefeitoagrupado

        Dim sqIt As New SqlClient.SqlCommand
        sqIt.Connection = cn
        sqIt.CommandText = "insert into defeito_agrupado_item (cod_defeito,cod_produto,qtde) values (@pcod_defeito,@pcod_produto,@pqtde)"
        sqIt.Parameters.Add("pcod_defeito", SqlDbType.Int)
        sqIt.Parameters.Add("pcod_produto", SqlDbType.Int)
        sqIt.Parameters.Add("pqtde", SqlDbType.Int)

        Dim sqUpIt As New SqlClient.SqlCommand
        sqUpIt.Connection = cn
        sqUpIt.CommandText = "update defeito_agrupado_item set qtde=@pqtde where codigo=@pcodigo"
        sqUpIt.Parameters.Add("pqtde", SqlDbType.Int)
        sqUpIt.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim sqQdeDefeitoAgr As New SqlClient.SqlCommand
        sqQdeDefeitoAgr.Connection = cn
        ' Reads the same sum `sqP` has just stored; used only as the value returned in `codigo`.
        sqQdeDefeitoAgr.CommandText = "select isnull(sum(qtde),0) from defeito_agrupado_item where cod_defeito=@pcodigo"
        sqQdeDefeitoAgr.Parameters.Add("pcodigo", SqlDbType.Int)
        sqQdeDefeitoAgr.Parameters("pcodigo").Value = wn_codigodefeitoagrupado
        Dim vn_qtdedefeitoAgr As Integer = 0     ' CONTER QDE PARES DO AGRUPAMENTO

        Dim sqStatusDefeito As New SqlClient.SqlCommand
        sqStatusDefeito.Connection = cn
        sqStatusDefeito.CommandText = "update defeito set cod_status=@pcod_status where codigo=@pcodigo"
        sqStatusDefeito.Parameters.Add("pcod_status", SqlDbType.Int)
        sqStatusDefeito.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim sqAGRUPAMENTOS_JSON As New SqlClient.SqlCommand
        sqAGRUPAMENTOS_JSON.Connection = cn
        ' Per source defect, sums only items already at status 4; compared later with
        ' `sqQdeItensDefeito`, which sums all of that defect's items.
        sqAGRUPAMENTOS_JSON.CommandText = "select isnull(sum(qtde),0) as qtd from defeito_item where cod_status=4 and cod_defeito=@pcod_defeito"
        sqAGRUPAMENTOS_JSON.Parameters.Add("pcod_defeito", SqlDbType.Int)

        Dim sqQdeItensDefeito As New SqlClient.SqlCommand
        sqQdeItensDefeito.Connection = cn
        sqQdeItensDefeito.CommandText = "select isnull(sum(qtde),0) as qtd from defeito_item where cod_defeito=@pcod_defeito"
        sqQdeItensDefeito.Parameters.Add("pcod_defeito", SqlDbType.Int)

        Dim vn_qtdeAlocadaAgr As Integer
        Dim vn_qtdeItensDefeito As Integer


        Dim vn_iTbSelecionado As Integer
        Dim vn_iTbItens As Integer
        Dim vn_exibir_posicaoIguais As Integer

        Dim tz As SqlTransaction
        ' Opening and beginning the transaction sit in their own Try so a connection failure
        ' returns a fixed message without trying to roll back a transaction that does not exist.
        Try
            Rotinas.abrir_cnSQL(cn)
            tz = cn.BeginTransaction
            ' Every command must be enlisted because ADO.NET rejects commands run on a connection
            ' that has a pending local transaction unless their Transaction is set.
            sqM.Transaction = tz
            sqN.Transaction = tz
            sqP.Transaction = tz
            sqIt.Transaction = tz
            sqUpIt.Transaction = tz
            sqQdeDefeitoAgr.Transaction = tz
            sqStatusDefeito.Transaction = tz
            sqAGRUPAMENTOS_JSON.Transaction = tz
            sqQdeItensDefeito.Transaction = tz
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        Try
            ' The adapter runs `sqM`, which is already enlisted, so the read happens inside the
            ' same transaction as the later writes.
            da = New SqlClient.SqlDataAdapter(sqM)
            da.Fill(tbItens)


            For vn_iTbSelecionado = 0 To tbListaSelecionados.Rows.Count - 1
                Dim vrow As DataRow
                vrow = tbListaSelecionados.Rows(vn_iTbSelecionado)

                ' The selected item is marked status 4 whether its product is new to the group or
                ' merged into an existing row.
                sqN.Parameters("pcodigo").Value = vrow("codigo")
                sqN.ExecuteNonQuery()

                ' VERIFICAR SE DEFEITO PRODUTO EXISTE NO DEFEITO_PRODUTO, EM CASO NEGATIVO CRIO OUTRA ROW, EM CASO POSITIVO SENDO O MSM CODIGONAO CRIO - APENAS A QDE
                vn_exibir_posicaoIguais = -1
                ' Linear search, first match wins; rows appended by earlier iterations are
                ' searched too, so two selected rows with the same new product end up in one new
                ' row.
                For vn_iTbItens = 0 To tbItens.Rows.Count - 1
                    If vrow("cod_produto") = tbItens.Rows(vn_iTbItens)("cod_produto") Then                ' determina que vai juntar este produto numa linha só
                        vn_exibir_posicaoIguais = vn_iTbItens
                        Exit For
                    End If
                Next

                ' Example: `tbItens` holds product 10 with `qtde` 5; a selected row for product 10
                ' with `qtde` 3 makes it 8, while a selected row for product 20 with `qtde` 2
                ' appends a new row with `codigo` 0 and `qtde` 2.
                If vn_exibir_posicaoIguais = -1 Then            ' CRIAR NOVA LINHA PRODUTO - DEFEITO (NAO EXISTENTE)
                    tbItens.Rows.Add()
                    With tbItens.Rows(tbItens.Rows.Count - 1)
                        ' `codigo` 0 marks a row not yet in the database; the write loop uses it
                        ' to choose insert over update, so rows loaded from the table are taken to
                        ' have a nonzero `codigo`.
                        .Item("codigo") = 0
                        .Item("cod_defeito") = wn_codigodefeitoagrupado
                        .Item("cod_produto") = tbListaSelecionados.Rows(vn_iTbSelecionado)("cod_produto")
                        .Item("qtde") = tbListaSelecionados.Rows(vn_iTbSelecionado)("qtde")
                    End With
                Else
                    With tbItens.Rows(vn_exibir_posicaoIguais)
                        .Item("qtde") = .Item("qtde") + tbListaSelecionados.Rows(vn_iTbSelecionado)("qtde")
                    End With
                End If

            Next

            ' Writes back every row of `tbItens`, including loaded rows whose quantity did not
            ' change; those are updated with their current value.
            For vn_iTbItens = 0 To tbItens.Rows.Count - 1
                With tbItens.Rows(vn_iTbItens)
                    If .Item("codigo") = 0 Then
                        sqIt.Parameters("pcod_defeito").Value = .Item("cod_defeito")
                        sqIt.Parameters("pcod_produto").Value = .Item("cod_produto")
                        sqIt.Parameters("pqtde").Value = .Item("qtde")
                        sqIt.ExecuteNonQuery()
                    Else
                        sqUpIt.Parameters("pqtde").Value = .Item("qtde")
                        sqUpIt.Parameters("pcodigo").Value = .Item("codigo")
                        sqUpIt.ExecuteNonQuery()
                    End If
                End With
            Next

            sqP.ExecuteNonQuery()


            ' `ExecuteScalar` returns Object; the assignment converts it to Integer, and `isnull`
            ' in the query makes an empty group give 0 rather than DBNull.
            vn_qtdedefeitoAgr = sqQdeDefeitoAgr.ExecuteScalar      ' total de pares do defeito agrupado


            ' The status-4 updates made by `sqN` above are in the same transaction, so these sums
            ' already see them. Example: a header whose items total 10, of which 6 are now status
            ' 4, gets status 6. Once all 10 are at status 4, it gets status 4.
            For vn_iTbSelecionado = 0 To tbListaCabec.Rows.Count - 1
                With tbListaCabec.Rows(vn_iTbSelecionado)

                    sqAGRUPAMENTOS_JSON.Parameters("pcod_defeito").Value = .Item("codigo")
                    vn_qtdeAlocadaAgr = sqAGRUPAMENTOS_JSON.ExecuteScalar()
                    sqQdeItensDefeito.Parameters("pcod_defeito").Value = .Item("codigo")
                    vn_qtdeItensDefeito = sqQdeItensDefeito.ExecuteScalar()

                    If vn_qtdeAlocadaAgr = vn_qtdeItensDefeito Then
                        sqStatusDefeito.Parameters("pcod_status").Value = 4                     ' agrupado - defeito inativo
                    Else
                        sqStatusDefeito.Parameters("pcod_status").Value = 6                     ' Parcial
                    End If
                    sqStatusDefeito.Parameters("pcodigo").Value = .Item("codigo")
                    sqStatusDefeito.ExecuteNonQuery()
                End With
            Next

            ' Commit comes before closing the connection, and the success values are set only
            ' after the commit has gone through.
            tz.Commit()
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
            tb.Rows(0)("codigo") = vn_qtdedefeitoAgr

        Catch ex As Exception
            ' The rollback can fail too, for example when the connection is lost. In that case the
            ' inner catch closes the connection and replaces the message.
            Try
                tz.Rollback()
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch exr As Exception
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try
        Return tb
    End Function


    ''' <summary>
    ''' Creates (`wc_operacao` = "I") or rewrites (any other value, including Nothing) a grouped
    ''' defect for a supplier and stores the nonzero product rows of `tbProdutos` as its items.
    ''' `qtde_pares` is stored exactly as passed in `wn_qtdepares` and is not recomputed from the
    ''' items. On success `codigo` returns the grouped defect's key: the new identity on insert,
    ''' `wn_codigodefeito` otherwise.
    ''' </summary>
    Public Function frmDefeitoFornecedorIncluir_Efetivar(wn_registro As Integer, wn_usuario As Integer, wn_fornecedor As Integer, wn_qtdepares As Integer, wn_codigodefeito As Integer, ByVal wc_operacao As String, ByVal tbProdutos As DataTable, wn_chavecnpjfornecedor As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("codigo") = 0
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        Dim sqD As New SqlClient.SqlCommand
        sqD.Connection = cn
        ' The insert and the `scope_identity` select run as one batch, so `ExecuteScalar` returns
        ' the key generated by this insert; `scope_identity` ignores identities produced by
        ' triggers in other scopes.
        sqD.CommandText = "insert into defeito_agrupado (dtemissao,usuario_emissao,cod_status,cod_fornecedor,qtde_pares,chavecnpjfornecedor) values (@pdtemissao,@pusuario_emissao,@pcod_status,@pcod_fornecedor,@pqtde_pares,@pchavecnpjfornecedor); select cast(scope_identity() as int)"
        sqD.Parameters.Add("pdtemissao", SqlDbType.Date)
        sqD.Parameters.Add("pusuario_emissao", SqlDbType.Int)
        sqD.Parameters.Add("pcod_status", SqlDbType.Int)
        sqD.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        sqD.Parameters.Add("pqtde_pares", SqlDbType.Int)
        sqD.Parameters.Add("pchavecnpjfornecedor", SqlDbType.Int)
        ' `Today` is the date on the machine running this code, passed with `SqlDbType.Date`, so
        ' no time part is stored.
        sqD.Parameters("pdtemissao").Value = Today
        sqD.Parameters("pusuario_emissao").Value = wn_usuario
        sqD.Parameters("pcod_status").Value = 1
        sqD.Parameters("pcod_fornecedor").Value = wn_fornecedor
        sqD.Parameters("pqtde_pares").Value = wn_qtdepares
        sqD.Parameters("pchavecnpjfornecedor").Value = wn_chavecnpjfornecedor

        ' Prepared with its values up front but executed only on the non-"I" path.
        Dim sqUp As New SqlClient.SqlCommand
        sqUp.Connection = cn
        sqUp.CommandText = "update defeito_agrupado set qtde_pares=@pqtde_pares where codigo=@pcodigo"
        sqUp.Parameters.Add("pqtde_pares", SqlDbType.Int)
        sqUp.Parameters.Add("pcodigo", SqlDbType.Int)
        sqUp.Parameters("pqtde_pares").Value = wn_qtdepares
        sqUp.Parameters("pcodigo").Value = wn_codigodefeito

        Dim sqDelItens As New SqlClient.SqlCommand
        sqDelItens.Connection = cn
        sqDelItens.CommandText = "delete from defeito_agrupado_item where cod_defeito=@pcod_defeito"
        sqDelItens.Parameters.Add("pcod_defeito", SqlDbType.Int)

        Dim sqI As New SqlClient.SqlCommand
        sqI.Connection = cn
        sqI.CommandText = "insert into defeito_agrupado_item (cod_defeito,cod_produto,qtde) values (@pcod_defeito,@pcod_produto,@pqtde)"
        sqI.Parameters.Add("pcod_defeito", SqlDbType.Int)
        sqI.Parameters.Add("pcod_produto", SqlDbType.Int)
        sqI.Parameters.Add("pqtde", SqlDbType.Int)

        Dim vn_iTbProdutos As Integer
        Dim vn_codigo As Integer = 0

        Dim tz As SqlTransaction
        Try
            Rotinas.abrir_cnSQL(cn)
            tz = cn.BeginTransaction
            sqD.Transaction = tz
            sqUp.Transaction = tz
            sqDelItens.Transaction = tz
            sqI.Transaction = tz
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("codigo") = 0
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        Try
            If wc_operacao = "I" Then
                ' The new code is returned by the insert itself, in the same batch and inside the
                ' same transaction.
                vn_codigo = sqD.ExecuteScalar()
            Else
                ' Deleting all existing items before the insert loop means products absent from
                ' `tbProdutos`, or sent with `qtde` 0, disappear from the group.
                vn_codigo = wn_codigodefeito
                sqUp.ExecuteNonQuery()
                sqDelItens.Parameters("pcod_defeito").Value = vn_codigo
                sqDelItens.ExecuteNonQuery()
            End If

            For vn_iTbProdutos = 0 To tbProdutos.Rows.Count - 1
                With tbProdutos.Rows(vn_iTbProdutos)
                    ' Only exactly-zero quantities are skipped; negative values are inserted as
                    ' given.
                    If .Item("qtde") <> 0 Then          ' gravar itens com quantidade diferente de 0
                        sqI.Parameters("pcod_defeito").Value = vn_codigo
                        sqI.Parameters("pcod_produto").Value = .Item("cod_produto")
                        sqI.Parameters("pqtde").Value = .Item("qtde")
                        sqI.ExecuteNonQuery()
                    End If
                End With
            Next

            tz.Commit()
            Rotinas.fechar_cn(cn)
            ' On the insert path this is the identity read inside the transaction, which becomes
            ' permanent only through the commit just made.
            tb.Rows(0)("codigo") = vn_codigo
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True

        Catch ex As Exception
            Try
                tz.Rollback()
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("codigo") = 0
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch exr As Exception
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("codigo") = 0
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Replaces all `defeito_item` rows of defect `wn_codigodefeito` with the nonzero rows of
    ''' `tbProdutos` (`cod_produto`, `qtde`, `cod_status`), then sets the defect's status from those
    ''' rows. On success `codigo` returns the status written, 4 or 6.
    ''' </summary>
    Public Function frmDefeitoIncluir_Efetivar(wn_registro As Integer, wn_codigodefeito As Integer, ByVal tbProdutos As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("codigo") = 0
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        Dim sqDelItens As New SqlClient.SqlCommand
        sqDelItens.Connection = cn
        sqDelItens.CommandText = "delete from defeito_item where cod_defeito=@pcod_defeito"
        sqDelItens.Parameters.Add("pcod_defeito", SqlDbType.Int)

        Dim sqI As New SqlClient.SqlCommand      ' insert produtos do defeito
        sqI.Connection = cn
        sqI.CommandText = "insert into defeito_item (cod_defeito,cod_produto,qtde,cod_status) values (@pcod_defeito,@pcod_produto,@pqtde,@pcod_status)"
        sqI.Parameters.Add("pcod_defeito", SqlDbType.Int)
        sqI.Parameters.Add("pcod_produto", SqlDbType.Int)
        sqI.Parameters.Add("pqtde", SqlDbType.Int)
        sqI.Parameters.Add("pcod_status", SqlDbType.Int)

        Dim sqStatusDefeito As New SqlClient.SqlCommand
        sqStatusDefeito.Connection = cn
        sqStatusDefeito.CommandText = "update defeito set cod_status=@pcod_status where codigo=@pcodigo"
        sqStatusDefeito.Parameters.Add("pcod_status", SqlDbType.Int)
        sqStatusDefeito.Parameters.Add("pcodigo", SqlDbType.Int)
        ' The defect key never changes inside this call, so the key parameters of the status and
        ' sum commands are fixed before the transaction starts.
        sqStatusDefeito.Parameters("pcodigo").Value = wn_codigodefeito

        Dim sqAGRUPAMENTOS_JSON As New SqlClient.SqlCommand
        sqAGRUPAMENTOS_JSON.Connection = cn
        sqAGRUPAMENTOS_JSON.CommandText = "select isnull(sum(qtde),0) as qtd from defeito_item where cod_status=4 and cod_defeito=@pcod_defeito"
        sqAGRUPAMENTOS_JSON.Parameters.Add("pcod_defeito", SqlDbType.Int)
        sqAGRUPAMENTOS_JSON.Parameters("pcod_defeito").Value = wn_codigodefeito

        Dim sqQdeItensDefeito As New SqlClient.SqlCommand
        sqQdeItensDefeito.Connection = cn
        sqQdeItensDefeito.CommandText = "select isnull(sum(qtde),0) as qtd from defeito_item where cod_defeito=@pcod_defeito"
        sqQdeItensDefeito.Parameters.Add("pcod_defeito", SqlDbType.Int)
        sqQdeItensDefeito.Parameters("pcod_defeito").Value = wn_codigodefeito

        Dim vn_iTbprodutos As Integer
        Dim tz As SqlTransaction
        Dim vn_statusdefeito As Integer
        Dim vn_qtdeAgr As Integer
        Dim vn_qtdeDefeito As Integer

        Try
            Rotinas.abrir_cnSQL(cn)
            tz = cn.BeginTransaction
            sqDelItens.Transaction = tz
            sqI.Transaction = tz
            sqStatusDefeito.Transaction = tz
            sqAGRUPAMENTOS_JSON.Transaction = tz
            sqQdeItensDefeito.Transaction = tz
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("codigo") = 0
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        Try
            ' Delete first so the inserts that follow form the complete new item set for the
            ' defect.
            sqDelItens.Parameters("pcod_defeito").Value = wn_codigodefeito
            sqDelItens.ExecuteNonQuery()


            For vn_iTbprodutos = 0 To tbProdutos.Rows.Count - 1
                With tbProdutos.Rows(vn_iTbprodutos)
                    If .Item("qtde") <> 0 Then      'gravar somente valores diferentes de zero
                        sqI.Parameters("pcod_defeito").Value = wn_codigodefeito
                        sqI.Parameters("pcod_produto").Value = .Item("cod_produto")
                        sqI.Parameters("pqtde").Value = .Item("qtde")
                        ' Each item's status is taken from the caller, so items already grouped
                        ' must be sent back with status 4 or they lose it; the sums below depend
                        ' on this.
                        sqI.Parameters("pcod_status").Value = .Item("cod_status")
                        sqI.ExecuteNonQuery()
                    End If
                End With
            Next

            ' Example: items of 5 at status 4 and 3 at another status give 5 against 8, so status
            ' 6. An empty or all-zero `tbProdutos` leaves no items, both sums are 0, and the
            ' defect gets status 4.
            vn_qtdeAgr = sqAGRUPAMENTOS_JSON.ExecuteScalar()
            vn_qtdeDefeito = sqQdeItensDefeito.ExecuteScalar()
            If vn_qtdeAgr = vn_qtdeDefeito Then         ' todos itens agrupados - defeito inativado
                vn_statusdefeito = 4
                sqStatusDefeito.Parameters("pcod_status").Value = 4                      ' defeito agrupado - desativado
            Else
                vn_statusdefeito = 6
                sqStatusDefeito.Parameters("pcod_status").Value = 6                    ' verde - tem defeito (ativos) //  AMARELO - PARCIALMENTE INATIVO // vermelho - inativo
            End If
            sqStatusDefeito.ExecuteNonQuery()

            tz.Commit()
            Rotinas.fechar_cn(cn)
            ' `codigo` carries the status just written so the caller can show it without another
            ' query.
            tb.Rows(0)("codigo") = vn_statusdefeito
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tz.Rollback()
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("codigo") = 0
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch exr As Exception
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("codigo") = 0
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try
        Return tb
    End Function

End Module
