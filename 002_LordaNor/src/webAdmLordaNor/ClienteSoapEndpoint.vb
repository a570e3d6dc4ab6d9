Imports System.Web.Services.Protocols

' Endpoint of the SOAP clients that the callers address WCF-style (client.Endpoint.Address = ...):
' setting the address points the client's Url at it.
Public Class ClienteSoapEndpoint
    Private ReadOnly wo_cliente As SoapHttpClientProtocol
    Private wo_endereco As System.ServiceModel.EndpointAddress

    Public Sub New(ByVal cliente As SoapHttpClientProtocol)
        wo_cliente = cliente
    End Sub

    Public Property Address As System.ServiceModel.EndpointAddress
        Get
            Return wo_endereco
        End Get
        Set(value As System.ServiceModel.EndpointAddress)
            wo_endereco = value
            wo_cliente.Url = value.Uri.AbsoluteUri
        End Set
    End Property
End Class
