' Writes data sent by the frmNFE screens into SQL Server. One function replaces the product lines
' stored for a captured header. One rewrites a note's header totals and its item values. One
' replaces the credit-rate rows of a CFOP. Each follows the same path: build a one-row result
' table, prepare parameterised commands, open the connection for wn_registro, start a transaction,
' run the writes, then commit or roll back. Callers learn the outcome only through that row: vf is
' True only after a commit, and mensagem carries the error text otherwise.
Imports System.Data.SqlClient
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.Data.XtraServerMode
Imports System.Data
Imports LordaNor.dsRetornoWeb
Imports DevExpress.XtraEditors.CalendarControl
Imports DevExpress.Utils.MVVM.Services


Partial Module WebServiceLocal

    ''' <summary>
    ''' Replaces every repositorio_nfe_prod row of header wn_codigocabec with the rows of tbProdutos
    ''' in one transaction, so a failed insert leaves the earlier rows in place. An empty tbProdutos
    ''' still commits the delete, leaving the header with no products and vf True.
    ''' </summary>
    Public Function frmNFE_CapturarXML_AgruparProdutos(ByVal wn_registro As Integer, ByVal wn_codigocabec As Integer,
                                              ByVal tbProdutos As DataTable) As DataTable
        Dim cn As New SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)


        'RETORNO
        Dim retorno As New DataTable("retorno")
        retorno.Columns.Add("mensagem", GetType(String))
        retorno.Columns.Add("vf", GetType(Boolean))
        ' The result always holds exactly one row. It starts as a failure and is switched to
        ' success only after the commit below.
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim cm_del As New SqlCommand
        cm_del.Connection = cn
        cm_del.CommandText = "delete from repositorio_nfe_prod where cod_cabec=@pcod_cabec"
        cm_del.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cm_del.Parameters("pcod_cabec").Value = wn_codigocabec

        Dim cm_itens As New SqlCommand
        cm_itens.Connection = cn
        ' Parameters are declared once and their values are overwritten for each source row, so
        ' one command object serves every insert.
        cm_itens.CommandText = "insert into repositorio_nfe_prod (cod_cabec,xProd,cProd,cEAN,NCM,qCom,vUnCom,xPed,valoricmsitem) values (@pcod_cabec,@pxProd,@pcProd,@pcEAN,@pNCM,@pqCom,@pvUnCom,@pxPed,@pvaloricmsitem)"
        cm_itens.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cm_itens.Parameters.Add("pxProd", SqlDbType.VarChar)
        cm_itens.Parameters.Add("pcProd", SqlDbType.VarChar)
        cm_itens.Parameters.Add("pcEAN", SqlDbType.VarChar)
        cm_itens.Parameters.Add("pNCM", SqlDbType.VarChar)
        cm_itens.Parameters.Add("pqCom", SqlDbType.Int)
        cm_itens.Parameters.Add("pvUnCom", SqlDbType.Decimal)
        cm_itens.Parameters.Add("pxPed", SqlDbType.VarChar)
        cm_itens.Parameters.Add("pvaloricmsitem", SqlDbType.Decimal)

        Dim tran As SqlTransaction

        ' If opening the connection or BeginTransaction fails, tran is still unset. The function
        ' must return here rather than reach the second block, whose rollback relies on tran.
        Try
            abrir_cnSQL(cn)
            tran = cn.BeginTransaction()
            cm_del.Transaction = tran
            cm_itens.Transaction = tran
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try

        Try
            ' The delete runs first inside the same transaction, so inserting the full list
            ' replaces the stored rows rather than appending to them. Reversing the order would
            ' wipe the rows just inserted.
            cm_del.ExecuteNonQuery()

            Dim c As Integer

            For c = 0 To tbProdutos.Rows.Count - 1
                With tbProdutos.Rows(c)
                    cm_itens.Parameters("pcod_cabec").Value = wn_codigocabec
                    ' Mid(s, 1, n) keeps at most the first n characters and returns shorter
                    ' strings unchanged. For example, a 16-character cEAN is stored as its first
                    ' 13. xPed and the numeric fields are passed through as given.
                    cm_itens.Parameters("pxProd").Value = Mid(.Item("xProd"), 1, 200)
                    cm_itens.Parameters("pcProd").Value = Mid(.Item("cProd"), 1, 20)
                    cm_itens.Parameters("pcEAN").Value = Mid(.Item("cEAN"), 1, 13)
                    cm_itens.Parameters("pNCM").Value = Mid(.Item("NCM"), 1, 8)
                    cm_itens.Parameters("pqCom").Value = .Item("qCom")
                    cm_itens.Parameters("pvUnCom").Value = .Item("vUnCom")
                    cm_itens.Parameters("pxPed").Value = .Item("xPed")
                    cm_itens.Parameters("pvaloricmsitem").Value = .Item("valoricmsitem")

                    cm_itens.ExecuteNonQuery()

                End With

            Next

            ' The commit happens only after every row has been inserted. The connection is closed
            ' before the result row is filled in.
            tran.Commit()
            fechar_cn(cn)

            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True


        Catch ex As Exception
            Try
                ' Rolling back undoes the delete as well as any inserts already done. The reported
                ' message is built by mensagem_erro_comum from wn_registro and the exception text.
                tran.Rollback()
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
            Catch ex_1 As Exception
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try


        Return retorno

    End Function

    ''' <summary>
    ''' Overwrites the totals of note wn_codigonota in nfe_cabec from the first row of tbCabec. It
    ''' then updates each nfe_itens row named by the codigo column of tbItens, all within one
    ''' transaction.
    ''' </summary>
    Public Function frmNFE_EditarLivre(wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal tbCabec As DataTable, ByVal tbItens As DataTable) As DataTable
        Dim cn As New SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)


        'RETORNO
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim cm_alterar As New SqlCommand
        cm_alterar.Connection = cn
        cm_alterar.CommandText = "update nfe_cabec set tot_frete=@ptot_frete,tot_desconto=@ptot_desconto,tot_produtos=@ptot_produtos,tot_icms=@ptot_icms,tot_ipi=@ptot_ipi,tot_pis=@ptot_pis,tot_cofins=@ptot_cofins,tot_nota=@ptot_nota,tot_bc=@ptot_bc where codigo=@pcodigo"
        cm_alterar.Parameters.Add("ptot_frete", SqlDbType.Decimal)
        cm_alterar.Parameters.Add("ptot_desconto", SqlDbType.Decimal)
        cm_alterar.Parameters.Add("ptot_produtos", SqlDbType.Decimal)
        cm_alterar.Parameters.Add("ptot_icms", SqlDbType.Decimal)
        cm_alterar.Parameters.Add("ptot_ipi", SqlDbType.Decimal)
        cm_alterar.Parameters.Add("ptot_pis", SqlDbType.Decimal)
        cm_alterar.Parameters.Add("ptot_cofins", SqlDbType.Decimal)
        cm_alterar.Parameters.Add("ptot_nota", SqlDbType.Decimal)
        cm_alterar.Parameters.Add("ptot_bc", SqlDbType.Decimal)
        cm_alterar.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Only row 0 of tbCabec is read. It is read before the connection opens and outside any
        ' Try, so an empty table or a missing column raises straight to the caller with no result
        ' row.
        With tbCabec.Rows(0)
            cm_alterar.Parameters("ptot_frete").Value = .Item("tot_frete")
            cm_alterar.Parameters("ptot_desconto").Value = .Item("tot_desconto")
            cm_alterar.Parameters("ptot_produtos").Value = .Item("tot_produtos")
            cm_alterar.Parameters("ptot_icms").Value = .Item("tot_icms")
            cm_alterar.Parameters("ptot_ipi").Value = .Item("tot_ipi")
            cm_alterar.Parameters("ptot_pis").Value = .Item("tot_pis")
            cm_alterar.Parameters("ptot_cofins").Value = .Item("tot_cofins")
            cm_alterar.Parameters("ptot_nota").Value = .Item("tot_nota")
            cm_alterar.Parameters("ptot_bc").Value = .Item("tot_bc")

            cm_alterar.Parameters("pcodigo").Value = wn_codigonota
        End With

        Dim cm_itens As New SqlCommand
        cm_itens.Connection = cn
        cm_itens.CommandText = "update nfe_itens set precobruto=@pprecobruto,desconto=@pdesconto,precoliquido=@pprecoliquido,P_icms_valor=@pP_icms_valor,P_ipi_valor=@pP_ipi_valor,P_pis_valor=@pP_pis_valor,P_cofins_valor=@pP_cofins_valor,baseicmsunitario=@pbaseicmsunitario,baseicmstotal=@pbaseicmstotal where codigo=@pcodigo"
        cm_itens.Parameters.Add("pprecobruto", SqlDbType.Decimal)
        cm_itens.Parameters.Add("pdesconto", SqlDbType.Decimal)
        cm_itens.Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        cm_itens.Parameters.Add("pP_icms_valor", SqlDbType.Decimal)
        cm_itens.Parameters.Add("pP_ipi_valor", SqlDbType.Decimal)
        cm_itens.Parameters.Add("pP_pis_valor", SqlDbType.Decimal)
        cm_itens.Parameters.Add("pP_cofins_valor", SqlDbType.Decimal)
        cm_itens.Parameters.Add("pbaseicmsunitario", SqlDbType.Decimal)
        cm_itens.Parameters.Add("pbaseicmstotal", SqlDbType.Decimal)
        cm_itens.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tran As SqlTransaction

        Try
            abrir_cnSQL(cn)
            tran = cn.BeginTransaction()
            cm_alterar.Transaction = tran
            cm_itens.Transaction = tran
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try

        Try
            ' The header update runs before the items, and both are committed or rolled back
            ' together.
            cm_alterar.ExecuteNonQuery()

            Dim c As Integer

            ' Items are matched by their own codigo, not by wn_codigonota. A codigo that matches
            ' no row updates nothing and raises no error, because the affected-row count is not
            ' checked. An empty tbItens commits only the header update.
            For c = 0 To tbItens.Rows.Count - 1
                With tbItens.Rows(c)
                    cm_itens.Parameters("pprecobruto").Value = .Item("precobruto")
                    cm_itens.Parameters("pdesconto").Value = .Item("desconto")
                    cm_itens.Parameters("pprecoliquido").Value = .Item("precoliquido")
                    cm_itens.Parameters("pP_icms_valor").Value = .Item("P_icms_valor")
                    cm_itens.Parameters("pP_ipi_valor").Value = .Item("P_ipi_valor")
                    cm_itens.Parameters("pP_pis_valor").Value = .Item("P_pis_valor")
                    cm_itens.Parameters("pP_cofins_valor").Value = .Item("P_cofins_valor")
                    cm_itens.Parameters("pbaseicmsunitario").Value = .Item("baseicmsunitario")
                    cm_itens.Parameters("pbaseicmstotal").Value = .Item("baseicmstotal")
                    cm_itens.Parameters("pcodigo").Value = .Item("codigo")
                    cm_itens.ExecuteNonQuery()

                End With

            Next

            tran.Commit()
            fechar_cn(cn)

            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True


        Catch ex As Exception
            Try
                tran.Rollback()
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
            Catch ex_1 As Exception
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try


        Return retorno

    End Function

    ''' <summary>
    ''' Replaces every nfe_cfopaproveitacredito row of CFOP wn_codcfop with the cod_loja and
    ''' aliquota pairs of tbAliquotas. The delete is keyed only by cod_cfop, so the rows of every
    ''' store are removed, and the caller must send the full set for each store it wants kept.
    ''' </summary>
    Public Function frmNFE_cfop_permissao_credito_salvar(ByVal wn_registro As Integer, ByVal wn_codcfop As Integer, ByVal tbAliquotas As DataTable) As DataTable

        Dim cn As New SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        'RETORNO
        Dim retorno As New DataTable("retorno")
        retorno.Columns.Add("mensagem", GetType(String))
        retorno.Columns.Add("vf", GetType(Boolean))
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim cm_del As New SqlCommand
        cm_del.Connection = cn
        cm_del.CommandText = "delete from nfe_cfopaproveitacredito where cod_cfop=@pcod_cfop"
        cm_del.Parameters.Add("pcod_cfop", SqlDbType.Int)
        cm_del.Parameters("pcod_cfop").Value = wn_codcfop

        Dim cm_itens As New SqlCommand
        cm_itens.Connection = cn
        cm_itens.CommandText = "insert into nfe_cfopaproveitacredito (cod_loja,cod_cfop,aliquota) values (@pcod_loja,@pcod_cfop,@paliquota)"
        cm_itens.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm_itens.Parameters.Add("pcod_cfop", SqlDbType.Int)
        cm_itens.Parameters.Add("paliquota", SqlDbType.Decimal)

        Dim tran As SqlTransaction

        Try
            abrir_cnSQL(cn)
            tran = cn.BeginTransaction()
            cm_del.Transaction = tran
            cm_itens.Transaction = tran
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try

        Try
            ' The delete and the inserts share one transaction. Any failed insert rolls back the
            ' delete too, and the earlier rates remain.
            cm_del.ExecuteNonQuery()

            Dim c As Integer

            For c = 0 To tbAliquotas.Rows.Count - 1
                With tbAliquotas.Rows(c)
                    cm_itens.Parameters("pcod_loja").Value = .Item("cod_loja")
                    ' cod_cfop comes from the argument, not from the row, so every inserted row
                    ' belongs to wn_codcfop whatever else the row holds.
                    cm_itens.Parameters("pcod_cfop").Value = wn_codcfop
                    cm_itens.Parameters("paliquota").Value = .Item("aliquota")

                    cm_itens.ExecuteNonQuery()

                End With

            Next

            tran.Commit()
            fechar_cn(cn)

            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True


        Catch ex As Exception
            Try
                ' As in the other functions, the rollback restores the deleted rates before the
                ' error message is built. A failure of the rollback itself falls to the fixed
                ' message below.
                tran.Rollback()
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
            Catch ex_1 As Exception
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try


        ' Every path that gets past the connection step ends here with the same one-row mensagem
        ' and vf table.
        Return retorno

    End Function


End Module
