''' <summary>
''' Deletes a model-colour, or a set of products, inside one SQL Server transaction and queues a 'D'
''' record per store in the produto_atualiza and modelo_cor_atualiza tables for each deletion. Both
''' functions build parameterised commands on one connection, open it with abrir_cnSQL and bind
''' every command to the same transaction. They then run the deletes and logging inserts and commit
''' only if all succeed. Each returns a one-row dsRetornoWeb.retornoDataTable whose vf is True only
''' after a successful commit, with mensagem carrying error text otherwise. The products, stores and
''' model-colours arrive as DataTables read through a codigo column.
''' </summary>
Module WebServiceLocal

    ''' <summary>
    ''' Deletes every product in tbProdutos, the price history of model-colour wn_codigo and the
    ''' model-colour row itself, logging each deletion once per store in tblojas.
    ''' </summary>
    Public Function frmModelos_excluir_modelocor(wn_registro As Integer, wn_codigo As Integer, tbProdutos As DataTable, tblojas As DataTable) As DataTable

        Dim cn As New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        ' The result row starts as a failure; only the commit path near the end sets vf to True.
        Dim dtRetorno As New dsRetornoWeb.retornoDataTable
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0)("mensagem") = ""
        dtRetorno.Rows(0)("vf") = False

        ' cm and cmevolucao get their parameter value here because they run once; the other
        ' commands are reused inside loops and receive values per iteration.
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "delete from modelo_cor where codigo=@pcodigo"
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pcodigo").Value = wn_codigo

        Dim cm_exclui_produto As New SqlClient.SqlCommand
        cm_exclui_produto.Connection = cn
        cm_exclui_produto.CommandText = "delete from produto where codigo=@pcodigo"
        cm_exclui_produto.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmmcatt As New SqlClient.SqlCommand
        cmmcatt.Connection = cn
        cmmcatt.CommandText = "insert into modelo_cor_atualiza (loja,cod_modelo_cor,operacao) values (@ploja,@pcod_modelo_cor,@poperacao)"
        cmmcatt.Parameters.Add("ploja", SqlDbType.Int)
        cmmcatt.Parameters.Add("pcod_modelo_cor", SqlDbType.Int)
        cmmcatt.Parameters.Add("poperacao", SqlDbType.VarChar)

        Dim cmpatt As New SqlClient.SqlCommand
        cmpatt.Connection = cn
        cmpatt.CommandText = "insert into produto_atualiza (loja,cod_produto,operacao) values (@ploja,@pcod_produto,@poperacao)"
        cmpatt.Parameters.Add("ploja", SqlDbType.Int)
        cmpatt.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmpatt.Parameters.Add("poperacao", SqlDbType.VarChar)

        Dim cmloja As New SqlClient.SqlCommand
        cmloja.Connection = cn
        ' Runs once for every logged row, so a store's comunica rises by the number of change
        ' records queued for it in this call.
        cmloja.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmloja.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmevolucao As New SqlClient.SqlCommand
        cmevolucao.Connection = cn
        cmevolucao.CommandText = "delete from evolucaopreco where cod_modelocor=@pcodigo"
        cmevolucao.Parameters.Add("pcodigo", SqlDbType.Int)
        cmevolucao.Parameters("pcodigo").Value = wn_codigo

        Dim i As Integer
        Dim j As Integer
        Dim tp As SqlClient.SqlTransaction

        ' Opening and BeginTransaction are guarded on their own, so a connection failure returns
        ' the fixed connection message without attempting a rollback.
        Try
            abrir_cnSQL(cn)

            ' Every command is bound to tp, because SqlClient refuses to execute a command without
            ' the pending local transaction on its connection.
            tp = cn.BeginTransaction

            cm.Transaction = tp

            cm_exclui_produto.Transaction = tp

            cmmcatt.Transaction = tp
            cmpatt.Transaction = tp

            cmloja.Transaction = tp

            cmevolucao.Transaction = tp

        Catch ex As Exception
            fechar_cn(cn)
            dtRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRetorno.Rows(0)("vf") = False
            frmModelos_excluir_modelocor = dtRetorno
            Exit Function
        End Try

        Try

            Dim dr As DataRow
            Dim dw As DataRow

            ' For 3 products and 2 stores, this loop runs 3 product deletes, 6 produto_atualiza
            ' inserts and 6 comunica increments.
            For i = 0 To tbProdutos.Rows.Count - 1
                dr = tbProdutos.Rows(i)

                cm_exclui_produto.Parameters("pcodigo").Value = dr("codigo")
                cm_exclui_produto.ExecuteNonQuery()

                For j = 0 To tblojas.Rows.Count - 1
                    dw = tblojas.Rows(j)

                    cmpatt.Parameters("ploja").Value = dw("codigo")
                    ' This is the same value as dr("codigo"), read again through the table index.
                    cmpatt.Parameters("pcod_produto").Value = tbProdutos.Rows(i)("codigo")
                    cmpatt.Parameters("poperacao").Value = "D"
                    cmpatt.ExecuteNonQuery()

                    cmloja.Parameters("pcodigo").Value = dw("codigo")
                    cmloja.ExecuteNonQuery()

                    dw = Nothing
                Next

                dr = Nothing
            Next

            ' Price history and then the model-colour row are deleted after the product loop; with
            ' an empty tbProdutos the model-colour is still deleted.
            cmevolucao.ExecuteNonQuery()
            cm.ExecuteNonQuery()

            ' Queues one model-colour 'D' record per store and increments comunica again, so in
            ' the 3-product, 2-store example each store's counter rises by 4.
            For j = 0 To tblojas.Rows.Count - 1
                dw = tblojas.Rows(j)

                cmmcatt.Parameters("ploja").Value = dw("codigo")
                cmmcatt.Parameters("pcod_modelo_cor").Value = wn_codigo
                cmmcatt.Parameters("poperacao").Value = "D"
                cmmcatt.ExecuteNonQuery()

                cmloja.Parameters("pcodigo").Value = dw("codigo")
                cmloja.ExecuteNonQuery()

                dw = Nothing
            Next

            ' All deletes and log rows become visible together at commit; an exception anywhere
            ' before this line leaves none of them applied.
            tp.Commit()
            fechar_cn(cn)
            dtRetorno.Rows(0)("mensagem") = ""
            dtRetorno.Rows(0)("vf") = True

        Catch ex As Exception
            Try
                ' If Rollback or mensagem_erro_comum throws, the inner catch replaces the message
                ' with the generic communication text.
                tp.Rollback()
                fechar_cn(cn)
                dtRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dtRetorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                dtRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRetorno.Rows(0)("vf") = False
            End Try
        End Try

        ' Reached on both success and batch failure; the connection-failure path has already
        ' returned.
        frmModelos_excluir_modelocor = dtRetorno

    End Function

    ''' <summary>
    ''' Deletes the products in tbProdutos with the same per-store logging as above, then checks
    ''' each model-colour in tbModeloCor and sets eanok=1 on it when the count query returns zero.
    ''' </summary>
    Public Function frmModelos_excluir_tamanho(wn_registro As Integer, tbProdutos As DataTable, tblojas As DataTable, tbModeloCor As DataTable) As DataTable

        Dim cn As New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        Dim dtRetorno As New dsRetornoWeb.retornoDataTable
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0)("mensagem") = ""
        dtRetorno.Rows(0)("vf") = False

        Dim cm_exclui_produto As New SqlClient.SqlCommand
        cm_exclui_produto.Connection = cn
        cm_exclui_produto.CommandText = "delete from produto where codigo=@pcodigo"
        cm_exclui_produto.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmpatt As New SqlClient.SqlCommand
        cmpatt.Connection = cn
        cmpatt.CommandText = "insert into produto_atualiza (loja,cod_produto,operacao) values (@ploja,@pcod_produto,@poperacao)"
        cmpatt.Parameters.Add("ploja", SqlDbType.Int)
        cmpatt.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmpatt.Parameters.Add("poperacao", SqlDbType.VarChar)

        Dim cmloja As New SqlClient.SqlCommand
        cmloja.Connection = cn
        cmloja.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmloja.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmModeloCor As New SqlClient.SqlCommand
        cmModeloCor.Connection = cn
        cmModeloCor.CommandText = "update modelo_cor set eanok=1 where codigo=@pcodigo"
        cmModeloCor.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmVerifica As New SqlClient.SqlCommand
        cmVerifica.Connection = cn
        ' Runs inside the transaction, so the count reflects the product deletes made earlier in
        ' this same call.
        cmVerifica.CommandText = "select isnull(count(codigo),0) as total from produto where cod_modelocor=@pcodigo and codEAN=''"
        cmVerifica.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim i As Integer
        Dim j As Integer

        Dim intTotal As Integer = 0

        Dim tp As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)

            tp = cn.BeginTransaction

            cm_exclui_produto.Transaction = tp
            cmpatt.Transaction = tp
            cmloja.Transaction = tp
            cmModeloCor.Transaction = tp
            cmVerifica.Transaction = tp

        Catch ex As Exception
            fechar_cn(cn)
            dtRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRetorno.Rows(0)("vf") = False
            frmModelos_excluir_tamanho = dtRetorno
            Exit Function
        End Try

        Try

            Dim dr As DataRow
            Dim dw As DataRow

            For i = 0 To tbProdutos.Rows.Count - 1
                dr = tbProdutos.Rows(i)

                cm_exclui_produto.Parameters("pcodigo").Value = dr("codigo")
                cm_exclui_produto.ExecuteNonQuery()

                For j = 0 To tblojas.Rows.Count - 1
                    dw = tblojas.Rows(j)

                    cmpatt.Parameters("ploja").Value = dw("codigo")
                    cmpatt.Parameters("pcod_produto").Value = tbProdutos.Rows(i)("codigo")
                    cmpatt.Parameters("poperacao").Value = "D"
                    cmpatt.ExecuteNonQuery()

                    cmloja.Parameters("pcodigo").Value = dw("codigo")
                    cmloja.ExecuteNonQuery()

                    dw = Nothing
                Next

                dr = Nothing
            Next

            ' Must come after the product loop, because the count depends on those deletes: a
            ' model-colour with 2 matching products, both deleted above, counts 0 and gets
            ' flagged.
            For i = 0 To tbModeloCor.Rows.Count - 1
                dr = tbModeloCor.Rows(i)

                cmVerifica.Parameters("pcodigo").Value = dr("codigo")
                ' The scalar result is converted implicitly to Integer.
                intTotal = cmVerifica.ExecuteScalar

                ' A non-zero count leaves eanok untouched; this code never sets it back to 0.
                If intTotal = 0 Then
                    cmModeloCor.Parameters("pcodigo").Value = dr("codigo")
                    cmModeloCor.ExecuteNonQuery()
                End If

                dr = Nothing
            Next

            ' The deletes, the log rows and the eanok flags commit together.
            tp.Commit()
            fechar_cn(cn)
            dtRetorno.Rows(0)("mensagem") = ""
            dtRetorno.Rows(0)("vf") = True

        Catch ex As Exception
            Try
                ' Any failure in the batch undoes every delete and flag; if the rollback itself
                ' throws, the generic communication message is returned.
                tp.Rollback()
                fechar_cn(cn)
                dtRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dtRetorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                dtRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRetorno.Rows(0)("vf") = False
            End Try
        End Try

        ' Returned on both success and batch failure; the connection-failure path exits earlier.
        frmModelos_excluir_tamanho = dtRetorno

    End Function

End Module
