' Appends the totals, transport, payment and additional-information sections of an outgoing note
' XML to the form-level string wc_tagenvio, reading from dsNota tables such as nfe_cabec,
' nfe_cfop, loja and nfe_transportadora. Each montagem_ function only concatenates onto
' wc_tagenvio, so callers must run them in the order the sections should appear, on a string that
' already holds the earlier sections. retorna_string_ref instead returns its referenced-note block
' for the caller to place. The consultation and correction-letter handlers both clear wc_tagenvio,
' build a request, send it with EnvioAutomatico and check lblCodigoRetorno before saving the
' return and setting stNFE.confirma.
Imports RestSharp
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.TextBox

Partial Public Class frmNFE_QG_Emitir
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Opens &lt;total&gt;, writes the ICMStot group, may add the IBSCBSTot group, and closes
    ''' &lt;total&gt;. It always returns True, so any failure, such as a table without row 0,
    ''' reaches the caller as an exception.
    ''' </summary>
    Function montagem_total() As Boolean
        Dim wn_totprod As Single = 0
        ' Starts at 1 so that a cod_regime other than 1, 2 or 3 still reports the base from
        ' tot_bc.
        Dim wc_cbc_valido As Integer = 1

        ' The regime selects which nfe_cfop column decides whether the ICMS base is reported. For
        ' example, regime 1 reads optBaseSimplesICMS, and a 0 there makes vBC_ttlnfe 0.00.
        Select Case dsNota.Tables("loja").Rows(0).Item("cod_regime")
            Case 3
                wc_cbc_valido = dsNota.Tables("nfe_cfop").Rows(0).Item("optBaseNormalICMS")
            Case 1
                wc_cbc_valido = dsNota.Tables("nfe_cfop").Rows(0).Item("optBaseSimplesICMS")
            Case 2
                wc_cbc_valido = dsNota.Tables("nfe_cfop").Rows(0).Item("optBaseSubICMS")
        End Select

        Dim dr As DataRow = dsNota.Tables("nfe_cabec").Rows(0)
        wn_totprod = dr.Item("tot_produtos") - dr.Item("tot_desconto")
        wn_totprod = Math.Round(wn_totprod, 2)

        wc_tagenvio = wc_tagenvio & "<total>"
        wc_tagenvio = wc_tagenvio & "<ICMStot>"

        ' Only a value of exactly 1 writes tot_bc. Every other value writes a zero base.
        If wc_cbc_valido <> 1 Then
            wc_tagenvio = wc_tagenvio & "<vBC_ttlnfe>0.00</vBC_ttlnfe>"
        Else
            wc_tagenvio = wc_tagenvio & "<vBC_ttlnfe>" & retorna_valor_string(dr.Item("tot_bc"), 2) & "</vBC_ttlnfe>"
        End If
        wc_tagenvio = wc_tagenvio & "<vICMS_ttlnfe>" & retorna_valor_string(dr.Item("tot_icms"), 2) & "</vICMS_ttlnfe>"
        wc_tagenvio = wc_tagenvio & "<vICMSDeson_ttlnfe>0.00</vICMSDeson_ttlnfe>"

        ' The FCP and destination-ICMS tags appear only when this form-level flag is set. Their
        ' values come from the form-level totals wn_totFCB and wn_totdest.
        If wl_interestadualnaocontribuinte Then
            wc_tagenvio = wc_tagenvio & "<vFCPUFDest_ttlnfe>" & retorna_valor_string(wn_totFCB, 2) & "</vFCPUFDest_ttlnfe>"
            ' When finNFE equals 4, the destination ICMS is written as 0.00, while the FCP total
            ' above is still written.
            If dsNota.Tables("nfe_cfop").Rows(0).Item("finNFE") = 4 Then
                wc_tagenvio = wc_tagenvio & "<vICMSUFDest_ttlnfe>" & retorna_valor_string(0, 2) & "</vICMSUFDest_ttlnfe>"
            Else
                wc_tagenvio = wc_tagenvio & "<vICMSUFDest_ttlnfe>" & retorna_valor_string(wn_totdest, 2) & "</vICMSUFDest_ttlnfe>"
            End If
        End If

        ' A zero wn_totbcst writes both ST tags as 0.00. Otherwise vST carries wn_totbcst.
        If wn_totbcst = 0 Then
            wc_tagenvio = wc_tagenvio & "<vBCST_ttlnfe>0.00</vBCST_ttlnfe>"
            wc_tagenvio = wc_tagenvio & "<vST_ttlnfe>0.00</vST_ttlnfe>"
        Else
            wc_tagenvio = wc_tagenvio & "<vBCST_ttlnfe>" & retorna_valor_string(dr.Item("tot_bc"), 2) & "</vBCST_ttlnfe>"
            wc_tagenvio = wc_tagenvio & "<vST_ttlnfe>" & retorna_valor_string(wn_totbcst, 2) & "</vST_ttlnfe>"
        End If

        wc_tagenvio = wc_tagenvio & "<vProd_ttlnfe>" & retorna_valor_string(0, 2) & "</vProd_ttlnfe>"
        wc_tagenvio = wc_tagenvio & "<vFrete_ttlnfe>" & retorna_valor_string(0, 2) & "</vFrete_ttlnfe>"
        wc_tagenvio = wc_tagenvio & "<vSeg_ttlnfe>0.00</vSeg_ttlnfe>"
        wc_tagenvio = wc_tagenvio & "<vDesc_ttlnfe>" & retorna_valor_string(0, 2) & "</vDesc_ttlnfe>"
        wc_tagenvio = wc_tagenvio & "<vII_ttlnfe>0.00</vII_ttlnfe>"
        wc_tagenvio = wc_tagenvio & "<vIPI_ttlnfe>" & retorna_valor_string(dr.Item("tot_ipi"), 2) & "</vIPI_ttlnfe>"
        wc_tagenvio = wc_tagenvio & "<vPIS_ttlnfe>" & retorna_valor_string(dr.Item("tot_pis"), 2) & "</vPIS_ttlnfe>"
        wc_tagenvio = wc_tagenvio & "<vCOFINS_ttlnfe>" & retorna_valor_string(dr.Item("tot_cofins"), 2) & "</vCOFINS_ttlnfe>"
        wc_tagenvio = wc_tagenvio & "<vOutro>" & retorna_valor_string(0, 2) & "</vOutro>"

        If wn_totbcst = 0 Then
            wc_tagenvio = wc_tagenvio & "<vNF>" & retorna_valor_string(0, 2) & "</vNF>"
        Else
            wc_tagenvio = wc_tagenvio & "<vNF>" & retorna_valor_string(0, 2) & "</vNF>"
        End If

        wc_tagenvio = wc_tagenvio & "<vTotTrib_ttlnfe>0.00</vTotTrib_ttlnfe>"
        wc_tagenvio = wc_tagenvio & "</ICMStot>"
        ' The IBS/CBS group is added only when ativar_reforma accepts the reform phase from
        ' parametros together with the store regime, and wl_semgruporeforma is False. wn_totIBS is
        ' written twice, in gIBSUF and at group level, while the municipal IBS stays fixed at
        ' 0.00.
        If ativar_reforma(dsNota.Tables("parametros").Rows(0).Item("fase_reforma_tributaria"), dsNota.Tables("loja").Rows(0).Item("cod_regime")) = True Then
            If wl_semgruporeforma = False Then
                wc_tagenvio = wc_tagenvio & "<IBSCBSTot>"
                wc_tagenvio = wc_tagenvio & "<vBCIBSCBS>" & retorna_valor_string(wn_totBASE_Reforma, 2) & "</vBCIBSCBS>"
                wc_tagenvio = wc_tagenvio & "<gIBS>"
                wc_tagenvio = wc_tagenvio & "<gIBSUF>"
                wc_tagenvio = wc_tagenvio & "<vDif>0.00</vDif>"
                wc_tagenvio = wc_tagenvio & "<vDevTrib>0.00</vDevTrib>"
                wc_tagenvio = wc_tagenvio & "<vIBSUF>" & retorna_valor_string(wn_totIBS, 2) & "</vIBSUF>"
                wc_tagenvio = wc_tagenvio & "</gIBSUF>"
                wc_tagenvio = wc_tagenvio & "<gIBSMun>"
                wc_tagenvio = wc_tagenvio & "<vDif>0.00</vDif>"
                wc_tagenvio = wc_tagenvio & "<vDevTrib>0.00</vDevTrib>"
                wc_tagenvio = wc_tagenvio & "<vIBSMun>0.00</vIBSMun>"
                wc_tagenvio = wc_tagenvio & "</gIBSMun>"
                wc_tagenvio = wc_tagenvio & "<vIBS>" & retorna_valor_string(wn_totIBS, 2) & "</vIBS>"
                wc_tagenvio = wc_tagenvio & "<vCredPres>0.00</vCredPres>"
                wc_tagenvio = wc_tagenvio & "<vCredPresCondSus>0.00</vCredPresCondSus>"
                wc_tagenvio = wc_tagenvio & "</gIBS>"
                wc_tagenvio = wc_tagenvio & "<gCBS>"
                wc_tagenvio = wc_tagenvio & "<vDif>0.00</vDif>"
                wc_tagenvio = wc_tagenvio & "<vDevTrib>0.00</vDevTrib>"
                wc_tagenvio = wc_tagenvio & "<vCBS>" & retorna_valor_string(wn_totCBS, 2) & "</vCBS>"
                wc_tagenvio = wc_tagenvio & "<vCredPres>0.00</vCredPres>"
                wc_tagenvio = wc_tagenvio & "<vCredPresCondSus>0.00</vCredPresCondSus>"
                wc_tagenvio = wc_tagenvio & "</gCBS>"
                wc_tagenvio = wc_tagenvio & "</IBSCBSTot>"
            End If
        End If
        ' Closes the totals section. It must follow ICMStot and the optional IBSCBSTot so that
        ' both groups sit inside <total>.
        wc_tagenvio = wc_tagenvio & "</total>"

        dr = Nothing
        Return True
    End Function
    ''' <summary>
    ''' Writes &lt;transp&gt; with modFrete taken from nfe_cabec.cod_frete, then a
    ''' &lt;transporta&gt; block from the first carrier row if one exists, then exactly one volume
    ''' item.
    ''' </summary>
    Function montagem_transportadora() As Boolean
        Dim wn_totserv As Single = 0

        Dim dr As DataRow = dsNota.Tables("nfe_cabec").Rows(0)

        wc_tagenvio = wc_tagenvio & "<transp>"
        wc_tagenvio = wc_tagenvio & "<modFrete>" & dr.Item("cod_frete") & "</modFrete>"
        ' With an empty nfe_transportadora table, no carrier block is written, only the freight
        ' mode and the volumes.
        If dsNota.Tables("nfe_transportadora").Rows.Count <> 0 Then
            Dim xy As DataRow = dsNota.Tables("nfe_transportadora").Rows(0)
            wc_tagenvio = wc_tagenvio & "<transporta>"
            ' codpessoa 1 writes the CPF and 2 writes the CNPJ plus an optional IE, both reduced
            ' by retorna_so_numeros. Any other value writes no document tag.
            Select Case xy.Item("codpessoa")
                Case 1
                    wc_tagenvio = wc_tagenvio & "<CPF_transp>" & retorna_so_numeros(xy.Item("cpf")) & "</CPF_transp>"
                Case 2
                    wc_tagenvio = wc_tagenvio & "<CNPJ_transp>" & retorna_so_numeros(xy.Item("cnpj")) & "</CNPJ_transp>"
                    ' The IE tag is left out when the trimmed value is ISENTO or NC.
                    If Trim(xy.Item("ie")) <> "ISENTO" And Trim(xy.Item("ie")) <> "NC" Then
                        wc_tagenvio = wc_tagenvio & "<IE_tranp>" & retorna_so_numeros(xy.Item("ie")) & "</IE_tranp>"
                    End If
            End Select
            Dim wc_endereco As String
            ' The four address parts are trimmed separately and joined with single spaces, so an
            ' empty complemento leaves a trailing space. For example, "RUA", "A", "10" and "" give
            ' "RUA A 10 ".
            wc_endereco = Trim(xy.Item("tipologradouro")) & " " & Trim(xy.Item("logradouro")) & " " & Trim(xy.Item("numero")) & " " & Trim(xy.Item("complemento"))
            ' Each free-text carrier and volume field passes through RotinasTexto.acentos with
            ' True before it is inserted.
            wc_endereco = RotinasTexto.acentos(wc_endereco, True)
            wc_tagenvio = wc_tagenvio & "<xNome_transp>" & Trim(RotinasTexto.acentos(xy.Item("razaonfe"), True)) & "</xNome_transp>"
            wc_tagenvio = wc_tagenvio & "<xEnder>" & wc_endereco & "</xEnder>"
            wc_tagenvio = wc_tagenvio & "<xMun_transp>" & Trim(RotinasTexto.acentos(xy.Item("cidade"), True)) & "</xMun_transp>"
            wc_tagenvio = wc_tagenvio & "<UF_transp>" & Trim(RotinasTexto.acentos(xy.Item("estado"), True)) & "</UF_transp>"
            wc_tagenvio = wc_tagenvio & "</transporta>"
            xy = Nothing
        End If

        wc_tagenvio = wc_tagenvio & "<vol>"
        wc_tagenvio = wc_tagenvio & "<volItem>"
        ' Reads the same first nfe_cabec row again for the volume fields.
        Dim dr9 As DataRow = dsNota.Tables("nfe_cabec").Rows(0)
        wc_tagenvio = wc_tagenvio & "<qVol>" & dr9.Item("qtdvolumes").ToString & "</qVol>"
        wc_tagenvio = wc_tagenvio & "<esp>" & Trim(RotinasTexto.acentos(dr9.Item("especie"), True)) & "</esp>"
        ' nVol is fixed at 1, and qVol is copied as its plain ToString text.
        wc_tagenvio = wc_tagenvio & "<nVol>1</nVol>"
        ' Weights are written only when the net weight is non-zero. The gross weight then follows
        ' whatever its own value, with 3 decimals.
        If dr9.Item("pesol") <> 0 Then
            wc_tagenvio = wc_tagenvio & "<pesoL_transp>" & retorna_valor_string(dr9.Item("pesol"), 3) & "</pesoL_transp>"
            wc_tagenvio = wc_tagenvio & "<pesoB_transp>" & retorna_valor_string(dr9.Item("pesob"), 3) & "</pesoB_transp>"
        End If
        dr9 = Nothing
        wc_tagenvio = wc_tagenvio & "</volItem>"
        wc_tagenvio = wc_tagenvio & "</vol>"
        wc_tagenvio = wc_tagenvio & "</transp>"
        dr = Nothing
        Return True
    End Function
    ''' <summary>
    ''' Appends a payment block made of constant values, reading nothing from dsNota.
    ''' </summary>
    Function montagem_pag() As Boolean
        wc_tagenvio = wc_tagenvio & "<pag><pagItem><tPag>90</tPag><vPag>0.00</vPag><card><tpIntegra>2</tpIntegra></card></pagItem></pag>"
        Return True
    End Function
    ''' <summary>
    ''' Builds the infCpl text from up to three parts joined by "|", in this order: the tax
    ''' estimate, the free text from nfe_cabec.infCpl, and the credit notice.
    ''' </summary>
    Function montagem_infcomplementares() As Boolean
        Dim wl_ibpt As Boolean = False
        Dim wn_totibpt As Single
        Dim wn_total As Single
        Dim wc_percentual As String

        wc_percentual = ""
        wn_totibpt = dsNota.Tables("nfe_cabec").Rows(0).Item("tot_ibpt")
        wn_total = dsNota.Tables("nfe_cabec").Rows(0).Item("tot_nota")

        ' The regime picks which nfe_cfop flag enables the estimate line. Regimes other than 1 to
        ' 3 leave it off.
        Select Case dsNota.Tables("loja").Rows(0).Item("cod_regime")
            Case 3
                If dsNota.Tables("nfe_cfop").Rows(0).Item("ibptnormal") = True Then
                    wl_ibpt = True
                End If
            Case 1
                If dsNota.Tables("nfe_cfop").Rows(0).Item("ibptsimples") = True Then
                    wl_ibpt = True
                End If
            Case 2
                If dsNota.Tables("nfe_cfop").Rows(0).Item("ibptsub") = True Then
                    wl_ibpt = True
                End If
        End Select
        Dim wc_infcpL, wc_infoIBPT, wc_infFinal As String

        wc_infcpL = Trim(dsNota.Tables("nfe_cabec").Rows(0).Item("infCpl"))
        wc_infoIBPT = ""
        wc_infFinal = ""

        ' The free text goes through acentos and incluir_tag_enter only when it is non-empty after
        ' Trim.
        If wc_infcpL <> "" Then
            wc_infcpL = RotinasTexto.acentos(wc_infcpL, True)
            wc_infcpL = incluir_tag_enter(wc_infcpL)
        End If
        ' The estimate line needs both the regime flag and a non-zero tot_ibpt. For example,
        ' tot_ibpt 25 with tot_nota 200 gives the percentage part "(12.50%)", with number
        ' formatting following the current culture.
        If wl_ibpt Then
            If wn_totibpt <> 0 Then
                wc_percentual = retorna_percentual_ibpt(wn_total, wn_totibpt)
                wc_infoIBPT = "Valor Aproximado dos Tributos R$ " & Format(wn_totibpt, "n2") & " " & wc_percentual & " Fonte IBPT"
            Else
                wc_infoIBPT = ""
            End If

        End If
        ' When there is no estimate, the free text stands alone with no leading separator.
        If wc_infoIBPT <> "" Then
            wc_infFinal = wc_infoIBPT
            If wc_infcpL <> "" Then
                wc_infFinal = wc_infFinal & "|" & wc_infcpL
            End If
        Else
            If wc_infcpL <> "" Then
                wc_infFinal = wc_infcpL
            End If
        End If
        ' The credit notice is added when wn_totalAproveitaCredito is non-zero. It then reads
        ' aliquota from the first row of nfe_cfopaproveitacredito, so that table must have a row.
        If wn_totalAproveitaCredito <> 0 Then
            Dim wc_infoaproveitacredito As String
            wc_infoaproveitacredito = ""
            wc_infoaproveitacredito = wc_infoaproveitacredito & "Permite o aproveitamento do credito de ICMS no valor de R$ "
            wc_infoaproveitacredito = wc_infoaproveitacredito & Format(wn_totalAproveitaCredito, "n2")
            wc_infoaproveitacredito = wc_infoaproveitacredito & ", correspondente a aliquota de "
            wc_infoaproveitacredito = wc_infoaproveitacredito & Format(dsNota.Tables("nfe_cfopaproveitacredito").Rows(0).Item("aliquota"), "n2")
            wc_infoaproveitacredito = wc_infoaproveitacredito & "%, nos termos do Art. 23, §1º, da Lei Complementar nº 123, de 2006."

            If wc_infFinal = "" Then
                wc_infFinal = wc_infoaproveitacredito
            Else
                wc_infFinal = wc_infFinal & "|" & wc_infoaproveitacredito
            End If
        End If

        ' The infAdic/infCpl element is always written, even when wc_infFinal is empty.
        wc_tagenvio = wc_tagenvio & "<infAdic><infCpl>" & wc_infFinal & "</infCpl></infAdic>"

        Return True
    End Function
    ''' <summary>
    ''' Returns "" when the note total is zero, which avoids a division by zero. Otherwise it
    ''' returns the tax share as a rounded percentage in parentheses. For example, 30 of 240 gives
    ''' 12.5 and so "(12.50%)".
    ''' </summary>
    Function retorna_percentual_ibpt(ByVal wn_valornota As Single, ByVal wn_valoribpt As Single) As String
        Dim wc_percentual As String
        Dim wn_percentual As Single

        wc_percentual = ""
        wn_percentual = 0

        If wn_valornota <> 0 Then
            wn_percentual = 100 * wn_valoribpt / wn_valornota
            wn_percentual = Math.Round(wn_percentual, 2)
            wc_percentual = "(" & Format(wn_percentual, "n2") & "%)"
        End If
        retorna_percentual_ibpt = wc_percentual
    End Function
    ''' <summary>
    ''' Returns the referenced-note block as a string and does not append it to wc_tagenvio. With no
    ''' nfe_ref rows it returns "". With rows that are all blank, it returns an empty NFRef wrapper.
    ''' </summary>
    Function retorna_string_ref() As String
        Dim wc_retorno As String = ""

        If dsNota.Tables("nfe_ref").Rows.Count = 0 Then
            retorna_string_ref = wc_retorno
            Exit Function
        End If

        wc_retorno = wc_retorno & "<NFRef>"
        For i As Integer = 0 To dsNota.Tables("nfe_ref").Rows.Count - 1
            Dim dr20 As DataRow = dsNota.Tables("nfe_ref").Rows(i)
            ' Rows whose trimmed referencia is blank are skipped, and a non-blank key is written
            ' trimmed.
            If Trim(dr20.Item("referencia")) <> "" Then
                wc_retorno = wc_retorno & "<NFRefItem>"
                wc_retorno = wc_retorno & "<refNFe>" & Trim(dr20.Item("referencia")) & "</refNFe>"
                wc_retorno = wc_retorno & "</NFRefItem>"
            End If
            dr20 = Nothing
        Next
        wc_retorno = wc_retorno & "</NFRef>"

        Return wc_retorno

    End Function

    ''' <summary>
    ''' Opens the label text with its shell default handler. Process.Start throws if the path cannot
    ''' be opened.
    ''' </summary>
    Private Sub lblPDF_Click(sender As Object, e As EventArgs) Handles lblPDF.Click
        System.Diagnostics.Process.Start(lblPDF.Text)
    End Sub

    Private Sub lblXML_Click(sender As Object, e As EventArgs) Handles lblXML.Click
        System.Diagnostics.Process.Start(lblXML.Text)
    End Sub

    ''' <summary>
    ''' Runs the consultation: confirm, build, send, check the return code, then save. Build and
    ''' send failures re-enable cmdEmitir, but the later return-code exits leave it disabled.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles cmdConsulta.Click
        Dim wc_erro As String
        If Rotinas.confirma("Consulta", "Confirma Consulta da Nota Fiscal?") = False Then Exit Sub
        cmdEmitir.Enabled = False
        exibir_aguardando()
        ' Cleared first because montagem_Consulta appends to wc_tagenvio, which may still hold a
        ' previous request.
        wc_tagenvio = ""
        Try
            montagem_Consulta()
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção", "Erro na montagem do XML de envio.")
            cmdEmitir.Enabled = True
            Exit Sub
        End Try
        Try
            EnvioAutomatico(True)
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção", "Erro no envio do XML para Sefaz.")
            cmdEmitir.Enabled = True
            Exit Sub
        End Try
        tabResultado.Visible = True

        ' The code shows return code 117 as cancelled or not found, and any code other than 100 as
        ' not homologated. Both paths exit without saving.
        If lblCodigoRetorno.Text = "117" Then
            fechar_aguardando()
            mensagem("Consulta", "Documento foi cancelado ou documento não encontrado.")
            Exit Sub
        End If

        If lblCodigoRetorno.Text <> "100" Then
            fechar_aguardando()
            mensagem("Consulta", "Documento não homologado.")
            Exit Sub
        End If

        ' preencher_gravar_retorno_consulta returns error text. Only an empty result leads to
        ' stNFE.confirma being set to True.
        wc_erro = preencher_gravar_retorno_consulta()

        fechar_aguardando()
        If wc_erro <> "" Then
            mensagem("Atenção", wc_erro)
            Exit Sub
        End If
        stNFE.confirma = True
    End Sub

    ''' <summary>
    ''' Sends a correction letter through the same build, send, check and save sequence as the
    ''' consultation, calling EnvioAutomatico with False.
    ''' </summary>
    Private Sub cmdCCe_Click(sender As Object, e As EventArgs) Handles cmdCCe.Click
        Dim wc_erro As String

        ' The text is trimmed and written back to the box before the 15-character minimum is
        ' checked, so padding spaces do not count toward it.
        txtCorrecao.Text = Trim(txtCorrecao.Text)
        If Len(txtCorrecao.Text) < 15 Then
            Rotinas.mensagem("Atenção", "Descrição da correção deve ter no mínimo 15 caracteres.")
            Exit Sub
        End If

        If Rotinas.confirma("CCe", "Confirma emissão de Carta de Correção ?") = False Then Exit Sub
        cmdEmitir.Enabled = False
        exibir_aguardando()
        wc_tagenvio = ""
        Try
            montagem_cce()
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção", "Erro na montagem do XML de envio.")
            cmdEmitir.Enabled = True
            Exit Sub
        End Try
        Try
            EnvioAutomatico(False)
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção", "Erro no envio do XML para Sefaz.")
            cmdEmitir.Enabled = True
            Exit Sub
        End Try
        tabResultado.Visible = True

        If lblCodigoRetorno.Text = "117" Then
            fechar_aguardando()
            mensagem("CCe", "Documento foi cancelado ou documento não encontrado.")
            Exit Sub
        End If

        If lblCodigoRetorno.Text <> "100" Then
            fechar_aguardando()
            mensagem("CCe", "Documento não homologado.")
            Exit Sub
        End If

        ' The CCe return is saved only after code 100, and a non-empty error text stops before
        ' confirma is set.
        wc_erro = preencher_gravar_retorno_CCe()

        fechar_aguardando()
        If wc_erro <> "" Then
            mensagem("Atenção", wc_erro)
            Exit Sub
        End If

        stNFE.confirma = True

    End Sub

End Class
