''' <summary>
''' Contrato de Acordo (modelo 03): contrato, nota promissória e carnê de três parcelas por linha de carne03.
''' </summary>
Public Class rptCredContratoAcordo03

End Class
