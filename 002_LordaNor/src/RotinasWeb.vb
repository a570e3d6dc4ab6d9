Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports System.Net

''' <summary>
''' Wraps calls to external services and local helpers so the rest of the program gets plain
''' results: a postal-code lookup copied into a caller's table, tax-code checks, SMS dispatch and
''' message templating, and a status update routed by access type. The webdne and webAdmLordaNor
''' clients are pointed at endpoints held in module-level settings before each call. Three of the
''' methods wrap the call with Rotinas.exibir_aguardando and fechar_aguardando. Errors in the
''' service calls are caught and turned into an empty table, False or a status code instead of being
''' thrown.
''' </summary>
Module RotinasWeb

    ''===================================================================================
    Public Function popular_tabela_cep(ByVal wc_cep As String, ByVal wn_origem As Integer, ByVal tbCEP As DataTable) As Boolean
        Try
            ' The number is built from characters 1-5 and 7-9, skipping the separator at position
            ' 6, so "12345-678" becomes 12345678; a leading zero is lost ("01310-100" gives
            ' 1310100), and non-digits make CInt throw, which clears tbCEP.
            Dim wn_cep As Integer = CInt(Mid(wc_cep, 1, 5) + Mid(wc_cep, 7, 3))

            Dim ds2 As New DataSet
            Dim Objsvc As New webdne.ServiceSoapClient
            Objsvc.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWebDNE)


            ds2 = Objsvc.consulta_cep(8026, wn_origem, wn_cep)

            ' If no row comes back, tbCEP keeps whatever it held before. The function returns True
            ' on every path, so callers must inspect tbCEP rather than the result.
            If Not ds2.Tables(0).Rows.Count = 0 Then
                With ds2.Tables(0).Rows(0)
                    ' Clearing and then adding leaves exactly one row at index 0. tbCEP must
                    ' already have the six target columns.
                    tbCEP.Rows.Clear()
                    tbCEP.Rows.Add()
                    ' Mid cuts each text to its column width (10, 60, 40, 40) before uppercasing;
                    ' estado and the IBGE code are copied unchanged.
                    tbCEP.Rows(0).Item("tipologradouro") = UCase(Mid(.Item("tipologradouro"), 1, 10))
                    tbCEP.Rows(0).Item("logradouro") = UCase(Mid(.Item("logradouro"), 1, 60))
                    tbCEP.Rows(0).Item("bairro") = UCase(Mid(.Item("bairro"), 1, 40))
                    tbCEP.Rows(0).Item("cidade") = UCase(Mid(.Item("cidade"), 1, 40))
                    tbCEP.Rows(0).Item("estado") = .Item("estado")
                    tbCEP.Rows(0).Item("cidadeibge") = .Item("ibge")
                End With
            End If
        Catch ex As Exception
            tbCEP.Rows.Clear()
        End Try
        Return True
    End Function
    Public Function validar_ncm(ByVal wc_ncm As String) As Boolean
        Dim wl_retorno As Boolean = False

        Try
            ' The Finally block closes the wait indicator on every path, including after
            ' erro_comum has shown the message.
            Rotinas.exibir_aguardando()
            Dim Objsvc As New webAdmLordaNor.AdmServiceNVSoapClient
            Objsvc.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWebVelmerex)
            wl_retorno = Objsvc.webvelmerex_verifica_ncm(wc_ncm)
        Catch ex As Exception
            Rotinas.erro_comum(ex.Message)
            wl_retorno = False
        Finally
            Rotinas.fechar_aguardando()
        End Try
        Return wl_retorno
    End Function
    Public Function validar_ncm_tributos(ByVal wc_ncm As String) As DataTable
        ' The result starts as one row marked valid with zero rates. No rows afterward means the
        ' check could not be made, while valido False means the service found nothing for the
        ' code.
        Dim tbRetorno As New DataTable("retorno")

        tbRetorno.Columns.Add("valido", GetType(Boolean))
        tbRetorno.Columns.Add("itotal", GetType(Single))
        tbRetorno.Columns.Add("ifederal", GetType(Single))
        tbRetorno.Columns.Add("iestadual", GetType(Single))

        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("valido") = True
        tbRetorno.Rows(0).Item("itotal") = 0
        tbRetorno.Rows(0).Item("ifederal") = 0
        tbRetorno.Rows(0).Item("iestadual") = 0

        Dim tbConsulta As New DataTable("tbConsulta")

        Try
            Rotinas.exibir_aguardando()
            Dim Objsvc As New webAdmLordaNor.AdmServiceNVSoapClient
            Objsvc.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWebVelmerex)
            tbConsulta = Objsvc.webvelmerex_verifica_ncm_tributos(wc_ncm)
            ' When Rotinas.tb_Vazia reports the service result as empty, the default row is
            ' removed.
            If Rotinas.tb_Vazia(tbConsulta) Then
                tbRetorno.Rows.Clear()
            Else
                If tbConsulta.Rows.Count = 0 Then
                    tbRetorno.Rows(0).Item("valido") = False
                Else
                    ' The total is the sum of the federal and state rates rounded to two places,
                    ' e.g. 13.45 + 18 gives 31.45.
                    tbRetorno.Rows(0).Item("itotal") = Math.Round(tbConsulta.Rows(0).Item("ifederal") + tbConsulta.Rows(0).Item("iestadual"), 2)
                    tbRetorno.Rows(0).Item("ifederal") = tbConsulta.Rows(0).Item("ifederal")
                    tbRetorno.Rows(0).Item("iestadual") = tbConsulta.Rows(0).Item("iestadual")
                End If
            End If
        Catch ex As Exception
            tbRetorno.Rows.Clear()
        Finally
            Rotinas.fechar_aguardando()
        End Try
        Return tbRetorno
    End Function
#Region "SMS"
    Public Function enviarSMS(ByVal wl_enviolocal As Boolean) As String
        Dim wc_status As String = "ZZZ"
        ' Status "DLL" marks that the SMS API is off; "ZZZ" is returned when sending throws.
        If Not stSMS.sms_api Then
            wc_status = "DLL"
        Else
            Try
                ' stSMS.fone is rewritten in place, so a second call on the same state adds
                ' another "55" prefix.
                stSMS.fone = RotinasTexto.conteudo_string_caracteres_validos(stSMS.fone, "0123456789")
                stSMS.fone = "55" + stSMS.fone
                If wl_enviolocal Then
                    wc_status = sms_zenvia.enviar_sms_zenvia_api_local(stSMS.fone, stSMS.mensagem, stSMS.senha, stSMS.usuario)
                Else
                    wc_status = sms_zenvia.enviar_sms_comtele_api_local(stSMS.fone, stSMS.mensagem, stSMS.senha, stSMS.usuario)
                End If
            Catch ex As Exception
                wc_status = "ZZZ"
            End Try
        End If
        Return wc_status
    End Function
    Public Function gerar_mensagem_sms_cashback(ByVal wc_mensagempadrao As String, ByVal wc_nome As String, ByVal wd_validade As Date, ByVal wn_valor As Single, ByVal wc_codigo As String, ByVal wn_codtipo As Integer,
                                                ByVal wn_percentualmin As Single, ByVal wn_canalenvio As Integer, ByVal wn_compraminima As Single, ByVal wd_dtemissao As Date) As String
        Dim wc_Mensagem As String = wc_mensagempadrao
        wc_nome = RotinasTexto.bloco_da_linha(wc_nome, 1)
        wc_nome = Mid(wc_nome, 1, 15)
        ' Dates are rendered as dd/mm/yy by taking the last two digits of the four-digit year.
        Dim wc_validade As String = strzeron(wd_validade.Day, 2) & "/" & strzeron(wd_validade.Month, 2) & "/" & Mid(strzeron(wd_validade.Year, 4), 3, 2)
        Dim wc_valor As String = ""
        ' Types 1 and 3 show two decimals and type 2 none; any other type leaves CBVALOR empty.
        Select Case wn_codtipo
            Case 1
                wc_valor = Format(wn_valor, "n2")
            Case 2
                wc_valor = Format(wn_valor, "n0")
            Case 3
                wc_valor = Format(wn_valor, "n2")
        End Select

        Dim wn_cedent As Single = 0
        Select Case wn_codtipo
            Case 1 'cashback
                ' Only cashback derives a maximum purchase value; desconto and buyone leave it at
                ' zero, so CBMAXVALOR shows a formatted zero.
                If wn_percentualmin = 100 Or wn_percentualmin = 0 Then
                    wn_cedent = wn_valor
                    wn_cedent = Math.Round(wn_cedent, 2)
                Else
                    ' The value is scaled back from the minimum percentage, rounded to cents and
                    ' then raised to a whole number, e.g. 10 at 30% gives 33.333, then 33.33, then
                    ' 34.
                    wn_cedent = ((wn_valor * 100) / wn_percentualmin)
                    wn_cedent = Math.Ceiling(Math.Round(wn_cedent, 2))
                End If
            Case 2 'desconto
            Case 3 'buyone
        End Select
        Dim wc_valormaximo As String = Format(wn_cedent, "n2")
        Dim wc_valorcompramin As String = Format(wn_compraminima, "n2")
        ' The start date shown is the day after emission.
        wd_dtemissao = wd_dtemissao.AddDays(1)
        Dim wc_validadeInicio As String = strzeron(wd_dtemissao.Day, 2) & "/" & strzeron(wd_dtemissao.Month, 2) & "/" & Mid(strzeron(wd_dtemissao.Year, 4), 3, 2)


        ' Each placeholder is replaced by a case-sensitive String.Replace.
        wc_Mensagem = wc_Mensagem.Replace("CBNOME", wc_nome)
        wc_Mensagem = wc_Mensagem.Replace("CBVALOR", wc_valor)
        wc_Mensagem = wc_Mensagem.Replace("CBVALIDADE", wc_validade)
        wc_Mensagem = wc_Mensagem.Replace("CBCODIGO", wc_codigo)
        wc_Mensagem = wc_Mensagem.Replace("CBMAXVALOR", wc_valormaximo)
        wc_Mensagem = wc_Mensagem.Replace("CBCOMPRA", wc_valorcompramin)
        wc_Mensagem = wc_Mensagem.Replace("CBDATAINICIO", wc_validadeInicio)
        ' Only channel 1 passes the text through RotinasTexto.acentosSMS.
        If wn_canalenvio = 1 Then wc_Mensagem = RotinasTexto.acentosSMS(wc_Mensagem)


        Return wc_Mensagem
    End Function
#End Region

    Public Function cb_mudar_status_vencido() As Boolean
        Dim wl_retorno As Boolean = True
        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly; any other type uses the retaguarda
            ' client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                wl_retorno = WebServiceLocal.CB_MudarStatusVencido(wn_wregcliente)
            Else
                Dim Objsvc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Objsvc = criar_obj_web(0)
                wl_retorno = Objsvc.CB_MudarStatusVencido(wn_wregcliente)
            End If

            fechar_aguardando()
            Return wl_retorno
        Catch ex As Exception
            ' On error, the wait indicator is still closed before returning False.
            fechar_aguardando()
            Return False
        End Try
    End Function

End Module
