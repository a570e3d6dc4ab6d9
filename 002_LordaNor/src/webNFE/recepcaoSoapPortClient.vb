Namespace webNFE

    ' Request and reply of Execute: <Execute><Invoicy/></Execute> and
    ' <ExecuteResponse><Invoicyretorno/></ExecuteResponse>, namespace InvoiCy.
    <System.ServiceModel.MessageContract(WrapperName:="Execute", WrapperNamespace:="InvoiCy", IsWrapped:=True)>
    Public Class ExecuteRequest
        ''' <summary>
        ''' Order 0 and the InvoiCy namespace put Invoicy as the sole child of the Execute wrapper,
        ''' matching what executar serializes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMember([Namespace]:="InvoiCy", Order:=0)>
        Public Invoicy As InvoiCy

        Public Sub New()
        End Sub

        Public Sub New(ByVal Invoicy As InvoiCy)
            Me.Invoicy = Invoicy
        End Sub
    End Class

    <System.ServiceModel.MessageContract(WrapperName:="ExecuteResponse", WrapperNamespace:="InvoiCy", IsWrapped:=True)>
    Public Class ExecuteResponse
        <System.ServiceModel.MessageBodyMember([Namespace]:="InvoiCy", Order:=0)>
        Public Invoicyretorno As Invoicyretorno

        Public Sub New()
        End Sub

        Public Sub New(ByVal Invoicyretorno As Invoicyretorno)
            Me.Invoicyretorno = Invoicyretorno
        End Sub
    End Class

    ' Client of the production NF-e issuing service; its address is the environment
    ' variable LN_WEBNFE_URL.
    Public Class recepcaoSoapPortClient
        Implements recepcaoSoapPort

        Private ReadOnly wc_endereco As String

        Public Sub New()
            ' Reads LN_WEBNFE_URL once. If it is unset or empty, endereco_servico throws
            ' InvalidOperationException here, so every instance holds a non-empty address.
            wc_endereco = EnvioInvoiCy.endereco_servico("LN_WEBNFE_URL")
        End Sub

        Public Function Execute(ByVal request As ExecuteRequest) As ExecuteResponse Implements recepcaoSoapPort.Execute
            ' Delegates to executar with the production address. SOAP faults and a reply without
            ' Invoicyretorno arrive as exceptions.
            Return New ExecuteResponse(EnvioInvoiCy.executar(Of Invoicyretorno)(wc_endereco, request.Invoicy))
        End Function

        Public Function ExecuteAsync(ByVal request As ExecuteRequest) As Task(Of ExecuteResponse) Implements recepcaoSoapPort.ExecuteAsync
            ' The async form only wraps Execute in Task.Run, so it still blocks a pool thread for
            ' the whole request.
            Return Task.Run(Function() Execute(request))
        End Function
    End Class

End Namespace
