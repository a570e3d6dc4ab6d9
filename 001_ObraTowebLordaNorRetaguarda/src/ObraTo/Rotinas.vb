Imports ObraTo.webLordaNorRetaguarda
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors

Namespace Global.ObraTo
Module Rotinas
    ''' <summary>
    ''' Shows the frmAguardando splash through SplashScreenManager; any exception from the call is
    ''' swallowed, so the result is always True. fechar_aguardando closes it the same way.
    ''' </summary>
    Function exibir_aguardando() As Boolean
        Try
            SplashScreenManager.ShowForm(GetType(frmAguardando))
        Catch ex As Exception
        End Try
        Return True
    End Function

    Function fechar_aguardando() As Boolean
        Try
            SplashScreenManager.CloseForm()
        Catch ex As Exception
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Passes the text to frmMensagem through the shared variables in VariaveisPublicas, so they
    ''' must be set before the modal ShowDialog. Errors use the color keyword "vermelho", while
    ''' mensagem uses "azul".
    ''' </summary>
    Function erro_comum(wc_corpo As String) As Boolean
        wc_mensagem_corpo = wc_corpo
        wc_mensagem_titulo = "Erro"
        wc_mensagem_cor = "vermelho"
        frmMensagem.ShowDialog()
        Return True
    End Function

    Function mensagem(wc_titulo As String, wc_corpo As String) As Boolean
        wc_mensagem_corpo = wc_corpo
        wc_mensagem_titulo = wc_titulo
        wc_mensagem_cor = "azul"
        frmMensagem.ShowDialog()
        Return True
    End Function

    Function confirma(wc_titulo As String, wc_corpo As String) As Boolean
        wc_mensagem_corpo = wc_corpo
        wc_mensagem_titulo = wc_titulo
        ' Reset before showing the dialog, so the function returns False unless the flag is set to
        ' True while frmConfirma is open. It is read only after the modal dialog closes.
        wl_mensagem_confirma = False
        wc_mensagem_cor = "azul"
        frmConfirma.ShowDialog()
        Return wl_mensagem_confirma
    End Function


    ''' <summary>
    ''' Checks that the last wn_qtd characters of wc_string are modulo-11 check digits of the first
    ''' wn_tamanho characters. Each new digit is appended to the base, so it also feeds into the
    ''' next digit.
    ''' </summary>
    Function Valida_Modulo_11_Geral(wc_string As String, wn_tamanho As Integer, wn_qtd As Integer) As Boolean
        Dim wnSoma As Integer
        Dim wnPeso As Integer
        Dim wnIndice As Integer
        Dim wnResto As Integer
        Dim wcDigitador As String = ""
        Dim wIndice As Integer
        Dim wn_indice_do_digito As Integer
        Dim wc_base As String
        wc_base = Mid(wc_string, 1, wn_tamanho)
        ' A string whose total length differs from wn_tamanho + wn_qtd fails before any sum is
        ' computed.
        If Len(wc_string) <> wn_tamanho + wn_qtd Then
            Return False
        End If
        For wn_indice_do_digito = 1 To wn_qtd
            wnSoma = 0
            wnPeso = 2
            wIndice = Len(wc_base)
            For wnIndice = 1 To wIndice
                ' Weights run from 2 on the last character up to length+1 on the first. Val gives
                ' 0 for a non-digit character. Example: for "123" the weights are 4, 3 and 2, so
                ' the sum is 4+6+6=16.
                wnSoma = wnSoma + Val(Mid(wc_base, wnIndice, 1)) * (wIndice + 2 - wnIndice)
            Next

            ' The subtraction is the sum mod 11. Continuing the example, 16 mod 11 = 5, and 11-5
            ' gives check digit 6. The next digit is then computed over "1236".
            wnResto = 11 - (wnSoma - Int(wnSoma / 11) * 11)
            If wnResto = 10 Or wnResto = 11 Then
                wnResto = 0
            End If
            wc_base = wc_base & Trim(Str(wnResto))
            wcDigitador = wcDigitador & Trim(Str(wnResto))
        Next
        If wcDigitador <> Mid(wc_string, wn_tamanho + 1, wn_qtd) Then
            Return False
        End If
        Return True
    End Function


    Function so_numeros_dev(mye As System.Windows.Forms.KeyPressEventArgs, mytext As TextEdit) As Boolean
        ' A True result means the key is not a digit or backspace (8). Code 46 is '.', which
        ' passes this test but is caught below, so '.' also returns True.
        If Not Char.IsNumber(mye.KeyChar) And (Convert.ToInt32(mye.KeyChar) <> 8) And (Convert.ToInt32(mye.KeyChar) <> 46) Then
            Return True
        Else
            If mye.KeyChar = "." Then
                Return True
            End If
            Return False
        End If
    End Function
End Module
End Namespace
