' Cancels the electronic invoice selected in the panel grid. On load it fetches the store record
' and the FTP parameters, through either the local service or a SOAP client. If those tables come
' back empty, the form disposes itself. The cancel button checks the justification, starts the
' ACBr library with the store's INI file and sends the cancellation. On an accepted status it
' saves the returned XML and public link, uploads the XML and sets stNFE.confirma so the form
' closes. The click handler reads row 0 of both tables, so it depends on a successful load.
Imports DevExpress.XtraEditors

Public Class frmNFE_Cancelar

    Dim tbLoja As New DataTable
    Dim tbParametros As New DataTable

    Private Sub frmNFE_Cancelar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MemoEdit2.Text = ""
        SimpleButton1.Enabled = True


        ' Disposing and exiting here keeps the form from reading the grid row when the server
        ' tables are missing.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' wn_linhadev gives the focused row of GridView1, which indexes the panel's tbNotas. The
        ' cancel handler uses the same lookup for the access key.
        With frmNFE_Painel.tbNotas.Rows(wn_linhadev(frmNFE_Painel.GridView1))
            lblNota.Text = .Item("nota")
            lblSerie.Text = .Item("serie")
            lblNatureza.Text = .Item("natop")
        End With

    End Sub


    ''' <summary>
    ''' Returns True only when both tables have rows. An exception is caught, the waiting indicator
    ''' is closed, and the result is False.
    ''' </summary>
    Function carrega_dataset() As Object

        tbLoja.Rows.Clear()

        Try

            exibir_aguardando()

            ' With access type "D" the local service object is called directly. Otherwise a SOAP
            ' client is created and then replaced by the one from criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "loja", "codigo", "codigo", stNFE.codemissor)
                tbParametros = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "ftp_host,ftp_usuario,ftp_senha", "codigo", "")
            Else

                Dim wsSrv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                wsSrv = criar_obj_web(0)
                tbLoja = wsSrv.carrega_cadastro_padrao_int(wn_wregcliente, "loja", "codigo", "codigo", stNFE.codemissor)
                tbParametros = wsSrv.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "ftp_host,ftp_usuario,ftp_senha", "codigo", "")
            End If

            fechar_aguardando()

            If tb_Vazia(tbLoja) Or tb_Vazia(tbParametros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return (False)
            End If

            Return (True)
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return (False)
        End Try
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' The trimmed text is written back, so the length check and the justification sent both
        ' use it. For example, "  short  " counts as 5 characters and is rejected.
        MemoEdit2.Text = Trim(MemoEdit2.Text)
        If Len(MemoEdit2.Text) < 15 Then
            mensagem("Atenção", "Justificativa deve ter pelo menos 15 caracteres.")
            MemoEdit2.Focus()
            Exit Sub
        End If

        If confirma("Cancelar", "Confirma Cancelamento da Nota Fiscal?") = False Then Exit Sub

        Dim bRetorno As Boolean = True

        ' Assumes tbLoja has at least one row, which the load check guarantees.
        Dim wc_arquivoini As String = tbLoja.Rows(0)("arquivoINI")
        Dim wc_cnpjloja As String = tbLoja.Rows(0)("cnpj")

        Dim wc_chaveacesso As String = frmNFE_Painel.tbNotas.Rows(wn_linhadev(frmNFE_Painel.GridView1)).Item("chaveacesso")

        bRetorno = ACBr_Inicializar("on", wc_arquivoini, 55, False, "")
        If bRetorno = False Then
            erro_comum("Erro ao inicializar a biblioteca de NF-e.")
            SimpleButton1.Enabled = True
            Exit Sub
        End If

        Dim wn_ano As Integer = Today.Year
        Dim wc_justificativa As String = MemoEdit2.Text

        If bRetorno = True Then
            Dim tbRetorno As New DataTable

            exibir_aguardando()
            tbRetorno = ACBr_Cancelar("on", wc_chaveacesso, wc_cnpjloja, wc_justificativa)
            fechar_aguardando()

            ' Status 135 or 155 counts as success. Any other status shows XMotivo as an error and
            ' leaves stNFE.confirma unchanged.
            If tbRetorno.Rows(0).Item("CStat") = 135 Or tbRetorno.Rows(0).Item("CStat") = 155 Then

                Dim winiFtp_host As String = tbParametros.Rows(0).Item("ftp_host")
                Dim winiFtp_usuario As String = tbParametros.Rows(0).Item("ftp_usuario")
                Dim winiFtp_senha As String = tbParametros.Rows(0).Item("ftp_senha")

                Dim wc_xmlCancelamento As String = tbRetorno.Rows(0).Item("xmlsatcancela")
                Dim wc_chaveacesso2 As String = tbRetorno.Rows(0).Item("NomeArq")
                ' The folder is the four-digit year followed by the two-digit month, between
                ' backslashes. It is used to cut the file name out of NomeArq up to ".xml".
                Dim wc_pastaData As String = "\" & strzeron(Today.Year, 4) & strzeron(Today.Month, 2) & "\"


                Dim wc_nomearquivo As String = conteudo_linha_entretexto(wc_chaveacesso2, wc_pastaData, ".xml")

                Dim wc_linkpublico As String = montar_link_publico_xml(wc_nomearquivo, winiFtp_host)

                ' The upload runs only if saving succeeded. Either way the cancellation message is
                ' shown and confirma is set, because the cancellation itself was accepted.
                If gravar_retorno_emissao(stNFE.codnota, wc_xmlCancelamento, wc_linkpublico) = False Then
                    erro_comum("Nota Cancelada, mas houve erro ao gravar retorno.")
                Else
                    If fazer_upload_arquivo_xml(wc_nomearquivo, wc_chaveacesso2, winiFtp_host, winiFtp_usuario, winiFtp_senha) = False Then
                        erro_comum("Nota Cancelada, mas não foi possível fazer o upload do arquivo XML.")
                    End If

                End If

                mensagem("Cancelamento", tbRetorno.Rows(0).Item("XMotivo"))

                stNFE.confirma = True
            Else
                erro_comum(tbRetorno.Rows(0).Item("XMotivo"))
            End If

            ' The library is finalized after both outcomes, but not when initialization failed,
            ' since that path exits earlier.
            ACBr_Finalizar("on", False)


        End If

        ' The form closes only after an accepted cancellation.
        If stNFE.confirma = True Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Returns False if the service call throws or if the first returned row has "vf" False.
    ''' </summary>
    Function gravar_retorno_emissao(wn_codnota As Integer, wc_xmlsat As String, wc_linkpublico As String) As Boolean

        Dim bRetorno As Boolean = True
        Dim tbRetorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                tbRetorno = WebServiceLocal.frmNFE_NotaSalvar_Cancelamento(wn_wregcliente, wn_codnota, wc_xmlsat, wc_linkpublico)
            Catch ex As Exception
                bRetorno = False
            End Try
        Else
            Try
                Dim wsSrv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                wsSrv = criar_obj_web(0)
                tbRetorno = wsSrv.frmNFE_NotaSalvar_Cancelamento(wn_wregcliente, wn_codnota, wc_xmlsat, wc_linkpublico)
            Catch ex As Exception
                bRetorno = False
            End Try
        End If


        If bRetorno = False Then Return (False)

        If tbRetorno.Rows(0).Item("vf") = False Then Return (False)

        Return (True)

    End Function


    Private Sub MemoEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles MemoEdit2.EditValueChanged
        Dim wn_texto As Integer = Len(Trim(MemoEdit2.Text))
        ' The counter shows the trimmed length, matching the 15-character check in the cancel
        ' handler.
        GroupControl4.Text = "Justificativa para Cancelamento - Mínimo 15 caracteres (" & wn_texto.ToString & ")"
    End Sub
End Class
