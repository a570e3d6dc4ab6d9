' Stands in for the credit bureau (Boa Vista/ACSP) that WebServiceLocal.BoaVistaConsultaRestricao and
' BoaVistaConsultaScore query: a form POST (consulta = restricao or score, cpf, usuario, senha) to
' /boavista, answered in fixed-position text from a small table of CPFs.
' Answer positions (1-based): 1-8 query, 9-19 CPF, 20-27 date (ddMMyyyy), 28-57 name, 58 restriction
' (0 none, 1 records follow), 60 score status (0 score given), 61-93 score model, 94-97 score;
' from 98 one record per restriction: 129124 + kind (RG debt record, TP protested bill...) + date +
' value in cents (12 digits) + creditor (30). A query the bureau can't answer starts with ERRO.
Module BoaVista

    ' CPF, name, score, restriction kind ("" none), restriction date, value in cents, creditor.
    Private ReadOnly tbCPF As String(,) = {
        {"12345678909", "MARIA DA SILVA", "750", "", "", "", ""},
        {"23456789173", "CARLOS SOUZA", "580", "", "", "", ""},
        {"98765432100", "JOSE DOS SANTOS", "420", "RG", "15032026", "48790", "LOJAS CENTRO LTDA"},
        {"11144477735", "ANA PEREIRA", "310", "TP", "02082026", "125000", "BANCO PAULISTA SA"}}

    Public Function atender(ByVal wc_pedido As String) As String
        Dim wv As New Dictionary(Of String, String)
        For Each wc_par As String In wc_pedido.Split("&"c)
            Dim wc() As String = wc_par.Split("="c)
            If wc.Length = 2 Then wv(Uri.UnescapeDataString(wc(0))) = Uri.UnescapeDataString(wc(1).Replace("+", " "))
        Next
        Dim wc_consulta As String = If(wv.ContainsKey("consulta"), wv("consulta"), "")
        Dim wc_cpf As String = If(wv.ContainsKey("cpf"), wv("cpf"), "")
        If Not wv.ContainsKey("usuario") OrElse wv("usuario").Trim() = "" Then Return "ERRO USUARIO OU SENHA INVALIDOS"
        If wc_consulta <> "restricao" AndAlso wc_consulta <> "score" Then Return "ERRO CONSULTA DESCONHECIDA: " & wc_consulta
        For i As Integer = 0 To tbCPF.GetUpperBound(0)
            If tbCPF(i, 0) = wc_cpf Then
                Dim wl_restricao As Boolean = tbCPF(i, 3) <> ""
                Dim sb As New StringBuilder()
                sb.Append(If(wc_consulta = "score", "SCORE", "RESTRIC").PadRight(8)).Append(wc_cpf).Append(Date.Today.ToString("ddMMyyyy"))
                sb.Append(tbCPF(i, 1).PadRight(30)).Append(If(wl_restricao, "1", "0")).Append(" ")
                If wc_consulta = "score" Then
                    sb.Append("0").Append("SCORE CREDITO 12 MESES".PadRight(33)).Append(CInt(tbCPF(i, 2)).ToString("0000"))
                Else
                    sb.Append("9").Append("".PadRight(37))
                    If wl_restricao Then sb.Append("129124").Append(tbCPF(i, 3)).Append(tbCPF(i, 4)).Append(CLng(tbCPF(i, 5)).ToString("000000000000")).Append(tbCPF(i, 6).PadRight(30))
                End If
                Return sb.ToString()
            End If
        Next
        Return "ERRO CPF NAO ENCONTRADO NA BASE: " & wc_cpf
    End Function
End Module
