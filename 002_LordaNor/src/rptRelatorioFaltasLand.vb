''' <summary>
''' Relatório de Faltas (paisagem): a tela que imprime preenche os rótulos e o DataSource antes de ShowPreview/Print.
''' </summary>
Public Class rptRelatorioFaltasLand

End Class
