' Client-side calls to a SOAP web service's order operations, each offered as a blocking method
' and as an event-based asynchronous method. The blocking method passes the operation name and an
' ordered argument array to the base class Invoke. Invoke sends them as a wrapped, literal SOAP
' request in the tempuri.org namespace and returns the reply, whose first element is cast to a
' DataTable or DataSet. Each asynchronous form funnels into an overload that caches one completion
' delegate per operation and calls InvokeAsync. When the reply arrives, a private handler wraps
' the outcome in an operation-specific event args object and raises the matching Completed event.
' The handler checks for subscribers only when the reply is handled, so a reply that finds no
' handler attached is discarded.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_EstoqueParaPedidoPendente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_EstoqueParaPedidoPendente(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable) As System.Data.DataTable
        ' Invoke looks the operation up by this string, so it must match the name of the method
        ' that carries the SoapDocumentMethod attribute. The array must follow the declared
        ' parameter order, because each element is serialized by position under the matching
        ' parameter's name. tbProdutos travels as a serialized DataTable, and a DataTable with no
        ' TableName cannot be serialized.
        Dim results() As Object = Me.Invoke("frmMP_EstoqueParaPedidoPendente", New Object() {wn_registro, tbProdutos})
        ' results(0) holds the deserialized return value. A SOAP fault is raised as an exception
        ' from Invoke instead, so execution only reaches this cast after a normal reply.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_EstoqueParaPedidoPendenteAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable)
        ' Passing Nothing as userState leaves this call with no token of its own. The Completed
        ' handler cannot tell it apart from other calls to the same operation, and CancelAsync
        ' cannot single it out.
        Me.frmMP_EstoqueParaPedidoPendenteAsync(wn_registro, tbProdutos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_EstoqueParaPedidoPendenteAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal userState As Object)
        ' The delegate is built on the first asynchronous call and kept in the field for the
        ' proxy's lifetime, so later calls reuse it instead of allocating a new one.
        If (Me.frmMP_EstoqueParaPedidoPendenteOperationCompleted Is Nothing) Then
            Me.frmMP_EstoqueParaPedidoPendenteOperationCompleted = AddressOf Me.OnfrmMP_EstoqueParaPedidoPendenteOperationCompleted
        End If
        ' InvokeAsync returns at once. The reply comes back later through the cached delegate, on
        ' the synchronization context that was current when the call started, with userState
        ' handed back unchanged.
        Me.InvokeAsync("frmMP_EstoqueParaPedidoPendente", New Object() {wn_registro, tbProdutos}, Me.frmMP_EstoqueParaPedidoPendenteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the base class callback to the public event, turning the generic completion
    ''' arguments into the type this operation's subscribers expect.
    ''' </summary>
    Private Sub OnfrmMP_EstoqueParaPedidoPendenteOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the outcome is dropped here, including any error the call produced.
        If (Not (Me.frmMP_EstoqueParaPedidoPendenteCompletedEvent) Is Nothing) Then
            ' arg is the InvokeCompletedEventArgs that the base class built for this call, so the
            ' cast recovers its results, error, cancellation flag and state.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is forwarded together with Error and Cancelled. When Error
            ' is set there is no return value to read, so subscribers should check it before using
            ' the result.
            RaiseEvent frmMP_EstoqueParaPedidoPendenteCompleted(Me, New frmMP_EstoqueParaPedidoPendenteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_PedidoMudaStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_PedidoMudaStatus(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_codstatusde As Integer, ByVal wn_codstatuspara As Integer, ByVal wn_codusuario As Integer, ByVal wn_codloja As Integer, ByVal wc_obs As String, ByVal wn_codlojadestino As Integer, ByVal wn_codlojaacao As Integer) As System.Data.DataTable
        ' The nine values go out in exactly this order. For example, a call with (1, 500, 2, 3, 7,
        ' 4, "x", 9, 4) sends wn_registro 1, wn_codpedido 500, wn_codstatusde 2, wn_codstatuspara
        ' 3 and so on, each under its parameter name. Renaming a parameter therefore changes the
        ' XML element the service receives.
        Dim results() As Object = Me.Invoke("frmMP_PedidoMudaStatus", New Object() {wn_registro, wn_codpedido, wn_codstatusde, wn_codstatuspara, wn_codusuario, wn_codloja, wc_obs, wn_codlojadestino, wn_codlojaacao})
        ' If the reply's first element is not a DataTable, this cast throws InvalidCastException.
        ' A missing return value passes through as Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_PedidoMudaStatusAsync(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_codstatusde As Integer, ByVal wn_codstatuspara As Integer, ByVal wn_codusuario As Integer, ByVal wn_codloja As Integer, ByVal wc_obs As String, ByVal wn_codlojadestino As Integer, ByVal wn_codlojaacao As Integer)
        ' Forwards all nine arguments unchanged and supplies Nothing as userState, giving up
        ' per-call identification in the Completed event.
        Me.frmMP_PedidoMudaStatusAsync(wn_registro, wn_codpedido, wn_codstatusde, wn_codstatuspara, wn_codusuario, wn_codloja, wc_obs, wn_codlojadestino, wn_codlojaacao, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_PedidoMudaStatusAsync(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_codstatusde As Integer, ByVal wn_codstatuspara As Integer, ByVal wn_codusuario As Integer, ByVal wn_codloja As Integer, ByVal wc_obs As String, ByVal wn_codlojadestino As Integer, ByVal wn_codlojaacao As Integer, ByVal userState As Object)
        ' Same lazy caching as the other operations. Only the first asynchronous call to this
        ' operation fills the field.
        If (Me.frmMP_PedidoMudaStatusOperationCompleted Is Nothing) Then
            Me.frmMP_PedidoMudaStatusOperationCompleted = AddressOf Me.OnfrmMP_PedidoMudaStatusOperationCompleted
        End If
        ' Uses the same argument array as the blocking call, so both paths send an identical
        ' request body. Any change to one array must be copied to the other.
        Me.InvokeAsync("frmMP_PedidoMudaStatus", New Object() {wn_registro, wn_codpedido, wn_codstatusde, wn_codstatuspara, wn_codusuario, wn_codloja, wc_obs, wn_codlojadestino, wn_codlojaacao}, Me.frmMP_PedidoMudaStatusOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per completed asynchronous call to this operation, whether it succeeded, failed or
    ''' was cancelled.
    ''' </summary>
    Private Sub OnfrmMP_PedidoMudaStatusOperationCompleted(ByVal arg As Object)
        ' The event field is checked rather than raising blindly, so the cast and the event args
        ' allocation are skipped when nobody listens.
        If (Not (Me.frmMP_PedidoMudaStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' userState from the originating call is passed back here, which lets a caller with
            ' several calls in flight match each reply to its request.
            RaiseEvent frmMP_PedidoMudaStatusCompleted(Me, New frmMP_PedidoMudaStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Carrega_Pedidos_Loja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Carrega_Pedidos_Loja(ByVal wn_registro As Integer, ByVal wn_codloja As Integer) As System.Data.DataSet
        ' This operation returns a whole DataSet rather than a single table, so the reply can
        ' carry several tables. The cast expects the DataSet itself as results(0).
        Dim results() As Object = Me.Invoke("frmMP_Carrega_Pedidos_Loja", New Object() {wn_registro, wn_codloja})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_Carrega_Pedidos_LojaAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer)
        ' Both arguments are passed straight through, with Nothing as the state token.
        Me.frmMP_Carrega_Pedidos_LojaAsync(wn_registro, wn_codloja, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_Carrega_Pedidos_LojaAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal userState As Object)
        ' The delegate field belongs to this operation alone, so completions of other operations
        ' never reach this handler.
        If (Me.frmMP_Carrega_Pedidos_LojaOperationCompleted Is Nothing) Then
            Me.frmMP_Carrega_Pedidos_LojaOperationCompleted = AddressOf Me.OnfrmMP_Carrega_Pedidos_LojaOperationCompleted
        End If
        ' The two integers are sent in the same order as in the blocking call: wn_registro first,
        ' then wn_codloja.
        Me.InvokeAsync("frmMP_Carrega_Pedidos_Loja", New Object() {wn_registro, wn_codloja}, Me.frmMP_Carrega_Pedidos_LojaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Same repackaging as the other handlers, but the event args type for this operation carries a
    ''' DataSet result.
    ''' </summary>
    Private Sub OnfrmMP_Carrega_Pedidos_LojaOperationCompleted(ByVal arg As Object)
        ' A reply that arrives with no handler attached is lost, so attach the handler before
        ' starting the call.
        If (Not (Me.frmMP_Carrega_Pedidos_LojaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised on the context captured at call time, so handlers in a forms
            ' application can update controls directly.
            RaiseEvent frmMP_Carrega_Pedidos_LojaCompleted(Me, New frmMP_Carrega_Pedidos_LojaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Carrega_Pedidos_Loja_Enviados_Hoje", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Carrega_Pedidos_Loja_Enviados_Hoje(ByVal wn_registro As Integer, ByVal wn_codloja As Integer) As System.Data.DataSet
        ' Takes the same two integers as frmMP_Carrega_Pedidos_Loja but names a different
        ' operation. The name string alone decides which service operation runs, so the two must
        ' not be confused when copying code.
        Dim results() As Object = Me.Invoke("frmMP_Carrega_Pedidos_Loja_Enviados_Hoje", New Object() {wn_registro, wn_codloja})
        ' The reply is cast to a DataSet. If the server returns another type, the cast throws
        ' InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_Carrega_Pedidos_Loja_Enviados_HojeAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer)
        ' Passes Nothing as the state token, so concurrent calls to this operation cannot be told
        ' apart in the handler.
        Me.frmMP_Carrega_Pedidos_Loja_Enviados_HojeAsync(wn_registro, wn_codloja, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_Carrega_Pedidos_Loja_Enviados_HojeAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal userState As Object)
        ' The field check runs on every asynchronous call, but only the first call assigns the
        ' delegate.
        If (Me.frmMP_Carrega_Pedidos_Loja_Enviados_HojeOperationCompleted Is Nothing) Then
            Me.frmMP_Carrega_Pedidos_Loja_Enviados_HojeOperationCompleted = AddressOf Me.OnfrmMP_Carrega_Pedidos_Loja_Enviados_HojeOperationCompleted
        End If
        ' The operation name and argument order here must stay identical to the blocking method's.
        Me.InvokeAsync("frmMP_Carrega_Pedidos_Loja_Enviados_Hoje", New Object() {wn_registro, wn_codloja}, Me.frmMP_Carrega_Pedidos_Loja_Enviados_HojeOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMP_Carrega_Pedidos_Loja_Enviados_HojeOperationCompleted(ByVal arg As Object)
        ' Checks for subscribers at completion time, not when the call starts.
        If (Not (Me.frmMP_Carrega_Pedidos_Loja_Enviados_HojeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The results, error, cancellation flag and user state are copied into this
            ' operation's own event args type.
            RaiseEvent frmMP_Carrega_Pedidos_Loja_Enviados_HojeCompleted(Me, New frmMP_Carrega_Pedidos_Loja_Enviados_HojeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_AceitarGerarTransferencia", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_AceitarGerarTransferencia(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_codstatusde As Integer, ByVal wn_codstatuspara As Integer, ByVal wn_codusuario As Integer, ByVal wc_obs As String, ByVal tbCabec As System.Data.DataTable, ByVal tbItem As System.Data.DataTable) As System.Data.DataTable
        ' Six scalar values are followed by tbCabec and then tbItem, each serialized as a separate
        ' DataTable element. Swapping the two tables in this array would send each under the
        ' other's parameter name.
        Dim results() As Object = Me.Invoke("frmMP_AceitarGerarTransferencia", New Object() {wn_registro, wn_codpedido, wn_codstatusde, wn_codstatuspara, wn_codusuario, wc_obs, tbCabec, tbItem})
        ' Only the first reply element is read. For example, a reply carrying one DataTable yields
        ' that table, and an empty return yields Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_AceitarGerarTransferenciaAsync(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_codstatusde As Integer, ByVal wn_codstatuspara As Integer, ByVal wn_codusuario As Integer, ByVal wc_obs As String, ByVal tbCabec As System.Data.DataTable, ByVal tbItem As System.Data.DataTable)
        ' Forwards all eight arguments, including both tables, with Nothing as the state token.
        Me.frmMP_AceitarGerarTransferenciaAsync(wn_registro, wn_codpedido, wn_codstatusde, wn_codstatuspara, wn_codusuario, wc_obs, tbCabec, tbItem, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_AceitarGerarTransferenciaAsync(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_codstatusde As Integer, ByVal wn_codstatuspara As Integer, ByVal wn_codusuario As Integer, ByVal wc_obs As String, ByVal tbCabec As System.Data.DataTable, ByVal tbItem As System.Data.DataTable, ByVal userState As Object)
        ' The delegate is created once per proxy instance. A new proxy instance starts with an
        ' empty field and builds its own.
        If (Me.frmMP_AceitarGerarTransferenciaOperationCompleted Is Nothing) Then
            Me.frmMP_AceitarGerarTransferenciaOperationCompleted = AddressOf Me.OnfrmMP_AceitarGerarTransferenciaOperationCompleted
        End If
        ' Both DataTables are serialized when the request is written, not when this line runs.
        ' Changing their rows before the send completes can affect what is transmitted.
        Me.InvokeAsync("frmMP_AceitarGerarTransferencia", New Object() {wn_registro, wn_codpedido, wn_codstatusde, wn_codstatuspara, wn_codusuario, wc_obs, tbCabec, tbItem}, Me.frmMP_AceitarGerarTransferenciaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMP_AceitarGerarTransferenciaOperationCompleted(ByVal arg As Object)
        ' No subscriber means any failure of this call goes unreported.
        If (Not (Me.frmMP_AceitarGerarTransferenciaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors reach subscribers through the Error property, not through an exception,
            ' because the asynchronous path never throws at the caller.
            RaiseEvent frmMP_AceitarGerarTransferenciaCompleted(Me, New frmMP_AceitarGerarTransferenciaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_ApagarTransferenciaVinculada", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_ApagarTransferenciaVinculada(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer) As System.Data.DataTable
        ' Sends two integers in the order wn_registro, wn_codpedido and returns a DataTable built
        ' from the server's reply.
        Dim results() As Object = Me.Invoke("frmMP_ApagarTransferenciaVinculada", New Object() {wn_registro, wn_codpedido})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_ApagarTransferenciaVinculadaAsync(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer)
        ' Passes the two arguments through unchanged, with no state token.
        Me.frmMP_ApagarTransferenciaVinculadaAsync(wn_registro, wn_codpedido, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_ApagarTransferenciaVinculadaAsync(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal userState As Object)
        ' Lazy caching of this operation's completion delegate, identical in shape to the other
        ' operations.
        If (Me.frmMP_ApagarTransferenciaVinculadaOperationCompleted Is Nothing) Then
            Me.frmMP_ApagarTransferenciaVinculadaOperationCompleted = AddressOf Me.OnfrmMP_ApagarTransferenciaVinculadaOperationCompleted
        End If
        ' The request body matches the blocking call's, so both paths reach the same service
        ' operation with the same element names.
        Me.InvokeAsync("frmMP_ApagarTransferenciaVinculada", New Object() {wn_registro, wn_codpedido}, Me.frmMP_ApagarTransferenciaVinculadaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMP_ApagarTransferenciaVinculadaOperationCompleted(ByVal arg As Object)
        ' The outcome is discarded when no handler is attached at completion time.
        If (Not (Me.frmMP_ApagarTransferenciaVinculadaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array is passed whole, and the event args type reads the return value
            ' from it.
            RaiseEvent frmMP_ApagarTransferenciaVinculadaCompleted(Me, New frmMP_ApagarTransferenciaVinculadaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_RecebimentoTransferenciaVirtual", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_RecebimentoTransferenciaVirtual(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_usuario As Integer, ByVal wn_motorista As Integer, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal wn_LojaMovEstoque As Integer, ByVal wn_codpedidomp As Integer) As System.Data.DataTable
        ' Eight integers are sent positionally. For example, (1, 10, 5, 3, 2, 4, 2, 99) sends
        ' wn_lojaorigem 2, wn_lojadestino 4 and wn_LojaMovEstoque 2. Swapping adjacent arguments
        ' at the call site goes unnoticed by the compiler, because every parameter is an Integer.
        Dim results() As Object = Me.Invoke("frmMP_RecebimentoTransferenciaVirtual", New Object() {wn_registro, wn_codigo, wn_usuario, wn_motorista, wn_lojaorigem, wn_lojadestino, wn_LojaMovEstoque, wn_codpedidomp})
        ' The DataTable reply is returned as-is. The proxy does no checking of its contents.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_RecebimentoTransferenciaVirtualAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_usuario As Integer, ByVal wn_motorista As Integer, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal wn_LojaMovEstoque As Integer, ByVal wn_codpedidomp As Integer)
        ' Forwards all eight integers with Nothing as userState.
        Me.frmMP_RecebimentoTransferenciaVirtualAsync(wn_registro, wn_codigo, wn_usuario, wn_motorista, wn_lojaorigem, wn_lojadestino, wn_LojaMovEstoque, wn_codpedidomp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_RecebimentoTransferenciaVirtualAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_usuario As Integer, ByVal wn_motorista As Integer, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal wn_LojaMovEstoque As Integer, ByVal wn_codpedidomp As Integer, ByVal userState As Object)
        ' Only the first asynchronous call fills the delegate field. Later calls reuse it.
        If (Me.frmMP_RecebimentoTransferenciaVirtualOperationCompleted Is Nothing) Then
            Me.frmMP_RecebimentoTransferenciaVirtualOperationCompleted = AddressOf Me.OnfrmMP_RecebimentoTransferenciaVirtualOperationCompleted
        End If
        ' Uses the same eight-element array as the blocking call. Its order must stay in step with
        ' the parameter list.
        Me.InvokeAsync("frmMP_RecebimentoTransferenciaVirtual", New Object() {wn_registro, wn_codigo, wn_usuario, wn_motorista, wn_lojaorigem, wn_lojadestino, wn_LojaMovEstoque, wn_codpedidomp}, Me.frmMP_RecebimentoTransferenciaVirtualOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMP_RecebimentoTransferenciaVirtualOperationCompleted(ByVal arg As Object)
        ' The subscriber check happens when the reply is handled.
        If (Not (Me.frmMP_RecebimentoTransferenciaVirtualCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded so subscribers can tell a failure or cancellation
            ' from a normal result.
            RaiseEvent frmMP_RecebimentoTransferenciaVirtualCompleted(Me, New frmMP_RecebimentoTransferenciaVirtualCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_CarregarEmissaoNFE", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_CarregarEmissaoNFE(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wc_conexao As String) As System.Data.DataSet
        ' wc_conexao is sent as ordinary element text inside the SOAP body, with only XML escaping
        ' applied by the serializer.
        Dim results() As Object = Me.Invoke("frmMP_CarregarEmissaoNFE", New Object() {wn_registro, wn_codpedido, wc_conexao})
        ' Expects a DataSet as the first reply element. A Nothing reply passes through unchanged.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_CarregarEmissaoNFEAsync(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wc_conexao As String)
        ' Forwards the two integers and the string with no state token.
        Me.frmMP_CarregarEmissaoNFEAsync(wn_registro, wn_codpedido, wc_conexao, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_CarregarEmissaoNFEAsync(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wc_conexao As String, ByVal userState As Object)
        ' The completion delegate for this operation is created on first use and then kept.
        If (Me.frmMP_CarregarEmissaoNFEOperationCompleted Is Nothing) Then
            Me.frmMP_CarregarEmissaoNFEOperationCompleted = AddressOf Me.OnfrmMP_CarregarEmissaoNFEOperationCompleted
        End If
        ' The string argument travels in the same position as in the blocking call, after the two
        ' integers.
        Me.InvokeAsync("frmMP_CarregarEmissaoNFE", New Object() {wn_registro, wn_codpedido, wc_conexao}, Me.frmMP_CarregarEmissaoNFEOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMP_CarregarEmissaoNFEOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the reply and any error are dropped.
        If (Not (Me.frmMP_CarregarEmissaoNFECompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the results, error, cancellation flag and user state from this
            ' specific call.
            RaiseEvent frmMP_CarregarEmissaoNFECompleted(Me, New frmMP_CarregarEmissaoNFECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_NotaSalvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_NotaSalvar(ByVal wn_registro As Integer, ByVal wn_codpedidomp As Integer, ByVal wn_codlojasaidaestoque As Integer, ByVal wc_tipofatura As String, ByVal dsNota As System.Data.DataSet, ByVal dsVenda As System.Data.DataSet) As System.Data.DataTable
        ' The two DataSets are serialized after the four scalars, dsNota first, then dsVenda. Each
        ' carries its tables, so the request size grows with the rows they hold.
        Dim results() As Object = Me.Invoke("frmMP_NotaSalvar", New Object() {wn_registro, wn_codpedidomp, wn_codlojasaidaestoque, wc_tipofatura, dsNota, dsVenda})
        ' The reply is a single DataTable, even though two DataSets were sent.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_NotaSalvarAsync(ByVal wn_registro As Integer, ByVal wn_codpedidomp As Integer, ByVal wn_codlojasaidaestoque As Integer, ByVal wc_tipofatura As String, ByVal dsNota As System.Data.DataSet, ByVal dsVenda As System.Data.DataSet)
        ' Forwards all six arguments with Nothing as userState.
        Me.frmMP_NotaSalvarAsync(wn_registro, wn_codpedidomp, wn_codlojasaidaestoque, wc_tipofatura, dsNota, dsVenda, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_NotaSalvarAsync(ByVal wn_registro As Integer, ByVal wn_codpedidomp As Integer, ByVal wn_codlojasaidaestoque As Integer, ByVal wc_tipofatura As String, ByVal dsNota As System.Data.DataSet, ByVal dsVenda As System.Data.DataSet, ByVal userState As Object)
        ' Same lazy creation of the completion delegate as the other operations.
        If (Me.frmMP_NotaSalvarOperationCompleted Is Nothing) Then
            Me.frmMP_NotaSalvarOperationCompleted = AddressOf Me.OnfrmMP_NotaSalvarOperationCompleted
        End If
        ' The two DataSets are read for serialization while the request is being written, so they
        ' should not be modified until the call completes.
        Me.InvokeAsync("frmMP_NotaSalvar", New Object() {wn_registro, wn_codpedidomp, wn_codlojasaidaestoque, wc_tipofatura, dsNota, dsVenda}, Me.frmMP_NotaSalvarOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMP_NotaSalvarOperationCompleted(ByVal arg As Object)
        ' A completion with no subscriber is discarded.
        If (Not (Me.frmMP_NotaSalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in this operation's event args and raises its Completed event.
            RaiseEvent frmMP_NotaSalvarCompleted(Me, New frmMP_NotaSalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_CorrigirProdutoPedido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_CorrigirProdutoPedido(ByVal wn_registro As Integer, ByVal wn_vlsubtotal As Single, ByVal wn_vltotal As Single, ByVal wn_codpedido As Integer, ByVal tbItem As System.Data.DataTable) As System.Data.DataTable
        ' wn_vlsubtotal and wn_vltotal are Single values, sent as xs:float. Single holds only
        ' about seven significant digits, so a value of 1234567.89 is already held as 1234567.875
        ' before it is sent.
        Dim results() As Object = Me.Invoke("frmMP_CorrigirProdutoPedido", New Object() {wn_registro, wn_vlsubtotal, wn_vltotal, wn_codpedido, tbItem})
        ' Returns the first reply element cast to a DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_CorrigirProdutoPedidoAsync(ByVal wn_registro As Integer, ByVal wn_vlsubtotal As Single, ByVal wn_vltotal As Single, ByVal wn_codpedido As Integer, ByVal tbItem As System.Data.DataTable)
        ' Forwards both Single values and the item table with no state token.
        Me.frmMP_CorrigirProdutoPedidoAsync(wn_registro, wn_vlsubtotal, wn_vltotal, wn_codpedido, tbItem, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_CorrigirProdutoPedidoAsync(ByVal wn_registro As Integer, ByVal wn_vlsubtotal As Single, ByVal wn_vltotal As Single, ByVal wn_codpedido As Integer, ByVal tbItem As System.Data.DataTable, ByVal userState As Object)
        ' The delegate field is filled once and reused by later asynchronous calls to this
        ' operation.
        If (Me.frmMP_CorrigirProdutoPedidoOperationCompleted Is Nothing) Then
            Me.frmMP_CorrigirProdutoPedidoOperationCompleted = AddressOf Me.OnfrmMP_CorrigirProdutoPedidoOperationCompleted
        End If
        ' The argument order must match the blocking call: wn_registro, the two Single values,
        ' wn_codpedido, then tbItem.
        Me.InvokeAsync("frmMP_CorrigirProdutoPedido", New Object() {wn_registro, wn_vlsubtotal, wn_vltotal, wn_codpedido, tbItem}, Me.frmMP_CorrigirProdutoPedidoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMP_CorrigirProdutoPedidoOperationCompleted(ByVal arg As Object)
        ' Checks for subscribers only at completion.
        If (Not (Me.frmMP_CorrigirProdutoPedidoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors surface through the event args, not as exceptions on the calling thread.
            RaiseEvent frmMP_CorrigirProdutoPedidoCompleted(Me, New frmMP_CorrigirProdutoPedidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_CarregarDevolucao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_CarregarDevolucao(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer) As System.Data.DataSet
        ' Two integers in, a DataSet out. The request carries only wn_registro and wn_codpedido.
        Dim results() As Object = Me.Invoke("frmMP_CarregarDevolucao", New Object() {wn_registro, wn_codpedido})
        ' The cast expects a DataSet. Another reply type makes CType throw InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_CarregarDevolucaoAsync(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer)
        ' Passes Nothing as userState, so cancelling or matching this specific call later is not
        ' possible.
        Me.frmMP_CarregarDevolucaoAsync(wn_registro, wn_codpedido, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_CarregarDevolucaoAsync(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal userState As Object)
        ' Lazy, one-time creation of this operation's completion delegate.
        If (Me.frmMP_CarregarDevolucaoOperationCompleted Is Nothing) Then
            Me.frmMP_CarregarDevolucaoOperationCompleted = AddressOf Me.OnfrmMP_CarregarDevolucaoOperationCompleted
        End If
        ' The two integers go out in the same order as in the blocking method.
        Me.InvokeAsync("frmMP_CarregarDevolucao", New Object() {wn_registro, wn_codpedido}, Me.frmMP_CarregarDevolucaoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMP_CarregarDevolucaoOperationCompleted(ByVal arg As Object)
        ' Any result that arrives with no handler attached is lost.
        If (Not (Me.frmMP_CarregarDevolucaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Repackages the base class results into this operation's event args before raising
            ' the event.
            RaiseEvent frmMP_CarregarDevolucaoCompleted(Me, New frmMP_CarregarDevolucaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_NotaEntradaSalvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_NotaEntradaSalvar(ByVal wn_registro As Integer, ByVal wn_codpedidomp As Integer, ByVal wn_codlojaentraestoque As Integer, ByVal wc_tipofatura As String, ByVal wn_novostatus As Integer, ByVal wn_codusuario As Integer, ByVal dsNota As System.Data.DataSet, ByVal dsVenda As System.Data.DataSet) As System.Data.DataTable
        ' Six scalars precede the two DataSets, so a call such as (1, 500, 3, "x", 8, 7, notas,
        ' vendas) sends wn_novostatus 8 and wn_codusuario 7 before dsNota and dsVenda. Both
        ' integers are easy to swap at the call site without a compiler error.
        Dim results() As Object = Me.Invoke("frmMP_NotaEntradaSalvar", New Object() {wn_registro, wn_codpedidomp, wn_codlojaentraestoque, wc_tipofatura, wn_novostatus, wn_codusuario, dsNota, dsVenda})
        ' The reply is cast to a DataTable. Nothing passes through if the service returns no
        ' value.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_NotaEntradaSalvarAsync(ByVal wn_registro As Integer, ByVal wn_codpedidomp As Integer, ByVal wn_codlojaentraestoque As Integer, ByVal wc_tipofatura As String, ByVal wn_novostatus As Integer, ByVal wn_codusuario As Integer, ByVal dsNota As System.Data.DataSet, ByVal dsVenda As System.Data.DataSet)
        ' Forwards all eight arguments with Nothing as the state token.
        Me.frmMP_NotaEntradaSalvarAsync(wn_registro, wn_codpedidomp, wn_codlojaentraestoque, wc_tipofatura, wn_novostatus, wn_codusuario, dsNota, dsVenda, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_NotaEntradaSalvarAsync(ByVal wn_registro As Integer, ByVal wn_codpedidomp As Integer, ByVal wn_codlojaentraestoque As Integer, ByVal wc_tipofatura As String, ByVal wn_novostatus As Integer, ByVal wn_codusuario As Integer, ByVal dsNota As System.Data.DataSet, ByVal dsVenda As System.Data.DataSet, ByVal userState As Object)
        ' The completion delegate field is filled on the first asynchronous call to this operation
        ' and reused afterwards.
        If (Me.frmMP_NotaEntradaSalvarOperationCompleted Is Nothing) Then
            Me.frmMP_NotaEntradaSalvarOperationCompleted = AddressOf Me.OnfrmMP_NotaEntradaSalvarOperationCompleted
        End If
        ' Sends the same eight-element array as the blocking call. The completion is delivered
        ' later through the cached delegate, with userState returned unchanged.
        Me.InvokeAsync("frmMP_NotaEntradaSalvar", New Object() {wn_registro, wn_codpedidomp, wn_codlojaentraestoque, wc_tipofatura, wn_novostatus, wn_codusuario, dsNota, dsVenda}, Me.frmMP_NotaEntradaSalvarOperationCompleted, userState)
    End Sub
    
End Class
