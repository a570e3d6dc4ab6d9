' Exposes operations of a SOAP web service as methods of a client proxy. Most operations return a
' DataTable, and one returns a DataSet. The operations share one pattern. A blocking method passes
' the operation name and an Object array of arguments to Invoke, then casts the first result
' element. An Async overload without state forwards Nothing as userState to the overload that
' takes one. That overload caches a SendOrPostCallback field pointing to a private completion
' method, then starts InvokeAsync. The completion method unwraps the InvokeCompletedEventArgs and
' raises the matching Completed event with Results, Error, Cancelled and UserState. The operation
' name string ties each call to the SOAP metadata of the method that carries it, so the name, the
' attribute and the argument order must change together.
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
    Public Overloads Sub dsInventario_modelos_com_estoque_marcaAsync(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wn_codmarca As Integer, ByVal userState As Object)
        ' The field starts as Nothing, so the delegate is built on the first async call and reused
        ' afterwards. Without a callback, InvokeAsync would finish the request but never reach
        ' OndsInventario_modelos_com_estoque_marcaOperationCompleted, and no event would be
        ' raised.
        If (Me.dsInventario_modelos_com_estoque_marcaOperationCompleted Is Nothing) Then
            Me.dsInventario_modelos_com_estoque_marcaOperationCompleted = AddressOf Me.OndsInventario_modelos_com_estoque_marcaOperationCompleted
        End If
        ' Returns at once while the request runs in the background. The base class creates an
        ' AsyncOperation for the call, so the completion is posted back to the caller's
        ' synchronization context, such as the UI thread of a form. The three Integer values are
        ' sent by position, in this order. userState comes back unchanged in the event args and is
        ' the token CancelAsync accepts.
        Me.InvokeAsync("dsInventario_modelos_com_estoque_marca", New Object() {wn_registro, wn_cod_loja, wn_codmarca}, Me.dsInventario_modelos_com_estoque_marcaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the background call finishes, whether it succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OndsInventario_modelos_com_estoque_marcaOperationCompleted(ByVal arg As Object)
        ' dsInventario_modelos_com_estoque_marcaCompletedEvent is the backing field Visual Basic
        ' creates for the Completed event. It is Nothing while no handler is attached, and in that
        ' case the outcome, including any error, is dropped without notice.
        If (Not (Me.dsInventario_modelos_com_estoque_marcaCompletedEvent) Is Nothing) Then
            ' The base class hands this callback an InvokeCompletedEventArgs, which bundles the
            ' deserialized return values with the error and cancellation status.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors do not throw here: a network failure or SOAP fault arrives in
            ' invokeArgs.Error. Handlers must check Error and Cancelled before they use the value
            ' taken from Results.
            RaiseEvent dsInventario_modelos_com_estoque_marcaCompleted(Me, New dsInventario_modelos_com_estoque_marcaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsLogin_usuario_acesso_configurar_principal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsLogin_usuario_acesso_configurar_principal(ByVal wn_registro As Integer, ByVal wn_codusuario As Integer, ByVal wl_moduloconciliacao As Boolean) As System.Data.DataTable
        ' Invoke blocks the calling thread for the whole round trip. A server fault surfaces as a
        ' SoapException and a transport failure as a WebException. The base class finds the SOAP
        ' metadata by this operation name and maps the Object array onto this method's parameters
        ' by position.
        Dim results() As Object = Me.Invoke("dsLogin_usuario_acesso_configurar_principal", New Object() {wn_registro, wn_codusuario, wl_moduloconciliacao})
        ' results holds the response's return values in order, and element 0 is the single wrapped
        ' result. The table's columns and types are whatever schema the service sends. If element
        ' 0 is Nothing, CType returns Nothing, so callers must handle a missing table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsLogin_usuario_acesso_configurar_principalAsync(ByVal wn_registro As Integer, ByVal wn_codusuario As Integer, ByVal wl_moduloconciliacao As Boolean)
        ' Forwards Nothing as userState, so the completion handler receives UserState = Nothing
        ' and cannot tell this call apart from other stateless calls.
        Me.dsLogin_usuario_acesso_configurar_principalAsync(wn_registro, wn_codusuario, wl_moduloconciliacao, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsLogin_usuario_acesso_configurar_principalAsync(ByVal wn_registro As Integer, ByVal wn_codusuario As Integer, ByVal wl_moduloconciliacao As Boolean, ByVal userState As Object)
        ' This check repeats on every call, but it assigns only once, on the first async request
        ' for this operation.
        If (Me.dsLogin_usuario_acesso_configurar_principalOperationCompleted Is Nothing) Then
            Me.dsLogin_usuario_acesso_configurar_principalOperationCompleted = AddressOf Me.OndsLogin_usuario_acesso_configurar_principalOperationCompleted
        End If
        ' wl_moduloconciliacao is written into the request body as an XML boolean. Its position,
        ' third, must match the third parameter of dsLogin_usuario_acesso_configurar_principal.
        Me.InvokeAsync("dsLogin_usuario_acesso_configurar_principal", New Object() {wn_registro, wn_codusuario, wl_moduloconciliacao}, Me.dsLogin_usuario_acesso_configurar_principalOperationCompleted, userState)
    End Sub
    
    Private Sub OndsLogin_usuario_acesso_configurar_principalOperationCompleted(ByVal arg As Object)
        ' When no handler is attached to dsLogin_usuario_acesso_configurar_principalCompleted, the
        ' returned table is discarded.
        If (Not (Me.dsLogin_usuario_acesso_configurar_principalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args receive the raw Results array. The DataTable is its element 0, as in
            ' the blocking method.
            RaiseEvent dsLogin_usuario_acesso_configurar_principalCompleted(Me, New dsLogin_usuario_acesso_configurar_principalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsLogin_usuario_acesso_configurar_opcao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsLogin_usuario_acesso_configurar_opcao(ByVal wn_registro As Integer, ByVal wn_codusuario As Integer, ByVal wn_codprincipal As Integer) As System.Data.DataTable
        ' wn_codprincipal is the third positional value. Swapping it with wn_codusuario would
        ' still compile, because both are Integer, but it would send the two values in each
        ' other's places.
        Dim results() As Object = Me.Invoke("dsLogin_usuario_acesso_configurar_opcao", New Object() {wn_registro, wn_codusuario, wn_codprincipal})
        ' Same unwrapping as the other table-returning calls: first return element, cast to
        ' DataTable, Nothing if absent.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsLogin_usuario_acesso_configurar_opcaoAsync(ByVal wn_registro As Integer, ByVal wn_codusuario As Integer, ByVal wn_codprincipal As Integer)
        ' Convenience overload. The completion event will carry UserState = Nothing.
        Me.dsLogin_usuario_acesso_configurar_opcaoAsync(wn_registro, wn_codusuario, wn_codprincipal, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsLogin_usuario_acesso_configurar_opcaoAsync(ByVal wn_registro As Integer, ByVal wn_codusuario As Integer, ByVal wn_codprincipal As Integer, ByVal userState As Object)
        If (Me.dsLogin_usuario_acesso_configurar_opcaoOperationCompleted Is Nothing) Then
            Me.dsLogin_usuario_acesso_configurar_opcaoOperationCompleted = AddressOf Me.OndsLogin_usuario_acesso_configurar_opcaoOperationCompleted
        End If
        ' The request is queued in the background. Any failure surfaces only in the Completed
        ' event's Error, never as an exception from this call.
        Me.InvokeAsync("dsLogin_usuario_acesso_configurar_opcao", New Object() {wn_registro, wn_codusuario, wn_codprincipal}, Me.dsLogin_usuario_acesso_configurar_opcaoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsLogin_usuario_acesso_configurar_opcaoOperationCompleted(ByVal arg As Object)
        ' The handler runs only if someone subscribed to
        ' dsLogin_usuario_acesso_configurar_opcaoCompleted before the response arrived.
        If (Not (Me.dsLogin_usuario_acesso_configurar_opcaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsLogin_usuario_acesso_configurar_opcaoCompleted(Me, New dsLogin_usuario_acesso_configurar_opcaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsPagar_consulta_cnota_codigo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsPagar_consulta_cnota_codigo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        ' For example, wn_registro = 3 and wn_codigo = 42 produce the argument array {3, 42}, sent
        ' in that order inside the wrapped request element.
        Dim results() As Object = Me.Invoke("dsPagar_consulta_cnota_codigo", New Object() {wn_registro, wn_codigo})
        ' A CType to DataTable throws InvalidCastException if element 0 holds another type, for
        ' example if the service contract changes.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsPagar_consulta_cnota_codigoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer)
        ' Delegates to the state-taking overload with Nothing so that both overloads share one
        ' request path.
        Me.dsPagar_consulta_cnota_codigoAsync(wn_registro, wn_codigo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsPagar_consulta_cnota_codigoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal userState As Object)
        If (Me.dsPagar_consulta_cnota_codigoOperationCompleted Is Nothing) Then
            Me.dsPagar_consulta_cnota_codigoOperationCompleted = AddressOf Me.OndsPagar_consulta_cnota_codigoOperationCompleted
        End If
        ' The argument array must match the one built by the blocking
        ' dsPagar_consulta_cnota_codigo, because both are mapped onto the same method's
        ' parameters.
        Me.InvokeAsync("dsPagar_consulta_cnota_codigo", New Object() {wn_registro, wn_codigo}, Me.dsPagar_consulta_cnota_codigoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsPagar_consulta_cnota_codigoOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when dsPagar_consulta_cnota_codigoCompletedEvent has no
        ' subscribers.
        If (Not (Me.dsPagar_consulta_cnota_codigoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState passes through untouched, so callers can match this event to the request
            ' that started it.
            RaiseEvent dsPagar_consulta_cnota_codigoCompleted(Me, New dsPagar_consulta_cnota_codigoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsPagar_consulta_cnota_filtros", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsPagar_consulta_cnota_filtros(ByVal wn_registro As Integer, ByVal wc_nota As String, ByVal wn_codfor1 As Integer, ByVal wn_codfor2 As Integer, ByVal wn_codgrupo1 As Integer, ByVal wn_codgrupo2 As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date) As System.Data.DataTable
        ' Eight values are sent in declaration order. wd_dtinicio and wd_dtfinal are value types
        ' and are always sent, so an unassigned Date goes out as the minimum DateTime rather than
        ' being left out. wc_nota is the only reference-type argument here.
        Dim results() As Object = Me.Invoke("dsPagar_consulta_cnota_filtros", New Object() {wn_registro, wc_nota, wn_codfor1, wn_codfor2, wn_codgrupo1, wn_codgrupo2, wd_dtinicio, wd_dtfinal})
        ' The filtered result comes back as one DataTable in element 0.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsPagar_consulta_cnota_filtrosAsync(ByVal wn_registro As Integer, ByVal wc_nota As String, ByVal wn_codfor1 As Integer, ByVal wn_codfor2 As Integer, ByVal wn_codgrupo1 As Integer, ByVal wn_codgrupo2 As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date)
        ' Passes all eight filter values through unchanged, adding Nothing as the ninth, the
        ' state.
        Me.dsPagar_consulta_cnota_filtrosAsync(wn_registro, wc_nota, wn_codfor1, wn_codfor2, wn_codgrupo1, wn_codgrupo2, wd_dtinicio, wd_dtfinal, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsPagar_consulta_cnota_filtrosAsync(ByVal wn_registro As Integer, ByVal wc_nota As String, ByVal wn_codfor1 As Integer, ByVal wn_codfor2 As Integer, ByVal wn_codgrupo1 As Integer, ByVal wn_codgrupo2 As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal userState As Object)
        If (Me.dsPagar_consulta_cnota_filtrosOperationCompleted Is Nothing) Then
            Me.dsPagar_consulta_cnota_filtrosOperationCompleted = AddressOf Me.OndsPagar_consulta_cnota_filtrosOperationCompleted
        End If
        ' The Object array repeats the blocking method's order exactly. Any added or reordered
        ' filter must change all three places that build this array.
        Me.InvokeAsync("dsPagar_consulta_cnota_filtros", New Object() {wn_registro, wc_nota, wn_codfor1, wn_codfor2, wn_codgrupo1, wn_codgrupo2, wd_dtinicio, wd_dtfinal}, Me.dsPagar_consulta_cnota_filtrosOperationCompleted, userState)
    End Sub
    
    Private Sub OndsPagar_consulta_cnota_filtrosOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsPagar_consulta_cnota_filtrosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded as received. A cancelled call still raises this
            ' event, with Cancelled set.
            RaiseEvent dsPagar_consulta_cnota_filtrosCompleted(Me, New dsPagar_consulta_cnota_filtrosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsPagar_consulta_cnota_pedcompra", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsPagar_consulta_cnota_pedcompra(ByVal wn_registro As Integer, ByVal wc_codigopedido As String) As System.Data.DataTable
        ' wc_codigopedido is sent as a string, so leading zeros or non-numeric characters reach
        ' the service unchanged.
        Dim results() As Object = Me.Invoke("dsPagar_consulta_cnota_pedcompra", New Object() {wn_registro, wc_codigopedido})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsPagar_consulta_cnota_pedcompraAsync(ByVal wn_registro As Integer, ByVal wc_codigopedido As String)
        Me.dsPagar_consulta_cnota_pedcompraAsync(wn_registro, wc_codigopedido, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsPagar_consulta_cnota_pedcompraAsync(ByVal wn_registro As Integer, ByVal wc_codigopedido As String, ByVal userState As Object)
        If (Me.dsPagar_consulta_cnota_pedcompraOperationCompleted Is Nothing) Then
            Me.dsPagar_consulta_cnota_pedcompraOperationCompleted = AddressOf Me.OndsPagar_consulta_cnota_pedcompraOperationCompleted
        End If
        ' Two values, the Integer first and then the String, in the same order as the blocking
        ' call.
        Me.InvokeAsync("dsPagar_consulta_cnota_pedcompra", New Object() {wn_registro, wc_codigopedido}, Me.dsPagar_consulta_cnota_pedcompraOperationCompleted, userState)
    End Sub
    
    Private Sub OndsPagar_consulta_cnota_pedcompraOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsPagar_consulta_cnota_pedcompraCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args are built from the Results array without inspecting it. Unwrapping
            ' happens when the handler reads the result.
            RaiseEvent dsPagar_consulta_cnota_pedcompraCompleted(Me, New dsPagar_consulta_cnota_pedcompraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsPagar_consulta_pedcompra", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsPagar_consulta_pedcompra(ByVal wn_registro As Integer, ByVal wn_codnota As String) As System.Data.DataTable
        ' wn_codnota is declared String here, so it is serialized as text. The value sent is
        ' exactly the string passed, with no numeric conversion.
        Dim results() As Object = Me.Invoke("dsPagar_consulta_pedcompra", New Object() {wn_registro, wn_codnota})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsPagar_consulta_pedcompraAsync(ByVal wn_registro As Integer, ByVal wn_codnota As String)
        Me.dsPagar_consulta_pedcompraAsync(wn_registro, wn_codnota, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsPagar_consulta_pedcompraAsync(ByVal wn_registro As Integer, ByVal wn_codnota As String, ByVal userState As Object)
        If (Me.dsPagar_consulta_pedcompraOperationCompleted Is Nothing) Then
            Me.dsPagar_consulta_pedcompraOperationCompleted = AddressOf Me.OndsPagar_consulta_pedcompraOperationCompleted
        End If
        ' Starts the background request using the cached callback field set just above.
        Me.InvokeAsync("dsPagar_consulta_pedcompra", New Object() {wn_registro, wn_codnota}, Me.dsPagar_consulta_pedcompraOperationCompleted, userState)
    End Sub
    
    Private Sub OndsPagar_consulta_pedcompraOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsPagar_consulta_pedcompraCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No subscriber means the response is ignored.
            RaiseEvent dsPagar_consulta_pedcompraCompleted(Me, New dsPagar_consulta_pedcompraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsPagar_verifica_titulos_pagos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsPagar_verifica_titulos_pagos(ByVal wn_registro As Integer, ByVal wn_codnota As Integer) As System.Data.DataTable
        ' wn_codnota is an Integer in this operation, unlike in dsPagar_consulta_pedcompra, so
        ' callers must pass a number here.
        Dim results() As Object = Me.Invoke("dsPagar_verifica_titulos_pagos", New Object() {wn_registro, wn_codnota})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsPagar_verifica_titulos_pagosAsync(ByVal wn_registro As Integer, ByVal wn_codnota As Integer)
        Me.dsPagar_verifica_titulos_pagosAsync(wn_registro, wn_codnota, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsPagar_verifica_titulos_pagosAsync(ByVal wn_registro As Integer, ByVal wn_codnota As Integer, ByVal userState As Object)
        If (Me.dsPagar_verifica_titulos_pagosOperationCompleted Is Nothing) Then
            Me.dsPagar_verifica_titulos_pagosOperationCompleted = AddressOf Me.OndsPagar_verifica_titulos_pagosOperationCompleted
        End If
        ' Returns immediately. The result arrives later through
        ' dsPagar_verifica_titulos_pagosCompleted.
        Me.InvokeAsync("dsPagar_verifica_titulos_pagos", New Object() {wn_registro, wn_codnota}, Me.dsPagar_verifica_titulos_pagosOperationCompleted, userState)
    End Sub
    
    Private Sub OndsPagar_verifica_titulos_pagosOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsPagar_verifica_titulos_pagosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the same Results array that the blocking method would have
            ' unwrapped.
            RaiseEvent dsPagar_verifica_titulos_pagosCompleted(Me, New dsPagar_verifica_titulos_pagosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsPagar_grafico_lojas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsPagar_grafico_lojas(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_grupo As Integer, ByVal wn_incidencia As Integer) As System.Data.DataSet
        ' The two Date values and two Integer values follow wn_registro in this exact order. This
        ' is the one operation here that returns a DataSet, so the response may hold several
        ' related tables.
        Dim results() As Object = Me.Invoke("dsPagar_grafico_lojas", New Object() {wn_registro, wd_dtinicio, wd_dtfinal, wn_grupo, wn_incidencia})
        ' Cast to DataSet rather than DataTable. Changing the return type on only one side would
        ' make this cast throw InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsPagar_grafico_lojasAsync(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_grupo As Integer, ByVal wn_incidencia As Integer)
        Me.dsPagar_grafico_lojasAsync(wn_registro, wd_dtinicio, wd_dtfinal, wn_grupo, wn_incidencia, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsPagar_grafico_lojasAsync(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_grupo As Integer, ByVal wn_incidencia As Integer, ByVal userState As Object)
        If (Me.dsPagar_grafico_lojasOperationCompleted Is Nothing) Then
            Me.dsPagar_grafico_lojasOperationCompleted = AddressOf Me.OndsPagar_grafico_lojasOperationCompleted
        End If
        ' Five values plus the caller's state. The dates travel as DateTime values, including
        ' their kind.
        Me.InvokeAsync("dsPagar_grafico_lojas", New Object() {wn_registro, wd_dtinicio, wd_dtfinal, wn_grupo, wn_incidencia}, Me.dsPagar_grafico_lojasOperationCompleted, userState)
    End Sub
    
    Private Sub OndsPagar_grafico_lojasOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsPagar_grafico_lojasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the caller's synchronization context when the base class posted the
            ' completion there.
            RaiseEvent dsPagar_grafico_lojasCompleted(Me, New dsPagar_grafico_lojasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsPagar_despesas_acumuladas_centro_varios", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsPagar_despesas_acumuladas_centro_varios(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal tbCentros As System.Data.DataTable) As System.Data.DataTable
        ' tbCentros is a whole DataTable sent as a request parameter and serialized as XML with
        ' its schema. A DataTable needs a TableName set before it can be serialized in this way.
        ' An empty table is still sent, with no rows.
        Dim results() As Object = Me.Invoke("dsPagar_despesas_acumuladas_centro_varios", New Object() {wn_registro, wd_dtinicio, wd_dtfinal, wn_tipo, tbCentros})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsPagar_despesas_acumuladas_centro_variosAsync(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal tbCentros As System.Data.DataTable)
        ' The table passed in is the same reference that the request serializes, so changing it
        ' before the background request finishes can affect what is sent.
        Me.dsPagar_despesas_acumuladas_centro_variosAsync(wn_registro, wd_dtinicio, wd_dtfinal, wn_tipo, tbCentros, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsPagar_despesas_acumuladas_centro_variosAsync(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal tbCentros As System.Data.DataTable, ByVal userState As Object)
        If (Me.dsPagar_despesas_acumuladas_centro_variosOperationCompleted Is Nothing) Then
            Me.dsPagar_despesas_acumuladas_centro_variosOperationCompleted = AddressOf Me.OndsPagar_despesas_acumuladas_centro_variosOperationCompleted
        End If
        ' Same five-value order as the blocking dsPagar_despesas_acumuladas_centro_varios.
        Me.InvokeAsync("dsPagar_despesas_acumuladas_centro_varios", New Object() {wn_registro, wd_dtinicio, wd_dtfinal, wn_tipo, tbCentros}, Me.dsPagar_despesas_acumuladas_centro_variosOperationCompleted, userState)
    End Sub
    
    Private Sub OndsPagar_despesas_acumuladas_centro_variosOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsPagar_despesas_acumuladas_centro_variosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the outcome without touching the result table.
            RaiseEvent dsPagar_despesas_acumuladas_centro_variosCompleted(Me, New dsPagar_despesas_acumuladas_centro_variosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmContaCorrente_Lancar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmContaCorrente_Lancar(ByVal wn_registro As String, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wc_tipodc As String, ByVal wn_valor As Double, ByVal wn_codusuario As Integer) As System.Data.DataTable
        ' Unlike most operations here, wn_registro is a String and wn_valor is a Double. These are
        ' the six values the service receives, in order, and it answers with a DataTable. A
        ' failure raises an exception, so the caller cannot assume the posting happened unless the
        ' call returns.
        Dim results() As Object = Me.Invoke("frmContaCorrente_Lancar", New Object() {wn_registro, wn_codcc, wc_descricao, wc_tipodc, wn_valor, wn_codusuario})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmContaCorrente_LancarAsync(ByVal wn_registro As String, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wc_tipodc As String, ByVal wn_valor As Double, ByVal wn_codusuario As Integer)
        Me.frmContaCorrente_LancarAsync(wn_registro, wn_codcc, wc_descricao, wc_tipodc, wn_valor, wn_codusuario, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmContaCorrente_LancarAsync(ByVal wn_registro As String, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wc_tipodc As String, ByVal wn_valor As Double, ByVal wn_codusuario As Integer, ByVal userState As Object)
        If (Me.frmContaCorrente_LancarOperationCompleted Is Nothing) Then
            Me.frmContaCorrente_LancarOperationCompleted = AddressOf Me.OnfrmContaCorrente_LancarOperationCompleted
        End If
        ' When run asynchronously, a failure appears only in Error on
        ' frmContaCorrente_LancarCompleted. Without a subscriber, an error in this call goes
        ' unseen.
        Me.InvokeAsync("frmContaCorrente_Lancar", New Object() {wn_registro, wn_codcc, wc_descricao, wc_tipodc, wn_valor, wn_codusuario}, Me.frmContaCorrente_LancarOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmContaCorrente_LancarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmContaCorrente_LancarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState lets a caller that started several postings match each completion to its
            ' request.
            RaiseEvent frmContaCorrente_LancarCompleted(Me, New frmContaCorrente_LancarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsPagar_consulta_titulo_aberto_pago", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsPagar_consulta_titulo_aberto_pago(ByVal wn_registro As String, ByVal wl_pago As Boolean, ByVal wn_codigo As Integer) As System.Data.DataTable
        ' wn_registro is a String here as well. wl_pago is sent as an XML boolean between the
        ' registro string and the Integer code.
        Dim results() As Object = Me.Invoke("dsPagar_consulta_titulo_aberto_pago", New Object() {wn_registro, wl_pago, wn_codigo})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsPagar_consulta_titulo_aberto_pagoAsync(ByVal wn_registro As String, ByVal wl_pago As Boolean, ByVal wn_codigo As Integer)
        Me.dsPagar_consulta_titulo_aberto_pagoAsync(wn_registro, wl_pago, wn_codigo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsPagar_consulta_titulo_aberto_pagoAsync(ByVal wn_registro As String, ByVal wl_pago As Boolean, ByVal wn_codigo As Integer, ByVal userState As Object)
        If (Me.dsPagar_consulta_titulo_aberto_pagoOperationCompleted Is Nothing) Then
            Me.dsPagar_consulta_titulo_aberto_pagoOperationCompleted = AddressOf Me.OndsPagar_consulta_titulo_aberto_pagoOperationCompleted
        End If
        ' Three values in the blocking method's order, plus the caller's state.
        Me.InvokeAsync("dsPagar_consulta_titulo_aberto_pago", New Object() {wn_registro, wl_pago, wn_codigo}, Me.dsPagar_consulta_titulo_aberto_pagoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsPagar_consulta_titulo_aberto_pagoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsPagar_consulta_titulo_aberto_pagoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass straight from the base class to the
            ' event args.
            RaiseEvent dsPagar_consulta_titulo_aberto_pagoCompleted(Me, New dsPagar_consulta_titulo_aberto_pagoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsPagar_despesas_acumuladas_centro_varios_fornecedor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsPagar_despesas_acumuladas_centro_varios_fornecedor(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal tbCentros As System.Data.DataTable) As System.Data.DataTable
        ' Same inputs as dsPagar_despesas_acumuladas_centro_varios, including the whole tbCentros
        ' table, but under a different operation name. The name string alone decides which service
        ' operation runs.
        Dim results() As Object = Me.Invoke("dsPagar_despesas_acumuladas_centro_varios_fornecedor", New Object() {wn_registro, wd_dtinicio, wd_dtfinal, wn_tipo, tbCentros})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsPagar_despesas_acumuladas_centro_varios_fornecedorAsync(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal tbCentros As System.Data.DataTable)
        ' Forwards Nothing as state to the full overload.
        Me.dsPagar_despesas_acumuladas_centro_varios_fornecedorAsync(wn_registro, wd_dtinicio, wd_dtfinal, wn_tipo, tbCentros, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsPagar_despesas_acumuladas_centro_varios_fornecedorAsync(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal tbCentros As System.Data.DataTable, ByVal userState As Object)
        ' Caches the completion delegate on first use, as the other async overloads do.
        If (Me.dsPagar_despesas_acumuladas_centro_varios_fornecedorOperationCompleted Is Nothing) Then
            Me.dsPagar_despesas_acumuladas_centro_varios_fornecedorOperationCompleted = AddressOf Me.OndsPagar_despesas_acumuladas_centro_varios_fornecedorOperationCompleted
        End If
        ' The operation name and argument array repeat the blocking method. The result arrives
        ' through the completion callback stored in
        ' dsPagar_despesas_acumuladas_centro_varios_fornecedorOperationCompleted.
        Me.InvokeAsync("dsPagar_despesas_acumuladas_centro_varios_fornecedor", New Object() {wn_registro, wd_dtinicio, wd_dtfinal, wn_tipo, tbCentros}, Me.dsPagar_despesas_acumuladas_centro_varios_fornecedorOperationCompleted, userState)
    End Sub
    
End Class
