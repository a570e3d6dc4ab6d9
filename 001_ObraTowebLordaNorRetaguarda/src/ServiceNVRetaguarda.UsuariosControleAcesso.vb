' Wraps a set of remote SOAP operations, each exposed as a blocking call and as an event-based
' asynchronous call. A blocking call packs its arguments into an object array in declaration
' order, hands the array to the inherited Invoke, and casts the first returned element back to a
' DataTable. An asynchronous call lazily stores a completion callback in a per-operation field and
' starts InvokeAsync with the same array. When the base class later runs that callback, the
' outcome is re-raised as the operation's Completed event. The callback fields and events belong
' to the proxy instance and are shared by every call made through it.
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
    Public Overloads Sub frmGerenciarLicencas_grava_local_aprovacaoAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wc_nlicenca As String, ByVal wn_codtipo As Integer, ByVal userState As Object)
        ' The callback delegate is created only on the first asynchronous call of this operation
        ' and then reused from the field, so later calls on this proxy share one handler instance.
        ' If the field stayed Nothing, InvokeAsync would receive no callback and the Completed
        ' event would never be raised.
        If (Me.frmGerenciarLicencas_grava_local_aprovacaoOperationCompleted Is Nothing) Then
            Me.frmGerenciarLicencas_grava_local_aprovacaoOperationCompleted = AddressOf Me.OnfrmGerenciarLicencas_grava_local_aprovacaoOperationCompleted
        End If
        ' The arguments travel as an untyped array whose order must match the remote operation's
        ' parameter order. The userState object is carried unchanged to the completion event,
        ' which lets a caller tell overlapping calls apart.
        Me.InvokeAsync("frmGerenciarLicencas_grava_local_aprovacao", New Object() {wn_registro, wn_codigoloja, wc_nlicenca, wn_codtipo}, Me.frmGerenciarLicencas_grava_local_aprovacaoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs after the base class finishes a request started by the method above. InvokeAsync
    ''' delivers it through the synchronization context captured when the call began, so a caller
    ''' that started on a UI thread receives the event on that thread.
    ''' </summary>
    Private Sub OnfrmGerenciarLicencas_grava_local_aprovacaoOperationCompleted(ByVal arg As Object)
        ' This reads the hidden backing field that VB generates for the event. When nothing has
        ' subscribed, the outcome, including any error, is discarded without an exception.
        If (Not (Me.frmGerenciarLicencas_grava_local_aprovacaoCompletedEvent) Is Nothing) Then
            ' The cast is direct because the base class passes InvokeCompletedEventArgs to
            ' callbacks handed to InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded as they are. When Error is set
            ' or Cancelled is true, Results holds no usable value, so handlers need to check those
            ' two first.
            RaiseEvent frmGerenciarLicencas_grava_local_aprovacaoCompleted(Me, New frmGerenciarLicencas_grava_local_aprovacaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmLogConfigurar_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmLogConfigurar_Salvar(ByVal wn_registro As Integer, ByVal tbLogsTipo As DataTable) As DataTable
        ' Blocks the calling thread until the response arrives, and a SOAP fault or transport
        ' failure surfaces here as an exception rather than a return value. The string must equal
        ' this method's name, because the base class finds the SOAP action and namespaces in the
        ' attribute on the method of that name. A DataTable argument is written with its schema,
        ' which requires a TableName.
        Dim results() As Object = Me.Invoke("frmLogConfigurar_Salvar", New Object() {wn_registro, tbLogsTipo})
        ' In the wrapped response the return value sits at index 0. For example, a reply carrying
        ' one table gives a one-element array, and if the server returns nothing, the CType yields
        ' Nothing.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmLogConfigurar_SalvarAsync(ByVal wn_registro As Integer, ByVal tbLogsTipo As DataTable)
        ' Passing Nothing as userState gives overlapping calls no distinguishing state. A
        ' non-Nothing userState must be unique among calls still pending on this proxy.
        Me.frmLogConfigurar_SalvarAsync(wn_registro, tbLogsTipo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmLogConfigurar_SalvarAsync(ByVal wn_registro As Integer, ByVal tbLogsTipo As DataTable, ByVal userState As Object)
        ' Same lazy setup as the other operations; the field is tied to this operation only, so
        ' its handler never fires for another operation's completion.
        If (Me.frmLogConfigurar_SalvarOperationCompleted Is Nothing) Then
            Me.frmLogConfigurar_SalvarOperationCompleted = AddressOf Me.OnfrmLogConfigurar_SalvarOperationCompleted
        End If
        ' The two values go out at index 0 and index 1, in the order the remote operation declares
        ' them.
        Me.InvokeAsync("frmLogConfigurar_Salvar", New Object() {wn_registro, tbLogsTipo}, Me.frmLogConfigurar_SalvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Invoked by the base class once the log-configuration request finishes, fails or is
    ''' cancelled.
    ''' </summary>
    Private Sub OnfrmLogConfigurar_SalvarOperationCompleted(ByVal arg As Object)
        ' Without a subscriber to frmLogConfigurar_SalvarCompleted, both the returned table and
        ' any error are silently lost.
        If (Not (Me.frmLogConfigurar_SalvarCompletedEvent) Is Nothing) Then
            ' Unpacks the base-class outcome so it can be rewrapped in the operation-specific
            ' event argument type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event passes Me as sender, so one handler attached to several proxies can tell
            ' which instance completed.
            RaiseEvent frmLogConfigurar_SalvarCompleted(Me, New frmLogConfigurar_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmUsuarioNovo_Gravar_I", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmUsuarioNovo_Gravar_I(ByVal wn_registro As Integer, ByVal wc_nomeusuario As String, ByVal wn_codtipo As Integer, ByVal wn_codloja As Integer, ByVal tbLojas As DataTable) As DataTable
        ' The user name string is sent as is. A Nothing string is serialized like any other null
        ' value, and the remote side decides how to treat it.
        Dim results() As Object = Me.Invoke("frmUsuarioNovo_Gravar_I", New Object() {wn_registro, wc_nomeusuario, wn_codtipo, wn_codloja, tbLojas})
        ' The DataTable at index 0 is the only value this wrapper hands back. Nothing from the
        ' request array is read back.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmUsuarioNovo_Gravar_IAsync(ByVal wn_registro As Integer, ByVal wc_nomeusuario As String, ByVal wn_codtipo As Integer, ByVal wn_codloja As Integer, ByVal tbLojas As DataTable)
        ' Forwards to the full overload with a Nothing userState, so all five values keep their
        ' positions.
        Me.frmUsuarioNovo_Gravar_IAsync(wn_registro, wc_nomeusuario, wn_codtipo, wn_codloja, tbLojas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmUsuarioNovo_Gravar_IAsync(ByVal wn_registro As Integer, ByVal wc_nomeusuario As String, ByVal wn_codtipo As Integer, ByVal wn_codloja As Integer, ByVal tbLojas As DataTable, ByVal userState As Object)
        ' The delegate is built once per proxy, so repeated inserts through this proxy reuse the
        ' same handler.
        If (Me.frmUsuarioNovo_Gravar_IOperationCompleted Is Nothing) Then
            Me.frmUsuarioNovo_Gravar_IOperationCompleted = AddressOf Me.OnfrmUsuarioNovo_Gravar_IOperationCompleted
        End If
        ' Five values in order: wn_registro at index 0, the name at 1, the two integer codes at 2
        ' and 3, and tbLojas at 4.
        Me.InvokeAsync("frmUsuarioNovo_Gravar_I", New Object() {wn_registro, wc_nomeusuario, wn_codtipo, wn_codloja, tbLojas}, Me.frmUsuarioNovo_Gravar_IOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for the insert-style user call. It is reached whether the remote call
    ''' succeeded, faulted or was cancelled.
    ''' </summary>
    Private Sub OnfrmUsuarioNovo_Gravar_IOperationCompleted(ByVal arg As Object)
        ' The guard makes the asynchronous call fire-and-forget when no handler is attached.
        If (Not (Me.frmUsuarioNovo_Gravar_ICompletedEvent) Is Nothing) Then
            ' The conversion fails at run time only if something other than the base class calls
            ' this method with another argument type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds a fresh event-argument object for each completion, so handlers may keep it
            ' after the event returns.
            RaiseEvent frmUsuarioNovo_Gravar_ICompleted(Me, New frmUsuarioNovo_Gravar_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmUsuarioNovo_Gravar_U", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmUsuarioNovo_Gravar_U(ByVal wn_registro As Integer, ByVal wc_nomeusuario As String, ByVal wn_codtipo As Integer, ByVal wn_codloja As Integer, ByVal wn_codigousuario As Integer, ByVal tbLojas As DataTable) As DataTable
        ' Six values: wn_codigousuario goes at index 4, between wn_codloja at 3 and tbLojas at 5.
        ' Because indices 2, 3 and 4 are all Integer, swapping them still compiles but sends the
        ' user code where the store code is expected.
        Dim results() As Object = Me.Invoke("frmUsuarioNovo_Gravar_U", New Object() {wn_registro, wc_nomeusuario, wn_codtipo, wn_codloja, wn_codigousuario, tbLojas})
        ' Returns the server's table, or Nothing when the response carries no value.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmUsuarioNovo_Gravar_UAsync(ByVal wn_registro As Integer, ByVal wc_nomeusuario As String, ByVal wn_codtipo As Integer, ByVal wn_codloja As Integer, ByVal wn_codigousuario As Integer, ByVal tbLojas As DataTable)
        ' The overload without state delegates here, so there is only one place where this
        ' operation's asynchronous call starts.
        Me.frmUsuarioNovo_Gravar_UAsync(wn_registro, wc_nomeusuario, wn_codtipo, wn_codloja, wn_codigousuario, tbLojas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmUsuarioNovo_Gravar_UAsync(ByVal wn_registro As Integer, ByVal wc_nomeusuario As String, ByVal wn_codtipo As Integer, ByVal wn_codloja As Integer, ByVal wn_codigousuario As Integer, ByVal tbLojas As DataTable, ByVal userState As Object)
        ' Lazy creation keeps the delegate allocation out of every call after the first.
        If (Me.frmUsuarioNovo_Gravar_UOperationCompleted Is Nothing) Then
            Me.frmUsuarioNovo_Gravar_UOperationCompleted = AddressOf Me.OnfrmUsuarioNovo_Gravar_UOperationCompleted
        End If
        ' The argument array must list the values in the same order as the blocking variant; both
        ' feed the same remote operation.
        Me.InvokeAsync("frmUsuarioNovo_Gravar_U", New Object() {wn_registro, wc_nomeusuario, wn_codtipo, wn_codloja, wn_codigousuario, tbLojas}, Me.frmUsuarioNovo_Gravar_UOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per completed update request started through the overload above.
    ''' </summary>
    Private Sub OnfrmUsuarioNovo_Gravar_UOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the completion is ignored, and the caller has no other way
        ' to learn whether the update worked.
        If (Not (Me.frmUsuarioNovo_Gravar_UCompletedEvent) Is Nothing) Then
            ' invokeArgs.Error carries any fault that the blocking call would have thrown.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The specific event-argument type is what exposes the result as a DataTable to
            ' handlers.
            RaiseEvent frmUsuarioNovo_Gravar_UCompleted(Me, New frmUsuarioNovo_Gravar_UCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmUsuarioSenha_Gravar_U", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmUsuarioSenha_Gravar_U(ByVal wn_registro As Integer, ByVal wc_senha As String, ByVal wn_codtipo As Integer, ByVal wn_codloja As Integer, ByVal wn_codigousuario As Integer, ByVal tbLojas As DataTable) As DataTable
        ' The password string is placed at index 1 and serialized into the SOAP body in the form
        ' it is passed, with no transformation here.
        Dim results() As Object = Me.Invoke("frmUsuarioSenha_Gravar_U", New Object() {wn_registro, wc_senha, wn_codtipo, wn_codloja, wn_codigousuario, tbLojas})
        ' Only element 0 is used; the wrapped response defines no other outputs for this call.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmUsuarioSenha_Gravar_UAsync(ByVal wn_registro As Integer, ByVal wc_senha As String, ByVal wn_codtipo As Integer, ByVal wn_codloja As Integer, ByVal wn_codigousuario As Integer, ByVal tbLojas As DataTable)
        ' Delegates with Nothing as userState, following the same pattern as the other operations.
        Me.frmUsuarioSenha_Gravar_UAsync(wn_registro, wc_senha, wn_codtipo, wn_codloja, wn_codigousuario, tbLojas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmUsuarioSenha_Gravar_UAsync(ByVal wn_registro As Integer, ByVal wc_senha As String, ByVal wn_codtipo As Integer, ByVal wn_codloja As Integer, ByVal wn_codigousuario As Integer, ByVal tbLojas As DataTable, ByVal userState As Object)
        ' Creates the callback field on first use. Each operation has its own field, so
        ' completions of different operations never cross.
        If (Me.frmUsuarioSenha_Gravar_UOperationCompleted Is Nothing) Then
            Me.frmUsuarioSenha_Gravar_UOperationCompleted = AddressOf Me.OnfrmUsuarioSenha_Gravar_UOperationCompleted
        End If
        ' Integers sit at indices 0, 2, 3 and 4 and the table at 5, matching the blocking variant.
        Me.InvokeAsync("frmUsuarioSenha_Gravar_U", New Object() {wn_registro, wc_senha, wn_codtipo, wn_codloja, wn_codigousuario, tbLojas}, Me.frmUsuarioSenha_Gravar_UOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class calls this after the password request ends, on the context captured at start.
    ''' </summary>
    Private Sub OnfrmUsuarioSenha_Gravar_UOperationCompleted(ByVal arg As Object)
        ' With no subscriber, no signal of success or failure reaches the caller.
        If (Not (Me.frmUsuarioSenha_Gravar_UCompletedEvent) Is Nothing) Then
            ' Casts the generic state object to the base-class completion data.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The same userState passed at start comes back here unchanged.
            RaiseEvent frmUsuarioSenha_Gravar_UCompleted(Me, New frmUsuarioSenha_Gravar_UCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmUsuarioStatus_Gravar_U", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmUsuarioStatus_Gravar_U(ByVal wn_registro As Integer, ByVal wl_status As Boolean, ByVal wl_statusloja As Boolean, ByVal wl_statusweb As Boolean, ByVal wl_webrestrita As Boolean, ByVal wn_codigousuario As Integer, ByVal wl_statuswebloja As Boolean, ByVal wn_codlojaweb As Integer, ByVal tbLojas As System.Data.DataTable) As DataTable
        ' Nine values: five Booleans at indices 1, 2, 3, 4 and 6, both user and store codes at 5
        ' and 7, and tbLojas at 8. Because neighbouring Booleans share a type, moving one still
        ' compiles but silently changes which flag the server receives.
        Dim results() As Object = Me.Invoke("frmUsuarioStatus_Gravar_U", New Object() {wn_registro, wl_status, wl_statusloja, wl_statusweb, wl_webrestrita, wn_codigousuario, wl_statuswebloja, wn_codlojaweb, tbLojas})
        ' The returned table is cast without any check of its columns; callers must know its
        ' shape.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmUsuarioStatus_Gravar_UAsync(ByVal wn_registro As Integer, ByVal wl_status As Boolean, ByVal wl_statusloja As Boolean, ByVal wl_statusweb As Boolean, ByVal wl_webrestrita As Boolean, ByVal wn_codigousuario As Integer, ByVal wl_statuswebloja As Boolean, ByVal wn_codlojaweb As Integer, ByVal tbLojas As System.Data.DataTable)
        ' Keeps the nine values in their declared order and appends Nothing as userState.
        Me.frmUsuarioStatus_Gravar_UAsync(wn_registro, wl_status, wl_statusloja, wl_statusweb, wl_webrestrita, wn_codigousuario, wl_statuswebloja, wn_codlojaweb, tbLojas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmUsuarioStatus_Gravar_UAsync(ByVal wn_registro As Integer, ByVal wl_status As Boolean, ByVal wl_statusloja As Boolean, ByVal wl_statusweb As Boolean, ByVal wl_webrestrita As Boolean, ByVal wn_codigousuario As Integer, ByVal wl_statuswebloja As Boolean, ByVal wn_codlojaweb As Integer, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        ' Lazy callback setup, done once per proxy instance for this operation.
        If (Me.frmUsuarioStatus_Gravar_UOperationCompleted Is Nothing) Then
            Me.frmUsuarioStatus_Gravar_UOperationCompleted = AddressOf Me.OnfrmUsuarioStatus_Gravar_UOperationCompleted
        End If
        ' The array order must match the blocking call exactly, including the position of
        ' wl_statuswebloja after wn_codigousuario.
        Me.InvokeAsync("frmUsuarioStatus_Gravar_U", New Object() {wn_registro, wl_status, wl_statusloja, wl_statusweb, wl_webrestrita, wn_codigousuario, wl_statuswebloja, wn_codlojaweb, tbLojas}, Me.frmUsuarioStatus_Gravar_UOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handles the end of the status update.
    ''' </summary>
    Private Sub OnfrmUsuarioStatus_Gravar_UOperationCompleted(ByVal arg As Object)
        ' An unsubscribed event means faults from this asynchronous call go unnoticed.
        If (Not (Me.frmUsuarioStatus_Gravar_UCompletedEvent) Is Nothing) Then
            ' Recovers Results, Error, Cancelled and UserState from the base-class object.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the outcome to handlers through the operation's own event-argument type.
            RaiseEvent frmUsuarioStatus_Gravar_UCompleted(Me, New frmUsuarioStatus_Gravar_UCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmControleAcessoPrincipal_salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmControleAcessoPrincipal_salvar(ByVal wn_registro As Integer, ByVal wn_codigousuario As Integer, ByVal tbAcesso As DataTable) As DataTable
        ' Three values: wn_registro, wn_codigousuario and the tbAcesso table at index 2.
        Dim results() As Object = Me.Invoke("frmControleAcessoPrincipal_salvar", New Object() {wn_registro, wn_codigousuario, tbAcesso})
        ' The returned table is the only output, so any status the server reports has to be read
        ' from it.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmControleAcessoPrincipal_salvarAsync(ByVal wn_registro As Integer, ByVal wn_codigousuario As Integer, ByVal tbAcesso As DataTable)
        ' Shorter overload for callers that do not need to correlate completions.
        Me.frmControleAcessoPrincipal_salvarAsync(wn_registro, wn_codigousuario, tbAcesso, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmControleAcessoPrincipal_salvarAsync(ByVal wn_registro As Integer, ByVal wn_codigousuario As Integer, ByVal tbAcesso As DataTable, ByVal userState As Object)
        ' The handler field is set only once; concurrent first calls from several threads could
        ' each assign it, but they assign equivalent delegates.
        If (Me.frmControleAcessoPrincipal_salvarOperationCompleted Is Nothing) Then
            Me.frmControleAcessoPrincipal_salvarOperationCompleted = AddressOf Me.OnfrmControleAcessoPrincipal_salvarOperationCompleted
        End If
        ' Uses the same operation name and argument order as the blocking variant above.
        Me.InvokeAsync("frmControleAcessoPrincipal_salvar", New Object() {wn_registro, wn_codigousuario, tbAcesso}, Me.frmControleAcessoPrincipal_salvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Entry point the base class uses when the principal access save completes.
    ''' </summary>
    Private Sub OnfrmControleAcessoPrincipal_salvarOperationCompleted(ByVal arg As Object)
        ' Skips raising when no handler is attached.
        If (Not (Me.frmControleAcessoPrincipal_salvarCompletedEvent) Is Nothing) Then
            ' The conversion relies on the base class supplying InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the proxy as sender together with the forwarded outcome.
            RaiseEvent frmControleAcessoPrincipal_salvarCompleted(Me, New frmControleAcessoPrincipal_salvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmControleAcessoCopiar_salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmControleAcessoCopiar_salvar(ByVal wn_registro As Integer, ByVal wn_codigousuarioorigem As Integer, ByVal wn_codigousuariodestino As Integer) As DataTable
        ' Direction is set by position: origin user at index 1, destination at index 2. Passing
        ' (7, 3) instead of (3, 7) sends the copy the other way, and the compiler cannot catch it.
        Dim results() As Object = Me.Invoke("frmControleAcessoCopiar_salvar", New Object() {wn_registro, wn_codigousuarioorigem, wn_codigousuariodestino})
        ' The caller receives only the table from index 0.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmControleAcessoCopiar_salvarAsync(ByVal wn_registro As Integer, ByVal wn_codigousuarioorigem As Integer, ByVal wn_codigousuariodestino As Integer)
        ' Calls the full overload with Nothing as userState, keeping origin before destination.
        Me.frmControleAcessoCopiar_salvarAsync(wn_registro, wn_codigousuarioorigem, wn_codigousuariodestino, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmControleAcessoCopiar_salvarAsync(ByVal wn_registro As Integer, ByVal wn_codigousuarioorigem As Integer, ByVal wn_codigousuariodestino As Integer, ByVal userState As Object)
        ' Creates the per-operation callback only on first use.
        If (Me.frmControleAcessoCopiar_salvarOperationCompleted Is Nothing) Then
            Me.frmControleAcessoCopiar_salvarOperationCompleted = AddressOf Me.OnfrmControleAcessoCopiar_salvarOperationCompleted
        End If
        ' Argument order here must stay identical to the blocking copy call.
        Me.InvokeAsync("frmControleAcessoCopiar_salvar", New Object() {wn_registro, wn_codigousuarioorigem, wn_codigousuariodestino}, Me.frmControleAcessoCopiar_salvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on completion of the copy request.
    ''' </summary>
    Private Sub OnfrmControleAcessoCopiar_salvarOperationCompleted(ByVal arg As Object)
        ' No handler means the copy outcome is dropped.
        If (Not (Me.frmControleAcessoCopiar_salvarCompletedEvent) Is Nothing) Then
            ' Converts the untyped argument into the base-class completion data.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the outcome through the copy operation's own event type.
            RaiseEvent frmControleAcessoCopiar_salvarCompleted(Me, New frmControleAcessoCopiar_salvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmControleAcessoOpcao_salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmControleAcessoOpcao_salvar(ByVal wn_registro As Integer, ByVal wn_codigousuario As Integer, ByVal wn_codprincipal As Integer, ByVal tbAcesso As DataTable) As DataTable
        ' Four values: the user code at index 1 and wn_codprincipal at 2 are both Integer, so
        ' their order must not be swapped.
        Dim results() As Object = Me.Invoke("frmControleAcessoOpcao_salvar", New Object() {wn_registro, wn_codigousuario, wn_codprincipal, tbAcesso})
        ' Returns the server table from the first response element.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmControleAcessoOpcao_salvarAsync(ByVal wn_registro As Integer, ByVal wn_codigousuario As Integer, ByVal wn_codprincipal As Integer, ByVal tbAcesso As DataTable)
        ' Fills userState with Nothing and defers to the full overload.
        Me.frmControleAcessoOpcao_salvarAsync(wn_registro, wn_codigousuario, wn_codprincipal, tbAcesso, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmControleAcessoOpcao_salvarAsync(ByVal wn_registro As Integer, ByVal wn_codigousuario As Integer, ByVal wn_codprincipal As Integer, ByVal tbAcesso As DataTable, ByVal userState As Object)
        ' Lazy callback setup for the option-level access save.
        If (Me.frmControleAcessoOpcao_salvarOperationCompleted Is Nothing) Then
            Me.frmControleAcessoOpcao_salvarOperationCompleted = AddressOf Me.OnfrmControleAcessoOpcao_salvarOperationCompleted
        End If
        ' Mirrors the blocking call's four-element array.
        Me.InvokeAsync("frmControleAcessoOpcao_salvar", New Object() {wn_registro, wn_codigousuario, wn_codprincipal, tbAcesso}, Me.frmControleAcessoOpcao_salvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the option-level access save.
    ''' </summary>
    Private Sub OnfrmControleAcessoOpcao_salvarOperationCompleted(ByVal arg As Object)
        ' Without subscribers the result and any error vanish.
        If (Not (Me.frmControleAcessoOpcao_salvarCompletedEvent) Is Nothing) Then
            ' Reads the standard completion data produced by InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Rewraps the result in this operation's event-argument type before raising.
            RaiseEvent frmControleAcessoOpcao_salvarCompleted(Me, New frmControleAcessoOpcao_salvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmUsuarioRepresentante_Gravar_I", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmUsuarioRepresentante_Gravar_I(ByVal wn_registro As Integer, ByVal wc_nomeusuario As String) As DataTable
        ' Only two values are sent, the registration integer and the name string.
        Dim results() As Object = Me.Invoke("frmUsuarioRepresentante_Gravar_I", New Object() {wn_registro, wc_nomeusuario})
        ' The table at index 0 is the sole result.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmUsuarioRepresentante_Gravar_IAsync(ByVal wn_registro As Integer, ByVal wc_nomeusuario As String)
        ' Convenience overload without state.
        Me.frmUsuarioRepresentante_Gravar_IAsync(wn_registro, wc_nomeusuario, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmUsuarioRepresentante_Gravar_IAsync(ByVal wn_registro As Integer, ByVal wc_nomeusuario As String, ByVal userState As Object)
        ' Builds the handler delegate on first use and reuses it afterwards.
        If (Me.frmUsuarioRepresentante_Gravar_IOperationCompleted Is Nothing) Then
            Me.frmUsuarioRepresentante_Gravar_IOperationCompleted = AddressOf Me.OnfrmUsuarioRepresentante_Gravar_IOperationCompleted
        End If
        ' Keeps the two-element order of the blocking call.
        Me.InvokeAsync("frmUsuarioRepresentante_Gravar_I", New Object() {wn_registro, wc_nomeusuario}, Me.frmUsuarioRepresentante_Gravar_IOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called after the insert request for this operation finishes.
    ''' </summary>
    Private Sub OnfrmUsuarioRepresentante_Gravar_IOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler exists.
        If (Not (Me.frmUsuarioRepresentante_Gravar_ICompletedEvent) Is Nothing) Then
            ' Casts to reach Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Delivers the forwarded outcome to subscribers.
            RaiseEvent frmUsuarioRepresentante_Gravar_ICompleted(Me, New frmUsuarioRepresentante_Gravar_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmUsuarioRepresentanteSenha_Gravar_U", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmUsuarioRepresentanteSenha_Gravar_U(ByVal wn_registro As Integer, ByVal wc_senha As String, ByVal wn_codigousuario As Integer) As DataTable
        ' Password at index 1, user code at index 2; the string is sent in the form it is passed.
        Dim results() As Object = Me.Invoke("frmUsuarioRepresentanteSenha_Gravar_U", New Object() {wn_registro, wc_senha, wn_codigousuario})
        ' Element 0 carries the returned table.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmUsuarioRepresentanteSenha_Gravar_UAsync(ByVal wn_registro As Integer, ByVal wc_senha As String, ByVal wn_codigousuario As Integer)
        ' Defers to the full overload with a Nothing userState.
        Me.frmUsuarioRepresentanteSenha_Gravar_UAsync(wn_registro, wc_senha, wn_codigousuario, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmUsuarioRepresentanteSenha_Gravar_UAsync(ByVal wn_registro As Integer, ByVal wc_senha As String, ByVal wn_codigousuario As Integer, ByVal userState As Object)
        ' One-time creation of this operation's callback field.
        If (Me.frmUsuarioRepresentanteSenha_Gravar_UOperationCompleted Is Nothing) Then
            Me.frmUsuarioRepresentanteSenha_Gravar_UOperationCompleted = AddressOf Me.OnfrmUsuarioRepresentanteSenha_Gravar_UOperationCompleted
        End If
        ' Three values, in the same order as the blocking variant.
        Me.InvokeAsync("frmUsuarioRepresentanteSenha_Gravar_U", New Object() {wn_registro, wc_senha, wn_codigousuario}, Me.frmUsuarioRepresentanteSenha_Gravar_UOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for the password update of this operation.
    ''' </summary>
    Private Sub OnfrmUsuarioRepresentanteSenha_Gravar_UOperationCompleted(ByVal arg As Object)
        ' With no handler, failures are not reported.
        If (Not (Me.frmUsuarioRepresentanteSenha_Gravar_UCompletedEvent) Is Nothing) Then
            ' Obtains the completion data passed by the base class.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the operation-specific event with the copied outcome.
            RaiseEvent frmUsuarioRepresentanteSenha_Gravar_UCompleted(Me, New frmUsuarioRepresentanteSenha_Gravar_UCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmUsuarioRepresentante_Marcas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmUsuarioRepresentante_Marcas(ByVal wn_registro As Integer, ByVal wn_codigousuario As Integer, ByVal tbMarcas As DataTable) As DataTable
        ' The user code at index 1 is followed by the tbMarcas table at index 2.
        Dim results() As Object = Me.Invoke("frmUsuarioRepresentante_Marcas", New Object() {wn_registro, wn_codigousuario, tbMarcas})
        ' The returned table is cast with no check of its contents.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmUsuarioRepresentante_MarcasAsync(ByVal wn_registro As Integer, ByVal wn_codigousuario As Integer, ByVal tbMarcas As DataTable)
        ' Supplies Nothing as state to the full overload.
        Me.frmUsuarioRepresentante_MarcasAsync(wn_registro, wn_codigousuario, tbMarcas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmUsuarioRepresentante_MarcasAsync(ByVal wn_registro As Integer, ByVal wn_codigousuario As Integer, ByVal tbMarcas As DataTable, ByVal userState As Object)
        ' Lazy per-operation callback, as in the other operations.
        If (Me.frmUsuarioRepresentante_MarcasOperationCompleted Is Nothing) Then
            Me.frmUsuarioRepresentante_MarcasOperationCompleted = AddressOf Me.OnfrmUsuarioRepresentante_MarcasOperationCompleted
        End If
        ' Order matches the blocking call: registration, user code, then the table.
        Me.InvokeAsync("frmUsuarioRepresentante_Marcas", New Object() {wn_registro, wn_codigousuario, tbMarcas}, Me.frmUsuarioRepresentante_MarcasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handles completion of the request that sends tbMarcas.
    ''' </summary>
    Private Sub OnfrmUsuarioRepresentante_MarcasOperationCompleted(ByVal arg As Object)
        ' The event is skipped when nothing is listening.
        If (Not (Me.frmUsuarioRepresentante_MarcasCompletedEvent) Is Nothing) Then
            ' Unpacks the base-class completion object.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the outcome to subscribers through this operation's event type.
            RaiseEvent frmUsuarioRepresentante_MarcasCompleted(Me, New frmUsuarioRepresentante_MarcasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmControleAcessoLoja_salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmControleAcessoLoja_salvar(ByVal wn_registro As Integer, ByVal tbOpcoes As DataTable, ByVal tbBotao As DataTable) As DataTable
        ' Two tables are sent: tbOpcoes at index 1 and tbBotao at index 2. Both are DataTable, so
        ' swapping them still compiles.
        Dim results() As Object = Me.Invoke("frmControleAcessoLoja_salvar", New Object() {wn_registro, tbOpcoes, tbBotao})
        ' Returns the DataTable found at index 0 of the response.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmControleAcessoLoja_salvarAsync(ByVal wn_registro As Integer, ByVal tbOpcoes As DataTable, ByVal tbBotao As DataTable)
        ' Adds a Nothing userState and calls the full overload.
        Me.frmControleAcessoLoja_salvarAsync(wn_registro, tbOpcoes, tbBotao, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmControleAcessoLoja_salvarAsync(ByVal wn_registro As Integer, ByVal tbOpcoes As DataTable, ByVal tbBotao As DataTable, ByVal userState As Object)
        ' Assigns the completion delegate once, the first time this operation is started
        ' asynchronously.
        If (Me.frmControleAcessoLoja_salvarOperationCompleted Is Nothing) Then
            Me.frmControleAcessoLoja_salvarOperationCompleted = AddressOf Me.OnfrmControleAcessoLoja_salvarOperationCompleted
        End If
        ' The array order must stay the same as in the blocking variant, with tbOpcoes before
        ' tbBotao.
        Me.InvokeAsync("frmControleAcessoLoja_salvar", New Object() {wn_registro, tbOpcoes, tbBotao}, Me.frmControleAcessoLoja_salvarOperationCompleted, userState)
    End Sub
    
End Class
