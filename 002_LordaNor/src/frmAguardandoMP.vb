' Janela de espera do marketplace (exibir_aguardando_marketplace).
Public Class frmAguardandoMP
End Class
