' Saves one note held in a DataSet to SQL Server. The first row of its nfe_cabec table becomes a
' header row, and every row of nfe_itens and nfe_ref becomes a child row keyed by the header's
' codigo. wn_codigonota picks the path: 0 inserts a new header, updates loja.ultimanota and reads
' the new codigo back by emissor, série and number. Any other value updates that header, deletes
' its old items and references, and inserts them again. All seven commands are built first and
' then bound to one transaction on one connection, so header, counter and children are committed
' or rolled back together.
Imports System.Data.SqlClient

Partial Module WebServiceLocal
    ''' <summary>
    ''' wn_registro selects the connection string and is passed on to the error-message helper.
    ''' wn_numeronota matters only on the update path, where loja.ultimanota is rewritten only if it
    ''' differs from the DataSet's number. dsNota must hold the tables nfe_cabec (with at least one
    ''' row), nfe_itens and nfe_ref.
    ''' </summary>
    Public Function frmNFE_NotaSalvar(wn_registro As Integer, wn_codigonota As Integer, wn_numeronota As Integer, dsNota As DataSet) As DataTable
        Dim cn As New SqlConnection
        ' The target database depends on wn_registro, so the same method writes to whichever
        ' database that value selects.
        cn.ConnectionString = string_conexao(wn_registro)
        Dim dtRetorno As New dsRetornoWeb.retornoDataTable
        ' The single result row starts as a failure, with vf False, codigo 0 and an empty
        ' mensagem. Only a successful commit sets vf to True and fills codigo.
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0)("mensagem") = ""
        dtRetorno.Rows(0)("vf") = False
        dtRetorno.Rows(0)("codigo") = 0
        Dim cmmNFECabec As New SqlCommand
        cmmNFECabec.Connection = cn
        ' A zero code means the note has no header row yet, so it is inserted. Otherwise the
        ' existing row whose codigo equals wn_codigonota is overwritten column by column.
        If wn_codigonota = 0 Then
            cmmNFECabec.CommandText = "insert into nfe_cabec " &
                "(cod_emissor,serie,nota,dtemissao,cod_transportadora,cod_cfop,cod_frete,cod_status," &
                "transp_indefinido,natop,d_codpessoa,d_razaonfe,d_cnpj,d_ie,d_cpf,d_rg,d_cep,d_tipologradouro," &
                "d_logradouro,d_numero,d_complemento,d_bairro,d_cidade,d_estado,d_email,d_fone,d_cidadeibge," &
                "qtdvolumes,infCpl," &
                "tot_frete,tot_desconto,tot_produtos,tot_icms,tot_ipi,tot_pis,tot_cofins,tot_nota," &
                "especie,pesol,pesob,tot_bc,voutras,tot_ibpt)" &
                " values " &
                "(@pcod_emissor,@pserie,@pnota,@pdtemissao,@pcod_transportadora,@pcod_cfop,@pcod_frete,@pcod_status," &
                "@ptransp_indefinido,@pnatop,@pd_codpessoa,@pd_razaonfe,@pd_cnpj,@pd_ie,@pd_cpf,@pd_rg,@pd_cep,@pd_tipologradouro," &
                "@pd_logradouro,@pd_numero,@pd_complemento,@pd_bairro,@pd_cidade,@pd_estado,@pd_email,@pd_fone,@pd_cidadeibge," &
                "@pqtdvolumes,@pinfCpl," &
                "@ptot_frete,@ptot_desconto,@ptot_produtos,@ptot_icms,@ptot_ipi,@ptot_pis,@ptot_cofins,@ptot_nota," &
                "@pespecie,@ppesol,@ppesob,@ptot_bc,@pvoutras,@ptot_ibpt)"
        Else
            cmmNFECabec.CommandText = "update nfe_cabec " &
                "set " &
                "cod_emissor=@pcod_emissor,serie=@pserie,nota=@pnota,dtemissao=@pdtemissao,cod_transportadora=@pcod_transportadora," &
                "cod_cfop=@pcod_cfop,cod_frete=@pcod_frete,cod_status=@pcod_status,transp_indefinido=@ptransp_indefinido," &
                "natop=@pnatop,d_codpessoa=@pd_codpessoa,d_razaonfe=@pd_razaonfe,d_cnpj=@pd_cnpj,d_ie=@pd_ie,d_cpf=@pd_cpf,d_rg=@pd_rg,d_cep=@pd_cep,d_tipologradouro=@pd_tipologradouro," &
                "d_logradouro=@pd_logradouro,d_numero=@pd_numero,d_complemento=@pd_complemento,d_bairro=@pd_bairro,d_cidade=@pd_cidade,d_estado=@pd_estado,d_email=@pd_email,d_fone=@pd_fone,d_cidadeibge=@pd_cidadeibge," &
                "qtdvolumes=@pqtdvolumes,infCpl=@pinfCpl," &
                "tot_frete=@ptot_frete,tot_desconto=@ptot_desconto,tot_produtos=@ptot_produtos,tot_icms=@ptot_icms,tot_ipi=@ptot_ipi,tot_pis=@ptot_pis,tot_cofins=@ptot_cofins,tot_nota=@ptot_nota," &
                "especie=@pespecie,pesol=@ppesol,pesob=@ppesob,tot_bc=@ptot_bc,voutras=@pvoutras,tot_ibpt=@ptot_ibpt where codigo=@pcodigo"
        End If
        ' Both statements use the same placeholder names, so one parameter set serves either path.
        ' The update adds only pcodigo, for its where clause.
        cmmNFECabec.Parameters.Add("pcod_emissor", SqlDbType.Int)
        cmmNFECabec.Parameters.Add("pserie", SqlDbType.Int)
        cmmNFECabec.Parameters.Add("pnota", SqlDbType.Int)
        cmmNFECabec.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmmNFECabec.Parameters.Add("pcod_transportadora", SqlDbType.Int)
        cmmNFECabec.Parameters.Add("pcod_cfop", SqlDbType.Int)
        cmmNFECabec.Parameters.Add("pcod_frete", SqlDbType.Int)
        cmmNFECabec.Parameters.Add("pcod_status", SqlDbType.Int)
        cmmNFECabec.Parameters.Add("ptransp_indefinido", SqlDbType.Bit)
        cmmNFECabec.Parameters.Add("pnatop", SqlDbType.VarChar)
        cmmNFECabec.Parameters.Add("pd_codpessoa", SqlDbType.Int)
        cmmNFECabec.Parameters.Add("pd_razaonfe", SqlDbType.VarChar)
        cmmNFECabec.Parameters.Add("pd_cnpj", SqlDbType.VarChar)
        cmmNFECabec.Parameters.Add("pd_ie", SqlDbType.VarChar)
        cmmNFECabec.Parameters.Add("pd_cpf", SqlDbType.VarChar)
        cmmNFECabec.Parameters.Add("pd_rg", SqlDbType.VarChar)
        cmmNFECabec.Parameters.Add("pd_cep", SqlDbType.VarChar)
        cmmNFECabec.Parameters.Add("pd_tipologradouro", SqlDbType.VarChar)
        cmmNFECabec.Parameters.Add("pd_logradouro", SqlDbType.VarChar)
        cmmNFECabec.Parameters.Add("pd_numero", SqlDbType.VarChar)
        cmmNFECabec.Parameters.Add("pd_complemento", SqlDbType.VarChar)
        cmmNFECabec.Parameters.Add("pd_bairro", SqlDbType.VarChar)
        cmmNFECabec.Parameters.Add("pd_cidade", SqlDbType.VarChar)
        cmmNFECabec.Parameters.Add("pd_estado", SqlDbType.VarChar)
        cmmNFECabec.Parameters.Add("pd_email", SqlDbType.VarChar)
        cmmNFECabec.Parameters.Add("pd_fone", SqlDbType.VarChar)
        cmmNFECabec.Parameters.Add("pd_cidadeibge", SqlDbType.Int)
        cmmNFECabec.Parameters.Add("pqtdvolumes", SqlDbType.Int)
        cmmNFECabec.Parameters.Add("pinfCpl", SqlDbType.VarChar)
        cmmNFECabec.Parameters.Add("ptot_frete", SqlDbType.Decimal)
        cmmNFECabec.Parameters.Add("ptot_desconto", SqlDbType.Decimal)
        cmmNFECabec.Parameters.Add("ptot_produtos", SqlDbType.Decimal)
        cmmNFECabec.Parameters.Add("ptot_icms", SqlDbType.Decimal)
        cmmNFECabec.Parameters.Add("ptot_ipi", SqlDbType.Decimal)
        cmmNFECabec.Parameters.Add("ptot_pis", SqlDbType.Decimal)
        cmmNFECabec.Parameters.Add("ptot_cofins", SqlDbType.Decimal)
        cmmNFECabec.Parameters.Add("ptot_nota", SqlDbType.Decimal)
        cmmNFECabec.Parameters.Add("pespecie", SqlDbType.VarChar)
        cmmNFECabec.Parameters.Add("ppesol", SqlDbType.Decimal)
        cmmNFECabec.Parameters.Add("ppesob", SqlDbType.Decimal)
        cmmNFECabec.Parameters.Add("ptot_bc", SqlDbType.Decimal)
        cmmNFECabec.Parameters.Add("pvoutras", SqlDbType.Decimal)
        cmmNFECabec.Parameters.Add("ptot_ibpt", SqlDbType.Decimal)
        If wn_codigonota <> 0 Then
            cmmNFECabec.Parameters.Add("pcodigo", SqlDbType.Int)
        End If
        ' Only the first row of nfe_cabec is read. These lines run before any Try, so a missing
        ' table, row or column raises to the caller rather than being reported in the returned
        ' table.
        With dsNota.Tables("nfe_cabec").Rows(0)
            cmmNFECabec.Parameters("pcod_emissor").Value = .Item("cod_emissor")
            cmmNFECabec.Parameters("pserie").Value = .Item("serie")
            cmmNFECabec.Parameters("pnota").Value = .Item("nota")
            cmmNFECabec.Parameters("pdtemissao").Value = .Item("dtemissao")
            cmmNFECabec.Parameters("pcod_transportadora").Value = .Item("cod_transportadora")
            cmmNFECabec.Parameters("pcod_cfop").Value = .Item("cod_cfop")
            cmmNFECabec.Parameters("pcod_frete").Value = .Item("cod_frete")
            cmmNFECabec.Parameters("pcod_status").Value = .Item("cod_status")
            cmmNFECabec.Parameters("ptransp_indefinido").Value = .Item("transp_indefinido")
            cmmNFECabec.Parameters("pnatop").Value = .Item("natop")
            cmmNFECabec.Parameters("pd_codpessoa").Value = .Item("d_codpessoa")
            cmmNFECabec.Parameters("pd_razaonfe").Value = .Item("d_razaonfe")
            cmmNFECabec.Parameters("pd_cnpj").Value = .Item("d_cnpj")
            cmmNFECabec.Parameters("pd_ie").Value = .Item("d_ie")
            cmmNFECabec.Parameters("pd_cpf").Value = .Item("d_cpf")
            cmmNFECabec.Parameters("pd_rg").Value = .Item("d_rg")
            cmmNFECabec.Parameters("pd_cep").Value = .Item("d_cep")
            cmmNFECabec.Parameters("pd_tipologradouro").Value = .Item("d_tipologradouro")
            cmmNFECabec.Parameters("pd_logradouro").Value = .Item("d_logradouro")
            cmmNFECabec.Parameters("pd_numero").Value = .Item("d_numero")
            cmmNFECabec.Parameters("pd_complemento").Value = .Item("d_complemento")
            cmmNFECabec.Parameters("pd_bairro").Value = .Item("d_bairro")
            cmmNFECabec.Parameters("pd_cidade").Value = .Item("d_cidade")
            cmmNFECabec.Parameters("pd_estado").Value = .Item("d_estado")
            cmmNFECabec.Parameters("pd_email").Value = .Item("d_email")
            cmmNFECabec.Parameters("pd_fone").Value = .Item("d_fone")
            cmmNFECabec.Parameters("pd_cidadeibge").Value = .Item("d_cidadeibge")
            cmmNFECabec.Parameters("pqtdvolumes").Value = .Item("qtdvolumes")
            cmmNFECabec.Parameters("pinfCpl").Value = .Item("infCpl")
            cmmNFECabec.Parameters("ptot_frete").Value = .Item("tot_frete")
            cmmNFECabec.Parameters("ptot_desconto").Value = .Item("tot_desconto")
            cmmNFECabec.Parameters("ptot_produtos").Value = .Item("tot_produtos")
            cmmNFECabec.Parameters("ptot_icms").Value = .Item("tot_icms")
            cmmNFECabec.Parameters("ptot_ipi").Value = .Item("tot_ipi")
            cmmNFECabec.Parameters("ptot_pis").Value = .Item("tot_pis")
            cmmNFECabec.Parameters("ptot_cofins").Value = .Item("tot_cofins")
            cmmNFECabec.Parameters("ptot_nota").Value = .Item("tot_nota")
            cmmNFECabec.Parameters("pespecie").Value = .Item("especie")
            cmmNFECabec.Parameters("ppesol").Value = .Item("pesol")
            cmmNFECabec.Parameters("ppesob").Value = .Item("pesob")
            cmmNFECabec.Parameters("ptot_bc").Value = .Item("tot_bc")
            cmmNFECabec.Parameters("pvoutras").Value = .Item("voutras")
            cmmNFECabec.Parameters("ptot_ibpt").Value = .Item("tot_ibpt")
            If wn_codigonota <> 0 Then
                cmmNFECabec.Parameters("pcodigo").Value = wn_codigonota
            End If
        End With
        ' Sets loja.ultimanota to this note's number, for the loja whose codigo equals the note's
        ' cod_emissor. It runs on every insert, and on update only when the number changed.
        Dim cmmUpdLojaUltimaNota As New SqlCommand
        cmmUpdLojaUltimaNota.Connection = cn
        cmmUpdLojaUltimaNota.CommandText = "update loja set ultimanota=@pultimanota where codigo=@pcodigo"
        cmmUpdLojaUltimaNota.Parameters.Add("pultimanota", SqlDbType.Int)
        cmmUpdLojaUltimaNota.Parameters.Add("pcodigo", SqlDbType.Int)
        ' Values come from the same header row used for the insert or update, so the counter
        ' follows exactly the number being saved.
        cmmUpdLojaUltimaNota.Parameters("pultimanota").Value = dsNota.Tables("nfe_cabec").Rows(0).Item("nota")
        cmmUpdLojaUltimaNota.Parameters("pcodigo").Value = dsNota.Tables("nfe_cabec").Rows(0).Item("cod_emissor")
        ' The insert returns no key, so the new header's codigo is read back by emissor, série and
        ' number inside the same transaction. ExecuteScalar yields the first column of the first
        ' row, so this relies on that triple matching the row just inserted.
        Dim cmmGetCodigoNota As New SqlCommand
        cmmGetCodigoNota.Connection = cn
        cmmGetCodigoNota.CommandText = "select codigo from nfe_cabec where cod_emissor=@pcod_emissor and serie=@pserie and nota=@pnota"
        cmmGetCodigoNota.Parameters.Add("pcod_emissor", SqlDbType.Int)
        cmmGetCodigoNota.Parameters.Add("pserie", SqlDbType.Int)
        cmmGetCodigoNota.Parameters.Add("pnota", SqlDbType.Int)
        With dsNota.Tables("nfe_cabec").Rows(0)
            cmmGetCodigoNota.Parameters("pcod_emissor").Value = .Item("cod_emissor")
            cmmGetCodigoNota.Parameters("pserie").Value = .Item("serie")
            cmmGetCodigoNota.Parameters("pnota").Value = .Item("nota")
        End With
        ' Items are not updated in place: on the update path all existing rows for the header are
        ' deleted and the DataSet's rows are inserted again. wn_codigonota is bound here, and this
        ' command runs only on that path.
        Dim cmmDelNFEItens As New SqlCommand
        cmmDelNFEItens.Connection = cn
        cmmDelNFEItens.CommandText = "delete from nfe_itens where cod_cabec=@pcod_cabec"
        cmmDelNFEItens.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmmDelNFEItens.Parameters("pcod_cabec").Value = wn_codigonota
        Dim cmmInsNFEItens As New SqlCommand
        cmmInsNFEItens.Connection = cn
        cmmInsNFEItens.CommandText = "insert into nfe_itens " &
            "(cod_cabec,codigoproduto,descricaoproduto,ncm,unidadeproduto,qtd," &
            "precobruto,desconto,precoliquido,totalproduto,totalprodutobruto," &
            "P_icms_aliquota,P_icms_cst,P_icms_valor," &
            "P_ipi_aliquota,P_ipi_cst,P_ipi_valor," &
            "P_pis_aliquota,P_pis_cst,P_pis_valor," &
            "P_cofins_aliquota,P_cofins_cst,P_cofins_valor," &
            "baseicmsunitario,reducaobase,baseicmstotal,voutras,vl_ibpt,origemproduto,tot_desconto_item,codEANnota)" &
            " values " &
            "(@pcod_cabec,@pcodigoproduto,@pdescricaoproduto,@pncm,@punidadeproduto,@pqtd," &
            "@pprecobruto,@pdesconto,@pprecoliquido,@ptotalproduto,@ptotalprodutobruto," &
            "@pP_icms_aliquota,@pP_icms_cst,@pP_icms_valor," &
            "@pP_ipi_aliquota,@pP_ipi_cst,@pP_ipi_valor," &
            "@pP_pis_aliquota,@pP_pis_cst,@pP_pis_valor," &
            "@pP_cofins_aliquota,@pP_cofins_cst,@pP_cofins_valor," &
            "@pbaseicmsunitario,@preducaobase,@pbaseicmstotal,@pvoutras,@pvl_ibpt,@porigemproduto,@ptot_desconto_item,@pcodEANnota)"
        ' Parameters are declared once, and the loop below overwrites their values for each item
        ' row.
        cmmInsNFEItens.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmmInsNFEItens.Parameters.Add("pcodigoproduto", SqlDbType.VarChar)
        cmmInsNFEItens.Parameters.Add("pdescricaoproduto", SqlDbType.VarChar)
        cmmInsNFEItens.Parameters.Add("pncm", SqlDbType.VarChar)
        cmmInsNFEItens.Parameters.Add("punidadeproduto", SqlDbType.VarChar)
        cmmInsNFEItens.Parameters.Add("pqtd", SqlDbType.Int)
        cmmInsNFEItens.Parameters.Add("pprecobruto", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("pdesconto", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("ptotalproduto", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("ptotalprodutobruto", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("pP_icms_aliquota", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("pP_icms_cst", SqlDbType.VarChar)
        cmmInsNFEItens.Parameters.Add("pP_icms_valor", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("pP_ipi_aliquota", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("pP_ipi_cst", SqlDbType.VarChar)
        cmmInsNFEItens.Parameters.Add("pP_ipi_valor", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("pP_pis_aliquota", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("pP_pis_cst", SqlDbType.VarChar)
        cmmInsNFEItens.Parameters.Add("pP_pis_valor", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("pP_cofins_aliquota", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("pP_cofins_cst", SqlDbType.VarChar)
        cmmInsNFEItens.Parameters.Add("pP_cofins_valor", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("pbaseicmsunitario", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("preducaobase", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("pbaseicmstotal", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("pvoutras", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("pvl_ibpt", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("porigemproduto", SqlDbType.Int)
        cmmInsNFEItens.Parameters.Add("ptot_desconto_item", SqlDbType.Decimal)
        cmmInsNFEItens.Parameters.Add("pcodEANnota", SqlDbType.VarChar)
        ' References use the same delete-then-reinsert scheme as the items.
        Dim cmmDelNFERef As New SqlCommand
        cmmDelNFERef.Connection = cn
        cmmDelNFERef.CommandText = "delete from nfe_ref where cod_cabec=@pcod_cabec"
        cmmDelNFERef.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmmDelNFERef.Parameters("pcod_cabec").Value = wn_codigonota
        Dim cmmInsNFERef As New SqlCommand
        cmmInsNFERef.Connection = cn
        cmmInsNFERef.CommandText = "insert into nfe_ref " &
            "(cod_cabec,referencia,refECF,nECF,nCOO) values (@pcod_cabec,@preferencia,@prefECF,@pnECF,@pnCOO)"
        cmmInsNFERef.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmmInsNFERef.Parameters.Add("preferencia", SqlDbType.VarChar)
        cmmInsNFERef.Parameters.Add("prefECF", SqlDbType.VarChar)
        cmmInsNFERef.Parameters.Add("pnECF", SqlDbType.VarChar)
        cmmInsNFERef.Parameters.Add("pnCOO", SqlDbType.VarChar)
        ' Holds the header's codigo for the child rows and for the result, and stays 0 until one
        ' of the save paths sets it.
        Dim codigo_nota As Integer = 0
        ' Opening the connection and starting the transaction have their own Try, so a failure
        ' here returns a fixed connection message instead of the database error text.
        Try
            Call abrir_cnSQL(cn)
            ' trans is declared inside this Try and is out of scope below, so later code reaches
            ' it through cmmNFECabec.Transaction. Every command must carry it, because SqlClient
            ' refuses to run a command on a connection with a pending local transaction unless the
            ' command is enlisted in it.
            Dim trans As SqlTransaction = cn.BeginTransaction
            cmmNFECabec.Transaction = trans
            cmmUpdLojaUltimaNota.Transaction = trans
            cmmGetCodigoNota.Transaction = trans
            cmmDelNFEItens.Transaction = trans
            cmmInsNFEItens.Transaction = trans
            cmmDelNFERef.Transaction = trans
            cmmInsNFERef.Transaction = trans
        Catch ex As Exception
            Call fechar_cn(cn)
            dtRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRetorno.Rows(0)("vf") = False
            dtRetorno.Rows(0)("codigo") = 0
            frmNFE_NotaSalvar = dtRetorno
            Exit Function
        End Try
        ' The header is written first, so codigo_nota is known before any child row is inserted.
        Try
            cmmNFECabec.ExecuteNonQuery()
            If wn_codigonota = 0 Then
                cmmUpdLojaUltimaNota.ExecuteNonQuery()
                ' ExecuteScalar returns an Object that is converted implicitly to Integer. If no
                ' row matched it returns Nothing, which converts to 0.
                codigo_nota = cmmGetCodigoNota.ExecuteScalar
            Else
                ' Example: a note saved as 120 and edited to 121 arrives with wn_numeronota 120
                ' and nota 121, so loja.ultimanota becomes 121. If both are 120, the store counter
                ' is left alone.
                If wn_numeronota <> dsNota.Tables("nfe_cabec").Rows(0).Item("nota") Then
                    cmmUpdLojaUltimaNota.ExecuteNonQuery()
                End If
                codigo_nota = wn_codigonota
                ' Children are deleted only after the header update has run, and inside the
                ' transaction, so a later failure brings them back on rollback.
                cmmDelNFEItens.ExecuteNonQuery()
                cmmDelNFERef.ExecuteNonQuery()
            End If
            ' An empty nfe_itens table leaves the header without items. On the update path, that
            ' also means the old items stay deleted.
            For c = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                With dsNota.Tables("nfe_itens").Rows(c)
                    ' Every item gets the same cod_cabec, whether it came from the lookup on
                    ' insert or from wn_codigonota on update.
                    cmmInsNFEItens.Parameters("pcod_cabec").Value = codigo_nota
                    cmmInsNFEItens.Parameters("pcodigoproduto").Value = .Item("codigoproduto")
                    cmmInsNFEItens.Parameters("pdescricaoproduto").Value = .Item("descricaoproduto")
                    cmmInsNFEItens.Parameters("pncm").Value = .Item("ncm")
                    cmmInsNFEItens.Parameters("punidadeproduto").Value = .Item("unidadeproduto")
                    cmmInsNFEItens.Parameters("pqtd").Value = .Item("qtd")
                    cmmInsNFEItens.Parameters("pprecobruto").Value = .Item("precobruto")
                    cmmInsNFEItens.Parameters("pdesconto").Value = .Item("desconto")
                    cmmInsNFEItens.Parameters("pprecoliquido").Value = .Item("precoliquido")
                    cmmInsNFEItens.Parameters("ptotalproduto").Value = .Item("totalproduto")
                    cmmInsNFEItens.Parameters("ptotalprodutobruto").Value = .Item("totalprodutobruto")
                    cmmInsNFEItens.Parameters("pP_icms_aliquota").Value = .Item("P_icms_aliquota")
                    cmmInsNFEItens.Parameters("pP_icms_cst").Value = .Item("P_icms_cst")
                    cmmInsNFEItens.Parameters("pP_icms_valor").Value = .Item("P_icms_valor")
                    cmmInsNFEItens.Parameters("pP_ipi_aliquota").Value = .Item("P_ipi_aliquota")
                    cmmInsNFEItens.Parameters("pP_ipi_cst").Value = .Item("P_ipi_cst")
                    cmmInsNFEItens.Parameters("pP_ipi_valor").Value = .Item("P_ipi_valor")
                    cmmInsNFEItens.Parameters("pP_pis_aliquota").Value = .Item("P_pis_aliquota")
                    cmmInsNFEItens.Parameters("pP_pis_cst").Value = .Item("P_pis_cst")
                    cmmInsNFEItens.Parameters("pP_pis_valor").Value = .Item("P_pis_valor")
                    cmmInsNFEItens.Parameters("pP_cofins_aliquota").Value = .Item("P_cofins_aliquota")
                    cmmInsNFEItens.Parameters("pP_cofins_cst").Value = .Item("P_cofins_cst")
                    cmmInsNFEItens.Parameters("pP_cofins_valor").Value = .Item("P_cofins_valor")
                    cmmInsNFEItens.Parameters("pbaseicmsunitario").Value = .Item("baseicmsunitario")
                    cmmInsNFEItens.Parameters("preducaobase").Value = .Item("reducaobase")
                    cmmInsNFEItens.Parameters("pbaseicmstotal").Value = .Item("baseicmstotal")
                    cmmInsNFEItens.Parameters("pvoutras").Value = .Item("voutras")
                    cmmInsNFEItens.Parameters("pvl_ibpt").Value = .Item("vl_ibpt")
                    cmmInsNFEItens.Parameters("porigemproduto").Value = .Item("origemproduto")
                    ' The item's total discount is derived rather than read: qtd times the unit
                    ' desconto. For example, qtd 3 and desconto 1.50 give 4.50.
                    cmmInsNFEItens.Parameters("ptot_desconto_item").Value = .Item("qtd") * .Item("desconto")
                    cmmInsNFEItens.Parameters("pcodEANnota").Value = .Item("codEANnota")
                    cmmInsNFEItens.ExecuteNonQuery()
                End With
            Next
            ' Reference rows follow the items and use the same codigo_nota as their cod_cabec.
            For contador = 0 To dsNota.Tables("nfe_ref").Rows.Count - 1
                With dsNota.Tables("nfe_ref").Rows(contador)
                    cmmInsNFERef.Parameters("pcod_cabec").Value = codigo_nota
                    cmmInsNFERef.Parameters("preferencia").Value = .Item("referencia")
                    ' A key typed in the grid's new row leaves the ECF fields empty (DBNull), which the issue reads as text.
                    cmmInsNFERef.Parameters("prefECF").Value = .Item("refECF") & ""
                    ' nECF and nCOO get the same treatment. referencia, by contrast, is passed as
                    ' it is and can still reach the database as NULL.
                    cmmInsNFERef.Parameters("pnECF").Value = .Item("nECF") & ""
                    cmmInsNFERef.Parameters("pnCOO").Value = .Item("nCOO") & ""
                    cmmInsNFERef.ExecuteNonQuery()
                End With
            Next
            ' The commit comes only after every child insert. The connection is closed before the
            ' result row is marked as a success.
            cmmNFECabec.Transaction.Commit()
            Call fechar_cn(cn)
            dtRetorno.Rows(0)("mensagem") = ""
            dtRetorno.Rows(0)("vf") = True
            dtRetorno.Rows(0)("codigo") = codigo_nota
        Catch ex As Exception
            ' Rollback has its own Try because it can throw too, for example when the transaction
            ' is no longer usable. Either way the connection is closed and the original error ex
            ' is reported.
            Try
                cmmNFECabec.Transaction.Rollback()
                Call fechar_cn(cn)
                ' The returned text comes from mensagem_erro_comum applied to the exception
                ' message. codigo goes back to 0, so a failed save never reports a header code.
                dtRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dtRetorno.Rows(0)("vf") = False
                dtRetorno.Rows(0)("codigo") = 0
            Catch ex2 As Exception
                Call fechar_cn(cn)
                dtRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dtRetorno.Rows(0)("vf") = False
                dtRetorno.Rows(0)("codigo") = 0
            End Try
        End Try
        ' Both the success path and the handled failures return the same one-row table, so callers
        ' must check vf before using codigo.
        frmNFE_NotaSalvar = dtRetorno
    End Function
End Module
