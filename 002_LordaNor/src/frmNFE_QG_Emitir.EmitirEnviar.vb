' Builds the NF-e request XML, sends it to the production or homologation reception SOAP service,
' and records the outcome on the form, in stNFE and in the database. The XML is built as a string
' in the shared field wc_tagenvio, and the montagem_ routines are called between the opening and
' closing envelope tags. The send routines write the returned codes and document text into
' lblCodigoRetorno and txtRetDocumento. preencher_gravar_retorno then reads those controls back,
' so it must run after a send. For store notes ("NL"), a fresh number is taken from the emitter's
' ultimanota before building and is written back after the reply.
Imports System.Security.Cryptography
Imports System.Text

Partial Public Class frmNFE_QG_Emitir
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the same XML as an emission, and also the consult and correction-letter variants,
    ''' then opens frmTesteXML without sending anything to Sefaz.
    ''' </summary>
    Private Sub cmdXML_Click(sender As Object, e As EventArgs) Handles cmdXML.Click
        ' Cleared first so the empty check below can tell whether a preset tag was taken.
        wc_tagenvio = ""
        Try
            '//XML/////////////////////////////////////////////////////////
            If stUsuario.descricao = "VELMEREX" Then
                If stNFE.TAG_Velmerex <> "" Then
                    wc_tagenvio = stNFE.TAG_Velmerex
                End If
            End If
            ' Any tipoemissao other than N, NL, C or CCe leaves wc_tagenvio empty, and the dialog
            ' still opens.
            If wc_tagenvio = "" Then
                Select Case stNFE.tipoemissao
                    Case "N", "NL"
                        wc_tagenvio = "<Envio><ModeloDocumento>NFe</ModeloDocumento><Versao>4.00</Versao>"
                        montagem_IDE()
                        montagem_emit()
                        montagem_dest()
                        montagem_det()
                        montagem_total()
                        montagem_transportadora()
                        montagem_pag()
                        montagem_infcomplementares()
                        wc_tagenvio = wc_tagenvio & "</Envio>"
                    Case "C" '//consulta situação(NFe(ainda tem a c)...
                        montagem_Consulta()
                    Case "CCe" '//carta corrrecao
                        montagem_cce()
                End Select
            End If
        Catch ex As Exception
            ' On any assembly error, closes the wait overlay, warns the user and re-enables
            ' cmdEmitir.
            fechar_aguardando()
            mensagem("Atenção", "Erro na montagem do XML de envio.")
            cmdEmitir.Enabled = True
            Exit Sub
        End Try

        frmTesteXML.ShowDialog()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles cmdEmitir.Click
        ' Declining the confirmation leaves the form untouched.
        If Not confirma("Emitir", "Confirma Emissão da Nota Fiscal?") Then
            Exit Sub
        End If
        ' False is forwarded to preencher_gravar_retorno as wl_entradarotina.
        emitir_nfe_nova(False)
    End Sub

    ''' <summary>
    ''' Returns True only when assembly, sending, parsing and the server update all succeed, and
    ''' only then sets stNFE.confirma. Every failure path closes the wait overlay before showing its
    ''' message.
    ''' </summary>
    Public Function emitir_nfe_nova(ByVal wl_entradarotina As Boolean) As Boolean
        cmdEmitir.Enabled = False
        wc_tagenvio = ""
        exibir_aguardando()
        ' Store notes are renumbered only while the header's nota is 10000000 or more. Lower
        ' numbers are kept as they are.
        If stNFE.tipoemissao = "NL" Then
            Dim drt As DataRow
            drt = dsNota.Tables("nfe_cabec").Rows(0)

            If drt.Item("nota") >= 10000000 Then
                Dim wn_novanota As Integer = retorna_numero_proxima_nfe(stNFE.codemissor)
                ' Zero is the failure value from retorna_numero_proxima_nfe, which has already
                ' closed the overlay and shown the error.
                If wn_novanota = 0 Then
                    cmdEmitir.Enabled = True
                    Return False
                End If
                drt.Item("nota") = wn_novanota
                ' Marks the row unchanged after the new number is set. The number reaches the
                ' database later through the update batch built in preencher_gravar_retorno.
                drt.AcceptChanges()
            End If
            drt = Nothing

        End If

        Try
            ' An VELMEREX user with a preset tag sends that XML as is, and the assembly below is
            ' skipped.
            If stUsuario.descricao = "VELMEREX" Then
                If stNFE.TAG_Velmerex <> "" Then
                    wc_tagenvio = stNFE.TAG_Velmerex
                End If
            End If

            ' Here the full NF-e envelope is always built. Consult and correction variants are not
            ' chosen by tipoemissao as they are in cmdXML_Click.
            If wc_tagenvio = "" Then
                wc_tagenvio = "<Envio><ModeloDocumento>NFe</ModeloDocumento><Versao>4.00</Versao>"
                montagem_IDE()
                montagem_emit()
                montagem_dest()
                montagem_det()
                montagem_total()
                montagem_transportadora()
                montagem_pag()
                montagem_infcomplementares()
                wc_tagenvio = wc_tagenvio & "</Envio>"
            End If

        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção", "Erro na montagem do XML de envio.")
            cmdEmitir.Enabled = True
            Return False
        End Try

        Try

            ' "1" sends to production and "2" to homologation. Both send routines rethrow, so the
            ' catch below reports a Sefaz send failure.
            Select Case wc_ambiente
                Case "1"
                    '//producao
                    EnvioAutomatico(False)
                Case "2"
                    '//homologacao
                    EnvioAutomaticoHomologacao(False)
            End Select

        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção", "Erro no envio do XML para Sefaz.")
            cmdEmitir.Enabled = True
            Return False
        End Try

        tabResultado.Visible = True
        ' Parses the reply left in the form controls and persists it. Any non-empty string counts
        ' as an error.
        Dim wc_erro As String = preencher_gravar_retorno(wl_entradarotina)
        fechar_aguardando()
        If wc_erro <> "" Then
            mensagem("Atenção", wc_erro)
            Return False
        End If
        stNFE.confirma = True
        Return True

    End Function

    ''' <summary>
    ''' Returns the emitter's loja.ultimanota plus one, or 0 on any failure. Callers must treat 0 as
    ''' "no number".
    ''' </summary>
    Public Function retorna_numero_proxima_nfe(ByVal wn_emissor As Integer) As Integer
        Dim wn_novanota As Integer = 0
        Dim tb As New DataTable
        Try

            ' With wc_tipoacesso "D" the local service is queried. Otherwise a SOAP client from
            ' criar_obj_web is used. Both get the same arguments.
            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "loja", "ultimanota", "codigo", "", "codigo", wn_emissor)
            Else
                Dim wsLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsLordaNor = criar_obj_web(0)
                tb = wsLordaNor.carrega_cadastro_padrao_int_2order(wn_wregcliente, "loja", "ultimanota", "codigo", "", "codigo", wn_emissor)

            End If

            ' Both the empty-table check and the zero-row check stop with 0, so Rows(0) below is
            ' always present.
            If tb_Vazia(tb) Then
                fechar_aguardando()
                erro_comum("Não foi possível processar atualizar numeração da nota.")
                Return 0
            End If

            If tb.Rows.Count = 0 Then
                fechar_aguardando()
                erro_comum("Não foi possível processar atualizar numeração da nota.")
                Return 0
            End If

            ' For example, ultimanota 1523 yields 1524. The value is only stored in loja once
            ' preencher_gravar_retorno sends its update.
            wn_novanota = tb.Rows(0).Item("ultimanota") + 1

        Catch ex As Exception
            ' Exceptions are shown through erro_comum and turned into 0 instead of being thrown.
            fechar_aguardando()
            erro_comum(ex.Message)
            wn_novanota = 0
        End Try

        Return wn_novanota

    End Function

    ''' <summary>
    ''' Wraps wc_tagenvio in the production reception request and posts it. The header carries the
    ''' company code and a hash of the document, and the reply text is written into the result
    ''' controls.
    ''' </summary>
    Private Sub EnvioAutomatico(ByVal wl_consulta As Boolean)
        Try
            Dim wc_ws_key As String
            Dim wc_cnpj As String
            Dim wc_loja_ie As String

            wc_ws_key = "YOUR_INVOICY_EMPPK"

            ' The loja row's chaveacesso serves as the hash key, and codigoempresa is sent as
            ' EmpCO.
            wc_cnpj = dsNota.Tables("loja").Rows(0).Item("chaveacesso")
            wc_loja_ie = dsNota.Tables("loja").Rows(0).Item("codigoempresa").ToString

            Dim wc_Tags_Envio As New webNFE.InvoiCyRecepcaoCabecalho
            wc_Tags_Envio.EmpPK = wc_ws_key
            wc_Tags_Envio.EmpCO = wc_loja_ie
            ' The hash must be computed over the finished wc_tagenvio, so the XML has to be fully
            ' assembled before this call.
            wc_Tags_Envio.EmpCK = GeraHashMD5(wc_tagenvio, wc_cnpj)

            Dim itens As New webNFE.InvoiCyRecepcaoDadosItem
            itens.Documento = wc_tagenvio

            ' Only a consult asks for the full XML, links and base64 PDF. The callers in this
            ' class pass False, so Parametros is sent empty.
            If wl_consulta Then
                itens.Parametros = "<ParametrosConsulta><Situacao>N</Situacao><XMLCompleto>S</XMLCompleto><XMLLink>S</XMLLink><PDFBase64>S</PDFBase64><PDFLink>S</PDFLink><Eventos>N</Eventos></ParametrosConsulta>"
            Else
                '//para certificar que está limpa a TAG//a validacao_pre_envioverifica se já estpa preenchida
                itens.Parametros = ""
            End If

            Dim wc_InvoiCy As New webNFE.InvoiCy
            wc_InvoiCy.Cabecalho = wc_Tags_Envio
            Dim DadosType1 As New webNFE.InvoiCy.DadosType
            DadosType1.Add(itens)
            wc_InvoiCy.Dados = DadosType1

            Dim wc_InvoiCyRecepcaoInformacoes As New webNFE.InvoiCyRecepcaoInformacoes
            wc_InvoiCyRecepcaoInformacoes.Texto = ""
            wc_InvoiCy.Informacoes = wc_InvoiCyRecepcaoInformacoes

            Dim wc_recepcao As webNFE.recepcaoSoapPort = New webNFE.recepcaoSoapPortClient
            Dim wc_recepcao_ExecuteRequest As New webNFE.ExecuteRequest(wc_InvoiCy)

            ' A service failure throws here, before the controls are cleared, so the previous
            ' reply text stays on screen.
            Dim wc_RetornoExecute As webNFE.ExecuteResponse = wc_recepcao.Execute(wc_recepcao_ExecuteRequest)

            lblCodigoRetorno.Text = ""
            txtRetDocumento.Text = ""

            ' Every message code is appended without a separator, and all document texts are
            ' concatenated trimmed. For example, codes 100 and 200 become "100200" in
            ' lblCodigoRetorno.
            For Each wc_CodigoMsg In wc_RetornoExecute.Invoicyretorno.Mensagem
                lblCodigoRetorno.Text += wc_CodigoMsg.Codigo.ToString

                If wc_CodigoMsg.Documentos.Count > 0 Then
                    For Each wc_Texto In wc_CodigoMsg.Documentos
                        txtRetDocumento.Text += wc_Texto.Documento.Trim
                    Next
                End If
            Next
        Catch ex1 As Exception
            ' Shows the error, then rethrows so emitir_nfe_nova stops before parsing a reply.
            erro_comum(Err.Description)
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Mirrors EnvioAutomatico line for line with the homologation proxy types, so any change to
    ''' one must be repeated in the other.
    ''' </summary>
    Private Sub EnvioAutomaticoHomologacao(ByVal wl_consulta As Boolean)
        Try
            Dim wc_ws_key As String
            Dim wc_cnpj As String
            Dim wc_loja_ie As String

            wc_ws_key = "YOUR_INVOICY_EMPPK"

            wc_cnpj = dsNota.Tables("loja").Rows(0).Item("chaveacesso")
            wc_loja_ie = dsNota.Tables("loja").Rows(0).Item("codigoempresa").ToString

            Dim wc_Tags_Envio As New webHomologacao.InvoiCyRecepcaoCabecalho
            wc_Tags_Envio.EmpPK = wc_ws_key
            wc_Tags_Envio.EmpCO = wc_loja_ie
            wc_Tags_Envio.EmpCK = GeraHashMD5(wc_tagenvio, wc_cnpj)

            Dim itens As New webHomologacao.InvoiCyRecepcaoDadosItem
            itens.Documento = wc_tagenvio

            If wl_consulta Then
                itens.Parametros = "<ParametrosConsulta><Situacao>N</Situacao><XMLCompleto>S</XMLCompleto><XMLLink>S</XMLLink><PDFBase64>S</PDFBase64><PDFLink>S</PDFLink><Eventos>N</Eventos></ParametrosConsulta>"
            Else
                '//para certificar que está limpa a TAG//a validacao_pre_envioverifica se já estpa preenchida
                itens.Parametros = ""
            End If

            Dim wc_InvoiCy As New webHomologacao.InvoiCy
            wc_InvoiCy.Cabecalho = wc_Tags_Envio
            Dim DadosType1 As New webHomologacao.InvoiCy.DadosType
            DadosType1.Add(itens)
            wc_InvoiCy.Dados = DadosType1

            Dim wc_InvoiCyRecepcaoInformacoes As New webHomologacao.InvoiCyRecepcaoInformacoes
            wc_InvoiCyRecepcaoInformacoes.Texto = ""
            wc_InvoiCy.Informacoes = wc_InvoiCyRecepcaoInformacoes

            Dim wc_recepcao As webHomologacao.recepcaoSoapPort = New webHomologacao.recepcaoSoapPortClient
            Dim wc_recepcao_ExecuteRequest As New webHomologacao.ExecuteRequest(wc_InvoiCy)

            Dim wc_RetornoExecute As webHomologacao.ExecuteResponse = wc_recepcao.Execute(wc_recepcao_ExecuteRequest)

            lblCodigoRetorno.Text = ""
            txtRetDocumento.Text = ""

            For Each wc_CodigoMsg In wc_RetornoExecute.Invoicyretorno.Mensagem
                lblCodigoRetorno.Text += wc_CodigoMsg.Codigo.ToString

                If wc_CodigoMsg.Documentos.Count > 0 Then
                    For Each wc_Texto In wc_CodigoMsg.Documentos
                        txtRetDocumento.Text += wc_Texto.Documento.Trim
                    Next
                End If
            Next
        Catch ex1 As Exception
            erro_comum(Err.Description)
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Produces the lowercase hex MD5 of the key followed by the trimmed text: 16 hash bytes become
    ''' 32 characters.
    ''' </summary>
    Private Function GeraHashMD5(ByVal texto As String, ByVal wn_chaveacesso As String) As String
        Using md5 As MD5 = MD5.Create()
            ' The key comes first in the hashed string, and UTF-8 is used. Leading or trailing
            ' spaces in the document do not change the hash.
            Dim data() As Byte = md5.ComputeHash(Encoding.UTF8.GetBytes(wn_chaveacesso & texto.Trim))
            Dim sb As New StringBuilder()
            Dim i As Integer
            For i = 0 To data.Length - 1
                sb.Append(data(i).ToString("x2"))
            Next i
            Return sb.ToString()
        End Using
    End Function

    ''' <summary>
    ''' Parses txtRetDocumento, sets stNFE and the screen fields, then sends one update batch to the
    ''' server. Returns "" on success or an error message.
    ''' </summary>
    Public Function preencher_gravar_retorno(ByVal wl_entradarotina As Boolean) As String
        Dim wc_erro As String = ""
        Dim wc_base64XML As String = ""
        Try
            ' The reply fields are reset so values from an earlier emission cannot be saved with
            ' this one.
            stNFE.chaveacesso = ""
            stNFE.linkpdf = ""
            stNFE.linkxml = ""
            stNFE.codigosefaz = ""
            stNFE.mensagemsefaz = ""

            ' The header's status and date are defaults, and they are kept when the note is not
            ' authorized.
            stNFE.codstatus = dsNota.Tables("nfe_cabec").Rows(0).Item("cod_status")
            stNFE.dataemissao = dsNota.Tables("nfe_cabec").Rows(0).Item("dtemissao")

            ' Each field is the text between its opening and closing tag in the concatenated
            ' reply. The access key and SitDescricao are read whatever the outcome.
            txtChaveAcesso.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocChaAcesso>", "</DocChaAcesso>")
            stNFE.chaveacesso = txtChaveAcesso.Text
            stNFE.codigosefaz = lblCodigoRetorno.Text
            MemoEdit1.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<SitDescricao>", "</SitDescricao>")
            stNFE.mensagemsefaz = MemoEdit1.Text

            ' Status 3 only when the description starts with the 16 characters "Autorizado o uso".
            ' Any other text gives status 5.
            If Mid(MemoEdit1.Text, 1, 16) = "Autorizado o uso" Then
                stNFE.codstatus = 3

                lblPDF.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocPDFDownload>", "</DocPDFDownload>")
                lblXML.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocXMLDownload>", "</DocXMLDownload>")
                ' wc_base64PDF is not declared here, so it is a shared field, and its value is
                ' copied into stNFE as well.
                wc_base64PDF = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocPDFBase64>", "</DocPDFBase64>")
                stNFE.wc_base64PDF = wc_base64PDF
                stNFE.linkpdf = lblPDF.Text
                stNFE.linkxml = lblXML.Text
                wc_base64XML = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocXMLBase64>", "</DocXMLBase64>")
                lblEmissao.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocDhAut>", "</DocDhAut>")
                ' Reorders a "yyyy-mm-dd..." timestamp into "dd/mm/yyyy" using the characters at
                ' positions 9–10, 6–7 and 1–4.
                lblEmissao.Text = Mid(lblEmissao.Text, 9, 2) & "/" & Mid(lblEmissao.Text, 6, 2) & "/" & Mid(lblEmissao.Text, 1, 4)
                stNFE.dataemissao = lblEmissao.Text
            Else
                stNFE.codstatus = 5
            End If

        Catch ex As Exception
            wc_erro = Err.Description
            Return wc_erro
        End Try

        ' tb lists the tables and keys to update, and cp lists the field values. Both are filled
        ' through the tabelas_IUD_ helpers and sent as one batch.
        Dim tb As New DataTable("tabelas")
        Dim cp As New DataTable("campos")
        tabelas_IUD_criar(tb, cp)

        ' The header row is updated by codigo equal to stNFE.codnota.
        tabelas_IUD_inserirtabela(tb, "update", "nfe_cabec", "codigo", stNFE.codnota)

        tabelas_IUD_inserircampo(cp, "nfe_cabec", "cod_status", "Int", stNFE.codstatus, Today, "", 0, False)
        tabelas_IUD_inserircampo(cp, "nfe_cabec", "chaveacesso", "String", 0, Today, stNFE.chaveacesso, 0, False)
        tabelas_IUD_inserircampo(cp, "nfe_cabec", "linkpdf", "String", 0, Today, stNFE.linkpdf, 0, False)
        tabelas_IUD_inserircampo(cp, "nfe_cabec", "linkxml", "String", 0, Today, stNFE.linkxml, 0, False)
        tabelas_IUD_inserircampo(cp, "nfe_cabec", "codigosefaz", "String", 0, Today, stNFE.codigosefaz, 0, False)
        tabelas_IUD_inserircampo(cp, "nfe_cabec", "mensagemsefaz", "String", 0, Today, stNFE.mensagemsefaz, 0, False)
        ' dtemissao is the authorization date when authorized, otherwise the header's original
        ' date.
        tabelas_IUD_inserircampo(cp, "nfe_cabec", "dtemissao", "Date", 0, stNFE.dataemissao, "", 0, False)

        ' cod_pedidomp is written only for marketplace sale notes (notamarketplaceVE "V").
        If stNFE.notamarketplace Then
            If stNFE.notamarketplaceVE = "V" Then
                tabelas_IUD_inserircampo(cp, "nfe_cabec", "cod_pedidomp", "Int", stNFE.codpedidomp, Today, "", 0, False)
            End If
        End If

        '//se for notas loja
        If stNFE.tipoemissao = "NL" Then
            Dim drt As DataRow
            drt = dsNota.Tables("nfe_cabec").Rows(0)
            tabelas_IUD_inserircampo(cp, "nfe_cabec", "nota", "Int", drt.Item("nota"), Today, "", 0, False)
            drt = Nothing
        End If

        ' For store notes, loja.ultimanota is set to the number just used, so the next
        ' retorna_numero_proxima_nfe returns one more.
        If stNFE.tipoemissao = "NL" Then
            Dim drt As DataRow
            drt = dsNota.Tables("nfe_cabec").Rows(0)
            tabelas_IUD_inserirtabela(tb, "update", "loja", "codigo", stNFE.codemissor)
            tabelas_IUD_inserircampo(cp, "loja", "ultimanota", "Int", drt.Item("nota"), Today, "", 0, False)
            drt = Nothing
        End If

        Dim wl_marketplace As Boolean = False
        Dim wn_numpedidomp As Integer = 0

        ' The order status is changed only when the header has a marketplace order and the note
        ' was authorized (status 3).
        If IsDBNull(dsNota.Tables("nfe_cabec").Rows(0).Item("cod_pedidomp")) = False Then
            If stNFE.codstatus = 3 Then
                wl_marketplace = True
                wn_numpedidomp = dsNota.Tables("nfe_cabec").Rows(0).Item("cod_pedidomp")
            End If
        End If

        ' Defaults to 12, or 18 for an active marketplace sale that pulls base64. pedidoentrelojas
        ' is checked last and overrides both with 14.
        Dim wn_statuspedido As Integer = 12
        If (stMarketPlace.ativo And stNFE.notamarketplace And stNFE.notamarketplaceVE = "V" And stNFE.notamarketplacepuxarbase64) Then
            wn_statuspedido = 18
        End If
        If stMarketPlace.pedidoentrelojas Then
            wn_statuspedido = 14
        End If

        Dim wl_conectou As Boolean = True
        Dim tbResposta_transacao As New DataTable
        Dim tbResposta_nfe As New DataTable
        ' Any exception in either call marks the connection as failed. The table update may
        ' already have run if only the status call threw.
        If wc_tipoacesso = "D" Then
            Try
                tbResposta_transacao = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb, cp, "", "", 0)
                If wl_marketplace Then
                    tbResposta_nfe = WebServiceLocal.frmMP_AlteraStatusNFeEmitidaCompleta(wn_wregcliente, wn_numpedidomp, wn_statuspedido)
                End If
            Catch ex As Exception
                wl_conectou = False
            End Try
        Else
            Try
                Dim wsLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsLordaNor = criar_obj_web(0)

                tbResposta_transacao = wsLordaNor.atualizar_tabelas_padrao(wn_wregcliente, tb, cp, "", "", 0)
                If wl_marketplace Then
                    tbResposta_nfe = wsLordaNor.frmMP_AlteraStatusNFeEmitidaCompleta(wn_wregcliente, wn_numpedidomp, wn_statuspedido)
                End If
            Catch ex As Exception
                wl_conectou = False
            End Try
        End If


        If wl_conectou = False Then
            wc_erro = "Não foi possível conectar Servidor."
            Return wc_erro
        End If

        ' The server answers with a row whose vf flag tells success, and whose mensagem is
        ' returned as the error when vf is false.
        If tbResposta_transacao.Rows(0).Item("vf") = False Then
            wc_erro = tbResposta_transacao.Rows(0).Item("mensagem")
            Return wc_erro
        End If

        If wl_marketplace Then
            If tbResposta_nfe.Rows(0).Item("vf") = False Then
                wc_erro = tbResposta_nfe.Rows(0).Item("mensagem")
                Return wc_erro
            End If

        End If

        If stMarketPlace.ativo Then
            If stMarketPlace.pedidoentrelojas = False Then
                If (stNFE.notamarketplace And stNFE.notamarketplaceVE = "V" And stNFE.notamarketplacepuxarbase64) Then
                    ' A failure to store the base64 XML only shows a warning. wc_erro stays empty,
                    ' so the emission still counts as successful.
                    If inserir_bloco64_xml_nfe(stNFE.codnota, montar_link_publico_xml(stNFE.chaveacesso), stNFE.chaveacesso, wc_base64XML) = False Then
                        mensagem("Atenção!", "Não foi possivel gravar arquivo XML para envio de link público.")
                    End If
                End If
            End If
        End If

        ' An empty string here means every step succeeded.
        Return wc_erro

    End Function

End Class
