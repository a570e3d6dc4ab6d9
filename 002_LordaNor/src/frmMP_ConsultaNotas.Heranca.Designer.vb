Partial Class frmMP_ConsultaNotas
    Inherits DevExpress.XtraEditors.XtraForm

End Class
