<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptCredCarneAcordo01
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
        Me.lblNcontrato = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDescrparcela = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVencimento = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValor = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNomecliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCpfcliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEnderecoloja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCidadeloja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFoneloja = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrBarCode1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblContratosAnteriores = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTextoQuitacao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTextoVence = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVence1 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.XrBarCode1, Me.lblContratosAnteriores, Me.lblTextoQuitacao, Me.lblTextoVence, Me.lblVence1})
        Me.lblNcontrato.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.lblNcontrato.Name = "lblNcontrato"
        Me.lblNcontrato.SizeF = New System.Drawing.SizeF(162!, 20!)
        Me.lblNcontrato.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.ncontrato")})
        Me.lblDescrparcela.LocationFloat = New DevExpress.Utils.PointFloat(162!, 0!)
        Me.lblDescrparcela.Name = "lblDescrparcela"
        Me.lblDescrparcela.SizeF = New System.Drawing.SizeF(162!, 20!)
        Me.lblDescrparcela.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.descrparcela")})
        Me.lblVencimento.LocationFloat = New DevExpress.Utils.PointFloat(324!, 0!)
        Me.lblVencimento.Name = "lblVencimento"
        Me.lblVencimento.SizeF = New System.Drawing.SizeF(162!, 20!)
        Me.lblVencimento.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.vencimento")})
        Me.lblValor.LocationFloat = New DevExpress.Utils.PointFloat(486!, 0!)
        Me.lblValor.Name = "lblValor"
        Me.lblValor.SizeF = New System.Drawing.SizeF(162!, 20!)
        Me.lblValor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.valor")})
        Me.lblNomecliente.LocationFloat = New DevExpress.Utils.PointFloat(0!, 22!)
        Me.lblNomecliente.Name = "lblNomecliente"
        Me.lblNomecliente.SizeF = New System.Drawing.SizeF(325!, 20!)
        Me.lblNomecliente.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.nomecliente")})
        Me.lblCpfcliente.LocationFloat = New DevExpress.Utils.PointFloat(325!, 22!)
        Me.lblCpfcliente.Name = "lblCpfcliente"
        Me.lblCpfcliente.SizeF = New System.Drawing.SizeF(325!, 20!)
        Me.lblCpfcliente.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.cpfcliente")})
        Me.lblEnderecoloja.LocationFloat = New DevExpress.Utils.PointFloat(0!, 44!)
        Me.lblEnderecoloja.Name = "lblEnderecoloja"
        Me.lblEnderecoloja.SizeF = New System.Drawing.SizeF(216!, 20!)
        Me.lblEnderecoloja.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.enderecoloja")})
        Me.lblCidadeloja.LocationFloat = New DevExpress.Utils.PointFloat(216!, 44!)
        Me.lblCidadeloja.Name = "lblCidadeloja"
        Me.lblCidadeloja.SizeF = New System.Drawing.SizeF(216!, 20!)
        Me.lblCidadeloja.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.cidadeloja")})
        Me.lblFoneloja.LocationFloat = New DevExpress.Utils.PointFloat(432!, 44!)
        Me.lblFoneloja.Name = "lblFoneloja"
        Me.lblFoneloja.SizeF = New System.Drawing.SizeF(216!, 20!)
        Me.lblFoneloja.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne01.foneloja")})
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblNcontrato, Me.lblDescrparcela, Me.lblVencimento, Me.lblValor, Me.lblNomecliente, Me.lblCpfcliente, Me.lblEnderecoloja, Me.lblCidadeloja, Me.lblFoneloja})
        Me.Detail.Name = "Detail"
        Me.Detail.HeightF = 66!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.HeightF = 30!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.HeightF = 30!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.HeightF = 174!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.HeightF = 30!
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1, Me.GroupFooter1})
        Me.DataMember = "carne01"
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 30.0!, 30.0!)
        Me.Name = "rptCredCarneAcordo01"

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblNcontrato As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDescrparcela As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVencimento As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNomecliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCpfcliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEnderecoloja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCidadeloja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFoneloja As DevExpress.XtraReports.UI.XRLabel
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
End Class
