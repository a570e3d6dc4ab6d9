' Client-side SOAP proxy calls for commission, finance, supplier, purchase-order and inventory
' queries, each returning a DataSet or DataTable from a remote service. Each operation has a
' blocking method that calls Invoke and casts the first result. It also has Async overloads that
' call InvokeAsync with a callback delegate held in a per-operation field. That callback turns the
' base class's completion arguments into a typed event for that operation. Every call runs through
' the base SoapHttpClientProtocol, so URL, credentials, timeout and cancellation settings on the
' instance apply to all of these operations alike.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ServiceNVRetaguarda
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts the call without blocking and returns at once; the outcome arrives later only through
    ''' the dsComissoesPremiosLojaCompleted event, so a caller must subscribe before the reply comes
    ''' back or the result is lost.
    ''' </summary>
    Public Overloads Sub dsComissoesPremiosLojaAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wl_meta As Integer, ByVal wn_ativovendedor As Integer, ByVal wl_exibircasa As Boolean, ByVal userState As Object)
        ' The callback delegate is created on the first async call and cached in the field, so
        ' later calls reuse one delegate instead of allocating a new one each time.
        If (Me.dsComissoesPremiosLojaOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so the completion handler always raises the event
            ' on the same proxy object that started the call.
            Me.dsComissoesPremiosLojaOperationCompleted = AddressOf Me.OndsComissoesPremiosLojaOperationCompleted
        End If
        ' The operation name must match a method of this class that carries the SOAP attribute,
        ' because the base class reads the message layout from it; the array must list the six
        ' values in that method's parameter order.
        Me.InvokeAsync("dsComissoesPremiosLoja", New Object() {wn_registro, wd_inicio, wd_final, wl_meta, wn_ativovendedor, wl_exibircasa}, Me.dsComissoesPremiosLojaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the base class finishes the request, whether it succeeded, failed or was
    ''' cancelled; a server fault or transport failure arrives here in invokeArgs.Error rather than
    ''' being thrown to the caller.
    ''' </summary>
    Private Sub OndsComissoesPremiosLojaOperationCompleted(ByVal arg As Object)
        ' The check uses the hidden backing field that Visual Basic creates for the event, so no
        ' argument object is built when no handler is attached, and the reply is then discarded.
        If (Not (Me.dsComissoesPremiosLojaCompletedEvent) Is Nothing) Then
            ' InvokeAsync passes an InvokeCompletedEventArgs to its callback, so the cast from
            ' Object holds for any callback wired through the Async overloads.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is handed back unchanged, which is how a handler matches this completion
            ' to the call that started it when several calls of this operation are in flight.
            RaiseEvent dsComissoesPremiosLojaCompleted(Me, New dsComissoesPremiosLojaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal wrapped style puts the parameters inside a single element named after the
    ''' operation in the given namespace; the first attribute argument is sent as the SOAPAction
    ''' header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsComissoesPremiosEvolucao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsComissoesPremiosEvolucao(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wn_ativovendedor As Integer, ByVal wl_exibircasa As Boolean) As System.Data.DataSet
        ' Blocks the calling thread until the response is parsed or the instance timeout expires;
        ' server faults surface as a SoapException, and network failures as a WebException.
        Dim results() As Object = Me.Invoke("dsComissoesPremiosEvolucao", New Object() {wn_registro, wd_inicio, wd_final, wn_codloja, wn_ativovendedor, wl_exibircasa})
        ' Index 0 holds the return value; with Option Strict Off the CType still fails at run time
        ' if the deserialized object is not a DataSet, while a missing result casts to Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as user state, so the completion event cannot tell this call apart from
    ''' others of the same operation, and CancelAsync has no token to target it by.
    ''' </summary>
    Public Overloads Sub dsComissoesPremiosEvolucaoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wn_ativovendedor As Integer, ByVal wl_exibircasa As Boolean)
        Me.dsComissoesPremiosEvolucaoAsync(wn_registro, wd_inicio, wd_final, wn_codloja, wn_ativovendedor, wl_exibircasa, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same shape as the comission-by-store overload: the delegate is bound lazily, the six values
    ''' are packed in signature order, and userState rides through to the completed event.
    ''' </summary>
    Public Overloads Sub dsComissoesPremiosEvolucaoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wn_ativovendedor As Integer, ByVal wl_exibircasa As Boolean, ByVal userState As Object)
        If (Me.dsComissoesPremiosEvolucaoOperationCompleted Is Nothing) Then
            Me.dsComissoesPremiosEvolucaoOperationCompleted = AddressOf Me.OndsComissoesPremiosEvolucaoOperationCompleted
        End If
        ' The wn_codloja value sits in the fourth slot, where the store overload above puts
        ' wl_meta; swapping slots would send a value under the wrong parameter element.
        Me.InvokeAsync("dsComissoesPremiosEvolucao", New Object() {wn_registro, wd_inicio, wd_final, wn_codloja, wn_ativovendedor, wl_exibircasa}, Me.dsComissoesPremiosEvolucaoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Mirrors the other completion handlers: it only wraps the four fields of the base arguments
    ''' into the operation's typed event arguments and raises the event.
    ''' </summary>
    Private Sub OndsComissoesPremiosEvolucaoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsComissoesPremiosEvolucaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsComissoesPremiosEvolucaoCompleted(Me, New dsComissoesPremiosEvolucaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes only integers, so the request body carries three numeric elements and no dates; month
    ''' and year are sent as plain numbers, not as a Date.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsFinanceiro_acompanhamento_dravevex", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsFinanceiro_acompanhamento_dravevex(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As System.Data.DataTable
        ' For wn_registro 7, wn_mes 3 and wn_ano 1 the array is {7, 3, 1}, and the elements are
        ' written in that order inside the wrapper element.
        Dim results() As Object = Me.Invoke("dsFinanceiro_acompanhamento_dravevex", New Object() {wn_registro, wn_mes, wn_ano})
        ' The reply is read as a single DataTable; XmlSerializer rebuilds it from the schema and
        ' diffgram that travel with the response.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' The convenience overload adds only a Nothing user state and forwards to the four-argument
    ''' overload below.
    ''' </summary>
    Public Overloads Sub dsFinanceiro_acompanhamento_dravevexAsync(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer)
        Me.dsFinanceiro_acompanhamento_dravevexAsync(wn_registro, wn_mes, wn_ano, Nothing)
    End Sub
    
    ''' <summary>
    ''' Repeated calls before the first one completes all share the one cached delegate, so
    ''' completions arrive in whatever order the server answers, not in call order.
    ''' </summary>
    Public Overloads Sub dsFinanceiro_acompanhamento_dravevexAsync(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal userState As Object)
        If (Me.dsFinanceiro_acompanhamento_dravevexOperationCompleted Is Nothing) Then
            Me.dsFinanceiro_acompanhamento_dravevexOperationCompleted = AddressOf Me.OndsFinanceiro_acompanhamento_dravevexOperationCompleted
        End If
        ' The three integers are boxed into the Object array here; the base class serializes them
        ' by position against the blocking method's signature.
        Me.InvokeAsync("dsFinanceiro_acompanhamento_dravevex", New Object() {wn_registro, wn_mes, wn_ano}, Me.dsFinanceiro_acompanhamento_dravevexOperationCompleted, userState)
    End Sub
    
    Private Sub OndsFinanceiro_acompanhamento_dravevexOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the data returned by the server is dropped and no error is reported
        ' anywhere.
        If (Not (Me.dsFinanceiro_acompanhamento_dravevexCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsFinanceiro_acompanhamento_dravevexCompleted(Me, New dsFinanceiro_acompanhamento_dravevexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a DataSet rather than a DataTable, so the caller may receive several related tables
    ''' in one reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsFinanceiro_consulta_conciliacao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsFinanceiro_consulta_conciliacao(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipodata As Integer, ByVal wn_status As Integer) As System.Data.DataSet
        ' Both Date values are serialized as xsd:dateTime, so their time of day travels with them;
        ' wn_tipodata and wn_status go as plain integers whose meaning is decided by the server.
        Dim results() As Object = Me.Invoke("dsFinanceiro_consulta_conciliacao", New Object() {wn_registro, wd_inicio, wd_final, wn_tipodata, wn_status})
        ' The first result is cast straight to DataSet; nothing here checks for tables or rows, so
        ' callers must handle an empty DataSet themselves.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub dsFinanceiro_consulta_conciliacaoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipodata As Integer, ByVal wn_status As Integer)
        ' Forwards with Nothing as user state, following the same pattern as the other
        ' single-purpose overloads.
        Me.dsFinanceiro_consulta_conciliacaoAsync(wn_registro, wd_inicio, wd_final, wn_tipodata, wn_status, Nothing)
    End Sub
    
    Public Overloads Sub dsFinanceiro_consulta_conciliacaoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipodata As Integer, ByVal wn_status As Integer, ByVal userState As Object)
        ' The null test and assignment are not synchronized, so two threads starting the first
        ' call together may each create a delegate; both point at the same handler, so the outcome
        ' is the same.
        If (Me.dsFinanceiro_consulta_conciliacaoOperationCompleted Is Nothing) Then
            Me.dsFinanceiro_consulta_conciliacaoOperationCompleted = AddressOf Me.OndsFinanceiro_consulta_conciliacaoOperationCompleted
        End If
        ' Five values are sent, in the same order as the blocking call above, so the synchronous
        ' and asynchronous paths produce an identical request body.
        Me.InvokeAsync("dsFinanceiro_consulta_conciliacao", New Object() {wn_registro, wd_inicio, wd_final, wn_tipodata, wn_status}, Me.dsFinanceiro_consulta_conciliacaoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsFinanceiro_consulta_conciliacaoOperationCompleted(ByVal arg As Object)
        ' The typed event args are built only after confirming a handler exists, as in every
        ' completion handler on this proxy.
        If (Not (Me.dsFinanceiro_consulta_conciliacaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsFinanceiro_consulta_conciliacaoCompleted(Me, New dsFinanceiro_consulta_conciliacaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The widest signature on this proxy: seven values mixing Integer, Date and Boolean, all
    ''' serialized in declaration order inside the wrapper element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsFinanceiro_previsao_pedidos_mes_saldo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsFinanceiro_previsao_pedidos_mes_saldo(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_comprador As Integer, ByVal wl_somentesaldo As Boolean, ByVal wl_dataentregaalterada As Boolean, ByVal wn_loja As Integer) As System.Data.DataTable
        ' The two Booleans are written as xsd:boolean text, true or false, and wn_loja comes last,
        ' so it must stay the final array entry.
        Dim results() As Object = Me.Invoke("dsFinanceiro_previsao_pedidos_mes_saldo", New Object() {wn_registro, wd_inicio, wd_final, wn_comprador, wl_somentesaldo, wl_dataentregaalterada, wn_loja})
        ' A single DataTable comes back; if the server omits the result element, the cast yields
        ' Nothing instead of an empty table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub dsFinanceiro_previsao_pedidos_mes_saldoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_comprador As Integer, ByVal wl_somentesaldo As Boolean, ByVal wl_dataentregaalterada As Boolean, ByVal wn_loja As Integer)
        ' Keeps all seven values in order and appends Nothing as the user state for the
        ' eight-argument overload.
        Me.dsFinanceiro_previsao_pedidos_mes_saldoAsync(wn_registro, wd_inicio, wd_final, wn_comprador, wl_somentesaldo, wl_dataentregaalterada, wn_loja, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses its own cached delegate field, separate from every other operation, so completions of
    ''' this query never raise another operation's event.
    ''' </summary>
    Public Overloads Sub dsFinanceiro_previsao_pedidos_mes_saldoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_comprador As Integer, ByVal wl_somentesaldo As Boolean, ByVal wl_dataentregaalterada As Boolean, ByVal wn_loja As Integer, ByVal userState As Object)
        If (Me.dsFinanceiro_previsao_pedidos_mes_saldoOperationCompleted Is Nothing) Then
            Me.dsFinanceiro_previsao_pedidos_mes_saldoOperationCompleted = AddressOf Me.OndsFinanceiro_previsao_pedidos_mes_saldoOperationCompleted
        End If
        ' Argument order matches the blocking method; reordering the two Booleans here alone would
        ' send each value under the other's element name.
        Me.InvokeAsync("dsFinanceiro_previsao_pedidos_mes_saldo", New Object() {wn_registro, wd_inicio, wd_final, wn_comprador, wl_somentesaldo, wl_dataentregaalterada, wn_loja}, Me.dsFinanceiro_previsao_pedidos_mes_saldoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsFinanceiro_previsao_pedidos_mes_saldoOperationCompleted(ByVal arg As Object)
        ' A missing subscriber means the callback returns without doing anything, so the started
        ' request still costs a round trip.
        If (Not (Me.dsFinanceiro_previsao_pedidos_mes_saldoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsFinanceiro_previsao_pedidos_mes_saldoCompleted(Me, New dsFinanceiro_previsao_pedidos_mes_saldoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a string alongside the integer; the string is placed in the body as element text, so
    ''' XML-special characters are escaped by the serializer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsFornecedor_fornecedor_partenome", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsFornecedor_fornecedor_partenome(ByVal wn_registro As Integer, ByVal wc_Nome As String) As System.Data.DataTable
        ' wc_Nome passes through unchanged; any trimming or wildcard handling of the partial name
        ' is left to the server.
        Dim results() As Object = Me.Invoke("dsFornecedor_fornecedor_partenome", New Object() {wn_registro, wc_Nome})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Two-argument overload forwarding a Nothing user state.
    ''' </summary>
    Public Overloads Sub dsFornecedor_fornecedor_partenomeAsync(ByVal wn_registro As Integer, ByVal wc_Nome As String)
        Me.dsFornecedor_fornecedor_partenomeAsync(wn_registro, wc_Nome, Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the lazy-binding pattern; the delegate field is only ever assigned here.
    ''' </summary>
    Public Overloads Sub dsFornecedor_fornecedor_partenomeAsync(ByVal wn_registro As Integer, ByVal wc_Nome As String, ByVal userState As Object)
        If (Me.dsFornecedor_fornecedor_partenomeOperationCompleted Is Nothing) Then
            Me.dsFornecedor_fornecedor_partenomeOperationCompleted = AddressOf Me.OndsFornecedor_fornecedor_partenomeOperationCompleted
        End If
        ' Two values, {wn_registro, wc_Nome}, are packed for the request; for example, 5 and a
        ' partial name give {5, name}.
        Me.InvokeAsync("dsFornecedor_fornecedor_partenome", New Object() {wn_registro, wc_Nome}, Me.dsFornecedor_fornecedor_partenomeOperationCompleted, userState)
    End Sub
    
    Private Sub OndsFornecedor_fornecedor_partenomeOperationCompleted(ByVal arg As Object)
        ' Shares the guard pattern, so this operation's event fires only while at least one
        ' handler is attached.
        If (Not (Me.dsFornecedor_fornecedor_partenomeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsFornecedor_fornecedor_partenomeCompleted(Me, New dsFornecedor_fornecedor_partenomeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same two inputs and DataTable return as the plain partial-name lookup, but a different
    ''' operation name and SOAP action, so the server runs a separate query.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsFornecedor_fornecedor_partenome_pedcompra", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsFornecedor_fornecedor_partenome_pedcompra(ByVal wn_registro As Integer, ByVal wc_Nome As String) As System.Data.DataTable
        ' The operation string here must differ from the plain lookup's; if the two names are
        ' confused, the request reaches the wrong server method with a valid-looking body.
        Dim results() As Object = Me.Invoke("dsFornecedor_fornecedor_partenome_pedcompra", New Object() {wn_registro, wc_Nome})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub dsFornecedor_fornecedor_partenome_pedcompraAsync(ByVal wn_registro As Integer, ByVal wc_Nome As String)
        Me.dsFornecedor_fornecedor_partenome_pedcompraAsync(wn_registro, wc_Nome, Nothing)
    End Sub
    
    ''' <summary>
    ''' Binds its own callback field, so pending calls of this query and of the plain lookup never
    ''' share completion handling.
    ''' </summary>
    Public Overloads Sub dsFornecedor_fornecedor_partenome_pedcompraAsync(ByVal wn_registro As Integer, ByVal wc_Nome As String, ByVal userState As Object)
        If (Me.dsFornecedor_fornecedor_partenome_pedcompraOperationCompleted Is Nothing) Then
            Me.dsFornecedor_fornecedor_partenome_pedcompraOperationCompleted = AddressOf Me.OndsFornecedor_fornecedor_partenome_pedcompraOperationCompleted
        End If
        Me.InvokeAsync("dsFornecedor_fornecedor_partenome_pedcompra", New Object() {wn_registro, wc_Nome}, Me.dsFornecedor_fornecedor_partenome_pedcompraOperationCompleted, userState)
    End Sub
    
    Private Sub OndsFornecedor_fornecedor_partenome_pedcompraOperationCompleted(ByVal arg As Object)
        ' Handler presence is checked per event, so subscribing to the plain lookup's event gives
        ' no results for this one.
        If (Not (Me.dsFornecedor_fornecedor_partenome_pedcompraCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsFornecedor_fornecedor_partenome_pedcompraCompleted(Me, New dsFornecedor_fornecedor_partenome_pedcompraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes only wn_registro, so the request wrapper holds one element and the reply is a single
    ''' DataTable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsFornecedor_fornecedor_resumo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsFornecedor_fornecedor_resumo(ByVal wn_registro As Integer) As System.Data.DataTable
        ' A one-element array such as {42} is all that is sent for a wn_registro of 42.
        Dim results() As Object = Me.Invoke("dsFornecedor_fornecedor_resumo", New Object() {wn_registro})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards the lone integer plus a Nothing user state.
    ''' </summary>
    Public Overloads Sub dsFornecedor_fornecedor_resumoAsync(ByVal wn_registro As Integer)
        Me.dsFornecedor_fornecedor_resumoAsync(wn_registro, Nothing)
    End Sub
    
    ''' <summary>
    ''' The userState passed here is the one later found in the completed event's UserState
    ''' property.
    ''' </summary>
    Public Overloads Sub dsFornecedor_fornecedor_resumoAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        If (Me.dsFornecedor_fornecedor_resumoOperationCompleted Is Nothing) Then
            Me.dsFornecedor_fornecedor_resumoOperationCompleted = AddressOf Me.OndsFornecedor_fornecedor_resumoOperationCompleted
        End If
        Me.InvokeAsync("dsFornecedor_fornecedor_resumo", New Object() {wn_registro}, Me.dsFornecedor_fornecedor_resumoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsFornecedor_fornecedor_resumoOperationCompleted(ByVal arg As Object)
        ' With no handler attached, a fault from the server is also silently dropped, because
        ' Error is only read when building the event args.
        If (Not (Me.dsFornecedor_fornecedor_resumoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsFornecedor_fornecedor_resumoCompleted(Me, New dsFornecedor_fornecedor_resumoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same single-integer request and DataTable reply as the summary query, under a different
    ''' operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsFornecedor_fornecedor_indefinido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsFornecedor_fornecedor_indefinido(ByVal wn_registro As Integer) As System.Data.DataTable
        ' The operation name is the only difference from the summary call, so it selects which
        ' server query runs.
        Dim results() As Object = Me.Invoke("dsFornecedor_fornecedor_indefinido", New Object() {wn_registro})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Adds a Nothing user state and forwards.
    ''' </summary>
    Public Overloads Sub dsFornecedor_fornecedor_indefinidoAsync(ByVal wn_registro As Integer)
        Me.dsFornecedor_fornecedor_indefinidoAsync(wn_registro, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate field is filled on the first async call and kept for the life of this proxy
    ''' instance.
    ''' </summary>
    Public Overloads Sub dsFornecedor_fornecedor_indefinidoAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        If (Me.dsFornecedor_fornecedor_indefinidoOperationCompleted Is Nothing) Then
            Me.dsFornecedor_fornecedor_indefinidoOperationCompleted = AddressOf Me.OndsFornecedor_fornecedor_indefinidoOperationCompleted
        End If
        Me.InvokeAsync("dsFornecedor_fornecedor_indefinido", New Object() {wn_registro}, Me.dsFornecedor_fornecedor_indefinidoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsFornecedor_fornecedor_indefinidoOperationCompleted(ByVal arg As Object)
        ' Checks the backing field of this operation's event, not a shared one, before building
        ' typed args.
        If (Not (Me.dsFornecedor_fornecedor_indefinidoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsFornecedor_fornecedor_indefinidoCompleted(Me, New dsFornecedor_fornecedor_indefinidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a DataSet, so the reply may hold several tables for one purchase order, such as item
    ''' rows with associated data.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsImpPedidoCompra_pedido_item_foto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsImpPedidoCompra_pedido_item_foto(ByVal wn_registro As Integer, ByVal wn_cod_pedcompra As Integer) As System.Data.DataSet
        ' wn_cod_pedcompra is sent as a plain integer after wn_registro; the order is fixed by the
        ' blocking method's parameter list.
        Dim results() As Object = Me.Invoke("dsImpPedidoCompra_pedido_item_foto", New Object() {wn_registro, wn_cod_pedcompra})
        ' A large DataSet reply is fully buffered and deserialized before this line returns, which
        ' can be slow on the blocking path.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards both integers with a Nothing user state.
    ''' </summary>
    Public Overloads Sub dsImpPedidoCompra_pedido_item_fotoAsync(ByVal wn_registro As Integer, ByVal wn_cod_pedcompra As Integer)
        Me.dsImpPedidoCompra_pedido_item_fotoAsync(wn_registro, wn_cod_pedcompra, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily binds this operation's callback before starting the request, as in the other async
    ''' overloads.
    ''' </summary>
    Public Overloads Sub dsImpPedidoCompra_pedido_item_fotoAsync(ByVal wn_registro As Integer, ByVal wn_cod_pedcompra As Integer, ByVal userState As Object)
        If (Me.dsImpPedidoCompra_pedido_item_fotoOperationCompleted Is Nothing) Then
            Me.dsImpPedidoCompra_pedido_item_fotoOperationCompleted = AddressOf Me.OndsImpPedidoCompra_pedido_item_fotoOperationCompleted
        End If
        Me.InvokeAsync("dsImpPedidoCompra_pedido_item_foto", New Object() {wn_registro, wn_cod_pedcompra}, Me.dsImpPedidoCompra_pedido_item_fotoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsImpPedidoCompra_pedido_item_fotoOperationCompleted(ByVal arg As Object)
        ' The result is carried in invokeArgs.Results for the typed args to expose; this handler
        ' does not unpack or cast it.
        If (Not (Me.dsImpPedidoCompra_pedido_item_fotoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsImpPedidoCompra_pedido_item_fotoCompleted(Me, New dsImpPedidoCompra_pedido_item_fotoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two integers in, one DataTable out; wn_cod_loja names the store to the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsInventario_modelos_com_estoque", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsInventario_modelos_com_estoque(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer) As System.Data.DataTable
        ' Packed as {wn_registro, wn_cod_loja}; the same pair is also the first two entries of the
        ' marca variant below.
        Dim results() As Object = Me.Invoke("dsInventario_modelos_com_estoque", New Object() {wn_registro, wn_cod_loja})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Convenience overload passing Nothing as user state.
    ''' </summary>
    Public Overloads Sub dsInventario_modelos_com_estoqueAsync(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer)
        Me.dsInventario_modelos_com_estoqueAsync(wn_registro, wn_cod_loja, Nothing)
    End Sub
    
    ''' <summary>
    ''' Binds the callback once and then starts the request without blocking.
    ''' </summary>
    Public Overloads Sub dsInventario_modelos_com_estoqueAsync(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal userState As Object)
        If (Me.dsInventario_modelos_com_estoqueOperationCompleted Is Nothing) Then
            Me.dsInventario_modelos_com_estoqueOperationCompleted = AddressOf Me.OndsInventario_modelos_com_estoqueOperationCompleted
        End If
        Me.InvokeAsync("dsInventario_modelos_com_estoque", New Object() {wn_registro, wn_cod_loja}, Me.dsInventario_modelos_com_estoqueOperationCompleted, userState)
    End Sub
    
    Private Sub OndsInventario_modelos_com_estoqueOperationCompleted(ByVal arg As Object)
        ' The guard skips building args when nothing listens for this operation's completion.
        If (Not (Me.dsInventario_modelos_com_estoqueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsInventario_modelos_com_estoqueCompleted(Me, New dsInventario_modelos_com_estoqueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Mixes a barcode string with two integers; wn_tipo is sent as a bare number whose meaning the
    ''' server decides.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsInventario_sortido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsInventario_sortido(ByVal wn_registro As Integer, ByVal wc_codbarras As String, ByVal wn_codigoloja As Integer, ByVal wn_tipo As Integer) As System.Data.DataTable
        ' Four values go in the order registro, barcode, store, type; a Nothing barcode is handled
        ' by the serializer, not checked here.
        Dim results() As Object = Me.Invoke("dsInventario_sortido", New Object() {wn_registro, wc_codbarras, wn_codigoloja, wn_tipo})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Adds a Nothing user state to the four values and forwards.
    ''' </summary>
    Public Overloads Sub dsInventario_sortidoAsync(ByVal wn_registro As Integer, ByVal wc_codbarras As String, ByVal wn_codigoloja As Integer, ByVal wn_tipo As Integer)
        Me.dsInventario_sortidoAsync(wn_registro, wc_codbarras, wn_codigoloja, wn_tipo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses its own delegate field, so pending barcode lookups complete only through
    ''' dsInventario_sortidoCompleted.
    ''' </summary>
    Public Overloads Sub dsInventario_sortidoAsync(ByVal wn_registro As Integer, ByVal wc_codbarras As String, ByVal wn_codigoloja As Integer, ByVal wn_tipo As Integer, ByVal userState As Object)
        If (Me.dsInventario_sortidoOperationCompleted Is Nothing) Then
            Me.dsInventario_sortidoOperationCompleted = AddressOf Me.OndsInventario_sortidoOperationCompleted
        End If
        Me.InvokeAsync("dsInventario_sortido", New Object() {wn_registro, wc_codbarras, wn_codigoloja, wn_tipo}, Me.dsInventario_sortidoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsInventario_sortidoOperationCompleted(ByVal arg As Object)
        ' The reply or error is delivered only through the typed event when a handler is attached.
        If (Not (Me.dsInventario_sortidoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsInventario_sortidoCompleted(Me, New dsInventario_sortidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a model code and a store code, both integers, and returns a single DataTable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsInventario_sortido_produtos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsInventario_sortido_produtos(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wn_codigoloja As Integer) As System.Data.DataTable
        ' For model 10 and store 3 with registro 1, the array is {1, 10, 3}, with the model ahead
        ' of the store.
        Dim results() As Object = Me.Invoke("dsInventario_sortido_produtos", New Object() {wn_registro, wn_codigomodelo, wn_codigoloja})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards the three integers with a Nothing user state.
    ''' </summary>
    Public Overloads Sub dsInventario_sortido_produtosAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wn_codigoloja As Integer)
        Me.dsInventario_sortido_produtosAsync(wn_registro, wn_codigomodelo, wn_codigoloja, Nothing)
    End Sub
    
    ''' <summary>
    ''' Binds the callback lazily and starts the request without blocking, as in the other
    ''' overloads.
    ''' </summary>
    Public Overloads Sub dsInventario_sortido_produtosAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wn_codigoloja As Integer, ByVal userState As Object)
        If (Me.dsInventario_sortido_produtosOperationCompleted Is Nothing) Then
            Me.dsInventario_sortido_produtosOperationCompleted = AddressOf Me.OndsInventario_sortido_produtosOperationCompleted
        End If
        Me.InvokeAsync("dsInventario_sortido_produtos", New Object() {wn_registro, wn_codigomodelo, wn_codigoloja}, Me.dsInventario_sortido_produtosOperationCompleted, userState)
    End Sub
    
    Private Sub OndsInventario_sortido_produtosOperationCompleted(ByVal arg As Object)
        ' Raises this operation's event only when subscribed; otherwise the completion ends here.
        If (Not (Me.dsInventario_sortido_produtosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsInventario_sortido_produtosCompleted(Me, New dsInventario_sortido_produtosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Extends the per-store query with a brand code as a third integer, under its own operation
    ''' name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsInventario_modelos_com_estoque_marca", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsInventario_modelos_com_estoque_marca(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wn_codmarca As Integer) As System.Data.DataTable
        ' Three values in order {wn_registro, wn_cod_loja, wn_codmarca}; the first two match the
        ' per-store query, so only the added code narrows the server's result.
        Dim results() As Object = Me.Invoke("dsInventario_modelos_com_estoque_marca", New Object() {wn_registro, wn_cod_loja, wn_codmarca})
        ' The reply is cast to DataTable the same way as the per-store query's, so both give
        ' callers the same result type.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards the three integers and a Nothing user state, so the completed event for these calls
    ''' carries no user state to match on.
    ''' </summary>
    Public Overloads Sub dsInventario_modelos_com_estoque_marcaAsync(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wn_codmarca As Integer)
        Me.dsInventario_modelos_com_estoque_marcaAsync(wn_registro, wn_cod_loja, wn_codmarca, Nothing)
    End Sub
    
End Class
