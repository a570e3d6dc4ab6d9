' Client-side proxy calls to remote SOAP operations over HTTP, each offered as a blocking call and
' as an event-based asynchronous call. The blocking function packs its arguments into an object
' array in declaration order, hands that array and the operation name to the inherited Invoke, and
' casts the first returned element to a DataTable or DataSet. The asynchronous overloads pass the
' same array to InvokeAsync. They first store a per-operation callback delegate if none is stored
' yet. When the call finishes, that callback unwraps InvokeCompletedEventArgs and raises the
' operation's Completed event, but only if a handler is attached.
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
    ''' Completion callback for frmConciliacaoBaixaAutomaticaComparar, run when InvokeAsync
    ''' finishes, whether the call succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnfrmConciliacaoBaixaAutomaticaCompararOperationCompleted(ByVal arg As Object)
        ' VB creates the hidden field frmConciliacaoBaixaAutomaticaComparar + "CompletedEvent" for
        ' the event, so this test skips building event arguments when nothing is subscribed.
        If (Not (Me.frmConciliacaoBaixaAutomaticaCompararCompletedEvent) Is Nothing) Then
            ' InvokeAsync always passes an InvokeCompletedEventArgs typed as Object, so the cast
            ' only recovers the real type; a server fault arrives in its Error property rather
            ' than as a thrown exception.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied in that order into the
            ' operation-specific event args, whose Result member is what a handler reads.
            RaiseEvent frmConciliacaoBaixaAutomaticaCompararCompleted(Me, New frmConciliacaoBaixaAutomaticaCompararCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConciliacao_CodigosEstabelecimentos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConciliacao_CodigosEstabelecimentos(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal tbAdm As System.Data.DataTable) As System.Data.DataTable
        ' Invoke locates this method's SOAP metadata by the exact name string and serialises the
        ' array positionally, so the string must match the method name and the array order must
        ' match the parameter list; a SOAP fault surfaces here as a SoapException.
        Dim results() As Object = Me.Invoke("frmConciliacao_CodigosEstabelecimentos", New Object() {wn_registro, wn_codloja, tbAdm})
        ' With no ByRef parameters, results holds only the return value, so index 0 is the table;
        ' a null response yields Nothing and a different type throws InvalidCastException.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_CodigosEstabelecimentosAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal tbAdm As System.Data.DataTable)
        ' Forwards Nothing as userState, so the call cannot be singled out later by CancelAsync
        ' with a specific state object.
        Me.frmConciliacao_CodigosEstabelecimentosAsync(wn_registro, wn_codloja, tbAdm, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_CodigosEstabelecimentosAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal tbAdm As System.Data.DataTable, ByVal userState As Object)
        ' The callback delegate is built on first use and reused for every later asynchronous call
        ' to this operation.
        If (Me.frmConciliacao_CodigosEstabelecimentosOperationCompleted Is Nothing) Then
            ' The stored delegate points at the private completion handler below, which turns the
            ' raw InvokeAsync result into the public Completed event.
            Me.frmConciliacao_CodigosEstabelecimentosOperationCompleted = AddressOf Me.OnfrmConciliacao_CodigosEstabelecimentosOperationCompleted
        End If
        ' Returns immediately; the completion delegate is posted back through the
        ' SynchronizationContext current at call time, so in a UI app the Completed event runs on
        ' the calling thread.
        Me.InvokeAsync("frmConciliacao_CodigosEstabelecimentos", New Object() {wn_registro, wn_codloja, tbAdm}, Me.frmConciliacao_CodigosEstabelecimentosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmConciliacao_CodigosEstabelecimentosCompleted only when a handler is attached;
    ''' without one the server's table is dropped silently.
    ''' </summary>
    Private Sub OnfrmConciliacao_CodigosEstabelecimentosOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmConciliacao_CodigosEstabelecimentosCompletedEvent) Is Nothing) Then
            ' The cast cannot fail here because InvokeAsync always supplies this type to the
            ' callback it was given.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The user state given to the four-argument Async overload comes back unchanged in
            ' UserState, letting a handler match concurrent calls to their requests.
            RaiseEvent frmConciliacao_CodigosEstabelecimentosCompleted(Me, New frmConciliacao_CodigosEstabelecimentosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCR_GraficoComparativo_Filtrar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCR_GraficoComparativo_Filtrar(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_marca As Integer, ByVal wn_categoria As Integer, ByVal wn_grupo As Integer, ByVal wn_genero As Integer, ByVal wn_loja As Integer) As System.Data.DataSet
        ' Eight values travel in order: wn_registro, the two dates, four integer filters, then
        ' wn_loja; swapping any two integers here changes the request without any compile error.
        Dim results() As Object = Me.Invoke("frmCR_GraficoComparativo_Filtrar", New Object() {wn_registro, wd_inicio, wd_final, wn_marca, wn_categoria, wn_grupo, wn_genero, wn_loja})
        ' The response is a whole DataSet rather than a single table, so callers pick tables out
        ' of it by name or index.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCR_GraficoComparativo_FiltrarAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_marca As Integer, ByVal wn_categoria As Integer, ByVal wn_grupo As Integer, ByVal wn_genero As Integer, ByVal wn_loja As Integer)
        ' For example, calling this overload with (1, d1, d2, 0, 0, 0, 0, 3) sends exactly the
        ' same request as the nine-argument overload with a Nothing userState.
        Me.frmCR_GraficoComparativo_FiltrarAsync(wn_registro, wd_inicio, wd_final, wn_marca, wn_categoria, wn_grupo, wn_genero, wn_loja, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCR_GraficoComparativo_FiltrarAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_marca As Integer, ByVal wn_categoria As Integer, ByVal wn_grupo As Integer, ByVal wn_genero As Integer, ByVal wn_loja As Integer, ByVal userState As Object)
        ' Later asynchronous calls to frmCR_GraficoComparativo_Filtrar find the field already set
        ' and skip the assignment.
        If (Me.frmCR_GraficoComparativo_FiltrarOperationCompleted Is Nothing) Then
            Me.frmCR_GraficoComparativo_FiltrarOperationCompleted = AddressOf Me.OnfrmCR_GraficoComparativo_FiltrarOperationCompleted
        End If
        ' The argument array here must stay identical in order to the one in the blocking
        ' function, since both feed the same server operation.
        Me.InvokeAsync("frmCR_GraficoComparativo_Filtrar", New Object() {wn_registro, wd_inicio, wd_final, wn_marca, wn_categoria, wn_grupo, wn_genero, wn_loja}, Me.frmCR_GraficoComparativo_FiltrarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the completed frmCR_GraficoComparativo_Filtrar call into its public event, carrying
    ''' the DataSet through the event args' results array.
    ''' </summary>
    Private Sub OnfrmCR_GraficoComparativo_FiltrarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmCR_GraficoComparativo_FiltrarCompletedEvent) Is Nothing) Then
            ' Errors from transport or from the server are not thrown here; they travel in
            ' invokeArgs.Error for the handler to inspect.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is True when CancelAsync stopped the call, in which case the results are
            ' not usable.
            RaiseEvent frmCR_GraficoComparativo_FiltrarCompleted(Me, New frmCR_GraficoComparativo_FiltrarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCR_VendasVendedor_VendasLista", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCR_VendasVendedor_VendasLista(ByVal wn_registro As Integer, ByVal wn_datas As Integer, ByVal wd_i1 As Date, ByVal wd_f1 As Date, ByVal wd_i2 As Date, ByVal wd_f2 As Date, ByVal wd_i3 As Date, ByVal wd_f3 As Date, ByVal tbListaVendedores As System.Data.DataTable) As System.Data.DataTable
        ' Nine elements are sent: wn_registro, wn_datas, three start/end date pairs (i1/f1, i2/f2,
        ' i3/f3) and the seller table; a DataTable must have a TableName to be XML-serialised,
        ' otherwise serialisation fails before any request is sent.
        Dim results() As Object = Me.Invoke("frmCR_VendasVendedor_VendasLista", New Object() {wn_registro, wn_datas, wd_i1, wd_f1, wd_i2, wd_f2, wd_i3, wd_f3, tbListaVendedores})
        ' Only the first element is read because the operation declares a single return value of
        ' type DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCR_VendasVendedor_VendasListaAsync(ByVal wn_registro As Integer, ByVal wn_datas As Integer, ByVal wd_i1 As Date, ByVal wd_f1 As Date, ByVal wd_i2 As Date, ByVal wd_f2 As Date, ByVal wd_i3 As Date, ByVal wd_f3 As Date, ByVal tbListaVendedores As System.Data.DataTable)
        ' Adds a Nothing userState and defers to the full overload, so both asynchronous forms
        ' share one code path.
        Me.frmCR_VendasVendedor_VendasListaAsync(wn_registro, wn_datas, wd_i1, wd_f1, wd_i2, wd_f2, wd_i3, wd_f3, tbListaVendedores, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCR_VendasVendedor_VendasListaAsync(ByVal wn_registro As Integer, ByVal wn_datas As Integer, ByVal wd_i1 As Date, ByVal wd_f1 As Date, ByVal wd_i2 As Date, ByVal wd_f2 As Date, ByVal wd_i3 As Date, ByVal wd_f3 As Date, ByVal tbListaVendedores As System.Data.DataTable, ByVal userState As Object)
        ' A Nothing field means no asynchronous call to frmCR_VendasVendedor_VendasLista has been
        ' made yet on this proxy instance.
        If (Me.frmCR_VendasVendedor_VendasListaOperationCompleted Is Nothing) Then
            Me.frmCR_VendasVendedor_VendasListaOperationCompleted = AddressOf Me.OnfrmCR_VendasVendedor_VendasListaOperationCompleted
        End If
        ' All six Date values are sent even when wn_datas suggests fewer periods are used; the
        ' proxy never inspects or trims them.
        Me.InvokeAsync("frmCR_VendasVendedor_VendasLista", New Object() {wn_registro, wn_datas, wd_i1, wd_f1, wd_i2, wd_f2, wd_i3, wd_f3, tbListaVendedores}, Me.frmCR_VendasVendedor_VendasListaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Fires frmCR_VendasVendedor_VendasListaCompleted once per finished asynchronous call when a
    ''' handler exists.
    ''' </summary>
    Private Sub OnfrmCR_VendasVendedor_VendasListaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmCR_VendasVendedor_VendasListaCompletedEvent) Is Nothing) Then
            ' Unwraps the standard completion payload so its four parts can be handed to the typed
            ' event args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender passed to handlers is this proxy instance, so one handler can serve
            ' several proxies.
            RaiseEvent frmCR_VendasVendedor_VendasListaCompleted(Me, New frmCR_VendasVendedor_VendasListaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAgruparEnvios_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAgruparEnvios_Salvar(ByVal wn_registro As Integer, ByVal wn_codigodefeitoagrupado As Integer, ByVal tbListaSelecionados As System.Data.DataTable, ByVal tbListaCabec As System.Data.DataTable) As System.Data.DataTable
        ' Sends wn_registro, wn_codigodefeitoagrupado and two DataTables in that order; both
        ' tables are serialised with their schema, so their contents at call time are what the
        ' server receives.
        Dim results() As Object = Me.Invoke("frmAgruparEnvios_Salvar", New Object() {wn_registro, wn_codigodefeitoagrupado, tbListaSelecionados, tbListaCabec})
        ' The returned table is a new object built from the response, separate from the two tables
        ' that were sent.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmAgruparEnvios_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_codigodefeitoagrupado As Integer, ByVal tbListaSelecionados As System.Data.DataTable, ByVal tbListaCabec As System.Data.DataTable)
        ' Shorthand overload: the Nothing added as a fifth argument becomes the userState of the
        ' underlying call.
        Me.frmAgruparEnvios_SalvarAsync(wn_registro, wn_codigodefeitoagrupado, tbListaSelecionados, tbListaCabec, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmAgruparEnvios_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_codigodefeitoagrupado As Integer, ByVal tbListaSelecionados As System.Data.DataTable, ByVal tbListaCabec As System.Data.DataTable, ByVal userState As Object)
        ' Ensures the single completion delegate for frmAgruparEnvios_Salvar exists before
        ' InvokeAsync needs it.
        If (Me.frmAgruparEnvios_SalvarOperationCompleted Is Nothing) Then
            Me.frmAgruparEnvios_SalvarOperationCompleted = AddressOf Me.OnfrmAgruparEnvios_SalvarOperationCompleted
        End If
        ' Four-element array in the same order as the blocking version; the delegate passed here
        ' decides which Completed event will fire.
        Me.InvokeAsync("frmAgruparEnvios_Salvar", New Object() {wn_registro, wn_codigodefeitoagrupado, tbListaSelecionados, tbListaCabec}, Me.frmAgruparEnvios_SalvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Without a subscriber to frmAgruparEnvios_SalvarCompleted, the outcome of the save, including
    ''' any error, goes unnoticed.
    ''' </summary>
    Private Sub OnfrmAgruparEnvios_SalvarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmAgruparEnvios_SalvarCompletedEvent) Is Nothing) Then
            ' Same unwrapping as in every completion handler here: arg is always the
            ' InvokeCompletedEventArgs built by InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState pass through untouched; only the results array is
            ' exposed through the operation-specific args type.
            RaiseEvent frmAgruparEnvios_SalvarCompleted(Me, New frmAgruparEnvios_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmDefeitoFornecedorIncluir_Efetivar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmDefeitoFornecedorIncluir_Efetivar(ByVal wn_registro As Integer, ByVal wn_usuario As Integer, ByVal wn_fornecedor As Integer, ByVal wn_qtdepares As Integer, ByVal wn_codigodefeito As Integer, ByVal wc_operacao As String, ByVal tbProdutos As System.Data.DataTable, ByVal wn_chavecnpjfornecedor As Integer) As System.Data.DataTable
        ' Eight values in order, with the string wc_operacao sixth and the table seventh;
        ' wn_chavecnpjfornecedor comes last, after the table, so it cannot be placed next to
        ' wn_fornecedor without changing the server contract.
        Dim results() As Object = Me.Invoke("frmDefeitoFornecedorIncluir_Efetivar", New Object() {wn_registro, wn_usuario, wn_fornecedor, wn_qtdepares, wn_codigodefeito, wc_operacao, tbProdutos, wn_chavecnpjfornecedor})
        ' A Nothing string for wc_operacao is still sent, as an absent or nil element, and
        ' whatever the server returns is cast without inspection.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmDefeitoFornecedorIncluir_EfetivarAsync(ByVal wn_registro As Integer, ByVal wn_usuario As Integer, ByVal wn_fornecedor As Integer, ByVal wn_qtdepares As Integer, ByVal wn_codigodefeito As Integer, ByVal wc_operacao As String, ByVal tbProdutos As System.Data.DataTable, ByVal wn_chavecnpjfornecedor As Integer)
        ' With Option Strict Off, arguments given as other numeric types are narrowed implicitly
        ' before reaching this call.
        Me.frmDefeitoFornecedorIncluir_EfetivarAsync(wn_registro, wn_usuario, wn_fornecedor, wn_qtdepares, wn_codigodefeito, wc_operacao, tbProdutos, wn_chavecnpjfornecedor, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmDefeitoFornecedorIncluir_EfetivarAsync(ByVal wn_registro As Integer, ByVal wn_usuario As Integer, ByVal wn_fornecedor As Integer, ByVal wn_qtdepares As Integer, ByVal wn_codigodefeito As Integer, ByVal wc_operacao As String, ByVal tbProdutos As System.Data.DataTable, ByVal wn_chavecnpjfornecedor As Integer, ByVal userState As Object)
        ' Lazy creation keeps one delegate per operation instead of allocating a new one for each
        ' request.
        If (Me.frmDefeitoFornecedorIncluir_EfetivarOperationCompleted Is Nothing) Then
            Me.frmDefeitoFornecedorIncluir_EfetivarOperationCompleted = AddressOf Me.OnfrmDefeitoFornecedorIncluir_EfetivarOperationCompleted
        End If
        ' Both asynchronous overloads funnel into this line, so changing the argument order here
        ' affects every asynchronous caller.
        Me.InvokeAsync("frmDefeitoFornecedorIncluir_Efetivar", New Object() {wn_registro, wn_usuario, wn_fornecedor, wn_qtdepares, wn_codigodefeito, wc_operacao, tbProdutos, wn_chavecnpjfornecedor}, Me.frmDefeitoFornecedorIncluir_EfetivarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Publishes the finished frmDefeitoFornecedorIncluir_Efetivar call as an event with the
    ''' server's table in its results.
    ''' </summary>
    Private Sub OnfrmDefeitoFornecedorIncluir_EfetivarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmDefeitoFornecedorIncluir_EfetivarCompletedEvent) Is Nothing) Then
            ' No type check is needed: the protocol base class is the only caller of this
            ' delegate.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers should check Error before reading the result, because a failed call carries
            ' no valid table.
            RaiseEvent frmDefeitoFornecedorIncluir_EfetivarCompleted(Me, New frmDefeitoFornecedorIncluir_EfetivarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmDefeitoIncluir_Efetivar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmDefeitoIncluir_Efetivar(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer, ByVal tbProdutos As System.Data.DataTable) As System.Data.DataTable
        ' The shortest of the insert calls: three values, with the product table last; an empty
        ' table is still sent and left for the server to handle.
        Dim results() As Object = Me.Invoke("frmDefeitoIncluir_Efetivar", New Object() {wn_registro, wn_codigodefeito, tbProdutos})
        ' The cast matches the declared return type, so the server must answer with a DataTable
        ' element.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmDefeitoIncluir_EfetivarAsync(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer, ByVal tbProdutos As System.Data.DataTable)
        ' For example, frmDefeitoIncluir_EfetivarAsync(5, 12, tb) becomes
        ' frmDefeitoIncluir_EfetivarAsync(5, 12, tb, Nothing).
        Me.frmDefeitoIncluir_EfetivarAsync(wn_registro, wn_codigodefeito, tbProdutos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmDefeitoIncluir_EfetivarAsync(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal userState As Object)
        ' The field is assigned once per proxy instance; a new proxy instance creates its own
        ' delegate.
        If (Me.frmDefeitoIncluir_EfetivarOperationCompleted Is Nothing) Then
            Me.frmDefeitoIncluir_EfetivarOperationCompleted = AddressOf Me.OnfrmDefeitoIncluir_EfetivarOperationCompleted
        End If
        ' Starts the request in the background; results come back only through
        ' frmDefeitoIncluir_EfetivarCompleted.
        Me.InvokeAsync("frmDefeitoIncluir_Efetivar", New Object() {wn_registro, wn_codigodefeito, tbProdutos}, Me.frmDefeitoIncluir_EfetivarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the base class's raw callback to the public event for frmDefeitoIncluir_Efetivar.
    ''' </summary>
    Private Sub OnfrmDefeitoIncluir_EfetivarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmDefeitoIncluir_EfetivarCompletedEvent) Is Nothing) Then
            ' The cast exposes Results as an object array whose first element is the returned
            ' table.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new event-args object is created for each completion, so handlers can keep it
            ' without it being overwritten by later calls.
            RaiseEvent frmDefeitoIncluir_EfetivarCompleted(Me, New frmDefeitoIncluir_EfetivarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmDefeitoDevolverLoja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmDefeitoDevolverLoja(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer, ByVal wn_codigoitem As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigoproduto As Integer, ByVal wn_codigomodelo As Integer, ByVal wn_qtddevolvida As Integer) As System.Data.DataTable
        ' Seven integers, all scalar, sent in this exact order; because every parameter is
        ' Integer, a misordered argument compiles silently and reaches the server in the wrong
        ' position.
        Dim results() As Object = Me.Invoke("frmDefeitoDevolverLoja", New Object() {wn_registro, wn_codigodefeito, wn_codigoitem, wn_codigoloja, wn_codigoproduto, wn_codigomodelo, wn_qtddevolvida})
        ' The answer is read as a DataTable even though every input was scalar; a non-table
        ' response throws InvalidCastException here.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmDefeitoDevolverLojaAsync(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer, ByVal wn_codigoitem As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigoproduto As Integer, ByVal wn_codigomodelo As Integer, ByVal wn_qtddevolvida As Integer)
        ' Delegates to the full overload with Nothing for userState, keeping the argument order
        ' unchanged.
        Me.frmDefeitoDevolverLojaAsync(wn_registro, wn_codigodefeito, wn_codigoitem, wn_codigoloja, wn_codigoproduto, wn_codigomodelo, wn_qtddevolvida, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmDefeitoDevolverLojaAsync(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer, ByVal wn_codigoitem As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigoproduto As Integer, ByVal wn_codigomodelo As Integer, ByVal wn_qtddevolvida As Integer, ByVal userState As Object)
        ' First asynchronous use of frmDefeitoDevolverLoja on this instance stores the handler;
        ' later uses reuse it.
        If (Me.frmDefeitoDevolverLojaOperationCompleted Is Nothing) Then
            Me.frmDefeitoDevolverLojaOperationCompleted = AddressOf Me.OnfrmDefeitoDevolverLojaOperationCompleted
        End If
        ' Same seven-integer ordering as the blocking call, followed by the completion delegate
        ' and the caller's state.
        Me.InvokeAsync("frmDefeitoDevolverLoja", New Object() {wn_registro, wn_codigodefeito, wn_codigoitem, wn_codigoloja, wn_codigoproduto, wn_codigomodelo, wn_qtddevolvida}, Me.frmDefeitoDevolverLojaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised after frmDefeitoDevolverLoja finishes, on the context captured when the asynchronous
    ''' call was started.
    ''' </summary>
    Private Sub OnfrmDefeitoDevolverLojaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmDefeitoDevolverLojaCompletedEvent) Is Nothing) Then
            ' Recovers the completion data handed over as Object by the protocol base class.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the whole results array, so the args type decides which element to expose as
            ' the result.
            RaiseEvent frmDefeitoDevolverLojaCompleted(Me, New frmDefeitoDevolverLojaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmDefeitoFornecedorIncluir_EfetivarNovo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmDefeitoFornecedorIncluir_EfetivarNovo(ByVal wn_registro As Integer, ByVal wn_usuario As Integer, ByVal wn_fornecedor As Integer, ByVal wn_qtdepares As Integer, ByVal wn_codigodefeito As Integer, ByVal wc_operacao As String, ByVal tbProdutos As System.Data.DataTable, ByVal wn_chavecnpjfornecedor As Integer, ByVal wn_lojaemissao As Integer) As System.Data.DataTable
        ' Same first eight values as frmDefeitoFornecedorIncluir_Efetivar, plus wn_lojaemissao as
        ' a ninth element; the two operations are separate server calls, and this proxy never
        ' falls back from one to the other.
        Dim results() As Object = Me.Invoke("frmDefeitoFornecedorIncluir_EfetivarNovo", New Object() {wn_registro, wn_usuario, wn_fornecedor, wn_qtdepares, wn_codigodefeito, wc_operacao, tbProdutos, wn_chavecnpjfornecedor, wn_lojaemissao})
        ' Returns the first and only element of the response as a DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmDefeitoFornecedorIncluir_EfetivarNovoAsync(ByVal wn_registro As Integer, ByVal wn_usuario As Integer, ByVal wn_fornecedor As Integer, ByVal wn_qtdepares As Integer, ByVal wn_codigodefeito As Integer, ByVal wc_operacao As String, ByVal tbProdutos As System.Data.DataTable, ByVal wn_chavecnpjfornecedor As Integer, ByVal wn_lojaemissao As Integer)
        ' The nine values are passed on unchanged with Nothing appended as the tenth argument.
        Me.frmDefeitoFornecedorIncluir_EfetivarNovoAsync(wn_registro, wn_usuario, wn_fornecedor, wn_qtdepares, wn_codigodefeito, wc_operacao, tbProdutos, wn_chavecnpjfornecedor, wn_lojaemissao, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmDefeitoFornecedorIncluir_EfetivarNovoAsync(ByVal wn_registro As Integer, ByVal wn_usuario As Integer, ByVal wn_fornecedor As Integer, ByVal wn_qtdepares As Integer, ByVal wn_codigodefeito As Integer, ByVal wc_operacao As String, ByVal tbProdutos As System.Data.DataTable, ByVal wn_chavecnpjfornecedor As Integer, ByVal wn_lojaemissao As Integer, ByVal userState As Object)
        ' This operation has its own delegate field, so its completions never trigger the events
        ' of frmDefeitoFornecedorIncluir_Efetivar.
        If (Me.frmDefeitoFornecedorIncluir_EfetivarNovoOperationCompleted Is Nothing) Then
            Me.frmDefeitoFornecedorIncluir_EfetivarNovoOperationCompleted = AddressOf Me.OnfrmDefeitoFornecedorIncluir_EfetivarNovoOperationCompleted
        End If
        ' The operation name string must match the blocking method's name for InvokeAsync to find
        ' the SOAP metadata.
        Me.InvokeAsync("frmDefeitoFornecedorIncluir_EfetivarNovo", New Object() {wn_registro, wn_usuario, wn_fornecedor, wn_qtdepares, wn_codigodefeito, wc_operacao, tbProdutos, wn_chavecnpjfornecedor, wn_lojaemissao}, Me.frmDefeitoFornecedorIncluir_EfetivarNovoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the finished frmDefeitoFornecedorIncluir_EfetivarNovo call into its own Completed
    ''' event.
    ''' </summary>
    Private Sub OnfrmDefeitoFornecedorIncluir_EfetivarNovoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmDefeitoFornecedorIncluir_EfetivarNovoCompletedEvent) Is Nothing) Then
            ' As in the other handlers, arg is the completion object built by InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' userState from the caller returns as the last argument, unchanged and uninspected by
            ' the proxy.
            RaiseEvent frmDefeitoFornecedorIncluir_EfetivarNovoCompleted(Me, New frmDefeitoFornecedorIncluir_EfetivarNovoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmDefeito_Desmembrar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmDefeito_Desmembrar(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer, ByVal wn_qtdfica As Integer, ByVal tbItemFica As System.Data.DataTable, ByVal tbItemNovo As System.Data.DataTable, ByVal tbCabecNovo As System.Data.DataTable) As System.Data.DataTable
        ' Sends wn_qtdfica and three DataTables (tbItemFica, tbItemNovo, tbCabecNovo) after the
        ' two leading integers; each table needs a TableName for XML serialisation.
        Dim results() As Object = Me.Invoke("frmDefeito_Desmembrar", New Object() {wn_registro, wn_codigodefeito, wn_qtdfica, tbItemFica, tbItemNovo, tbCabecNovo})
        ' One table comes back regardless of how many were sent.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmDefeito_DesmembrarAsync(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer, ByVal wn_qtdfica As Integer, ByVal tbItemFica As System.Data.DataTable, ByVal tbItemNovo As System.Data.DataTable, ByVal tbCabecNovo As System.Data.DataTable)
        ' Convenience overload with six arguments; the seventh, userState, is supplied as Nothing.
        Me.frmDefeito_DesmembrarAsync(wn_registro, wn_codigodefeito, wn_qtdfica, tbItemFica, tbItemNovo, tbCabecNovo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmDefeito_DesmembrarAsync(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer, ByVal wn_qtdfica As Integer, ByVal tbItemFica As System.Data.DataTable, ByVal tbItemNovo As System.Data.DataTable, ByVal tbCabecNovo As System.Data.DataTable, ByVal userState As Object)
        ' Ensures the completion delegate for frmDefeito_Desmembrar exists before the background
        ' call is queued.
        If (Me.frmDefeito_DesmembrarOperationCompleted Is Nothing) Then
            Me.frmDefeito_DesmembrarOperationCompleted = AddressOf Me.OnfrmDefeito_DesmembrarOperationCompleted
        End If
        ' The three tables are serialised when the request is built, so changes made to them after
        ' this call may or may not be included.
        Me.InvokeAsync("frmDefeito_Desmembrar", New Object() {wn_registro, wn_codigodefeito, wn_qtdfica, tbItemFica, tbItemNovo, tbCabecNovo}, Me.frmDefeito_DesmembrarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Fires frmDefeito_DesmembrarCompleted with the server's table, error, cancellation flag and
    ''' state.
    ''' </summary>
    Private Sub OnfrmDefeito_DesmembrarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmDefeito_DesmembrarCompletedEvent) Is Nothing) Then
            ' The cast is safe by construction because the base class always supplies
            ' InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive this proxy as sender and the typed args built from the unwrapped
            ' completion data.
            RaiseEvent frmDefeito_DesmembrarCompleted(Me, New frmDefeito_DesmembrarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsDRE_carregar_iniciais", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsDRE_carregar_iniciais(ByVal wn_registro As Integer) As System.Data.DataSet
        ' A single-value request: the array holds only wn_registro, and the whole DataSet response
        ' is returned.
        Dim results() As Object = Me.Invoke("dsDRE_carregar_iniciais", New Object() {wn_registro})
        ' The first response element is cast to DataSet; Nothing comes back unchanged if the
        ' server sends no content.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsDRE_carregar_iniciaisAsync(ByVal wn_registro As Integer)
        ' Adds Nothing as userState, so concurrent calls made through this overload cannot be told
        ' apart by their state.
        Me.dsDRE_carregar_iniciaisAsync(wn_registro, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsDRE_carregar_iniciaisAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        ' Sets the completion delegate on first use only, pointing it at
        ' OndsDRE_carregar_iniciaisOperationCompleted.
        If (Me.dsDRE_carregar_iniciaisOperationCompleted Is Nothing) Then
            Me.dsDRE_carregar_iniciaisOperationCompleted = AddressOf Me.OndsDRE_carregar_iniciaisOperationCompleted
        End If
        ' Queues the one-element request; completion is reported through
        ' dsDRE_carregar_iniciaisCompleted.
        Me.InvokeAsync("dsDRE_carregar_iniciais", New Object() {wn_registro}, Me.dsDRE_carregar_iniciaisOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised once the asynchronous dsDRE_carregar_iniciais call ends, provided a handler is
    ''' attached.
    ''' </summary>
    Private Sub OndsDRE_carregar_iniciaisOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsDRE_carregar_iniciaisCompletedEvent) Is Nothing) Then
            ' Exposes Results, Error, Cancelled and UserState from the raw completion object.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataSet stays inside the results array until the args type exposes it.
            RaiseEvent dsDRE_carregar_iniciaisCompleted(Me, New dsDRE_carregar_iniciaisCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsDRE_carregar_valores", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsDRE_carregar_valores(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wn_codccusto As Integer, ByVal wn_codccustomatriz As Integer) As System.Data.DataSet
        ' Six values: wn_registro, the start and end dates, then wn_codloja, wn_codccusto and
        ' wn_codccustomatriz; the dates are sent as they are, with no check that wd_inicio is
        ' before wd_final.
        Dim results() As Object = Me.Invoke("dsDRE_carregar_valores", New Object() {wn_registro, wd_inicio, wd_final, wn_codloja, wn_codccusto, wn_codccustomatriz})
        ' The whole response is one DataSet taken from the first element of the results array.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsDRE_carregar_valoresAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wn_codccusto As Integer, ByVal wn_codccustomatriz As Integer)
        ' Defers to the seven-argument overload with Nothing as userState.
        Me.dsDRE_carregar_valoresAsync(wn_registro, wd_inicio, wd_final, wn_codloja, wn_codccusto, wn_codccustomatriz, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsDRE_carregar_valoresAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wn_codccusto As Integer, ByVal wn_codccustomatriz As Integer, ByVal userState As Object)
        ' Lazily stores the completion delegate for dsDRE_carregar_valores so later calls reuse
        ' it.
        If (Me.dsDRE_carregar_valoresOperationCompleted Is Nothing) Then
            Me.dsDRE_carregar_valoresOperationCompleted = AddressOf Me.OndsDRE_carregar_valoresOperationCompleted
        End If
        ' Uses the same six-value order as the blocking call; the stored delegate receives the
        ' outcome once the request ends.
        Me.InvokeAsync("dsDRE_carregar_valores", New Object() {wn_registro, wd_inicio, wd_final, wn_codloja, wn_codccusto, wn_codccustomatriz}, Me.dsDRE_carregar_valoresOperationCompleted, userState)
    End Sub
    
End Class
