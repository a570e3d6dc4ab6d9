' Declares rptCredContrato04 with an empty body and imports the DevExpress XtraReports UI
' namespace.
Imports DevExpress.XtraReports.UI
Public Class rptCredContrato04

End Class
