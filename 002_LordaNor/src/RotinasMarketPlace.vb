''' <summary>
''' Trims text and rewrites it in title case: the first character and each one after a space, slash
''' or backslash are upper-cased, and all others are lower-cased. Blank input returns an empty
''' string.
''' </summary>
Module RotinasMarketPlace
    Public Function texto_padrao_mp(ByVal wc_texto As String) As String

        Dim wn_i As Integer
        Dim wn_cont As Integer
        Dim wc_texto_novo As String
        Dim vf As Boolean

        texto_padrao_mp = ""
        wc_texto_novo = ""
        vf = True


        wc_texto = Trim(wc_texto)

        If wc_texto = "" Then
            texto_padrao_mp = wc_texto
            Exit Function
        End If

        wn_cont = Len(wc_texto)
        '

        For wn_i = 1 To wn_cont
            If vf Then
                wc_texto_novo = wc_texto_novo & UCase(Mid(wc_texto, wn_i, 1))
                vf = False
            Else
                wc_texto_novo = wc_texto_novo & LCase(Mid(wc_texto, wn_i, 1))
            End If

            ' The separator is checked after it is appended, so it is kept as is and only the next
            ' character is capitalised: "ab/cd EF" becomes "Ab/Cd Ef".
            If Mid(wc_texto, wn_i, 1) = " " Or Mid(wc_texto, wn_i, 1) = "/" Or Mid(wc_texto, wn_i, 1) = "\" Then
                vf = True
            End If
        Next
        '
        Return wc_texto_novo

    End Function


End Module
