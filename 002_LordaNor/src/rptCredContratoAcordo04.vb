''' <summary>
''' Defines a public class with no fields, properties or methods of its own.
''' </summary>
Public Class rptCredContratoAcordo04

End Class
