Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Web.Services.Description

Namespace webdne

    ' Client of the postcode service (ServiceSoap, SOAP 1.1). The caller sets the address through
    ' Endpoint.Address (wc_cnWebDNE).
    <WebServiceBinding(Name:="ServiceSoap", [Namespace]:="http://tempuri.org/")>
    Public Class ServiceSoapClient
        Inherits SoapHttpClientProtocol
        Implements ServiceSoap

        Public ReadOnly Property Endpoint As ClienteSoapEndpoint

        Public Sub New()
            ' The endpoint writes any assigned address into Url, and Invoke below uses that Url,
            ' so assign Endpoint.Address before calling consulta_cep.
            Endpoint = New ClienteSoapEndpoint(Me)
        End Sub

        <SoapDocumentMethod("http://tempuri.org/consulta_cep", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
        Public Function consulta_cep(ByVal wn_sistema As Integer, ByVal wn_origem As Integer, ByVal wn_cep As Integer) As DataSet Implements ServiceSoap.consulta_cep
            ' The three integers go in signature order. The postcode travels as a number, so
            ' 01001000 is sent as 1001000 without its leading zero. The result is cast to DataSet.
            Return CType(Me.Invoke("consulta_cep", New Object() {wn_sistema, wn_origem, wn_cep})(0), DataSet)
        End Function

    End Class

End Namespace
