' Wraps six stock and purchasing queries of a remote SOAP web service as methods of a client proxy
' class, each returning an ADO.NET DataSet or DataTable built by the server. Every operation comes
' in three forms: a blocking function that calls the base class Invoke and casts the first result,
' a pair of Async subs that queue the same request through InvokeAsync, and a private callback
' that turns the base class completion data into a typed Completed event. The async path keeps one
' callback delegate field per operation, created on first use and then reused. The operation name
' string must match both the function name and the SOAP action, because the base class finds each
' method's serialization settings by that name.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_EstoquePassadoTeoricoPadrao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_EstoquePassadoTeoricoPadrao(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_marca As Integer, ByVal wn_tipoconsula As Integer, ByVal wn_resultado As Integer) As System.Data.DataSet
        ' Invoke finds this method's attribute by the name passed and serializes the five
        ' integers, in the order listed, as a wrapped document-literal request. It blocks until
        ' the response arrives, and a SOAP fault or transport failure is thrown as an exception
        ' rather than returned.
        Dim results() As Object = Me.Invoke("dsCR_EstoquePassadoTeoricoPadrao", New Object() {wn_registro, wn_codigoloja, wn_marca, wn_tipoconsula, wn_resultado})
        ' The first element of the result array is the return value. If the response carried no
        ' data set, the cast yields Nothing instead of throwing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_EstoquePassadoTeoricoPadraoAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_marca As Integer, ByVal wn_tipoconsula As Integer, ByVal wn_resultado As Integer)
        ' With Nothing as the user state, this call's completion event cannot be told apart from
        ' other calls by its state, so use the longer overload when several requests run at once.
        Me.dsCR_EstoquePassadoTeoricoPadraoAsync(wn_registro, wn_codigoloja, wn_marca, wn_tipoconsula, wn_resultado, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_EstoquePassadoTeoricoPadraoAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_marca As Integer, ByVal wn_tipoconsula As Integer, ByVal wn_resultado As Integer, ByVal userState As Object)
        ' The callback delegate is built only on the first async call and stored in the field, so
        ' later calls reuse one delegate instead of allocating a new one each time.
        If (Me.dsCR_EstoquePassadoTeoricoPadraoOperationCompleted Is Nothing) Then
            Me.dsCR_EstoquePassadoTeoricoPadraoOperationCompleted = AddressOf Me.OndsCR_EstoquePassadoTeoricoPadraoOperationCompleted
        End If
        ' Returns at once. The argument array must keep the same order and count as in the
        ' blocking call, because the base class maps it by position onto the method's parameters.
        ' The callback is posted back to the synchronization context captured here, such as a UI
        ' thread.
        Me.InvokeAsync("dsCR_EstoquePassadoTeoricoPadrao", New Object() {wn_registro, wn_codigoloja, wn_marca, wn_tipoconsula, wn_resultado}, Me.dsCR_EstoquePassadoTeoricoPadraoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the async request finishes, whether it succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OndsCR_EstoquePassadoTeoricoPadraoOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing when no handler is attached, and checking it
        ' first avoids building event arguments that nobody would receive.
        If (Not (Me.dsCR_EstoquePassadoTeoricoPadraoCompletedEvent) Is Nothing) Then
            ' The argument arrives typed as Object and holds the base class completion data: the
            ' raw result array, any error, the cancel flag and the caller's user state.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive this proxy as sender. Error and Cancelled are passed through
            ' unchanged, so a handler must check them before trusting the results.
            RaiseEvent dsCR_EstoquePassadoTeoricoPadraoCompleted(Me, New dsCR_EstoquePassadoTeoricoPadraoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_EstoquePassadoTeorico", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_EstoquePassadoTeorico(ByVal wn_registro As Integer, ByVal wd_dia As Date, ByVal wn_codigoloja As Integer, ByVal wn_marca As Integer, ByVal wn_tipoconsula As Integer) As System.Data.DataSet
        ' Same blocking pattern with a Date as the second argument. It travels as an XML dateTime,
        ' so the value's Kind decides whether a time-zone offset is sent.
        Dim results() As Object = Me.Invoke("dsCR_EstoquePassadoTeorico", New Object() {wn_registro, wd_dia, wn_codigoloja, wn_marca, wn_tipoconsula})
        ' Cast of the first result element to DataSet, as in the operation above.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_EstoquePassadoTeoricoAsync(ByVal wn_registro As Integer, ByVal wd_dia As Date, ByVal wn_codigoloja As Integer, ByVal wn_marca As Integer, ByVal wn_tipoconsula As Integer)
        ' Forwards with a Nothing user state; see the first operation for what that means when
        ' calls overlap.
        Me.dsCR_EstoquePassadoTeoricoAsync(wn_registro, wd_dia, wn_codigoloja, wn_marca, wn_tipoconsula, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_EstoquePassadoTeoricoAsync(ByVal wn_registro As Integer, ByVal wd_dia As Date, ByVal wn_codigoloja As Integer, ByVal wn_marca As Integer, ByVal wn_tipoconsula As Integer, ByVal userState As Object)
        ' Lazy one-time creation of this operation's own callback delegate, which is separate from
        ' the other operations' delegates.
        If (Me.dsCR_EstoquePassadoTeoricoOperationCompleted Is Nothing) Then
            Me.dsCR_EstoquePassadoTeoricoOperationCompleted = AddressOf Me.OndsCR_EstoquePassadoTeoricoOperationCompleted
        End If
        ' The Date stays in second position here, matching the blocking call; swapping it with an
        ' integer would break serialization against the method's parameters.
        Me.InvokeAsync("dsCR_EstoquePassadoTeorico", New Object() {wn_registro, wd_dia, wn_codigoloja, wn_marca, wn_tipoconsula}, Me.dsCR_EstoquePassadoTeoricoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCR_EstoquePassadoTeoricoOperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler is attached to this operation's Completed event.
        If (Not (Me.dsCR_EstoquePassadoTeoricoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in this operation's own event argument type, so handlers
            ' of the other operations are not called.
            RaiseEvent dsCR_EstoquePassadoTeoricoCompleted(Me, New dsCR_EstoquePassadoTeoricoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_compras_e_cotas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_compras_e_cotas(ByVal wn_registro As Integer, ByVal wd_dtentrega1 As Date, ByVal wd_dtentrega2 As Date, ByVal tbMesAno As System.Data.DataTable) As System.Data.DataSet
        ' The DataTable argument is serialized into the request together with its schema. .NET
        ' refuses to serialize a DataTable whose TableName is not set, so tbMesAno needs a name
        ' before this call.
        Dim results() As Object = Me.Invoke("dsCR_compras_e_cotas", New Object() {wn_registro, wd_dtentrega1, wd_dtentrega2, tbMesAno})
        ' The caller still gets a DataSet back, even though it sent a DataTable.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_compras_e_cotasAsync(ByVal wn_registro As Integer, ByVal wd_dtentrega1 As Date, ByVal wd_dtentrega2 As Date, ByVal tbMesAno As System.Data.DataTable)
        ' Four business arguments plus a Nothing user state.
        Me.dsCR_compras_e_cotasAsync(wn_registro, wd_dtentrega1, wd_dtentrega2, tbMesAno, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_compras_e_cotasAsync(ByVal wn_registro As Integer, ByVal wd_dtentrega1 As Date, ByVal wd_dtentrega2 As Date, ByVal tbMesAno As System.Data.DataTable, ByVal userState As Object)
        ' First async call for this operation creates its callback; later calls reuse it.
        If (Me.dsCR_compras_e_cotasOperationCompleted Is Nothing) Then
            Me.dsCR_compras_e_cotasOperationCompleted = AddressOf Me.OndsCR_compras_e_cotasOperationCompleted
        End If
        ' Both delivery dates go out in the order given, and the proxy does not check that the
        ' first is on or before the second.
        Me.InvokeAsync("dsCR_compras_e_cotas", New Object() {wn_registro, wd_dtentrega1, wd_dtentrega2, tbMesAno}, Me.dsCR_compras_e_cotasOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCR_compras_e_cotasOperationCompleted(ByVal arg As Object)
        ' The event is raised only when at least one handler is attached.
        If (Not (Me.dsCR_compras_e_cotasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes through the results, error, cancel flag and user state exactly as the base
            ' class reported them.
            RaiseEvent dsCR_compras_e_cotasCompleted(Me, New dsCR_compras_e_cotasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_estoque_por_marca_atualizar_receber", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_estoque_por_marca_atualizar_receber(ByVal wn_registro As Integer, ByVal wn_tipocor As Integer, ByVal wd_dtincio As Date, ByVal wd_dtfinal As Date, ByVal wn_codloja As Integer, ByVal wn_codmarca As Integer, ByVal wn_codfornecedor As Integer) As System.Data.DataTable
        ' Unlike the three operations above, this one returns a single DataTable, so the response
        ' must hold a table. If it holds another type, the cast throws an InvalidCastException.
        Dim results() As Object = Me.Invoke("dsCR_estoque_por_marca_atualizar_receber", New Object() {wn_registro, wn_tipocor, wd_dtincio, wd_dtfinal, wn_codloja, wn_codmarca, wn_codfornecedor})
        ' The result is cast to DataTable, not DataSet.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_estoque_por_marca_atualizar_receberAsync(ByVal wn_registro As Integer, ByVal wn_tipocor As Integer, ByVal wd_dtincio As Date, ByVal wd_dtfinal As Date, ByVal wn_codloja As Integer, ByVal wn_codmarca As Integer, ByVal wn_codfornecedor As Integer)
        ' Forwards all seven arguments unchanged, plus a Nothing user state.
        Me.dsCR_estoque_por_marca_atualizar_receberAsync(wn_registro, wn_tipocor, wd_dtincio, wd_dtfinal, wn_codloja, wn_codmarca, wn_codfornecedor, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_estoque_por_marca_atualizar_receberAsync(ByVal wn_registro As Integer, ByVal wn_tipocor As Integer, ByVal wd_dtincio As Date, ByVal wd_dtfinal As Date, ByVal wn_codloja As Integer, ByVal wn_codmarca As Integer, ByVal wn_codfornecedor As Integer, ByVal userState As Object)
        ' Lazy creation of the callback delegate for this operation.
        If (Me.dsCR_estoque_por_marca_atualizar_receberOperationCompleted Is Nothing) Then
            Me.dsCR_estoque_por_marca_atualizar_receberOperationCompleted = AddressOf Me.OndsCR_estoque_por_marca_atualizar_receberOperationCompleted
        End If
        ' Seven arguments, with the store code before the brand and supplier codes, in the same
        ' order as the blocking call.
        Me.InvokeAsync("dsCR_estoque_por_marca_atualizar_receber", New Object() {wn_registro, wn_tipocor, wd_dtincio, wd_dtfinal, wn_codloja, wn_codmarca, wn_codfornecedor}, Me.dsCR_estoque_por_marca_atualizar_receberOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCR_estoque_por_marca_atualizar_receberOperationCompleted(ByVal arg As Object)
        ' No handler means the completion data is dropped without any event.
        If (Not (Me.dsCR_estoque_por_marca_atualizar_receberCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers must check Error before reading the table, because a failed call still
            ' reaches this line.
            RaiseEvent dsCR_estoque_por_marca_atualizar_receberCompleted(Me, New dsCR_estoque_por_marca_atualizar_receberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_estoque_por_marca_atualizar_receber_variaslojas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_estoque_por_marca_atualizar_receber_variaslojas(ByVal wn_registro As Integer, ByVal wn_tipocor As Integer, ByVal wd_dtincio As Date, ByVal wd_dtfinal As Date, ByVal wn_codmarca As Integer, ByVal wn_codfornecedor As Integer, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' Takes a table of stores instead of the single store code used by the previous operation.
        ' Like any DataTable argument, it must have a TableName to be serialized.
        Dim results() As Object = Me.Invoke("dsCR_estoque_por_marca_atualizar_receber_variaslojas", New Object() {wn_registro, wn_tipocor, wd_dtincio, wd_dtfinal, wn_codmarca, wn_codfornecedor, tbLojas})
        ' The result comes back as one DataTable, whatever the number of rows in tbLojas.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_estoque_por_marca_atualizar_receber_variaslojasAsync(ByVal wn_registro As Integer, ByVal wn_tipocor As Integer, ByVal wd_dtincio As Date, ByVal wd_dtfinal As Date, ByVal wn_codmarca As Integer, ByVal wn_codfornecedor As Integer, ByVal tbLojas As System.Data.DataTable)
        ' Same arguments as the blocking call, with Nothing added as user state.
        Me.dsCR_estoque_por_marca_atualizar_receber_variaslojasAsync(wn_registro, wn_tipocor, wd_dtincio, wd_dtfinal, wn_codmarca, wn_codfornecedor, tbLojas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_estoque_por_marca_atualizar_receber_variaslojasAsync(ByVal wn_registro As Integer, ByVal wn_tipocor As Integer, ByVal wd_dtincio As Date, ByVal wd_dtfinal As Date, ByVal wn_codmarca As Integer, ByVal wn_codfornecedor As Integer, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        ' The delegate is created once for this operation and reused by later calls.
        If (Me.dsCR_estoque_por_marca_atualizar_receber_variaslojasOperationCompleted Is Nothing) Then
            Me.dsCR_estoque_por_marca_atualizar_receber_variaslojasOperationCompleted = AddressOf Me.OndsCR_estoque_por_marca_atualizar_receber_variaslojasOperationCompleted
        End If
        ' tbLojas goes last here, after the supplier code, matching the blocking signature.
        Me.InvokeAsync("dsCR_estoque_por_marca_atualizar_receber_variaslojas", New Object() {wn_registro, wn_tipocor, wd_dtincio, wd_dtfinal, wn_codmarca, wn_codfornecedor, tbLojas}, Me.dsCR_estoque_por_marca_atualizar_receber_variaslojasOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCR_estoque_por_marca_atualizar_receber_variaslojasOperationCompleted(ByVal arg As Object)
        ' Skips building event arguments when no handler is attached.
        If (Not (Me.dsCR_estoque_por_marca_atualizar_receber_variaslojasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises this operation's own Completed event with the unchanged completion data.
            RaiseEvent dsCR_estoque_por_marca_atualizar_receber_variaslojasCompleted(Me, New dsCR_estoque_por_marca_atualizar_receber_variaslojasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_Estoque_Geral_CompletoNovo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_Estoque_Geral_CompletoNovo(ByVal wn_registro As Integer, ByVal wl_detalhado_cor As Boolean, ByVal wn_cod_marca As Integer, ByVal wn_codfornecedor As Integer, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' The Boolean is serialized as an XML true or false. The store set is sent as a DataTable
        ' again, with the same naming requirement.
        Dim results() As Object = Me.Invoke("dsCR_Estoque_Geral_CompletoNovo", New Object() {wn_registro, wl_detalhado_cor, wn_cod_marca, wn_codfornecedor, tbLojas})
        ' Cast of the single returned table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_Estoque_Geral_CompletoNovoAsync(ByVal wn_registro As Integer, ByVal wl_detalhado_cor As Boolean, ByVal wn_cod_marca As Integer, ByVal wn_codfornecedor As Integer, ByVal tbLojas As System.Data.DataTable)
        ' Forwards with a Nothing user state.
        Me.dsCR_Estoque_Geral_CompletoNovoAsync(wn_registro, wl_detalhado_cor, wn_cod_marca, wn_codfornecedor, tbLojas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_Estoque_Geral_CompletoNovoAsync(ByVal wn_registro As Integer, ByVal wl_detalhado_cor As Boolean, ByVal wn_cod_marca As Integer, ByVal wn_codfornecedor As Integer, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        ' Lazy one-time creation of this operation's callback delegate.
        If (Me.dsCR_Estoque_Geral_CompletoNovoOperationCompleted Is Nothing) Then
            Me.dsCR_Estoque_Geral_CompletoNovoOperationCompleted = AddressOf Me.OndsCR_Estoque_Geral_CompletoNovoOperationCompleted
        End If
        ' The argument order must match the blocking call: flag, brand, supplier, then the store
        ' table.
        Me.InvokeAsync("dsCR_Estoque_Geral_CompletoNovo", New Object() {wn_registro, wl_detalhado_cor, wn_cod_marca, wn_codfornecedor, tbLojas}, Me.dsCR_Estoque_Geral_CompletoNovoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCR_Estoque_Geral_CompletoNovoOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when no handler is attached.
        If (Not (Me.dsCR_Estoque_Geral_CompletoNovoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Completion data is forwarded as received; a cancelled call still raises the event,
            ' with Cancelled set.
            RaiseEvent dsCR_Estoque_Geral_CompletoNovoCompleted(Me, New dsCR_Estoque_Geral_CompletoNovoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_Estoque_Movimentacao_Marca", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_Estoque_Movimentacao_Marca(ByVal wn_registro As Integer, ByVal wl_detalhado_cor As Boolean, ByVal wn_cod_marca As Integer, ByVal wn_codloja As Integer, ByVal wd_dtinicial As Date) As System.Data.DataSet
        ' Returns a DataSet again and takes a single store code and one start date rather than a
        ' date range or store table.
        Dim results() As Object = Me.Invoke("dsCR_Estoque_Movimentacao_Marca", New Object() {wn_registro, wl_detalhado_cor, wn_cod_marca, wn_codloja, wd_dtinicial})
        ' The first element of the result array is cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_Estoque_Movimentacao_MarcaAsync(ByVal wn_registro As Integer, ByVal wl_detalhado_cor As Boolean, ByVal wn_cod_marca As Integer, ByVal wn_codloja As Integer, ByVal wd_dtinicial As Date)
        ' Adds a Nothing user state and delegates to the full overload.
        Me.dsCR_Estoque_Movimentacao_MarcaAsync(wn_registro, wl_detalhado_cor, wn_cod_marca, wn_codloja, wd_dtinicial, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_Estoque_Movimentacao_MarcaAsync(ByVal wn_registro As Integer, ByVal wl_detalhado_cor As Boolean, ByVal wn_cod_marca As Integer, ByVal wn_codloja As Integer, ByVal wd_dtinicial As Date, ByVal userState As Object)
        ' Created on first use so that every later async call for this operation shares one
        ' delegate.
        If (Me.dsCR_Estoque_Movimentacao_MarcaOperationCompleted Is Nothing) Then
            Me.dsCR_Estoque_Movimentacao_MarcaOperationCompleted = AddressOf Me.OndsCR_Estoque_Movimentacao_MarcaOperationCompleted
        End If
        ' The argument order follows the blocking call, ending with the start date.
        Me.InvokeAsync("dsCR_Estoque_Movimentacao_Marca", New Object() {wn_registro, wl_detalhado_cor, wn_cod_marca, wn_codloja, wd_dtinicial}, Me.dsCR_Estoque_Movimentacao_MarcaOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCR_Estoque_Movimentacao_MarcaOperationCompleted(ByVal arg As Object)
        ' The completion is ignored when no handler is attached.
        If (Not (Me.dsCR_Estoque_Movimentacao_MarcaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed event. The sender is this proxy, so one handler can serve several
            ' proxy instances by checking the sender.
            RaiseEvent dsCR_Estoque_Movimentacao_MarcaCompleted(Me, New dsCR_Estoque_Movimentacao_MarcaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
