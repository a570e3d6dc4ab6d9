<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptCredAutorizacaoCompra02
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
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblLoja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblData = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUsuario = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblContrato = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPlano = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCompra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEntrada = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblParcelas = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValorParcelas = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLoja.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.lblLoja.Name = "lblLoja"
        Me.lblLoja.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblLoja.Text = ""
        Me.lblData.LocationFloat = New DevExpress.Utils.PointFloat(0!, 22!)
        Me.lblData.Name = "lblData"
        Me.lblData.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblData.Text = ""
        Me.lblUsuario.LocationFloat = New DevExpress.Utils.PointFloat(0!, 44!)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblUsuario.Text = ""
        Me.lblCliente.LocationFloat = New DevExpress.Utils.PointFloat(0!, 66!)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblCliente.Text = ""
        Me.lblContrato.LocationFloat = New DevExpress.Utils.PointFloat(0!, 88!)
        Me.lblContrato.Name = "lblContrato"
        Me.lblContrato.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblContrato.Text = ""
        Me.lblPlano.LocationFloat = New DevExpress.Utils.PointFloat(0!, 110!)
        Me.lblPlano.Name = "lblPlano"
        Me.lblPlano.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblPlano.Text = ""
        Me.lblCompra.LocationFloat = New DevExpress.Utils.PointFloat(0!, 132!)
        Me.lblCompra.Name = "lblCompra"
        Me.lblCompra.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblCompra.Text = ""
        Me.lblEntrada.LocationFloat = New DevExpress.Utils.PointFloat(0!, 154!)
        Me.lblEntrada.Name = "lblEntrada"
        Me.lblEntrada.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblEntrada.Text = ""
        Me.lblParcelas.LocationFloat = New DevExpress.Utils.PointFloat(0!, 176!)
        Me.lblParcelas.Name = "lblParcelas"
        Me.lblParcelas.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblParcelas.Text = ""
        Me.lblValorParcelas.LocationFloat = New DevExpress.Utils.PointFloat(0!, 198!)
        Me.lblValorParcelas.Name = "lblValorParcelas"
        Me.lblValorParcelas.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblValorParcelas.Text = ""
        Me.XrBarCode1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 220!)
        Me.XrBarCode1.Name = "XrBarCode1"
        Me.XrBarCode1.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.XrBarCode1.Text = ""
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblLoja, Me.lblData, Me.lblUsuario, Me.lblCliente, Me.lblContrato, Me.lblPlano, Me.lblCompra, Me.lblEntrada, Me.lblParcelas, Me.lblValorParcelas, Me.XrBarCode1})
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.HeightF = 242!
        Me.Detail.Name = "Detail"
        Me.Detail.HeightF = 30!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.HeightF = 30!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.HeightF = 30!
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 30.0!, 30.0!)
        Me.Name = "rptCredAutorizacaoCompra02"

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblLoja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblData As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUsuario As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblContrato As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPlano As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEntrada As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblParcelas As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValorParcelas As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode1 As DevExpress.XtraReports.UI.XRLabel
End Class
