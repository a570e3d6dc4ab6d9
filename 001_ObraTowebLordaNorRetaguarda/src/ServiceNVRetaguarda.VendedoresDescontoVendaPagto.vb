' Adds synchronous and asynchronous client calls for a group of remote web service operations to a
' SOAP client class. Each operation can appear in up to three shapes: a blocking method that sends
' the request and casts the first returned value, a pair of ...Async overloads that start the same
' request without waiting, and a private completion handler. On the async path, control runs from
' the overload without userState to the one with it. That overload stores a callback delegate in a
' per-operation field and passes it to InvokeAsync. When the response arrives, the framework calls
' the handler, which wraps the results, error, cancellation flag and userState in a typed event
' args object and raises the operation's Completed event. The operation name string given to
' Invoke and InvokeAsync is how the framework finds the SOAP metadata, so it must exactly match a
' SOAP-attributed method of this class.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ServiceNVRetaguarda
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Forwards with a Nothing userState, so this call cannot later be singled out by CancelAsync,
    ''' and the Completed handler receives Nothing as its UserState.
    ''' </summary>
    Public Overloads Sub frmVendaPagtoStatus_UAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean, ByVal tbLojas As DataTable)
        Me.frmVendaPagtoStatus_UAsync(wn_registro, wn_codigo, wl_ativo, tbLojas, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns as soon as the request is queued; the outcome, including any fault, reaches the
    ''' caller only through the frmVendaPagtoStatus_UCompleted event, never as a return value or an
    ''' exception thrown here.
    ''' </summary>
    Public Overloads Sub frmVendaPagtoStatus_UAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean, ByVal tbLojas As DataTable, ByVal userState As Object)
        ' The completion delegate is created on first use and then kept in the field, so every
        ' later call of this operation on the same instance reuses it instead of allocating a new
        ' one.
        If (Me.frmVendaPagtoStatus_UOperationCompleted Is Nothing) Then
            Me.frmVendaPagtoStatus_UOperationCompleted = AddressOf Me.OnfrmVendaPagtoStatus_UOperationCompleted
        End If
        ' The array is positional: its four elements must follow the parameter order of the
        ' attributed method named by the string, whose metadata decides the element names in the
        ' request. tbLojas is serialized with its schema, and a DataTable with no TableName set
        ' cannot be serialized, so the request cannot be built.
        Me.InvokeAsync("frmVendaPagtoStatus_U", New Object() {wn_registro, wn_codigo, wl_ativo, tbLojas}, Me.frmVendaPagtoStatus_UOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Used only as the InvokeAsync callback; it runs on the context captured when the call
    ''' started, so a handler attached on a UI thread is raised on that thread.
    ''' </summary>
    Private Sub OnfrmVendaPagtoStatus_UOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the response is dropped silently; the check also avoids the
        ' cast and the allocation of the event args.
        If (Not (Me.frmVendaPagtoStatus_UCompletedEvent) Is Nothing) Then
            ' The framework passes an InvokeCompletedEventArgs here, so the cast holds for every
            ' call that arrives through InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' When the call failed or was cancelled, Error or Cancelled is set, so handlers must
            ' check those before reading the payload carried in Results.
            RaiseEvent frmVendaPagtoStatus_UCompleted(Me, New frmVendaPagtoStatus_UCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal, wrapped: the body is one element named after the operation, with one child
    ''' per parameter named after that parameter. Renaming a parameter therefore changes the XML the
    ''' server receives. The first argument is the SOAPAction header value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmVendedoresManutencao_GravaI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmVendedoresManutencao_GravaI(ByVal wn_registro As Integer, ByVal wc_nome As String, ByVal wn_codloja As Integer, ByVal wn_comissao As Single, ByVal tbLojas As DataTable, ByVal wn_codtipo As Integer) As DataTable
        ' Invoke blocks the calling thread until the response arrives. A SOAP fault is thrown to
        ' the caller as a SoapException, and a transport failure as a WebException.
        Dim results() As Object = Me.Invoke("frmVendedoresManutencao_GravaI", New Object() {wn_registro, wc_nome, wn_codloja, wn_comissao, tbLojas, wn_codtipo})
        ' results(0) holds the deserialized return value. If the response carries none, it is
        ' Nothing and CType passes Nothing through, so callers must allow for a Nothing table.
        Return CType(results(0),DataTable)
    End Function
    
    ''' <summary>
    ''' Same six values as the blocking call, plus a Nothing userState.
    ''' </summary>
    Public Overloads Sub frmVendedoresManutencao_GravaIAsync(ByVal wn_registro As Integer, ByVal wc_nome As String, ByVal wn_codloja As Integer, ByVal wn_comissao As Single, ByVal tbLojas As DataTable, ByVal wn_codtipo As Integer)
        Me.frmVendedoresManutencao_GravaIAsync(wn_registro, wc_nome, wn_codloja, wn_comissao, tbLojas, wn_codtipo, Nothing)
    End Sub
    
    ''' <summary>
    ''' A non-Nothing userState is what CancelAsync uses to identify this pending call, and it comes
    ''' back unchanged in the event args so the handler can tell concurrent calls apart.
    ''' </summary>
    Public Overloads Sub frmVendedoresManutencao_GravaIAsync(ByVal wn_registro As Integer, ByVal wc_nome As String, ByVal wn_codloja As Integer, ByVal wn_comissao As Single, ByVal tbLojas As DataTable, ByVal wn_codtipo As Integer, ByVal userState As Object)
        If (Me.frmVendedoresManutencao_GravaIOperationCompleted Is Nothing) Then
            Me.frmVendedoresManutencao_GravaIOperationCompleted = AddressOf Me.OnfrmVendedoresManutencao_GravaIOperationCompleted
        End If
        ' wn_comissao is a Single, which holds only about seven significant digits, so a value
        ' such as 1234567.89 is rounded before it is sent.
        Me.InvokeAsync("frmVendedoresManutencao_GravaI", New Object() {wn_registro, wc_nome, wn_codloja, wn_comissao, tbLojas, wn_codtipo}, Me.frmVendedoresManutencao_GravaIOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmVendedoresManutencao_GravaIOperationCompleted(ByVal arg As Object)
        ' Events with no subscribers leave the backing field Nothing, which is what this test
        ' reads.
        If (Not (Me.frmVendedoresManutencao_GravaICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args object receives the raw Results array from the framework rather than
            ' an already-extracted DataTable.
            RaiseEvent frmVendedoresManutencao_GravaICompleted(Me, New frmVendedoresManutencao_GravaICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Differs from the insert operation by wn_codigo following wn_registro and by naming the text
    ''' field wc_descricao instead of wc_nome. Under wrapped literal those names become the XML
    ''' element names, so the server must expect exactly these.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmVendedoresManutencao_GravaU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmVendedoresManutencao_GravaU(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codloja As Integer, ByVal wn_comissao As Single, ByVal tbLojas As DataTable, ByVal wn_codtipo As Integer) As DataTable
        ' Invoke matches values to parameters by position, not by name. Swapping two Integer
        ' arguments such as wn_codloja and wn_codtipo compiles and sends the wrong values.
        Dim results() As Object = Me.Invoke("frmVendedoresManutencao_GravaU", New Object() {wn_registro, wn_codigo, wc_descricao, wn_codloja, wn_comissao, tbLojas, wn_codtipo})
        ' Like the insert call, the returned table comes straight from the response, and a missing
        ' value gives Nothing.
        Return CType(results(0),DataTable)
    End Function
    
    Public Overloads Sub frmVendedoresManutencao_GravaUAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codloja As Integer, ByVal wn_comissao As Single, ByVal tbLojas As DataTable, ByVal wn_codtipo As Integer)
        ' Adds only a Nothing userState; keeping this overload's arguments in the same order as
        ' the full overload is what lets it forward them unchanged.
        Me.frmVendedoresManutencao_GravaUAsync(wn_registro, wn_codigo, wc_descricao, wn_codloja, wn_comissao, tbLojas, wn_codtipo, Nothing)
    End Sub
    
    Public Overloads Sub frmVendedoresManutencao_GravaUAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codloja As Integer, ByVal wn_comissao As Single, ByVal tbLojas As DataTable, ByVal wn_codtipo As Integer, ByVal userState As Object)
        ' The field is shared by all calls of this operation on the instance, so it is set at most
        ' once even when several requests are pending.
        If (Me.frmVendedoresManutencao_GravaUOperationCompleted Is Nothing) Then
            Me.frmVendedoresManutencao_GravaUOperationCompleted = AddressOf Me.OnfrmVendedoresManutencao_GravaUOperationCompleted
        End If
        ' Seven values in signature order, the same array the blocking method builds.
        Me.InvokeAsync("frmVendedoresManutencao_GravaU", New Object() {wn_registro, wn_codigo, wc_descricao, wn_codloja, wn_comissao, tbLojas, wn_codtipo}, Me.frmVendedoresManutencao_GravaUOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmVendedoresManutencao_GravaUOperationCompleted(ByVal arg As Object)
        ' Handlers attached after the response arrives are not called for it; only subscribers
        ' present when this line runs receive the result.
        If (Not (Me.frmVendedoresManutencao_GravaUCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmVendedoresManutencao_GravaUCompleted(Me, New frmVendedoresManutencao_GravaUCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The Boolean wl_ativo is written as the xs:boolean text true or false.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmVendedoresStatus_U", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmVendedoresStatus_U(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean, ByVal tbLojas As DataTable) As DataTable
        ' Four values: wn_registro, wn_codigo, the flag and the store table, in that order.
        Dim results() As Object = Me.Invoke("frmVendedoresStatus_U", New Object() {wn_registro, wn_codigo, wl_ativo, tbLojas})
        ' The cast succeeds for a deserialized DataTable or Nothing.
        Return CType(results(0),DataTable)
    End Function
    
    Public Overloads Sub frmVendedoresStatus_UAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean, ByVal tbLojas As DataTable)
        ' Forwards with a Nothing userState.
        Me.frmVendedoresStatus_UAsync(wn_registro, wn_codigo, wl_ativo, tbLojas, Nothing)
    End Sub
    
    Public Overloads Sub frmVendedoresStatus_UAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean, ByVal tbLojas As DataTable, ByVal userState As Object)
        ' Lazily bound, like every other operation's completion delegate.
        If (Me.frmVendedoresStatus_UOperationCompleted Is Nothing) Then
            Me.frmVendedoresStatus_UOperationCompleted = AddressOf Me.OnfrmVendedoresStatus_UOperationCompleted
        End If
        ' Starts the same request as frmVendedoresStatus_U; nothing here waits for it.
        Me.InvokeAsync("frmVendedoresStatus_U", New Object() {wn_registro, wn_codigo, wl_ativo, tbLojas}, Me.frmVendedoresStatus_UOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmVendedoresStatus_UOperationCompleted(ByVal arg As Object)
        ' Nothing is raised unless a subscriber exists.
        If (Not (Me.frmVendedoresStatus_UCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args copy UserState from the framework args, which is the object passed on
            ' the InvokeAsync line.
            RaiseEvent frmVendedoresStatus_UCompleted(Me, New frmVendedoresStatus_UCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The doubled frm prefix is part of both the operation name and the SOAPAction, and it must
    ''' stay as written, because the service is addressed by it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmfrmAutorizacaoDesconto_Aprovacao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmfrmAutorizacaoDesconto_Aprovacao(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_status As Integer, ByVal wc_autorizacao As String, ByVal wn_logstipo As Integer, ByVal wn_codloja As Integer, ByVal wn_codusuario As Integer) As DataTable
        ' Seven values, six of them Integer; only the array order ties each value to its element,
        ' so a new parameter must be inserted at the same position here and in the signature.
        Dim results() As Object = Me.Invoke("frmfrmAutorizacaoDesconto_Aprovacao", New Object() {wn_registro, wn_codigo, wn_status, wc_autorizacao, wn_logstipo, wn_codloja, wn_codusuario})
        ' Returns the table read from results(0).
        Return CType(results(0),DataTable)
    End Function
    
    Public Overloads Sub frmfrmAutorizacaoDesconto_AprovacaoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_status As Integer, ByVal wc_autorizacao As String, ByVal wn_logstipo As Integer, ByVal wn_codloja As Integer, ByVal wn_codusuario As Integer)
        ' Appends a Nothing userState to the seven arguments.
        Me.frmfrmAutorizacaoDesconto_AprovacaoAsync(wn_registro, wn_codigo, wn_status, wc_autorizacao, wn_logstipo, wn_codloja, wn_codusuario, Nothing)
    End Sub
    
    Public Overloads Sub frmfrmAutorizacaoDesconto_AprovacaoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_status As Integer, ByVal wc_autorizacao As String, ByVal wn_logstipo As Integer, ByVal wn_codloja As Integer, ByVal wn_codusuario As Integer, ByVal userState As Object)
        ' The field is tested and set here, on the calling thread, before InvokeAsync is called.
        If (Me.frmfrmAutorizacaoDesconto_AprovacaoOperationCompleted Is Nothing) Then
            Me.frmfrmAutorizacaoDesconto_AprovacaoOperationCompleted = AddressOf Me.OnfrmfrmAutorizacaoDesconto_AprovacaoOperationCompleted
        End If
        ' The same seven values, in the same order as the blocking call.
        Me.InvokeAsync("frmfrmAutorizacaoDesconto_Aprovacao", New Object() {wn_registro, wn_codigo, wn_status, wc_autorizacao, wn_logstipo, wn_codloja, wn_codusuario}, Me.frmfrmAutorizacaoDesconto_AprovacaoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmfrmAutorizacaoDesconto_AprovacaoOperationCompleted(ByVal arg As Object)
        ' A response that arrives with no handler attached is lost.
        If (Not (Me.frmfrmAutorizacaoDesconto_AprovacaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args carry the framework's Error and Cancelled values untouched.
            RaiseEvent frmfrmAutorizacaoDesconto_AprovacaoCompleted(Me, New frmfrmAutorizacaoDesconto_AprovacaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike most operations here, this one returns a String, not a DataTable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmDesconto_verifica_solicitacao_cadastrada", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmDesconto_verifica_solicitacao_cadastrada(ByVal wn_registro As Integer, ByVal wc_solicitacao As String) As String
        ' Only two values are sent: wn_registro and the request text wc_solicitacao.
        Dim results() As Object = Me.Invoke("frmDesconto_verifica_solicitacao_cadastrada", New Object() {wn_registro, wc_solicitacao})
        ' Casting to String lets a missing value come back as Nothing rather than raising an
        ' error.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub frmDesconto_verifica_solicitacao_cadastradaAsync(ByVal wn_registro As Integer, ByVal wc_solicitacao As String)
        ' Forwards with a Nothing userState.
        Me.frmDesconto_verifica_solicitacao_cadastradaAsync(wn_registro, wc_solicitacao, Nothing)
    End Sub
    
    Public Overloads Sub frmDesconto_verifica_solicitacao_cadastradaAsync(ByVal wn_registro As Integer, ByVal wc_solicitacao As String, ByVal userState As Object)
        ' Each operation has its own delegate field, so this check is independent of the other
        ' operations' fields.
        If (Me.frmDesconto_verifica_solicitacao_cadastradaOperationCompleted Is Nothing) Then
            Me.frmDesconto_verifica_solicitacao_cadastradaOperationCompleted = AddressOf Me.OnfrmDesconto_verifica_solicitacao_cadastradaOperationCompleted
        End If
        ' The two values follow the signature order.
        Me.InvokeAsync("frmDesconto_verifica_solicitacao_cadastrada", New Object() {wn_registro, wc_solicitacao}, Me.frmDesconto_verifica_solicitacao_cadastradaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmDesconto_verifica_solicitacao_cadastradaOperationCompleted(ByVal arg As Object)
        ' Skips the cast and the raise when nobody listens.
        If (Not (Me.frmDesconto_verifica_solicitacao_cadastradaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array goes to the typed args, which is where the handler reads the
            ' String result.
            RaiseEvent frmDesconto_verifica_solicitacao_cadastradaCompleted(Me, New frmDesconto_verifica_solicitacao_cadastradaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes three Integer keys and returns a DataTable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmDesconto_valida_codigo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmDesconto_valida_codigo(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_codproduto As Integer) As DataTable
        ' Three Integer values; nothing on the client checks that wn_codproduto or wn_codloja
        ' exist or are positive, so zero or negative values reach the server unchanged.
        Dim results() As Object = Me.Invoke("frmDesconto_valida_codigo", New Object() {wn_registro, wn_codloja, wn_codproduto})
        ' A Nothing result is passed through as Nothing.
        Return CType(results(0),DataTable)
    End Function
    
    Public Overloads Sub frmDesconto_valida_codigoAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_codproduto As Integer)
        ' Forwards with a Nothing userState.
        Me.frmDesconto_valida_codigoAsync(wn_registro, wn_codloja, wn_codproduto, Nothing)
    End Sub
    
    Public Overloads Sub frmDesconto_valida_codigoAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_codproduto As Integer, ByVal userState As Object)
        ' Binds the completion handler only on the first async call.
        If (Me.frmDesconto_valida_codigoOperationCompleted Is Nothing) Then
            Me.frmDesconto_valida_codigoOperationCompleted = AddressOf Me.OnfrmDesconto_valida_codigoOperationCompleted
        End If
        ' Same three values as the blocking call.
        Me.InvokeAsync("frmDesconto_valida_codigo", New Object() {wn_registro, wn_codloja, wn_codproduto}, Me.frmDesconto_valida_codigoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmDesconto_valida_codigoOperationCompleted(ByVal arg As Object)
        ' No subscriber means no event and no work.
        If (Not (Me.frmDesconto_valida_codigoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the framework results for the typed event.
            RaiseEvent frmDesconto_valida_codigoCompleted(Me, New frmDesconto_valida_codigoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The month and year travel as separate integers next to a table of targets.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMetasVendedores_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMetasVendedores_Salvar(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbMetas As DataTable) As DataTable
        ' wn_mes and wn_ano are not range-checked on the client, so a month of 13 or a year of 0
        ' reaches the server as given.
        Dim results() As Object = Me.Invoke("frmMetasVendedores_Salvar", New Object() {wn_registro, wn_loja, wn_mes, wn_ano, tbMetas})
        ' The server's reply table, or Nothing if the response has no value.
        Return CType(results(0),DataTable)
    End Function
    
    Public Overloads Sub frmMetasVendedores_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbMetas As DataTable)
        ' Forwards with a Nothing userState.
        Me.frmMetasVendedores_SalvarAsync(wn_registro, wn_loja, wn_mes, wn_ano, tbMetas, Nothing)
    End Sub
    
    Public Overloads Sub frmMetasVendedores_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbMetas As DataTable, ByVal userState As Object)
        ' Binds the completion handler once.
        If (Me.frmMetasVendedores_SalvarOperationCompleted Is Nothing) Then
            Me.frmMetasVendedores_SalvarOperationCompleted = AddressOf Me.OnfrmMetasVendedores_SalvarOperationCompleted
        End If
        ' Five values in signature order; tbMetas must have a TableName set for XmlSerializer to
        ' write it.
        Me.InvokeAsync("frmMetasVendedores_Salvar", New Object() {wn_registro, wn_loja, wn_mes, wn_ano, tbMetas}, Me.frmMetasVendedores_SalvarOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMetasVendedores_SalvarOperationCompleted(ByVal arg As Object)
        ' Raised only when handlers exist.
        If (Not (Me.frmMetasVendedores_SalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args take the results, error, cancellation flag and state as delivered.
            RaiseEvent frmMetasVendedores_SalvarCompleted(Me, New frmMetasVendedores_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' wl_controleativo and wn_periodicidade are sent alongside the parcel table; the client does
    ''' not check that they agree with the table's rows.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmVendaPagtoParcelas_Grava", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmVendaPagtoParcelas_Grava(ByVal wn_registro As Integer, ByVal wn_codvendapagto As Integer, ByVal wl_controleativo As Boolean, ByVal wn_periodicidade As Integer, ByVal tbParcelas As DataTable) As DataTable
        ' Five values; the Boolean is written as xs:boolean and the table with its schema.
        Dim results() As Object = Me.Invoke("frmVendaPagtoParcelas_Grava", New Object() {wn_registro, wn_codvendapagto, wl_controleativo, wn_periodicidade, tbParcelas})
        ' The reply table is returned as-is.
        Return CType(results(0),DataTable)
    End Function
    
    Public Overloads Sub frmVendaPagtoParcelas_GravaAsync(ByVal wn_registro As Integer, ByVal wn_codvendapagto As Integer, ByVal wl_controleativo As Boolean, ByVal wn_periodicidade As Integer, ByVal tbParcelas As DataTable)
        ' Forwards with a Nothing userState.
        Me.frmVendaPagtoParcelas_GravaAsync(wn_registro, wn_codvendapagto, wl_controleativo, wn_periodicidade, tbParcelas, Nothing)
    End Sub
    
    Public Overloads Sub frmVendaPagtoParcelas_GravaAsync(ByVal wn_registro As Integer, ByVal wn_codvendapagto As Integer, ByVal wl_controleativo As Boolean, ByVal wn_periodicidade As Integer, ByVal tbParcelas As DataTable, ByVal userState As Object)
        ' Binds the completion handler once.
        If (Me.frmVendaPagtoParcelas_GravaOperationCompleted Is Nothing) Then
            Me.frmVendaPagtoParcelas_GravaOperationCompleted = AddressOf Me.OnfrmVendaPagtoParcelas_GravaOperationCompleted
        End If
        ' The same five values in the same order as the blocking call.
        Me.InvokeAsync("frmVendaPagtoParcelas_Grava", New Object() {wn_registro, wn_codvendapagto, wl_controleativo, wn_periodicidade, tbParcelas}, Me.frmVendaPagtoParcelas_GravaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmVendaPagtoParcelas_GravaOperationCompleted(ByVal arg As Object)
        ' Skipped when unsubscribed.
        If (Not (Me.frmVendaPagtoParcelas_GravaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the framework results to the typed event.
            RaiseEvent frmVendaPagtoParcelas_GravaCompleted(Me, New frmVendaPagtoParcelas_GravaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the payment code and one table, tbConta, which is serialized whole into the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmVendaPagtoConciliaConta_Grava", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmVendaPagtoConciliaConta_Grava(ByVal wn_registro As Integer, ByVal wn_codvendapagto As Integer, ByVal tbConta As DataTable) As DataTable
        ' Three values in the order wn_registro, wn_codvendapagto, tbConta.
        Dim results() As Object = Me.Invoke("frmVendaPagtoConciliaConta_Grava", New Object() {wn_registro, wn_codvendapagto, tbConta})
        ' Returns the reply table or Nothing.
        Return CType(results(0),DataTable)
    End Function
    
    Public Overloads Sub frmVendaPagtoConciliaConta_GravaAsync(ByVal wn_registro As Integer, ByVal wn_codvendapagto As Integer, ByVal tbConta As DataTable)
        ' Forwards with a Nothing userState.
        Me.frmVendaPagtoConciliaConta_GravaAsync(wn_registro, wn_codvendapagto, tbConta, Nothing)
    End Sub
    
    Public Overloads Sub frmVendaPagtoConciliaConta_GravaAsync(ByVal wn_registro As Integer, ByVal wn_codvendapagto As Integer, ByVal tbConta As DataTable, ByVal userState As Object)
        ' Binds the completion handler once.
        If (Me.frmVendaPagtoConciliaConta_GravaOperationCompleted Is Nothing) Then
            Me.frmVendaPagtoConciliaConta_GravaOperationCompleted = AddressOf Me.OnfrmVendaPagtoConciliaConta_GravaOperationCompleted
        End If
        ' Non-blocking form of the same request.
        Me.InvokeAsync("frmVendaPagtoConciliaConta_Grava", New Object() {wn_registro, wn_codvendapagto, tbConta}, Me.frmVendaPagtoConciliaConta_GravaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmVendaPagtoConciliaConta_GravaOperationCompleted(ByVal arg As Object)
        ' No event without subscribers.
        If (Not (Me.frmVendaPagtoConciliaConta_GravaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed event with the framework's results.
            RaiseEvent frmVendaPagtoConciliaConta_GravaCompleted(Me, New frmVendaPagtoConciliaConta_GravaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Per-store variant of the parcel write: it adds wn_codloja and drops the flag and the
    ''' periodicity.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmVendaPagtoParcelas_GravaLoja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmVendaPagtoParcelas_GravaLoja(ByVal wn_registro As Integer, ByVal wn_codvendapagto As Integer, ByVal wn_codloja As Integer, ByVal tbParcelas As DataTable) As DataTable
        ' Four values, with the store code third; a mismatch in order silently sends the wrong
        ' Integer.
        Dim results() As Object = Me.Invoke("frmVendaPagtoParcelas_GravaLoja", New Object() {wn_registro, wn_codvendapagto, wn_codloja, tbParcelas})
        ' Returns the reply table or Nothing.
        Return CType(results(0),DataTable)
    End Function
    
    Public Overloads Sub frmVendaPagtoParcelas_GravaLojaAsync(ByVal wn_registro As Integer, ByVal wn_codvendapagto As Integer, ByVal wn_codloja As Integer, ByVal tbParcelas As DataTable)
        ' Forwards with a Nothing userState.
        Me.frmVendaPagtoParcelas_GravaLojaAsync(wn_registro, wn_codvendapagto, wn_codloja, tbParcelas, Nothing)
    End Sub
    
    Public Overloads Sub frmVendaPagtoParcelas_GravaLojaAsync(ByVal wn_registro As Integer, ByVal wn_codvendapagto As Integer, ByVal wn_codloja As Integer, ByVal tbParcelas As DataTable, ByVal userState As Object)
        ' Binds the completion handler once.
        If (Me.frmVendaPagtoParcelas_GravaLojaOperationCompleted Is Nothing) Then
            Me.frmVendaPagtoParcelas_GravaLojaOperationCompleted = AddressOf Me.OnfrmVendaPagtoParcelas_GravaLojaOperationCompleted
        End If
        ' Same four values as the blocking call.
        Me.InvokeAsync("frmVendaPagtoParcelas_GravaLoja", New Object() {wn_registro, wn_codvendapagto, wn_codloja, tbParcelas}, Me.frmVendaPagtoParcelas_GravaLojaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmVendaPagtoParcelas_GravaLojaOperationCompleted(ByVal arg As Object)
        ' Ignored when unsubscribed.
        If (Not (Me.frmVendaPagtoParcelas_GravaLojaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed event with the framework's results.
            RaiseEvent frmVendaPagtoParcelas_GravaLojaCompleted(Me, New frmVendaPagtoParcelas_GravaLojaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Thirteen parameters of four types. wn_descontoforma is a Single, limited to about seven
    ''' significant digits, and the two Booleans go out as true or false.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmVendaPagtoManutencao_GravaINovo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmVendaPagtoManutencao_GravaINovo(ByVal wn_registro As Integer, ByVal wc_descricao As String, ByVal wc_descricaocupom As String, ByVal wn_codgrupo As Integer, ByVal tbLojas As DataTable, ByVal wc_pagacomissao As String, ByVal wc_IDpagto As String, ByVal wn_descontoforma As Single, ByVal wl_descontoacumulado As Boolean, ByVal wc_codtef As String, ByVal wl_solicitaNSU As Boolean, ByVal wn_codadm As Integer, ByVal wn_codsistematef As Integer) As DataTable
        ' Thirteen values in signature order. Adding a parameter means editing the signature, this
        ' array, the async array and the forwarding overload together.
        Dim results() As Object = Me.Invoke("frmVendaPagtoManutencao_GravaINovo", New Object() {wn_registro, wc_descricao, wc_descricaocupom, wn_codgrupo, tbLojas, wc_pagacomissao, wc_IDpagto, wn_descontoforma, wl_descontoacumulado, wc_codtef, wl_solicitaNSU, wn_codadm, wn_codsistematef})
        Return CType(results(0),DataTable)
    End Function
    
    Public Overloads Sub frmVendaPagtoManutencao_GravaINovoAsync(ByVal wn_registro As Integer, ByVal wc_descricao As String, ByVal wc_descricaocupom As String, ByVal wn_codgrupo As Integer, ByVal tbLojas As DataTable, ByVal wc_pagacomissao As String, ByVal wc_IDpagto As String, ByVal wn_descontoforma As Single, ByVal wl_descontoacumulado As Boolean, ByVal wc_codtef As String, ByVal wl_solicitaNSU As Boolean, ByVal wn_codadm As Integer, ByVal wn_codsistematef As Integer)
        ' Repeats all thirteen arguments and appends a Nothing userState; any reordering in the
        ' full overload must be mirrored here.
        Me.frmVendaPagtoManutencao_GravaINovoAsync(wn_registro, wc_descricao, wc_descricaocupom, wn_codgrupo, tbLojas, wc_pagacomissao, wc_IDpagto, wn_descontoforma, wl_descontoacumulado, wc_codtef, wl_solicitaNSU, wn_codadm, wn_codsistematef, Nothing)
    End Sub
    
    Public Overloads Sub frmVendaPagtoManutencao_GravaINovoAsync(ByVal wn_registro As Integer, ByVal wc_descricao As String, ByVal wc_descricaocupom As String, ByVal wn_codgrupo As Integer, ByVal tbLojas As DataTable, ByVal wc_pagacomissao As String, ByVal wc_IDpagto As String, ByVal wn_descontoforma As Single, ByVal wl_descontoacumulado As Boolean, ByVal wc_codtef As String, ByVal wl_solicitaNSU As Boolean, ByVal wn_codadm As Integer, ByVal wn_codsistematef As Integer, ByVal userState As Object)
        ' Binds the completion handler once per instance.
        If (Me.frmVendaPagtoManutencao_GravaINovoOperationCompleted Is Nothing) Then
            Me.frmVendaPagtoManutencao_GravaINovoOperationCompleted = AddressOf Me.OnfrmVendaPagtoManutencao_GravaINovoOperationCompleted
        End If
        ' The same thirteen values as the blocking call, in the same order.
        Me.InvokeAsync("frmVendaPagtoManutencao_GravaINovo", New Object() {wn_registro, wc_descricao, wc_descricaocupom, wn_codgrupo, tbLojas, wc_pagacomissao, wc_IDpagto, wn_descontoforma, wl_descontoacumulado, wc_codtef, wl_solicitaNSU, wn_codadm, wn_codsistematef}, Me.frmVendaPagtoManutencao_GravaINovoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmVendaPagtoManutencao_GravaINovoOperationCompleted(ByVal arg As Object)
        ' Skipped when no handler is attached.
        If (Not (Me.frmVendaPagtoManutencao_GravaINovoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed event carrying the results, error, cancellation flag and userState
            ' from the framework.
            RaiseEvent frmVendaPagtoManutencao_GravaINovoCompleted(Me, New frmVendaPagtoManutencao_GravaINovoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
