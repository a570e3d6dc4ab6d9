' A janela de espera da parte 001 serve aqui também (exibir_aguardando / fechar_aguardando).
Public Class frmAguardando
    Inherits ObraTo.frmAguardando
End Class
