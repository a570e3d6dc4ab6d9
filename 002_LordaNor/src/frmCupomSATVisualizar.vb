''' <summary>
''' Shows one stored SAT record for the sale whose code is in wn_auxvarint, joined with its saved
''' XML. Load calls carrega_dataset first and disposes the form if that fails. Otherwise it fills
''' either the SAT frame or the NFC-e frame from row 0 of tbSAT. The XML button and the copy buttons
''' later reuse tbSAT and the label texts filled during Load.
''' </summary>
Public Class frmCupomSATVisualizar

    ''' <summary>
    ''' Holds the query result. carrega_dataset replaces it on each load, and every handler reads
    ''' row 0 because Load never shows the form without one.
    ''' </summary>
    Dim tbSAT As New DataTable

    Private Sub frmCupomSATVisualizar_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '...carregar
        If carrega_dataset() = False Then
            ' Disposing here stops the code below from reading row 0 of a table with no rows.
            Dispose()
            Exit Sub
        End If

        With tbSAT.Rows(0)
            lblEmissao.Text = Format(.Item("dtemissao"), "d")
            lblValor.Text = Format(.Item("valortotal"), "n2")
            lblChaveAcesso.Text = .Item("sat_chaveacesso")

            ' A null NFC-e number selects the SAT layout; any non-null value selects the NFC-e
            ' layout.
            If IsDBNull(.Item("nfcenumero")) Then
                '...sat
                fraSAT.Visible = True
                fraNFCe.Visible = False
                lblSerie.Text = .Item("sat_nserie")
                lblExtrato.Text = .Item("sat_extrato")
            Else
                '...nfce
                fraSAT.Visible = False
                fraNFCe.Visible = True
                lblNFCeSerie.Text = .Item("nfceserie")
                lblNFCe.Text = .Item("nfcenumero")
                lblNFCeEmissor.Text = .Item("cnpjemissor")
            End If

        End With

    End Sub

    Function carrega_dataset() As Boolean

        tbSAT.Rows.Clear()

        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")
        ' Creates the six tables that describe the query; each inserir call below adds tables,
        ' fields, joins or filters to them.
        tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)

        tabelas_SELECT_inserirtabela(tbtabelas, "repositoriosat", "repositoriosat", 0)
        tabelas_SELECT_inserircampos(tbcampos, "repositoriosat", "repositoriosat.*")
        tabelas_SELECT_inserircampos(tbcampos, "repositoriosat", "repositoriosatxml.xmlsat")

        ' The inner join drops SAT records with no XML row, so such a sale is reported as not
        ' found.
        tabelas_SELECT_inserirjoin(tbjoin, "repositoriosat", "inner join repositoriosatxml on repositoriosat.codigo=repositoriosatxml.cod_cabec")

        ' Filters on cod_venda equal to wn_auxvarint, passed as an Int.
        tabelas_SELECT_inserirwhere(tbwhere, "repositoriosat", "cod_venda", "Int", wn_auxvarint, Today, "", 0, False, "=")

        Try

            exibir_aguardando()

            ' The value "D" uses the local service object; any other value goes through the SOAP
            ' client.
            If wc_tipoacesso = "D" Then
                '...dedicado
                tbSAT = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            Else
                '...web
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbSAT = ws.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            End If

            fechar_aguardando()


            '...validar
            If tb_Vazia(tbSAT) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            If tbSAT.Rows.Count = 0 Then
                mensagem("Atenção!", "Não foi encontrado NFC-e vinculada.")
                Return False
            End If

            Return True

        Catch ex As Exception
            ' The indicator is closed here as well, because an exception skips the call above.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function


    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Dim wpathtmp As String = ""

        ' The folder depends on the current directory, so changing the working directory moves the
        ' output.
        wpathtmp = CurDir() & "\XML\"

        Dim wxmlsat As String = tbSAT.Rows(0).Item("xmlsat")
        wxmlsat = Trim(wxmlsat)

        ' A blank XML after trimming shows a message and writes nothing.
        If wxmlsat = "" Then
            mensagem("Atenção!", "Não foi encontrado NFC-e vinculada.")
            Exit Sub
        End If

        ' The file is opened only when agrupar_e_gravar returns True, using the program associated
        ' with .xml files.
        If agrupar_e_gravar(wpathtmp, wxmlsat) = True Then
            '...abrir arquivo
            Try
                '...abrir o XML
                Process.Start(wpathtmp & "nfeExibir.xml")
            Catch ex As Exception
                erro_comum(ex.Message)
            End Try
        End If

    End Sub

    Private Sub GroupControl4_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl4.CustomButtonClick
        '...copiar
        My.Computer.Clipboard.SetText(lblExtrato.Text)
    End Sub

    Private Sub GroupControl3_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl3.CustomButtonClick
        '...copiar
        My.Computer.Clipboard.SetText(lblChaveAcesso.Text)
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closes the form without saving anything.
        Dispose()
    End Sub
End Class
