Partial Class frmOutrosParametros
    Inherits DevExpress.XtraEditors.XtraForm

End Class
