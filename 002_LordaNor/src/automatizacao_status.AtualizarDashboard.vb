Partial Module automatizacao_status
    ' Reloads the marketplace charts of the main window: today's orders per channel and the orders
    ' pending in each stage (frmMP_AutoCarregarProcessos).
    Public Function mp_auto_atualizar_dashboard() As Boolean
        Dim ds As DataSet
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.frmMP_AutoCarregarProcessos(wn_wregcliente, 1)
            Else
                ' late bound: the SOAP client does not declare this operation yet
                Dim ws As Object = criar_obj_web(0)
                ds = ws.frmMP_AutoCarregarProcessos(wn_wregcliente, 1)
            End If
            ' The wait indicator is closed on both the success path and the catch path, so a
            ' failing service call still closes it before the error is shown.
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
        ' OrElse skips reading "vendas" when the result has no tables at all. A "vendas" table
        ' with no columns also counts as a failed load.
        If ds.Tables.Count = 0 OrElse ds.Tables("vendas").Columns.Count = 0 Then
            erro_comum("Não foi possível carregar tabelas do Servidor.")
            Return False
        End If

        Dim tbInicial As DataTable = frmInicial.DsMPAuto.Tables("mp_grafico_inicial")
        Dim tbTarefas As DataTable = frmInicial.DsMPAuto.Tables("mp_grafico_tarefas")
        ' Both chart tables are emptied before they are refilled, so a reload replaces the earlier
        ' rows instead of adding to them. An early return above leaves the old rows in place.
        tbInicial.Rows.Clear()
        tbTarefas.Rows.Clear()
        For Each lin As DataRow In ds.Tables("vendas").Rows
            Dim nova As DataRow = tbInicial.NewRow
            nova("descricao") = lin("descricao")
            nova("qtdtotal") = lin("qtdtotal")
            ' A channel whose value total comes back null is charted as 0, while its quantity is
            ' copied unchanged.
            nova("valortotal") = IIf(IsDBNull(lin("valortotal")), 0, lin("valortotal"))
            tbInicial.Rows.Add(nova)
        Next
        For Each lin As DataRow In ds.Tables("processos").Rows
            Dim nova As DataRow = tbTarefas.NewRow
            nova("descricao") = lin("descricao")
            nova("qtd") = lin("qtd")
            tbTarefas.Rows.Add(nova)
        Next
        Return True
    End Function
End Module
