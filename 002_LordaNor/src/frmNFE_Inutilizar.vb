Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Public Class frmNFE_Inutilizar

    ''' <summary>
    ''' Store row for stNFE.codemissor; row 0 supplies cnpj and arquivoINI to later steps.
    ''' </summary>
    Private tbLoja As New DataTable
    ''' <summary>
    ''' Row 0 holds the FTP host, user and password used for the XML upload.
    ''' </summary>
    Private tbParametros As New DataTable
    Dim wd_datahoraemissao As DateTime
    Public wc_tagenvio As String
    Private Sub frmNFE_Inutilizar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails, the form disposes itself before reading tbLoja row 0 below, which
        ' would otherwise fail on an empty table.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        MemoEdit2.Text = "Inutilizacao por motivos de pulo de numeracao"

        SimpleButton1.Enabled = True

        lblCNPJ.Text = tbLoja.Rows(0)("cnpj")
        spNota.Value = 0
        spSerie.Value = 0

    End Sub

    ''' <summary>
    ''' Returns True only when both the store table and the parameter table have rows. Any exception
    ''' is shown through erro_comum and yields False, and the wait indicator is closed on every
    ''' path.
    ''' </summary>
    Public Function carrega_dataset()
        tbLoja.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLoja = carrega_cadastro_padrao_int(wn_wregcliente, "loja", "codigo", "codigo", stNFE.codemissor)
                tbParametros = carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "ftp_host,ftp_usuario,ftp_senha", "codigo", "")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client built with New is replaced by the instance returned from
                ' criar_obj_web(0).
                ws = criar_obj_web(0)

                tbLoja = ws.carrega_cadastro_padrao_int(wn_wregcliente, "loja", "codigo", "codigo", stNFE.codemissor)
                tbParametros = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "ftp_host,ftp_usuario,ftp_senha", "codigo", "")
            End If
            fechar_aguardando()
            If tb_Vazia(tbLoja) Or tb_Vazia(tbParametros) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        MemoEdit2.Text = Trim(MemoEdit2.Text)
        If spNota.Value <= 0 Then
            mensagem("Atenção", "Informe o número a ser inutilizado.")
            spNota.Focus()
            Exit Sub
        End If
        If spSerie.Value <= 0 Then
            mensagem("Atenção", "Informe a série a ser inutilizada.")
            spSerie.Focus()
            Exit Sub
        End If
        ' Measured after trimming, so spaces at either end do not count toward the 15-character
        ' minimum.
        If Len(MemoEdit2.Text) < 15 Then
            mensagem("Atenção", "Justificativa deve ter pelo menos 15 caracteres.")
            MemoEdit2.Focus()
            Exit Sub
        End If
        If confirma("Inutilizar", "Confirma Inutilização da Numeração ?") = False Then
            Exit Sub
        End If

        Dim wlRetorno As Boolean = True
        Dim warquivoini As String = tbLoja.Rows(0)("arquivoINI")
        Dim wc_cnpj As String = tbLoja.Rows(0)("cnpj")
        ' The library must initialize before ACBr_Inutilizar is called. On failure the method
        ' exits before the Try block, so ACBr_Finalizar is not called.
        wlRetorno = ACBr_Inicializar("on", warquivoini, 55, False, "")
        If wlRetorno = False Then
            Call erro_comum("Erro ao inicializar a biblioteca de NF-e.")
            SimpleButton1.Enabled = True
            Exit Sub
        End If

        Dim wdata As Date = Today
        ' The year of today's date is sent as the year of the inutilization.
        Dim wc_asno = wdata.Year
        Dim wc_motivo = MemoEdit2.Text

        If wlRetorno Then
            Dim tbResp As New DataTable
            Try
            exibir_aguardando()
            tbResp = ACBr_Inutilizar("on", wc_asno, wc_cnpj, spSerie.Value, spNota.Value, wc_motivo)
            fechar_aguardando()
            ' Only CStat 102 is treated as success. Any other value shows the returned XMotivo as
            ' an error and leaves confirma unchanged.
            If tbResp.Rows(0)("CStat") = 102 Then

                Dim ws_ftphost As String = tbParametros.Rows(0)("ftp_host")
                Dim ws_ftpusuario As String = tbParametros.Rows(0)("ftp_usuario")
                Dim ws_ftpsenha As String = tbParametros.Rows(0)("ftp_senha")
                Dim wc_xmlatcancela As String = tbResp.Rows(0)("xmlsatcancela")

                Dim wc_nomearq As String = tbResp.Rows(0)("NomeArq")
                ' Folder segment is the four-digit year and two-digit month between backslashes.
                ' The file name is the part of NomeArq between that segment and ".xml".
                Dim wc_dirarq As String = "\" & strzeron(Today.Year, 4) & strzeron(Today.Month, 2) & "\"
                Dim wc_arquivo As String = conteudo_linha_entretexto(wc_nomearq, wc_dirarq, ".xml")
                Dim wc_publico As String = montar_link_publico_xml(wc_arquivo, ws_ftphost)

                ' The upload runs only if saving the return succeeds. Either failure still reports
                ' the number as voided and sets confirma, since the request itself was accepted.
                If gravar_retorno_emissao(stNFE.codemissor, spSerie.Value, spNota.Value, wc_xmlatcancela, wc_publico) = False Then
                    Call erro_comum("Numeração Inutilizada, mas houve erro ao gravar retorno.")
                Else
                    If fazer_upload_arquivo_xml(wc_arquivo, wc_nomearq, ws_ftphost, ws_ftpusuario, ws_ftpsenha) = False Then
                        Call erro_comum("Numeração Inutilizada, mas não foi possível fazer o upload do arquivo XML.")
                    End If
                End If

                mensagem("Inutilização", tbResp.Rows(0)("XMotivo"))
                stNFE.confirma = True
            Else

                erro_comum(tbResp.Rows(0)("XMotivo"))


            End If
            Catch ex As Exception
                fechar_aguardando()
                erro_comum(ex.Message)
            Finally
                ' Runs after success, rejection or exception, so the library is always finalized
                ' once it was initialized here.
                ACBr_Finalizar("on", False)
            End Try
        End If

        ' Set here only after status 102. The form then closes instead of staying open for another
        ' try.
        If stNFE.confirma Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Returns False when the save call throws or when the first row of its result has vf False;
    ''' otherwise True.
    ''' </summary>
    Public Function gravar_retorno_emissao(wn_codemissor As Integer, wn_serie As Integer, wn_nota As Integer, wc_xmlsat As String, wc_linkpublico As String) As Boolean


        Dim wlretorno As Boolean = True
        Dim tbResp As New DataTable
        If wc_tipoacesso = "D" Then

            Try
                tbResp = frmNFE_NotaSalvar_Inutilizacao(wn_wregcliente, wn_codemissor, wn_serie, wn_nota, wc_xmlsat, wc_linkpublico)

            Catch ex As Exception
                wlretorno = False
            End Try
        Else
            Try

                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                tbResp = ws.frmNFE_NotaSalvar_Inutilizacao(wn_wregcliente, wn_codemissor, wn_serie, wn_nota, wc_xmlsat, wc_linkpublico)

            Catch ex As Exception
                wlretorno = False
            End Try
        End If
        If wlretorno = False Then
            Return False
        End If

        If tbResp.Rows(0)("vf") = False Then
            Return False
        End If

        Return True
    End Function

    Private Sub MemoEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles MemoEdit2.EditValueChanged
        ' Shows the trimmed length, the same measure the button uses for its minimum.
        Dim wx As Integer = Len(Trim(MemoEdit2.Text))
        GroupControl4.Text = "Justificativa para Inutilizacao - Mínimo 15 caracteres (" & wx.ToString & ")"
    End Sub
End Class
