Imports System.Data.SqlClient

Partial Module WebServiceLocal


    ''' <summary>
    ''' Replaces, adds or removes the per-channel prices of one listing in a single transaction,
    ''' chosen by wc_operacao. "A" deletes every price row of wn_codmodelomp and then inserts one
    ''' row per tbPrecos row, "E" only deletes, and "I" only inserts, keeping rows already stored.
    ''' Any other code runs no statement, commits an empty transaction and still returns vf True.
    ''' The result is one row whose vf is True only after a commit.
    ''' </summary>
    Public Function frmMP_IncluirAtualizarExcluirTabelaPrecos(ByVal wn_registro As Integer, ByVal wn_codmodelomp As Integer, wc_operacao As String, tbPrecos As DataTable) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' Starts as a failure with an empty message, so each exit path only has to overwrite these
        ' two fields.
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False

        ' Parameters are declared once and their values reassigned per row in the loop below, so
        ' one command serves every insert.
        Dim cmInserir As New SqlCommand
        cmInserir.Connection = cn
        cmInserir.CommandText = "insert into mp_modelo_preco (cod_modelomp,cod_canal,preco,precoesp) values (@pcod_modelomp,@pcod_canal,@ppreco,@pprecoesp)"
        cmInserir.Parameters.Add("pcod_modelomp", SqlDbType.Int)
        cmInserir.Parameters.Add("pcod_canal", SqlDbType.Int)
        cmInserir.Parameters.Add("ppreco", SqlDbType.Decimal)
        cmInserir.Parameters.Add("pprecoesp", SqlDbType.Decimal)

        Dim cmExcluir As New SqlCommand
        cmExcluir.Connection = cn
        cmExcluir.CommandText = "delete from mp_modelo_preco where cod_modelomp=@pcod_modelomp"
        cmExcluir.Parameters.Add("pcod_modelomp", SqlDbType.Int)
        ' The delete removes the prices of every channel for the listing, not only of the channels
        ' present in tbPrecos.
        cmExcluir.Parameters("pcod_modelomp").Value = wn_codmodelomp

        Dim trans As SqlTransaction
        Dim i As Integer
        Try
            ' Opening the connection and starting the transaction are guarded apart from the
            ' writes, so a connection failure returns a fixed message before any statement runs.
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            ' Both commands must carry the transaction, because a connection with a pending local
            ' transaction rejects a command that lacks it.
            cmInserir.Transaction = trans
            cmExcluir.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False
            frmMP_IncluirAtualizarExcluirTabelaPrecos = tbRetorno
            Exit Function
        End Try

        Try

            ' The delete must run before the inserts so that with "A" the stored prices end up
            ' equal to tbPrecos. In the other order the new rows would be deleted too.
            Select Case wc_operacao
                Case "A", "E"
                    cmExcluir.ExecuteNonQuery()
            End Select

            Select Case wc_operacao
                Case "I", "A"

                    ' The channel code comes from column codigo of each tbPrecos row. For example,
                    ' with "A" and rows for channels 1 and 3, listing 10 ends with exactly two
                    ' price rows, (10,1) and (10,3).
                    For i = 0 To tbPrecos.Rows.Count - 1 Step +1

                        With tbPrecos.Rows(i)

                            cmInserir.Parameters("pcod_modelomp").Value = wn_codmodelomp
                            cmInserir.Parameters("pcod_canal").Value = .Item("codigo")
                            cmInserir.Parameters("ppreco").Value = .Item("preco")
                            cmInserir.Parameters("pprecoesp").Value = .Item("precoesp")
                            cmInserir.ExecuteNonQuery()

                        End With

                    Next

            End Select


            ' Commit happens only after every row succeeds. One failing insert sends control to
            ' the rollback below, so either all prices change or none do.
            trans.Commit()
            fechar_cn(cn)
            tbRetorno.Rows(0).Item("mensagem") = ""
            tbRetorno.Rows(0).Item("vf") = True

        Catch ex As Exception

            Try
                ' If the rollback or close itself throws, the original error text is lost and a
                ' generic communication message is returned.
                trans.Rollback()
                fechar_cn(cn)
                ' The exception text is passed to mensagem_erro_comum together with wn_registro to
                ' build the returned message.
                tbRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbRetorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
            End Try

        End Try

        frmMP_IncluirAtualizarExcluirTabelaPrecos = tbRetorno

    End Function

    ''' <summary>
    ''' Links a marketplace order to an invoice in both directions. The order gets status 14, the
    ''' invoice code and today's date as fiscal date, and the invoice row gets the order code. Both
    ''' updates share one transaction, so neither link is saved without the other. A code that
    ''' matches no row updates nothing and still returns vf True.
    ''' </summary>
    Public Function frmMP_VincularPedidoNFe(ByVal wn_registro As Integer, ByVal wn_codpedidomp As Integer, wn_codnota As Integer) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False

        Dim cmUPDATE As New SqlCommand
        cmUPDATE.Connection = cn
        cmUPDATE.CommandText = "update mp_pedido set cod_status=14,cod_notavenda=@pcod_notavenda,dtfiscal=@pdtfiscal where codigo=@pcodigo"
        cmUPDATE.Parameters.Add("pcod_notavenda", SqlDbType.Int)
        cmUPDATE.Parameters.Add("pdtfiscal", SqlDbType.Date)
        cmUPDATE.Parameters.Add("pcodigo", SqlDbType.Int)
        cmUPDATE.Parameters("pcod_notavenda").Value = wn_codnota
        ' Today comes from the server clock at call time, and the Date parameter keeps only the
        ' day.
        cmUPDATE.Parameters("pdtfiscal").Value = Today
        cmUPDATE.Parameters("pcodigo").Value = wn_codpedidomp

        Dim cmUPDATE2 As New SqlCommand
        cmUPDATE2.Connection = cn
        cmUPDATE2.CommandText = "update nfe_cabec set cod_pedidomp=@pcod_pedidomp where codigo=@pcodigo"
        cmUPDATE2.Parameters.Add("pcod_pedidomp", SqlDbType.Int)
        cmUPDATE2.Parameters.Add("pcodigo", SqlDbType.Int)
        cmUPDATE2.Parameters("pcod_pedidomp").Value = wn_codpedidomp
        cmUPDATE2.Parameters("pcodigo").Value = wn_codnota


        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmUPDATE.Transaction = trans
            cmUPDATE2.Transaction = trans

        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False
            frmMP_VincularPedidoNFe = tbRetorno
            Exit Function
        End Try

        Try

            ' The order is updated before the invoice, so a failure in the second update rolls
            ' back the first.
            cmUPDATE.ExecuteNonQuery()
            cmUPDATE2.ExecuteNonQuery()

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
            Catch ex2 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
            End Try

        End Try

        frmMP_VincularPedidoNFe = tbRetorno

    End Function

    ''' <summary>
    ''' Writes a tracking code to each order in tbPedidos, matched by column codigo, in one
    ''' transaction. An empty table commits nothing and returns vf True. One failing row rolls back
    ''' every row already written.
    ''' </summary>
    Public Function frmMP_AtualizarRastreio(ByVal wn_registro As Integer, ByVal tbPedidos As DataTable) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False

        Dim cmUPDATE As New SqlCommand
        cmUPDATE.Connection = cn
        cmUPDATE.CommandText = "update mp_pedido set codigorastreio=@pcodigorastreio where codigo=@pcodigo"
        cmUPDATE.Parameters.Add("pcodigorastreio", SqlDbType.VarChar)
        cmUPDATE.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim trans As SqlTransaction
        Dim i As Integer
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmUPDATE.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False
            frmMP_AtualizarRastreio = tbRetorno
            Exit Function
        End Try

        Try

            ' Only the parameter values change per row, and the command text stays fixed.
            For i = 0 To tbPedidos.Rows.Count - 1 Step +1

                With tbPedidos.Rows(i)

                    cmUPDATE.Parameters("pcodigorastreio").Value = .Item("codigorastreio")
                    cmUPDATE.Parameters("pcodigo").Value = .Item("codigo")
                    cmUPDATE.ExecuteNonQuery()

                End With
            Next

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
            Catch ex2 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
            End Try

        End Try

        frmMP_AtualizarRastreio = tbRetorno

    End Function

    ''' <summary>
    ''' Lists orders still waiting for a tracking code. They must be integrated within the last 20
    ''' days, have codigorastreio equal to the empty string, have a status of at least 12 but not
    ''' 20, and be on a channel whose existerastreio is 1. This single read needs no transaction.
    ''' </summary>
    Public Function frmMP_CarregarCodigoRastreio(ByVal wn_registro As Integer) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRetorno As New DataTable("retorno")

        ' The cutoff is inclusive. On a call made on the 25th of a month, orders integrated from
        ' the 5th onward qualify.
        Dim wd_dataref As Date = Today.AddDays(-20)

        Dim da As SqlDataAdapter
        Dim cmSELECT As New SqlCommand

        cmSELECT.Connection = cn
        ' A NULL codigorastreio does not equal '' in SQL, so orders with NULL are not listed.
        cmSELECT.CommandText = "select * from mp_pedido where dtintegracao >= @pdata and codigorastreio='' and cod_status <> 20 and cod_status >= 12 and cod_canal in (select codigo from mp_canal where existerastreio=1)"
        cmSELECT.Parameters.Add("pdata", SqlDbType.Date)

        cmSELECT.Parameters("pdata").Value = wd_dataref

        Try

            ' The connection is not opened here, because SqlDataAdapter.Fill opens a closed
            ' connection itself and closes it again afterwards.
            da = New SqlDataAdapter(cmSELECT)
            da.Fill(tbRetorno)

        Catch ex As Exception

            ' On any error the caller receives a table with no columns and no message, which is
            ' how this read signals failure.
            tbRetorno.Columns.Clear()

        End Try

        frmMP_CarregarCodigoRastreio = tbRetorno

    End Function
    ''' <summary>
    ''' Collects the photo link of each product in tb, matched by column codigoproduto, into one
    ''' table with columns codigo and linkfoto. Each product runs its own query, and Fill appends to
    ''' the same table, so rows follow tb order.
    ''' </summary>
    Public Function frmMP_CarregarLinksFotoPedido(ByVal wn_registro As Integer, tb As DataTable) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRetorno As New DataTable("retorno")

        Dim da As SqlDataAdapter
        Dim cmSELECT As New SqlCommand

        cmSELECT.Connection = cn
        ' The inner join drops a product with no modelo_cor_fotos row, and a colour with several
        ' photo rows gives that product one row each. isnull only covers a NULL linkimg01.
        cmSELECT.CommandText = "select produto.codigo,isnull(modelo_cor_fotos.linkimg01,'') as linkfoto from produto inner join modelo_cor_fotos on produto.cod_modelocor=modelo_cor_fotos.cod_modelocor where produto.codigo=@pcodigo"
        cmSELECT.Parameters.Add("pcodigo", SqlDbType.Int)

        Try

            Dim i As Integer
            For i = 0 To tb.Rows.Count - 1 Step +1
                cmSELECT.Parameters("pcodigo").Value = tb.Rows(i).Item("codigoproduto")
                ' A new adapter per row reuses the same command with its parameter just changed,
                ' and Fill opens and closes the connection each time.
                da = New SqlDataAdapter(cmSELECT)
                da.Fill(tbRetorno)
            Next

        Catch ex As Exception

            ' A failure on any row also discards the rows already gathered for earlier products,
            ' since the columns are removed.
            tbRetorno.Columns.Clear()

        End Try

        frmMP_CarregarLinksFotoPedido = tbRetorno

    End Function


    ''' <summary>
    ''' Loads the data needed to recompute one listing's default prices into three tables of one
    ''' DataSet. precos holds each product of each listing colour with its barcode and old SKU.
    ''' modelocor holds each listing colour with its prices and SKU settings. parametros holds all
    ''' of mp_parametros.
    ''' </summary>
    Public Function frmMP_Atualizacao_PrecoPadrao(ByVal wn_registro As Integer, ByVal wn_codmodelomp As Integer) As DataSet

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dsRetorno As New DataSet
        ' The three tables are created up front so each Fill below targets a table by name.
        criar_tabela("precos", dsRetorno)
        criar_tabela("modelocor", dsRetorno)
        criar_tabela("parametros", dsRetorno)

        Dim da As SqlDataAdapter
        Dim cmSELECT As New SqlCommand
        cmSELECT.Connection = cn
        ' The two join queries get 600 seconds, while the parameters query keeps the default
        ' command timeout.
        cmSELECT.CommandTimeout = 600
        ' The left join on mp_filhoantigo keeps products without an old SKU, giving '' for them. A
        ' barcode with several old SKU rows gives several rows.
        cmSELECT.CommandText = "select produto.codbarras, produto.codigo as codigoproduto, mp_modelo_cor.codigo, isnull(mp_filhoantigo.skuantigo,'') as skuantigo from  mp_modelo_cor  inner join mp_modelo on mp_modelo_cor.cod_modelomp=mp_modelo.codigo  inner join modelo_cor on mp_modelo_cor.cod_modelocor = modelo_cor.codigo inner join produto on produto.cod_modelocor = modelo_cor.codigo left join mp_filhoantigo on produto.codbarras=mp_filhoantigo.codbarras where  mp_modelo.codigo=@pcodigo"
        cmSELECT.Parameters.Add("pcodigo", SqlDbType.Int)
        cmSELECT.Parameters("pcodigo").Value = wn_codmodelomp

        Dim cmSELECTcor As New SqlCommand
        cmSELECTcor.Connection = cn
        cmSELECTcor.CommandTimeout = 600
        cmSELECTcor.CommandText = "select mp_modelo_cor.codigo,mp_modelo_cor.padrao,modelo_cor.cod_modelo, mp_modelo.usarskuantigo,mp_modelo.skuantigo,mp_modelo_cor.cormp, mp_modelo_cor.skucorantigo, mp_modelo_cor.preco, mp_modelo_cor.precoesp from mp_modelo_cor inner join mp_modelo on mp_modelo_cor.cod_modelomp=mp_modelo.codigo  inner join modelo_cor on mp_modelo_cor.cod_modelocor = modelo_cor.codigo where mp_modelo.codigo=@pcodigo"
        cmSELECTcor.Parameters.Add("pcodigo", SqlDbType.Int)
        cmSELECTcor.Parameters("pcodigo").Value = wn_codmodelomp

        Dim cmSELECTparametros As New SqlCommand
        cmSELECTparametros.Connection = cn
        cmSELECTparametros.CommandText = "select * from mp_parametros"

        Try

            da = New SqlDataAdapter(cmSELECT)
            da.Fill(dsRetorno.Tables("precos"))

            da = New SqlDataAdapter(cmSELECTcor)
            da.Fill(dsRetorno.Tables("modelocor"))

            da = New SqlDataAdapter(cmSELECTparametros)
            da.Fill(dsRetorno.Tables("parametros"))

        Catch ex As Exception

            ' A failure in any of the three reads removes every table, including those already
            ' filled, so the caller can test for an empty Tables collection.
            dsRetorno.Tables.Clear()

        End Try

        frmMP_Atualizacao_PrecoPadrao = dsRetorno

    End Function


    ''' <summary>
    ''' Gathers what a DANFE label print needs. That is one header row per invoice in tbNotas
    ''' (issuer store data, invoice numbers and recipient address), the invoice items, the logo of
    ''' store wn_codigolojavirtual and the exibirvalordanfe flag. Items link to headers by
    ''' nfe_itens.cod_cabec equal to the header codigo.
    ''' </summary>
    Public Function frmMP_CarregarDanfeEtiqueta(ByVal wn_registro As Integer, ByVal wn_codigolojavirtual As Integer, tbNotas As DataTable) As DataSet

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        ' This value is derived by subtracting a fixed offset from wn_registro and is used only to
        ' pick the items query below.
        Dim codigoregistro As Integer = (wn_registro - 1357924)

        Dim ds As New DataSet
        criar_tabela("danfe_etiqueta", ds)
        criar_tabela("nfe_itens", ds)
        criar_tabela("logotipo", ds)
        criar_tabela("mp_parametros", ds)

        Dim da As SqlDataAdapter
        Dim cmSELECT As New SqlCommand
        cmSELECT.Connection = cn
        ' The cast('' as varchar) columns are blank text placeholders returned alongside the data.
        ' In SQL Server a varchar cast without a length holds 30 characters. The order by acts
        ' within one invoice only, since each run selects a single codigo, so rows come out in
        ' tbNotas order.
        cmSELECT.CommandText = "select cast('' as varchar) as linha1,cast('' as varchar) as linha2,cast('' as varchar) as linha3,cast('' as varchar) as linhacliente1,cast('' as varchar) as linhacliente2,cast('' as varchar) as linhacliente3,cast('' as varchar) as linhaproduto1,cast('' as varchar) as linhaproduto2,cast('' as varchar) as linhaproduto3,cast('' as varchar) as linhaproduto4,cast('' as varchar) as linhaproduto5,cast('' as varchar) as linhaprodutocabec,cast('' as varchar) as linhaprodutofinal,cast('' as varchar) as linhavalor,loja.razaonfe,loja.cnpj,loja.ie,loja.tipologradouro,loja.logradouro,loja.numero,loja.complemento,loja.bairro,loja.cidade,loja.estado,nfe_cabec.codigo,nfe_cabec.cod_pedidomp,nfe_cabec.chaveacesso,nfe_cabec.nota,nfe_cabec.serie,nfe_cabec.dtemissao,nfe_cabec.tot_nota,nfe_cabec.d_razaonfe,nfe_cabec.d_codpessoa,nfe_cabec.d_cnpj,nfe_cabec.d_ie,nfe_cabec.d_cpf,nfe_cabec.d_cep,nfe_cabec.d_tipologradouro,nfe_cabec.d_logradouro,nfe_cabec.d_numero,nfe_cabec.d_complemento,nfe_cabec.d_bairro,nfe_cabec.d_cidade,nfe_cabec.d_estado from nfe_cabec inner join loja on nfe_cabec.cod_emissor=loja.codigo where nfe_cabec.codigo=@pcodigo order by nfe_cabec.nota"
        cmSELECT.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmSELECTitens As New SqlCommand
        cmSELECTitens.Connection = cn
        ' For this one value, the items are joined to produto by barcode to fetch codproprio. That
        ' join drops items whose codigoproduto matches no produto.codbarras. Every other value
        ' keeps all items and returns codproprio as ''.
        If codigoregistro = 2074540 Then
            'NÃO UNIFICA OS ITENS DA DANFE
            cmSELECTitens.CommandText = "select cod_cabec,codigoproduto,descricaoproduto,qtd,codproprio from nfe_itens inner join produto on nfe_itens.codigoproduto=produto.codbarras where cod_cabec = @pcod_cabec order by nfe_itens.codigo"
        Else
            cmSELECTitens.CommandText = "select cod_cabec,codigoproduto,descricaoproduto,qtd,cast('' as varchar) as codproprio from nfe_itens where cod_cabec = @pcod_cabec order by codigo"
        End If

        cmSELECTitens.Parameters.Add("pcod_cabec", SqlDbType.Int)

        Dim cmSELECTlogotipo As New SqlCommand
        cmSELECTlogotipo.Connection = cn
        cmSELECTlogotipo.CommandText = "select logo from loja where codigo=@pcodigo"
        cmSELECTlogotipo.Parameters.Add("pcodigo", SqlDbType.Int)
        cmSELECTlogotipo.Parameters("pcodigo").Value = wn_codigolojavirtual

        Dim cmSELECTparametros As New SqlCommand
        cmSELECTparametros.Connection = cn
        cmSELECTparametros.CommandText = "select exibirvalordanfe from mp_parametros"

        Try

            Dim i As Integer
            ' The header and items are read in pairs per invoice and appended to their tables. An
            ' invoice with no matching loja adds no header row, but its items are still added.
            For i = 0 To tbNotas.Rows.Count - 1 Step +1
                With tbNotas.Rows(i)
                    cmSELECT.Parameters("pcodigo").Value = .Item("codigo")
                    da = New SqlDataAdapter(cmSELECT)
                    da.Fill(ds.Tables("danfe_etiqueta"))

                    cmSELECTitens.Parameters("pcod_cabec").Value = .Item("codigo")
                    da = New SqlDataAdapter(cmSELECTitens)
                    da.Fill(ds.Tables("nfe_itens"))
                End With
            Next

            ' The logo and parameters are read once, after the loop, since they do not depend on
            ' the invoices.
            da = New SqlDataAdapter(cmSELECTlogotipo)
            da.Fill(ds.Tables("logotipo"))

            da = New SqlDataAdapter(cmSELECTparametros)
            da.Fill(ds.Tables("mp_parametros"))

        Catch ex As Exception

            ' Any failure leaves the DataSet with no tables, even if some invoices were already
            ' read.
            ds.Tables.Clear()

        End Try

        frmMP_CarregarDanfeEtiqueta = ds

    End Function

    ''' <summary>
    ''' Sets whether listing wn_codigo uses an old parent SKU and which one, and resets atualizado
    ''' to 0 in the same statement. A code matching no listing updates nothing and still returns vf
    ''' True.
    ''' </summary>
    Public Function frmMP_AlteracaoSkuPai(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, wl_usarskuantigo As Boolean, wc_skuantigo As String) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False

        Dim cmUPDATE As New SqlCommand
        cmUPDATE.Connection = cn
        cmUPDATE.CommandText = "update mp_modelo set atualizado=0,usarskuantigo=@pusarskuantigo,skuantigo=@pskuantigo where codigo = @pcodigo"
        cmUPDATE.Parameters.Add("pusarskuantigo", SqlDbType.Bit)
        cmUPDATE.Parameters.Add("pskuantigo", SqlDbType.VarChar)
        cmUPDATE.Parameters.Add("pcodigo", SqlDbType.Int)
        cmUPDATE.Parameters("pusarskuantigo").Value = wl_usarskuantigo
        cmUPDATE.Parameters("pskuantigo").Value = wc_skuantigo
        cmUPDATE.Parameters("pcodigo").Value = wn_codigo

        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmUPDATE.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False
            frmMP_AlteracaoSkuPai = tbRetorno
            Exit Function
        End Try

        Try
            cmUPDATE.ExecuteNonQuery()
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
            Catch ex2 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
            End Try

        End Try

        frmMP_AlteracaoSkuPai = tbRetorno

    End Function

    ''' <summary>
    ''' Lists marketplace listings with their model's brand, group, category and description,
    ''' ordered by produtomp. An empty wc_modelo means no description filter, and a wn_codmarca of 0
    ''' means no brand filter.
    ''' </summary>
    Public Function frmMP_ProdutosMarketplace_Painel(ByVal wn_registro As Integer, wc_modelo As String, wn_codmarca As Integer) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRetorno As New DataTable("retorno")

        Dim filtro As String
        filtro = ""
        ' Only the placeholder text enters the SQL, while the search value goes through a
        ' parameter. The value is not escaped for LIKE, so a % or _ in wc_modelo acts as a
        ' wildcard.
        If wc_modelo <> "" Then
            filtro = " where ((mp_modelo.produtomp LIKE '%' + @pDescricaoModelo + '%') or  (modelo.descricao LIKE '%' + @pDescricaoModelo + '%'))  "
        End If
        If wn_codmarca <> 0 Then
            ' The brand filter starts with where or with and, depending on whether the description
            ' filter was added. For example, with wc_modelo "bota" and wn_codmarca 7, the text
            ' becomes the description condition followed by " and modelo.cod_marca=@pcod_marca ".
            filtro = IIf(filtro = "", " where ", filtro & " and ") & "modelo.cod_marca=@pcod_marca "
        End If

        Dim da As SqlDataAdapter
        Dim cmSELECT As New SqlCommand
        cmSELECT.Connection = cn
        cmSELECT.CommandText = "select mp_modelo.*,modelo.cod_marca,modelo.cod_grupo,modelo.cod_categoria,modelo.descricao from mp_modelo inner join modelo on mp_modelo.cod_modelo=modelo.codigo " & filtro & " order by mp_modelo.produtomp"

        ' Each parameter is added under the same condition that put its placeholder in the text.
        ' The two must stay in step, or the query fails for a missing parameter.
        If wc_modelo <> "" Then
            cmSELECT.Parameters.Add("pDescricaoModelo", SqlDbType.VarChar)
            cmSELECT.Parameters("pDescricaoModelo").Value = wc_modelo
        End If

        If wn_codmarca <> 0 Then
            cmSELECT.Parameters.Add("pcod_marca", SqlDbType.Int)
            cmSELECT.Parameters("pcod_marca").Value = wn_codmarca
        End If

        Try

            da = New SqlDataAdapter(cmSELECT)
            da.Fill(tbRetorno)

        Catch ex As Exception

            tbRetorno.Columns.Clear()

        End Try

        frmMP_ProdutosMarketplace_Painel = tbRetorno

    End Function

    ''' <summary>
    ''' Runs a statement passed in by the caller, inside a transaction, after checking its first 24
    ''' characters.
    ''' </summary>
    Public Function frmMP_AtualizarTodosLogos(ByVal wn_registro As Integer, wc_query As String) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False

        Dim cmdUPDATE As New SqlCommand
        cmdUPDATE.Connection = cn
        cmdUPDATE.CommandText = wc_query
        ' The check runs before any connection is opened, so a rejected text returns "Query
        ' inválida" without touching the database. A text shorter than 24 characters fails the
        ' check, since Mid then returns it whole.
        If Mid(wc_query, 1, 24) <> "update mp_canal set logo" Then
            tbRetorno.Rows(0).Item("mensagem") = "Query inválida"
            tbRetorno.Rows(0).Item("vf") = False
            frmMP_AtualizarTodosLogos = tbRetorno
            Exit Function
        End If

        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmdUPDATE.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False
            frmMP_AtualizarTodosLogos = tbRetorno
            Exit Function
        End Try

        Try

            ' The statement may change any number of rows, so vf True only reports that it ran and
            ' was committed.
            cmdUPDATE.ExecuteNonQuery()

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
            Catch ex2 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
            End Try

        End Try

        frmMP_AtualizarTodosLogos = tbRetorno

    End Function


End Module
