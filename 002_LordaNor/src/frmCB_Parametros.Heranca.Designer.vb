Partial Class frmCB_Parametros
    Inherits DevExpress.XtraEditors.XtraForm

End Class
