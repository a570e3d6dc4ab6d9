' Client-side SOAP calls for transfer, goal and sales-movement operations of a remote web service,
' built on SoapHttpClientProtocol. Each operation follows the same path. A blocking function packs
' its arguments into an object array in signature order, passes it to Invoke and casts the first
' result to DataTable. An async overload without userState forwards Nothing to an overload with
' userState, which caches a completion delegate once and calls InvokeAsync. A private handler then
' turns the untyped callback argument into a typed Completed event. The cached delegate field and
' the event's backing field are the only per-operation state, and a caller must subscribe to the
' Completed event before starting the Async call or the result is dropped.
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
    ''' Starts the call without blocking. The four values reach the server in the order of the array
    ''' below, and userState comes back unchanged in the completed event, so a caller with several
    ''' calls in flight can tell them apart.
    ''' </summary>
    Public Overloads Sub frmTransferencia_Estoque_Origem_DestinoAsync(ByVal wn_registro As Integer, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal tbProduto As System.Data.DataTable, ByVal userState As Object)
        ' The delegate is created on first use and kept in the field, so every later call reuses
        ' the same instance instead of allocating a new one.
        If (Me.frmTransferencia_Estoque_Origem_DestinoOperationCompleted Is Nothing) Then
            Me.frmTransferencia_Estoque_Origem_DestinoOperationCompleted = AddressOf Me.OnfrmTransferencia_Estoque_Origem_DestinoOperationCompleted
        End If
        ' InvokeAsync captures the current synchronization context, so a call started on a UI
        ' thread raises its completed event back on that thread. The string must equal the name of
        ' this class's blocking method for the operation, because the base class reads that
        ' method's SOAP attribute and parameters by name.
        Me.InvokeAsync("frmTransferencia_Estoque_Origem_Destino", New Object() {wn_registro, wn_lojaorigem, wn_lojadestino, tbProduto}, Me.frmTransferencia_Estoque_Origem_DestinoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback for the finished request, whether it succeeded, failed or was cancelled. arg is the
    ''' InvokeCompletedEventArgs that InvokeAsync hands to its callback.
    ''' </summary>
    Private Sub OnfrmTransferencia_Estoque_Origem_DestinoOperationCompleted(ByVal arg As Object)
        ' With no subscriber the handler does nothing, so the server's table and any error for
        ' this call are discarded without notice.
        If (Not (Me.frmTransferencia_Estoque_Origem_DestinoCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync delivers InvokeCompletedEventArgs to this
            ' callback. With Option Strict Off a plain assignment would also compile, but CType
            ' keeps the conversion visible.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes on the whole Results array, the Error (Nothing on success), the Cancelled
            ' flag and the caller's userState. Handlers should check Error and Cancelled before
            ' using the result.
            RaiseEvent frmTransferencia_Estoque_Origem_DestinoCompleted(Me, New frmTransferencia_Estoque_Origem_DestinoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first argument is the SOAPAction sent with the request. Literal use with wrapped style
    ''' puts each argument, named after its parameter, inside an element named after the operation
    ''' in the request namespace. Both the action and the parameter names must match the server
    ''' character for character.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmTransfenciaIncluir_Efetivar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmTransfenciaIncluir_Efetivar(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_usuario As Integer, ByVal wc_operacao As String, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal tbItens As System.Data.DataTable) As System.Data.DataTable
        ' Invoke blocks until the response arrives and throws on a SOAP fault or transport
        ' failure, so no table is returned in those cases. The seven values must follow the
        ' signature order because the base class matches them to parameters by position.
        Dim results() As Object = Me.Invoke("frmTransfenciaIncluir_Efetivar", New Object() {wn_registro, wn_codigo, wn_usuario, wc_operacao, wn_lojaorigem, wn_lojadestino, tbItens})
        ' Invoke returns the return value first, then any out parameters. There are none here, so
        ' index zero is the returned table; if the response carries no table, CType of Nothing
        ' yields Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmTransfenciaIncluir_EfetivarAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_usuario As Integer, ByVal wc_operacao As String, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal tbItens As System.Data.DataTable)
        ' Convenience overload passing Nothing as userState, so all calls made through it carry
        ' the same state and cannot be told apart in the completed event.
        Me.frmTransfenciaIncluir_EfetivarAsync(wn_registro, wn_codigo, wn_usuario, wc_operacao, wn_lojaorigem, wn_lojadestino, tbItens, Nothing)
    End Sub
    
    Public Overloads Sub frmTransfenciaIncluir_EfetivarAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_usuario As Integer, ByVal wc_operacao As String, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal tbItens As System.Data.DataTable, ByVal userState As Object)
        ' Fills this operation's delegate field once; every later asynchronous call reuses it.
        If (Me.frmTransfenciaIncluir_EfetivarOperationCompleted Is Nothing) Then
            Me.frmTransfenciaIncluir_EfetivarOperationCompleted = AddressOf Me.OnfrmTransfenciaIncluir_EfetivarOperationCompleted
        End If
        ' This array must match the one in the blocking function element for element, or the async
        ' path would send a different request from the blocking one.
        Me.InvokeAsync("frmTransfenciaIncluir_Efetivar", New Object() {wn_registro, wn_codigo, wn_usuario, wc_operacao, wn_lojaorigem, wn_lojadestino, tbItens}, Me.frmTransfenciaIncluir_EfetivarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmTransfenciaIncluir_EfetivarCompleted on the context captured at start, and is
    ''' skipped when no handler is attached.
    ''' </summary>
    Private Sub OnfrmTransfenciaIncluir_EfetivarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmTransfenciaIncluir_EfetivarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmTransfenciaIncluir_EfetivarCompleted(Me, New frmTransfenciaIncluir_EfetivarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped literal binding as the other operations. The action URI and method name share
    ''' one spelling, and both must stay as the server publishes them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmTransfenciaEstoqueLojas_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmTransfenciaEstoqueLojas_Salvar(ByVal wn_registro As Integer, ByVal wn_modelo As Integer, ByVal wn_modelocor As Integer, ByVal wn_tamanho As Integer, ByVal wn_lojasaida As Integer, ByVal wn_codusuario As Integer, ByVal tbEnvio As System.Data.DataTable) As System.Data.DataTable
        ' Six integers then tbEnvio. A DataTable is written through its own XML serialization,
        ' which includes its schema and fails when the table has no TableName.
        Dim results() As Object = Me.Invoke("frmTransfenciaEstoqueLojas_Salvar", New Object() {wn_registro, wn_modelo, wn_modelocor, wn_tamanho, wn_lojasaida, wn_codusuario, tbEnvio})
        ' A fault would already have raised an exception inside Invoke, so reaching this line
        ' means the server sent a normal response.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState, leaving the caller no state object to identify this call
    ''' afterwards.
    ''' </summary>
    Public Overloads Sub frmTransfenciaEstoqueLojas_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_modelo As Integer, ByVal wn_modelocor As Integer, ByVal wn_tamanho As Integer, ByVal wn_lojasaida As Integer, ByVal wn_codusuario As Integer, ByVal tbEnvio As System.Data.DataTable)
        Me.frmTransfenciaEstoqueLojas_SalvarAsync(wn_registro, wn_modelo, wn_modelocor, wn_tamanho, wn_lojasaida, wn_codusuario, tbEnvio, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once; the outcome arrives only through
    ''' frmTransfenciaEstoqueLojas_SalvarCompleted.
    ''' </summary>
    Public Overloads Sub frmTransfenciaEstoqueLojas_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_modelo As Integer, ByVal wn_modelocor As Integer, ByVal wn_tamanho As Integer, ByVal wn_lojasaida As Integer, ByVal wn_codusuario As Integer, ByVal tbEnvio As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmTransfenciaEstoqueLojas_SalvarOperationCompleted Is Nothing) Then
            Me.frmTransfenciaEstoqueLojas_SalvarOperationCompleted = AddressOf Me.OnfrmTransfenciaEstoqueLojas_SalvarOperationCompleted
        End If
        ' Along with the arguments, the cached delegate and userState go to the base class, which
        ' keeps userState with the pending operation until it completes.
        Me.InvokeAsync("frmTransfenciaEstoqueLojas_Salvar", New Object() {wn_registro, wn_modelo, wn_modelocor, wn_tamanho, wn_lojasaida, wn_codusuario, tbEnvio}, Me.frmTransfenciaEstoqueLojas_SalvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the untyped callback argument into this operation's own event args before raising the
    ''' event.
    ''' </summary>
    Private Sub OnfrmTransfenciaEstoqueLojas_SalvarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmTransfenciaEstoqueLojas_SalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmTransfenciaEstoqueLojas_SalvarCompleted(Me, New frmTransfenciaEstoqueLojas_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two-parameter operation: the integer passed first in every call here, then tbExcluir.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmTransferenciaAuto_Excluir", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmTransferenciaAuto_Excluir(ByVal wn_registro As Integer, ByVal tbExcluir As System.Data.DataTable) As System.Data.DataTable
        ' Exactly two entries in signature order. Adding a parameter to the signature without
        ' adding it here, or the reverse, breaks the position matching that Invoke relies on.
        Dim results() As Object = Me.Invoke("frmTransferenciaAuto_Excluir", New Object() {wn_registro, tbExcluir})
        ' Index zero is the single returned table, or Nothing if the response holds none.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Delegates to the full overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmTransferenciaAuto_ExcluirAsync(ByVal wn_registro As Integer, ByVal tbExcluir As System.Data.DataTable)
        Me.frmTransferenciaAuto_ExcluirAsync(wn_registro, tbExcluir, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same start sequence as the other async starters: cache the delegate, then queue the request.
    ''' </summary>
    Public Overloads Sub frmTransferenciaAuto_ExcluirAsync(ByVal wn_registro As Integer, ByVal tbExcluir As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmTransferenciaAuto_ExcluirOperationCompleted Is Nothing) Then
            Me.frmTransferenciaAuto_ExcluirOperationCompleted = AddressOf Me.OnfrmTransferenciaAuto_ExcluirOperationCompleted
        End If
        ' The two values travel in the same order as in the blocking call.
        Me.InvokeAsync("frmTransferenciaAuto_Excluir", New Object() {wn_registro, tbExcluir}, Me.frmTransferenciaAuto_ExcluirOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Without subscribers, the outcome of this call, including any exception held in Error, is
    ''' never seen.
    ''' </summary>
    Private Sub OnfrmTransferenciaAuto_ExcluirOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmTransferenciaAuto_ExcluirCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmTransferenciaAuto_ExcluirCompleted(Me, New frmTransferenciaAuto_ExcluirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Five parameters, two of them tables (tbCabec and tbItem). The action and method name carry
    ''' the same spelling, and both must match the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmTransferecnaiAuto_Gerar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmTransferecnaiAuto_Gerar(ByVal wn_registro As Integer, ByVal wn_usuario As Integer, ByVal wn_tipotransferenciaauto As Integer, ByVal tbCabec As System.Data.DataTable, ByVal tbItem As System.Data.DataTable) As System.Data.DataTable
        ' Three integers, then the two tables. Swapping tbCabec and tbItem here still compiles
        ' because both are DataTable, but the server would receive each table under the other's
        ' element name.
        Dim results() As Object = Me.Invoke("frmTransferecnaiAuto_Gerar", New Object() {wn_registro, wn_usuario, wn_tipotransferenciaauto, tbCabec, tbItem})
        ' This method has no out parameters, so results holds one element, the returned table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState to the full overload.
    ''' </summary>
    Public Overloads Sub frmTransferecnaiAuto_GerarAsync(ByVal wn_registro As Integer, ByVal wn_usuario As Integer, ByVal wn_tipotransferenciaauto As Integer, ByVal tbCabec As System.Data.DataTable, ByVal tbItem As System.Data.DataTable)
        Me.frmTransferecnaiAuto_GerarAsync(wn_registro, wn_usuario, wn_tipotransferenciaauto, tbCabec, tbItem, Nothing)
    End Sub
    
    Public Overloads Sub frmTransferecnaiAuto_GerarAsync(ByVal wn_registro As Integer, ByVal wn_usuario As Integer, ByVal wn_tipotransferenciaauto As Integer, ByVal tbCabec As System.Data.DataTable, ByVal tbItem As System.Data.DataTable, ByVal userState As Object)
        ' Lazy cache of this operation's completion delegate.
        If (Me.frmTransferecnaiAuto_GerarOperationCompleted Is Nothing) Then
            Me.frmTransferecnaiAuto_GerarOperationCompleted = AddressOf Me.OnfrmTransferecnaiAuto_GerarOperationCompleted
        End If
        ' Mirrors the blocking call's array so both paths send the same request.
        Me.InvokeAsync("frmTransferecnaiAuto_Gerar", New Object() {wn_registro, wn_usuario, wn_tipotransferenciaauto, tbCabec, tbItem}, Me.frmTransferecnaiAuto_GerarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmTransferecnaiAuto_GerarCompleted only when someone has subscribed.
    ''' </summary>
    Private Sub OnfrmTransferecnaiAuto_GerarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmTransferecnaiAuto_GerarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmTransferecnaiAuto_GerarCompleted(Me, New frmTransferecnaiAuto_GerarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Three parameters: two integers and tbBloqueio.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmTransferencia_Bloqueio_Loja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmTransferencia_Bloqueio_Loja(ByVal wn_registro As Integer, ByVal wn_codlojaorigem As Integer, ByVal tbBloqueio As System.Data.DataTable) As System.Data.DataTable
        ' The integers are boxed into the object array and written as separate elements in this
        ' order, before the table.
        Dim results() As Object = Me.Invoke("frmTransferencia_Bloqueio_Loja", New Object() {wn_registro, wn_codlojaorigem, tbBloqueio})
        ' Returns whatever table the server sends, unchanged.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmTransferencia_Bloqueio_LojaAsync(ByVal wn_registro As Integer, ByVal wn_codlojaorigem As Integer, ByVal tbBloqueio As System.Data.DataTable)
        Me.frmTransferencia_Bloqueio_LojaAsync(wn_registro, wn_codlojaorigem, tbBloqueio, Nothing)
    End Sub
    
    ''' <summary>
    ''' The userState overload is the one that actually starts the request; the shorter one only
    ''' supplies Nothing.
    ''' </summary>
    Public Overloads Sub frmTransferencia_Bloqueio_LojaAsync(ByVal wn_registro As Integer, ByVal wn_codlojaorigem As Integer, ByVal tbBloqueio As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmTransferencia_Bloqueio_LojaOperationCompleted Is Nothing) Then
            Me.frmTransferencia_Bloqueio_LojaOperationCompleted = AddressOf Me.OnfrmTransferencia_Bloqueio_LojaOperationCompleted
        End If
        ' Returns immediately, and completion comes back through the cached delegate.
        Me.InvokeAsync("frmTransferencia_Bloqueio_Loja", New Object() {wn_registro, wn_codlojaorigem, tbBloqueio}, Me.frmTransferencia_Bloqueio_LojaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler for the frmTransferencia_Bloqueio_Loja completion; it does nothing when the event
    ''' has no subscriber.
    ''' </summary>
    Private Sub OnfrmTransferencia_Bloqueio_LojaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmTransferencia_Bloqueio_LojaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmTransferencia_Bloqueio_LojaCompleted(Me, New frmTransferencia_Bloqueio_LojaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Like frmTransfenciaEstoqueLojas_Salvar but without wn_tamanho and wn_lojasaida, five
    ''' parameters in all, under its own SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmTransfenciaEstoqueLojasMultiplo_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmTransfenciaEstoqueLojasMultiplo_Salvar(ByVal wn_registro As Integer, ByVal wn_modelo As Integer, ByVal wn_modelocor As Integer, ByVal wn_codusuario As Integer, ByVal tbEnvio As System.Data.DataTable) As System.Data.DataTable
        ' Four integers then tbEnvio, matched to the signature by position.
        Dim results() As Object = Me.Invoke("frmTransfenciaEstoqueLojasMultiplo_Salvar", New Object() {wn_registro, wn_modelo, wn_modelocor, wn_codusuario, tbEnvio})
        ' The result cast is the same as in the other functions; a table of any shape the server
        ' sends is returned.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Supplies Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmTransfenciaEstoqueLojasMultiplo_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_modelo As Integer, ByVal wn_modelocor As Integer, ByVal wn_codusuario As Integer, ByVal tbEnvio As System.Data.DataTable)
        Me.frmTransfenciaEstoqueLojasMultiplo_SalvarAsync(wn_registro, wn_modelo, wn_modelocor, wn_codusuario, tbEnvio, Nothing)
    End Sub
    
    Public Overloads Sub frmTransfenciaEstoqueLojasMultiplo_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_modelo As Integer, ByVal wn_modelocor As Integer, ByVal wn_codusuario As Integer, ByVal tbEnvio As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmTransfenciaEstoqueLojasMultiplo_SalvarOperationCompleted Is Nothing) Then
            Me.frmTransfenciaEstoqueLojasMultiplo_SalvarOperationCompleted = AddressOf Me.OnfrmTransfenciaEstoqueLojasMultiplo_SalvarOperationCompleted
        End If
        ' Same five values in the same order as the blocking call.
        Me.InvokeAsync("frmTransfenciaEstoqueLojasMultiplo_Salvar", New Object() {wn_registro, wn_modelo, wn_modelocor, wn_codusuario, tbEnvio}, Me.frmTransfenciaEstoqueLojasMultiplo_SalvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmTransfenciaEstoqueLojasMultiplo_SalvarCompleted when a handler is attached.
    ''' </summary>
    Private Sub OnfrmTransfenciaEstoqueLojasMultiplo_SalvarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmTransfenciaEstoqueLojasMultiplo_SalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmTransfenciaEstoqueLojasMultiplo_SalvarCompleted(Me, New frmTransfenciaEstoqueLojasMultiplo_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two parameters: the leading integer and tbCodigos.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmTransferenciaQuantidadeTransferida", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmTransferenciaQuantidadeTransferida(ByVal wn_registro As Integer, ByVal tbCodigos As System.Data.DataTable) As System.Data.DataTable
        ' The two values are sent in signature order; the reply's table is the first result.
        Dim results() As Object = Me.Invoke("frmTransferenciaQuantidadeTransferida", New Object() {wn_registro, tbCodigos})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmTransferenciaQuantidadeTransferidaAsync(ByVal wn_registro As Integer, ByVal tbCodigos As System.Data.DataTable)
        Me.frmTransferenciaQuantidadeTransferidaAsync(wn_registro, tbCodigos, Nothing)
    End Sub
    
    Public Overloads Sub frmTransferenciaQuantidadeTransferidaAsync(ByVal wn_registro As Integer, ByVal tbCodigos As System.Data.DataTable, ByVal userState As Object)
        ' Creates this operation's completion delegate only on the first asynchronous call.
        If (Me.frmTransferenciaQuantidadeTransferidaOperationCompleted Is Nothing) Then
            Me.frmTransferenciaQuantidadeTransferidaOperationCompleted = AddressOf Me.OnfrmTransferenciaQuantidadeTransferidaOperationCompleted
        End If
        ' The array matches the blocking call exactly.
        Me.InvokeAsync("frmTransferenciaQuantidadeTransferida", New Object() {wn_registro, tbCodigos}, Me.frmTransferenciaQuantidadeTransferidaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Drops the result when nobody listens to frmTransferenciaQuantidadeTransferidaCompleted.
    ''' </summary>
    Private Sub OnfrmTransferenciaQuantidadeTransferidaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmTransferenciaQuantidadeTransferidaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmTransferenciaQuantidadeTransferidaCompleted(Me, New frmTransferenciaQuantidadeTransferidaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Four parameters: three integers, wn_mes and wn_ano among them, then tbMetas.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMetasLojas_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMetasLojas_Salvar(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbMetas As System.Data.DataTable) As System.Data.DataTable
        ' Values are sent as given. No range check on wn_mes or wn_ano happens on this side, so
        ' any validation is the server's.
        Dim results() As Object = Me.Invoke("frmMetasLojas_Salvar", New Object() {wn_registro, wn_mes, wn_ano, tbMetas})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Supplies Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmMetasLojas_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbMetas As System.Data.DataTable)
        Me.frmMetasLojas_SalvarAsync(wn_registro, wn_mes, wn_ano, tbMetas, Nothing)
    End Sub
    
    Public Overloads Sub frmMetasLojas_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbMetas As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmMetasLojas_SalvarOperationCompleted Is Nothing) Then
            Me.frmMetasLojas_SalvarOperationCompleted = AddressOf Me.OnfrmMetasLojas_SalvarOperationCompleted
        End If
        ' Same four values in the same order as the blocking call.
        Me.InvokeAsync("frmMetasLojas_Salvar", New Object() {wn_registro, wn_mes, wn_ano, tbMetas}, Me.frmMetasLojas_SalvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmMetasLojas_SalvarCompleted only when subscribed.
    ''' </summary>
    Private Sub OnfrmMetasLojas_SalvarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmMetasLojas_SalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmMetasLojas_SalvarCompleted(Me, New frmMetasLojas_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The widest call here: nine parameters mixing integers, two strings, a Boolean and tbLojas.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmVendaMovimentoManutencao_I", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmVendaMovimentoManutencao_I(ByVal wn_registro As Integer, ByVal wc_descricao As String, ByVal wn_codtipo As Integer, ByVal wc_ID As String, ByVal tbLojas As System.Data.DataTable, ByVal wl_configurar As Boolean, ByVal wn_codsubgrupo As Integer, ByVal wn_codlocal As Integer, ByVal wn_codformapagto As Integer) As System.Data.DataTable
        ' Order matters most here because neighbours share types. wc_descricao and wc_ID are both
        ' strings, and wn_codsubgrupo, wn_codlocal and wn_codformapagto are all integers. Moving
        ' wn_codlocal before wn_codsubgrupo still compiles, but it sends wn_codlocal's value
        ' inside the wn_codsubgrupo element.
        Dim results() As Object = Me.Invoke("frmVendaMovimentoManutencao_I", New Object() {wn_registro, wc_descricao, wn_codtipo, wc_ID, tbLojas, wl_configurar, wn_codsubgrupo, wn_codlocal, wn_codformapagto})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards all nine values plus Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmVendaMovimentoManutencao_IAsync(ByVal wn_registro As Integer, ByVal wc_descricao As String, ByVal wn_codtipo As Integer, ByVal wc_ID As String, ByVal tbLojas As System.Data.DataTable, ByVal wl_configurar As Boolean, ByVal wn_codsubgrupo As Integer, ByVal wn_codlocal As Integer, ByVal wn_codformapagto As Integer)
        Me.frmVendaMovimentoManutencao_IAsync(wn_registro, wc_descricao, wn_codtipo, wc_ID, tbLojas, wl_configurar, wn_codsubgrupo, wn_codlocal, wn_codformapagto, Nothing)
    End Sub
    
    Public Overloads Sub frmVendaMovimentoManutencao_IAsync(ByVal wn_registro As Integer, ByVal wc_descricao As String, ByVal wn_codtipo As Integer, ByVal wc_ID As String, ByVal tbLojas As System.Data.DataTable, ByVal wl_configurar As Boolean, ByVal wn_codsubgrupo As Integer, ByVal wn_codlocal As Integer, ByVal wn_codformapagto As Integer, ByVal userState As Object)
        If (Me.frmVendaMovimentoManutencao_IOperationCompleted Is Nothing) Then
            Me.frmVendaMovimentoManutencao_IOperationCompleted = AddressOf Me.OnfrmVendaMovimentoManutencao_IOperationCompleted
        End If
        ' Must list the same nine values, in the same order, as the blocking call.
        Me.InvokeAsync("frmVendaMovimentoManutencao_I", New Object() {wn_registro, wc_descricao, wn_codtipo, wc_ID, tbLojas, wl_configurar, wn_codsubgrupo, wn_codlocal, wn_codformapagto}, Me.frmVendaMovimentoManutencao_IOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmVendaMovimentoManutencao_ICompleted when subscribed.
    ''' </summary>
    Private Sub OnfrmVendaMovimentoManutencao_IOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmVendaMovimentoManutencao_ICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmVendaMovimentoManutencao_ICompleted(Me, New frmVendaMovimentoManutencao_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The same list as the _I call plus wn_codigo as the second parameter, ten in all.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmVendaMovimentoManutencao_U", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmVendaMovimentoManutencao_U(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codtipo As Integer, ByVal wc_ID As String, ByVal tbLojas As System.Data.DataTable, ByVal wl_configurar As Boolean, ByVal wn_codsubgrupo As Integer, ByVal wn_codlocal As Integer, ByVal wn_codformapagto As Integer) As System.Data.DataTable
        ' wn_codigo sits right after wn_registro, so every later value is one position further
        ' along than in the _I array.
        Dim results() As Object = Me.Invoke("frmVendaMovimentoManutencao_U", New Object() {wn_registro, wn_codigo, wc_descricao, wn_codtipo, wc_ID, tbLojas, wl_configurar, wn_codsubgrupo, wn_codlocal, wn_codformapagto})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards the ten values plus Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmVendaMovimentoManutencao_UAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codtipo As Integer, ByVal wc_ID As String, ByVal tbLojas As System.Data.DataTable, ByVal wl_configurar As Boolean, ByVal wn_codsubgrupo As Integer, ByVal wn_codlocal As Integer, ByVal wn_codformapagto As Integer)
        Me.frmVendaMovimentoManutencao_UAsync(wn_registro, wn_codigo, wc_descricao, wn_codtipo, wc_ID, tbLojas, wl_configurar, wn_codsubgrupo, wn_codlocal, wn_codformapagto, Nothing)
    End Sub
    
    Public Overloads Sub frmVendaMovimentoManutencao_UAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codtipo As Integer, ByVal wc_ID As String, ByVal tbLojas As System.Data.DataTable, ByVal wl_configurar As Boolean, ByVal wn_codsubgrupo As Integer, ByVal wn_codlocal As Integer, ByVal wn_codformapagto As Integer, ByVal userState As Object)
        If (Me.frmVendaMovimentoManutencao_UOperationCompleted Is Nothing) Then
            Me.frmVendaMovimentoManutencao_UOperationCompleted = AddressOf Me.OnfrmVendaMovimentoManutencao_UOperationCompleted
        End If
        ' Keeps the ten-value order of the blocking call.
        Me.InvokeAsync("frmVendaMovimentoManutencao_U", New Object() {wn_registro, wn_codigo, wc_descricao, wn_codtipo, wc_ID, tbLojas, wl_configurar, wn_codsubgrupo, wn_codlocal, wn_codformapagto}, Me.frmVendaMovimentoManutencao_UOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmVendaMovimentoManutencao_UCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnfrmVendaMovimentoManutencao_UOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmVendaMovimentoManutencao_UCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmVendaMovimentoManutencao_UCompleted(Me, New frmVendaMovimentoManutencao_UCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Four parameters, including wl_ativo, which is written as an XML Boolean element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmVendaMovimentoStatus_U", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmVendaMovimentoStatus_U(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' Sent in signature order: two integers, the Boolean, then tbLojas.
        Dim results() As Object = Me.Invoke("frmVendaMovimentoStatus_U", New Object() {wn_registro, wn_codigo, wl_ativo, tbLojas})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Supplies Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmVendaMovimentoStatus_UAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean, ByVal tbLojas As System.Data.DataTable)
        Me.frmVendaMovimentoStatus_UAsync(wn_registro, wn_codigo, wl_ativo, tbLojas, Nothing)
    End Sub
    
    Public Overloads Sub frmVendaMovimentoStatus_UAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmVendaMovimentoStatus_UOperationCompleted Is Nothing) Then
            Me.frmVendaMovimentoStatus_UOperationCompleted = AddressOf Me.OnfrmVendaMovimentoStatus_UOperationCompleted
        End If
        ' Same array as the blocking call.
        Me.InvokeAsync("frmVendaMovimentoStatus_U", New Object() {wn_registro, wn_codigo, wl_ativo, tbLojas}, Me.frmVendaMovimentoStatus_UOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Without subscribers the outcome of this call is discarded.
    ''' </summary>
    Private Sub OnfrmVendaMovimentoStatus_UOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmVendaMovimentoStatus_UCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmVendaMovimentoStatus_UCompleted(Me, New frmVendaMovimentoStatus_UCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same parameter list as frmVendaMovimentoStatus_U but a different SOAPAction and method name,
    ''' so the two calls differ only in which server operation receives the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmVendaPagtoStatus_U", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmVendaPagtoStatus_U(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' Blocks until the response arrives, with the four values in signature order.
        Dim results() As Object = Me.Invoke("frmVendaPagtoStatus_U", New Object() {wn_registro, wn_codigo, wl_ativo, tbLojas})
        ' Index zero holds the returned table; a fault surfaces as an exception from Invoke
        ' instead.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
End Class
