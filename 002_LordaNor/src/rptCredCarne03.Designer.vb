<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptCredCarne03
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
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrBarCode1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEnderecoloja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCidadeloja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFoneloja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNcontrato = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDescrparcela = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVencimento = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValor = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNomecliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCpfcliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(150!, 60!)
        Me.XrBarCode1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 64!)
        Me.XrBarCode1.Name = "XrBarCode1"
        Me.XrBarCode1.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.XrBarCode1.Text = ""
        Me.lblEnderecoloja.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.lblEnderecoloja.Name = "lblEnderecoloja"
        Me.lblEnderecoloja.SizeF = New System.Drawing.SizeF(216!, 20!)
        Me.lblEnderecoloja.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.enderecoloja")})
        Me.lblCidadeloja.LocationFloat = New DevExpress.Utils.PointFloat(216!, 0!)
        Me.lblCidadeloja.Name = "lblCidadeloja"
        Me.lblCidadeloja.SizeF = New System.Drawing.SizeF(216!, 20!)
        Me.lblCidadeloja.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.cidadeloja")})
        Me.lblFoneloja.LocationFloat = New DevExpress.Utils.PointFloat(432!, 0!)
        Me.lblFoneloja.Name = "lblFoneloja"
        Me.lblFoneloja.SizeF = New System.Drawing.SizeF(216!, 20!)
        Me.lblFoneloja.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.foneloja")})
        Me.lblNcontrato.LocationFloat = New DevExpress.Utils.PointFloat(0!, 22!)
        Me.lblNcontrato.Name = "lblNcontrato"
        Me.lblNcontrato.SizeF = New System.Drawing.SizeF(162!, 20!)
        Me.lblNcontrato.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.ncontrato")})
        Me.lblDescrparcela.LocationFloat = New DevExpress.Utils.PointFloat(162!, 22!)
        Me.lblDescrparcela.Name = "lblDescrparcela"
        Me.lblDescrparcela.SizeF = New System.Drawing.SizeF(162!, 20!)
        Me.lblDescrparcela.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.descrparcela")})
        Me.lblVencimento.LocationFloat = New DevExpress.Utils.PointFloat(324!, 22!)
        Me.lblVencimento.Name = "lblVencimento"
        Me.lblVencimento.SizeF = New System.Drawing.SizeF(162!, 20!)
        Me.lblVencimento.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.vencimento")})
        Me.lblValor.LocationFloat = New DevExpress.Utils.PointFloat(486!, 22!)
        Me.lblValor.Name = "lblValor"
        Me.lblValor.SizeF = New System.Drawing.SizeF(162!, 20!)
        Me.lblValor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.valor")})
        Me.lblNomecliente.LocationFloat = New DevExpress.Utils.PointFloat(0!, 44!)
        Me.lblNomecliente.Name = "lblNomecliente"
        Me.lblNomecliente.SizeF = New System.Drawing.SizeF(325!, 20!)
        Me.lblNomecliente.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.nomecliente")})
        Me.lblCpfcliente.LocationFloat = New DevExpress.Utils.PointFloat(325!, 44!)
        Me.lblCpfcliente.Name = "lblCpfcliente"
        Me.lblCpfcliente.SizeF = New System.Drawing.SizeF(325!, 20!)
        Me.lblCpfcliente.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.cpfcliente")})
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.XrBarCode1})
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.HeightF = 86!
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblEnderecoloja, Me.lblCidadeloja, Me.lblFoneloja, Me.lblNcontrato, Me.lblDescrparcela, Me.lblVencimento, Me.lblValor, Me.lblNomecliente, Me.lblCpfcliente})
        Me.Detail.Name = "Detail"
        Me.Detail.HeightF = 66!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.HeightF = 30!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.HeightF = 30!
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.DataMember = "carne01"
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 30.0!, 30.0!)
        Me.Name = "rptCredCarne03"

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrBarCode1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEnderecoloja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCidadeloja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFoneloja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNcontrato As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDescrparcela As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVencimento As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNomecliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCpfcliente As DevExpress.XtraReports.UI.XRLabel
End Class
