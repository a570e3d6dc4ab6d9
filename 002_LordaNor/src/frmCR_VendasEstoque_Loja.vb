' Shows how much of the sales and stock in a date range belong to one chosen store and how much to
' all the others. On load it sets the default dates and fetches the active stores, either from
' WebServiceLocal or from a SOAP client, depending on wc_tipoacesso. It then selects the first
' store. The query button sends the dates and the store code to the same service pair and writes
' totals, "others" figures and percentage shares to labels. It also fills two two-row tables in
' DsCR. The print links send ChartControl12 or ChartControl11 to a landscape preview, using the
' matching frame caption as the header title.
Imports DevExpress.XtraPrinting

Public Class frmCR_VendasEstoque_Loja
    ''' <summary>
    ''' Holds the active-store list. Each load replaces it with the table the service returns.
    ''' </summary>
    Dim tbLojaResumo As New DataTable

    Private Sub frmCR_VendasEstoque_Loja_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)

        ' The results frame stays hidden until a query succeeds.
        fraLoja.Visible = False


        ' If the store list cannot be loaded, the form disposes itself instead of opening empty.
        If Not carregar_datasets() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carregar_datasets() As Boolean

        tbLojaResumo.Rows.Clear()

        Try
            Call exibir_aguardando()

            ' When wc_tipoacesso is "D", the local service is called directly. Any other value
            ' goes through the client from criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbLojaResumo = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim webLordaNorRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webLordaNorRetaguarda = criar_obj_web(0)
                tbLojaResumo = webLordaNorRetaguarda.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If
            Call fechar_aguardando()

            ' An empty result counts as a failure, and the caller then disposes the form.
            If tb_Vazia(tbLojaResumo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaresumoBindingSource.DataSource = tbLojaResumo

            ' Selecting the first store's codigo means Filtrar_Consulta always has a store to read
            ' from EditValue.
            LookUpEdit5.EditValue = tbLojaResumo.Rows(0).Item("codigo")

            Return True

        Catch ex As Exception

            ' The exception skips the earlier fechar_aguardando, so the wait indicator is closed
            ' here.
            Call fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function


    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        ' On failure the frame is hidden, so figures from a previous query are not left on screen.
        If Not Filtrar_Consulta() Then
            fraLoja.Visible = False
            Exit Sub
        End If

        fraLojaVendaGeral.Text = "Vendas " & Trim(LookUpEdit5.Text)
        fraLojaEstoqueGeral.Text = "Estoque " & Trim(LookUpEdit5.Text)

        fraVendasLoja.Text = "Vendas " & Trim(LookUpEdit5.Text)
        fraEstoqueLoja.Text = "Estoque " & Trim(LookUpEdit5.Text)


        fraLoja.Visible = True

    End Sub


    Function Filtrar_Consulta() As Boolean


        Dim venda_total As Decimal = 0
        Dim estoque_total As Integer = 0

        Dim loja_venda As Decimal = 0
        Dim loja_estoque As Integer = 0

        Dim tabelas As New DataSet

        Dim dtp_inicio As Date = dtInicio.DateTime
        Dim dtp_fim As Date = dtFinal.DateTime

        ' The store code is passed as the last argument. The four zeros are sent unchanged to the
        ' service.
        Dim wn_loja As Integer = LookUpEdit5.EditValue


        ' Both tables are cleared first because the rows below are written by index 0 and 1.
        ' Without this, they would overwrite or follow the old rows.
        DsCR.comp_loja_venda.Rows.Clear()
        DsCR.comp_loja_estoque.Rows.Clear()



        Try

            Call exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tabelas = WebServiceLocal.frmCR_GraficoComparativo_Filtrar(wn_wregcliente, dtp_inicio, dtp_fim, 0, 0, 0, 0, wn_loja)
            Else

                Dim webLordaNorRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webLordaNorRetaguarda = criar_obj_web(0)
                tabelas = webLordaNorRetaguarda.frmCR_GraficoComparativo_Filtrar(wn_wregcliente, dtp_inicio, dtp_fim, 0, 0, 0, 0, wn_loja)

            End If
            Call fechar_aguardando()

            ' A DataSet with no tables is treated as a failed query. Otherwise control falls
            ' through to the second Try block.
            If tabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If


        Catch ex As Exception

            Call fechar_aguardando()

            erro_comum(ex.Message)
            Return False

        End Try


        Try

            ' The tables venda_total, estoque_total, loja_venda and loja_estoque must each have a
            ' first row. A missing table or row throws, which is reported below and returns False.
            ' Stock quantities are converted to Integer.
            venda_total = tabelas.Tables("venda_total").Rows(0).Item("venda_total")
            estoque_total = tabelas.Tables("estoque_total").Rows(0).Item("qtde_total")

            loja_venda = tabelas.Tables("loja_venda").Rows(0).Item("venda_total")
            loja_estoque = tabelas.Tables("loja_estoque").Rows(0).Item("qtde_total")

            lblVendasGeral6.Text = Format(venda_total, "n2")
            lblEstoqueGeral6.Text = Format(estoque_total, "n0")

            ' "Others" is the grand total minus the store. For example, a total of 10,000.00 with
            ' the store at 2,500.00 gives others of 7,500.00 and a share of 25.00%.
            lblVendasTotal6.Text = Format(venda_total - loja_venda, "n2")
            lblVendasLoja.Text = Format(loja_venda, "n2")

            lblEstoqueTotal6.Text = Format(estoque_total - loja_estoque, "n0")
            lblEstoqueLoja.Text = Format(loja_estoque, "n0")

            '% participação da Loja
            If venda_total = 0 Then
                lblLojaPV.Text = Format(0, "p2")
            Else

                lblLojaPV.Text = Format(loja_venda / venda_total, "p2")

            End If

            ' This zero check avoids dividing by a zero total and shows 0.00% instead. For
            ' example, 40 units out of 160 shows 25.00%.
            If estoque_total = 0 Then
                lblLojaPE.Text = Format(0, "p2")
            Else
                lblLojaPE.Text = Format(loja_estoque / estoque_total, "p2")
            End If


            ' Row 0 holds the others and row 1 holds the selected store. The stock table also
            ' stores its quantities in the "vendas" column.
            DsCR.comp_loja_venda.Rows.Add()
            DsCR.comp_loja_venda.Rows(0).Item("marca") = "Total OUTRAS"
            DsCR.comp_loja_venda.Rows(0).Item("vendas") = venda_total - loja_venda

            DsCR.comp_loja_venda.Rows.Add()
            DsCR.comp_loja_venda.Rows(1).Item("marca") = "Total " & Trim(LookUpEdit5.Text)
            DsCR.comp_loja_venda.Rows(1).Item("vendas") = loja_venda

            DsCR.comp_loja_estoque.Rows.Add()
            DsCR.comp_loja_estoque.Rows(0).Item("marca") = "Estoque OUTRAS"
            DsCR.comp_loja_estoque.Rows(0).Item("vendas") = estoque_total - loja_estoque

            DsCR.comp_loja_estoque.Rows.Add()
            DsCR.comp_loja_estoque.Rows(1).Item("marca") = "Estoque " & Trim(LookUpEdit5.Text)
            DsCR.comp_loja_estoque.Rows(1).Item("vendas") = loja_estoque

            Return True

        Catch ex As Exception

            erro_comum(ex.Message)
            Return False

        End Try

    End Function


    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub navImprimirVendas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirVendas.LinkClicked


        Dim wc_titulo As String = ""

        ' Each click builds a new PrintingSystem and link. wc_auxtitulogrid is set before
        ' CreateDocument, so the header event has the caption ready.
        Dim wobjLink = New DevExpress.XtraPrinting.PrintableComponentLink(New PrintingSystem())

        ' Stretch sizes the chart to fill the printable area between the 40-unit side margins.
        ChartControl12.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch

        AddHandler wobjLink.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea
        wobjLink.Component = ChartControl12
        wc_auxtitulogrid = fraLojaVendaGeral.Text

        ' Specify document margins.
        wobjLink.Margins.Left = 40
        wobjLink.Margins.Right = 40

        wobjLink.Landscape = True
        ' Generate a document.
        wobjLink.CreateDocument()
        ' Display the document's preview in a standalone window.
        wobjLink.ShowPreview()


    End Sub

    Private Sub navImprimirEstoque_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirEstoque.LinkClicked


        Dim wc_titulo As String = ""

        ' This mirrors the sales print, but uses the stock chart and the stock frame caption.
        Dim wobjLink = New DevExpress.XtraPrinting.PrintableComponentLink(New PrintingSystem())

        ChartControl11.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch

        AddHandler wobjLink.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea
        wobjLink.Component = ChartControl11
        wc_auxtitulogrid = fraLojaEstoqueGeral.Text

        ' Specify document margins.
        wobjLink.Margins.Left = 40
        wobjLink.Margins.Right = 40

        wobjLink.Landscape = True
        ' Generate a document.
        wobjLink.CreateDocument()
        ' Display the document's preview in a standalone window.
        wobjLink.ShowPreview()


    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    Private Sub frmCR_VendasEstoque_Loja_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' The splitter is placed at half the width left after 140 is taken off. For example, a
        ' width of 1000 gives a position of 430.
        SplitContainerControl1.SplitterPosition = (Me.Width - 140) / 2
    End Sub
End Class
