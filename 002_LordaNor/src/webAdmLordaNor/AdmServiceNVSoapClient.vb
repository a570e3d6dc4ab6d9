Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Web.Services.Description

Namespace webAdmLordaNor

    ' Client of the licence and NCM service (SOAP 1.1, namespace http://tempuri.org/). The callers
    ' set the address through Endpoint.Address (wc_cnWebVelmerex).
    <WebServiceBinding(Name:="AdmServiceNVSoap", [Namespace]:="http://tempuri.org/")>
    Public Class AdmServiceNVSoapClient
        Inherits SoapHttpClientProtocol

        ''' <summary>
        ''' Holds this client's address wrapper. Assigning Endpoint.Address copies the URI into the
        ''' inherited Url, which every Invoke below posts to. Nothing else here sets Url, so assign
        ''' the address before the first call.
        ''' </summary>
        Public ReadOnly Property Endpoint As ClienteSoapEndpoint

        Public Sub New()
            ' The endpoint keeps a reference to this instance, so each client owns its own
            ' endpoint and address.
            Endpoint = New ClienteSoapEndpoint(Me)
        End Sub

        <SoapDocumentMethod("http://tempuri.org/webvelmerex_verifica_ncm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
        Public Function webvelmerex_verifica_ncm(ByVal wc_ncm As String) As Boolean
            ' Invoke looks up the method's metadata by this name within the class, so the string
            ' must equal the method name. It sends the array values in order and returns the
            ' reply's values, of which index 0 is the result. A SOAP fault surfaces as a
            ' SoapException and a transport failure as a WebException.
            Return CType(Me.Invoke("webvelmerex_verifica_ncm", New Object() {wc_ncm})(0), Boolean)
        End Function

        <SoapDocumentMethod("http://tempuri.org/webvelmerex_verifica_ncm_tributos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
        Public Function webvelmerex_verifica_ncm_tributos(ByVal wc_ncm As String) As DataTable
            ' The result element is read as a DataTable. A Nothing result passes through CType as
            ' Nothing rather than throwing.
            Return CType(Me.Invoke("webvelmerex_verifica_ncm_tributos", New Object() {wc_ncm})(0), DataTable)
        End Function

        <SoapDocumentMethod("http://tempuri.org/webvelmerex_verifica_licenca_disponivel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
        Public Function webvelmerex_verifica_licenca_disponivel(ByVal wc_licenca As String) As DataTable
            ' The licence string is the only argument. The returned table has whatever columns the
            ' service sends, because the client fixes no schema.
            Return CType(Me.Invoke("webvelmerex_verifica_licenca_disponivel", New Object() {wc_licenca})(0), DataTable)
        End Function

        <SoapDocumentMethod("http://tempuri.org/webvelmerex_ativacao_retaguarda", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
        Public Function webvelmerex_ativacao_retaguarda(ByVal wn_codigocliente As Integer, ByVal wc_licenca As String) As Boolean
            ' The array must list the arguments in the same order as the signature, because Invoke
            ' pairs them by position with the parameter names it writes as element names: customer
            ' code first, then licence.
            Return CType(Me.Invoke("webvelmerex_ativacao_retaguarda", New Object() {wn_codigocliente, wc_licenca})(0), Boolean)
        End Function

        <SoapDocumentMethod("http://tempuri.org/webvelmerex_ativacao_loja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
        Public Function webvelmerex_ativacao_loja(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer, ByVal wc_licenca As String, ByVal wc_fantasia As String) As DataTable
            Return CType(Me.Invoke("webvelmerex_ativacao_loja", New Object() {wn_codigocliente, wn_codigoloja, wc_licenca, wc_fantasia})(0), DataTable)
        End Function

        <SoapDocumentMethod("http://tempuri.org/webvelmerex_licencas_da_loja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
        Public Function webvelmerex_licencas_da_loja(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer) As DataTable
            Return CType(Me.Invoke("webvelmerex_licencas_da_loja", New Object() {wn_codigocliente, wn_codigoloja})(0), DataTable)
        End Function

        <SoapDocumentMethod("http://tempuri.org/webvelmerex_cancelar_licenca", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
        Public Function webvelmerex_cancelar_licenca(ByVal wn_codigolicenca As Integer) As Boolean
            ' CType to Boolean only unboxes a Boolean result; a Nothing result would become False.
            Return CType(Me.Invoke("webvelmerex_cancelar_licenca", New Object() {wn_codigolicenca})(0), Boolean)
        End Function

        <SoapDocumentMethod("http://tempuri.org/webvelmerex_aprovar_licenca", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
        Public Function webvelmerex_aprovar_licenca(ByVal wn_codigolicenca As Integer) As Boolean
            Return CType(Me.Invoke("webvelmerex_aprovar_licenca", New Object() {wn_codigolicenca})(0), Boolean)
        End Function

        <SoapDocumentMethod("http://tempuri.org/webvelmerex_fechar_loja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
        Public Function webvelmerex_fechar_loja(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer) As Boolean
            ' Takes the same customer and store pair as webvelmerex_licencas_da_loja and
            ' webvelmerex_licencas_liberar_todas, but yields only a Boolean.
            Return CType(Me.Invoke("webvelmerex_fechar_loja", New Object() {wn_codigocliente, wn_codigoloja})(0), Boolean)
        End Function

        <SoapDocumentMethod("http://tempuri.org/webvelmerex_licencas_liberar_todas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
        Public Function webvelmerex_licencas_liberar_todas(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer) As Boolean
            Return CType(Me.Invoke("webvelmerex_licencas_liberar_todas", New Object() {wn_codigocliente, wn_codigoloja})(0), Boolean)
        End Function

        <SoapDocumentMethod("http://tempuri.org/webvelmerex_criar_grupo_licencas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
        Public Function webvelmerex_criar_grupo_licencas(ByVal wn_codigocliente As Integer, ByVal wn_total As Integer, ByVal wn_adm As Integer, ByVal wn_caixa As Integer, ByVal wn_pdv As Integer) As String
            ' The result string is returned as the service sends it. The four counts go as
            ' separate integers after the customer code.
            Return CType(Me.Invoke("webvelmerex_criar_grupo_licencas", New Object() {wn_codigocliente, wn_total, wn_adm, wn_caixa, wn_pdv})(0), String)
        End Function

        <SoapDocumentMethod("http://tempuri.org/webvelmerex_criar_grupo_licencas_loja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
        Public Function webvelmerex_criar_grupo_licencas_loja(ByVal wn_codigocliente As Integer, ByVal wn_total As Integer, ByVal wn_adm As Integer, ByVal wn_caixa As Integer, ByVal wn_pdv As Integer, ByVal wn_codigoloja As Integer) As String
            ' Same argument list as webvelmerex_criar_grupo_licencas with the store code appended
            ' last, matching the signature order that Invoke relies on.
            Return CType(Me.Invoke("webvelmerex_criar_grupo_licencas_loja", New Object() {wn_codigocliente, wn_total, wn_adm, wn_caixa, wn_pdv, wn_codigoloja})(0), String)
        End Function

    End Class

End Namespace
