Partial Class rptDanfe

    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.FormattingRule1 = New DevExpress.XtraReports.UI.FormattingRule()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrTable17 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell103 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell111 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell110 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.BindingSource6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.XrTableCell113 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell114 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell112 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell115 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell105 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell116 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell117 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell118 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell120 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell122 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell119 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell121 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell123 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportHeader.Name = "ReportHeader"
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.FormattingRule1.Name = "FormattingRule1"
        Me.ReportFooter.Name = "ReportFooter"
        Me.XrTable17.Name = "XrTable17"
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableCell103.Name = "XrTableCell103"
        Me.XrTableCell111.Name = "XrTableCell111"
        Me.XrTableCell110.Name = "XrTableCell110"
        Me.XrTableCell113.Name = "XrTableCell113"
        Me.XrTableCell114.Name = "XrTableCell114"
        Me.XrTableCell112.Name = "XrTableCell112"
        Me.XrTableCell115.Name = "XrTableCell115"
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell105.Name = "XrTableCell105"
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell116.Name = "XrTableCell116"
        Me.XrTableCell117.Name = "XrTableCell117"
        Me.XrTableCell118.Name = "XrTableCell118"
        Me.XrTableCell120.Name = "XrTableCell120"
        Me.XrTableCell122.Name = "XrTableCell122"
        Me.XrTableCell119.Name = "XrTableCell119"
        Me.XrTableCell121.Name = "XrTableCell121"
        Me.XrTableCell123.Name = "XrTableCell123"
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.XrTableCell6, Me.XrTableCell13})
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell103, Me.XrTableCell111, Me.XrTableCell110, Me.XrTableCell113, Me.XrTableCell114, Me.XrTableCell112, Me.XrTableCell115, Me.XrTableCell26, Me.XrTableCell105, Me.XrTableCell19, Me.XrTableCell24, Me.XrTableCell116, Me.XrTableCell117, Me.XrTableCell118, Me.XrTableCell120, Me.XrTableCell122, Me.XrTableCell119, Me.XrTableCell121, Me.XrTableCell123})
        Me.XrTable17.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow28, Me.XrTableRow29})
        Me.ReportFooter.Controls.Add(Me.XrTable17)
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.ReportHeader, Me.ReportFooter})
    End Sub

End Class
