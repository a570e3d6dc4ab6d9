Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


' Operations of the service that the XML reconciliation screen of part 002 calls.
Partial Public Class ServiceNVRetaguarda
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsNFE_Pedidos_Candidatos_Conciliacao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsNFE_Pedidos_Candidatos_Conciliacao(ByVal wn_registro As Integer, ByVal wn_codigorepositorio As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wc_cnpjfornecedor As String, ByVal wc_chaveacesso As String) As System.Data.DataSet
        ' Invoke finds the proxy method by this exact name, writes the seven values as a wrapped
        ' literal SOAP body whose child elements take the parameter names, and blocks until the
        ' reply arrives. The values are matched to those elements by position, so swapping
        ' wd_inicio and wd_final in the array would still compile and would send each date under
        ' the other's name.
        Dim results() As Object = Me.Invoke("dsNFE_Pedidos_Candidatos_Conciliacao", New Object() {wn_registro, wn_codigorepositorio, wd_inicio, wd_final, wn_loja, wc_cnpjfornecedor, wc_chaveacesso})
        ' The reply's first slot holds the return value, since the method has no ByRef parameters,
        ' and it is cast back to DataSet for the caller.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_SalvarConciliacaoXML", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_SalvarConciliacaoXML(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_codloja As Integer, ByVal wn_chavefornecedor As Integer, ByVal wn_usuario As Integer, ByVal tbItens As System.Data.DataTable, ByVal wl_lancarpagar As Boolean, ByVal wc_obs As String) As System.Data.DataTable
        ' The eight values go out in declared order, with wl_lancarpagar written as an XML
        ' boolean. tbItens must carry a TableName, because a DataTable without one cannot be
        ' written to XML and the call fails before anything is posted.
        Dim results() As Object = Me.Invoke("frmNFE_SalvarConciliacaoXML", New Object() {wn_registro, wn_codigo, wn_codloja, wn_chavefornecedor, wn_usuario, tbItens, wl_lancarpagar, wc_obs})
        ' A server fault surfaces earlier as a SoapException from Invoke, so this cast runs only
        ' on a normal reply.
        Return CType(results(0),System.Data.DataTable)
    End Function
End Class
