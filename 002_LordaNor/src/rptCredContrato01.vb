' Declares an empty class, importing DevExpress and .NET printing namespaces.
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Public Class rptCredContrato01

End Class
