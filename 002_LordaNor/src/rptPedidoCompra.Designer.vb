<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPedidoCompra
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
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBruto1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBruto2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBruto3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMK1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMK2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMK3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMKAux = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQtd = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTituloCustoVenda = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotais = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(150!, 60!)
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell46, Me.cellBruto1, Me.cellBruto2, Me.cellBruto3, Me.cellMK1, Me.cellMK2, Me.cellMK3, Me.cellMKAux, Me.cellQtd, Me.cellTituloCustoVenda, Me.cellTotais, Me.cellTotal})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 64!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.SizeF = New System.Drawing.SizeF(650!, 20!)
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Text = ""
        Me.cellBruto1.Name = "cellBruto1"
        Me.cellBruto1.Text = ""
        Me.cellBruto2.Name = "cellBruto2"
        Me.cellBruto2.Text = ""
        Me.cellBruto3.Name = "cellBruto3"
        Me.cellBruto3.Text = ""
        Me.cellMK1.Name = "cellMK1"
        Me.cellMK1.Text = ""
        Me.cellMK2.Name = "cellMK2"
        Me.cellMK2.Text = ""
        Me.cellMK3.Name = "cellMK3"
        Me.cellMK3.Text = ""
        Me.cellMKAux.Name = "cellMKAux"
        Me.cellMKAux.Text = ""
        Me.cellQtd.Name = "cellQtd"
        Me.cellQtd.Text = ""
        Me.cellTituloCustoVenda.Name = "cellTituloCustoVenda"
        Me.cellTituloCustoVenda.Text = ""
        Me.cellTotais.Name = "cellTotais"
        Me.cellTotais.Text = ""
        Me.cellTotal.Name = "cellTotal"
        Me.cellTotal.Text = ""
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.XrTable1})
        Me.Detail.Name = "Detail"
        Me.Detail.HeightF = 86!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.HeightF = 30!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.HeightF = 30!
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 30.0!, 30.0!)
        Me.Name = "rptPedidoCompra"

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell46 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBruto1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBruto2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBruto3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMK1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMK2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMK3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMKAux As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQtd As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTituloCustoVenda As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotais As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotal As DevExpress.XtraReports.UI.XRTableCell
End Class
