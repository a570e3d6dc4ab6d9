' Saves the billing of a marketplace order in one SQL Server transaction: optionally an electronic
' invoice header with its items, then the sale, its payments, the stock movements and the order's
' links back to them. frmMP_NotaSalvar builds every command up front and binds them all to a
' single transaction. It checks that the order's status still allows billing, and only then
' writes, so any exception rolls the whole set back. Invoice numbers come from the emitting
' store's last-note counter, which is read under an update lock and written back inside the same
' transaction. Results go back as a one-row table holding a message, a success flag, the invoice
' header key and the invoice number.
Partial Module WebServiceLocal
    ''' <summary>
    ''' Takes a connection registry key, the marketplace order code and the store whose stock is
    ''' reduced. It also takes a billing type: "N" also issues an invoice, and any other value
    ''' writes only the sale and the stock. dsNota must hold nfe_cabec row 0 and nfe_itens, and
    ''' dsVenda must hold venda_cabec row 0, venda_item and venda_financeiro. nfe_cabec row 0 is
    ''' read even when no invoice is issued, so it must exist on every call.
    ''' </summary>
    Public Function frmMP_NotaSalvar(wn_registro As Integer, wn_codpedidomp As Integer, wn_codlojasaidaestoque As Integer, wc_tipofatura As String, dsNota As DataSet, dsVenda As DataSet) As DataTable
        Dim cn_sql As New SqlClient.SqlConnection
        ' The connection string is chosen by the registry key, so the same routine writes to
        ' whichever database that key selects.
        cn_sql.ConnectionString = string_conexao(wn_registro)
        ' Row 0 is prefilled with failure defaults (empty message, vf False, both codes 0) so
        ' every return path hands back a complete row; only the success branch sets vf True and
        ' fills the two codes.
        Dim dts As New dsRetornoWeb.retornoDataTable
        dts.Rows.Add()
        dts.Rows(0).Item("mensagem") = ""
        dts.Rows(0).Item("vf") = False
        dts.Rows(0).Item("codigo") = 0
        dts.Rows(0).Item("codigo2") = 0

        Dim cmd_LojaCodNota As New SqlClient.SqlCommand()
        cmd_LojaCodNota.Connection = cn_sql
        ' WITH (UPDLOCK) holds an update lock on the store row until the transaction ends, so two
        ' calls numbering invoices for the same emitter cannot both read the same last number
        ' before either writes it back.
        cmd_LojaCodNota.CommandText = "select ultimanota from loja with (updlock) where codigo=@pcodigo"
        cmd_LojaCodNota.Parameters.Add("pcodigo", SqlDbType.Int)
        ' The emitter code from the invoice header selects the counter row; the same value also
        ' drives the counter update and the header lookup further down.
        cmd_LojaCodNota.Parameters("pcodigo").Value = dsNota.Tables("nfe_cabec").Rows(0).Item("cod_emissor")

        Dim cmd_InsertCabec As New SqlClient.SqlCommand
        cmd_InsertCabec.Connection = cn_sql
        ' The pnota parameter is declared here but left without a value until the counter has been
        ' read, because the number does not exist before then.
        cmd_InsertCabec.CommandText = "insert into nfe_cabec (cod_emissor,serie,nota,dtemissao,cod_transportadora,cod_cfop,cod_frete,cod_status,transp_indefinido," & _
            "natop,d_codpessoa,d_razaonfe,d_cnpj,d_ie,d_cpf,d_rg,d_cep,d_tipologradouro,d_logradouro,d_numero,d_complemento,d_bairro,d_cidade,d_estado,d_email," & _
            "d_cidadeibge,qtdvolumes,infCpl,tot_frete,tot_desconto,tot_produtos,tot_icms,tot_ipi,tot_pis,tot_cofins,tot_nota,especie,pesol,pesob,tot_bc,voutras,tot_ibpt,cod_pedidomp)" & _
            " values (@pcod_emissor,@pserie,@pnota,@pdtemissao,@pcod_transportadora,@pcod_cfop,@pcod_frete,@pcod_status,@ptransp_indefinido,@pnatop,@pd_codpessoa,@pd_razaonfe,@pd_cnpj,@pd_ie,@pd_cpf,@pd_rg,@pd_cep,@pd_tipologradouro," & _
            "@pd_logradouro,@pd_numero,@pd_complemento,@pd_bairro,@pd_cidade,@pd_estado,@pd_email," & _
            "@pd_cidadeibge,@pqtdvolumes,@pinfCpl,@ptot_frete,@ptot_desconto,@ptot_produtos,@ptot_icms,@ptot_ipi,@ptot_pis,@ptot_cofins,@ptot_nota,@pespecie,@ppesol,@ppesob,@ptot_bc,@pvoutras,@ptot_ibpt,@pcod_pedidomp)"
        cmd_InsertCabec.Parameters.Add("pcod_emissor", SqlDbType.Int)
        cmd_InsertCabec.Parameters.Add("pserie", SqlDbType.Int)
        cmd_InsertCabec.Parameters.Add("pnota", SqlDbType.Int)
        cmd_InsertCabec.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmd_InsertCabec.Parameters.Add("pcod_transportadora", SqlDbType.Int)
        cmd_InsertCabec.Parameters.Add("pcod_cfop", SqlDbType.Int)
        cmd_InsertCabec.Parameters.Add("pcod_frete", SqlDbType.Int)
        cmd_InsertCabec.Parameters.Add("pcod_status", SqlDbType.Int)
        cmd_InsertCabec.Parameters.Add("ptransp_indefinido", SqlDbType.Bit)
        cmd_InsertCabec.Parameters.Add("pnatop", SqlDbType.VarChar)
        cmd_InsertCabec.Parameters.Add("pd_codpessoa", SqlDbType.Int)
        cmd_InsertCabec.Parameters.Add("pd_razaonfe", SqlDbType.VarChar)
        cmd_InsertCabec.Parameters.Add("pd_cnpj", SqlDbType.VarChar)
        cmd_InsertCabec.Parameters.Add("pd_ie", SqlDbType.VarChar)
        cmd_InsertCabec.Parameters.Add("pd_cpf", SqlDbType.VarChar)
        cmd_InsertCabec.Parameters.Add("pd_rg", SqlDbType.VarChar)
        cmd_InsertCabec.Parameters.Add("pd_cep", SqlDbType.VarChar)
        cmd_InsertCabec.Parameters.Add("pd_tipologradouro", SqlDbType.VarChar)
        cmd_InsertCabec.Parameters.Add("pd_logradouro", SqlDbType.VarChar)
        cmd_InsertCabec.Parameters.Add("pd_numero", SqlDbType.VarChar)
        cmd_InsertCabec.Parameters.Add("pd_complemento", SqlDbType.VarChar)
        cmd_InsertCabec.Parameters.Add("pd_bairro", SqlDbType.VarChar)
        cmd_InsertCabec.Parameters.Add("pd_cidade", SqlDbType.VarChar)
        cmd_InsertCabec.Parameters.Add("pd_estado", SqlDbType.VarChar)
        cmd_InsertCabec.Parameters.Add("pd_email", SqlDbType.VarChar)
        cmd_InsertCabec.Parameters.Add("pd_cidadeibge", SqlDbType.Int)
        cmd_InsertCabec.Parameters.Add("pqtdvolumes", SqlDbType.Int)
        cmd_InsertCabec.Parameters.Add("pinfCpl", SqlDbType.VarChar)
        cmd_InsertCabec.Parameters.Add("ptot_frete", SqlDbType.Decimal)
        cmd_InsertCabec.Parameters.Add("ptot_desconto", SqlDbType.Decimal)
        cmd_InsertCabec.Parameters.Add("ptot_produtos", SqlDbType.Decimal)
        cmd_InsertCabec.Parameters.Add("ptot_icms", SqlDbType.Decimal)
        cmd_InsertCabec.Parameters.Add("ptot_ipi", SqlDbType.Decimal)
        cmd_InsertCabec.Parameters.Add("ptot_pis", SqlDbType.Decimal)
        cmd_InsertCabec.Parameters.Add("ptot_cofins", SqlDbType.Decimal)
        cmd_InsertCabec.Parameters.Add("ptot_nota", SqlDbType.Decimal)
        cmd_InsertCabec.Parameters.Add("pespecie", SqlDbType.VarChar)
        cmd_InsertCabec.Parameters.Add("ppesol", SqlDbType.Decimal)
        cmd_InsertCabec.Parameters.Add("ppesob", SqlDbType.Decimal)
        cmd_InsertCabec.Parameters.Add("ptot_bc", SqlDbType.Decimal)
        cmd_InsertCabec.Parameters.Add("pvoutras", SqlDbType.Decimal)
        cmd_InsertCabec.Parameters.Add("ptot_ibpt", SqlDbType.Decimal)
        cmd_InsertCabec.Parameters.Add("pcod_pedidomp", SqlDbType.Int)

        ' Copies every header column from the caller's row except the note number; values pass
        ' through as they are, so a DBNull in the row reaches SQL Server as NULL.
        With dsNota.Tables("nfe_cabec").Rows(0)
            cmd_InsertCabec.Parameters("pcod_emissor").Value = .Item("cod_emissor")
            cmd_InsertCabec.Parameters("pserie").Value = .Item("serie")
            cmd_InsertCabec.Parameters("pdtemissao").Value = .Item("dtemissao")
            cmd_InsertCabec.Parameters("pcod_transportadora").Value = .Item("cod_transportadora")
            cmd_InsertCabec.Parameters("pcod_cfop").Value = .Item("cod_cfop")
            cmd_InsertCabec.Parameters("pcod_frete").Value = .Item("cod_frete")
            cmd_InsertCabec.Parameters("pcod_status").Value = .Item("cod_status")
            cmd_InsertCabec.Parameters("ptransp_indefinido").Value = .Item("transp_indefinido")
            cmd_InsertCabec.Parameters("pnatop").Value = .Item("natop")
            cmd_InsertCabec.Parameters("pd_codpessoa").Value = .Item("d_codpessoa")
            cmd_InsertCabec.Parameters("pd_razaonfe").Value = .Item("d_razaonfe")
            cmd_InsertCabec.Parameters("pd_cnpj").Value = .Item("d_cnpj")
            cmd_InsertCabec.Parameters("pd_ie").Value = .Item("d_ie")
            cmd_InsertCabec.Parameters("pd_cpf").Value = .Item("d_cpf")
            cmd_InsertCabec.Parameters("pd_rg").Value = .Item("d_rg")
            cmd_InsertCabec.Parameters("pd_cep").Value = .Item("d_cep")
            cmd_InsertCabec.Parameters("pd_tipologradouro").Value = .Item("d_tipologradouro")
            cmd_InsertCabec.Parameters("pd_logradouro").Value = .Item("d_logradouro")
            cmd_InsertCabec.Parameters("pd_numero").Value = .Item("d_numero")
            cmd_InsertCabec.Parameters("pd_complemento").Value = .Item("d_complemento")
            cmd_InsertCabec.Parameters("pd_bairro").Value = .Item("d_bairro")
            cmd_InsertCabec.Parameters("pd_cidade").Value = .Item("d_cidade")
            cmd_InsertCabec.Parameters("pd_estado").Value = .Item("d_estado")
            cmd_InsertCabec.Parameters("pd_email").Value = .Item("d_email")
            cmd_InsertCabec.Parameters("pd_cidadeibge").Value = .Item("d_cidadeibge")
            cmd_InsertCabec.Parameters("pqtdvolumes").Value = .Item("qtdvolumes")
            cmd_InsertCabec.Parameters("pinfCpl").Value = .Item("infCpl")
            cmd_InsertCabec.Parameters("ptot_frete").Value = .Item("tot_frete")
            cmd_InsertCabec.Parameters("ptot_desconto").Value = .Item("tot_desconto")
            cmd_InsertCabec.Parameters("ptot_produtos").Value = .Item("tot_produtos")
            cmd_InsertCabec.Parameters("ptot_icms").Value = .Item("tot_icms")
            cmd_InsertCabec.Parameters("ptot_ipi").Value = .Item("tot_ipi")
            cmd_InsertCabec.Parameters("ptot_pis").Value = .Item("tot_pis")
            cmd_InsertCabec.Parameters("ptot_cofins").Value = .Item("tot_cofins")
            cmd_InsertCabec.Parameters("ptot_nota").Value = .Item("tot_nota")
            cmd_InsertCabec.Parameters("pespecie").Value = .Item("especie")
            cmd_InsertCabec.Parameters("ppesol").Value = .Item("pesol")
            cmd_InsertCabec.Parameters("ppesob").Value = .Item("pesob")
            cmd_InsertCabec.Parameters("ptot_bc").Value = .Item("tot_bc")
            cmd_InsertCabec.Parameters("pvoutras").Value = .Item("voutras")
            cmd_InsertCabec.Parameters("ptot_ibpt").Value = .Item("tot_ibpt")

            ' The order code comes from the argument rather than from the row, tying the saved
            ' invoice to the marketplace order being billed.
            cmd_InsertCabec.Parameters("pcod_pedidomp").Value = wn_codpedidomp
        End With


        Dim cmd_LojaAtualiza As New SqlClient.SqlCommand
        cmd_LojaAtualiza.Connection = cn_sql
        ' Writes the incremented number back as the store's last note, inside the same transaction
        ' that holds the lock from the counter read.
        cmd_LojaAtualiza.CommandText = "update loja set ultimanota=@pultimanota where codigo=@pcodigo"
        cmd_LojaAtualiza.Parameters.Add("pultimanota", SqlDbType.Int)
        cmd_LojaAtualiza.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_LojaAtualiza.Parameters("pcodigo").Value = dsNota.Tables("nfe_cabec").Rows(0).Item("cod_emissor")

        'procurar codigo do cabecalho
        Dim cmd_codCabec As New SqlClient.SqlCommand
        cmd_codCabec.Connection = cn_sql
        ' The header insert returns no key, so the new header is found again by emitter, series
        ' and the freshly assigned number; this lookup depends on that triple matching only the
        ' row just inserted.
        cmd_codCabec.CommandText = "select codigo from nfe_cabec where cod_emissor=@pcod_emissor and serie=@pserie and nota=@pnota"
        cmd_codCabec.Parameters.Add("pcod_emissor", SqlDbType.Int)
        cmd_codCabec.Parameters.Add("pserie", SqlDbType.Int)
        cmd_codCabec.Parameters.Add("pnota", SqlDbType.Int)

        ' Only emitter and series are bound now; pnota is filled once the new number is known.
        With dsNota.Tables("nfe_cabec").Rows(0)
            cmd_codCabec.Parameters("pcod_emissor").Value = .Item("cod_emissor")
            cmd_codCabec.Parameters("pserie").Value = .Item("serie")
        End With


        Dim cmd_InsertItem As New SqlClient.SqlCommand
        cmd_InsertItem.Connection = cn_sql
        ' pcod_cabec links each item to the header key found by the lookup, so items can only be
        ' inserted after the header exists and has been located.
        cmd_InsertItem.CommandText = "insert into nfe_itens (cod_cabec,codigoproduto,descricaoproduto,ncm,unidadeproduto,qtd,precobruto,desconto,precoliquido,totalproduto,totalprodutobruto,P_icms_aliquota,P_icms_cst," & _
            "P_icms_valor,P_ipi_aliquota,P_ipi_cst,P_ipi_valor,P_pis_aliquota,P_pis_cst,P_pis_valor,P_cofins_aliquota,P_cofins_cst,P_cofins_valor," & _
            "baseicmsunitario,reducaobase,baseicmstotal,voutras,vl_ibpt,origemproduto,tot_desconto_item) values (@pcod_cabec,@pcodigoproduto,@pdescricaoproduto,@pncm,@punidadeproduto,@pqtd,@pprecobruto,@pdesconto,@pprecoliquido,@ptotalproduto,@ptotalprodutobruto,@pP_icms_aliquota,@pP_icms_cst," & _
            "@pP_icms_valor,@pP_ipi_aliquota,@pP_ipi_cst,@pP_ipi_valor,@pP_pis_aliquota,@pP_pis_cst,@pP_pis_valor,@pP_cofins_aliquota,@pP_cofins_cst,@pP_cofins_valor," & _
            "@pbaseicmsunitario,@preducaobase,@pbaseicmstotal,@pvoutras,@pvl_ibpt,@porigemproduto,@ptot_desconto_item)"
        cmd_InsertItem.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmd_InsertItem.Parameters.Add("pcodigoproduto", SqlDbType.VarChar)
        cmd_InsertItem.Parameters.Add("pdescricaoproduto", SqlDbType.VarChar)
        cmd_InsertItem.Parameters.Add("pncm", SqlDbType.VarChar)
        cmd_InsertItem.Parameters.Add("punidadeproduto", SqlDbType.VarChar)
        cmd_InsertItem.Parameters.Add("pqtd", SqlDbType.Int)
        cmd_InsertItem.Parameters.Add("pprecobruto", SqlDbType.Decimal)
        cmd_InsertItem.Parameters.Add("pdesconto", SqlDbType.Decimal)
        cmd_InsertItem.Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        cmd_InsertItem.Parameters.Add("ptotalproduto", SqlDbType.Decimal)
        cmd_InsertItem.Parameters.Add("ptotalprodutobruto", SqlDbType.Decimal)
        cmd_InsertItem.Parameters.Add("pP_icms_aliquota", SqlDbType.Decimal)
        cmd_InsertItem.Parameters.Add("pP_icms_cst", SqlDbType.VarChar)
        cmd_InsertItem.Parameters.Add("pP_icms_valor", SqlDbType.Decimal)
        cmd_InsertItem.Parameters.Add("pP_ipi_aliquota", SqlDbType.Decimal)
        cmd_InsertItem.Parameters.Add("pP_ipi_cst", SqlDbType.VarChar)
        cmd_InsertItem.Parameters.Add("pP_ipi_valor", SqlDbType.Decimal)
        cmd_InsertItem.Parameters.Add("pP_pis_aliquota", SqlDbType.Decimal)
        cmd_InsertItem.Parameters.Add("pP_pis_cst", SqlDbType.VarChar)
        cmd_InsertItem.Parameters.Add("pP_pis_valor", SqlDbType.Decimal)
        cmd_InsertItem.Parameters.Add("pP_cofins_aliquota", SqlDbType.Decimal)
        cmd_InsertItem.Parameters.Add("pP_cofins_cst", SqlDbType.VarChar)
        cmd_InsertItem.Parameters.Add("pP_cofins_valor", SqlDbType.Decimal)
        cmd_InsertItem.Parameters.Add("pbaseicmsunitario", SqlDbType.Decimal)
        cmd_InsertItem.Parameters.Add("preducaobase", SqlDbType.Decimal)
        cmd_InsertItem.Parameters.Add("pbaseicmstotal", SqlDbType.Decimal)
        cmd_InsertItem.Parameters.Add("pvoutras", SqlDbType.Decimal)
        cmd_InsertItem.Parameters.Add("pvl_ibpt", SqlDbType.Decimal)
        cmd_InsertItem.Parameters.Add("porigemproduto", SqlDbType.Int)
        ' tot_desconto_item has no matching column in the caller's item row; its value is computed
        ' per item in the loop.
        cmd_InsertItem.Parameters.Add("ptot_desconto_item", SqlDbType.Decimal)

        Dim cmd_VerificarStatus As New SqlClient.SqlCommand()
        cmd_VerificarStatus.Connection = cn_sql
        ' Reads three things from the order: its status, which gates billing, whether it is an
        ' inter-store order, and the sale code already attached to it, which replaces a new sale
        ' when the order is inter-store.
        cmd_VerificarStatus.CommandText = "select cod_status,pedidoentrelojas,cod_venda from mp_pedido where codigo=@pcodigo"
        cmd_VerificarStatus.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_VerificarStatus.Parameters("pcodigo").Value = wn_codpedidomp

        Dim cmd_InsertVendaCabec As New SqlClient.SqlCommand
        cmd_InsertVendaCabec.Connection = cn_sql
        ' OUTPUT inserted.codigo makes the insert return the new sale key as a one-column result,
        ' which ExecuteScalar picks up.
        cmd_InsertVendaCabec.CommandText = "insert into venda_cabec (cod_tipo,cod_loja,cod_usuario,cod_vendedor,cod_caixa,pedido,estacao,dtvenda,hrvenda,vldesconto,vlliquido,comissao,bccomissao,cpfcnpj) output inserted.codigo values (@pcod_tipo,@pcod_loja,@pcod_usuario,@pcod_vendedor,@pcod_caixa,@ppedido,@pestacao,@pdtvenda,@phrvenda,@pvldesconto,@pvlliquido,@pcomissao,@pbccomissao,@pcpfcnpj)"
        cmd_InsertVendaCabec.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmd_InsertVendaCabec.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_InsertVendaCabec.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmd_InsertVendaCabec.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        ' pcod_caixa is not taken from the dataset; it receives the cash register found or created
        ' for the sale date.
        cmd_InsertVendaCabec.Parameters.Add("pcod_caixa", SqlDbType.Int)
        cmd_InsertVendaCabec.Parameters.Add("ppedido", SqlDbType.Int)
        cmd_InsertVendaCabec.Parameters.Add("pestacao", SqlDbType.VarChar)
        cmd_InsertVendaCabec.Parameters.Add("pdtvenda", SqlDbType.Date)
        cmd_InsertVendaCabec.Parameters.Add("phrvenda", SqlDbType.Time)
        cmd_InsertVendaCabec.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmd_InsertVendaCabec.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cmd_InsertVendaCabec.Parameters.Add("pcomissao", SqlDbType.Decimal)
        cmd_InsertVendaCabec.Parameters.Add("pbccomissao", SqlDbType.Decimal)
        cmd_InsertVendaCabec.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)

        ' Copies the sale header fields from dsVenda; the register code is bound separately later.
        With dsVenda.Tables("venda_cabec").Rows(0)
            cmd_InsertVendaCabec.Parameters("pcod_tipo").Value = .Item("cod_tipo")
            cmd_InsertVendaCabec.Parameters("pcod_loja").Value = .Item("cod_loja")
            cmd_InsertVendaCabec.Parameters("pcod_usuario").Value = .Item("cod_usuario")
            cmd_InsertVendaCabec.Parameters("pcod_vendedor").Value = .Item("cod_vendedor")
            cmd_InsertVendaCabec.Parameters("ppedido").Value = .Item("pedido")
            cmd_InsertVendaCabec.Parameters("pestacao").Value = .Item("estacao")
            cmd_InsertVendaCabec.Parameters("pdtvenda").Value = .Item("dtvenda")
            cmd_InsertVendaCabec.Parameters("phrvenda").Value = .Item("hrvenda")
            cmd_InsertVendaCabec.Parameters("pvldesconto").Value = .Item("vldesconto")
            cmd_InsertVendaCabec.Parameters("pvlliquido").Value = .Item("vlliquido")
            cmd_InsertVendaCabec.Parameters("pcomissao").Value = .Item("comissao")
            cmd_InsertVendaCabec.Parameters("pbccomissao").Value = .Item("bccomissao")
            cmd_InsertVendaCabec.Parameters("pcpfcnpj").Value = .Item("cpfcnpj")
        End With


        Dim cmd_InsertVendaItem As New SqlClient.SqlCommand
        cmd_InsertVendaItem.Connection = cn_sql
        ' Prepared once and re-run for each sale item with fresh parameter values; pcod_venda
        ' receives the sale key returned by the header insert.
        cmd_InsertVendaItem.CommandText = "insert into venda_item (cod_venda,cod_produto,cod_operacao,qtde,precopadrao,desconto_v,precoliquido,precocusto) values (@pcod_venda,@pcod_produto,@pcod_operacao,@pqtde,@pprecopadrao,@pdesconto_v,@pprecoliquido,@pprecocusto)"
        cmd_InsertVendaItem.Parameters.Add("pcod_venda", SqlDbType.Int)
        cmd_InsertVendaItem.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmd_InsertVendaItem.Parameters.Add("pcod_operacao", SqlDbType.Int)
        cmd_InsertVendaItem.Parameters.Add("pqtde", SqlDbType.Int)
        cmd_InsertVendaItem.Parameters.Add("pprecopadrao", SqlDbType.Decimal)
        cmd_InsertVendaItem.Parameters.Add("pdesconto_v", SqlDbType.Decimal)
        cmd_InsertVendaItem.Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        cmd_InsertVendaItem.Parameters.Add("pprecocusto", SqlDbType.Decimal)

        Dim cmd_InsertVendaFinanceiro As New SqlClient.SqlCommand
        cmd_InsertVendaFinanceiro.Connection = cn_sql
        ' cod_origem and cod_chavevenda both receive the same sale key in the payment loop.
        cmd_InsertVendaFinanceiro.CommandText = "insert into venda_financeiro (cod_origem,cod_pagto,valor,parcelas,cod_tipo,data,cod_loja,cod_chavevenda) values (@pcod_origem,@pcod_pagto,@pvalor,@pparcelas,@pcod_tipo,@pdata,@pcod_loja,@pcod_chavevenda)"
        cmd_InsertVendaFinanceiro.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmd_InsertVendaFinanceiro.Parameters.Add("pcod_pagto", SqlDbType.Int)
        cmd_InsertVendaFinanceiro.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmd_InsertVendaFinanceiro.Parameters.Add("pparcelas", SqlDbType.Int)
        cmd_InsertVendaFinanceiro.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmd_InsertVendaFinanceiro.Parameters.Add("pdata", SqlDbType.Date)
        cmd_InsertVendaFinanceiro.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_InsertVendaFinanceiro.Parameters.Add("pcod_chavevenda", SqlDbType.Int)

        Dim cmd_VerificaCaixa As New SqlClient.SqlCommand
        cmd_VerificaCaixa.Connection = cn_sql
        ' Finds the most recent register (highest codigo) for this store on the sale date; the
        ' same command is run again after a register is created, to fetch the new code.
        cmd_VerificaCaixa.CommandText = "select top 1 codigo from venda_caixa where cod_loja=@pcod_loja and dtabre=@pdtabre order by codigo desc"
        cmd_VerificaCaixa.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_VerificaCaixa.Parameters.Add("pdtabre", SqlDbType.Date)
        cmd_VerificaCaixa.Parameters("pcod_loja").Value = dsVenda.Tables("venda_cabec").Rows(0).Item("cod_loja")
        cmd_VerificaCaixa.Parameters("pdtabre").Value = dsVenda.Tables("venda_cabec").Rows(0).Item("dtvenda")

        ' Fallback register used when none exists for the sale date: status 1, station CX00,
        ' opened and closed on the sale date at 00:00.
        Dim cmd_InsertCaixa As New SqlClient.SqlCommand
        cmd_InsertCaixa.Connection = cn_sql
        cmd_InsertCaixa.CommandText = "insert into venda_caixa (cod_loja,cod_usuario,cod_status,estacao,dtabre,hrabre,dtfecha,hrfecha) values (@pcod_loja,@pcod_usuario,@pcod_status,@pestacao,@pdtabre,@phrabre,@pdtfecha,@phrfecha)"
        cmd_InsertCaixa.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_InsertCaixa.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmd_InsertCaixa.Parameters.Add("pcod_status", SqlDbType.Int)
        cmd_InsertCaixa.Parameters.Add("pestacao", SqlDbType.VarChar)
        cmd_InsertCaixa.Parameters.Add("pdtabre", SqlDbType.Date)
        cmd_InsertCaixa.Parameters.Add("phrabre", SqlDbType.VarChar)
        cmd_InsertCaixa.Parameters.Add("pdtfecha", SqlDbType.Date)
        cmd_InsertCaixa.Parameters.Add("phrfecha", SqlDbType.VarChar)
        cmd_InsertCaixa.Parameters("pcod_loja").Value = dsVenda.Tables("venda_cabec").Rows(0).Item("cod_loja")
        cmd_InsertCaixa.Parameters("pcod_usuario").Value = dsVenda.Tables("venda_cabec").Rows(0).Item("cod_usuario")
        cmd_InsertCaixa.Parameters("pcod_status").Value = 1
        cmd_InsertCaixa.Parameters("pestacao").Value = "CX00"
        cmd_InsertCaixa.Parameters("pdtabre").Value = dsVenda.Tables("venda_cabec").Rows(0).Item("dtvenda")
        cmd_InsertCaixa.Parameters("phrabre").Value = "00:00"
        cmd_InsertCaixa.Parameters("pdtfecha").Value = dsVenda.Tables("venda_cabec").Rows(0).Item("dtvenda")
        cmd_InsertCaixa.Parameters("phrfecha").Value = "00:00"

        Dim cmd_EstoqueVerifica As New SqlClient.SqlCommand
        cmd_EstoqueVerifica.Connection = cn_sql
        ' Looks up the stock row by store and product only; the model code is written on insert
        ' but is not part of this lookup.
        cmd_EstoqueVerifica.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
        cmd_EstoqueVerifica.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_EstoqueVerifica.Parameters.Add("pcod_produto", SqlDbType.Int)

        Dim cmd_EstoqueInsert As New SqlClient.SqlCommand
        cmd_EstoqueInsert.Connection = cn_sql
        ' Used when no stock row exists yet. The row starts at the negated quantity, so stock goes
        ' below zero instead of failing: qtde 3 with no row creates a row holding -3.
        cmd_EstoqueInsert.CommandText = "insert into estoque (cod_loja,cod_produto,cod_modelo,qtde) values (@pcod_loja,@pcod_produto,@pcod_modelo,@pqtde)"
        cmd_EstoqueInsert.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_EstoqueInsert.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmd_EstoqueInsert.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmd_EstoqueInsert.Parameters.Add("pqtde", SqlDbType.Int)

        Dim cmd_EstoqueAlterar As New SqlClient.SqlCommand
        cmd_EstoqueAlterar.Connection = cn_sql
        ' Subtracts in SQL rather than writing a computed value, so the change applies to whatever
        ' the row holds when it runs: stock 10 with 3 sold leaves 7.
        cmd_EstoqueAlterar.CommandText = "update estoque set qtde=qtde-@pqtde where codigo=@pcodigo"
        cmd_EstoqueAlterar.Parameters.Add("pqtde", SqlDbType.Int)
        cmd_EstoqueAlterar.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmd_InsertEstoqueCC As New SqlClient.SqlCommand
        cmd_InsertEstoqueCC.Connection = cn_sql
        ' One ledger entry per sale item, always with type 18, a negative quantity, today's date
        ' and the marketplace order code as the related record.
        cmd_InsertEstoqueCC.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values (@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        cmd_InsertEstoqueCC.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmd_InsertEstoqueCC.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_InsertEstoqueCC.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmd_InsertEstoqueCC.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmd_InsertEstoqueCC.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmd_InsertEstoqueCC.Parameters.Add("pqtde", SqlDbType.Int)
        cmd_InsertEstoqueCC.Parameters.Add("pcod_relacao", SqlDbType.Int)

        Dim cmd_AlterarPedido As New SqlClient.SqlCommand
        cmd_AlterarPedido.Connection = cn_sql
        ' Links the order back to its sale and, for invoiced billing, to the invoice header;
        ' dtfiscal is set to today's date while the command is being built.
        cmd_AlterarPedido.CommandText = "update mp_pedido set cod_venda=@pcod_venda,cod_notavenda=@pcod_notavenda,dtfiscal=@pdtfiscal where codigo=@pcodigo"
        cmd_AlterarPedido.Parameters.Add("pcod_venda", SqlDbType.Int)
        cmd_AlterarPedido.Parameters.Add("pcod_notavenda", SqlDbType.Int)
        cmd_AlterarPedido.Parameters.Add("pdtfiscal", SqlDbType.Date)
        cmd_AlterarPedido.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_AlterarPedido.Parameters("pdtfiscal").Value = Today

        ' n_codcabec and n_codnota stay 0 when no invoice is issued, and those zeros are what the
        ' caller receives in codigo and codigo2.
        Dim tran As SqlClient.SqlTransaction
        Dim n_codcabec As Integer = 0
        Dim n_codvenda As Integer = 0
        Dim n_codcaixa As Integer
        Dim n_codnota As Integer = 0
        Dim n_statuspedido As Integer
        Dim vf_pedidoentrelojas As Boolean = False
        Dim vf_ok As Boolean

        Try
            ' Opening the connection and starting the transaction sit in their own Try, so a
            ' failure here returns a connection message before any command runs.
            abrir_cnSQL(cn_sql)
            tran = cn_sql.BeginTransaction()
            ' Each command is bound to the transaction explicitly, because SqlClient will not
            ' execute a command on a connection with a pending transaction unless its Transaction
            ' property is set.
            cmd_LojaCodNota.Transaction = tran
            cmd_InsertCabec.Transaction = tran
            cmd_LojaAtualiza.Transaction = tran
            cmd_codCabec.Transaction = tran
            cmd_InsertItem.Transaction = tran
            cmd_VerificarStatus.Transaction = tran
            cmd_InsertVendaCabec.Transaction = tran
            cmd_InsertVendaItem.Transaction = tran
            cmd_InsertVendaFinanceiro.Transaction = tran
            cmd_VerificaCaixa.Transaction = tran
            cmd_InsertCaixa.Transaction = tran
            cmd_EstoqueVerifica.Transaction = tran
            cmd_EstoqueInsert.Transaction = tran
            cmd_EstoqueAlterar.Transaction = tran
            cmd_InsertEstoqueCC.Transaction = tran
            cmd_AlterarPedido.Transaction = tran
        Catch ex As Exception
            ' No transaction exists yet to roll back, so this path only closes the connection and
            ' returns the failure row.
            fechar_cn(cn_sql)
            dts.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dts.Rows(0).Item("vf") = False
            dts.Rows(0).Item("codigo") = 0
            dts.Rows(0).Item("codigo2") = 0
            Return dts
        End Try

        ' vf_ok gates all the writes; it turns False only when the order status check rejects the
        ' call.
        vf_ok = True

        Try
            'verificar status do pedido marketplace
            Dim dr As SqlClient.SqlDataReader = cmd_VerificarStatus.ExecuteReader
            ' If the order row is missing, n_statuspedido keeps its default of 0 and the status
            ' check below rejects the call.
            If dr.Read Then
                n_statuspedido = dr.GetInt32(0)
                ' The existing sale code is read only for inter-store orders; for all other orders
                ' n_codvenda is filled by the new sale insert.
                vf_pedidoentrelojas = dr.GetBoolean(1)
                If vf_pedidoentrelojas Then
                    n_codvenda = dr.GetInt32(2)
                End If
            End If
            ' The reader is closed before the next command runs, so the connection is free for it;
            ' every reader below follows the same pattern.
            dr.Close()

            ' Only statuses 6 and 9 allow billing. Any other value, including 0 from a missing
            ' order, sets the rejection message and skips every write, and the transaction is then
            ' committed with nothing changed.
            If n_statuspedido <> 6 And n_statuspedido <> 9 Then
                dts.Rows(0).Item("mensagem") = "Status do pedido Marketplace/Site foi alterado por outro usuário. Emissão de NF-e não pode ser realizada."
                dts.Rows(0).Item("vf") = False
                dts.Rows(0).Item("codigo") = 0
                dts.Rows(0).Item("codigo2") = 0
                vf_ok = False
            End If

            If vf_ok Then
                ' Invoice numbering, for example with last note 1500: n_codnota becomes 1501, the
                ' header is inserted with 1501, the store counter is set to 1501, and the header
                ' key is fetched by emitter, series and 1501.
                If wc_tipofatura = "N" Then 'emissao de nota fiscal
                    ' The locked counter read comes first so the lock on the store row is held
                    ' through the insert and the counter update until commit or rollback.
                    n_codnota = cmd_LojaCodNota.ExecuteScalar()
                    n_codnota += 1
                    cmd_InsertCabec.Parameters("pnota").Value = n_codnota
                    cmd_InsertCabec.ExecuteNonQuery()

                    cmd_LojaAtualiza.Parameters("pultimanota").Value = n_codnota
                    cmd_LojaAtualiza.ExecuteNonQuery()

                    cmd_codCabec.Parameters("pnota").Value = n_codnota
                    ' The header key found here is stamped on every item row and is returned to
                    ' the caller as codigo.
                    n_codcabec = cmd_codCabec.ExecuteScalar()

                    ' An empty nfe_itens table leaves a header with no items; nothing here
                    ' requires at least one item.
                    For c1 As Integer = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                        With dsNota.Tables("nfe_itens").Rows(c1)
                            cmd_InsertItem.Parameters("pcod_cabec").Value = n_codcabec
                            cmd_InsertItem.Parameters("pcodigoproduto").Value = .Item("codigoproduto")
                            cmd_InsertItem.Parameters("pdescricaoproduto").Value = .Item("descricaoproduto")
                            cmd_InsertItem.Parameters("pncm").Value = .Item("ncm")
                            cmd_InsertItem.Parameters("punidadeproduto").Value = .Item("unidadeproduto")
                            cmd_InsertItem.Parameters("pqtd").Value = .Item("qtd")
                            cmd_InsertItem.Parameters("pprecobruto").Value = .Item("precobruto")
                            cmd_InsertItem.Parameters("pdesconto").Value = .Item("desconto")
                            cmd_InsertItem.Parameters("pprecoliquido").Value = .Item("precoliquido")
                            cmd_InsertItem.Parameters("ptotalproduto").Value = .Item("totalproduto")
                            cmd_InsertItem.Parameters("ptotalprodutobruto").Value = .Item("totalprodutobruto")

                            cmd_InsertItem.Parameters("pP_icms_aliquota").Value = .Item("P_icms_aliquota")
                            cmd_InsertItem.Parameters("pP_icms_cst").Value = .Item("P_icms_cst")
                            cmd_InsertItem.Parameters("pP_icms_valor").Value = .Item("P_icms_valor")
                            cmd_InsertItem.Parameters("pP_ipi_aliquota").Value = .Item("P_ipi_aliquota")
                            cmd_InsertItem.Parameters("pP_ipi_cst").Value = .Item("P_ipi_cst")
                            cmd_InsertItem.Parameters("pP_ipi_valor").Value = .Item("P_ipi_valor")
                            cmd_InsertItem.Parameters("pP_pis_aliquota").Value = .Item("P_pis_aliquota")
                            cmd_InsertItem.Parameters("pP_pis_cst").Value = .Item("P_pis_cst")
                            cmd_InsertItem.Parameters("pP_pis_valor").Value = .Item("P_pis_valor")
                            cmd_InsertItem.Parameters("pP_cofins_aliquota").Value = .Item("P_cofins_aliquota")
                            cmd_InsertItem.Parameters("pP_cofins_cst").Value = .Item("P_cofins_cst")
                            cmd_InsertItem.Parameters("pP_cofins_valor").Value = .Item("P_cofins_valor")

                            cmd_InsertItem.Parameters("pbaseicmsunitario").Value = .Item("baseicmsunitario")
                            cmd_InsertItem.Parameters("preducaobase").Value = .Item("reducaobase")
                            cmd_InsertItem.Parameters("pbaseicmstotal").Value = .Item("baseicmstotal")

                            cmd_InsertItem.Parameters("pvoutras").Value = .Item("voutras")
                            cmd_InsertItem.Parameters("pvl_ibpt").Value = .Item("vl_ibpt")
                            cmd_InsertItem.Parameters("porigemproduto").Value = .Item("origemproduto")
                            ' The item discount total is quantity times unit discount, taken from
                            ' the row's qtd and desconto: qtd 2 with desconto 1.50 gives 3.00.
                            cmd_InsertItem.Parameters("ptot_desconto_item").Value = .Item("qtd") * .Item("desconto")

                            cmd_InsertItem.ExecuteNonQuery()

                        End With
                    Next
                End If

                ' Inter-store orders reuse the sale already linked to the order, so the register
                ' lookup and the sale header insert are skipped for them.
                If vf_pedidoentrelojas = False Then
                    n_codcaixa = 0
                    ' n_codcaixa is reset to 0 first, because the lookup may return no row and 0
                    ' is what marks "no register found".
                    dr = cmd_VerificaCaixa.ExecuteReader
                    If dr.Read Then
                        n_codcaixa = dr.GetInt32(0)
                    End If
                    dr.Close()

                    ' When the store has no register for the sale date, one is inserted and the
                    ' same lookup is rerun through ExecuteScalar to obtain its code.
                    If n_codcaixa = 0 Then
                        cmd_InsertCaixa.ExecuteNonQuery()
                        n_codcaixa = cmd_VerificaCaixa.ExecuteScalar()
                    End If

                    ' The register code is bound only at this point because it depends on the
                    ' lookup just made.
                    cmd_InsertVendaCabec.Parameters("pcod_caixa").Value = n_codcaixa
                    ' The new sale code is returned by the insert itself.
                    n_codvenda = cmd_InsertVendaCabec.ExecuteScalar()
                End If

                ' Every sale item reduces stock in the exit store whether or not the order is
                ' inter-store; only the venda_item insert depends on that flag.
                For c1 As Integer = 0 To dsVenda.Tables("venda_item").Rows.Count - 1
                    With dsVenda.Tables("venda_item").Rows(c1)
                        If vf_pedidoentrelojas = False Then
                            cmd_InsertVendaItem.Parameters("pcod_venda").Value = n_codvenda
                            cmd_InsertVendaItem.Parameters("pcod_produto").Value = .Item("cod_produto")
                            cmd_InsertVendaItem.Parameters("pcod_operacao").Value = .Item("cod_operacao")
                            cmd_InsertVendaItem.Parameters("pqtde").Value = .Item("qtde")
                            cmd_InsertVendaItem.Parameters("pprecopadrao").Value = .Item("precopadrao")
                            cmd_InsertVendaItem.Parameters("pdesconto_v").Value = .Item("desconto_v")
                            cmd_InsertVendaItem.Parameters("pprecoliquido").Value = .Item("precoliquido")
                            cmd_InsertVendaItem.Parameters("pprecocusto").Value = .Item("precocusto")
                            cmd_InsertVendaItem.ExecuteNonQuery()
                        End If

                        'alterar estoque
                        Dim n_codestoque As Integer = 0
                        ' Stock is taken from wn_codlojasaidaestoque, which can differ from the
                        ' store recorded in the sale header.
                        cmd_EstoqueVerifica.Parameters("pcod_loja").Value = wn_codlojasaidaestoque
                        cmd_EstoqueVerifica.Parameters("pcod_produto").Value = .Item("cod_produto")
                        dr = cmd_EstoqueVerifica.ExecuteReader
                        If dr.Read Then
                            n_codestoque = dr.GetInt32(0)
                        End If
                        dr.Close()

                        ' A code of 0 means the lookup found no stock row, since n_codestoque
                        ' keeps its initial value when the reader returns nothing.
                        If n_codestoque = 0 Then
                            cmd_EstoqueInsert.Parameters("pcod_loja").Value = wn_codlojasaidaestoque
                            cmd_EstoqueInsert.Parameters("pcod_produto").Value = .Item("cod_produto")
                            cmd_EstoqueInsert.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                            cmd_EstoqueInsert.Parameters("pqtde").Value = .Item("qtde") * -1
                            cmd_EstoqueInsert.ExecuteNonQuery()
                        Else
                            cmd_EstoqueAlterar.Parameters("pqtde").Value = .Item("qtde")
                            cmd_EstoqueAlterar.Parameters("pcodigo").Value = n_codestoque
                            cmd_EstoqueAlterar.ExecuteNonQuery()
                        End If

                        ' The movement date is today's date, not the sale date from dsVenda.
                        cmd_InsertEstoqueCC.Parameters("pdtmovimento").Value = Today
                        cmd_InsertEstoqueCC.Parameters("pcod_loja").Value = wn_codlojasaidaestoque
                        cmd_InsertEstoqueCC.Parameters("pcod_produto").Value = .Item("cod_produto")
                        cmd_InsertEstoqueCC.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                        cmd_InsertEstoqueCC.Parameters("pcod_tipo").Value = 18
                        ' The ledger quantity is negated to record an outflow, matching the stock
                        ' decrement above: qtde 3 is logged as -3.
                        cmd_InsertEstoqueCC.Parameters("pqtde").Value = .Item("qtde") * -1
                        cmd_InsertEstoqueCC.Parameters("pcod_relacao").Value = wn_codpedidomp
                        cmd_InsertEstoqueCC.ExecuteNonQuery()

                    End With
                Next

                ' Payment rows are written only for a sale created in this call; inter-store
                ' orders keep their existing sale without new payments.
                If vf_pedidoentrelojas = False Then
                    For c1 As Integer = 0 To dsVenda.Tables("venda_financeiro").Rows.Count - 1
                        With dsVenda.Tables("venda_financeiro").Rows(c1)
                            cmd_InsertVendaFinanceiro.Parameters("pcod_origem").Value = n_codvenda
                            cmd_InsertVendaFinanceiro.Parameters("pcod_pagto").Value = .Item("cod_pagto")
                            cmd_InsertVendaFinanceiro.Parameters("pvalor").Value = .Item("valor")
                            cmd_InsertVendaFinanceiro.Parameters("pparcelas").Value = .Item("parcelas")
                            cmd_InsertVendaFinanceiro.Parameters("pcod_tipo").Value = .Item("cod_tipo")
                            cmd_InsertVendaFinanceiro.Parameters("pdata").Value = .Item("data")
                            cmd_InsertVendaFinanceiro.Parameters("pcod_loja").Value = .Item("cod_loja")
                            cmd_InsertVendaFinanceiro.Parameters("pcod_chavevenda").Value = n_codvenda
                            cmd_InsertVendaFinanceiro.ExecuteNonQuery()
                        End With
                    Next
                End If

                ' n_codvenda holds either the new sale key or, for inter-store orders, the key
                ' read from the order.
                cmd_AlterarPedido.Parameters("pcod_venda").Value = n_codvenda
                ' Without an invoice, cod_notavenda is written as NULL rather than 0.
                If wc_tipofatura = "N" Then
                    cmd_AlterarPedido.Parameters("pcod_notavenda").Value = n_codcabec
                Else
                    cmd_AlterarPedido.Parameters("pcod_notavenda").Value = DBNull.Value
                End If
                cmd_AlterarPedido.Parameters("pcodigo").Value = wn_codpedidomp
                cmd_AlterarPedido.ExecuteNonQuery()

                ' Success row: codigo is the invoice header key and codigo2 the invoice number,
                ' and both are 0 when the billing type is not N.
                dts.Rows(0).Item("mensagem") = ""
                dts.Rows(0).Item("vf") = True
                dts.Rows(0).Item("codigo") = n_codcabec
                dts.Rows(0).Item("codigo2") = n_codnota

            End If

            ' Commit runs on both the success path and the rejected-status path; in the rejected
            ' case no write was made.
            tran.Commit()
            fechar_cn(cn_sql)

        Catch ex As Exception
            ' Any exception after the transaction started undoes every insert and update made so
            ' far, including the note counter, so the number taken is not consumed.
            Try
                tran.Rollback()
                fechar_cn(cn_sql)

                ' The user-facing message is built by mensagem_erro_comum from the registry key
                ' and the exception text.
                dts.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dts.Rows(0).Item("vf") = False
                dts.Rows(0).Item("codigo") = 0
                dts.Rows(0).Item("codigo2") = 0

            Catch ex2 As Exception
                ' Reached when the rollback, the close or the message build itself throws; the
                ' caller then gets a generic communication message and zeroed codes.
                fechar_cn(cn_sql)
                dts.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dts.Rows(0).Item("vf") = False
                dts.Rows(0).Item("codigo") = 0
                dts.Rows(0).Item("codigo2") = 0
            End Try
        End Try

        ' The same one-row table is returned on every path; vf tells whether codigo and codigo2
        ' hold real values.
        Return dts

    End Function

End Module
