''' <summary>
''' Shows an issued invoice for the current marketplace order, and lets the user print it or open
''' its PDF, copy its details, or copy its access key. On load, carrega_dataset runs three queries
''' keyed by stMarketPlace.codigonotavenda: the header, the stored XML and the link rows.
''' carrega_INI then fetches the issuing store's INI text. Both use WebServiceLocal when
''' wc_tipoacesso is "D" and the SOAP client otherwise. The results stay in the form's fields and
''' tables, which the click handlers read later. carrega_dataset must run first, because the store
''' code comes from the first header row.
''' </summary>
Public Class frmMP_Danfe
    Dim tbNota As New DataTable
    Dim wc_linkpdf As String
    Dim wc_linkxml As String
    Dim wc_xml As String
    Dim wc_arquivoini As String
    Dim tbLoja As New DataTable

    Private Sub frmMP_Danfe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wc_linkpdf = ""
        wc_linkxml = ""
        wc_xml = ""
        wc_arquivoini = ""
        ' This is the compact size; the fraNota button enlarges the form to 770x580 so that
        ' txtCopia is visible.
        Me.Size = New Point(475, 250)
        If stNFE.notamarketplaceVE = "V" Then
            Me.Text = "Nota Fiscal de Venda"
            Me.fraNota.Text = "Nº da Nota - VENDA"
        Else
            Me.Text = "Nota Fiscal de Entrada"
            Me.fraNota.Text = "Nº da Nota - ENTRADA"
        End If
        ' If either load fails, the form is disposed. The handler reaches the header row only
        ' after carrega_dataset succeeds.
        If carrega_dataset() = False Then
            Me.Dispose()
        Else
            If carrega_INI(tbNota.Rows(0)("cod_emissor")) = False Then
                Me.Dispose()
            Else
                If tbNota.Rows.Count = 0 Then
                    mensagem("Atenção!", "Nota Fiscal não encontrada.")
                    Me.Dispose()
                Else
                    ' When novopadrao is set, the label prints the invoice locally. Otherwise its
                    ' text depends on whether carrega_dataset found a PDF link.
                    If tbNota.Rows(0)("novopadrao") Then
                        Me.lblPDF.Text = "Imprimir PDF"
                        Me.fraPDF.Text = "PDF"
                    Else
                        If wc_linkpdf <> "" Then
                            Me.lblPDF.Text = "Clique aqui para fazer o download do PDF da Nota Fiscal"
                        Else
                            Me.lblPDF.Text = "Arquivo não encontrado"
                        End If
                    End If
                    With tbNota.Rows(0)
                        Me.lblNota.Text = .Item("nota")
                        Me.lblChave.Text = .Item("chaveacesso")
                    End With
                End If
            End If
        End If
    End Sub

    Private Sub lblPDF_Click(sender As Object, e As EventArgs) Handles lblPDF.Click
        If tbNota.Rows(0)("novopadrao") Then
            ' impressao_danfe receives a one-row table with the XML text, the XML link and the
            ' access key.
            Dim xtbrec As New DataTable
            xtbrec.Columns.Add("wc_xml", GetType(System.String))
            xtbrec.Columns.Add("wc_link", GetType(System.String))
            xtbrec.Columns.Add("wc_chaveacesso", GetType(System.String))
            xtbrec.Rows.Add()
            xtbrec.Rows(0)("wc_xml") = wc_xml
            xtbrec.Rows(0)("wc_link") = wc_linkxml
            xtbrec.Rows(0)("wc_chaveacesso") = tbNota.Rows(0)("chaveacesso")
            ' The copy is edited so that wc_arquivoini keeps its original text for later clicks.
            Dim xcini As String = wc_arquivoini
            If gravar_logo_danfe(tbLoja, tbNota.Rows(0)("cod_emissor")) Then
                ' The logo file sits in the XML folder under the current directory. Its name is
                ' "L" plus the emitter code passed through strzeron with 5, ending in ".JPG".
                Dim arq As String = CurDir() & "\XML\L" & strzeron(tbNota.Rows(0)("cod_emissor"), 5) & ".JPG"

                ' Replace edits every "PathLogo=" key by appending the path. If the text has no
                ' such key, it is left unchanged.
                xcini = xcini.Replace("PathLogo=", "PathLogo=" + arq)
            End If
            impressao_danfe(xtbrec, xcini, "", True)
        Else
            If wc_linkpdf <> "" Then
                ' Process.Start opens the link with the system's default handler for it.
                System.Diagnostics.Process.Start(wc_linkpdf)
            End If
        End If
    End Sub

    Public Function carrega_INI(ByVal wn_codemissor As Integer) As Boolean
        tbLoja.Rows.Clear()
        Call exibir_aguardando()
        Try
            ' Both branches send the same query, for the store row whose codigo equals the emitter
            ' code. Only the service object differs.
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "loja", "codigo,logo,arquivoINI", "codigo", "", "codigo", wn_codemissor)
            Else
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                tbLoja = web.carrega_cadastro_padrao_int_2order(wn_wregcliente, "loja", "codigo,logo,arquivoINI", "codigo", "", "codigo", wn_codemissor)
            End If
            ' If tb_Vazia flags the result, the load fails. If the table is not flagged but has no
            ' rows, the function still returns True and wc_arquivoini stays "".
            If tb_Vazia(tbLoja) Then
                Call fechar_aguardando()
                Return False
            Else
                If tbLoja.Rows.Count <> 0 Then
                    wc_arquivoini = tbLoja.Rows(0)("arquivoINI")
                End If
                Call fechar_aguardando()
                Return True
            End If
        Catch ex As Exception
            ' The waiting indicator is closed on every exit path, including errors.
            Call fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Public Function carrega_dataset() As Boolean
        Dim xtbxml As New DataTable
        Dim xtbURL As New DataTable
        tbNota.Rows.Clear()
        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' The header is matched on codigo, while the XML and link rows are matched on
                ' cod_cabec. All three use the same note code.
                tbNota = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "nfe_cabec", "chaveacesso,nota,novopadrao,cod_emissor", "codigo", "", "codigo", stMarketPlace.codigonotavenda)
                xtbxml = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "nfe_cabecxml", "xmlsat", "codigo", "", "cod_cabec", stMarketPlace.codigonotavenda)
                xtbURL = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_cabeclinks", "codigo", "cod_cabec", stMarketPlace.codigonotavenda)
            Else
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                tbNota = web.carrega_cadastro_padrao_int_2order(wn_wregcliente, "nfe_cabec", "chaveacesso,nota,novopadrao,cod_emissor", "codigo", "", "codigo", stMarketPlace.codigonotavenda)
                xtbxml = web.carrega_cadastro_padrao_int_2order(wn_wregcliente, "nfe_cabecxml", "xmlsat", "codigo", "", "cod_cabec", stMarketPlace.codigonotavenda)
                xtbURL = web.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_cabeclinks", "codigo", "cod_cabec", stMarketPlace.codigonotavenda)
            End If
            fechar_aguardando()
            ' Or evaluates all three checks, and any one flagged table fails the whole load.
            If tb_Vazia(tbNota) Or tb_Vazia(xtbxml) Or tb_Vazia(xtbURL) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                If xtbxml.Rows.Count <> 0 Then
                    wc_xml = xtbxml.Rows(0)("xmlsat")
                End If
                ' find_dataset reads the link column of the row whose cod_tipo is 5 for the PDF
                ' and 1 for the XML. Elsewhere the form treats an empty string as "no link".
                wc_linkpdf = find_dataset(xtbURL, "cod_tipo", "link", 5)
                wc_linkxml = find_dataset(xtbURL, "cod_tipo", "link", 1)
                Return True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub GroupControl1_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraNota.CustomButtonClick
        Dim xstexto As String = ""
        ' Each label is followed by its value on the next line. The PDF pair appears only when a
        ' link exists, and the XML link always ends the text, with no trailing line break.
        With tbNota.Rows(0)
            xstexto = xstexto & "Número da Nota" & vbCrLf
            xstexto = xstexto & .Item("nota") & vbCrLf

            xstexto = xstexto & "Chave de Acesso" & vbCrLf
            xstexto = xstexto & .Item("chaveacesso") & vbCrLf

            If wc_linkpdf <> "" Then
                xstexto = xstexto & "Link PDF" & vbCrLf
                xstexto = xstexto & wc_linkpdf & vbCrLf
            End If
            xstexto = xstexto & "Link XML" & vbCrLf
            xstexto = xstexto & wc_linkxml
        End With
        Me.Size = New Point(770, 580)
        txtCopia.Text = xstexto
    End Sub

    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        ' This copies the key as shown on the label, which was set from chaveacesso on load.
        My.Computer.Clipboard.SetText(lblChave.Text)
    End Sub
End Class
