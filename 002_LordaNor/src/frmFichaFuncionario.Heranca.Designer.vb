Partial Class frmFichaFuncionario
    Inherits DevExpress.XtraEditors.XtraForm

End Class
