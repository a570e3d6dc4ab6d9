Partial Class frmMP_Pedidos
    Inherits DevExpress.XtraEditors.XtraForm

End Class
