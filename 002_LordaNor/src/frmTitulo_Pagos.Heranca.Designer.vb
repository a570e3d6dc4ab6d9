Partial Class frmTitulo_Pagos
    Inherits DevExpress.XtraEditors.XtraForm

End Class
