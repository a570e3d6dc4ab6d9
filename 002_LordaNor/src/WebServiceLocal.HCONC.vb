Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' Saves the reconciliation of a received XML (repositorio_nfe wn_codigo) with purchase orders: one receipt
    ''' per order carrying the invoice and its access key, the items received into the store's stock
    ''' (tbItens: codigo of pedcompra_item, cod_pedcompra, cod_produto, cod_modelo, recebido, precocusto,
    ''' precovenda), the order items marked conciliadoxml and the XML set to status 2 (CONCILIADO).
    ''' </summary>
    Public Function frmNFE_SalvarConciliacaoXML(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_codloja As Integer, ByVal wn_chavefornecedor As Integer, ByVal wn_usuario As Integer, ByVal tbItens As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           If wsb_exec(cm, "update repositorio_nfe set cod_status=2,cod_lojaconcilia=@pcod_loja,cod_chavefornecedorendereco=@pchave where codigo=@pcodigo and cod_status=1", "pcod_loja", wn_codloja, "pchave", wn_chavefornecedor, "pcodigo", wn_codigo) = 0 Then
                                               Throw New Exception("XML já conciliado ou não está PENDENTE.")
                                           End If
                                           Dim wl_pedidos As New List(Of Integer)
                                           For Each dr As DataRow In tbItens.Rows
                                               If Not wl_pedidos.Contains(dr("cod_pedcompra")) Then wl_pedidos.Add(dr("cod_pedcompra"))
                                           Next
                                           For Each wn_pedido As Integer In wl_pedidos
                                               Dim wn_qtd As Integer = 0
                                               For Each dr As DataRow In tbItens.Select("cod_pedcompra=" & wn_pedido)
                                                   wn_qtd += dr("recebido")
                                               Next
                                               wsb_exec(cm, "insert into pedcompra_recebecabec (cod_pedcompra,cod_loja,data,usuario,numeronf,serienf,valornf,emissaonf,chaveacessonfe,chavecnpjfornecedor,qtdrecebida) select @pcod_pedcompra,@pcod_loja,@pdata,@pusuario,numeronf,serienf,valornf,emissaonf,chaveacessonfe,@pchave,@pqtd from repositorio_nfe where codigo=@pcodigo",
                                                        "pcod_pedcompra", wn_pedido, "pcod_loja", wn_codloja, "pdata", Today, "pusuario", wn_usuario, "pchave", wn_chavefornecedor, "pqtd", wn_qtd, "pcodigo", wn_codigo)
                                               Dim wn_cabec As Integer = wsb_escalar(cm, "select max(codigo) from pedcompra_recebecabec where cod_pedcompra=@pcod_pedcompra", "pcod_pedcompra", wn_pedido)
                                               For Each dr As DataRow In tbItens.Select("cod_pedcompra=" & wn_pedido)
                                                   wsb_exec(cm, "update pedcompra_item set recebido=isnull(recebido,0)+@precebido,saldo=isnull(saldo,0)-@precebido,conciliadoxml=1 where codigo=@pcodigo", "precebido", CInt(dr("recebido")), "pcodigo", CInt(dr("codigo")))
                                                   wsb_exec(cm, "insert into pedcompra_recebeitens (cod_recebecabec,cod_produto,recebido,precocusto,precovenda) values (@pcod_recebecabec,@pcod_produto,@precebido,@pprecocusto,@pprecovenda)",
                                                            "pcod_recebecabec", wn_cabec, "pcod_produto", CInt(dr("cod_produto")), "precebido", CInt(dr("recebido")), "pprecocusto", dr("precocusto"), "pprecovenda", dr("precovenda"))
                                                   wsb_entrada_estoque(cm, wn_codloja, CInt(dr("cod_produto")), CInt(dr("cod_modelo")), CInt(dr("recebido")), Today, wn_cabec)
                                               Next
                                               wsb_totaliza_pedcompra(cm, wn_pedido)
                                           Next
                                           rr("codigo") = wn_codigo
                                       End Sub)
    End Function

End Module
