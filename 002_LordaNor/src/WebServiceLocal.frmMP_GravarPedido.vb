Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ' Grava o pedido do marketplace (linha de tbPai) e seus itens (tbFilho); codigo retorna o novo pedido.
    Public Function frmMP_GravarPedido(ByVal wn_registro As Integer, ByVal tbPai As DataTable, ByVal tbFilho As DataTable, ByVal wn_usuario As Integer, ByVal wl_skuantigo As Boolean) As DataTable
        ' Each column name c is read from the first row of tbPai and bound as @pc. A column added
        ' here must therefore exist both in tbPai and in mp_pedido. Only row 0 of tbPai is used.
        Const wc_campos As String = "idplugg,original_id,dtcompra,cod_canal,conta_canal,cod_status,vlsubtotal,vlfrete,vldesconto,vloutras,vltotal," &
            "fcpf,fnome,fendereco,fnumero,fcomplemento,fbairro,fcidade,festado,fcep,fddd,ffone," &
            "enome,eendereco,enumero,ecomplemento,ebairro,ecidade,eestado,ecep,eddd,efone," &
            "cod_contafull,vlapurarcomissao,vlapurarfrete,vlapurartaxaitem,descrtipoentrega,cnpj,ie,tipofatura"
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           Dim wo_par As New List(Of Object)
                                           ' Builds a flat list that alternates parameter name and
                                           ' value in column order. For example, idplugg adds
                                           ' "pidplugg" and then its value.
                                           For Each wc_campo As String In wc_campos.Split(","c)
                                               wo_par.Add("p" & wc_campo)
                                               ' The screen sends 0 for an order of no full account, which the program reads as NULL.
                                               wo_par.Add(If(wc_campo = "cod_contafull" AndAlso Val(tbPai.Rows(0)(wc_campo) & "") = 0, DBNull.Value, tbPai.Rows(0)(wc_campo)))
                                           Next
                                           ' dtintegracao is not in the column list, so it is
                                           ' bound separately with Now, which carries both date
                                           ' and time.
                                           wo_par.AddRange(New Object() {"pdtintegracao", Now})
                                           ' The Replace turns the column list into the parameter
                                           ' list: "@p" plus "idplugg,original_id" becomes
                                           ' "@pidplugg,@poriginal_id". The second statement in
                                           ' the batch returns the new order's identity as an int,
                                           ' and the item and history inserts below link to that
                                           ' code.
                                           Dim wn_codigo As Integer = CInt(wsb_escalar(cm, "insert into mp_pedido (" & wc_campos & ",dtintegracao) values (@p" & wc_campos.Replace(",", ",@p") & ",@pdtintegracao); select cast(scope_identity() as int)", wo_par.ToArray))
                                           ' The first history row moves the order from status 0
                                           ' to its incoming cod_status, dated with Today only.
                                           wsb_exec(cm, "insert into mp_statuspedidohistorico (cod_pedido,cod_usuario,cod_statusde,cod_statuspara,dtmovimento,obs) values (@pcod_pedido,@pcod_usuario,@pcod_statusde,@pcod_statuspara,@pdtmovimento,@pobs)",
                                                    "pcod_pedido", wn_codigo, "pcod_usuario", wn_usuario, "pcod_statusde", 0, "pcod_statuspara", CInt(tbPai.Rows(0)("cod_status")), "pdtmovimento", Today, "pobs", "PEDIDO INTEGRADO")
                                           ' Every tbFilho row becomes one mp_pedidoitem row, even
                                           ' when its sku matches no product.
                                           For Each dr As DataRow In tbFilho.Rows
                                               ' O sku do marketplace é o codbarras do produto, ou o sku antigo dele (mp_filhoantigo).
                                               Dim wc_codbarras As String = dr("sku")
                                               If wl_skuantigo Then
                                                   ' When wl_skuantigo is set, the sku is first tried
                                                   ' as an old sku. If a codbarras comes back it
                                                   ' replaces the sku; otherwise the sku is kept as it
                                                   ' is.
                                                   Dim wo_antigo As Object = wsb_escalar(cm, "select top 1 codbarras from mp_filhoantigo where skuantigo=@psku", "psku", wc_codbarras)
                                                   If wo_antigo IsNot Nothing Then wc_codbarras = CStr(wo_antigo)
                                               End If
                                               ' Only the first product with this codbarras is
                                               ' used. Colour and size are left joins, so a product
                                               ' without them still matches, with NULL cornet and
                                               ' tamanhonet.
                                               Dim tbProd As DataTable = wsb_tabela(cm, "produto", "select top 1 produto.codigo,modelo_cor.cod_modelo,cor.descricao as cornet,tamanho.descricao as tamanhonet from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo left join cor on modelo_cor.cod_cor=cor.codigo left join tamanho on produto.cod_tamanho=tamanho.codigo where produto.codbarras=@pcodbarras", "pcodbarras", wc_codbarras)
                                               ' All four values default to DBNull, so an item
                                               ' whose codbarras matches no product is still stored
                                               ' without product, model, colour or size.
                                               Dim wo_produto As Object = DBNull.Value, wo_modelo As Object = DBNull.Value, wo_cor As Object = DBNull.Value, wo_tamanho As Object = DBNull.Value
                                               If tbProd.Rows.Count > 0 Then wo_produto = tbProd.Rows(0)("codigo") : wo_modelo = tbProd.Rows(0)("cod_modelo") : wo_cor = tbProd.Rows(0)("cornet") : wo_tamanho = tbProd.Rows(0)("tamanhonet")
                                               ' The stored sku is the resolved codbarras, not the
                                               ' raw marketplace sku, and the description is cut to
                                               ' 120 characters.
                                               wsb_exec(cm, "insert into mp_pedidoitem (cod_pedido,cod_produto,cod_modelo,sku,descricao,qtd,preco,cornet,tamanhonet) values (@pcod_pedido,@pcod_produto,@pcod_modelo,@psku,@pdescricao,@pqtd,@ppreco,@pcornet,@ptamanhonet)",
                                                        "pcod_pedido", wn_codigo, "pcod_produto", wo_produto, "pcod_modelo", wo_modelo,
                                                        "psku", wc_codbarras, "pdescricao", Left(dr("descricao"), 120), "pqtd", dr("qtd"), "ppreco", dr("preco"), "pcornet", wo_cor, "ptamanhonet", wo_tamanho)
                                           Next
                                           ' The new order code is handed back to the caller
                                           ' through the result row's codigo column.
                                           rr("codigo") = wn_codigo
                                       End Sub)
    End Function

End Module
