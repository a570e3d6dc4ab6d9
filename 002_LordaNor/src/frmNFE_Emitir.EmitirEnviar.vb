' Issues an electronic invoice (NF-e) from this form. It builds the XML envelope by text into the
' shared field wc_tagenvio, then sends it through a generated SOAP client for production or
' homologation, chosen by wc_ambiente. The reply's return codes and document text go into form
' controls. preencher_gravar_retorno then reads those controls, fills stNFE and saves the result
' through the local or remote data service. Call order matters: the envelope must be complete
' before sending because the header hash covers it, and parsing must follow sending because it
' reads only what the send wrote.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors
Imports System.IO
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports Newtonsoft.Json
Imports System.Text
Imports System.Xml
Imports System.Security.Cryptography

Partial Public Class frmNFE_Emitir
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the envelope for the current tipoemissao and opens the test dialog without sending
    ''' anything. "N" and "NL" get the full note, "C" the query body and "CCe" its own body. Any
    ''' other value leaves wc_tagenvio empty.
    ''' </summary>
    Private Sub cmdXML_Click(sender As Object, e As EventArgs) Handles cmdXML.Click
        'Duplicado para teste de envio de XML
        wc_tagenvio = ""
        Try
            'se estiver em velmerex pode existir uma tag fixa no XML futuramente.
            If stUsuario.descricao = "VELMEREX" Then
                If stNFE.TAG_Velmerex <> "" Then
                    wc_tagenvio = stNFE.TAG_Velmerex
                End If
            End If
            If wc_tagenvio = "" Then
                Select Case stNFE.tipoemissao
                    Case "N", "NL"
                        wc_tagenvio = "<Envio><ModeloDocumento>NFe</ModeloDocumento><Versao>4.00</Versao>"
                        'IDE
                        montagem_IDE()
                        'EMITENTE
                        montagem_emit()
                        'DESTINATARIO
                        montagem_dest()
                        'ITENS
                        montagem_det()
                        'TOTAIS
                        montagem_total()
                        'Transportadora
                        montagem_transportadora()
                        'Pagamentos
                        montagem_pag()
                        montagem_infcomplementares()
                        'fIM XML
                        wc_tagenvio = wc_tagenvio + "</Envio>"

                    Case "C"
                        'CONSULTA
                        montagem_Consulta()
                    Case "CCe"
                        montagem_cce()
                End Select
            End If
        Catch ex As Exception
            ' A build failure closes the wait screen and re-enables the issue button, so the user
            ' can try again after correcting data.
            fechar_aguardando()
            mensagem("Atenção", "Erro na montagem do XML de envio.")
            cmdEmitir.Enabled = True
            Exit Sub
        End Try
        frmTesteXML.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs the full issue only after the user confirms. It passes False for wl_entradarotina,
    ''' which is forwarded unchanged to preencher_gravar_retorno.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles cmdEmitir.Click
        If Not confirma("Emitir", "Confirma Emissão da Nota Fiscal?") Then
            Exit Sub
        End If
        emitir_nfe_nova(False)
    End Sub

    ''' <summary>
    ''' Returns True only when building, sending and saving all finish with an empty message, and
    ''' only then sets stNFE.confirma. The issue button is disabled on entry, and the build and send
    ''' failure paths re-enable it.
    ''' </summary>
    Public Function emitir_nfe_nova(wl_entradarotina As Boolean) As Boolean
        cmdEmitir.Enabled = False
        wc_tagenvio = ""
        exibir_aguardando()
        Dim wc_mensagem As String

        If stNFE.tipoemissao = "NL" Then
            'Selecionar um numero de nota fiscal
            With dsNota.Tables("nfe_cabec").Rows(0)
                ' For "NL", a note number of 10000000 or more is replaced by the emitter's next
                ' number. If the last note was 150, the row gets 151. A number of 9999999 is kept
                ' as it is.
                If .Item("nota") >= 10000000 Then
                    Dim wn_numero As Integer
                    wn_numero = retorna_numero_proxima_nfe(stNFE.codemissor)
                    If wn_numero = 0 Then
                        Return False
                    Else
                        .Item("nota") = wn_numero
                    End If
                    ' Marks the row unchanged after the new number is written. The number is saved
                    ' to the database later, in preencher_gravar_retorno.
                    .AcceptChanges()
                End If
            End With
        End If
        Try
            If stUsuario.descricao = "VELMEREX" Then
                If stNFE.TAG_Velmerex <> "" Then
                    wc_tagenvio = stNFE.TAG_Velmerex
                End If
            End If
            ' Each montagem_* call appends its section to wc_tagenvio, so the call order is the
            ' element order inside <Envio>. The closing tag must come last.
            If wc_tagenvio = "" Then
                wc_tagenvio = "<Envio><ModeloDocumento>NFe</ModeloDocumento><Versao>4.00</Versao>"
                'IDE
                montagem_IDE()
                'EMITENTE
                montagem_emit()
                'DESTINATARIO
                montagem_dest()
                'ITENS
                montagem_det()
                'TOTAIS
                montagem_total()
                'Transportadora
                montagem_transportadora()
                'Pagamentos
                montagem_pag()
                montagem_infcomplementares()
                'fIM XML
                wc_tagenvio = wc_tagenvio + "</Envio>"
            End If
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção", "Erro na montagem do XML de envio.")
            cmdEmitir.Enabled = True
            Return False
        End Try

        Try
            ' "1" sends through the production client and "2" through the homologation client,
            ' both with wl_consulta False, so no query parameters are sent. With any other value
            ' nothing is sent, and parsing reads whatever the result controls already hold.
            Select Case wc_ambiente
                Case "1"
                    EnvioAutomatico(False)
                Case "2"
                    EnvioAutomaticoHomologacao(False)
            End Select

        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção", "Erro no envio do XML para Sefaz.")
            cmdEmitir.Enabled = True
            Return False
        End Try
        tabResultado.Visible = True

        'PROCESSAR O RETORNO.
        wc_mensagem = preencher_gravar_retorno(wl_entradarotina)
        fechar_aguardando()
        ' A non-empty message covers both a rejection saved to the database and a failure to save.
        If wc_mensagem <> "" Then
            mensagem("Atenção", wc_mensagem)
            Return False
        End If
        stNFE.confirma = True
        Return True
    End Function

    ' The <Envio> of the note in stNFE as the issue builds it, not sent: the mirror (espelho) of a note not yet issued.
    Public Function montar_xml_espelho() As String
        ' Saves the issue type and the marketplace flag, then forces "N" and False while the load
        ' routine runs. The originals are restored right after, so the caller's stNFE is
        ' unchanged.
        Dim wc_tipo As String = stNFE.tipoemissao
        Dim wl_marketplace As Boolean = stNFE.notamarketplace
        stNFE.tipoemissao = "N"
        stNFE.notamarketplace = False
        frmNFE_Emitir_Load(Me, EventArgs.Empty)
        stNFE.tipoemissao = wc_tipo
        stNFE.notamarketplace = wl_marketplace
        ' The load routine can close the form. In that case no envelope is built and an empty
        ' string is returned.
        If IsDisposed Then Return ""
        wc_tagenvio = "<Envio><ModeloDocumento>NFe</ModeloDocumento><Versao>4.00</Versao>"
        montagem_IDE()
        montagem_emit()
        montagem_dest()
        montagem_det()
        montagem_total()
        montagem_transportadora()
        montagem_pag()
        montagem_infcomplementares()
        Return wc_tagenvio + "</Envio>"
    End Function

    ''' <summary>
    ''' Returns the emitter's last note number plus one, read from loja.ultimanota for the row whose
    ''' codigo is wn_emissor. It returns 0 on any failure, after closing the wait screen and showing
    ''' an error, so callers treat 0 as failure.
    ''' </summary>
    Public Function retorna_numero_proxima_nfe(wn_emissor As Integer) As Integer
        'Selecionar um numero de nota fiscal
        Dim wn_numero As Integer = 0
        Dim dt_emissor As New DataTable
        Try
            ' Access type "D" calls the local service object directly. Any other value goes
            ' through a SOAP client created by criar_obj_web.
            If wc_tipoacesso = "D" Then
                dt_emissor = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "loja", "ultimanota", "codigo", "", "codigo", wn_emissor)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dt_emissor = ws.carrega_cadastro_padrao_int_2order(wn_wregcliente, "loja", "ultimanota", "codigo", "", "codigo", wn_emissor)
            End If
            If tb_Vazia(dt_emissor) Then
                fechar_aguardando()
                erro_comum("Não foi possível processar atualizar numeração da nota.")
                Return 0
            Else
                If dt_emissor.Rows.Count = 0 Then
                    fechar_aguardando()
                    erro_comum("Não foi possível processar atualizar numeração da nota.")
                    Return 0
                End If
                ' The number is only read here. ultimanota is advanced when the issue result is
                ' saved.
                wn_numero = dt_emissor.Rows(0).Item("ultimanota") + 1
            End If
            Return wn_numero
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Sends wc_tagenvio to the production reception endpoint. The store's access key is never sent
    ''' itself; only the hash of the key and the document goes into the header.
    ''' </summary>
    Private Sub EnvioAutomatico(wl_consulta As Boolean)
        Try
            'Invoicy
            'Parametros de entrada
            Dim EmpPK As String
            Dim EmpCK As String
            Dim EmpCO As String

            'Parametros Configuraveis
            EmpPK = "INVOICY_PARTNER_KEY_PLACEHOLDER"
            EmpCK = dsNota.Tables("loja").Rows(0).Item("chaveacesso")
            EmpCO = dsNota.Tables("loja").Rows(0).Item("codigoempresa").ToString

            'Instancia do Objeto Cabecalho
            Dim objInvoicyCabeca = New webNFE.InvoiCyRecepcaoCabecalho()
            objInvoicyCabeca.EmpPK = EmpPK
            objInvoicyCabeca.EmpCO = EmpCO
            ' The hash covers the final envelope text, so any change to wc_tagenvio after this
            ' point would not match the header.
            objInvoicyCabeca.EmpCK = GeraHashMD5(wc_tagenvio, EmpCK)

            'Instancia do Objeto DadosItem
            Dim objInvoicyDadosItem = New webNFE.InvoiCyRecepcaoDadosItem()
            objInvoicyDadosItem.Documento = wc_tagenvio
            If wl_consulta Then
                ' Query mode asks for the complete XML, the XML and PDF links and the PDF in
                ' base64, and not for status or events. The parsing routine looks for these tags.
                objInvoicyDadosItem.Parametros = "<ParametrosConsulta><Situacao>N</Situacao><XMLCompleto>S</XMLCompleto><XMLLink>S</XMLLink><PDFBase64>S</PDFBase64><PDFLink>S</PDFLink><Eventos>N</Eventos></ParametrosConsulta>"
            Else
                objInvoicyDadosItem.Parametros = ""
            End If

            'Instancia do ObjetoInvoicy
            Dim objInvoicy = New webNFE.InvoiCy
            objInvoicy.Cabecalho = objInvoicyCabeca

            'Instancia da Classe Dados
            Dim itens = New webNFE.InvoiCy.DadosType()
            itens.Add(objInvoicyDadosItem)
            objInvoicy.Dados = itens

            'Instancia da Classe Informacoes
            Dim objInvoicyRecepcaoInformacoes = New webNFE.InvoiCyRecepcaoInformacoes()
            objInvoicyRecepcaoInformacoes.Texto = ""

            'Acrescentando Informacoes no Objeto Invoicy
            objInvoicy.Informacoes = objInvoicyRecepcaoInformacoes

            'Instanciando Servico Web
            Dim servico As webNFE.recepcaoSoapPort = New webNFE.recepcaoSoapPortClient()

            'Envio dos parametros para o Servico Web
            Dim retorno As webNFE.ExecuteResponse = servico.Execute(New webNFE.ExecuteRequest(objInvoicy))

            ' Return codes from every message are joined with no separator: codes 100 and 200 give
            ' "100200". Each document text is trimmed and appended the same way.
            lblCodigoRetorno.Text = ""
            txtRetDocumento.Text = ""
            For Each item In retorno.Invoicyretorno.Mensagem
                lblCodigoRetorno.Text += item.Codigo.ToString
                If item.Documentos.Count > 0 Then
                    For Each lote In item.Documentos
                        txtRetDocumento.Text += lote.Documento.Trim()
                    Next
                End If
            Next

        Catch
            ' On failure both controls are emptied, so the later parsing finds no access key and
            ' no "Autorizado o uso" text.
            lblCodigoRetorno.Text = ""
            txtRetDocumento.Text = ""
            erro_comum(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as EnvioAutomatico, but using the homologation client types. Any change to one
    ''' of these routines has to be made in the other too.
    ''' </summary>
    Private Sub EnvioAutomaticoHomologacao(wl_consulta As Boolean)
        Try
            'Invoicy
            'Parametros de entrada
            Dim EmpPK As String
            Dim EmpCK As String
            Dim EmpCO As String

            'Parametros Configuraveis
            EmpPK = "INVOICY_PARTNER_KEY_PLACEHOLDER"
            EmpCK = dsNota.Tables("loja").Rows(0).Item("chaveacesso")
            EmpCO = dsNota.Tables("loja").Rows(0).Item("codigoempresa").ToString

            'Instancia do Objeto Cabecalho
            Dim objInvoicyCabeca = New webHomologacao.InvoiCyRecepcaoCabecalho()
            objInvoicyCabeca.EmpPK = EmpPK
            objInvoicyCabeca.EmpCO = EmpCO
            objInvoicyCabeca.EmpCK = GeraHashMD5(wc_tagenvio, EmpCK)

            'Instancia do Objeto DadosItem
            Dim objInvoicyDadosItem = New webHomologacao.InvoiCyRecepcaoDadosItem()
            objInvoicyDadosItem.Documento = wc_tagenvio
            If wl_consulta Then
                objInvoicyDadosItem.Parametros = "<ParametrosConsulta><Situacao>N</Situacao><XMLCompleto>S</XMLCompleto><XMLLink>S</XMLLink><PDFBase64>S</PDFBase64><PDFLink>S</PDFLink><Eventos>N</Eventos></ParametrosConsulta>"
            Else
                objInvoicyDadosItem.Parametros = ""
            End If

            'Instancia do ObjetoInvoicy
            Dim objInvoicy = New webHomologacao.InvoiCy
            objInvoicy.Cabecalho = objInvoicyCabeca

            'Instancia da Classe Dados
            Dim itens = New webHomologacao.InvoiCy.DadosType()
            itens.Add(objInvoicyDadosItem)
            objInvoicy.Dados = itens

            'Instancia da Classe Informacoes
            Dim objInvoicyRecepcaoInformacoes = New webHomologacao.InvoiCyRecepcaoInformacoes()
            objInvoicyRecepcaoInformacoes.Texto = ""

            'Acrescentando Informacoes no Objeto Invoicy
            objInvoicy.Informacoes = objInvoicyRecepcaoInformacoes

            'Instanciando Servico Web
            Dim servico As webHomologacao.recepcaoSoapPort = New webHomologacao.recepcaoSoapPortClient()

            'Envio dos parametros para o Servico Web
            Dim retorno As webHomologacao.ExecuteResponse = servico.Execute(New webHomologacao.ExecuteRequest(objInvoicy))

            lblCodigoRetorno.Text = ""
            txtRetDocumento.Text = ""
            For Each item In retorno.Invoicyretorno.Mensagem
                lblCodigoRetorno.Text += item.Codigo.ToString
                If item.Documentos.Count > 0 Then
                    For Each lote In item.Documentos
                        txtRetDocumento.Text += lote.Documento.Trim()
                    Next
                End If
            Next

        Catch
            lblCodigoRetorno.Text = ""
            txtRetDocumento.Text = ""
            erro_comum(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Hashes the access key followed by the trimmed document, encoded as UTF-8. Whitespace at
    ''' either end of the document does not change the result.
    ''' </summary>
    Private Function GeraHashMD5(ByVal texto As String, wn_chaveacesso As String) As String
        Dim md5Hash As MD5 = MD5.Create()
        Dim data As Byte() = md5Hash.ComputeHash(Encoding.UTF8.GetBytes(wn_chaveacesso & texto.Trim))
        Dim sBuilder As New StringBuilder()

        Dim i As Int32

        For i = 0 To data.Length - 1
            ' "x2" writes each byte as two lowercase hex digits, so a byte of 10 becomes "0a" and
            ' the 16-byte digest becomes 32 characters.
            sBuilder.Append(data(i).ToString("x2"))
        Next i

        Return sBuilder.ToString()
    End Function

    ''' <summary>
    ''' Reads the reply from the form controls and sets stNFE's status, key, links and dates. It
    ''' then saves them in one update batch and returns the first error message, or "" on success.
    ''' </summary>
    Public Function preencher_gravar_retorno(wl_entradarotina As Boolean) As String
        Dim wc_erro As String = ""
        Dim wc_base64 As String = ""
        Dim wc_xml As String = ""
        Try

            ' Clears the fields left by a previous issue, so a rejection never saves an old key or
            ' link.
            stNFE.chaveacesso = ""
            stNFE.linkpdf = ""
            stNFE.linkxml = ""
            stNFE.codigosefaz = ""
            stNFE.mensagemsefaz = ""

            ' Status and issue date start from the note row. They are replaced only when the reply
            ' says the note was authorized.
            stNFE.codstatus = dsNota.Tables("nfe_cabec").Rows(0).Item("cod_status")
            stNFE.dataemissao = dsNota.Tables("nfe_cabec").Rows(0).Item("dtemissao")

            txtChaveAcesso.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocChaAcesso>", "</DocChaAcesso>")

            stNFE.chaveacesso = txtChaveAcesso.Text
            stNFE.codigosefaz = lblCodigoRetorno.Text
            'Verificar se é Autorizado ou não para prosseguir com o código.
            MemoEdit1.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<SitDescricao>", "</SitDescricao>")

            stNFE.mensagemsefaz = MemoEdit1.Text
            ' Only the first 16 characters of the situation text are compared. Any other text,
            ' including empty, sets status 5.
            If Mid(MemoEdit1.Text, 1, 16) = "Autorizado o uso" Then
                'PEGAR DADOS DE RETORNO.
                stNFE.codstatus = 3
                lblPDF.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocPDFDownload>", "</DocPDFDownload>")
                lblXML.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocXMLDownload>", "</DocXMLDownload>")
                wc_base64PDF = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocPDFBase64>", "</DocPDFBase64>")
                'MONTAR LINK DO PDF GRAVAR NO BANCO.
                stNFE.wc_base64PDF = wc_base64PDF
                stNFE.linkpdf = lblPDF.Text
                stNFE.linkxml = lblXML.Text
                wc_base64 = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocXMLBase64>", "</DocXMLBase64>")
                ' Badly formed base64 throws here. The exception is returned as the error message
                ' before anything is saved.
                wc_xml = Encoding.UTF8.GetString(Convert.FromBase64String(wc_base64))
                lblEmissao.Text = conteudo_linha_entretexto(txtRetDocumento.Text, "<DocDhAut>", "</DocDhAut>")
                ' Rebuilds the authorization timestamp as day/month/year from characters 9–10, 6–7
                ' and 1–4, so that CDate can parse it on the next line.
                lblEmissao.Text = Mid(lblEmissao.Text, 9, 2) & "/" & Mid(lblEmissao.Text, 6, 2) & "/" & Mid(lblEmissao.Text, 1, 4)
                stNFE.dataemissao = CDate(lblEmissao.Text)
            Else
                stNFE.codstatus = 5
            End If

        Catch ex As Exception
            ' Returns before any table or field is queued, so no partial update reaches the
            ' database.
            wc_erro = Err.Description
            Return wc_erro
        End Try

        Dim tb_tabelas As DataTable
        Dim tb_campos As DataTable
        tb_tabelas = New DataTable("tabelas")
        tb_campos = New DataTable("campos")
        ' One update on nfe_cabec, keyed by codigo = codnota, collects every field below. The
        ' value goes in the integer, date or string argument according to the type name, and the
        ' other value arguments are neutral fillers.
        tabelas_IUD_criar(tb_tabelas, tb_campos)
        tabelas_IUD_inserirtabela(tb_tabelas, "update", "nfe_cabec", "codigo", stNFE.codnota)
        tabelas_IUD_inserircampo(tb_campos, "nfe_cabec", "cod_status", "Int", stNFE.codstatus, Today(), "", 0.0F, False)
        tabelas_IUD_inserircampo(tb_campos, "nfe_cabec", "chaveacesso", "String", 0, Today(), stNFE.chaveacesso, 0.0F, False)
        tabelas_IUD_inserircampo(tb_campos, "nfe_cabec", "linkpdf", "String", 0, Today(), stNFE.linkpdf, 0.0F, False)
        tabelas_IUD_inserircampo(tb_campos, "nfe_cabec", "linkxml", "String", 0, Today(), stNFE.linkxml, 0.0F, False)
        tabelas_IUD_inserircampo(tb_campos, "nfe_cabec", "codigosefaz", "String", 0, Today(), stNFE.codigosefaz, 0.0F, False)
        tabelas_IUD_inserircampo(tb_campos, "nfe_cabec", "mensagemsefaz", "String", 0, Today(), stNFE.mensagemsefaz, 0.0F, False)
        tabelas_IUD_inserircampo(tb_campos, "nfe_cabec", "dtemissao", "Date", 0, stNFE.dataemissao, "", 0.0F, False)
        If stNFE.notamarketplace Then
            If stNFE.notamarketplaceVE = "V" Then
                ' The marketplace order code is saved only for marketplace notes whose VE flag is
                ' "V".
                tabelas_IUD_inserircampo(tb_campos, "nfe_cabec", "cod_pedidomp", "Int", stNFE.codpedidomp, Today(), "", 0.0F, False)
            End If
        End If

        ' For "NL", the possibly renumbered note is saved, and loja.ultimanota is moved to the
        ' same number in the same batch. The next call to retorna_numero_proxima_nfe then
        ' continues from it.
        If stNFE.tipoemissao = "NL" Then
            With dsNota.Tables("nfe_cabec").Rows(0)
                tabelas_IUD_inserircampo(tb_campos, "nfe_cabec", "nota", "Int", .Item("nota"), Today(), "", 0.0F, False)
            End With
        End If
        If stNFE.tipoemissao = "NL" Then
            With dsNota.Tables("nfe_cabec").Rows(0)
                tabelas_IUD_inserirtabela(tb_tabelas, "update", "loja", "codigo", stNFE.codemissor)
                tabelas_IUD_inserircampo(tb_campos, "loja", "ultimanota", "Int", .Item("nota"), Today(), "", 0.0F, False)
            End With
        End If

        'Deve gerar um MP_ALTERASTATUSNOTA PARA REGISTRAR PEDIDOS MARKETPLACE COMO''EMITIDO TAMBEM
        Dim wl_notamp As Boolean = False
        Dim wn_codmp As Integer = 0
        ' The marketplace order status is updated only for authorized notes whose row holds a
        ' cod_pedidomp.
        If Not IsDBNull(dsNota.Tables("nfe_cabec").Rows(0).Item("cod_pedidomp")) Then
            If stNFE.codstatus = 3 Then
                wl_notamp = True
                wn_codmp = dsNota.Tables("nfe_cabec").Rows(0).Item("cod_pedidomp")
            End If
        End If

        ' Status 12 is the default and 18 applies when all four marketplace conditions hold. The
        ' next line sets 14 for orders between stores, even over 18.
        Dim wn_statux As Integer = 12
        If stMarketPlace.ativo And stNFE.notamarketplace _
            And stNFE.notamarketplaceVE = "V" And stNFE.notamarketplacepuxarbase64 Then
            wn_statux = 18
        End If

        If stMarketPlace.pedidoentrelojas Then wn_statux = 14

        Dim wl_conexao As Boolean = True
        Dim dt_retorno As New DataTable
        Dim dt_retmp As New DataTable
        Dim dt_retxml As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                dt_retorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb_tabelas, tb_campos, "", "", 0)
                ' The authorized XML and its link, where the DANFE screens read them (tipo 1, emission).
                If stNFE.codstatus = 3 Then dt_retxml = WebServiceLocal.frmNFE_NotaSalvar_InclusaoXML(wn_wregcliente, stNFE.codnota, wc_xml, stNFE.linkxml, stNFE.dataemissao, 1, 0)
                If wl_notamp Then
                    dt_retmp = WebServiceLocal.frmMP_AlteraStatusNFeEmitidaCompleta(wn_wregcliente, wn_codmp, wn_statux)
                End If
            Catch ex As Exception
                ' An exception in any of the two or three calls marks the whole save as a
                ' connection failure. Calls made before the exception have still run.
                wl_conexao = False
            End Try
        Else
            Try
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dt_retorno = ws.atualizar_tabelas_padrao(wn_wregcliente, tb_tabelas, tb_campos, "", "", 0)
                If stNFE.codstatus = 3 Then dt_retxml = ws.frmNFE_NotaSalvar_InclusaoXML(wn_wregcliente, stNFE.codnota, wc_xml, stNFE.linkxml, stNFE.dataemissao, 1, 0)
                If wl_notamp Then
                    dt_retmp = ws.frmMP_AlteraStatusNFeEmitidaCompleta(wn_wregcliente, wn_codmp, wn_statux)
                End If
            Catch ex As Exception
                wl_conexao = False
            End Try
        End If
        If Not wl_conexao Then
            wc_erro = "Não foi possível conectar Servidor."
            Return wc_erro
        End If
        ' The main update result is checked first, then the XML insert, then the marketplace
        ' status. The first "vf" that is False supplies the returned message.
        If dt_retorno.Rows(0).Item("vf") = False Then
            wc_erro = dt_retorno.Rows(0).Item("mensagem")
            Return wc_erro
        End If
        ' AndAlso keeps the empty dt_retxml from being read when the note was not authorized.
        If stNFE.codstatus = 3 AndAlso dt_retxml.Rows(0).Item("vf") = False Then
            Return dt_retxml.Rows(0).Item("mensagem")
        End If

        If wl_notamp Then
            If dt_retmp.Rows(0).Item("vf") = False Then
                wc_erro = dt_retmp.Rows(0).Item("mensagem")
                Return wc_erro
            End If
        End If
        If stMarketPlace.ativo Then
            If Not stMarketPlace.pedidoentrelojas Then
                'se for Pedido MP e Mostrar XML no ML verdadeiro criar a informação para enviar número e bloco 64 para o servidro atualizar em tempo real.
                If stNFE.notamarketplace = True And stNFE.notamarketplaceVE = "V" And stNFE.notamarketplacepuxarbase64 = True Then
                    ' Storing the base64 block for the public link only shows a warning when it
                    ' fails. wc_erro stays empty, so the issue still counts as successful.
                    If Not RotinasDados.inserir_bloco64_xml_nfe(stNFE.codnota, NFeRotinas.montar_link_publico_xml(stNFE.chaveacesso), stNFE.chaveacesso, wc_base64) Then
                        mensagem("Atenção!", "Não foi possivel gravar arquivo XML para envio de link público.")
                    End If
                End If
            End If
        End If

        Return wc_erro
    End Function


End Class
