Imports ObraTo.webLordaNorRetaguarda
Namespace Global.ObraTo
''' <summary>
''' Shared state between the message routines in Rotinas and the dialog forms: title, body, color
''' keyword and the confirmation flag.
''' </summary>
Module VariaveisPublicas
    Public wc_mensagem_titulo As String
    Public wc_mensagem_corpo As String
    Public wl_mensagem_confirma As Boolean
    Public wc_mensagem_cor As String
    Public wl_confirma As Boolean
    Public wc_senhafornecida As String
    Public wc_ipDataCenter As String = "203.0.113.10"
End Module
End Namespace
