<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptCredCarne02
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
        Me.lblFantasia = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEnderecoloja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCidadeloja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFoneloja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNcontrato = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDescrparcela = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVencimento = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValor = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValorcorrigido = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNomecliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRgcliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNascimento = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEnderecocliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCidadecliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCepcliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(150!, 60!)
        Me.lblFantasia.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.lblFantasia.Name = "lblFantasia"
        Me.lblFantasia.SizeF = New System.Drawing.SizeF(162!, 20!)
        Me.lblFantasia.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne02.fantasia")})
        Me.lblEnderecoloja.LocationFloat = New DevExpress.Utils.PointFloat(162!, 0!)
        Me.lblEnderecoloja.Name = "lblEnderecoloja"
        Me.lblEnderecoloja.SizeF = New System.Drawing.SizeF(162!, 20!)
        Me.lblEnderecoloja.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne02.enderecoloja")})
        Me.lblCidadeloja.LocationFloat = New DevExpress.Utils.PointFloat(324!, 0!)
        Me.lblCidadeloja.Name = "lblCidadeloja"
        Me.lblCidadeloja.SizeF = New System.Drawing.SizeF(162!, 20!)
        Me.lblCidadeloja.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne02.cidadeloja")})
        Me.lblFoneloja.LocationFloat = New DevExpress.Utils.PointFloat(486!, 0!)
        Me.lblFoneloja.Name = "lblFoneloja"
        Me.lblFoneloja.SizeF = New System.Drawing.SizeF(162!, 20!)
        Me.lblFoneloja.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne02.foneloja")})
        Me.lblNcontrato.LocationFloat = New DevExpress.Utils.PointFloat(0!, 22!)
        Me.lblNcontrato.Name = "lblNcontrato"
        Me.lblNcontrato.SizeF = New System.Drawing.SizeF(130!, 20!)
        Me.lblNcontrato.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne02.ncontrato")})
        Me.lblDescrparcela.LocationFloat = New DevExpress.Utils.PointFloat(130!, 22!)
        Me.lblDescrparcela.Name = "lblDescrparcela"
        Me.lblDescrparcela.SizeF = New System.Drawing.SizeF(130!, 20!)
        Me.lblDescrparcela.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne02.descrparcela")})
        Me.lblVencimento.LocationFloat = New DevExpress.Utils.PointFloat(260!, 22!)
        Me.lblVencimento.Name = "lblVencimento"
        Me.lblVencimento.SizeF = New System.Drawing.SizeF(130!, 20!)
        Me.lblVencimento.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne02.vencimento")})
        Me.lblValor.LocationFloat = New DevExpress.Utils.PointFloat(390!, 22!)
        Me.lblValor.Name = "lblValor"
        Me.lblValor.SizeF = New System.Drawing.SizeF(130!, 20!)
        Me.lblValor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne02.valor")})
        Me.lblValorcorrigido.LocationFloat = New DevExpress.Utils.PointFloat(520!, 22!)
        Me.lblValorcorrigido.Name = "lblValorcorrigido"
        Me.lblValorcorrigido.SizeF = New System.Drawing.SizeF(130!, 20!)
        Me.lblValorcorrigido.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne02.valorcorrigido")})
        Me.lblNomecliente.LocationFloat = New DevExpress.Utils.PointFloat(0!, 44!)
        Me.lblNomecliente.Name = "lblNomecliente"
        Me.lblNomecliente.SizeF = New System.Drawing.SizeF(216!, 20!)
        Me.lblNomecliente.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne02.nomecliente")})
        Me.lblRgcliente.LocationFloat = New DevExpress.Utils.PointFloat(216!, 44!)
        Me.lblRgcliente.Name = "lblRgcliente"
        Me.lblRgcliente.SizeF = New System.Drawing.SizeF(216!, 20!)
        Me.lblRgcliente.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne02.rgcliente")})
        Me.lblNascimento.LocationFloat = New DevExpress.Utils.PointFloat(432!, 44!)
        Me.lblNascimento.Name = "lblNascimento"
        Me.lblNascimento.SizeF = New System.Drawing.SizeF(216!, 20!)
        Me.lblNascimento.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne02.nascimento")})
        Me.lblEnderecocliente.LocationFloat = New DevExpress.Utils.PointFloat(0!, 66!)
        Me.lblEnderecocliente.Name = "lblEnderecocliente"
        Me.lblEnderecocliente.SizeF = New System.Drawing.SizeF(216!, 20!)
        Me.lblEnderecocliente.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne02.enderecocliente")})
        Me.lblCidadecliente.LocationFloat = New DevExpress.Utils.PointFloat(216!, 66!)
        Me.lblCidadecliente.Name = "lblCidadecliente"
        Me.lblCidadecliente.SizeF = New System.Drawing.SizeF(216!, 20!)
        Me.lblCidadecliente.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne02.cidadecliente")})
        Me.lblCepcliente.LocationFloat = New DevExpress.Utils.PointFloat(432!, 66!)
        Me.lblCepcliente.Name = "lblCepcliente"
        Me.lblCepcliente.SizeF = New System.Drawing.SizeF(216!, 20!)
        Me.lblCepcliente.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne02.cepcliente")})
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1})
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.HeightF = 64!
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFantasia, Me.lblEnderecoloja, Me.lblCidadeloja, Me.lblFoneloja, Me.lblNcontrato, Me.lblDescrparcela, Me.lblVencimento, Me.lblValor, Me.lblValorcorrigido, Me.lblNomecliente, Me.lblRgcliente, Me.lblNascimento, Me.lblEnderecocliente, Me.lblCidadecliente, Me.lblCepcliente})
        Me.Detail.Name = "Detail"
        Me.Detail.HeightF = 88!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.HeightF = 30!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.HeightF = 30!
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.DataMember = "carne02"
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 30.0!, 30.0!)
        Me.Name = "rptCredCarne02"

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblFantasia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEnderecoloja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCidadeloja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFoneloja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNcontrato As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDescrparcela As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVencimento As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValorcorrigido As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNomecliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRgcliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNascimento As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEnderecocliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCidadecliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCepcliente As DevExpress.XtraReports.UI.XRLabel
End Class
