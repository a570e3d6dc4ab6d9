' Saves a product model with its colours and sizes, and bulk-updates colour points, each as one
' SQL Server transaction that either commits in full or is rolled back. Both functions build
' parameterised commands up front, open the connection for the registry given by wn_registro, bind
' every command to one transaction, run their writes, and report the outcome in a one-row result
' table whose vf flag is set to True only after a commit. The save writes the model first, then
' per-store change-queue rows with a comunica counter bump, then colour and product rows with
' computed barcodes, and finally a supplier-brand link. A failure before the transaction exists
' returns a fixed connection message; a later failure rolls back and returns an error message
' instead.
Imports System.Data.SqlClient

Partial Module WebServiceLocal
    ''' <summary>
    ''' Inserts the model when wc_operacaoproduto is "I" and otherwise updates the model whose key
    ''' is wn_codigomodelo, always reading from the first row of tbModeloEnvio, and returns the
    ''' model key in the result's codigo column. The three flags gate independent stages:
    ''' wl_atualizar_modelo queues the model for every store in tbLojasEnvio, and either of the
    ''' other two flags runs the colour and size loop.
    ''' </summary>
    Public Function frmProduto_Salvar(ByVal wn_registro As Integer,
                                      ByVal wn_codigomodelo As Integer,
                                      ByVal wc_operacaoproduto As String,
                                      ByVal wn_codfornecedor As Integer,
                                      ByVal wn_codmarca As Integer,
                                      ByVal wl_atualizar_modelo As Boolean,
                                      ByVal wl_atualizar_modelo_cor As Boolean,
                                      ByVal wl_atualizar_produto As Boolean,
                                      ByVal tbCoresEnvio As DataTable,
                                      ByVal tbTamanhosEnvio As DataTable,
                                      ByVal tbModeloEnvio As DataTable,
                                      ByVal tbLojasEnvio As DataTable) As DataTable

        Dim cn1 As New SqlConnection
        cn1.ConnectionString = string_conexao(wn_registro)

        ' One-row result holding codigo, mensagem and vf; every exit path overwrites all of them,
        ' and codigo is non-zero only on success, so callers should test vf before using codigo.
        Dim tb1 As New dsRetornoWeb.retornoDataTable
        tb1.Rows.Add()
        tb1.Rows(0)("codigo") = 0
        tb1.Rows(0)("mensagem") = ""
        tb1.Rows(0)("vf") = False

        Dim cm3 As New SqlCommand
        cm3.Connection = cn1
        ' The trailing select runs in the same batch and returns the identity generated by this
        ' insert; scope_identity ignores identities created by triggers, unlike @@identity.
        cm3.CommandText = "insert into modelo (descricao,cod_marca,cod_grupo,cod_genero,cod_categoria,cod_subcategoria,cod_colecao,cod_unidade,ncm,tributos_aproximados,cod_regimeentrada,grade_vitrine,ifederal,iestadual,picmscompra) values (@pdescricao,@pcod_marca,@pcod_grupo,@pcod_genero,@pcod_categoria,@pcod_subcategoria,@pcod_colecao,@pcod_unidade,@pncm,@ptributos_aproximados,@pcod_regimeentrada,@pgrade_vitrine,@pifederal,@piestadual,@ppicmscompra); select cast(scope_identity() as int)"
        cm3.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm3.Parameters.Add("pcod_marca", SqlDbType.Int)
        cm3.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cm3.Parameters.Add("pcod_genero", SqlDbType.Int)
        cm3.Parameters.Add("pcod_categoria", SqlDbType.Int)
        cm3.Parameters.Add("pcod_subcategoria", SqlDbType.Int)
        cm3.Parameters.Add("pcod_colecao", SqlDbType.Int)
        cm3.Parameters.Add("pcod_unidade", SqlDbType.Int)
        cm3.Parameters.Add("pncm", SqlDbType.VarChar)
        cm3.Parameters.Add("ptributos_aproximados", SqlDbType.Decimal)
        cm3.Parameters.Add("pcod_regimeentrada", SqlDbType.Int)
        cm3.Parameters.Add("pgrade_vitrine", SqlDbType.VarChar)
        cm3.Parameters.Add("pifederal", SqlDbType.Decimal)
        cm3.Parameters.Add("piestadual", SqlDbType.Decimal)
        cm3.Parameters.Add("ppicmscompra", SqlDbType.Decimal)

        Dim cm4 As New SqlCommand
        cm4.Connection = cn1
        ' Takes the same parameters as the insert plus pcodigo, so both paths fill the model from
        ' the same columns of the input row.
        cm4.CommandText = "update modelo set descricao=@pdescricao,cod_marca=@pcod_marca,cod_grupo=@pcod_grupo,cod_genero=@pcod_genero,cod_categoria=@pcod_categoria,cod_subcategoria=@pcod_subcategoria,cod_colecao=@pcod_colecao,cod_unidade=@pcod_unidade,ncm=@pncm,tributos_aproximados=@ptributos_aproximados,cod_regimeentrada=@pcod_regimeentrada,grade_vitrine=@pgrade_vitrine,ifederal=@pifederal,iestadual=@piestadual,picmscompra=@ppicmscompra where codigo=@pcodigo"
        cm4.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm4.Parameters.Add("pcod_marca", SqlDbType.Int)
        cm4.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cm4.Parameters.Add("pcod_genero", SqlDbType.Int)
        cm4.Parameters.Add("pcod_categoria", SqlDbType.Int)
        cm4.Parameters.Add("pcod_subcategoria", SqlDbType.Int)
        cm4.Parameters.Add("pcod_colecao", SqlDbType.Int)
        cm4.Parameters.Add("pcod_unidade", SqlDbType.Int)
        cm4.Parameters.Add("pncm", SqlDbType.VarChar)
        cm4.Parameters.Add("ptributos_aproximados", SqlDbType.Decimal)
        cm4.Parameters.Add("pcod_regimeentrada", SqlDbType.Int)
        cm4.Parameters.Add("pgrade_vitrine", SqlDbType.VarChar)
        cm4.Parameters.Add("pifederal", SqlDbType.Decimal)
        cm4.Parameters.Add("piestadual", SqlDbType.Decimal)
        cm4.Parameters.Add("ppicmscompra", SqlDbType.Decimal)
        cm4.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm5 As New SqlCommand
        cm5.Connection = cn1
        cm5.CommandText = "insert into modelo_cor (cod_modelo,cod_cor,cor_aux) values (@pcod_modelo,@pcod_cor,@pcor_aux); select cast(scope_identity() as int)"
        cm5.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cm5.Parameters.Add("pcod_cor", SqlDbType.Int)
        cm5.Parameters.Add("pcor_aux", SqlDbType.VarChar)

        Dim cm8 As New SqlCommand
        cm8.Connection = cn1
        ' Products are inserted with an empty barcode because the barcode is derived from the new
        ' product key, which exists only after this insert; cm10 then writes the real barcode.
        cm8.CommandText = "insert into produto (cod_modelocor,cod_tamanho,codbarras) values (@pcod_modelocor,@pcod_tamanho,''); select cast(scope_identity() as int)"
        cm8.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        cm8.Parameters.Add("pcod_tamanho", SqlDbType.Int)

        Dim cm10 As New SqlCommand
        cm10.Connection = cn1
        cm10.CommandText = "update produto set codbarras=@pcodbarras where codigo=@pcodigo"
        cm10.Parameters.Add("pcodbarras", SqlDbType.VarChar)
        cm10.Parameters.Add("pcodigo", SqlDbType.Int)

        ' cm14, cm15 and cm16 write per-store queue rows for model, colour and product changes;
        ' each one is followed by cm17 for the same store, so a store's comunica rises by one for
        ' every queued row.
        Dim cm14 As New SqlCommand
        cm14.Connection = cn1
        cm14.CommandText = "insert into modelo_atualiza (loja,cod_modelo,operacao) values (@ploja,@pcod_modelo,@poperacao)"
        cm14.Parameters.Add("ploja", SqlDbType.Int)
        cm14.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cm14.Parameters.Add("poperacao", SqlDbType.VarChar)

        Dim cm15 As New SqlCommand
        cm15.Connection = cn1
        cm15.CommandText = "insert into modelo_cor_atualiza (loja,cod_modelo_cor,operacao) values (@ploja,@pcod_modelo_cor,@poperacao)"
        cm15.Parameters.Add("ploja", SqlDbType.Int)
        cm15.Parameters.Add("pcod_modelo_cor", SqlDbType.Int)
        cm15.Parameters.Add("poperacao", SqlDbType.VarChar)

        Dim cm16 As New SqlCommand
        cm16.Connection = cn1
        cm16.CommandText = "insert into produto_atualiza (loja,cod_produto,operacao) values (@ploja,@pcod_produto,@poperacao)"
        cm16.Parameters.Add("ploja", SqlDbType.Int)
        cm16.Parameters.Add("pcod_produto", SqlDbType.Int)
        cm16.Parameters.Add("poperacao", SqlDbType.VarChar)

        Dim cm17 As New SqlCommand
        cm17.Connection = cn1
        ' The server computes the increment from the current column value, so the counter is never
        ' read back and rewritten from here.
        cm17.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cm17.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim l_encontrou_fornecedor_marca As Boolean = False
        Dim dr_fornecedor_marca As SqlDataReader

        Dim cm19 As New SqlCommand
        cm19.Connection = cn1
        cm19.CommandText = "select top 1 codigo from fornecedor_marca where cod_fornecedor=@pcod_fornecedor and cod_marca=@pcod_marca"
        cm19.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cm19.Parameters.Add("pcod_marca", SqlDbType.Int)
        ' Supplier and brand values are bound once from the arguments; these commands run only at
        ' the end, and only when wn_codfornecedor is non-zero.
        cm19.Parameters("pcod_fornecedor").Value = wn_codfornecedor
        cm19.Parameters("pcod_marca").Value = wn_codmarca

        Dim cm20 As New SqlCommand
        cm20.Connection = cn1
        cm20.CommandText = "insert into fornecedor_marca (cod_fornecedor,cod_marca) values (@pcod_fornecedor,@pcod_marca)"
        cm20.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cm20.Parameters.Add("pcod_marca", SqlDbType.Int)
        cm20.Parameters("pcod_fornecedor").Value = wn_codfornecedor
        cm20.Parameters("pcod_marca").Value = wn_codmarca

        Dim cm18 As New SqlCommand
        cm18.Connection = cn1
        cm18.CommandText = "update modelo_cor set eanok=0 where codigo=@pcodigo"
        cm18.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm24 As New SqlCommand
        cm24.Connection = cn1
        cm24.CommandText = "select ativomp from modelo where codigo=@pcodigo"
        cm24.Parameters.Add("pcodigo", SqlDbType.Int)
        ' Bound to the key as passed in; the two lookups run only on the update path, where
        ' wn_codigomodelo is never reassigned.
        cm24.Parameters("pcodigo").Value = wn_codigomodelo

        Dim cm25 As New SqlCommand
        cm25.Connection = cn1
        cm25.CommandText = "select codigo from mp_modelo where cod_modelo=@pcod_modelo"
        cm25.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cm25.Parameters("pcod_modelo").Value = wn_codigomodelo

        Dim l_i As Integer
        Dim l_j As Integer
        Dim l_k As Integer
        ' Assigned in the first Try and used by the second Try's Catch to roll back.
        Dim tr As SqlTransaction

        Dim l_cod_modelocor As Integer = 0
        Dim l_codigo_produto As Integer = 0
        Dim l_ativomp As Boolean = False
        Dim l_codigo_mp_modelo As Integer = 0

        Try
            abrir_cnSQL(cn1)
            ' Every command must get the transaction, because SqlClient refuses to execute a
            ' command on a connection with a pending local transaction unless its Transaction
            ' property is set.
            tr = cn1.BeginTransaction
            cm3.Transaction = tr
            cm4.Transaction = tr
            cm5.Transaction = tr
            cm8.Transaction = tr
            cm10.Transaction = tr
            cm14.Transaction = tr
            cm15.Transaction = tr
            cm16.Transaction = tr
            cm17.Transaction = tr
            cm19.Transaction = tr
            cm20.Transaction = tr
            cm18.Transaction = tr
            cm24.Transaction = tr
            cm25.Transaction = tr
        Catch ex As Exception
            ' Opening the connection or starting the transaction failed, so there is nothing to
            ' roll back; the function closes the connection and returns vf False.
            fechar_cn(cn1)
            tb1.Rows(0)("codigo") = 0
            tb1.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb1.Rows(0)("vf") = False
            Return tb1
        End Try

        Try

            ' Only the exact value "I" inserts; any other value updates, and the same value is
            ' stored as the operation in modelo_atualiza below.
            If wc_operacaoproduto = "I" Then
                ' Only row 0 of tbModeloEnvio is read and further rows are ignored; an empty table
                ' throws here, which rolls the transaction back.
                With tbModeloEnvio.Rows(0)
                    cm3.Parameters("pdescricao").Value = .Item("descricao")
                    cm3.Parameters("pcod_marca").Value = .Item("cod_marca")
                    cm3.Parameters("pcod_grupo").Value = .Item("cod_grupo")
                    cm3.Parameters("pcod_genero").Value = .Item("cod_genero")
                    cm3.Parameters("pcod_categoria").Value = .Item("cod_categoria")
                    cm3.Parameters("pcod_subcategoria").Value = .Item("cod_subcategoria")
                    cm3.Parameters("pcod_colecao").Value = .Item("cod_colecao")
                    cm3.Parameters("pcod_unidade").Value = .Item("cod_unidade")
                    cm3.Parameters("pncm").Value = .Item("ncm")
                    cm3.Parameters("ptributos_aproximados").Value = .Item("tributos_aproximados")
                    cm3.Parameters("pcod_regimeentrada").Value = .Item("cod_regimeentrada")
                    cm3.Parameters("pgrade_vitrine").Value = .Item("grade_vitrine")
                    cm3.Parameters("pifederal").Value = .Item("ifederal")
                    cm3.Parameters("piestadual").Value = .Item("iestadual")
                    cm3.Parameters("ppicmscompra").Value = .Item("picmscompra")
                    ' The new model's key is returned by the insert batch itself, inside the
                    ' same transaction that inserted it. The Object from ExecuteScalar is
                    ' converted to Integer implicitly.
                    wn_codigomodelo = cm3.ExecuteScalar()
                End With
            Else
                With tbModeloEnvio.Rows(0)
                    cm4.Parameters("pdescricao").Value = .Item("descricao")
                    cm4.Parameters("pcod_marca").Value = .Item("cod_marca")
                    cm4.Parameters("pcod_grupo").Value = .Item("cod_grupo")
                    cm4.Parameters("pcod_genero").Value = .Item("cod_genero")
                    cm4.Parameters("pcod_categoria").Value = .Item("cod_categoria")
                    cm4.Parameters("pcod_subcategoria").Value = .Item("cod_subcategoria")
                    cm4.Parameters("pcod_colecao").Value = .Item("cod_colecao")
                    cm4.Parameters("pcod_unidade").Value = .Item("cod_unidade")
                    cm4.Parameters("pncm").Value = .Item("ncm")
                    cm4.Parameters("ptributos_aproximados").Value = .Item("tributos_aproximados")
                    cm4.Parameters("pcod_regimeentrada").Value = .Item("cod_regimeentrada")
                    cm4.Parameters("pgrade_vitrine").Value = .Item("grade_vitrine")
                    cm4.Parameters("pifederal").Value = .Item("ifederal")
                    cm4.Parameters("piestadual").Value = .Item("iestadual")
                    cm4.Parameters("ppicmscompra").Value = .Item("picmscompra")
                    cm4.Parameters("pcodigo").Value = wn_codigomodelo
                    cm4.ExecuteNonQuery()
                End With
                ' ExecuteScalar returns Nothing when no model row matches, which converts to
                ' False, so the mp_modelo lookup is skipped.
                l_ativomp = cm24.ExecuteScalar()
                If l_ativomp Then
                    l_codigo_mp_modelo = cm25.ExecuteScalar()
                End If
            End If

            If wl_atualizar_modelo Then
                ' One queue row and one comunica increment per store; with an empty store list
                ' nothing is queued but the model is still saved.
                For l_i = 0 To tbLojasEnvio.Rows.Count - 1
                    With tbLojasEnvio.Rows(l_i)
                        cm14.Parameters("ploja").Value = .Item("codigo")
                        cm14.Parameters("pcod_modelo").Value = wn_codigomodelo
                        ' The model is queued with the caller's operation, while colour and
                        ' product rows below are always queued as "I".
                        cm14.Parameters("poperacao").Value = wc_operacaoproduto
                        cm14.ExecuteNonQuery()
                        cm17.Parameters("pcodigo").Value = .Item("codigo")
                        cm17.ExecuteNonQuery()
                    End With
                Next
            End If

            ' Either flag runs the whole loop and the code does not tell them apart, so colours
            ' and sizes are handled identically for both.
            If wl_atualizar_modelo_cor Or wl_atualizar_produto Then
                For l_i = 0 To tbCoresEnvio.Rows.Count - 1
                    ' A nova value of 0 makes the row a colour to insert under this model with
                    ' every size; any other value treats it as an existing colour identified by
                    ' its cod_modelocor column. Example with 2 stores and one inserted colour of 3
                    ' sizes: 1 modelo_cor row, 2 colour queue rows, 3 products and 6 product queue
                    ' rows, and each store's comunica rises by 4, or 5 when the model was also
                    ' queued.
                    If tbCoresEnvio.Rows(l_i).Item("nova") = 0 Then
                        cm5.Parameters("pcod_modelo").Value = wn_codigomodelo
                        cm5.Parameters("pcod_cor").Value = tbCoresEnvio.Rows(l_i).Item("cod_cor")
                        cm5.Parameters("pcor_aux").Value = tbCoresEnvio.Rows(l_i).Item("descricao_coraux")
                        ' The new modelo_cor key is returned by the insert batch, the same way
                        ' as the model key.
                        l_cod_modelocor = cm5.ExecuteScalar
                        For l_j = 0 To tbLojasEnvio.Rows.Count - 1
                            With tbLojasEnvio.Rows(l_j)
                                cm15.Parameters("ploja").Value = .Item("codigo")
                                cm15.Parameters("pcod_modelo_cor").Value = l_cod_modelocor
                                cm15.Parameters("poperacao").Value = "I"
                                cm15.ExecuteNonQuery()
                                cm17.Parameters("pcodigo").Value = .Item("codigo")
                                cm17.ExecuteNonQuery()
                            End With
                        Next
                        ' A newly inserted colour receives every size in tbTamanhosEnvio, whatever
                        ' the size row's nova value.
                        For l_j = 0 To tbTamanhosEnvio.Rows.Count - 1
                            cm8.Parameters("pcod_modelocor").Value = l_cod_modelocor
                            cm8.Parameters("pcod_tamanho").Value = tbTamanhosEnvio.Rows(l_j).Item("cod_tamanho")
                            l_codigo_produto = cm8.ExecuteScalar()
                            ' codigocompleto_ean13 receives the product key that was just
                            ' generated, so the barcode can only be written in this second
                            ' statement.
                            cm10.Parameters("pcodbarras").Value = codigocompleto_ean13(l_codigo_produto)
                            cm10.Parameters("pcodigo").Value = l_codigo_produto
                            cm10.ExecuteNonQuery()
                            For l_k = 0 To tbLojasEnvio.Rows.Count - 1
                                With tbLojasEnvio.Rows(l_k)
                                    cm16.Parameters("ploja").Value = .Item("codigo")
                                    cm16.Parameters("pcod_produto").Value = l_codigo_produto
                                    cm16.Parameters("poperacao").Value = "I"
                                    cm16.ExecuteNonQuery()
                                    cm17.Parameters("pcodigo").Value = .Item("codigo")
                                    cm17.ExecuteNonQuery()
                                End With
                            Next
                        Next
                    Else
                        ' For an existing colour only sizes whose nova is 0 get a product, so the
                        ' size table is filtered here but not in the branch above.
                        For l_j = 0 To tbTamanhosEnvio.Rows.Count - 1
                            If tbTamanhosEnvio.Rows(l_j).Item("nova") = 0 Then
                                ' The existing colour's key is read from the colour row instead of
                                ' coming from a new insert.
                                cm8.Parameters("pcod_modelocor").Value = tbCoresEnvio.Rows(l_i).Item("cod_modelocor")
                                cm8.Parameters("pcod_tamanho").Value = tbTamanhosEnvio.Rows(l_j).Item("cod_tamanho")
                                l_codigo_produto = cm8.ExecuteScalar()
                                cm10.Parameters("pcodbarras").Value = codigocompleto_ean13(l_codigo_produto)
                                cm10.Parameters("pcodigo").Value = l_codigo_produto
                                cm10.ExecuteNonQuery()
                                For l_k = 0 To tbLojasEnvio.Rows.Count - 1
                                    With tbLojasEnvio.Rows(l_k)
                                        cm16.Parameters("ploja").Value = .Item("codigo")
                                        cm16.Parameters("pcod_produto").Value = l_codigo_produto
                                        cm16.Parameters("poperacao").Value = "I"
                                        cm16.ExecuteNonQuery()
                                        cm17.Parameters("pcodigo").Value = .Item("codigo")
                                        cm17.ExecuteNonQuery()
                                    End With
                                Next
                                ' Runs once per added size rather than once per colour, so an
                                ' existing colour with no added sizes keeps its eanok value, and
                                ' one with several added sizes is reset several times to the same
                                ' result.
                                cm18.Parameters("pcodigo").Value = tbCoresEnvio.Rows(l_i).Item("cod_modelocor")
                                cm18.ExecuteNonQuery()
                            End If
                        Next
                    End If
                Next
            End If

            ' A supplier code of 0 skips the supplier-brand link entirely.
            If wn_codfornecedor <> 0 Then
                dr_fornecedor_marca = cm19.ExecuteReader
                ' Only existence matters, so any matching row counts as found and the link is
                ' inserted at most once per save.
                If dr_fornecedor_marca.Read Then
                    l_encontrou_fornecedor_marca = True
                End If
                ' The reader must be closed before cm20 runs, because the connection cannot
                ' execute another command while a reader is open on it unless the connection
                ' string enables multiple active result sets.
                dr_fornecedor_marca.Close()
                If Not l_encontrou_fornecedor_marca Then
                    cm20.ExecuteNonQuery()
                End If
            End If

            ' The commit happens before the result is filled, so vf True means every write above
            ' was committed.
            tr.Commit()
            fechar_cn(cn1)

            ' For an insert this is the new identity; for an update it is the key the caller
            ' passed in.
            tb1.Rows(0)("codigo") = wn_codigomodelo
            tb1.Rows(0)("mensagem") = ""
            tb1.Rows(0)("vf") = True

        Catch ex As Exception
            Try
                ' Undoes every write since BeginTransaction, including any inserted model,
                ' colours, products and queue rows, so the caller gets codigo 0 and nothing is
                ' left half-saved.
                tr.Rollback()
                fechar_cn(cn1)
                tb1.Rows(0)("codigo") = 0
                ' The caller receives the text that mensagem_erro_comum builds from the original
                ' exception's message.
                tb1.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb1.Rows(0)("vf") = False
            Catch ex2 As Exception
                ' Reached when the rollback or the message call itself throws; the original
                ' exception's text is then replaced by a fixed message.
                fechar_cn(cn1)
                tb1.Rows(0)("codigo") = 0
                tb1.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb1.Rows(0)("vf") = False
            End Try
        End Try

        Return tb1

    End Function

    ''' <summary>
    ''' Writes the pontos value of each row in tbModeloCor to the modelo_cor row with the same
    ''' codigo, all in one transaction, so either every row is updated or none is. Unlike the save,
    ''' this function never sets the result's codigo column; an empty input table commits nothing
    ''' and still returns vf True.
    ''' </summary>
    Public Function frmAlterarPontos_Confirma(ByVal wn_registro As Integer,
                                               ByVal tbModeloCor As DataTable) As DataTable

        Dim cn1 As New SqlConnection
        cn1.ConnectionString = string_conexao(wn_registro)

        Dim tb1 As New dsRetornoWeb.retornoDataTable
        tb1.Rows.Add()
        tb1.Rows(0)("mensagem") = ""
        tb1.Rows(0)("vf") = False

        Dim cm1 As New SqlCommand
        cm1.Connection = cn1
        cm1.CommandText = "update modelo_cor set pontos=@ppontos where codigo=@pcodigo"
        cm1.Parameters.Add("ppontos", SqlDbType.Int)
        cm1.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim l_i As Integer
        Dim tr As SqlTransaction

        Try
            abrir_cnSQL(cn1)
            tr = cn1.BeginTransaction
            ' The single command must be bound to the transaction before use, for the same reason
            ' as in the save.
            cm1.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn1)
            tb1.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb1.Rows(0)("vf") = False
            Return tb1
        End Try

        Try

            ' A codigo that matches no modelo_cor row updates nothing and raises no error, so it
            ' does not cause a rollback.
            For l_i = 0 To tbModeloCor.Rows.Count - 1
                With tbModeloCor.Rows(l_i)
                    cm1.Parameters("ppontos").Value = .Item("pontos")
                    cm1.Parameters("pcodigo").Value = .Item("codigo")
                    cm1.ExecuteNonQuery()
                End With
            Next

            tr.Commit()
            fechar_cn(cn1)

            tb1.Rows(0)("mensagem") = ""
            tb1.Rows(0)("vf") = True

        Catch ex As Exception
            Try
                ' Any row that fails undoes the rows already updated in this call, because all of
                ' them share the one transaction.
                tr.Rollback()
                fechar_cn(cn1)
                tb1.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb1.Rows(0)("vf") = False
            Catch ex2 As Exception
                ' Reached when the rollback or the message call throws, as in the save; the
                ' original error text is lost.
                fechar_cn(cn1)
                tb1.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb1.Rows(0)("vf") = False
            End Try
        End Try

        Return tb1

    End Function

End Module
