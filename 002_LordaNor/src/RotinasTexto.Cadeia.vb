Partial Module RotinasTexto

    ' Characters from the start of the text while they are found in wc_cadeia.
    Public Function conteudo_linha_enquanto_cadeia(ByVal wc_texto As String, ByVal wc_cadeia As String) As String
        Dim wn_pos As Integer = 0
        Dim wc_linha As String = wc_texto & ""
        While wn_pos < Len(wc_linha) AndAlso InStr(wc_cadeia, wc_linha.Chars(wn_pos)) <> 0
            wn_pos += 1
        End While
        Return Mid(wc_linha, 1, wn_pos)
    End Function

    ' Characters from the end of the text, backwards, while they are found in wc_cadeia.
    Public Function conteudo_linha_enquanto_cadeia_inverso(ByVal wc_texto As String, ByVal wc_cadeia As String) As String
        Dim wc_linha As String = wc_texto & ""
        Dim wn_pos As Integer = Len(wc_linha)
        While wn_pos > 0 AndAlso InStr(wc_cadeia, wc_linha.Chars(wn_pos - 1)) <> 0
            wn_pos -= 1
        End While
        Return Mid(wc_linha, wn_pos + 1)
    End Function

End Module
