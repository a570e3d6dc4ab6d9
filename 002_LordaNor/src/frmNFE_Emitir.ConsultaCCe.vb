' Handles NF-e status queries and correction-letter (CCe) events for the emission form: it builds
' the requests and stores what comes back. montagem_Consulta and montagem_cce write the outgoing
' tag text into wc_tagenvio. Once a response is in txtRetDocumento,
' preencher_gravar_retorno_consulta or preencher_gravar_retorno_CCe reads it into the shared stNFE
' structure and the on-screen controls, then sends an update of the nfe_cabec row to the server.
' VariaveisPublicas.wc_tipoacesso decides whether that goes through WebServiceLocal or a SOAP
' client from criar_obj_web. An authorized query can also advance a linked marketplace order. Both
' handlers need dsNota to hold the note's nfe_cabec row already, and they return an empty string
' on success or an error message otherwise.
Imports System.ComponentModel
Imports System.DateTime
Imports System.Text
Imports DevExpress.POCO
Imports Google.Apis.Drive.v3
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar

Partial Public Class frmNFE_Emitir
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads a status-query response, saves status, access key, links, tax-authority code and
    ''' message to nfe_cabec, and may move a linked marketplace order forward. It returns "" when
    ''' every step succeeds, or the first error message. A failure while storing the XML for the
    ''' public link only shows a message box and still returns "".
    ''' </summary>
    Public Function preencher_gravar_retorno_consulta() As String

        Dim wc_msg As String = ""
        Dim wc_xml As String = ""
        Try

            stNFE.chaveacesso = ""
            stNFE.linkpdf = ""
            stNFE.linkxml = ""
            stNFE.codigosefaz = ""
            stNFE.mensagemsefaz = ""
            ' The values read here are the fallback. On a non-authorized answer dataemissao keeps
            ' the stored date, so the update below writes the existing emission date back
            ' unchanged.
            stNFE.codstatus = dsNota.Tables("nfe_cabec").Rows(0)("cod_status")
            stNFE.dataemissao = dsNota.Tables("nfe_cabec").Rows(0)("dtemissao")

            txtChaveAcesso.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocChaAcesso>", "</DocChaAcesso>")
            stNFE.chaveacesso = txtChaveAcesso.Text
            ' lblCodigoRetorno is not filled in this method, so the code saved comes from whatever
            ' set that label before this call.
            stNFE.codigosefaz = lblCodigoRetorno.Text
            MemoEdit1.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocSitDescricao>", "</DocSitDescricao>")
            stNFE.mensagemsefaz = MemoEdit1.Text

            ' The first 16 characters are compared with the literal, so any description that
            ' starts with "Autorizado o uso" counts as authorized (status 3). Every other text,
            ' including an empty one, gives status 5.
            If Mid(MemoEdit1.Text, 1, 16) = "Autorizado o uso" Then
                stNFE.codstatus = 3
                lblPDF.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocPDFLink>", "</DocPDFLink>")
                lblXML.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocXMLLink>", "</DocXMLLink>")
                stNFE.linkpdf = lblPDF.Text
                stNFE.linkxml = lblXML.Text
                ' wc_xml stays empty unless the note is authorized. It is used only by the
                ' public-link XML storage near the end, which also requires status 3.
                wc_xml = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocXML>", "</DocXML>")

                ' wc_base64PDF is a form field, and cmdConfirma_Click later reads it to decide
                ' whether the PDF can be shown.
                wc_base64PDF = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocPDF>", "</DocPDF>")
                stNFE.wc_base64PDF = wc_base64PDF

                lblEmissao.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocDataEmissao>", "</DocDataEmissao>")
                ' Turns a value shaped like "YYYY-MM-DDThh:mm" into "DD/MM/YYYY" by taking
                ' characters 9-10, 6-7 and 1-4. A shorter value gives a malformed date string.
                lblEmissao.Text = Mid(lblEmissao.Text, 9, 2) + "/" + Mid(lblEmissao.Text, 6, 2) + "/" + Mid(lblEmissao.Text, 1, 4)
                stNFE.dataemissao = lblEmissao.Text
            Else
                stNFE.codstatus = 5
            End If

        Catch ex As Exception

            ' Any exception in parsing ends the method here, before anything is sent to the
            ' server.
            wc_msg = Err.Description
            Return wc_msg
        End Try

        'atualiza status, chave, links e retorno da sefaz
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")

        ' Describes one update of the nfe_cabec row whose codigo equals stNFE.codnota. Unlike the
        ' CCe handler, this update is built for both status 3 and status 5.
        tabelas_IUD_criar(tabelas, campos)
        tabelas_IUD_inserirtabela(tabelas, "update", "nfe_cabec", "codigo", stNFE.codnota)
        tabelas_IUD_inserircampo(campos, "nfe_cabec", "cod_status", "Int", stNFE.codstatus, Today, "", 0, False)
        tabelas_IUD_inserircampo(campos, "nfe_cabec", "chaveacesso", "String", 0, Today, stNFE.chaveacesso, 0, False)
        tabelas_IUD_inserircampo(campos, "nfe_cabec", "linkpdf", "String", 0, Today, stNFE.linkpdf, 0, False)
        tabelas_IUD_inserircampo(campos, "nfe_cabec", "linkxml", "String", 0, Today, stNFE.linkxml, 0, False)
        tabelas_IUD_inserircampo(campos, "nfe_cabec", "codigosefaz", "String", 0, Today, stNFE.codigosefaz, 0, False)
        tabelas_IUD_inserircampo(campos, "nfe_cabec", "mensagemsefaz", "String", 0, Today, stNFE.mensagemsefaz, 0, False)
        tabelas_IUD_inserircampo(campos, "nfe_cabec", "dtemissao", "Date", 0, stNFE.dataemissao, "", 0, False)

        Dim wl_vfpedido_mp As Boolean = False
        Dim wn_cod_pedidomp As Integer = 0
        Dim wn_status_pedidomp As Integer = 0
        Dim wn_novo_status_pedidomp As Integer = 0

        ' The order is moved only when all of these hold: the note has a linked order, the note is
        ' authorized, the order loads with rows, and its current status is 13. In any other case
        ' wl_vfpedido_mp stays False and no status call is made.
        If Not IsDBNull(dsNota.Tables("nfe_cabec").Rows(0)("cod_pedidomp")) Then
            If stNFE.codstatus = 3 Then 'emitido e autorizado
                wn_cod_pedidomp = dsNota.Tables("nfe_cabec").Rows(0)("cod_pedidomp")
                If carregar_pedidomp(wn_cod_pedidomp) Then
                    If tbPedidoMp.Rows.Count <> 0 Then
                        wn_status_pedidomp = tbPedidoMp.Rows(0)("cod_status")
                        If wn_status_pedidomp = 13 Then 'esta aguardando notas fiscais, apenas caso esteja no status 13
                            wl_vfpedido_mp = True

                            ' pedidoentrelojas is checked before enviararquivoxml. An order
                            ' between stores therefore goes to 14 even when its channel asks for
                            ' XML files.
                            If tbPedidoMp.Rows(0)("pedidoentrelojas") = True Then
                                wn_novo_status_pedidomp = 14 ' fica aguardando o envio do tracking
                            Else
                                If tbPedidoMp.Rows(0)("enviararquivoxml") = True Then
                                    wn_novo_status_pedidomp = 18 ' fluxo normal, aguardando envio dos arquivos XML
                                Else
                                    wn_novo_status_pedidomp = 12 ' aguardando fluxo de expedicao
                                End If
                            End If

                        End If
                    End If
                End If
            End If
        End If

        ' vf_conecta becomes False on any exception in either server call. If the nfe_cabec update
        ' succeeds and the order-status call then throws, the method still reports a connection
        ' failure.
        Dim vf_conecta As Boolean = True
        Dim dadoslkp As New DataTable()
        Dim dadosped As New DataTable()

        'registrar no servidor
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                ' The server is expected to return a table whose first row has a boolean "vf" and
                ' a "mensagem" text, which are checked below.
                dadoslkp = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)

                If wl_vfpedido_mp = True Then
                    dadosped = WebServiceLocal.frmMP_AlteraStatusNFeEmitidaCompleta(wn_wregcliente, wn_cod_pedidomp, wn_novo_status_pedidomp)
                End If

            Catch ex As Exception
                vf_conecta = False
            End Try
        Else
            Try
                Dim pkg As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                pkg = criar_obj_web(0)
                dadoslkp = pkg.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)

                If wl_vfpedido_mp = True Then
                    dadosped = pkg.frmMP_AlteraStatusNFeEmitidaCompleta(wn_wregcliente, wn_cod_pedidomp, wn_novo_status_pedidomp)
                End If

            Catch ex As Exception
                vf_conecta = False

            End Try
        End If

        If vf_conecta = False Then
            wc_msg = "Não foi possível conectar Servidor."
            Return wc_msg
        Else
            ' A "vf" of False from the server is passed back to the caller as the message in
            ' "mensagem".
            If dadoslkp.Rows(0)("vf") = False Then
                wc_msg = dadoslkp.Rows(0)("mensagem")
                Return wc_msg
            End If

            If wl_vfpedido_mp = True Then
                If dadosped.Rows(0)("vf") = False Then
                    wc_msg = dadosped.Rows(0)("mensagem")
                    Return wc_msg
                End If
            End If

            ' stMarketPlace is not loaded here, so this relies on state set elsewhere on the form.
            ' The XML is stored only for authorized notes that are not orders between stores.
            If stMarketPlace.ativo AndAlso stNFE.codstatus = 3 Then
                If stMarketPlace.pedidoentrelojas = False Then
                    If Not inserir_bloco64_xml_nfe(stNFE.codnota, montar_link_publico_xml(stNFE.chaveacesso),
                                                   stNFE.chaveacesso, wc_xml) Then
                        mensagem("Atenção!", "Não foi possivel gravar arquivo XML para envio de link público.")
                    End If
                End If
            End If

        End If

        Return wc_msg

    End Function

    ''' <summary>
    ''' Loads cod_status, pedidoentrelojas and the channel's enviararquivoxml for one marketplace
    ''' order into the form field tbPedidoMp, which preencher_gravar_retorno_consulta reads at row
    ''' 0. It returns True only when the query succeeds and the table is not empty.
    ''' </summary>
    Public Function carregar_pedidomp(wn_codpedido As Integer) As Boolean

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        ' The six tables describe a SELECT on mp_pedido, inner-joined to mp_canal, filtered by
        ' mp_pedido.codigo equal to the given order code.
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        tabelas_SELECT_inserirtabela(tabelas, "mp_pedido", "mp_pedido", 0)
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "mp_pedido.cod_status")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "mp_pedido.pedidoentrelojas")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "mp_canal.enviararquivoxml")
        tabelas_SELECT_inserirjoin(join, "mp_pedido", "inner join mp_canal on mp_pedido.cod_canal=mp_canal.codigo")
        tabelas_SELECT_inserirwhere(where, "mp_pedido", "mp_pedido.codigo", "Int", wn_codpedido, Today, "", 0, False, "=")

        ' The rows are cleared first. If the query throws, the assignment never happens and
        ' tbPedidoMp is left empty rather than holding an earlier order.
        tbPedidoMp.Rows.Clear()
        Try
            exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbPedidoMp = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim pkg As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                pkg = criar_obj_web(0)
                tbPedidoMp = pkg.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)

            End If

            ' The waiting indicator is closed on both the success path and the exception path, so
            ' it is not left open after a server failure.
            fechar_aguardando()
            If tb_Vazia(tbPedidoMp) = True Then
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            fechar_aguardando()
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Decodes Base64 text to a UTF-8 string. Convert.FromBase64String throws a FormatException on
    ''' input that is not valid Base64.
    ''' </summary>
    Public Function DecodeBase64(ByVal input As String) As String
        Return System.Text.Encoding.UTF8.GetString(Convert.FromBase64String(input))
    End Function

    ''' <summary>
    ''' Reads a CCe event response and, only when the event was registered, saves the sequence, date
    ''' and download links in the cce_ columns. It returns "" on success or an error message.
    ''' </summary>
    Public Function preencher_gravar_retorno_CCe() As String

        Dim wc_msg As String = ""

        Try

            stNFE.chaveacesso = ""
            stNFE.linkpdf = ""
            stNFE.linkxml = ""
            stNFE.codigosefaz = ""
            stNFE.mensagemsefaz = ""

            stNFE.codstatus = dsNota.Tables("nfe_cabec").Rows(0)("cod_status")
            stNFE.dataemissao = dsNota.Tables("nfe_cabec").Rows(0)("dtemissao")

            txtChaveAcesso.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocChaAcesso>", "</DocChaAcesso>")
            stNFE.chaveacesso = txtChaveAcesso.Text
            stNFE.codigosefaz = lblCodigoRetorno.Text
            MemoEdit1.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<SitDescricao>", "</SitDescricao>")
            stNFE.mensagemsefaz = MemoEdit1.Text

            ' Compares the first 17 characters with "Evento registrado". Note that this reads
            ' <SitDescricao>, while the status query reads <DocSitDescricao>.
            If Mid(MemoEdit1.Text, 1, 17) = "Evento registrado" Then
                stNFE.codstatus = 3
                lblPDF.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocPDFDownload>", "</DocPDFDownload>")
                lblXML.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocXMLDownload>", "</DocXMLDownload>")
                ' A CCe response brings no embedded PDF, so wc_base64PDF is cleared. After a CCe,
                ' cmdConfirma_Click reports that the PDF is not available.
                wc_base64PDF = ""
                stNFE.wc_base64PDF = ""
                stNFE.linkpdf = lblPDF.Text
                stNFE.linkxml = lblXML.Text
                lblEmissao.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocDhAut>", "</DocDhAut>")
                ' The same "YYYY-MM-DD..." to "DD/MM/YYYY" slicing as the query handler, applied
                ' to the authorization timestamp, which is saved as cce_data.
                lblEmissao.Text = Mid(lblEmissao.Text, 9, 2) + "/" + Mid(lblEmissao.Text, 6, 2) + "/" + Mid(lblEmissao.Text, 1, 4)
                stNFE.dataemissao = lblEmissao.Text
            Else
                stNFE.codstatus = 5
            End If

        Catch ex As Exception
            wc_msg = Err.Description
            Return wc_msg
        End Try

        ' This is the same spinner value montagem_cce sent as EvenSeq, so the stored sequence
        ' matches the request only if spSequencia was not changed in between.
        stNFE.cceseq = spSequencia.Value

        'atualiza dados da carta de correcao
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")

        ' Only the cce_ columns are updated, and the codstatus computed above is not saved. The
        ' update runs only when the event was registered.
        If stNFE.codstatus <> 3 Then
            Return wc_msg
        End If
        tabelas_IUD_criar(tabelas, campos)
        tabelas_IUD_inserirtabela(tabelas, "update", "nfe_cabec", "codigo", stNFE.codnota)
        tabelas_IUD_inserircampo(campos, "nfe_cabec", "cce_seq", "Int", stNFE.cceseq, Today, "", 0, False)
        tabelas_IUD_inserircampo(campos, "nfe_cabec", "cce_data", "Date", 0, stNFE.dataemissao, "", 0, False)
        tabelas_IUD_inserircampo(campos, "nfe_cabec", "cce_pdf", "String", 0, Today, stNFE.linkpdf, 0, False)
        tabelas_IUD_inserircampo(campos, "nfe_cabec", "cce_xml", "String", 0, Today, stNFE.linkxml, 0, False)

        Dim vf_conecta As Boolean = True
        Dim dadoslkp As New DataTable()

        'registrar no servidor
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                dadoslkp = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                vf_conecta = False
            End Try
        Else
            Try
                Dim pkg As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                pkg = criar_obj_web(0)
                dadoslkp = pkg.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                vf_conecta = False

            End Try
        End If

        If vf_conecta = False Then
            wc_msg = "Não foi possível conectar Servidor."
            Return wc_msg
        Else
            If dadoslkp.Rows(0)("vf") = False Then
                wc_msg = dadoslkp.Rows(0)("mensagem")
                Return wc_msg
            End If
        End If


        Return wc_msg

    End Function

    ''' <summary>
    ''' Builds the status-query request for the current note into wc_tagenvio. NumeroInicial and
    ''' NumeroFinal both hold the note number, so the range covers that single note and series. It
    ''' always returns True; a missing row or table surfaces as an exception instead.
    ''' </summary>
    Public Function montagem_Consulta() As Boolean

        wc_tagenvio = ""
        Dim r As DataRow

        r = dsNota.Tables("nfe_cabec").Rows(0)

        wc_tagenvio = wc_tagenvio + "<Consulta>"
        wc_tagenvio = wc_tagenvio + "<ModeloDocumento>NFe</ModeloDocumento>"
        wc_tagenvio = wc_tagenvio + "<Versao>4.00</Versao>"
        wc_tagenvio = wc_tagenvio + "<tpAmb>" + wc_ambiente + "</tpAmb>"
        ' retorna_so_numeros is applied to the store's cnpj before it is placed in the tag.
        wc_tagenvio = wc_tagenvio + "<CnpjEmpresa>" + retorna_so_numeros(dsNota.Tables("loja").Rows(0)("cnpj")) + "</CnpjEmpresa>"
        wc_tagenvio = wc_tagenvio + "<CnpjEmissor></CnpjEmissor>"
        wc_tagenvio = wc_tagenvio + "<NumeroInicial>" & r("nota") & "</NumeroInicial>"
        wc_tagenvio = wc_tagenvio + "<NumeroFinal>" & r("nota") & "</NumeroFinal>"
        wc_tagenvio = wc_tagenvio + "<Serie>" & r("serie") & "</Serie>"
        wc_tagenvio = wc_tagenvio + "<ChaveAcesso></ChaveAcesso>"
        wc_tagenvio = wc_tagenvio + "<DataEmissaoInicial></DataEmissaoInicial>"
        wc_tagenvio = wc_tagenvio + "<DataEmissaoFinal></DataEmissaoFinal>"
        wc_tagenvio = wc_tagenvio + "<dhUF/>"
        wc_tagenvio = wc_tagenvio + "<EmitidoRecebido/>"
        wc_tagenvio = wc_tagenvio + "<StatusDocumento>2</StatusDocumento>"

        wc_tagenvio = wc_tagenvio + "</Consulta>"

        r = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Builds the CCe event request into wc_tagenvio from the note's number and series, the store
    ''' cnpj, the environment, the event date and time zone taken from wd_datahoraemissao, the
    ''' spSequencia value and the text in txtCorrecao. Like montagem_Consulta, it always returns
    ''' True.
    ''' </summary>
    Public Function montagem_cce() As Boolean

        wc_tagenvio = ""
        Dim r As DataRow

        r = dsNota.Tables("nfe_cabec").Rows(0)

        wc_tagenvio = wc_tagenvio + "<EnvioEvento>"
        wc_tagenvio = wc_tagenvio + "<ModeloDocumento>NFe</ModeloDocumento>"
        wc_tagenvio = wc_tagenvio + "<Versao>4.00</Versao>"
        wc_tagenvio = wc_tagenvio + "<Evento>"
        wc_tagenvio = wc_tagenvio + "<NtfCnpjEmissor>" + retorna_so_numeros(dsNota.Tables("loja").Rows(0)("cnpj")) + "</NtfCnpjEmissor>"
        wc_tagenvio = wc_tagenvio + "<NtfNumero>" & r("nota") & "</NtfNumero>"
        wc_tagenvio = wc_tagenvio + "<NtfSerie>" & r("serie") & "</NtfSerie>"
        wc_tagenvio = wc_tagenvio + "<tpAmb>" + wc_ambiente + "</tpAmb>"
        wc_tagenvio = wc_tagenvio + "<EveInf>"
        wc_tagenvio = wc_tagenvio + "<EveDh>" + retorna_data_nfe(wd_datahoraemissao) + "</EveDh>"
        wc_tagenvio = wc_tagenvio + "<EveFusoHorario>" + retorna_fuso_nfe(wd_datahoraemissao) + "</EveFusoHorario>"
        wc_tagenvio = wc_tagenvio + "<EveTp>110110</EveTp>"
        wc_tagenvio = wc_tagenvio + "<EvenSeq>" + spSequencia.Value.ToString + "</EvenSeq>"
        wc_tagenvio = wc_tagenvio + "<Evedet>"
        wc_tagenvio = wc_tagenvio + "<EveDesc>Carta de Correcao</EveDesc>"
        ' The correction text passes through acentos before it is embedded, and is placed between
        ' the tags as it comes from that call.
        wc_tagenvio = wc_tagenvio + "<EveCorrecao>" + acentos(txtCorrecao.Text, True) + "</EveCorrecao>"
        wc_tagenvio = wc_tagenvio + "<EveCondUso>A Carta de Correcao e disciplinada pelo paragrafo 1o-A do art. 7o do Convenio S/N, de 15 de dezembro de 1970 e pode ser utilizada para regularizacao de erro ocorrido na emissao de documento fiscal, desde que o erro nao esteja relacionado com: I - as variaveis que determinam o valor do imposto tais como: base de calculo, aliquota, diferenca de preco, quantidade, valor da operacao ou da prestacao; II - a correcao de dados cadastrais que implique mudanca do remetente ou do destinatario; III - a data de emissao ou de saida.</EveCondUso>"
        wc_tagenvio = wc_tagenvio + "</Evedet>"
        wc_tagenvio = wc_tagenvio + "</EveInf>"
        wc_tagenvio = wc_tagenvio + "</Evento>"
        wc_tagenvio = wc_tagenvio + "</EnvioEvento>"

        r = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Clears wl_tiraentertag before opening the tag dialog. That flag is part of stNFE, which the
    ''' dialog can read.
    ''' </summary>
    Private Sub cmdTAGVelmerex_Click(sender As Object, e As EventArgs) Handles cmdTAGVelmerex.Click
        stNFE.wl_tiraentertag = False
        frmNFE_TabVelmerex.ShowDialog()

    End Sub


    ''' <summary>
    ''' Opens the DANFE viewer only when the last authorized status query left a Base64 PDF in
    ''' wc_base64PDF. The value is copied into stNFE first, where the viewer form can read it.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If wc_base64PDF = "" Then
            mensagem("Atenção!", "PDF não disponível.")
        Else
            stNFE.wc_base64PDF = wc_base64PDF
            frmNFE_DanfePDF.ShowDialog()

        End If
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Disposing the form also closes it.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Returns True only for regime 3, and then only when fase is 1, or when fase is 0 and the
    ''' current year has reached the threshold year in the code. Fase -1, any other fase value, or
    ''' any other regime gives False. For example, regime 3 with fase 0 in a year before the
    ''' threshold gives False, and regime 2 with fase 1 gives False.
    ''' </summary>
    Public Function ativar_reforma(wn_fase As Integer, wn_regime As Integer) As Boolean

        ativar_reforma = False

        Dim ano_corrente As Integer = Today.Year


        If wn_regime = 3 Then

            Select Case wn_fase
                Case -1 'nao validar
                Case 0 'valida apenas a partir de 2026
                    If ano_corrente >= 2026 Then
                        ativar_reforma = True
                    End If

                Case 1 'ja faz a validacao
                    ativar_reforma = True
            End Select

        End If

    End Function

End Class
