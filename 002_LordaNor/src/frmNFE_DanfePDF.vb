''' <summary>
''' Loads the stored XML, the link and the issuer store's INI file name for the note held in stNFE,
''' then passes them with the note's access key to NFeRotinas.impressao_danfe to produce the DANFE.
''' The form's buttons then print what the PdfViewer shows or close the form. The load handler
''' depends on carrega_dataset filling the three fields first. If loading fails, the form shows an
''' error and disposes itself. The data comes either from WebServiceLocal or from a SOAP client,
''' depending on wc_tipoacesso.
''' </summary>
Public Class frmNFE_DanfePDF
    ''' <summary>
    ''' These three fields are cleared on each load and then filled by carrega_dataset.
    ''' </summary>
    Dim wc_linkxml As String
    Dim wc_xml As String
    Dim wc_arquivoini As String
    Private Sub frmNFE_DanfePDF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wc_linkxml = ""
        wc_xml = ""
        wc_arquivoini = ""
        ' On failure the form disposes itself before the table is built, so impressao_danfe is not
        ' called.
        If carrega_dataset() = False Then
            erro_comum("Não foi possível carregar tabelas.")
            Me.Dispose()
            Exit Sub
        End If
        ' The one-row table carries the XML, the link and the access key together into
        ' impressao_danfe.
        Dim tb_danfe As New DataTable
        tb_danfe.Columns.Add("wc_xml", GetType(String))
        tb_danfe.Columns.Add("wc_link", GetType(String))
        tb_danfe.Columns.Add("wc_chaveacesso", GetType(String))
        tb_danfe.Rows.Add()
        tb_danfe.Rows(0)("wc_xml") = wc_xml
        tb_danfe.Rows(0)("wc_link") = wc_linkxml
        tb_danfe.Rows(0)("wc_chaveacesso") = stNFE.wc_imp_chaveacesso
        NFeRotinas.impressao_danfe(tb_danfe, wc_arquivoini, "", True)
    End Sub

    Function carrega_dataset() As Boolean
        Dim tb1 As New DataTable
        Dim tb_link As New DataTable
        Dim tb_emissor As New DataTable
        exibir_aguardando()
        Try
            ' "D" calls WebServiceLocal directly. Any other value goes through the client from
            ' criar_obj_web(0). Both paths pass the same table, column and key arguments.
            If wc_tipoacesso = "D" Then
                tb1 = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_cabecxml", "codigo", "cod_cabec", stNFE.codnota)
                tb_link = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_cabeclinks", "codigo", "cod_cabec", stNFE.codnota)
                tb_emissor = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "loja", "arquivoINI", "codigo", "", "codigo", stNFE.codemissor)
            Else
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                tb1 = web.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_cabecxml", "codigo", "cod_cabec", stNFE.codnota)
                tb_link = web.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_cabeclinks", "codigo", "cod_cabec", stNFE.codnota)
                tb_emissor = web.carrega_cadastro_padrao_int_2order(wn_wregcliente, "loja", "arquivoINI", "codigo", "", "codigo", stNFE.codemissor)
            End If
            ' If any lookup is empty, the method returns False, closing the wait indicator first.
            If tb_Vazia(tb1) = True Or tb_Vazia(tb_link) = True Or tb_Vazia(tb_emissor) = True Then
                fechar_aguardando()
                Return False
            End If

            If tb1.Rows.Count <> 0 Then
                wc_xml = tb1.Rows(0)("xmlsat")
            Else
                ' A note not yet issued has no XML: its mirror is the document its issue would send.
                Using frm As New frmNFE_Emitir
                    wc_xml = frm.montar_xml_espelho()
                End Using
            End If
            ' Only the first row is read.
            If tb_emissor.Rows.Count <> 0 Then
                wc_arquivoini = tb_emissor.Rows(0)("arquivoINI")
            End If
            ' find_dataset receives tb_link with cod_tipo, link and 1 to pick the link text.
            wc_linkxml = find_dataset(tb_link, "cod_tipo", "link", 1)
            fechar_aguardando()
            Return True
        Catch ex As Exception
            fechar_aguardando()
            Return False
        End Try
    End Function

    Private Sub cmdImprimirDanfe_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirDanfe.ItemClick
        PdfViewer1.Print()
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        Me.Dispose()
    End Sub
End Class
