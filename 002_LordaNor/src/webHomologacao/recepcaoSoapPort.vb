' Declares a service contract with one SOAP operation offered in a blocking form and a Task-based
' form; both share one action, so a client channel sends an ExecuteRequest and receives an
' ExecuteResponse.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Threading.Tasks

Namespace webHomologacao
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="InvoiCy", ConfigurationName:="webHomologacao.recepcaoSoapPort")>  _
    Public Interface recepcaoSoapPort
        
        <System.ServiceModel.OperationContractAttribute(Action:="InvoiCyaction/ARECEPCAO.Execute", ReplyAction:="*")>  _
        Function Execute(ByVal request As ExecuteRequest) As ExecuteResponse
        
        ''' <summary>
        ''' The Async suffix and shared Action make this the asynchronous form of Execute, not a
        ''' second operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="InvoiCyaction/ARECEPCAO.Execute", ReplyAction:="*")>  _
        Function ExecuteAsync(ByVal request As ExecuteRequest) As Task(Of ExecuteResponse)
    End Interface
    
End Namespace
