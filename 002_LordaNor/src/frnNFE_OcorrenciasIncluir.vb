' Lets the user pick a signed NF-e XML file, recognise it as an emission, cancellation, voiding or
' correction letter, check it against the current note, upload it and record it. On load,
' carrega_dataset fetches the note header, the store CNPJ and the FTP settings into dsTabelas, and
' a single row is prepared in tbVar. navIncluir reads the file both as a DataSet and as raw text
' into txtTAG, and identificar_xml fills that row. navConfirma then validates with
' consistir_valor, uploads the file, and calls gravar_correcao_xml or gravar_retorno_inclusao_xml.
' stNFE.wl_correcao_ocorrencia and wc_tipoacesso decide the branches throughout.
Imports System.IO
Imports System.Text

Public Class frnNFE_OcorrenciasIncluir
    ''' <summary>
    ''' Holds exactly one row describing the chosen XML, and every method reads and writes only
    ''' Rows(0). tipo 1 is emission, 2 cancellation, 3 voiding, 4 correction letter and 0 not yet
    ''' identified.
    ''' </summary>
    Dim tbVar As New DataTable
    ''' <summary>
    ''' Filled by carrega_dataset with tables named nfe_cabec, loja and mp_parametros, and later
    ''' code reads Rows(0) of each by that name.
    ''' </summary>
    Dim dsTabelas As New DataSet

    Private Sub frnNFE_OcorrenciasIncluir_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When the query fails the form is disposed before any UI setup, so no file can be chosen
        ' against missing note data.
        If Not carrega_dataset() Then Me.Dispose() : Exit Sub
        ' Columns are added only the first time; on a later load the rows are cleared instead, so
        ' the single row added below is always Rows(0).
        If tbVar.Columns.Count <> 0 Then
            tbVar.Rows.Clear()
        Else
            tbVar.Columns.Add("nomearquivo", GetType(String))
            tbVar.Columns.Add("tipo", GetType(Int32))
            tbVar.Columns.Add("data", GetType(Date))
            tbVar.Columns.Add("seq", GetType(Int32))
            tbVar.Columns.Add("cnpj", GetType(String))
            tbVar.Columns.Add("serie", GetType(Int32))
            tbVar.Columns.Add("numero", GetType(Int32))
            tbVar.Columns.Add("chaveacesso", GetType(String))
        End If

        ' Typed defaults give row 0 values before any file is identified, with tipo 0 meaning
        ' nothing recognised.
        tbVar.Rows.Add()
        tbVar.Rows(0).Item("nomearquivo") = ""
        tbVar.Rows(0).Item("tipo") = 0
        tbVar.Rows(0).Item("data") = Today()
        tbVar.Rows(0).Item("seq") = 0
        tbVar.Rows(0).Item("cnpj") = ""
        tbVar.Rows(0).Item("serie") = 0
        tbVar.Rows(0).Item("numero") = 0
        tbVar.Rows(0).Item("chaveacesso") = ""

        ' Only navIncluir is offered at first; navConfirma appears after identificar_xml succeeds,
        ' which forces the order pick file, then confirm.
        navConfirma.Visible = False
        navIncluir.Visible = True
        fraGeral.Visible = False

        ' The same flag is read again in consistir_valor and navConfirma, so the caption, the
        ' validation and the database write all follow one mode.
        If stNFE.wl_correcao_ocorrencia = True Then
            navConfirma.Caption = "Confirmar Correção"
        Else
            navConfirma.Caption = "Confirmar Inclusão"
        End If
    End Sub
    ''' <summary>
    ''' Describes a SELECT in six descriptor tables and runs it in-process or through the web
    ''' service, returning True only when at least one table comes back.
    ''' </summary>
    Public Function carrega_dataset()
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")

        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        ' nfe_cabec is filtered by codigo = stNFE.codnota and loja by codigo = stNFE.codemissor,
        ' while mp_parametros gets no where entry; results are later read by these alias names.
        tabelas_SELECT_inserirtabela(tbTabelas, "nfe_cabec", "nfe_cabec", 0)
        tabelas_SELECT_inserircampos(tbCampos, "nfe_cabec", "serie,nota,chaveacesso")
        tabelas_SELECT_inserirwhere(tbWhere, "nfe_cabec", "codigo", "Int", stNFE.codnota, Today, "", 0, False, "=")

        tabelas_SELECT_inserirtabela(tbTabelas, "loja", "loja", 0)
        tabelas_SELECT_inserircampos(tbCampos, "loja", "cnpj")
        tabelas_SELECT_inserirwhere(tbWhere, "loja", "codigo", "Int", stNFE.codemissor, Today, "", 0, False, "=")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_parametros", "mp_parametros", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_parametros", "ftp_host")
        tabelas_SELECT_inserircampos(tbCampos, "mp_parametros", "ftp_usuario")
        tabelas_SELECT_inserircampos(tbCampos, "mp_parametros", "ftp_senha")

        dsTabelas.Tables.Clear()
        Try
            exibir_aguardando()

            ' When wc_tipoacesso is "D" the shared routine runs in-process; any other value sends
            ' the same descriptor tables to the SOAP client from criar_obj_web(0). Both gravar
            ' functions repeat this split.
            If wc_tipoacesso = "D" Then
                dsTabelas = select_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim webSelect As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webSelect = criar_obj_web(0)
                dsTabelas = webSelect.select_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If

            fechar_aguardando()
            ' An empty DataSet counts as failure, so later Rows(0) lookups on these tables are
            ' reached only after a non-empty result.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Return True
        Catch ex As Exception
            ' The waiting indicator is closed on both the success path and the exception path so
            ' it never stays on screen.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Each step aborts the rest on failure: validate, ask, upload, then write. The database is
    ''' touched only after the upload has succeeded.
    ''' </summary>
    Private Sub navConfirma_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConfirma.LinkClicked
        Dim wc_nomearquivo, wc_ftp_host, wc_ftp_usuario, wc_ftp_senha As String

        If tbVar.Rows.Count = 0 Then Exit Sub
        If consistir_valor() = False Then Exit Sub

        Dim wc_acao As String = ""
        Dim wc_mensagem As String = ""

        If stNFE.wl_correcao_ocorrencia = True Then
            wc_acao = "Corrigir"
            wc_mensagem = "Confirma correção da Emissão ?"
        Else
            wc_acao = "Incluir"
            wc_mensagem = "Confirma inclusão do XML ?"
        End If

        If confirma(wc_acao, wc_mensagem) = False Then Exit Sub

        ' The upload name is the file name without folder or extension, for example
        ' C:\xml\nota.xml gives nota, while the full path is still passed as the source. The same
        ' base name builds the public link, keeping the stored link tied to the uploaded file.
        wc_nomearquivo = Path.GetFileNameWithoutExtension(tbVar.Rows(0).Item("nomearquivo"))
        wc_ftp_host = dsTabelas.Tables("mp_parametros").Rows(0).Item("ftp_host")
        wc_ftp_usuario = dsTabelas.Tables("mp_parametros").Rows(0).Item("ftp_usuario")
        wc_ftp_senha = dsTabelas.Tables("mp_parametros").Rows(0).Item("ftp_senha")

        If fazer_upload_arquivo_xml(wc_nomearquivo, tbVar.Rows(0).Item("nomearquivo"), wc_ftp_host, wc_ftp_usuario, wc_ftp_senha) = False Then
            erro_comum("Erro ao fazer upload do arquivo XML.") : Exit Sub
        End If

        ' Correction mode only updates nfe_cabec with the key from the XML; inclusion mode stores
        ' the XML text, link, date, tipo and seq.
        If stNFE.wl_correcao_ocorrencia = True Then
            If gravar_correcao_xml(stNFE.codnota, tbVar.Rows(0).Item("chaveacesso")) = False Then
                erro_comum("Erro ao corrigir XML.") : Exit Sub
            End If
        Else
            Dim wc_linkpublico As String
            Dim wr_linha As DataRow

            wc_linkpublico = montar_link_publico_xml(wc_nomearquivo, wc_ftp_host)

            wr_linha = tbVar.Rows(0)
            ' txtTAG.Text carries the whole XML text loaded by LerXmlArquivo and is sent as
            ' wc_xmlsat.
            If gravar_retorno_inclusao_xml(stNFE.codnota, txtTAG.Text, wc_linkpublico, wr_linha.Item("data"), wr_linha.Item("tipo"), wr_linha.Item("seq")) = False Then
                erro_comum("Erro ao gravar inclusão do XML.") : Exit Sub
            End If
            wr_linha = Nothing
            mensagem("Inclusão", "Inclusão do XML efetuada com sucesso!")
        End If

        ' The form closes only after success; every failure exits earlier and leaves it open for
        ' another try.
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Returns False when the call throws or when the first returned row has vf False, and True
    ''' otherwise.
    ''' </summary>
    Public Function gravar_retorno_inclusao_xml(ByVal wn_codnota As Integer, ByVal wc_xmlsat As String, ByVal wc_linkpublico As String, ByVal wd_data As Date, ByVal wn_tipo As Integer, ByVal wn_seq As Integer) As Boolean
        Dim wl_retorno As Boolean = True
        Dim dtRetorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                dtRetorno = frmNFE_NotaSalvar_InclusaoXML(wn_wregcliente, wn_codnota, wc_xmlsat, wc_linkpublico, wd_data, wn_tipo, wn_seq)
            Catch ex As Exception
                wl_retorno = False
            End Try
        Else
            Try
                Dim webRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webRetaguarda = criar_obj_web(0)
                dtRetorno = webRetaguarda.frmNFE_NotaSalvar_InclusaoXML(wn_wregcliente, wn_codnota, wc_xmlsat, wc_linkpublico, wd_data, wn_tipo, wn_seq)
            Catch ex As Exception
                wl_retorno = False
            End Try
        End If
        If wl_retorno = False Then Return False

        If dtRetorno.Rows(0).Item("vf") = False Then Return False

        Return True
    End Function
    ''' <summary>
    ''' Builds an update of the nfe_cabec row whose codigo is wn_codnota, setting codigosefaz "100",
    ''' its message, the access key from the XML and cod_status 3, then checks vf as
    ''' gravar_retorno_inclusao_xml does.
    ''' </summary>
    Public Function gravar_correcao_xml(ByVal wn_codnota As Integer, ByVal wc_chaveacesso As String) As Boolean
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")

        tabelas_IUD_criar(tbTabelas, tbCampos)
        tabelas_IUD_inserirtabela(tbTabelas, "update", "nfe_cabec", "codigo", wn_codnota)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cabec", "codigosefaz", "String", 0, Today, "100", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cabec", "mensagemsefaz", "String", 0, Today, "Autorizado o uso da NF-e", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cabec", "chaveacesso", "String", 0, Today, wc_chaveacesso, 0, False)
        ' This Int field passes 3 in the numeric argument with an empty text, the reverse of the
        ' String fields above, which pass their value as text.
        tabelas_IUD_inserircampo(tbCampos, "nfe_cabec", "cod_status", "Int", 3, Today, "", 0, False)

        Dim wl_retorno As Boolean = True
        Dim dsRetorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                dsRetorno = atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                wl_retorno = False
            Finally

            End Try
        Else
            Try
                Dim webAtualizar As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webAtualizar = criar_obj_web(0)
                dsRetorno = webAtualizar.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                wl_retorno = False
            Finally

            End Try
        End If
        If wl_retorno = False Then Return False

        If dsRetorno.Rows(0).Item("vf") = False Then Return False

        Return True
    End Function
    ''' <summary>
    ''' In correction mode only tipo 1 is accepted. In inclusion mode a voiding (tipo 3) is matched
    ''' by CNPJ, serie and numero, since identificar_xml leaves its key empty, and every other type
    ''' is matched by access key.
    ''' </summary>
    Public Function consistir_valor() As Boolean
        Dim wr_linha As DataRow

        wr_linha = tbVar.Rows(0)
        If stNFE.wl_correcao_ocorrencia = True Then
            If wr_linha.Item("tipo") <> 1 Then
                mensagem("Atenção!", "Este XML não é um XML de Emissão de NF-e.") : Return False
            End If
        Else
            Select Case wr_linha.Item("tipo")
                Case 3
                    ' The XML CNPJ is digits only, so it is formatted before comparing with
                    ' loja.cnpj, for example 12345678000199 becomes 12.345.678/0001-99.
                    Dim wc_cnpj As String = FormatarCNPJ(wr_linha.Item("cnpj"))
                    If wc_cnpj <> dsTabelas.Tables("loja").Rows(0).Item("cnpj") Then
                        mensagem("Atenção!", "CNPJ da NF-e e do XML incompatíveis.") : Return False
                    End If
                    If wr_linha.Item("serie") <> dsTabelas.Tables("nfe_cabec").Rows(0).Item("serie") Then
                        mensagem("Atenção!", "Série da NF-e e do XML incompatíveis.") : Return False
                    End If
                    If wr_linha.Item("numero") <> dsTabelas.Tables("nfe_cabec").Rows(0).Item("nota") Then
                        mensagem("Atenção!", "Nº da NF-e e do XML incompatíveis.") : Return False
                    End If
                ' Covers tipo 1, 2 and 4, all of which get chaveacesso from chNFe in
                ' identificar_xml.
                Case Else
                    If wr_linha.Item("chaveacesso") <> dsTabelas.Tables("nfe_cabec").Rows(0).Item("chaveacesso") Then
                        mensagem("Atenção!", "Chave de Acesso da NF-e e do XML incompatíveis.") : Return False
                    End If
            End Select
        End If
        wr_linha = Nothing

        Return True
    End Function
    ''' <summary>
    ''' Keeps only digits. A 14-digit result gets the mask; any other length, or a conversion error,
    ''' returns the string as it stands at that point.
    ''' </summary>
    Public Function FormatarCNPJ(cnpj As String) As String
        Try
            cnpj = New String(cnpj.Where(Function(c) Char.IsDigit(c)).ToArray())
            If cnpj.Length <> 14 Then Return cnpj
            ' The backslashes make the dot, slash and hyphen literal in the custom format, and the
            ' 0 placeholders keep leading zeros, for example 01234567000189 gives
            ' 01.234.567/0001-89.
            Return Convert.ToUInt64(cnpj).ToString("00\.000\.000\/0000\-00")
        Catch ex As Exception
            Return cnpj
        End Try
    End Function
    Private Sub navIncluir_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        Dim wc_diretorio, wc_fileSelecionado As String

        ' An empty remembered folder falls back to C: so the dialog always gets a starting
        ' directory.
        If stDigital.xmlpagar = "" Then stDigital.xmlpagar = "C:"

        OpenFileDialog1.InitialDirectory = stDigital.xmlpagar
        OpenFileDialog1.FilterIndex = 2
        ' The preset text doubles as a marker: if FileName still equals it after the dialog, the
        ' check below treats that as no file chosen.
        OpenFileDialog1.FileName = "*.XML"
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName.ToString = "" Then Exit Sub

        wc_diretorio = ""
        wc_fileSelecionado = ""
        wc_diretorio = OpenFileDialog1.FileName
        If wc_diretorio = "*.XML" Then Exit Sub
        ' Takes the extension, drops the dot with Mid(..., 2) and uppercases it, so .xml and .XML
        ' both pass.
        wc_fileSelecionado = Path.GetExtension(OpenFileDialog1.FileName)
        wc_fileSelecionado = Trim(wc_fileSelecionado)
        wc_fileSelecionado = Mid(wc_fileSelecionado, 2)
        wc_fileSelecionado = UCase(wc_fileSelecionado)

        If wc_fileSelecionado <> "XML" Then
            mensagem("Atenção!", "Tipo de Arquivo inválido.") : Exit Sub
        End If

        Dim DS As New DataSet
        Try
            ' The file is read twice. ReadXml turns elements into tables named after them, such as
            ' infProt, which identificar_xml inspects, and LerXmlArquivo keeps the raw text for
            ' storage.
            DS.ReadXml(wc_diretorio)
            LerXmlArquivo(wc_diretorio)
            If identificar_xml(DS, wc_diretorio) = False Then Exit Sub

            ' The UI switches to confirm mode only when identification returned True.
            fraGeral.Visible = True
            navIncluir.Visible = False
            navConfirma.Visible = True
        Catch
            erro_comum(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Picks the type from which table exists: infProt gives 1, infInut gives 3, and infEvento
    ''' gives 2 or 4. Each branch fills all of row 0 and the labels. If no branch matches, wn_tipo
    ''' stays 0 and the file is rejected.
    ''' </summary>
    Public Function identificar_xml(ByVal ds As DataSet, ByVal wc_nomearquivo As String) As Boolean
        Dim wn_tipo As Integer = 0

        Try
            If ds.Tables.Contains("infProt") Then
                Dim wr_linha As DataRow

                wr_linha = ds.Tables("infProt").Rows(0)
                ' Only cStat 100 is accepted, the same code gravar_correcao_xml later writes into
                ' codigosefaz.
                If wr_linha.Item("cStat") <> 100 Then
                    mensagem("Atenção!", "XML com CStat <> 100.") : Return False
                Else
                    fraNota.Visible = False
                    fraChave.Visible = True

                    lblTipo.Text = "EMISSÃO"
                    lblChaveAcesso.Text = wr_linha.Item("chNFe")
                    lblData.Text = ConverterParaData(wr_linha.Item("dhRecbto"))

                    wn_tipo = 1

                    tbVar.Rows(0).Item("nomearquivo") = wc_nomearquivo
                    tbVar.Rows(0).Item("tipo") = 1
                    tbVar.Rows(0).Item("data") = ConverterParaData(wr_linha.Item("dhRecbto"))
                    tbVar.Rows(0).Item("seq") = 0
                    tbVar.Rows(0).Item("cnpj") = ""
                    tbVar.Rows(0).Item("serie") = 0
                    tbVar.Rows(0).Item("numero") = 0
                    tbVar.Rows(0).Item("chaveacesso") = wr_linha.Item("chNFe")
                End If
                wr_linha = Nothing
            End If

            If ds.Tables.Contains("infInut") Then
                Dim wr_linha As DataRow

                wr_linha = ds.Tables("infInut").Rows(0)
                If wr_linha.Item("xServ") <> "INUTILIZAR" Then
                    mensagem("Atenção!", "XML com xServ <> INUTILIZAR.") : Return False
                Else
                    fraNota.Visible = True
                    fraChave.Visible = False

                    lblTipo.Text = "INUTILIZAÇÃO"
                    lblEmissor.Text = wr_linha.Item("CNPJ")
                    lblSerie.Text = wr_linha.Item("serie")
                    lblNota.Text = wr_linha.Item("nNFIni")
                    ' The receipt date comes from the second infInut row, and the label is set
                    ' only when that row exists.
                    If ds.Tables("infInut").Rows.Count > 1 Then
                        lblData.Text = ConverterParaData(ds.Tables("infInut").Rows(1).Item("dhRecbto"))
                    End If

                    wn_tipo = 3

                    tbVar.Rows(0).Item("nomearquivo") = wc_nomearquivo
                    tbVar.Rows(0).Item("tipo") = 3
                    tbVar.Rows(0).Item("data") = ConverterParaData(ds.Tables("infInut").Rows(1).Item("dhRecbto"))
                    tbVar.Rows(0).Item("seq") = 0
                    tbVar.Rows(0).Item("cnpj") = wr_linha.Item("CNPJ")
                    tbVar.Rows(0).Item("serie") = wr_linha.Item("serie")
                    tbVar.Rows(0).Item("numero") = wr_linha.Item("nNFIni")
                    tbVar.Rows(0).Item("chaveacesso") = ""
                End If
                wr_linha = Nothing
            End If

            If ds.Tables.Contains("infEvento") Then
                Dim wr_linha As DataRow

                wr_linha = ds.Tables("infEvento").Rows(0)
                ' Only the two event codes handled below pass; any other tpEvento stops
                ' identification with a message.
                If wr_linha.Item("tpEvento") <> "110111" And wr_linha.Item("tpEvento") <> "110110" Then
                    mensagem("Atenção!", "XML com tpEvento <> 110111 ou 110110.") : Return False
                Else
                    fraNota.Visible = False
                    fraChave.Visible = True

                    ' 110111 maps to tipo 2 with seq 0, and 110110 maps to tipo 4 with seq taken
                    ' from nSeqEvento, which is later sent as wn_seq.
                    If wr_linha.Item("tpEvento") = "110111" Then
                        lblTipo.Text = "CANCELAMENTO"
                        wn_tipo = 2
                        tbVar.Rows(0).Item("tipo") = 2
                        tbVar.Rows(0).Item("seq") = 0
                    Else
                        lblTipo.Text = "CARTA DE CORREÇÃO - Seq: " & wr_linha.Item("nSeqEvento")
                        wn_tipo = 4
                        tbVar.Rows(0).Item("tipo") = 4
                        tbVar.Rows(0).Item("seq") = wr_linha.Item("nSeqEvento")
                    End If
                    lblChaveAcesso.Text = wr_linha.Item("chNFe")
                    lblData.Text = ConverterParaData(wr_linha.Item("dhEvento"))

                    tbVar.Rows(0).Item("nomearquivo") = wc_nomearquivo
                    tbVar.Rows(0).Item("data") = ConverterParaData(wr_linha.Item("dhEvento"))
                    tbVar.Rows(0).Item("cnpj") = ""
                    tbVar.Rows(0).Item("serie") = 0
                    tbVar.Rows(0).Item("numero") = 0
                    tbVar.Rows(0).Item("chaveacesso") = wr_linha.Item("chNFe")
                End If
                wr_linha = Nothing
            End If

            If wn_tipo = 0 Then
                mensagem("Atenção!", "XML não reconhecido.") : Return False
            End If

            Return True
        Catch
            erro_comum(Err.Description) : Return False
        End Try
    End Function
    ''' <summary>
    ''' Parses with the current culture and keeps only the calendar date, dropping the time of day.
    ''' </summary>
    Public Function ConverterParaData(ByVal dataTexto As String) As Date
        Dim dataConvertida As DateTime
        If DateTime.TryParse(dataTexto, dataConvertida) Then
            Return dataConvertida.Date
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Returns False with a message when the path does not exist; otherwise loads the text as UTF-8
    ''' into txtTAG.
    ''' </summary>
    Public Function LerXmlArquivo(ByVal caminhoArquivo As String) As Boolean
        Try
            If Not IO.File.Exists(caminhoArquivo) Then
                mensagem("Atenção!", "Arquivo não encontrado.") : Return False
            End If

            Dim conteudoXml As String = IO.File.ReadAllText(caminhoArquivo, Encoding.UTF8)
            txtTAG.Text = conteudoXml

            Return True
        Catch ex As Exception
            erro_comum(Err.Description) : Return False
        End Try
    End Function

    ''' <summary>
    ''' Closes the form without uploading or writing anything.
    ''' </summary>
    Private Sub navSair_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
