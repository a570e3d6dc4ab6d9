''' <summary>
''' Compares the sales and stock of one chosen genre against the overall totals for a date range. On
''' load it sets the range to the current month, hides the result panel and fetches the genre list,
''' disposing the form if nothing comes back. The search button runs Filtrar_Consulta, which queries
''' by the same two routes, fills the labels and the DsCR tables comp_genero_venda and
''' comp_genero_estoque with two rows each (the other genres and the chosen one), and only then
''' retitles the frames and shows the panel. The print links send one chart each to a DevExpress
''' preview, passing the frame title through VariaveisPublicas.wc_auxtitulogrid.
''' </summary>
Public Class frmCR_VendasEstoque_Genero
    Dim tbGenero As New DataTable
    Private Sub frmCR_VendasEstoque_Genero_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' The range starts on the Rotinas.primeiro_dia and Rotinas.ultimo_dia values for Today.
        dtInicio.DateTime = Rotinas.primeiro_dia(Today)
        dtFinal.DateTime = Rotinas.ultimo_dia(Today)
        fraGenero.Visible = False
        ' If the genre list fails or comes back empty, the form disposes itself at once, because
        ' no genre could be picked.
        If Not carregar_datasets() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carregar_datasets() As Boolean
        tbGenero.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" uses WebServiceLocal, and any other value uses the SOAP client that
            ' Rotinas.criar_obj_web(0) returns. Filtrar_Consulta picks its route the same way.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbGenero = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "genero", "descricao")
            Else
                Dim web_NVR As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web_NVR = Rotinas.criar_obj_web(0)
                tbGenero = web_NVR.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "genero", "descricao")
            End If
            ' The wait indicator is closed here and again in the Catch, so it is closed whether or
            ' not the call throws.
            Rotinas.fechar_aguardando()
            If Rotinas.tb_Vazia(tbGenero) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                carregar_datasets = False
                Exit Function
            Else
                GeneroBindingSource.DataSource = tbGenero
                ' The first genre returned is preselected, so a search can run without the user
                ' choosing one.
                LookUpEdit4.EditValue = tbGenero.Rows(0)("codigo")
            End If
            carregar_datasets = True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            carregar_datasets = False
        End Try
    End Function

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        If Not Filtrar_Consulta() Then
            fraGenero.Visible = False
            Exit Sub
        End If
        fraGeneroVendaGeral.Text = "Vendas " & Trim(LookUpEdit4.Text)
        fraGeneroEstoqueGeral.Text = "Estoque " & Trim(LookUpEdit4.Text)
        fraVendasGenero.Text = "Vendas " & Trim(LookUpEdit4.Text)
        fraEstoqueGenero.Text = "Estoque " & Trim(LookUpEdit4.Text)
        ' The results panel is shown only when Filtrar_Consulta returns True.
        fraGenero.Visible = True
    End Sub

    Function Filtrar_Consulta() As Boolean
        Dim vendaTotal As Decimal = 0
        Dim estoqueTotal As Integer = 0
        Dim vendaGenero As Decimal = 0
        Dim estoqueGenero As Integer = 0
        Dim ds As New DataSet
        Dim wd_inicio As DateTime = dtInicio.DateTime
        Dim wd_fim As DateTime = dtFinal.DateTime
        ' EditValue is converted to Integer implicitly and passed as the only nonzero filter
        ' besides the client and dates.
        Dim wn_genero As Integer = LookUpEdit4.EditValue

        ' Both tables are cleared before the query, so a failure leaves them empty instead of
        ' showing the last result.
        DsCR.comp_genero_venda.Rows.Clear()
        DsCR.comp_genero_estoque.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                ds = WebServiceLocal.frmCR_GraficoComparativo_Filtrar(VariaveisPublicas.wn_wregcliente, wd_inicio, wd_fim, 0, 0, 0, wn_genero, 0)
            Else
                Dim web_NVR As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web_NVR = Rotinas.criar_obj_web(0)
                ds = web_NVR.frmCR_GraficoComparativo_Filtrar(VariaveisPublicas.wn_wregcliente, wd_inicio, wd_fim, 0, 0, 0, wn_genero, 0)
            End If
            Rotinas.fechar_aguardando()
            ' A DataSet with no tables counts as a failure. The next Try reads row 0 of four named
            ' tables, and a missing table, row or column throws there and makes the function
            ' return False.
            If ds.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível processar consulta.")
                Filtrar_Consulta = False
                Exit Function
            End If
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Filtrar_Consulta = False
            Exit Function
        End Try
        Try
            vendaTotal = ds.Tables("venda_total").Rows(0)("venda_total")
            estoqueTotal = ds.Tables("estoque_total").Rows(0)("qtde_total")
            vendaGenero = ds.Tables("genero_venda").Rows(0)("venda_total")
            estoqueGenero = ds.Tables("genero_estoque").Rows(0)("qtde_total")

            lblVendasGeral5.Text = Format(vendaTotal, "n2")
            lblEstoqueGeral5.Text = Format(estoqueTotal, "n0")

            ' The "other" figures are the total minus the genre. For example, sales of 1000.00 and
            ' a genre share of 250.00 show 750.00 here and a share of 25.00% below.
            lblVendasTotal5.Text = Format(vendaTotal - vendaGenero, "n2")
            lblVendasGenero.Text = Format(vendaGenero, "n2")
            lblEstoqueTotal5.Text = Format(estoqueTotal - estoqueGenero, "n0")
            lblEstoqueGenero.Text = Format(estoqueGenero, "n0")

            ' A zero total would divide by zero, so the share is shown as 0% instead.
            If vendaTotal = 0 Then
                lblGeneroPV.Text = Format(0, "p2")
            Else
                lblGeneroPV.Text = Format(vendaGenero / vendaTotal, "p2")
            End If

            If estoqueTotal = 0 Then
                lblGeneroPE.Text = Format(0, "p2")
            Else
                ' Both counts are Integer, but VB's "/" returns Double, so 30 / 120 gives 0.25,
                ' which shows as 25.00% and is not cut to zero.
                lblGeneroPE.Text = Format(estoqueGenero / estoqueTotal, "p2")
            End If

            ' Indexes 0 and 1 depend on the Clear at the top: row 0 holds the other genres and row
            ' 1 the chosen one.
            DsCR.comp_genero_venda.Rows.Add()
            DsCR.comp_genero_venda.Rows(0)("marca") = "Total OUTRAS"
            DsCR.comp_genero_venda.Rows(0)("vendas") = vendaTotal - vendaGenero

            DsCR.comp_genero_venda.Rows.Add()
            DsCR.comp_genero_venda.Rows(1)("marca") = "Total " & Trim(LookUpEdit4.Text)
            DsCR.comp_genero_venda.Rows(1)("vendas") = vendaGenero

            DsCR.comp_genero_estoque.Rows.Add()
            DsCR.comp_genero_estoque.Rows(0)("marca") = "Estoque OUTRAS"
            ' The stock table stores its quantities in the column named "vendas".
            DsCR.comp_genero_estoque.Rows(0)("vendas") = estoqueTotal - estoqueGenero

            DsCR.comp_genero_estoque.Rows.Add()
            DsCR.comp_genero_estoque.Rows(1)("marca") = "Estoque " & Trim(LookUpEdit4.Text)
            DsCR.comp_genero_estoque.Rows(1)("vendas") = estoqueGenero

            Filtrar_Consulta = True
        Catch ex As Exception
            Rotinas.erro_comum(ex.Message)
            Filtrar_Consulta = False
        End Try
    End Function

    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub navImprimirVendas_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirVendas.LinkClicked
        Dim wc_msg As String = ""
        Dim printableComponentLink1 As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        ' Stretch makes the chart fill the landscape page set below.
        ChartControl10.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        AddHandler printableComponentLink1.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea
        printableComponentLink1.Component = ChartControl10
        ' The title goes into the shared variable before CreateDocument, because CreateDocument
        ' raises the header event whose handler is attached above.
        VariaveisPublicas.wc_auxtitulogrid = fraGeneroVendaGeral.Text
        printableComponentLink1.Margins.Left = 40
        printableComponentLink1.Margins.Right = 40
        printableComponentLink1.Landscape = True
        printableComponentLink1.CreateDocument()
        printableComponentLink1.ShowPreview()
    End Sub

    Private Sub navImprimirEstoque_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirEstoque.LinkClicked
        Dim wc_msg As String = ""
        Dim printableComponentLink1 As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        ChartControl9.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        AddHandler printableComponentLink1.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea
        printableComponentLink1.Component = ChartControl9
        ' The stock chart is printed the same way, with the stock frame's title as the header.
        VariaveisPublicas.wc_auxtitulogrid = fraGeneroEstoqueGeral.Text
        printableComponentLink1.Margins.Left = 40
        printableComponentLink1.Margins.Right = 40
        printableComponentLink1.Landscape = True
        printableComponentLink1.CreateDocument()
        printableComponentLink1.ShowPreview()
    End Sub

    Private Sub navSair_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub frmCR_VendasEstoque_Genero_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' The splitter is centered in the width minus 140, so a width of 940 puts it at 400. The
        ' Double result is converted implicitly to the Integer position.
        SplitContainerControl1.SplitterPosition = (Me.Width - 140) / 2
    End Sub
End Class
