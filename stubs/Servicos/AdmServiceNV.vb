' Stands in for the licence and NCM service (AdmServiceNV): it refuses every licence, as a server
' that knows none would, and answers the NCM checks from the small table below.
Module AdmServiceNV

    ' NCM, approximate federal and state tax (%).
    Private ReadOnly tbNCM As Object(,) = {
        {"61091000", 13.45, 18.0},
        {"62034200", 13.45, 18.0},
        {"62046200", 13.45, 18.0},
        {"64039990", 14.95, 18.0},
        {"42022200", 15.5, 18.0}}

    Public Function atender(ByVal no_operacao As XmlElement) As String
        Dim wc_operacao As String = no_operacao.LocalName
        Select Case wc_operacao
            Case "webvelmerex_verifica_ncm"
                Return resposta(wc_operacao, linha_ncm(parametro(no_operacao, "wc_ncm")) >= 0)
            Case "webvelmerex_verifica_ncm_tributos"
                Dim tb As New DataTable("ncm")
                tb.Columns.Add("ncm", GetType(String))
                tb.Columns.Add("ifederal", GetType(Decimal))
                tb.Columns.Add("iestadual", GetType(Decimal))
                Dim wn As Integer = linha_ncm(parametro(no_operacao, "wc_ncm"))
                If wn >= 0 Then tb.Rows.Add(tbNCM(wn, 0), tbNCM(wn, 1), tbNCM(wn, 2))
                Return resposta(wc_operacao, tb)
            Case "webvelmerex_verifica_licenca_disponivel"
                ' No licence is known: an empty list.
                Return resposta(wc_operacao, tabela_licencas())
            Case "webvelmerex_licencas_da_loja"
                Return resposta(wc_operacao, tabela_licencas())
            Case "webvelmerex_ativacao_loja"
                ' Refused: a table without columns.
                Return resposta(wc_operacao, New DataTable("licencas"))
            Case "webvelmerex_ativacao_retaguarda", "webvelmerex_cancelar_licenca", "webvelmerex_aprovar_licenca",
                 "webvelmerex_fechar_loja", "webvelmerex_licencas_liberar_todas"
                Return resposta(wc_operacao, False)
            Case "webvelmerex_criar_grupo_licencas", "webvelmerex_criar_grupo_licencas_loja"
                ' Refused: no package code.
                Return resposta(wc_operacao, "")
        End Select
        Throw New Exception("Operação desconhecida: " & wc_operacao)
    End Function

    Private Function linha_ncm(ByVal wc_ncm As String) As Integer
        For i As Integer = 0 To tbNCM.GetUpperBound(0)
            If tbNCM(i, 0) = Trim(wc_ncm).Replace(".", "") Then Return i
        Next
        Return -1
    End Function

    Private Function tabela_licencas() As DataTable
        Dim tb As New DataTable("licencas")
        For Each wc As String In {"codigo", "cod_cliente", "registro", "cod_tipo", "codigoloja"}
            tb.Columns.Add(wc, GetType(Integer))
        Next
        For Each wc As String In {"nlicenca", "descricao", "estacao", "maquina"}
            tb.Columns.Add(wc, GetType(String))
        Next
        For Each wc As String In {"emuso", "aprovada", "finalizada"}
            tb.Columns.Add(wc, GetType(Boolean))
        Next
        tb.Columns.Add("dtinicio", GetType(Date))
        tb.Columns.Add("dtfinal", GetType(Date))
        Return tb
    End Function
End Module
