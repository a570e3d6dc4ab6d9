' Client-side SOAP proxy calls to a remote web service that query stock, check whether records are
' in use, and load or update tables. Each call comes as a blocking function and a pair of
' asynchronous overloads. The blocking form packs its arguments into an object array in parameter
' order, calls the base class Invoke with the operation name, and casts the first returned element
' to the declared result type. The asynchronous form stores a callback delegate in a per-operation
' field on first use and passes the same array to InvokeAsync. That callback later wraps the
' outcome in a typed completed-event argument and raises the matching event. The delegate fields,
' events and event-argument classes belong to the same partial class, so an operation name, its
' argument array and its event must be changed together.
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
    Public Overloads Sub web_move_cima_baixo_devAsync(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campocodigo As String, ByVal wc_campoordem As String, ByVal wn_ordem1 As Integer, ByVal wn_ordem2 As Integer, ByVal wn_codigo1 As Integer, ByVal wn_codigo2 As Integer)
        ' Passing Nothing as userState means the completed event cannot tell this call apart from
        ' others of the same operation. Callers that start several moves at once should use the
        ' overload that takes a state object.
        Me.web_move_cima_baixo_devAsync(wn_registro, wc_nometabela, wc_campocodigo, wc_campoordem, wn_ordem1, wn_ordem2, wn_codigo1, wn_codigo2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub web_move_cima_baixo_devAsync(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campocodigo As String, ByVal wc_campoordem As String, ByVal wn_ordem1 As Integer, ByVal wn_ordem2 As Integer, ByVal wn_codigo1 As Integer, ByVal wn_codigo2 As Integer, ByVal userState As Object)
        ' The callback delegate is created once per proxy instance and reused by every later call.
        ' Clearing the field would only cause it to be rebuilt here, not lost.
        If (Me.web_move_cima_baixo_devOperationCompleted Is Nothing) Then
            Me.web_move_cima_baixo_devOperationCompleted = AddressOf Me.Onweb_move_cima_baixo_devOperationCompleted
        End If
        ' The eight values must stay in the order of the service's parameters, because the base
        ' class maps array positions onto the wrapped request elements. For example, swapping
        ' wn_ordem1 and wn_ordem2 here would send each value under the other's name with no error.
        Me.InvokeAsync("web_move_cima_baixo_dev", New Object() {wn_registro, wc_nometabela, wc_campocodigo, wc_campoordem, wn_ordem1, wn_ordem2, wn_codigo1, wn_codigo2}, Me.web_move_cima_baixo_devOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync calls this handler with an InvokeCompletedEventArgs boxed as Object. It runs
    ''' through the asynchronous operation captured when the call started, so handlers of a
    ''' form-based caller run on the thread that began the call.
    ''' </summary>
    Private Sub Onweb_move_cima_baixo_devOperationCompleted(ByVal arg As Object)
        ' web_move_cima_baixo_devCompletedEvent is the backing delegate that Visual Basic creates
        ' for the event. When it is Nothing, no handler is attached and the result is dropped
        ' without being unpacked.
        If (Not (Me.web_move_cima_baixo_devCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged into the typed
            ' arguments. A server fault therefore arrives in Error rather than as an exception,
            ' and subscribers must check it before reading any result.
            RaiseEvent web_move_cima_baixo_devCompleted(Me, New web_move_cima_baixo_devCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/verifica_modelo_utilizado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function verifica_modelo_utilizado(ByVal wn_registro As Integer, ByVal wn_cod_modelo As Integer) As Integer
        ' Invoke blocks until the response arrives. A SOAP fault or transport failure is raised
        ' here as an exception instead of being returned.
        Dim results() As Object = Me.Invoke("verifica_modelo_utilizado", New Object() {wn_registro, wn_cod_modelo})
        ' The wrapped response carries one return value at index 0. If the server sends no value,
        ' CType of Nothing to Integer gives 0, so an empty reply cannot be told apart from a real
        ' zero.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub verifica_modelo_utilizadoAsync(ByVal wn_registro As Integer, ByVal wn_cod_modelo As Integer)
        ' Forwards with a Nothing state. The completion event then gets Nothing in UserState for
        ' calls started through this overload.
        Me.verifica_modelo_utilizadoAsync(wn_registro, wn_cod_modelo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub verifica_modelo_utilizadoAsync(ByVal wn_registro As Integer, ByVal wn_cod_modelo As Integer, ByVal userState As Object)
        ' The same lazy set-up as the other operations, with its own delegate field, so each
        ' operation's callback raises only its own event.
        If (Me.verifica_modelo_utilizadoOperationCompleted Is Nothing) Then
            Me.verifica_modelo_utilizadoOperationCompleted = AddressOf Me.Onverifica_modelo_utilizadoOperationCompleted
        End If
        ' Both integers travel in the same order as the synchronous verifica_modelo_utilizado, so
        ' the two forms reach the service with identical requests.
        Me.InvokeAsync("verifica_modelo_utilizado", New Object() {wn_registro, wn_cod_modelo}, Me.verifica_modelo_utilizadoOperationCompleted, userState)
    End Sub
    
    Private Sub Onverifica_modelo_utilizadoOperationCompleted(ByVal arg As Object)
        ' The event is raised only when at least one handler is attached. A call started with no
        ' subscriber still runs on the server, but its Integer result is discarded.
        If (Not (Me.verifica_modelo_utilizadoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The result stays boxed in invokeArgs.Results. The typed argument class is where
            ' subscribers read it back as an Integer.
            RaiseEvent verifica_modelo_utilizadoCompleted(Me, New verifica_modelo_utilizadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/verifica_produto_utilizado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function verifica_produto_utilizado(ByVal wn_registro As Integer, ByVal wn_cod_produto As Integer) As Integer
        ' Same pattern as verifica_modelo_utilizado, but it sends wn_cod_produto as the second
        ' argument. The service distinguishes the two only by operation name, so the names must
        ' not be swapped.
        Dim results() As Object = Me.Invoke("verifica_produto_utilizado", New Object() {wn_registro, wn_cod_produto})
        ' A missing return value becomes 0 through CType, just as in the model check above.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub verifica_produto_utilizadoAsync(ByVal wn_registro As Integer, ByVal wn_cod_produto As Integer)
        ' The two-argument overload only adds a Nothing state. All the work is done in the
        ' three-argument version below.
        Me.verifica_produto_utilizadoAsync(wn_registro, wn_cod_produto, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub verifica_produto_utilizadoAsync(ByVal wn_registro As Integer, ByVal wn_cod_produto As Integer, ByVal userState As Object)
        If (Me.verifica_produto_utilizadoOperationCompleted Is Nothing) Then
            Me.verifica_produto_utilizadoOperationCompleted = AddressOf Me.Onverifica_produto_utilizadoOperationCompleted
        End If
        ' This operation name also appears in the SoapDocumentMethod attribute of the synchronous
        ' function. Both must match the service's operation for the request to be routed.
        Me.InvokeAsync("verifica_produto_utilizado", New Object() {wn_registro, wn_cod_produto}, Me.verifica_produto_utilizadoOperationCompleted, userState)
    End Sub
    
    Private Sub Onverifica_produto_utilizadoOperationCompleted(ByVal arg As Object)
        ' Skipping unpacking when nobody listens also avoids the cast below for calls whose result
        ' nobody will read.
        If (Not (Me.verifica_produto_utilizadoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent verifica_produto_utilizadoCompleted(Me, New verifica_produto_utilizadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/consultar_estoque", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function consultar_estoque(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer) As System.Data.DataSet
        ' The response is deserialized into a DataSet, so the tables and columns the caller sees
        ' are whatever the service writes into it.
        Dim results() As Object = Me.Invoke("consultar_estoque", New Object() {wn_registro, wn_codigomodelo})
        ' Unlike the Integer operations, an absent result here stays Nothing. Callers must check
        ' for Nothing before touching Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub consultar_estoqueAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer)
        ' Forwards wn_codigomodelo unchanged with no state object.
        Me.consultar_estoqueAsync(wn_registro, wn_codigomodelo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub consultar_estoqueAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal userState As Object)
        If (Me.consultar_estoqueOperationCompleted Is Nothing) Then
            Me.consultar_estoqueOperationCompleted = AddressOf Me.Onconsultar_estoqueOperationCompleted
        End If
        ' Starts the request and returns at once. The DataSet is only available from the
        ' consultar_estoqueCompleted event.
        Me.InvokeAsync("consultar_estoque", New Object() {wn_registro, wn_codigomodelo}, Me.consultar_estoqueOperationCompleted, userState)
    End Sub
    
    Private Sub Onconsultar_estoqueOperationCompleted(ByVal arg As Object)
        ' The typed argument built below is the only way an asynchronous caller gets at the
        ' DataSet, since this proxy keeps no copy of it.
        If (Not (Me.consultar_estoqueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent consultar_estoqueCompleted(Me, New consultar_estoqueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/verifica_produto_utilizado_lista", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function verifica_produto_utilizado_lista(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable) As Integer
        ' tbProdutos is sent as an XML-serialized DataTable. XmlSerializer refuses a DataTable
        ' whose TableName is empty, so callers must name the table before this call.
        Dim results() As Object = Me.Invoke("verifica_produto_utilizado_lista", New Object() {wn_registro, tbProdutos})
        ' The whole list yields a single Integer. Per-row results are not returned, and a missing
        ' value becomes 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub verifica_produto_utilizado_listaAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable)
        ' The same DataTable reference is passed on. If the caller changes it before the request
        ' is serialized, the request may carry the changed rows.
        Me.verifica_produto_utilizado_listaAsync(wn_registro, tbProdutos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub verifica_produto_utilizado_listaAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal userState As Object)
        If (Me.verifica_produto_utilizado_listaOperationCompleted Is Nothing) Then
            Me.verifica_produto_utilizado_listaOperationCompleted = AddressOf Me.Onverifica_produto_utilizado_listaOperationCompleted
        End If
        ' The table is serialized when the request is built, not when this method is called, which
        ' is why the table should not be modified while the call is pending.
        Me.InvokeAsync("verifica_produto_utilizado_lista", New Object() {wn_registro, tbProdutos}, Me.verifica_produto_utilizado_listaOperationCompleted, userState)
    End Sub
    
    Private Sub Onverifica_produto_utilizado_listaOperationCompleted(ByVal arg As Object)
        ' Results, Error and Cancelled all reach subscribers through the typed argument. Error is
        ' where a serialization failure of tbProdutos would show up for this asynchronous call.
        If (Not (Me.verifica_produto_utilizado_listaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent verifica_produto_utilizado_listaCompleted(Me, New verifica_produto_utilizado_listaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/consultar_estoque_transferencias", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function consultar_estoque_transferencias(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer) As System.Data.DataSet
        ' Takes the same two integers as consultar_estoque but under a different operation name,
        ' so the service can return a different DataSet shape for the same inputs.
        Dim results() As Object = Me.Invoke("consultar_estoque_transferencias", New Object() {wn_registro, wn_codigomodelo})
        ' Nothing is returned as Nothing rather than as an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub consultar_estoque_transferenciasAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer)
        ' Forwards with no state, so overlapping calls cannot be matched to their results.
        Me.consultar_estoque_transferenciasAsync(wn_registro, wn_codigomodelo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub consultar_estoque_transferenciasAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal userState As Object)
        If (Me.consultar_estoque_transferenciasOperationCompleted Is Nothing) Then
            Me.consultar_estoque_transferenciasOperationCompleted = AddressOf Me.Onconsultar_estoque_transferenciasOperationCompleted
        End If
        ' Reuses the delegate stored on the first call for every later transfer query on this
        ' proxy.
        Me.InvokeAsync("consultar_estoque_transferencias", New Object() {wn_registro, wn_codigomodelo}, Me.consultar_estoque_transferenciasOperationCompleted, userState)
    End Sub
    
    Private Sub Onconsultar_estoque_transferenciasOperationCompleted(ByVal arg As Object)
        ' Handlers are checked at completion time, not at start time. A handler attached after the
        ' call began still receives the result.
        If (Not (Me.consultar_estoque_transferenciasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent consultar_estoque_transferenciasCompleted(Me, New consultar_estoque_transferenciasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/carrega_lista_tabelas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function carrega_lista_tabelas(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable) As System.Data.DataSet
        ' tbTabelas goes up as a DataTable and a whole DataSet comes back, so one round trip can
        ' return several tables for the list supplied.
        Dim results() As Object = Me.Invoke("carrega_lista_tabelas", New Object() {wn_registro, tbTabelas})
        ' The cast fails at runtime if the service returns a type other than DataSet. With Option
        ' Strict Off, the compiler does not catch such mismatches in other conversions either.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub carrega_lista_tabelasAsync(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable)
        ' The caller's tbTabelas is passed by reference into the argument array and is not copied
        ' here.
        Me.carrega_lista_tabelasAsync(wn_registro, tbTabelas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub carrega_lista_tabelasAsync(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal userState As Object)
        If (Me.carrega_lista_tabelasOperationCompleted Is Nothing) Then
            Me.carrega_lista_tabelasOperationCompleted = AddressOf Me.Oncarrega_lista_tabelasOperationCompleted
        End If
        ' The argument array is built fresh on each call, so earlier pending calls keep their own
        ' values.
        Me.InvokeAsync("carrega_lista_tabelas", New Object() {wn_registro, tbTabelas}, Me.carrega_lista_tabelasOperationCompleted, userState)
    End Sub
    
    Private Sub Oncarrega_lista_tabelasOperationCompleted(ByVal arg As Object)
        ' The event carries Results exactly as the base class delivered them. Unpacking into a
        ' DataSet happens in the typed argument class.
        If (Not (Me.carrega_lista_tabelasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent carrega_lista_tabelasCompleted(Me, New carrega_lista_tabelasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/carrega_cadastro_padrao_campos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function carrega_cadastro_padrao_campos(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem1 As String, ByVal wc_ordem2 As String) As System.Data.DataTable
        ' The five values are sent in this order: wn_registro, wc_nometabela, wc_campos, wc_ordem1
        ' and wc_ordem2. The strings go to the service as given, and the proxy makes no check on
        ' their contents.
        Dim results() As Object = Me.Invoke("carrega_cadastro_padrao_campos", New Object() {wn_registro, wc_nometabela, wc_campos, wc_ordem1, wc_ordem2})
        ' Returns a single DataTable rather than a DataSet, so callers bind the result directly.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub carrega_cadastro_padrao_camposAsync(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem1 As String, ByVal wc_ordem2 As String)
        ' Adds only the Nothing state. All five strings and the integer pass through unchanged.
        Me.carrega_cadastro_padrao_camposAsync(wn_registro, wc_nometabela, wc_campos, wc_ordem1, wc_ordem2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub carrega_cadastro_padrao_camposAsync(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem1 As String, ByVal wc_ordem2 As String, ByVal userState As Object)
        If (Me.carrega_cadastro_padrao_camposOperationCompleted Is Nothing) Then
            Me.carrega_cadastro_padrao_camposOperationCompleted = AddressOf Me.Oncarrega_cadastro_padrao_camposOperationCompleted
        End If
        ' Any of the string arguments may be Nothing. XmlSerializer sends a null string by leaving
        ' out the element, so the service sees a missing value rather than an empty one.
        Me.InvokeAsync("carrega_cadastro_padrao_campos", New Object() {wn_registro, wc_nometabela, wc_campos, wc_ordem1, wc_ordem2}, Me.carrega_cadastro_padrao_camposOperationCompleted, userState)
    End Sub
    
    Private Sub Oncarrega_cadastro_padrao_camposOperationCompleted(ByVal arg As Object)
        ' The event name, handler and argument type all carry the carrega_cadastro_padrao_campos
        ' prefix. Renaming one of them means renaming all of them.
        If (Not (Me.carrega_cadastro_padrao_camposCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent carrega_cadastro_padrao_camposCompleted(Me, New carrega_cadastro_padrao_camposCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/consultar_estoque_com_vendas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function consultar_estoque_com_vendas(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataSet
        ' wd_inicio and wd_final are Date values sent as XML dateTime. Their order in the array
        ' decides which one the service treats as the start of the range.
        Dim results() As Object = Me.Invoke("consultar_estoque_com_vendas", New Object() {wn_registro, wn_codigomodelo, wd_inicio, wd_final})
        ' Nothing passes through as Nothing for a missing DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub consultar_estoque_com_vendasAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date)
        ' Keeps the date order wd_inicio then wd_final when forwarding, so both overloads build
        ' the same request.
        Me.consultar_estoque_com_vendasAsync(wn_registro, wn_codigomodelo, wd_inicio, wd_final, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub consultar_estoque_com_vendasAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal userState As Object)
        If (Me.consultar_estoque_com_vendasOperationCompleted Is Nothing) Then
            Me.consultar_estoque_com_vendasOperationCompleted = AddressOf Me.Onconsultar_estoque_com_vendasOperationCompleted
        End If
        ' Both Date arguments are boxed into the Object array here. Their values are fixed when
        ' the call is started, not when it completes.
        Me.InvokeAsync("consultar_estoque_com_vendas", New Object() {wn_registro, wn_codigomodelo, wd_inicio, wd_final}, Me.consultar_estoque_com_vendasOperationCompleted, userState)
    End Sub
    
    Private Sub Onconsultar_estoque_com_vendasOperationCompleted(ByVal arg As Object)
        ' The same completion rule applies to the dated query: the DataSet reaches subscribers
        ' only through consultar_estoque_com_vendasCompleted.
        If (Not (Me.consultar_estoque_com_vendasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent consultar_estoque_com_vendasCompleted(Me, New consultar_estoque_com_vendasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/consultar_estoque_vendas_compras", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function consultar_estoque_vendas_compras(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wd_vendasinicio As Date, ByVal wd_vendasfinal As Date, ByVal wd_recebidoinicio As Date, ByVal wd_recebidofinal As Date, ByVal wd_receberinicio As Date, ByVal wd_receberfinal As Date, ByVal wn_codloja As Integer) As System.Data.DataSet
        ' Nine arguments: three date pairs followed by wn_codloja. The array order is the only
        ' thing that ties each date to its pair on the service. Reordering the parameters without
        ' reordering this array would send a start date as an end date.
        Dim results() As Object = Me.Invoke("consultar_estoque_vendas_compras", New Object() {wn_registro, wn_codigomodelo, wd_vendasinicio, wd_vendasfinal, wd_recebidoinicio, wd_recebidofinal, wd_receberinicio, wd_receberfinal, wn_codloja})
        ' The response DataSet is cast directly, and a missing result gives Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub consultar_estoque_vendas_comprasAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wd_vendasinicio As Date, ByVal wd_vendasfinal As Date, ByVal wd_recebidoinicio As Date, ByVal wd_recebidofinal As Date, ByVal wd_receberinicio As Date, ByVal wd_receberfinal As Date, ByVal wn_codloja As Integer)
        ' Forwards all nine values in the same order, with a Nothing state.
        Me.consultar_estoque_vendas_comprasAsync(wn_registro, wn_codigomodelo, wd_vendasinicio, wd_vendasfinal, wd_recebidoinicio, wd_recebidofinal, wd_receberinicio, wd_receberfinal, wn_codloja, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub consultar_estoque_vendas_comprasAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wd_vendasinicio As Date, ByVal wd_vendasfinal As Date, ByVal wd_recebidoinicio As Date, ByVal wd_recebidofinal As Date, ByVal wd_receberinicio As Date, ByVal wd_receberfinal As Date, ByVal wn_codloja As Integer, ByVal userState As Object)
        If (Me.consultar_estoque_vendas_comprasOperationCompleted Is Nothing) Then
            Me.consultar_estoque_vendas_comprasOperationCompleted = AddressOf Me.Onconsultar_estoque_vendas_comprasOperationCompleted
        End If
        ' The argument array here must be kept identical in order to the one in the synchronous
        ' consultar_estoque_vendas_compras, or the two forms would query different ranges.
        Me.InvokeAsync("consultar_estoque_vendas_compras", New Object() {wn_registro, wn_codigomodelo, wd_vendasinicio, wd_vendasfinal, wd_recebidoinicio, wd_recebidofinal, wd_receberinicio, wd_receberfinal, wn_codloja}, Me.consultar_estoque_vendas_comprasOperationCompleted, userState)
    End Sub
    
    Private Sub Onconsultar_estoque_vendas_comprasOperationCompleted(ByVal arg As Object)
        ' Raises consultar_estoque_vendas_comprasCompleted only when a handler exists. The
        ' nine-argument request still runs on the server either way.
        If (Not (Me.consultar_estoque_vendas_comprasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent consultar_estoque_vendas_comprasCompleted(Me, New consultar_estoque_vendas_comprasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/consultar_estoque_vendas_compras_agrupado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function consultar_estoque_vendas_compras_agrupado(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wd_vendasinicio As Date, ByVal wd_vendasfinal As Date, ByVal wd_recebidoinicio As Date, ByVal wd_recebidofinal As Date, ByVal wd_receberinicio As Date, ByVal wd_receberfinal As Date, ByVal wn_codmodelocor As Integer) As System.Data.DataSet
        ' Same first eight arguments as consultar_estoque_vendas_compras, but the ninth is
        ' wn_codmodelocor where that call sends wn_codloja. The two must not be swapped when
        ' switching between them.
        Dim results() As Object = Me.Invoke("consultar_estoque_vendas_compras_agrupado", New Object() {wn_registro, wn_codigomodelo, wd_vendasinicio, wd_vendasfinal, wd_recebidoinicio, wd_recebidofinal, wd_receberinicio, wd_receberfinal, wn_codmodelocor})
        ' Nothing for an absent result, otherwise the DataSet exactly as deserialized.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub consultar_estoque_vendas_compras_agrupadoAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wd_vendasinicio As Date, ByVal wd_vendasfinal As Date, ByVal wd_recebidoinicio As Date, ByVal wd_recebidofinal As Date, ByVal wd_receberinicio As Date, ByVal wd_receberfinal As Date, ByVal wn_codmodelocor As Integer)
        ' The ninth value forwarded is wn_codmodelocor, consistent with the synchronous function.
        Me.consultar_estoque_vendas_compras_agrupadoAsync(wn_registro, wn_codigomodelo, wd_vendasinicio, wd_vendasfinal, wd_recebidoinicio, wd_recebidofinal, wd_receberinicio, wd_receberfinal, wn_codmodelocor, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub consultar_estoque_vendas_compras_agrupadoAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wd_vendasinicio As Date, ByVal wd_vendasfinal As Date, ByVal wd_recebidoinicio As Date, ByVal wd_recebidofinal As Date, ByVal wd_receberinicio As Date, ByVal wd_receberfinal As Date, ByVal wn_codmodelocor As Integer, ByVal userState As Object)
        If (Me.consultar_estoque_vendas_compras_agrupadoOperationCompleted Is Nothing) Then
            Me.consultar_estoque_vendas_compras_agrupadoOperationCompleted = AddressOf Me.Onconsultar_estoque_vendas_compras_agrupadoOperationCompleted
        End If
        ' This operation has its own callback field, separate from
        ' consultar_estoque_vendas_compras, so completions of the two queries never cross over.
        Me.InvokeAsync("consultar_estoque_vendas_compras_agrupado", New Object() {wn_registro, wn_codigomodelo, wd_vendasinicio, wd_vendasfinal, wd_recebidoinicio, wd_recebidofinal, wd_receberinicio, wd_receberfinal, wn_codmodelocor}, Me.consultar_estoque_vendas_compras_agrupadoOperationCompleted, userState)
    End Sub
    
    Private Sub Onconsultar_estoque_vendas_compras_agrupadoOperationCompleted(ByVal arg As Object)
        ' Unpacking into the typed argument happens only for subscribed events, as in the other
        ' completion handlers.
        If (Not (Me.consultar_estoque_vendas_compras_agrupadoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent consultar_estoque_vendas_compras_agrupadoCompleted(Me, New consultar_estoque_vendas_compras_agrupadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/carrega_giro_modelo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function carrega_giro_modelo(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal wd_dtincio As Date, ByVal wd_dtfinal As Date, ByVal wn_codmodelocor As Integer) As System.Data.DataTable
        ' The argument named wd_dtincio comes third and wd_dtfinal fourth. wn_codmodelocor comes
        ' last here, unlike the grouped query above, where it follows six dates.
        Dim results() As Object = Me.Invoke("carrega_giro_modelo", New Object() {wn_registro, wn_codmodelo, wd_dtincio, wd_dtfinal, wn_codmodelocor})
        ' Returns a DataTable. Callers get Nothing, not an empty table, if the response has no
        ' value.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub carrega_giro_modeloAsync(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal wd_dtincio As Date, ByVal wd_dtfinal As Date, ByVal wn_codmodelocor As Integer)
        ' Passes the five arguments on in the same positions as the synchronous function.
        Me.carrega_giro_modeloAsync(wn_registro, wn_codmodelo, wd_dtincio, wd_dtfinal, wn_codmodelocor, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub carrega_giro_modeloAsync(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal wd_dtincio As Date, ByVal wd_dtfinal As Date, ByVal wn_codmodelocor As Integer, ByVal userState As Object)
        If (Me.carrega_giro_modeloOperationCompleted Is Nothing) Then
            Me.carrega_giro_modeloOperationCompleted = AddressOf Me.Oncarrega_giro_modeloOperationCompleted
        End If
        ' The Date values are captured in the array when the call starts, so changing the caller's
        ' variables later has no effect on this request.
        Me.InvokeAsync("carrega_giro_modelo", New Object() {wn_registro, wn_codmodelo, wd_dtincio, wd_dtfinal, wn_codmodelocor}, Me.carrega_giro_modeloOperationCompleted, userState)
    End Sub
    
    Private Sub Oncarrega_giro_modeloOperationCompleted(ByVal arg As Object)
        ' As elsewhere, the callback does nothing when carrega_giro_modeloCompleted has no
        ' handlers.
        If (Not (Me.carrega_giro_modeloCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent carrega_giro_modeloCompleted(Me, New carrega_giro_modeloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/atualizar_tabelas_padrao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function atualizar_tabelas_padrao(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, Optional ByVal wc_tabelacodigo As String = "", Optional ByVal wc_campocodigo As String = "", Optional ByVal wn_voltarchave As Integer = 0) As System.Data.DataTable
        ' The optional parameters have defaults of an empty string, an empty string and 0. These
        ' defaults are always sent explicitly in the request, so the service cannot tell an
        ' omitted argument from one passed with those values. Both DataTables need a TableName to
        ' serialize.
        Dim results() As Object = Me.Invoke("atualizar_tabelas_padrao", New Object() {wn_registro, tbTabelas, tbCampos, wc_tabelacodigo, wc_campocodigo, wn_voltarchave})
        ' A DataTable comes back. Whether it holds any key information depends on the service, and
        ' the proxy only casts it.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub atualizar_tabelas_padraoAsync(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal wc_tabelacodigo As String, ByVal wc_campocodigo As String, ByVal wn_voltarchave As Integer)
        ' The asynchronous overloads declare no optional parameters, so callers must pass
        ' wc_tabelacodigo, wc_campocodigo and wn_voltarchave themselves, for example "", "" and 0,
        ' to match the synchronous defaults.
        Me.atualizar_tabelas_padraoAsync(wn_registro, tbTabelas, tbCampos, wc_tabelacodigo, wc_campocodigo, wn_voltarchave, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub atualizar_tabelas_padraoAsync(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal wc_tabelacodigo As String, ByVal wc_campocodigo As String, ByVal wn_voltarchave As Integer, ByVal userState As Object)
        If (Me.atualizar_tabelas_padraoOperationCompleted Is Nothing) Then
            Me.atualizar_tabelas_padraoOperationCompleted = AddressOf Me.Onatualizar_tabelas_padraoOperationCompleted
        End If
        ' Sends both tables and the three trailing values in the same order as the synchronous
        ' form, so either entry point sends the same request for the same inputs.
        Me.InvokeAsync("atualizar_tabelas_padrao", New Object() {wn_registro, tbTabelas, tbCampos, wc_tabelacodigo, wc_campocodigo, wn_voltarchave}, Me.atualizar_tabelas_padraoOperationCompleted, userState)
    End Sub
    
    Private Sub Onatualizar_tabelas_padraoOperationCompleted(ByVal arg As Object)
        ' Ends the pattern shared by every operation in this class: if no handler is attached, the
        ' result returned by atualizar_tabelas_padrao is discarded.
        If (Not (Me.atualizar_tabelas_padraoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent atualizar_tabelas_padraoCompleted(Me, New atualizar_tabelas_padraoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
