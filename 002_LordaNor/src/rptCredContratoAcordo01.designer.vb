<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Class rptCredContratoAcordo01
    Inherits DevExpress.XtraReports.UI.XtraReport

    'A XtraReport substitui o método Dispose para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Criador de Relatório
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Criador de Relatório
    'Pode ser criado usando o Criador de Relatório.  
    'Não o crie usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptCredContratoAcordo01))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblSaldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJuros = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTAC = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblCliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblCPF = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTextoQuitacao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblContratosAnteriores = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSaldoParcial = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTextoJurosMulta = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblDataCompra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVence1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEntrada = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblParcelas = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValorParcelas = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTextoVence = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLoja11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLoja5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNumero = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLoja4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblLoja3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLoja2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLoja1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLine9 = New DevExpress.XtraReports.UI.XRLine()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblClienteTop = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.DsCrediarioImp1 = New LordaNor.dsCrediarioImp()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCrediarioImp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 61.75849!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 254.0!
        Me.XrTable2.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.75!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(881.9113!, 61.75849!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6})
        Me.XrTableRow2.Dpi = 254.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.descrparcela")})
        Me.XrTableCell4.Dpi = 254.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Weight = 0.76036578353902849R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.vencimento", "{0:dd/MM/yyyy}")})
        Me.XrTableCell5.Dpi = 254.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Weight = 1.1455355559738765R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.valor", "{0:n2}")})
        Me.XrTableCell6.Dpi = 254.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Weight = 1.0429333258764661R
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 70.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 100.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSaldo, Me.lblJuros, Me.XrLabel17, Me.lblTAC, Me.XrLabel19, Me.XrLabel15, Me.XrPanel1, Me.XrLabel12, Me.XrLabel10, Me.lblSaldoParcial, Me.txtTextoJurosMulta, Me.XrLine6, Me.lblDataCompra, Me.lblVence1, Me.lblEntrada, Me.lblParcelas, Me.lblValorParcelas, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.lblTextoVence, Me.XrLabel4, Me.XrLine7, Me.XrLabel2, Me.lblLoja11})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 1113.119!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblSaldo
        '
        Me.lblSaldo.Dpi = 254.0!
        Me.lblSaldo.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblSaldo.LocationFloat = New DevExpress.Utils.PointFloat(438.1318!, 712.2363!)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblSaldo.SizeF = New System.Drawing.SizeF(443.7796!, 60.0!)
        Me.lblSaldo.StylePriority.UseFont = False
        Me.lblSaldo.StylePriority.UseTextAlignment = False
        Me.lblSaldo.Text = "lblSaldo"
        Me.lblSaldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblJuros
        '
        Me.lblJuros.Dpi = 254.0!
        Me.lblJuros.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblJuros.LocationFloat = New DevExpress.Utils.PointFloat(438.1318!, 592.2361!)
        Me.lblJuros.Name = "lblJuros"
        Me.lblJuros.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblJuros.SizeF = New System.Drawing.SizeF(443.7796!, 60.0!)
        Me.lblJuros.StylePriority.UseFont = False
        Me.lblJuros.StylePriority.UseTextAlignment = False
        Me.lblJuros.Text = "lblJuros"
        Me.lblJuros.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel17
        '
        Me.XrLabel17.Dpi = 254.0!
        Me.XrLabel17.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(0.1318557!, 652.2363!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(438.1317!, 60.0!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "Valor da TAC:"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTAC
        '
        Me.lblTAC.Dpi = 254.0!
        Me.lblTAC.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblTAC.LocationFloat = New DevExpress.Utils.PointFloat(438.1318!, 652.2363!)
        Me.lblTAC.Name = "lblTAC"
        Me.lblTAC.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTAC.SizeF = New System.Drawing.SizeF(445.7796!, 60.0!)
        Me.lblTAC.StylePriority.UseFont = False
        Me.lblTAC.StylePriority.UseTextAlignment = False
        Me.lblTAC.Text = "lblTAC"
        Me.lblTAC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel19
        '
        Me.XrLabel19.Dpi = 254.0!
        Me.XrLabel19.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(0.1318557!, 712.2363!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(438.1317!, 60.0!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "Total do Contrato:"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel15
        '
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(0.1318557!, 592.2361!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(438.1317!, 60.0!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Valor dos Juros:"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPanel1
        '
        Me.XrPanel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCliente, Me.XrLine5, Me.lblCPF, Me.lblTextoQuitacao, Me.lblContratosAnteriores})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(894.4503!, 474.2614!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(1052.733!, 600.6168!)
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'lblCliente
        '
        Me.lblCliente.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCliente.Dpi = 254.0!
        Me.lblCliente.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblCliente.LocationFloat = New DevExpress.Utils.PointFloat(13.00819!, 497.9746!)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCliente.SizeF = New System.Drawing.SizeF(1026.762!, 40.00015!)
        Me.lblCliente.StylePriority.UseBorders = False
        Me.lblCliente.StylePriority.UseFont = False
        Me.lblCliente.StylePriority.UseTextAlignment = False
        Me.lblCliente.Text = "lblCliente"
        Me.lblCliente.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine5
        '
        Me.XrLine5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLine5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLine5.Dpi = 254.0!
        Me.XrLine5.LineWidth = 5
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(13.00819!, 477.9745!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(1026.762!, 15.00003!)
        Me.XrLine5.StylePriority.UseBorderDashStyle = False
        Me.XrLine5.StylePriority.UseBorders = False
        '
        'lblCPF
        '
        Me.lblCPF.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCPF.Dpi = 254.0!
        Me.lblCPF.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblCPF.LocationFloat = New DevExpress.Utils.PointFloat(13.00819!, 537.9742!)
        Me.lblCPF.Name = "lblCPF"
        Me.lblCPF.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCPF.SizeF = New System.Drawing.SizeF(1026.762!, 40.0!)
        Me.lblCPF.StylePriority.UseBorders = False
        Me.lblCPF.StylePriority.UseFont = False
        Me.lblCPF.StylePriority.UseTextAlignment = False
        Me.lblCPF.Text = "lblCPF"
        Me.lblCPF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblTextoQuitacao
        '
        Me.lblTextoQuitacao.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTextoQuitacao.Dpi = 254.0!
        Me.lblTextoQuitacao.Font = New DevExpress.Drawing.DXFont("Tahoma", 12.0!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblTextoQuitacao.LocationFloat = New DevExpress.Utils.PointFloat(13.00819!, 10.86856!)
        Me.lblTextoQuitacao.Name = "lblTextoQuitacao"
        Me.lblTextoQuitacao.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTextoQuitacao.SizeF = New System.Drawing.SizeF(1026.673!, 128.6071!)
        Me.lblTextoQuitacao.StylePriority.UseBorders = False
        Me.lblTextoQuitacao.StylePriority.UseFont = False
        Me.lblTextoQuitacao.StylePriority.UseTextAlignment = False
        Me.lblTextoQuitacao.Text = "Este Contrato de Acordo, após integralmente quitado, dá quitação ao(s) seguinte(s" &
    ") contrato(s) do cliente:"
        Me.lblTextoQuitacao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblContratosAnteriores
        '
        Me.lblContratosAnteriores.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblContratosAnteriores.Dpi = 254.0!
        Me.lblContratosAnteriores.Font = New DevExpress.Drawing.DXFont("Tahoma", 12.0!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblContratosAnteriores.LocationFloat = New DevExpress.Utils.PointFloat(12.91907!, 139.4755!)
        Me.lblContratosAnteriores.Name = "lblContratosAnteriores"
        Me.lblContratosAnteriores.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblContratosAnteriores.SizeF = New System.Drawing.SizeF(1026.851!, 218.499!)
        Me.lblContratosAnteriores.StylePriority.UseBorders = False
        Me.lblContratosAnteriores.StylePriority.UseFont = False
        Me.lblContratosAnteriores.StylePriority.UseTextAlignment = False
        Me.lblContratosAnteriores.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel12
        '
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, DevExpress.Drawing.DXFontStyle.Italic, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(1.131795!, 1023.905!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(881.9113!, 50.97327!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "PARCELAS VENCIDAS BLOQUEIAM AUTOMATICAMENTE NOVAS COMPRAS."
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(0.1318557!, 534.2615!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(438.1317!, 60.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "Valor Financiado:"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSaldoParcial
        '
        Me.lblSaldoParcial.Dpi = 254.0!
        Me.lblSaldoParcial.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblSaldoParcial.LocationFloat = New DevExpress.Utils.PointFloat(438.1318!, 534.2615!)
        Me.lblSaldoParcial.Name = "lblSaldoParcial"
        Me.lblSaldoParcial.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblSaldoParcial.SizeF = New System.Drawing.SizeF(443.7796!, 60.0!)
        Me.lblSaldoParcial.StylePriority.UseFont = False
        Me.lblSaldoParcial.StylePriority.UseTextAlignment = False
        Me.lblSaldoParcial.Text = "lblSaldoParcial"
        Me.lblSaldoParcial.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtTextoJurosMulta
        '
        Me.txtTextoJurosMulta.Dpi = 254.0!
        Me.txtTextoJurosMulta.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.txtTextoJurosMulta.LocationFloat = New DevExpress.Utils.PointFloat(8.074442E-05!, 346.2583!)
        Me.txtTextoJurosMulta.Name = "txtTextoJurosMulta"
        Me.txtTextoJurosMulta.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.txtTextoJurosMulta.SizeF = New System.Drawing.SizeF(1958.458!, 107.025!)
        Me.txtTextoJurosMulta.StylePriority.UseFont = False
        Me.txtTextoJurosMulta.StylePriority.UseTextAlignment = False
        Me.txtTextoJurosMulta.Text = "Em caso de atraso, incidirá Juros e Multa, até a data do efetivo pagamento, além " &
    "de despesas de cobrança e honorários advocatícios."
        Me.txtTextoJurosMulta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLine6
        '
        Me.XrLine6.Dpi = 254.0!
        Me.XrLine6.LineWidth = 5
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(1.673832!, 1088.021!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(1957.458!, 15.00012!)
        '
        'lblDataCompra
        '
        Me.lblDataCompra.Dpi = 254.0!
        Me.lblDataCompra.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblDataCompra.LocationFloat = New DevExpress.Utils.PointFloat(438.2636!, 952.2366!)
        Me.lblDataCompra.Name = "lblDataCompra"
        Me.lblDataCompra.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDataCompra.SizeF = New System.Drawing.SizeF(443.7796!, 60.0!)
        Me.lblDataCompra.StylePriority.UseFont = False
        Me.lblDataCompra.StylePriority.UseTextAlignment = False
        Me.lblDataCompra.Text = "lblDataCompra"
        Me.lblDataCompra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblVence1
        '
        Me.lblVence1.Dpi = 254.0!
        Me.lblVence1.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblVence1.LocationFloat = New DevExpress.Utils.PointFloat(438.2636!, 892.2356!)
        Me.lblVence1.Name = "lblVence1"
        Me.lblVence1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblVence1.SizeF = New System.Drawing.SizeF(443.7796!, 60.0!)
        Me.lblVence1.StylePriority.UseFont = False
        Me.lblVence1.StylePriority.UseTextAlignment = False
        Me.lblVence1.Text = "lblVence1"
        Me.lblVence1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblEntrada
        '
        Me.lblEntrada.Dpi = 254.0!
        Me.lblEntrada.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblEntrada.LocationFloat = New DevExpress.Utils.PointFloat(438.1318!, 474.2614!)
        Me.lblEntrada.Name = "lblEntrada"
        Me.lblEntrada.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblEntrada.SizeF = New System.Drawing.SizeF(443.7796!, 60.0!)
        Me.lblEntrada.StylePriority.UseFont = False
        Me.lblEntrada.StylePriority.UseTextAlignment = False
        Me.lblEntrada.Text = "lblEntrada"
        Me.lblEntrada.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblParcelas
        '
        Me.lblParcelas.Dpi = 254.0!
        Me.lblParcelas.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblParcelas.LocationFloat = New DevExpress.Utils.PointFloat(438.2636!, 772.2357!)
        Me.lblParcelas.Name = "lblParcelas"
        Me.lblParcelas.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblParcelas.SizeF = New System.Drawing.SizeF(443.7796!, 60.0!)
        Me.lblParcelas.StylePriority.UseFont = False
        Me.lblParcelas.StylePriority.UseTextAlignment = False
        Me.lblParcelas.Text = "lblParcelas"
        Me.lblParcelas.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblValorParcelas
        '
        Me.lblValorParcelas.Dpi = 254.0!
        Me.lblValorParcelas.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblValorParcelas.LocationFloat = New DevExpress.Utils.PointFloat(438.2636!, 832.2357!)
        Me.lblValorParcelas.Name = "lblValorParcelas"
        Me.lblValorParcelas.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblValorParcelas.SizeF = New System.Drawing.SizeF(443.7796!, 60.0!)
        Me.lblValorParcelas.StylePriority.UseFont = False
        Me.lblValorParcelas.StylePriority.UseTextAlignment = False
        Me.lblValorParcelas.Text = "lblValorParcelas"
        Me.lblValorParcelas.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(1.131956!, 832.2367!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(437.1316!, 60.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Valor das Parcelas:"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(1.131956!, 772.2368!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(437.1316!, 59.99976!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Qtd. de Parcelas:"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0.1318557!, 474.2614!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(437.1317!, 60.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Valor da Entrada:"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTextoVence
        '
        Me.lblTextoVence.Dpi = 254.0!
        Me.lblTextoVence.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblTextoVence.LocationFloat = New DevExpress.Utils.PointFloat(0.1319364!, 892.2366!)
        Me.lblTextoVence.Name = "lblTextoVence"
        Me.lblTextoVence.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTextoVence.SizeF = New System.Drawing.SizeF(438.1317!, 60.0!)
        Me.lblTextoVence.StylePriority.UseFont = False
        Me.lblTextoVence.StylePriority.UseTextAlignment = False
        Me.lblTextoVence.Text = "Vencimento 1ª Parcela:"
        Me.lblTextoVence.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(1.131956!, 952.2366!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(437.1317!, 60.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Data do Acordo:"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine7
        '
        Me.XrLine7.Dpi = 254.0!
        Me.XrLine7.LineWidth = 5
        Me.XrLine7.LocationFloat = New DevExpress.Utils.PointFloat(8.074442E-05!, 453.2833!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(1958.458!, 15.0!)
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(1.0001!, 82.80042!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(1958.0!, 249.957!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = resources.GetString("XrLabel2.Text")
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'lblLoja11
        '
        Me.lblLoja11.Dpi = 254.0!
        Me.lblLoja11.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblLoja11.LocationFloat = New DevExpress.Utils.PointFloat(8.074442E-05!, 8.67728!)
        Me.lblLoja11.Name = "lblLoja11"
        Me.lblLoja11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLoja11.SizeF = New System.Drawing.SizeF(1958.458!, 58.70503!)
        Me.lblLoja11.StylePriority.UseFont = False
        Me.lblLoja11.StylePriority.UseTextAlignment = False
        Me.lblLoja11.Text = "Loja:"
        Me.lblLoja11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblLoja5
        '
        Me.lblLoja5.Dpi = 254.0!
        Me.lblLoja5.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblLoja5.LocationFloat = New DevExpress.Utils.PointFloat(612.4849!, 356.2917!)
        Me.lblLoja5.Name = "lblLoja5"
        Me.lblLoja5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLoja5.SizeF = New System.Drawing.SizeF(1345.973!, 55.0!)
        Me.lblLoja5.StylePriority.UseFont = False
        Me.lblLoja5.StylePriority.UseTextAlignment = False
        Me.lblLoja5.Text = "Loja:"
        Me.lblLoja5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblNumero
        '
        Me.lblNumero.Dpi = 254.0!
        Me.lblNumero.Font = New DevExpress.Drawing.DXFont("Tahoma", 18.0!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblNumero.LocationFloat = New DevExpress.Utils.PointFloat(931.333!, 0.0!)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblNumero.SizeF = New System.Drawing.SizeF(1027.125!, 101.6!)
        Me.lblNumero.StylePriority.UseFont = False
        Me.lblNumero.StylePriority.UseTextAlignment = False
        Me.lblNumero.Text = "lblNumero"
        Me.lblNumero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblLoja4
        '
        Me.lblLoja4.Dpi = 254.0!
        Me.lblLoja4.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblLoja4.LocationFloat = New DevExpress.Utils.PointFloat(612.4855!, 301.2917!)
        Me.lblLoja4.Name = "lblLoja4"
        Me.lblLoja4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLoja4.SizeF = New System.Drawing.SizeF(1345.973!, 55.0!)
        Me.lblLoja4.StylePriority.UseFont = False
        Me.lblLoja4.StylePriority.UseTextAlignment = False
        Me.lblLoja4.Text = "Loja:"
        Me.lblLoja4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 254.0!
        Me.XrLine2.LineWidth = 3
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(8.074442E-05!, 101.6!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1958.458!, 5.0!)
        '
        'lblLoja3
        '
        Me.lblLoja3.Dpi = 254.0!
        Me.lblLoja3.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblLoja3.LocationFloat = New DevExpress.Utils.PointFloat(612.4852!, 246.2917!)
        Me.lblLoja3.Name = "lblLoja3"
        Me.lblLoja3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLoja3.SizeF = New System.Drawing.SizeF(1345.973!, 55.0!)
        Me.lblLoja3.StylePriority.UseFont = False
        Me.lblLoja3.StylePriority.UseTextAlignment = False
        Me.lblLoja3.Text = "Loja:"
        Me.lblLoja3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblLoja2
        '
        Me.lblLoja2.Dpi = 254.0!
        Me.lblLoja2.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblLoja2.LocationFloat = New DevExpress.Utils.PointFloat(612.4852!, 191.2917!)
        Me.lblLoja2.Name = "lblLoja2"
        Me.lblLoja2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLoja2.SizeF = New System.Drawing.SizeF(1345.973!, 54.99998!)
        Me.lblLoja2.StylePriority.UseFont = False
        Me.lblLoja2.StylePriority.UseTextAlignment = False
        Me.lblLoja2.Text = "Loja:"
        Me.lblLoja2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblLoja1
        '
        Me.lblLoja1.Dpi = 254.0!
        Me.lblLoja1.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblLoja1.LocationFloat = New DevExpress.Utils.PointFloat(612.4852!, 136.2917!)
        Me.lblLoja1.Name = "lblLoja1"
        Me.lblLoja1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLoja1.SizeF = New System.Drawing.SizeF(1345.973!, 55.0!)
        Me.lblLoja1.StylePriority.UseFont = False
        Me.lblLoja1.StylePriority.UseTextAlignment = False
        Me.lblLoja1.Text = "Loja:"
        Me.lblLoja1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LineWidth = 3
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 420.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1959.0!, 5.0!)
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.Dpi = 254.0!
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 126.2915!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(570.0!, 285.0!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Tahoma", 18.0!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(910.0!, 101.6!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "CONTRATO DE ACORDO"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5, Me.XrLine8, Me.XrTable1})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.HeightF = 117.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.75!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 15.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(881.9113!, 47.55591!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Vencimento das Parcelas"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine8
        '
        Me.XrLine8.Dpi = 254.0!
        Me.XrLine8.LineWidth = 5
        Me.XrLine8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 5.0!)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.SizeF = New System.Drawing.SizeF(882.9113!, 15.0!)
        '
        'XrTable1
        '
        Me.XrTable1.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 254.0!
        Me.XrTable1.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.75!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 63.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(882.9113!, 53.47372!)
        Me.XrTable1.StylePriority.UseBackColor = False
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3})
        Me.XrTableRow1.Dpi = 254.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.CanGrow = False
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "Parcela"
        Me.XrTableCell1.Weight = 0.75950546327171806R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.CanGrow = False
        Me.XrTableCell2.Dpi = 254.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "Vencimento"
        Me.XrTableCell2.Weight = 1.1442393657502197R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.CanGrow = False
        Me.XrTableCell3.Dpi = 254.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Valor"
        Me.XrTableCell3.Weight = 1.0450931351689126R
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine9})
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.HeightF = 35.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrLine9
        '
        Me.XrLine9.Dpi = 254.0!
        Me.XrLine9.LineWidth = 5
        Me.XrLine9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 5.0!)
        Me.XrLine9.Name = "XrLine9"
        Me.XrLine9.SizeF = New System.Drawing.SizeF(881.9113!, 15.00001!)
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblClienteTop, Me.XrLine3, Me.XrLabel1, Me.XrPictureBox1, Me.XrLine1, Me.lblLoja1, Me.lblLoja2, Me.lblLoja3, Me.XrLine2, Me.lblLoja4, Me.lblNumero, Me.lblLoja5})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 495.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblClienteTop
        '
        Me.lblClienteTop.Dpi = 254.0!
        Me.lblClienteTop.Font = New DevExpress.Drawing.DXFont("Tahoma", 12.0!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblClienteTop.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 430.0!)
        Me.lblClienteTop.Name = "lblClienteTop"
        Me.lblClienteTop.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblClienteTop.SizeF = New System.Drawing.SizeF(1958.458!, 58.70503!)
        Me.lblClienteTop.StylePriority.UseFont = False
        Me.lblClienteTop.StylePriority.UseTextAlignment = False
        Me.lblClienteTop.Text = "Cliente:"
        Me.lblClienteTop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine3
        '
        Me.XrLine3.Dpi = 254.0!
        Me.XrLine3.LineWidth = 3
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 490.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1959.0!, 5.0!)
        '
        'DsCrediarioImp1
        '
        Me.DsCrediarioImp1.DataSetName = "dsCrediarioImp"
        Me.DsCrediarioImp1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptCredContratoAcordo01
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.GroupHeader1, Me.GroupFooter1, Me.ReportHeader})
        Me.DataMember = "carne01"
        Me.DataSource = Me.DsCrediarioImp1
        Me.Dpi = 254.0!
        Me.Margins = New DevExpress.Drawing.DXMargins(99.0!, 99.0!, 70.0!, 100.0!)
        Me.PageHeight = 2794
        Me.PageWidth = 2159
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 25.0!
        Me.Version = "16.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCrediarioImp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblLoja3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLoja2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLoja1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLoja4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblNumero As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLoja5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblCPF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSaldoParcial As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTextoJurosMulta As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblDataCompra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVence1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEntrada As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblParcelas As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValorParcelas As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTextoVence As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLoja11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine8 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLine9 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents DsCrediarioImp1 As LordaNor.dsCrediarioImp
    Friend WithEvents lblContratosAnteriores As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTextoQuitacao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSaldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJuros As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTAC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblClienteTop As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
End Class
