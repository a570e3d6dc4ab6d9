' Client-side proxy for a SOAP web service; every public method forwards its arguments to a server
' operation of the same name and hands back that operation's typed result. Most operations come in
' three parts that work together: a synchronous function, which blocks on Invoke and casts the
' first returned object; an asynchronous Sub pair that queues the same call through InvokeAsync;
' and a private callback that turns the library's completion arguments into a typed Completed
' event. Each asynchronous operation keeps one lazily created callback delegate in a class field
' and reuses it for later calls. Callers receive results either as return values or through the
' Completed events.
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
    ''' Completion callback for one asynchronous operation; the library passes its completion data
    ''' here as Object once the server reply arrives, fails or is cancelled.
    ''' </summary>
    Private Sub OndsPagar_despesas_acumuladas_centro_varios_fornecedorOperationCompleted(ByVal arg As Object)
        ' In Visual Basic the hidden field named after the event plus "Event" holds the subscribed
        ' handlers, so Nothing here means no listener exists and the result is silently dropped
        ' instead of building event arguments for nobody.
        If (Not (Me.dsPagar_despesas_acumuladas_centro_varios_fornecedorCompletedEvent) Is Nothing) Then
            ' The argument is always an InvokeCompletedEventArgs when InvokeAsync supplied this
            ' callback; the cast would throw if the method were ever called directly with another
            ' object.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the operation-specific args
            ' type, so a handler must check Error and Cancelled before reading the typed result,
            ' because the synchronous path's exception becomes the Error value here.
            RaiseEvent dsPagar_despesas_acumuladas_centro_varios_fornecedorCompleted(Me, New dsPagar_despesas_acumuladas_centro_varios_fornecedorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsPagar_XMLCentroCusto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsPagar_XMLCentroCusto(ByVal wn_registro As Integer, ByVal wc_cnpj As String) As Integer
        ' Invoke serializes the array as SOAP parameters by position, so the element order must
        ' match the method's parameter order; the string must also match this method's name,
        ' because the library reads the SOAP attribute from the method with that name.
        Dim results() As Object = Me.Invoke("dsPagar_XMLCentroCusto", New Object() {wn_registro, wc_cnpj})
        ' results(0) holds the operation's return value; with Option Strict Off, CType converts
        ' it, and a missing value converts to 0 because Nothing becomes the Integer default, so a
        ' server reply of 7 returns 7 and an empty reply returns 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsPagar_XMLCentroCustoAsync(ByVal wn_registro As Integer, ByVal wc_cnpj As String)
        ' Convenience overload that passes Nothing as userState, which leaves the caller no
        ' per-call token to match the result in the Completed event or to cancel through
        ' CancelAsync.
        Me.dsPagar_XMLCentroCustoAsync(wn_registro, wc_cnpj, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsPagar_XMLCentroCustoAsync(ByVal wn_registro As Integer, ByVal wc_cnpj As String, ByVal userState As Object)
        ' The callback delegate is built on the first asynchronous call and stored in the field,
        ' so later calls reuse the same delegate object.
        If (Me.dsPagar_XMLCentroCustoOperationCompleted Is Nothing) Then
            ' AddressOf binds the private completion method of this instance, so the event is
            ' raised on the proxy that started the call.
            Me.dsPagar_XMLCentroCustoOperationCompleted = AddressOf Me.OndsPagar_XMLCentroCustoOperationCompleted
        End If
        ' InvokeAsync returns at once; the server reply, any error and cancellation all arrive
        ' later through the stored delegate, and userState travels unchanged into the event's
        ' UserState.
        Me.InvokeAsync("dsPagar_XMLCentroCusto", New Object() {wn_registro, wc_cnpj}, Me.dsPagar_XMLCentroCustoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for the asynchronous call above; it does nothing beyond relaying the
    ''' library's data into the typed event.
    ''' </summary>
    Private Sub OndsPagar_XMLCentroCustoOperationCompleted(ByVal arg As Object)
        ' Skips all work when nobody has subscribed, so starting the asynchronous call without a
        ' handler still sends the request but discards the outcome.
        If (Not (Me.dsPagar_XMLCentroCustoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' An exception thrown by a handler here runs inside the library's completion path, not
            ' inside the caller that started the request.
            RaiseEvent dsPagar_XMLCentroCustoCompleted(Me, New dsPagar_XMLCentroCustoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsPagar_XMLIncluirCNPJFornecedor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsPagar_XMLIncluirCNPJFornecedor(ByVal wn_registro As Integer, ByVal wn_codigofornecedor As Integer, ByVal tbEndereco As System.Data.DataTable) As System.Data.DataTable
        ' The DataTable argument is serialized into the request as XML together with its schema,
        ' so its rows and column definitions both travel to the server, and a table of Nothing is
        ' sent as an empty element.
        Dim results() As Object = Me.Invoke("dsPagar_XMLIncluirCNPJFornecedor", New Object() {wn_registro, wn_codigofornecedor, tbEndereco})
        ' The reply is deserialized into a new DataTable object; it is never the table that was
        ' passed in, so edits made by the server appear only in the return value and a missing
        ' result gives Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsPagar_XMLIncluirCNPJFornecedorAsync(ByVal wn_registro As Integer, ByVal wn_codigofornecedor As Integer, ByVal tbEndereco As System.Data.DataTable)
        ' Forwards to the four-argument overload with no userState, keeping one place where the
        ' asynchronous request is actually queued.
        Me.dsPagar_XMLIncluirCNPJFornecedorAsync(wn_registro, wn_codigofornecedor, tbEndereco, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsPagar_XMLIncluirCNPJFornecedorAsync(ByVal wn_registro As Integer, ByVal wn_codigofornecedor As Integer, ByVal tbEndereco As System.Data.DataTable, ByVal userState As Object)
        ' Same lazy creation as the other operations: one delegate per operation, stored in its
        ' own field, so operations never share a callback.
        If (Me.dsPagar_XMLIncluirCNPJFornecedorOperationCompleted Is Nothing) Then
            Me.dsPagar_XMLIncluirCNPJFornecedorOperationCompleted = AddressOf Me.OndsPagar_XMLIncluirCNPJFornecedorOperationCompleted
        End If
        ' The array must list the same three values in the same order as the synchronous call, or
        ' the server would bind the table and the integers to the wrong parameters.
        Me.InvokeAsync("dsPagar_XMLIncluirCNPJFornecedor", New Object() {wn_registro, wn_codigofornecedor, tbEndereco}, Me.dsPagar_XMLIncluirCNPJFornecedorOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays completion of the table-sending operation; the typed args object built below is
    ''' expected to expose the returned DataTable to handlers.
    ''' </summary>
    Private Sub OndsPagar_XMLIncluirCNPJFornecedorOperationCompleted(ByVal arg As Object)
        ' Handler check mirrors the other callbacks: no subscribers means the reply, including any
        ' error, is ignored.
        If (Not (Me.dsPagar_XMLIncluirCNPJFornecedorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsPagar_XMLIncluirCNPJFornecedorCompleted(Me, New dsPagar_XMLIncluirCNPJFornecedorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsPagar_DuplicidadeNF", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsPagar_DuplicidadeNF(ByVal wn_registro As Integer, ByVal wc_chavecnpj As Integer, ByVal wc_nota As String, ByVal wn_codigolancamento As Integer, ByVal wc_chaveacesso As String) As Boolean
        ' Five values go out in signature order; the second one is declared Integer, so the server
        ' receives a number for it, not text.
        Dim results() As Object = Me.Invoke("dsPagar_DuplicidadeNF", New Object() {wn_registro, wc_chavecnpj, wc_nota, wn_codigolancamento, wc_chaveacesso})
        ' A reply lacking the value converts Nothing to False, so an empty response reads the same
        ' as an explicit False answer; callers cannot tell those two cases apart from this return
        ' value.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsPagar_DuplicidadeNFAsync(ByVal wn_registro As Integer, ByVal wc_chavecnpj As Integer, ByVal wc_nota As String, ByVal wn_codigolancamento As Integer, ByVal wc_chaveacesso As String)
        ' Delegates to the six-argument overload so both overloads send an identical request.
        Me.dsPagar_DuplicidadeNFAsync(wn_registro, wc_chavecnpj, wc_nota, wn_codigolancamento, wc_chaveacesso, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsPagar_DuplicidadeNFAsync(ByVal wn_registro As Integer, ByVal wc_chavecnpj As Integer, ByVal wc_nota As String, ByVal wn_codigolancamento As Integer, ByVal wc_chaveacesso As String, ByVal userState As Object)
        ' Field stays Nothing until the first asynchronous call of this operation, after which the
        ' same delegate is reused for every later call.
        If (Me.dsPagar_DuplicidadeNFOperationCompleted Is Nothing) Then
            Me.dsPagar_DuplicidadeNFOperationCompleted = AddressOf Me.OndsPagar_DuplicidadeNFOperationCompleted
        End If
        ' Because the call is queued, the Boolean answer is available only in the Completed event
        ' args, never as a return value here.
        Me.InvokeAsync("dsPagar_DuplicidadeNF", New Object() {wn_registro, wc_chavecnpj, wc_nota, wn_codigolancamento, wc_chaveacesso}, Me.dsPagar_DuplicidadeNFOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the generic completion data for the Boolean operation into its typed event.
    ''' </summary>
    Private Sub OndsPagar_DuplicidadeNFOperationCompleted(ByVal arg As Object)
        ' A handler attached after this point misses this result, since the check happens once,
        ' when the reply arrives.
        If (Not (Me.dsPagar_DuplicidadeNFCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsPagar_DuplicidadeNFCompleted(Me, New dsPagar_DuplicidadeNFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsPagar_visao_anual", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsPagar_visao_anual(ByVal wn_registro As Integer, ByVal wn_tipo As Integer, ByVal wn_ano As Integer, ByVal wn_ccusto As Integer, ByVal wn_grupo As Integer) As System.Data.DataTable
        ' All five parameters are Integers sent in the order listed; swapping two of them compiles
        ' without any warning and silently changes the request.
        Dim results() As Object = Me.Invoke("dsPagar_visao_anual", New Object() {wn_registro, wn_tipo, wn_ano, wn_ccusto, wn_grupo})
        ' The returned table comes straight from the deserialized reply; Nothing is returned when
        ' the response carries no table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsPagar_visao_anualAsync(ByVal wn_registro As Integer, ByVal wn_tipo As Integer, ByVal wn_ano As Integer, ByVal wn_ccusto As Integer, ByVal wn_grupo As Integer)
        ' Overload without userState; the four-parameter-plus-state overload below is the one that
        ' queues the call.
        Me.dsPagar_visao_anualAsync(wn_registro, wn_tipo, wn_ano, wn_ccusto, wn_grupo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsPagar_visao_anualAsync(ByVal wn_registro As Integer, ByVal wn_tipo As Integer, ByVal wn_ano As Integer, ByVal wn_ccusto As Integer, ByVal wn_grupo As Integer, ByVal userState As Object)
        ' Lazy initialization keyed on this operation's own field, so the first asynchronous call
        ' of any other operation does not create it.
        If (Me.dsPagar_visao_anualOperationCompleted Is Nothing) Then
            Me.dsPagar_visao_anualOperationCompleted = AddressOf Me.OndsPagar_visao_anualOperationCompleted
        End If
        ' userState is the caller's own object; it is not sent to the server and comes back only
        ' in the event.
        Me.InvokeAsync("dsPagar_visao_anual", New Object() {wn_registro, wn_tipo, wn_ano, wn_ccusto, wn_grupo}, Me.dsPagar_visao_anualOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays completion of the yearly table query to its typed event.
    ''' </summary>
    Private Sub OndsPagar_visao_anualOperationCompleted(ByVal arg As Object)
        ' Same guard as the other callbacks: building the args object happens only when a handler
        ' is attached.
        If (Not (Me.dsPagar_visao_anualCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsPagar_visao_anualCompleted(Me, New dsPagar_visao_anualCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsPagar_extrato_cc_subgrupo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsPagar_extrato_cc_subgrupo(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codcc As Integer) As System.Data.DataTable
        ' Both Date values are serialized as XML date-time values; any time-of-day portion inside
        ' them is sent along too.
        Dim results() As Object = Me.Invoke("dsPagar_extrato_cc_subgrupo", New Object() {wn_registro, wd_dtinicio, wd_dtfinal, wn_codcc})
        ' The table is returned exactly as deserialized; an empty result set still comes back as a
        ' DataTable if the server sent one.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsPagar_extrato_cc_subgrupoAsync(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codcc As Integer)
        ' Passes Nothing as userState and otherwise forwards the four arguments in the same order.
        Me.dsPagar_extrato_cc_subgrupoAsync(wn_registro, wd_dtinicio, wd_dtfinal, wn_codcc, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsPagar_extrato_cc_subgrupoAsync(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codcc As Integer, ByVal userState As Object)
        ' Creates this operation's callback delegate once, on demand, and keeps it in the field
        ' for reuse.
        If (Me.dsPagar_extrato_cc_subgrupoOperationCompleted Is Nothing) Then
            Me.dsPagar_extrato_cc_subgrupoOperationCompleted = AddressOf Me.OndsPagar_extrato_cc_subgrupoOperationCompleted
        End If
        ' Queues the request with the two dates between the two integers, matching the order of
        ' the synchronous call.
        Me.InvokeAsync("dsPagar_extrato_cc_subgrupo", New Object() {wn_registro, wd_dtinicio, wd_dtfinal, wn_codcc}, Me.dsPagar_extrato_cc_subgrupoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion relay for the date-range query.
    ''' </summary>
    Private Sub OndsPagar_extrato_cc_subgrupoOperationCompleted(ByVal arg As Object)
        ' No handler means the table produced by the server is discarded after the reply arrives.
        If (Not (Me.dsPagar_extrato_cc_subgrupoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsPagar_extrato_cc_subgrupoCompleted(Me, New dsPagar_extrato_cc_subgrupoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmContaCorrente_Transferir", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmContaCorrente_Transferir(ByVal wn_registro As String, ByVal wn_codccsai As Integer, ByVal wn_codccentra As Integer, ByVal wc_descricaoSAI As String, ByVal wc_descricaoENTRA As String, ByVal wn_valor As Double, ByVal wn_codusuario As Integer) As System.Data.DataTable
        ' Unlike the other operations, the first parameter here is declared String, so it is sent
        ' as text; the amount goes out as a Double, e.g. 150.75, and the two integer codes keep
        ' their order, first the one named "sai", then the one named "entra".
        Dim results() As Object = Me.Invoke("frmContaCorrente_Transferir", New Object() {wn_registro, wn_codccsai, wn_codccentra, wc_descricaoSAI, wc_descricaoENTRA, wn_valor, wn_codusuario})
        ' The server's reply table is the only result; a failure surfaces as an exception from
        ' Invoke instead of an empty table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmContaCorrente_TransferirAsync(ByVal wn_registro As String, ByVal wn_codccsai As Integer, ByVal wn_codccentra As Integer, ByVal wc_descricaoSAI As String, ByVal wc_descricaoENTRA As String, ByVal wn_valor As Double, ByVal wn_codusuario As Integer)
        ' Forwards all seven values plus Nothing, so this overload and the one below stay in step
        ' when parameters change.
        Me.frmContaCorrente_TransferirAsync(wn_registro, wn_codccsai, wn_codccentra, wc_descricaoSAI, wc_descricaoENTRA, wn_valor, wn_codusuario, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmContaCorrente_TransferirAsync(ByVal wn_registro As String, ByVal wn_codccsai As Integer, ByVal wn_codccentra As Integer, ByVal wc_descricaoSAI As String, ByVal wc_descricaoENTRA As String, ByVal wn_valor As Double, ByVal wn_codusuario As Integer, ByVal userState As Object)
        ' This operation gets its own delegate field, set on its first asynchronous call.
        If (Me.frmContaCorrente_TransferirOperationCompleted Is Nothing) Then
            Me.frmContaCorrente_TransferirOperationCompleted = AddressOf Me.OnfrmContaCorrente_TransferirOperationCompleted
        End If
        ' The seven values must appear in exactly the signature's order; the two description
        ' strings are easy to swap and would then reach the server reversed.
        Me.InvokeAsync("frmContaCorrente_Transferir", New Object() {wn_registro, wn_codccsai, wn_codccentra, wc_descricaoSAI, wc_descricaoENTRA, wn_valor, wn_codusuario}, Me.frmContaCorrente_TransferirOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the typed completion event for the seven-argument operation.
    ''' </summary>
    Private Sub OnfrmContaCorrente_TransferirOperationCompleted(ByVal arg As Object)
        ' The handler check runs when the reply arrives, so only handlers attached by then receive
        ' the result.
        If (Not (Me.frmContaCorrente_TransferirCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmContaCorrente_TransferirCompleted(Me, New frmContaCorrente_TransferirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmProvisoesDuplicarAno", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmProvisoesDuplicarAno(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal wn_centrocusto As Integer) As System.Data.DataTable
        ' Sends three integers; the returned table is whatever the server produced for them.
        Dim results() As Object = Me.Invoke("frmProvisoesDuplicarAno", New Object() {wn_registro, wn_codigonota, wn_centrocusto})
        ' Returns Nothing when the reply carries no table, so callers should check before reading
        ' rows.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmProvisoesDuplicarAnoAsync(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal wn_centrocusto As Integer)
        ' Forwards with no userState; the result can still be read from the Completed event, it
        ' just cannot be told apart from overlapping calls by state.
        Me.frmProvisoesDuplicarAnoAsync(wn_registro, wn_codigonota, wn_centrocusto, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmProvisoesDuplicarAnoAsync(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal wn_centrocusto As Integer, ByVal userState As Object)
        ' Lazy delegate creation, as elsewhere; the field keeps the delegate for the life of the
        ' proxy instance.
        If (Me.frmProvisoesDuplicarAnoOperationCompleted Is Nothing) Then
            Me.frmProvisoesDuplicarAnoOperationCompleted = AddressOf Me.OnfrmProvisoesDuplicarAnoOperationCompleted
        End If
        ' Queues the same three values as the synchronous call, in the same order.
        Me.InvokeAsync("frmProvisoesDuplicarAno", New Object() {wn_registro, wn_codigonota, wn_centrocusto}, Me.frmProvisoesDuplicarAnoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays completion of the three-integer operation to its typed event.
    ''' </summary>
    Private Sub OnfrmProvisoesDuplicarAnoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmProvisoesDuplicarAnoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true when the call was stopped through CancelAsync with the same
            ' userState; then no usable result is present.
            RaiseEvent frmProvisoesDuplicarAnoCompleted(Me, New frmProvisoesDuplicarAnoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmProvisoesLancar_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmProvisoesLancar_Salvar(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal tbCabecalho As System.Data.DataTable, ByVal tbTituloIncluir As System.Data.DataTable) As System.Data.DataTable
        ' Two tables are sent together with two integers; each table is serialized separately, so
        ' an empty table and Nothing produce different request content.
        Dim results() As Object = Me.Invoke("frmProvisoesLancar_Salvar", New Object() {wn_registro, wn_codigonota, tbCabecalho, tbTituloIncluir})
        ' The returned table is newly deserialized and shares no rows with the two tables passed
        ' in.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmProvisoesLancar_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal tbCabecalho As System.Data.DataTable, ByVal tbTituloIncluir As System.Data.DataTable)
        ' Keeps the short overload a pure forwarder so the table arguments are handled in one
        ' place.
        Me.frmProvisoesLancar_SalvarAsync(wn_registro, wn_codigonota, tbCabecalho, tbTituloIncluir, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmProvisoesLancar_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal tbCabecalho As System.Data.DataTable, ByVal tbTituloIncluir As System.Data.DataTable, ByVal userState As Object)
        ' Creates the callback on first use; later asynchronous saves reuse it.
        If (Me.frmProvisoesLancar_SalvarOperationCompleted Is Nothing) Then
            Me.frmProvisoesLancar_SalvarOperationCompleted = AddressOf Me.OnfrmProvisoesLancar_SalvarOperationCompleted
        End If
        ' The two tables are taken from their parameters when the request is queued.
        Me.InvokeAsync("frmProvisoesLancar_Salvar", New Object() {wn_registro, wn_codigonota, tbCabecalho, tbTituloIncluir}, Me.frmProvisoesLancar_SalvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion relay for the two-table operation.
    ''' </summary>
    Private Sub OnfrmProvisoesLancar_SalvarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmProvisoesLancar_SalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error carries any exception that Invoke would have thrown on the synchronous path,
            ' for example a SOAP fault from the server.
            RaiseEvent frmProvisoesLancar_SalvarCompleted(Me, New frmProvisoesLancar_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsProduto_modelo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsProduto_modelo(ByVal wn_registro As Integer, ByVal wl_ativo1 As Boolean, ByVal wl_ativo2 As Boolean) As System.Data.DataTable
        ' Two Booleans follow the integer; both are sent as separate parameters, so passing True,
        ' False and False, True sends different requests.
        Dim results() As Object = Me.Invoke("dsProduto_modelo", New Object() {wn_registro, wl_ativo1, wl_ativo2})
        ' A reply without a table yields Nothing rather than an empty table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsProduto_modeloAsync(ByVal wn_registro As Integer, ByVal wl_ativo1 As Boolean, ByVal wl_ativo2 As Boolean)
        ' Forwards the three arguments with Nothing as state.
        Me.dsProduto_modeloAsync(wn_registro, wl_ativo1, wl_ativo2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsProduto_modeloAsync(ByVal wn_registro As Integer, ByVal wl_ativo1 As Boolean, ByVal wl_ativo2 As Boolean, ByVal userState As Object)
        ' This operation's delegate is created on the first asynchronous call and kept afterwards.
        If (Me.dsProduto_modeloOperationCompleted Is Nothing) Then
            Me.dsProduto_modeloOperationCompleted = AddressOf Me.OndsProduto_modeloOperationCompleted
        End If
        ' Queues the request with the same positional arguments as the synchronous function.
        Me.InvokeAsync("dsProduto_modelo", New Object() {wn_registro, wl_ativo1, wl_ativo2}, Me.dsProduto_modeloOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays completion of the three-argument query.
    ''' </summary>
    Private Sub OndsProduto_modeloOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsProduto_modeloCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the raw results array, which holds the table at index 0 as in
            ' the synchronous path.
            RaiseEvent dsProduto_modeloCompleted(Me, New dsProduto_modeloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsProduto_modelo_codigo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsProduto_modelo_codigo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_ativo1 As Boolean, ByVal wl_ativo2 As Boolean) As System.Data.DataTable
        ' Adds an integer code ahead of the two Booleans; the order integer, integer, Boolean,
        ' Boolean must be kept in both the synchronous and asynchronous arrays.
        Dim results() As Object = Me.Invoke("dsProduto_modelo_codigo", New Object() {wn_registro, wn_codigo, wl_ativo1, wl_ativo2})
        ' Same cast as the other table queries: Nothing when the reply has no table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsProduto_modelo_codigoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_ativo1 As Boolean, ByVal wl_ativo2 As Boolean)
        ' Short overload; all queuing happens in the overload below.
        Me.dsProduto_modelo_codigoAsync(wn_registro, wn_codigo, wl_ativo1, wl_ativo2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsProduto_modelo_codigoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_ativo1 As Boolean, ByVal wl_ativo2 As Boolean, ByVal userState As Object)
        ' Separate delegate field for this operation, filled on first use.
        If (Me.dsProduto_modelo_codigoOperationCompleted Is Nothing) Then
            Me.dsProduto_modelo_codigoOperationCompleted = AddressOf Me.OndsProduto_modelo_codigoOperationCompleted
        End If
        ' Sends the four values in signature order through the queued path.
        Me.InvokeAsync("dsProduto_modelo_codigo", New Object() {wn_registro, wn_codigo, wl_ativo1, wl_ativo2}, Me.dsProduto_modelo_codigoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays completion of the code-filtered query.
    ''' </summary>
    Private Sub OndsProduto_modelo_codigoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsProduto_modelo_codigoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the caller's userState unchanged, which is how overlapping requests
            ' of this operation can be told apart.
            RaiseEvent dsProduto_modelo_codigoCompleted(Me, New dsProduto_modelo_codigoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsProduto_modelo_codmarca", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsProduto_modelo_codmarca(ByVal wn_registro As Integer, ByVal wn_cod_marca As Integer, ByVal wl_ativo1 As Boolean, ByVal wl_ativo2 As Boolean) As System.Data.DataTable
        ' Same shape as the code-filtered query, but the server operation named here is a
        ' different one; mixing up the two operation strings would call the wrong operation with
        ' identical arguments.
        Dim results() As Object = Me.Invoke("dsProduto_modelo_codmarca", New Object() {wn_registro, wn_cod_marca, wl_ativo1, wl_ativo2})
        ' Returns the deserialized table or Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsProduto_modelo_codmarcaAsync(ByVal wn_registro As Integer, ByVal wn_cod_marca As Integer, ByVal wl_ativo1 As Boolean, ByVal wl_ativo2 As Boolean)
        ' Forwards with Nothing as state.
        Me.dsProduto_modelo_codmarcaAsync(wn_registro, wn_cod_marca, wl_ativo1, wl_ativo2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsProduto_modelo_codmarcaAsync(ByVal wn_registro As Integer, ByVal wn_cod_marca As Integer, ByVal wl_ativo1 As Boolean, ByVal wl_ativo2 As Boolean, ByVal userState As Object)
        ' Delegate for this operation is created once and reused.
        If (Me.dsProduto_modelo_codmarcaOperationCompleted Is Nothing) Then
            Me.dsProduto_modelo_codmarcaOperationCompleted = AddressOf Me.OndsProduto_modelo_codmarcaOperationCompleted
        End If
        ' Queues the same four values in the same order as the synchronous function.
        Me.InvokeAsync("dsProduto_modelo_codmarca", New Object() {wn_registro, wn_cod_marca, wl_ativo1, wl_ativo2}, Me.dsProduto_modelo_codmarcaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays completion of this four-argument query.
    ''' </summary>
    Private Sub OndsProduto_modelo_codmarcaOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsProduto_modelo_codmarcaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when the guard above found a handler attached.
            RaiseEvent dsProduto_modelo_codmarcaCompleted(Me, New dsProduto_modelo_codmarcaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsProduto_modelo_codpedcompra", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsProduto_modelo_codpedcompra(ByVal wn_registro As Integer, ByVal wn_cod_pedcompra As Integer) As System.Data.DataTable
        ' Only two integers go out; unlike its neighbours this operation takes no Boolean flags.
        Dim results() As Object = Me.Invoke("dsProduto_modelo_codpedcompra", New Object() {wn_registro, wn_cod_pedcompra})
        ' The table is whatever the server returned, or Nothing when the reply had none.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsProduto_modelo_codpedcompraAsync(ByVal wn_registro As Integer, ByVal wn_cod_pedcompra As Integer)
        ' Forwards the two values with no userState.
        Me.dsProduto_modelo_codpedcompraAsync(wn_registro, wn_cod_pedcompra, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsProduto_modelo_codpedcompraAsync(ByVal wn_registro As Integer, ByVal wn_cod_pedcompra As Integer, ByVal userState As Object)
        ' Delegate is created on the first asynchronous call of this operation.
        If (Me.dsProduto_modelo_codpedcompraOperationCompleted Is Nothing) Then
            Me.dsProduto_modelo_codpedcompraOperationCompleted = AddressOf Me.OndsProduto_modelo_codpedcompraOperationCompleted
        End If
        ' Queues the two-argument request through the asynchronous path.
        Me.InvokeAsync("dsProduto_modelo_codpedcompra", New Object() {wn_registro, wn_cod_pedcompra}, Me.dsProduto_modelo_codpedcompraOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays completion of the two-argument query.
    ''' </summary>
    Private Sub OndsProduto_modelo_codpedcompraOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsProduto_modelo_codpedcompraCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the library's data in this operation's own args type so handlers read a typed
            ' result.
            RaiseEvent dsProduto_modelo_codpedcompraCompleted(Me, New dsProduto_modelo_codpedcompraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsProduto_modelo_fornecedor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsProduto_modelo_fornecedor(ByVal wn_registro As Integer, ByVal wn_cod_fornecedor As Integer, ByVal wl_ativo1 As Boolean, ByVal wl_ativo2 As Boolean) As System.Data.DataTable
        ' Four values go out: two integers, then the two Boolean flags, matching the signature.
        Dim results() As Object = Me.Invoke("dsProduto_modelo_fornecedor", New Object() {wn_registro, wn_cod_fornecedor, wl_ativo1, wl_ativo2})
        ' Returns the deserialized table, or Nothing when the reply carries none.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsProduto_modelo_fornecedorAsync(ByVal wn_registro As Integer, ByVal wn_cod_fornecedor As Integer, ByVal wl_ativo1 As Boolean, ByVal wl_ativo2 As Boolean)
        ' Short overload forwarding to the state-taking version below.
        Me.dsProduto_modelo_fornecedorAsync(wn_registro, wn_cod_fornecedor, wl_ativo1, wl_ativo2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsProduto_modelo_fornecedorAsync(ByVal wn_registro As Integer, ByVal wn_cod_fornecedor As Integer, ByVal wl_ativo1 As Boolean, ByVal wl_ativo2 As Boolean, ByVal userState As Object)
        ' Lazily creates and keeps this operation's completion delegate.
        If (Me.dsProduto_modelo_fornecedorOperationCompleted Is Nothing) Then
            Me.dsProduto_modelo_fornecedorOperationCompleted = AddressOf Me.OndsProduto_modelo_fornecedorOperationCompleted
        End If
        ' Queues the request; its completion is routed to the method bound on the line above.
        Me.InvokeAsync("dsProduto_modelo_fornecedor", New Object() {wn_registro, wn_cod_fornecedor, wl_ativo1, wl_ativo2}, Me.dsProduto_modelo_fornecedorOperationCompleted, userState)
    End Sub
    
End Class
