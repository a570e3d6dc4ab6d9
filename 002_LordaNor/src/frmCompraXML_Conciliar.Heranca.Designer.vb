Partial Class frmCompraXML_Conciliar
    Inherits DevExpress.XtraEditors.XtraForm

End Class
