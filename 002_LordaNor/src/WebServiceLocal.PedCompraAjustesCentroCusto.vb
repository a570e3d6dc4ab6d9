Partial Module WebServiceLocal

    ' Sets the prices of every item of colour wn_cod_modelocor in purchase order wn_cod_pedcompra and
    ' brings the order total to the new cost.
    Public Function frmAlteraQuantidadePedcompraAjustes(ByVal wn_registro As Integer, ByVal wn_cod_pedcompra As Integer, ByVal wn_cod_modelocor As Integer, ByVal wn_precocustobruto As Single, ByVal wn_precocusto As Single, ByVal wn_precovenda As Single, ByVal wn_parcelado As Single) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           wsb_exec(cm, "update pedcompra_item set precocustobruto=@pprecocustobruto,precocusto=@pprecocusto,precovenda=@pprecovenda,precocompraparcelado=@pparcelado where cod_pedcompra=@pcod_pedcompra and cod_modelocor=@pcod_modelocor",
                                                    "pprecocustobruto", wn_precocustobruto, "pprecocusto", wn_precocusto, "pprecovenda", wn_precovenda, "pparcelado", wn_parcelado,
                                                    "pcod_pedcompra", wn_cod_pedcompra, "pcod_modelocor", wn_cod_modelocor)
                                           wsb_totaliza_pedcompra(cm, wn_cod_pedcompra)
                                       End Sub)
    End Function

    ' Cost centre of the store whose CNPJ receives the supplier's NF-e; 0 when none.
    Public Function dsPagar_XMLCentroCusto(ByVal wn_registro As Integer, ByVal wc_cnpj As String) As Integer
        Dim tb As DataTable = wsb_consulta(wn_registro, "ccusto", "select top 1 cp_ccusto.codigo from cp_ccusto inner join loja on cp_ccusto.cod_loja=loja.codigo where loja.cnpj=@pcnpj order by cp_ccusto.codigo", "pcnpj", wc_cnpj)
        If tb.Columns.Count = 0 Then Throw New Exception("Não foi possível conexão com o Banco de Dados.")
        If tb.Rows.Count = 0 Then Return 0
        Return tb.Rows(0)("codigo")
    End Function

End Module
