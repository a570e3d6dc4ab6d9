' Exposes operations of a remote SOAP web service as client methods on the ServiceNVRetaguarda
' proxy. The operations cover quotas, orders, receipt reversal, and loading, relating and
' reconciling imported file data. Most operations come as three pieces: a blocking call that
' returns the server's DataTable or DataSet, an Async overload that starts the same exchange
' without waiting, and a private callback that turns the outcome into that operation's own
' Completed event. Each operation keeps its own callback field and event, so operations share only
' the base class's connection settings and the pending-call bookkeeping keyed by userState. Option
' Strict Off lets the CType conversions of the returned objects compile without explicit narrowing
' checks.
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
    Public Overloads Sub frmCotaComprador_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbCotas As System.Data.DataTable, ByVal userState As Object)
        ' The callback delegate is created on the first asynchronous call and cached in a field,
        ' so later calls reuse one delegate instead of allocating a new one each time. Setting the
        ' field back to Nothing only makes the next call recreate it.
        If (Me.frmCotaComprador_SalvarOperationCompleted Is Nothing) Then
            Me.frmCotaComprador_SalvarOperationCompleted = AddressOf Me.OnfrmCotaComprador_SalvarOperationCompleted
        End If
        ' InvokeAsync returns at once. The base class pairs the array slots with the declared
        ' parameters of the named synchronous operation by position, so the four values must stay
        ' in this order. userState comes back in the completed event and is the key the base
        ' class's CancelAsync uses, so concurrent calls that must be told apart need distinct
        ' state objects.
        Me.InvokeAsync("frmCotaComprador_Salvar", New Object() {wn_registro, wn_mes, wn_ano, tbCotas}, Me.frmCotaComprador_SalvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs as the SendOrPostCallback when the exchange finishes. The base class posts it through
    ''' the synchronization context captured when InvokeAsync was called, so for a call started on a
    ''' UI thread, the handlers run on that thread.
    ''' </summary>
    Private Sub OnfrmCotaComprador_SalvarOperationCompleted(ByVal arg As Object)
        ' Tests the event's backing delegate. With no subscribers, no event args are built and the
        ' outcome, including any error, is dropped without notice.
        If (Not (Me.frmCotaComprador_SalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are forwarded unchanged. Results holds the response
            ' objects in the same order the blocking Invoke would return them.
            RaiseEvent frmCotaComprador_SalvarCompleted(Me, New frmCotaComprador_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPedidos_retorna_ultimo_pedido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPedidos_retorna_ultimo_pedido(ByVal wn_registro As Integer) As System.Data.DataTable
        ' Invoke blocks until the response arrives or the base class Timeout elapses, which is 100
        ' seconds unless changed. A SOAP fault from the server surfaces as an exception here, not
        ' as a return value. The name string must equal this method's own name, because the base
        ' class looks up the SOAP action and parameter list by it.
        Dim results() As Object = Me.Invoke("frmPedidos_retorna_ultimo_pedido", New Object() {wn_registro})
        ' results(0) is the operation's return value. If the response carries no table, CType of
        ' Nothing yields Nothing, so callers must check for Nothing before reading rows.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmPedidos_retorna_ultimo_pedidoAsync(ByVal wn_registro As Integer)
        ' Passes Nothing as userState, so the completed event reports Nothing and this call cannot
        ' be singled out by state for cancellation.
        Me.frmPedidos_retorna_ultimo_pedidoAsync(wn_registro, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmPedidos_retorna_ultimo_pedidoAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        ' Same lazy delegate setup as the other operations, but the field here belongs only to
        ' this operation, so its callback never fires for another operation.
        If (Me.frmPedidos_retorna_ultimo_pedidoOperationCompleted Is Nothing) Then
            Me.frmPedidos_retorna_ultimo_pedidoOperationCompleted = AddressOf Me.OnfrmPedidos_retorna_ultimo_pedidoOperationCompleted
        End If
        ' wn_registro is the only argument here. The same leading parameter opens every operation
        ' in this class.
        Me.InvokeAsync("frmPedidos_retorna_ultimo_pedido", New Object() {wn_registro}, Me.frmPedidos_retorna_ultimo_pedidoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Each operation has its own callback, field and event, so handlers attached to this one never
    ''' receive results of another operation started on the same proxy.
    ''' </summary>
    Private Sub OnfrmPedidos_retorna_ultimo_pedidoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmPedidos_retorna_ultimo_pedidoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args object receives the raw Results array, and reading the returned table
            ' from it is left to that class.
            RaiseEvent frmPedidos_retorna_ultimo_pedidoCompleted(Me, New frmPedidos_retorna_ultimo_pedidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/estorno_recebimento_sem_pedido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function estorno_recebimento_sem_pedido(ByVal wn_registro As Integer, ByVal wn_codigocabec As Integer, ByVal wn_codloja As Integer) As System.Data.DataTable
        ' With the Wrapped parameter style, each slot is sent under the element name of the
        ' parameter in the same position. Swapping wn_codigocabec and wn_codloja in this array
        ' still compiles, since both are Integer, but the server would read each value as the
        ' other.
        Dim results() As Object = Me.Invoke("estorno_recebimento_sem_pedido", New Object() {wn_registro, wn_codigocabec, wn_codloja})
        ' A reply that is not a DataTable makes this CType throw InvalidCastException, and the
        ' caller receives that instead of a result.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub estorno_recebimento_sem_pedidoAsync(ByVal wn_registro As Integer, ByVal wn_codigocabec As Integer, ByVal wn_codloja As Integer)
        ' This overload gives no way to match the completion to this particular reversal request,
        ' because its userState is Nothing.
        Me.estorno_recebimento_sem_pedidoAsync(wn_registro, wn_codigocabec, wn_codloja, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub estorno_recebimento_sem_pedidoAsync(ByVal wn_registro As Integer, ByVal wn_codigocabec As Integer, ByVal wn_codloja As Integer, ByVal userState As Object)
        ' The cached delegate points at Onestorno_recebimento_sem_pedidoOperationCompleted.
        ' Renaming that method requires changing this AddressOf too.
        If (Me.estorno_recebimento_sem_pedidoOperationCompleted Is Nothing) Then
            Me.estorno_recebimento_sem_pedidoOperationCompleted = AddressOf Me.Onestorno_recebimento_sem_pedidoOperationCompleted
        End If
        ' The argument order here must match the blocking version exactly: wn_registro,
        ' wn_codigocabec, wn_codloja.
        Me.InvokeAsync("estorno_recebimento_sem_pedido", New Object() {wn_registro, wn_codigocabec, wn_codloja}, Me.estorno_recebimento_sem_pedidoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the InvokeCompletedEventArgs as Object, because SendOrPostCallback takes a single
    ''' Object parameter.
    ''' </summary>
    Private Sub Onestorno_recebimento_sem_pedidoOperationCompleted(ByVal arg As Object)
        If (Not (Me.estorno_recebimento_sem_pedidoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent estorno_recebimento_sem_pedidoCompleted(Me, New estorno_recebimento_sem_pedidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConciliacao_Gravar_Arquivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConciliacao_Gravar_Arquivo(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal tbArquivo As System.Data.DataTable, ByVal tbTransacao As System.Data.DataTable, ByVal tbParcelas As System.Data.DataTable) As System.Data.DataTable
        ' All three DataTables travel inside one request, each serialized with its schema and
        ' rows. A table whose TableName is empty cannot be serialized, so the call fails before
        ' anything is sent. Large tables make the request large and count against the same
        ' Timeout.
        Dim results() As Object = Me.Invoke("frmConciliacao_Gravar_Arquivo", New Object() {wn_registro, wn_loja, tbArquivo, tbTransacao, tbParcelas})
        ' The server's answer to the three tables comes back as one DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_Gravar_ArquivoAsync(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal tbArquivo As System.Data.DataTable, ByVal tbTransacao As System.Data.DataTable, ByVal tbParcelas As System.Data.DataTable)
        ' Forwards all five values unchanged plus a Nothing userState to the overload below.
        Me.frmConciliacao_Gravar_ArquivoAsync(wn_registro, wn_loja, tbArquivo, tbTransacao, tbParcelas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_Gravar_ArquivoAsync(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal tbArquivo As System.Data.DataTable, ByVal tbTransacao As System.Data.DataTable, ByVal tbParcelas As System.Data.DataTable, ByVal userState As Object)
        ' Lazy setup of this operation's callback. The field is an instance member, so separate
        ' proxy instances each build their own delegate.
        If (Me.frmConciliacao_Gravar_ArquivoOperationCompleted Is Nothing) Then
            Me.frmConciliacao_Gravar_ArquivoOperationCompleted = AddressOf Me.OnfrmConciliacao_Gravar_ArquivoOperationCompleted
        End If
        ' The three tables are handed over by reference. The same positional rule applies:
        ' tbArquivo, tbTransacao and tbParcelas must stay in slots three to five.
        Me.InvokeAsync("frmConciliacao_Gravar_Arquivo", New Object() {wn_registro, wn_loja, tbArquivo, tbTransacao, tbParcelas}, Me.frmConciliacao_Gravar_ArquivoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmConciliacao_Gravar_ArquivoCompleted only when at least one handler is attached.
    ''' </summary>
    Private Sub OnfrmConciliacao_Gravar_ArquivoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmConciliacao_Gravar_ArquivoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmConciliacao_Gravar_ArquivoCompleted(Me, New frmConciliacao_Gravar_ArquivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConciliacao_lojas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConciliacao_lojas(ByVal wn_registro As Integer, ByVal wn_codarquivo As Integer) As System.Data.DataTable
        ' Sends wn_registro and wn_codarquivo as two integers under their parameter names and
        ' returns the server's DataTable.
        Dim results() As Object = Me.Invoke("frmConciliacao_lojas", New Object() {wn_registro, wn_codarquivo})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_lojasAsync(ByVal wn_registro As Integer, ByVal wn_codarquivo As Integer)
        ' Convenience overload. Use the one taking userState when several of these lookups may be
        ' pending at once.
        Me.frmConciliacao_lojasAsync(wn_registro, wn_codarquivo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_lojasAsync(ByVal wn_registro As Integer, ByVal wn_codarquivo As Integer, ByVal userState As Object)
        ' Delegate is built once per proxy instance, on the first asynchronous call of this
        ' operation.
        If (Me.frmConciliacao_lojasOperationCompleted Is Nothing) Then
            Me.frmConciliacao_lojasOperationCompleted = AddressOf Me.OnfrmConciliacao_lojasOperationCompleted
        End If
        ' Argument order is wn_registro then wn_codarquivo, matching the blocking
        ' frmConciliacao_lojas.
        Me.InvokeAsync("frmConciliacao_lojas", New Object() {wn_registro, wn_codarquivo}, Me.frmConciliacao_lojasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the raw completion data in frmConciliacao_lojasCompletedEventArgs before raising the
    ''' event.
    ''' </summary>
    Private Sub OnfrmConciliacao_lojasOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmConciliacao_lojasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmConciliacao_lojasCompleted(Me, New frmConciliacao_lojasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConciliacao_carregaconciliacao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConciliacao_carregaconciliacao(ByVal wn_registro As Integer, ByVal wn_codarquivo As Integer, ByVal wn_codloja As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codadm As Integer) As System.Data.DataSet
        ' wd_inicio and wd_final are sent as full date-and-time values, so any time part the
        ' caller leaves in them reaches the server too. To cover whole days, set the times before
        ' calling. This operation returns a DataSet, which may hold several tables, unlike the
        ' single tables the other operations return.
        Dim results() As Object = Me.Invoke("frmConciliacao_carregaconciliacao", New Object() {wn_registro, wn_codarquivo, wn_codloja, wd_inicio, wd_final, wn_codadm})
        ' The conversion target here is DataSet. Casting the result to DataTable instead would
        ' fail at run time.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_carregaconciliacaoAsync(ByVal wn_registro As Integer, ByVal wn_codarquivo As Integer, ByVal wn_codloja As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codadm As Integer)
        ' Forwards the six filter values unchanged and adds a Nothing userState.
        Me.frmConciliacao_carregaconciliacaoAsync(wn_registro, wn_codarquivo, wn_codloja, wd_inicio, wd_final, wn_codadm, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_carregaconciliacaoAsync(ByVal wn_registro As Integer, ByVal wn_codarquivo As Integer, ByVal wn_codloja As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codadm As Integer, ByVal userState As Object)
        ' Lazy creation of the callback for the DataSet-returning load.
        If (Me.frmConciliacao_carregaconciliacaoOperationCompleted Is Nothing) Then
            Me.frmConciliacao_carregaconciliacaoOperationCompleted = AddressOf Me.OnfrmConciliacao_carregaconciliacaoOperationCompleted
        End If
        ' Six positional values. The two Date values sit between the integer codes, in slots four
        ' and five, so the order must track the declared signature exactly.
        Me.InvokeAsync("frmConciliacao_carregaconciliacao", New Object() {wn_registro, wn_codarquivo, wn_codloja, wd_inicio, wd_final, wn_codadm}, Me.frmConciliacao_carregaconciliacaoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handlers receive the DataSet through frmConciliacao_carregaconciliacaoCompletedEventArgs,
    ''' built from the raw Results array.
    ''' </summary>
    Private Sub OnfrmConciliacao_carregaconciliacaoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmConciliacao_carregaconciliacaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmConciliacao_carregaconciliacaoCompleted(Me, New frmConciliacao_carregaconciliacaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConciliacao_relacionar_registros", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConciliacao_relacionar_registros(ByVal wn_registro As Integer, ByVal tbLista As System.Data.DataTable) As System.Data.DataTable
        ' tbLista is serialized with its schema, so the server sees the column names and types the
        ' caller gave the table. It needs a non-empty TableName to be sent.
        Dim results() As Object = Me.Invoke("frmConciliacao_relacionar_registros", New Object() {wn_registro, tbLista})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_relacionar_registrosAsync(ByVal wn_registro As Integer, ByVal tbLista As System.Data.DataTable)
        ' Starts the relate operation with no userState.
        Me.frmConciliacao_relacionar_registrosAsync(wn_registro, tbLista, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_relacionar_registrosAsync(ByVal wn_registro As Integer, ByVal tbLista As System.Data.DataTable, ByVal userState As Object)
        ' Callback delegate for relating records, cached after the first use.
        If (Me.frmConciliacao_relacionar_registrosOperationCompleted Is Nothing) Then
            Me.frmConciliacao_relacionar_registrosOperationCompleted = AddressOf Me.OnfrmConciliacao_relacionar_registrosOperationCompleted
        End If
        ' Passes the same table reference the caller supplied. Both values are positional:
        ' wn_registro, then tbLista.
        Me.InvokeAsync("frmConciliacao_relacionar_registros", New Object() {wn_registro, tbLista}, Me.frmConciliacao_relacionar_registrosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmConciliacao_relacionar_registrosCompleted for attached handlers only.
    ''' </summary>
    Private Sub OnfrmConciliacao_relacionar_registrosOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmConciliacao_relacionar_registrosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmConciliacao_relacionar_registrosCompleted(Me, New frmConciliacao_relacionar_registrosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConciliacao_associar_NSU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConciliacao_associar_NSU(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_nsu As String) As System.Data.DataTable
        ' wc_nsu is sent as text, so leading zeros survive. For example, "000123" reaches the
        ' server as "000123", not as 123. wn_codigo travels as a plain integer in the second slot.
        Dim results() As Object = Me.Invoke("frmConciliacao_associar_NSU", New Object() {wn_registro, wn_codigo, wc_nsu})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_associar_NSUAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_nsu As String)
        ' Convenience form without userState for associating an NSU.
        Me.frmConciliacao_associar_NSUAsync(wn_registro, wn_codigo, wc_nsu, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_associar_NSUAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_nsu As String, ByVal userState As Object)
        ' Lazily binds this operation's completion method.
        If (Me.frmConciliacao_associar_NSUOperationCompleted Is Nothing) Then
            Me.frmConciliacao_associar_NSUOperationCompleted = AddressOf Me.OnfrmConciliacao_associar_NSUOperationCompleted
        End If
        ' Same three values, in the same order as the blocking call: registro, codigo, nsu string.
        Me.InvokeAsync("frmConciliacao_associar_NSU", New Object() {wn_registro, wn_codigo, wc_nsu}, Me.frmConciliacao_associar_NSUOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds the NSU association's event args only when someone listens.
    ''' </summary>
    Private Sub OnfrmConciliacao_associar_NSUOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmConciliacao_associar_NSUCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmConciliacao_associar_NSUCompleted(Me, New frmConciliacao_associar_NSUCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConciliacao_conciliar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConciliacao_conciliar(ByVal wn_registro As Integer, ByVal ds As System.Data.DataSet) As System.Data.DataTable
        ' The whole DataSet is serialized with every table and its schema, and the server replies
        ' with a single DataTable. Request size grows with every table the caller leaves in ds.
        Dim results() As Object = Me.Invoke("frmConciliacao_conciliar", New Object() {wn_registro, ds})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_conciliarAsync(ByVal wn_registro As Integer, ByVal ds As System.Data.DataSet)
        ' Passes Nothing as userState, so completion cannot be matched to a specific DataSet sent.
        Me.frmConciliacao_conciliarAsync(wn_registro, ds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_conciliarAsync(ByVal wn_registro As Integer, ByVal ds As System.Data.DataSet, ByVal userState As Object)
        ' Callback for the reconcile operation, created once per proxy.
        If (Me.frmConciliacao_conciliarOperationCompleted Is Nothing) Then
            Me.frmConciliacao_conciliarOperationCompleted = AddressOf Me.OnfrmConciliacao_conciliarOperationCompleted
        End If
        ' ds is passed by reference, and the positional order is wn_registro then ds.
        Me.InvokeAsync("frmConciliacao_conciliar", New Object() {wn_registro, ds}, Me.frmConciliacao_conciliarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmConciliacao_conciliarCompleted with the forwarded error and cancel flags.
    ''' </summary>
    Private Sub OnfrmConciliacao_conciliarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmConciliacao_conciliarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmConciliacao_conciliarCompleted(Me, New frmConciliacao_conciliarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConciliacao_atualiza_cabec_arquivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConciliacao_atualiza_cabec_arquivo(ByVal wn_registro As Integer, ByVal wn_codigoarquivo As Integer) As System.Data.DataTable
        ' Sends the file code as wn_codigoarquivo. Only the element name differs from the
        ' wn_codarquivo used by the other file operations, and the server binds by that name.
        Dim results() As Object = Me.Invoke("frmConciliacao_atualiza_cabec_arquivo", New Object() {wn_registro, wn_codigoarquivo})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_atualiza_cabec_arquivoAsync(ByVal wn_registro As Integer, ByVal wn_codigoarquivo As Integer)
        ' Starts the header update with no userState.
        Me.frmConciliacao_atualiza_cabec_arquivoAsync(wn_registro, wn_codigoarquivo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_atualiza_cabec_arquivoAsync(ByVal wn_registro As Integer, ByVal wn_codigoarquivo As Integer, ByVal userState As Object)
        ' Lazy delegate for the header update completion.
        If (Me.frmConciliacao_atualiza_cabec_arquivoOperationCompleted Is Nothing) Then
            Me.frmConciliacao_atualiza_cabec_arquivoOperationCompleted = AddressOf Me.OnfrmConciliacao_atualiza_cabec_arquivoOperationCompleted
        End If
        ' Two positional integers, same order as the blocking version.
        Me.InvokeAsync("frmConciliacao_atualiza_cabec_arquivo", New Object() {wn_registro, wn_codigoarquivo}, Me.frmConciliacao_atualiza_cabec_arquivoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards completion of the header update to its own event.
    ''' </summary>
    Private Sub OnfrmConciliacao_atualiza_cabec_arquivoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmConciliacao_atualiza_cabec_arquivoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmConciliacao_atualiza_cabec_arquivoCompleted(Me, New frmConciliacao_atualiza_cabec_arquivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/corrigir_pagamento_conciliacao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function corrigir_pagamento_conciliacao(ByVal wn_registro As Integer, ByVal wn_codfinanceiro As Integer, ByVal wd_datafinanceiro As Date, ByVal wn_valorfinanceiro As Single, ByVal wn_bccomissao As Single, ByVal wn_codigoloja As Integer, ByVal wn_codpagto As Integer, ByVal wn_parcelas As Integer, ByVal wc_nsu As String, ByVal wn_codtipooperacao As Integer, ByVal wn_codvenda As Integer, ByVal wn_codoperacao As Integer, ByVal wl_existeformasemcomissao As Boolean) As System.Data.DataTable
        ' Thirteen values travel positionally, with three of them Integer codes lying next to each
        ' other (codigoloja, codpagto, parcelas), so a misplaced one still compiles.
        ' wn_valorfinanceiro and wn_bccomissao are Single, which holds about seven significant
        ' digits. From 131,072 upward, neighbouring Single values are 1/64 apart, so amounts there
        ' are carried only to about 0.016. The Boolean is sent as true or false.
        Dim results() As Object = Me.Invoke("corrigir_pagamento_conciliacao", New Object() {wn_registro, wn_codfinanceiro, wd_datafinanceiro, wn_valorfinanceiro, wn_bccomissao, wn_codigoloja, wn_codpagto, wn_parcelas, wc_nsu, wn_codtipooperacao, wn_codvenda, wn_codoperacao, wl_existeformasemcomissao})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub corrigir_pagamento_conciliacaoAsync(ByVal wn_registro As Integer, ByVal wn_codfinanceiro As Integer, ByVal wd_datafinanceiro As Date, ByVal wn_valorfinanceiro As Single, ByVal wn_bccomissao As Single, ByVal wn_codigoloja As Integer, ByVal wn_codpagto As Integer, ByVal wn_parcelas As Integer, ByVal wc_nsu As String, ByVal wn_codtipooperacao As Integer, ByVal wn_codvenda As Integer, ByVal wn_codoperacao As Integer, ByVal wl_existeformasemcomissao As Boolean)
        ' Forwards all thirteen arguments in declared order, adding Nothing as userState.
        Me.corrigir_pagamento_conciliacaoAsync(wn_registro, wn_codfinanceiro, wd_datafinanceiro, wn_valorfinanceiro, wn_bccomissao, wn_codigoloja, wn_codpagto, wn_parcelas, wc_nsu, wn_codtipooperacao, wn_codvenda, wn_codoperacao, wl_existeformasemcomissao, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub corrigir_pagamento_conciliacaoAsync(ByVal wn_registro As Integer, ByVal wn_codfinanceiro As Integer, ByVal wd_datafinanceiro As Date, ByVal wn_valorfinanceiro As Single, ByVal wn_bccomissao As Single, ByVal wn_codigoloja As Integer, ByVal wn_codpagto As Integer, ByVal wn_parcelas As Integer, ByVal wc_nsu As String, ByVal wn_codtipooperacao As Integer, ByVal wn_codvenda As Integer, ByVal wn_codoperacao As Integer, ByVal wl_existeformasemcomissao As Boolean, ByVal userState As Object)
        ' Callback delegate for the payment correction, built on first use.
        If (Me.corrigir_pagamento_conciliacaoOperationCompleted Is Nothing) Then
            Me.corrigir_pagamento_conciliacaoOperationCompleted = AddressOf Me.Oncorrigir_pagamento_conciliacaoOperationCompleted
        End If
        ' The array must mirror the thirteen-parameter list exactly. Adding a parameter to the
        ' blocking method means adding it in the same slot here.
        Me.InvokeAsync("corrigir_pagamento_conciliacao", New Object() {wn_registro, wn_codfinanceiro, wd_datafinanceiro, wn_valorfinanceiro, wn_bccomissao, wn_codigoloja, wn_codpagto, wn_parcelas, wc_nsu, wn_codtipooperacao, wn_codvenda, wn_codoperacao, wl_existeformasemcomissao}, Me.corrigir_pagamento_conciliacaoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the payment correction outcome in corrigir_pagamento_conciliacaoCompletedEventArgs.
    ''' </summary>
    Private Sub Oncorrigir_pagamento_conciliacaoOperationCompleted(ByVal arg As Object)
        If (Not (Me.corrigir_pagamento_conciliacaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent corrigir_pagamento_conciliacaoCompleted(Me, New corrigir_pagamento_conciliacaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/agrupar_financeiro_conciliacao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function agrupar_financeiro_conciliacao(ByVal wn_registro As Integer, ByVal wn_valortotal As Single, ByVal tbCodigos As System.Data.DataTable) As System.Data.DataTable
        ' wn_valortotal is a Single and has the same seven-digit precision limits as the payment
        ' amounts above. tbCodigos travels as a serialized table that needs a non-empty TableName.
        Dim results() As Object = Me.Invoke("agrupar_financeiro_conciliacao", New Object() {wn_registro, wn_valortotal, tbCodigos})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub agrupar_financeiro_conciliacaoAsync(ByVal wn_registro As Integer, ByVal wn_valortotal As Single, ByVal tbCodigos As System.Data.DataTable)
        ' Convenience overload without userState for grouping financial entries.
        Me.agrupar_financeiro_conciliacaoAsync(wn_registro, wn_valortotal, tbCodigos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub agrupar_financeiro_conciliacaoAsync(ByVal wn_registro As Integer, ByVal wn_valortotal As Single, ByVal tbCodigos As System.Data.DataTable, ByVal userState As Object)
        ' Lazy setup of the grouping callback.
        If (Me.agrupar_financeiro_conciliacaoOperationCompleted Is Nothing) Then
            Me.agrupar_financeiro_conciliacaoOperationCompleted = AddressOf Me.Onagrupar_financeiro_conciliacaoOperationCompleted
        End If
        ' Order is registro, total value, codes table. Keep it aligned with the blocking
        ' signature.
        Me.InvokeAsync("agrupar_financeiro_conciliacao", New Object() {wn_registro, wn_valortotal, tbCodigos}, Me.agrupar_financeiro_conciliacaoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises agrupar_financeiro_conciliacaoCompleted only when handlers are attached.
    ''' </summary>
    Private Sub Onagrupar_financeiro_conciliacaoOperationCompleted(ByVal arg As Object)
        If (Not (Me.agrupar_financeiro_conciliacaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent agrupar_financeiro_conciliacaoCompleted(Me, New agrupar_financeiro_conciliacaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConciliacao_acertar_status_transacao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConciliacao_acertar_status_transacao(ByVal wn_registro As Integer, ByVal tbLista As System.Data.DataTable) As System.Data.DataTable
        ' tbLista is sent with its schema in the second slot. The reply is a single DataTable.
        Dim results() As Object = Me.Invoke("frmConciliacao_acertar_status_transacao", New Object() {wn_registro, tbLista})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_acertar_status_transacaoAsync(ByVal wn_registro As Integer, ByVal tbLista As System.Data.DataTable)
        ' Starts the status adjustment with Nothing as userState.
        Me.frmConciliacao_acertar_status_transacaoAsync(wn_registro, tbLista, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_acertar_status_transacaoAsync(ByVal wn_registro As Integer, ByVal tbLista As System.Data.DataTable, ByVal userState As Object)
        ' Delegate for the status adjustment, cached on first call.
        If (Me.frmConciliacao_acertar_status_transacaoOperationCompleted Is Nothing) Then
            Me.frmConciliacao_acertar_status_transacaoOperationCompleted = AddressOf Me.OnfrmConciliacao_acertar_status_transacaoOperationCompleted
        End If
        ' Two positional values, wn_registro then tbLista, matching the blocking call.
        Me.InvokeAsync("frmConciliacao_acertar_status_transacao", New Object() {wn_registro, tbLista}, Me.frmConciliacao_acertar_status_transacaoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards Results, Error, Cancelled and UserState unchanged to the status adjustment's own
    ''' event.
    ''' </summary>
    Private Sub OnfrmConciliacao_acertar_status_transacaoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmConciliacao_acertar_status_transacaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmConciliacao_acertar_status_transacaoCompleted(Me, New frmConciliacao_acertar_status_transacaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConciliacao_carrega_arquivos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConciliacao_carrega_arquivos(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_data As Integer, ByVal wn_adm As Integer) As System.Data.DataTable
        ' Blocking load of files by date range. wd_inicio and wd_final carry their time parts, as
        ' in the other date-filtered load, and wn_data and wn_adm follow as integers in slots four
        ' and five.
        Dim results() As Object = Me.Invoke("frmConciliacao_carrega_arquivos", New Object() {wn_registro, wd_inicio, wd_final, wn_data, wn_adm})
        ' A missing table in the response yields Nothing here rather than an empty DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
End Class
