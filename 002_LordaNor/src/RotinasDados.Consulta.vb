Partial Module RotinasDados

    ' One query, in-process or through the service.
    Public Function consulta_query(ByVal wc_query As String) As DataTable
        If wc_tipoacesso = "D" Then Return WebServiceLocal.carrega_cadastro_query(wn_wregcliente, wc_query)
        Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
        Return ws.carrega_cadastro_query(wn_wregcliente, wc_query)
    End Function

    ' One query with one integer parameter (@pvalor), in-process or through the service.
    Public Function consulta_query_int(ByVal wc_query As String, ByVal wn_valor As Integer) As DataTable
        If wc_tipoacesso = "D" Then Return WebServiceLocal.carrega_cadastro_query_int(wn_wregcliente, wc_query, wn_valor)
        Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
        Return ws.carrega_cadastro_query_int(wn_wregcliente, wc_query, wn_valor)
    End Function

End Module
