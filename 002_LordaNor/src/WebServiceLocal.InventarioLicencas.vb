Imports System.Data.SqlClient

Partial Module WebServiceLocal
    ''' <summary>
    ''' Applies a finished stock count for one store inside a single transaction. It finds or
    ''' creates the inventario header for today's server date, store and user, then deletes the
    ''' estoque rows in the chosen scope. It writes the counted quantities back as new estoque rows,
    ''' records nonzero differences as inventario_dif and estoquecc rows, and links the counted
    ''' models to the header. It also resets the store's inventario_inicial flag, can clear
    ''' inventario_online, and logs the run when its log type is active. The one-row result has vf
    ''' True only after a successful commit.
    ''' </summary>
    Function frmInventario_efetivar_inventario_Servidor_marca(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_inventario_inicial As Integer, ByVal wn_tipo_invertario As Integer, ByVal wn_codmarca As Integer, ByVal tbDiferencas As DataTable, ByVal tbModelos As DataTable, ByVal wl_excluironline As Boolean) As DataTable
        Dim cn As New SqlConnection
        ' Every command below shares this one connection, so they can all be enlisted in the same
        ' transaction.
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New dsRetornoWeb.retornoDataTable
        ' The result table always holds exactly one row, which starts as a failure. Because of
        ' this, every exit path returns a usable mensagem/vf pair.
        ds.Rows.Add()
        ds.Rows(0).Item("mensagem") = ""
        ds.Rows(0).Item("vf") = False
        Dim wl_enter As Boolean = True
        Dim wn_id_inventario As Integer = 0
        Dim wd_data As Date = Today
        Dim wn_i As Integer
        Dim wc_hora As String = ""
        Dim wl_inserir As Boolean = True
        Dim wn_zera_estoque As Boolean = True
        Dim wn_cod_tipo As Integer = 0
        Dim wn_cod_tipo_final As Integer
        Dim cm0 As New SqlCommand
        cm0.Connection = cn
        ' The inventory date and the hh:mm text stored in inventario_dif and logs come from the
        ' database server's clock, not the caller's.
        cm0.CommandText = "select getdate()"
        '//
        Dim cm1 As New SqlCommand
        cm1.Connection = cn
        ' Finds a header already opened by this store and user on the same date, so repeated runs
        ' on one day reuse it. pdata is filled only after the server date is read, and the command
        ' is run again after the insert to fetch the new codigo.
        cm1.CommandText = "select codigo from inventario where cod_loja=@pcod_loja and data=@pdata and cod_usuario=@pcod_usuario"
        cm1.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm1.Parameters.Add("pdata", SqlDbType.Date)
        cm1.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm1.Parameters("pcod_loja").value = wn_codigoloja
        cm1.Parameters("pcod_usuario").value = wn_codigousuario
        '//
        Dim dr1 As SqlDataReader
        '//
        Dim cm2 As New SqlCommand
        cm2.Connection = cn
        cm2.CommandText = "insert into inventario (data,cod_loja,cod_usuario,inventario_inicial) values (@pdata,@pcod_loja,@pcod_usuario,@pinventario_inicial)"
        cm2.Parameters.Add("pdata", SqlDbType.Date)
        cm2.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm2.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm2.Parameters.Add("pinventario_inicial", SqlDbType.Int)
        '//
        Dim cm3 As New SqlCommand
        cm3.Connection = cn
        cm3.CommandText = " insert into inventario_dif (cod_inventario,cod_produto,qtde_diferenca,hora) values (@pcod_inventario,@pcod_produto,@pqtde_diferenca,@phora)"
        cm3.Parameters.Add("pcod_inventario", SqlDbType.Int)
        cm3.Parameters.Add("pcod_produto", SqlDbType.Int)
        cm3.Parameters.Add("pqtde_diferenca", SqlDbType.Int)
        cm3.Parameters.Add("phora", SqlDbType.VarChar)
        '//
        Dim cm4 As New SqlCommand
        cm4.Connection = cn
        ' Checks whether a model is already linked to this inventory, so a second run on the same
        ' day adds no duplicate inventario_mod row.
        cm4.CommandText = "select codigo from inventario_mod where cod_inventario=@pcod_inventario and cod_modelo=@pcod_modelo"
        cm4.Parameters.Add("pcod_inventario", SqlDbType.Int)
        cm4.Parameters.Add("pcod_modelo", SqlDbType.Int)
        '//
        Dim dr4 As SqlDataReader
        '//
        Dim cm5 As New SqlCommand
        cm5.Connection = cn
        cm5.CommandText = " insert into inventario_mod (cod_inventario,cod_modelo) values (@pcod_inventario,@pcod_modelo)"
        cm5.Parameters.Add("pcod_inventario", SqlDbType.Int)
        cm5.Parameters.Add("pcod_modelo", SqlDbType.Int)
        '//
        Dim cm6 As New SqlCommand
        cm6.Connection = cn
        ' Counted items are inserted as fresh estoque rows, not updated. This relies on the scope
        ' delete having removed the matching rows first; otherwise the new rows add to the old
        ' ones.
        cm6.CommandText = "insert into estoque (cod_loja,cod_produto,qtde,cod_modelo) values (@pcod_loja,@pcod_produto,@pqtde,@pcod_modelo)"
        cm6.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm6.Parameters.Add("pcod_produto", SqlDbType.Int)
        cm6.Parameters.Add("pqtde", SqlDbType.Int)
        cm6.Parameters.Add("pcod_modelo", SqlDbType.Int)
        '//
        Dim cm7 As New SqlCommand
        cm7.Connection = cn
        ' cm7, cm8, cm9 and cm10 are the four scope deletes: the whole store, one model at a time,
        ' all models of a brand, and all models of a category. wn_tipo_invertario picks at most
        ' one of them.
        cm7.CommandText = "delete from estoque where cod_loja=@pcod_loja"
        cm7.Parameters.Add("pcod_loja", SqlDbType.Int)
        '//
        Dim cm8 As New SqlCommand
        cm8.Connection = cn
        cm8.CommandText = "delete from estoque where cod_loja=@pcod_loja and cod_modelo=@pcod_modelo"
        cm8.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm8.Parameters.Add("pcod_modelo", SqlDbType.Int)
        '//
        Dim cm9 As New SqlCommand
        cm9.Connection = cn
        cm9.CommandText = "delete from estoque where cod_loja=@pcod_loja and cod_modelo in (select codigo from modelo where cod_marca=@pcod_marca)"
        cm9.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm9.Parameters.Add("pcod_marca", SqlDbType.Int)
        '//
        Dim cm10 As New SqlCommand
        cm10.Connection = cn
        cm10.CommandText = "delete from estoque where cod_loja=@pcod_loja and cod_modelo in (select codigo from modelo where cod_categoria=@pcod_categoria)"
        cm10.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm10.Parameters.Add("pcod_categoria", SqlDbType.Int)
        '//
        Dim cm11 As New SqlCommand
        cm11.Connection = cn
        ' The store's inventario_inicial flag is cleared on every successful run, whatever kind of
        ' inventory was applied.
        cm11.CommandText = "update loja set inventario_inicial=0 where codigo=@pcodigo"
        cm11.Parameters.Add("pcodigo", SqlDbType.Int)
        cm11.Parameters("pcodigo").Value = wn_codigoloja
        '//
        Dim cm12 As New SqlCommand
        cm12.Connection = cn
        ' ndocumento and chave both receive the inventory codigo, which ties the log row to the
        ' header.
        cm12.CommandText = "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave) values (@pcod_tipo,@pcod_origem,@pcod_loja,@pcod_usuario,@pdata,@phora,@pndocumento,@pchave)"
        cm12.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cm12.Parameters.Add("pcod_origem", SqlDbType.Int)
        cm12.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm12.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm12.Parameters.Add("pdata", SqlDbType.Date)
        cm12.Parameters.Add("phora", SqlDbType.VarChar)
        cm12.Parameters.Add("pndocumento", SqlDbType.VarChar)
        cm12.Parameters.Add("pchave", SqlDbType.Int)
        '//
        Dim cm13 As New SqlCommand
        cm13.Connection = cn
        ' logs_tipo.ativo decides whether a log row of a given type is written at all.
        cm13.CommandText = "select ativo from logs_tipo where codigo=@pcodigo"
        cm13.Parameters.Add("pcodigo", SqlDbType.Int)
        '//
        Dim cm14 As New SqlCommand
        cm14.Connection = cn
        ' estoquecc receives one stock-movement row per nonzero difference, and cod_relacao points
        ' back to the inventory header.
        cm14.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values (@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        cm14.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cm14.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm14.Parameters.Add("pcod_produto", SqlDbType.Int)
        cm14.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cm14.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cm14.Parameters.Add("pqtde", SqlDbType.Int)
        cm14.Parameters.Add("pcod_relacao", SqlDbType.Int)
        '//
        Dim cm15 As New SqlCommand
        cm15.Connection = cn
        ' Removes every inventario_online row of the store. It runs only when the caller passes
        ' wl_excluironline.
        cm15.CommandText = "delete from inventario_online where cod_loja=@pcod_loja"
        cm15.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm15.Parameters("pcod_loja").Value = wn_codigoloja
        '//
        Dim tr As SqlTransaction
        '//abrir conexao transação--------------------
        Try
            Call abrir_cnSQL(cn)
            ' Every command gets the transaction explicitly. SqlClient refuses to run a command on
            ' a connection with a pending local transaction unless that command's Transaction is
            ' set.
            tr = cn.BeginTransaction
            cm0.Transaction = tr
            cm1.Transaction = tr
            cm2.Transaction = tr
            cm3.Transaction = tr
            cm4.Transaction = tr
            cm5.Transaction = tr
            cm7.Transaction = tr
            cm8.Transaction = tr
            cm9.Transaction = tr
            cm10.Transaction = tr
            cm6.Transaction = tr
            cm11.Transaction = tr
            cm12.Transaction = tr
            cm13.Transaction = tr
            cm14.Transaction = tr
            cm15.Transaction = tr
        Catch ex As Exception
            ' A failure to open the connection or begin the transaction returns at once, before
            ' anything has been written.
            Call fechar_cn(cn)
            ds.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ds.Rows(0).Item("vf") = False
            frmInventario_efetivar_inventario_Servidor_marca = ds
            Exit Function
        End Try
        '//------------------------------------------
        Try
            '//
            wd_data = cm0.ExecuteScalar
            ' The hh:mm text must be built before data_sem_hora strips the time from wd_data.
            ' After this point wd_data carries only the date.
            wc_hora = strzeron(Hour(wd_data), 2) & ":" & strzeron(Minute(wd_data), 2)
            wd_data = data_sem_hora(wd_data)
            ' The stripped date is what cm1 matches, what cm2 stores and what the log row records.
            cm1.Parameters("pdata").value = wd_data
            dr1 = cm1.ExecuteReader
            ' With no matching header, wn_id_inventario stays 0, which triggers the insert below.
            ' If several headers match, only the first row read is used.
            If dr1.Read Then
                wn_id_inventario = dr1.GetInt32(0)
            End If
            ' The reader is closed before any other command runs, because a connection without
            ' multiple active result sets allows only one open reader.
            dr1.Close()
            '//
            If wn_id_inventario = 0 Then
                cm2.Parameters("pdata").value = wd_data
                cm2.Parameters("pcod_loja").value = wn_codigoloja
                cm2.Parameters("pcod_usuario").value = wn_codigousuario
                cm2.Parameters("pinventario_inicial").value = wn_inventario_inicial
                cm2.ExecuteNonQuery()
                ' cm1 still holds the store, date and user values, so its scalar result is the
                ' codigo of the header just inserted.
                wn_id_inventario = cm1.ExecuteScalar()
            End If
            '//
            Select Case wn_tipo_invertario
                Case 1
                    cm7.Parameters("pcod_loja").value = wn_codigoloja
                    cm7.ExecuteNonQuery()
                Case 2
                    cm8.Parameters("pcod_loja").value = wn_codigoloja
                    ' Deletes one model per row of tbModelos, read from its codigo column. An
                    ' empty tbModelos deletes nothing.
                    For wn_i = 0 To tbModelos.Rows.Count - 1
                        With tbModelos.Rows(wn_i)
                            cm8.Parameters("pcod_modelo").value = .Item("codigo")
                            cm8.ExecuteNonQuery()
                        End With
                    Next
                Case 3
                    cm9.Parameters("pcod_loja").value = wn_codigoloja
                    cm9.Parameters("pcod_marca").value = wn_codmarca
                    cm9.ExecuteNonQuery()
                Case 4
                    cm10.Parameters("pcod_loja").value = wn_codigoloja
                    ' The category delete takes its category code from the wn_codmarca argument.
                    cm10.Parameters("pcod_categoria").value = wn_codmarca
                    cm10.ExecuteNonQuery()
            End Select
            '//
            For wn_i = 0 To tbDiferencas.Rows.Count - 1
                With tbDiferencas.Rows(wn_i)
                    ' Difference rows are kept only when the count is not an initial inventory.
                    ' Zero differences are skipped.
                    If wn_inventario_inicial = 0 Then
                        If .Item("qtde_diferenca") <> 0 Then
                            cm3.Parameters("pcod_inventario").value = wn_id_inventario
                            cm3.Parameters("pcod_produto").value = .Item("cod_produto")
                            cm3.Parameters("pqtde_diferenca").value = .Item("qtde_diferenca")
                            cm3.Parameters("phora").value = wc_hora
                            cm3.ExecuteNonQuery()
                        End If
                    End If
                    ' A product counted as zero gets no new estoque row, so after the scope delete
                    ' it simply has no stock row in this store.
                    If .Item("qtde") <> 0 Then
                        cm6.Parameters("pcod_loja").value = wn_codigoloja
                        cm6.Parameters("pcod_produto").value = .Item("cod_produto")
                        cm6.Parameters("pqtde").value = .Item("qtde")
                        cm6.Parameters("pcod_modelo").value = .Item("cod_modelo")
                        cm6.ExecuteNonQuery()
                    End If

                    If .Item("qtde_diferenca") <> 0 Then
                        ' The movement date is the local Today of the process running this code,
                        ' not the server date held in wd_data.
                        cm14.Parameters("pdtmovimento").value = Today
                        cm14.Parameters("pcod_loja").value = wn_codigoloja
                        cm14.Parameters("pcod_produto").value = .Item("cod_produto")
                        cm14.Parameters("pcod_modelo").value = .Item("cod_modelo")
                        ' A difference is never zero here, so the type is 16 for a positive
                        ' difference and 15 for a negative one.
                        If .Item("qtde_diferenca") > 0 Then
                            cm14.Parameters("pcod_tipo").value = 16
                        Else
                            cm14.Parameters("pcod_tipo").value = 15
                        End If
                        ' The quantity is stored with its sign inverted. For example, a
                        ' qtde_diferenca of 3 gives type 16 with qtde -3, and a qtde_diferenca of
                        ' -2 gives type 15 with qtde 2.
                        cm14.Parameters("pqtde").value = .Item("qtde_diferenca") * (-1)
                        cm14.Parameters("pcod_relacao").value = wn_id_inventario
                        cm14.ExecuteNonQuery()
                    End If
                End With
            Next
            '//
            If wn_inventario_inicial = 0 Then
                ' Counted models are linked to the header only for a non-initial inventory,
                ' matching the inventario_dif rule above.
                For wn_i = 0 To tbModelos.Rows.Count - 1
                    With tbModelos.Rows(wn_i)
                        ' The flag is reset for every model, so a model already found earlier
                        ' cannot suppress the insert for the next one.
                        wl_enter = True
                        cm4.Parameters("pcod_inventario").value = wn_id_inventario
                        cm4.Parameters("pcod_modelo").value = .Item("codigo")
                        dr4 = cm4.ExecuteReader
                        If dr4.Read Then
                            wl_enter = False
                        End If
                        dr4.Close()
                        If wl_enter Then
                            cm5.Parameters("pcod_inventario").value = wn_id_inventario
                            cm5.Parameters("pcod_modelo").value = .Item("codigo")
                            cm5.ExecuteNonQuery()
                        End If
                    End With
                Next
            End If
            cm11.ExecuteNonQuery()
            '//
            If wl_excluironline = True Then
                cm15.ExecuteNonQuery()
            End If
            ' The log type depends only on whether any difference rows were sent. For example, 5
            ' rows give type 32 and an empty table gives type 31.
            If tbDiferencas.Rows.Count <> 0 Then
                wn_cod_tipo_final = 32
            Else
                wn_cod_tipo_final = 31
            End If
            cm13.Parameters("pcodigo").Value = wn_cod_tipo_final
            ' The ativo value is compared to True, so the log row is written only when that log
            ' type is switched on.
            If cm13.ExecuteScalar = True Then
                cm12.Parameters("pcod_tipo").value = wn_cod_tipo_final
                ' The origin code written into the log is fixed at 3 for this method.
                cm12.Parameters("pcod_origem").value = 3
                cm12.Parameters("pcod_loja").value = wn_codigoloja
                cm12.Parameters("pcod_usuario").value = wn_codigousuario
                cm12.Parameters("pdata").value = wd_data
                cm12.Parameters("phora").value = wc_hora
                cm12.Parameters("pndocumento").value = wn_id_inventario
                cm12.Parameters("pchave").value = wn_id_inventario
                cm12.ExecuteNonQuery()
            End If
            ' The commit comes after every write, including the optional log row. Any exception
            ' before it undoes the whole inventory.
            tr.Commit()
            Call fechar_cn(cn)
            ds.Rows(0).Item("mensagem") = ""
            ds.Rows(0).Item("vf") = True
        Catch ex As Exception
            ' The rollback discards all writes. mensagem_erro_comum turns the exception text into
            ' the message returned to the caller.
            Try
                tr.Rollback()
                Call fechar_cn(cn)
                ds.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                ds.Rows(0).Item("vf") = False
            Catch exc As Exception
                Call fechar_cn(cn)
                ds.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                ds.Rows(0).Item("vf") = False
            End Try
        End Try
        frmInventario_efetivar_inventario_Servidor_marca = ds
    End Function
    ''' <summary>
    ''' Builds a DataSet of product code and description pairs with two tables. "lordanor" is keyed
    ''' by the trimmed codbarras, and "proprio" by the trimmed codproprio of products that have one.
    ''' The description joins the model name, the colour's cor_aux and the size name with spaces.
    ''' Both queries are read-only and run without a transaction. On any error the tables are
    ''' removed, so the caller receives an empty Tables collection.
    ''' </summary>
    Function frmInventario_ArquivoCodigos(ByVal wn_registro As Integer) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim dsRetorno As New DataSet
        ' The Fill calls below look up these two tables by name, so the names here must match.
        Call criar_tabela("lordanor", dsRetorno)
        Call criar_tabela("proprio", dsRetorno)
        '//
        Dim Da As SqlDataAdapter
        '//
        Dim cm0 As New SqlCommand
        cm0.Connection = cn
        ' In SQL Server, + over a NULL yields NULL under the default settings. A product with any
        ' missing part therefore gets a NULL description.
        cm0.CommandText = "select trim(produto.codbarras) as codigo,modelo.descricao + ' ' + modelo_cor.cor_aux + ' ' + tamanho.descricao as descricao from " & _
                            " produto " & _
                            " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo" & _
                            " inner join modelo on modelo_cor.cod_modelo=modelo.codigo " & _
                            " inner join tamanho on produto.cod_tamanho=tamanho.codigo"
        '//
        Dim cm1 As New SqlCommand
        cm1.Connection = cn
        cm1.CommandText = "select trim(produto.codproprio) as codigo,modelo.descricao + ' ' + modelo_cor.cor_aux + ' ' + tamanho.descricao as descricao from " & _
                            " produto " & _
                            " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo" & _
                            " inner join modelo on modelo_cor.cod_modelo=modelo.codigo " & _
                            " inner join tamanho on produto.cod_tamanho=tamanho.codigo " & _
                            " where produto.codproprio <> '' and not produto.codproprio is null and produto.codproprio <> '999999999'"
        Try
            ' SqlDataAdapter.Fill opens and closes the connection itself when it is closed, so no
            ' explicit open or close is needed here.
            Da = New SqlDataAdapter(cm0)
            Da.Fill(dsRetorno.Tables("lordanor"))
            Da = New SqlDataAdapter(cm1)
            Da.Fill(dsRetorno.Tables("proprio"))
        Catch ex As Exception
            ' If the second query fails, the first table may already be filled. Clearing removes
            ' both, so the result is never half loaded.
            dsRetorno.Tables.Clear()
        End Try
        Return dsRetorno
    End Function
    ''' <summary>
    ''' Rewrites the local licences of one store inside a single transaction. It sets loja.ativo to
    ''' 0, then for each listed licence stores criptografa of its licenca text with the fixed key
    ''' "2225" into serie and resets cod_status to 0. Finally it deletes the store's preco_loja
    ''' rows. It returns the same one-row mensagem/vf table as the other write methods, with vf True
    ''' only after commit.
    ''' </summary>
    Function frmGerenciarLicencas_GravaLocal(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbListaLicenca As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New dsRetornoWeb.retornoDataTable
        ds.Rows.Add()
        ds.Rows(0).Item("mensagem") = ""
        ds.Rows(0).Item("vf") = False
        '//
        Dim cm1 As New SqlCommand
        cm1.Connection = cn
        cm1.CommandText = "update loja set ativo=0 where codigo=@pcodigo"
        cm1.Parameters.Add("pcodigo", SqlDbType.Int)
        cm1.Parameters("pcodigo").Value = wn_codigoloja
        '//
        Dim cm2 As New SqlCommand
        cm2.Connection = cn
        cm2.CommandText = "update licenca set cod_status=@pcod_status,serie=@pserie where codigo=@pcodigo"
        cm2.Parameters.Add("pcod_status", SqlDbType.Int)
        cm2.Parameters.Add("pserie", SqlDbType.VarChar)
        cm2.Parameters.Add("pcodigo", SqlDbType.Int)
        ' cod_status is set once, before the loop, so every licence updated in this call gets
        ' status 0.
        cm2.Parameters("pcod_status").Value = 0
        '//
        Dim cm3 As New SqlCommand
        cm3.Connection = cn
        cm3.CommandText = "delete from preco_loja where cod_loja = @pcod_loja"
        cm3.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm3.Parameters("pcod_loja").value = wn_codigoloja
        '//
        Dim tr As SqlTransaction
        Dim wn_i As Integer
        '//abrir conexao transação--------------------
        Try
            Call abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm1.Transaction = tr
            cm2.Transaction = tr
            cm3.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(cn)
            ds.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ds.Rows(0).Item("vf") = False
            frmGerenciarLicencas_GravaLocal = ds
            Exit Function
        End Try
        '//------------------------------------------
        Try
            '//
            cm1.ExecuteNonQuery()
            For wn_i = 0 To tbListaLicenca.Rows.Count - 1
                With tbListaLicenca.Rows(wn_i)
                    ' tbListaLicenca must supply licenca and codigo. The licence row is matched by
                    ' codigo, and only serie and cod_status change.
                    cm2.Parameters("pserie").Value = criptografa(.Item("licenca"), "2225")
                    cm2.Parameters("pcodigo").Value = .Item("codigo")
                    cm2.ExecuteNonQuery()
                End With
            Next
            ' An empty licence list still deactivates the store and deletes its prices.
            cm3.ExecuteNonQuery()
            tr.Commit()
            Call fechar_cn(cn)
            ds.Rows(0).Item("mensagem") = ""
            ds.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                Call fechar_cn(cn)
                ds.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                ds.Rows(0).Item("vf") = False
            Catch exc As Exception
                ds.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                ds.Rows(0).Item("vf") = False
            End Try
        End Try
        frmGerenciarLicencas_GravaLocal = ds
    End Function
    ''' <summary>
    ''' Updates every licenca row whose licenca text equals wc_licenca. It stores
    ''' criptografa(wc_licenca, wc_chave) into serie and sets cod_status from the key. The one-row
    ''' mensagem/vf result has vf True after commit.
    ''' </summary>
    Function frmGerenciarLicencas_grava_licenca_local(ByVal wn_registro As Integer, ByVal wc_licenca As String, ByVal wc_chave As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New dsRetornoWeb.retornoDataTable
        ds.Rows.Add()
        ds.Rows(0).Item("mensagem") = ""
        ds.Rows(0).Item("vf") = False
        '//
        Dim cm2 As New SqlCommand
        cm2.Connection = cn
        cm2.CommandText = "update licenca set cod_status=@pcod_status,serie=@pserie where licenca=@plicenca"
        cm2.Parameters.Add("pcod_status", SqlDbType.Int)
        cm2.Parameters.Add("pserie", SqlDbType.VarChar)
        cm2.Parameters.Add("plicenca", SqlDbType.VarChar)
        ' The status depends only on the key. The literal "6971" gives 1, and any other key gives
        ' 0.
        cm2.Parameters("pcod_status").Value = IIf(wc_chave = "6971", 1, 0)
        ' The same wc_chave serves both as the encryption key and as the status selector above.
        cm2.Parameters("pserie").Value = criptografa(wc_licenca, wc_chave)
        cm2.Parameters("plicenca").Value = wc_licenca
        Dim tr As SqlTransaction
        '//abrir conexao transação--------------------
        Try
            Call abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm2.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(cn)
            ds.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ds.Rows(0).Item("vf") = False
            frmGerenciarLicencas_grava_licenca_local = ds
            Exit Function
        End Try
        '//------------------------------------------
        Try
            ' The affected row count is not checked. A wc_licenca with no matching row still
            ' commits and returns vf True.
            cm2.ExecuteNonQuery()
            tr.Commit()
            Call fechar_cn(cn)
            ds.Rows(0).Item("mensagem") = ""
            ds.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                Call fechar_cn(cn)
                ds.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                ds.Rows(0).Item("vf") = False
            Catch exc As Exception
                ds.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                ds.Rows(0).Item("vf") = False
            End Try
        End Try
        frmGerenciarLicencas_grava_licenca_local = ds
    End Function
End Module
