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
        Me.lblTitulo1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.lblTitulo1.Name = "lblTitulo1"
        Me.lblTitulo1.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblTitulo1.Text = ""
        Me.lblTitulo2.LocationFloat = New DevExpress.Utils.PointFloat(0!, 22!)
        Me.lblTitulo2.Name = "lblTitulo2"
        Me.lblTitulo2.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblTitulo2.Text = ""
        Me.lblTitulo3.LocationFloat = New DevExpress.Utils.PointFloat(0!, 44!)
        Me.lblTitulo3.Name = "lblTitulo3"
        Me.lblTitulo3.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblTitulo3.Text = ""
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitulo1, Me.lblTitulo2, Me.lblTitulo3})
        Me.Detail.Name = "Detail"
        Me.Detail.HeightF = 66!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.HeightF = 30!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.HeightF = 30!
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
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
