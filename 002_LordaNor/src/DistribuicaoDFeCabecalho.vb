''' <summary>
''' Plain bag of thirteen String auto-properties with no logic; nothing parses or checks them, so
''' values like MaxNSU and UltNSU stay text and compare as text, not as numbers.
''' </summary>
Public Class DistribuicaoDFeCabecalho
    Public Property CStat As String

    Public Property CUF As String

    Public Property DhRecbto As String

    Public Property Msg As String

    Public Property VerAplic As String

    Public Property Versao As String

    Public Property XMotivo As String

    Public Property Arquivo As String

    Public Property DhResp As String

    Public Property IndCont As String

    Public Property MaxNSU As String

    Public Property TpAmb As String

    Public Property UltNSU As String

End Class
