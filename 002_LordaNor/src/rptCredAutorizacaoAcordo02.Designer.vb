<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptCredAutorizacaoAcordo02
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
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrBarCode1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblContratosAnteriores = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTextoQuitacao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTextoVence = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVence1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCompra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblContrato = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblData = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEntrada = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLoja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblParcelas = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPlano = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUsuario = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValorParcelas = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(150!, 60!)
        Me.XrBarCode1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 64!)
        Me.XrBarCode1.Name = "XrBarCode1"
        Me.XrBarCode1.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.XrBarCode1.Text = ""
        Me.lblContratosAnteriores.LocationFloat = New DevExpress.Utils.PointFloat(0!, 86!)
        Me.lblContratosAnteriores.Name = "lblContratosAnteriores"
        Me.lblContratosAnteriores.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblContratosAnteriores.Text = ""
        Me.lblTextoQuitacao.LocationFloat = New DevExpress.Utils.PointFloat(0!, 108!)
        Me.lblTextoQuitacao.Name = "lblTextoQuitacao"
        Me.lblTextoQuitacao.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblTextoQuitacao.Text = ""
        Me.lblTextoVence.LocationFloat = New DevExpress.Utils.PointFloat(0!, 130!)
        Me.lblTextoVence.Name = "lblTextoVence"
        Me.lblTextoVence.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblTextoVence.Text = ""
        Me.lblVence1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 152!)
        Me.lblVence1.Name = "lblVence1"
        Me.lblVence1.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblVence1.Text = ""
        Me.lblCliente.LocationFloat = New DevExpress.Utils.PointFloat(0!, 174!)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblCliente.Text = ""
        Me.lblCompra.LocationFloat = New DevExpress.Utils.PointFloat(0!, 196!)
        Me.lblCompra.Name = "lblCompra"
        Me.lblCompra.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblCompra.Text = ""
        Me.lblContrato.LocationFloat = New DevExpress.Utils.PointFloat(0!, 218!)
        Me.lblContrato.Name = "lblContrato"
        Me.lblContrato.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblContrato.Text = ""
        Me.lblData.LocationFloat = New DevExpress.Utils.PointFloat(0!, 240!)
        Me.lblData.Name = "lblData"
        Me.lblData.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblData.Text = ""
        Me.lblEntrada.LocationFloat = New DevExpress.Utils.PointFloat(0!, 262!)
        Me.lblEntrada.Name = "lblEntrada"
        Me.lblEntrada.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblEntrada.Text = ""
        Me.lblLoja.LocationFloat = New DevExpress.Utils.PointFloat(0!, 284!)
        Me.lblLoja.Name = "lblLoja"
        Me.lblLoja.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblLoja.Text = ""
        Me.lblParcelas.LocationFloat = New DevExpress.Utils.PointFloat(0!, 306!)
        Me.lblParcelas.Name = "lblParcelas"
        Me.lblParcelas.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblParcelas.Text = ""
        Me.lblPlano.LocationFloat = New DevExpress.Utils.PointFloat(0!, 328!)
        Me.lblPlano.Name = "lblPlano"
        Me.lblPlano.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblPlano.Text = ""
        Me.lblUsuario.LocationFloat = New DevExpress.Utils.PointFloat(0!, 350!)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblUsuario.Text = ""
        Me.lblValorParcelas.LocationFloat = New DevExpress.Utils.PointFloat(0!, 372!)
        Me.lblValorParcelas.Name = "lblValorParcelas"
        Me.lblValorParcelas.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblValorParcelas.Text = ""
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.XrBarCode1, Me.lblContratosAnteriores, Me.lblTextoQuitacao, Me.lblTextoVence, Me.lblVence1, Me.lblCliente, Me.lblCompra, Me.lblContrato, Me.lblData, Me.lblEntrada, Me.lblLoja, Me.lblParcelas, Me.lblPlano, Me.lblUsuario, Me.lblValorParcelas})
        Me.Detail.Name = "Detail"
        Me.Detail.HeightF = 30!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.HeightF = 30!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.HeightF = 30!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.HeightF = 394!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.HeightF = 30!
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1, Me.GroupFooter1})
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 30.0!, 30.0!)
        Me.Name = "rptCredAutorizacaoAcordo02"

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrBarCode1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblContratosAnteriores As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTextoQuitacao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTextoVence As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVence1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblCliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblContrato As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblData As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEntrada As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLoja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblParcelas As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPlano As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUsuario As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValorParcelas As DevExpress.XtraReports.UI.XRLabel
End Class
