''' <summary>
''' Endereço: a tela que imprime preenche os rótulos e o DataSource antes de ShowPreview/Print.
''' </summary>
Public Class rptEndereco01

End Class
