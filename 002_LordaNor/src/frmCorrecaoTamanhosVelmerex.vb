' Finds every colour and size combination of the model in VariaveisPublicas.stProduto that has no
' product row, and creates those missing products. On load the form reads the model's colours, the
' sizes already used by any of its colours, the colour and size pairs that exist, and the active
' stores. If any of these tables is empty, the form shows an error and closes. Otherwise it
' crosses colours with sizes into tbFalta. SimpleButton1 writes tbFalta to the database in one
' transaction, giving each new product a barcode and queuing an insert notice for every active
' store.
Imports DevExpress.XtraEditors

Public Class frmCorrecaoTamanhosVelmerex
    'rotina para ocultar o CloseButton

    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' Read when the window is created; the Or keeps the base form's other class style bits.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' Form-level tables filled by carregar_basicos and read by identificar_faltantes; each loader
    ''' replaces the instance rather than refilling it.
    ''' </summary>
    Dim tbCor As New DataTable
    Dim tbTamanho As New DataTable
    Dim tbModeloCor As New DataTable

    ''' <summary>
    ''' Active stores; each new product is queued once for every row here.
    ''' </summary>
    Dim tbLojas As New DataTable

    ''' <summary>
    ''' Missing colour and size pairs; corrigir_modelo_salvar inserts one product per row.
    ''' </summary>
    Dim tbFalta As New DataTable

    Private Sub frmCorrecaoTamanhosVelmerex_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The columns are created only here, and identificar_faltantes assumes they already exist
        ' when it adds rows.
        tbFalta.Columns.Add("cod_modelocor", GetType(Integer))
        tbFalta.Columns.Add("cod_tamanho", GetType(Integer))


        ' Missing pairs are computed only when all four tables loaded; otherwise the form disposes
        ' itself after the error message.
        If Not carregar_basicos() Then
            Me.Dispose()
        Else
            identificar_faltantes()
        End If
    End Sub

    Public Function carregar_basicos() As Boolean
        Me.tbCor.Rows.Clear()
        Me.tbTamanho.Rows.Clear()
        Me.tbModeloCor.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()

            ' Each loader catches its own SQL errors and returns a table with no columns, so a
            ' failed query surfaces in the emptiness check below rather than in this Catch.
            Me.tbCor = carrega_cor()
            Me.tbTamanho = carrega_tamanho()
            Me.tbModeloCor = carrega_modelocor()


            Me.tbLojas = carrega_loja()
            ' The waiting indicator is closed on both paths, here and in the Catch, before any
            ' error message appears.
            Rotinas.fechar_aguardando()

            ' Or evaluates all four checks; any empty table fails the load, including a model with
            ' no products yet, whose size list comes back empty.
            If Rotinas.tb_Vazia(tbCor) Or Rotinas.tb_Vazia(tbTamanho) Or Rotinas.tb_Vazia(tbModeloCor) Or Rotinas.tb_Vazia(tbLojas) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas.")
                Return False
            End If

            GridControl1.DataSource = tbCor
            GridControl2.DataSource = tbTamanho
            GridControl3.DataSource = tbModeloCor

            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Crosses every colour with every size and keeps the pairs absent from tbModeloCor. For
    ''' example, with 2 colours, 3 sizes and 4 existing pairs, 6 pairs are tested and 2 rows land in
    ''' tbFalta. The cost grows as colours × sizes × existing pairs.
    ''' </summary>
    Public Function identificar_faltantes() As Boolean
        Me.tbFalta.Rows.Clear()

        Dim i As Int32 = 0
        Dim j As Int32 = 0
        Dim k As Int32 = 0

        Dim bexiste As Boolean

        For i = 0 To tbCor.Rows.Count - 1
            For j = 0 To tbTamanho.Rows.Count - 1
                ' Reset for each colour and size pair before the scan.
                bexiste = False
                For k = 0 To tbModeloCor.Rows.Count - 1
                    ' The colour code, in column codigo of tbCor, is matched against
                    ' cod_modelocor; the first match is enough, so the scan stops there.
                    If tbCor.Rows(i).Item("codigo") = tbModeloCor.Rows(k).Item("cod_modelocor") And tbTamanho.Rows(j).Item("cod_tamanho") = tbModeloCor.Rows(k).Item("cod_tamanho") Then
                        bexiste = True
                        Exit For
                    End If
                Next
                If Not bexiste Then
                    ' A blank row is added and then filled through its index as the last row.
                    Me.tbFalta.Rows.Add()
                    With tbFalta.Rows(tbFalta.Rows.Count - 1)
                        .Item("cod_modelocor") = tbCor.Rows(i).Item("codigo")
                        .Item("cod_tamanho") = tbTamanho.Rows(j).Item("cod_tamanho")
                    End With
                End If
            Next

        Next

        ' Grid 4 shows the pairs that will be created if the user confirms.
        Me.tbFalta.AcceptChanges()
        Me.GridControl4.DataSource = Me.tbFalta
        Return True

    End Function

    ''' <summary>
    ''' Lists every colour of the model from modelo_cor, whether or not it has products, so a colour
    ''' without products gets every size marked missing. Fill opens and closes the connection
    ''' itself.
    ''' </summary>
    Public Function carrega_cor() As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = VariaveisPublicas.wc_cnDireta

        Dim dtb As New DataTable("retorno")
        Dim daptb As SqlClient.SqlDataAdapter


        Dim cmdSql As New SqlClient.SqlCommand
        cmdSql.Connection = cn
        cmdSql.CommandText = "select codigo from modelo_cor where cod_modelo=@pcod_modelo order by codigo"
        cmdSql.Parameters.Add("pcod_modelo", SqlDbType.Int)

        cmdSql.Parameters("pcod_modelo").Value = VariaveisPublicas.stProduto.cod_modelo
        Try
            daptb = New SqlClient.SqlDataAdapter(cmdSql)
            daptb.Fill(dtb)


        Catch ex As Exception
            dtb.Columns.Clear()
        End Try
        Return dtb
    End Function

    ''' <summary>
    ''' Distinct sizes that at least one colour of the model already has as a product; a size no
    ''' colour uses is never proposed.
    ''' </summary>
    Public Function carrega_tamanho() As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = VariaveisPublicas.wc_cnDireta

        Dim dtb As New DataTable("retorno")
        Dim daptb As SqlClient.SqlDataAdapter


        Dim cmdSql As New SqlClient.SqlCommand
        cmdSql.Connection = cn
        cmdSql.CommandText = "select cod_tamanho from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where cod_modelo=@pcod_modelo group by cod_tamanho"
        cmdSql.Parameters.Add("pcod_modelo", SqlDbType.Int)

        cmdSql.Parameters("pcod_modelo").Value = VariaveisPublicas.stProduto.cod_modelo
        Try
            daptb = New SqlClient.SqlDataAdapter(cmdSql)
            daptb.Fill(dtb)


        Catch ex As Exception
            dtb.Columns.Clear()
        End Try
        Return dtb
    End Function

    ''' <summary>
    ''' Existing colour and size pairs of the model, one row each because of the group by;
    ''' identificar_faltantes searches this list.
    ''' </summary>
    Public Function carrega_modelocor() As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = VariaveisPublicas.wc_cnDireta

        Dim dtb As New DataTable("retorno")
        Dim daptb As SqlClient.SqlDataAdapter

        Dim cmdSql As New SqlClient.SqlCommand
        cmdSql.Connection = cn
        cmdSql.CommandText = "select cod_modelocor,cod_tamanho from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where cod_modelo=@pcod_modelo group by cod_modelocor,cod_tamanho"
        cmdSql.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmdSql.Parameters("pcod_modelo").Value = VariaveisPublicas.stProduto.cod_modelo

        Try
            daptb = New SqlClient.SqlDataAdapter(cmdSql)
            daptb.Fill(dtb)
        Catch ex As Exception
            dtb.Columns.Clear()
        End Try
        Return dtb
    End Function

    ''' <summary>
    ''' All active stores, independent of the model.
    ''' </summary>
    Public Function carrega_loja() As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = VariaveisPublicas.wc_cnDireta

        Dim dtb As New DataTable("retorno")
        Dim daptb As SqlClient.SqlDataAdapter

        Dim cmdSql As New SqlClient.SqlCommand
        cmdSql.Connection = cn
        cmdSql.CommandText = "select codigo from loja where ativo=1"
        Try
            daptb = New SqlClient.SqlDataAdapter(cmdSql)
            daptb.Fill(dtb)
        Catch ex As Exception
            dtb.Columns.Clear()
        End Try
        Return dtb
    End Function

    ''' <summary>
    ''' Nothing to do when no pair is missing. After a successful save the form closes; after a
    ''' failure it stays open with the same list.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If tbFalta.Rows.Count = 0 Then
            Exit Sub
        End If

        If Not Rotinas.confirma("Corrigir", "Pode corrigir modelo ?") Then
            Exit Sub
        End If
        If corrigir_modelo_salvar() Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Inserts one product per row of tbFalta and returns True only after the whole batch commits.
    ''' For example, 2 missing pairs and 3 active stores give 2 inserts, 2 barcode updates, 6
    ''' produto_atualiza rows and 6 comunica increments, raising each store's comunica by 2.
    ''' </summary>
    Public Function corrigir_modelo_salvar() As Boolean
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = VariaveisPublicas.wc_cnDireta

        Dim cmdInsTam As New SqlClient.SqlCommand
        cmdInsTam.Connection = cn
        ' The product starts with an empty barcode because the barcode is derived from the
        ' generated code, which this same batch returns through scope_identity.
        cmdInsTam.CommandText = "insert into produto (cod_modelocor,cod_tamanho,codbarras) values (@pcod_modelocor,@pcod_tamanho,''); select cast(scope_identity() as int)"
        cmdInsTam.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        cmdInsTam.Parameters.Add("pcod_tamanho", SqlDbType.Int)


        Dim cmdUpdCodBarras As New SqlClient.SqlCommand
        cmdUpdCodBarras.Connection = cn
        cmdUpdCodBarras.CommandText = "update produto set codbarras=@pcodbarras where codigo=@pcodigo"
        cmdUpdCodBarras.Parameters.Add("pcodbarras", SqlDbType.VarChar)
        cmdUpdCodBarras.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdBarProdutoAtualiza As New SqlClient.SqlCommand
        cmdBarProdutoAtualiza.Connection = cn
        cmdBarProdutoAtualiza.CommandText = "insert into produto_atualiza (loja,cod_produto,operacao) values (@ploja,@pcod_produto,@poperacao)"
        cmdBarProdutoAtualiza.Parameters.Add("ploja", SqlDbType.Int)
        cmdBarProdutoAtualiza.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdBarProdutoAtualiza.Parameters.Add("poperacao", SqlDbType.VarChar)

        Dim cmdNumComunica As New SqlClient.SqlCommand
        cmdNumComunica.Connection = cn
        cmdNumComunica.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmdNumComunica.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim trans As SqlClient.SqlTransaction

        Dim i As Integer
        Dim cod_produto_cadastrado As Integer = 0
        Dim cod_ultimo_produto_cadastrado As Integer = 0


        ' Opening the connection and starting the transaction are guarded separately, so a failure
        ' here returns before any row is written.
        Try
            Rotinas.abrir_cnSQL(cn)
            trans = cn.BeginTransaction

            cmdInsTam.Transaction = trans
            cmdUpdCodBarras.Transaction = trans
            cmdBarProdutoAtualiza.Transaction = trans
            cmdNumComunica.Transaction = trans

        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            Rotinas.erro_comum(Err.Description)
            Return False
        End Try

        Try
            ' All four commands share the transaction, so every product and store row is written
            ' together or not at all.
            For i = 0 To tbFalta.Rows.Count - 1
                cmdInsTam.Parameters("pcod_modelocor").Value = tbFalta.Rows(i).Item("cod_modelocor")
                cmdInsTam.Parameters("pcod_tamanho").Value = tbFalta.Rows(i).Item("cod_tamanho")
                ' The insert returns the new product's code, which feeds the barcode and the
                ' store queue below.
                cod_ultimo_produto_cadastrado = cmdInsTam.ExecuteScalar()

                'atualizar codbarras
                cmdUpdCodBarras.Parameters("pcodbarras").Value = Rotinas.codigocompleto_ean13(cod_ultimo_produto_cadastrado)
                ' The new product's code serves as the input to the barcode and as the key of the
                ' update.
                cmdUpdCodBarras.Parameters("pcodigo").Value = cod_ultimo_produto_cadastrado
                cmdUpdCodBarras.ExecuteNonQuery()


                ' Every active store gets an insert notice for this product, and its comunica
                ' counter is raised once per product.
                For Each dr As DataRow In tbLojas.Rows
                    cmdBarProdutoAtualiza.Parameters("ploja").Value = dr.Item("codigo")
                    cmdBarProdutoAtualiza.Parameters("pcod_produto").Value = cod_ultimo_produto_cadastrado
                    cmdBarProdutoAtualiza.Parameters("poperacao").Value = "I"
                    cmdBarProdutoAtualiza.ExecuteNonQuery()

                    cmdNumComunica.Parameters("pcodigo").Value = dr.Item("codigo")
                    cmdNumComunica.ExecuteNonQuery()
                Next

            Next

            ' Commit happens only after every pair and every store row succeeded.
            trans.Commit()
            Rotinas.fechar_cn(cn)
            Return True

        Catch ex As Exception
            ' If the rollback itself throws, the save's own error is still shown.
            Try
                trans.Rollback()
                Rotinas.fechar_cn(cn)
                Rotinas.erro_comum(Err.Description)
                Return False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                Rotinas.erro_comum(ex.Message)
                Return False
            End Try
        End Try

    End Function

    ''' <summary>
    ''' Closes without saving; tbFalta is discarded with the form.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Me.Dispose()
    End Sub
End Class
