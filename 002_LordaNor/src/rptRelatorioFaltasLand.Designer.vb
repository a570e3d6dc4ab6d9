<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptRelatorioFaltasLand
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblCabec = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDataHora = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTotalGeral = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellmarca = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celldescricao = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellcategoria = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellgenero = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellcor_aux = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellt1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellt26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.celle1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celle26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellmarca.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.marca")})
        Me.cellmarca.Name = "cellmarca"
        Me.celldescricao.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.descricao")})
        Me.celldescricao.Name = "celldescricao"
        Me.cellcategoria.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.categoria")})
        Me.cellcategoria.Name = "cellcategoria"
        Me.cellgenero.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.genero")})
        Me.cellgenero.Name = "cellgenero"
        Me.cellcor_aux.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.cor_aux")})
        Me.cellcor_aux.Name = "cellcor_aux"
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellmarca, Me.celldescricao, Me.cellcategoria, Me.cellgenero, Me.cellcor_aux})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.cellt1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t1")})
        Me.cellt1.Name = "cellt1"
        Me.cellt2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t2")})
        Me.cellt2.Name = "cellt2"
        Me.cellt3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t3")})
        Me.cellt3.Name = "cellt3"
        Me.cellt4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t4")})
        Me.cellt4.Name = "cellt4"
        Me.cellt5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t5")})
        Me.cellt5.Name = "cellt5"
        Me.cellt6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t6")})
        Me.cellt6.Name = "cellt6"
        Me.cellt7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t7")})
        Me.cellt7.Name = "cellt7"
        Me.cellt8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t8")})
        Me.cellt8.Name = "cellt8"
        Me.cellt9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t9")})
        Me.cellt9.Name = "cellt9"
        Me.cellt10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t10")})
        Me.cellt10.Name = "cellt10"
        Me.cellt11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t11")})
        Me.cellt11.Name = "cellt11"
        Me.cellt12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t12")})
        Me.cellt12.Name = "cellt12"
        Me.cellt13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t13")})
        Me.cellt13.Name = "cellt13"
        Me.cellt14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t14")})
        Me.cellt14.Name = "cellt14"
        Me.cellt15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t15")})
        Me.cellt15.Name = "cellt15"
        Me.cellt16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t16")})
        Me.cellt16.Name = "cellt16"
        Me.cellt17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t17")})
        Me.cellt17.Name = "cellt17"
        Me.cellt18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t18")})
        Me.cellt18.Name = "cellt18"
        Me.cellt19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t19")})
        Me.cellt19.Name = "cellt19"
        Me.cellt20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t20")})
        Me.cellt20.Name = "cellt20"
        Me.cellt21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t21")})
        Me.cellt21.Name = "cellt21"
        Me.cellt22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t22")})
        Me.cellt22.Name = "cellt22"
        Me.cellt23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t23")})
        Me.cellt23.Name = "cellt23"
        Me.cellt24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t24")})
        Me.cellt24.Name = "cellt24"
        Me.cellt25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t25")})
        Me.cellt25.Name = "cellt25"
        Me.cellt26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.t26")})
        Me.cellt26.Name = "cellt26"
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellt1, Me.cellt2, Me.cellt3, Me.cellt4, Me.cellt5, Me.cellt6, Me.cellt7, Me.cellt8, Me.cellt9, Me.cellt10, Me.cellt11, Me.cellt12, Me.cellt13, Me.cellt14, Me.cellt15, Me.cellt16, Me.cellt17, Me.cellt18, Me.cellt19, Me.cellt20, Me.cellt21, Me.cellt22, Me.cellt23, Me.cellt24, Me.cellt25, Me.cellt26})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.celle1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e1")})
        Me.celle1.Name = "celle1"
        Me.celle2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e2")})
        Me.celle2.Name = "celle2"
        Me.celle3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e3")})
        Me.celle3.Name = "celle3"
        Me.celle4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e4")})
        Me.celle4.Name = "celle4"
        Me.celle5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e5")})
        Me.celle5.Name = "celle5"
        Me.celle6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e6")})
        Me.celle6.Name = "celle6"
        Me.celle7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e7")})
        Me.celle7.Name = "celle7"
        Me.celle8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e8")})
        Me.celle8.Name = "celle8"
        Me.celle9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e9")})
        Me.celle9.Name = "celle9"
        Me.celle10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e10")})
        Me.celle10.Name = "celle10"
        Me.celle11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e11")})
        Me.celle11.Name = "celle11"
        Me.celle12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e12")})
        Me.celle12.Name = "celle12"
        Me.celle13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e13")})
        Me.celle13.Name = "celle13"
        Me.celle14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e14")})
        Me.celle14.Name = "celle14"
        Me.celle15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e15")})
        Me.celle15.Name = "celle15"
        Me.celle16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e16")})
        Me.celle16.Name = "celle16"
        Me.celle17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e17")})
        Me.celle17.Name = "celle17"
        Me.celle18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e18")})
        Me.celle18.Name = "celle18"
        Me.celle19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e19")})
        Me.celle19.Name = "celle19"
        Me.celle20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e20")})
        Me.celle20.Name = "celle20"
        Me.celle21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e21")})
        Me.celle21.Name = "celle21"
        Me.celle22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e22")})
        Me.celle22.Name = "celle22"
        Me.celle23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e23")})
        Me.celle23.Name = "celle23"
        Me.celle24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e24")})
        Me.celle24.Name = "celle24"
        Me.celle25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e25")})
        Me.celle25.Name = "celle25"
        Me.celle26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e26")})
        Me.celle26.Name = "celle26"
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celle1, Me.celle2, Me.celle3, Me.celle4, Me.celle5, Me.celle6, Me.celle7, Me.celle8, Me.celle9, Me.celle10, Me.celle11, Me.celle12, Me.celle13, Me.celle14, Me.celle15, Me.celle16, Me.celle17, Me.celle18, Me.celle19, Me.celle20, Me.celle21, Me.celle22, Me.celle23, Me.celle24, Me.celle25, Me.celle26})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow3})
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1000!, 60!)
        Me.lblCabec.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.lblCabec.Name = "lblCabec"
        Me.lblCabec.SizeF = New System.Drawing.SizeF(1000!, 20!)
        Me.lblCabec.Text = ""
        Me.lblDataHora.LocationFloat = New DevExpress.Utils.PointFloat(0!, 22!)
        Me.lblDataHora.Name = "lblDataHora"
        Me.lblDataHora.SizeF = New System.Drawing.SizeF(1000!, 20!)
        Me.lblDataHora.Text = ""
        Me.lblTotalGeral.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.lblTotalGeral.Name = "lblTotalGeral"
        Me.lblTotalGeral.SizeF = New System.Drawing.SizeF(1000!, 20!)
        Me.lblTotalGeral.Text = ""
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.Name = "Detail"
        Me.Detail.HeightF = 64!
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCabec, Me.lblDataHora})
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.HeightF = 44!
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTotalGeral})
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.HeightF = 22!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.HeightF = 30!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.HeightF = 30!
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.ReportFooter})
        Me.DataMember = "relatorio_faltas"
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 30.0!, 30.0!)
        Me.Landscape = True
        Me.Name = "rptRelatorioFaltasLand"

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblCabec As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDataHora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTotalGeral As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellmarca As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celldescricao As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellcategoria As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellgenero As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellcor_aux As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellt1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellt26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celle1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celle26 As DevExpress.XtraReports.UI.XRTableCell
End Class
