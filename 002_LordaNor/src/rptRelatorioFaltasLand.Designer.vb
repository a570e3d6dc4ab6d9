<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptRelatorioFaltasLand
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
        Me.lblCabec = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDataHora = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTotalGeral = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCabec.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.lblCabec.Name = "lblCabec"
        Me.lblCabec.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblCabec.Text = ""
        Me.lblDataHora.LocationFloat = New DevExpress.Utils.PointFloat(0!, 22!)
        Me.lblDataHora.Name = "lblDataHora"
        Me.lblDataHora.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblDataHora.Text = ""
        Me.lblTotalGeral.LocationFloat = New DevExpress.Utils.PointFloat(0!, 44!)
        Me.lblTotalGeral.Name = "lblTotalGeral"
        Me.lblTotalGeral.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.lblTotalGeral.Text = ""
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCabec, Me.lblDataHora, Me.lblTotalGeral})
        Me.Detail.Name = "Detail"
        Me.Detail.HeightF = 66!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.HeightF = 30!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.HeightF = 30!
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 30.0!, 30.0!)
        Me.Name = "rptRelatorioFaltasLand"

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblCabec As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDataHora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTotalGeral As DevExpress.XtraReports.UI.XRLabel
End Class
