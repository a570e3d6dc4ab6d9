' Saves a brand and queues the change for every active store, and separately sets each brand's
' default supplier from the supplier-brand link table. Each function builds its commands first,
' then opens the connection and starts one transaction that all of its commands join, so any
' failure after that point undoes every write. Each function returns a one-row result table: vf is
' True only after a commit, and mensagem holds the error text otherwise. If the connection cannot
' be opened, the function returns before any data is read. If the rollback itself throws, a
' generic communication message is returned instead.
Imports System.Data.SqlClient

Partial Module WebServiceLocal

    Public Function frmMarcasManutencao_IU(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_cnpj As String, ByVal wn_codfornecedor As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        Dim sqla As SqlDataAdapter
        Dim sqlcmdInsert As SqlClient.SqlCommand
        Dim sqlcmdUpdate As SqlClient.SqlCommand
        Dim sqlcmdMarcaAtualiza As SqlClient.SqlCommand
        Dim sqlcmdAtualizaLojaAlteracao As SqlClient.SqlCommand
        Dim sqlcmdbuscarloja As SqlClient.SqlCommand
        Dim tb_marca As New dsRetornoWeb.retornoDataTable
        Dim tb2 As New DataTable
        Dim trans As SqlClient.SqlTransaction
        Dim operacao As String
        Dim nCodigo As Integer

        cn.ConnectionString = string_conexao(wn_registro)

        ' The single result row starts as a failure, so any path that doesn't reach the commit
        ' reports vf False.
        tb_marca.Rows.Add()
        tb_marca.Rows(0)!mensagem = ""
        tb_marca.Rows(0)!vf = False
        sqlcmdInsert = New SqlClient.SqlCommand
        sqlcmdInsert.Connection = cn
        sqlcmdInsert.CommandText = "insert into marca (descricao,cnpj,cod_fornecedorpadrao) values (@pdescricao,@pcnpj,@pcod_fornecedorpadrao); select cast(scope_identity() as int)"
        sqlcmdInsert.Parameters.Add("pdescricao", SqlDbType.VarChar)
        sqlcmdInsert.Parameters.Add("pcnpj", SqlDbType.VarChar)
        sqlcmdInsert.Parameters.Add("pcod_fornecedorpadrao", SqlDbType.Int)
        sqlcmdInsert.Parameters("pdescricao").Value = wc_descricao
        sqlcmdInsert.Parameters("pcnpj").Value = wc_cnpj
        ' A supplier code of 0 is stored as NULL. For example, 0 gives cod_fornecedorpadrao NULL
        ' and 12 gives 12. The update command uses the same rule.
        sqlcmdInsert.Parameters("pcod_fornecedorpadrao").Value = IIf(wn_codfornecedor = 0, DBNull.Value, wn_codfornecedor)
        sqlcmdUpdate = New SqlClient.SqlCommand
        sqlcmdUpdate.Connection = cn
        sqlcmdUpdate.CommandText = "update marca set descricao=@pdescricao,cnpj=@pcnpj,cod_fornecedorpadrao=@pcod_fornecedorpadrao where codigo=@pcodigo"
        sqlcmdUpdate.Parameters.Add("pdescricao", SqlDbType.VarChar)
        sqlcmdUpdate.Parameters.Add("pcnpj", SqlDbType.VarChar)
        sqlcmdUpdate.Parameters.Add("pcod_fornecedorpadrao", SqlDbType.Int)
        sqlcmdUpdate.Parameters.Add("pcodigo", SqlDbType.Int)
        sqlcmdUpdate.Parameters("pdescricao").Value = wc_descricao
        sqlcmdUpdate.Parameters("pcnpj").Value = wc_cnpj
        sqlcmdUpdate.Parameters("pcod_fornecedorpadrao").Value = IIf(wn_codfornecedor = 0, DBNull.Value, wn_codfornecedor)
        sqlcmdUpdate.Parameters("pcodigo").Value = wn_codigo
        sqlcmdMarcaAtualiza = New SqlClient.SqlCommand
        sqlcmdMarcaAtualiza.Connection = cn
        ' These parameters get new values for each store inside the loop, so one command serves
        ' every store.
        sqlcmdMarcaAtualiza.CommandText = "insert into marca_atualiza (loja,cod_marca,operacao) values (@ploja,@pcodigo,@poperacao)"
        sqlcmdMarcaAtualiza.Parameters.Add("ploja", SqlDbType.Int)
        sqlcmdMarcaAtualiza.Parameters.Add("pcodigo", SqlDbType.Int)
        sqlcmdMarcaAtualiza.Parameters.Add("poperacao", SqlDbType.VarChar)
        sqlcmdAtualizaLojaAlteracao = New SqlClient.SqlCommand
        sqlcmdAtualizaLojaAlteracao.Connection = cn
        sqlcmdAtualizaLojaAlteracao.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        sqlcmdAtualizaLojaAlteracao.Parameters.Add("pcodigo", SqlDbType.Int)
        sqlcmdbuscarloja = New SqlClient.SqlCommand
        sqlcmdbuscarloja.Connection = cn
        sqlcmdbuscarloja.CommandText = "select codigo from loja where ativo=1"

        Try
            abrir_cnSQL(cn)
            ' Every command must be given the transaction before it runs. A command on a
            ' connection with a pending local transaction throws if its Transaction property is
            ' unset.
            trans = cn.BeginTransaction
            sqlcmdInsert.Transaction = trans
            sqlcmdUpdate.Transaction = trans
            sqlcmdMarcaAtualiza.Transaction = trans
            sqlcmdAtualizaLojaAlteracao.Transaction = trans
            sqlcmdbuscarloja.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            tb_marca.Rows(0)!mensagem = "Não foi possível conexão com o Banco de Dados."
            tb_marca.Rows(0)!vf = False
            frmMarcasManutencao_IU = tb_marca
            Exit Function
        End Try

        Try
            sqla = New SqlClient.SqlDataAdapter(sqlcmdbuscarloja)
            ' The active-store list is read inside the transaction before the brand is written.
            ' The adapter uses the connection that is already open.
            sqla.Fill(tb2)

            If wn_codigo = 0 Then
                operacao = "I"
                ' Reads back the codigo generated by this insert in the same batch and uses it as the
                ' new brand's code for the queue rows.
                nCodigo = CInt(sqlcmdInsert.ExecuteScalar)
            Else
                ' The affected-row count is not checked, so U rows are still queued when no brand
                ' has this code.
                sqlcmdUpdate.ExecuteNonQuery()
                operacao = "U"
                nCodigo = wn_codigo
            End If
            ' With no active store the loop body never runs, and the brand is still saved and
            ' committed.
            For i = 0 To tb2.Rows.Count - 1 Step 1
                With tb2.Rows(i)
                    sqlcmdMarcaAtualiza.Parameters("ploja").Value = .Item("codigo")
                    sqlcmdMarcaAtualiza.Parameters("pcodigo").Value = nCodigo
                    sqlcmdMarcaAtualiza.Parameters("poperacao").Value = operacao
                    sqlcmdMarcaAtualiza.ExecuteNonQuery()
                    sqlcmdAtualizaLojaAlteracao.Parameters("pcodigo").Value = .Item("codigo")
                    sqlcmdAtualizaLojaAlteracao.ExecuteNonQuery()
                End With
            Next i
            ' The commit comes only after every store has been queued and counted. The brand
            ' write, queue rows and counter increments therefore persist together or not at all.
            trans.Commit()
            fechar_cn(cn)
            tb_marca.Rows(0)!mensagem = ""
            tb_marca.Rows(0)!vf = True
        Catch ex As Exception
            Try
                ' Rollback can itself throw, for example when the connection has dropped. The
                ' inner catch covers that and still closes the connection.
                trans.Rollback()
                fechar_cn(cn)
                ' The exception text is passed through mensagem_erro_comum together with the
                ' connection index, and its result is shown to the caller.
                tb_marca.Rows(0)!mensagem = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb_marca.Rows(0)!vf = False
            Catch ex2 As Exception
                fechar_cn(cn)
                tb_marca.Rows(0)!mensagem = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_marca.Rows(0)!vf = False
            End Try
        End Try
        frmMarcasManutencao_IU = tb_marca

    End Function
    ''' <summary>
    ''' Copies each fornecedor_marca row's cod_fornecedor into cod_fornecedorpadrao of the brand
    ''' named by cod_marca, all in one transaction. If one brand appears in several rows, each
    ''' update overwrites the last. For example, brand 5 linked to suppliers 10 and then 20 ends
    ''' with 20. The query has no ORDER BY, so the winning row is not fixed.
    ''' </summary>
    Public Function FrmMarcasRelacionarAutomatico(ByVal wn_registro As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        Dim sqla As SqlDataAdapter
        Dim sqlfornecedormarca As SqlClient.SqlCommand
        Dim sqlMarcaUpdate As SqlClient.SqlCommand
        Dim tb_marca As New dsRetornoWeb.retornoDataTable
        Dim tb_fornecedormarca As New DataTable("fornecedor_marca")
        Dim trans As SqlClient.SqlTransaction

        cn.ConnectionString = string_conexao(wn_registro)

        tb_marca.Rows.Add()
        tb_marca.Rows(0)!mensagem = ""
        tb_marca.Rows(0)!vf = False
        sqlfornecedormarca = New SqlClient.SqlCommand
        sqlfornecedormarca.Connection = cn
        sqlfornecedormarca.CommandText = "select * from fornecedor_marca"
        sqlMarcaUpdate = New SqlClient.SqlCommand
        sqlMarcaUpdate.Connection = cn
        ' Brands with no row in fornecedor_marca are not touched and keep their current default
        ' supplier.
        sqlMarcaUpdate.CommandText = "update marca set cod_fornecedorpadrao=@pcod_fornecedorpadrao where codigo=@pcodigo"
        sqlMarcaUpdate.Parameters.Add("pcod_fornecedorpadrao", SqlDbType.Int)
        sqlMarcaUpdate.Parameters.Add("pcodigo", SqlDbType.Int)

        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            sqlfornecedormarca.Transaction = trans
            sqlMarcaUpdate.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            tb_marca.Rows(0)!mensagem = "Não foi possível conexão com o Banco de Dados."
            tb_marca.Rows(0)!vf = False
            FrmMarcasRelacionarAutomatico = tb_marca
            Exit Function
        End Try

        Try
            sqla = New SqlClient.SqlDataAdapter(sqlfornecedormarca)
            ' All link rows are loaded into memory before the first update, so the updates never
            ' overlap an open reader on the same connection.
            sqla.Fill(tb_fornecedormarca)
            For i = 0 To tb_fornecedormarca.Rows.Count - 1 Step 1
                With tb_fornecedormarca.Rows(i)
                    sqlMarcaUpdate.Parameters("pcod_fornecedorpadrao").Value = .Item("cod_fornecedor")
                    sqlMarcaUpdate.Parameters("pcodigo").Value = .Item("cod_marca")
                    sqlMarcaUpdate.ExecuteNonQuery()
                End With
            Next i
            ' The commit is reached only if every update succeeded. One failing row rolls back all
            ' the assignments made before it.
            trans.Commit()
            fechar_cn(cn)
            tb_marca.Rows(0)!mensagem = ""
            tb_marca.Rows(0)!vf = True
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                tb_marca.Rows(0)!mensagem = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb_marca.Rows(0)!vf = False
            Catch ex2 As Exception
                fechar_cn(cn)
                tb_marca.Rows(0)!mensagem = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_marca.Rows(0)!vf = False
            End Try
        End Try
        ' The same one-row result table is returned on every path that gets past the connection
        ' step, whether the work succeeded or failed.
        FrmMarcasRelacionarAutomatico = tb_marca

    End Function

End Module
