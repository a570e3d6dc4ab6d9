' Builds the totals, transport, payment and additional-information parts of an NF-e request as tag
' strings appended to the form's shared wc_tagenvio buffer. The data comes from the first row of
' the dsNota tables plus running totals held in form fields. Each montagem_ function here only
' appends and returns True, so the order in which a caller invokes them is the order of the
' elements, and wc_tagenvio must be cleared before a new request. retorna_string_ref returns its
' referenced-documents fragment instead of appending it. The consult and correction-letter
' handlers clear the buffer, build a request, send it with EnvioAutomatico, and branch on the
' return code shown in lblCodigoRetorno.
Imports System.Xml
Imports DevExpress
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Partial Public Class frmNFE_Emitir
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Appends the total element: ICMStot always, then IBSCBSTot only when the reform phase
    ''' applies. It reads header totals from nfe_cabec and the ST, FCP, destination and reform
    ''' totals from form fields that must already be filled.
    ''' </summary>
    Public Function montagem_total() As Boolean
        Dim wn_valtotnota As Single = 0
        Dim wn_optcontabil As Integer = 1
        ' The store regime picks which nfe_cfop column decides whether the ICMS base is reported.
        ' A regime other than 1, 2 or 3 keeps the default of 1, so the base is reported.
        Select Case dsNota.Tables("loja").Rows(0).Item("cod_regime")
            Case 3
                wn_optcontabil = dsNota.Tables("nfe_cfop").Rows(0).Item("optBaseNormalICMS")
            Case 1
                wn_optcontabil = dsNota.Tables("nfe_cfop").Rows(0).Item("optBaseSimplesICMS")
            Case 2
                wn_optcontabil = dsNota.Tables("nfe_cfop").Rows(0).Item("optBaseSubICMS")
        End Select

        With dsNota.Tables("nfe_cabec").Rows(0)
            wn_valtotnota = .Item("tot_produtos") - .Item("tot_desconto")
            wn_valtotnota = Math.Round(wn_valtotnota, 2)


            wc_tagenvio = wc_tagenvio & "<total>"
            wc_tagenvio = wc_tagenvio & "<ICMStot>"

            ' Only a flag value of 1 writes tot_bc. Any other value writes a zero base while still
            ' writing the ICMS value from tot_icms.
            If wn_optcontabil = 1 Then
                wc_tagenvio = wc_tagenvio & "<vBC_ttlnfe>" & RotinasNFE.retorna_valor_string(.Item("tot_bc"), 2) & "</vBC_ttlnfe>"
            Else
                wc_tagenvio = wc_tagenvio & "<vBC_ttlnfe>0.00</vBC_ttlnfe>"
            End If

            wc_tagenvio = wc_tagenvio & "<vICMS_ttlnfe>" & RotinasNFE.retorna_valor_string(.Item("tot_icms"), 2) & "</vICMS_ttlnfe>"
            wc_tagenvio = wc_tagenvio & "<vICMSDeson_ttlnfe>0.00</vICMSDeson_ttlnfe>"

            ' Interstate sales to non-contributors add the FCP and destination-state ICMS totals
            ' from wn_totFCB and wn_totdest. When finNFE is 4, the destination ICMS is written as
            ' zero instead.
            If wl_interestadualnaocontribuinte = True Then
                wc_tagenvio = wc_tagenvio & "<vFCPUFDest_ttlnfe>" & RotinasNFE.retorna_valor_string(wn_totFCB, 2) & "</vFCPUFDest_ttlnfe>"
                If dsNota.Tables("nfe_cfop").Rows(0).Item("finNFE") = 4 Then
                    wc_tagenvio = wc_tagenvio & "<vICMSUFDest_ttlnfe>" & RotinasNFE.retorna_valor_string(0, 2) & "</vICMSUFDest_ttlnfe>"
                Else
                    wc_tagenvio = wc_tagenvio & "<vICMSUFDest_ttlnfe>" & RotinasNFE.retorna_valor_string(wn_totdest, 2) & "</vICMSUFDest_ttlnfe>"
                End If
            End If

            ' A zero wn_totbcst writes both ST tags as 0.00. Otherwise the ST value comes from
            ' wn_totbcst and the ST base from the header's tot_bc.
            If wn_totbcst = 0 Then
                wc_tagenvio = wc_tagenvio & "<vBCST_ttlnfe>0.00</vBCST_ttlnfe>"
                wc_tagenvio = wc_tagenvio & "<vST_ttlnfe>0.00</vST_ttlnfe>"
            Else
                wc_tagenvio = wc_tagenvio & "<vBCST_ttlnfe>" & RotinasNFE.retorna_valor_string(.Item("tot_bc"), 2) & "</vBCST_ttlnfe>"
                wc_tagenvio = wc_tagenvio & "<vST_ttlnfe>" & RotinasNFE.retorna_valor_string(wn_totbcst, 2) & "</vST_ttlnfe>"
            End If

            wc_tagenvio = wc_tagenvio & "<vProd_ttlnfe>" & RotinasNFE.retorna_valor_string(.Item("tot_produtos"), 2) & "</vProd_ttlnfe>"
            wc_tagenvio = wc_tagenvio & "<vFrete_ttlnfe>" & RotinasNFE.retorna_valor_string(.Item("tot_frete"), 2) & "</vFrete_ttlnfe>"
            wc_tagenvio = wc_tagenvio & "<vSeg_ttlnfe>0.00</vSeg_ttlnfe>"
            wc_tagenvio = wc_tagenvio & "<vDesc_ttlnfe>" & RotinasNFE.retorna_valor_string(.Item("tot_desconto"), 2) & "</vDesc_ttlnfe>"
            wc_tagenvio = wc_tagenvio & "<vII_ttlnfe>0.00</vII_ttlnfe>"
            wc_tagenvio = wc_tagenvio & "<vIPI_ttlnfe>" & RotinasNFE.retorna_valor_string(.Item("tot_ipi"), 2) & "</vIPI_ttlnfe>"
            wc_tagenvio = wc_tagenvio & "<vPIS_ttlnfe>" & RotinasNFE.retorna_valor_string(.Item("tot_pis"), 2) & "</vPIS_ttlnfe>"
            wc_tagenvio = wc_tagenvio & "<vCOFINS_ttlnfe>" & RotinasNFE.retorna_valor_string(.Item("tot_cofins"), 2) & "</vCOFINS_ttlnfe>"
            wc_tagenvio = wc_tagenvio & "<vOutro>" & RotinasNFE.retorna_valor_string(.Item("voutras"), 2) & "</vOutro>"

            ' The ST total is added on top of the stored header total. For example, tot_nota
            ' 100.00 with wn_totbcst 12.50 gives vNF 112.50.
            If wn_totbcst = 0 Then
                wc_tagenvio = wc_tagenvio & "<vNF>" & RotinasNFE.retorna_valor_string(.Item("tot_nota"), 2) & "</vNF>"
            Else
                wc_tagenvio = wc_tagenvio & "<vNF>" & RotinasNFE.retorna_valor_string(.Item("tot_nota") + wn_totbcst, 2) & "</vNF>"
            End If

            wc_tagenvio = wc_tagenvio & "<vTotTrib_ttlnfe>0.00</vTotTrib_ttlnfe>"
            wc_tagenvio = wc_tagenvio & "</ICMStot>"

            ' The IBS/CBS group needs both ativar_reforma returning True for the configured phase
            ' and regime and wl_semgruporeforma being False. wn_totIBS fills both vIBSUF and vIBS,
            ' municipal IBS and all deferral, refund and credit values are fixed at zero, and CBS
            ' comes from wn_totCBS.
            If ativar_reforma(dsNota.Tables("parametros").Rows(0).Item("fase_reforma_tributaria"), dsNota.Tables("loja").Rows(0).Item("cod_regime")) = True Then

                If wl_semgruporeforma = False Then
                    wc_tagenvio = wc_tagenvio & "<IBSCBSTot>"

                    wc_tagenvio = wc_tagenvio & "<vBCIBSCBS>" & RotinasNFE.retorna_valor_string(wn_totBASE_Reforma, 2) & "</vBCIBSCBS>"

                    wc_tagenvio = wc_tagenvio & "<gIBS>"
                    wc_tagenvio = wc_tagenvio & "<gIBSUF>"
                    wc_tagenvio = wc_tagenvio & "<vDif>0.00</vDif>"
                    wc_tagenvio = wc_tagenvio & "<vDevTrib>0.00</vDevTrib>"
                    wc_tagenvio = wc_tagenvio & "<vIBSUF>" & RotinasNFE.retorna_valor_string(wn_totIBS, 2) & "</vIBSUF>"
                    wc_tagenvio = wc_tagenvio & "</gIBSUF>"

                    wc_tagenvio = wc_tagenvio & "<gIBSMun>"
                    wc_tagenvio = wc_tagenvio & "<vDif>0.00</vDif>"
                    wc_tagenvio = wc_tagenvio & "<vDevTrib>0.00</vDevTrib>"
                    wc_tagenvio = wc_tagenvio & "<vIBSMun>0.00</vIBSMun>"
                    wc_tagenvio = wc_tagenvio & "</gIBSMun>"
                    wc_tagenvio = wc_tagenvio & "<vIBS>" & RotinasNFE.retorna_valor_string(wn_totIBS, 2) & "</vIBS>"
                    wc_tagenvio = wc_tagenvio & "<vCredPres>0.00</vCredPres>"
                    wc_tagenvio = wc_tagenvio & "<vCredPresCondSus>0.00</vCredPresCondSus>"
                    wc_tagenvio = wc_tagenvio & "</gIBS>"

                    wc_tagenvio = wc_tagenvio & "<gCBS>"
                    wc_tagenvio = wc_tagenvio & "<vDif>0.00</vDif>"
                    wc_tagenvio = wc_tagenvio & "<vDevTrib>0.00</vDevTrib>"
                    wc_tagenvio = wc_tagenvio & "<vCBS>" & RotinasNFE.retorna_valor_string(wn_totCBS, 2) & "</vCBS>"
                    wc_tagenvio = wc_tagenvio & "<vCredPres>0.00</vCredPres>"
                    wc_tagenvio = wc_tagenvio & "<vCredPresCondSus>0.00</vCredPresCondSus>"
                    wc_tagenvio = wc_tagenvio & "</gCBS>"

                    wc_tagenvio = wc_tagenvio & "</IBSCBSTot>"

                End If

            End If

            ' Closes total after the optional reform group so that both ICMStot and IBSCBSTot sit
            ' inside it.
            wc_tagenvio = wc_tagenvio & "</total>"

        End With

        Return True

    End Function

    ''' <summary>
    ''' Appends the transp element: freight mode, optional carrier, and a single volume entry.
    ''' </summary>
    Public Function montagem_transportadora() As Boolean
        Dim wn_valtotnota As Single = 0

        With dsNota.Tables("nfe_cabec").Rows(0)

            wc_tagenvio = wc_tagenvio & "<transp>"

            ' cod_frete is written exactly as stored, without number formatting.
            wc_tagenvio = wc_tagenvio & "<modFrete>" & .Item("cod_frete") & "</modFrete>"

            ' The carrier block is written only when nfe_transportadora has rows, and only its
            ' first row is used.
            If dsNota.Tables("nfe_transportadora").Rows.Count <> 0 Then

                With dsNota.Tables("nfe_transportadora").Rows(0)

                    wc_tagenvio = wc_tagenvio & "<transporta>"

                    ' codpessoa 1 writes the CPF and 2 writes the CNPJ, both reduced to digits.
                    ' Any other value writes no document tag.
                    Select Case .Item("codpessoa")
                        Case 1
                            wc_tagenvio = wc_tagenvio & "<CPF_transp>" & RotinasNFE.retorna_so_numeros(.Item("cpf")) & "</CPF_transp>"
                        Case 2
                            wc_tagenvio = wc_tagenvio & "<CNPJ_transp>" & RotinasNFE.retorna_so_numeros(.Item("cnpj")) & "</CNPJ_transp>"
                            ' IE is written only for codpessoa 2, and is skipped when the trimmed
                            ' value is "ISENTO" or "NC".
                            If Trim(.Item("ie")) <> "ISENTO" And Trim(.Item("ie")) <> "NC" Then
                                wc_tagenvio = wc_tagenvio & "<IE_tranp>" & RotinasNFE.retorna_so_numeros(.Item("ie")) & "</IE_tranp>"
                            End If
                    End Select

                    Dim wc_endereco As String
                    ' The four address parts are trimmed and joined by single spaces before
                    ' accents are handled. An empty complement therefore leaves a trailing space
                    ' in the text passed to acentos.
                    wc_endereco = RotinasTexto.acentos(Trim(.Item("tipologradouro")) & " " & Trim(.Item("logradouro")) & " " & Trim(.Item("numero")) & " " & Trim(.Item("complemento")), True)

                    wc_tagenvio = wc_tagenvio & "<xNome_transp>" & Trim(RotinasTexto.acentos(.Item("razaonfe"), True)) & "</xNome_transp>"
                    wc_tagenvio = wc_tagenvio & "<xEnder>" & wc_endereco & "</xEnder>"
                    wc_tagenvio = wc_tagenvio & "<xMun_transp>" & Trim(RotinasTexto.acentos(.Item("cidade"), True)) & "</xMun_transp>"
                    wc_tagenvio = wc_tagenvio & "<UF_transp>" & Trim(RotinasTexto.acentos(.Item("estado"), True)) & "</UF_transp>"

                    wc_tagenvio = wc_tagenvio & "</transporta>"

                End With

            End If

            ' Exactly one volItem is always written, with nVol fixed at 1. The inner With reads
            ' the same nfe_cabec row as the outer one.
            wc_tagenvio = wc_tagenvio & "<vol>"
            wc_tagenvio = wc_tagenvio & "<volItem>"
            With dsNota.Tables("nfe_cabec").Rows(0)
                wc_tagenvio = wc_tagenvio & "<qVol>" & .Item("qtdvolumes").ToString & "</qVol>"
                wc_tagenvio = wc_tagenvio & "<esp>" & Trim(RotinasTexto.acentos(.Item("especie"), True)) & "</esp>"
                wc_tagenvio = wc_tagenvio & "<nVol>1</nVol>"
                ' Both weights use three decimals and are written only when net weight is nonzero.
                ' A nonzero gross weight with zero net weight is therefore omitted.
                If .Item("pesol") <> 0 Then
                    wc_tagenvio = wc_tagenvio & "<pesoL_transp>" & RotinasNFE.retorna_valor_string(.Item("pesol"), 3) & "</pesoL_transp>"
                    wc_tagenvio = wc_tagenvio & "<pesoB_transp>" & RotinasNFE.retorna_valor_string(.Item("pesob"), 3) & "</pesoB_transp>"
                End If
            End With
            wc_tagenvio = wc_tagenvio & "</volItem>"
            wc_tagenvio = wc_tagenvio & "</vol>"

            wc_tagenvio = wc_tagenvio & "</transp>"

        End With

        Return True

    End Function

    ''' <summary>
    ''' Appends a fixed payment group with tPag 90, vPag 0.00 and tpIntegra 2, whatever the note's
    ''' totals are. It reads no data from dsNota.
    ''' </summary>
    Public Function montagem_pag() As Boolean
        '<pag>
        '        <pagItem>
        '        <tPag>90</tPag>
        '        <vPag>0.00</vPag>
        '        <card>
        '        <tpIntegra>2</tpIntegra>
        '        </card>
        '       </pagItem>
        '      </pag>

        wc_tagenvio = wc_tagenvio & "<pag><pagItem><tPag>90</tPag><vPag>0.00</vPag><card><tpIntegra>2</tpIntegra></card></pagItem></pag>"

        Return True

    End Function

    ''' <summary>
    ''' Builds the infCpl text from up to three segments joined by "|": the IBPT tax message, the
    ''' header's infCpl text, and the ICMS credit statement, in that order.
    ''' </summary>
    Public Function montagem_infcomplementares() As Boolean
        Dim wl_ibpt_formato As Boolean = False
        Dim wn_valribpt As Single = dsNota.Tables("nfe_cabec").Rows(0).Item("tot_ibpt")
        Dim wn_totnota As Single = dsNota.Tables("nfe_cabec").Rows(0).Item("tot_nota")
        Dim wc_MSG_ibpt_percent As String = ""
        Dim wc_msg_ibpt As String = ""
        Dim wc_infOutros_Fisco As String
        Dim wc_infOutros_Contribuinte As String

        ' The regime picks which nfe_cfop flag enables the IBPT message. Regimes other than 1, 2
        ' or 3 leave it off.
        Select Case dsNota.Tables("loja").Rows(0).Item("cod_regime")
            Case 3
                If dsNota.Tables("nfe_cfop").Rows(0).Item("ibptnormal") = True Then
                    wl_ibpt_formato = True
                End If
            Case 1
                If dsNota.Tables("nfe_cfop").Rows(0).Item("ibptsimples") = True Then
                    wl_ibpt_formato = True
                End If
            Case 2
                If dsNota.Tables("nfe_cfop").Rows(0).Item("ibptsub") = True Then
                    wl_ibpt_formato = True
                End If
        End Select

        ' The header text is trimmed. Only when it is non-empty are accents handled and line
        ' breaks converted by incluir_tag_enter.
        wc_infOutros_Fisco = Trim(dsNota.Tables("nfe_cabec").Rows(0).Item("infCpl"))
        wc_infOutros_Contribuinte = ""
        If wc_infOutros_Fisco <> "" Then
            wc_infOutros_Fisco = RotinasTexto.acentos(wc_infOutros_Fisco, True)
            wc_infOutros_Fisco = Rotinas.incluir_tag_enter(wc_infOutros_Fisco)
        End If

        If wl_ibpt_formato = True Then
            ' The message needs the flag on and a nonzero tot_ibpt. For example, 31.50 of tax on a
            ' 200.00 note gives "Valor Aproximado dos Tributos R$ 31.50 (15.75%) Fonte IBPT", with
            ' separators following the current culture.
            If wn_valribpt <> 0 Then
                wc_MSG_ibpt_percent = retorna_percentual_ibpt(wn_totnota, wn_valribpt)
                wc_msg_ibpt = "Valor Aproximado dos Tributos R$ " & Format(wn_valribpt, "n2") & " " & wc_MSG_ibpt_percent & " Fonte IBPT"
            End If
        End If

        ' With both parts present, the result is "IBPT message|header text". With only one
        ' present, that part is used alone.
        If wc_msg_ibpt <> "" Then
            wc_infOutros_Contribuinte = wc_msg_ibpt
            If wc_infOutros_Fisco <> "" Then
                wc_infOutros_Contribuinte = wc_infOutros_Contribuinte & "|" & wc_infOutros_Fisco
            End If
        Else
            If wc_infOutros_Fisco <> "" Then
                wc_infOutros_Contribuinte = wc_infOutros_Fisco
            End If
        End If

        ' The credit statement is added only when wn_totalAproveitaCredito is nonzero, reading the
        ' rate from the first row of nfe_cfopaproveitacredito, which must then have a row. The
        ' ChrW(160) non-breaking spaces keep "123, de 2006" together.
        If wn_totalAproveitaCredito <> 0 Then
            Dim wc_aproveitacredito As String = ""
            wc_aproveitacredito = wc_aproveitacredito & "Permite o aproveitamento do credito de ICMS no valor de R$ "
            wc_aproveitacredito = wc_aproveitacredito & Format(wn_totalAproveitaCredito, "n2")
            wc_aproveitacredito = wc_aproveitacredito & ", correspondente a aliquota de "
            wc_aproveitacredito = wc_aproveitacredito & Format(dsNota.Tables("nfe_cfopaproveitacredito").Rows(0).Item("aliquota"), "n2")
            wc_aproveitacredito = wc_aproveitacredito & "%, " & "nos termos do Art. 23, §1º, da Lei Complementar nº" & ChrW(160) & "123," & ChrW(160) & "de" & ChrW(160) & "2006."

            If wc_infOutros_Contribuinte = "" Then
                wc_infOutros_Contribuinte = wc_aproveitacredito
            Else
                wc_infOutros_Contribuinte = wc_infOutros_Contribuinte & "|" & wc_aproveitacredito
            End If
        End If

        ' infAdic is always written, even with empty text, in which case it gives
        ' "<infAdic><infCpl></infCpl></infAdic>".
        wc_tagenvio = wc_tagenvio & "<infAdic><infCpl>" & wc_infOutros_Contribuinte & "</infCpl></infAdic>"

        Return True

    End Function

    ''' <summary>
    ''' Returns the tax share of the note as "(xx.xx%)". For example, 31.5 over 200 gives
    ''' 100*31.5/200 = 15.75, so "(15.75%)". A zero note value returns an empty string, which leaves
    ''' two spaces in the caller's message.
    ''' </summary>
    Function retorna_percentual_ibpt(wn_valornota As Single, wn_valoribpt As Single) As String
        Dim wc_retorno As String = ""
        Dim wn_percentual As Single = 0

        If wn_valornota <> 0 Then
            wn_percentual = ((100 * wn_valoribpt) / wn_valornota)
            wn_percentual = Math.Round(wn_percentual, 2)
            wc_retorno = "(" & Format(wn_percentual, "n2") & "%)"
        End If

        Return wc_retorno

    End Function

    ''' <summary>
    ''' Builds the referenced-documents fragment, one NFRefItem per row that has a key, an ECF
    ''' model, or both. It returns an empty string when nfe_ref has no rows.
    ''' </summary>
    Function retorna_string_ref() As String
        Dim wc_string As String = ""

        If dsNota.Tables("nfe_ref").Rows.Count = 0 Then
            Return wc_string
        End If

        wc_string = wc_string & "<NFRef>"
        Dim wn_i As Integer

        For wn_i = 0 To dsNota.Tables("nfe_ref").Rows.Count - 1
            With dsNota.Tables("nfe_ref").Rows(wn_i)
                ' Rows where both referencia and refECF are blank are skipped. If every row is
                ' blank, the result is "<NFRef></NFRef>".
                If Trim(.Item("referencia")) <> "" Or Trim(.Item("refECF")) <> "" Then
                    wc_string = wc_string & "<NFRefItem>"
                    If Trim(.Item("referencia")) <> "" Then
                        wc_string = wc_string & "<refNFe>" & Trim(.Item("referencia")) & "</refNFe>"
                    End If
                    ' nECF and nCOO are written only alongside a non-blank refECF, trimmed but not
                    ' otherwise checked.
                    If Trim(.Item("refECF")) <> "" Then
                        wc_string = wc_string & "<mod_refECF>" & Trim(.Item("refECF")) & "</mod_refECF>"
                        wc_string = wc_string & "<nECF_refECF>" & Trim(.Item("nECF")) & "</nECF_refECF>"
                        wc_string = wc_string & "<nCOO_refECF>" & Trim(.Item("nCOO")) & "</nCOO_refECF>"
                    End If
                    wc_string = wc_string & "</NFRefItem>"
                End If
            End With
        Next
        wc_string = wc_string & "</NFRef>"


        Return wc_string

    End Function

    ''' <summary>
    ''' Opens whatever path is currently shown in lblPDF with the shell's default handler.
    ''' </summary>
    Private Sub lblPDF_Click(sender As Object, e As EventArgs) Handles lblPDF.Click
        System.Diagnostics.Process.Start(lblPDF.Text)
    End Sub

    ''' <summary>
    ''' Opens whatever path is currently shown in lblXML with the shell's default handler.
    ''' </summary>
    Private Sub lblXML_Click(sender As Object, e As EventArgs) Handles lblXML.Click
        System.Diagnostics.Process.Start(lblXML.Text)
    End Sub

    ''' <summary>
    ''' Runs a status consultation: confirm, build the request, send it, then save the result only
    ''' when the returned code is "100".
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles cmdConsulta.Click
        If Not Rotinas.confirma("Consulta", "Confirma Consulta da Nota Fiscal?") Then
            Exit Sub
        End If
        ' cmdEmitir is re-enabled only on the two exception paths. After a return-code message it
        ' stays disabled.
        cmdEmitir.Enabled = False
        Rotinas.exibir_aguardando()

        ' Clears the shared buffer so montagem_Consulta starts a new request rather than appending
        ' to an earlier one.
        wc_tagenvio = ""
        Dim wc_msg As String

        Try
            montagem_Consulta()
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.mensagem("Atenção", "Erro na montagem do XML de envio.")
            cmdEmitir.Enabled = True
            Exit Sub
        End Try

        Try
            EnvioAutomatico(True)
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.mensagem("Atenção", "Erro no envio do XML para Sefaz.")
            cmdEmitir.Enabled = True
            Exit Sub
        End Try


        tabResultado.Visible = True
        ' A return code of "117" and any code other than "100" both stop before anything is saved.
        ' Each shows its own message and closes the waiting screen first.
        If lblCodigoRetorno.Text = "117" Then
            Rotinas.fechar_aguardando()
            Rotinas.mensagem("Consulta", "Documento foi cancelado ou documento não encontrado.")
            Exit Sub
        End If
        If lblCodigoRetorno.Text <> "100" Then
            Rotinas.fechar_aguardando()
            Rotinas.mensagem("Consulta", "Documento não homologado.")
            Exit Sub
        End If

        ' An empty string from preencher_gravar_retorno_consulta means success, and only that path
        ' sets stNFE.confirma to True.
        wc_msg = preencher_gravar_retorno_consulta()
        Rotinas.fechar_aguardando()
        If wc_msg <> "" Then
            Rotinas.mensagem("Atenção", wc_msg)
            Exit Sub
        End If

        stNFE.confirma = True

    End Sub

    ''' <summary>
    ''' Sends a correction letter using the same build, send and check sequence as the consultation,
    ''' passing False to EnvioAutomatico.
    ''' </summary>
    Private Sub cmdCCe_Click(sender As Object, e As EventArgs) Handles cmdCCe.Click
        Dim wc_msg As String
        ' The trimmed text is written back to the box before the length check, so 14 characters
        ' surrounded by spaces are still rejected.
        txtCorrecao.Text = Trim(txtCorrecao.Text)
        If Len(txtCorrecao.Text) < 15 Then
            Rotinas.mensagem("Atenção", "Descrição da correção deve ter no mínimo 15 caracteres.")
            Exit Sub
        End If

        If Not Rotinas.confirma("CCe", "Confirma emissão de Carta de Correção ?") Then
            Exit Sub
        End If
        cmdEmitir.Enabled = False
        Rotinas.exibir_aguardando()

        ' Clears the shared buffer so montagem_cce starts a new request.
        wc_tagenvio = ""

        Try
            montagem_cce()
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.mensagem("Atenção", "Erro na montagem do XML de envio.")
            cmdEmitir.Enabled = True
            Exit Sub
        End Try

        Try
            EnvioAutomatico(False)
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.mensagem("Atenção", "Erro no envio do XML para Sefaz.")
            cmdEmitir.Enabled = True
            Exit Sub
        End Try

        tabResultado.Visible = True
        ' These are the same return-code checks as the consultation, so nothing is saved unless
        ' the code is "100".
        If lblCodigoRetorno.Text = "117" Then
            Rotinas.fechar_aguardando()
            Rotinas.mensagem("CCe", "Documento foi cancelado ou documento não encontrado.")
            Exit Sub
        End If
        If lblCodigoRetorno.Text <> "100" Then
            Rotinas.fechar_aguardando()
            Rotinas.mensagem("CCe", "Documento não homologado.")
            Exit Sub
        End If

        ' A non-empty message from preencher_gravar_retorno_CCe is shown, and stNFE.confirma stays
        ' unchanged.
        wc_msg = preencher_gravar_retorno_CCe()
        Rotinas.fechar_aguardando()
        If wc_msg <> "" Then
            Rotinas.mensagem("Atenção", wc_msg)
            Exit Sub
        End If

        stNFE.confirma = True
    End Sub

End Class
