<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptRelatorioFaltasFixa
	Inherits DevExpress.XtraReports.UI.XtraReport

	'XtraReport overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Report Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Report Designer
	'It can be modified using the Report Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
		Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
		Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
		Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell55 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
		Me.XrTableCell57 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
		Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
		Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
		Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
		Me.XrTableCell58 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell59 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell62 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell63 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell64 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell65 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell66 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell67 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell68 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell69 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell70 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell71 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell72 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell73 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell74 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell75 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell76 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell77 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell78 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell79 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell80 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell81 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
		Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
		Me.DsImpressao1 = New LordaNor.dsImpressao()
		Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
		Me.lblCabec = New DevExpress.XtraReports.UI.XRLabel()
		Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
		Me.lblDataHora = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
		CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DsImpressao1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3, Me.XrTable2, Me.XrTable1})
		Me.Detail.Dpi = 254.0!
		Me.Detail.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
		Me.Detail.HeightF = 194.0!
		Me.Detail.Name = "Detail"
		Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
		Me.Detail.StylePriority.UseFont = False
		Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'XrTable3
		'
		Me.XrTable3.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.XrTable3.Dpi = 254.0!
		Me.XrTable3.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
		Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
		Me.XrTable3.Name = "XrTable3"
		Me.XrTable3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
		Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3, Me.XrTableRow4})
		Me.XrTable3.SizeF = New System.Drawing.SizeF(2811.0!, 87.10604!)
		Me.XrTable3.StylePriority.UseBorders = False
		Me.XrTable3.StylePriority.UseFont = False
		Me.XrTable3.StylePriority.UsePadding = False
		Me.XrTable3.StylePriority.UseTextAlignment = False
		Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'XrTableRow3
		'
		Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell53, Me.XrTableCell54, Me.XrTableCell55, Me.XrTableCell56})
		Me.XrTableRow3.Dpi = 254.0!
		Me.XrTableRow3.Name = "XrTableRow3"
		Me.XrTableRow3.Weight = 0.64411263598579523R
		'
		'XrTableCell53
		'
		Me.XrTableCell53.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.marca")})
		Me.XrTableCell53.Dpi = 254.0!
		Me.XrTableCell53.Name = "XrTableCell53"
		Me.XrTableCell53.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 10, 0, 0, 254.0!)
		Me.XrTableCell53.StylePriority.UsePadding = False
		Me.XrTableCell53.Weight = 0.7692296800956855R
		'
		'XrTableCell54
		'
		Me.XrTableCell54.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.descricao")})
		Me.XrTableCell54.Dpi = 254.0!
		Me.XrTableCell54.Name = "XrTableCell54"
		Me.XrTableCell54.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 10, 0, 0, 254.0!)
		Me.XrTableCell54.StylePriority.UsePadding = False
		Me.XrTableCell54.Weight = 1.6939453036194287R
		'
		'XrTableCell55
		'
		Me.XrTableCell55.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.categoria")})
		Me.XrTableCell55.Dpi = 254.0!
		Me.XrTableCell55.Name = "XrTableCell55"
		Me.XrTableCell55.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 10, 0, 0, 254.0!)
		Me.XrTableCell55.StylePriority.UsePadding = False
		Me.XrTableCell55.Weight = 0.7684098398495784R
		'
		'XrTableCell56
		'
		Me.XrTableCell56.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.genero")})
		Me.XrTableCell56.Dpi = 254.0!
		Me.XrTableCell56.Name = "XrTableCell56"
		Me.XrTableCell56.Weight = 0.76841517643530741R
		'
		'XrTableRow4
		'
		Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell57})
		Me.XrTableRow4.Dpi = 254.0!
		Me.XrTableRow4.Name = "XrTableRow4"
		Me.XrTableRow4.Weight = 0.64411263598579523R
		'
		'XrTableCell57
		'
		Me.XrTableCell57.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.XrTableCell57.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.cor_aux")})
		Me.XrTableCell57.Dpi = 254.0!
		Me.XrTableCell57.Name = "XrTableCell57"
		Me.XrTableCell57.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 10, 0, 0, 254.0!)
		Me.XrTableCell57.StylePriority.UseBorders = False
		Me.XrTableCell57.StylePriority.UsePadding = False
		Me.XrTableCell57.Weight = 4.0R
		'
		'XrTable2
		'
		Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
		Me.XrTable2.BorderWidth = 0.3!
		Me.XrTable2.Dpi = 254.0!
		Me.XrTable2.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
		Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 138.0196!)
		Me.XrTable2.Name = "XrTable2"
		Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
		Me.XrTable2.SizeF = New System.Drawing.SizeF(2812.001!, 40.00003!)
		Me.XrTable2.StylePriority.UseBorders = False
		Me.XrTable2.StylePriority.UseBorderWidth = False
		Me.XrTable2.StylePriority.UseFont = False
		Me.XrTable2.StylePriority.UseTextAlignment = False
		Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
		'
		'XrTableRow2
		'
		Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell27, Me.XrTableCell28, Me.XrTableCell29, Me.XrTableCell30, Me.XrTableCell31, Me.XrTableCell32, Me.XrTableCell33, Me.XrTableCell34, Me.XrTableCell35, Me.XrTableCell36, Me.XrTableCell37, Me.XrTableCell38, Me.XrTableCell39, Me.XrTableCell40, Me.XrTableCell41, Me.XrTableCell42, Me.XrTableCell43, Me.XrTableCell44, Me.XrTableCell45, Me.XrTableCell46, Me.XrTableCell47, Me.XrTableCell48, Me.XrTableCell49, Me.XrTableCell50})
		Me.XrTableRow2.Dpi = 254.0!
		Me.XrTableRow2.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.75!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
		Me.XrTableRow2.Name = "XrTableRow2"
		Me.XrTableRow2.StylePriority.UseFont = False
		Me.XrTableRow2.Weight = 0.77777777777777779R
		'
		'XrTableCell27
		'
		Me.XrTableCell27.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e1")})
		Me.XrTableCell27.Dpi = 254.0!
		Me.XrTableCell27.Name = "XrTableCell27"
		Me.XrTableCell27.Weight = 0.11322164447232341R
		'
		'XrTableCell28
		'
		Me.XrTableCell28.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e2")})
		Me.XrTableCell28.Dpi = 254.0!
		Me.XrTableCell28.Name = "XrTableCell28"
		Me.XrTableCell28.Weight = 0.1132216464071021R
		'
		'XrTableCell29
		'
		Me.XrTableCell29.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e3")})
		Me.XrTableCell29.Dpi = 254.0!
		Me.XrTableCell29.Name = "XrTableCell29"
		Me.XrTableCell29.Weight = 0.11322164517926999R
		'
		'XrTableCell30
		'
		Me.XrTableCell30.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e4")})
		Me.XrTableCell30.Dpi = 254.0!
		Me.XrTableCell30.Name = "XrTableCell30"
		Me.XrTableCell30.Weight = 0.11322164299357212R
		'
		'XrTableCell31
		'
		Me.XrTableCell31.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e5")})
		Me.XrTableCell31.Dpi = 254.0!
		Me.XrTableCell31.Name = "XrTableCell31"
		Me.XrTableCell31.Weight = 0.11322164299357214R
		'
		'XrTableCell32
		'
		Me.XrTableCell32.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e6")})
		Me.XrTableCell32.Dpi = 254.0!
		Me.XrTableCell32.Name = "XrTableCell32"
		Me.XrTableCell32.Weight = 0.1132216429935721R
		'
		'XrTableCell33
		'
		Me.XrTableCell33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e7")})
		Me.XrTableCell33.Dpi = 254.0!
		Me.XrTableCell33.Name = "XrTableCell33"
		Me.XrTableCell33.Weight = 0.11322164299357211R
		'
		'XrTableCell34
		'
		Me.XrTableCell34.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e8")})
		Me.XrTableCell34.Dpi = 254.0!
		Me.XrTableCell34.Name = "XrTableCell34"
		Me.XrTableCell34.Weight = 0.1132216429935721R
		'
		'XrTableCell35
		'
		Me.XrTableCell35.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e9")})
		Me.XrTableCell35.Dpi = 254.0!
		Me.XrTableCell35.Name = "XrTableCell35"
		Me.XrTableCell35.Weight = 0.11322164557063583R
		'
		'XrTableCell36
		'
		Me.XrTableCell36.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e10")})
		Me.XrTableCell36.Dpi = 254.0!
		Me.XrTableCell36.Name = "XrTableCell36"
		Me.XrTableCell36.Weight = 0.11322164299357203R
		'
		'XrTableCell37
		'
		Me.XrTableCell37.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e11")})
		Me.XrTableCell37.Dpi = 254.0!
		Me.XrTableCell37.Name = "XrTableCell37"
		Me.XrTableCell37.Weight = 0.11322164299357215R
		'
		'XrTableCell38
		'
		Me.XrTableCell38.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e12")})
		Me.XrTableCell38.Dpi = 254.0!
		Me.XrTableCell38.Name = "XrTableCell38"
		Me.XrTableCell38.Weight = 0.11322164299357203R
		'
		'XrTableCell39
		'
		Me.XrTableCell39.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e13")})
		Me.XrTableCell39.Dpi = 254.0!
		Me.XrTableCell39.Name = "XrTableCell39"
		Me.XrTableCell39.Weight = 0.1132216429935721R
		'
		'XrTableCell40
		'
		Me.XrTableCell40.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e14")})
		Me.XrTableCell40.Dpi = 254.0!
		Me.XrTableCell40.Name = "XrTableCell40"
		Me.XrTableCell40.Weight = 0.11322164299357203R
		'
		'XrTableCell41
		'
		Me.XrTableCell41.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e15")})
		Me.XrTableCell41.Dpi = 254.0!
		Me.XrTableCell41.Name = "XrTableCell41"
		Me.XrTableCell41.Weight = 0.11322164299357214R
		'
		'XrTableCell42
		'
		Me.XrTableCell42.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e16")})
		Me.XrTableCell42.Dpi = 254.0!
		Me.XrTableCell42.Name = "XrTableCell42"
		Me.XrTableCell42.Weight = 0.11322164299357204R
		'
		'XrTableCell43
		'
		Me.XrTableCell43.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e17")})
		Me.XrTableCell43.Dpi = 254.0!
		Me.XrTableCell43.Name = "XrTableCell43"
		Me.XrTableCell43.Weight = 0.11322164299357215R
		'
		'XrTableCell44
		'
		Me.XrTableCell44.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e18")})
		Me.XrTableCell44.Dpi = 254.0!
		Me.XrTableCell44.Name = "XrTableCell44"
		Me.XrTableCell44.Weight = 0.11322164299357203R
		'
		'XrTableCell45
		'
		Me.XrTableCell45.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e19")})
		Me.XrTableCell45.Dpi = 254.0!
		Me.XrTableCell45.Name = "XrTableCell45"
		Me.XrTableCell45.Weight = 0.11322164299357214R
		'
		'XrTableCell46
		'
		Me.XrTableCell46.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e20")})
		Me.XrTableCell46.Dpi = 254.0!
		Me.XrTableCell46.Name = "XrTableCell46"
		Me.XrTableCell46.Weight = 0.11322164299357193R
		'
		'XrTableCell47
		'
		Me.XrTableCell47.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e21")})
		Me.XrTableCell47.Dpi = 254.0!
		Me.XrTableCell47.Name = "XrTableCell47"
		Me.XrTableCell47.Weight = 0.1132216487321524R
		'
		'XrTableCell48
		'
		Me.XrTableCell48.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e22")})
		Me.XrTableCell48.Dpi = 254.0!
		Me.XrTableCell48.Name = "XrTableCell48"
		Me.XrTableCell48.Weight = 0.11322164873215242R
		'
		'XrTableCell49
		'
		Me.XrTableCell49.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e23")})
		Me.XrTableCell49.Dpi = 254.0!
		Me.XrTableCell49.Name = "XrTableCell49"
		Me.XrTableCell49.Weight = 0.11322164873215243R
		'
		'XrTableCell50
		'
		Me.XrTableCell50.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relatorio_faltas.e24")})
		Me.XrTableCell50.Dpi = 254.0!
		Me.XrTableCell50.Name = "XrTableCell50"
		Me.XrTableCell50.Weight = 0.13771535415747391R
		'
		'XrTable1
		'
		Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
		Me.XrTable1.BorderWidth = 0.3!
		Me.XrTable1.Dpi = 254.0!
		Me.XrTable1.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
		Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 98.02002!)
		Me.XrTable1.Name = "XrTable1"
		Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
		Me.XrTable1.SizeF = New System.Drawing.SizeF(2812.0!, 39.99998!)
		Me.XrTable1.StylePriority.UseBorders = False
		Me.XrTable1.StylePriority.UseBorderWidth = False
		Me.XrTable1.StylePriority.UseFont = False
		Me.XrTable1.StylePriority.UseTextAlignment = False
		Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
		'
		'XrTableRow5
		'
		Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell58, Me.XrTableCell59, Me.XrTableCell60, Me.XrTableCell61, Me.XrTableCell62, Me.XrTableCell63, Me.XrTableCell64, Me.XrTableCell65, Me.XrTableCell66, Me.XrTableCell67, Me.XrTableCell68, Me.XrTableCell69, Me.XrTableCell70, Me.XrTableCell71, Me.XrTableCell72, Me.XrTableCell73, Me.XrTableCell74, Me.XrTableCell75, Me.XrTableCell76, Me.XrTableCell77, Me.XrTableCell78, Me.XrTableCell79, Me.XrTableCell80, Me.XrTableCell81})
		Me.XrTableRow5.Dpi = 254.0!
		Me.XrTableRow5.Name = "XrTableRow5"
		Me.XrTableRow5.Weight = 0.875R
		'
		'XrTableCell58
		'
		Me.XrTableCell58.Dpi = 254.0!
		Me.XrTableCell58.Name = "XrTableCell58"
		Me.XrTableCell58.Text = "UN"
		Me.XrTableCell58.Weight = 0.11322164447232341R
		'
		'XrTableCell59
		'
		Me.XrTableCell59.Dpi = 254.0!
		Me.XrTableCell59.Name = "XrTableCell59"
		Me.XrTableCell59.Text = "33"
		Me.XrTableCell59.Weight = 0.1132216464071021R
		'
		'XrTableCell60
		'
		Me.XrTableCell60.Dpi = 254.0!
		Me.XrTableCell60.Name = "XrTableCell60"
		Me.XrTableCell60.Text = "34"
		Me.XrTableCell60.Weight = 0.11322164517926999R
		'
		'XrTableCell61
		'
		Me.XrTableCell61.Dpi = 254.0!
		Me.XrTableCell61.Name = "XrTableCell61"
		Me.XrTableCell61.Text = "35"
		Me.XrTableCell61.Weight = 0.11322164299357212R
		'
		'XrTableCell62
		'
		Me.XrTableCell62.Dpi = 254.0!
		Me.XrTableCell62.Name = "XrTableCell62"
		Me.XrTableCell62.Text = "36"
		Me.XrTableCell62.Weight = 0.11322164299357214R
		'
		'XrTableCell63
		'
		Me.XrTableCell63.Dpi = 254.0!
		Me.XrTableCell63.Name = "XrTableCell63"
		Me.XrTableCell63.Text = "37"
		Me.XrTableCell63.Weight = 0.1132216429935721R
		'
		'XrTableCell64
		'
		Me.XrTableCell64.Dpi = 254.0!
		Me.XrTableCell64.Name = "XrTableCell64"
		Me.XrTableCell64.Text = "38"
		Me.XrTableCell64.Weight = 0.11322164299357211R
		'
		'XrTableCell65
		'
		Me.XrTableCell65.Dpi = 254.0!
		Me.XrTableCell65.Name = "XrTableCell65"
		Me.XrTableCell65.Text = "39"
		Me.XrTableCell65.Weight = 0.1132216429935721R
		'
		'XrTableCell66
		'
		Me.XrTableCell66.Dpi = 254.0!
		Me.XrTableCell66.Name = "XrTableCell66"
		Me.XrTableCell66.Text = "40"
		Me.XrTableCell66.Weight = 0.11322164557063583R
		'
		'XrTableCell67
		'
		Me.XrTableCell67.Dpi = 254.0!
		Me.XrTableCell67.Name = "XrTableCell67"
		Me.XrTableCell67.Text = "41"
		Me.XrTableCell67.Weight = 0.11322164299357203R
		'
		'XrTableCell68
		'
		Me.XrTableCell68.Dpi = 254.0!
		Me.XrTableCell68.Name = "XrTableCell68"
		Me.XrTableCell68.Text = "42"
		Me.XrTableCell68.Weight = 0.11322164299357215R
		'
		'XrTableCell69
		'
		Me.XrTableCell69.Dpi = 254.0!
		Me.XrTableCell69.Name = "XrTableCell69"
		Me.XrTableCell69.Text = "43"
		Me.XrTableCell69.Weight = 0.11322164299357203R
		'
		'XrTableCell70
		'
		Me.XrTableCell70.Dpi = 254.0!
		Me.XrTableCell70.Name = "XrTableCell70"
		Me.XrTableCell70.Text = "44"
		Me.XrTableCell70.Weight = 0.1132216429935721R
		'
		'XrTableCell71
		'
		Me.XrTableCell71.Dpi = 254.0!
		Me.XrTableCell71.Name = "XrTableCell71"
		Me.XrTableCell71.Text = "45"
		Me.XrTableCell71.Weight = 0.11322164299357203R
		'
		'XrTableCell72
		'
		Me.XrTableCell72.Dpi = 254.0!
		Me.XrTableCell72.Name = "XrTableCell72"
		Me.XrTableCell72.Text = "46"
		Me.XrTableCell72.Weight = 0.11322164299357214R
		'
		'XrTableCell73
		'
		Me.XrTableCell73.Dpi = 254.0!
		Me.XrTableCell73.Name = "XrTableCell73"
		Me.XrTableCell73.Text = "47"
		Me.XrTableCell73.Weight = 0.11322164299357204R
		'
		'XrTableCell74
		'
		Me.XrTableCell74.Dpi = 254.0!
		Me.XrTableCell74.Name = "XrTableCell74"
		Me.XrTableCell74.Text = "48"
		Me.XrTableCell74.Weight = 0.11322164299357215R
		'
		'XrTableCell75
		'
		Me.XrTableCell75.Dpi = 254.0!
		Me.XrTableCell75.Name = "XrTableCell75"
		Me.XrTableCell75.Text = "49"
		Me.XrTableCell75.Weight = 0.11322164299357203R
		'
		'XrTableCell76
		'
		Me.XrTableCell76.Dpi = 254.0!
		Me.XrTableCell76.Name = "XrTableCell76"
		Me.XrTableCell76.Text = "50"
		Me.XrTableCell76.Weight = 0.11322164299357214R
		'
		'XrTableCell77
		'
		Me.XrTableCell77.Dpi = 254.0!
		Me.XrTableCell77.Name = "XrTableCell77"
		Me.XrTableCell77.Text = "51"
		Me.XrTableCell77.Weight = 0.11322164299357193R
		'
		'XrTableCell78
		'
		Me.XrTableCell78.Dpi = 254.0!
		Me.XrTableCell78.Name = "XrTableCell78"
		Me.XrTableCell78.Text = "52"
		Me.XrTableCell78.Weight = 0.1132216487321524R
		'
		'XrTableCell79
		'
		Me.XrTableCell79.Dpi = 254.0!
		Me.XrTableCell79.Name = "XrTableCell79"
		Me.XrTableCell79.Text = "53"
		Me.XrTableCell79.Weight = 0.11322164873215242R
		'
		'XrTableCell80
		'
		Me.XrTableCell80.Dpi = 254.0!
		Me.XrTableCell80.Name = "XrTableCell80"
		Me.XrTableCell80.Text = "54"
		Me.XrTableCell80.Weight = 0.11322164873215243R
		'
		'XrTableCell81
		'
		Me.XrTableCell81.Dpi = 254.0!
		Me.XrTableCell81.Name = "XrTableCell81"
		Me.XrTableCell81.Text = "TOT"
		Me.XrTableCell81.Weight = 0.13771486318580123R
		'
		'TopMargin
		'
		Me.TopMargin.Dpi = 254.0!
		Me.TopMargin.HeightF = 100.0!
		Me.TopMargin.Name = "TopMargin"
		Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
		Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'BottomMargin
		'
		Me.BottomMargin.Dpi = 254.0!
		Me.BottomMargin.HeightF = 85.0!
		Me.BottomMargin.Name = "BottomMargin"
		Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
		Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'DsImpressao1
		'
		Me.DsImpressao1.DataSetName = "dsImpressao"
		Me.DsImpressao1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'XrLine1
		'
		Me.XrLine1.Dpi = 254.0!
		Me.XrLine1.LineWidth = 3.0!
		Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 59.10572!)
		Me.XrLine1.Name = "XrLine1"
		Me.XrLine1.SizeF = New System.Drawing.SizeF(2812.0!, 5.000011!)
		'
		'lblCabec
		'
		Me.lblCabec.Dpi = 254.0!
		Me.lblCabec.Font = New DevExpress.Drawing.DXFont("Tahoma", 12.0!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
		Me.lblCabec.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
		Me.lblCabec.Name = "lblCabec"
		Me.lblCabec.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
		Me.lblCabec.SizeF = New System.Drawing.SizeF(1919.321!, 59.10572!)
		Me.lblCabec.StylePriority.UseFont = False
		Me.lblCabec.Text = "Relatório Geral de Estoque"
		'
		'PageHeader
		'
		Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDataHora, Me.XrPageInfo1, Me.XrLine1, Me.lblCabec})
		Me.PageHeader.Dpi = 254.0!
		Me.PageHeader.HeightF = 64.10573!
		Me.PageHeader.Name = "PageHeader"
		'
		'lblDataHora
		'
		Me.lblDataHora.Dpi = 254.0!
		Me.lblDataHora.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Italic, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
		Me.lblDataHora.LocationFloat = New DevExpress.Utils.PointFloat(1919.321!, 2.226003!)
		Me.lblDataHora.Name = "lblDataHora"
		Me.lblDataHora.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
		Me.lblDataHora.SizeF = New System.Drawing.SizeF(608.1416!, 56.87971!)
		Me.lblDataHora.StylePriority.UseFont = False
		Me.lblDataHora.StylePriority.UseTextAlignment = False
		Me.lblDataHora.Text = "05.11.2008 – 16:33 – Página:"
		Me.lblDataHora.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
		'
		'XrPageInfo1
		'
		Me.XrPageInfo1.Dpi = 254.0!
		Me.XrPageInfo1.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Italic, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
		Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(2527.463!, 2.225991!)
		Me.XrPageInfo1.Name = "XrPageInfo1"
		Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
		Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(284.5374!, 56.87971!)
		Me.XrPageInfo1.StylePriority.UseFont = False
		Me.XrPageInfo1.StylePriority.UseTextAlignment = False
		Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
		'
		'rptRelatorioFaltasFixa
		'
		Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader})
		Me.DataMember = "relatorio_faltas"
		Me.DataSource = Me.DsImpressao1
		Me.Dpi = 254.0!
		Me.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
		Me.Landscape = True
		Me.Margins = New DevExpress.Drawing.DXMargins(78.0!, 80.0!, 100.0!, 85.0!)
		Me.PageHeight = 2100
		Me.PageWidth = 2970
		Me.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
		Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
		Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
		Me.SnapGridSize = 25.0!
		Me.Version = "16.1"
		CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DsImpressao1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
	Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents DsImpressao1 As dsImpressao
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell40 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell43 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell44 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell45 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell46 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell47 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell48 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell49 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell50 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell53 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell54 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell55 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell56 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell57 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblCabec As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblDataHora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
	Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell58 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell59 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell60 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell61 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell62 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell63 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell64 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell65 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell66 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell67 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell68 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell69 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell70 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell71 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell72 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell73 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell74 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell75 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell76 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell77 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell78 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell79 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell80 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell81 As DevExpress.XtraReports.UI.XRTableCell
End Class
