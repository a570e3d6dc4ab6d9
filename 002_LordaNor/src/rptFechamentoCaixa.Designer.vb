<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptFechamentoCaixa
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
        Me.lblTitulo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitulo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitulo3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitulo1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 22!)
        Me.lblTitulo1.Name = "lblTitulo1"
        Me.lblTitulo1.SizeF = New System.Drawing.SizeF(200!, 20!)
        Me.lblTitulo1.Text = "STATUS"
        Me.lblTitulo2.LocationFloat = New DevExpress.Utils.PointFloat(0!, 44!)
        Me.lblTitulo2.Name = "lblTitulo2"
        Me.lblTitulo2.SizeF = New System.Drawing.SizeF(200!, 20!)
        Me.lblTitulo2.Text = "USUÁRIO"
        Me.lblTitulo3.LocationFloat = New DevExpress.Utils.PointFloat(0!, 66!)
        Me.lblTitulo3.Name = "lblTitulo3"
        Me.lblTitulo3.SizeF = New System.Drawing.SizeF(200!, 20!)
        Me.lblTitulo3.Text = "ABERTURA / FECHAMENTO"
        ' The register's header (caixa_cabec): store and workstation, then the value of each title.
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitulo1, Me.lblTitulo2, Me.lblTitulo3})
        For Each wc_campo As String() In {({"sigla", "0", "0"}), ({"estacao", "200", "0"}), ({"datahora", "450", "0"}), ({"status", "200", "22"}), ({"usuario", "200", "44"}),
                                          ({"dtabre", "200", "66"}), ({"hrabre", "300", "66"}), ({"dtfecha", "400", "66"}), ({"hrfecha", "500", "66"})}
            Dim lbl As New DevExpress.XtraReports.UI.XRLabel With {.Name = "lbl" & wc_campo(0), .LocationFloat = New DevExpress.Utils.PointFloat(CSng(wc_campo(1)), CSng(wc_campo(2))), .SizeF = New System.Drawing.SizeF(100!, 20!)}
            lbl.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "caixa_cabec." & wc_campo(0), If(wc_campo(0).StartsWith("dt"), "{0:dd/MM/yyyy}", "")))
            Me.Detail.Controls.Add(lbl)
        Next
        Me.Detail.Name = "Detail"
        Me.Detail.HeightF = 88!
        Me.DataMember = "caixa_cabec"
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.HeightF = 30!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.HeightF = 30!
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {secao("VENDAS", "caixa_venda"), secao("OUTRAS OPERAÇÕES", "caixa_outrasoperacoes"), secao("GRUPOS DE PAGAMENTO", "caixa_grupos"),
                          secao("FORMAS DE PAGAMENTO", "caixa_formas"), secao("CARTÕES", "caixa_cartoes"), secao("VENDEDORES", "caixa_vendedores"), secao("DINHEIRO", "caixa_dinheiro")})
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 30.0!, 30.0!)
        Me.Name = "rptFechamentoCaixa"

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblTitulo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitulo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitulo3 As DevExpress.XtraReports.UI.XRLabel
End Class
