Partial Class frmNFE_Nota
    Inherits DevExpress.XtraEditors.XtraForm

End Class
