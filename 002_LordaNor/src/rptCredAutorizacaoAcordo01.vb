''' <summary>
''' Carnê do Acordo: a tela que imprime preenche os rótulos e o DataSource antes de ShowPreview/Print.
''' </summary>
Public Class rptCredAutorizacaoAcordo01

End Class
