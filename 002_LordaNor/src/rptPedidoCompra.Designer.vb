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
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblNomeRede = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNumero = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln01 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln02 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln03 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln04 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln05 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln06 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln07 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln08 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln09 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celln20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBruto1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTituloCustoVenda = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMK1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq01 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq02 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq03 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq04 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq05 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq06 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq07 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq08 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq09 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellq20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBruto2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMK2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellTotais = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQtd = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBruto3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMK3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMKAux = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "Data:"
        Me.XrTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.data")})
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Entrega:"
        Me.XrTableCell4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.dtentrega")})
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "Fornecedor:"
        Me.XrTableCell6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.fornecedor")})
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "Pagamento:"
        Me.XrTableCell8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.formapagto")})
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "Bonificação:"
        Me.XrTableCell10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.bonificacao")})
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "Obs.:"
        Me.XrTableCell12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.obs")})
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.XrTableCell6})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell8})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9, Me.XrTableCell10})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.XrTableCell12})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow4, Me.XrTableRow5, Me.XrTableRow6})
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0!, 64!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1000!, 100!)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = "Modelo"
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Text = "Cor"
        Me.celln01.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n01")})
        Me.celln01.Name = "celln01"
        Me.celln02.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n02")})
        Me.celln02.Name = "celln02"
        Me.celln03.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n03")})
        Me.celln03.Name = "celln03"
        Me.celln04.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n04")})
        Me.celln04.Name = "celln04"
        Me.celln05.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n05")})
        Me.celln05.Name = "celln05"
        Me.celln06.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n06")})
        Me.celln06.Name = "celln06"
        Me.celln07.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n07")})
        Me.celln07.Name = "celln07"
        Me.celln08.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n08")})
        Me.celln08.Name = "celln08"
        Me.celln09.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n09")})
        Me.celln09.Name = "celln09"
        Me.celln10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n10")})
        Me.celln10.Name = "celln10"
        Me.celln11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n11")})
        Me.celln11.Name = "celln11"
        Me.celln12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n12")})
        Me.celln12.Name = "celln12"
        Me.celln13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n13")})
        Me.celln13.Name = "celln13"
        Me.celln14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n14")})
        Me.celln14.Name = "celln14"
        Me.celln15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n15")})
        Me.celln15.Name = "celln15"
        Me.celln16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n16")})
        Me.celln16.Name = "celln16"
        Me.celln17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n17")})
        Me.celln17.Name = "celln17"
        Me.celln18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n18")})
        Me.celln18.Name = "celln18"
        Me.celln19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n19")})
        Me.celln19.Name = "celln19"
        Me.celln20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.n20")})
        Me.celln20.Name = "celln20"
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Text = "Qtd"
        Me.cellBruto1.Name = "cellBruto1"
        Me.cellBruto1.Text = "Preço Bruto"
        Me.cellTituloCustoVenda.Name = "cellTituloCustoVenda"
        Me.cellTituloCustoVenda.Text = "Preço Custo"
        Me.cellMK1.Name = "cellMK1"
        Me.cellMK1.Text = "MK"
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Text = "Total"
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell14, Me.celln01, Me.celln02, Me.celln03, Me.celln04, Me.celln05, Me.celln06, Me.celln07, Me.celln08, Me.celln09, Me.celln10, Me.celln11, Me.celln12, Me.celln13, Me.celln14, Me.celln15, Me.celln16, Me.celln17, Me.celln18, Me.celln19, Me.celln20, Me.XrTableCell15, Me.cellBruto1, Me.cellTituloCustoVenda, Me.cellMK1, Me.XrTableCell46})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1000!, 20!)
        Me.XrTableCell16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.modelo")})
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.cor")})
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.cellq01.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q01")})
        Me.cellq01.Name = "cellq01"
        Me.cellq02.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q02")})
        Me.cellq02.Name = "cellq02"
        Me.cellq03.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q03")})
        Me.cellq03.Name = "cellq03"
        Me.cellq04.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q04")})
        Me.cellq04.Name = "cellq04"
        Me.cellq05.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q05")})
        Me.cellq05.Name = "cellq05"
        Me.cellq06.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q06")})
        Me.cellq06.Name = "cellq06"
        Me.cellq07.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q07")})
        Me.cellq07.Name = "cellq07"
        Me.cellq08.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q08")})
        Me.cellq08.Name = "cellq08"
        Me.cellq09.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q09")})
        Me.cellq09.Name = "cellq09"
        Me.cellq10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q10")})
        Me.cellq10.Name = "cellq10"
        Me.cellq11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q11")})
        Me.cellq11.Name = "cellq11"
        Me.cellq12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q12")})
        Me.cellq12.Name = "cellq12"
        Me.cellq13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q13")})
        Me.cellq13.Name = "cellq13"
        Me.cellq14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q14")})
        Me.cellq14.Name = "cellq14"
        Me.cellq15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q15")})
        Me.cellq15.Name = "cellq15"
        Me.cellq16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q16")})
        Me.cellq16.Name = "cellq16"
        Me.cellq17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q17")})
        Me.cellq17.Name = "cellq17"
        Me.cellq18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q18")})
        Me.cellq18.Name = "cellq18"
        Me.cellq19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q19")})
        Me.cellq19.Name = "cellq19"
        Me.cellq20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.q20")})
        Me.cellq20.Name = "cellq20"
        Me.XrTableCell18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.qtd")})
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.cellBruto2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.precobruto", "{0:n2}")})
        Me.cellBruto2.Name = "cellBruto2"
        Me.XrTableCell19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.precocusto", "{0:n2}")})
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.cellMK2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.mk", "{0:n2}")})
        Me.cellMK2.Name = "cellMK2"
        Me.XrTableCell20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.precototal", "{0:n2}")})
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.XrTableCell17, Me.cellq01, Me.cellq02, Me.cellq03, Me.cellq04, Me.cellq05, Me.cellq06, Me.cellq07, Me.cellq08, Me.cellq09, Me.cellq10, Me.cellq11, Me.cellq12, Me.cellq13, Me.cellq14, Me.cellq15, Me.cellq16, Me.cellq17, Me.cellq18, Me.cellq19, Me.cellq20, Me.XrTableCell18, Me.cellBruto2, Me.XrTableCell19, Me.cellMK2, Me.XrTableCell20})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1000!, 20!)
        Me.cellTotais.Name = "cellTotais"
        Me.cellTotais.Text = ""
        Me.cellQtd.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.qtd", "{0:n0}")})
        Me.cellQtd.Summary = New DevExpress.XtraReports.UI.XRSummary(DevExpress.XtraReports.UI.SummaryRunning.Report, DevExpress.XtraReports.UI.SummaryFunc.Sum, "{0:n0}")
        Me.cellQtd.Name = "cellQtd"
        Me.cellBruto3.Name = "cellBruto3"
        Me.cellBruto3.Text = ""
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Text = ""
        Me.cellMK3.Name = "cellMK3"
        Me.cellMK3.Text = ""
        Me.cellMKAux.Name = "cellMKAux"
        Me.cellMKAux.Text = ""
        Me.cellTotal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "item.precototal", "{0:n2}")})
        Me.cellTotal.Summary = New DevExpress.XtraReports.UI.XRSummary(DevExpress.XtraReports.UI.SummaryRunning.Report, DevExpress.XtraReports.UI.SummaryFunc.Sum, "{0:n2}")
        Me.cellTotal.Name = "cellTotal"
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellTotais, Me.cellQtd, Me.cellBruto3, Me.XrTableCell21, Me.cellMK3, Me.cellMKAux, Me.cellTotal})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(0!, 4!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.SizeF = New System.Drawing.SizeF(1000!, 20!)
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(150!, 60!)
        Me.lblNomeRede.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.nomerede")})
        Me.lblNomeRede.LocationFloat = New DevExpress.Utils.PointFloat(160!, 0!)
        Me.lblNomeRede.Name = "lblNomeRede"
        Me.lblNomeRede.SizeF = New System.Drawing.SizeF(840!, 28!)
        Me.lblNumero.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.numero")})
        Me.lblNumero.LocationFloat = New DevExpress.Utils.PointFloat(160!, 30!)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.SizeF = New System.Drawing.SizeF(840!, 28!)
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.lblNomeRede, Me.lblNumero, Me.XrTable2})
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.HeightF = 168!
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.HeightF = 20!
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.Name = "Detail"
        Me.Detail.HeightF = 20!
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.HeightF = 24!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.HeightF = 30!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.HeightF = 30!
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.ReportFooter})
        Me.DataMember = "item"
        Me.Landscape = True
        Me.Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 30.0!, 30.0!)
        Me.Name = "rptPedidoCompra"

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblNomeRede As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNumero As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln01 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln02 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln03 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln04 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln05 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln06 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln07 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln08 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln09 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celln20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBruto1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTituloCustoVenda As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMK1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell46 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq01 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq02 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq03 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq04 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq05 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq06 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq07 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq08 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq09 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellq20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBruto2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMK2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellTotais As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQtd As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBruto3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMK3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMKAux As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
End Class
