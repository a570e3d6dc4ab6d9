Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


' Operação do serviço usada pela tela frmCDESC_MassaZenmetec.
Partial Public Class ServiceNVRetaguarda
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCDESC_MassaZenmetec_salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCDESC_MassaZenmetec_salvar(ByVal wn_registro As Integer, ByVal tbClientes As System.Data.DataTable) As System.Data.DataTable
        ' The whole tbClientes table, schema and rows, travels inside this single request after
        ' wn_registro, so its size sets the message size. The call blocks until the server answers
        ' or the proxy's Timeout elapses.
        Dim results() As Object = Me.Invoke("frmCDESC_MassaZenmetec_salvar", New Object() {wn_registro, tbClientes})
        ' Casts the first reply slot to DataTable. With Option Strict Off, a reply of another type
        ' fails here at run time with an InvalidCastException.
        Return CType(results(0),System.Data.DataTable)
    End Function

End Class
