Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols


' Operations of the service that the marketplace order screens call and the other pieces of this proxy do not declare.
Partial Public Class ServiceNVRetaguarda
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Auto_StatusConferidoLoja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Auto_StatusConferidoLoja(ByVal wn_registro As Integer, ByVal tbPedidos As System.Data.DataTable) As System.Data.DataTable
        Dim results() As Object = Me.Invoke("frmMP_Auto_StatusConferidoLoja", New Object() {wn_registro, tbPedidos})
        Return CType(results(0),System.Data.DataTable)
    End Function
End Class
