' Stand-in for the DevExpress XtraEditors library (not served by any registry): plain Windows Forms controls.
Namespace DevExpress.XtraEditors
    Public Class XtraForm
        Inherits System.Windows.Forms.Form
    End Class
End Namespace
