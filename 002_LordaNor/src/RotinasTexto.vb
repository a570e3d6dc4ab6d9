Module RotinasTexto

    Public Function verificar_texto_existe_string(ByVal wc_texto As String, ByVal wc_procura As String) As Boolean
        If wc_texto Is Nothing Or wc_procura Is Nothing Then Return False
        Return InStr(wc_texto, wc_procura) <> 0
    End Function

    ' Text between the first wc_inicio and the next wc_final after it; "" when either is missing.
    Public Function conteudo_linha_entretexto(ByVal wc_texto As String, ByVal wc_inicio As String, ByVal wc_final As String) As String
        Dim wn_ini As Integer = InStr(wc_texto & "", wc_inicio)
        If wn_ini = 0 Then Return ""
        Dim wc_resto As String = Mid(wc_texto, wn_ini + Len(wc_inicio))
        Dim wn_fim As Integer = InStr(wc_resto, wc_final)
        If wn_fim = 0 Then Return ""
        Return Mid(wc_resto, 1, wn_fim - 1)
    End Function

    ' Text after the first wc_separador; "" when it is missing.
    Public Function conteudo_linha_apostexto(ByVal wc_texto As String, ByVal wc_separador As String) As String
        Dim wn_pos As Integer = InStr(wc_texto & "", wc_separador)
        If wn_pos = 0 Or wc_separador = "" Then Return ""
        Return Mid(wc_texto, wn_pos + Len(wc_separador))
    End Function

    ' Text before the first wc_separador (the last one with wl_ultimo); the whole text when it is missing.
    Public Function conteudo_linha_antestexto(ByVal wc_texto As String, ByVal wc_separador As String, ByVal wl_ultimo As Boolean) As String
        Dim wn_pos As Integer
        If wl_ultimo Then
            wn_pos = InStrRev(wc_texto & "", wc_separador)
        Else
            wn_pos = InStr(wc_texto & "", wc_separador)
        End If
        If wn_pos = 0 Or wc_separador = "" Then Return wc_texto & ""
        Return Mid(wc_texto, 1, wn_pos - 1)
    End Function

    ' Keeps only the characters found in wc_validos.
    Public Function conteudo_linha_caracteres_validos_string(ByVal wc_texto As String, ByVal wc_validos As String) As String
        Dim wc_retorno As String = ""
        For Each wc_letra As Char In wc_texto & ""
            If InStr(wc_validos, wc_letra) <> 0 Then wc_retorno &= wc_letra
        Next
        Return wc_retorno
    End Function

    Public Function conteudo_string_caracteres_validos(ByVal wc_texto As String, ByVal wc_validos As String) As String
        Return conteudo_linha_caracteres_validos_string(wc_texto, wc_validos)
    End Function

    ' Drops control characters and quotes, which the bureau texts may carry, before they are stored.
    Public Function caracteres_validos_string(ByVal wc_texto As String) As String
        Dim wc_retorno As String = ""
        For Each wc_letra As Char In wc_texto & ""
            If AscW(wc_letra) >= 32 And wc_letra <> "'"c And wc_letra <> Chr(34) Then wc_retorno &= wc_letra
        Next
        Return wc_retorno
    End Function

    ' The wn_parte-th word (from 1) of the text, words split by spaces; "" past the last word.
    Public Function bloco_da_linha(ByVal wc_texto As String, ByVal wn_parte As Integer) As String
        Dim wc_blocos() As String = (wc_texto & "").Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        If wn_parte < 1 Or wn_parte > wc_blocos.Length Then Return ""
        Return wc_blocos(wn_parte - 1)
    End Function

    ' Letters with accents become plain letters; with wl_especiais, characters outside plain letters,
    ' digits, blank and common punctuation are dropped too (for NF-e and similar files).
    Public Function acentos(ByVal wc_texto As String, ByVal wl_especiais As Boolean) As String
        Dim wc_com As String = "ÁÀÂÃÄÉÈÊËÍÌÎÏÓÒÔÕÖÚÙÛÜÇÑáàâãäéèêëíìîïóòôõöúùûüçñºª°"
        Dim wc_sem As String = "AAAAAEEEEIIIIOOOOOUUUUCNaaaaaeeeeiiiiooooouuuucnoao"
        Dim wc_retorno As String = ""
        For Each wc_letra As Char In wc_texto & ""
            Dim wn_pos As Integer = InStr(wc_com, wc_letra)
            If wn_pos <> 0 Then
                wc_retorno &= Mid(wc_sem, wn_pos, 1)
            ElseIf wl_especiais Then
                If wc_letra = "&" Then
                    wc_retorno &= "E"
                ElseIf InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789 .,-/:;()%+*#@$!?_=", wc_letra) <> 0 Then
                    wc_retorno &= wc_letra
                End If
            Else
                wc_retorno &= wc_letra
            End If
        Next
        Return wc_retorno
    End Function

    Public Function acentosSMS(ByVal wc_texto As String) As String
        Return acentos(wc_texto, False)
    End Function

End Module
