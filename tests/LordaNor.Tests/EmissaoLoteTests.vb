' Pedidos Marketplace - Loja › Emissão em Lote: an order taken in as the orders screen saves it, at its store and
' checked (status 6), is issued by the batch screen from the ribbon, against the SQL Server and NF-e stand-ins.
Imports System.Windows.Forms
Imports LordaNor

Public Class EmissaoLoteTests
    Inherits TesteRibbon

    ''' <summary>
    ''' Returns the highest codigo of the named table, which the callers take as the row just
    ''' inserted. The table name goes straight into the SQL.
    ''' </summary>
    Private Function ultimo(wc_tabela As String) As Integer
        Return consulta("select max(codigo) as codigo from " & wc_tabela).Rows(0)("codigo")
    End Function

    ' Two units at 20,00 with 4,00 off, no full account, as the orders screen hands the hub's order to the intake.
    Private Function pedido_gravado(wn_canal As Integer, wc_sku As String) As Integer
        ' Parent columns added by name only are String. Values are bound by position below, so
        ' they must follow this list's order. vlsubtotal 40 is 2 × 20, and vltotal 36 is 40 − 4.
        Dim tbPai As New DataTable("pai")
        For Each wc_campo As String In ("idplugg,original_id,dtcompra,cod_canal,conta_canal,cod_status,vlsubtotal,vlfrete,vldesconto,vloutras,vltotal,fcpf,fnome,fendereco,fnumero,fcomplemento,fbairro,fcidade,festado,fcep,fddd,ffone," &
                                        "enome,eendereco,enumero,ecomplemento,ebairro,ecidade,eestado,ecep,eddd,efone,cod_contafull,vlapurarcomissao,vlapurarfrete,vlapurartaxaitem,descrtipoentrega,cnpj,ie,tipofatura").Split(","c)
            tbPai.Columns.Add(wc_campo)
        Next
        ' idplugg is the sku and original_id is "MKT-" plus the sku, so each order's identifiers
        ' follow the sku the caller makes unique. cod_status starts at 1.
        tbPai.Rows.Add(wc_sku, "MKT-" & wc_sku, Today, wn_canal, "", 1, 40, 0, 4, 0, 36, "123.456.789-09", "CLIENTE LOTE", "RUA A", "10", "", "CENTRO", "CAMPINAS", "SP", "13010-000", "19", "33330000",
                       "CLIENTE LOTE", "RUA A", "10", "", "CENTRO", "CAMPINAS", "SP", "13010-000", "19", "33330000", 0, 0, 0, 0, "Normal", "", "")
        Dim tbFilho As New DataTable("filho")
        ' Unlike the parent's columns, qtd and preco are typed as Integer and Single.
        tbFilho.Columns.Add("sku") : tbFilho.Columns.Add("descricao") : tbFilho.Columns.Add("qtd", GetType(Integer)) : tbFilho.Columns.Add("preco", GetType(Single))
        tbFilho.Rows.Add(wc_sku, "CAMISA LOTE", 2, 20.0F)
        ' The intake returns a table whose first row holds the saved order's codigo.
        Return WebServiceLocal.frmMP_GravarPedido(1, tbPai, tbFilho, 1, False).Rows(0)("codigo")
    End Function

    ' The batch's checks (MP_AutoConsistenciasIniciaisNota) pass on the seller, parameters, issuer, CFOPs and note tables
    ' that frmMP_CarregarEmissaoNFE gives, the order's vloutras and the channel's bloqueiofatura, which Canais de Venda
    ' does not write. The sale note is authorized with the order's figures.
    <Fact>
    Public Sub Pedido_conferido_emitido_em_lote()
        ' Points the homologation web service at the local host, on the port in LN_SERVICOS_PORTA
        ' or 8090 when that is unset.
        Environment.SetEnvironmentVariable("LN_WEBHOMOLOGACAO_URL", "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOS_PORTA"), "8090") & "/invoicy/homologacao")
        ' Store 1 has last note 1200, so the note issued is asserted below as 1201.
        consulta("update loja set ativo=1, emitenfemp=1, serie=1, ultimanota=1200, cod_regime=3, estado='SP', razaonfe='LOJA UM LTDA', ie='ISENTO', cnpj='11.222.333/0001-81', cidadeibge=3509502, cidade='CAMPINAS', logradouro='RUA B', numero='1', bairro='CENTRO', cep='13010-000' where codigo=1")
        ' The existing 5102 is deleted first so the insert with known rates does not collide with
        ' it.
        consulta("delete from nfe_cfop where codigo=5102")
        ' The CFOP as its screen saves a new one (its defaults), with the normal regime's rates.
        consulta("insert into nfe_cfop (codigo, descricao, natureza, entrada, devolucao, cupomvinculado, reduzpiscofins, finnfe, icmszero, ibptnormal, ibptsimples, ibptsub, " &
                 "optbasenormalicms, optbasenormalipi, optbasenormalpis, optbasenormalcofins, optbasesimplesicms, optbasesimplesipi, optbasesimplespis, optbasesimplescofins, optbasesubicms, optbasesubipi, optbasesubpis, optbasesubcofins, " &
                 "opticmstabelanormal, opticmstabelasimples, exibir_ibscbs, exibir_cstreforma, ibscbs_cst, ibscbs_classtrib, aliquotaibs, aliquotacbs, n_icms_aliquota, n_icms_cst, n_ipi_aliquota, n_ipi_cst, n_pis_aliquota, n_pis_cst, n_cofins_aliquota, n_cofins_cst) " &
                 "values (5102, 'VENDA', 'VENDA DE MERCADORIA', 0, 0, 0, 0, 1, 1, 0, 0, 0, 1, 1, 1, 1, 2, 2, 2, 2, 1, 2, 2, 2, 2, 1, 1, 1, '000', '000001', 0.1, 0.9, 18, '00', 0, '', 1.65, '01', 7.6, '01')")
        consulta("insert into venda_pagto (descricao) values ('MARKETPLACE')")
        ' 5102 goes into all four sale CFOP columns, so the note gets 5102 whichever one applies.
        ' The payment form is the one just inserted.
        consulta("update mp_parametros set cfopdentro=5102, cfopdentrost=5102, cfopfora=5102, cfopforast=5102, cod_lojavirtual=1, tipoitemnfe='', cod_formapagto=" & ultimo("venda_pagto"))
        consulta("insert into vendedor (ativo, cod_loja, comissao, descricao) values (1, 1, 2, 'VEND LOTE')")
        ' Gives the next free channel code, or 1 on an empty table through isnull.
        Dim wn_canal As Integer = consulta("select isnull(max(codigo),0)+1 as c from mp_canal").Rows(0)("c")
        consulta("insert into mp_canal (codigo, descricao, descricaomp, cod_vendedor) values (" & wn_canal & ", 'CANAL LOTE', 'canallote', " & ultimo("vendedor") & ")")
        ' The time of day to the millisecond gives a rerun on the same database a new sku, and
        ' with it a new order.
        Dim wc_sku As String = "LT" & Format(Now, "HHmmssfff")
        consulta("insert into modelo (descricao, ncm, cod_regimeentrada, tributos_aproximados) values ('MODELO LOTE', '61091000', 1, 10)")
        consulta("insert into modelo_cor (cod_modelo, cor_aux) values (" & ultimo("modelo") & ", 'AZUL')")
        consulta("insert into produto (cod_modelocor, codbarras) values (" & ultimo("modelo_cor") & ", '" & wc_sku & "')")

        Dim wn_pedido As Integer = pedido_gravado(wn_canal, wc_sku)
        ' Its town's IBGE code confirmed (Corrigir Dados), sent to store 1 (Gerenciar), accepted and checked there.
        consulta("update mp_pedido set fibge=3509502, cod_status=6, cod_loja=1, cod_lojaacao=1, cod_lojadestino=1, conferidoloja=1 where codigo=" & wn_pedido)

        Dim wc_resultado As String = ""
        ' The handler checks each form it gets. On the stores' orders screen it opens batch
        ' issuance, and on the batch screen it issues.
        pela_ribbon("BarButtonItem224", Sub(f)
                                            If TypeOf f Is frmMP_PedidosLoja Then
                                                CType(f, frmMP_PedidosLoja).cmdEmissaoLote.PerformClick()
                                            ElseIf TypeOf f Is frmMP_AutoEmissaoNFELote Then
                                                Dim frm = CType(f, frmMP_AutoEmissaoNFELote)
                                                Dim tb = CType(frm.MppedidoBindingSource.DataSource, DataTable)
                                                For Each rw As DataRow In tb.Rows
                                                    ' The second = is a comparison, so emitir is True
                                                    ' only on this order's row and False on every other
                                                    ' row listed.
                                                    rw("emitir") = CInt(rw("codigo")) = wn_pedido
                                                Next
                                                frm.cmdEmissaoLote.PerformClick()
                                                ' After the click, the row's mensagem holds the
                                                ' batch's result for this order.
                                                wc_resultado = tb.Select("codigo=" & wn_pedido)(0)("mensagem")
                                            End If
                                        End Sub)
        ' On failure it shows the batch result and every message collected.
        Assert.True(wc_resultado = "NF-e Emitida com Sucesso.", wc_resultado & " | " & String.Join(" | ", wl_mensagens))
        ' Rows(0) throws if no note points at the order through cod_pedidomp.
        Dim cab As DataRow = consulta("select * from nfe_cabec where cod_pedidomp=" & wn_pedido).Rows(0)
        Assert.Equal(3, CInt(cab("cod_status")))
        Assert.Equal(44, cab("chaveacesso").ToString.Length)
        Assert.Equal(1201, CInt(cab("nota")))
        Assert.Equal(5102, CInt(cab("cod_cfop")))
        ' Products 40 = 2 × 20, discount 4, total 36. ICMS at the CFOP's 18 % of 36 is 6.48.
        Assert.Equal({40D, 4D, 36D, 6.48D}, {CDec(cab("tot_produtos")), CDec(cab("tot_desconto")), CDec(cab("tot_nota")), CDec(cab("tot_icms"))})
        Dim item As DataRow = consulta("select * from nfe_itens where cod_cabec=" & cab("codigo")).Rows(0)
        ' precoliquido 18 = (40 − 4) / 2, which spreads the discount over the two units.
        Assert.Equal({2D, 18D, 36D}, {CDec(item("qtd")), CDec(item("precoliquido")), CDec(item("totalproduto"))})
        ' The order must point back at the issued note through cod_notavenda.
        Assert.Equal(CInt(cab("codigo")), CInt(consulta("select cod_notavenda from mp_pedido where codigo=" & wn_pedido).Rows(0)(0)))
    End Sub

    ' An order without full account (the orders screen sends cod_contafull 0, saved as NULL): Corrigir Dados checks its
    ' data, refuses IBGE code 0 and leaves the order at status 1.
    <Fact>
    Public Sub Pedido_sem_conta_full_tem_os_dados_conferidos()
        ' Only the virtual store is set, and the channel below has no seller.
        consulta("update mp_parametros set cod_lojavirtual=1")
        Dim wn_canal As Integer = consulta("select isnull(max(codigo),0)+1 as c from mp_canal").Rows(0)("c")
        consulta("insert into mp_canal (codigo, descricao, descricaomp) values (" & wn_canal & ", 'CANAL FULL', 'canalfull')")
        Dim wn_pedido As Integer = pedido_gravado(wn_canal, "FL" & Format(Now, "HHmmssfff"))
        Dim frm = LordaNor.My.MyProject.Forms.frmMP_Pedidos
        ' Makes sure Confirma is pressed once, however many ticks see the dialog.
        Dim wl_confirmado As Boolean = False
        Using tm As New Timer With {.Interval = 100}
            ' Confirma with the IBGE code as the order came (0), then the dialog is closed.
            AddHandler tm.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If TypeOf f Is frmMensagem Then
                                            wl_mensagens.Add(wc_mensagem_corpo)
                                            CType(f, frmMensagem).cmdOk.PerformClick()
                                        ElseIf TypeOf f Is frmMP_PedidoValidarDados AndAlso f.Visible AndAlso Not wl_confirmado Then
                                            wl_confirmado = True
                                            ' Queued with BeginInvoke so the click runs after the
                                            ' tick handler, and the dialog is disposed if the
                                            ' click left it open.
                                            f.BeginInvoke(New Action(Sub()
                                                                         CType(f, frmMP_PedidoValidarDados).cmdConfirma.PerformClick()
                                                                         If Not f.IsDisposed Then f.Dispose()
                                                                     End Sub))
                                        End If
                                    Next
                                End Sub
            tm.Start()
            frm.Show()
            ' Loads the list in which the order is looked up next.
            frm.cmdAguardandoRetaguarda.PerformClick()
            ' Select(...)(0) throws when the order is not in the list.
            Dim rw As DataRow = frm.dsPedido.Tables("mp_pedido").Select("codigo=" & wn_pedido)(0)
            ' GetRowHandle turns the row's index in the table into its grid handle, which can
            ' differ from the index when the grid sorts or filters.
            frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.dsPedido.Tables("mp_pedido").Rows.IndexOf(rw))
            ' Corrigir Dados opens frmMP_PedidoValidarDados, which the timer confirms. Its refusal
            ' reaches the list as a message.
            frm.cmdCorrigirDados.PerformClick()
            frm.Dispose()
        End Using
        ' Comparing with the joined list means the refusal must be the only message shown.
        Assert.Equal("Código da Cidade do IBGE inválido.", String.Join(" | ", wl_mensagens))
        Dim tb As DataTable = consulta("select cod_status, cod_contafull from mp_pedido where codigo=" & wn_pedido)
        Assert.Equal(1, CInt(tb.Rows(0)("cod_status")))
        Assert.True(IsDBNull(tb.Rows(0)("cod_contafull")))
    End Sub

End Class
