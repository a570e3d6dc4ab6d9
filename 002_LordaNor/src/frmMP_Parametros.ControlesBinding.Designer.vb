Partial Class frmMP_Parametros
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents NfecfopBindingSource As BindingSource
    Friend WithEvents DsNFE As dsNFE
    Friend WithEvents VendapagtoBindingSource As BindingSource
    Friend WithEvents DsVenda As dsVenda
End Class
