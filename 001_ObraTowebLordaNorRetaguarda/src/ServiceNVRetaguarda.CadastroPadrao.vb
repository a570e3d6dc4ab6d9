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
    ''' Blocking call: Invoke looks up this method's SOAP metadata by the name it is given,
    ''' serializes the argument array into the request body, waits for the reply and returns the
    ''' deserialized out values with the return value at index 0. The binding is Literal and
    ''' Wrapped, so each parameter name becomes an element name inside a wrapper element in the
    ''' given namespace. Renaming a parameter therefore changes the message the server receives. A
    ''' SOAP fault comes back as an exception thrown from Invoke, not as a returned table.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPR_aprovarpromocaobrinde", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPR_aprovarpromocaobrinde(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As DataTable
        ' Invoke pairs array entries with the method's parameters by position, so the order here
        ' must follow the signature. For wn_registro = 5 and wn_codigo = 12 the array is {5, 12},
        ' and 5 is written under the wn_registro element.
        Dim results() As Object = Me.Invoke("frmPR_aprovarpromocaobrinde", New Object() {wn_registro, wn_codigo})
        ' If the reply element deserializes to something other than a DataTable, CType throws
        ' InvalidCastException. A Nothing reply passes through as Nothing, so callers should check
        ' it before reading rows.
        Return CType(results(0),DataTable)
    End Function
    
    ''' <summary>
    ''' Overload that passes Nothing as userState. The completed event then carries Nothing in
    ''' UserState, so calls started through this overload cannot be told apart by that value.
    ''' </summary>
    Public Overloads Sub frmPR_aprovarpromocaobrindeAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer)
        Me.frmPR_aprovarpromocaobrindeAsync(wn_registro, wn_codigo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call without blocking. The result arrives later through the completion callback
    ''' below, which raises the matching Completed event.
    ''' </summary>
    Public Overloads Sub frmPR_aprovarpromocaobrindeAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal userState As Object)
        ' The callback delegate is built on first use and kept in the field. Later asynchronous
        ' calls reuse that same instance instead of allocating a new one.
        If (Me.frmPR_aprovarpromocaobrindeOperationCompleted Is Nothing) Then
            Me.frmPR_aprovarpromocaobrindeOperationCompleted = AddressOf Me.OnfrmPR_aprovarpromocaobrindeOperationCompleted
        End If
        ' Uses the same operation name and argument order as the blocking path. userState is
        ' stored with the pending call and handed back unchanged in the event args.
        Me.InvokeAsync("frmPR_aprovarpromocaobrinde", New Object() {wn_registro, wn_codigo}, Me.frmPR_aprovarpromocaobrindeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync calls this when a reply, a fault or a cancellation ends the call. The argument
    ''' it passes is an InvokeCompletedEventArgs, which is why the cast below is direct.
    ''' </summary>
    Private Sub OnfrmPR_aprovarpromocaobrindeOperationCompleted(ByVal arg As Object)
        ' Tests the hidden backing field that VB creates for the event. When no handler is
        ' attached, no event args are built and the outcome of the call is dropped.
        If (Not (Me.frmPR_aprovarpromocaobrindeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are all copied into the typed args. Handlers
            ' can therefore tell a failed or cancelled call apart from one that returned an empty
            ' table.
            RaiseEvent frmPR_aprovarpromocaobrindeCompleted(Me, New frmPR_aprovarpromocaobrindeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same two integers as frmPR_aprovarpromocaobrinde. The server tells the two
    ''' requests apart only by the SOAP action and the wrapper element name, not by the argument
    ''' values, so copying one method into another needs both strings changed together.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPR_cancelarpromocaobrinde", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPR_cancelarpromocaobrinde(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As DataTable
        ' Positional array in signature order. Swapping the entries would send the wn_codigo value
        ' under the wn_registro element.
        Dim results() As Object = Me.Invoke("frmPR_cancelarpromocaobrinde", New Object() {wn_registro, wn_codigo})
        ' Same cast rule as the other DataTable operations: a wrong reply type throws, and Nothing
        ' is returned as Nothing.
        Return CType(results(0),DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards to the full overload with a Nothing userState.
    ''' </summary>
    Public Overloads Sub frmPR_cancelarpromocaobrindeAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer)
        Me.frmPR_cancelarpromocaobrindeAsync(wn_registro, wn_codigo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form. Its completion flows through its own callback field and event, separate
    ''' from the approve operation's, so handlers for one never see results of the other.
    ''' </summary>
    Public Overloads Sub frmPR_cancelarpromocaobrindeAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal userState As Object)
        ' The delegate is created once and reused. The field starts out Nothing, so the first
        ' asynchronous call sets it.
        If (Me.frmPR_cancelarpromocaobrindeOperationCompleted Is Nothing) Then
            Me.frmPR_cancelarpromocaobrindeOperationCompleted = AddressOf Me.OnfrmPR_cancelarpromocaobrindeOperationCompleted
        End If
        Me.InvokeAsync("frmPR_cancelarpromocaobrinde", New Object() {wn_registro, wn_codigo}, Me.frmPR_cancelarpromocaobrindeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the cancel request finishes. It builds the typed args only if some handler is
    ''' listening.
    ''' </summary>
    Private Sub OnfrmPR_cancelarpromocaobrindeOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmPR_cancelarpromocaobrindeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error carries any exception raised while sending the request or reading the reply.
            ' Cancelled reports a call that was stopped before it finished.
            RaiseEvent frmPR_cancelarpromocaobrindeCompleted(Me, New frmPR_cancelarpromocaobrindeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Seven parameters, two of them Date. The Date values are written as XML dateTime text, so the
    ''' time-of-day part travels with them even where only the day may matter. wc_descricao is the
    ''' only string here and is sent as given; the client does not check or trim it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPR_criarcopiapromocao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPR_criarcopiapromocao(ByVal wn_registro As Integer, ByVal wc_descricao As String, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_usuario As Integer, ByVal wn_codtipo As Integer, ByVal wn_codigoorigem As Integer) As DataTable
        ' Array order follows the signature exactly. For example, wd_inicio goes third and
        ' wd_final fourth; exchanging them would reverse the range the server receives.
        Dim results() As Object = Me.Invoke("frmPR_criarcopiapromocao", New Object() {wn_registro, wc_descricao, wd_inicio, wd_final, wn_usuario, wn_codtipo, wn_codigoorigem})
        ' The reply table is returned as is. Interpreting its columns is left to the caller.
        Return CType(results(0),DataTable)
    End Function
    
    ''' <summary>
    ''' Same seven arguments plus a Nothing userState. This is convenient when only one copy request
    ''' is outstanding at a time.
    ''' </summary>
    Public Overloads Sub frmPR_criarcopiapromocaoAsync(ByVal wn_registro As Integer, ByVal wc_descricao As String, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_usuario As Integer, ByVal wn_codtipo As Integer, ByVal wn_codigoorigem As Integer)
        Me.frmPR_criarcopiapromocaoAsync(wn_registro, wc_descricao, wd_inicio, wd_final, wn_usuario, wn_codtipo, wn_codigoorigem, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking copy request. The argument array is built just as in the blocking method, so
    ''' both paths send identical bodies.
    ''' </summary>
    Public Overloads Sub frmPR_criarcopiapromocaoAsync(ByVal wn_registro As Integer, ByVal wc_descricao As String, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_usuario As Integer, ByVal wn_codtipo As Integer, ByVal wn_codigoorigem As Integer, ByVal userState As Object)
        ' Created once and reused by every later asynchronous copy call.
        If (Me.frmPR_criarcopiapromocaoOperationCompleted Is Nothing) Then
            Me.frmPR_criarcopiapromocaoOperationCompleted = AddressOf Me.OnfrmPR_criarcopiapromocaoOperationCompleted
        End If
        Me.InvokeAsync("frmPR_criarcopiapromocao", New Object() {wn_registro, wc_descricao, wd_inicio, wd_final, wn_usuario, wn_codtipo, wn_codigoorigem}, Me.frmPR_criarcopiapromocaoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the copy request. It is skipped entirely when no subscriber exists.
    ''' </summary>
    Private Sub OnfrmPR_criarcopiapromocaoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmPR_criarcopiapromocaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the raw results array from InvokeAsync, together with its error,
            ' cancellation flag and caller state.
            RaiseEvent frmPR_criarcopiapromocaoCompleted(Me, New frmPR_criarcopiapromocaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Five parameters whose last one, wc_valor, is a String. carrega_cadastro_padrao_int has the
    ''' same shape but sends an Integer in that position, so choose the variant that matches the
    ''' type of the value being sent. All string parameters are passed through verbatim.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/carrega_cadastro_padrao_string", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function carrega_cadastro_padrao_string(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wc_valor As String) As DataTable
        ' The five values are placed in signature order. wc_campo and wc_valor sit at indices 3
        ' and 4.
        Dim results() As Object = Me.Invoke("carrega_cadastro_padrao_string", New Object() {wn_registro, wc_nometabela, wc_ordem, wc_campo, wc_valor})
        Return CType(results(0),DataTable)
    End Function
    
    ''' <summary>
    ''' Overload without userState. It forwards Nothing as the caller state.
    ''' </summary>
    Public Overloads Sub carrega_cadastro_padrao_stringAsync(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wc_valor As String)
        Me.carrega_cadastro_padrao_stringAsync(wn_registro, wc_nometabela, wc_ordem, wc_campo, wc_valor, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form of the string variant. Its callback field is independent of the integer
    ''' variant's.
    ''' </summary>
    Public Overloads Sub carrega_cadastro_padrao_stringAsync(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wc_valor As String, ByVal userState As Object)
        If (Me.carrega_cadastro_padrao_stringOperationCompleted Is Nothing) Then
            Me.carrega_cadastro_padrao_stringOperationCompleted = AddressOf Me.Oncarrega_cadastro_padrao_stringOperationCompleted
        End If
        Me.InvokeAsync("carrega_cadastro_padrao_string", New Object() {wn_registro, wc_nometabela, wc_ordem, wc_campo, wc_valor}, Me.carrega_cadastro_padrao_stringOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the string variant's Completed event with the typed args. Nothing happens without
    ''' subscribers.
    ''' </summary>
    Private Sub Oncarrega_cadastro_padrao_stringOperationCompleted(ByVal arg As Object)
        If (Not (Me.carrega_cadastro_padrao_stringCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent carrega_cadastro_padrao_stringCompleted(Me, New carrega_cadastro_padrao_stringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Three-parameter variant with no field or value argument. Compared with the string and
    ''' integer variants, only the table name and ordering text are sent along with wn_registro.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/carrega_cadastro_padrao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function carrega_cadastro_padrao(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_ordem As String) As DataTable
        ' Three-element array: wn_registro, wc_nometabela, wc_ordem.
        Dim results() As Object = Me.Invoke("carrega_cadastro_padrao", New Object() {wn_registro, wc_nometabela, wc_ordem})
        Return CType(results(0),DataTable)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState to the full overload.
    ''' </summary>
    Public Overloads Sub carrega_cadastro_padraoAsync(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_ordem As String)
        Me.carrega_cadastro_padraoAsync(wn_registro, wc_nometabela, wc_ordem, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous form. The completion path goes through
    ''' Oncarrega_cadastro_padraoOperationCompleted.
    ''' </summary>
    Public Overloads Sub carrega_cadastro_padraoAsync(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal userState As Object)
        If (Me.carrega_cadastro_padraoOperationCompleted Is Nothing) Then
            Me.carrega_cadastro_padraoOperationCompleted = AddressOf Me.Oncarrega_cadastro_padraoOperationCompleted
        End If
        Me.InvokeAsync("carrega_cadastro_padrao", New Object() {wn_registro, wc_nometabela, wc_ordem}, Me.carrega_cadastro_padraoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds carrega_cadastro_padraoCompletedEventArgs only when a handler is attached.
    ''' </summary>
    Private Sub Oncarrega_cadastro_padraoOperationCompleted(ByVal arg As Object)
        If (Not (Me.carrega_cadastro_padraoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent carrega_cadastro_padraoCompleted(Me, New carrega_cadastro_padraoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Six parameters: wn_registro and five strings, including two ordering texts and wc_where. The
    ''' client sends every string unchanged and builds nothing from them. A Nothing string is handed
    ''' to the serializer as is, and empty text is sent as an empty element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/carrega_cadastro_padrao_2order", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function carrega_cadastro_padrao_2order(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem As String, ByVal wc_ordem2 As String, ByVal wc_where As String) As DataTable
        ' The order is wn_registro, wc_nometabela, wc_campos, wc_ordem, wc_ordem2, wc_where.
        ' Mixing up wc_ordem and wc_ordem2 would silently exchange them, because both are strings.
        Dim results() As Object = Me.Invoke("carrega_cadastro_padrao_2order", New Object() {wn_registro, wc_nometabela, wc_campos, wc_ordem, wc_ordem2, wc_where})
        Return CType(results(0),DataTable)
    End Function
    
    ''' <summary>
    ''' Short overload; the caller state is Nothing.
    ''' </summary>
    Public Overloads Sub carrega_cadastro_padrao_2orderAsync(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem As String, ByVal wc_ordem2 As String, ByVal wc_where As String)
        Me.carrega_cadastro_padrao_2orderAsync(wn_registro, wc_nometabela, wc_campos, wc_ordem, wc_ordem2, wc_where, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking call with the same six arguments. userState is returned in the completed args.
    ''' </summary>
    Public Overloads Sub carrega_cadastro_padrao_2orderAsync(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem As String, ByVal wc_ordem2 As String, ByVal wc_where As String, ByVal userState As Object)
        If (Me.carrega_cadastro_padrao_2orderOperationCompleted Is Nothing) Then
            Me.carrega_cadastro_padrao_2orderOperationCompleted = AddressOf Me.Oncarrega_cadastro_padrao_2orderOperationCompleted
        End If
        Me.InvokeAsync("carrega_cadastro_padrao_2order", New Object() {wn_registro, wc_nometabela, wc_campos, wc_ordem, wc_ordem2, wc_where}, Me.carrega_cadastro_padrao_2orderOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion for the two-ordering variant. It raises only if a handler is subscribed.
    ''' </summary>
    Private Sub Oncarrega_cadastro_padrao_2orderOperationCompleted(ByVal arg As Object)
        If (Not (Me.carrega_cadastro_padrao_2orderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent carrega_cadastro_padrao_2orderCompleted(Me, New carrega_cadastro_padrao_2orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Like carrega_cadastro_padrao_string, but wn_valor is an Integer, so it is serialized as an
    ''' XML int rather than text. For wn_valor = 42 the element holds 42.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/carrega_cadastro_padrao_int", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function carrega_cadastro_padrao_int(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wn_valor As Integer) As DataTable
        ' Five-element array, with the integer value last at index 4.
        Dim results() As Object = Me.Invoke("carrega_cadastro_padrao_int", New Object() {wn_registro, wc_nometabela, wc_ordem, wc_campo, wn_valor})
        Return CType(results(0),DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub carrega_cadastro_padrao_intAsync(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wn_valor As Integer)
        Me.carrega_cadastro_padrao_intAsync(wn_registro, wc_nometabela, wc_ordem, wc_campo, wn_valor, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous integer variant, with its own delegate field and event.
    ''' </summary>
    Public Overloads Sub carrega_cadastro_padrao_intAsync(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wn_valor As Integer, ByVal userState As Object)
        If (Me.carrega_cadastro_padrao_intOperationCompleted Is Nothing) Then
            Me.carrega_cadastro_padrao_intOperationCompleted = AddressOf Me.Oncarrega_cadastro_padrao_intOperationCompleted
        End If
        Me.InvokeAsync("carrega_cadastro_padrao_int", New Object() {wn_registro, wc_nometabela, wc_ordem, wc_campo, wn_valor}, Me.carrega_cadastro_padrao_intOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds typed args from the InvokeCompletedEventArgs only when someone listens.
    ''' </summary>
    Private Sub Oncarrega_cadastro_padrao_intOperationCompleted(ByVal arg As Object)
        If (Not (Me.carrega_cadastro_padrao_intCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent carrega_cadastro_padrao_intCompleted(Me, New carrega_cadastro_padrao_intCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Seven parameters combining the field list, two ordering texts, a field name and an Integer
    ''' value. It is the integer counterpart of the two-ordering variant and takes a field-and-value
    ''' pair instead of wc_where.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/carrega_cadastro_padrao_int_2order", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function carrega_cadastro_padrao_int_2order(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem As String, ByVal wc_ordem2 As String, ByVal wc_campo As String, ByVal wn_valor As Integer) As DataTable
        ' Order: wn_registro, wc_nometabela, wc_campos, wc_ordem, wc_ordem2, wc_campo, wn_valor.
        ' The five consecutive strings make misplacement easy to miss.
        Dim results() As Object = Me.Invoke("carrega_cadastro_padrao_int_2order", New Object() {wn_registro, wc_nometabela, wc_campos, wc_ordem, wc_ordem2, wc_campo, wn_valor})
        Return CType(results(0),DataTable)
    End Function
    
    ''' <summary>
    ''' Convenience overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub carrega_cadastro_padrao_int_2orderAsync(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem As String, ByVal wc_ordem2 As String, ByVal wc_campo As String, ByVal wn_valor As Integer)
        Me.carrega_cadastro_padrao_int_2orderAsync(wn_registro, wc_nometabela, wc_campos, wc_ordem, wc_ordem2, wc_campo, wn_valor, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form. The argument array matches the blocking method entry for entry.
    ''' </summary>
    Public Overloads Sub carrega_cadastro_padrao_int_2orderAsync(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem As String, ByVal wc_ordem2 As String, ByVal wc_campo As String, ByVal wn_valor As Integer, ByVal userState As Object)
        If (Me.carrega_cadastro_padrao_int_2orderOperationCompleted Is Nothing) Then
            Me.carrega_cadastro_padrao_int_2orderOperationCompleted = AddressOf Me.Oncarrega_cadastro_padrao_int_2orderOperationCompleted
        End If
        Me.InvokeAsync("carrega_cadastro_padrao_int_2order", New Object() {wn_registro, wc_nometabela, wc_campos, wc_ordem, wc_ordem2, wc_campo, wn_valor}, Me.carrega_cadastro_padrao_int_2orderOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises carrega_cadastro_padrao_int_2orderCompleted with the wrapped results when subscribed.
    ''' </summary>
    Private Sub Oncarrega_cadastro_padrao_int_2orderOperationCompleted(ByVal arg As Object)
        If (Not (Me.carrega_cadastro_padrao_int_2orderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent carrega_cadastro_padrao_int_2orderCompleted(Me, New carrega_cadastro_padrao_int_2orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the caller's query text plus one Integer value. The client passes wc_query through
    ''' unmodified, so whatever text is given reaches the server as is.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/carrega_cadastro_query_int", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function carrega_cadastro_query_int(ByVal wn_registro As Integer, ByVal wc_query As String, ByVal wn_valor As Integer) As DataTable
        ' Three-element array: wn_registro, wc_query, wn_valor.
        Dim results() As Object = Me.Invoke("carrega_cadastro_query_int", New Object() {wn_registro, wc_query, wn_valor})
        Return CType(results(0),DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub carrega_cadastro_query_intAsync(ByVal wn_registro As Integer, ByVal wc_query As String, ByVal wn_valor As Integer)
        Me.carrega_cadastro_query_intAsync(wn_registro, wc_query, wn_valor, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous form. Its callback field is created once and reused.
    ''' </summary>
    Public Overloads Sub carrega_cadastro_query_intAsync(ByVal wn_registro As Integer, ByVal wc_query As String, ByVal wn_valor As Integer, ByVal userState As Object)
        If (Me.carrega_cadastro_query_intOperationCompleted Is Nothing) Then
            Me.carrega_cadastro_query_intOperationCompleted = AddressOf Me.Oncarrega_cadastro_query_intOperationCompleted
        End If
        Me.InvokeAsync("carrega_cadastro_query_int", New Object() {wn_registro, wc_query, wn_valor}, Me.carrega_cadastro_query_intOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler; it is skipped when the event has no subscribers.
    ''' </summary>
    Private Sub Oncarrega_cadastro_query_intOperationCompleted(ByVal arg As Object)
        If (Not (Me.carrega_cadastro_query_intCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent carrega_cadastro_query_intCompleted(Me, New carrega_cadastro_query_intCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Variant of carrega_cadastro_query_int without the Integer value. Only wn_registro and the
    ''' query text are sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/carrega_cadastro_query", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function carrega_cadastro_query(ByVal wn_registro As Integer, ByVal wc_query As String) As DataTable
        ' Two-element array in signature order.
        Dim results() As Object = Me.Invoke("carrega_cadastro_query", New Object() {wn_registro, wc_query})
        Return CType(results(0),DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub carrega_cadastro_queryAsync(ByVal wn_registro As Integer, ByVal wc_query As String)
        Me.carrega_cadastro_queryAsync(wn_registro, wc_query, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous form with its own completion delegate.
    ''' </summary>
    Public Overloads Sub carrega_cadastro_queryAsync(ByVal wn_registro As Integer, ByVal wc_query As String, ByVal userState As Object)
        If (Me.carrega_cadastro_queryOperationCompleted Is Nothing) Then
            Me.carrega_cadastro_queryOperationCompleted = AddressOf Me.Oncarrega_cadastro_queryOperationCompleted
        End If
        Me.InvokeAsync("carrega_cadastro_query", New Object() {wn_registro, wc_query}, Me.carrega_cadastro_queryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds carrega_cadastro_queryCompletedEventArgs only when needed.
    ''' </summary>
    Private Sub Oncarrega_cadastro_queryOperationCompleted(ByVal arg As Object)
        If (Not (Me.carrega_cadastro_queryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent carrega_cadastro_queryCompleted(Me, New carrega_cadastro_queryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Six parameters, the last two Boolean. They are serialized as XML boolean text, true or
    ''' false, in fixed positions 4 and 5. The reply is still read as a DataTable, even though the
    ''' call sends data rather than only fetching it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/web_incluir_registro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function web_incluir_registro(ByVal wn_registro As Integer, ByVal wc_texto As String, ByVal wc_tabelasql As String, ByVal wc_campodescricao As String, ByVal wl_temordem As Boolean, ByVal wl_atualizaloja As Boolean) As DataTable
        ' Order: wn_registro, wc_texto, wc_tabelasql, wc_campodescricao, wl_temordem,
        ' wl_atualizaloja. Exchanging the two Booleans would compile and go unnoticed.
        Dim results() As Object = Me.Invoke("web_incluir_registro", New Object() {wn_registro, wc_texto, wc_tabelasql, wc_campodescricao, wl_temordem, wl_atualizaloja})
        Return CType(results(0),DataTable)
    End Function
    
    ''' <summary>
    ''' Short overload with a Nothing caller state.
    ''' </summary>
    Public Overloads Sub web_incluir_registroAsync(ByVal wn_registro As Integer, ByVal wc_texto As String, ByVal wc_tabelasql As String, ByVal wc_campodescricao As String, ByVal wl_temordem As Boolean, ByVal wl_atualizaloja As Boolean)
        Me.web_incluir_registroAsync(wn_registro, wc_texto, wc_tabelasql, wc_campodescricao, wl_temordem, wl_atualizaloja, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form. The completed event reports the outcome, including any fault raised by
    ''' the server.
    ''' </summary>
    Public Overloads Sub web_incluir_registroAsync(ByVal wn_registro As Integer, ByVal wc_texto As String, ByVal wc_tabelasql As String, ByVal wc_campodescricao As String, ByVal wl_temordem As Boolean, ByVal wl_atualizaloja As Boolean, ByVal userState As Object)
        If (Me.web_incluir_registroOperationCompleted Is Nothing) Then
            Me.web_incluir_registroOperationCompleted = AddressOf Me.Onweb_incluir_registroOperationCompleted
        End If
        Me.InvokeAsync("web_incluir_registro", New Object() {wn_registro, wc_texto, wc_tabelasql, wc_campodescricao, wl_temordem, wl_atualizaloja}, Me.web_incluir_registroOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises web_incluir_registroCompleted only when a handler is attached.
    ''' </summary>
    Private Sub Onweb_incluir_registroOperationCompleted(ByVal arg As Object)
        If (Not (Me.web_incluir_registroCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent web_incluir_registroCompleted(Me, New web_incluir_registroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Seven parameters. It adds a key field name, wc_campochave, and an Integer key value,
    ''' wn_campochave, to the text and description field of the insert call. wl_atualizaloja is the
    ''' final argument.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/web_alterar_registro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function web_alterar_registro(ByVal wn_registro As Integer, ByVal wc_texto As String, ByVal wc_tabelasql As String, ByVal wc_campochave As String, ByVal wc_campodescricao As String, ByVal wn_campochave As Integer, ByVal wl_atualizaloja As Boolean) As DataTable
        ' The key name travels as a string at index 3 and its Integer value at index 5, with
        ' wc_campodescricao between them.
        Dim results() As Object = Me.Invoke("web_alterar_registro", New Object() {wn_registro, wc_texto, wc_tabelasql, wc_campochave, wc_campodescricao, wn_campochave, wl_atualizaloja})
        Return CType(results(0),DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub web_alterar_registroAsync(ByVal wn_registro As Integer, ByVal wc_texto As String, ByVal wc_tabelasql As String, ByVal wc_campochave As String, ByVal wc_campodescricao As String, ByVal wn_campochave As Integer, ByVal wl_atualizaloja As Boolean)
        Me.web_alterar_registroAsync(wn_registro, wc_texto, wc_tabelasql, wc_campochave, wc_campodescricao, wn_campochave, wl_atualizaloja, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous form. The argument array is identical to the blocking method's.
    ''' </summary>
    Public Overloads Sub web_alterar_registroAsync(ByVal wn_registro As Integer, ByVal wc_texto As String, ByVal wc_tabelasql As String, ByVal wc_campochave As String, ByVal wc_campodescricao As String, ByVal wn_campochave As Integer, ByVal wl_atualizaloja As Boolean, ByVal userState As Object)
        If (Me.web_alterar_registroOperationCompleted Is Nothing) Then
            Me.web_alterar_registroOperationCompleted = AddressOf Me.Onweb_alterar_registroOperationCompleted
        End If
        Me.InvokeAsync("web_alterar_registro", New Object() {wn_registro, wc_texto, wc_tabelasql, wc_campochave, wc_campodescricao, wn_campochave, wl_atualizaloja}, Me.web_alterar_registroOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion for the update call; the typed args are built only for subscribers.
    ''' </summary>
    Private Sub Onweb_alterar_registroOperationCompleted(ByVal arg As Object)
        If (Not (Me.web_alterar_registroCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent web_alterar_registroCompleted(Me, New web_alterar_registroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Four parameters: wn_registro, the table text, the key field name and the Integer key value.
    ''' No description or text value is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/web_excluir_registro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function web_excluir_registro(ByVal wn_registro As Integer, ByVal wc_tabelasql As String, ByVal wc_campochave As String, ByVal wn_campochave As Integer) As DataTable
        ' For wn_campochave = 7 the array is {wn_registro, wc_tabelasql, wc_campochave, 7}.
        Dim results() As Object = Me.Invoke("web_excluir_registro", New Object() {wn_registro, wc_tabelasql, wc_campochave, wn_campochave})
        Return CType(results(0),DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub web_excluir_registroAsync(ByVal wn_registro As Integer, ByVal wc_tabelasql As String, ByVal wc_campochave As String, ByVal wn_campochave As Integer)
        Me.web_excluir_registroAsync(wn_registro, wc_tabelasql, wc_campochave, wn_campochave, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form. Its result arrives through web_excluir_registroCompleted.
    ''' </summary>
    Public Overloads Sub web_excluir_registroAsync(ByVal wn_registro As Integer, ByVal wc_tabelasql As String, ByVal wc_campochave As String, ByVal wn_campochave As Integer, ByVal userState As Object)
        If (Me.web_excluir_registroOperationCompleted Is Nothing) Then
            Me.web_excluir_registroOperationCompleted = AddressOf Me.Onweb_excluir_registroOperationCompleted
        End If
        Me.InvokeAsync("web_excluir_registro", New Object() {wn_registro, wc_tabelasql, wc_campochave, wn_campochave}, Me.web_excluir_registroOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the completed event only when handlers exist.
    ''' </summary>
    Private Sub Onweb_excluir_registroOperationCompleted(ByVal arg As Object)
        If (Not (Me.web_excluir_registroCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent web_excluir_registroCompleted(Me, New web_excluir_registroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocks the calling thread until the reply arrives and returns a Boolean instead of a
    ''' DataTable. The two ordering and two code Integers are sent as separate elements. The client
    ''' does not relate them to each other; any pairing is up to the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/web_move_cima_baixo_dev", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function web_move_cima_baixo_dev(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campocodigo As String, ByVal wc_campoordem As String, ByVal wn_ordem1 As Integer, ByVal wn_ordem2 As Integer, ByVal wn_codigo1 As Integer, ByVal wn_codigo2 As Integer) As Boolean
        ' Eight values in signature order. For ordem 3 and 4 with codigos 17 and 21, the tail of
        ' the array is {3, 4, 17, 21}; reordering entries would send values under the wrong
        ' element names.
        Dim results() As Object = Me.Invoke("web_move_cima_baixo_dev", New Object() {wn_registro, wc_nometabela, wc_campocodigo, wc_campoordem, wn_ordem1, wn_ordem2, wn_codigo1, wn_codigo2})
        ' Under Option Strict Off, CType of an object to Boolean goes through the VB runtime
        ' conversion. A Nothing reply therefore becomes False rather than raising an error, so
        ' False cannot be told apart from an empty reply here.
        Return CType(results(0),Boolean)
    End Function
    
End Class
