Imports System.Data
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Security.Cryptography
Imports System.ServiceModel

Imports MimeTypeMap

Partial Module WebServiceLocal

    ''' <summary>
    ''' Reads marketplace product, stock and price data into one DataSet, deletes a marketplace
    ''' model, and saves per-store marketplace flags. All three functions build their connection
    ''' string with string_conexao from the wn_registro value. The read function never opens the
    ''' connection itself, because SqlDataAdapter.Fill opens and closes a closed connection on its
    ''' own. The two write functions open the connection with abrir_cnSQL and close it with
    ''' fechar_cn. They run every statement inside one transaction and report the outcome in the
    ''' single row of a dsRetornoWeb.retornoDataTable, using its mensagem and vf columns.
    ''' </summary>
    Function frmMP_Atualizacao_Estoque(ByVal wn_registro As Integer, ByVal wn_seguranca As Integer, ByVal wc_whereloja As String, ByVal wn_codmodelo As Integer, ByVal wl_apenasprecos As Boolean, ByVal wc_usarmargemdif As String, ByVal wn_margemdif As Integer, ByVal wc_wherelojavirtual As String) As DataSet
        Dim cn As New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        Dim dsProduto As New DataSet

        ' The five tables are created up front, so a caller receives them even when their fill is
        ' skipped (for example, the stock tables when wl_apenasprecos is True). Fill then loads
        ' rows into these existing tables by name.
        criar_tabela("produtos", dsProduto)
        criar_tabela("estoque", dsProduto)
        criar_tabela("precos", dsProduto)
        criar_tabela("modelocor", dsProduto)
        criar_tabela("estoquevirtual", dsProduto)

        Dim whereprod As String = ""
        Dim whereprodx As String = ""

        ' Two forms of the model filter are kept. whereprod already has its own "where", for the
        ' product query, which has no other condition. whereprodx is a bare condition, so it can
        ' be joined with "and" to a store filter in the stock queries.
        If wn_codmodelo <> 0 Then
            whereprod = " where mp_modelo.cod_modelo=@pcodmodelo "
            whereprodx = " mp_modelo.cod_modelo=@pcodmodelo "
        End If
        Dim daSQL As SqlClient.SqlDataAdapter

        Dim com As New SqlClient.SqlCommand

        com.Connection = cn
        ' The timeout is in seconds, so each query may run for up to ten minutes before Fill
        ' throws.
        com.CommandTimeout = 600

        com.CommandText = "select cast(0 as int) as qtdtotal, cast(0 as int) as qtddiferenca, cast(0 as int) as qtdvirtual, produto.codigo, produto.codbarras, produto.estoquemp, mp_modelo.marca, mp_modelo.produtomp, mp_modelo_cor.cormp, mp_modelo_cor.preco, mp_modelo_cor.cod_modelocor, modelo_cor.precovenda, tamanho.descricao as descricao_tamanho, isnull(mp_filhoantigo.skuantigo,'') as skuantigo from  produto inner join tamanho on produto.cod_tamanho=tamanho.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join mp_modelo_cor on mp_modelo_cor.cod_modelocor=modelo_cor.codigo inner join mp_modelo on mp_modelo_cor.cod_modelomp=mp_modelo.codigo left join mp_filhoantigo on produto.codbarras=mp_filhoantigo.codbarras " & whereprod & "group by  produto.codigo, produto.codbarras, produto.estoquemp, mp_modelo.marca, mp_modelo.produtomp, mp_modelo_cor.cormp, mp_modelo_cor.preco, mp_modelo_cor.cod_modelocor, modelo_cor.precovenda, tamanho.descricao, mp_filhoantigo.skuantigo order by mp_modelo.marca,mp_modelo.produtomp,mp_modelo_cor.cormp,tamanho.descricao"
        If wn_codmodelo <> 0 Then
            com.Parameters.Add("pcodmodelo", SqlDbType.Int)
            com.Parameters("pcodmodelo").Value = wn_codmodelo
        End If
        Dim wherex As String = ""
        ' With the margin option on and no store filter given, stock is limited to store code 0.
        ' Without this, the total would be summed across every store.
        If wc_usarmargemdif = "S" Then
            If wc_whereloja = "" Then
                wc_whereloja = "(estoque.cod_loja=0)"
            End If

        End If
        ' wc_whereloja is pasted into the SQL as given, so it must be a complete boolean condition
        ' over the joined tables.
        If wc_whereloja <> "" Then wherex = "where " & wc_whereloja

        ' Example: with wc_whereloja "(estoque.cod_loja=0)" and a model code of 7, wherex becomes
        ' "where (estoque.cod_loja=0) and mp_modelo.cod_modelo=@pcodmodelo", and @pcodmodelo is
        ' bound to 7.
        If wn_codmodelo <> 0 Then
            If wherex = "" Then
                wherex = "where " & whereprodx
            Else
                wherex = wherex & " and " & whereprodx
            End If
        End If

        Dim com1 As New SqlClient.SqlCommand

        com1.Connection = cn
        com1.CommandTimeout = 600

        ' The available quantity is the summed stock minus the safety amount, floored at zero. For
        ' example, a sum of 5 with @pseguranca 2 gives 3, while a sum of 1 gives 0 instead of -1.
        ' A product with no estoque rows matching the filter gets no row here at all, because of
        ' the inner joins.
        com1.CommandText = "select case when (isnull(sum(isnull(estoque.qtde,0)),0)-@pseguranca < 0) then 0 else isnull(sum(isnull(estoque.qtde,0)),0)-@pseguranca end as qtdtotal, produto.codigo from  estoque inner join produto on estoque.cod_produto=produto.codigo  inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join mp_modelo_cor on mp_modelo_cor.cod_modelocor=modelo_cor.codigo inner join mp_modelo on mp_modelo_cor.cod_modelomp=mp_modelo.codigo " & wherex & "group by  produto.codigo"

        com1.Parameters.Add("pseguranca", SqlDbType.Int)
        com1.Parameters("pseguranca").Value = wn_seguranca

        If wn_codmodelo <> 0 Then
            com1.Parameters.Add("pcodmodelo", SqlDbType.Int)
            com1.Parameters("pcodmodelo").Value = wn_codmodelo
        End If

        ' The virtual stock query builds its filter the same way as wherex, but from
        ' wc_wherelojavirtual, and this filter gets no store-0 default.
        Dim wherexV As String = ""
        If wc_wherelojavirtual <> "" Then wherexV = "where " & wc_wherelojavirtual

        If wn_codmodelo <> 0 Then
            If wherexV = "" Then
                wherexV = "where " & whereprodx
            Else
                wherexV = wherexV & " and " & whereprodx
            End If
        End If

        Dim com1V As New SqlClient.SqlCommand

        com1V.Connection = cn
        com1V.CommandTimeout = 600

        ' This is the same clamped sum as com1, except that the amount subtracted is wn_margemdif
        ' instead of wn_seguranca.
        com1V.CommandText = "select case when (isnull(sum(isnull(estoque.qtde,0)),0)-@pseguranca < 0) then 0 else isnull(sum(isnull(estoque.qtde,0)),0)-@pseguranca end as qtdtotal, produto.codigo from  estoque inner join produto on estoque.cod_produto=produto.codigo  inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join mp_modelo_cor on mp_modelo_cor.cod_modelocor=modelo_cor.codigo inner join mp_modelo on mp_modelo_cor.cod_modelomp=mp_modelo.codigo " & wherexV & "group by  produto.codigo"

        com1V.Parameters.Add("pseguranca", SqlDbType.Int)
        com1V.Parameters("pseguranca").Value = wn_margemdif

        If wn_codmodelo <> 0 Then
            com1V.Parameters.Add("pcodmodelo", SqlDbType.Int)
            com1V.Parameters("pcodmodelo").Value = wn_codmodelo
        End If

        Dim com2 As New SqlClient.SqlCommand

        com2.Connection = cn
        com2.CommandTimeout = 600

        ' This query returns one row per barcode, but only for colors whose marketplace price
        ' differs from their sale price. Each row carries the old SKU, or an empty string when
        ' mp_filhoantigo has no match.
        com2.CommandText = "select produto.codbarras, produto.codigo as codigoproduto, mp_modelo_cor.codigo, isnull(mp_filhoantigo.skuantigo,'') as skuantigo from  mp_modelo_cor  inner join mp_modelo on mp_modelo_cor.cod_modelomp=mp_modelo.codigo  inner join modelo_cor on mp_modelo_cor.cod_modelocor = modelo_cor.codigo inner join produto on produto.cod_modelocor = modelo_cor.codigo left join mp_filhoantigo on produto.codbarras=mp_filhoantigo.codbarras where  mp_modelo_cor.preco <> modelo_cor.precovenda"

        Dim com3 As New SqlClient.SqlCommand

        com3.Connection = cn
        com3.CommandTimeout = 600

        ' This query lists the same price-mismatched colors at color level, with their SKU
        ' settings. Its GROUP BY over every selected column removes the duplicate rows that the
        ' joins produce.
        com3.CommandText = "select mp_modelo_cor.codigo,mp_modelo_cor.padrao,mp_modelo_cor.cod_modelocor,modelo_cor.cod_modelo, mp_modelo.produtomp, mp_modelo.usarskuantigo,mp_modelo.skuantigo,mp_modelo_cor.cormp, mp_modelo_cor.skucorantigo, mp_modelo_cor.preco, modelo_cor.precovenda from mp_modelo_cor inner join mp_modelo on mp_modelo_cor.cod_modelomp=mp_modelo.codigo  inner join modelo_cor on mp_modelo_cor.cod_modelocor = modelo_cor.codigo where mp_modelo_cor.preco <> modelo_cor.precovenda group by mp_modelo_cor.codigo,mp_modelo_cor.padrao,mp_modelo_cor.cod_modelocor,modelo_cor.cod_modelo, mp_modelo.produtomp, mp_modelo.usarskuantigo,mp_modelo.skuantigo,mp_modelo_cor.cormp, mp_modelo_cor.skucorantigo, mp_modelo_cor.preco, modelo_cor.precovenda"

        Try

            ' When only prices are requested, the product and stock tables stay empty, and only
            ' precos and modelocor are filled.
            If wl_apenasprecos = False Then

                daSQL = New SqlClient.SqlDataAdapter(com)
                daSQL.Fill(dsProduto.Tables("produtos"))

                daSQL = New SqlClient.SqlDataAdapter(com1)
                daSQL.Fill(dsProduto.Tables("estoque"))

                ' The virtual stock table is filled only when wc_usarmargemdif is exactly "S". Any
                ' other value leaves it empty.
                If wc_usarmargemdif = "S" Then

                    daSQL = New SqlClient.SqlDataAdapter(com1V)
                    daSQL.Fill(dsProduto.Tables("estoquevirtual"))

                End If

            End If

            daSQL = New SqlClient.SqlDataAdapter(com2)
            daSQL.Fill(dsProduto.Tables("precos"))

            daSQL = New SqlClient.SqlDataAdapter(com3)
            daSQL.Fill(dsProduto.Tables("modelocor"))


        Catch ex As Exception
            dsProduto.Tables.Clear()

        End Try

        Return dsProduto

    End Function

    Function frmMP_ApagarProduto(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal wn_codmodelomp As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        ' The result row starts as failure with an empty message. Every exit path overwrites both
        ' columns before returning.
        Dim odtRetorno As New dsRetornoWeb.retornoDataTable
        odtRetorno.Rows.Add()

        odtRetorno.Rows(0)("mensagem") = ""
        odtRetorno.Rows(0)("vf") = False

        '--Modelos--
        Dim com1 As New SqlClient.SqlCommand
        com1.Connection = cn
        com1.CommandText = "delete from mp_modelo_cor where cod_modelomp=@pcod_modelomp"
        com1.Parameters.Add("pcod_modelomp", SqlDbType.Int)

        com1.Parameters("pcod_modelomp").Value = wn_codmodelomp

        Dim com2 As New SqlClient.SqlCommand
        com2.Connection = cn
        com2.CommandText = "delete from mp_modelo_preco where cod_modelomp=@pcod_modelomp"
        com2.Parameters.Add("pcod_modelomp", SqlDbType.Int)
        com2.Parameters("pcod_modelomp").Value = wn_codmodelomp

        Dim com As New SqlClient.SqlCommand
        com.Connection = cn
        com.CommandText = "delete from mp_modelo where codigo=@pcod_modelomp"
        com.Parameters.Add("pcod_modelomp", SqlDbType.Int)

        com.Parameters("pcod_modelomp").Value = wn_codmodelomp


        ' The base model and its colors are not deleted. They are only marked inactive for the
        ' marketplace, using the separate wn_codmodelo key.
        Dim com3 As New SqlClient.SqlCommand
        com3.Connection = cn
        com3.CommandText = "update modelo set ativomp=0 where codigo=@pcod_modelo"
        com3.Parameters.Add("pcod_modelo", SqlDbType.Int)
        com3.Parameters("pcod_modelo").Value = wn_codmodelo

        Dim com4 As New SqlClient.SqlCommand
        com4.Connection = cn
        com4.CommandText = "update modelo_cor set ativomp=0 where cod_modelo=@pcod_modelo"
        com4.Parameters.Add("pcod_modelo", SqlDbType.Int)
        com4.Parameters("pcod_modelo").Value = wn_codmodelo

        Dim trans As SqlClient.SqlTransaction

        Try

            abrir_cnSQL(cn)

            ' The transaction is attached to all five commands before any of them runs. SqlClient
            ' rejects a command on a connection that has a pending transaction unless that command
            ' is enlisted in it.
            trans = cn.BeginTransaction

            com1.Transaction = trans
            com2.Transaction = trans
            com.Transaction = trans
            com3.Transaction = trans
            com4.Transaction = trans

        Catch ex As Exception

            fechar_cn(cn)

            odtRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            odtRetorno.Rows(0)("vf") = False

            Return odtRetorno

        End Try

        Try
            com1.ExecuteNonQuery()
            com2.ExecuteNonQuery()
            com.ExecuteNonQuery()
            com3.ExecuteNonQuery()
            com4.ExecuteNonQuery()
            ' Only when all five statements succeed is the transaction committed, so the deletes
            ' and deactivations are applied together or not at all.
            trans.Commit()

            fechar_cn(cn)

            odtRetorno.Rows(0)("mensagem") = ""
            odtRetorno.Rows(0)("vf") = True

        Catch ex As Exception

            ' Rollback can itself throw, for example when the connection is already broken. The
            ' inner catch still closes the connection and returns a generic communication message.
            Try
                trans.Rollback()
                fechar_cn(cn)
                ' The message is built by mensagem_erro_comum from the original exception text.
                odtRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                odtRetorno.Rows(0)("vf") = False

            Catch ex1 As Exception
                fechar_cn(cn)
                odtRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                odtRetorno.Rows(0)("vf") = False

            End Try

        End Try

        Return odtRetorno

    End Function

    Function frmMP_LojasUsarEstoque(ByVal wn_registro As Integer, ByVal tbLojas As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        Dim odtRetorno As New dsRetornoWeb.retornoDataTable
        odtRetorno.Rows.Add()

        odtRetorno.Rows(0)("mensagem") = ""
        odtRetorno.Rows(0)("vf") = False

        Dim i As Integer

        Dim com As New SqlClient.SqlCommand
        com.Connection = cn

        ' A single parameterized command is reused for every store. Only the parameter values
        ' change on each pass.
        com.CommandText = "update loja set usaestoquemp=@pusaestoquemp,emitenfemp=@pemitenfemp where codigo=@pcodigo"
        com.Parameters.Add("pusaestoquemp", SqlDbType.Bit)
        com.Parameters.Add("pemitenfemp", SqlDbType.Bit)
        com.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim trans As SqlClient.SqlTransaction

        Try

            abrir_cnSQL(cn)

            trans = cn.BeginTransaction
            com.Transaction = trans

        Catch ex As Exception

            fechar_cn(cn)

            odtRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            odtRetorno.Rows(0)("vf") = False

            Return odtRetorno


        End Try

        Try
            ' tbLojas must have the columns usaestoquemp, emitenfemp and codigo. An empty table
            ' runs no update, yet still commits and returns vf True.
            For i = 0 To tbLojas.Rows.Count - 1
                With tbLojas.Rows(i)
                    com.Parameters("pusaestoquemp").Value = .Item("usaestoquemp")
                    com.Parameters("pemitenfemp").Value = .Item("emitenfemp")
                    com.Parameters("pcodigo").Value = .Item("codigo")

                    ' A failure on any store rolls back the updates already made for earlier
                    ' stores in this call.
                    com.ExecuteNonQuery()
                End With

            Next

            ' The commit happens only after every row has updated without error.
            trans.Commit()

            fechar_cn(cn)

            odtRetorno.Rows(0)("mensagem") = ""
            odtRetorno.Rows(0)("vf") = True

        Catch ex As Exception


            Try

                ' As in frmMP_ApagarProduto, a failed rollback falls through to the generic
                ' message. The connection is closed on every path.
                trans.Rollback()

                fechar_cn(cn)

                odtRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                odtRetorno.Rows(0)("vf") = False


            Catch ex1 As Exception

                fechar_cn(cn)
                odtRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                odtRetorno.Rows(0)("vf") = False

            End Try

        End Try

        Return odtRetorno

    End Function

End Module
