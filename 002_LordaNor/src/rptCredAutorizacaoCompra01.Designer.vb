<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptCredAutorizacaoCompra01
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
        Me.lblClausula05 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDataContrato = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLoja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNumero = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPbairro = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPcep = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPcidade = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPcliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPcnpj = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPcpf = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPendereco = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPestado = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPextenso = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPnumero = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPpraca = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrazao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrg = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPvalor = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRazaoLoja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTextoContrato = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrtCPF = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrtCliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrtEndereco = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrtNascimento = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrtRG = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCompra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblContrato = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblData = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEntrada = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblParcelas = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPlano = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUsuario = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValorParcelas = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(150!, 60!)
        Me.lblClausula05.LocationFloat = New DevExpress.Utils.PointFloat(0!, 64!)
        Me.lblClausula05.Name = "lblClausula05"
        Me.lblClausula05.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblClausula05.Text = ""
        Me.lblDataContrato.LocationFloat = New DevExpress.Utils.PointFloat(0!, 86!)
        Me.lblDataContrato.Name = "lblDataContrato"
        Me.lblDataContrato.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblDataContrato.Text = ""
        Me.lblLoja.LocationFloat = New DevExpress.Utils.PointFloat(0!, 108!)
        Me.lblLoja.Name = "lblLoja"
        Me.lblLoja.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblLoja.Text = ""
        Me.lblNumero.LocationFloat = New DevExpress.Utils.PointFloat(0!, 130!)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblNumero.Text = ""
        Me.lblPbairro.LocationFloat = New DevExpress.Utils.PointFloat(0!, 152!)
        Me.lblPbairro.Name = "lblPbairro"
        Me.lblPbairro.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblPbairro.Text = ""
        Me.lblPcep.LocationFloat = New DevExpress.Utils.PointFloat(0!, 174!)
        Me.lblPcep.Name = "lblPcep"
        Me.lblPcep.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblPcep.Text = ""
        Me.lblPcidade.LocationFloat = New DevExpress.Utils.PointFloat(0!, 196!)
        Me.lblPcidade.Name = "lblPcidade"
        Me.lblPcidade.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblPcidade.Text = ""
        Me.lblPcliente.LocationFloat = New DevExpress.Utils.PointFloat(0!, 218!)
        Me.lblPcliente.Name = "lblPcliente"
        Me.lblPcliente.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblPcliente.Text = ""
        Me.lblPcnpj.LocationFloat = New DevExpress.Utils.PointFloat(0!, 240!)
        Me.lblPcnpj.Name = "lblPcnpj"
        Me.lblPcnpj.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblPcnpj.Text = ""
        Me.lblPcpf.LocationFloat = New DevExpress.Utils.PointFloat(0!, 262!)
        Me.lblPcpf.Name = "lblPcpf"
        Me.lblPcpf.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblPcpf.Text = ""
        Me.lblPendereco.LocationFloat = New DevExpress.Utils.PointFloat(0!, 284!)
        Me.lblPendereco.Name = "lblPendereco"
        Me.lblPendereco.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblPendereco.Text = ""
        Me.lblPestado.LocationFloat = New DevExpress.Utils.PointFloat(0!, 306!)
        Me.lblPestado.Name = "lblPestado"
        Me.lblPestado.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblPestado.Text = ""
        Me.lblPextenso.LocationFloat = New DevExpress.Utils.PointFloat(0!, 328!)
        Me.lblPextenso.Name = "lblPextenso"
        Me.lblPextenso.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblPextenso.Text = ""
        Me.lblPnumero.LocationFloat = New DevExpress.Utils.PointFloat(0!, 350!)
        Me.lblPnumero.Name = "lblPnumero"
        Me.lblPnumero.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblPnumero.Text = ""
        Me.lblPpraca.LocationFloat = New DevExpress.Utils.PointFloat(0!, 372!)
        Me.lblPpraca.Name = "lblPpraca"
        Me.lblPpraca.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblPpraca.Text = ""
        Me.lblPrazao.LocationFloat = New DevExpress.Utils.PointFloat(0!, 394!)
        Me.lblPrazao.Name = "lblPrazao"
        Me.lblPrazao.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblPrazao.Text = ""
        Me.lblPrg.LocationFloat = New DevExpress.Utils.PointFloat(0!, 416!)
        Me.lblPrg.Name = "lblPrg"
        Me.lblPrg.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblPrg.Text = ""
        Me.lblPvalor.LocationFloat = New DevExpress.Utils.PointFloat(0!, 438!)
        Me.lblPvalor.Name = "lblPvalor"
        Me.lblPvalor.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblPvalor.Text = ""
        Me.lblRazaoLoja.LocationFloat = New DevExpress.Utils.PointFloat(0!, 460!)
        Me.lblRazaoLoja.Name = "lblRazaoLoja"
        Me.lblRazaoLoja.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblRazaoLoja.Text = ""
        Me.lblTextoContrato.LocationFloat = New DevExpress.Utils.PointFloat(0!, 482!)
        Me.lblTextoContrato.Name = "lblTextoContrato"
        Me.lblTextoContrato.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblTextoContrato.Text = ""
        Me.xrtCPF.LocationFloat = New DevExpress.Utils.PointFloat(0!, 504!)
        Me.xrtCPF.Name = "xrtCPF"
        Me.xrtCPF.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.xrtCPF.Text = ""
        Me.xrtCliente.LocationFloat = New DevExpress.Utils.PointFloat(0!, 526!)
        Me.xrtCliente.Name = "xrtCliente"
        Me.xrtCliente.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.xrtCliente.Text = ""
        Me.xrtEndereco.LocationFloat = New DevExpress.Utils.PointFloat(0!, 548!)
        Me.xrtEndereco.Name = "xrtEndereco"
        Me.xrtEndereco.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.xrtEndereco.Text = ""
        Me.xrtNascimento.LocationFloat = New DevExpress.Utils.PointFloat(0!, 570!)
        Me.xrtNascimento.Name = "xrtNascimento"
        Me.xrtNascimento.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.xrtNascimento.Text = ""
        Me.xrtRG.LocationFloat = New DevExpress.Utils.PointFloat(0!, 592!)
        Me.xrtRG.Name = "xrtRG"
        Me.xrtRG.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.xrtRG.Text = ""
        Me.lblCliente.LocationFloat = New DevExpress.Utils.PointFloat(0!, 614!)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblCliente.Text = ""
        Me.lblCompra.LocationFloat = New DevExpress.Utils.PointFloat(0!, 636!)
        Me.lblCompra.Name = "lblCompra"
        Me.lblCompra.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblCompra.Text = ""
        Me.lblContrato.LocationFloat = New DevExpress.Utils.PointFloat(0!, 658!)
        Me.lblContrato.Name = "lblContrato"
        Me.lblContrato.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblContrato.Text = ""
        Me.lblData.LocationFloat = New DevExpress.Utils.PointFloat(0!, 680!)
        Me.lblData.Name = "lblData"
        Me.lblData.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblData.Text = ""
        Me.lblEntrada.LocationFloat = New DevExpress.Utils.PointFloat(0!, 702!)
        Me.lblEntrada.Name = "lblEntrada"
        Me.lblEntrada.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblEntrada.Text = ""
        Me.lblParcelas.LocationFloat = New DevExpress.Utils.PointFloat(0!, 724!)
        Me.lblParcelas.Name = "lblParcelas"
        Me.lblParcelas.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblParcelas.Text = ""
        Me.lblPlano.LocationFloat = New DevExpress.Utils.PointFloat(0!, 746!)
        Me.lblPlano.Name = "lblPlano"
        Me.lblPlano.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblPlano.Text = ""
        Me.lblUsuario.LocationFloat = New DevExpress.Utils.PointFloat(0!, 768!)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblUsuario.Text = ""
        Me.lblValorParcelas.LocationFloat = New DevExpress.Utils.PointFloat(0!, 790!)
        Me.lblValorParcelas.Name = "lblValorParcelas"
        Me.lblValorParcelas.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblValorParcelas.Text = ""
        Me.XrBarCode1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 812!)
        Me.XrBarCode1.Name = "XrBarCode1"
        Me.XrBarCode1.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.XrBarCode1.Text = ""
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.lblClausula05, Me.lblDataContrato, Me.lblLoja, Me.lblNumero, Me.lblPbairro, Me.lblPcep, Me.lblPcidade, Me.lblPcliente, Me.lblPcnpj, Me.lblPcpf, Me.lblPendereco, Me.lblPestado, Me.lblPextenso, Me.lblPnumero, Me.lblPpraca, Me.lblPrazao, Me.lblPrg, Me.lblPvalor, Me.lblRazaoLoja, Me.lblTextoContrato, Me.xrtCPF, Me.xrtCliente, Me.xrtEndereco, Me.xrtNascimento, Me.xrtRG, Me.lblCliente, Me.lblCompra, Me.lblContrato, Me.lblData, Me.lblEntrada, Me.lblParcelas, Me.lblPlano, Me.lblUsuario, Me.lblValorParcelas, Me.XrBarCode1})
        Me.ReportHeader.Name = "ReportHeader"
        Me.Detail.Name = "Detail"
        Me.Detail.HeightF = 834!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.HeightF = 30!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.HeightF = 30!
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 30.0!, 30.0!)
        Me.Name = "rptCredAutorizacaoCompra01"

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblClausula05 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDataContrato As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLoja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNumero As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPbairro As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPcep As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPcidade As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPcliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPcnpj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPcpf As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPendereco As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPestado As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPextenso As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPnumero As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPpraca As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrazao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrg As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPvalor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRazaoLoja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTextoContrato As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtCPF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtCliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtEndereco As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtNascimento As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtRG As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblCliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblContrato As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblData As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEntrada As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblParcelas As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPlano As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUsuario As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValorParcelas As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode1 As DevExpress.XtraReports.UI.XRLabel
End Class
