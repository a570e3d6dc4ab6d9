''' <summary>
''' Holds two plain data shapes with no logic: an issued token with its type, access value, lifetime
''' and refresh value, and an error flag with type and message.
''' </summary>
Public Class Autenticacao

    Public Class Token
        Public Property token_type As String
        Public Property access_token As String
        Public Property expires_in As Integer
        Public Property refresh_token As String
    End Class

    Public Class ErroAutenticacao
        Public Property _error As Boolean
        Public Property type As String
        Public Property message As String
    End Class

End Class
