''' <summary>
''' Contrato: a tela que imprime preenche os rótulos e o DataSource antes de ShowPreview/Print.
''' </summary>
Public Class rptCredAutorizacaoCompra01

End Class
