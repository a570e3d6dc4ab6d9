Partial Class frmInventario
    Inherits DevExpress.XtraEditors.XtraForm

End Class
