''' <summary>
''' Carnê (modelo 01): cada linha de carne01 imprime uma parcela marcada.
''' </summary>
Public Class rptCredCarne01

End Class
