' Records stock and document changes for defect returns and defect groups. Each public function
' opens its own connection from string_conexao, starts one transaction and binds every prepared
' command to it. It then runs its statements in a fixed order and commits, so either every change
' lands or none does. The result is a one-row table with codigo, mensagem and vf. On success vf is
' True and codigo carries the new status or group code. On failure vf is False, codigo is 0 and
' mensagem holds either a fixed text or the output of mensagem_erro_comum.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Net.Http

Partial Module WebServiceLocal

    ''' <summary>
    ''' Puts wn_qtddevolvida units of a product back into a store's stock, logs the movement, takes
    ''' the same amount off the defect item, and then sets the defect header's status. On success
    ''' codigo is the status written, 4 or 6. The connection string is chosen by wn_registro.
    ''' </summary>
    Public Function frmDefeitoDevolverLoja(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer, ByVal wn_codigoitem As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigoproduto As Integer, ByVal wn_codigomodelo As Integer, ByVal wn_qtddevolvida As Integer) As DataTable
        Dim wc_cn As New SqlConnection
        wc_cn.ConnectionString = string_conexao(wn_registro)

        ' Starts as a failure row (0, empty text, False), so any path that returns early without
        ' setting fields still reports vf = False.
        Dim wc_retorno As New dsRetornoWeb.retornoDataTable
        wc_retorno.Rows.Add()
        wc_retorno.Rows(0)("codigo") = 0
        wc_retorno.Rows(0)("mensagem") = ""
        wc_retorno.Rows(0)("vf") = False

        ' Finds the stock row for a store and product pair. Only the first row read is used if
        ' several match.
        Dim wc_cmdEstoque As New SqlCommand
        wc_cmdEstoque.Connection = wc_cn
        wc_cmdEstoque.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
        wc_cmdEstoque.Parameters.Add("pcod_loja", System.Data.SqlDbType.Int)
        wc_cmdEstoque.Parameters.Add("pcod_produto", System.Data.SqlDbType.Int)

        ' Runs only when no stock row exists yet. The new row starts at the returned quantity, and
        ' this is the only place cod_modelo is written to estoque.
        Dim wc_cmdEstoqueIncluir As New SqlCommand
        wc_cmdEstoqueIncluir.Connection = wc_cn
        wc_cmdEstoqueIncluir.CommandText = "insert into estoque (cod_loja,cod_produto,cod_modelo,qtde) values (@pcod_loja,@pcod_produto,@pcod_modelo,@pqtde)"
        wc_cmdEstoqueIncluir.Parameters.Add("pcod_loja", System.Data.SqlDbType.Int)
        wc_cmdEstoqueIncluir.Parameters.Add("pcod_produto", System.Data.SqlDbType.Int)
        wc_cmdEstoqueIncluir.Parameters.Add("pcod_modelo", System.Data.SqlDbType.Int)
        wc_cmdEstoqueIncluir.Parameters.Add("pqtde", System.Data.SqlDbType.Int)

        ' Adds to an existing stock row by its key. Incrementing in SQL keeps the sum correct
        ' against the current stored value rather than one read earlier.
        Dim wc_cmdEstoqueAtualizar As New SqlCommand
        wc_cmdEstoqueAtualizar.Connection = wc_cn
        wc_cmdEstoqueAtualizar.CommandText = "update estoque set qtde=qtde+@pqtde where codigo=@pcodigo"
        wc_cmdEstoqueAtualizar.Parameters.Add("pqtde", System.Data.SqlDbType.Int)
        wc_cmdEstoqueAtualizar.Parameters.Add("pcodigo", System.Data.SqlDbType.Int)

        ' Ledger entry for the stock movement. It is written on both the insert and update paths,
        ' with cod_relacao linking it back to the defect.
        Dim wc_cmdEstoqueCC As New SqlCommand
        wc_cmdEstoqueCC.Connection = wc_cn
        wc_cmdEstoqueCC.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values (@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        wc_cmdEstoqueCC.Parameters.Add("pdtmovimento", System.Data.SqlDbType.SmallDateTime)
        wc_cmdEstoqueCC.Parameters.Add("pcod_loja", System.Data.SqlDbType.Int)
        wc_cmdEstoqueCC.Parameters.Add("pcod_produto", System.Data.SqlDbType.Int)
        wc_cmdEstoqueCC.Parameters.Add("pcod_modelo", System.Data.SqlDbType.Int)
        wc_cmdEstoqueCC.Parameters.Add("pcod_tipo", System.Data.SqlDbType.Int)
        wc_cmdEstoqueCC.Parameters.Add("pqtde", System.Data.SqlDbType.Int)
        wc_cmdEstoqueCC.Parameters.Add("pcod_relacao", System.Data.SqlDbType.Int)

        ' Subtracts, so the item's qtde is what still remains after each return. It is not a
        ' running total of what has been returned.
        Dim wc_cmdItem As New SqlCommand
        wc_cmdItem.Connection = wc_cn
        wc_cmdItem.CommandText = "update defeito_item set qtde=qtde-@pqtde where codigo=@pcodigo"
        wc_cmdItem.Parameters.Add("pqtde", System.Data.SqlDbType.Int)
        wc_cmdItem.Parameters.Add("pcodigo", System.Data.SqlDbType.Int)

        Dim wc_cmdCabec As New SqlCommand
        wc_cmdCabec.Connection = wc_cn
        wc_cmdCabec.CommandText = "update defeito set cod_status=@pcod_status where codigo=@pcodigo"
        wc_cmdCabec.Parameters.Add("pcod_status", System.Data.SqlDbType.Int)
        wc_cmdCabec.Parameters.Add("pcodigo", System.Data.SqlDbType.Int)

        ' Sums qtde over the defect's items whose cod_status is 4. ISNULL makes the result 0 when
        ' no such items exist, instead of NULL.
        Dim wc_cmdItemDevolvidoAntes As New SqlCommand
        wc_cmdItemDevolvidoAntes.Connection = wc_cn
        wc_cmdItemDevolvidoAntes.CommandText = "select isnull(sum(qtde),0) as qtd from defeito_item where cod_status=4 and cod_defeito=@pcod_defeito"
        wc_cmdItemDevolvidoAntes.Parameters.Add("pcod_defeito", System.Data.SqlDbType.Int)

        ' Sums qtde over all items of the defect, with the same ISNULL default of 0.
        Dim wc_cmdItemDevolvidoTotal As New SqlCommand
        wc_cmdItemDevolvidoTotal.Connection = wc_cn
        wc_cmdItemDevolvidoTotal.CommandText = "select isnull(sum(qtde),0) as qtd from defeito_item where cod_defeito=@pcod_defeito"
        wc_cmdItemDevolvidoTotal.Parameters.Add("pcod_defeito", System.Data.SqlDbType.Int)

        Dim wc_tran As SqlTransaction
        Try
            ' Opening the connection and beginning the transaction share one Try, so a failure in
            ' either returns the connection error before any statement runs.
            Call abrir_cnSQL(wc_cn)
            wc_tran = wc_cn.BeginTransaction
            wc_cmdEstoque.Transaction = wc_tran
            wc_cmdEstoqueIncluir.Transaction = wc_tran
            wc_cmdEstoqueAtualizar.Transaction = wc_tran
            wc_cmdEstoqueCC.Transaction = wc_tran
            wc_cmdItem.Transaction = wc_tran
            wc_cmdCabec.Transaction = wc_tran
            wc_cmdItemDevolvidoAntes.Transaction = wc_tran
            wc_cmdItemDevolvidoTotal.Transaction = wc_tran
        Catch ex As Exception
            ' Closes whatever was opened and returns without touching data. wc_tran is only used
            ' after this block succeeds.
            Call fechar_cn(wc_cn)
            wc_retorno.Rows(0)("codigo") = 0
            wc_retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            wc_retorno.Rows(0)("vf") = False
            Return wc_retorno
        End Try

        Try
            Dim wn_codigoestoque As Integer = 0
            'PESQUISAR ESTOQUE
            wc_cmdEstoque.Parameters("pcod_loja").Value = wn_codigoloja
            wc_cmdEstoque.Parameters("pcod_produto").Value = wn_codigoproduto
            ' SqlClient allows one open reader per connection unless multiple active result sets
            ' are enabled. The reader is therefore closed before any other command uses wc_cn.
            Dim wc_rsEstoque = wc_cmdEstoque.ExecuteReader
            If wc_rsEstoque.Read Then
                wn_codigoestoque = wc_rsEstoque.GetInt32(0)
            End If
            wc_rsEstoque.Close()
            ' A stock code of 0 means the lookup found nothing. This relies on real stock codes
            ' never being 0.
            If wn_codigoestoque = 0 Then
                'INCLUIU NOVO ESTOQUE
                wc_cmdEstoqueIncluir.Parameters("pcod_loja").Value = wn_codigoloja
                wc_cmdEstoqueIncluir.Parameters("pcod_produto").Value = wn_codigoproduto
                wc_cmdEstoqueIncluir.Parameters("pcod_modelo").Value = wn_codigomodelo
                wc_cmdEstoqueIncluir.Parameters("pqtde").Value = wn_qtddevolvida
                wc_cmdEstoqueIncluir.ExecuteNonQuery()
            Else
                'ATUALIZAR ESTOQUE QTDE
                wc_cmdEstoqueAtualizar.Parameters("pqtde").Value = wn_qtddevolvida
                wc_cmdEstoqueAtualizar.Parameters("pcodigo").Value = wn_codigoestoque
                wc_cmdEstoqueAtualizar.ExecuteNonQuery()
            End If

            'INCLUIU MOVIMENTACAO C/C
            wc_cmdEstoqueCC.Parameters("pdtmovimento").Value = Today
            ' The movement date is Today, which has no time part. cod_tipo is fixed at 2 for this
            ' kind of movement.
            wc_cmdEstoqueCC.Parameters("pcod_loja").Value = wn_codigoloja
            wc_cmdEstoqueCC.Parameters("pcod_produto").Value = wn_codigoproduto
            wc_cmdEstoqueCC.Parameters("pcod_modelo").Value = wn_codigomodelo
            wc_cmdEstoqueCC.Parameters("pcod_tipo").Value = 2
            wc_cmdEstoqueCC.Parameters("pqtde").Value = wn_qtddevolvida
            wc_cmdEstoqueCC.Parameters("pcod_relacao").Value = wn_codigodefeito
            wc_cmdEstoqueCC.ExecuteNonQuery()

            'ATUALIZAR QUANTIDADE DEVOLVIDA NO ITEM
            wc_cmdItem.Parameters("pqtde").Value = wn_qtddevolvida
            wc_cmdItem.Parameters("pcodigo").Value = wn_codigoitem
            ' This decrement runs inside the same transaction as the two sums below, so they
            ' already see the reduced quantity.
            wc_cmdItem.ExecuteNonQuery()

            'VERIFICAR SE TODO O ITEM JA FOI DEVOLVIDO, SE SIM ATUALIZA O CABEC == 4
            wc_cmdItemDevolvidoAntes.Parameters("pcod_defeito").Value = wn_codigodefeito
            wc_cmdItemDevolvidoTotal.Parameters("pcod_defeito").Value = wn_codigodefeito
            ' ExecuteScalar returns an Object, which is converted to Integer on assignment.
            Dim wn_itemdevolvido_antes As Integer = wc_cmdItemDevolvidoAntes.ExecuteScalar
            Dim wn_itemdevolvido_total As Integer = wc_cmdItemDevolvidoTotal.ExecuteScalar
            Dim wn_status As Integer
            ' Example: items with cod_status 4 sum to 5 and all items sum to 8, so the values
            ' differ and status 6 is written. If both sums are equal, including both being 0 when
            ' the defect has no items, status 4 is written.
            If wn_itemdevolvido_antes = wn_itemdevolvido_total Then
                wn_status = 4
                wc_cmdCabec.Parameters("pcod_status").Value = 4
            Else
                wn_status = 6
                wc_cmdCabec.Parameters("pcod_status").Value = 6
            End If
            wc_cmdCabec.Parameters("pcodigo").Value = wn_codigodefeito
            wc_cmdCabec.ExecuteNonQuery()

            ' Commit comes before closing. Closing first would leave the transaction uncommitted,
            ' and SqlClient rolls it back when the connection closes.
            wc_tran.Commit()
            Call fechar_cn(wc_cn)
            wc_retorno.Rows(0)("codigo") = wn_status
            wc_retorno.Rows(0)("mensagem") = ""
            wc_retorno.Rows(0)("vf") = True
        Catch ex As Exception
            ' Rollback can itself throw, for example when the connection is already broken. The
            ' inner Catch covers that case and reports a generic connection message instead of the
            ' original error.
            Try
                ' Undoes the stock, ledger, item and header changes together, so the stock never
                ' shows a return that the defect does not.
                wc_tran.Rollback()
                Call fechar_cn(wc_cn)
                wc_retorno.Rows(0)("codigo") = 0
                wc_retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                wc_retorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(wc_cn)
                wc_retorno.Rows(0)("codigo") = 0
                wc_retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                wc_retorno.Rows(0)("vf") = False
            End Try
        End Try
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Creates a new defect group with its product lines when wc_operacao is "I". Any other value
    ''' rewrites an existing group, wn_codigodefeito, by replacing its lines. The group code is
    ''' returned in codigo.
    ''' </summary>
    Public Function frmDefeitoFornecedorIncluir_EfetivarNovo(ByVal wn_registro As Integer, ByVal wn_usuario As Integer, ByVal wn_fornecedor As Integer, ByVal wn_qtdepares As Integer, ByVal wn_codigodefeito As Integer, ByVal wc_operacao As String, ByVal tbProdutos As DataTable, ByVal wn_chavecnpjfornecedor As Integer, ByVal wn_lojaemissao As Integer) As DataTable
        Dim wc_cn As New SqlConnection
        wc_cn.ConnectionString = string_conexao(wn_registro)

        Dim wc_retorno As New dsRetornoWeb.retornoDataTable
        wc_retorno.Rows.Add()
        wc_retorno.Rows(0)("codigo") = 0
        wc_retorno.Rows(0)("mensagem") = ""
        wc_retorno.Rows(0)("vf") = False

        ' All parameter values are set here before the connection opens. The insert is prepared
        ' even on the update path, where it is never executed.
        Dim wc_cmdAgrupadoIncluir As New SqlCommand
        wc_cmdAgrupadoIncluir.Connection = wc_cn
        wc_cmdAgrupadoIncluir.CommandText = "insert into defeito_agrupado (dtemissao,usuario_emissao,cod_status,cod_fornecedor,qtde_pares,chavecnpjfornecedor,cod_lojaemissao) values (@pdtemissao,@pusuario_emissao,@pcod_status,@pcod_fornecedor,@pqtde_pares,@pchavecnpjfornecedor,@pcod_lojaemissao); select cast(scope_identity() as int)"
        wc_cmdAgrupadoIncluir.Parameters.Add("pdtemissao", System.Data.SqlDbType.Date)
        wc_cmdAgrupadoIncluir.Parameters.Add("pusuario_emissao", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoIncluir.Parameters.Add("pcod_status", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoIncluir.Parameters.Add("pcod_fornecedor", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoIncluir.Parameters.Add("pqtde_pares", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoIncluir.Parameters.Add("pchavecnpjfornecedor", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoIncluir.Parameters.Add("pcod_lojaemissao", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoIncluir.Parameters("pdtemissao").Value = Today
        wc_cmdAgrupadoIncluir.Parameters("pusuario_emissao").Value = wn_usuario
        wc_cmdAgrupadoIncluir.Parameters("pcod_status").Value = 1
        wc_cmdAgrupadoIncluir.Parameters("pcod_fornecedor").Value = wn_fornecedor
        wc_cmdAgrupadoIncluir.Parameters("pqtde_pares").Value = wn_qtdepares
        ' A key of 0 is stored as NULL rather than 0. IIf evaluates both branches and returns
        ' Object, which is fine here because both branches are plain values.
        wc_cmdAgrupadoIncluir.Parameters("pchavecnpjfornecedor").Value = IIf(wn_chavecnpjfornecedor = 0, DBNull.Value, wn_chavecnpjfornecedor)
        wc_cmdAgrupadoIncluir.Parameters("pcod_lojaemissao").Value = wn_lojaemissao

        ' The update path only changes qtde_pares and cod_lojaemissao. Supplier, issue date, user,
        ' status and the supplier key keep their stored values.
        Dim wc_cmdAgrupadoAtualizar As New SqlCommand
        wc_cmdAgrupadoAtualizar.Connection = wc_cn
        wc_cmdAgrupadoAtualizar.CommandText = "update defeito_agrupado set qtde_pares=@pqtde_pares,cod_lojaemissao=@pcod_lojaemissao where codigo=@pcodigo"
        wc_cmdAgrupadoAtualizar.Parameters.Add("pqtde_pares", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoAtualizar.Parameters.Add("pcod_lojaemissao", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoAtualizar.Parameters.Add("pcodigo", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoAtualizar.Parameters("pqtde_pares").Value = wn_qtdepares
        wc_cmdAgrupadoAtualizar.Parameters("pcod_lojaemissao").Value = wn_lojaemissao
        wc_cmdAgrupadoAtualizar.Parameters("pcodigo").Value = wn_codigodefeito

        ' Used only on the update path. The group's lines are deleted and then reinserted from
        ' tbProdutos, so the table sent in becomes the complete new list rather than a set of
        ' changes.
        Dim wc_cmdAgrupadoItemExcluir As New SqlCommand
        wc_cmdAgrupadoItemExcluir.Connection = wc_cn
        wc_cmdAgrupadoItemExcluir.CommandText = "delete from defeito_agrupado_item where cod_defeito=@pcod_defeito"
        wc_cmdAgrupadoItemExcluir.Parameters.Add("pcod_defeito", System.Data.SqlDbType.Int)

        Dim wc_cmdItemIncluir As New SqlCommand
        wc_cmdItemIncluir.Connection = wc_cn
        wc_cmdItemIncluir.CommandText = "insert into defeito_agrupado_item (cod_defeito,cod_produto,qtde) values (@pcod_defeito,@pcod_produto,@pqtde)"
        wc_cmdItemIncluir.Parameters.Add("pcod_defeito", System.Data.SqlDbType.Int)
        wc_cmdItemIncluir.Parameters.Add("pcod_produto", System.Data.SqlDbType.Int)
        wc_cmdItemIncluir.Parameters.Add("pqtde", System.Data.SqlDbType.Int)

        Dim i As Integer
        Dim wn_codigodefeitoagrupado As Integer = 0
        Dim wc_tran As SqlTransaction

        ' The connection and transaction setup mirrors frmDefeitoDevolverLoja. A failure here
        ' returns before any insert or delete.
        Try
            Call abrir_cnSQL(wc_cn)
            wc_tran = wc_cn.BeginTransaction
            wc_cmdAgrupadoIncluir.Transaction = wc_tran
            wc_cmdAgrupadoAtualizar.Transaction = wc_tran
            wc_cmdAgrupadoItemExcluir.Transaction = wc_tran
            wc_cmdItemIncluir.Transaction = wc_tran
        Catch ex As Exception
            Call fechar_cn(wc_cn)
            wc_retorno.Rows(0)("codigo") = 0
            wc_retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            wc_retorno.Rows(0)("vf") = False
            Return wc_retorno
        End Try
        Try
            ' The insert returns the code of the row it just created, inside the transaction.
            If wc_operacao = "I" Then
                wn_codigodefeitoagrupado = wc_cmdAgrupadoIncluir.ExecuteScalar()
            Else
                ' On update the given code is reused, so the line inserts below attach to the
                ' existing group.
                wn_codigodefeitoagrupado = wn_codigodefeito
                wc_cmdAgrupadoAtualizar.ExecuteNonQuery()
                ' Deleting must come before the loop. Otherwise the old lines would stay next to
                ' the reinserted ones and quantities would be counted twice.
                wc_cmdAgrupadoItemExcluir.Parameters("pcod_defeito").Value = wn_codigodefeitoagrupado
                wc_cmdAgrupadoItemExcluir.ExecuteNonQuery()
            End If
            ' One insert per row of tbProdutos. Each row must have qtde and cod_produto columns.
            For i = 0 To tbProdutos.Rows.Count - 1
                Dim linha = tbProdutos.Rows.Item(i)
                ' Rows with qtde of 0 are skipped, so they never become group lines. An empty
                ' tbProdutos leaves the group with no lines.
                If linha("qtde") <> 0 Then
                    wc_cmdItemIncluir.Parameters("pcod_defeito").Value = wn_codigodefeitoagrupado
                    wc_cmdItemIncluir.Parameters("pcod_produto").Value = linha("cod_produto")
                    wc_cmdItemIncluir.Parameters("pqtde").Value = linha("qtde")
                    wc_cmdItemIncluir.ExecuteNonQuery()
                End If
            Next
            ' The header and all lines commit together. A failure on any line rolls back the
            ' header insert as well, so no new group exists without its lines.
            wc_tran.Commit()
            Call fechar_cn(wc_cn)
            ' After an insert this is the newly created code; after an update it is
            ' wn_codigodefeito unchanged.
            wc_retorno.Rows(0)("codigo") = wn_codigodefeitoagrupado
            wc_retorno.Rows(0)("mensagem") = ""
            wc_retorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                wc_tran.Rollback()
                Call fechar_cn(wc_cn)
                wc_retorno.Rows(0)("codigo") = 0
                wc_retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                wc_retorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(wc_cn)
                wc_retorno.Rows(0)("codigo") = 0
                wc_retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                wc_retorno.Rows(0)("vf") = False
            End Try
        End Try
        Return wc_retorno
    End Function
    ''' <summary>
    ''' Splits one defect group into two. The original keeps wn_qtdfica pairs and the lines in
    ''' tbItemFica, or is deleted when wn_qtdfica is 0. A new group is built from the first row of
    ''' tbCabecNovo and the lines in tbItemNovo. The new group's code is returned in codigo.
    ''' </summary>
    Public Function frmDefeito_Desmembrar(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer, ByVal wn_qtdfica As Integer, ByVal tbItemFica As DataTable, ByVal tbItemNovo As DataTable, ByVal tbCabecNovo As DataTable) As DataTable
        Dim wc_cn As New SqlConnection
        wc_cn.ConnectionString = string_conexao(wn_registro)

        Dim wc_retorno As New dsRetornoWeb.retornoDataTable
        wc_retorno.Rows.Add()
        wc_retorno.Rows(0)("codigo") = 0
        wc_retorno.Rows(0)("mensagem") = ""
        wc_retorno.Rows(0)("vf") = False

        ' These parameters read tbCabecNovo.Rows(0) before any Try block. An empty tbCabecNovo, or
        ' a missing column, throws to the caller instead of producing a failure row.
        Dim wc_cmdAgrupadoIncluir As New SqlCommand
        wc_cmdAgrupadoIncluir.Connection = wc_cn
        wc_cmdAgrupadoIncluir.CommandText = "insert into defeito_agrupado (dtemissao,usuario_emissao,cod_status,cod_fornecedor,qtde_pares,chavecnpjfornecedor,cod_lojaemissao) values (@pdtemissao,@pusuario_emissao,@pcod_status,@pcod_fornecedor,@pqtde_pares,@pchavecnpjfornecedor,@pcod_lojaemissao); select cast(scope_identity() as int)"
        wc_cmdAgrupadoIncluir.Parameters.Add("pdtemissao", System.Data.SqlDbType.Date)
        wc_cmdAgrupadoIncluir.Parameters.Add("pusuario_emissao", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoIncluir.Parameters.Add("pcod_status", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoIncluir.Parameters.Add("pcod_fornecedor", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoIncluir.Parameters.Add("pqtde_pares", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoIncluir.Parameters.Add("pchavecnpjfornecedor", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoIncluir.Parameters.Add("pcod_lojaemissao", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoIncluir.Parameters("pdtemissao").Value = Today
        wc_cmdAgrupadoIncluir.Parameters("pusuario_emissao").Value = tbCabecNovo.Rows(0)("cod_usuario")
        wc_cmdAgrupadoIncluir.Parameters("pcod_status").Value = 1
        wc_cmdAgrupadoIncluir.Parameters("pcod_fornecedor").Value = tbCabecNovo.Rows(0)("cod_fornecedor")
        wc_cmdAgrupadoIncluir.Parameters("pqtde_pares").Value = tbCabecNovo.Rows(0)("qtde_pares")
        ' Same rule as on create: a supplier key equal to 0 is stored as NULL.
        wc_cmdAgrupadoIncluir.Parameters("pchavecnpjfornecedor").Value = IIf(tbCabecNovo.Rows(0)("chavecnpjfornecedor") = 0, DBNull.Value, tbCabecNovo.Rows(0)("chavecnpjfornecedor"))
        wc_cmdAgrupadoIncluir.Parameters("pcod_lojaemissao").Value = tbCabecNovo.Rows(0)("cod_lojaemissao")

        ' Only qtde_pares changes on the original. Its supplier, store and status stay as they
        ' were.
        Dim wc_cmdAgrupadoAtualizar As New SqlCommand
        wc_cmdAgrupadoAtualizar.Connection = wc_cn
        wc_cmdAgrupadoAtualizar.CommandText = "update defeito_agrupado set qtde_pares=@pqtde_pares where codigo=@pcodigo"
        wc_cmdAgrupadoAtualizar.Parameters.Add("pqtde_pares", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoAtualizar.Parameters.Add("pcodigo", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoAtualizar.Parameters("pqtde_pares").Value = wn_qtdfica
        wc_cmdAgrupadoAtualizar.Parameters("pcodigo").Value = wn_codigodefeito

        ' Used when nothing stays in the original, so the emptied header is removed rather than
        ' left with zero pairs.
        Dim wc_cmdAgrupadoExcluir As New SqlCommand
        wc_cmdAgrupadoExcluir.Connection = wc_cn
        wc_cmdAgrupadoExcluir.CommandText = "delete from defeito_agrupado where codigo=@pcodigo"
        wc_cmdAgrupadoExcluir.Parameters.Add("pcodigo", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoExcluir.Parameters("pcodigo").Value = wn_codigodefeito

        ' All of the original's lines are deleted first, whichever branch follows. The lines that
        ' stay are then reinserted from tbItemFica.
        Dim wc_cmdAgrupadoItemExcluir As New SqlCommand
        wc_cmdAgrupadoItemExcluir.Connection = wc_cn
        wc_cmdAgrupadoItemExcluir.CommandText = "delete from defeito_agrupado_item where cod_defeito=@pcod_defeito"
        wc_cmdAgrupadoItemExcluir.Parameters.Add("pcod_defeito", System.Data.SqlDbType.Int)
        wc_cmdAgrupadoItemExcluir.Parameters("pcod_defeito").Value = wn_codigodefeito

        Dim wc_cmdItemIncluir As New SqlCommand
        wc_cmdItemIncluir.Connection = wc_cn
        wc_cmdItemIncluir.CommandText = "insert into defeito_agrupado_item (cod_defeito,cod_produto,qtde) values (@pcod_defeito,@pcod_produto,@pqtde)"
        wc_cmdItemIncluir.Parameters.Add("pcod_defeito", System.Data.SqlDbType.Int)
        wc_cmdItemIncluir.Parameters.Add("pcod_produto", System.Data.SqlDbType.Int)
        wc_cmdItemIncluir.Parameters.Add("pqtde", System.Data.SqlDbType.Int)

        Dim i As Integer
        Dim wn_codigodefeitoagrupado As Integer = 0
        Dim wc_tran As SqlTransaction

        ' The setup step matches the other two functions: one transaction covers the delete, the
        ' update, and both sets of inserts.
        Try
            Call abrir_cnSQL(wc_cn)
            wc_tran = wc_cn.BeginTransaction
            wc_cmdAgrupadoIncluir.Transaction = wc_tran
            wc_cmdAgrupadoAtualizar.Transaction = wc_tran
            wc_cmdAgrupadoExcluir.Transaction = wc_tran
            wc_cmdAgrupadoItemExcluir.Transaction = wc_tran
            wc_cmdItemIncluir.Transaction = wc_tran
        Catch ex As Exception
            Call fechar_cn(wc_cn)
            wc_retorno.Rows(0)("codigo") = 0
            wc_retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            wc_retorno.Rows(0)("vf") = False
            Return wc_retorno
        End Try
        Try
            ' The lines are deleted before the header. When the header is then deleted, no lines
            ' still point at it within the transaction.
            wc_cmdAgrupadoItemExcluir.ExecuteNonQuery()
            ' Example: a group of 10 pairs split with wn_qtdfica = 4 keeps 4 pairs and the
            ' tbItemFica lines. With wn_qtdfica = 0 the original header is deleted and tbItemFica
            ' is never read.
            If wn_qtdfica = 0 Then
                wc_cmdAgrupadoExcluir.ExecuteNonQuery()
            Else
                wc_cmdAgrupadoAtualizar.ExecuteNonQuery()
                ' Unlike the create routine, no row is skipped for qtde 0 here. Every row sent in
                ' becomes a line.
                For i = 0 To tbItemFica.Rows.Count - 1
                    Dim linha = tbItemFica.Rows.Item(i)
                    wc_cmdItemIncluir.Parameters("pcod_defeito").Value = wn_codigodefeito
                    wc_cmdItemIncluir.Parameters("pcod_produto").Value = linha("cod_produto")
                    wc_cmdItemIncluir.Parameters("pqtde").Value = linha("qtde")
                    wc_cmdItemIncluir.ExecuteNonQuery()
                Next
            End If

            ' The new group is created after the original is updated or removed. Its code is returned
            ' by the insert itself, as in the create routine.
            wn_codigodefeitoagrupado = wc_cmdAgrupadoIncluir.ExecuteScalar()

            ' The new lines take the code returned by the insert above. This is why the header
            ' must be created before this loop.
            For i = 0 To tbItemNovo.Rows.Count - 1
                Dim linha = tbItemNovo.Rows.Item(i)
                wc_cmdItemIncluir.Parameters("pcod_defeito").Value = wn_codigodefeitoagrupado
                wc_cmdItemIncluir.Parameters("pcod_produto").Value = linha("cod_produto")
                wc_cmdItemIncluir.Parameters("pqtde").Value = linha("qtde")
                wc_cmdItemIncluir.ExecuteNonQuery()
            Next

            ' One commit covers both groups, so a failure midway leaves the original group exactly
            ' as it was.
            wc_tran.Commit()
            Call fechar_cn(wc_cn)
            ' The caller receives the new group's code. The original keeps its code,
            ' wn_codigodefeito, if it still exists.
            wc_retorno.Rows(0)("codigo") = wn_codigodefeitoagrupado
            wc_retorno.Rows(0)("mensagem") = ""
            wc_retorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' Rolling back restores the original's header and lines, including when it had
                ' been deleted, and drops the partly built new group.
                wc_tran.Rollback()
                Call fechar_cn(wc_cn)
                wc_retorno.Rows(0)("codigo") = 0
                wc_retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                wc_retorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(wc_cn)
                wc_retorno.Rows(0)("codigo") = 0
                wc_retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                wc_retorno.Rows(0)("vf") = False
            End Try
        End Try
        Return wc_retorno
    End Function

End Module
