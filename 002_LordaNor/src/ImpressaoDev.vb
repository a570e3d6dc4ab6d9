' Prints the contents of a DevExpress grid through a print preview window. botao_imprimir takes
' the output type from stFormulario and, when that type is 3, asks the user through
' frmTipoImpressao. It then builds a PrintableComponentLink over the grid. Type 1 also adds a page
' header, drawn by Link_CreateMarginalHeaderArea, which reads its title from the module-level
' wc_auxtitulogrid set just before the handler is attached. exportar_grid repeats the type 1 setup
' without that header.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraPrintingLinks
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraCharts
Imports System.ComponentModel.Design
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils.Svg
Imports DevExpress.Utils.Drawing.Animation
Imports DevExpress.XtraBars
Imports System.Drawing.Printing

Module ImpressaoDev
    'Imprimir QUAALQUER GRID PADRAO dev
    Public Function botao_imprimir(ByVal objGridDev As DevExpress.XtraGrid.GridControl, ByVal objGridView As DevExpress.XtraGrid.Views.Grid.GridView, ByVal wc_titulogridp As String, ByVal wl_orientacao As Boolean)

        ' Type 3 means ask the user. The selection is reset to 0 first, so closing the dialog
        ' without a choice leaves 0 and the function returns False with nothing printed.
        Dim wn_tipoexportar As Integer = stFormulario.TipoExportarGrid
        Select Case wn_tipoexportar
            Case 3
                stFormulario.TipoExportarGridSelecao = 0
                frmTipoImpressao.ShowDialog()
                If stFormulario.TipoExportarGridSelecao = 0 Then
                    Return False
                End If
                ' The user's choice replaces the configured type, so the second Select treats it
                ' as 1 or 2. If the dialog sets 3, nothing is printed but True is still returned.
                wn_tipoexportar = stFormulario.TipoExportarGridSelecao
        End Select
        Select Case wn_tipoexportar
            Case 1
                Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New PrintingSystem())

                link.Component = objGridDev

                ' The title travels through a module-level variable because the header event only
                ' receives sender and area arguments. It must be set before CreateDocument raises
                ' that event.
                wc_auxtitulogrid = wc_titulogridp
                ' The handler is attached to this new link only, so the header appears just in
                ' documents built in this branch.
                AddHandler link.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea

                ' Only the print appearance is changed, so these backgrounds print transparent
                ' while the grid on screen keeps its colors.
                objGridView.AppearancePrint.FooterPanel.BackColor = Color.Transparent
                objGridView.AppearancePrint.GroupFooter.BackColor = Color.Transparent
                objGridView.AppearancePrint.GroupRow.BackColor = Color.Transparent
                objGridView.AppearancePrint.HeaderPanel.BackColor = Color.Transparent
                link.Margins.Left = 40
                link.Margins.Right = 40
                link.Landscape = wl_orientacao
                link.CreateDocument()
                link.ShowPreview()
            ' Type 2 repeats the type 1 setup but forces landscape and draws no title, page number
            ' or date.
            Case 2
                Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New PrintingSystem())

                link.Component = objGridDev

                objGridView.AppearancePrint.FooterPanel.BackColor = Color.Transparent
                objGridView.AppearancePrint.GroupFooter.BackColor = Color.Transparent
                objGridView.AppearancePrint.GroupRow.BackColor = Color.Transparent
                objGridView.AppearancePrint.HeaderPanel.BackColor = Color.Transparent
                link.Margins.Left = 40
                link.Margins.Right = 40
                link.Landscape = True
                link.CreateDocument()
                link.ShowPreview()
            Case 3
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Header layout: the title spans x 0 to 630 at y 20, and below it at y 57 the page text fills
    ''' x 0 to 100 and the date fills x 100 to 210.
    ''' </summary>
    Public Sub Link_CreateMarginalHeaderArea(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs)
        Dim texto_titulo As DevExpress.XtraPrinting.TextBrick

        'Titulo do grid
        texto_titulo = e.Graph.DrawString(wc_auxtitulogrid, System.Drawing.Color.Black, New System.Drawing.RectangleF(0, 20, 630, 40), BorderSide.None)
        texto_titulo.Font = New Font("Tahoma", 9)
        texto_titulo.StringFormat = New BrickStringFormat(StringAlignment.Near)
        'pagina
        Dim pagenumber0 As String = "Página {0} de {1}"
        Dim par0 As PageInfoBrick = e.Graph.DrawPageInfo(PageInfo.NumberOfTotal, pagenumber0, System.Drawing.Color.Black, New System.Drawing.RectangleF(0, 57, 100, 15), BorderSide.None)
        par0.Alignment = BrickAlignment.Near
        par0.AutoWidth = True
        par0.Font = New Font("Tahoma", 8)
        'Data e hora 
        Dim text3 As DevExpress.XtraPrinting.TextBrick
        text3 = e.Graph.DrawString(Trim(data_completa()), System.Drawing.Color.Black, New System.Drawing.RectangleF(100, 57, 110, 15), BorderSide.None)
        text3.Font = New Font("Tahoma", 8)
        text3.StringFormat = New BrickStringFormat(StringAlignment.Near)
    End Sub

    ''' <summary>
    ''' This is the type 1 path without the header handler, with orientation chosen by the caller.
    ''' </summary>
    Public Function exportar_grid(ByVal objGridDev As DevExpress.XtraGrid.GridControl, ByVal objGridView As DevExpress.XtraGrid.Views.Grid.GridView, ByVal wl_orientacao As Boolean)
        Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New PrintingSystem())

        link.Component = objGridDev

        objGridView.AppearancePrint.FooterPanel.BackColor = Color.Transparent
        objGridView.AppearancePrint.GroupFooter.BackColor = Color.Transparent
        objGridView.AppearancePrint.GroupRow.BackColor = Color.Transparent
        objGridView.AppearancePrint.HeaderPanel.BackColor = Color.Transparent
        link.Margins.Left = 40
        link.Margins.Right = 40
        link.Landscape = wl_orientacao
        link.CreateDocument()
        link.ShowPreview()

        Return True
    End Function


End Module
