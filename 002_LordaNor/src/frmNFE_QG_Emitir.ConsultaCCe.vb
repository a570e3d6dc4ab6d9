' Builds NF-e request text and records the responses for the emission form: montagem_Consulta and
' montagem_cce write a query or a correction-letter event into wc_tagenvio, and the
' preencher_gravar functions read a response already placed in txtRetDocumento. The response is
' read by cutting out the text between tag pairs. The results go into the form controls and the
' shared VariaveisPublicas.stNFE, then into the nfe_cabec row of the note loaded in dsNota. That
' write uses either WebServiceLocal or a SOAP client, chosen by wc_tipoacesso. After an
' authorization, a linked marketplace order can also be moved to a new status.
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports System
Imports System.Data.SqlClient
Imports System.Linq
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text
Imports MimeTypeMap
Imports RestSharp
Partial Public Class frmNFE_QG_Emitir
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Parses a query response and records it. Returns an empty string on success, or otherwise the
    ''' error text, the server's message or a connection message. dsNota must already hold the
    ''' nfe_cabec row, and txtRetDocumento must hold the response.
    ''' </summary>
    Public Function preencher_gravar_retorno_consulta() As String

        Dim wc_mensagem As String = ""
        Dim wc_xml As String = ""

        Try

            ' Clears the key, links and messages first, so that values from an earlier note are
            ' not carried into this one. If parsing throws part way, the function returns before
            ' anything is saved, and stNFE may be left partly filled.
            VariaveisPublicas.stNFE.chaveacesso = ""
            VariaveisPublicas.stNFE.linkpdf = ""
            VariaveisPublicas.stNFE.linkxml = ""
            VariaveisPublicas.stNFE.codigosefaz = ""
            VariaveisPublicas.stNFE.mensagemsefaz = ""

            ' The stored status and emission date are loaded as defaults, so a response that is
            ' not an authorization keeps the note's current emission date when it is saved.
            VariaveisPublicas.stNFE.codstatus = dsNota.Tables("nfe_cabec").Rows(0).Item("cod_status")
            VariaveisPublicas.stNFE.dataemissao = dsNota.Tables("nfe_cabec").Rows(0).Item("dtemissao")

            txtChaveAcesso.Text = RotinasTexto.conteudo_linha_entretexto(txtRetDocumento.Text, "<DocChaAcesso>", "</DocChaAcesso>")
            VariaveisPublicas.stNFE.chaveacesso = txtChaveAcesso.Text
            VariaveisPublicas.stNFE.codigosefaz = lblCodigoRetorno.Text

            MemoEdit1.Text = RotinasTexto.conteudo_linha_entretexto(txtRetDocumento.Text, "<DocSitDescricao>", "</DocSitDescricao>")
            VariaveisPublicas.stNFE.mensagemsefaz = MemoEdit1.Text

            ' Only the first 16 characters are compared, so any longer description that begins
            ' with this phrase counts as an authorization. A shorter or empty description falls to
            ' the Else branch and gives status 5.
            If Mid(MemoEdit1.Text, 1, 16) = "Autorizado o uso" Then
                VariaveisPublicas.stNFE.codstatus = 3

                CType(lblPDF, LabelControl).Text = RotinasTexto.conteudo_linha_entretexto(txtRetDocumento.Text, "<DocPDFLink>", "</DocPDFLink>")
                CType(lblXML, LabelControl).Text = RotinasTexto.conteudo_linha_entretexto(txtRetDocumento.Text, "<DocXMLLink>", "</DocXMLLink>")
                VariaveisPublicas.stNFE.linkpdf = CType(lblPDF, LabelControl).Text
                VariaveisPublicas.stNFE.linkxml = CType(lblXML, LabelControl).Text

                ' wc_xml is kept for the public-link upload near the end of the function, and is
                ' only filled when the note is authorized.
                wc_xml = RotinasTexto.conteudo_linha_entretexto(txtRetDocumento.Text, "<DocXML>", "</DocXML>")

                wc_base64PDF = RotinasTexto.conteudo_linha_entretexto(txtRetDocumento.Text, "<DocPDF>", "</DocPDF>")
                VariaveisPublicas.stNFE.wc_base64PDF = wc_base64PDF

                lblEmissao.Text = RotinasTexto.conteudo_linha_entretexto(txtRetDocumento.Text, "<DocDataEmissao>", "</DocDataEmissao>")
                ' Reorders a date that starts as yyyy-mm-dd into dd/mm/yyyy by taking characters
                ' 9–10, then 6–7, then 1–4.
                lblEmissao.Text = Mid(lblEmissao.Text, 9, 2) + "/" + Mid(lblEmissao.Text, 6, 2) + "/" + Mid(lblEmissao.Text, 1, 4)
                VariaveisPublicas.stNFE.dataemissao = lblEmissao.Text
            Else
                VariaveisPublicas.stNFE.codstatus = 5
            End If

        Catch ex As Exception
            wc_mensagem = Err.Description
            preencher_gravar_retorno_consulta = wc_mensagem
            Exit Function
        End Try

        ' Describes one update of the nfe_cabec row whose codigo equals stNFE.codnota. Every field
        ' below is written whether the status is 3 or 5.
        Dim tbParam As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Rotinas.tabelas_IUD_criar(tbParam, tbCampos)

        Rotinas.tabelas_IUD_inserirtabela(tbParam, "update", "nfe_cabec", "codigo", VariaveisPublicas.stNFE.codnota)

        Rotinas.tabelas_IUD_inserircampo(tbCampos, "nfe_cabec", "cod_status", "Int", VariaveisPublicas.stNFE.codstatus, Today, "", 0, False)
        Rotinas.tabelas_IUD_inserircampo(tbCampos, "nfe_cabec", "chaveacesso", "String", 0, Today, VariaveisPublicas.stNFE.chaveacesso, 0, False)
        Rotinas.tabelas_IUD_inserircampo(tbCampos, "nfe_cabec", "linkpdf", "String", 0, Today, VariaveisPublicas.stNFE.linkpdf, 0, False)
        Rotinas.tabelas_IUD_inserircampo(tbCampos, "nfe_cabec", "linkxml", "String", 0, Today, VariaveisPublicas.stNFE.linkxml, 0, False)
        Rotinas.tabelas_IUD_inserircampo(tbCampos, "nfe_cabec", "codigosefaz", "String", 0, Today, VariaveisPublicas.stNFE.codigosefaz, 0, False)
        Rotinas.tabelas_IUD_inserircampo(tbCampos, "nfe_cabec", "mensagemsefaz", "String", 0, Today, VariaveisPublicas.stNFE.mensagemsefaz, 0, False)
        Rotinas.tabelas_IUD_inserircampo(tbCampos, "nfe_cabec", "dtemissao", "Date", 0, VariaveisPublicas.stNFE.dataemissao, "", 0, False)

        Dim wl_alterarstatus As Boolean = False
        Dim wn_codpedidomp As Integer = 0
        Dim wn_status As Integer = 0
        Dim wn_novostatus As Integer = 0
        ' The linked order changes status only when all of these hold: the note has a
        ' cod_pedidomp, it has just been given status 3, the order loads, and the order's current
        ' status is 13. The order then goes to 14 if it is between stores, to 18 if its channel
        ' sends the XML file, and to 12 otherwise.
        If Not IsDBNull(dsNota.Tables("nfe_cabec").Rows(0).Item("cod_pedidomp")) Then
            If VariaveisPublicas.stNFE.codstatus = 3 Then
                wn_codpedidomp = dsNota.Tables("nfe_cabec").Rows(0).Item("cod_pedidomp")

                ' carregar_pedidomp fills the form-level tbPedidoMp, and the status and flags
                ' below are read from that table.
                If carregar_pedidomp(wn_codpedidomp) Then
                    If tbPedidoMp.Rows.Count <> 0 Then
                        wn_status = tbPedidoMp.Rows(0)("cod_status")

                        If wn_status = 13 Then
                            wl_alterarstatus = True
                            If tbPedidoMp.Rows(0)("pedidoentrelojas") = True Then
                                wn_novostatus = 14
                            Else
                                If tbPedidoMp.Rows(0)("enviararquivoxml") = True Then
                                    wn_novostatus = 18
                                Else
                                    wn_novostatus = 12
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

        Dim wtbRetorno As New DataTable
        Dim wtbPedidosMP As New DataTable

        Dim wl_conectado As Boolean = True

        ' "D" routes the calls through WebServiceLocal, and any other value routes them through
        ' the SOAP client. Both calls share one Try block, so an exception from either call turns
        ' into the same connection message.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                wtbRetorno = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tbParam, tbCampos, "", "", 0)
                If wl_alterarstatus Then
                    ' This call runs before the result of the note update is checked, so the order
                    ' status request is sent even when the note update later reports vf = False.
                    wtbPedidosMP = WebServiceLocal.frmMP_AlteraStatusNFeEmitidaCompleta(VariaveisPublicas.wn_wregcliente, wn_codpedidomp, wn_novostatus)
                End If
            Catch ex As Exception
                wl_conectado = False
            End Try
        Else
            Try
                Dim wv_WebService As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wv_WebService = Rotinas.criar_obj_web(0)
                wtbRetorno = wv_WebService.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tbParam, tbCampos, "", "", 0)
                If wl_alterarstatus Then
                    wtbPedidosMP = wv_WebService.frmMP_AlteraStatusNFeEmitidaCompleta(VariaveisPublicas.wn_wregcliente, wn_codpedidomp, wn_novostatus)
                End If
            Catch ex As Exception
                wl_conectado = False
            End Try
        End If

        If Not wl_conectado Then
            wc_mensagem = "Não foi possível conectar Servidor."
            preencher_gravar_retorno_consulta = wc_mensagem
            Exit Function
        End If


        ' Each service call returns a table whose first row holds a vf success flag and a mensagem
        ' text. A false flag ends the function with that message.
        If wtbRetorno.Rows(0)("vf") = False Then
            wc_mensagem = wtbRetorno.Rows(0).Item("mensagem")
            preencher_gravar_retorno_consulta = wc_mensagem
            Exit Function
        End If

        If wl_alterarstatus Then
            If wtbPedidosMP.Rows(0)("vf") = False Then
                wc_mensagem = wtbPedidosMP.Rows(0).Item("mensagem")
                preencher_gravar_retorno_consulta = wc_mensagem
                Exit Function
            End If
        End If

        ' The XML is uploaded for a public link only when the marketplace is active and the order
        ' is not between stores. A failed upload only shows a warning, and the function still
        ' returns success.
        If VariaveisPublicas.stMarketPlace.ativo Then
            If Not VariaveisPublicas.stMarketPlace.pedidoentrelojas Then

                If Not RotinasDados.inserir_bloco64_xml_nfe(VariaveisPublicas.stNFE.codnota, NFeRotinas.montar_link_publico_xml(VariaveisPublicas.stNFE.chaveacesso), VariaveisPublicas.stNFE.chaveacesso, wc_xml) Then
                    Rotinas.mensagem("Atenção!", "Não foi possivel gravar arquivo XML para envio de link público.")
                End If
            End If
        End If

        ' Returns an empty string here, which is how callers tell success apart from an error
        ' text.
        preencher_gravar_retorno_consulta = wc_mensagem

    End Function

    ''' <summary>
    ''' Loads cod_status, pedidoentrelojas and the channel's enviararquivoxml for one marketplace
    ''' order into tbPedidoMp. Returns False when there are no rows or when the call throws.
    ''' </summary>
    Public Function carregar_pedidomp(ByVal wn_codpedido As Integer) As Boolean

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")
        Rotinas.tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)

        Rotinas.tabelas_SELECT_inserirtabela(tbTabelas, "mp_pedido", "mp_pedido", 0)


        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "mp_pedido", "mp_pedido.cod_status")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "mp_pedido", "mp_pedido.pedidoentrelojas")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "mp_pedido", "mp_canal.enviararquivoxml")

        ' This is an inner join, so an order with no matching mp_canal row returns no rows and the
        ' function returns False.
        Rotinas.tabelas_SELECT_inserirjoin(tbJoin, "mp_pedido", "inner join mp_canal on mp_pedido.cod_canal=mp_canal.codigo")


        Rotinas.tabelas_SELECT_inserirwhere(tbWhere, "mp_pedido", "mp_pedido.codigo", "Int", wn_codpedido, Today, "", 0, False, "=")

        ' The old rows are cleared before the query, so that if the call throws, tbPedidoMp cannot
        ' still hold the previous order's data.
        tbPedidoMp.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbPedidoMp = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim wv_WebService As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wv_WebService = Rotinas.criar_obj_web(0)
                tbPedidoMp = wv_WebService.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If

            Rotinas.fechar_aguardando()
            ' fechar_aguardando is called on the success path here and in the Catch block, so the
            ' wait indicator is closed in both cases.
            If Rotinas.tb_Vazia(tbPedidoMp) Then
                Return False

            End If

            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Return False
        End Try


    End Function

    ' Função para decodificar o Base64
    Function DecodeBase64(ByVal input As String) As String
        ' Converte a string Base64 para os bytes
        Dim bytes As Byte() = Convert.FromBase64String(input)

        ' Converte os bytes para uma string UTF-8 (texto original)
        Return Encoding.UTF8.GetString(bytes)
    End Function

    ''' <summary>
    ''' Parses a correction-letter event response and stores its sequence, date and download links
    ''' on the note. It returns messages the same way as preencher_gravar_retorno_consulta, but it
    ''' reads different tags and writes different columns.
    ''' </summary>
    Public Function preencher_gravar_retorno_CCe() As String

        Dim wc_mensagem As String = ""

        Try

            VariaveisPublicas.stNFE.chaveacesso = ""
            VariaveisPublicas.stNFE.linkpdf = ""
            VariaveisPublicas.stNFE.linkxml = ""
            VariaveisPublicas.stNFE.codigosefaz = ""
            VariaveisPublicas.stNFE.mensagemsefaz = ""

            VariaveisPublicas.stNFE.codstatus = dsNota.Tables("nfe_cabec").Rows(0).Item("cod_status")
            VariaveisPublicas.stNFE.dataemissao = dsNota.Tables("nfe_cabec").Rows(0).Item("dtemissao")

            txtChaveAcesso.Text = RotinasTexto.conteudo_linha_entretexto(txtRetDocumento.Text, "<DocChaAcesso>", "</DocChaAcesso>")
            VariaveisPublicas.stNFE.chaveacesso = txtChaveAcesso.Text
            VariaveisPublicas.stNFE.codigosefaz = lblCodigoRetorno.Text

            MemoEdit1.Text = RotinasTexto.conteudo_linha_entretexto(txtRetDocumento.Text, "<SitDescricao>", "</SitDescricao>")
            VariaveisPublicas.stNFE.mensagemsefaz = MemoEdit1.Text

            ' Compares the first 17 characters with the registration phrase. The description is
            ' read from <SitDescricao>, not <DocSitDescricao>.
            If Mid(MemoEdit1.Text, 1, 17) = "Evento registrado" Then
                VariaveisPublicas.stNFE.codstatus = 3

                CType(lblPDF, LabelControl).Text = RotinasTexto.conteudo_linha_entretexto(txtRetDocumento.Text, "<DocPDFDownload>", "</DocPDFDownload>")
                CType(lblXML, LabelControl).Text = RotinasTexto.conteudo_linha_entretexto(txtRetDocumento.Text, "<DocXMLDownload>", "</DocXMLDownload>")
                ' The Base64 PDF is blanked, so after this call cmdConfirma reports that no PDF is
                ' available.
                wc_base64PDF = ""
                VariaveisPublicas.stNFE.wc_base64PDF = ""

                VariaveisPublicas.stNFE.linkpdf = CType(lblPDF, LabelControl).Text
                VariaveisPublicas.stNFE.linkxml = CType(lblXML, LabelControl).Text

                lblEmissao.Text = RotinasTexto.conteudo_linha_entretexto(txtRetDocumento.Text, "<DocDhAut>", "</DocDhAut>")
                ' Uses the same character positions as the query path: yyyy-mm-dd… becomes
                ' dd/mm/yyyy.
                lblEmissao.Text = Mid(lblEmissao.Text, 9, 2) + "/" + Mid(lblEmissao.Text, 6, 2) + "/" + Mid(lblEmissao.Text, 1, 4)
                VariaveisPublicas.stNFE.dataemissao = lblEmissao.Text
            Else
                VariaveisPublicas.stNFE.codstatus = 5
            End If

        Catch ex As Exception
            wc_mensagem = Err.Description
            preencher_gravar_retorno_CCe = wc_mensagem
            Exit Function
        End Try

        ' Reads the same spinner value that montagem_cce sent as <EvenSeq>. The recorded sequence
        ' only matches the one sent if the spinner is not changed in between.
        VariaveisPublicas.stNFE.cceseq = Convert.ToInt32(spSequencia.Value)

        Dim tbParam As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Rotinas.tabelas_IUD_criar(tbParam, tbCampos)

        Rotinas.tabelas_IUD_inserirtabela(tbParam, "update", "nfe_cabec", "codigo", VariaveisPublicas.stNFE.codnota)

        ' The update touches only the four cce_ columns, so the note's cod_status and chaveacesso
        ' in the database are not changed by this path.
        Rotinas.tabelas_IUD_inserircampo(tbCampos, "nfe_cabec", "cce_seq", "Int", VariaveisPublicas.stNFE.cceseq, Today, "", 0, False)
        ' If the event was not registered, dataemissao still holds the note's dtemissao from
        ' dsNota, and that value is written as cce_data.
        Rotinas.tabelas_IUD_inserircampo(tbCampos, "nfe_cabec", "cce_data", "Date", 0, VariaveisPublicas.stNFE.dataemissao, "", 0, False)
        Rotinas.tabelas_IUD_inserircampo(tbCampos, "nfe_cabec", "cce_pdf", "String", 0, Today, VariaveisPublicas.stNFE.linkpdf, 0, False)
        Rotinas.tabelas_IUD_inserircampo(tbCampos, "nfe_cabec", "cce_xml", "String", 0, Today, VariaveisPublicas.stNFE.linkxml, 0, False)

        Dim wl_conectado = True
        Dim tbRetorno As New DataTable

        ' Routes the call the same way as the query path: local service for "D", SOAP client
        ' otherwise. Any exception is reported as a connection failure.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                tbRetorno = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tbParam, tbCampos, "", "", 0)
            Catch ex As Exception
                wl_conectado = False
            End Try
        Else
            Try
                Dim wv_WebService As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wv_WebService = Rotinas.criar_obj_web(0)
                tbRetorno = wv_WebService.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tbParam, tbCampos, "", "", 0)
            Catch ex As Exception
                wl_conectado = False
            End Try
        End If

        If Not wl_conectado Then
            wc_mensagem = "Não foi possível conectar Servidor."
            preencher_gravar_retorno_CCe = wc_mensagem
            Exit Function
        End If


        If tbRetorno.Rows(0)("vf") = False Then
            wc_mensagem = tbRetorno.Rows(0)("mensagem")
            preencher_gravar_retorno_CCe = wc_mensagem
            Exit Function
        End If

        preencher_gravar_retorno_CCe = wc_mensagem

    End Function

    ''' <summary>
    ''' Writes the query request for a single note into wc_tagenvio, and always returns True. The
    ''' note number is used as both the first and last number of the range, together with the series
    ''' from nfe_cabec.
    ''' </summary>
    Public Function montagem_Consulta() As Boolean

        wc_tagenvio = ""

        Dim wrow As DataRow
        wrow = dsNota.Tables("nfe_cabec").Rows(0)

        wc_tagenvio += "<Consulta>"
        wc_tagenvio += "<ModeloDocumento>NFe</ModeloDocumento>"
        wc_tagenvio += "<Versao>4.00</Versao>"
        wc_tagenvio += "<tpAmb>" + wc_ambiente + "</tpAmb>"
        ' The store's CNPJ is passed through retorna_so_numeros before it goes into the request.
        wc_tagenvio += "<CnpjEmpresa>" + RotinasNFE.retorna_so_numeros(dsNota.Tables("loja").Rows(0)("cnpj")) + "</CnpjEmpresa>"
        wc_tagenvio += "<CnpjEmissor></CnpjEmissor>"

        wc_tagenvio = wc_tagenvio + "<NumeroInicial>" & wrow("nota") & "</NumeroInicial>"
        wc_tagenvio = wc_tagenvio + "<NumeroFinal>" & wrow("nota") & "</NumeroFinal>"
        wc_tagenvio = wc_tagenvio + "<Serie>" & wrow("serie") & "</Serie>"
        wc_tagenvio += "<ChaveAcesso></ChaveAcesso>"
        wc_tagenvio += "<DataEmissaoInicial></DataEmissaoInicial>"
        wc_tagenvio += "<DataEmissaoFinal></DataEmissaoFinal>"

        wc_tagenvio += "<dhUF/>"

        wc_tagenvio += "<EmitidoRecebido/>"
        ' The document status sent is fixed at 2, whatever the note's cod_status is.
        wc_tagenvio += "<StatusDocumento>2</StatusDocumento>"

        wc_tagenvio += "</Consulta>"

        wrow = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Writes a correction-letter event into wc_tagenvio, and always returns True. It uses the
    ''' store CNPJ, the note number and series, the environment, the event time and time zone taken
    ''' from wd_datahoraemissao, the spinner sequence and the text of txtCorrecao.
    ''' </summary>
    Public Function montagem_cce() As Boolean

        wc_tagenvio = ""

        Dim wrow As DataRow
        wrow = dsNota.Tables("nfe_cabec").Rows(0)

        wc_tagenvio += "<EnvioEvento>"
        wc_tagenvio += "<ModeloDocumento>NFe</ModeloDocumento>"
        wc_tagenvio += "<Versao>4.00</Versao>"
        wc_tagenvio += "<Evento>"
        wc_tagenvio += "<NtfCnpjEmissor>" + RotinasNFE.retorna_so_numeros(dsNota.Tables("loja").Rows(0)("cnpj")) + "</NtfCnpjEmissor>"
        wc_tagenvio = wc_tagenvio + "<NtfNumero>" & wrow("nota") & "</NtfNumero>"
        wc_tagenvio = wc_tagenvio + "<NtfSerie>" & wrow("serie") & "</NtfSerie>"
        wc_tagenvio += "<tpAmb>" + wc_ambiente + "</tpAmb>"
        wc_tagenvio += "<EveInf>"
        wc_tagenvio += "<EveDh>" + RotinasNFE.retorna_data_nfe(wd_datahoraemissao) + "</EveDh>"
        wc_tagenvio += "<EveFusoHorario>" + RotinasNFE.retorna_fuso_nfe(wd_datahoraemissao) + "</EveFusoHorario>"
        ' 110110 is the NF-e event type for a correction letter, which matches the <EveDesc> value
        ' below.
        wc_tagenvio += "<EveTp>110110</EveTp>"
        wc_tagenvio += "<EvenSeq>" + spSequencia.Value.ToString + "</EvenSeq>"

        wc_tagenvio += "<Evedet>"
        wc_tagenvio += "<EveDesc>Carta de Correcao</EveDesc>"
        ' The correction text is passed through RotinasTexto.acentos with True before it is placed
        ' in the request.
        wc_tagenvio += "<EveCorrecao>" + RotinasTexto.acentos(txtCorrecao.Text, True) + "</EveCorrecao>"
        wc_tagenvio += "<EveCondUso>A Carta de Correcao e disciplinada pelo paragrafo 1o-A do art. 7o do Convenio S/N, de 15 de dezembro de 1970 e pode ser utilizada para regularizacao de erro ocorrido na emissao de documento fiscal, desde que o erro nao esteja relacionado com: I - as variaveis que determinam o valor do imposto tais como: base de calculo, aliquota, diferenca de preco, quantidade, valor da operacao ou da prestacao; II - a correcao de dados cadastrais que implique mudanca do remetente ou do destinatario; III - a data de emissao ou de saida.</EveCondUso>"
        wc_tagenvio += "</Evedet>"

        wc_tagenvio += "</EveInf>"
        wc_tagenvio += "</Evento>"

        wc_tagenvio += "</EnvioEvento>"

        wrow = Nothing

        Return True

    End Function

    Private Sub cmdTAGVelmerex_Click(sender As Object, e As EventArgs) Handles cmdTAGVelmerex.Click

        frmNFE_TabVelmerex.ShowDialog()

    End Sub


    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Only an authorized query response fills wc_base64PDF. When it is empty, the viewer is
        ' not opened.
        If wc_base64PDF = "" Then
            Rotinas.mensagem("Atenção!", "PDF não disponível.")
            Exit Sub
        End If

        ' The form's PDF is copied into the shared stNFE before frmNFE_DanfePDF is shown modally.
        VariaveisPublicas.stNFE.wc_base64PDF = wc_base64PDF

        frmNFE_DanfePDF.ShowDialog()

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Returns True only when the regime is 3. With regime 3, phase 1 is always active, phase 0
    ''' becomes active once the current calendar year is 2026 or later, and phase -1 or any other
    ''' phase stays False. For example, regime 3 and phase 0 in year 2025 gives False, and in year
    ''' 2026 gives True.
    ''' </summary>
    Public Function ativar_reforma(ByVal wn_fase As Integer, ByVal wn_regime As Integer) As Boolean

        Dim wl_ativar As Boolean = False

        Dim wn_ano As Integer
        wn_ano = Today.Year

        If wn_regime = 3 Then
            Select Case wn_fase
                ' Phase -1 is listed separately but does nothing, so it keeps the default of
                ' False.
                Case -1

                Case 0
                    If wn_ano >= 2026 Then
                        wl_ativar = True
                    End If
                Case 1
                    wl_ativar = True
            End Select
        End If

        Return wl_ativar
    End Function


End Class
