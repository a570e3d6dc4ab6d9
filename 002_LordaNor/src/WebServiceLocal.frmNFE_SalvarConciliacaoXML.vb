Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' Saves the reconciliation of a received XML (repositorio_nfe wn_codigo) with purchase orders: one receipt
    ''' per order carrying the invoice and its access key, the items received into the store's stock
    ''' (tbItens: codigo of pedcompra_item, cod_pedcompra, cod_produto, cod_modelo, recebido, precocusto,
    ''' precovenda), the colours' prices and last receipt date as the order receiving sets them, the order items
    ''' received in full marked conciliadoxml (a balance left stays open to the next note) and the XML set to status 2 (CONCILIADO).
    ''' With wl_lancarpagar the note's bill (obs wc_obs) and its duplicates go to accounts payable.
    ''' </summary>
    Public Function frmNFE_SalvarConciliacaoXML(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_codloja As Integer, ByVal wn_chavefornecedor As Integer, ByVal wn_usuario As Integer, ByVal tbItens As DataTable, ByVal wl_lancarpagar As Boolean, ByVal wc_obs As String) As DataTable
        ' tbCabecalho and tbTitulos stay Nothing unless the callback reaches the wl_lancarpagar
        ' block; they are read only after wsb_gravar returns, and only when wl_lancarpagar is set
        ' and vf is True.
        Dim tbCabecalho As DataTable = Nothing, tbTitulos As DataTable = Nothing
        ' Holds each reconciled order id once, in the order first seen. It feeds the single-order
        ' header case and is passed on with the payables entry.
        Dim tbPedido As New DataTable("pedido")
        tbPedido.Columns.Add("cod_pedido", GetType(Integer))
        ' The whole reconciliation runs inside this callback. cm carries every statement, and rr
        ' is the result row whose codigo is set at the end.
        Dim tbRetorno As DataTable = wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' The update matches only a row still at cod_status 1.
                                           ' When wsb_exec returns 0, as on a second call for the
                                           ' same XML, the exception stops the save before any
                                           ' receipt is written.
                                           If wsb_exec(cm, "update repositorio_nfe set cod_status=2,cod_lojaconcilia=@pcod_loja,cod_chavefornecedorendereco=@pchave where codigo=@pcodigo and cod_status=1", "pcod_loja", wn_codloja, "pchave", wn_chavefornecedor, "pcodigo", wn_codigo) = 0 Then
                                               Throw New Exception("XML já conciliado ou não está PENDENTE.")
                                           End If
                                           ' Builds the distinct order list. For example, item
                                           ' rows for orders 5, 7, 5 give the list 5, 7.
                                           Dim wl_pedidos As New List(Of Integer)
                                           For Each dr As DataRow In tbItens.Rows
                                               If Not wl_pedidos.Contains(dr("cod_pedcompra")) Then wl_pedidos.Add(dr("cod_pedcompra"))
                                           Next
                                           For Each wn_pedido As Integer In wl_pedidos
                                               ' Sums recebido over the order's rows. Rows of 4 and
                                               ' 6 give 10, which is stored as the receipt's
                                               ' qtdrecebida.
                                               Dim wn_qtd As Integer = 0
                                               For Each dr As DataRow In tbItens.Select("cod_pedcompra=" & wn_pedido)
                                                   wn_qtd += dr("recebido")
                                               Next
                                               ' The insert-select copies the invoice number,
                                               ' series, value, dates and access key from the XML
                                               ' row. It returns the new receipt header id, which
                                               ' every item insert and stock entry below is tied
                                               ' to.
                                               Dim wn_cabec As Integer = wsb_escalar(cm, "insert into pedcompra_recebecabec (cod_pedcompra,cod_loja,data,usuario,numeronf,serienf,valornf,emissaonf,chaveacessonfe,chavecnpjfornecedor,qtdrecebida) select @pcod_pedcompra,@pcod_loja,@pdata,@pusuario,numeronf,serienf,valornf,emissaonf,chaveacessonfe,@pchave,@pqtd from repositorio_nfe where codigo=@pcodigo; select cast(scope_identity() as int)",
                                                        "pcod_pedcompra", wn_pedido, "pcod_loja", wn_codloja, "pdata", Today, "pusuario", wn_usuario, "pchave", wn_chavefornecedor, "pqtd", wn_qtd, "pcodigo", wn_codigo)
                                               For Each dr As DataRow In tbItens.Select("cod_pedcompra=" & wn_pedido)
                                                   ' Inside an UPDATE every right-hand side sees the
                                                   ' old row, so the case repeats the saldo arithmetic.
                                                   ' With saldo 10: receiving 4 leaves 6 and
                                                   ' conciliadoxml 0; receiving 10 leaves 0 and
                                                   ' conciliadoxml 1.
                                                   wsb_exec(cm, "update pedcompra_item set recebido=isnull(recebido,0)+@precebido,saldo=isnull(saldo,0)-@precebido,conciliadoxml=case when isnull(saldo,0)-@precebido>0 then 0 else 1 end where codigo=@pcodigo", "precebido", CInt(dr("recebido")), "pcodigo", CInt(dr("codigo")))
                                                   wsb_exec(cm, "insert into pedcompra_recebeitens (cod_recebecabec,cod_produto,recebido,precocusto,precovenda) values (@pcod_recebecabec,@pcod_produto,@precebido,@pprecocusto,@pprecovenda)",
                                                            "pcod_recebecabec", wn_cabec, "pcod_produto", CInt(dr("cod_produto")), "precebido", CInt(dr("recebido")), "pprecocusto", dr("precocusto"), "pprecovenda", dr("precovenda"))
                                                   ' Each received quantity enters the store's stock
                                                   ' under the receipt header id wn_cabec.
                                                   wsb_entrada_estoque(cm, wn_codloja, CInt(dr("cod_produto")), CInt(dr("cod_modelo")), CInt(dr("recebido")), Today, wn_cabec)
                                                   ' The colour row is found through the product's
                                                   ' cod_modelocor. If several rows share a colour, the
                                                   ' last one processed sets the prices.
                                                   wsb_exec(cm, "update modelo_cor set precovenda=@pprecovenda,precocusto=@pprecocusto,dtrecebeult=@pdtrecebeult where codigo=(select cod_modelocor from produto where codigo=@pcod_produto)",
                                                            "pprecovenda", dr("precovenda"), "pprecocusto", dr("precocusto"), "pdtrecebeult", Today, "pcod_produto", CInt(dr("cod_produto")))
                                               Next
                                               wsb_totaliza_pedcompra(cm, wn_pedido)
                                               ' As Receber Mercadoria: received in full (3) or in part (2).
                                               wsb_exec(cm, "update pedcompra set recebido=(select isnull(sum(recebido),0) from pedcompra_item where cod_pedcompra=@pcodigo),cod_statusrecebe=case when saldo<=0 then 3 else 2 end where codigo=@pcodigo", "pcodigo", wn_pedido)
                                               tbPedido.Rows.Add(wn_pedido)
                                           Next
                                           If wl_lancarpagar Then
                                               ' The bill as the payables entry fills it from an XML: the store's cost centre, the first goods subgroup, one instalment per duplicate.
                                               Dim wo_subgrupo As Object = wsb_escalar(cm, "select top 1 cp_subgrupo.codigo from cp_subgrupo inner join cp_grupo on cp_subgrupo.cod_grupo=cp_grupo.codigo where cp_subgrupo.mercadoria=1 and cp_subgrupo.ativo=1 and cp_grupo.ativo=1 order by cp_grupo.descricao,cp_subgrupo.descricao")
                                               ' An empty lookup aborts the callback with this
                                               ' message. No bill can be built without a goods
                                               ' subgroup.
                                               If wo_subgrupo Is Nothing Then Throw New Exception("Nenhum subgrupo de mercadoria cadastrado para lançar o Contas a Pagar.")
                                               ' The gross value adds the discount back. For
                                               ' valornf 90 and vdesc 10 this gives vlbruto 100,
                                               ' vldesconto 10 and vlliquido 90. Left(wc_obs & "",
                                               ' 100) turns Nothing into an empty string and cuts
                                               ' the note at 100 characters.
                                               tbCabecalho = wsb_tabela(cm, "cabecalho", "select cast(numeronf as varchar(100)) as nota,(select top 1 codigo from cp_ccusto where cod_loja=@pcod_loja order by codigo) as cod_ccusto,(select cod_fornecedor from fornecedor_endereco where chave=@pchave) as cod_fornecedor" &
                                                                        ",(select cod_grupo from cp_subgrupo where codigo=@pcod_subgrupo) as cod_grupo,@pcod_subgrupo as cod_subgrupo,emissaonf as dtemissao,valornf+isnull(vdesc,0) as vlbruto,isnull(vdesc,0) as vldesconto,valornf as vlliquido" &
                                                                        ",@pcod_usuario as cod_usuario,'N' as automatico,@pobs as obs,chaveacessonfe as chaveacesso,@pchave as chavecnpj from repositorio_nfe where codigo=@pcodigo",
                                                                        "pcod_loja", wn_codloja, "pchave", wn_chavefornecedor, "pcod_subgrupo", wo_subgrupo, "pcod_usuario", wn_usuario, "pobs", Left(wc_obs & "", 100), "pcodigo", wn_codigo)
                                               ' With one order, the header carries it too, as the entry screen does.
                                               tbCabecalho.Columns.Add("cod_pedido", GetType(Integer))
                                               ' With two or more orders, cod_pedido stays DBNull,
                                               ' since the bill cannot name one order.
                                               If tbPedido.Rows.Count = 1 Then tbCabecalho.Rows(0)("cod_pedido") = tbPedido.Rows(0)("cod_pedido")
                                               ' The duplicates are read in due-date order, with
                                               ' codigo breaking ties. Each gets the first pending
                                               ' payment location and the cost centre's cod_cc.
                                               tbTitulos = wsb_tabela(cm, "tituloincluir", "select ndup as titulo,dvenc as dtvencimento,vdup as vloriginal,0 as vldesconto,0 as vljuros,'N' as extra,'' as documento" &
                                                                      ",(select top 1 codigo from cp_localtitulo where pendente=1 order by descricao) as cod_local,(select cod_cc from cp_ccusto where codigo=@pcod_ccusto) as cod_cc from repositorio_nfe_dup where cod_cabec=@pcodigo order by dvenc,codigo",
                                                                      "pcod_ccusto", tbCabecalho.Rows(0)("cod_ccusto"), "pcodigo", wn_codigo)
                                               tbTitulos.Columns.Add("nparcela", GetType(Integer))
                                               ' Instalment numbers follow that order. Three
                                               ' duplicates become parcels 1, 2 and 3.
                                               For i As Integer = 0 To tbTitulos.Rows.Count - 1
                                                   tbTitulos.Rows(i)("nparcela") = i + 1
                                               Next
                                           End If
                                           ' The result reports the XML's codigo, not a receipt
                                           ' id.
                                           rr("codigo") = wn_codigo
                                       End Sub)
        ' The return happens here when no bill is wanted or the reconciliation failed. So
        ' tbCabecalho and tbTitulos below have always been filled by the callback.
        If Not wl_lancarpagar OrElse tbRetorno.Rows(0)("vf") = False Then Return tbRetorno
        ' Saved as Contas a Pagar saves a new bill.
        Dim tbPagar As DataTable = frmNotasLancar_Salvar(wn_registro, 0, True, True, True, tbCabecalho, tbTitulos, tbTitulos.Clone, New DataTable("tituloexcluir"), tbPedido, False)
        ' A payables failure turns vf False on the reconciliation result. The message still says
        ' the XML was reconciled and appends the payables error text.
        If tbPagar.Rows(0)("vf") = False Then
            tbRetorno.Rows(0)("vf") = False
            tbRetorno.Rows(0)("mensagem") = "XML conciliado, mas o Contas a Pagar não foi lançado: " & tbPagar.Rows(0)("mensagem")
        End If
        Return tbRetorno
    End Function

End Module
