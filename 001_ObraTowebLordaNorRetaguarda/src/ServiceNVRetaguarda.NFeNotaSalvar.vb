' Exposes a set of remote SOAP operations as ordinary methods on this client. Each operation has a
' blocking function that sends its arguments through the inherited Invoke and casts the first
' result. Most also have a pair of Async overloads that start the same request through InvokeAsync
' and report back by raising an event. The async path runs in a fixed order: the short overload
' forwards Nothing as userState, the full overload creates its completion delegate on first use,
' and the base class calls the matching private On…OperationCompleted method when the reply
' arrives, which wraps the outcome in event args. Each operation keeps its own delegate field and
' event, so pending calls of different operations never share completion state, and every request
' shown sends wn_registro as its first argument.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ServiceNVRetaguarda
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback for the InserirBloco64NFE request. It receives the outcome of a finished
    ''' InvokeAsync as an InvokeCompletedEventArgs boxed as Object, because the base class calls it
    ''' through a SendOrPostCallback.
    ''' </summary>
    Private Sub OnfrmMP_InserirBloco64NFEOperationCompleted(ByVal arg As Object)
        ' The …CompletedEvent field is the hidden delegate that VB keeps behind the event, and it
        ' is Nothing while nobody is subscribed. RaiseEvent on its own would already do nothing in
        ' that case, so this test only avoids building an args object that no one would read.
        If (Not (Me.frmMP_InserirBloco64NFECompletedEvent) Is Nothing) Then
            ' The cast is required because the callback parameter is typed Object. Anything other
            ' than InvokeCompletedEventArgs arriving here would throw InvalidCastException inside
            ' the completion path.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied across unchanged, so the event
            ' carries exactly what the base class reported. A handler should check Error and
            ' Cancelled before it relies on a result.
            RaiseEvent frmMP_InserirBloco64NFECompleted(Me, New frmMP_InserirBloco64NFECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wrapped style puts the arguments inside one element named after the operation, and Literal
    ''' adds no SOAP encoding types. The SoapAction and both tempuri.org namespaces must match what
    ''' the service publishes, or the request will not be routed to this operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_CarregarNFE_para_Integracao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_CarregarNFE_para_Integracao(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer) As System.Data.DataTable
        ' Invoke finds the operation by this string, which must equal the name of the method
        ' carrying the attribute. It then serializes the array by position, so the array order
        ' must follow the parameter list. A SOAP fault surfaces as a SoapException, and nothing is
        ' returned.
        Dim results() As Object = Me.Invoke("frmMP_CarregarNFE_para_Integracao", New Object() {wn_registro, wn_codpedido})
        ' Element 0 of the results array holds the return value, and any ByRef values would follow
        ' it. A Nothing reply comes through as Nothing, while a reply of another type throws
        ' InvalidCastException.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState. Completion events started through this overload therefore
    ''' cannot be told apart by their UserState.
    ''' </summary>
    Public Overloads Sub frmMP_CarregarNFE_para_IntegracaoAsync(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer)
        Me.frmMP_CarregarNFE_para_IntegracaoAsync(wn_registro, wn_codpedido, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns without waiting for the reply. The result, an error or a cancellation all arrive
    ''' later through frmMP_CarregarNFE_para_IntegracaoCompleted, and userState comes back unchanged
    ''' in the event args so the caller can match replies to requests.
    ''' </summary>
    Public Overloads Sub frmMP_CarregarNFE_para_IntegracaoAsync(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal userState As Object)
        ' The completion delegate is built on the first async call and reused for every later one.
        ' All pending calls of this operation therefore share one callback and are distinguished
        ' only by their userState.
        If (Me.frmMP_CarregarNFE_para_IntegracaoOperationCompleted Is Nothing) Then
            Me.frmMP_CarregarNFE_para_IntegracaoOperationCompleted = AddressOf Me.OnfrmMP_CarregarNFE_para_IntegracaoOperationCompleted
        End If
        ' Uses the same operation name and argument order as the blocking version. The base class
        ' posts the delegate through the caller's synchronization context, so a call started on a
        ' UI thread gets its event back on that thread.
        Me.InvokeAsync("frmMP_CarregarNFE_para_Integracao", New Object() {wn_registro, wn_codpedido}, Me.frmMP_CarregarNFE_para_IntegracaoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base class's generic completion data into this operation's own event args.
    ''' Nothing happens when the event has no handlers.
    ''' </summary>
    Private Sub OnfrmMP_CarregarNFE_para_IntegracaoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmMP_CarregarNFE_para_IntegracaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmMP_CarregarNFE_para_IntegracaoCompleted(Me, New frmMP_CarregarNFE_para_IntegracaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends three integers in the order registro, codpedidomp, codnota. All three are Integer, so
    ''' swapping the two codes at a call site compiles without warning and sends each value to the
    ''' other's element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_VincularPedidoNFe_Velmerex", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_VincularPedidoNFe_Velmerex(ByVal wn_registro As Integer, ByVal wn_codpedidomp As Integer, ByVal wn_codnota As Integer) As System.Data.DataTable
        ' The array order here must stay in step with the signature above. Invoke serializes by
        ' position, so reordering only one of the two changes what the server receives.
        Dim results() As Object = Me.Invoke("frmMP_VincularPedidoNFe_Velmerex", New Object() {wn_registro, wn_codpedidomp, wn_codnota})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmMP_VincularPedidoNFe_VelmerexAsync(ByVal wn_registro As Integer, ByVal wn_codpedidomp As Integer, ByVal wn_codnota As Integer)
        Me.frmMP_VincularPedidoNFe_VelmerexAsync(wn_registro, wn_codpedidomp, wn_codnota, Nothing)
    End Sub
    
    ''' <summary>
    ''' The full async overload follows the same pattern as the other operations: it creates the
    ''' delegate once, then starts the request with the caller's userState.
    ''' </summary>
    Public Overloads Sub frmMP_VincularPedidoNFe_VelmerexAsync(ByVal wn_registro As Integer, ByVal wn_codpedidomp As Integer, ByVal wn_codnota As Integer, ByVal userState As Object)
        If (Me.frmMP_VincularPedidoNFe_VelmerexOperationCompleted Is Nothing) Then
            Me.frmMP_VincularPedidoNFe_VelmerexOperationCompleted = AddressOf Me.OnfrmMP_VincularPedidoNFe_VelmerexOperationCompleted
        End If
        Me.InvokeAsync("frmMP_VincularPedidoNFe_Velmerex", New Object() {wn_registro, wn_codpedidomp, wn_codnota}, Me.frmMP_VincularPedidoNFe_VelmerexOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMP_VincularPedidoNFe_VelmerexOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmMP_VincularPedidoNFe_VelmerexCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmMP_VincularPedidoNFe_VelmerexCompleted(Me, New frmMP_VincularPedidoNFe_VelmerexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the DataTable operations, this one returns a whole DataSet, so a single reply can
    ''' carry several tables and their relations. The four integers are sent in signature order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsNFE_carreganota", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsNFE_carreganota(ByVal wn_registro As Integer, ByVal wn_codemissor As Integer, ByVal wn_codcfop As Integer, ByVal wn_codnota As Integer) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("dsNFE_carreganota", New Object() {wn_registro, wn_codemissor, wn_codcfop, wn_codnota})
        ' A reply that deserializes to something other than a DataSet makes this cast throw
        ' InvalidCastException rather than converting.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub dsNFE_carreganotaAsync(ByVal wn_registro As Integer, ByVal wn_codemissor As Integer, ByVal wn_codcfop As Integer, ByVal wn_codnota As Integer)
        Me.dsNFE_carreganotaAsync(wn_registro, wn_codemissor, wn_codcfop, wn_codnota, Nothing)
    End Sub
    
    Public Overloads Sub dsNFE_carreganotaAsync(ByVal wn_registro As Integer, ByVal wn_codemissor As Integer, ByVal wn_codcfop As Integer, ByVal wn_codnota As Integer, ByVal userState As Object)
        If (Me.dsNFE_carreganotaOperationCompleted Is Nothing) Then
            Me.dsNFE_carreganotaOperationCompleted = AddressOf Me.OndsNFE_carreganotaOperationCompleted
        End If
        ' The four values go out in the same order as in the blocking call. The DataSet only
        ' becomes available to the caller through dsNFE_carreganotaCompleted.
        Me.InvokeAsync("dsNFE_carreganota", New Object() {wn_registro, wn_codemissor, wn_codcfop, wn_codnota}, Me.dsNFE_carreganotaOperationCompleted, userState)
    End Sub
    
    Private Sub OndsNFE_carreganotaOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsNFE_carreganotaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsNFE_carreganotaCompleted(Me, New dsNFE_carreganotaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' wc_Nome is the only String argument among these lookups and is sent as a plain text element
    ''' next to wn_registro.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsNFE_fornecedor_partenome", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsNFE_fornecedor_partenome(ByVal wn_registro As Integer, ByVal wc_Nome As String) As System.Data.DataTable
        Dim results() As Object = Me.Invoke("dsNFE_fornecedor_partenome", New Object() {wn_registro, wc_Nome})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub dsNFE_fornecedor_partenomeAsync(ByVal wn_registro As Integer, ByVal wc_Nome As String)
        Me.dsNFE_fornecedor_partenomeAsync(wn_registro, wc_Nome, Nothing)
    End Sub
    
    Public Overloads Sub dsNFE_fornecedor_partenomeAsync(ByVal wn_registro As Integer, ByVal wc_Nome As String, ByVal userState As Object)
        If (Me.dsNFE_fornecedor_partenomeOperationCompleted Is Nothing) Then
            Me.dsNFE_fornecedor_partenomeOperationCompleted = AddressOf Me.OndsNFE_fornecedor_partenomeOperationCompleted
        End If
        ' Both arguments travel unchanged to InvokeAsync, and the reply table is delivered through
        ' dsNFE_fornecedor_partenomeCompleted.
        Me.InvokeAsync("dsNFE_fornecedor_partenome", New Object() {wn_registro, wc_Nome}, Me.dsNFE_fornecedor_partenomeOperationCompleted, userState)
    End Sub
    
    Private Sub OndsNFE_fornecedor_partenomeOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsNFE_fornecedor_partenomeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsNFE_fornecedor_partenomeCompleted(Me, New dsNFE_fornecedor_partenomeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation returns a plain Integer rather than a table, so the blocking call yields the
    ''' number directly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsNFE_numero_nota", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsNFE_numero_nota(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer) As Integer
        Dim results() As Object = Me.Invoke("dsNFE_numero_nota", New Object() {wn_registro, wn_codigoloja})
        ' CType on a Nothing value gives 0 in VB. An empty first slot would therefore read as the
        ' number 0 instead of throwing, which makes 0 indistinguishable from a real reply of 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub dsNFE_numero_notaAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer)
        Me.dsNFE_numero_notaAsync(wn_registro, wn_codigoloja, Nothing)
    End Sub
    
    Public Overloads Sub dsNFE_numero_notaAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal userState As Object)
        If (Me.dsNFE_numero_notaOperationCompleted Is Nothing) Then
            Me.dsNFE_numero_notaOperationCompleted = AddressOf Me.OndsNFE_numero_notaOperationCompleted
        End If
        ' The Integer result of the async call is carried inside dsNumero_notaCompletedEventArgs
        ' built from the same Results array, not returned from this Sub.
        Me.InvokeAsync("dsNFE_numero_nota", New Object() {wn_registro, wn_codigoloja}, Me.dsNFE_numero_notaOperationCompleted, userState)
    End Sub
    
    Private Sub OndsNFE_numero_notaOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsNFE_numero_notaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsNFE_numero_notaCompleted(Me, New dsNFE_numero_notaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a DataSet together with three integers. A DataSet is written as schema plus data, so
    ''' the server receives table and column definitions as well as the rows.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_NotaSalvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_NotaSalvar(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal wn_numeronota As Integer, ByVal dsNota As System.Data.DataSet) As System.Data.DataTable
        ' Only results(0) is read back. Any changes the server makes to its copy of dsNota do not
        ' flow into the caller's DataSet; the reply arrives only as the returned DataTable.
        Dim results() As Object = Me.Invoke("frmNFE_NotaSalvar", New Object() {wn_registro, wn_codigonota, wn_numeronota, dsNota})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmNFE_NotaSalvarAsync(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal wn_numeronota As Integer, ByVal dsNota As System.Data.DataSet)
        Me.frmNFE_NotaSalvarAsync(wn_registro, wn_codigonota, wn_numeronota, dsNota, Nothing)
    End Sub
    
    Public Overloads Sub frmNFE_NotaSalvarAsync(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal wn_numeronota As Integer, ByVal dsNota As System.Data.DataSet, ByVal userState As Object)
        If (Me.frmNFE_NotaSalvarOperationCompleted Is Nothing) Then
            Me.frmNFE_NotaSalvarOperationCompleted = AddressOf Me.OnfrmNFE_NotaSalvarOperationCompleted
        End If
        Me.InvokeAsync("frmNFE_NotaSalvar", New Object() {wn_registro, wn_codigonota, wn_numeronota, dsNota}, Me.frmNFE_NotaSalvarOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmNFE_NotaSalvarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmNFE_NotaSalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmNFE_NotaSalvarCompleted(Me, New frmNFE_NotaSalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends only wn_registro and the DataSet. Compared with frmNFE_NotaSalvar, no wn_codigonota
    ''' and no wn_numeronota are passed.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_NotaSalvar_SemNumeracao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_NotaSalvar_SemNumeracao(ByVal wn_registro As Integer, ByVal dsNota As System.Data.DataSet) As System.Data.DataTable
        ' The two-element array must keep wn_registro first and dsNota second to match the
        ' signature.
        Dim results() As Object = Me.Invoke("frmNFE_NotaSalvar_SemNumeracao", New Object() {wn_registro, dsNota})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmNFE_NotaSalvar_SemNumeracaoAsync(ByVal wn_registro As Integer, ByVal dsNota As System.Data.DataSet)
        Me.frmNFE_NotaSalvar_SemNumeracaoAsync(wn_registro, dsNota, Nothing)
    End Sub
    
    Public Overloads Sub frmNFE_NotaSalvar_SemNumeracaoAsync(ByVal wn_registro As Integer, ByVal dsNota As System.Data.DataSet, ByVal userState As Object)
        If (Me.frmNFE_NotaSalvar_SemNumeracaoOperationCompleted Is Nothing) Then
            Me.frmNFE_NotaSalvar_SemNumeracaoOperationCompleted = AddressOf Me.OnfrmNFE_NotaSalvar_SemNumeracaoOperationCompleted
        End If
        Me.InvokeAsync("frmNFE_NotaSalvar_SemNumeracao", New Object() {wn_registro, dsNota}, Me.frmNFE_NotaSalvar_SemNumeracaoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmNFE_NotaSalvar_SemNumeracaoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmNFE_NotaSalvar_SemNumeracaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmNFE_NotaSalvar_SemNumeracaoCompleted(Me, New frmNFE_NotaSalvar_SemNumeracaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes sixteen positional arguments. w_cpf, w_cnpj, w_razao and w_cnpjdestino are all String,
    ''' and the four amounts are all Single, so a swapped neighbouring pair compiles and is sent to
    ''' the wrong element without any error.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_NfeGravarXMLRecebimento", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_NfeGravarXMLRecebimento(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal w_chaveacessonfe As String, ByVal w_numeronf As Integer, ByVal w_serienf As String, ByVal w_valornf As Single, ByVal w_emissaonf As Date, ByVal w_codpessoa As Integer, ByVal w_cpf As String, ByVal w_cnpj As String, ByVal w_razao As String, ByVal w_cnpjdestino As String, ByVal w_xmlrecebimento As String, ByVal w_valoricms As Single, ByVal w_valorpis As Single, ByVal w_valorcofins As Single) As System.Data.DataTable
        ' The array lists all sixteen values in signature order. The Single amounts keep only
        ' about seven significant digits, so a total of 1234567.89 is already 1234567.875 before
        ' it is serialized.
        Dim results() As Object = Me.Invoke("frmNFE_NfeGravarXMLRecebimento", New Object() {wn_registro, wn_codigo, w_chaveacessonfe, w_numeronf, w_serienf, w_valornf, w_emissaonf, w_codpessoa, w_cpf, w_cnpj, w_razao, w_cnpjdestino, w_xmlrecebimento, w_valoricms, w_valorpis, w_valorcofins})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmNFE_NfeGravarXMLRecebimentoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal w_chaveacessonfe As String, ByVal w_numeronf As Integer, ByVal w_serienf As String, ByVal w_valornf As Single, ByVal w_emissaonf As Date, ByVal w_codpessoa As Integer, ByVal w_cpf As String, ByVal w_cnpj As String, ByVal w_razao As String, ByVal w_cnpjdestino As String, ByVal w_xmlrecebimento As String, ByVal w_valoricms As Single, ByVal w_valorpis As Single, ByVal w_valorcofins As Single)
        Me.frmNFE_NfeGravarXMLRecebimentoAsync(wn_registro, wn_codigo, w_chaveacessonfe, w_numeronf, w_serienf, w_valornf, w_emissaonf, w_codpessoa, w_cpf, w_cnpj, w_razao, w_cnpjdestino, w_xmlrecebimento, w_valoricms, w_valorpis, w_valorcofins, Nothing)
    End Sub
    
    Public Overloads Sub frmNFE_NfeGravarXMLRecebimentoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal w_chaveacessonfe As String, ByVal w_numeronf As Integer, ByVal w_serienf As String, ByVal w_valornf As Single, ByVal w_emissaonf As Date, ByVal w_codpessoa As Integer, ByVal w_cpf As String, ByVal w_cnpj As String, ByVal w_razao As String, ByVal w_cnpjdestino As String, ByVal w_xmlrecebimento As String, ByVal w_valoricms As Single, ByVal w_valorpis As Single, ByVal w_valorcofins As Single, ByVal userState As Object)
        If (Me.frmNFE_NfeGravarXMLRecebimentoOperationCompleted Is Nothing) Then
            Me.frmNFE_NfeGravarXMLRecebimentoOperationCompleted = AddressOf Me.OnfrmNFE_NfeGravarXMLRecebimentoOperationCompleted
        End If
        ' w_xmlrecebimento is sent as an ordinary string element, so the serializer escapes any
        ' XML it holds as text instead of embedding it as markup. The w_emissaonf Date goes out as
        ' an XML date-time value.
        Me.InvokeAsync("frmNFE_NfeGravarXMLRecebimento", New Object() {wn_registro, wn_codigo, w_chaveacessonfe, w_numeronf, w_serienf, w_valornf, w_emissaonf, w_codpessoa, w_cpf, w_cnpj, w_razao, w_cnpjdestino, w_xmlrecebimento, w_valoricms, w_valorpis, w_valorcofins}, Me.frmNFE_NfeGravarXMLRecebimentoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmNFE_NfeGravarXMLRecebimentoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmNFE_NfeGravarXMLRecebimentoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmNFE_NfeGravarXMLRecebimentoCompleted(Me, New frmNFE_NfeGravarXMLRecebimentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the note code and an access-key string and returns a DataTable. This is one of the
    ''' shorter calls, with three positional arguments.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_ComplementoICMS_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_ComplementoICMS_Salvar(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal wc_chaveacesso As String) As System.Data.DataTable
        Dim results() As Object = Me.Invoke("frmNFE_ComplementoICMS_Salvar", New Object() {wn_registro, wn_codigonota, wc_chaveacesso})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmNFE_ComplementoICMS_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal wc_chaveacesso As String)
        Me.frmNFE_ComplementoICMS_SalvarAsync(wn_registro, wn_codigonota, wc_chaveacesso, Nothing)
    End Sub
    
    Public Overloads Sub frmNFE_ComplementoICMS_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal wc_chaveacesso As String, ByVal userState As Object)
        If (Me.frmNFE_ComplementoICMS_SalvarOperationCompleted Is Nothing) Then
            Me.frmNFE_ComplementoICMS_SalvarOperationCompleted = AddressOf Me.OnfrmNFE_ComplementoICMS_SalvarOperationCompleted
        End If
        Me.InvokeAsync("frmNFE_ComplementoICMS_Salvar", New Object() {wn_registro, wn_codigonota, wc_chaveacesso}, Me.frmNFE_ComplementoICMS_SalvarOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmNFE_ComplementoICMS_SalvarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmNFE_ComplementoICMS_SalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmNFE_ComplementoICMS_SalvarCompleted(Me, New frmNFE_ComplementoICMS_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes three Single totals plus a DataTable. A DataTable can only be serialized when its
    ''' TableName is set; with no name, the serializer throws before anything is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_AjsuteImpostos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_AjsuteImpostos(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal wn_toticms As Single, ByVal wn_totpis As Single, ByVal wn_totcofins As Single, ByVal tbImpostos As System.Data.DataTable) As System.Data.DataTable
        ' The six values keep signature order. Note that tbImpostos is written whole, including
        ' its schema, into the request.
        Dim results() As Object = Me.Invoke("frmNFE_AjsuteImpostos", New Object() {wn_registro, wn_codigonota, wn_toticms, wn_totpis, wn_totcofins, tbImpostos})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmNFE_AjsuteImpostosAsync(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal wn_toticms As Single, ByVal wn_totpis As Single, ByVal wn_totcofins As Single, ByVal tbImpostos As System.Data.DataTable)
        Me.frmNFE_AjsuteImpostosAsync(wn_registro, wn_codigonota, wn_toticms, wn_totpis, wn_totcofins, tbImpostos, Nothing)
    End Sub
    
    Public Overloads Sub frmNFE_AjsuteImpostosAsync(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal wn_toticms As Single, ByVal wn_totpis As Single, ByVal wn_totcofins As Single, ByVal tbImpostos As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmNFE_AjsuteImpostosOperationCompleted Is Nothing) Then
            Me.frmNFE_AjsuteImpostosOperationCompleted = AddressOf Me.OnfrmNFE_AjsuteImpostosOperationCompleted
        End If
        ' The DataTable is passed by reference into the argument array. Its contents are read when
        ' the request is serialized, not when this line runs.
        Me.InvokeAsync("frmNFE_AjsuteImpostos", New Object() {wn_registro, wn_codigonota, wn_toticms, wn_totpis, wn_totcofins, tbImpostos}, Me.frmNFE_AjsuteImpostosOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmNFE_AjsuteImpostosOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmNFE_AjsuteImpostosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmNFE_AjsuteImpostosCompleted(Me, New frmNFE_AjsuteImpostosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends one DataSet with wn_registro and reads back a single DataTable from results(0).
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_CapturarXML_DataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_CapturarXML_DataSet(ByVal wn_registro As Integer, ByVal ds As System.Data.DataSet) As System.Data.DataTable
        Dim results() As Object = Me.Invoke("frmNFE_CapturarXML_DataSet", New Object() {wn_registro, ds})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmNFE_CapturarXML_DataSetAsync(ByVal wn_registro As Integer, ByVal ds As System.Data.DataSet)
        Me.frmNFE_CapturarXML_DataSetAsync(wn_registro, ds, Nothing)
    End Sub
    
    Public Overloads Sub frmNFE_CapturarXML_DataSetAsync(ByVal wn_registro As Integer, ByVal ds As System.Data.DataSet, ByVal userState As Object)
        If (Me.frmNFE_CapturarXML_DataSetOperationCompleted Is Nothing) Then
            Me.frmNFE_CapturarXML_DataSetOperationCompleted = AddressOf Me.OnfrmNFE_CapturarXML_DataSetOperationCompleted
        End If
        Me.InvokeAsync("frmNFE_CapturarXML_DataSet", New Object() {wn_registro, ds}, Me.frmNFE_CapturarXML_DataSetOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmNFE_CapturarXML_DataSetOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmNFE_CapturarXML_DataSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmNFE_CapturarXML_DataSetCompleted(Me, New frmNFE_CapturarXML_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes wn_registro, wn_codigo and one DataSet instead of the sixteen separate arguments of
    ''' frmNFE_NfeGravarXMLRecebimento. The values therefore travel as rows and columns, and the
    ''' compiler no longer checks their individual types.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_NfeGravarXMLRecebimento_DataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_NfeGravarXMLRecebimento_DataSet(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal ds As System.Data.DataSet) As System.Data.DataTable
        Dim results() As Object = Me.Invoke("frmNFE_NfeGravarXMLRecebimento_DataSet", New Object() {wn_registro, wn_codigo, ds})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmNFE_NfeGravarXMLRecebimento_DataSetAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal ds As System.Data.DataSet)
        Me.frmNFE_NfeGravarXMLRecebimento_DataSetAsync(wn_registro, wn_codigo, ds, Nothing)
    End Sub
    
    Public Overloads Sub frmNFE_NfeGravarXMLRecebimento_DataSetAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal ds As System.Data.DataSet, ByVal userState As Object)
        If (Me.frmNFE_NfeGravarXMLRecebimento_DataSetOperationCompleted Is Nothing) Then
            Me.frmNFE_NfeGravarXMLRecebimento_DataSetOperationCompleted = AddressOf Me.OnfrmNFE_NfeGravarXMLRecebimento_DataSetOperationCompleted
        End If
        ' The userState passed here is the only way a caller can link this reply to a particular
        ' request, because the delegate is shared by all calls of this operation.
        Me.InvokeAsync("frmNFE_NfeGravarXMLRecebimento_DataSet", New Object() {wn_registro, wn_codigo, ds}, Me.frmNFE_NfeGravarXMLRecebimento_DataSetOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmNFE_NfeGravarXMLRecebimento_DataSetOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmNFE_NfeGravarXMLRecebimento_DataSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmNFE_NfeGravarXMLRecebimento_DataSetCompleted(Me, New frmNFE_NfeGravarXMLRecebimento_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocks until the reply arrives, sending two integers and returning the DataTable found in
    ''' results(0).
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_AjsuteValorNotaVelmerex", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_AjsuteValorNotaVelmerex(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer) As System.Data.DataTable
        ' Both arguments are Integer and are sent in signature order, with wn_registro first as in
        ' every other request here.
        Dim results() As Object = Me.Invoke("frmNFE_AjsuteValorNotaVelmerex", New Object() {wn_registro, wn_codigonota})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
End Class
