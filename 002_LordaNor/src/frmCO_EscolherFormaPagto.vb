' The payment-form choice of the card reconciliation: the same dialog as frmEscolherFormaPagto.
Public Class frmCO_EscolherFormaPagto
    Inherits frmEscolherFormaPagto

End Class
