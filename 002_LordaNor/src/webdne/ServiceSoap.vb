' Declares a WCF client contract with one SOAP operation that sends three integers and receives a
' DataSet.
Option Strict On
Option Explicit On


Namespace webdne
    
    ''' <summary>
    ''' Endpoint configuration must reference this ConfigurationName as its contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="webdne.ServiceSoap")>  _
    Public Interface ServiceSoap
        
        ''' <summary>
        ''' ReplyAction "*" accepts any reply action, and XmlSerializer handles the messages and
        ''' SOAP faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/consulta_cep", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function consulta_cep(ByVal wn_sistema As Integer, ByVal wn_origem As Integer, ByVal wn_cep As Integer) As System.Data.DataSet
    End Interface
    
End Namespace
