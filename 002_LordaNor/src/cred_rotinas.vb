''' <summary>
''' Validates that a customer record is complete enough for credit, computes the amount due on an
''' overdue installment, and reads fixed-position fields from a credit bureau response. The
''' validation fetches the customer tables through the local service or a web service client,
''' depending on the global wc_tipoacesso, and passes wn_wregcliente on the call. It then checks the
''' row's fields in order and returns False at the first gap. The installment function adds a
''' percentage fine and daily interest picked from a table of day bands. The two bureau functions
''' test characters at fixed 1-based positions and return "S"/"N" or a numeric score.
''' </summary>
Module cred_rotinas
    Public Function validar_ficha_cliente_crediario(wn_codcliente As Integer, wn_tipoanalise As Integer) As Boolean
        Dim tbCliente As New dsApoio.TabelasSelectDataTable
        Dim ds As New DataSet
        Dim dr As DataRow
        Dim n As Integer

        Select Case wn_tipoanalise
            Case 1
                ' Analysis type 1 also requests clientes_enderecos because its checks scan that
                ' table for a specific address type; type 2 only needs the clientes row.
                Call inserir_pedido_select(tbCliente, "clientes", "clientes", "*", "codigo", wn_codcliente, "", 0, "codigo", "", "")
                Call inserir_pedido_select(tbCliente, "clientes_enderecos", "clientes_enderecos", "*", "codcli", wn_codcliente, "", 0, "chave", "", "")
            Case 2
                Call inserir_pedido_select(tbCliente, "clientes", "clientes", "*", "codigo", wn_codcliente, "", 0, "codigo", "", "")
        End Select

        Try
            ' The wait indicator is closed on both the success path and the exception path, so it
            ' cannot stay open after the load.
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tbCliente)
            Else
                Dim ws As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                ds = ws.carrega_lista_tabelas(wn_wregcliente, tbCliente)
            End If
            Call fechar_aguardando()
            ' A dataset with no tables is treated as a failed load, and the user sees a message.
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
        Catch ex As Exception
            Call fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Select Case wn_tipoanalise
            Case 1
                ' Only the first row is read; the request filtered clientes by codigo, so it is
                ' the requested customer.
                dr = ds.Tables("clientes").Rows(0)
                ' Personal document and family fields are checked only when codpessoa is 1. In the
                ' coded fields checked here, the value 1 counts as not filled in and fails the
                ' record.
                If dr("codpessoa") = 1 Then
                    If Trim(dr("rg_numero")) = "" Then
                        Return False
                    End If
                    ' The DBNull test comes before IsDate, so a null birth date fails before any
                    ' date conversion is tried.
                    If IsDBNull(dr("nascimento")) Then
                        Return False
                    End If
                    If Not IsDate(dr("nascimento")) Then
                        Return False
                    End If
                    If dr("codsexo") = 1 Then
                        Return False
                    End If
                    If dr("codecivil") = 1 Then
                        Return False
                    End If
                    If Trim(dr("naturalcidade")) = "" Then
                        Return False
                    End If
                    If dr("cod_tiporesidencia") = 1 Then
                        Return False
                    End If
                    If Trim(dr("temporesidencia")) = "" Then
                        Return False
                    End If
                    ' Residence type 3 also requires a nonzero rent value. Other residence types
                    ' skip this check.
                    If dr("cod_tiporesidencia") = 3 Then
                        If dr("valoraluguel") = 0 Then
                            Return False
                        End If
                    End If

                    If Trim(dr("nomemae")) = "" Then
                        Return False
                    End If
                End If
                ' The address and contact checks run whatever the codpessoa value is.
                If Trim(dr("cep")) = "" Then
                    Return False
                End If
                If Trim(dr("tipologradouro")) = "" Then
                    Return False
                End If
                If Trim(dr("logradouro")) = "" Then
                    Return False
                End If
                If Trim(dr("numero")) = "" Then
                    Return False
                End If
                If Trim(dr("bairro")) = "" Then
                    Return False
                End If
                If Trim(dr("cidade")) = "" Then
                    Return False
                End If
                If Trim(dr("estado")) = "" Then
                    Return False
                End If
                If Trim(dr("fonecelular")) = "" Then
                    Return False
                End If
                If Trim(dr("foneamigo")) = "" Then
                    Return False
                End If
                If Trim(dr("nomeamigo")) = "" Then
                    Return False
                End If
                If Trim(dr("fonecom")) = "" Then
                    Return False
                End If
                If Trim(dr("contatocom")) = "" Then
                    Return False
                End If
                If Trim(dr("email")) = "" Then
                    Return False
                End If
                ' At least one address row must have codtipoendereco 2. An empty
                ' clientes_enderecos table leaves the flag False, so the record fails.
                Dim wl_endereco As Boolean = False
                For n = 0 To ds.Tables("clientes_enderecos").Rows.Count - 1
                    With ds.Tables("clientes_enderecos").Rows(n)
                        If .Item("codtipoendereco") = 2 Then
                            wl_endereco = True
                            Exit For
                        End If
                    End With
                Next
                If wl_endereco = False Then
                    Return False
                End If
            Case 2
                ' Type 2 runs the same personal checks without the residence and mother fields.
                ' Its address checks stop at the mobile phone.
                dr = ds.Tables("clientes").Rows(0)
                If dr("codpessoa") = 1 Then
                    If Trim(dr("rg_numero")) = "" Then
                        Return False
                    End If
                    If IsDBNull(dr("nascimento")) Then
                        Return False
                    End If
                    If Not IsDate(dr("nascimento")) Then
                        Return False
                    End If
                    If dr("codsexo") = 1 Then
                        Return False
                    End If
                    If dr("codecivil") = 1 Then
                        Return False
                    End If
                End If
                If Trim(dr("cep")) = "" Then
                    Return False
                End If
                If Trim(dr("tipologradouro")) = "" Then
                    Return False
                End If
                If Trim(dr("logradouro")) = "" Then
                    Return False
                End If
                If Trim(dr("numero")) = "" Then
                    Return False
                End If
                If Trim(dr("bairro")) = "" Then
                    Return False
                End If
                If Trim(dr("cidade")) = "" Then
                    Return False
                End If
                If Trim(dr("estado")) = "" Then
                    Return False
                End If
                If Trim(dr("fonecelular")) = "" Then
                    Return False
                End If
        End Select
        ' Reached only when every check for the selected analysis type has passed.
        Return True
    End Function
    ''' <summary>
    ''' Returns the installment value plus fine and interest. Example: value 100, fine 2, 40 days
    ''' late, tolerance 5, interest start 10, band 31–60 with vjuros 3. The fine is 2; interest is
    ''' 100*3/100 = 3, then /30 = 0.1 a day, times 30 days = 3. The total is 105.00.
    ''' </summary>
    Public Function calcula_juros_parcela(wn_codstatus As Integer, wn_diasatraso As Integer, wn_valorparcela As Single,
                                         wn_multa As Single, wn_toleranciadias As Integer, wn_iniciocontagemjuros As Integer,
                                         wl_liberamulta As Integer, wl_liberajuros As Integer, tbFaixasJuros As DataTable) As Single

        Dim wn_vtotalparcela As Single = 0
        Dim wn_valormulta As Single = 0
        Dim wn_valorjuros As Single = 0
        Dim wn_percjuros As Single = 0
        Dim wn_diasjurosnovo As Integer

        ' Interest days count only beyond the start offset. A delay at or below the offset gives 0
        ' interest days.
        If wn_diasatraso > wn_iniciocontagemjuros Then
            wn_diasjurosnovo = wn_diasatraso - wn_iniciocontagemjuros
        Else
            wn_diasjurosnovo = 0
        End If

        ' The total starts as the plain value, so it comes back unchanged unless the status is 1
        ' and the delay exceeds the tolerance.
        wn_vtotalparcela = wn_valorparcela

        If wn_codstatus = 1 Then
            If wn_diasatraso > 0 Then
                If wn_diasatraso > wn_toleranciadias Then
                    ' With zero interest days, neither fine nor interest is added, but the total
                    ' is still recomputed and rounded below.
                    If wn_diasjurosnovo > 0 Then
                        ' A flag of 0 means charge the item; any other value waives it.
                        If wl_liberamulta = 0 Then
                            wn_valormulta = (wn_valorparcela * wn_multa / 100)
                        End If
                        If wl_liberajuros = 0 Then
                            For n As Integer = 0 To tbFaixasJuros.Rows.Count - 1
                                With tbFaixasJuros.Rows(n)
                                    ' The band lookup uses the full delay, not the shifted
                                    ' interest days, and both bounds are inclusive. The first
                                    ' matching row wins; if no row matches, interest stays 0.
                                    If wn_diasatraso >= .Item("inicio") And wn_diasatraso <= .Item("final") Then
                                        wn_percjuros = .Item("vjuros")
                                        wn_valorjuros = (wn_valorparcela * wn_percjuros / 100)
                                        '#15/01/2019 - não cobrar juros na base diária
                                        wn_valorjuros = wn_valorjuros / 30
                                        'multiplicar pelo valor diario de juros
                                        wn_valorjuros = wn_valorjuros * wn_diasjurosnovo

                                        Exit For
                                    End If
                                End With
                            Next
                        End If
                    End If
                    wn_vtotalparcela = wn_valorparcela + wn_valormulta + wn_valorjuros
                    ' Rounding to 2 decimals happens only past the tolerance; otherwise the raw
                    ' Single value is returned.
                    wn_vtotalparcela = Math.Round(wn_vtotalparcela, 2)
                End If
            End If
        End If

        Return wn_vtotalparcela

    End Function
    ''' <summary>
    ''' Exact "S" or "N" input passes through unchanged. Any other text is scanned, and "S" is
    ''' returned as soon as one condition matches; "N" is returned only when none match.
    ''' </summary>
    Public Function valida_retorno_boavista_restricao(wc_texto As String) As String
        '0 - Passou
        '1 - Não Passou
        '2 - ERRO - nao retornou
        If wc_texto = "S" Then
            Return "S"
        End If
        If wc_texto = "N" Then
            Return "N"
        End If
        If Mid(wc_texto, 1, 4) = "ERRO" Then
            Return "S"
        End If
        ' Mid is 1-based. Text shorter than 58 characters yields "", which differs from "0", so it
        ' returns "S".
        If Mid(wc_texto, 58, 1) <> "0" Then
            Return "S"
        End If
        ' Each code is searched anywhere in the text, so its position in the response does not
        ' matter.
        If verificar_texto_existe_string(wc_texto, "129124RG") Then
            Return "S"
        End If
        If verificar_texto_existe_string(wc_texto, "129124IA") Then
            Return "S"
        End If
        If verificar_texto_existe_string(wc_texto, "129124EC") Then
            Return "S"
        End If
        If verificar_texto_existe_string(wc_texto, "129124AL") Then
            Return "S"
        End If
        If verificar_texto_existe_string(wc_texto, "129124SF") Then
            Return "S"
        End If
        If verificar_texto_existe_string(wc_texto, "129124OJ") Then
            Return "S"
        End If
        If verificar_texto_existe_string(wc_texto, "129124TP") Then
            Return "S"
        End If
        Return "N"
    End Function
    ''' <summary>
    ''' Returns 1 whenever the score cannot be read, so the default and the failure cases give the
    ''' same value.
    ''' </summary>
    Public Function valida_retorno_boavista_score(wc_texto As String) As Integer
        Dim wn_score As Integer = 1
        '0 - Passou
        '1 - Não Passou
        '2 - ERRO - nao retornou
        If Mid(wc_texto, 60, 1) <> "0" Then
            Return 1
        End If
        If Mid(wc_texto, 1, 4) = "ERRO" Then
            Return 1
        End If
        ' Reads 4 characters starting at position 94. For example, "0650" gives 650, while blanks
        ' or letters fail IsNumeric and give 1.
        Dim wc_score As String = Mid(wc_texto, 94, 4)
        If IsNumeric(wc_score) Then
            wn_score = CInt(wc_score)
        Else
            wn_score = 1
        End If
        Return wn_score
    End Function
End Module
