' Stands in for the postcode service (DNE ServiceSoap.consulta_cep): answers from a small address
' table.
Module Dne

    ' CEP, street type, street, district, city, state, IBGE city code.
    Private ReadOnly tbEnderecos As String(,) = {
        {"01310100", "Avenida", "Paulista", "Bela Vista", "São Paulo", "SP", "3550308"},
        {"30130010", "Avenida", "Afonso Pena", "Centro", "Belo Horizonte", "MG", "3106200"},
        {"80020310", "Rua", "XV de Novembro", "Centro", "Curitiba", "PR", "4106902"}}

    ''' <summary>
    ''' Only three postcodes are found here; any other gives an empty table, where the real service
    ''' knows Brazil's postcodes.
    ''' </summary>
    Public Function atender(ByVal no_operacao As XmlElement) As String
        If no_operacao.LocalName <> "consulta_cep" Then Throw New Exception("Operação desconhecida: " & no_operacao.LocalName)
        Dim wc_cep As String = CInt(parametro(no_operacao, "wn_cep")).ToString("00000000")
        Dim ds As New DataSet("dsCEP")
        Dim tb As DataTable = ds.Tables.Add("cep")
        For Each wc As String In {"cep", "tipologradouro", "logradouro", "bairro", "cidade", "estado", "ibge"}
            tb.Columns.Add(wc, GetType(String))
        Next
        For i As Integer = 0 To tbEnderecos.GetUpperBound(0)
            If tbEnderecos(i, 0) = wc_cep Then
                tb.Rows.Add(Enumerable.Range(0, 7).Select(Function(j) CObj(tbEnderecos(i, j))).ToArray())
            End If
        Next
        Return resposta("consulta_cep", ds)
    End Function
End Module
