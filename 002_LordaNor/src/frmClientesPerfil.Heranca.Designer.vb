Partial Class frmClientesPerfil
    Inherits DevExpress.XtraEditors.XtraForm

End Class
