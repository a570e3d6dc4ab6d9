''' <summary>
''' Relatório de Faltas: a tela que imprime preenche os rótulos e o DataSource antes de ShowPreview/Print.
''' </summary>
Public Class rptRelatorioFaltas

End Class
