' Tela de abertura (exibir_splash / fechar_splash).
Public Class SplashScreen1
End Class
