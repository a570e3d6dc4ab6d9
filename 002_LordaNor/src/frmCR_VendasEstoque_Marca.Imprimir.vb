' Prints the chart on the selected tab of XtraTabControl2 as a landscape DevExpress print preview,
' with one handler for the sales charts and one for the stock charts. Each handler picks a chart
' and a frame caption by tab index, stores the caption in the shared wc_AuxTituloGrid, and
' attaches ImpressaoDev.Link_CreateMarginalHeaderArea for the page header. The form also closes
' through a nav link and keeps its three splitters centred on resize.
Imports System.Data.SqlClient
Partial Public Class frmCR_VendasEstoque_Marca
    Inherits DevExpress.XtraEditors.XtraForm

    'Imprimir 
    Private Sub navImprimirVendas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirVendas.LinkClicked

        Dim _titulotela As String = ""

        'Pegar o título de acordo com os dados principais abaixo
        Dim Link1 As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem)

        ' The selected tab decides which chart is printed and which frame caption becomes the
        ' title. With an index outside 0 to 2, no component or header handler is attached before
        ' the document is built.
        Select Case XtraTabControl2.SelectedTabPageIndex
            Case 0

                ' Fit scales the chart to the printable page area rather than keeping its
                ' on-screen size.
                ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Fit

                AddHandler Link1.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea
                Link1.Component = ChartControl1

                ' The caption is stored before CreateDocument so it is in place when the marginal
                ' header area is created.
                wc_AuxTituloGrid = fraMarcaVendaGeral.Text
            Case 1
                ChartControl6.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Fit

                AddHandler Link1.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea
                Link1.Component = ChartControl6

                wc_AuxTituloGrid = fraCategoriaVendaGeral.Text
            Case 2
                ChartControl4.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Fit

                AddHandler Link1.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea
                Link1.Component = ChartControl4

                wc_AuxTituloGrid = fraMarcaCategoriaVendaGeral.Text
        End Select

        Link1.Margins.Left = 40
        Link1.Margins.Right = 40
        Link1.Landscape = True
        ' CreateDocument must run before ShowPreview, because the preview shows the pages built at
        ' that point.
        Link1.CreateDocument()
        Link1.ShowPreview()

    End Sub

    Private Sub navImprimirEstoque_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirEstoque.LinkClicked
        Dim _titulotela As String = ""

        'Pegar o título de acordo com os dados principais abaixo
        Dim Link1 As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem)

        ' Same tab mapping as the sales handler, but using the stock charts: tab 0 uses
        ' ChartControl2, tab 1 ChartControl5 and tab 2 ChartControl3.
        Select Case XtraTabControl2.SelectedTabPageIndex
            Case 0

                ChartControl2.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Fit

                AddHandler Link1.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea
                Link1.Component = ChartControl2

                wc_AuxTituloGrid = fraMarcaEstoqueGeral.Text
            Case 1
                ChartControl5.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Fit

                AddHandler Link1.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea
                Link1.Component = ChartControl5

                wc_AuxTituloGrid = fraCategoriaEstoqueGeral.Text
            Case 2
                ChartControl3.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Fit

                AddHandler Link1.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea
                Link1.Component = ChartControl3

                wc_AuxTituloGrid = fraMarcaCategoriaEstoqueGeral.Text
        End Select

        Link1.Margins.Left = 40
        Link1.Margins.Right = 40
        Link1.Landscape = True
        Link1.CreateDocument()
        Link1.ShowPreview()
    End Sub

    'Sair
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it and releases its controls.
        Me.Dispose()
    End Sub

    ' Redimensionar tela
    Private Sub frmCR_VendasEstoque_Marca_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        ' Each splitter gets half of the width left after reserving 140 pixels. For example, a
        ' width of 1000 gives (1000-140)/2 = 430, and a width of 1001 gives 430.5, which CInt
        ' rounds to the even 430.
        SplitContainerControl1.SplitterPosition = CInt((Me.Width - 140) / 2)
        SplitContainerControl2.SplitterPosition = CInt((Me.Width - 140) / 2)
        SplitContainerControl3.SplitterPosition = CInt((Me.Width - 140) / 2)

    End Sub

End Class
