Partial Class frmNFE_emissornovo
    Inherits DevExpress.XtraEditors.XtraForm

End Class
