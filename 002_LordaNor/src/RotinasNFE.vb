''' <summary>
''' Holds independent conversion routines for electronic invoice data, sharing no state between
''' calls. Some move XML text in and out: one writes it to a fixed file name and another loads it
''' into a DataSet. Others format values for the document: CST codes, decimals with a dot separator,
''' CPF and CNPJ masks, timestamps and the separate UTC offset. Others clean or check input: digit
''' filters, a double-space test, two-decimal truncation and the modulo-11 check of the 44-digit
''' access key.
''' </summary>
Module RotinasNFE
    Public Function agrupar_e_gravar(wc_destino As String, wc_texto As String) As Boolean
        Try
            ' The folder is concatenated as is, so wc_destino must already end with a path
            ' separator.
            Dim wc_arquivo As String = wc_destino + "nfeExibir.xml"
            Dim wc_conteudo As String = wc_texto
            ' Empty text writes nothing yet still returns True.
            If wc_conteudo = "" Then
            Else
                ' The StreamWriter replaces any existing file of that name.
                Dim wf_gravar As New System.IO.StreamWriter(wc_arquivo)
                wf_gravar.Write(wc_conteudo)
                wf_gravar.Close()
            End If

        Catch ex As Exception
            ' On any write failure the error message is reported and False is returned instead of
            ' True.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


        Return True
    End Function
    Public Function ler_xml_string_todas_tabelas(wc_xml As String) As DataSet
        Dim wd_xml As New DataSet
        Try


            Dim wstream As New System.IO.MemoryStream
            ' The text is written into a memory stream because ReadXml is fed a stream here; Flush
            ' pushes the buffered text into it and Position = 0 rewinds it, otherwise ReadXml
            ' would start at the end and find nothing.
            Dim wfstream As New System.IO.StreamWriter(wstream)

            wfstream.Write(wc_xml)
            wfstream.Flush()
            wstream.Position = 0
            wd_xml.ReadXml(wstream)
            Return wd_xml

        Catch ex As Exception

        End Try
        ' Any parse error is swallowed, and the DataSet is returned empty or partly filled.
        Return wd_xml
    End Function

    Public Function retorna_CST_string(wn_CST As Integer) As String
        Dim wc_CST As String = ""
        ' Pads one-digit codes to two characters: 0 gives "00", 5 gives "05", 40 stays "40".
        If wn_CST < 10 Then
            wc_CST = "0" + wn_CST.ToString
        Else
            wc_CST = wn_CST.ToString
        End If
        Return wc_CST
    End Function
    Public Function retorna_valor_string(wn_valor As Single, wn_casas As Integer) As String
        Dim wc_valor_string As String = ""
        Dim wc_valor As String = ""
        ' For wn_casas = 2 the format becomes "#########0.00", so 3.5 formats as "3.50", or "3,50"
        ' under a comma-decimal culture.
        Dim wc_formato As String = "#########0."
        Dim wn_ind As Integer
        For wn_ind = 1 To wn_casas
            wc_formato += "0"
        Next
        wc_formato = Trim(wc_formato)
        wc_valor = wn_valor.ToString(wc_formato)
        ' The format has no grouping separator, so any comma is the decimal mark and is turned
        ' into a dot.
        For wn_ind = 1 To Len(wc_valor)
            If Mid(wc_valor, wn_ind, 1) = "," Then
                wc_valor_string += "."
            Else
                wc_valor_string += Mid(wc_valor, wn_ind, 1)
            End If

        Next
        wc_valor_string = Trim(wc_valor_string)


        Return wc_valor_string
    End Function


    Public Function retorna_so_numeros(wc_string As String) As String
        Return conteudo_linha_caracteres_validos_string(wc_string, "0123456789")
    End Function
    Public Function CNPJSemFormatacao(cnpj As String) As String
        If String.IsNullOrWhiteSpace(cnpj) Then
            Return ""
        End If

        ' Only dots, slashes and hyphens are removed; spaces and other characters stay.
        Return cnpj.Replace(".", "").Replace("/", "").Replace("-", "")
    End Function

    Public Function retorna_data_nfe(wd_data As Date) As String
        Dim wc_retorno As String = ""
        ' The text carries no offset; retorna_fuso_nfe supplies it separately.
        wc_retorno = wd_data.ToString("yyyy-MM-ddTHH:mm:ss")

        Return wc_retorno
    End Function
    Public Function retorna_data_nfe_para_padrao(wc_data As String) As Date
        Dim wd_data As Date = Today
        ' Reads "YYYY-MM-DD..." by position and rebuilds it as day/month/year text. If that text
        ' is not a date in the current culture, Today is returned.
        Dim wc_texto_data As String = Mid(wc_data, 9, 2) + "/" + Mid(wc_data, 6, 2) + "/" + Mid(wc_data, 1, 4)
        If IsDate(wc_texto_data) Then
            wd_data = CDate(wc_texto_data)
        End If

        Return wd_data
    End Function
    Public Function retorna_cpf_padrao(wc_var As String) As String
        Dim wc_var_com_pontos As String = ""
        ' Non-digits are stripped first, so "123.456.789-01" and "12345678901" both give
        ' "123.456.789-01"; any other digit count gives "".
        wc_var = conteudo_linha_caracteres_validos_string(wc_var, "0123456789")
        If Len(wc_var) <> 11 Then
            Return ""
        End If
        wc_var_com_pontos = Mid(wc_var, 1, 3) + "." + Mid(wc_var, 4, 3) + "." + Mid(wc_var, 7, 3) + "-" + Mid(wc_var, 10, 2)

        Return wc_var_com_pontos
    End Function
    Public Function retorna_cnpj_padrao(wc_var As String) As String
        Dim wc_var_com_pontos As String = ""
        wc_var = conteudo_linha_caracteres_validos_string(wc_var, "0123456789")
        If Len(wc_var) <> 14 Then
            Return ""
        End If
        ' For example, "12345678000199" gives "12.345.678/0001-99".
        wc_var_com_pontos = Mid(wc_var, 1, 2) + "." + Mid(wc_var, 3, 3) + "." + Mid(wc_var, 6, 3) + "/" + Mid(wc_var, 9, 4) + "-" + Mid(wc_var, 13, 2)

        Return wc_var_com_pontos
    End Function
    Public Function retorna_fuso_nfe(wd_data As Date) As String
        Dim wc_retorno As String = ""
        Dim wc_zona As System.TimeZone = System.TimeZone.CurrentTimeZone
        ' Uses the offset in force on that date, so daylight saving applies. For example,
        ' an offset of -3 hours gives "-03:00".
        Dim wt_offset As System.TimeSpan = wc_zona.GetUtcOffset(wd_data)
        ' Hours and Minutes share the offset's sign, so Abs keeps a -3:30 offset as "-03:30".
        wc_retorno = If(wt_offset < System.TimeSpan.Zero, "-", "+") + System.Math.Abs(wt_offset.Hours).ToString("00") + ":" + System.Math.Abs(wt_offset.Minutes).ToString("00")
        Return wc_retorno
    End Function
    Public Function validachavenfe(chave As String) As Boolean

        'TESTA A CHAVE DA NFE E RETORNA TRUE SE ESTA OK E FALSO SE ESTA ERRADA


        'variáveis a serem usadas na rotina
        Dim digitos(0 To 42), ponderacao() As Integer
        Dim i As Integer
        Dim soma_ponderada As Integer
        Dim digito_verificador As Integer

        'monta o array dos digitos e de ponderação
        ponderacao = New Integer() {4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2}
        'zera soma ponderada
        soma_ponderada = 0


        'monta o array de digitos, convertendo uma string de 43 posicoes em um array
        For i = 0 To digitos.Length - 1
            ' The key needs at least 44 characters, all digits, or Substring or the implicit
            ' conversion throws.
            digitos(i) = chave.Substring(i, 1)
        Next

        'calcula a soma ponderada:
        For i = 0 To digitos.Length - 1
            ' Weights run 2 to 9 repeatedly from the rightmost of the 43 digits leftward.
            soma_ponderada += digitos(i) * ponderacao(i)
        Next


        'calcula o digito verificador
        soma_ponderada = soma_ponderada - (11 * Int(soma_ponderada / 11))
        ' Remainders 0 and 1 map to digit 0; a remainder of 7 gives 11 - 7 = 4.
        If soma_ponderada = 0 Or soma_ponderada = 1 Then
            digito_verificador = 0
        Else
            digito_verificador = 11 - soma_ponderada
        End If


        'compara digito verificado com o 44o digito da chave, e mostra resultado:
        If digito_verificador = CInt(chave.Substring(43, 1)) Then
            Return True
        Else
            Return False
        End If


    End Function
    Public Function tira_espacos(wc_chave As String) As String
        Dim wc_chave_sem_espacos As String
        wc_chave_sem_espacos = ""
        wc_chave = Trim(wc_chave)
        If wc_chave = "" Then
            Return wc_chave_sem_espacos

        End If
        Dim wn_ind As Integer
        For wn_ind = 1 To Len(wc_chave)
            ' Keeps only characters IsNumeric accepts one at a time, so "1234 5678" gives
            ' "12345678".
            If IsNumeric(Mid(wc_chave, wn_ind, 1)) Then
                wc_chave_sem_espacos += Mid(wc_chave, wn_ind, 1)
            End If

        Next

        wc_chave_sem_espacos = Trim(wc_chave_sem_espacos)

        Return wc_chave_sem_espacos
    End Function
    Public Function espaco_duplo(wc_stringinicial As String) As Boolean
        Dim wn_ind As Integer
        Dim wc_strin7 As String
        espaco_duplo = False
        wc_stringinicial = UCase(wc_stringinicial)
        ' Strings shorter than four characters are reported as having no double space.
        If Len(wc_stringinicial) < 4 Then
            Exit Function
        End If
        For wn_ind = 1 To Len(Trim(wc_stringinicial)) - 1
            wc_strin7 = Mid(wc_stringinicial, wn_ind, 2)
            ' Stops at the first pair of adjacent spaces.
            If wc_strin7 = "  " Then
                espaco_duplo = True
                Exit For
            End If

        Next

    End Function

    Public Function truncar(ByVal wn_valor As Decimal) As Single

        ' Cuts toward zero at two decimals: 12.349 becomes 1234.9, then 1234, then 12.34; -1.239
        ' gives -1.23.
        wn_valor *= 100
        wn_valor = System.Math.Truncate(wn_valor)
        wn_valor /= 100

        wn_valor = System.Math.Round(wn_valor, 2)

        ' Returning converts the Decimal to Single, so the result may not be exactly
        ' representable.
        Return wn_valor

    End Function

End Module
