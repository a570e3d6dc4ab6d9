''' <summary>
''' DANFE Etiqueta: a tela que imprime preenche os rótulos e o DataSource antes de ShowPreview/Print.
''' </summary>
Public Class rptDanfeEtiqueta1

End Class
