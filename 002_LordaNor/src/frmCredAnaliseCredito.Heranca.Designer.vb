Partial Class frmCredAnaliseCredito
    Inherits DevExpress.XtraEditors.XtraForm

End Class
