' Records, in one database transaction, the result of a return, a status change or a cancellation
' for a marketplace/site order. When the invoice type is "N" it numbers and stores an NF-e entry
' invoice taken from dsNota. It then rewrites or deletes the linked sale from dsVenda according to
' the new status, updates the order and its items, and adds the returned quantities back to the
' entry store's stock with a ledger row. Every SQL command is built and parameterised first and
' then bound to a single transaction once the connection opens, so a failure part way through
' rolls back all earlier writes. Before anything is written, the order's current status is read
' again and checked against the statuses the requested change allows. The outcome goes back in a
' one-row table whose vf flag, message and two codes tell the caller what happened.
Partial Module WebServiceLocal

    ''' <summary>
    ''' Only wc_tipofatura "N" creates an invoice; any other value skips all NF-e work and leaves
    ''' codigo and codigo2 at 0. wn_novostatus picks the branch: 16 or 17 rewrite the sale and keep
    ''' its zero-quantity lines, 20 deletes the sale and the order's transfers, and any other value
    ''' rewrites the sale from dsVenda. dsNota needs nfe_cabec, nfe_itens and nfe_ref for "N", plus
    ''' mp_pedidoitem in every case. dsVenda needs venda_cabec, venda_item, venda_financeiro and
    ''' mp_pedido, and row 0 is read wherever a single row is expected.
    ''' </summary>
    Public Function frmMP_NotaEntradaSalvar(ByVal wn_registro As Integer, ByVal wn_codpedidomp As Integer, ByVal wn_codlojaentraestoque As Integer, ByVal wc_tipofatura As String, ByVal wn_novostatus As Integer, ByVal wn_codusuario As Integer, ByVal dsNota As DataSet, ByVal dsVenda As DataSet) As DataTable
        ' Holds the invoice number assigned on the "N" path. It stays 0 otherwise and is returned
        ' as codigo2.
        Dim vn_nota As Integer
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' Single-row result table. The row is added up front, so every exit path, including the
        ' early connection failure, fills the same row at index 0 instead of adding one.
        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False
        dt.Rows(0)("codigo") = 0
        dt.Rows(0)("codigo2") = 0

        'NOTA NFE
        Dim cms As New SqlClient.SqlCommand
        cms.Connection = cn
        ' updlock with rowlock keeps the store row locked until the transaction ends. Two saves
        ' for the same emitter therefore cannot read the same last number. The read, the header
        ' insert and the update through cmu must all run inside the one transaction for this to
        ' hold.
        cms.CommandText = "select ultimanota from loja with (updlock, rowlock) where codigo=@pcodigo"
        cms.Parameters.Add("pcodigo", SqlDbType.Int)
        ' The key is set only for "N". For other invoice types this command is never executed, so
        ' its parameter stays empty.
        If wc_tipofatura = "N" Then cms.Parameters("pcodigo").Value = dsNota.Tables("nfe_cabec").Rows(0)("cod_emissor")

        'NOTA NFE
        Dim cmi As New SqlClient.SqlCommand
        cmi.Connection = cn
        ' Columns map one to one to dsNota nfe_cabec row 0. The nota value is left unset here and
        ' is filled only after the locked read produces the next number.
        cmi.CommandText = "insert into nfe_cabec (cod_emissor,serie,nota,dtemissao,cod_transportadora,cod_cfop,cod_frete,cod_status,transp_indefinido,natop,d_codpessoa,d_razaonfe,d_cnpj,d_ie,d_cpf,d_rg,d_cep,d_tipologradouro,d_logradouro,d_numero,d_complemento,d_bairro,d_cidade,d_estado,d_email,d_cidadeibge,qtdvolumes,infCpl,tot_frete,tot_desconto,tot_produtos,tot_icms,tot_ipi,tot_pis,tot_cofins,tot_nota,especie,pesol,pesob,tot_bc,voutras,tot_ibpt) values (@pcod_emissor,@pserie,@pnota,@pdtemissao,@pcod_transportadora,@pcod_cfop,@pcod_frete,@pcod_status,@ptransp_indefinido,@pnatop,@pd_codpessoa,@pd_razaonfe,@pd_cnpj,@pd_ie,@pd_cpf,@pd_rg,@pd_cep,@pd_tipologradouro,@pd_logradouro,@pd_numero,@pd_complemento,@pd_bairro,@pd_cidade,@pd_estado,@pd_email,@pd_cidadeibge,@pqtdvolumes,@pinfCpl,@ptot_frete,@ptot_desconto,@ptot_produtos,@ptot_icms,@ptot_ipi,@ptot_pis,@ptot_cofins,@ptot_nota,@pespecie,@ppesol,@ppesob,@ptot_bc,@pvoutras,@ptot_ibpt)"
        cmi.Parameters.Add("pcod_emissor", SqlDbType.Int)
        cmi.Parameters.Add("pserie", SqlDbType.Int)
        cmi.Parameters.Add("pnota", SqlDbType.Int)
        cmi.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmi.Parameters.Add("pcod_transportadora", SqlDbType.Int)
        cmi.Parameters.Add("pcod_cfop", SqlDbType.Int)
        cmi.Parameters.Add("pcod_frete", SqlDbType.Int)
        cmi.Parameters.Add("pcod_status", SqlDbType.Int)
        cmi.Parameters.Add("ptransp_indefinido", SqlDbType.Bit)
        cmi.Parameters.Add("pnatop", SqlDbType.VarChar)
        cmi.Parameters.Add("pd_codpessoa", SqlDbType.Int)
        cmi.Parameters.Add("pd_razaonfe", SqlDbType.VarChar)
        cmi.Parameters.Add("pd_cnpj", SqlDbType.VarChar)
        cmi.Parameters.Add("pd_ie", SqlDbType.VarChar)
        cmi.Parameters.Add("pd_cpf", SqlDbType.VarChar)
        cmi.Parameters.Add("pd_rg", SqlDbType.VarChar)
        cmi.Parameters.Add("pd_cep", SqlDbType.VarChar)
        cmi.Parameters.Add("pd_tipologradouro", SqlDbType.VarChar)
        cmi.Parameters.Add("pd_logradouro", SqlDbType.VarChar)
        cmi.Parameters.Add("pd_numero", SqlDbType.VarChar)
        cmi.Parameters.Add("pd_complemento", SqlDbType.VarChar)
        cmi.Parameters.Add("pd_bairro", SqlDbType.VarChar)
        cmi.Parameters.Add("pd_cidade", SqlDbType.VarChar)
        cmi.Parameters.Add("pd_estado", SqlDbType.VarChar)
        cmi.Parameters.Add("pd_email", SqlDbType.VarChar)
        cmi.Parameters.Add("pd_cidadeibge", SqlDbType.Int)
        cmi.Parameters.Add("pqtdvolumes", SqlDbType.Int)
        cmi.Parameters.Add("pinfCpl", SqlDbType.VarChar)
        cmi.Parameters.Add("ptot_frete", SqlDbType.Decimal)
        cmi.Parameters.Add("ptot_desconto", SqlDbType.Decimal)
        cmi.Parameters.Add("ptot_produtos", SqlDbType.Decimal)
        cmi.Parameters.Add("ptot_icms", SqlDbType.Decimal)
        cmi.Parameters.Add("ptot_ipi", SqlDbType.Decimal)
        cmi.Parameters.Add("ptot_pis", SqlDbType.Decimal)
        cmi.Parameters.Add("ptot_cofins", SqlDbType.Decimal)
        cmi.Parameters.Add("ptot_nota", SqlDbType.Decimal)
        cmi.Parameters.Add("pespecie", SqlDbType.VarChar)
        cmi.Parameters.Add("ppesol", SqlDbType.Decimal)
        cmi.Parameters.Add("ppesob", SqlDbType.Decimal)
        cmi.Parameters.Add("ptot_bc", SqlDbType.Decimal)
        cmi.Parameters.Add("pvoutras", SqlDbType.Decimal)
        cmi.Parameters.Add("ptot_ibpt", SqlDbType.Decimal)
        ' Header values are copied before the connection opens. Only pnota waits for the numbering
        ' step inside the transaction.
        If wc_tipofatura = "N" Then
            With dsNota.Tables("nfe_cabec").Rows(0)
                cmi.Parameters("pcod_emissor").Value = .Item("cod_emissor")
                cmi.Parameters("pserie").Value = .Item("serie")
                cmi.Parameters("pdtemissao").Value = .Item("dtemissao")
                cmi.Parameters("pcod_transportadora").Value = .Item("cod_transportadora")
                cmi.Parameters("pcod_cfop").Value = .Item("cod_cfop")
                cmi.Parameters("pcod_frete").Value = .Item("cod_frete")
                cmi.Parameters("pcod_status").Value = .Item("cod_status")
                cmi.Parameters("ptransp_indefinido").Value = .Item("transp_indefinido")
                cmi.Parameters("pnatop").Value = .Item("natop")
                cmi.Parameters("pd_codpessoa").Value = .Item("d_codpessoa")
                cmi.Parameters("pd_razaonfe").Value = .Item("d_razaonfe")
                cmi.Parameters("pd_cnpj").Value = .Item("d_cnpj")
                cmi.Parameters("pd_ie").Value = .Item("d_ie")
                cmi.Parameters("pd_cpf").Value = .Item("d_cpf")
                cmi.Parameters("pd_rg").Value = .Item("d_rg")
                cmi.Parameters("pd_cep").Value = .Item("d_cep")
                cmi.Parameters("pd_tipologradouro").Value = .Item("d_tipologradouro")
                cmi.Parameters("pd_logradouro").Value = .Item("d_logradouro")
                cmi.Parameters("pd_numero").Value = .Item("d_numero")
                cmi.Parameters("pd_complemento").Value = .Item("d_complemento")
                cmi.Parameters("pd_bairro").Value = .Item("d_bairro")
                cmi.Parameters("pd_cidade").Value = .Item("d_cidade")
                cmi.Parameters("pd_estado").Value = .Item("d_estado")
                cmi.Parameters("pd_email").Value = .Item("d_email")
                cmi.Parameters("pd_cidadeibge").Value = .Item("d_cidadeibge")
                cmi.Parameters("pqtdvolumes").Value = .Item("qtdvolumes")
                cmi.Parameters("pinfCpl").Value = .Item("infCpl")
                cmi.Parameters("ptot_frete").Value = .Item("tot_frete")
                cmi.Parameters("ptot_desconto").Value = .Item("tot_desconto")
                cmi.Parameters("ptot_produtos").Value = .Item("tot_produtos")
                cmi.Parameters("ptot_icms").Value = .Item("tot_icms")
                cmi.Parameters("ptot_ipi").Value = .Item("tot_ipi")
                cmi.Parameters("ptot_pis").Value = .Item("tot_pis")
                cmi.Parameters("ptot_cofins").Value = .Item("tot_cofins")
                cmi.Parameters("ptot_nota").Value = .Item("tot_nota")
                cmi.Parameters("pespecie").Value = .Item("especie")
                cmi.Parameters("ppesol").Value = .Item("pesol")
                cmi.Parameters("ppesob").Value = .Item("pesob")
                cmi.Parameters("ptot_bc").Value = .Item("tot_bc")
                cmi.Parameters("pvoutras").Value = .Item("voutras")
                cmi.Parameters("ptot_ibpt").Value = .Item("tot_ibpt")
            End With
        End If

        Dim cmu As New SqlClient.SqlCommand
        cmu.Connection = cn
        ' Writes back the number just used, so the next call for the same emitter continues from
        ' it.
        cmu.CommandText = "update loja set ultimanota=@pultimanota where codigo=@pcodigo"
        cmu.Parameters.Add("pultimanota", SqlDbType.Int)
        cmu.Parameters.Add("pcodigo", SqlDbType.Int)
        If wc_tipofatura = "N" Then cmu.Parameters("pcodigo").Value = dsNota.Tables("nfe_cabec").Rows(0)("cod_emissor")

        Dim cms2 As New SqlClient.SqlCommand
        cms2.Connection = cn
        ' Finds the header just inserted by its emitter, series and number, because the insert
        ' returns no key. The number parameter is filled in only after it is assigned.
        cms2.CommandText = "select codigo from nfe_cabec where cod_emissor=@pcod_emissor and serie=@pserie and nota=@pnota"
        cms2.Parameters.Add("pcod_emissor", SqlDbType.Int)
        cms2.Parameters.Add("pserie", SqlDbType.Int)
        cms2.Parameters.Add("pnota", SqlDbType.Int)
        If wc_tipofatura = "N" Then
            With dsNota.Tables("nfe_cabec").Rows(0)
                cms2.Parameters("pcod_emissor").Value = .Item("cod_emissor")
                cms2.Parameters("pserie").Value = .Item("serie")
            End With
        End If

        Dim cmi2 As New SqlClient.SqlCommand
        cmi2.Connection = cn
        ' Runs once per nfe_itens row, using the header key found through cms2. tot_desconto_item
        ' is computed during the loop rather than copied from the row.
        cmi2.CommandText = "insert into nfe_itens (cod_cabec,codigoproduto,descricaoproduto,ncm,unidadeproduto,qtd,precobruto,desconto,precoliquido,totalproduto,totalprodutobruto,P_icms_aliquota,P_icms_cst,P_icms_valor,P_ipi_aliquota,P_ipi_cst,P_ipi_valor,P_pis_aliquota,P_pis_cst,P_pis_valor,P_cofins_aliquota,P_cofins_cst,P_cofins_valor,baseicmsunitario,reducaobase,baseicmstotal,voutras,vl_ibpt,origemproduto,tot_desconto_item) values (@pcod_cabec,@pcodigoproduto,@pdescricaoproduto,@pncm,@punidadeproduto,@pqtd,@pprecobruto,@pdesconto,@pprecoliquido,@ptotalproduto,@ptotalprodutobruto,@pP_icms_aliquota,@pP_icms_cst,@pP_icms_valor,@pP_ipi_aliquota,@pP_ipi_cst,@pP_ipi_valor,@pP_pis_aliquota,@pP_pis_cst,@pP_pis_valor,@pP_cofins_aliquota,@pP_cofins_cst,@pP_cofins_valor,@pbaseicmsunitario,@preducaobase,@pbaseicmstotal,@pvoutras,@pvl_ibpt,@porigemproduto,@ptot_desconto_item)"
        cmi2.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmi2.Parameters.Add("pcodigoproduto", SqlDbType.VarChar)
        cmi2.Parameters.Add("pdescricaoproduto", SqlDbType.VarChar)
        cmi2.Parameters.Add("pncm", SqlDbType.VarChar)
        cmi2.Parameters.Add("punidadeproduto", SqlDbType.VarChar)
        cmi2.Parameters.Add("pqtd", SqlDbType.Int)
        cmi2.Parameters.Add("pprecobruto", SqlDbType.Decimal)
        cmi2.Parameters.Add("pdesconto", SqlDbType.Decimal)
        cmi2.Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        cmi2.Parameters.Add("ptotalproduto", SqlDbType.Decimal)
        cmi2.Parameters.Add("ptotalprodutobruto", SqlDbType.Decimal)
        cmi2.Parameters.Add("pP_icms_aliquota", SqlDbType.Decimal)
        cmi2.Parameters.Add("pP_icms_cst", SqlDbType.VarChar)
        cmi2.Parameters.Add("pP_icms_valor", SqlDbType.Decimal)
        cmi2.Parameters.Add("pP_ipi_aliquota", SqlDbType.Decimal)
        cmi2.Parameters.Add("pP_ipi_cst", SqlDbType.VarChar)
        cmi2.Parameters.Add("pP_ipi_valor", SqlDbType.Decimal)
        cmi2.Parameters.Add("pP_pis_aliquota", SqlDbType.Decimal)
        cmi2.Parameters.Add("pP_pis_cst", SqlDbType.VarChar)
        cmi2.Parameters.Add("pP_pis_valor", SqlDbType.Decimal)
        cmi2.Parameters.Add("pP_cofins_aliquota", SqlDbType.Decimal)
        cmi2.Parameters.Add("pP_cofins_cst", SqlDbType.VarChar)
        cmi2.Parameters.Add("pP_cofins_valor", SqlDbType.Decimal)
        cmi2.Parameters.Add("pbaseicmsunitario", SqlDbType.Decimal)
        cmi2.Parameters.Add("preducaobase", SqlDbType.Decimal)
        cmi2.Parameters.Add("pbaseicmstotal", SqlDbType.Decimal)
        cmi2.Parameters.Add("pvoutras", SqlDbType.Decimal)
        cmi2.Parameters.Add("pvl_ibpt", SqlDbType.Decimal)
        cmi2.Parameters.Add("porigemproduto", SqlDbType.Int)
        cmi2.Parameters.Add("ptot_desconto_item", SqlDbType.Decimal)

        Dim cmi4 As New SqlClient.SqlCommand
        cmi4.Connection = cn
        ' Stores one reference row per invoice, taken from nfe_ref row 0. The refECF, nECF and
        ' nCOO fields are always written as empty strings.
        cmi4.CommandText = "insert into nfe_ref (cod_cabec,referencia,refECF,nECF,nCOO) values (@pcod_cabec,@preferencia,@prefECF,@pnECF,@pnCOO)"
        cmi4.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmi4.Parameters.Add("preferencia", SqlDbType.VarChar)
        cmi4.Parameters.Add("prefECF", SqlDbType.VarChar)
        cmi4.Parameters.Add("pnECF", SqlDbType.VarChar)
        cmi4.Parameters.Add("pnCOO", SqlDbType.VarChar)

        Dim cms_st As New SqlClient.SqlCommand
        cms_st.Connection = cn
        ' Reads the order's status inside the transaction so the check below sees the current
        ' value and not the one the client loaded.
        cms_st.CommandText = "select cod_status from mp_pedido where codigo=@pcodigo"
        cms_st.Parameters.Add("pcodigo", SqlDbType.Int)
        cms_st.Parameters("pcodigo").Value = wn_codpedidomp

        Dim cmu3 As New SqlClient.SqlCommand
        cmu3.Connection = cn
        cmu3.CommandText = "update venda_cabec set vlliquido=@pvlliquido,bccomissao=@pbccomissao where codigo=@pcodigo"
        cmu3.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cmu3.Parameters.Add("pbccomissao", SqlDbType.Decimal)
        cmu3.Parameters.Add("pcodigo", SqlDbType.Int)
        ' These dsVenda values are read while the commands are built, outside any Try. A missing
        ' table or row therefore raises to the caller instead of coming back in dt. This holds
        ' even when the status check would later reject the save.
        cmu3.Parameters("pvlliquido").Value = dsVenda.Tables("venda_cabec").Rows(0)("vlliquido")
        cmu3.Parameters("pbccomissao").Value = dsVenda.Tables("venda_cabec").Rows(0)("bccomissao")
        cmu3.Parameters("pcodigo").Value = dsVenda.Tables("venda_cabec").Rows(0)("codigo")

        Dim cms1 As New SqlClient.SqlCommand
        cms1.Connection = cn
        ' Selects the sale's zero-quantity lines. The 16/17 branch fills a table from this before
        ' cmd1 deletes every line of the sale, so those lines can be inserted again afterwards.
        cms1.CommandText = "select * From venda_item where cod_venda=@pcod_venda and qtde=0"
        cms1.Parameters.Add("pcod_venda", SqlDbType.Int)
        cms1.Parameters("pcod_venda").Value = dsVenda.Tables("venda_cabec").Rows(0)("codigo")

        ' Filled only in the 16/17 branch. It keeps copies of the zero-quantity lines across the
        ' delete.
        Dim dtItensJaDevolvidos As New DataTable("itensjadevolvidos")

        Dim cmd1 As New SqlClient.SqlCommand
        cmd1.Connection = cn
        ' Deletes every line of the sale. The non-cancel branches then reinsert lines from
        ' dsVenda, so dsVenda becomes the sale's whole content; the 16/17 branch also restores the
        ' saved zero-quantity lines.
        cmd1.CommandText = "delete from venda_item where cod_venda=@pcod_venda"
        cmd1.Parameters.Add("pcod_venda", SqlDbType.Int)
        cmd1.Parameters("pcod_venda").Value = dsVenda.Tables("venda_cabec").Rows(0)("codigo")

        Dim cmi1 As New SqlClient.SqlCommand
        cmi1.Connection = cn
        cmi1.CommandText = "insert into venda_item (cod_venda,cod_produto,cod_operacao,qtde,precopadrao,desconto_v,precoliquido,precocusto) values (@pcod_venda,@pcod_produto,@pcod_operacao,@pqtde,@pprecopadrao,@pdesconto_v,@pprecoliquido,@pprecocusto)"
        cmi1.Parameters.Add("pcod_venda", SqlDbType.Int)
        cmi1.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmi1.Parameters.Add("pcod_operacao", SqlDbType.Int)
        cmi1.Parameters.Add("pqtde", SqlDbType.Int)
        cmi1.Parameters.Add("pprecopadrao", SqlDbType.Decimal)
        cmi1.Parameters.Add("pdesconto_v", SqlDbType.Decimal)
        cmi1.Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        cmi1.Parameters.Add("pprecocusto", SqlDbType.Decimal)

        Dim cmu2 As New SqlClient.SqlCommand
        cmu2.Connection = cn
        ' Uses only row 0 of dsVenda venda_financeiro. Its value is written to every installment
        ' row that carries this sale key.
        cmu2.CommandText = "update venda_financeiro set valor=@pvalor where cod_chavevenda=@pcod_chavevenda"
        cmu2.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmu2.Parameters.Add("pcod_chavevenda", SqlDbType.Int)
        cmu2.Parameters("pvalor").Value = dsVenda.Tables("venda_financeiro").Rows(0)("valor")
        cmu2.Parameters("pcod_chavevenda").Value = dsVenda.Tables("venda_cabec").Rows(0)("codigo")

        Dim cms3 As New SqlClient.SqlCommand
        cms3.Connection = cn
        ' Looks up the stock row for the entry store and product. If no row is found, cmi3 creates
        ' one; otherwise cmu1 adds to the existing row.
        cms3.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
        cms3.Parameters.Add("pcod_loja", SqlDbType.Int)
        cms3.Parameters.Add("pcod_produto", SqlDbType.Int)

        Dim cmi3 As New SqlClient.SqlCommand
        cmi3.Connection = cn
        cmi3.CommandText = "insert into estoque (cod_loja,cod_produto,cod_modelo,qtde) values (@pcod_loja,@pcod_produto,@pcod_modelo,@pqtde)"
        cmi3.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmi3.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmi3.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmi3.Parameters.Add("pqtde", SqlDbType.Int)

        Dim cmu1 As New SqlClient.SqlCommand
        cmu1.Connection = cn
        ' The increment happens in SQL, so the returned quantity is added to whatever is stored.
        ' For example, qtde 5 plus qtddevolver 2 gives 7.
        cmu1.CommandText = "update estoque set qtde=qtde+@pqtde where codigo=@pcodigo"
        cmu1.Parameters.Add("pqtde", SqlDbType.Int)
        cmu1.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmi4_estoquecc As New SqlClient.SqlCommand
        cmi4_estoquecc.Connection = cn
        ' Ledger row for each stock entry. It is written whether the stock row was created or
        ' updated.
        cmi4_estoquecc.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values (@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        cmi4_estoquecc.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmi4_estoquecc.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmi4_estoquecc.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmi4_estoquecc.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmi4_estoquecc.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmi4_estoquecc.Parameters.Add("pqtde", SqlDbType.Int)
        cmi4_estoquecc.Parameters.Add("pcod_relacao", SqlDbType.Int)

        Dim cmu4 As New SqlClient.SqlCommand
        cmu4.Connection = cn
        ' Sets the new status, the entry invoice link and the totals on the order, all keyed by
        ' wn_codpedidomp.
        cmu4.CommandText = "update mp_pedido set cod_status=@pcod_status,cod_notaentrada=@pcod_notaentrada,vlsubtotal=@pvlsubtotal,vlfrete=@pvlfrete,vldesconto=@pvldesconto,vltotal=@pvltotal where codigo=@pcodigo"
        cmu4.Parameters.Add("pcod_status", SqlDbType.Int)
        cmu4.Parameters.Add("pcod_notaentrada", SqlDbType.Int)
        cmu4.Parameters.Add("pvlsubtotal", SqlDbType.Decimal)
        cmu4.Parameters.Add("pvlfrete", SqlDbType.Decimal)
        cmu4.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmu4.Parameters.Add("pvltotal", SqlDbType.Decimal)
        cmu4.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmu4_qtddevolver As New SqlClient.SqlCommand
        cmu4_qtddevolver.Connection = cn
        ' Sets the quantity to return on each order item, keyed by the item's own codigo.
        cmu4_qtddevolver.CommandText = "update mp_pedidoitem set qtddevolver=@pqtddevolver where codigo=@pcodigo"
        cmu4_qtddevolver.Parameters.Add("pqtddevolver", SqlDbType.Int)
        cmu4_qtddevolver.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmd_transferencia1 As New SqlClient.SqlCommand
        cmd_transferencia1.Connection = cn
        cmd_transferencia1.CommandText = "delete from transferencia where cod_pedidomp=@pcod_pedidomp"
        cmd_transferencia1.Parameters.Add("pcod_pedidomp", SqlDbType.Int)
        cmd_transferencia1.Parameters("pcod_pedidomp").Value = wn_codpedidomp

        Dim cmd_transferencia2 As New SqlClient.SqlCommand
        cmd_transferencia2.Connection = cn
        ' Finds the transfer items through a subquery on transferencia by order. It must run while
        ' those transfer headers still exist.
        cmd_transferencia2.CommandText = "delete from transferencia_item where cod_transferencia in (select codigo from transferencia where cod_pedidomp=@pcod_pedidomp)"
        cmd_transferencia2.Parameters.Add("pcod_pedidomp", SqlDbType.Int)
        cmd_transferencia2.Parameters("pcod_pedidomp").Value = wn_codpedidomp

        Dim cmd10 As New SqlClient.SqlCommand
        cmd10.Connection = cn
        cmd10.CommandText = "delete from venda_cabec where codigo=@pcodigo"
        cmd10.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd10.Parameters("pcodigo").Value = dsVenda.Tables("venda_cabec").Rows(0)("codigo")

        Dim cmu5 As New SqlClient.SqlCommand
        cmu5.Connection = cn
        ' Detaches every invoice that points at this order instead of deleting it.
        cmu5.CommandText = "update nfe_cabec set cod_pedidomp=null where cod_pedidomp=@pcod_pedidomp"
        cmu5.Parameters.Add("pcod_pedidomp", SqlDbType.Int)
        cmu5.Parameters("pcod_pedidomp").Value = wn_codpedidomp

        Dim cmd11 As New SqlClient.SqlCommand
        cmd11.Connection = cn
        cmd11.CommandText = "delete from venda_financeiro where cod_chavevenda=@pcod_chavevenda"
        cmd11.Parameters.Add("pcod_chavevenda", SqlDbType.Int)
        cmd11.Parameters("pcod_chavevenda").Value = dsVenda.Tables("venda_cabec").Rows(0)("codigo")

        Dim cmu6 As New SqlClient.SqlCommand
        cmu6.Connection = cn
        ' Clears the order's links to its sale and sale invoice before the cancellation deletes
        ' that sale.
        cmu6.CommandText = "update mp_pedido set cod_venda=null,cod_notavenda=null where codigo=@pcodigo"
        cmu6.Parameters.Add("pcodigo", SqlDbType.Int)
        cmu6.Parameters("pcodigo").Value = wn_codpedidomp

        Dim cmi5 As New SqlClient.SqlCommand
        cmi5.Connection = cn
        ' History row recording the status before and after the change, written only by the 16/17
        ' and 20 branches.
        cmi5.CommandText = "insert into mp_statuspedidohistorico (cod_pedido,cod_usuario,cod_statusde,cod_statuspara,dtmovimento,obs) values (@pcod_pedido,@pcod_usuario,@pcod_statusde,@pcod_statuspara,@pdtmovimento,@pobs)"
        cmi5.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmi5.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmi5.Parameters.Add("pcod_statusde", SqlDbType.Int)
        cmi5.Parameters.Add("pcod_statuspara", SqlDbType.Int)
        cmi5.Parameters.Add("pdtmovimento", SqlDbType.Date)
        cmi5.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim tr As SqlClient.SqlTransaction
        ' Stays 0 unless an invoice is created. It is returned as codigo and stored as the order's
        ' entry invoice.
        Dim vn_codcabec As Integer = 0
        Dim nVeriStatusAtual As Integer
        Dim i As Integer
        Dim vb_prosseguir As Boolean
        Try
            ' Opening the connection and starting the transaction have their own Try. A failure
            ' here returns a fixed message before any status check or write.
            Call abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            ' Every command must carry the transaction. SqlClient refuses to run a command on a
            ' connection with a pending local transaction unless its Transaction is set, so any
            ' command added later needs the same line.
            cms.Transaction = tr
            cmi.Transaction = tr
            cmu.Transaction = tr
            cms2.Transaction = tr
            cmi2.Transaction = tr
            cmi4.Transaction = tr
            cms_st.Transaction = tr
            cmu3.Transaction = tr
            cms1.Transaction = tr
            cmd1.Transaction = tr
            cmi1.Transaction = tr
            cmu2.Transaction = tr
            cms3.Transaction = tr
            cmi3.Transaction = tr
            cmu1.Transaction = tr
            cmi4_estoquecc.Transaction = tr
            cmu4.Transaction = tr
            cmu4_qtddevolver.Transaction = tr
            cmd_transferencia1.Transaction = tr
            cmd_transferencia2.Transaction = tr
            cmd10.Transaction = tr
            cmu5.Transaction = tr
            cmd11.Transaction = tr
            cmu6.Transaction = tr
            cmi5.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(cn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            dt.Rows(0)("codigo") = 0
            dt.Rows(0)("codigo2") = 0
            Return dt
        End Try

        vb_prosseguir = True
        Try
            'VERIFICA STATUS ATUAL DO PEDIDO MARKETPLACE/SITE
            nVeriStatusAtual = cms_st.ExecuteScalar
            ' The allowed current statuses depend on the target. Targets 16 or 17 need the order
            ' at 17 or 19, and any other target needs 12, 13, 14 or 19. For example, target 16
            ' with the order at 18 stops here, and target 20 with the order at 13 goes on.
            If wn_novostatus = 16 Or wn_novostatus = 17 Then
                'VERIFICAR SE O STATUS JÁ NÃO FOI ALTERADO POR OUTRO USUÁRIO - VENDA DE MARKETPLACE/SITE
                If Not nVeriStatusAtual = 17 And Not nVeriStatusAtual = 19 Then
                    dt.Rows(0)("mensagem") = "Status do pedido Marketplace/Site foi alterado por outro usuário. Emissão de NF-e não pode ser realizada."
                    dt.Rows(0)("vf") = False
                    dt.Rows(0)("codigo") = 0
                    dt.Rows(0)("codigo2") = 0
                    ' A rejection only sets the message and the flag. Execution still reaches
                    ' tr.Commit with nothing written, and dt keeps vf False.
                    vb_prosseguir = False
                End If
            Else
                'VERIFICAR SE O STATUS JÁ NÃO FOI ALTERADO POR OUTRO USUÁRIO - VENDA DE PDV
                If Not nVeriStatusAtual = 12 And Not nVeriStatusAtual = 13 And Not nVeriStatusAtual = 14 And Not nVeriStatusAtual = 19 Then
                    dt.Rows(0)("mensagem") = "Status do pedido Marketplace/Site foi alterado por outro usuário. Emissão de NF-e não pode ser realizada."
                    dt.Rows(0)("vf") = False
                    dt.Rows(0)("codigo") = 0
                    dt.Rows(0)("codigo2") = 0
                    vb_prosseguir = False
                End If
            End If

            If vb_prosseguir Then
                'ENTRADA NORMAL
                If wc_tipofatura = "N" Then
                    ' A missing store row gives Nothing, which converts to 0, so numbering starts
                    ' at 1. A NULL ultimanota cannot convert to Integer, so it throws and the
                    ' transaction rolls back.
                    vn_nota = cms.ExecuteScalar
                    ' For example, ultimanota 1500 gives invoice 1501. That number is both
                    ' inserted into the header and written back to the store.
                    vn_nota = vn_nota + 1
                    cmi.Parameters("pnota").Value = vn_nota
                    cmi.ExecuteNonQuery()
                    cmu.Parameters("pultimanota").Value = vn_nota
                    cmu.ExecuteNonQuery()

                    ' Locates the new header by emitter, series and the number just assigned. If
                    ' no row matches, Nothing converts to 0.
                    cms2.Parameters("pnota").Value = vn_nota
                    vn_codcabec = cms2.ExecuteScalar

                    ' vn_codcabec links every item to the header. An empty nfe_itens table leaves
                    ' a header with no items.
                    For i = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                        With dsNota.Tables("nfe_itens").Rows(i)
                            cmi2.Parameters("pcod_cabec").Value = vn_codcabec
                            cmi2.Parameters("pcodigoproduto").Value = .Item("codigoproduto")
                            cmi2.Parameters("pdescricaoproduto").Value = .Item("descricaoproduto")
                            cmi2.Parameters("pncm").Value = .Item("ncm")
                            cmi2.Parameters("punidadeproduto").Value = .Item("unidadeproduto")
                            cmi2.Parameters("pqtd").Value = .Item("qtd")
                            cmi2.Parameters("pprecobruto").Value = .Item("precobruto")
                            cmi2.Parameters("pdesconto").Value = .Item("desconto")
                            cmi2.Parameters("pprecoliquido").Value = .Item("precoliquido")
                            cmi2.Parameters("ptotalproduto").Value = .Item("totalproduto")
                            cmi2.Parameters("ptotalprodutobruto").Value = .Item("totalprodutobruto")
                            cmi2.Parameters("pP_icms_aliquota").Value = .Item("P_icms_aliquota")
                            cmi2.Parameters("pP_icms_cst").Value = .Item("P_icms_cst")
                            cmi2.Parameters("pP_icms_valor").Value = .Item("P_icms_valor")
                            cmi2.Parameters("pP_ipi_aliquota").Value = .Item("P_ipi_aliquota")
                            cmi2.Parameters("pP_ipi_cst").Value = .Item("P_ipi_cst")
                            cmi2.Parameters("pP_ipi_valor").Value = .Item("P_ipi_valor")
                            cmi2.Parameters("pP_pis_aliquota").Value = .Item("P_pis_aliquota")
                            cmi2.Parameters("pP_pis_cst").Value = .Item("P_pis_cst")
                            cmi2.Parameters("pP_pis_valor").Value = .Item("P_pis_valor")
                            cmi2.Parameters("pP_cofins_aliquota").Value = .Item("P_cofins_aliquota")
                            cmi2.Parameters("pP_cofins_cst").Value = .Item("P_cofins_cst")
                            cmi2.Parameters("pP_cofins_valor").Value = .Item("P_cofins_valor")
                            cmi2.Parameters("pbaseicmsunitario").Value = .Item("baseicmsunitario")
                            cmi2.Parameters("preducaobase").Value = .Item("reducaobase")
                            cmi2.Parameters("pbaseicmstotal").Value = .Item("baseicmstotal")
                            cmi2.Parameters("pvoutras").Value = .Item("voutras")
                            cmi2.Parameters("pvl_ibpt").Value = .Item("vl_ibpt")
                            cmi2.Parameters("porigemproduto").Value = .Item("origemproduto")
                            ' The line's total discount is quantity times unit discount. For
                            ' example, qtd 3 and desconto 2.50 give 7.50.
                            cmi2.Parameters("ptot_desconto_item").Value = (.Item("qtd") * .Item("desconto"))
                            cmi2.ExecuteNonQuery()
                        End With
                    Next

                    cmi4.Parameters("pcod_cabec").Value = vn_codcabec
                    ' Needs at least one nfe_ref row; only the first one is stored.
                    cmi4.Parameters("preferencia").Value = dsNota.Tables("nfe_ref").Rows(0)("referencia")
                    cmi4.Parameters("prefECF").Value = ""
                    cmi4.Parameters("pnECF").Value = ""
                    cmi4.Parameters("pnCOO").Value = ""
                    cmi4.ExecuteNonQuery()
                End If

                ' The branch chosen here decides what happens to the sale. The order update, item
                ' quantities and stock entry that follow run for every branch.
                Select Case wn_novostatus
                    'DEVOLUÇÃO TOTAL OU PARCIAL DE PEDIDO DE MARKETPLACE/SITE
                    Case 16, 17
                        ' The adapter runs cms1 on the already open connection under its
                        ' transaction. This captures the zero-quantity lines before cmd1 removes
                        ' them.
                        Dim dAdaMP_Pedido = New SqlClient.SqlDataAdapter(cms1)
                        dAdaMP_Pedido.Fill(dtItensJaDevolvidos)

                        ' Steps in this branch run in order: update the header totals, delete all
                        ' lines, update the installments, then reinsert the saved zero-quantity
                        ' lines followed by the lines in dsVenda.
                        cmu3.ExecuteNonQuery()
                        cmd1.ExecuteNonQuery()
                        cmu2.ExecuteNonQuery()
                        ' Restores the zero-quantity lines exactly as they were read, using the
                        ' sale key from dsVenda.
                        For i = 0 To dtItensJaDevolvidos.Rows.Count - 1
                            With dtItensJaDevolvidos.Rows(i)
                                cmi1.Parameters("pcod_venda").Value = dsVenda.Tables("venda_cabec").Rows(0)("codigo")
                                cmi1.Parameters("pcod_produto").Value = .Item("cod_produto")
                                cmi1.Parameters("pcod_operacao").Value = .Item("cod_operacao")
                                cmi1.Parameters("pqtde").Value = .Item("qtde")
                                cmi1.Parameters("pprecopadrao").Value = .Item("precopadrao")
                                cmi1.Parameters("pdesconto_v").Value = .Item("desconto_v")
                                cmi1.Parameters("pprecoliquido").Value = .Item("precoliquido")
                                cmi1.Parameters("pprecocusto").Value = .Item("precocusto")
                                cmi1.ExecuteNonQuery()
                            End With
                        Next
                        ' Adds the lines from dsVenda after the restored ones. None of these
                        ' inserts checks whether a product is already present.
                        For i = 0 To dsVenda.Tables("venda_item").Rows.Count - 1
                            With dsVenda.Tables("venda_item").Rows(i)
                                cmi1.Parameters("pcod_venda").Value = dsVenda.Tables("venda_cabec").Rows(0)("codigo")
                                cmi1.Parameters("pcod_produto").Value = .Item("cod_produto")
                                cmi1.Parameters("pcod_operacao").Value = .Item("cod_operacao")
                                cmi1.Parameters("pqtde").Value = .Item("qtde")
                                cmi1.Parameters("pprecopadrao").Value = .Item("precopadrao")
                                cmi1.Parameters("pdesconto_v").Value = .Item("desconto_v")
                                cmi1.Parameters("pprecoliquido").Value = .Item("precoliquido")
                                cmi1.Parameters("pprecocusto").Value = .Item("precocusto")
                                cmi1.ExecuteNonQuery()
                            End With
                        Next
                        cmi5.Parameters("pcod_pedido").Value = wn_codpedidomp
                        cmi5.Parameters("pcod_usuario").Value = wn_codusuario
                        ' The "from" status is the value read during the check, not a value
                        ' supplied by the client.
                        cmi5.Parameters("pcod_statusde").Value = nVeriStatusAtual
                        cmi5.Parameters("pcod_statuspara").Value = wn_novostatus
                        cmi5.Parameters("pdtmovimento").Value = Today
                        cmi5.Parameters("pobs").Value = "DEVOLUÇÃO"
                        cmi5.ExecuteNonQuery()

                        'CANCELAMENTO DE PEDIDO DE MARKETPLACE/SITE
                    Case 20
                        ' Cancellation first clears the links from the order to the sale and from
                        ' invoices to the order. It then deletes the installments, the lines and
                        ' finally the sale header, so child rows go before their parent. No sale
                        ' lines are inserted again.
                        cmu6.ExecuteNonQuery()
                        cmu5.ExecuteNonQuery()
                        cmd11.ExecuteNonQuery()
                        cmd1.ExecuteNonQuery()
                        cmd10.ExecuteNonQuery()
                        cmi5.Parameters("pcod_pedido").Value = wn_codpedidomp
                        cmi5.Parameters("pcod_usuario").Value = wn_codusuario
                        cmi5.Parameters("pcod_statusde").Value = nVeriStatusAtual
                        cmi5.Parameters("pcod_statuspara").Value = wn_novostatus
                        cmi5.Parameters("pdtmovimento").Value = Today
                        cmi5.Parameters("pobs").Value = "CANCELAMENTO ADMINISTRATIVO"
                        cmi5.ExecuteNonQuery()
                    Case Else
                        ' Any other status rewrites the sale like the 16/17 branch, but it keeps
                        ' no zero-quantity lines and writes no history row.
                        cmu3.ExecuteNonQuery()
                        cmd1.ExecuteNonQuery()
                        cmu2.ExecuteNonQuery()
                        For i = 0 To dsVenda.Tables("venda_item").Rows.Count - 1
                            With dsVenda.Tables("venda_item").Rows(i)
                                cmi1.Parameters("pcod_venda").Value = dsVenda.Tables("venda_cabec").Rows(0)("codigo")
                                cmi1.Parameters("pcod_produto").Value = .Item("cod_produto")
                                cmi1.Parameters("pcod_operacao").Value = .Item("cod_operacao")
                                cmi1.Parameters("pqtde").Value = .Item("qtde")
                                cmi1.Parameters("pprecopadrao").Value = .Item("precopadrao")
                                cmi1.Parameters("pdesconto_v").Value = .Item("desconto_v")
                                cmi1.Parameters("pprecoliquido").Value = .Item("precoliquido")
                                cmi1.Parameters("pprecocusto").Value = .Item("precocusto")
                                cmi1.ExecuteNonQuery()
                            End With
                        Next
                End Select

                'ENTRADA NORMAL
                cmu4.Parameters("pcod_status").Value = wn_novostatus
                ' cod_notaentrada gets the new header key only when an invoice was made. Otherwise
                ' it is set to NULL, which clears any earlier link.
                If wc_tipofatura = "N" Then
                    cmu4.Parameters("pcod_notaentrada").Value = vn_codcabec
                Else
                    cmu4.Parameters("pcod_notaentrada").Value = DBNull.Value
                End If

                ' The order totals come from dsVenda mp_pedido row 0 in every branch, including
                ' cancellation.
                cmu4.Parameters("pvlsubtotal").Value = dsVenda.Tables("mp_pedido").Rows(0)("vlsubtotal")
                cmu4.Parameters("pvlfrete").Value = dsVenda.Tables("mp_pedido").Rows(0)("vlfrete")
                cmu4.Parameters("pvldesconto").Value = dsVenda.Tables("mp_pedido").Rows(0)("vldesconto")
                cmu4.Parameters("pvltotal").Value = dsVenda.Tables("mp_pedido").Rows(0)("vltotal")
                cmu4.Parameters("pcodigo").Value = wn_codpedidomp
                cmu4.ExecuteNonQuery()

                ' Copies qtddevolver for each row of dsNota mp_pedidoitem. This table is read even
                ' when no invoice is issued.
                For i = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
                    With dsNota.Tables("mp_pedidoitem").Rows(i)
                        cmu4_qtddevolver.Parameters("pqtddevolver").Value = .Item("qtddevolver")
                        cmu4_qtddevolver.Parameters("pcodigo").Value = .Item("codigo")
                        cmu4_qtddevolver.ExecuteNonQuery()
                    End With
                Next

                Dim vn_codestoque As Integer
                ' Stock entry runs for every status that passed the check, including 20. It runs
                ' once per dsVenda venda_item line and adds that line's qtddevolver to the entry
                ' store.
                For i = 0 To dsVenda.Tables("venda_item").Rows.Count - 1
                    With dsVenda.Tables("venda_item").Rows(i)
                        ' Reset on each pass, so a product without a stock row does not reuse the
                        ' previous product's row key.
                        vn_codestoque = 0
                        cms3.Parameters("pcod_loja").Value = wn_codlojaentraestoque
                        cms3.Parameters("pcod_produto").Value = .Item("cod_produto")
                        ' The reader is closed before the next command. A SqlConnection without
                        ' MARS allows only one open reader, so the insert or update below would
                        ' otherwise fail.
                        Dim rs3_estoque As SqlClient.SqlDataReader = cms3.ExecuteReader
                        If rs3_estoque.Read Then vn_codestoque = rs3_estoque.GetInt32(0)
                        rs3_estoque.Close()

                        ' 0 means there is no stock row, so one is created with qtddevolver as its
                        ' starting quantity. Otherwise that quantity is added to the row found.
                        If vn_codestoque = 0 Then
                            cmi3.Parameters("pcod_loja").Value = wn_codlojaentraestoque
                            cmi3.Parameters("pcod_produto").Value = .Item("cod_produto")
                            cmi3.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                            cmi3.Parameters("pqtde").Value = .Item("qtddevolver")
                            cmi3.ExecuteNonQuery()
                        Else
                            cmu1.Parameters("pqtde").Value = .Item("qtddevolver")
                            cmu1.Parameters("pcodigo").Value = vn_codestoque
                            cmu1.ExecuteNonQuery()
                        End If

                        ' Every stock change gets a ledger row dated today, with the fixed type
                        ' code 19 and the order as cod_relacao.
                        cmi4_estoquecc.Parameters("pdtmovimento").Value = Today
                        cmi4_estoquecc.Parameters("pcod_loja").Value = wn_codlojaentraestoque
                        cmi4_estoquecc.Parameters("pcod_produto").Value = .Item("cod_produto")
                        cmi4_estoquecc.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                        cmi4_estoquecc.Parameters("pcod_tipo").Value = 19
                        cmi4_estoquecc.Parameters("pqtde").Value = .Item("qtddevolver")
                        cmi4_estoquecc.Parameters("pcod_relacao").Value = wn_codpedidomp
                        cmi4_estoquecc.ExecuteNonQuery()
                    End With
                Next

                ' The items are deleted first because their delete finds the transfers through a
                ' subquery on transferencia. Deleting the headers first would leave the items
                ' unmatched and still stored.
                If wn_novostatus = 20 Then
                    cmd_transferencia2.ExecuteNonQuery()
                    cmd_transferencia1.ExecuteNonQuery()
                End If

                ' Success result: codigo is the new header key and codigo2 is the invoice number.
                ' Both are 0 when no invoice was made.
                dt.Rows(0)("mensagem") = ""
                dt.Rows(0)("vf") = True
                dt.Rows(0)("codigo") = vn_codcabec
                dt.Rows(0)("codigo2") = vn_nota
            End If

            ' Also reached after a status rejection, which then commits a transaction with no
            ' writes.
            tr.Commit()
            Call fechar_cn(cn)
        Catch ex As Exception
            Try
                ' After a commit or rollback, SqlTransaction.Connection is Nothing. This test
                ' therefore skips the rollback when the transaction has already finished, for
                ' example when the failure came from fechar_cn after the commit.
                If tr.Connection IsNot Nothing Then tr.Rollback()
                Call fechar_cn(cn)
                ' The text is built by mensagem_erro_comum from the exception message. The codes
                ' are reset to 0 whatever the failed step had set.
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
                dt.Rows(0)("codigo") = 0
                dt.Rows(0)("codigo2") = 0
            Catch ex2 As Exception
                ' Reached if the rollback or the close itself throws. A fixed message then
                ' replaces the original error detail.
                Call fechar_cn(cn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
                dt.Rows(0)("codigo") = 0
                dt.Rows(0)("codigo2") = 0
            End Try
        End Try
        ' The single row returned always has its four fields set, whichever path was taken.
        Return dt
    End Function

End Module
