Partial Class frmNFE_cfopmanutencao
    Inherits DevExpress.XtraEditors.XtraForm

End Class
