' Shows the DANFE and XML of one NFe chosen through stNFE. On load, carrega_dataset reads the
' stored XML, the note's links and the store's INI into the form's fields, and Load shows the
' access key and links. stNFE.wl_novopadrao picks the PDF action: print the DANFE locally from the
' stored XML and INI, or open the stored PDF link.
Imports DevExpress.XtraEditors

Public Class frmNFE_Danfe
    ''' <summary>
    ''' Filled by carrega_dataset from the link rows whose cod_tipo is 5 (PDF) and 1 (XML).
    ''' </summary>
    Private wc_linkpdf As String, wc_linkxml As String

    Private wc_xml As String

    Private wc_arquivoini As String

    ''' <summary>
    ''' Replaced as a whole by carrega_dataset, then passed to gravar_logo_danfe on each PDF click.
    ''' </summary>
    Dim tbLoja As New DataTable

    Private Sub frmNFE_Danfe_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Set process-wide before carrega_dataset makes its web service calls.
        Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12

        ' Cleared so values from an earlier load of this instance are not reused.
        wc_linkpdf = ""
        wc_linkxml = ""
        wc_xml = ""
        wc_arquivoini = ""

        If Not carrega_dataset() Then
            Rotinas.erro_comum("Não foi possível carregar tabelas.")
            ' Closed, not disposed, from inside Load: ShowDialog returns Cancel and the next open loads again.
            Me.Close()
        Else
            txtChaveAcesso.Text = stNFE.wc_imp_chaveacesso

            lblXML.Text = wc_linkxml

            ' In the new standard the PDF label is an action caption; otherwise it holds the URL
            ' that its click opens.
            If stNFE.wl_novopadrao Then
                lblPDF.Text = "Imprimir PDF"
                Me.fraPDF.Text = "PDF"

                Me.fraXML.Text = "Visualizar XML"

            Else
                lblPDF.Text = wc_linkpdf
            End If

        End If
    End Sub

    Private Sub lblPDF_Click(sender As Object, e As EventArgs) Handles lblPDF.Click
        If stNFE.wl_novopadrao Then

            ' A one-row table carrying the XML, XML link and access key to impressao_danfe.
            Dim tbRet As New DataTable

            tbRet.Columns.Add("wc_xml", GetType(String))
            tbRet.Columns.Add("wc_link", GetType(String))
            tbRet.Columns.Add("wc_chaveacesso", GetType(String))

            tbRet.Rows.Add()
            tbRet.Rows(0).Item("wc_xml") = wc_xml
            tbRet.Rows(0).Item("wc_link") = wc_linkxml
            tbRet.Rows(0).Item("wc_chaveacesso") = stNFE.wc_imp_chaveacesso

            Dim wc_ini As String = wc_arquivoini
            ' The logo path is inserted only when this returns True; otherwise the INI goes out
            ' unchanged.
            If NFeRotinas.gravar_logo_danfe(tbLoja, stNFE.codemissor) Then

                Dim arquivo_logo As String = CurDir() & "\XML\L" & Rotinas.strzeron(stNFE.codemissor, 5) & ".JPG"

                ' Inserts the logo path after every "PathLogo=" in a copy of the INI text, so a
                ' later click starts again from the stored text.
                wc_ini = wc_ini.Replace("PathLogo=", "PathLogo=" & arquivo_logo)

            End If

            NFeRotinas.impressao_danfe(tbRet, wc_ini, "", True)

        Else
            ' Starts the stored PDF link through the shell.
            Process.Start(lblPDF.Text)
        End If

    End Sub

    Private Sub lblXML_Click(sender As Object, e As EventArgs) Handles lblXML.Click
        ' Holds wc_linkxml in both modes.
        Process.Start(lblXML.Text)
    End Sub

    Public Function carrega_dataset() As Boolean

        Dim tbCabecXML As New DataTable
        Dim tbLink As New DataTable

        ' Clears only the previous table, since the calls below assign a new one to tbLoja.
        tbLoja.Rows.Clear()

        Rotinas.exibir_aguardando()

        Try

            ' "D" uses WebServiceLocal; any other value uses the SOAP client from
            ' criar_obj_web(0), which replaces the instance created on the first line of that
            ' branch.
            If VariaveisPublicas.wc_tipoacesso = "D" Then

                tbCabecXML = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_cabecxml", "codigo", "cod_cabec", stNFE.codnota)
                tbLink = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_cabeclinks", "codigo", "cod_cabec", stNFE.codnota)

                tbLoja = WebServiceLocal.carrega_cadastro_padrao_int_2order(VariaveisPublicas.wn_wregcliente, "loja", "codigo,logo,arquivoINI", "codigo", "", "codigo", stNFE.codemissor)

            Else
                Dim objWebNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                objWebNV = Rotinas.criar_obj_web(0)

                tbCabecXML = objWebNV.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_cabecxml", "codigo", "cod_cabec", stNFE.codnota)
                tbLink = objWebNV.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_cabeclinks", "codigo", "cod_cabec", stNFE.codnota)

                tbLoja = objWebNV.carrega_cadastro_padrao_int_2order(VariaveisPublicas.wn_wregcliente, "loja", "codigo,logo,arquivoINI", "codigo", "", "codigo", stNFE.codemissor)


            End If

            ' If any of the three results is empty, the load fails and Load closes the form.
            If Rotinas.tb_Vazia(tbCabecXML) Or Rotinas.tb_Vazia(tbLink) Or Rotinas.tb_Vazia(tbLoja) Then
                Rotinas.fechar_aguardando()

                Return False
            End If

            ' A nonzero count converts to True; only the first row is read.
            If tbCabecXML.Rows.Count Then

                wc_xml = tbCabecXML.Rows(0).Item("xmlsat")

            End If

            If tbLoja.Rows.Count Then

                wc_arquivoini = tbLoja.Rows(0).Item("arquivoINI")

            End If

            wc_linkpdf = Rotinas.find_dataset(tbLink, "cod_tipo", "link", 5)
            wc_linkxml = Rotinas.find_dataset(tbLink, "cod_tipo", "link", 1)

            Rotinas.fechar_aguardando()
            Return True

        Catch ex As Exception

            Rotinas.fechar_aguardando()
            Return False
        End Try

    End Function

End Class
