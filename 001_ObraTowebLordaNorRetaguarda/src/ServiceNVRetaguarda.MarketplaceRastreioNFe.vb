' Client-side SOAP proxy operations for a marketplace back-office web service: each remote call
' has a blocking function, two asynchronous overloads and a private completion callback. The
' blocking function passes its arguments to SoapHttpClientProtocol.Invoke, which serializes them
' as a wrapped literal request in the tempuri.org namespace, posts it to the proxy's Url and
' returns the decoded response, whose first element is the DataTable or DataSet result. The
' asynchronous path sends the same request through InvokeAsync. When that request ends, the
' framework calls the operation's stored callback, which raises a typed Completed event carrying
' the result, error, cancellation flag and caller state. Each callback delegate field is shared
' instance state that its Async overload fills on first use.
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
    ''' Completion callback for asynchronous NotaEntradaSalvar calls. InvokeAsync posts it through
    ''' the synchronization context captured when the call started, so a Windows Forms caller
    ''' receives the event on its UI thread.
    ''' </summary>
    Private Sub OnfrmMP_NotaEntradaSalvarOperationCompleted(ByVal arg As Object)
        ' Visual Basic generates the hidden field frmMP_NotaEntradaSalvarCompletedEvent for the
        ' event. When no handler is attached, that field is Nothing, no event arguments are built
        ' and the response is silently dropped.
        If (Not (Me.frmMP_NotaEntradaSalvarCompletedEvent) Is Nothing) Then
            ' The framework hands over an InvokeCompletedEventArgs boxed as Object. Wiring this
            ' method to any other source would make the cast throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded untouched, so a subscriber
            ' must check Error and Cancelled before it reads the result.
            RaiseEvent frmMP_NotaEntradaSalvarCompleted(Me, New frmMP_NotaEntradaSalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_GerarPedidoTroca", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_GerarPedidoTroca(ByVal wn_registro As Integer, ByVal tbPai As System.Data.DataTable, ByVal wn_usuario As Integer) As System.Data.DataTable
        ' Invoke uses this string to find the serialization metadata of the proxy method with that
        ' name. The string must therefore match this function's name, and the array must list the
        ' arguments in declaration order. A SOAP fault from the server surfaces here as
        ' SoapException. tbPai is sent as XML with its schema, so it needs a TableName, and the
        ' server's changes never reach the caller's table.
        Dim results() As Object = Me.Invoke("frmMP_GerarPedidoTroca", New Object() {wn_registro, tbPai, wn_usuario})
        ' Element 0 of the results array is the operation's return value. CType throws if the
        ' deserialized object is not a DataTable, and a nil response yields Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_GerarPedidoTrocaAsync(ByVal wn_registro As Integer, ByVal tbPai As System.Data.DataTable, ByVal wn_usuario As Integer)
        ' Passes Nothing as userState, so Completed handlers cannot tell calls made through this
        ' overload apart from one another by their state.
        Me.frmMP_GerarPedidoTrocaAsync(wn_registro, tbPai, wn_usuario, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_GerarPedidoTrocaAsync(ByVal wn_registro As Integer, ByVal tbPai As System.Data.DataTable, ByVal wn_usuario As Integer, ByVal userState As Object)
        ' The callback delegate is created only on the first asynchronous call, and every later
        ' call reuses the same instance instead of allocating a new one.
        If (Me.frmMP_GerarPedidoTrocaOperationCompleted Is Nothing) Then
            Me.frmMP_GerarPedidoTrocaOperationCompleted = AddressOf Me.OnfrmMP_GerarPedidoTrocaOperationCompleted
        End If
        ' InvokeAsync returns at once and runs the request in the background. It looks up the
        ' metadata of the synchronous frmMP_GerarPedidoTroca by this name, so that function must
        ' keep its attribute and name. Any failure arrives later in the event's Error rather than
        ' as an exception here.
        Me.InvokeAsync("frmMP_GerarPedidoTroca", New Object() {wn_registro, tbPai, wn_usuario}, Me.frmMP_GerarPedidoTrocaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMP_GerarPedidoTrocaOperationCompleted(ByVal arg As Object)
        ' With no subscriber to frmMP_GerarPedidoTrocaCompleted, the result is discarded.
        If (Not (Me.frmMP_GerarPedidoTrocaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments wrap the raw results array. The DataTable is element 0 when the
            ' call succeeded.
            RaiseEvent frmMP_GerarPedidoTrocaCompleted(Me, New frmMP_GerarPedidoTrocaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_ReiniciarTroca", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_ReiniciarTroca(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer) As System.Data.DataTable
        ' Two integers form the whole request. The server's reply is decoded and returned as a
        ' DataTable. Network errors raise WebException and server faults raise SoapException, so
        ' the caller must handle both.
        Dim results() As Object = Me.Invoke("frmMP_ReiniciarTroca", New Object() {wn_registro, wn_codpedido})
        ' A response without a table element gives Nothing rather than an empty table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_ReiniciarTrocaAsync(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer)
        ' Shorthand that calls the full overload with a Nothing userState.
        Me.frmMP_ReiniciarTrocaAsync(wn_registro, wn_codpedido, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_ReiniciarTrocaAsync(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal userState As Object)
        ' Filled lazily. Between the check and the assignment, two threads could each create a
        ' delegate, but both delegates point to the same method, so either one works.
        If (Me.frmMP_ReiniciarTrocaOperationCompleted Is Nothing) Then
            Me.frmMP_ReiniciarTrocaOperationCompleted = AddressOf Me.OnfrmMP_ReiniciarTrocaOperationCompleted
        End If
        ' The request is started on a background thread, and control returns immediately.
        ' Completion is reported through frmMP_ReiniciarTrocaCompleted.
        Me.InvokeAsync("frmMP_ReiniciarTroca", New Object() {wn_registro, wn_codpedido}, Me.frmMP_ReiniciarTrocaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the captured synchronization context once the asynchronous ReiniciarTroca request
    ''' ends.
    ''' </summary>
    Private Sub OnfrmMP_ReiniciarTrocaOperationCompleted(ByVal arg As Object)
        ' Builds and raises the event only when at least one handler is subscribed.
        If (Not (Me.frmMP_ReiniciarTrocaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The cancellation flag and any exception are passed on as they are. Cancelled is set
            ' when the call was cancelled through CancelAsync with this call's userState.
            RaiseEvent frmMP_ReiniciarTrocaCompleted(Me, New frmMP_ReiniciarTrocaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_AlteraStatusNFeEmitidaCompleta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_AlteraStatusNFeEmitidaCompleta(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_novostatuspedidovenda As Integer) As System.Data.DataTable
        ' Three integers make up the request, serialized as child elements in the order of this
        ' function's parameters. The reply comes back as a DataTable.
        Dim results() As Object = Me.Invoke("frmMP_AlteraStatusNFeEmitidaCompleta", New Object() {wn_registro, wn_codpedido, wn_novostatuspedidovenda})
        ' Returns element 0 of the response, which is the operation's single return value.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_AlteraStatusNFeEmitidaCompletaAsync(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_novostatuspedidovenda As Integer)
        ' Passes Nothing as userState. Use the four-argument overload when several concurrent
        ' calls must be told apart.
        Me.frmMP_AlteraStatusNFeEmitidaCompletaAsync(wn_registro, wn_codpedido, wn_novostatuspedidovenda, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_AlteraStatusNFeEmitidaCompletaAsync(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_novostatuspedidovenda As Integer, ByVal userState As Object)
        ' The shared callback is assigned once per proxy instance and kept for its lifetime.
        If (Me.frmMP_AlteraStatusNFeEmitidaCompletaOperationCompleted Is Nothing) Then
            Me.frmMP_AlteraStatusNFeEmitidaCompletaOperationCompleted = AddressOf Me.OnfrmMP_AlteraStatusNFeEmitidaCompletaOperationCompleted
        End If
        ' The argument array mirrors the synchronous function's parameter list. Reordering either
        ' one without the other would send values under the wrong element names.
        Me.InvokeAsync("frmMP_AlteraStatusNFeEmitidaCompleta", New Object() {wn_registro, wn_codpedido, wn_novostatuspedidovenda}, Me.frmMP_AlteraStatusNFeEmitidaCompletaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for the asynchronous AlteraStatusNFeEmitidaCompleta request.
    ''' </summary>
    Private Sub OnfrmMP_AlteraStatusNFeEmitidaCompletaOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the outcome, including any error, is lost without notice.
        If (Not (Me.frmMP_AlteraStatusNFeEmitidaCompletaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four completion values are forwarded so handlers can tell success, failure and
            ' cancellation apart.
            RaiseEvent frmMP_AlteraStatusNFeEmitidaCompletaCompleted(Me, New frmMP_AlteraStatusNFeEmitidaCompletaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_CanalLogoAtualiza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_CanalLogoAtualiza(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wo_logo As Object) As System.Data.DataTable
        ' wo_logo is typed As Object, so XmlSerializer tags it with an xsi:type for its runtime
        ' type. A byte array, for example, goes out as base64Binary, and a type the serializer
        ' cannot map makes Invoke throw InvalidOperationException.
        Dim results() As Object = Me.Invoke("frmMP_CanalLogoAtualiza", New Object() {wn_registro, wn_codigoloja, wo_logo})
        ' The reply is cast to DataTable. A different payload type raises InvalidCastException
        ' here instead of in the caller.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_CanalLogoAtualizaAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wo_logo As Object)
        ' Delegates to the full overload with no caller state.
        Me.frmMP_CanalLogoAtualizaAsync(wn_registro, wn_codigoloja, wo_logo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_CanalLogoAtualizaAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wo_logo As Object, ByVal userState As Object)
        ' The delegate is created on the first asynchronous logo update and reused afterwards.
        If (Me.frmMP_CanalLogoAtualizaOperationCompleted Is Nothing) Then
            Me.frmMP_CanalLogoAtualizaOperationCompleted = AddressOf Me.OnfrmMP_CanalLogoAtualizaOperationCompleted
        End If
        ' The same Object typing rules for wo_logo apply here. A serialization failure of the
        ' asynchronous request is reported through the event's Error.
        Me.InvokeAsync("frmMP_CanalLogoAtualiza", New Object() {wn_registro, wn_codigoloja, wo_logo}, Me.frmMP_CanalLogoAtualizaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised after the background CanalLogoAtualiza request finishes. It runs on the context that
    ''' was current when the Async method was called.
    ''' </summary>
    Private Sub OnfrmMP_CanalLogoAtualizaOperationCompleted(ByVal arg As Object)
        ' No subscriber means no event arguments are built and the result is dropped.
        If (Not (Me.frmMP_CanalLogoAtualizaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments carry the raw results array, the exception, the cancellation
            ' flag and the caller's state.
            RaiseEvent frmMP_CanalLogoAtualizaCompleted(Me, New frmMP_CanalLogoAtualizaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_CarregarNotasEmitidas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_CarregarNotasEmitidas(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_emissor As Integer, ByVal wn_cfop As Integer) As System.Data.DataSet
        ' wd_inicio and wd_final are sent as xs:dateTime, so any time-of-day part of the caller's
        ' values travels with them. Five arguments go in parameter order.
        Dim results() As Object = Me.Invoke("frmMP_CarregarNotasEmitidas", New Object() {wn_registro, wd_inicio, wd_final, wn_emissor, wn_cfop})
        ' This operation returns a DataSet, so the response may hold several related tables rather
        ' than a single one.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_CarregarNotasEmitidasAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_emissor As Integer, ByVal wn_cfop As Integer)
        ' Calls the six-argument overload with Nothing as the caller state.
        Me.frmMP_CarregarNotasEmitidasAsync(wn_registro, wd_inicio, wd_final, wn_emissor, wn_cfop, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_CarregarNotasEmitidasAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_emissor As Integer, ByVal wn_cfop As Integer, ByVal userState As Object)
        ' Lazy, one-time creation of the completion delegate for this operation.
        If (Me.frmMP_CarregarNotasEmitidasOperationCompleted Is Nothing) Then
            Me.frmMP_CarregarNotasEmitidasOperationCompleted = AddressOf Me.OnfrmMP_CarregarNotasEmitidasOperationCompleted
        End If
        ' Starts the request with all five filter values. Results come back through
        ' frmMP_CarregarNotasEmitidasCompleted.
        Me.InvokeAsync("frmMP_CarregarNotasEmitidas", New Object() {wn_registro, wd_inicio, wd_final, wn_emissor, wn_cfop}, Me.frmMP_CarregarNotasEmitidasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback that turns the framework's completion notice into the typed event.
    ''' </summary>
    Private Sub OnfrmMP_CarregarNotasEmitidasOperationCompleted(ByVal arg As Object)
        ' Skips event creation entirely when nothing is listening.
        If (Not (Me.frmMP_CarregarNotasEmitidasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' On success, element 0 of Results holds the DataSet. On error or cancellation, the
            ' handler must rely on Error and Cancelled instead.
            RaiseEvent frmMP_CarregarNotasEmitidasCompleted(Me, New frmMP_CarregarNotasEmitidasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_IncluirAtualizarExcluirTabelaPrecos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_IncluirAtualizarExcluirTabelaPrecos(ByVal wn_registro As Integer, ByVal wn_codmodelomp As Integer, ByVal wc_operacao As String, ByVal tbPrecos As System.Data.DataTable) As System.Data.DataTable
        ' wc_operacao is sent as plain text next to the price table. tbPrecos is serialized with
        ' its schema, so it must have a TableName, and the server works on the transmitted copy.
        Dim results() As Object = Me.Invoke("frmMP_IncluirAtualizarExcluirTabelaPrecos", New Object() {wn_registro, wn_codmodelomp, wc_operacao, tbPrecos})
        ' The server's reply is returned as a DataTable independent of the tbPrecos instance that
        ' was sent.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_IncluirAtualizarExcluirTabelaPrecosAsync(ByVal wn_registro As Integer, ByVal wn_codmodelomp As Integer, ByVal wc_operacao As String, ByVal tbPrecos As System.Data.DataTable)
        ' Passes Nothing as userState to the five-argument overload.
        Me.frmMP_IncluirAtualizarExcluirTabelaPrecosAsync(wn_registro, wn_codmodelomp, wc_operacao, tbPrecos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_IncluirAtualizarExcluirTabelaPrecosAsync(ByVal wn_registro As Integer, ByVal wn_codmodelomp As Integer, ByVal wc_operacao As String, ByVal tbPrecos As System.Data.DataTable, ByVal userState As Object)
        ' Creates the shared callback on the first use and keeps it for later calls.
        If (Me.frmMP_IncluirAtualizarExcluirTabelaPrecosOperationCompleted Is Nothing) Then
            Me.frmMP_IncluirAtualizarExcluirTabelaPrecosOperationCompleted = AddressOf Me.OnfrmMP_IncluirAtualizarExcluirTabelaPrecosOperationCompleted
        End If
        ' Arguments are placed in the same order as in the synchronous function's parameter list.
        Me.InvokeAsync("frmMP_IncluirAtualizarExcluirTabelaPrecos", New Object() {wn_registro, wn_codmodelomp, wc_operacao, tbPrecos}, Me.frmMP_IncluirAtualizarExcluirTabelaPrecosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback that runs when an asynchronous price-table request finishes.
    ''' </summary>
    Private Sub OnfrmMP_IncluirAtualizarExcluirTabelaPrecosOperationCompleted(ByVal arg As Object)
        ' Without subscribers, the response is ignored.
        If (Not (Me.frmMP_IncluirAtualizarExcluirTabelaPrecosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four completion values are forwarded unchanged to the typed event.
            RaiseEvent frmMP_IncluirAtualizarExcluirTabelaPrecosCompleted(Me, New frmMP_IncluirAtualizarExcluirTabelaPrecosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_VincularPedidoNFe", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_VincularPedidoNFe(ByVal wn_registro As Integer, ByVal wn_codpedidomp As Integer, ByVal wn_codnota As Integer) As System.Data.DataTable
        ' Sends the three identifiers as integers and returns the server's DataTable reply.
        Dim results() As Object = Me.Invoke("frmMP_VincularPedidoNFe", New Object() {wn_registro, wn_codpedidomp, wn_codnota})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_VincularPedidoNFeAsync(ByVal wn_registro As Integer, ByVal wn_codpedidomp As Integer, ByVal wn_codnota As Integer)
        ' Calls the userState overload with Nothing.
        Me.frmMP_VincularPedidoNFeAsync(wn_registro, wn_codpedidomp, wn_codnota, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_VincularPedidoNFeAsync(ByVal wn_registro As Integer, ByVal wn_codpedidomp As Integer, ByVal wn_codnota As Integer, ByVal userState As Object)
        ' Creates the delegate at most once per proxy instance, apart from a harmless race between
        ' threads.
        If (Me.frmMP_VincularPedidoNFeOperationCompleted Is Nothing) Then
            Me.frmMP_VincularPedidoNFeOperationCompleted = AddressOf Me.OnfrmMP_VincularPedidoNFeOperationCompleted
        End If
        ' Returns immediately. The outcome is raised later as frmMP_VincularPedidoNFeCompleted.
        Me.InvokeAsync("frmMP_VincularPedidoNFe", New Object() {wn_registro, wn_codpedidomp, wn_codnota}, Me.frmMP_VincularPedidoNFeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the framework's completion argument into the typed event for VincularPedidoNFe.
    ''' </summary>
    Private Sub OnfrmMP_VincularPedidoNFeOperationCompleted(ByVal arg As Object)
        ' Event construction is skipped when no handler is attached.
        If (Not (Me.frmMP_VincularPedidoNFeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the raw results array along with any error and the cancellation
            ' flag.
            RaiseEvent frmMP_VincularPedidoNFeCompleted(Me, New frmMP_VincularPedidoNFeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_AtualizarRastreio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_AtualizarRastreio(ByVal wn_registro As Integer, ByVal tbPedidos As System.Data.DataTable) As System.Data.DataTable
        ' tbPedidos is sent as an XML-serialized table with its schema and must have a TableName.
        ' The server's DataTable reply is returned.
        Dim results() As Object = Me.Invoke("frmMP_AtualizarRastreio", New Object() {wn_registro, tbPedidos})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_AtualizarRastreioAsync(ByVal wn_registro As Integer, ByVal tbPedidos As System.Data.DataTable)
        ' Calls the three-argument overload with no caller state.
        Me.frmMP_AtualizarRastreioAsync(wn_registro, tbPedidos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_AtualizarRastreioAsync(ByVal wn_registro As Integer, ByVal tbPedidos As System.Data.DataTable, ByVal userState As Object)
        ' The callback is created once and reused for every later AtualizarRastreio call.
        If (Me.frmMP_AtualizarRastreioOperationCompleted Is Nothing) Then
            Me.frmMP_AtualizarRastreioOperationCompleted = AddressOf Me.OnfrmMP_AtualizarRastreioOperationCompleted
        End If
        ' The request runs in the background. A serialization error with tbPedidos shows up in the
        ' Completed event rather than being thrown here.
        Me.InvokeAsync("frmMP_AtualizarRastreio", New Object() {wn_registro, tbPedidos}, Me.frmMP_AtualizarRastreioOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback that runs when an asynchronous tracking update ends.
    ''' </summary>
    Private Sub OnfrmMP_AtualizarRastreioOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when no one subscribes.
        If (Not (Me.frmMP_AtualizarRastreioCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in the typed event arguments and raises the event.
            RaiseEvent frmMP_AtualizarRastreioCompleted(Me, New frmMP_AtualizarRastreioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_CarregarCodigoRastreio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_CarregarCodigoRastreio(ByVal wn_registro As Integer) As System.Data.DataTable
        ' The only argument is wn_registro. The request carries that single element, and the reply
        ' is returned as a DataTable.
        Dim results() As Object = Me.Invoke("frmMP_CarregarCodigoRastreio", New Object() {wn_registro})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_CarregarCodigoRastreioAsync(ByVal wn_registro As Integer)
        ' Calls the two-argument overload with Nothing as the state.
        Me.frmMP_CarregarCodigoRastreioAsync(wn_registro, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_CarregarCodigoRastreioAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        ' Creates the completion delegate lazily on the first asynchronous call.
        If (Me.frmMP_CarregarCodigoRastreioOperationCompleted Is Nothing) Then
            Me.frmMP_CarregarCodigoRastreioOperationCompleted = AddressOf Me.OnfrmMP_CarregarCodigoRastreioOperationCompleted
        End If
        ' Starts the single-argument request. Completion is reported through
        ' frmMP_CarregarCodigoRastreioCompleted.
        Me.InvokeAsync("frmMP_CarregarCodigoRastreio", New Object() {wn_registro}, Me.frmMP_CarregarCodigoRastreioOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for CarregarCodigoRastreio.
    ''' </summary>
    Private Sub OnfrmMP_CarregarCodigoRastreioOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the loaded data is dropped.
        If (Not (Me.frmMP_CarregarCodigoRastreioCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The results array, the error, the cancellation flag and the userState pass straight
            ' through to the event.
            RaiseEvent frmMP_CarregarCodigoRastreioCompleted(Me, New frmMP_CarregarCodigoRastreioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_CarregarLinksFotoPedido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_CarregarLinksFotoPedido(ByVal wn_registro As Integer, ByVal tb As System.Data.DataTable) As System.Data.DataTable
        ' tb is sent as an XML-serialized DataTable and needs a TableName. The reply is a separate
        ' DataTable built from the response.
        Dim results() As Object = Me.Invoke("frmMP_CarregarLinksFotoPedido", New Object() {wn_registro, tb})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_CarregarLinksFotoPedidoAsync(ByVal wn_registro As Integer, ByVal tb As System.Data.DataTable)
        ' Calls the full overload with a Nothing userState.
        Me.frmMP_CarregarLinksFotoPedidoAsync(wn_registro, tb, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_CarregarLinksFotoPedidoAsync(ByVal wn_registro As Integer, ByVal tb As System.Data.DataTable, ByVal userState As Object)
        ' The shared delegate is assigned once and reused afterwards.
        If (Me.frmMP_CarregarLinksFotoPedidoOperationCompleted Is Nothing) Then
            Me.frmMP_CarregarLinksFotoPedidoOperationCompleted = AddressOf Me.OnfrmMP_CarregarLinksFotoPedidoOperationCompleted
        End If
        ' Queues the request. Results arrive through frmMP_CarregarLinksFotoPedidoCompleted.
        Me.InvokeAsync("frmMP_CarregarLinksFotoPedido", New Object() {wn_registro, tb}, Me.frmMP_CarregarLinksFotoPedidoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the background photo-links request completes.
    ''' </summary>
    Private Sub OnfrmMP_CarregarLinksFotoPedidoOperationCompleted(ByVal arg As Object)
        ' Skipped when no subscriber exists.
        If (Not (Me.frmMP_CarregarLinksFotoPedidoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed event with the unmodified completion data.
            RaiseEvent frmMP_CarregarLinksFotoPedidoCompleted(Me, New frmMP_CarregarLinksFotoPedidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Atualizacao_PrecoPadrao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Atualizacao_PrecoPadrao(ByVal wn_registro As Integer, ByVal wn_codmodelomp As Integer) As System.Data.DataSet
        ' Sends two integers and returns a DataSet, so the response can carry more than one table.
        Dim results() As Object = Me.Invoke("frmMP_Atualizacao_PrecoPadrao", New Object() {wn_registro, wn_codmodelomp})
        ' Returns element 0 of the response. A nil reply gives Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_Atualizacao_PrecoPadraoAsync(ByVal wn_registro As Integer, ByVal wn_codmodelomp As Integer)
        ' Calls the three-argument overload with no state.
        Me.frmMP_Atualizacao_PrecoPadraoAsync(wn_registro, wn_codmodelomp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_Atualizacao_PrecoPadraoAsync(ByVal wn_registro As Integer, ByVal wn_codmodelomp As Integer, ByVal userState As Object)
        ' Creates the callback on first use.
        If (Me.frmMP_Atualizacao_PrecoPadraoOperationCompleted Is Nothing) Then
            Me.frmMP_Atualizacao_PrecoPadraoOperationCompleted = AddressOf Me.OnfrmMP_Atualizacao_PrecoPadraoOperationCompleted
        End If
        ' Starts the request asynchronously. Completion is reported through
        ' frmMP_Atualizacao_PrecoPadraoCompleted.
        Me.InvokeAsync("frmMP_Atualizacao_PrecoPadrao", New Object() {wn_registro, wn_codmodelomp}, Me.frmMP_Atualizacao_PrecoPadraoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for Atualizacao_PrecoPadrao.
    ''' </summary>
    Private Sub OnfrmMP_Atualizacao_PrecoPadraoOperationCompleted(ByVal arg As Object)
        ' Builds no event arguments when nothing is listening.
        If (Not (Me.frmMP_Atualizacao_PrecoPadraoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers should check Error before reading the DataSet from the results.
            RaiseEvent frmMP_Atualizacao_PrecoPadraoCompleted(Me, New frmMP_Atualizacao_PrecoPadraoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_CarregarDanfeEtiqueta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_CarregarDanfeEtiqueta(ByVal wn_registro As Integer, ByVal wn_codigolojavirtual As Integer, ByVal tbNotas As System.Data.DataTable) As System.Data.DataSet
        ' tbNotas travels as a schema-bearing XML table and needs a TableName. The reply is a
        ' DataSet, which can hold several tables.
        Dim results() As Object = Me.Invoke("frmMP_CarregarDanfeEtiqueta", New Object() {wn_registro, wn_codigolojavirtual, tbNotas})
        ' A response of any type other than DataSet makes this cast throw.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_CarregarDanfeEtiquetaAsync(ByVal wn_registro As Integer, ByVal wn_codigolojavirtual As Integer, ByVal tbNotas As System.Data.DataTable)
        ' Calls the userState overload with Nothing.
        Me.frmMP_CarregarDanfeEtiquetaAsync(wn_registro, wn_codigolojavirtual, tbNotas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_CarregarDanfeEtiquetaAsync(ByVal wn_registro As Integer, ByVal wn_codigolojavirtual As Integer, ByVal tbNotas As System.Data.DataTable, ByVal userState As Object)
        ' The callback delegate is created once and then shared.
        If (Me.frmMP_CarregarDanfeEtiquetaOperationCompleted Is Nothing) Then
            Me.frmMP_CarregarDanfeEtiquetaOperationCompleted = AddressOf Me.OnfrmMP_CarregarDanfeEtiquetaOperationCompleted
        End If
        ' Runs in the background. Problems serializing tbNotas are reported through the event's
        ' Error.
        Me.InvokeAsync("frmMP_CarregarDanfeEtiqueta", New Object() {wn_registro, wn_codigolojavirtual, tbNotas}, Me.frmMP_CarregarDanfeEtiquetaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback that runs when the asynchronous CarregarDanfeEtiqueta request ends.
    ''' </summary>
    Private Sub OnfrmMP_CarregarDanfeEtiquetaOperationCompleted(ByVal arg As Object)
        ' The result is discarded when no handler is attached.
        If (Not (Me.frmMP_CarregarDanfeEtiquetaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the completion values through to the typed event unchanged.
            RaiseEvent frmMP_CarregarDanfeEtiquetaCompleted(Me, New frmMP_CarregarDanfeEtiquetaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_InserirBloco64NFE", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_InserirBloco64NFE(ByVal wn_registro As Integer, ByVal wn_codnota As Integer, ByVal wc_linkxml As String, ByVal wc_chaveacesso As String, ByVal wc_bloco64 As String) As System.Data.DataTable
        ' The three strings are sent as text elements in parameter order after two integers. The
        ' reply is returned as a DataTable.
        Dim results() As Object = Me.Invoke("frmMP_InserirBloco64NFE", New Object() {wn_registro, wn_codnota, wc_linkxml, wc_chaveacesso, wc_bloco64})
        ' Returns the first element of the response, which is the operation's return value.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_InserirBloco64NFEAsync(ByVal wn_registro As Integer, ByVal wn_codnota As Integer, ByVal wc_linkxml As String, ByVal wc_chaveacesso As String, ByVal wc_bloco64 As String)
        ' Calls the six-argument overload with no caller state.
        Me.frmMP_InserirBloco64NFEAsync(wn_registro, wn_codnota, wc_linkxml, wc_chaveacesso, wc_bloco64, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_InserirBloco64NFEAsync(ByVal wn_registro As Integer, ByVal wn_codnota As Integer, ByVal wc_linkxml As String, ByVal wc_chaveacesso As String, ByVal wc_bloco64 As String, ByVal userState As Object)
        ' Creates the completion delegate on the first asynchronous call for this operation.
        If (Me.frmMP_InserirBloco64NFEOperationCompleted Is Nothing) Then
            Me.frmMP_InserirBloco64NFEOperationCompleted = AddressOf Me.OnfrmMP_InserirBloco64NFEOperationCompleted
        End If
        ' Sends the five values in the synchronous function's parameter order, and InvokeAsync
        ' reuses that function's metadata by name.
        Me.InvokeAsync("frmMP_InserirBloco64NFE", New Object() {wn_registro, wn_codnota, wc_linkxml, wc_chaveacesso, wc_bloco64}, Me.frmMP_InserirBloco64NFEOperationCompleted, userState)
    End Sub
    
End Class
