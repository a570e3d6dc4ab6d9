' Marketplace orders and stock between the program and the hub stand-in: the billing type of a synced order, the
' note's report to the hub on the order's shipment, and Atualização Geral de Estoque's queue sent to the hub.
Imports LordaNor

Public Class MarketplaceFaturaEstoqueTests
    Inherits TesteRibbon

    Public Sub New()
        VariaveisPublicas.stMarketPlace.clienteid = "cliente" : VariaveisPublicas.stMarketPlace.clientsecret = "segredo"
        VariaveisPublicas.stMarketPlace.apiuser = "usuario" : VariaveisPublicas.stMarketPlace.apisecret = "senha"
        Assert.True(rotinas_plugg.autenticar_pluggto(True, False), "no answer from the marketplace stand-in")
        If consulta("select codigo from mp_canal where codigo=71").Rows.Count = 0 Then
            consulta("insert into mp_canal (codigo, descricao, descricaomp, nometabelasku) values (71, 'CANAL TESTE', 'canalteste', '')")
        End If
    End Sub

    ' Sincronizar saves the orders with their billing type (tipofatura): N for a normal
    ' delivery, D for a delivery type named in Tipos de Entrega para uso de Declaração de Conteúdo.
    <Fact>
    Public Sub Pedidos_sincronizados_com_o_tipo_de_fatura()
        consulta("update mp_parametros set cod_lojavirtual=1, campo_originalid=1, mp_avancado=0, skuantigo=0, consistenciapedidovenda=0")
        consulta("insert into mp_tipoentregadeclaracao (cod_canal, descricao) values (71, 'Declaracao')")
        Dim wc_nome As String = "FATURA" & Format(Now, "HHmmssfff")
        For Each wc_entrega As String In {"Normal", "Declaracao"}
            Dim wc_pessoa As String = ""
            For Each wc_lado As String In {"payer", "receiver"}
                wc_pessoa &= ",'" & wc_lado & "_name':'" & wc_nome & "','" & wc_lado & "_lastname':'" & wc_entrega & "','" & wc_lado & "_address':'RUA B','" & wc_lado & "_address_number':'5'," &
                    "'" & wc_lado & "_neighborhood':'CENTRO','" & wc_lado & "_city':'SANTOS','" & wc_lado & "_state':'SP','" & wc_lado & "_zipcode':'11010000'"
            Next
            hub("/orders", "POST", "{'channel':'canalteste','channel_account':'CONTA','original_id':'MKT-" & wc_nome & wc_entrega & "','status':'approved','total':'40.00','total_paid':'40.00','subtotal':'40.00'," &
                "'shipping':'0','payer_cpf':'12345678909','delivery_type':'" & wc_entrega & "'" & wc_pessoa & ",'shipments':[{'shipping_company':'CORREIOS'}],'items':[{'sku':'SKU-FAT','name':'BERMUDA','quantity':'1','price':'40.00'}]}")
        Next
        Using tm As New Windows.Forms.Timer With {.Interval = 100}, frm As New frmMP_Pedidos
            AddHandler tm.Tick, Sub()
                                    For Each f As Windows.Forms.Form In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form).ToList()
                                        If TypeOf f Is frmConfirma Then CType(f, frmConfirma).cmdSim.PerformClick()
                                        If TypeOf f Is frmMensagem Then wl_mensagens.Add(wc_mensagem_corpo) : CType(f, frmMensagem).cmdOk.PerformClick()
                                    Next
                                End Sub
            tm.Start()
            frm.Show()
            frm.cmdSincronizar.PerformClick()
        End Using
        Dim tb As DataTable = consulta("select fnome, tipofatura from mp_pedido where fnome like '" & wc_nome & "%' order by fnome")
        Assert.Equal({wc_nome & " DECLARACAO:D", wc_nome & " NORMAL:N"}, tb.Rows.Cast(Of DataRow).Select(Function(r) r("fnome") & ":" & r("tipofatura").ToString))
    End Sub

    ' The note's report reads the shipment's id after label_info and cfops in the hub's order: an order whose channel
    ' posted its shipment with neither is reported all the same (the hub's order invoiced, the hub's name of 14 that
    ' mp_statuspedido.statusplugg gives, and the order at 14).
    <Fact>
    Public Sub Nota_informada_no_envio_do_pedido()
        Dim wc_id As String = CStr(hub("/orders", "POST", "{'channel':'canalteste','status':'approved','total':'30.00','shipments':[{'shipping_company':'CORREIOS','shipping_method':'PAC'}]}")("Order")("id"))
        consulta("insert into mp_pedido (idplugg, cod_canal, cod_status, vlsubtotal, vltotal, dtcompra) values ('" & wc_id & "', 71, 12, 30, 30, '" & Format(Today, "yyyy-MM-dd") & "')")
        Dim wn_pedido As Integer = consulta("select codigo from mp_pedido where idplugg='" & wc_id & "'").Rows(0)(0)
        consulta("insert into nfe_cabec (cod_pedidomp, chaveacesso, nota, serie, dtemissao, cod_cfop) values (" & wn_pedido & ", '35260111222333000181550010000001241000001235', 124, 1, '" & Format(Today, "yyyy-MM-dd") & "', 5102)")
        Dim wl_avancado As Boolean = VariaveisPublicas.stMarketPlace.marketplaceavancado
        VariaveisPublicas.stMarketPlace.marketplaceavancado = True
        Try
            automatizacao_status.automatizar_pedidos_markeplace(wn_pedido, False, "N")
        Finally
            VariaveisPublicas.stMarketPlace.marketplaceavancado = wl_avancado
        End Try
        Dim pedido = hub("/orders/" & wc_id)("result")(0)("Order")
        Assert.Equal({"invoiced", "35260111222333000181550010000001241000001235"}, {CStr(pedido("status")), CStr(pedido("shipments")(0)("nfe_key"))})
        Assert.Equal(14, CInt(consulta("select cod_status from mp_pedido where codigo=" & wn_pedido).Rows(0)(0)))
    End Sub

    ' Atualização Geral de Estoque queues the listed products and the stock timer's run sends each one's stock (its
    ' stores that use marketplace stock) less Parâmetros Marketplace's standard margin, never below 0, to its sku on the
    ' hub, emptying the queue: with a margin of 3, stock 5 goes as 2 and stock 2 as 0 (nothing was sent before, then
    ' the whole stock).
    <Fact>
    Public Sub Atualizacao_geral_envia_o_estoque_ao_hub()
        Dim wc_sku As String = "EG" & Format(Now, "HHmmssfff")
        consulta("update mp_parametros set sincro_estoque_ativo=1, programa_atualizacao=null, skuantigo=0, margempadrao=3")
        consulta("update loja set usaestoquemp=1 where codigo=1")
        Dim wn_cor As Integer = modelo_anunciado(wc_sku, 5, 2)
        For Each wn_qtde As Integer In {5, 2}
            hub("/skus/" & wc_sku & wn_qtde, "PUT", "{'name':'MODELO ESTOQUE GERAL AZUL','quantity':9}")
        Next
        Try
            pela_ribbon("BarButtonItem155", Sub(f)
                                                Dim frm = CType(f, frmMP_AutoAtualizarEstoque)
                                                frm.chkCiente.Checked = True
                                                frm.cmdConfirma.PerformClick()
                                            End Sub)
            Assert.True(CInt(consulta("select count(*) from mp_autofilaestoque").Rows(0)(0)) > 0, String.Join(" | ", wl_mensagens))
            automatizacao_estoque.processar_atualizar_estoque_marketplace()
        Finally
            consulta("update mp_parametros set margempadrao=0")
        End Try
        Assert.Equal({2, 0}, {CInt(hub("/skus/" & wc_sku & "5")("Product")("quantity")), CInt(hub("/skus/" & wc_sku & "2")("Product")("quantity"))})
        Assert.Equal(0, CInt(consulta("select count(*) from mp_autofilaestoque inner join produto on mp_autofilaestoque.cod_produto=produto.codigo where produto.cod_modelocor=" & wn_cor).Rows(0)(0)))
    End Sub

End Class
