' Client-side calls to a set of payroll SOAP operations, each offered in up to three forms: a
' blocking function, a pair of Async overloads, and a private completion handler. The blocking
' function calls the base class's Invoke and casts the first returned element. The Async overloads
' store a callback delegate in a per-operation field on first use and pass it to InvokeAsync
' together with the packed argument array. When the call ends, the base class calls that handler,
' which wraps results, error, cancellation flag and user state in an operation-specific args
' object and raises the matching Completed event. Each argument array must list its values in the
' same order as the method's parameters, because the wrapped literal style binds them by position.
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
    ''' Overload for callers that do not need to tell completions apart. It forwards every argument
    ''' unchanged and passes Nothing as the user state. The base class tracks pending asynchronous
    ''' calls by their state object, so two overlapping calls made through this overload share one
    ''' key and the second is refused.
    ''' </summary>
    Public Overloads Sub frmFuncLancamentoVerbaAutomaticaAsync(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_codlanca As Integer, ByVal tbFuncionario As System.Data.DataTable, ByVal tbEnvio As System.Data.DataTable)
        Me.frmFuncLancamentoVerbaAutomaticaAsync(wn_registro, wn_mes, wn_ano, wn_codlanca, tbFuncionario, tbEnvio, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call and returns at once. The outcome, including any failure, arrives only
    ''' through the frmFuncLancamentoVerbaAutomaticaCompleted event. The two DataTable arguments
    ''' travel in the SOAP body next to the four integers.
    ''' </summary>
    Public Overloads Sub frmFuncLancamentoVerbaAutomaticaAsync(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_codlanca As Integer, ByVal tbFuncionario As System.Data.DataTable, ByVal tbEnvio As System.Data.DataTable, ByVal userState As Object)
        ' The completion delegate is created the first time any call uses it and is kept in this
        ' field. Every later call, whatever its user state, reuses that one delegate instead of
        ' allocating a new one.
        If (Me.frmFuncLancamentoVerbaAutomaticaOperationCompleted Is Nothing) Then
            Me.frmFuncLancamentoVerbaAutomaticaOperationCompleted = AddressOf Me.OnfrmFuncLancamentoVerbaAutomaticaOperationCompleted
        End If
        ' The array order (registro, month, year, code, employee table, send table) must stay
        ' aligned with the operation's declared parameters. A swap between two integer slots, such
        ' as month and year, would still serialize but would send the wrong values without any
        ' error.
        Me.InvokeAsync("frmFuncLancamentoVerbaAutomatica", New Object() {wn_registro, wn_mes, wn_ano, wn_codlanca, tbFuncionario, tbEnvio}, Me.frmFuncLancamentoVerbaAutomaticaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class calls this once for each queued call, whether it succeeded, failed or was
    ''' cancelled. It runs through the synchronization context that was current when InvokeAsync was
    ''' called, so in a forms application the event fires on the thread that started the call.
    ''' </summary>
    Private Sub OnfrmFuncLancamentoVerbaAutomaticaOperationCompleted(ByVal arg As Object)
        ' frmFuncLancamentoVerbaAutomaticaCompletedEvent is the backing delegate that Visual Basic
        ' generates for the event. When nobody has subscribed, no args object is built and the
        ' outcome, including any error, is dropped silently.
        If (Not (Me.frmFuncLancamentoVerbaAutomaticaCompletedEvent) Is Nothing) Then
            ' arg is typed Object only because of the SendOrPostCallback-style signature. The base
            ' class supplies an InvokeCompletedEventArgs, and the cast relies on that.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged. A handler can match
            ' the completion to its request only through UserState, which is why the overload at
            ' 20 exists.
            RaiseEvent frmFuncLancamentoVerbaAutomaticaCompleted(Me, New frmFuncLancamentoVerbaAutomaticaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute supplies the SOAPAction header value and the request and response namespaces.
    ''' The Wrapped style places the three parameters inside an element named after the operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFuncLoja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFuncLoja(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wl_sofixos As Boolean) As System.Data.DataTable
        ' Invoke sends the request and waits for the reply on the calling thread. A SOAP fault
        ' from the service surfaces here as an exception rather than as a return value.
        Dim results() As Object = Me.Invoke("frmFuncLoja", New Object() {wn_registro, wn_loja, wl_sofixos})
        ' With the wrapped style the reply holds a single return value, so element 0 is the whole
        ' result. CType throws InvalidCastException if that value is not a DataTable. A Nothing
        ' result passes through as Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the user state. For example, frmFuncLojaAsync(5, 12, True) becomes
    ''' frmFuncLojaAsync(5, 12, True, Nothing), and the request carries 5, 12 and True.
    ''' </summary>
    Public Overloads Sub frmFuncLojaAsync(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wl_sofixos As Boolean)
        Me.frmFuncLojaAsync(wn_registro, wn_loja, wl_sofixos, Nothing)
    End Sub
    
    ''' <summary>
    ''' Has the same shape as the other Async overloads in this class. The callback field is checked
    ''' and filled first, so it is already set before InvokeAsync can possibly complete and call it.
    ''' </summary>
    Public Overloads Sub frmFuncLojaAsync(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wl_sofixos As Boolean, ByVal userState As Object)
        If (Me.frmFuncLojaOperationCompleted Is Nothing) Then
            Me.frmFuncLojaOperationCompleted = AddressOf Me.OnfrmFuncLojaOperationCompleted
        End If
        ' wl_sofixos is sent as a SOAP boolean in the third slot. Its meaning is decided by the
        ' service, not here.
        Me.InvokeAsync("frmFuncLoja", New Object() {wn_registro, wn_loja, wl_sofixos}, Me.frmFuncLojaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmFuncLojaOperationCompleted(ByVal arg As Object)
        ' With no subscriber the DataTable result is discarded. Callers that rely on
        ' frmFuncLojaAsync must attach a handler before starting the call.
        If (Not (Me.frmFuncLojaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFuncLojaCompleted(Me, New frmFuncLojaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Has the same action and namespace pattern as the other operations. Only the action URI and
    ''' the method name differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFolhaConsultaHoraExtra", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFolhaConsultaHoraExtra(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_loja As Integer) As System.Data.DataTable
        ' The store code is the last argument here, after month and year. In
        ' frmFolhaLancamentoVale it comes second, so copying argument lists between these two
        ' operations needs care.
        Dim results() As Object = Me.Invoke("frmFolhaConsultaHoraExtra", New Object() {wn_registro, wn_mes, wn_ano, wn_loja})
        ' The result is cast to DataTable. A reply that deserializes as a DataSet would make this
        ' cast fail.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Supplies Nothing as the state and otherwise leaves the arguments untouched.
    ''' </summary>
    Public Overloads Sub frmFolhaConsultaHoraExtraAsync(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_loja As Integer)
        Me.frmFolhaConsultaHoraExtraAsync(wn_registro, wn_mes, wn_ano, wn_loja, Nothing)
    End Sub
    
    ''' <summary>
    ''' The cached delegate at 69–70 is shared by every call to this operation. The handler
    ''' therefore cannot tell concurrent calls apart except through userState.
    ''' </summary>
    Public Overloads Sub frmFolhaConsultaHoraExtraAsync(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_loja As Integer, ByVal userState As Object)
        If (Me.frmFolhaConsultaHoraExtraOperationCompleted Is Nothing) Then
            Me.frmFolhaConsultaHoraExtraOperationCompleted = AddressOf Me.OnfrmFolhaConsultaHoraExtraOperationCompleted
        End If
        ' The four integers are packed in the order the method declares them: registro, month,
        ' year, store.
        Me.InvokeAsync("frmFolhaConsultaHoraExtra", New Object() {wn_registro, wn_mes, wn_ano, wn_loja}, Me.frmFolhaConsultaHoraExtraOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmFolhaConsultaHoraExtraOperationCompleted(ByVal arg As Object)
        ' The handler is skipped when there are no subscribers, so a failure of this call goes
        ' unnoticed unless an event handler is attached.
        If (Not (Me.frmFolhaConsultaHoraExtraCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFolhaConsultaHoraExtraCompleted(Me, New frmFolhaConsultaHoraExtraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation returns a whole DataSet instead of a single table, so callers may receive
    ''' several related tables in one reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFolhaLancamentoVale", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFolhaLancamentoVale(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As System.Data.DataSet
        ' Argument order is registro, store code, month, year. This differs from
        ' frmFolhaConsultaHoraExtra, where the store comes last.
        Dim results() As Object = Me.Invoke("frmFolhaLancamentoVale", New Object() {wn_registro, wn_codloja, wn_mes, wn_ano})
        ' The cast is to DataSet. A Nothing reply yields Nothing, and a reply of any other type
        ' throws InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards to the five-argument overload with Nothing as the state.
    ''' </summary>
    Public Overloads Sub frmFolhaLancamentoValeAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer)
        Me.frmFolhaLancamentoValeAsync(wn_registro, wn_codloja, wn_mes, wn_ano, Nothing)
    End Sub
    
    ''' <summary>
    ''' The first call to either overload stores the completion delegate. Any later call finds the
    ''' field already set and skips the assignment.
    ''' </summary>
    Public Overloads Sub frmFolhaLancamentoValeAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal userState As Object)
        If (Me.frmFolhaLancamentoValeOperationCompleted Is Nothing) Then
            Me.frmFolhaLancamentoValeOperationCompleted = AddressOf Me.OnfrmFolhaLancamentoValeOperationCompleted
        End If
        ' The packed order must match the order in 84. Both paths build their arrays
        ' independently, so a change to one must be repeated in the other.
        Me.InvokeAsync("frmFolhaLancamentoVale", New Object() {wn_registro, wn_codloja, wn_mes, wn_ano}, Me.frmFolhaLancamentoValeOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmFolhaLancamentoValeOperationCompleted(ByVal arg As Object)
        ' The guard only checks for subscribers. Cancelled and failed calls raise the event just
        ' like successful ones.
        If (Not (Me.frmFolhaLancamentoValeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFolhaLancamentoValeCompleted(Me, New frmFolhaLancamentoValeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes six integer arguments, the most of any operation in this class. A receipt type and a
    ''' function code are sent alongside the store and period.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFolhaLancamentosRecibo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFolhaLancamentosRecibo(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_codigofuncaovendedor As Integer) As System.Data.DataSet
        ' Order is registro, store, receipt type, month, year, function code. With six integers in
        ' a row, a transposed pair still compiles and serializes, so any edit here must be checked
        ' against the service's parameter list.
        Dim results() As Object = Me.Invoke("frmFolhaLancamentosRecibo", New Object() {wn_registro, wn_codloja, wn_tiporecibo, wn_mes, wn_ano, wn_codigofuncaovendedor})
        ' The reply's first and only element is cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the state. For example, frmFolhaLancamentosReciboAsync(1, 2, 3, 4, 5, 6)
    ''' ends up as InvokeAsync with {1, 2, 3, 4, 5, 6} and Nothing.
    ''' </summary>
    Public Overloads Sub frmFolhaLancamentosReciboAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_codigofuncaovendedor As Integer)
        Me.frmFolhaLancamentosReciboAsync(wn_registro, wn_codloja, wn_tiporecibo, wn_mes, wn_ano, wn_codigofuncaovendedor, Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the same lazy-delegate pattern. The field is assigned without locking, and
    ''' concurrent first calls at worst assign equal delegates.
    ''' </summary>
    Public Overloads Sub frmFolhaLancamentosReciboAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_codigofuncaovendedor As Integer, ByVal userState As Object)
        If (Me.frmFolhaLancamentosReciboOperationCompleted Is Nothing) Then
            Me.frmFolhaLancamentosReciboOperationCompleted = AddressOf Me.OnfrmFolhaLancamentosReciboOperationCompleted
        End If
        ' The six values are copied into the array in the parameter order at 116.
        Me.InvokeAsync("frmFolhaLancamentosRecibo", New Object() {wn_registro, wn_codloja, wn_tiporecibo, wn_mes, wn_ano, wn_codigofuncaovendedor}, Me.frmFolhaLancamentosReciboOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmFolhaLancamentosReciboOperationCompleted(ByVal arg As Object)
        ' Builds frmFolhaLancamentosReciboCompletedEventArgs only when a handler exists.
        If (Not (Me.frmFolhaLancamentosReciboCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFolhaLancamentosReciboCompleted(Me, New frmFolhaLancamentosReciboCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a year but no month. It has the same three-integer signature as
    ''' frmFolhaLancamentoDiferenca13.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFolhaLancamento13", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFolhaLancamento13(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_ano As Integer) As System.Data.DataSet
        ' The operation name string is the only thing that separates this call from the one at
        ' 156, because the arguments have identical shape. A wrong name here would silently call
        ' the other operation.
        Dim results() As Object = Me.Invoke("frmFolhaLancamento13", New Object() {wn_registro, wn_codloja, wn_ano})
        ' The result is cast to DataSet, as for the other multi-table operations.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the user state.
    ''' </summary>
    Public Overloads Sub frmFolhaLancamento13Async(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_ano As Integer)
        Me.frmFolhaLancamento13Async(wn_registro, wn_codloja, wn_ano, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the completion delegate before queueing the request.
    ''' </summary>
    Public Overloads Sub frmFolhaLancamento13Async(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_ano As Integer, ByVal userState As Object)
        If (Me.frmFolhaLancamento13OperationCompleted Is Nothing) Then
            Me.frmFolhaLancamento13OperationCompleted = AddressOf Me.OnfrmFolhaLancamento13OperationCompleted
        End If
        ' The year comes last, after registro and store.
        Me.InvokeAsync("frmFolhaLancamento13", New Object() {wn_registro, wn_codloja, wn_ano}, Me.frmFolhaLancamento13OperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmFolhaLancamento13OperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.frmFolhaLancamento13CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFolhaLancamento13Completed(Me, New frmFolhaLancamento13CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Has the same parameter list as frmFolhaLancamento13. Only the action URI and the operation
    ''' name sent to the service differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFolhaLancamentoDiferenca13", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFolhaLancamentoDiferenca13(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_ano As Integer) As System.Data.DataSet
        ' The string must match the attribute's operation name. The base class uses it to find the
        ' method metadata that drives serialization.
        Dim results() As Object = Me.Invoke("frmFolhaLancamentoDiferenca13", New Object() {wn_registro, wn_codloja, wn_ano})
        ' Returns the first reply element as a DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the state.
    ''' </summary>
    Public Overloads Sub frmFolhaLancamentoDiferenca13Async(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_ano As Integer)
        Me.frmFolhaLancamentoDiferenca13Async(wn_registro, wn_codloja, wn_ano, Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the same pattern as 140, with its own cached delegate field, so the two year-based
    ''' operations do not share a callback.
    ''' </summary>
    Public Overloads Sub frmFolhaLancamentoDiferenca13Async(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_ano As Integer, ByVal userState As Object)
        If (Me.frmFolhaLancamentoDiferenca13OperationCompleted Is Nothing) Then
            Me.frmFolhaLancamentoDiferenca13OperationCompleted = AddressOf Me.OnfrmFolhaLancamentoDiferenca13OperationCompleted
        End If
        ' Packs registro, store and year.
        Me.InvokeAsync("frmFolhaLancamentoDiferenca13", New Object() {wn_registro, wn_codloja, wn_ano}, Me.frmFolhaLancamentoDiferenca13OperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmFolhaLancamentoDiferenca13OperationCompleted(ByVal arg As Object)
        ' The handler raises frmFolhaLancamentoDiferenca13Completed, not the event for operation
        ' 13. The two look alike but are separate events.
        If (Not (Me.frmFolhaLancamentoDiferenca13CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFolhaLancamentoDiferenca13Completed(Me, New frmFolhaLancamentoDiferenca13CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Works per employee rather than per store. The second argument is wn_codfunc, not a store
    ''' code.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFolhaCarregaVerbasRecibo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFolhaCarregaVerbasRecibo(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As System.Data.DataTable
        ' Order is registro, employee code, receipt type, month, year. This differs from
        ' frmFolhaCarregaReciboImpressaoLoja, where a store code takes the second slot.
        Dim results() As Object = Me.Invoke("frmFolhaCarregaVerbasRecibo", New Object() {wn_registro, wn_codfunc, wn_tiporecibo, wn_mes, wn_ano})
        ' The reply is a single DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the state.
    ''' </summary>
    Public Overloads Sub frmFolhaCarregaVerbasReciboAsync(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer)
        Me.frmFolhaCarregaVerbasReciboAsync(wn_registro, wn_codfunc, wn_tiporecibo, wn_mes, wn_ano, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the delegate, then queues the five-value request.
    ''' </summary>
    Public Overloads Sub frmFolhaCarregaVerbasReciboAsync(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal userState As Object)
        If (Me.frmFolhaCarregaVerbasReciboOperationCompleted Is Nothing) Then
            Me.frmFolhaCarregaVerbasReciboOperationCompleted = AddressOf Me.OnfrmFolhaCarregaVerbasReciboOperationCompleted
        End If
        ' The array mirrors the parameter order at 188.
        Me.InvokeAsync("frmFolhaCarregaVerbasRecibo", New Object() {wn_registro, wn_codfunc, wn_tiporecibo, wn_mes, wn_ano}, Me.frmFolhaCarregaVerbasReciboOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmFolhaCarregaVerbasReciboOperationCompleted(ByVal arg As Object)
        ' Raises the event only when a handler is attached.
        If (Not (Me.frmFolhaCarregaVerbasReciboCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFolhaCarregaVerbasReciboCompleted(Me, New frmFolhaCarregaVerbasReciboCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The set of employees is sent as a DataTable instead of a code. The reply is a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFolhaCarregaImpressaoRecibo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFolhaCarregaImpressaoRecibo(ByVal wn_registro As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbListaFuncionarios As System.Data.DataTable) As System.Data.DataSet
        ' The table is placed last in the array, after the four integers, matching the method's
        ' parameter order.
        Dim results() As Object = Me.Invoke("frmFolhaCarregaImpressaoRecibo", New Object() {wn_registro, wn_tiporecibo, wn_mes, wn_ano, tbListaFuncionarios})
        ' Casts the single reply element to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the state. The DataTable is forwarded as the same reference.
    ''' </summary>
    Public Overloads Sub frmFolhaCarregaImpressaoReciboAsync(ByVal wn_registro As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbListaFuncionarios As System.Data.DataTable)
        Me.frmFolhaCarregaImpressaoReciboAsync(wn_registro, wn_tiporecibo, wn_mes, wn_ano, tbListaFuncionarios, Nothing)
    End Sub
    
    ''' <summary>
    ''' The tbListaFuncionarios argument is forwarded as is. It is serialized by the base class
    ''' during the asynchronous call.
    ''' </summary>
    Public Overloads Sub frmFolhaCarregaImpressaoReciboAsync(ByVal wn_registro As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbListaFuncionarios As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmFolhaCarregaImpressaoReciboOperationCompleted Is Nothing) Then
            Me.frmFolhaCarregaImpressaoReciboOperationCompleted = AddressOf Me.OnfrmFolhaCarregaImpressaoReciboOperationCompleted
        End If
        ' The order is registro, receipt type, month, year, employee table. No store code is sent.
        Me.InvokeAsync("frmFolhaCarregaImpressaoRecibo", New Object() {wn_registro, wn_tiporecibo, wn_mes, wn_ano, tbListaFuncionarios}, Me.frmFolhaCarregaImpressaoReciboOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmFolhaCarregaImpressaoReciboOperationCompleted(ByVal arg As Object)
        ' Builds the event args only when a handler is attached.
        If (Not (Me.frmFolhaCarregaImpressaoReciboCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFolhaCarregaImpressaoReciboCompleted(Me, New frmFolhaCarregaImpressaoReciboCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The month and year parameters are named mesref and anoref here. They still occupy the third
    ''' and fourth slots.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFolhaLiberaBloqueiaImpressao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFolhaLiberaBloqueiaImpressao(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_mesref As Integer, ByVal wn_anoref As Integer, ByVal wn_tiporecibo As Integer, ByVal wl_libera As Boolean) As System.Data.DataTable
        ' wl_libera is sent last as a boolean. Which action each value selects is decided by the
        ' service.
        Dim results() As Object = Me.Invoke("frmFolhaLiberaBloqueiaImpressao", New Object() {wn_registro, wn_codloja, wn_mesref, wn_anoref, wn_tiporecibo, wl_libera})
        ' Returns a DataTable, unlike most receipt operations in this class, which return
        ' DataSets.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub frmFolhaLiberaBloqueiaImpressaoAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_mesref As Integer, ByVal wn_anoref As Integer, ByVal wn_tiporecibo As Integer, ByVal wl_libera As Boolean)
        Me.frmFolhaLiberaBloqueiaImpressaoAsync(wn_registro, wn_codloja, wn_mesref, wn_anoref, wn_tiporecibo, wl_libera, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the completion delegate on first use.
    ''' </summary>
    Public Overloads Sub frmFolhaLiberaBloqueiaImpressaoAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_mesref As Integer, ByVal wn_anoref As Integer, ByVal wn_tiporecibo As Integer, ByVal wl_libera As Boolean, ByVal userState As Object)
        If (Me.frmFolhaLiberaBloqueiaImpressaoOperationCompleted Is Nothing) Then
            Me.frmFolhaLiberaBloqueiaImpressaoOperationCompleted = AddressOf Me.OnfrmFolhaLiberaBloqueiaImpressaoOperationCompleted
        End If
        ' Six values are sent: five integers followed by the boolean.
        Me.InvokeAsync("frmFolhaLiberaBloqueiaImpressao", New Object() {wn_registro, wn_codloja, wn_mesref, wn_anoref, wn_tiporecibo, wl_libera}, Me.frmFolhaLiberaBloqueiaImpressaoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmFolhaLiberaBloqueiaImpressaoOperationCompleted(ByVal arg As Object)
        ' Without subscribers, the outcome of this call is not reported anywhere.
        If (Not (Me.frmFolhaLiberaBloqueiaImpressaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFolhaLiberaBloqueiaImpressaoCompleted(Me, New frmFolhaLiberaBloqueiaImpressaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no store or employee argument: only registro, receipt type, month and year.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFolhaCarregarListagemBanco", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFolhaCarregarListagemBanco(ByVal wn_registro As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As System.Data.DataSet
        ' The array order is registro, receipt type, month, year.
        Dim results() As Object = Me.Invoke("frmFolhaCarregarListagemBanco", New Object() {wn_registro, wn_tiporecibo, wn_mes, wn_ano})
        ' The multi-table reply is cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the state.
    ''' </summary>
    Public Overloads Sub frmFolhaCarregarListagemBancoAsync(ByVal wn_registro As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer)
        Me.frmFolhaCarregarListagemBancoAsync(wn_registro, wn_tiporecibo, wn_mes, wn_ano, Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the same lazy callback setup as the other operations.
    ''' </summary>
    Public Overloads Sub frmFolhaCarregarListagemBancoAsync(ByVal wn_registro As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal userState As Object)
        If (Me.frmFolhaCarregarListagemBancoOperationCompleted Is Nothing) Then
            Me.frmFolhaCarregarListagemBancoOperationCompleted = AddressOf Me.OnfrmFolhaCarregarListagemBancoOperationCompleted
        End If
        ' The packed values follow the parameter order at 260.
        Me.InvokeAsync("frmFolhaCarregarListagemBanco", New Object() {wn_registro, wn_tiporecibo, wn_mes, wn_ano}, Me.frmFolhaCarregarListagemBancoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmFolhaCarregarListagemBancoOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when there are no handlers.
        If (Not (Me.frmFolhaCarregarListagemBancoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFolhaCarregarListagemBancoCompleted(Me, New frmFolhaCarregarListagemBancoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Acts on several stores at once through the tbLojas table. It returns a DataTable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFolhaLiberarRecibosLoja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFolhaLiberarRecibosLoja(ByVal wn_registro As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' The store table is the fifth and last element, after registro, receipt type, month and
        ' year.
        Dim results() As Object = Me.Invoke("frmFolhaLiberarRecibosLoja", New Object() {wn_registro, wn_tiporecibo, wn_mes, wn_ano, tbLojas})
        ' Casts the single reply element to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the state.
    ''' </summary>
    Public Overloads Sub frmFolhaLiberarRecibosLojaAsync(ByVal wn_registro As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbLojas As System.Data.DataTable)
        Me.frmFolhaLiberarRecibosLojaAsync(wn_registro, wn_tiporecibo, wn_mes, wn_ano, tbLojas, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the callback delegate before the request is queued.
    ''' </summary>
    Public Overloads Sub frmFolhaLiberarRecibosLojaAsync(ByVal wn_registro As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmFolhaLiberarRecibosLojaOperationCompleted Is Nothing) Then
            Me.frmFolhaLiberarRecibosLojaOperationCompleted = AddressOf Me.OnfrmFolhaLiberarRecibosLojaOperationCompleted
        End If
        ' The order must match 276 so that the synchronous and asynchronous paths send identical
        ' requests.
        Me.InvokeAsync("frmFolhaLiberarRecibosLoja", New Object() {wn_registro, wn_tiporecibo, wn_mes, wn_ano, tbLojas}, Me.frmFolhaLiberarRecibosLojaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmFolhaLiberarRecibosLojaOperationCompleted(ByVal arg As Object)
        ' Raises the event only when at least one handler is attached.
        If (Not (Me.frmFolhaLiberarRecibosLojaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFolhaLiberarRecibosLojaCompleted(Me, New frmFolhaLiberarRecibosLojaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Has the per-store counterpart of the signature at 178. The second slot holds a store code
    ''' instead of an employee code, and the reply is a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFolhaCarregaReciboImpressaoLoja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFolhaCarregaReciboImpressaoLoja(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As System.Data.DataSet
        ' Order is registro, store, receipt type, month, year.
        Dim results() As Object = Me.Invoke("frmFolhaCarregaReciboImpressaoLoja", New Object() {wn_registro, wn_codloja, wn_tiporecibo, wn_mes, wn_ano})
        ' Returns the first reply element cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the user state.
    ''' </summary>
    Public Overloads Sub frmFolhaCarregaReciboImpressaoLojaAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer)
        Me.frmFolhaCarregaReciboImpressaoLojaAsync(wn_registro, wn_codloja, wn_tiporecibo, wn_mes, wn_ano, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses the same lazy callback setup as every other Async overload here.
    ''' </summary>
    Public Overloads Sub frmFolhaCarregaReciboImpressaoLojaAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal userState As Object)
        If (Me.frmFolhaCarregaReciboImpressaoLojaOperationCompleted Is Nothing) Then
            Me.frmFolhaCarregaReciboImpressaoLojaOperationCompleted = AddressOf Me.OnfrmFolhaCarregaReciboImpressaoLojaOperationCompleted
        End If
        ' The five values follow the parameter order at 308.
        Me.InvokeAsync("frmFolhaCarregaReciboImpressaoLoja", New Object() {wn_registro, wn_codloja, wn_tiporecibo, wn_mes, wn_ano}, Me.frmFolhaCarregaReciboImpressaoLojaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmFolhaCarregaReciboImpressaoLojaOperationCompleted(ByVal arg As Object)
        ' This is the last completion handler in the class. Like the rest, it drops the result
        ' when nobody is subscribed to frmFolhaCarregaReciboImpressaoLojaCompleted.
        If (Not (Me.frmFolhaCarregaReciboImpressaoLojaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFolhaCarregaReciboImpressaoLojaCompleted(Me, New frmFolhaCarregaReciboImpressaoLojaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
