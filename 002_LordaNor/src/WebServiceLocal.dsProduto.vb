' Runs database work for the provision and product screens, each call using a connection built by
' string_conexao from wn_registro. One function saves a provision header and its installment rows
' in a single transaction, choosing insert or update from the code it is given, and reports the
' outcome in a one-row table with mensagem, vf and codigo. The other functions are read-only
' queries that fill a DataTable named "retorno" through SqlDataAdapter. On any exception they
' clear the table's columns and return it anyway, so callers spot a failed read by a table with no
' columns rather than by an exception.
Imports System.Data.SqlClient
Imports LordaNor.dsRetornoWeb

Partial Module WebServiceLocal


    ''' <summary>
    ''' A wn_codigonota of 0 inserts a new header. Any other value updates that header, deletes its
    ''' detail rows and then inserts every row of tbTituloIncluir, so the details are replaced as a
    ''' whole and never merged. Only row 0 of tbCabecalho is read, so it must have at least one row.
    ''' </summary>
    Public Function frmProvisoesLancar_Salvar(wn_registro As Integer, wn_codigonota As Integer, tbCabecalho As DataTable, tbTituloIncluir As DataTable) As DataTable
        Dim cn As New SqlConnection()
        cn.ConnectionString = string_conexao(wn_registro)

        ' The result row starts with failure defaults (vf False, codigo 0), so a path that does
        ' not overwrite them still reports failure to the caller.
        Dim dsRET As New retornoDataTable()
        dsRET.Rows.Add()
        dsRET.Rows(0).Item("mensagem") = ""
        dsRET.Rows(0).Item("vf") = False
        dsRET.Rows(0).Item("codigo") = 0

        'comando insert cabeçalho
        Dim i As Integer
        Dim cm_1 As New SqlCommand()
        cm_1.Connection = cn
        ' The trailing select cast(scope_identity() as int) makes ExecuteScalar return the
        ' identity of the header just inserted in this scope, which the detail inserts then use as
        ' cod_nota.
        cm_1.CommandText = "insert into cp_provisaocab (cod_ccusto,cod_grupo,cod_subgrupo,dtlanca,vlliquido,obs,tipodc,qtdparcelas,dtprimeirovencimento,dtultimovencimento) values (@pcod_ccusto,@pcod_grupo,@pcod_subgrupo,@pdtlanca,@pvlliquido,@pobs,@ptipodc,@pqtdparcelas,@pdtprimeirovencimento,@pdtultimovencimento); select cast(scope_identity() as int)"
        cm_1.Parameters.Add("pcod_ccusto", SqlDbType.Int)
        cm_1.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cm_1.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cm_1.Parameters.Add("pdtlanca", SqlDbType.Date)
        cm_1.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cm_1.Parameters.Add("pobs", SqlDbType.VarChar)
        cm_1.Parameters.Add("ptipodc", SqlDbType.VarChar)
        cm_1.Parameters.Add("pqtdparcelas", SqlDbType.Int)
        cm_1.Parameters.Add("pdtprimeirovencimento", SqlDbType.Date)
        cm_1.Parameters.Add("pdtultimovencimento", SqlDbType.Date)
        ' Values are copied from the header row before the connection opens. A DBNull cell is
        ' passed through and stored as SQL NULL.
        With tbCabecalho.Rows(0)
            cm_1.Parameters("pcod_ccusto").Value = .Item("cod_ccusto")
            cm_1.Parameters("pcod_grupo").Value = .Item("cod_grupo")
            cm_1.Parameters("pcod_subgrupo").Value = .Item("cod_subgrupo")
            ' dtlanca ignores the header table and takes the current date of the machine running
            ' this code; the update command does the same, so editing a provision also resets its
            ' launch date.
            cm_1.Parameters("pdtlanca").Value = Today()
            cm_1.Parameters("pvlliquido").Value = .Item("vlliquido")
            cm_1.Parameters("pobs").Value = .Item("obs")
            cm_1.Parameters("ptipodc").Value = .Item("tipodc")
            cm_1.Parameters("pqtdparcelas").Value = .Item("qtdparcelas")
            cm_1.Parameters("pdtprimeirovencimento").Value = .Item("dtprimeirovencimento")
            cm_1.Parameters("pdtultimovencimento").Value = .Item("dtultimovencimento")
        End With




        'comando update cabecalho
        Dim cm_2 As New SqlCommand()
        cm_2.Connection = cn
        ' Carries the same columns as the insert plus the where on codigo. Both header commands
        ' are built on every call, although only one of them runs.
        cm_2.CommandText = "update cp_provisaocab set cod_ccusto=@pcod_ccusto,cod_grupo=@pcod_grupo,cod_subgrupo=@pcod_subgrupo,dtlanca=@pdtlanca,vlliquido=@pvlliquido,obs=@pobs,tipodc=@ptipodc,qtdparcelas=@pqtdparcelas,dtprimeirovencimento=@pdtprimeirovencimento,dtultimovencimento=@pdtultimovencimento where codigo=@pcodigo"
        cm_2.Parameters.Add("pcod_ccusto", SqlDbType.Int)
        cm_2.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cm_2.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cm_2.Parameters.Add("pdtlanca", SqlDbType.Date)
        cm_2.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cm_2.Parameters.Add("pobs", SqlDbType.VarChar)
        cm_2.Parameters.Add("ptipodc", SqlDbType.VarChar)
        cm_2.Parameters.Add("pqtdparcelas", SqlDbType.Int)
        cm_2.Parameters.Add("pdtprimeirovencimento", SqlDbType.Date)
        cm_2.Parameters.Add("pdtultimovencimento", SqlDbType.Date)
        cm_2.Parameters.Add("pcodigo", SqlDbType.Int)
        With tbCabecalho.Rows(0)
            cm_2.Parameters("pcod_ccusto").Value = .Item("cod_ccusto")
            cm_2.Parameters("pcod_grupo").Value = .Item("cod_grupo")
            cm_2.Parameters("pcod_subgrupo").Value = .Item("cod_subgrupo")
            cm_2.Parameters("pdtlanca").Value = Today()
            cm_2.Parameters("pvlliquido").Value = .Item("vlliquido")
            cm_2.Parameters("pobs").Value = .Item("obs")
            cm_2.Parameters("ptipodc").Value = .Item("tipodc")
            cm_2.Parameters("pqtdparcelas").Value = .Item("qtdparcelas")
            cm_2.Parameters("pdtprimeirovencimento").Value = .Item("dtprimeirovencimento")
            cm_2.Parameters("pdtultimovencimento").Value = .Item("dtultimovencimento")
            cm_2.Parameters("pcodigo").Value = wn_codigonota
        End With


        'comando insert titulos
        Dim cm_3 As New SqlCommand()
        cm_3.Connection = cn
        ' Only the parameters are declared here; their values are set per detail row inside the
        ' loop, so pcod_nota can take the identity produced by cm_1.
        cm_3.CommandText = "insert into cp_provisaodet (cod_nota,nparcela,dtvencimento,vloriginal) values (@pcod_nota,@pnparcela,@pdtvencimento,@pvloriginal)"
        cm_3.Parameters.Add("pcod_nota", SqlDbType.Int)
        cm_3.Parameters.Add("pnparcela", SqlDbType.Int)
        cm_3.Parameters.Add("pdtvencimento", SqlDbType.Date)
        cm_3.Parameters.Add("pvloriginal", SqlDbType.Decimal)


        'comando deletar titulos
        Dim cm_4 As New SqlCommand()
        cm_4.Connection = cn
        ' Removes every existing detail of the header, ready for the full reinsert that follows.
        cm_4.CommandText = "delete from cp_provisaodet where cod_nota=@pcod_nota"
        cm_4.Parameters.Add("pcod_nota", SqlDbType.Int)
        cm_4.Parameters("pcod_nota").Value = wn_codigonota

        'abrir conexao
        Dim tr As SqlTransaction
        Try
            ' All four commands get the transaction because SqlCommand throws when it runs on a
            ' connection with a pending local transaction without having that transaction
            ' assigned.
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm_1.Transaction = tr
            cm_2.Transaction = tr
            cm_3.Transaction = tr
            cm_4.Transaction = tr
        Catch ex As Exception
            ' If opening the connection or starting the transaction fails, the function returns at
            ' once with a fixed message, and no command has run.
            fechar_cn(cn)

            dsRET.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dsRET.Rows(0).Item("vf") = False
            dsRET.Rows(0).Item("codigo") = 0
            Return dsRET
        End Try

        'salvar registro principal
        Try

            ' The header is written first so that its code exists before any detail row refers to
            ' it. On the update path the order is header update, then detail delete, then the
            ' insert loop.
            If wn_codigonota = 0 Then
                'incluir cabecalho
                With tbCabecalho.Rows(0)
                    'descobrir ultimo codigo inserido
                    wn_codigonota = CInt(cm_1.ExecuteScalar())

                End With
            Else
                'alterar cabecalho
                cm_2.ExecuteNonQuery()

                'deletar titulos
                cm_4.ExecuteNonQuery()

            End If

            'incluir titulos
            For i = 0 To tbTituloIncluir.Rows.Count - 1
                With tbTituloIncluir.Rows(i)
                    ' Example: a new header receives identity 57 and tbTituloIncluir has three
                    ' rows, so three cp_provisaodet rows are written with cod_nota 57, each taking
                    ' nparcela, dtvencimento and vloriginal from its own row. An empty
                    ' tbTituloIncluir saves the header alone; on update, that also leaves it with
                    ' no details.
                    cm_3.Parameters("pcod_nota").Value = wn_codigonota
                    cm_3.Parameters("pnparcela").Value = .Item("nparcela")
                    ' data_sem_hora is applied to the due date before it is stored. If the cell is
                    ' DBNull, CDate throws, which reaches the catch below and rolls back the
                    ' header as well.
                    cm_3.Parameters("pdtvencimento").Value = data_sem_hora(CDate(.Item("dtvencimento")))
                    cm_3.Parameters("pvloriginal").Value = .Item("vloriginal")
                    cm_3.ExecuteNonQuery()
                End With
            Next

            'efetivar alterações
            tr.Commit()
            ' The connection is closed only after the commit succeeds. The success fields are
            ' filled after that.
            fechar_cn(cn)

            dsRET.Rows(0).Item("mensagem") = ""
            dsRET.Rows(0).Item("vf") = True
            ' codigo holds the new identity on insert or the code that was passed in on update, so
            ' the caller can reload the saved provision either way.
            dsRET.Rows(0).Item("codigo") = wn_codigonota


        Catch ex As Exception

            Try
                ' Any failure in the header, delete or detail steps rolls back the whole save, so
                ' no partial provision remains. The message shown is built by mensagem_erro_comum
                ' from the exception text.
                tr.Rollback()
                fechar_cn(cn)

                dsRET.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dsRET.Rows(0).Item("vf") = False
                dsRET.Rows(0).Item("codigo") = 0

            Catch ex2 As Exception
                ' Reached when the rollback itself throws. The connection is still closed, and a
                ' generic communication message replaces the database error.
                fechar_cn(cn)
                dsRET.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dsRET.Rows(0).Item("vf") = False
                dsRET.Rows(0).Item("codigo") = 0
            End Try

        End Try

        Return dsRET

    End Function

    ''' <summary>
    ''' The ativo filter matches either of the two flags. True,True returns only active models,
    ''' False,False only inactive ones, and True,False or False,True returns both. Rows with NULL
    ''' ativo never match.
    ''' </summary>
    Public Function dsProduto_modelo(wn_registro As Integer, wl_ativo1 As Boolean, wl_ativo2 As Boolean) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' Results are sorted by description. The connection is never opened here, because
        ' SqlDataAdapter.Fill opens a closed connection and closes it again after reading.
        cm.CommandText = "SELECT * FROM modelo where (ativo=@pativo1 or ativo=@pativo2) order by modelo.descricao"

        cm.Parameters.Add("pativo1", SqlDbType.Bit)
        cm.Parameters.Add("pativo2", SqlDbType.Bit)

        cm.Parameters("pativo1").Value = wl_ativo1
        cm.Parameters("pativo2").Value = wl_ativo2

        ' Any failure in the adapter or the query ends in the catch below, which returns an empty,
        ' column-less table instead of throwing.
        Try
            Dim da As New SqlClient.SqlDataAdapter(cm)
            da.Fill(dt)
        Catch ex As Exception
            'tratamento de erro levantado lá em cima
            dt.Columns.Clear()
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' Applies the same two-flag ativo rule as dsProduto_modelo, combined with an exact match on
    ''' codigo.
    ''' </summary>
    Public Function dsProduto_modelo_codigo(wn_registro As Integer, wn_codigo As Integer, wl_ativo1 As Boolean, wl_ativo2 As Boolean) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "SELECT * FROM modelo WHERE (codigo = @pcodigo) AND (ativo = @pativo1 OR ativo = @pativo2) order by modelo.descricao"

        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters.Add("pativo1", SqlDbType.Bit)
        cm.Parameters.Add("pativo2", SqlDbType.Bit)

        cm.Parameters("pcodigo").Value = wn_codigo
        cm.Parameters("pativo1").Value = wl_ativo1
        cm.Parameters("pativo2").Value = wl_ativo2

        Try
            Dim da As New SqlClient.SqlDataAdapter(cm)
            da.Fill(dt)
        Catch ex As Exception
            'tratamento de erro levantado lá em cima
            dt.Columns.Clear()
        End Try

        Return dt
    End Function

    Public Function dsProduto_modelo_codmarca(wn_registro As Integer, wn_cod_marca As Integer, wl_ativo1 As Boolean, wl_ativo2 As Boolean) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' Sorted by dtcadastro descending, so the most recently registered models of the brand
        ' come first.
        cm.CommandText = "SELECT * FROM modelo WHERE (cod_marca = @pcod_marca) AND (ativo = @pativo1 OR ativo = @pativo2) order by modelo.dtcadastro desc"

        cm.Parameters.Add("pcod_marca", SqlDbType.Int)
        cm.Parameters.Add("pativo1", SqlDbType.Bit)
        cm.Parameters.Add("pativo2", SqlDbType.Bit)

        cm.Parameters("pcod_marca").Value = wn_cod_marca
        cm.Parameters("pativo1").Value = wl_ativo1
        cm.Parameters("pativo2").Value = wl_ativo2

        Try
            Dim da As New SqlClient.SqlDataAdapter(cm)
            da.Fill(dt)
        Catch ex As Exception
            'tratamento de erro levantado lá em cima
            dt.Columns.Clear()
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' Has no ativo filter, so inactive models referenced by the purchase order are returned too.
    ''' </summary>
    Public Function dsProduto_modelo_codpedcompra(wn_registro As Integer, wn_cod_pedcompra As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' The grouped subquery yields each cod_modelo of the order once, and IN returns each model
        ' row once however many items refer to it.
        cm.CommandText = "SELECT * FROM modelo WHERE (codigo IN (SELECT cod_modelo FROM pedcompra_item WHERE (cod_pedcompra = @pcod_pedcompra) GROUP BY cod_modelo)) order by modelo.descricao"

        cm.Parameters.Add("pcod_pedcompra", SqlDbType.Int)

        cm.Parameters("pcod_pedcompra").Value = wn_cod_pedcompra

        Try
            Dim da As New SqlClient.SqlDataAdapter(cm)
            da.Fill(dt)
        Catch ex As Exception
            'tratamento de erro levantado lá em cima
            dt.Columns.Clear()
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' A model appears once for each fornecedor_marca row linking its brand to the supplier. Both
    ''' modelo and marca have a codigo column, so Fill renames the later duplicate column by adding
    ''' a numeric suffix.
    ''' </summary>
    Public Function dsProduto_modelo_fornecedor(wn_registro As Integer, wn_cod_fornecedor As Integer, wl_ativo1 As Boolean, wl_ativo2 As Boolean) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' select * returns the columns of all three joined tables. Callers must read the model
        ' fields by the names that Fill assigns.
        cm.CommandText = "SELECT * FROM modelo INNER JOIN marca ON modelo.cod_marca = marca.codigo INNER JOIN fornecedor_marca ON marca.codigo = fornecedor_marca.cod_marca WHERE (fornecedor_marca.cod_fornecedor = @pcod_fornecedor) and (modelo.ativo=@pativo1 or modelo.ativo=@pativo2) order by modelo.descricao"

        cm.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cm.Parameters.Add("pativo1", SqlDbType.Bit)
        cm.Parameters.Add("pativo2", SqlDbType.Bit)

        cm.Parameters("pcod_fornecedor").Value = wn_cod_fornecedor
        cm.Parameters("pativo1").Value = wl_ativo1
        cm.Parameters("pativo2").Value = wl_ativo2

        Try
            Dim da As New SqlClient.SqlDataAdapter(cm)
            da.Fill(dt)
        Catch ex As Exception
            'tratamento de erro levantado lá em cima
            dt.Columns.Clear()
        End Try

        Return dt
    End Function

    Public Function dsProduto_modelo_partedescricao(wn_registro As Integer, wc_descricao As String, wl_ativo1 As Boolean, wl_ativo2 As Boolean) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' The text is wrapped in % on both sides, so it matches anywhere in the description. Any
        ' %, _ or [ typed by the user also act as LIKE patterns, and an empty string matches every
        ' non-null description.
        cm.CommandText = "SELECT * FROM modelo WHERE (descricao LIKE '%' + @pDescricao + '%') AND (ativo = @pativo1 OR ativo = @pativo2) order by modelo.dtcadastro desc"

        cm.Parameters.Add("pDescricao", SqlDbType.VarChar)
        cm.Parameters.Add("pativo1", SqlDbType.Bit)
        cm.Parameters.Add("pativo2", SqlDbType.Bit)

        cm.Parameters("pDescricao").Value = wc_descricao
        cm.Parameters("pativo1").Value = wl_ativo1
        cm.Parameters("pativo2").Value = wl_ativo2

        Try
            Dim da As New SqlClient.SqlDataAdapter(cm)
            da.Fill(dt)
        Catch ex As Exception
            'tratamento de erro levantado lá em cima
            dt.Columns.Clear()
        End Try

        Return dt
    End Function

    Public Function dsProduto_categoria(wn_registro As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' Categories with a higher ordem come first, with ties sorted alphabetically. There is no
        ' filter, so every category is returned.
        cm.CommandText = "SELECT * FROM categoria order by ordem desc,descricao"
        Try
            Dim da As New SqlClient.SqlDataAdapter(cm)
            da.Fill(dt)
        Catch ex As Exception
            'tratamento de erro levantado lá em cima
            dt.Columns.Clear()
        End Try

        Return dt
    End Function

    Public Function dsProduto_gradeaux(wn_registro As Integer, wn_cod_grade As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' nova is a constant int 0 added to each size row, giving the caller a column to mark rows
        ' it adds. Rows follow the size's ordem rather than its description.
        cm.CommandText = "select gradetamanho.*,tamanho.descricao,tamanho.ordem,CAST(0 AS int) AS nova from gradetamanho inner join tamanho on gradetamanho.cod_tamanho=tamanho.codigo where cod_grade=@pcod_grade order by tamanho.ordem"

        cm.Parameters.Add("pcod_grade", SqlDbType.Int)
        cm.Parameters("pcod_grade").Value = wn_cod_grade
        Try
            Dim da As New SqlClient.SqlDataAdapter(cm)
            da.Fill(dt)
        Catch ex As Exception
            'tratamento de erro levantado lá em cima
            dt.Columns.Clear()
        End Try

        Return dt
    End Function

    Public Function dsProduto_modelo_cor_aux_codmodelo(wn_registro As Integer, wn_cod_modelo As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' ok (bit false) and letra (empty one-character varchar) are placeholder columns that come
        ' back already typed, so the caller can fill them without adding columns itself.
        cm.CommandText = "select modelo_cor.*,cor.descricao,CAST(0 AS bit) AS ok,CAST('' as varchar(1)) as letra from modelo_cor inner join cor on modelo_cor.cod_cor=cor.codigo where modelo_cor.cod_modelo=@pcod_modelo order by cor.descricao"

        cm.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cm.Parameters("pcod_modelo").Value = wn_cod_modelo
        Try
            Dim da As New SqlClient.SqlDataAdapter(cm)
            da.Fill(dt)
        Catch ex As Exception
            'tratamento de erro levantado lá em cima
            dt.Columns.Clear()
        End Try

        Return dt
    End Function

    Public Function dsProduto_atribuir_codbarras(wn_registro As Integer, wn_cod_modelo As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' Inner joins drop any product whose colour variant, model or size row is missing. Sorting
        ' by cor_aux and then tamanho.ordem groups each colour's sizes in size order.
        cm.CommandText = "select modelo_cor.cor_aux,tamanho.descricao,produto.codigo,produto.cod_modelocor,produto.codbarras,produto.atribuido,produto.codproprio,produto.sku,produto.codEAN from ((produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo) inner join modelo on modelo_cor.cod_modelo=modelo.codigo) inner join tamanho on produto.cod_tamanho=tamanho.codigo where modelo.codigo=@pcod_modelo order by modelo_cor.cor_aux, tamanho.ordem"

        cm.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cm.Parameters("pcod_modelo").Value = wn_cod_modelo
        Try
            Dim da As New SqlClient.SqlDataAdapter(cm)
            da.Fill(dt)
        Catch ex As Exception
            'tratamento de erro levantado lá em cima
            dt.Columns.Clear()
        End Try

        Return dt
    End Function

    Public Function dsProduto_modelo_cor_codpedcompra(wn_registro As Integer, wn_cod_pedcompra As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' Returns each colour variant used by the purchase order's items once, with no ordering.
        cm.CommandText = "SELECT modelo_cor.* FROM modelo_cor WHERE (codigo IN (SELECT cod_modelocor FROM pedcompra_item WHERE (cod_pedcompra = @pcod_pedcompra) GROUP BY cod_modelocor))"

        cm.Parameters.Add("pcod_pedcompra", SqlDbType.Int)

        cm.Parameters("pcod_pedcompra").Value = wn_cod_pedcompra

        Try
            Dim da As New SqlClient.SqlDataAdapter(cm)
            da.Fill(dt)
        Catch ex As Exception
            'tratamento de erro levantado lá em cima
            dt.Columns.Clear()
        End Try

        Return dt
    End Function

    Public Function dsProduto_produto_codmodelo(wn_registro As Integer, wn_cod_modelo As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' Returns every product of every colour variant of the model, in whatever order the server
        ' gives.
        cm.CommandText = "SELECT * FROM produto WHERE (cod_modelocor IN (SELECT codigo FROM modelo_cor WHERE (cod_modelo = @pcod_modelo)))"

        cm.Parameters.Add("pcod_modelo", SqlDbType.Int)

        cm.Parameters("pcod_modelo").Value = wn_cod_modelo

        Try
            Dim da As New SqlClient.SqlDataAdapter(cm)
            da.Fill(dt)
        Catch ex As Exception
            'tratamento de erro levantado lá em cima
            dt.Columns.Clear()
        End Try

        Return dt
    End Function

    Public Function dsProduto_produto_em_pedido_aberto(wn_registro As Integer, wn_cod_modelo As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' top 1 turns this into an existence check: one row means some open order for the model
        ' matches, and no rows means none does. Because a failed query also yields no rows,
        ' callers must check the column count to tell the two apart.
        cm.CommandText = "select top 1 codigo from pedcompra where cod_status=1 and cod_statusrecebe<>3 and saldo<>0 and dtentrega>=@pdtentrega and codigo in (select cod_pedcompra from pedcompra_item where cod_modelo=@pcod_modelo)"

        cm.Parameters.Add("pdtentrega", SqlDbType.Date)
        cm.Parameters.Add("pcod_modelo", SqlDbType.Int)

        ' The cutoff is the same day three months before today. AddMonths clamps to the end of a
        ' shorter month, so running on the 31st of a month gives the 30th when the target month
        ' has 30 days.
        cm.Parameters("pdtentrega").Value = Today.AddMonths(-3)
        cm.Parameters("pcod_modelo").Value = wn_cod_modelo

        Try
            Dim da As New SqlClient.SqlDataAdapter(cm)
            da.Fill(dt)
        Catch ex As Exception
            'tratamento de erro levantado lá em cima
            dt.Columns.Clear()
        End Try

        Return dt
    End Function

End Module
