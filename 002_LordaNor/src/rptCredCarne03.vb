''' <summary>
''' Carnê (modelo 03): cada linha de carne01 imprime uma parcela marcada.
''' </summary>
Public Class rptCredCarne03

End Class
