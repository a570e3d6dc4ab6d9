' Saves a draft nota (header, items and references taken from a DataSet) to SQL Server in one
' transaction. It gives the draft a number above 9,999,999 instead of a real sequence number. All
' four commands are built first on a single connection. The connection is then opened and a
' transaction begun. Inside the transaction the code reads the highest draft number, inserts the
' header to get its identity, inserts every item and reference keyed to that identity, and
' commits. The outcome comes back as a one-row table: vf True with codigo set to the new header id
' on success, or vf False, codigo 0 and a message on failure.
Partial Module WebServiceLocal

    '################ FUNCOES GERAIS SEM ACESSO WEB ######################################
    Function frmNFE_NotaSalvar_SemNumeracao(wn_registro As Integer, dsNota As DataSet) As DataTable

        ' The connection string is chosen per wn_registro, and this one connection is shared by
        ' all four commands so they can run under a single transaction.
        Dim cn_V2 As New SqlClient.SqlConnection
        cn_V2.ConnectionString = string_conexao(wn_registro)

        ' Callers read row 0 of this table. Every exit path below overwrites all three columns, so
        ' these starting values only hold until the first return.
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False
        retorno.Rows(0)("codigo") = 0

        Dim cmdNota As New SqlClient.SqlCommand
        cmdNota.Connection = cn_V2
        ' Only the largest number above 9,999,999 is needed, so top 1 with a descending order is
        ' enough. The lock hints keep that range locked until commit, so other draft saves wait.
        cmdNota.CommandText = "select top 1 nota from nfe_cabec with (updlock, holdlock) where nota>9999999 order by nota desc"

        ' The trailing select returns scope_identity(), the identity created by this insert in
        ' this scope. ExecuteScalar therefore yields the new header's codigo, and inserts from
        ' other sessions or from triggers do not change it.
        Dim cmdNotaCab As New SqlClient.SqlCommand
        cmdNotaCab.Connection = cn_V2
        cmdNotaCab.CommandText = "insert into nfe_cabec (cod_emissor,serie,nota,dtemissao,cod_transportadora,cod_cfop,cod_frete,cod_status,transp_indefinido,natop,d_codpessoa," +
            "d_razaonfe,d_cnpj,d_ie,d_cpf,d_rg,d_cep,d_tipologradouro,d_logradouro,d_numero,d_complemento,d_bairro,d_cidade,d_estado,d_email,d_fone,d_cidadeibge," +
            "qtdvolumes,infCpl,tot_frete,tot_desconto,tot_produtos,tot_icms,tot_ipi,tot_pis,tot_cofins,tot_nota,especie,pesol,pesob,tot_bc,voutras,tot_ibpt) values " +
            "(@pcod_emissor,@pserie,@pnota,@pdtemissao,@pcod_transportadora,@pcod_cfop,@pcod_frete,@pcod_status,@ptransp_indefinido,@pnatop,@pd_codpessoa," +
            "@pd_razaonfe,@pd_cnpj,@pd_ie,@pd_cpf,@pd_rg,@pd_cep,@pd_tipologradouro,@pd_logradouro,@pd_numero,@pd_complemento,@pd_bairro,@pd_cidade,@pd_estado,@pd_email,@pd_fone,@pd_cidadeibge," +
            "@pqtdvolumes,@pinfCpl,@ptot_frete,@ptot_desconto,@ptot_produtos,@ptot_icms,@ptot_ipi,@ptot_pis,@ptot_cofins,@ptot_nota,@pespecie,@ppesol,@ppesob,@ptot_bc,@pvoutras,@ptot_ibpt); " +
            "select cast(scope_identity() as int)"
        ' Parameters are declared without size, precision or scale, so SqlClient infers them from
        ' each assigned value when the command runs.
        cmdNotaCab.Parameters.Add("pcod_emissor", SqlDbType.Int)
        cmdNotaCab.Parameters.Add("pserie", SqlDbType.Int)
        ' pnota is never filled from the DataSet. It is set only after the locked lookup, so any
        ' nota value in the incoming header row is ignored.
        cmdNotaCab.Parameters.Add("pnota", SqlDbType.Int)
        cmdNotaCab.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmdNotaCab.Parameters.Add("pcod_transportadora", SqlDbType.Int)
        cmdNotaCab.Parameters.Add("pcod_cfop", SqlDbType.Int)
        cmdNotaCab.Parameters.Add("pcod_frete", SqlDbType.Int)
        cmdNotaCab.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdNotaCab.Parameters.Add("ptransp_indefinido", SqlDbType.Bit)
        cmdNotaCab.Parameters.Add("pnatop", SqlDbType.VarChar)
        'destinatário
        cmdNotaCab.Parameters.Add("pd_codpessoa", SqlDbType.Int)
        cmdNotaCab.Parameters.Add("pd_razaonfe", SqlDbType.VarChar)
        cmdNotaCab.Parameters.Add("pd_cnpj", SqlDbType.VarChar)
        cmdNotaCab.Parameters.Add("pd_ie", SqlDbType.VarChar)
        cmdNotaCab.Parameters.Add("pd_cpf", SqlDbType.VarChar)
        cmdNotaCab.Parameters.Add("pd_rg", SqlDbType.VarChar)
        cmdNotaCab.Parameters.Add("pd_cep", SqlDbType.VarChar)
        cmdNotaCab.Parameters.Add("pd_tipologradouro", SqlDbType.VarChar)
        cmdNotaCab.Parameters.Add("pd_logradouro", SqlDbType.VarChar)
        cmdNotaCab.Parameters.Add("pd_numero", SqlDbType.VarChar)
        cmdNotaCab.Parameters.Add("pd_complemento", SqlDbType.VarChar)
        cmdNotaCab.Parameters.Add("pd_bairro", SqlDbType.VarChar)
        cmdNotaCab.Parameters.Add("pd_cidade", SqlDbType.VarChar)
        cmdNotaCab.Parameters.Add("pd_estado", SqlDbType.VarChar)
        cmdNotaCab.Parameters.Add("pd_email", SqlDbType.VarChar)
        cmdNotaCab.Parameters.Add("pd_fone", SqlDbType.VarChar)
        cmdNotaCab.Parameters.Add("pd_cidadeibge", SqlDbType.Int)

        cmdNotaCab.Parameters.Add("pqtdvolumes", SqlDbType.Int)
        cmdNotaCab.Parameters.Add("pinfCpl", SqlDbType.VarChar)

        'valores
        cmdNotaCab.Parameters.Add("ptot_frete", SqlDbType.Decimal)
        cmdNotaCab.Parameters.Add("ptot_desconto", SqlDbType.Decimal)
        cmdNotaCab.Parameters.Add("ptot_produtos", SqlDbType.Decimal)
        cmdNotaCab.Parameters.Add("ptot_icms", SqlDbType.Decimal)
        cmdNotaCab.Parameters.Add("ptot_ipi", SqlDbType.Decimal)
        cmdNotaCab.Parameters.Add("ptot_pis", SqlDbType.Decimal)
        cmdNotaCab.Parameters.Add("ptot_cofins", SqlDbType.Decimal)
        cmdNotaCab.Parameters.Add("ptot_nota", SqlDbType.Decimal)

        cmdNotaCab.Parameters.Add("pespecie", SqlDbType.VarChar)
        cmdNotaCab.Parameters.Add("ppesol", SqlDbType.Decimal)
        cmdNotaCab.Parameters.Add("ppesob", SqlDbType.Decimal)

        cmdNotaCab.Parameters.Add("ptot_bc", SqlDbType.Decimal)
        cmdNotaCab.Parameters.Add("pvoutras", SqlDbType.Decimal)
        cmdNotaCab.Parameters.Add("ptot_ibpt", SqlDbType.Decimal)

        ' Only the first row of nfe_cabec is read, and extra rows are ignored. This block runs
        ' before any Try, so a missing table, row or column raises to the caller instead of coming
        ' back in retorno. DBNull values pass through as SQL NULL.
        With dsNota.Tables("nfe_cabec").Rows(0)
            cmdNotaCab.Parameters("pcod_emissor").Value = .Item("cod_emissor")
            cmdNotaCab.Parameters("pserie").Value = .Item("serie")
            cmdNotaCab.Parameters("pdtemissao").Value = .Item("dtemissao")
            cmdNotaCab.Parameters("pcod_transportadora").Value = .Item("cod_transportadora")
            cmdNotaCab.Parameters("pcod_cfop").Value = .Item("cod_cfop")
            cmdNotaCab.Parameters("pcod_frete").Value = .Item("cod_frete")
            cmdNotaCab.Parameters("pcod_status").Value = .Item("cod_status")
            cmdNotaCab.Parameters("ptransp_indefinido").Value = .Item("transp_indefinido")
            cmdNotaCab.Parameters("pnatop").Value = .Item("natop")

            'destinatário
            cmdNotaCab.Parameters("pd_codpessoa").Value = .Item("d_codpessoa")
            cmdNotaCab.Parameters("pd_razaonfe").Value = .Item("d_razaonfe")
            cmdNotaCab.Parameters("pd_cnpj").Value = .Item("d_cnpj")
            cmdNotaCab.Parameters("pd_ie").Value = .Item("d_ie")
            cmdNotaCab.Parameters("pd_cpf").Value = .Item("d_cpf")
            cmdNotaCab.Parameters("pd_rg").Value = .Item("d_rg")
            cmdNotaCab.Parameters("pd_cep").Value = .Item("d_cep")
            cmdNotaCab.Parameters("pd_tipologradouro").Value = .Item("d_tipologradouro")
            cmdNotaCab.Parameters("pd_logradouro").Value = .Item("d_logradouro")
            cmdNotaCab.Parameters("pd_numero").Value = .Item("d_numero")
            cmdNotaCab.Parameters("pd_complemento").Value = .Item("d_complemento")
            cmdNotaCab.Parameters("pd_bairro").Value = .Item("d_bairro")
            cmdNotaCab.Parameters("pd_cidade").Value = .Item("d_cidade")
            cmdNotaCab.Parameters("pd_estado").Value = .Item("d_estado")
            cmdNotaCab.Parameters("pd_email").Value = .Item("d_email")
            cmdNotaCab.Parameters("pd_fone").Value = .Item("d_fone")
            cmdNotaCab.Parameters("pd_cidadeibge").Value = .Item("d_cidadeibge")

            cmdNotaCab.Parameters("pqtdvolumes").Value = .Item("qtdvolumes")
            cmdNotaCab.Parameters("pinfCpl").Value = .Item("infCpl")

            cmdNotaCab.Parameters("ptot_frete").Value = .Item("tot_frete")
            cmdNotaCab.Parameters("ptot_desconto").Value = .Item("tot_desconto")
            cmdNotaCab.Parameters("ptot_produtos").Value = .Item("tot_produtos")
            cmdNotaCab.Parameters("ptot_icms").Value = .Item("tot_icms")
            cmdNotaCab.Parameters("ptot_ipi").Value = .Item("tot_ipi")
            cmdNotaCab.Parameters("ptot_pis").Value = .Item("tot_pis")
            cmdNotaCab.Parameters("ptot_cofins").Value = .Item("tot_cofins")
            cmdNotaCab.Parameters("ptot_nota").Value = .Item("tot_nota")

            cmdNotaCab.Parameters("pespecie").Value = .Item("especie")
            cmdNotaCab.Parameters("ppesol").Value = .Item("pesol")
            cmdNotaCab.Parameters("ppesob").Value = .Item("pesob")

            cmdNotaCab.Parameters("ptot_bc").Value = .Item("tot_bc")
            cmdNotaCab.Parameters("pvoutras").Value = .Item("voutras")
            cmdNotaCab.Parameters("ptot_ibpt").Value = .Item("tot_ibpt")
        End With

        ' This insert runs once per item row with the same parameter objects. Each pass overwrites
        ' every value, so no value carries over from the previous item.
        Dim cmdNotaItens As New SqlClient.SqlCommand
        cmdNotaItens.Connection = cn_V2
        cmdNotaItens.CommandText = "insert into nfe_itens (cod_cabec,codigoproduto,descricaoproduto,ncm,unidadeproduto,qtd,precobruto,desconto,precoliquido,totalproduto,totalprodutobruto," +
                "P_icms_aliquota,P_icms_cst,P_icms_valor,P_ipi_aliquota,P_ipi_cst,P_ipi_valor,P_pis_aliquota,P_pis_cst,P_pis_valor,P_cofins_aliquota,P_cofins_cst,P_cofins_valor," +
                "baseicmsunitario,reducaobase,baseicmstotal,voutras,vl_ibpt,origemproduto,tot_desconto_item,codEANnota) values " +
                "(@pcod_cabec,@pcodigoproduto,@pdescricaoproduto,@pncm,@punidadeproduto,@pqtd,@pprecobruto,@pdesconto,@pprecoliquido,@ptotalproduto,@ptotalprodutobruto," +
                "@pP_icms_aliquota,@pP_icms_cst,@pP_icms_valor,@pP_ipi_aliquota,@pP_ipi_cst,@pP_ipi_valor,@pP_pis_aliquota,@pP_pis_cst,@pP_pis_valor,@pP_cofins_aliquota,@pP_cofins_cst,@pP_cofins_valor," +
                "@pbaseicmsunitario,@preducaobase,@pbaseicmstotal,@pvoutras,@pvl_ibpt,@porigemproduto,@ptot_desconto_item,@pcodEANnota)"
        ' pcod_cabec is left empty here and filled inside the item loop with the header id.
        cmdNotaItens.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdNotaItens.Parameters.Add("pcodigoproduto", SqlDbType.VarChar)
        cmdNotaItens.Parameters.Add("pdescricaoproduto", SqlDbType.VarChar)
        cmdNotaItens.Parameters.Add("pncm", SqlDbType.VarChar)
        cmdNotaItens.Parameters.Add("punidadeproduto", SqlDbType.VarChar)
        cmdNotaItens.Parameters.Add("pqtd", SqlDbType.Int)
        cmdNotaItens.Parameters.Add("pprecobruto", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("pdesconto", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("ptotalproduto", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("ptotalprodutobruto", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("pP_icms_aliquota", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("pP_icms_cst", SqlDbType.VarChar)
        cmdNotaItens.Parameters.Add("pP_icms_valor", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("pP_ipi_aliquota", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("pP_ipi_cst", SqlDbType.VarChar)
        cmdNotaItens.Parameters.Add("pP_ipi_valor", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("pP_pis_aliquota", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("pP_pis_cst", SqlDbType.VarChar)
        cmdNotaItens.Parameters.Add("pP_pis_valor", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("pP_cofins_aliquota", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("pP_cofins_cst", SqlDbType.VarChar)
        cmdNotaItens.Parameters.Add("pP_cofins_valor", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("pbaseicmsunitario", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("preducaobase", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("pbaseicmstotal", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("pvoutras", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("pvl_ibpt", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("porigemproduto", SqlDbType.Int)
        cmdNotaItens.Parameters.Add("ptot_desconto_item", SqlDbType.Decimal)
        cmdNotaItens.Parameters.Add("pcodEANnota", SqlDbType.VarChar)

        ' Same pattern as the items: one reusable insert per reference row, linked to the header
        ' through pcod_cabec.
        Dim cmdNotaRef As New SqlClient.SqlCommand
        cmdNotaRef.Connection = cn_V2
        cmdNotaRef.CommandText = "insert into nfe_ref (cod_cabec,referencia,refECF,nECF,nCOO) values (@pcod_cabec,@preferencia,@prefECF,@pnECF,@pnCOO)"
        cmdNotaRef.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdNotaRef.Parameters.Add("preferencia", SqlDbType.VarChar)
        cmdNotaRef.Parameters.Add("prefECF", SqlDbType.VarChar)
        cmdNotaRef.Parameters.Add("pnECF", SqlDbType.VarChar)
        cmdNotaRef.Parameters.Add("pnCOO", SqlDbType.VarChar)

        ' cont receives the new header's identity. It stays 0 until the header insert succeeds,
        ' which is why codigo 0 marks failure.
        Dim cont As Integer = 0
        ' transaction is assigned only in the first Try. If opening or beginning fails, the
        ' function returns there, so the second Try always has a live transaction.
        Dim transaction As SqlClient.SqlTransaction

        Try
            Rotinas.abrir_cnSQL(cn_V2)
            ' All four commands must carry this transaction. SqlClient refuses to run a command on
            ' a connection with a pending transaction unless the command's Transaction is set.
            transaction = cn_V2.BeginTransaction
            cmdNota.Transaction = transaction
            cmdNotaCab.Transaction = transaction
            cmdNotaItens.Transaction = transaction
            cmdNotaRef.Transaction = transaction
        Catch ex As Exception
            ' Nothing has been written at this point, so closing the connection is enough and no
            ' rollback is needed.
            Rotinas.fechar_cn(cn_V2)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            retorno.Rows(0)("codigo") = 0
            Return retorno
        End Try

        Try
            Dim dr_ As SqlClient.SqlDataReader
            ' The reader must be closed before the next command runs, because a plain connection
            ' allows only one open reader. Example: if the highest draft is 10000042, the new
            ' draft gets 10000043. If no draft exists yet, the first one gets 10000000. GetInt32
            ' expects the nota column to be an int.
            dr_ = cmdNota.ExecuteReader
            If dr_.Read Then
                cmdNotaCab.Parameters("pnota").Value = dr_.GetInt32(0) + 1
            Else
                cmdNotaCab.Parameters("pnota").Value = 10000000
            End If
            ' This Close is required before ExecuteScalar below, which would otherwise fail with a
            ' reader still open on the connection.
            dr_.Close()

            ' The insert returns the new header's codigo, and that id links every item and
            ' reference below.
            cont = cmdNotaCab.ExecuteScalar

            ' With an empty nfe_itens table the bound is Count - 1 = -1, so the loop body never
            ' runs and the header is saved with no items.
            For i = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                With dsNota.Tables("nfe_itens").Rows(i)
                    ' Each item is tied to the header id returned by the insert, not to the
                    ' draft number.
                    cmdNotaItens.Parameters("pcod_cabec").Value = cont
                    cmdNotaItens.Parameters("pcodigoproduto").Value = .Item("codigoproduto")
                    cmdNotaItens.Parameters("pdescricaoproduto").Value = .Item("descricaoproduto")
                    cmdNotaItens.Parameters("pncm").Value = .Item("ncm")
                    cmdNotaItens.Parameters("punidadeproduto").Value = .Item("unidadeproduto")
                    cmdNotaItens.Parameters("pqtd").Value = .Item("qtd")
                    cmdNotaItens.Parameters("pprecobruto").Value = .Item("precobruto")
                    cmdNotaItens.Parameters("pdesconto").Value = .Item("desconto")
                    cmdNotaItens.Parameters("pprecoliquido").Value = .Item("precoliquido")
                    cmdNotaItens.Parameters("ptotalproduto").Value = .Item("totalproduto")
                    cmdNotaItens.Parameters("ptotalprodutobruto").Value = .Item("totalprodutobruto")
                    cmdNotaItens.Parameters("pP_icms_aliquota").Value = .Item("P_icms_aliquota")
                    cmdNotaItens.Parameters("pP_icms_cst").Value = .Item("P_icms_cst")
                    cmdNotaItens.Parameters("pP_icms_valor").Value = .Item("P_icms_valor")
                    cmdNotaItens.Parameters("pP_ipi_aliquota").Value = .Item("P_ipi_aliquota")
                    cmdNotaItens.Parameters("pP_ipi_cst").Value = .Item("P_ipi_cst")
                    cmdNotaItens.Parameters("pP_ipi_valor").Value = .Item("P_ipi_valor")
                    cmdNotaItens.Parameters("pP_pis_aliquota").Value = .Item("P_pis_aliquota")
                    cmdNotaItens.Parameters("pP_pis_cst").Value = .Item("P_pis_cst")
                    cmdNotaItens.Parameters("pP_pis_valor").Value = .Item("P_pis_valor")
                    cmdNotaItens.Parameters("pP_cofins_aliquota").Value = .Item("P_cofins_aliquota")
                    cmdNotaItens.Parameters("pP_cofins_cst").Value = .Item("P_cofins_cst")
                    cmdNotaItens.Parameters("pP_cofins_valor").Value = .Item("P_cofins_valor")
                    cmdNotaItens.Parameters("pbaseicmsunitario").Value = .Item("baseicmsunitario")
                    cmdNotaItens.Parameters("preducaobase").Value = .Item("reducaobase")
                    cmdNotaItens.Parameters("pbaseicmstotal").Value = .Item("baseicmstotal")
                    cmdNotaItens.Parameters("pvoutras").Value = .Item("voutras")
                    cmdNotaItens.Parameters("pvl_ibpt").Value = .Item("vl_ibpt")
                    cmdNotaItens.Parameters("porigemproduto").Value = .Item("origemproduto")
                    ' tot_desconto_item is computed here rather than read from the row: it is qtd
                    ' times the per-unit desconto. For example, qtd 3 with desconto 1.50 stores
                    ' 4.50.
                    cmdNotaItens.Parameters("ptot_desconto_item").Value = .Item("qtd") * .Item("desconto")
                    cmdNotaItens.Parameters("pcodEANnota").Value = .Item("codEANnota")
                    cmdNotaItens.ExecuteNonQuery()
                End With
            Next

            ' With no reference rows the loop is skipped, and the header and items are still
            ' committed.
            For i = 0 To dsNota.Tables("nfe_ref").Rows.Count - 1
                With dsNota.Tables("nfe_ref").Rows(i)
                    cmdNotaRef.Parameters("pcod_cabec").Value = cont
                    cmdNotaRef.Parameters("preferencia").Value = .Item("referencia")
                    cmdNotaRef.Parameters("prefECF").Value = .Item("refECF")
                    cmdNotaRef.Parameters("pnECF").Value = .Item("nECF")
                    cmdNotaRef.Parameters("pnCOO").Value = .Item("nCOO")
                    cmdNotaRef.ExecuteNonQuery()
                End With
            Next

            ' Commit makes the header, items and references visible together. It also releases the
            ' range lock taken by the draft-number select, so a waiting draft save can then read
            ' this new number and go one higher.
            transaction.Commit()
            Rotinas.fechar_cn(cn_V2)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
            ' codigo returns the header's identity (cont), not the draft nota number assigned
            ' above.
            retorno.Rows(0)("codigo") = cont
        Catch ex As Exception
            ' Rollback discards everything inserted so far, including the header, so a failed item
            ' or reference leaves no partial nota behind. mensagem_erro_comum builds the returned
            ' message from wn_registro and the exception text.
            Try
                transaction.Rollback()
                Rotinas.fechar_cn(cn_V2)
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
                retorno.Rows(0)("codigo") = 0
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn_V2)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
                retorno.Rows(0)("codigo") = 0
            End Try
        End Try
        ' Single return for both the committed and the rolled-back outcome once the transaction
        ' has been started.
        Return retorno
    End Function

End Module
