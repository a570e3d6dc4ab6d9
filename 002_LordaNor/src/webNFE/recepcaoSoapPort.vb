Imports System.ServiceModel

Namespace webNFE

    <ServiceContract([Namespace]:="InvoiCy", ConfigurationName:="webNFE.recepcaoSoapPort")>
    Public Interface recepcaoSoapPort

        <OperationContract(Action:="InvoiCyaction/ARECEPCAO.Execute", ReplyAction:="*")>
        Function Execute(ByVal request As ExecuteRequest) As ExecuteResponse

        ''' <summary>
        ''' Shares the action of Execute, so both are one operation in synchronous and task forms.
        ''' ReplyAction "*" accepts a reply with any action.
        ''' </summary>
        <OperationContract(Action:="InvoiCyaction/ARECEPCAO.Execute", ReplyAction:="*")>
        Function ExecuteAsync(ByVal request As ExecuteRequest) As Task(Of ExecuteResponse)
    End Interface

End Namespace
