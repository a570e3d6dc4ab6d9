''' <summary>
''' Etiqueta de Ponto: a tela que imprime preenche os rótulos e o DataSource antes de ShowPreview/Print.
''' </summary>
Public Class rptEtiquetaPonto

End Class
