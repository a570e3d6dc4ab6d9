''' <summary>
''' Fechamento de Caixa: a tela que imprime preenche os rótulos e o DataSource antes de ShowPreview/Print.
''' </summary>
Public Class rptFechamentoCaixa

End Class
