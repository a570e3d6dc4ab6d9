' Wraps remote SOAP operations as methods on a SoapHttpClientProtocol subclass. These operations
' load and delete tables and run queries that return a Boolean, a DataTable or a DataSet. Each
' operation can have a blocking method that calls Invoke and casts the first result, Async
' overloads that start InvokeAsync, and a private handler that turns the InvokeCompletedEventArgs
' into an operation-specific event. Each operation has a delegate field that is filled on first
' asynchronous use and reused after that. A caller must subscribe to the matching Completed event
' before starting an asynchronous call, because with no subscriber the handler drops the outcome,
' including any error.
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
    ''' Starts the call without blocking and returns at once. userState comes back unchanged in the
    ''' completed event args, so a caller with several overlapping requests can match each result to
    ''' its request; it is also the token CancelAsync takes. The three values are sent by position,
    ''' so their order must match the parameter list that the operation name resolves to.
    ''' </summary>
    Public Overloads Sub carregar_tabelas_ServidorAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wl_cargatoral As Boolean, ByVal userState As Object)
        ' Creates the completion delegate only once and keeps it in the field, so later calls
        ' reuse it instead of allocating a new delegate per request.
        If (Me.carregar_tabelas_ServidorOperationCompleted Is Nothing) Then
            Me.carregar_tabelas_ServidorOperationCompleted = AddressOf Me.Oncarregar_tabelas_ServidorOperationCompleted
        End If
        ' When the response arrives, the base class calls the delegate through the synchronization
        ' context captured at this call. A form that starts the request on its UI thread therefore
        ' gets the callback on that thread. The name string must match a method of this class that
        ' carries a SoapDocumentMethodAttribute, because the base class looks up the wire format
        ' by that name.
        Me.InvokeAsync("carregar_tabelas_Servidor", New Object() {wn_registro, wn_codigoloja, wl_cargatoral}, Me.carregar_tabelas_ServidorOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for every finished asynchronous call, whether it succeeded, faulted or was
    ''' cancelled.
    ''' </summary>
    Private Sub Oncarregar_tabelas_ServidorOperationCompleted(ByVal arg As Object)
        ' The event's backing field stays Nothing while no handler is attached. This check skips
        ' building args nobody would read, which also means a failed call with no subscriber
        ' passes silently instead of throwing.
        If (Not (Me.carregar_tabelas_ServidorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes all four values through unchanged. Results holds the return value at index 0,
            ' Error holds any transport exception or SOAP fault, and Cancelled is True after
            ' CancelAsync with the matching userState.
            RaiseEvent carregar_tabelas_ServidorCompleted(Me, New carregar_tabelas_ServidorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the SOAP action, the namespaces, literal use and wrapped style. The request body is one
    ''' element named after the operation, with one child per parameter named exactly like the VB
    ''' parameter. Renaming wn_registro or wn_codigoloja would change the XML that is sent, and the
    ''' service would no longer bind those values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/deletar_tabelas_servidor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function deletar_tabelas_servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer) As Boolean
        ' Invoke serializes the arguments in array order, sends the request and blocks until the
        ' reply is deserialized. A server fault is thrown here as a SoapException, and a timeout
        ' or network failure is thrown as a WebException.
        Dim results() As Object = Me.Invoke("deletar_tabelas_servidor", New Object() {wn_registro, wn_codigoloja})
        ' results(0) is the return value. If it comes back as Nothing, CType turns it into False,
        ' so an empty reply reads the same as a False answer.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so completed events from overlapping calls started through this
    ''' overload cannot be told apart by their state.
    ''' </summary>
    Public Overloads Sub deletar_tabelas_servidorAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer)
        Me.deletar_tabelas_servidorAsync(wn_registro, wn_codigoloja, Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the same pattern as the other Async overloads: create the delegate once, then queue
    ''' the call with the two integers in server parameter order.
    ''' </summary>
    Public Overloads Sub deletar_tabelas_servidorAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal userState As Object)
        ' The delegate is created only on first use, so an instance that only makes blocking calls
        ' never allocates it.
        If (Me.deletar_tabelas_servidorOperationCompleted Is Nothing) Then
            Me.deletar_tabelas_servidorOperationCompleted = AddressOf Me.Ondeletar_tabelas_servidorOperationCompleted
        End If
        ' The array order (wn_registro, wn_codigoloja) must match the order used in the blocking
        ' method, because both are bound by position to the same parameter list.
        Me.InvokeAsync("deletar_tabelas_servidor", New Object() {wn_registro, wn_codigoloja}, Me.deletar_tabelas_servidorOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called once for each deletar_tabelas_servidorAsync request, whatever its outcome.
    ''' </summary>
    Private Sub Ondeletar_tabelas_servidorOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the result and any error of the delete are dropped here.
        If (Not (Me.deletar_tabelas_servidorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean result stays boxed in Results(0) until the event args class reads it.
            RaiseEvent deletar_tabelas_servidorCompleted(Me, New deletar_tabelas_servidorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends five values, including a start and end Date and the integer wn_tipodata, and receives
    ''' a DataTable. Date values are written as xsd:dateTime along with their DateTimeKind, so a
    ''' Local date carries the local offset and an Unspecified one carries none. The server may read
    ''' the range boundaries differently depending on how the dates were built.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/nfeConsulta_notasrecebidas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function nfeConsulta_notasrecebidas(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipodata As Integer, ByVal wn_loja As Integer) As System.Data.DataTable
        ' Blocks the calling thread for the whole round trip; a large date range means a large
        ' table is deserialized before this returns.
        Dim results() As Object = Me.Invoke("nfeConsulta_notasrecebidas", New Object() {wn_registro, wd_inicio, wd_final, wn_tipodata, wn_loja})
        ' Nothing passes through unchanged if the response has no table, so callers must check for
        ' Nothing before reading Rows. Any other returned type would make CType throw an
        ' InvalidCastException.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so results of overlapping calls started through this overload
    ''' cannot be matched to their requests by state.
    ''' </summary>
    Public Overloads Sub nfeConsulta_notasrecebidasAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipodata As Integer, ByVal wn_loja As Integer)
        Me.nfeConsulta_notasrecebidasAsync(wn_registro, wd_inicio, wd_final, wn_tipodata, wn_loja, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each call gets its own argument array, so changing the date variables after this returns
    ''' does not alter the request already queued.
    ''' </summary>
    Public Overloads Sub nfeConsulta_notasrecebidasAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipodata As Integer, ByVal wn_loja As Integer, ByVal userState As Object)
        If (Me.nfeConsulta_notasrecebidasOperationCompleted Is Nothing) Then
            Me.nfeConsulta_notasrecebidasOperationCompleted = AddressOf Me.OnnfeConsulta_notasrecebidasOperationCompleted
        End If
        ' The order wn_registro, wd_inicio, wd_final, wn_tipodata, wn_loja must match the blocking
        ' method exactly; swapping the two dates would silently send an inverted range.
        Me.InvokeAsync("nfeConsulta_notasrecebidas", New Object() {wn_registro, wd_inicio, wd_final, wn_tipodata, wn_loja}, Me.nfeConsulta_notasrecebidasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on completion of nfeConsulta_notasrecebidasAsync, including after a fault or
    ''' cancellation.
    ''' </summary>
    Private Sub OnnfeConsulta_notasrecebidasOperationCompleted(ByVal arg As Object)
        ' The DataTable result is discarded if nobody handles the event.
        If (Not (Me.nfeConsulta_notasrecebidasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataTable stays in Results(0) inside the event args; Error is set instead when
            ' the call failed.
            RaiseEvent nfeConsulta_notasrecebidasCompleted(Me, New nfeConsulta_notasrecebidasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a date range, the store integer and the Boolean wn_baixaxml, which is written as
    ''' xsd:boolean, and receives a DataTable. The position of wn_baixaxml after wn_loja matters,
    ''' because Invoke binds the array by position.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/nfeConsulta_satemitido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function nfeConsulta_satemitido(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wn_baixaxml As Boolean) As System.Data.DataTable
        ' Blocks until the whole table has been received and deserialized.
        Dim results() As Object = Me.Invoke("nfeConsulta_satemitido", New Object() {wn_registro, wd_inicio, wd_final, wn_loja, wn_baixaxml})
        ' Returns Nothing when the response carries no table; callers should test for it before
        ' use.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState for callers that run one request at a time.
    ''' </summary>
    Public Overloads Sub nfeConsulta_satemitidoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wn_baixaxml As Boolean)
        Me.nfeConsulta_satemitidoAsync(wn_registro, wd_inicio, wd_final, wn_loja, wn_baixaxml, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reuses the cached delegate after the first call, so many requests share a single completion
    ''' handler.
    ''' </summary>
    Public Overloads Sub nfeConsulta_satemitidoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wn_baixaxml As Boolean, ByVal userState As Object)
        If (Me.nfeConsulta_satemitidoOperationCompleted Is Nothing) Then
            Me.nfeConsulta_satemitidoOperationCompleted = AddressOf Me.OnnfeConsulta_satemitidoOperationCompleted
        End If
        ' The argument order must match nfeConsulta_satemitido's parameter list, or values end up
        ' bound to the wrong elements.
        Me.InvokeAsync("nfeConsulta_satemitido", New Object() {wn_registro, wd_inicio, wd_final, wn_loja, wn_baixaxml}, Me.nfeConsulta_satemitidoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per completed nfeConsulta_satemitidoAsync call.
    ''' </summary>
    Private Sub OnnfeConsulta_satemitidoOperationCompleted(ByVal arg As Object)
        ' Skips raising when no handler is attached, so errors from the call are not surfaced
        ' anywhere.
        If (Not (Me.nfeConsulta_satemitidoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the typed args from the four values reported by the base class.
            RaiseEvent nfeConsulta_satemitidoCompleted(Me, New nfeConsulta_satemitidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The String parameter wc_tipo is serialized as an element. A Nothing string is left out of
    ''' the request, while an empty string is sent as an empty element, so the server may see these
    ''' two cases differently.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/nfeConsulta_satFinanceiro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function nfeConsulta_satFinanceiro(ByVal wn_registro As Integer, ByVal wn_codorigem As Integer, ByVal wc_tipo As String) As System.Data.DataTable
        ' Sends wn_registro, wn_codorigem and wc_tipo in that order and blocks for the reply.
        Dim results() As Object = Me.Invoke("nfeConsulta_satFinanceiro", New Object() {wn_registro, wn_codorigem, wc_tipo})
        ' CType lets a missing table through as Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub nfeConsulta_satFinanceiroAsync(ByVal wn_registro As Integer, ByVal wn_codorigem As Integer, ByVal wc_tipo As String)
        Me.nfeConsulta_satFinanceiroAsync(wn_registro, wn_codorigem, wc_tipo, Nothing)
    End Sub
    
    ''' <summary>
    ''' wc_tipo is sent as it is at the moment of the call; strings are immutable, so later
    ''' reassignment of the caller's variable has no effect.
    ''' </summary>
    Public Overloads Sub nfeConsulta_satFinanceiroAsync(ByVal wn_registro As Integer, ByVal wn_codorigem As Integer, ByVal wc_tipo As String, ByVal userState As Object)
        If (Me.nfeConsulta_satFinanceiroOperationCompleted Is Nothing) Then
            Me.nfeConsulta_satFinanceiroOperationCompleted = AddressOf Me.OnnfeConsulta_satFinanceiroOperationCompleted
        End If
        ' Queues the request; the cached delegate receives the outcome.
        Me.InvokeAsync("nfeConsulta_satFinanceiro", New Object() {wn_registro, wn_codorigem, wc_tipo}, Me.nfeConsulta_satFinanceiroOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for nfeConsulta_satFinanceiroAsync.
    ''' </summary>
    Private Sub OnnfeConsulta_satFinanceiroOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the outcome of the request is lost.
        If (Not (Me.nfeConsulta_satFinanceiroCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards Results, Error, Cancelled and UserState unchanged.
            RaiseEvent nfeConsulta_satFinanceiroCompleted(Me, New nfeConsulta_satFinanceiroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same three-value shape as nfeConsulta_satFinanceiro, but with wn_codvenda in second
    ''' position. The wire element is named after the VB parameter, so the two operations stay
    ''' distinct even though their argument types match.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/nfeConsulta_satProdutos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function nfeConsulta_satProdutos(ByVal wn_registro As Integer, ByVal wn_codvenda As Integer, ByVal wc_tipo As String) As System.Data.DataTable
        ' Blocks until the response arrives or a SoapException or WebException is thrown.
        Dim results() As Object = Me.Invoke("nfeConsulta_satProdutos", New Object() {wn_registro, wn_codvenda, wc_tipo})
        ' A reply without a table yields Nothing rather than an empty DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub nfeConsulta_satProdutosAsync(ByVal wn_registro As Integer, ByVal wn_codvenda As Integer, ByVal wc_tipo As String)
        Me.nfeConsulta_satProdutosAsync(wn_registro, wn_codvenda, wc_tipo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the delegate on first use, then queues the call.
    ''' </summary>
    Public Overloads Sub nfeConsulta_satProdutosAsync(ByVal wn_registro As Integer, ByVal wn_codvenda As Integer, ByVal wc_tipo As String, ByVal userState As Object)
        If (Me.nfeConsulta_satProdutosOperationCompleted Is Nothing) Then
            Me.nfeConsulta_satProdutosOperationCompleted = AddressOf Me.OnnfeConsulta_satProdutosOperationCompleted
        End If
        ' The order must match the blocking method: registro, codvenda, tipo.
        Me.InvokeAsync("nfeConsulta_satProdutos", New Object() {wn_registro, wn_codvenda, wc_tipo}, Me.nfeConsulta_satProdutosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when nfeConsulta_satProdutosAsync finishes.
    ''' </summary>
    Private Sub OnnfeConsulta_satProdutosOperationCompleted(ByVal arg As Object)
        ' Skips event creation when no handler is attached.
        If (Not (Me.nfeConsulta_satProdutosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataTable, if any, travels in Results(0).
            RaiseEvent nfeConsulta_satProdutosCompleted(Me, New nfeConsulta_satProdutosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a DataSet instead of a DataTable. A DataSet is serialized with its schema, so
    ''' several tables and the relations between them reach the caller intact. The two Date
    ''' parameters bound the range and are written with their DateTimeKind like the other date-based
    ''' operations here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsNFE_NotasEmitidasSped", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsNFE_NotasEmitidasSped(ByVal wn_registro As Integer, ByVal wn_codemissor As Integer, ByVal wd_dtemissao1 As Date, ByVal wd_dtemissao2 As Date) As System.Data.DataSet
        ' Sends wn_registro, wn_codemissor, then the two dates in that order.
        Dim results() As Object = Me.Invoke("dsNFE_NotasEmitidasSped", New Object() {wn_registro, wn_codemissor, wd_dtemissao1, wd_dtemissao2})
        ' Nothing passes through if the service returns no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub dsNFE_NotasEmitidasSpedAsync(ByVal wn_registro As Integer, ByVal wn_codemissor As Integer, ByVal wd_dtemissao1 As Date, ByVal wd_dtemissao2 As Date)
        Me.dsNFE_NotasEmitidasSpedAsync(wn_registro, wn_codemissor, wd_dtemissao1, wd_dtemissao2, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the delegate once, then queues the four-value request.
    ''' </summary>
    Public Overloads Sub dsNFE_NotasEmitidasSpedAsync(ByVal wn_registro As Integer, ByVal wn_codemissor As Integer, ByVal wd_dtemissao1 As Date, ByVal wd_dtemissao2 As Date, ByVal userState As Object)
        If (Me.dsNFE_NotasEmitidasSpedOperationCompleted Is Nothing) Then
            Me.dsNFE_NotasEmitidasSpedOperationCompleted = AddressOf Me.OndsNFE_NotasEmitidasSpedOperationCompleted
        End If
        ' Keeps the same argument order as dsNFE_NotasEmitidasSped.
        Me.InvokeAsync("dsNFE_NotasEmitidasSped", New Object() {wn_registro, wn_codemissor, wd_dtemissao1, wd_dtemissao2}, Me.dsNFE_NotasEmitidasSpedOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for dsNFE_NotasEmitidasSpedAsync.
    ''' </summary>
    Private Sub OndsNFE_NotasEmitidasSpedOperationCompleted(ByVal arg As Object)
        ' Without a handler, the DataSet and any error are dropped.
        If (Not (Me.dsNFE_NotasEmitidasSpedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw results through to the typed args.
            RaiseEvent dsNFE_NotasEmitidasSpedCompleted(Me, New dsNFE_NotasEmitidasSpedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Has the same parameters as nfeConsulta_satemitido minus the Boolean, so it is a separate
    ''' operation with its own name, SOAP action and event.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/nfeConsulta_satemitido_semvenda", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function nfeConsulta_satemitido_semvenda(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer) As System.Data.DataTable
        ' Blocks for the reply; the array holds four values, one fewer than
        ' nfeConsulta_satemitido.
        Dim results() As Object = Me.Invoke("nfeConsulta_satemitido_semvenda", New Object() {wn_registro, wd_inicio, wd_final, wn_loja})
        ' Returns Nothing when no table comes back.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub nfeConsulta_satemitido_semvendaAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer)
        Me.nfeConsulta_satemitido_semvendaAsync(wn_registro, wd_inicio, wd_final, wn_loja, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reuses the cached delegate after the first call.
    ''' </summary>
    Public Overloads Sub nfeConsulta_satemitido_semvendaAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal userState As Object)
        If (Me.nfeConsulta_satemitido_semvendaOperationCompleted Is Nothing) Then
            Me.nfeConsulta_satemitido_semvendaOperationCompleted = AddressOf Me.OnnfeConsulta_satemitido_semvendaOperationCompleted
        End If
        ' Argument order: registro, start date, end date, store.
        Me.InvokeAsync("nfeConsulta_satemitido_semvenda", New Object() {wn_registro, wd_inicio, wd_final, wn_loja}, Me.nfeConsulta_satemitido_semvendaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when nfeConsulta_satemitido_semvendaAsync finishes.
    ''' </summary>
    Private Sub OnnfeConsulta_satemitido_semvendaOperationCompleted(ByVal arg As Object)
        ' Skips raising with no subscriber.
        If (Not (Me.nfeConsulta_satemitido_semvendaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps Results, Error, Cancelled and UserState.
            RaiseEvent nfeConsulta_satemitido_semvendaCompleted(Me, New nfeConsulta_satemitido_semvendaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same four values as nfeConsulta_satemitido_semvenda but returns a DataSet, so
    ''' callers read its Tables collection instead of a single table.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/nfeConsulta_impostos_total", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function nfeConsulta_impostos_total(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer) As System.Data.DataSet
        ' Blocks until the DataSet has been deserialized.
        Dim results() As Object = Me.Invoke("nfeConsulta_impostos_total", New Object() {wn_registro, wd_inicio, wd_final, wn_loja})
        ' Nothing is returned as is when the response holds no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub nfeConsulta_impostos_totalAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer)
        Me.nfeConsulta_impostos_totalAsync(wn_registro, wd_inicio, wd_final, wn_loja, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the delegate once, then queues the request.
    ''' </summary>
    Public Overloads Sub nfeConsulta_impostos_totalAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal userState As Object)
        If (Me.nfeConsulta_impostos_totalOperationCompleted Is Nothing) Then
            Me.nfeConsulta_impostos_totalOperationCompleted = AddressOf Me.OnnfeConsulta_impostos_totalOperationCompleted
        End If
        ' Argument order: registro, start date, end date, store.
        Me.InvokeAsync("nfeConsulta_impostos_total", New Object() {wn_registro, wd_inicio, wd_final, wn_loja}, Me.nfeConsulta_impostos_totalOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for nfeConsulta_impostos_totalAsync.
    ''' </summary>
    Private Sub OnnfeConsulta_impostos_totalOperationCompleted(ByVal arg As Object)
        ' Drops the DataSet and any error when no handler is attached.
        If (Not (Me.nfeConsulta_impostos_totalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the four completion values unchanged.
            RaiseEvent nfeConsulta_impostos_totalCompleted(Me, New nfeConsulta_impostos_totalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends two integers and receives a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsNFE_carrega_cor_tamanho_produto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsNFE_carrega_cor_tamanho_produto(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer) As System.Data.DataSet
        ' Blocks for the reply.
        Dim results() As Object = Me.Invoke("dsNFE_carrega_cor_tamanho_produto", New Object() {wn_registro, wn_codigomodelo})
        ' A missing DataSet yields Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub dsNFE_carrega_cor_tamanho_produtoAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer)
        Me.dsNFE_carrega_cor_tamanho_produtoAsync(wn_registro, wn_codigomodelo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the delegate on first use.
    ''' </summary>
    Public Overloads Sub dsNFE_carrega_cor_tamanho_produtoAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal userState As Object)
        If (Me.dsNFE_carrega_cor_tamanho_produtoOperationCompleted Is Nothing) Then
            Me.dsNFE_carrega_cor_tamanho_produtoOperationCompleted = AddressOf Me.OndsNFE_carrega_cor_tamanho_produtoOperationCompleted
        End If
        ' Argument order: wn_registro, then wn_codigomodelo.
        Me.InvokeAsync("dsNFE_carrega_cor_tamanho_produto", New Object() {wn_registro, wn_codigomodelo}, Me.dsNFE_carrega_cor_tamanho_produtoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when dsNFE_carrega_cor_tamanho_produtoAsync finishes.
    ''' </summary>
    Private Sub OndsNFE_carrega_cor_tamanho_produtoOperationCompleted(ByVal arg As Object)
        ' Skips raising when unsubscribed.
        If (Not (Me.dsNFE_carrega_cor_tamanho_produtoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the results through to the typed args.
            RaiseEvent dsNFE_carrega_cor_tamanho_produtoCompleted(Me, New dsNFE_carrega_cor_tamanho_produtoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends four integers (registro, model, model colour, size) and receives a DataTable.
    ''' wn_codmodelocor and wn_codtamanho have the same type, so swapping them compiles without
    ''' error but queries the wrong values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/nfeConsulta_chaves_acesso", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function nfeConsulta_chaves_acesso(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal wn_codmodelocor As Integer, ByVal wn_codtamanho As Integer) As System.Data.DataTable
        ' The array order must match the parameter list above.
        Dim results() As Object = Me.Invoke("nfeConsulta_chaves_acesso", New Object() {wn_registro, wn_codmodelo, wn_codmodelocor, wn_codtamanho})
        ' Returns Nothing when no table is sent back.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub nfeConsulta_chaves_acessoAsync(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal wn_codmodelocor As Integer, ByVal wn_codtamanho As Integer)
        Me.nfeConsulta_chaves_acessoAsync(wn_registro, wn_codmodelo, wn_codmodelocor, wn_codtamanho, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the delegate once, then queues the four integers.
    ''' </summary>
    Public Overloads Sub nfeConsulta_chaves_acessoAsync(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal wn_codmodelocor As Integer, ByVal wn_codtamanho As Integer, ByVal userState As Object)
        If (Me.nfeConsulta_chaves_acessoOperationCompleted Is Nothing) Then
            Me.nfeConsulta_chaves_acessoOperationCompleted = AddressOf Me.OnnfeConsulta_chaves_acessoOperationCompleted
        End If
        ' Keeps the same order as the blocking method: modelo, modelocor, tamanho.
        Me.InvokeAsync("nfeConsulta_chaves_acesso", New Object() {wn_registro, wn_codmodelo, wn_codmodelocor, wn_codtamanho}, Me.nfeConsulta_chaves_acessoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for nfeConsulta_chaves_acessoAsync.
    ''' </summary>
    Private Sub OnnfeConsulta_chaves_acessoOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the result is discarded.
        If (Not (Me.nfeConsulta_chaves_acessoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards Results, Error, Cancelled and UserState.
            RaiseEvent nfeConsulta_chaves_acessoCompleted(Me, New nfeConsulta_chaves_acessoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a DataTable of input rows and receives a DataTable back. The outgoing table is
    ''' serialized with its schema, so its TableName must be set, or serialization fails with an
    ''' InvalidOperationException before anything is sent. The column names and types the caller
    ''' gives tbCodigos are what the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/nfeEntradasRecebimento", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function nfeEntradasRecebimento(ByVal wn_registro As Integer, ByVal tbCodigos As System.Data.DataTable) As System.Data.DataTable
        ' Serializes tbCodigos into the request and blocks until the reply table is deserialized.
        Dim results() As Object = Me.Invoke("nfeEntradasRecebimento", New Object() {wn_registro, tbCodigos})
        ' Nothing comes through if the service returns no table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub nfeEntradasRecebimentoAsync(ByVal wn_registro As Integer, ByVal tbCodigos As System.Data.DataTable)
        Me.nfeEntradasRecebimentoAsync(wn_registro, tbCodigos, Nothing)
    End Sub
    
    ''' <summary>
    ''' The DataTable is passed by reference into the argument array, and the same TableName rule
    ''' applies as in the blocking call.
    ''' </summary>
    Public Overloads Sub nfeEntradasRecebimentoAsync(ByVal wn_registro As Integer, ByVal tbCodigos As System.Data.DataTable, ByVal userState As Object)
        If (Me.nfeEntradasRecebimentoOperationCompleted Is Nothing) Then
            Me.nfeEntradasRecebimentoOperationCompleted = AddressOf Me.OnnfeEntradasRecebimentoOperationCompleted
        End If
        ' Argument order: wn_registro, then tbCodigos.
        Me.InvokeAsync("nfeEntradasRecebimento", New Object() {wn_registro, tbCodigos}, Me.nfeEntradasRecebimentoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when nfeEntradasRecebimentoAsync finishes.
    ''' </summary>
    Private Sub OnnfeEntradasRecebimentoOperationCompleted(ByVal arg As Object)
        ' Skips raising when no handler is attached.
        If (Not (Me.nfeEntradasRecebimentoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The reply table travels in Results(0).
            RaiseEvent nfeEntradasRecebimentoCompleted(Me, New nfeEntradasRecebimentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Has the same signature as nfeEntradasRecebimento: a DataTable in and a DataTable out, so
    ''' tbCodigos needs a TableName here as well.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/nfeMarcasItens", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function nfeMarcasItens(ByVal wn_registro As Integer, ByVal tbCodigos As System.Data.DataTable) As System.Data.DataTable
        ' Blocks while the outgoing table is sent and the reply is read.
        Dim results() As Object = Me.Invoke("nfeMarcasItens", New Object() {wn_registro, tbCodigos})
        ' Returns Nothing when no table comes back.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub nfeMarcasItensAsync(ByVal wn_registro As Integer, ByVal tbCodigos As System.Data.DataTable)
        Me.nfeMarcasItensAsync(wn_registro, tbCodigos, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the delegate on first use.
    ''' </summary>
    Public Overloads Sub nfeMarcasItensAsync(ByVal wn_registro As Integer, ByVal tbCodigos As System.Data.DataTable, ByVal userState As Object)
        If (Me.nfeMarcasItensOperationCompleted Is Nothing) Then
            Me.nfeMarcasItensOperationCompleted = AddressOf Me.OnnfeMarcasItensOperationCompleted
        End If
        ' Argument order: wn_registro, then tbCodigos.
        Me.InvokeAsync("nfeMarcasItens", New Object() {wn_registro, tbCodigos}, Me.nfeMarcasItensOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for nfeMarcasItensAsync.
    ''' </summary>
    Private Sub OnnfeMarcasItensOperationCompleted(ByVal arg As Object)
        ' Drops the outcome when unsubscribed.
        If (Not (Me.nfeMarcasItensCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the four completion values.
            RaiseEvent nfeMarcasItensCompleted(Me, New nfeMarcasItensCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a date range and wn_tipodata but no store integer, unlike nfeConsulta_notasrecebidas,
    ''' and returns a DataTable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/nfeConsulta_repositorioNFE", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function nfeConsulta_repositorioNFE(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipodata As Integer) As System.Data.DataTable
        ' Argument order: registro, start date, end date, tipodata.
        Dim results() As Object = Me.Invoke("nfeConsulta_repositorioNFE", New Object() {wn_registro, wd_inicio, wd_final, wn_tipodata})
        ' Returns Nothing when the reply has no table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub nfeConsulta_repositorioNFEAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipodata As Integer)
        Me.nfeConsulta_repositorioNFEAsync(wn_registro, wd_inicio, wd_final, wn_tipodata, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the delegate once, then queues the request.
    ''' </summary>
    Public Overloads Sub nfeConsulta_repositorioNFEAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipodata As Integer, ByVal userState As Object)
        If (Me.nfeConsulta_repositorioNFEOperationCompleted Is Nothing) Then
            Me.nfeConsulta_repositorioNFEOperationCompleted = AddressOf Me.OnnfeConsulta_repositorioNFEOperationCompleted
        End If
        ' Keeps the order used by the blocking method.
        Me.InvokeAsync("nfeConsulta_repositorioNFE", New Object() {wn_registro, wd_inicio, wd_final, wn_tipodata}, Me.nfeConsulta_repositorioNFEOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when nfeConsulta_repositorioNFEAsync finishes.
    ''' </summary>
    Private Sub OnnfeConsulta_repositorioNFEOperationCompleted(ByVal arg As Object)
        ' With no handler, the result and any error are lost.
        If (Not (Me.nfeConsulta_repositorioNFECompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps Results, Error, Cancelled and UserState in the typed args.
            RaiseEvent nfeConsulta_repositorioNFECompleted(Me, New nfeConsulta_repositorioNFECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
