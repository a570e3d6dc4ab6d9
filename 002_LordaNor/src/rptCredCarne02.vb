''' <summary>
''' Carnê (modelo 02): cada linha de carne02 imprime uma parcela marcada, com os dados do cliente.
''' </summary>
Public Class rptCredCarne02

End Class
