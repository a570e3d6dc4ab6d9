''' <summary>
''' Autorização de Compra (modelo 02): a tela que imprime preenche os rótulos antes de ShowPreview/Print.
''' </summary>
Public Class rptCredAutorizacaoCompra02

End Class
