<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptCredContrato03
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
        Me.lblDescrparcela1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVencimento1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValor1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDescrparcela2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVencimento2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValor2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDescrparcela3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVencimento3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValor3 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.lblCPF = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrtCompra = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrtEntrada = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrtJuros = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrtSaldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrtSaldoParcial = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrtTac = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.lblCPF.LocationFloat = New DevExpress.Utils.PointFloat(0!, 614!)
        Me.lblCPF.Name = "lblCPF"
        Me.lblCPF.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblCPF.Text = ""
        Me.lblCliente.LocationFloat = New DevExpress.Utils.PointFloat(0!, 636!)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblCliente.Text = ""
        Me.xrtCompra.LocationFloat = New DevExpress.Utils.PointFloat(0!, 658!)
        Me.xrtCompra.Name = "xrtCompra"
        Me.xrtCompra.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.xrtCompra.Text = ""
        Me.xrtEntrada.LocationFloat = New DevExpress.Utils.PointFloat(0!, 680!)
        Me.xrtEntrada.Name = "xrtEntrada"
        Me.xrtEntrada.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.xrtEntrada.Text = ""
        Me.xrtJuros.LocationFloat = New DevExpress.Utils.PointFloat(0!, 702!)
        Me.xrtJuros.Name = "xrtJuros"
        Me.xrtJuros.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.xrtJuros.Text = ""
        Me.xrtSaldo.LocationFloat = New DevExpress.Utils.PointFloat(0!, 724!)
        Me.xrtSaldo.Name = "xrtSaldo"
        Me.xrtSaldo.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.xrtSaldo.Text = ""
        Me.xrtSaldoParcial.LocationFloat = New DevExpress.Utils.PointFloat(0!, 746!)
        Me.xrtSaldoParcial.Name = "xrtSaldoParcial"
        Me.xrtSaldoParcial.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.xrtSaldoParcial.Text = ""
        Me.xrtTac.LocationFloat = New DevExpress.Utils.PointFloat(0!, 768!)
        Me.xrtTac.Name = "xrtTac"
        Me.xrtTac.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.xrtTac.Text = ""
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.lblClausula05, Me.lblDataContrato, Me.lblLoja, Me.lblNumero, Me.lblPbairro, Me.lblPcep, Me.lblPcidade, Me.lblPcliente, Me.lblPcnpj, Me.lblPcpf, Me.lblPendereco, Me.lblPestado, Me.lblPextenso, Me.lblPnumero, Me.lblPpraca, Me.lblPrazao, Me.lblPrg, Me.lblPvalor, Me.lblRazaoLoja, Me.lblTextoContrato, Me.xrtCPF, Me.xrtCliente, Me.xrtEndereco, Me.xrtNascimento, Me.xrtRG, Me.lblCPF, Me.lblCliente, Me.xrtCompra, Me.xrtEntrada, Me.xrtJuros, Me.xrtSaldo, Me.xrtSaldoParcial, Me.xrtTac})
        Me.lblDescrparcela1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.lblDescrparcela1.Name = "lblDescrparcela1"
        Me.lblDescrparcela1.SizeF = New System.Drawing.SizeF(72!, 20!)
        Me.lblDescrparcela1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne03.descrparcela1")})
        Me.lblVencimento1.LocationFloat = New DevExpress.Utils.PointFloat(72!, 0!)
        Me.lblVencimento1.Name = "lblVencimento1"
        Me.lblVencimento1.SizeF = New System.Drawing.SizeF(72!, 20!)
        Me.lblVencimento1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne03.vencimento1")})
        Me.lblValor1.LocationFloat = New DevExpress.Utils.PointFloat(144!, 0!)
        Me.lblValor1.Name = "lblValor1"
        Me.lblValor1.SizeF = New System.Drawing.SizeF(72!, 20!)
        Me.lblValor1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne03.valor1")})
        Me.lblDescrparcela2.LocationFloat = New DevExpress.Utils.PointFloat(216!, 0!)
        Me.lblDescrparcela2.Name = "lblDescrparcela2"
        Me.lblDescrparcela2.SizeF = New System.Drawing.SizeF(72!, 20!)
        Me.lblDescrparcela2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne03.descrparcela2")})
        Me.lblVencimento2.LocationFloat = New DevExpress.Utils.PointFloat(288!, 0!)
        Me.lblVencimento2.Name = "lblVencimento2"
        Me.lblVencimento2.SizeF = New System.Drawing.SizeF(72!, 20!)
        Me.lblVencimento2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne03.vencimento2")})
        Me.lblValor2.LocationFloat = New DevExpress.Utils.PointFloat(360!, 0!)
        Me.lblValor2.Name = "lblValor2"
        Me.lblValor2.SizeF = New System.Drawing.SizeF(72!, 20!)
        Me.lblValor2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne03.valor2")})
        Me.lblDescrparcela3.LocationFloat = New DevExpress.Utils.PointFloat(432!, 0!)
        Me.lblDescrparcela3.Name = "lblDescrparcela3"
        Me.lblDescrparcela3.SizeF = New System.Drawing.SizeF(72!, 20!)
        Me.lblDescrparcela3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne03.descrparcela3")})
        Me.lblVencimento3.LocationFloat = New DevExpress.Utils.PointFloat(504!, 0!)
        Me.lblVencimento3.Name = "lblVencimento3"
        Me.lblVencimento3.SizeF = New System.Drawing.SizeF(72!, 20!)
        Me.lblVencimento3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne03.vencimento3")})
        Me.lblValor3.LocationFloat = New DevExpress.Utils.PointFloat(576!, 0!)
        Me.lblValor3.Name = "lblValor3"
        Me.lblValor3.SizeF = New System.Drawing.SizeF(72!, 20!)
        Me.lblValor3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "carne03.valor3")})
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDescrparcela1, Me.lblVencimento1, Me.lblValor1, Me.lblDescrparcela2, Me.lblVencimento2, Me.lblValor2, Me.lblDescrparcela3, Me.lblVencimento3, Me.lblValor3})
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.HeightF = 790!
        Me.Detail.Name = "Detail"
        Me.Detail.HeightF = 30!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.HeightF = 30!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.HeightF = 30!
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.DataMember = "carne03"
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 30.0!, 30.0!)
        Me.Name = "rptCredContrato03"

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblDescrparcela1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVencimento1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValor1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDescrparcela2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVencimento2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValor2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDescrparcela3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVencimento3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValor3 As DevExpress.XtraReports.UI.XRLabel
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
    Friend WithEvents lblCPF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtCompra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtEntrada As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtJuros As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtSaldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtSaldoParcial As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtTac As DevExpress.XtraReports.UI.XRLabel
End Class
