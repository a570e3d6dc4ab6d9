' Client proxy for a SOAP web service, exposing each remote operation in both a blocking form and
' an event-based asynchronous form. Each blocking method hands the operation name and its
' arguments to the base class's Invoke and casts the first returned value to a DataTable or
' DataSet. Each asynchronous pair works in a fixed order: the short overload forwards with a
' Nothing userState; the full overload creates its completion delegate once and calls InvokeAsync;
' the private callback then turns the base class's completion arguments into a typed Completed
' event. The delegate fields and the hidden event backing fields are the only state the methods
' share. Option Strict Off allows implicit narrowing conversions and late binding in this file.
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
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmClientesCrediario_SalvarCadastro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmClientesCrediario_SalvarCadastro(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codusuario As Integer, ByVal ds As System.Data.DataSet) As System.Data.DataTable
        ' Invoke blocks until the reply arrives. It matches the array values to the method's
        ' parameters by position, and in wrapped literal style each parameter name becomes an XML
        ' element name, so reordering the array or renaming a parameter changes the request. A
        ' server fault is thrown as SoapException and a transport failure as WebException.
        Dim results() As Object = Me.Invoke("frmClientesCrediario_SalvarCadastro", New Object() {wn_registro, wn_codigoloja, wn_codusuario, ds})
        ' results(0) holds the return value; ByRef parameters would come after it, but this
        ' operation has none. CType throws InvalidCastException if the reply is not a DataTable,
        ' and a Nothing result comes back as Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmClientesCrediario_SalvarCadastroAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codusuario As Integer, ByVal ds As System.Data.DataSet)
        ' Forwards with Nothing as userState, so the Completed event's UserState will be Nothing
        ' for calls made through this overload.
        Me.frmClientesCrediario_SalvarCadastroAsync(wn_registro, wn_codigoloja, wn_codusuario, ds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmClientesCrediario_SalvarCadastroAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codusuario As Integer, ByVal ds As System.Data.DataSet, ByVal userState As Object)
        ' The callback delegate is created on the first asynchronous call and reused afterwards,
        ' which avoids a new allocation on every call to this proxy instance.
        If (Me.frmClientesCrediario_SalvarCadastroOperationCompleted Is Nothing) Then
            ' AddressOf binds the private handler below, which raises the public Completed event.
            Me.frmClientesCrediario_SalvarCadastroOperationCompleted = AddressOf Me.OnfrmClientesCrediario_SalvarCadastroOperationCompleted
        End If
        ' Returns at once without waiting for the reply. The base class captures the current
        ' synchronization context here, so under Windows Forms the callback and its handlers run
        ' on the calling UI thread. Give concurrent calls different userState objects so their
        ' completions can be told apart.
        Me.InvokeAsync("frmClientesCrediario_SalvarCadastro", New Object() {wn_registro, wn_codigoloja, wn_codusuario, ds}, Me.frmClientesCrediario_SalvarCadastroOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called by the base class with an InvokeCompletedEventArgs boxed as Object, whether the call
    ''' succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnfrmClientesCrediario_SalvarCadastroOperationCompleted(ByVal arg As Object)
        ' The CompletedEvent field is the hidden backing delegate of the event. It is Nothing
        ' while no handler is attached, so the arguments object is built only when someone
        ' listens.
        If (Not (Me.frmClientesCrediario_SalvarCadastroCompletedEvent) Is Nothing) Then
            ' The cast always holds because this handler is reached only through the delegate
            ' passed to InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. When the call
            ' failed, Error carries the exception instead of it being thrown here.
            RaiseEvent frmClientesCrediario_SalvarCadastroCompleted(Me, New frmClientesCrediario_SalvarCadastroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCredParametros_salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCredParametros_salvar(ByVal wn_registro As Integer, ByVal tbParametros As System.Data.DataTable) As System.Data.DataTable
        ' Sends wn_registro and a whole DataTable, which XmlSerializer writes with its schema and
        ' rows. Changes that are not yet accepted travel as part of the table state.
        Dim results() As Object = Me.Invoke("frmCredParametros_salvar", New Object() {wn_registro, tbParametros})
        ' The reply is read back as a DataTable; any other type raises InvalidCastException.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCredParametros_salvarAsync(ByVal wn_registro As Integer, ByVal tbParametros As System.Data.DataTable)
        ' The short overload supplies Nothing for userState.
        Me.frmCredParametros_salvarAsync(wn_registro, tbParametros, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCredParametros_salvarAsync(ByVal wn_registro As Integer, ByVal tbParametros As System.Data.DataTable, ByVal userState As Object)
        ' The delegate is created once per proxy instance, on the first asynchronous call.
        If (Me.frmCredParametros_salvarOperationCompleted Is Nothing) Then
            Me.frmCredParametros_salvarOperationCompleted = AddressOf Me.OnfrmCredParametros_salvarOperationCompleted
        End If
        ' The arguments are queued in the same order as the blocking version, so both forms
        ' produce the same request.
        Me.InvokeAsync("frmCredParametros_salvar", New Object() {wn_registro, tbParametros}, Me.frmCredParametros_salvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes, including when it fails or is cancelled.
    ''' </summary>
    Private Sub OnfrmCredParametros_salvarOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the result is discarded without raising the event.
        If (Not (Me.frmCredParametros_salvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments wrap the raw Results array, so handlers read the DataTable from
            ' them.
            RaiseEvent frmCredParametros_salvarCompleted(Me, New frmCredParametros_salvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCredFaixaAcordoManutencao_IU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCredFaixaAcordoManutencao_IU(ByVal wn_registro As Integer, ByVal wn_tipo As Integer, ByVal wn_codigo As Integer, ByVal wn_incio As Integer, ByVal wn_final As Integer, ByVal wn_desconto As Single) As System.Data.DataTable
        ' The six values go out in declared order. wn_desconto is a Single, so only about seven
        ' significant digits reach the server.
        Dim results() As Object = Me.Invoke("frmCredFaixaAcordoManutencao_IU", New Object() {wn_registro, wn_tipo, wn_codigo, wn_incio, wn_final, wn_desconto})
        ' The first element of results is cast to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCredFaixaAcordoManutencao_IUAsync(ByVal wn_registro As Integer, ByVal wn_tipo As Integer, ByVal wn_codigo As Integer, ByVal wn_incio As Integer, ByVal wn_final As Integer, ByVal wn_desconto As Single)
        ' Delegates to the full overload with a Nothing userState.
        Me.frmCredFaixaAcordoManutencao_IUAsync(wn_registro, wn_tipo, wn_codigo, wn_incio, wn_final, wn_desconto, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCredFaixaAcordoManutencao_IUAsync(ByVal wn_registro As Integer, ByVal wn_tipo As Integer, ByVal wn_codigo As Integer, ByVal wn_incio As Integer, ByVal wn_final As Integer, ByVal wn_desconto As Single, ByVal userState As Object)
        ' The lazy check means only the first call allocates the SendOrPostCallback.
        If (Me.frmCredFaixaAcordoManutencao_IUOperationCompleted Is Nothing) Then
            Me.frmCredFaixaAcordoManutencao_IUOperationCompleted = AddressOf Me.OnfrmCredFaixaAcordoManutencao_IUOperationCompleted
        End If
        ' The argument array mirrors the blocking call exactly; adding a parameter to one form
        ' without the other makes the two requests differ.
        Me.InvokeAsync("frmCredFaixaAcordoManutencao_IU", New Object() {wn_registro, wn_tipo, wn_codigo, wn_incio, wn_final, wn_desconto}, Me.frmCredFaixaAcordoManutencao_IUOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The callback receives the base class's completion data as Object.
    ''' </summary>
    Private Sub OnfrmCredFaixaAcordoManutencao_IUOperationCompleted(ByVal arg As Object)
        ' The event is raised only when at least one handler is subscribed.
        If (Not (Me.frmCredFaixaAcordoManutencao_IUCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is set and Results is not meaningful when the remote call failed.
            RaiseEvent frmCredFaixaAcordoManutencao_IUCompleted(Me, New frmCredFaixaAcordoManutencao_IUCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCredGravarContrato", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCredGravarContrato(ByVal wn_registro As Integer, ByVal tbContrato As System.Data.DataTable, ByVal tbParcelas As System.Data.DataTable) As System.Data.DataTable
        ' Two DataTables travel in one request, in the order tbContrato and then tbParcelas,
        ' matching the parameter order.
        Dim results() As Object = Me.Invoke("frmCredGravarContrato", New Object() {wn_registro, tbContrato, tbParcelas})
        ' Cast to DataTable; a different reply type throws here, not at the server.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCredGravarContratoAsync(ByVal wn_registro As Integer, ByVal tbContrato As System.Data.DataTable, ByVal tbParcelas As System.Data.DataTable)
        ' Supplies Nothing as userState for callers that do not need to correlate completions.
        Me.frmCredGravarContratoAsync(wn_registro, tbContrato, tbParcelas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCredGravarContratoAsync(ByVal wn_registro As Integer, ByVal tbContrato As System.Data.DataTable, ByVal tbParcelas As System.Data.DataTable, ByVal userState As Object)
        ' The delegate is initialised once and then shared by all later asynchronous calls of this
        ' operation.
        If (Me.frmCredGravarContratoOperationCompleted Is Nothing) Then
            Me.frmCredGravarContratoOperationCompleted = AddressOf Me.OnfrmCredGravarContratoOperationCompleted
        End If
        ' The tables are serialized when the request is written, so changing them before the call
        ' completes can alter what is sent.
        Me.InvokeAsync("frmCredGravarContrato", New Object() {wn_registro, tbContrato, tbParcelas}, Me.frmCredGravarContratoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This handler is the bridge from the base class's callback to the public event.
    ''' </summary>
    Private Sub OnfrmCredGravarContratoOperationCompleted(ByVal arg As Object)
        ' The test against the backing field skips building the arguments when nobody listens.
        If (Not (Me.frmCredGravarContratoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState comes back as the object given to InvokeAsync, which identifies which call
            ' finished.
            RaiseEvent frmCredGravarContratoCompleted(Me, New frmCredGravarContratoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCredCarregaContratoCompleto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCredCarregaContratoCompleto(ByVal wn_registro As Integer, ByVal wn_contrato As Integer) As System.Data.DataSet
        ' Unlike the DataTable operations, this one returns a DataSet, so the reply may hold
        ' several related tables.
        Dim results() As Object = Me.Invoke("frmCredCarregaContratoCompleto", New Object() {wn_registro, wn_contrato})
        ' The cast is to DataSet; if the server returned a single table instead, an
        ' InvalidCastException is raised.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCredCarregaContratoCompletoAsync(ByVal wn_registro As Integer, ByVal wn_contrato As Integer)
        ' The userState-free overload forwards Nothing.
        Me.frmCredCarregaContratoCompletoAsync(wn_registro, wn_contrato, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCredCarregaContratoCompletoAsync(ByVal wn_registro As Integer, ByVal wn_contrato As Integer, ByVal userState As Object)
        ' The delegate is created only if it is still Nothing, once per instance.
        If (Me.frmCredCarregaContratoCompletoOperationCompleted Is Nothing) Then
            Me.frmCredCarregaContratoCompletoOperationCompleted = AddressOf Me.OnfrmCredCarregaContratoCompletoOperationCompleted
        End If
        ' Queues the request with the two integer arguments and returns immediately.
        Me.InvokeAsync("frmCredCarregaContratoCompleto", New Object() {wn_registro, wn_contrato}, Me.frmCredCarregaContratoCompletoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Invoked by the base class once the DataSet reply or an error is available.
    ''' </summary>
    Private Sub OnfrmCredCarregaContratoCompletoOperationCompleted(ByVal arg As Object)
        ' Nothing to do when no handler is attached to the Completed event.
        If (Not (Me.frmCredCarregaContratoCompletoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the DataSet through the typed arguments, or Error when the call failed.
            RaiseEvent frmCredCarregaContratoCompletoCompleted(Me, New frmCredCarregaContratoCompletoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCredCarregaContratosCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCredCarregaContratosCliente(ByVal wn_registro As Integer, ByVal wn_codcli As Integer) As System.Data.DataSet
        ' Returns a DataSet and takes the same argument types as the contract load, but passes
        ' wn_codcli where that one passes wn_contrato.
        Dim results() As Object = Me.Invoke("frmCredCarregaContratosCliente", New Object() {wn_registro, wn_codcli})
        ' results(0) is cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCredCarregaContratosClienteAsync(ByVal wn_registro As Integer, ByVal wn_codcli As Integer)
        ' Forwards with Nothing as userState.
        Me.frmCredCarregaContratosClienteAsync(wn_registro, wn_codcli, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCredCarregaContratosClienteAsync(ByVal wn_registro As Integer, ByVal wn_codcli As Integer, ByVal userState As Object)
        ' First use creates the callback delegate, and later calls reuse it.
        If (Me.frmCredCarregaContratosClienteOperationCompleted Is Nothing) Then
            Me.frmCredCarregaContratosClienteOperationCompleted = AddressOf Me.OnfrmCredCarregaContratosClienteOperationCompleted
        End If
        ' The request starts in the background, and completion is reported through the event.
        Me.InvokeAsync("frmCredCarregaContratosCliente", New Object() {wn_registro, wn_codcli}, Me.frmCredCarregaContratosClienteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for this operation's asynchronous call.
    ''' </summary>
    Private Sub OnfrmCredCarregaContratosClienteOperationCompleted(ByVal arg As Object)
        ' Skipped when nothing subscribes to the event.
        If (Not (Me.frmCredCarregaContratosClienteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is True when the call was aborted through the base class's CancelAsync
            ' with the same userState.
            RaiseEvent frmCredCarregaContratosClienteCompleted(Me, New frmCredCarregaContratosClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCredCancelarContrato", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCredCancelarContrato(ByVal wn_registro As Integer, ByVal wn_contrato As Integer, ByVal wn_status As Integer, ByVal wd_data As Date, ByVal wc_hora As String, ByVal wn_codloja As Integer) As System.Data.DataTable
        ' wd_data is a Date and wc_hora a String, so the time part travels separately as text, in
        ' whatever format the caller builds. The Date is serialized as an XML dateTime.
        Dim results() As Object = Me.Invoke("frmCredCancelarContrato", New Object() {wn_registro, wn_contrato, wn_status, wd_data, wc_hora, wn_codloja})
        ' The reply is a DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCredCancelarContratoAsync(ByVal wn_registro As Integer, ByVal wn_contrato As Integer, ByVal wn_status As Integer, ByVal wd_data As Date, ByVal wc_hora As String, ByVal wn_codloja As Integer)
        ' Supplies Nothing for userState.
        Me.frmCredCancelarContratoAsync(wn_registro, wn_contrato, wn_status, wd_data, wc_hora, wn_codloja, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCredCancelarContratoAsync(ByVal wn_registro As Integer, ByVal wn_contrato As Integer, ByVal wn_status As Integer, ByVal wd_data As Date, ByVal wc_hora As String, ByVal wn_codloja As Integer, ByVal userState As Object)
        ' The delegate is created the first time and kept in the field for later calls.
        If (Me.frmCredCancelarContratoOperationCompleted Is Nothing) Then
            Me.frmCredCancelarContratoOperationCompleted = AddressOf Me.OnfrmCredCancelarContratoOperationCompleted
        End If
        ' The six arguments go out in the same order as the blocking form.
        Me.InvokeAsync("frmCredCancelarContrato", New Object() {wn_registro, wn_contrato, wn_status, wd_data, wc_hora, wn_codloja}, Me.frmCredCancelarContratoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called once this operation's asynchronous request completes.
    ''' </summary>
    Private Sub OnfrmCredCancelarContratoOperationCompleted(ByVal arg As Object)
        ' The event is raised only when it has a subscriber.
        If (Not (Me.frmCredCancelarContratoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the typed event arguments.
            RaiseEvent frmCredCancelarContratoCompleted(Me, New frmCredCancelarContratoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCredExcluirContrato", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCredExcluirContrato(ByVal wn_registro As Integer, ByVal wn_contrato As Integer) As System.Data.DataTable
        ' Takes only the two integers wn_registro and wn_contrato, and returns a DataTable.
        Dim results() As Object = Me.Invoke("frmCredExcluirContrato", New Object() {wn_registro, wn_contrato})
        ' The reply is cast to DataTable, and a mismatched type throws.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCredExcluirContratoAsync(ByVal wn_registro As Integer, ByVal wn_contrato As Integer)
        ' The short overload passes Nothing as userState.
        Me.frmCredExcluirContratoAsync(wn_registro, wn_contrato, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCredExcluirContratoAsync(ByVal wn_registro As Integer, ByVal wn_contrato As Integer, ByVal userState As Object)
        ' The callback delegate is set once and then reused.
        If (Me.frmCredExcluirContratoOperationCompleted Is Nothing) Then
            Me.frmCredExcluirContratoOperationCompleted = AddressOf Me.OnfrmCredExcluirContratoOperationCompleted
        End If
        ' Starts the request without blocking the caller.
        Me.InvokeAsync("frmCredExcluirContrato", New Object() {wn_registro, wn_contrato}, Me.frmCredExcluirContratoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives this operation's completion data from the base class.
    ''' </summary>
    Private Sub OnfrmCredExcluirContratoOperationCompleted(ByVal arg As Object)
        ' Without subscribers, the result is dropped silently.
        If (Not (Me.frmCredExcluirContratoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Any server or transport failure is delivered in Error, not thrown.
            RaiseEvent frmCredExcluirContratoCompleted(Me, New frmCredExcluirContratoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCredCarregaContratosClienteParaAcordo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCredCarregaContratosClienteParaAcordo(ByVal wn_registro As Integer, ByVal wn_codcli As Integer) As System.Data.DataSet
        ' Same argument shape as frmCredCarregaContratosCliente but a different remote operation
        ' name, so the two must not be swapped.
        Dim results() As Object = Me.Invoke("frmCredCarregaContratosClienteParaAcordo", New Object() {wn_registro, wn_codcli})
        ' The reply is expected to be a DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCredCarregaContratosClienteParaAcordoAsync(ByVal wn_registro As Integer, ByVal wn_codcli As Integer)
        ' Forwards with Nothing for userState.
        Me.frmCredCarregaContratosClienteParaAcordoAsync(wn_registro, wn_codcli, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCredCarregaContratosClienteParaAcordoAsync(ByVal wn_registro As Integer, ByVal wn_codcli As Integer, ByVal userState As Object)
        ' The first asynchronous call creates the delegate, and later ones reuse it.
        If (Me.frmCredCarregaContratosClienteParaAcordoOperationCompleted Is Nothing) Then
            Me.frmCredCarregaContratosClienteParaAcordoOperationCompleted = AddressOf Me.OnfrmCredCarregaContratosClienteParaAcordoOperationCompleted
        End If
        ' Returns immediately; the result arrives through the Completed event.
        Me.InvokeAsync("frmCredCarregaContratosClienteParaAcordo", New Object() {wn_registro, wn_codcli}, Me.frmCredCarregaContratosClienteParaAcordoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for this operation.
    ''' </summary>
    Private Sub OnfrmCredCarregaContratosClienteParaAcordoOperationCompleted(ByVal arg As Object)
        ' The backing field is Nothing when no handler is attached.
        If (Not (Me.frmCredCarregaContratosClienteParaAcordoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments carry the raw results for handlers to read.
            RaiseEvent frmCredCarregaContratosClienteParaAcordoCompleted(Me, New frmCredCarregaContratosClienteParaAcordoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCredGravarContratoAcordo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCredGravarContratoAcordo(ByVal wn_registro As Integer, ByVal tbContrato As System.Data.DataTable, ByVal tbParcelas As System.Data.DataTable, ByVal tbParcelasAcordadas As System.Data.DataTable) As System.Data.DataTable
        ' Three DataTables are sent in the fixed order tbContrato, tbParcelas,
        ' tbParcelasAcordadas; swapping two tables with compatible schemas would not be detected
        ' here.
        Dim results() As Object = Me.Invoke("frmCredGravarContratoAcordo", New Object() {wn_registro, tbContrato, tbParcelas, tbParcelasAcordadas})
        ' The reply is cast to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCredGravarContratoAcordoAsync(ByVal wn_registro As Integer, ByVal tbContrato As System.Data.DataTable, ByVal tbParcelas As System.Data.DataTable, ByVal tbParcelasAcordadas As System.Data.DataTable)
        ' Supplies Nothing as userState.
        Me.frmCredGravarContratoAcordoAsync(wn_registro, tbContrato, tbParcelas, tbParcelasAcordadas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCredGravarContratoAcordoAsync(ByVal wn_registro As Integer, ByVal tbContrato As System.Data.DataTable, ByVal tbParcelas As System.Data.DataTable, ByVal tbParcelasAcordadas As System.Data.DataTable, ByVal userState As Object)
        ' The delegate is created on demand, once per proxy instance.
        If (Me.frmCredGravarContratoAcordoOperationCompleted Is Nothing) Then
            Me.frmCredGravarContratoAcordoOperationCompleted = AddressOf Me.OnfrmCredGravarContratoAcordoOperationCompleted
        End If
        ' The array order must match the blocking version's four arguments.
        Me.InvokeAsync("frmCredGravarContratoAcordo", New Object() {wn_registro, tbContrato, tbParcelas, tbParcelasAcordadas}, Me.frmCredGravarContratoAcordoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Invoked once the asynchronous save finishes or fails.
    ''' </summary>
    Private Sub OnfrmCredGravarContratoAcordoOperationCompleted(ByVal arg As Object)
        ' The event is raised only if a handler is attached.
        If (Not (Me.frmCredGravarContratoAcordoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is passed through so handlers can tell success from failure.
            RaiseEvent frmCredGravarContratoAcordoCompleted(Me, New frmCredGravarContratoAcordoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCredAbrirParcela", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCredAbrirParcela(ByVal wn_registro As Integer, ByVal wn_codigoparcela As Integer, ByVal wn_codigocontrato As Integer) As System.Data.DataTable
        ' Sends three integers, wn_registro, wn_codigoparcela and wn_codigocontrato, in that
        ' order.
        Dim results() As Object = Me.Invoke("frmCredAbrirParcela", New Object() {wn_registro, wn_codigoparcela, wn_codigocontrato})
        ' The DataTable reply is the first element of results.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCredAbrirParcelaAsync(ByVal wn_registro As Integer, ByVal wn_codigoparcela As Integer, ByVal wn_codigocontrato As Integer)
        ' Forwards with a Nothing userState.
        Me.frmCredAbrirParcelaAsync(wn_registro, wn_codigoparcela, wn_codigocontrato, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCredAbrirParcelaAsync(ByVal wn_registro As Integer, ByVal wn_codigoparcela As Integer, ByVal wn_codigocontrato As Integer, ByVal userState As Object)
        ' Lazy creation keeps a single callback delegate per instance.
        If (Me.frmCredAbrirParcelaOperationCompleted Is Nothing) Then
            Me.frmCredAbrirParcelaOperationCompleted = AddressOf Me.OnfrmCredAbrirParcelaOperationCompleted
        End If
        ' Queues the request and returns at once.
        Me.InvokeAsync("frmCredAbrirParcela", New Object() {wn_registro, wn_codigoparcela, wn_codigocontrato}, Me.frmCredAbrirParcelaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for this operation's asynchronous call.
    ''' </summary>
    Private Sub OnfrmCredAbrirParcelaOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when the event has no subscriber.
        If (Not (Me.frmCredAbrirParcelaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are handed to the typed arguments.
            RaiseEvent frmCredAbrirParcelaCompleted(Me, New frmCredAbrirParcelaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCredInserirChamado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCredInserirChamado(ByVal wn_registro As Integer, ByVal wn_codcli As Integer, ByVal wn_codtipo As Integer, ByVal wn_codstatus As Integer, ByVal wn_codusuario As Integer, ByVal wd_datacontato As Date, ByVal wc_descricao As String, ByVal wn_chamadobase As Integer, ByVal wl_atualizacliente As Boolean, ByVal wn_negativar As Integer) As System.Data.DataTable
        ' This is the operation with the most parameters, ten: integers, a Date, a String and a
        ' Boolean. Their array positions must follow the signature exactly, or values land in the
        ' wrong elements.
        Dim results() As Object = Me.Invoke("frmCredInserirChamado", New Object() {wn_registro, wn_codcli, wn_codtipo, wn_codstatus, wn_codusuario, wd_datacontato, wc_descricao, wn_chamadobase, wl_atualizacliente, wn_negativar})
        ' The reply is cast to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCredInserirChamadoAsync(ByVal wn_registro As Integer, ByVal wn_codcli As Integer, ByVal wn_codtipo As Integer, ByVal wn_codstatus As Integer, ByVal wn_codusuario As Integer, ByVal wd_datacontato As Date, ByVal wc_descricao As String, ByVal wn_chamadobase As Integer, ByVal wl_atualizacliente As Boolean, ByVal wn_negativar As Integer)
        ' Passes all ten values through, plus Nothing for userState.
        Me.frmCredInserirChamadoAsync(wn_registro, wn_codcli, wn_codtipo, wn_codstatus, wn_codusuario, wd_datacontato, wc_descricao, wn_chamadobase, wl_atualizacliente, wn_negativar, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCredInserirChamadoAsync(ByVal wn_registro As Integer, ByVal wn_codcli As Integer, ByVal wn_codtipo As Integer, ByVal wn_codstatus As Integer, ByVal wn_codusuario As Integer, ByVal wd_datacontato As Date, ByVal wc_descricao As String, ByVal wn_chamadobase As Integer, ByVal wl_atualizacliente As Boolean, ByVal wn_negativar As Integer, ByVal userState As Object)
        ' The delegate is built on the first asynchronous call only.
        If (Me.frmCredInserirChamadoOperationCompleted Is Nothing) Then
            Me.frmCredInserirChamadoOperationCompleted = AddressOf Me.OnfrmCredInserirChamadoOperationCompleted
        End If
        ' Uses the same ten-value array as the blocking call, so both forms send an identical
        ' request.
        Me.InvokeAsync("frmCredInserirChamado", New Object() {wn_registro, wn_codcli, wn_codtipo, wn_codstatus, wn_codusuario, wd_datacontato, wc_descricao, wn_chamadobase, wl_atualizacliente, wn_negativar}, Me.frmCredInserirChamadoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the completion data for this operation.
    ''' </summary>
    Private Sub OnfrmCredInserirChamadoOperationCompleted(ByVal arg As Object)
        ' Skips the event when nothing listens.
        If (Not (Me.frmCredInserirChamadoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failure shows up in Error on the event arguments.
            RaiseEvent frmCredInserirChamadoCompleted(Me, New frmCredInserirChamadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmParcelasDetalhado_Consulta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmParcelasDetalhado_Consulta(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_dias1 As Integer, ByVal wn_dias2 As Integer, ByVal wl_aberto As Boolean, ByVal wl_limpar As Boolean, ByVal wn_codloja As Integer) As System.Data.DataTable
        ' The two Date values are serialized as XML dateTime. Both Boolean flags and both day
        ' counts travel as separate elements in declared order.
        Dim results() As Object = Me.Invoke("frmParcelasDetalhado_Consulta", New Object() {wn_registro, wd_dtinicio, wd_dtfinal, wn_dias1, wn_dias2, wl_aberto, wl_limpar, wn_codloja})
        ' The first returned value is cast to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmParcelasDetalhado_ConsultaAsync(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_dias1 As Integer, ByVal wn_dias2 As Integer, ByVal wl_aberto As Boolean, ByVal wl_limpar As Boolean, ByVal wn_codloja As Integer)
        ' Forwards the eight values and Nothing for userState.
        Me.frmParcelasDetalhado_ConsultaAsync(wn_registro, wd_dtinicio, wd_dtfinal, wn_dias1, wn_dias2, wl_aberto, wl_limpar, wn_codloja, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmParcelasDetalhado_ConsultaAsync(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_dias1 As Integer, ByVal wn_dias2 As Integer, ByVal wl_aberto As Boolean, ByVal wl_limpar As Boolean, ByVal wn_codloja As Integer, ByVal userState As Object)
        ' The callback delegate is created once and reused for every later call.
        If (Me.frmParcelasDetalhado_ConsultaOperationCompleted Is Nothing) Then
            Me.frmParcelasDetalhado_ConsultaOperationCompleted = AddressOf Me.OnfrmParcelasDetalhado_ConsultaOperationCompleted
        End If
        ' Starts the query in the background; its result is reported through the Completed event.
        Me.InvokeAsync("frmParcelasDetalhado_Consulta", New Object() {wn_registro, wd_dtinicio, wd_dtfinal, wn_dias1, wn_dias2, wl_aberto, wl_limpar, wn_codloja}, Me.frmParcelasDetalhado_ConsultaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Last completion handler in this class, following the same pattern as the others.
    ''' </summary>
    Private Sub OnfrmParcelasDetalhado_ConsultaOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached.
        If (Not (Me.frmParcelasDetalhado_ConsultaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the query's DataTable through the typed arguments, or the exception
            ' in Error.
            RaiseEvent frmParcelasDetalhado_ConsultaCompleted(Me, New frmParcelasDetalhado_ConsultaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
