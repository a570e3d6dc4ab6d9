' Issues an electronic correction letter (CC-e) for the NF-e row selected in frmNFE_Painel's grid.
' On load, carrega_dataset fetches the issuing store, the FTP parameters and the last correction
' sequence for stNFE.codnota, and the next sequence number is kept in wn_seq. The send button
' checks the text and builds an event INI with criar_ini_envento_cce. It then hands the INI to the
' ACBr routines and, on status 135, saves the result with gravar_retorno_emissao and uploads the
' XML. On that success stNFE.confirma is set to True and the form closes.
Imports DevExpress.XtraEditors

Public Class frmNFE_CartaCorrecao

    Dim tbLoja As New Data.DataTable
    Dim tbParametros As New Data.DataTable
    Dim tbUltimaCorrecao As New Data.DataTable
    ''' <summary>
    ''' Sequence number for this note's next correction event. It is set once in Load and used both
    ''' in the event INI and when saving the return.
    ''' </summary>
    Dim wn_seq As Integer

    Private Sub frmNFE_CartaCorrecao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        MemoEdit2.Text = ""

        SimpleButton1.Enabled = True

        ' If any table fails to load, the form disposes itself before reading the grid row, so
        ' none of the labels are filled.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        Dim wdr As DataRow
        Dim wdr_linha As Integer
        ' The note comes from the panel's tbNotas at the row index wn_linhadev returns for
        ' GridView1, so the panel must still be open with the note selected.
        wdr_linha = wn_linhadev(frmNFE_Painel.GridView1)
        wdr = frmNFE_Painel.tbNotas.Rows(wdr_linha)

        lblNota.Text = wdr("nota")
        lblSerie.Text = wdr("serie")

        lblNatureza.Text = wdr("natop")

        ' Rows are ordered by codigo descending, so row 0 holds the latest correction. For
        ' example, a stored cceseq of 2 gives wn_seq 3.
        If tbUltimaCorrecao.Rows.Count = 0 Then
            wn_seq = 1
        Else
            wn_seq = tbUltimaCorrecao.Rows(0).Item("cceseq") + 1
        End If

    End Sub

    ''' <summary>
    ''' Describes a SELECT on nfe_cabeclinks and loads three tables. It returns False after showing
    ''' an error when a load throws or when any of the three tables comes back empty.
    ''' </summary>
    Function carrega_dataset()

        'carrega uf
        'obter o cnpj

        Dim wtab As New Data.DataTable("tabelas")
        Dim wcampos As New Data.DataTable("campos")
        Dim wjoin As New Data.DataTable("join")
        Dim wwhere As New Data.DataTable("where")
        Dim worder As New Data.DataTable("order")
        Dim wgroup As New Data.DataTable("group")

        tabelas_SELECT_criar(wtab, wcampos, wjoin, wwhere, worder, wgroup)

        tabelas_SELECT_inserirtabela(wtab, "nfe_cabeclinks", "nfe_cabeclinks", 1)

        tabelas_SELECT_inserircampos(wcampos, "nfe_cabeclinks", "cceseq")

        ' Both filters are equality tests: links of the current note that have cod_tipo 4.
        tabelas_SELECT_inserirwhere(wwhere, "nfe_cabeclinks", "cod_cabec", "Int", stNFE.codnota, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(wwhere, "nfe_cabeclinks", "cod_tipo", "Int", 4, Today, "", 0, False, "=")

        tabelas_SELECT_inserirorder(worder, "nfe_cabeclinks", "codigo desc")

        tbLoja.Rows.Clear()
        tbUltimaCorrecao.Rows.Clear()

        Try
            exibir_aguardando()

            ' Access type D runs the three loads through local functions. Any other value calls
            ' the same-named methods on the web service client.
            If wc_tipoacesso = "D" Then
                tbLoja = carrega_cadastro_padrao_int(wn_wregcliente, "loja", "codigo", "codigo", stNFE.codemissor)
                tbParametros = carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "ftp_host,ftp_usuario,ftp_senha", "codigo", "")
                tbUltimaCorrecao = select_tabelas_padrao_unica(wn_wregcliente, wtab, wcampos, wwhere, wjoin, worder, wgroup)
            Else

                Dim webs As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webs = criar_obj_web(0)

                tbLoja = webs.carrega_cadastro_padrao_int(wn_wregcliente, "loja", "codigo", "codigo", stNFE.codemissor)
                tbParametros = webs.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "ftp_host,ftp_usuario,ftp_senha", "codigo", "")
                tbUltimaCorrecao = webs.select_tabelas_padrao_unica(wn_wregcliente, wtab, wcampos, wwhere, wjoin, worder, wgroup)

            End If
            ' The wait indicator is closed before the emptiness check. The Catch block closes it
            ' as well, so it never stays open after an exception.
            fechar_aguardando()

            If tb_Vazia(tbLoja) Or tb_Vazia(tbParametros) Or tb_Vazia(tbUltimaCorrecao) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' The text is trimmed back into the editor before measuring, so leading and trailing
        ' spaces do not count toward the 15-character minimum.
        MemoEdit2.Text = Trim(MemoEdit2.Text)
        If Len(MemoEdit2.Text) < 15 Then
            mensagem("Atenção", "Texto da CC-e deve ter pelo menos 15 caracteres.")
            MemoEdit2.Focus()
            Exit Sub
        End If

        If Not confirma("Correção", "Confirma emissão da CC-e ?") Then
            Exit Sub
        End If

        Dim wret As Boolean
        wret = True

        Dim wc_arquivoini As String
        Dim wc_cnpj As String
        Dim wc_ibgeUF As String
        Dim wc_chaveacesso As String
        Dim wc_texto As String
        Dim wx_arquivoini As String

        ' Store data is taken from row 0 of tbLoja, which was loaded for stNFE.codemissor.
        wc_arquivoini = tbLoja.Rows(0).Item("arquivoINI")
        wc_cnpj = tbLoja.Rows(0).Item("cnpj")
        wc_ibgeUF = tbLoja.Rows(0).Item("ibgeUF")

        wc_chaveacesso = frmNFE_Painel.tbNotas.Rows(wn_linhadev(frmNFE_Painel.GridView1)).Item("chaveacesso")
        wc_texto = Trim(MemoEdit2.Text)
        wc_texto = acentos(wc_texto, True)

        ' The result is the INI text itself, not a path. It goes to ACBr_CartaCorrecao, while
        ' ACBr_Inicializar receives the store's own INI setting.
        wx_arquivoini = criar_ini_envento_cce(wc_ibgeUF, wc_cnpj, wc_chaveacesso, wn_seq, wc_texto)

        ' If initialisation fails, the button is re-enabled and nothing is sent.
        wret = ACBr_Inicializar("on", wc_arquivoini, 55, False, "")
        If wret = False Then
            erro_comum("Erro ao inicializar a biblioteca de NF-e.")
            SimpleButton1.Enabled = True
            Exit Sub
        End If
        Dim wn_ano As Integer
        Dim wc_justificativa As String
        wn_ano = Today.Year
        wc_justificativa = MemoEdit2.Text

        If wret = True Then
            Dim wtb As New DataTable
            exibir_aguardando()
            wtb = ACBr_CartaCorrecao(wx_arquivoini)
            fechar_aguardando()

            ' Only status 135 is handled as an accepted correction. Any other status shows XMotivo
            ' as an error. ACBr_Finalizar runs in both cases.
            If wtb.Rows(0).Item("CStat") = 135 Then

                Dim wc_host As String
                Dim wc_usuario As String
                Dim wc_senha As String
                Dim wc_linkxml As String
                Dim wc_nomearq As String
                Dim wc_diretorio As String
                Dim wc_linhaxml As String
                Dim wc_linkpublico As String

                wc_host = tbParametros.Rows(0).Item("ftp_host")
                wc_usuario = tbParametros.Rows(0).Item("ftp_usuario")
                wc_senha = tbParametros.Rows(0).Item("ftp_senha")

                wc_linkxml = wtb.Rows(0).Item("xmlsatcancela")
                wc_nomearq = wtb.Rows(0).Item("NomeArq")

                ' The folder is a backslash, the four-digit year, the two-digit month and another
                ' backslash. The value derived from the file name with this folder and ".xml"
                ' feeds both the public link and the upload.
                wc_diretorio = "\" & strzeron(Today.Year, 4) & strzeron(Today.Month, 2) & "\"
                wc_linhaxml = conteudo_linha_entretexto(wc_nomearq, wc_diretorio, ".xml")

                wc_linkpublico = montar_link_publico_xml(wc_linhaxml, wc_host)

                ' Saving comes first, and the upload is attempted only if saving succeeded. Either
                ' failure still shows XMotivo and sets stNFE.confirma, since the correction was
                ' already accepted.
                wret = gravar_retorno_emissao(stNFE.codnota, wc_linkxml, wc_linkpublico, wn_seq)
                If Not wret Then
                    erro_comum("CC-e emitida, mas houve erro ao gravar retorno.")
                Else

                    wret = fazer_upload_arquivo_xml(wc_linhaxml, wc_nomearq, wc_host, wc_usuario, wc_senha)
                    If Not wret Then
                        erro_comum("CC-e emitida, mas não foi possível fazer o upload do arquivo XML.")
                    End If
                End If

                mensagem("Emissão CC-e", wtb.Rows(0).Item("XMotivo"))
                stNFE.confirma = True
            Else
                erro_comum(wtb.Rows(0).Item("XMotivo"))
            End If
            ACBr_Finalizar("on", False)

        End If

        ' The form closes only after an accepted correction. After a rejection it stays open so
        ' the text can be edited and sent again.
        If stNFE.confirma Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Builds the INI text line by line through criar_linha_nfeini. It has an [EVENTO] header with
    ''' idLote 1, a blank line, then one [EVENTO001] section holding the event fields. dhEvento is
    ''' the current local time in dd/MM/yyyy HH:mm:ss format.
    ''' </summary>
    Public Function criar_ini_envento_cce(wc_uf As String, wc_cnpj As String, wc_chaveacesso As String, wn_seq As Integer, wc_texto As String) As String

        Dim wc_conteudo As String = ""
        Dim wc_dhevento As String = DateTime.Now.ToString("dd/MM/yyyy HH:mm:ss")

        criar_linha_nfeini(wc_conteudo, "[EVENTO]", "", False)
        criar_linha_nfeini(wc_conteudo, "idLote", 1, False)
        criar_linha_nfeini(wc_conteudo, "", "", False)

        criar_linha_nfeini(wc_conteudo, "[EVENTO001]", "", False)
        criar_linha_nfeini(wc_conteudo, "cOrgao", wc_uf, False)
        criar_linha_nfeini(wc_conteudo, "CNPJ", wc_cnpj, False)
        criar_linha_nfeini(wc_conteudo, "chNFe", wc_chaveacesso, False)
        criar_linha_nfeini(wc_conteudo, "dhEvento", wc_dhevento, False)
        criar_linha_nfeini(wc_conteudo, "tpEvento", "110110", False)
        criar_linha_nfeini(wc_conteudo, "nSeqEvento", wn_seq, False)
        criar_linha_nfeini(wc_conteudo, "versaoEvento", "1.00", False)
        criar_linha_nfeini(wc_conteudo, "xCorrecao", wc_texto, False)

        Return wc_conteudo

    End Function


    ''' <summary>
    ''' Stores the correction's XML, public link and sequence for the note through
    ''' frmNFE_NotaSalvar_CCe, locally or through the web service depending on wc_tipoacesso. Any
    ''' exception yields False. Otherwise the result is the vf column of the returned table's row 0.
    ''' </summary>
    Function gravar_retorno_emissao(wn_codnota As Integer,
                                    wc_xmlsat As String,
                                    wc_linkpublico As String,
                                    wn_sequencia As Integer) As Boolean

        Dim wret As Boolean
        wret = True

        Dim tb As New DataTable

        If wc_tipoacesso = "D" Then

            Try
                tb = frmNFE_NotaSalvar_CCe(wn_wregcliente, wn_codnota, wc_xmlsat, wc_linkpublico, wn_sequencia)

            Catch ex As Exception
                wret = False
            End Try

        Else

            Try
                Dim webs As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webs = criar_obj_web(0)
                tb = webs.frmNFE_NotaSalvar_CCe(wn_wregcliente, wn_codnota, wc_xmlsat, wc_linkpublico, wn_sequencia)

            Catch ex As Exception
                wret = False
            End Try

        End If

        If Not wret Then
            Return False
        End If

        If tb.Rows(0).Item("vf") = False Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Shows the trimmed length in the group caption, matching how the send button measures the
    ''' text. For example, "  abc  " displays (3).
    ''' </summary>
    Private Sub MemoEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles MemoEdit2.EditValueChanged
        Dim wtotal As Integer
        wtotal = Len(Trim(MemoEdit2.Text))
        GroupControl4.Text = "Texto da CC-e - Mínimo 15 caracteres (" & wtotal.ToString & ")"

    End Sub
End Class
