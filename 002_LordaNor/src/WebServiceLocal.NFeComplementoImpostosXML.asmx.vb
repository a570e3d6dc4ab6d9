' Writes note data to SQL Server through three module functions. Each one opens its own connection
' from string_conexao(wn_registro) and runs a fixed set of parameterized commands inside one
' transaction. It then reports back through a single-row table that carries mensagem and vf. One
' function clears the amounts of a note in nfe_cabec/nfe_itens and gives it a single referenced
' access key. One overwrites stored tax amounts on a note header and its items. One copies an
' imported note held in a DataSet into the repositorio_nfe tables and refreshes ICMS values on
' purchase receipts with the same key.
Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' Clears item prices, product totals, PIS/COFINS amounts and ICMS bases of note wn_codigonota,
    ''' zeroes its header totals, and makes wc_chaveacesso the only row in its nfe_ref list. vf is
    ''' True with an empty mensagem only after the commit; on any failure the transaction is rolled
    ''' back and vf stays False.
    ''' </summary>
    Public Function frmNFE_ComplementoICMS_Salvar(wn_registro As Integer, wn_codigonota As Integer, wc_chaveacesso As String) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The result row starts with vf False, so every early return reports failure unless the
        ' success branch overwrites it.
        Dim cds As New dsRetornoWeb.retornoDataTable
        cds.Rows.Add()
        cds.Rows(0).Item("mensagem") = ""
        cds.Rows(0).Item("vf") = False

        Dim cmPRODUTO As New SqlClient.SqlCommand
        cmPRODUTO.Connection = cn
        ' Zeroes prices, product totals and the PIS/COFINS rate and value of every item of the
        ' note. p_icms_valor is not touched anywhere in this function.
        cmPRODUTO.CommandText = "update nfe_itens set precobruto=0,precoliquido=0,totalproduto=0,totalprodutobruto = 0,P_pis_aliquota=0,P_pis_valor=0,P_cofins_aliquota=0,P_cofins_valor=0 where cod_cabec = @pcodigo"
        cmPRODUTO.Parameters.Add("pcodigo", SqlDbType.Int)
        cmPRODUTO.Parameters("pcodigo").Value = wn_codigonota

        Dim cmPRODUTO_2 As New SqlClient.SqlCommand
        cmPRODUTO_2.Connection = cn
        ' This copy reads baseicmstotal, so it has to execute before cmPRODUTO_3 clears that
        ' column; the execution order in the second Try keeps that sequence.
        cmPRODUTO_2.CommandText = "update nfe_itens set totalproduto=baseicmstotal  where cod_cabec = @pcodigo"
        cmPRODUTO_2.Parameters.Add("pcodigo", SqlDbType.Int)
        cmPRODUTO_2.Parameters("pcodigo").Value = wn_codigonota

        Dim cmPRODUTO_3 As New SqlClient.SqlCommand
        cmPRODUTO_3.Connection = cn
        ' Clears both ICMS base columns and sets totalproduto to zero again, after the copy above.
        cmPRODUTO_3.CommandText = "update nfe_itens set baseicmstotal=0,baseicmsunitario=0,totalproduto=0 where cod_cabec = @pcodigo"
        cmPRODUTO_3.Parameters.Add("pcodigo", SqlDbType.Int)
        cmPRODUTO_3.Parameters("pcodigo").Value = wn_codigonota

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' Header totals are zeroed to match the cleared items. tot_icms is not in this list and
        ' keeps its stored value.
        cm.CommandText = "update nfe_cabec set tot_bc=0,tot_produtos=0,tot_nota = 0,tot_pis=0,tot_cofins=0,tot_ibpt=0  where codigo = @pcodigo"
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pcodigo").Value = wn_codigonota

        Dim cmREF As New SqlClient.SqlCommand : cmREF.Connection = cn
        ' Every nfe_ref row of the note is deleted before the insert below, so the note ends with
        ' exactly one reference. Calling the function again for the same note leaves one row, not
        ' two.
        cmREF.CommandText = "delete from nfe_ref where cod_cabec=@pcodigo" :
        cmREF.Parameters.Add("pcodigo", SqlDbType.Int) : cmREF.Parameters("pcodigo").Value = wn_codigonota

        Dim cmInsertREF As New SqlClient.SqlCommand : cmInsertREF.Connection = cn
        ' refECF, nECF and nCOO are written as empty strings; only the access key is carried into
        ' the reference.
        cmInsertREF.CommandText = "insert into nfe_ref (cod_cabec,referencia,refECF,nECF,nCOO) values (@pcodigo,@pchave,'','','')" :
        cmInsertREF.Parameters.Add("pcodigo", SqlDbType.Int) : cmInsertREF.Parameters.Add("pchave", SqlDbType.VarChar)
        cmInsertREF.Parameters("pcodigo").Value = wn_codigonota : cmInsertREF.Parameters("pchave").Value = wc_chaveacesso

        Dim tr As SqlClient.SqlTransaction
        ' Opening the connection and starting the transaction sit in their own Try. A connection
        ' failure therefore returns a fixed message without attempting a rollback on a transaction
        ' that never began.
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            ' Every command must be enlisted in the transaction. SqlClient refuses to execute a
            ' command that lacks it on a connection with a pending local transaction.
            cmPRODUTO.Transaction = tr
            cmPRODUTO_2.Transaction = tr
            cmPRODUTO_3.Transaction = tr
            cm.Transaction = tr
            cmREF.Transaction = tr
            cmInsertREF.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            cds.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            cds.Rows(0).Item("vf") = False
            Return cds
        End Try

        Try
            ' The commands run in the order they were built; the first exception stops the
            ' sequence and jumps straight to the rollback.
            cmPRODUTO.ExecuteNonQuery()
            cmPRODUTO_2.ExecuteNonQuery()
            cmPRODUTO_3.ExecuteNonQuery()
            cm.ExecuteNonQuery()
            cmREF.ExecuteNonQuery()
            cmInsertREF.ExecuteNonQuery()
            tr.Commit()
            fechar_cn(cn)
            cds.Rows(0).Item("mensagem") = ""
            cds.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                ' The inner Try covers a Rollback that itself fails, for example on a dropped
                ' connection. In that case a generic communication message replaces the detailed
                ' text from mensagem_erro_comum.
                tr.Rollback()
                fechar_cn(cn)
                cds.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                cds.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                cds.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                cds.Rows(0).Item("vf") = False
            End Try
        End Try

        Return cds
    End Function

    ''' <summary>
    ''' Overwrites tax amounts with values supplied by the caller. The header of note wn_codigonota
    ''' gets the three totals, and each row of tbImpostos sets ICMS, PIS and COFINS values on one
    ''' nfe_itens row. tbImpostos must carry the columns p_icms_valor, p_pis_valor, p_cofins_valor
    ''' and codigo. A missing column raises inside the transaction and the header update is rolled
    ''' back with it.
    ''' </summary>
    Public Function frmNFE_AjsuteImpostos(wn_registro As Integer, wn_codigonota As Integer, wn_toticms As Single, wn_totpis As Single, wn_totcofins As Single, tbImpostos As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim cds As New dsRetornoWeb.retornoDataTable
        cds.Rows.Add()
        cds.Rows(0).Item("mensagem") = ""
        cds.Rows(0).Item("vf") = False

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' Only tot_icms, tot_pis and tot_cofins change; every other header total stays as stored.
        cm.CommandText = "update nfe_cabec set tot_icms=@ptot_icms,tot_pis=@ptot_pis,tot_cofins=@ptot_cofins where codigo=@pcodigo"
        cm.Parameters.Add("ptot_icms", SqlDbType.Decimal)
        cm.Parameters.Add("ptot_pis", SqlDbType.Decimal)
        cm.Parameters.Add("ptot_cofins", SqlDbType.Decimal)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("ptot_icms").Value = wn_toticms
        cm.Parameters("ptot_pis").Value = wn_totpis
        cm.Parameters("ptot_cofins").Value = wn_totcofins
        cm.Parameters("pcodigo").Value = wn_codigonota

        Dim cmItens As New SqlClient.SqlCommand
        cmItens.Connection = cn
        ' Items are matched by their own codigo, not by cod_cabec, so the rows of tbImpostos
        ' decide which items change. The parameter values are filled per row inside the loop
        ' below.
        cmItens.CommandText = "update nfe_itens set p_icms_valor=@pp_icms_valor,p_pis_valor=@pp_pis_valor,p_cofins_valor=@pp_cofins_valor where codigo=@pcodigo"
        cmItens.Parameters.Add("pp_icms_valor", SqlDbType.Decimal)
        cmItens.Parameters.Add("pp_pis_valor", SqlDbType.Decimal)
        cmItens.Parameters.Add("pp_cofins_valor", SqlDbType.Decimal)
        cmItens.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tr As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm.Transaction = tr
            cmItens.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            cds.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            cds.Rows(0).Item("vf") = False
            Return cds
        End Try

        Try
            cm.ExecuteNonQuery()
            ' One command object is reused and executed once per row, and an empty tbImpostos
            ' updates only the header. If the third of five rows fails, the first two item updates
            ' and the header update are rolled back as well.
            For n = 0 To tbImpostos.Rows.Count - 1
                With tbImpostos.Rows(n)
                    cmItens.Parameters("pp_icms_valor").Value = .Item("p_icms_valor")
                    cmItens.Parameters("pp_pis_valor").Value = .Item("p_pis_valor")
                    cmItens.Parameters("pp_cofins_valor").Value = .Item("p_cofins_valor")
                    cmItens.Parameters("pcodigo").Value = .Item("codigo")
                    cmItens.ExecuteNonQuery()
                End With
            Next
            tr.Commit()
            fechar_cn(cn)
            cds.Rows(0).Item("mensagem") = ""
            cds.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                cds.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                cds.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                cds.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                cds.Rows(0).Item("vf") = False
            End Try
        End Try

        Return cds
    End Function

    ''' <summary>
    ''' Stores a note read into ds in the repositorio_nfe tables unless a header with the same
    ''' access key already exists. The outcome is returned in a new table whose retorno column holds
    ''' the header insert's row count. ds must hold the tables cabec, prod, dup, info and enderEmit.
    ''' Only row 0 of cabec, info and enderEmit is read.
    ''' </summary>
    Public Function frmNFE_CapturarXML_DataSet(wn_registro As Integer, ds As DataSet) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' Unlike the other two functions, this result table is built here and adds retorno.
        ' retorno stays -1 whenever the function fails, including a failed connection.
        Dim dt_retorno As New DataTable("retorno")
        dt_retorno.Columns.Add("mensagem", GetType(String))
        dt_retorno.Columns.Add("vf", GetType(Boolean))
        dt_retorno.Columns.Add("retorno", GetType(Integer))

        dt_retorno.Rows.Add()
        dt_retorno.Rows(0).Item("mensagem") = ""
        dt_retorno.Rows(0).Item("vf") = False
        dt_retorno.Rows(0).Item("retorno") = -1


        'Atualizar Valor de Compra
        Dim vicmsvenda As Single = 0
        ' Finds every purchase receipt recorded with the note's access key. Each match gets its
        ' ICMS fields refreshed after the repository rows are inserted.
        Dim cmICMS As New SqlCommand
        cmICMS.Connection = cn
        cmICMS.CommandText = "select codigo from pedcompra_recebecabec where chaveacessonfe = @pchaveacesso"
        cmICMS.Parameters.Add("pchaveacesso", SqlDbType.VarChar)

        Dim dt_icms As New DataTable("recebimentos")
        Dim adICMS As SqlDataAdapter

        Dim cmICMS_2 As New SqlCommand
        cmICMS_2.Connection = cn
        ' Expected ICMS for a receipt is the sum over its items of cost times the model's purchase
        ' ICMS percentage, reached through produto, modelo_cor and modelo. For example, items
        ' costing 100.00 and 50.00 with picmscompra 12 give 12.00 + 6.00 = 18.00. isnull turns an
        ' empty receipt into 0.
        cmICMS_2.CommandText = "select isnull(sum(pedcompra_recebeitens.precocusto * modelo.picmscompra / 100),0) as vicmspedido  from  pedcompra_recebeitens inner join produto on pedcompra_recebeitens.cod_produto=produto.codigo  inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo  inner join modelo on modelo_cor.cod_modelo=modelo.codigo  where cod_recebecabec=@pcodigo"
        cmICMS_2.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmICMS_3 As New SqlCommand
        cmICMS_3.Connection = cn
        cmICMS_3.CommandText = "update pedcompra_recebecabec set vicmsnota=@pvicmsnota,vicmspedido=@pvicmspedido where codigo=@pcodigo"
        cmICMS_3.Parameters.Add("pvicmsnota", SqlDbType.Decimal)
        cmICMS_3.Parameters.Add("pvicmspedido", SqlDbType.Decimal)
        cmICMS_3.Parameters.Add("pcodigo", SqlDbType.Int)
        ' pvicmsnota is set once from the header's valoricms and reused for every matching
        ' receipt. pvicmspedido and pcodigo change per receipt.
        cmICMS_3.Parameters("pvicmsnota").Value = ds.Tables("cabec").Rows(0).Item("valoricms")

        Dim cmCAB As New SqlClient.SqlCommand
        cmCAB.Connection = cn
        ' The IF NOT EXISTS guard makes the insert depend on the access key, so ExecuteNonQuery
        ' reports 1 when a new header row goes in. Importing a key that is already stored inserts
        ' no header, and the child inserts below are skipped.
        cmCAB.CommandText = "IF NOT EXISTS (SELECT codigo FROM repositorio_nfe WHERE chaveacessonfe=@pchaveacessonfe) insert into repositorio_nfe (datainclusao,chaveacessonfe,numeronf,serienf,valornf,emissaonf,codpessoa,cpf,cnpj,razao,cnpjdestino,valoricms,valorpis,valorcofins,xPed,vdesc) values (@pdatainclusao,@pchaveacessonfe,@pnumeronf,@pserienf,@pvalornf,@pemissaonf,@pcodpessoa,@pcpf,@pcnpj,@prazao,@pcnpjdestino,@pvaloricms,@pvalorpis,@pvalorcofins,@pxPed,@pvdesc)"
        cmCAB.Parameters.Add("pdatainclusao", SqlDbType.SmallDateTime)
        cmCAB.Parameters.Add("pchaveacessonfe", SqlDbType.VarChar)
        cmCAB.Parameters.Add("pnumeronf", SqlDbType.Int)
        cmCAB.Parameters.Add("pserienf", SqlDbType.VarChar)
        cmCAB.Parameters.Add("pvalornf", SqlDbType.Decimal)
        cmCAB.Parameters.Add("pemissaonf", SqlDbType.SmallDateTime)
        cmCAB.Parameters.Add("pcodpessoa", SqlDbType.Int)
        cmCAB.Parameters.Add("pcpf", SqlDbType.VarChar)
        cmCAB.Parameters.Add("pcnpj", SqlDbType.VarChar)
        cmCAB.Parameters.Add("prazao", SqlDbType.VarChar)
        cmCAB.Parameters.Add("pcnpjdestino", SqlDbType.VarChar)
        cmCAB.Parameters.Add("pvaloricms", SqlDbType.Decimal)
        cmCAB.Parameters.Add("pvalorpis", SqlDbType.Decimal)
        cmCAB.Parameters.Add("pvalorcofins", SqlDbType.Decimal)
        cmCAB.Parameters.Add("pxPed", SqlDbType.VarChar)
        cmCAB.Parameters.Add("pvdesc", SqlDbType.Decimal)

        Dim cmCAB_2 As New SqlClient.SqlCommand
        cmCAB_2.Connection = cn
        ' top 1 with order by codigo desc takes the highest code stored for the key. When the key
        ' had no header before, that is the row just inserted.
        cmCAB_2.CommandText = "select top 1 codigo from repositorio_nfe where chaveacessonfe=@pchaveacessonfe order by codigo desc"
        cmCAB_2.Parameters.Add("pchaveacessonfe", SqlDbType.VarChar)

        Dim cmPRODUTOS As New SqlClient.SqlCommand
        cmPRODUTOS.Connection = cn
        cmPRODUTOS.CommandText = "insert into repositorio_nfe_prod (cod_cabec,xProd,cProd,cEAN,NCM,qCom,vUnCom,xPed,valoricmsitem) values (@pcod_cabec,@pxProd,@pcProd,@pcEAN,@pNCM,@pqCom,@pvUnCom,@pxPed,@pvaloricmsitem)"
        cmPRODUTOS.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmPRODUTOS.Parameters.Add("pxProd", SqlDbType.VarChar)
        cmPRODUTOS.Parameters.Add("pcProd", SqlDbType.VarChar)
        cmPRODUTOS.Parameters.Add("pcEAN", SqlDbType.VarChar)
        cmPRODUTOS.Parameters.Add("pNCM", SqlDbType.VarChar)
        cmPRODUTOS.Parameters.Add("pqCom", SqlDbType.Int)
        cmPRODUTOS.Parameters.Add("pvUnCom", SqlDbType.Decimal)
        cmPRODUTOS.Parameters.Add("pxPed", SqlDbType.VarChar)
        cmPRODUTOS.Parameters.Add("pvaloricmsitem", SqlDbType.Decimal)

        Dim cmDUP As New SqlClient.SqlCommand
        cmDUP.Connection = cn
        cmDUP.CommandText = "insert into repositorio_nfe_dup (cod_cabec,nDup,dVenc,vDup) values (@pcod_cabec,@pnDup,@pdVenc,@pvDup)"
        cmDUP.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmDUP.Parameters.Add("pnDup", SqlDbType.VarChar)
        ' dVenc is bound as Date, so any time part of the source value is dropped.
        cmDUP.Parameters.Add("pdVenc", SqlDbType.Date)
        cmDUP.Parameters.Add("pvDup", SqlDbType.Decimal)

        Dim cmINFO As New SqlClient.SqlCommand
        cmINFO.Connection = cn
        cmINFO.CommandText = "insert into repositorio_nfe_info (cod_cabec,infcpl) values (@pcod_cabec,@pinfcpl)"
        cmINFO.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmINFO.Parameters.Add("pinfcpl", SqlDbType.VarChar)

        Dim cmENDEREMIT As New SqlClient.SqlCommand
        cmENDEREMIT.Connection = cn
        cmENDEREMIT.CommandText = "insert into repositorio_nfe_emitente (cod_cabec,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cidadeibge,ie) values (@pcod_cabec,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pbairro,@pcidade,@pestado,@pcidadeibge,@pie)"
        cmENDEREMIT.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmENDEREMIT.Parameters.Add("pcep", SqlDbType.VarChar)
        cmENDEREMIT.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
        cmENDEREMIT.Parameters.Add("plogradouro", SqlDbType.VarChar)
        cmENDEREMIT.Parameters.Add("pnumero", SqlDbType.VarChar)
        cmENDEREMIT.Parameters.Add("pcomplemento", SqlDbType.VarChar)
        cmENDEREMIT.Parameters.Add("pbairro", SqlDbType.VarChar)
        cmENDEREMIT.Parameters.Add("pcidade", SqlDbType.VarChar)
        cmENDEREMIT.Parameters.Add("pestado", SqlDbType.VarChar)
        cmENDEREMIT.Parameters.Add("pcidadeibge", SqlDbType.Int)
        cmENDEREMIT.Parameters.Add("pie", SqlDbType.VarChar)

        ' cod_registro receives the header insert's row count and is later returned as retorno.
        Dim cod_registro As Integer = 0
        Dim i As Integer
        Dim ultimo_campo As String = "INICIO"
        Dim tr As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmICMS.Transaction = tr
            cmICMS_2.Transaction = tr
            cmICMS_3.Transaction = tr
            cmCAB.Transaction = tr
            cmCAB_2.Transaction = tr
            cmPRODUTOS.Transaction = tr
            cmDUP.Transaction = tr
            cmINFO.Transaction = tr
            cmENDEREMIT.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            dt_retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt_retorno.Rows(0).Item("vf") = False
            Return dt_retorno
        End Try

        Try
            With ds.Tables("cabec").Rows(0)
                ' Today supplies the current date with no time part.
                cmCAB.Parameters("pdatainclusao").Value = Today
                cmCAB.Parameters("pchaveacessonfe").Value = .Item("chaveacessonfe")
                cmCAB.Parameters("pnumeronf").Value = .Item("numeronf")
                cmCAB.Parameters("pserienf").Value = .Item("serienf")
                cmCAB.Parameters("pvalornf").Value = .Item("valornf")
                cmCAB.Parameters("pemissaonf").Value = .Item("emissaonf")
                cmCAB.Parameters("pcodpessoa").Value = .Item("codpessoa")
                cmCAB.Parameters("pcpf").Value = .Item("cpf")
                cmCAB.Parameters("pcnpj").Value = .Item("cnpj")
                cmCAB.Parameters("prazao").Value = .Item("razao")
                cmCAB.Parameters("pcnpjdestino").Value = .Item("cnpjdestino")
                cmCAB.Parameters("pvaloricms").Value = .Item("valoricms")
                cmCAB.Parameters("pvalorpis").Value = .Item("valorpis")
                cmCAB.Parameters("pvalorcofins").Value = .Item("valorcofins")
                cmCAB.Parameters("pxPed").Value = .Item("xPed")
                cmCAB.Parameters("pvdesc").Value = .Item("vdesc")

                ultimo_campo = "cmRepositorio"
                ' ExecuteNonQuery returns the number of rows affected, not the new key; the key is
                ' fetched separately through cmCAB_2.
                cod_registro = cmCAB.ExecuteNonQuery()
            End With

            If cod_registro = 1 Then
                ' The repositorio_nfe code carrying this access key is taken to be the header just
                ' inserted. Every product, duplicate, info and address row below is linked to it.
                cmCAB_2.Parameters("pchaveacessonfe").Value = cmCAB.Parameters("pchaveacessonfe").Value
                ' The header was inserted in this same transaction, so this query can see it. The
                ' Object returned by ExecuteScalar is converted to Integer implicitly.
                Dim cod_cabec As Integer = cmCAB_2.ExecuteScalar
                For i = 0 To ds.Tables("prod").Rows.Count - 1
                    With ds.Tables("prod").Rows(i)
                        cmPRODUTOS.Parameters("pcod_cabec").Value = cod_cabec
                        ' Mid(value, 1, n) keeps at most the first n characters. A 250-character
                        ' xProd is stored as its first 200, while a 10-character one passes
                        ' unchanged.
                        cmPRODUTOS.Parameters("pxProd").Value = Mid(.Item("xProd"), 1, 200)
                        cmPRODUTOS.Parameters("pcProd").Value = Mid(.Item("cProd"), 1, 20)
                        cmPRODUTOS.Parameters("pcEAN").Value = Mid(.Item("cEAN"), 1, 13)
                        cmPRODUTOS.Parameters("pNCM").Value = Mid(.Item("NCM"), 1, 8)
                        cmPRODUTOS.Parameters("pqCom").Value = .Item("qCom")
                        cmPRODUTOS.Parameters("pvUnCom").Value = .Item("vUnCom")
                        ' xPed is optional in the prod table. Without that column every product
                        ' gets an empty xPed rather than raising an error.
                        If ds.Tables("prod").Columns.Contains("xPed") Then
                            cmPRODUTOS.Parameters("pxPed").Value = .Item("xPed")
                        Else
                            cmPRODUTOS.Parameters("pxPed").Value = ""
                        End If

                        cmPRODUTOS.Parameters("pvaloricmsitem").Value = .Item("valoricmsitem")

                        ultimo_campo = "cmProdutos"
                        cmPRODUTOS.ExecuteNonQuery()
                    End With
                Next

                ' Each dup row becomes one installment row linked to the header; an empty dup
                ' table inserts none.
                For i = 0 To ds.Tables("dup").Rows.Count - 1
                    With ds.Tables("dup").Rows(i)
                        cmDUP.Parameters("pcod_cabec").Value = cod_cabec
                        cmDUP.Parameters("pnDup").Value = .Item("nDup")
                        cmDUP.Parameters("pdVenc").Value = .Item("dVenc")
                        cmDUP.Parameters("pvDup").Value = .Item("vDup")

                        ultimo_campo = "cmDuplicatas"
                        cmDUP.ExecuteNonQuery()
                    End With
                Next

                ultimo_campo = "cmRecebimentos"
                cmICMS.Parameters("pchaveacesso").Value = ds.Tables("cabec").Rows(0).Item("chaveacessonfe")
                ' The adapter runs on the transaction's open connection, so the receipts are read
                ' inside the same transaction. With no match dt_icms stays empty and no receipt is
                ' updated.
                adICMS = New SqlClient.SqlDataAdapter(cmICMS)
                adICMS.Fill(dt_icms)
                For i = 0 To dt_icms.Rows.Count - 1
                    With dt_icms.Rows(i)
                        cmICMS_2.Parameters("pcodigo").Value = .Item("codigo")
                        ' The decimal sum is narrowed to Single here before it is written as
                        ' vicmspedido.
                        vicmsvenda = cmICMS_2.ExecuteScalar
                        cmICMS_3.Parameters("pcodigo").Value = .Item("codigo")
                        cmICMS_3.Parameters("pvicmspedido").Value = vicmsvenda
                        ultimo_campo = "cm"
                        cmICMS_3.ExecuteNonQuery()
                    End With
                Next

                'INFO
                If ds.Tables("info").Rows.Count <> 0 Then
                    ' Only the first info row is stored; any further rows are ignored.
                    With ds.Tables("info").Rows(0)
                        cmINFO.Parameters("pcod_cabec").Value = cod_cabec
                        cmINFO.Parameters("pinfcpl").Value = .Item("infcpl")
                        cmINFO.ExecuteNonQuery()
                    End With
                End If

                '--------------------------------------------------------------------------------ENDEREMIT
                If ds.Tables("enderEmit").Rows.Count <> 0 Then
                    ' Only the first emitter address row is stored. An empty enderEmit table skips
                    ' the insert without an error.
                    With ds.Tables("enderEmit").Rows(0)
                        cmENDEREMIT.Parameters("pcod_cabec").Value = cod_cabec
                        cmENDEREMIT.Parameters("pcep").Value = .Item("cep")
                        cmENDEREMIT.Parameters("ptipologradouro").Value = .Item("tipologradouro")
                        cmENDEREMIT.Parameters("plogradouro").Value = .Item("logradouro")
                        cmENDEREMIT.Parameters("pnumero").Value = .Item("numero")
                        cmENDEREMIT.Parameters("pcomplemento").Value = .Item("complemento")
                        cmENDEREMIT.Parameters("pbairro").Value = .Item("bairro")
                        cmENDEREMIT.Parameters("pcidade").Value = .Item("cidade")
                        cmENDEREMIT.Parameters("pestado").Value = .Item("estado")
                        cmENDEREMIT.Parameters("pcidadeibge").Value = .Item("cidadeibge")
                        cmENDEREMIT.Parameters("pie").Value = .Item("ie")
                        cmENDEREMIT.ExecuteNonQuery()
                    End With
                End If
                '--------------------------------------------------------------------------------ENDEREMIT
            End If

            ' The commit runs whether or not a header was inserted. When the key already existed,
            ' the transaction holds no writes and retorno reports a count other than 1.
            tr.Commit()
            fechar_cn(cn)
            dt_retorno.Rows(0).Item("mensagem") = ""
            dt_retorno.Rows(0).Item("vf") = True
            ' vf is True in both cases, so callers tell a new import (1) from an already-stored
            ' key (any other count) by retorno alone.
            dt_retorno.Rows(0).Item("retorno") = cod_registro
        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                ' On this path retorno keeps its initial -1, and the header, products,
                ' installments and receipt updates are all undone together.
                dt_retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dt_retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                dt_retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt_retorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return dt_retorno
    End Function

End Module
