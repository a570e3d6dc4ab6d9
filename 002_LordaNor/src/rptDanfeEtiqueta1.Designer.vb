<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptDanfeEtiqueta1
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
        Me.pctLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblRazao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLinha1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLinha2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLinha3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblChave = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNotaTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNota = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSerieTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSerie = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEmissaoTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEmissao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDestinatario = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCliente1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCliente2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCliente3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValor = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProdutoCabec = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProduto1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProduto2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProduto3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProduto4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProduto5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProdutoFinal = New DevExpress.XtraReports.UI.XRLabel()
        Me.pctLogo.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.pctLogo.Name = "pctLogo"
        Me.pctLogo.SizeF = New System.Drawing.SizeF(150!, 60!)
        Me.lblRazao.LocationFloat = New DevExpress.Utils.PointFloat(160!, 0!)
        Me.lblRazao.Name = "lblRazao"
        Me.lblRazao.SizeF = New System.Drawing.SizeF(400!, 16!)
        Me.lblRazao.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.razaonfe")})
        Me.lblLinha1.LocationFloat = New DevExpress.Utils.PointFloat(160!, 16!)
        Me.lblLinha1.Name = "lblLinha1"
        Me.lblLinha1.SizeF = New System.Drawing.SizeF(400!, 16!)
        Me.lblLinha1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.linha1")})
        Me.lblLinha2.LocationFloat = New DevExpress.Utils.PointFloat(160!, 32!)
        Me.lblLinha2.Name = "lblLinha2"
        Me.lblLinha2.SizeF = New System.Drawing.SizeF(400!, 16!)
        Me.lblLinha2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.linha2")})
        Me.lblLinha3.LocationFloat = New DevExpress.Utils.PointFloat(160!, 48!)
        Me.lblLinha3.Name = "lblLinha3"
        Me.lblLinha3.SizeF = New System.Drawing.SizeF(400!, 16!)
        Me.lblLinha3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.linha3")})
        Me.lblTitulo.LocationFloat = New DevExpress.Utils.PointFloat(0!, 70!)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.SizeF = New System.Drawing.SizeF(560!, 16!)
        Me.lblTitulo.Text = "DANFE SIMPLIFICADO - ETIQUETA"
        Me.lblChave.LocationFloat = New DevExpress.Utils.PointFloat(0!, 86!)
        Me.lblChave.Name = "lblChave"
        Me.lblChave.SizeF = New System.Drawing.SizeF(560!, 16!)
        Me.lblChave.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.chaveacesso")})
        Me.lblNotaTitulo.LocationFloat = New DevExpress.Utils.PointFloat(0!, 102!)
        Me.lblNotaTitulo.Name = "lblNotaTitulo"
        Me.lblNotaTitulo.SizeF = New System.Drawing.SizeF(60!, 16!)
        Me.lblNotaTitulo.Text = "NF-e Nº"
        Me.lblNota.LocationFloat = New DevExpress.Utils.PointFloat(60!, 102!)
        Me.lblNota.Name = "lblNota"
        Me.lblNota.SizeF = New System.Drawing.SizeF(100!, 16!)
        Me.lblNota.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.nota")})
        Me.lblSerieTitulo.LocationFloat = New DevExpress.Utils.PointFloat(160!, 102!)
        Me.lblSerieTitulo.Name = "lblSerieTitulo"
        Me.lblSerieTitulo.SizeF = New System.Drawing.SizeF(50!, 16!)
        Me.lblSerieTitulo.Text = "Série"
        Me.lblSerie.LocationFloat = New DevExpress.Utils.PointFloat(210!, 102!)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.SizeF = New System.Drawing.SizeF(60!, 16!)
        Me.lblSerie.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.serie")})
        Me.lblEmissaoTitulo.LocationFloat = New DevExpress.Utils.PointFloat(270!, 102!)
        Me.lblEmissaoTitulo.Name = "lblEmissaoTitulo"
        Me.lblEmissaoTitulo.SizeF = New System.Drawing.SizeF(70!, 16!)
        Me.lblEmissaoTitulo.Text = "Emissão"
        Me.lblEmissao.LocationFloat = New DevExpress.Utils.PointFloat(340!, 102!)
        Me.lblEmissao.Name = "lblEmissao"
        Me.lblEmissao.SizeF = New System.Drawing.SizeF(120!, 16!)
        Me.lblEmissao.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.dtemissao", "{0:dd/MM/yyyy}")})
        Me.lblDestinatario.LocationFloat = New DevExpress.Utils.PointFloat(0!, 124!)
        Me.lblDestinatario.Name = "lblDestinatario"
        Me.lblDestinatario.SizeF = New System.Drawing.SizeF(560!, 16!)
        Me.lblDestinatario.Text = "DESTINATÁRIO"
        Me.lblCliente.LocationFloat = New DevExpress.Utils.PointFloat(0!, 140!)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.SizeF = New System.Drawing.SizeF(560!, 16!)
        Me.lblCliente.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.d_razaonfe")})
        Me.lblCliente1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 156!)
        Me.lblCliente1.Name = "lblCliente1"
        Me.lblCliente1.SizeF = New System.Drawing.SizeF(560!, 16!)
        Me.lblCliente1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.linhacliente1")})
        Me.lblCliente2.LocationFloat = New DevExpress.Utils.PointFloat(0!, 172!)
        Me.lblCliente2.Name = "lblCliente2"
        Me.lblCliente2.SizeF = New System.Drawing.SizeF(560!, 16!)
        Me.lblCliente2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.linhacliente2")})
        Me.lblCliente3.LocationFloat = New DevExpress.Utils.PointFloat(0!, 188!)
        Me.lblCliente3.Name = "lblCliente3"
        Me.lblCliente3.SizeF = New System.Drawing.SizeF(560!, 16!)
        Me.lblCliente3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.linhacliente3")})
        Me.lblValor.LocationFloat = New DevExpress.Utils.PointFloat(0!, 210!)
        Me.lblValor.Name = "lblValor"
        Me.lblValor.SizeF = New System.Drawing.SizeF(560!, 16!)
        Me.lblValor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.linhavalor")})
        Me.lblProdutoCabec.LocationFloat = New DevExpress.Utils.PointFloat(0!, 230!)
        Me.lblProdutoCabec.Name = "lblProdutoCabec"
        Me.lblProdutoCabec.SizeF = New System.Drawing.SizeF(560!, 16!)
        Me.lblProdutoCabec.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.linhaprodutocabec")})
        Me.lblProduto1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 246!)
        Me.lblProduto1.Name = "lblProduto1"
        Me.lblProduto1.SizeF = New System.Drawing.SizeF(560!, 16!)
        Me.lblProduto1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.linhaproduto1")})
        Me.lblProduto2.LocationFloat = New DevExpress.Utils.PointFloat(0!, 262!)
        Me.lblProduto2.Name = "lblProduto2"
        Me.lblProduto2.SizeF = New System.Drawing.SizeF(560!, 16!)
        Me.lblProduto2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.linhaproduto2")})
        Me.lblProduto3.LocationFloat = New DevExpress.Utils.PointFloat(0!, 278!)
        Me.lblProduto3.Name = "lblProduto3"
        Me.lblProduto3.SizeF = New System.Drawing.SizeF(560!, 16!)
        Me.lblProduto3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.linhaproduto3")})
        Me.lblProduto4.LocationFloat = New DevExpress.Utils.PointFloat(0!, 294!)
        Me.lblProduto4.Name = "lblProduto4"
        Me.lblProduto4.SizeF = New System.Drawing.SizeF(560!, 16!)
        Me.lblProduto4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.linhaproduto4")})
        Me.lblProduto5.LocationFloat = New DevExpress.Utils.PointFloat(0!, 310!)
        Me.lblProduto5.Name = "lblProduto5"
        Me.lblProduto5.SizeF = New System.Drawing.SizeF(560!, 16!)
        Me.lblProduto5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.linhaproduto5")})
        Me.lblProdutoFinal.LocationFloat = New DevExpress.Utils.PointFloat(0!, 326!)
        Me.lblProdutoFinal.Name = "lblProdutoFinal"
        Me.lblProdutoFinal.SizeF = New System.Drawing.SizeF(560!, 16!)
        Me.lblProdutoFinal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "danfe_etiqueta.linhaprodutofinal")})
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pctLogo, Me.lblRazao, Me.lblLinha1, Me.lblLinha2, Me.lblLinha3, Me.lblTitulo, Me.lblChave, Me.lblNotaTitulo, Me.lblNota, Me.lblSerieTitulo, Me.lblSerie, Me.lblEmissaoTitulo, Me.lblEmissao, Me.lblDestinatario, Me.lblCliente, Me.lblCliente1, Me.lblCliente2, Me.lblCliente3, Me.lblValor, Me.lblProdutoCabec, Me.lblProduto1, Me.lblProduto2, Me.lblProduto3, Me.lblProduto4, Me.lblProduto5, Me.lblProdutoFinal})
        Me.Detail.Name = "Detail"
        Me.Detail.HeightF = 346!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.HeightF = 30!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.HeightF = 30!
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 30.0!, 30.0!)
        Me.DataMember = "danfe_etiqueta"
        Me.Name = "rptDanfeEtiqueta1"

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents pctLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblRazao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLinha1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLinha2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLinha3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblChave As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNotaTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNota As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSerieTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSerie As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEmissaoTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEmissao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDestinatario As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCliente1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCliente2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCliente3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProdutoCabec As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProduto1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProduto2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProduto3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProduto4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProduto5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProdutoFinal As DevExpress.XtraReports.UI.XRLabel
End Class
