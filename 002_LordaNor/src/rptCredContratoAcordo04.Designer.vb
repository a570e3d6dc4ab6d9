<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptCredContratoAcordo04
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport substitui o Dispose para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido pelo Criador de Relatório
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Criador de Relatório
    'Pode ser modificado usando o Criador de Relatório.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptCredContratoAcordo04))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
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
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblCliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblContrato = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.lblLoja4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLoja2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLoja3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLoja1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLoja5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.txtTextoJurosMulta = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSaldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTextoQuitacao = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCPF = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblLoja11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblContratosAnteriores = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine()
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
        Me.Detail.HeightF = 44.62723!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 254.0!
        Me.XrTable2.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0008007711!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(681.9999!, 44.6272!)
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
        Me.XrTableCell4.Weight = 0.68232205681323181R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.vencimento", "{0:dd/MM/yyyy}")})
        Me.XrTableCell5.Dpi = 254.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Weight = 1.0910621470938665R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.valor", "{0:n2}")})
        Me.XrTableCell6.Dpi = 254.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Weight = 1.1754504614822727R
        '
        'XrLine4
        '
        Me.XrLine4.Dpi = 254.0!
        Me.XrLine4.LineWidth = 5.0!
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(2.001251!, 1916.753!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(680.0!, 15.0!)
        '
        'lblDataCompra
        '
        Me.lblDataCompra.Dpi = 254.0!
        Me.lblDataCompra.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblDataCompra.LocationFloat = New DevExpress.Utils.PointFloat(323.5905!, 1866.186!)
        Me.lblDataCompra.Name = "lblDataCompra"
        Me.lblDataCompra.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDataCompra.SizeF = New System.Drawing.SizeF(356.4107!, 45.0!)
        Me.lblDataCompra.StylePriority.UseFont = False
        Me.lblDataCompra.StylePriority.UseTextAlignment = False
        Me.lblDataCompra.Text = "lblDataCompra"
        Me.lblDataCompra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblVence1
        '
        Me.lblVence1.Dpi = 254.0!
        Me.lblVence1.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblVence1.LocationFloat = New DevExpress.Utils.PointFloat(323.5905!, 1821.186!)
        Me.lblVence1.Name = "lblVence1"
        Me.lblVence1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblVence1.SizeF = New System.Drawing.SizeF(356.4107!, 45.0!)
        Me.lblVence1.StylePriority.UseFont = False
        Me.lblVence1.StylePriority.UseTextAlignment = False
        Me.lblVence1.Text = "lblVence1"
        Me.lblVence1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblEntrada
        '
        Me.lblEntrada.Dpi = 254.0!
        Me.lblEntrada.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblEntrada.LocationFloat = New DevExpress.Utils.PointFloat(323.5905!, 1641.186!)
        Me.lblEntrada.Name = "lblEntrada"
        Me.lblEntrada.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblEntrada.SizeF = New System.Drawing.SizeF(356.4107!, 45.0!)
        Me.lblEntrada.StylePriority.UseFont = False
        Me.lblEntrada.StylePriority.UseTextAlignment = False
        Me.lblEntrada.Text = "lblEntrada"
        Me.lblEntrada.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblParcelas
        '
        Me.lblParcelas.Dpi = 254.0!
        Me.lblParcelas.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblParcelas.LocationFloat = New DevExpress.Utils.PointFloat(323.5905!, 1731.186!)
        Me.lblParcelas.Name = "lblParcelas"
        Me.lblParcelas.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblParcelas.SizeF = New System.Drawing.SizeF(356.4107!, 45.0!)
        Me.lblParcelas.StylePriority.UseFont = False
        Me.lblParcelas.StylePriority.UseTextAlignment = False
        Me.lblParcelas.Text = "lblParcelas"
        Me.lblParcelas.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblValorParcelas
        '
        Me.lblValorParcelas.Dpi = 254.0!
        Me.lblValorParcelas.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblValorParcelas.LocationFloat = New DevExpress.Utils.PointFloat(323.5905!, 1776.186!)
        Me.lblValorParcelas.Name = "lblValorParcelas"
        Me.lblValorParcelas.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblValorParcelas.SizeF = New System.Drawing.SizeF(356.4107!, 44.99976!)
        Me.lblValorParcelas.StylePriority.UseFont = False
        Me.lblValorParcelas.StylePriority.UseTextAlignment = False
        Me.lblValorParcelas.Text = "lblValorParcelas"
        Me.lblValorParcelas.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(2.001251!, 1776.186!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(322.5893!, 45.00012!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Valor das Parcelas:"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(2.001251!, 1731.186!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(322.5893!, 45.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Qtd. de Parcelas:"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(2.001251!, 1641.186!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(322.5893!, 45.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Valor da Entrada:"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTextoVence
        '
        Me.lblTextoVence.Dpi = 254.0!
        Me.lblTextoVence.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblTextoVence.LocationFloat = New DevExpress.Utils.PointFloat(2.001251!, 1821.186!)
        Me.lblTextoVence.Name = "lblTextoVence"
        Me.lblTextoVence.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTextoVence.SizeF = New System.Drawing.SizeF(322.5897!, 44.99988!)
        Me.lblTextoVence.StylePriority.UseFont = False
        Me.lblTextoVence.StylePriority.UseTextAlignment = False
        Me.lblTextoVence.Text = "Vencimento 1ª Parc.:"
        Me.lblTextoVence.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(2.001574!, 1866.186!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(321.5889!, 44.99988!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Data da Compra:"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine3
        '
        Me.XrLine3.Dpi = 254.0!
        Me.XrLine3.LineWidth = 5.0!
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(2.001251!, 1615.322!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(680.0!, 15.0!)
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 254.0!
        Me.XrLine2.LineWidth = 5.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 552.9756!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(680.0!, 15.0!)
        '
        'lblCliente
        '
        Me.lblCliente.Dpi = 254.0!
        Me.lblCliente.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblCliente.LocationFloat = New DevExpress.Utils.PointFloat(2.001251!, 2465.313!)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCliente.SizeF = New System.Drawing.SizeF(681.0!, 40.0!)
        Me.lblCliente.StylePriority.UseFont = False
        Me.lblCliente.StylePriority.UseTextAlignment = False
        Me.lblCliente.Text = "lblCliente"
        Me.lblCliente.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblContrato
        '
        Me.lblContrato.Dpi = 254.0!
        Me.lblContrato.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.75!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblContrato.LocationFloat = New DevExpress.Utils.PointFloat(378.6688!, 488.7331!)
        Me.lblContrato.Name = "lblContrato"
        Me.lblContrato.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblContrato.SizeF = New System.Drawing.SizeF(303.3313!, 58.41995!)
        Me.lblContrato.StylePriority.UseFont = False
        Me.lblContrato.StylePriority.UseTextAlignment = False
        Me.lblContrato.Text = "lblContrato"
        Me.lblContrato.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 488.7331!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(378.6688!, 58.41995!)
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Contrato de Acordo Nº:"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(1.000746!, 636.2535!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(680.9999!, 784.225!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = resources.GetString("XrLabel1.Text")
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 11.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 60.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblLoja4
        '
        Me.lblLoja4.Dpi = 254.0!
        Me.lblLoja4.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblLoja4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 360.3691!)
        Me.lblLoja4.Name = "lblLoja4"
        Me.lblLoja4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLoja4.SizeF = New System.Drawing.SizeF(680.0!, 45.0!)
        Me.lblLoja4.StylePriority.UseFont = False
        Me.lblLoja4.StylePriority.UseTextAlignment = False
        Me.lblLoja4.Text = "Loja:"
        Me.lblLoja4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblLoja2
        '
        Me.lblLoja2.Dpi = 254.0!
        Me.lblLoja2.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblLoja2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 270.3691!)
        Me.lblLoja2.Name = "lblLoja2"
        Me.lblLoja2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLoja2.SizeF = New System.Drawing.SizeF(680.0!, 45.0!)
        Me.lblLoja2.StylePriority.UseFont = False
        Me.lblLoja2.StylePriority.UseTextAlignment = False
        Me.lblLoja2.Text = "Loja:"
        Me.lblLoja2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblLoja3
        '
        Me.lblLoja3.Dpi = 254.0!
        Me.lblLoja3.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblLoja3.LocationFloat = New DevExpress.Utils.PointFloat(0.0007358985!, 315.369!)
        Me.lblLoja3.Name = "lblLoja3"
        Me.lblLoja3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLoja3.SizeF = New System.Drawing.SizeF(680.0!, 45.0!)
        Me.lblLoja3.StylePriority.UseFont = False
        Me.lblLoja3.StylePriority.UseTextAlignment = False
        Me.lblLoja3.Text = "Loja:"
        Me.lblLoja3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblLoja1
        '
        Me.lblLoja1.Dpi = 254.0!
        Me.lblLoja1.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblLoja1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 225.3692!)
        Me.lblLoja1.Name = "lblLoja1"
        Me.lblLoja1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLoja1.SizeF = New System.Drawing.SizeF(680.0!, 45.0!)
        Me.lblLoja1.StylePriority.UseFont = False
        Me.lblLoja1.StylePriority.UseTextAlignment = False
        Me.lblLoja1.Text = "Loja:"
        Me.lblLoja1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblLoja5
        '
        Me.lblLoja5.Dpi = 254.0!
        Me.lblLoja5.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblLoja5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 405.3692!)
        Me.lblLoja5.Name = "lblLoja5"
        Me.lblLoja5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLoja5.SizeF = New System.Drawing.SizeF(680.0!, 45.0!)
        Me.lblLoja5.StylePriority.UseFont = False
        Me.lblLoja5.StylePriority.UseTextAlignment = False
        Me.lblLoja5.Text = "Loja:"
        Me.lblLoja5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LineWidth = 5.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 468.3525!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(680.0!, 15.0!)
        '
        'txtTextoJurosMulta
        '
        Me.txtTextoJurosMulta.Dpi = 254.0!
        Me.txtTextoJurosMulta.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.txtTextoJurosMulta.LocationFloat = New DevExpress.Utils.PointFloat(2.001251!, 1439.899!)
        Me.txtTextoJurosMulta.Name = "txtTextoJurosMulta"
        Me.txtTextoJurosMulta.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.txtTextoJurosMulta.SizeF = New System.Drawing.SizeF(681.0!, 162.4542!)
        Me.txtTextoJurosMulta.StylePriority.UseFont = False
        Me.txtTextoJurosMulta.StylePriority.UseTextAlignment = False
        Me.txtTextoJurosMulta.Text = "Em caso de atraso, incidirá Juros de 0,26% ao dia e multa de 2%, até a data do ef" & _
    "etivo pagamento, além de despesas de cobrança e honorários advocatícios."
        Me.txtTextoJurosMulta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel10
        '
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(2.001251!, 1686.186!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(322.5893!, 45.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "Valor Financiado:"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSaldo
        '
        Me.lblSaldo.Dpi = 254.0!
        Me.lblSaldo.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblSaldo.LocationFloat = New DevExpress.Utils.PointFloat(323.5905!, 1686.186!)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblSaldo.SizeF = New System.Drawing.SizeF(356.4107!, 45.0!)
        Me.lblSaldo.StylePriority.UseFont = False
        Me.lblSaldo.StylePriority.UseTextAlignment = False
        Me.lblSaldo.Text = "lblSaldo"
        Me.lblSaldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTextoQuitacao
        '
        Me.lblTextoQuitacao.Dpi = 254.0!
        Me.lblTextoQuitacao.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblTextoQuitacao.LocationFloat = New DevExpress.Utils.PointFloat(2.001251!, 1949.636!)
        Me.lblTextoQuitacao.Name = "lblTextoQuitacao"
        Me.lblTextoQuitacao.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTextoQuitacao.SizeF = New System.Drawing.SizeF(681.0!, 109.5773!)
        Me.lblTextoQuitacao.StylePriority.UseFont = False
        Me.lblTextoQuitacao.StylePriority.UseTextAlignment = False
        Me.lblTextoQuitacao.Text = "Este Contrato de Acordo, após integralmente quitado, dá quitação ao(s) seguinte(s" & _
    ") contrato(s) do cliente:"
        Me.lblTextoQuitacao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel12
        '
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(2.001251!, 2142.163!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(681.0!, 90.85107!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "PARCELAS VENCIDAS BLOQUEIAM AUTOMATICAMENTE NOVAS COMPRAS."
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblCPF
        '
        Me.lblCPF.Dpi = 254.0!
        Me.lblCPF.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblCPF.LocationFloat = New DevExpress.Utils.PointFloat(2.001251!, 2505.313!)
        Me.lblCPF.Name = "lblCPF"
        Me.lblCPF.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCPF.SizeF = New System.Drawing.SizeF(681.0!, 40.0!)
        Me.lblCPF.StylePriority.UseFont = False
        Me.lblCPF.StylePriority.UseTextAlignment = False
        Me.lblCPF.Text = "lblCPF"
        Me.lblCPF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine5
        '
        Me.XrLine5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLine5.Dpi = 254.0!
        Me.XrLine5.LineStyle = DevExpress.Drawing.DXDashStyle.Dash
        Me.XrLine5.LineWidth = 5.0!
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(2.001251!, 2450.313!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(680.0!, 15.0!)
        Me.XrLine5.StylePriority.UseBorderDashStyle = False
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblLoja11, Me.lblContratosAnteriores, Me.XrPictureBox1, Me.lblLoja5, Me.XrLabel2, Me.lblContrato, Me.lblCliente, Me.XrLine2, Me.XrLine3, Me.XrLabel4, Me.lblTextoVence, Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.lblValorParcelas, Me.lblParcelas, Me.lblEntrada, Me.lblVence1, Me.lblDataCompra, Me.XrLine4, Me.XrLabel1, Me.lblLoja1, Me.lblLoja3, Me.lblLoja2, Me.lblLoja4, Me.XrLine1, Me.txtTextoJurosMulta, Me.lblSaldo, Me.XrLabel10, Me.lblTextoQuitacao, Me.XrLabel12, Me.lblCPF, Me.XrLine5})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 2641.917!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblLoja11
        '
        Me.lblLoja11.Dpi = 254.0!
        Me.lblLoja11.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblLoja11.LocationFloat = New DevExpress.Utils.PointFloat(2.00127!, 591.2535!)
        Me.lblLoja11.Name = "lblLoja11"
        Me.lblLoja11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLoja11.SizeF = New System.Drawing.SizeF(680.0!, 45.0!)
        Me.lblLoja11.StylePriority.UseFont = False
        Me.lblLoja11.StylePriority.UseTextAlignment = False
        Me.lblLoja11.Text = "Loja:"
        Me.lblLoja11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblContratosAnteriores
        '
        Me.lblContratosAnteriores.Dpi = 254.0!
        Me.lblContratosAnteriores.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblContratosAnteriores.LocationFloat = New DevExpress.Utils.PointFloat(2.001251!, 2059.213!)
        Me.lblContratosAnteriores.Name = "lblContratosAnteriores"
        Me.lblContratosAnteriores.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblContratosAnteriores.SizeF = New System.Drawing.SizeF(681.0!, 70.323!)
        Me.lblContratosAnteriores.StylePriority.UseFont = False
        Me.lblContratosAnteriores.StylePriority.UseTextAlignment = False
        Me.lblContratosAnteriores.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.Dpi = 254.0!
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(146.8381!, 0.0!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(400.0!, 200.0!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.XrLabel3, Me.XrLine6})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.HeightF = 155.0029!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable1
        '
        Me.XrTable1.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable1.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 254.0!
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 101.5291!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(682.0007!, 53.47372!)
        Me.XrTable1.StylePriority.UseBackColor = False
        Me.XrTable1.StylePriority.UseBorders = False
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
        Me.XrTableCell1.Weight = 0.682325483505333R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.CanGrow = False
        Me.XrTableCell2.Dpi = 254.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "Vencimento"
        Me.XrTableCell2.Weight = 1.0910624251996763R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.CanGrow = False
        Me.XrTableCell3.Dpi = 254.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Valor"
        Me.XrTableCell3.Weight = 1.175450055485841R
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.75!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0003824736!, 35.25433!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(680.9999!, 47.55591!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "CARNÊ DE PAGAMENTO"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine6
        '
        Me.XrLine6.Dpi = 254.0!
        Me.XrLine6.LineWidth = 5.0!
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(1.000804!, 0.0!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(680.0!, 15.0!)
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine7})
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.HeightF = 150.2497!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrLine7
        '
        Me.XrLine7.Dpi = 254.0!
        Me.XrLine7.LineWidth = 5.0!
        Me.XrLine7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 48.9263!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(680.0!, 15.0!)
        '
        'DsCrediarioImp1
        '
        Me.DsCrediarioImp1.DataSetName = "dsCrediarioImp"
        Me.DsCrediarioImp1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptCredContratoAcordo04
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupHeader1, Me.GroupFooter1})
        Me.DataMember = "carne01"
        Me.DataSource = Me.DsCrediarioImp1
        Me.Dpi = 254.0!
        Me.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.75!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.Margins = New DevExpress.Drawing.DXMargins(47.0!, 47.0!, 11.0!, 60.0!)
        Me.PageHeight = 3400
        Me.PageWidth = 800
        Me.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.Custom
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
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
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
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblCliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblContrato As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblLoja4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLoja2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLoja3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLoja1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLoja5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTextoJurosMulta As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSaldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblCPF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTextoQuitacao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents DsCrediarioImp1 As LordaNor.dsCrediarioImp
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblContratosAnteriores As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLoja11 As DevExpress.XtraReports.UI.XRLabel
End Class
