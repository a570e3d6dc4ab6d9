' Client-side SOAP proxy methods that call store, cashier and payment-method operations on a
' remote web service and hand back DataTable, DataSet or String results. Each operation has a
' blocking function that calls Invoke and casts the first result element. It also has a pair of
' Async subs, where the short overload forwards Nothing as userState to the full one. The full
' overload stores a completion callback in a per-operation field on first use and then calls
' InvokeAsync. When the request ends, the matching private handler wraps the outcome in typed
' event args and raises the Completed event, so async callers must subscribe before calling to see
' any result or error.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ServiceNVRetaguarda
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmVendaPagtoManutencao_GravaUNovo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmVendaPagtoManutencao_GravaUNovo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_descricaocupom As String, ByVal wn_codgrupo As Integer, ByVal tbLojas As System.Data.DataTable, ByVal wc_pagacomissao As String, ByVal wc_IDpagto As String, ByVal wn_descontoforma As Single, ByVal wl_descontoacumulado As Boolean, ByVal wc_codtef As String, ByVal wl_solicitaNSU As Boolean, ByVal wn_codadm As Integer, ByVal wn_codsistematef As Integer) As System.Data.DataTable
        ' Invoke reads this method's SOAP attribute, serializes the array, blocks until the reply
        ' arrives and deserializes it. A server fault surfaces as a SoapException and a transport
        ' failure as a WebException, so no table is returned in those cases. The array order must
        ' match the parameter list exactly: tbLojas is the DataTable at zero-based index 5, and
        ' wn_descontoforma is the Single at index 8.
        Dim results() As Object = Me.Invoke("frmVendaPagtoManutencao_GravaUNovo", New Object() {wn_registro, wn_codigo, wc_descricao, wc_descricaocupom, wn_codgrupo, tbLojas, wc_pagacomissao, wc_IDpagto, wn_descontoforma, wl_descontoacumulado, wc_codtef, wl_solicitaNSU, wn_codadm, wn_codsistematef})
        ' With no ByRef parameters, the result array holds only the return value at index 0. CType
        ' gives Nothing when the reply carried no table, and it throws InvalidCastException if the
        ' deserialized object is of another type.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmVendaPagtoManutencao_GravaUNovoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_descricaocupom As String, ByVal wn_codgrupo As Integer, ByVal tbLojas As System.Data.DataTable, ByVal wc_pagacomissao As String, ByVal wc_IDpagto As String, ByVal wn_descontoforma As Single, ByVal wl_descontoacumulado As Boolean, ByVal wc_codtef As String, ByVal wl_solicitaNSU As Boolean, ByVal wn_codadm As Integer, ByVal wn_codsistematef As Integer)
        ' With Nothing as userState, the completion event carries no state to tell this call apart
        ' from other overlapping calls of the same operation. Use the overload that takes
        ' userState when requests overlap.
        Me.frmVendaPagtoManutencao_GravaUNovoAsync(wn_registro, wn_codigo, wc_descricao, wc_descricaocupom, wn_codgrupo, tbLojas, wc_pagacomissao, wc_IDpagto, wn_descontoforma, wl_descontoacumulado, wc_codtef, wl_solicitaNSU, wn_codadm, wn_codsistematef, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmVendaPagtoManutencao_GravaUNovoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_descricaocupom As String, ByVal wn_codgrupo As Integer, ByVal tbLojas As System.Data.DataTable, ByVal wc_pagacomissao As String, ByVal wc_IDpagto As String, ByVal wn_descontoforma As Single, ByVal wl_descontoacumulado As Boolean, ByVal wc_codtef As String, ByVal wl_solicitaNSU As Boolean, ByVal wn_codadm As Integer, ByVal wn_codsistematef As Integer, ByVal userState As Object)
        ' The callback field is filled on the first async call and then reused, so later calls of
        ' this operation complete through the same delegate rather than a new one each time.
        If (Me.frmVendaPagtoManutencao_GravaUNovoOperationCompleted Is Nothing) Then
            ' AddressOf binds this instance's handler, so the event is raised on the proxy object
            ' that started the request.
            Me.frmVendaPagtoManutencao_GravaUNovoOperationCompleted = AddressOf Me.OnfrmVendaPagtoManutencao_GravaUNovoOperationCompleted
        End If
        ' InvokeAsync returns at once. The reply, an error or a cancellation comes back only
        ' through the callback, and userState is carried unchanged into the event args so the
        ' subscriber can match replies to requests.
        Me.InvokeAsync("frmVendaPagtoManutencao_GravaUNovo", New Object() {wn_registro, wn_codigo, wc_descricao, wc_descricaocupom, wn_codgrupo, tbLojas, wc_pagacomissao, wc_IDpagto, wn_descontoforma, wl_descontoacumulado, wc_codtef, wl_solicitaNSU, wn_codadm, wn_codsistematef}, Me.frmVendaPagtoManutencao_GravaUNovoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the asynchronous request ends, whether it succeeded, faulted or was cancelled. An
    ''' error is not thrown here but passed on inside the event args.
    ''' </summary>
    Private Sub OnfrmVendaPagtoManutencao_GravaUNovoOperationCompleted(ByVal arg As Object)
        ' Visual Basic keeps an event's delegates in a hidden field named after the event plus
        ' "Event". Testing it skips building args when nobody listens, and in that case the result
        ' and any error are dropped silently.
        If (Not (Me.frmVendaPagtoManutencao_GravaUNovoCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its completion data to the callback as InvokeCompletedEventArgs,
            ' and this cast recovers it from the Object parameter.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is the same array the blocking Invoke would return, so after a successful
            ' call index 0 holds the table. It is passed on together with Error, Cancelled and the
            ' caller's UserState.
            RaiseEvent frmVendaPagtoManutencao_GravaUNovoCompleted(Me, New frmVendaPagtoManutencao_GravaUNovoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmVendedoresGrupoAtualiza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmVendedoresGrupoAtualiza(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_codgrupo As Integer) As System.Data.DataTable
        ' The serializer labels each array slot with the parameter name at that position. Worked
        ' example: {5, 9, 2} goes out as wn_registro=5, wn_codigo=9, wn_codgrupo=2. Swapping two
        ' Integer slots here would still compile and would send the values under the wrong names.
        Dim results() As Object = Me.Invoke("frmVendedoresGrupoAtualiza", New Object() {wn_registro, wn_codigo, wn_codgrupo})
        ' The reply is cast the same way as the other table results and becomes Nothing when the
        ' response has no table element.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmVendedoresGrupoAtualizaAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_codgrupo As Integer)
        ' Forwards to the full overload with no state object, so the Completed event will report
        ' UserState as Nothing.
        Me.frmVendedoresGrupoAtualizaAsync(wn_registro, wn_codigo, wn_codgrupo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmVendedoresGrupoAtualizaAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_codgrupo As Integer, ByVal userState As Object)
        ' The lazy setup is done per operation, so this field is separate from the callback fields
        ' of the other operations and starting one operation never changes another's handler.
        If (Me.frmVendedoresGrupoAtualizaOperationCompleted Is Nothing) Then
            Me.frmVendedoresGrupoAtualizaOperationCompleted = AddressOf Me.OnfrmVendedoresGrupoAtualizaOperationCompleted
        End If
        ' Uses the same positional array as the blocking call, so both paths send identical
        ' requests for identical arguments.
        Me.InvokeAsync("frmVendedoresGrupoAtualiza", New Object() {wn_registro, wn_codigo, wn_codgrupo}, Me.frmVendedoresGrupoAtualizaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmVendedoresGrupoAtualizaOperationCompleted(ByVal arg As Object)
        ' When no handler is attached to frmVendedoresGrupoAtualizaCompleted, the finished call
        ' leaves no trace, including any fault.
        If (Not (Me.frmVendedoresGrupoAtualizaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args object receives the raw Results array, and reading the table from it
            ' is left to that class.
            RaiseEvent frmVendedoresGrupoAtualizaCompleted(Me, New frmVendedoresGrupoAtualizaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmVendaPagtoParcelasLoja_Excluir", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmVendaPagtoParcelasLoja_Excluir(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_codvendapagto As Integer) As System.Data.DataTable
        ' wn_codloja and wn_codvendapagto are sent exactly as given. Zero or negative values are
        ' not checked here and reach the server unchanged.
        Dim results() As Object = Me.Invoke("frmVendaPagtoParcelasLoja_Excluir", New Object() {wn_registro, wn_codloja, wn_codvendapagto})
        ' The proxy does not inspect the returned table, so whatever the server puts in it goes to
        ' the caller as is.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmVendaPagtoParcelasLoja_ExcluirAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_codvendapagto As Integer)
        ' Shorthand for callers that start at most one such request at a time or do not need to
        ' tell replies apart.
        Me.frmVendaPagtoParcelasLoja_ExcluirAsync(wn_registro, wn_codloja, wn_codvendapagto, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmVendaPagtoParcelasLoja_ExcluirAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_codvendapagto As Integer, ByVal userState As Object)
        ' The Is Nothing test makes the assignment happen only once per proxy instance for this
        ' operation.
        If (Me.frmVendaPagtoParcelasLoja_ExcluirOperationCompleted Is Nothing) Then
            Me.frmVendaPagtoParcelasLoja_ExcluirOperationCompleted = AddressOf Me.OnfrmVendaPagtoParcelasLoja_ExcluirOperationCompleted
        End If
        ' The request is queued and this sub returns before the server has processed anything.
        Me.InvokeAsync("frmVendaPagtoParcelasLoja_Excluir", New Object() {wn_registro, wn_codloja, wn_codvendapagto}, Me.frmVendaPagtoParcelasLoja_ExcluirOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmVendaPagtoParcelasLoja_ExcluirOperationCompleted(ByVal arg As Object)
        ' Delegates added with AddHandler after the request has started are still seen here,
        ' because the field is read only when the reply arrives.
        If (Not (Me.frmVendaPagtoParcelasLoja_ExcluirCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Cancelled flag passed along is set when the request was stopped before
            ' completing, and in that case the Results array is not meaningful.
            RaiseEvent frmVendaPagtoParcelasLoja_ExcluirCompleted(Me, New frmVendaPagtoParcelasLoja_ExcluirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsVendasNapp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsVendasNapp(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_qtddias As Integer, ByVal wn_tipotabela As Integer) As System.Data.DataTable
        ' Worked example: dsVendasNapp(1, 3, 7, 2) builds {1, 3, 7, 2}, which is sent as
        ' wn_registro=1, wn_codloja=3, wn_qtddias=7, wn_tipotabela=2.
        Dim results() As Object = Me.Invoke("dsVendasNapp", New Object() {wn_registro, wn_codloja, wn_qtddias, wn_tipotabela})
        ' Only index 0 is read, because the operation declares a single return value and no output
        ' parameters.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsVendasNappAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_qtddias As Integer, ByVal wn_tipotabela As Integer)
        ' Passes the four Integers through unchanged and adds Nothing as the state object.
        Me.dsVendasNappAsync(wn_registro, wn_codloja, wn_qtddias, wn_tipotabela, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsVendasNappAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_qtddias As Integer, ByVal wn_tipotabela As Integer, ByVal userState As Object)
        ' The stored delegate is what InvokeAsync calls when the dsVendasNapp request ends.
        If (Me.dsVendasNappOperationCompleted Is Nothing) Then
            Me.dsVendasNappOperationCompleted = AddressOf Me.OndsVendasNappOperationCompleted
        End If
        ' The operation name string must equal the one passed to Invoke, since it selects the
        ' method whose SOAP attribute describes the request.
        Me.InvokeAsync("dsVendasNapp", New Object() {wn_registro, wn_codloja, wn_qtddias, wn_tipotabela}, Me.dsVendasNappOperationCompleted, userState)
    End Sub
    
    Private Sub OndsVendasNappOperationCompleted(ByVal arg As Object)
        ' If no listener is attached, the sales data fetched by this call is discarded.
        If (Not (Me.dsVendasNappCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Sender is this proxy, so a handler shared by several proxy instances can tell them
            ' apart.
            RaiseEvent dsVendasNappCompleted(Me, New dsVendasNappCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCadastros_loja_resumo_todas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCadastros_loja_resumo_todas(ByVal wn_registro As Integer) As System.Data.DataTable
        ' Even a single argument is wrapped in a one-element Object array, because Invoke always
        ' takes its parameters as an array.
        Dim results() As Object = Me.Invoke("dsCadastros_loja_resumo_todas", New Object() {wn_registro})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCadastros_loja_resumo_todasAsync(ByVal wn_registro As Integer)
        ' With a single Integer argument, the only thing this overload adds is the Nothing state.
        Me.dsCadastros_loja_resumo_todasAsync(wn_registro, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCadastros_loja_resumo_todasAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        ' Same one-time callback setup as the other operations, kept in this operation's own
        ' field.
        If (Me.dsCadastros_loja_resumo_todasOperationCompleted Is Nothing) Then
            Me.dsCadastros_loja_resumo_todasOperationCompleted = AddressOf Me.OndsCadastros_loja_resumo_todasOperationCompleted
        End If
        ' The one-element array {wn_registro} matches the blocking call, so both paths send the
        ' same request body.
        Me.InvokeAsync("dsCadastros_loja_resumo_todas", New Object() {wn_registro}, Me.dsCadastros_loja_resumo_todasOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCadastros_loja_resumo_todasOperationCompleted(ByVal arg As Object)
        ' Testing the hidden event field rather than raising unconditionally avoids allocating
        ' event args when no one subscribed.
        If (Not (Me.dsCadastros_loja_resumo_todasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The UserState forwarded here is whatever object the caller passed to the full Async
            ' overload, returned by reference.
            RaiseEvent dsCadastros_loja_resumo_todasCompleted(Me, New dsCadastros_loja_resumo_todasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCadastros_loja_resumo_ativas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCadastros_loja_resumo_ativas(ByVal wn_registro As Integer) As System.Data.DataTable
        ' Has the same request shape as dsCadastros_loja_resumo_todas, and only the SOAP action
        ' and operation name differ.
        Dim results() As Object = Me.Invoke("dsCadastros_loja_resumo_ativas", New Object() {wn_registro})
        ' The returned table is deserialized from the reply, so it is a fresh object not tied to
        ' any earlier call's table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCadastros_loja_resumo_ativasAsync(ByVal wn_registro As Integer)
        ' Delegates to the full overload, and the Completed event reports the outcome.
        Me.dsCadastros_loja_resumo_ativasAsync(wn_registro, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCadastros_loja_resumo_ativasAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        ' Lazily creates this operation's completion callback on the first async call.
        If (Me.dsCadastros_loja_resumo_ativasOperationCompleted Is Nothing) Then
            Me.dsCadastros_loja_resumo_ativasOperationCompleted = AddressOf Me.OndsCadastros_loja_resumo_ativasOperationCompleted
        End If
        ' The request runs in the background. Any exception from the call is not thrown here but
        ' delivered in the event's Error.
        Me.InvokeAsync("dsCadastros_loja_resumo_ativas", New Object() {wn_registro}, Me.dsCadastros_loja_resumo_ativasOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCadastros_loja_resumo_ativasOperationCompleted(ByVal arg As Object)
        ' Without subscribers the finished call has no visible effect.
        If (Not (Me.dsCadastros_loja_resumo_ativasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsCadastros_loja_resumo_ativasCompleted(Me, New dsCadastros_loja_resumo_ativasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCadastros_loja_resumo_ativasretaguarda", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCadastros_loja_resumo_ativasretaguarda(ByVal wn_registro As Integer) As System.Data.DataTable
        Dim results() As Object = Me.Invoke("dsCadastros_loja_resumo_ativasretaguarda", New Object() {wn_registro})
        ' Uses the same cast and Nothing behaviour as the other single-table results.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCadastros_loja_resumo_ativasretaguardaAsync(ByVal wn_registro As Integer)
        ' Forwards with no state object.
        Me.dsCadastros_loja_resumo_ativasretaguardaAsync(wn_registro, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCadastros_loja_resumo_ativasretaguardaAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        ' Sets up the callback only once for this operation on this proxy instance.
        If (Me.dsCadastros_loja_resumo_ativasretaguardaOperationCompleted Is Nothing) Then
            Me.dsCadastros_loja_resumo_ativasretaguardaOperationCompleted = AddressOf Me.OndsCadastros_loja_resumo_ativasretaguardaOperationCompleted
        End If
        ' Hands the one-element array and the stored callback to InvokeAsync, which returns
        ' immediately.
        Me.InvokeAsync("dsCadastros_loja_resumo_ativasretaguarda", New Object() {wn_registro}, Me.dsCadastros_loja_resumo_ativasretaguardaOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCadastros_loja_resumo_ativasretaguardaOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCadastros_loja_resumo_ativasretaguardaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in this operation's own args type before raising the
            ' event.
            RaiseEvent dsCadastros_loja_resumo_ativasretaguardaCompleted(Me, New dsCadastros_loja_resumo_ativasretaguardaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCadastros_Verifica_Prefixo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCadastros_Verifica_Prefixo(ByVal wn_registro As Integer) As String
        ' This is the only operation here whose reply is a String rather than a table or data set.
        Dim results() As Object = Me.Invoke("dsCadastros_Verifica_Prefixo", New Object() {wn_registro})
        ' CType to String yields Nothing when the reply holds no value and throws
        ' InvalidCastException for any non-String object.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCadastros_Verifica_PrefixoAsync(ByVal wn_registro As Integer)
        ' Same forwarding pattern as the other operations, with the String result delivered
        ' through the Completed event.
        Me.dsCadastros_Verifica_PrefixoAsync(wn_registro, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCadastros_Verifica_PrefixoAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        ' Creates the completion delegate on first use and keeps it for later calls.
        If (Me.dsCadastros_Verifica_PrefixoOperationCompleted Is Nothing) Then
            Me.dsCadastros_Verifica_PrefixoOperationCompleted = AddressOf Me.OndsCadastros_Verifica_PrefixoOperationCompleted
        End If
        Me.InvokeAsync("dsCadastros_Verifica_Prefixo", New Object() {wn_registro}, Me.dsCadastros_Verifica_PrefixoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCadastros_Verifica_PrefixoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCadastros_Verifica_PrefixoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The String result stays inside Results until the typed args object exposes it.
            RaiseEvent dsCadastros_Verifica_PrefixoCompleted(Me, New dsCadastros_Verifica_PrefixoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCaixa_operacoes_venda", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCaixa_operacoes_venda(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer, ByVal wn_codgrupo As Integer) As System.Data.DataTable
        ' XmlSerializer writes wd_inicio and wd_final as xs:dateTime, and each value's DateTime
        ' Kind decides whether a UTC marker, a local offset or no offset is written. Mixing kinds
        ' can change how the server reads the range.
        Dim results() As Object = Me.Invoke("dsCaixa_operacoes_venda", New Object() {wn_registro, wd_inicio, wd_final, wn_lojainicio, wn_codgrupo})
        ' The table holds whatever rows the server returns for the given range, with no filtering
        ' or checking on this side.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCaixa_operacoes_vendaAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer, ByVal wn_codgrupo As Integer)
        ' Passes both dates through untouched, so their Kind reaches the serializer exactly as the
        ' caller set it.
        Me.dsCaixa_operacoes_vendaAsync(wn_registro, wd_inicio, wd_final, wn_lojainicio, wn_codgrupo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCaixa_operacoes_vendaAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer, ByVal wn_codgrupo As Integer, ByVal userState As Object)
        ' The callback is stored only on the first async request of this operation.
        If (Me.dsCaixa_operacoes_vendaOperationCompleted Is Nothing) Then
            Me.dsCaixa_operacoes_vendaOperationCompleted = AddressOf Me.OndsCaixa_operacoes_vendaOperationCompleted
        End If
        ' The array order wn_registro, wd_inicio, wd_final, wn_lojainicio, wn_codgrupo must stay
        ' aligned with the parameter names used to label each slot.
        Me.InvokeAsync("dsCaixa_operacoes_venda", New Object() {wn_registro, wd_inicio, wd_final, wn_lojainicio, wn_codgrupo}, Me.dsCaixa_operacoes_vendaOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCaixa_operacoes_vendaOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCaixa_operacoes_vendaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the event on this proxy with the serialized result, any error, the cancel
            ' flag and the caller's state.
            RaiseEvent dsCaixa_operacoes_vendaCompleted(Me, New dsCaixa_operacoes_vendaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCaixa_operacoes_vendaEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCaixa_operacoes_vendaEX(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer, ByVal wn_codgrupo As Integer, ByVal wn_tipo As Integer) As System.Data.DataTable
        ' Has the same arguments as dsCaixa_operacoes_venda plus wn_tipo at zero-based index 5,
        ' which is sent as a separate operation name and SOAP action.
        Dim results() As Object = Me.Invoke("dsCaixa_operacoes_vendaEX", New Object() {wn_registro, wd_inicio, wd_final, wn_lojainicio, wn_codgrupo, wn_tipo})
        ' The result is cast to DataTable and is Nothing when no table came back.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCaixa_operacoes_vendaEXAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer, ByVal wn_codgrupo As Integer, ByVal wn_tipo As Integer)
        ' Forwards all six arguments and a Nothing state.
        Me.dsCaixa_operacoes_vendaEXAsync(wn_registro, wd_inicio, wd_final, wn_lojainicio, wn_codgrupo, wn_tipo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCaixa_operacoes_vendaEXAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer, ByVal wn_codgrupo As Integer, ByVal wn_tipo As Integer, ByVal userState As Object)
        ' Keeps this operation's callback separate from the callback of dsCaixa_operacoes_venda
        ' despite the similar request.
        If (Me.dsCaixa_operacoes_vendaEXOperationCompleted Is Nothing) Then
            Me.dsCaixa_operacoes_vendaEXOperationCompleted = AddressOf Me.OndsCaixa_operacoes_vendaEXOperationCompleted
        End If
        ' The six-element array mirrors the blocking call, so sync and async requests are
        ' identical.
        Me.InvokeAsync("dsCaixa_operacoes_vendaEX", New Object() {wn_registro, wd_inicio, wd_final, wn_lojainicio, wn_codgrupo, wn_tipo}, Me.dsCaixa_operacoes_vendaEXOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCaixa_operacoes_vendaEXOperationCompleted(ByVal arg As Object)
        ' The check on the hidden event field means results are lost if no handler is attached
        ' before the reply arrives.
        If (Not (Me.dsCaixa_operacoes_vendaEXCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsCaixa_operacoes_vendaEXCompleted(Me, New dsCaixa_operacoes_vendaEXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCaixa_pedido_loja_aberto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCaixa_pedido_loja_aberto(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipo As Integer) As System.Data.DataSet
        ' Unlike most operations here, the reply is a whole DataSet, which may carry several
        ' related tables in one response.
        Dim results() As Object = Me.Invoke("dsCaixa_pedido_loja_aberto", New Object() {wn_registro, wd_inicio, wd_final, wn_tipo})
        ' CType to DataSet gives Nothing when the response has no data set element.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCaixa_pedido_loja_abertoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipo As Integer)
        ' Forwards with no state, so overlapping calls cannot be told apart in the event.
        Me.dsCaixa_pedido_loja_abertoAsync(wn_registro, wd_inicio, wd_final, wn_tipo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCaixa_pedido_loja_abertoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipo As Integer, ByVal userState As Object)
        ' The callback field is filled once and then reused for every later call of this
        ' operation.
        If (Me.dsCaixa_pedido_loja_abertoOperationCompleted Is Nothing) Then
            Me.dsCaixa_pedido_loja_abertoOperationCompleted = AddressOf Me.OndsCaixa_pedido_loja_abertoOperationCompleted
        End If
        ' Returns before the reply arrives, and the DataSet reaches the caller only through
        ' dsCaixa_pedido_loja_abertoCompleted.
        Me.InvokeAsync("dsCaixa_pedido_loja_aberto", New Object() {wn_registro, wd_inicio, wd_final, wn_tipo}, Me.dsCaixa_pedido_loja_abertoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCaixa_pedido_loja_abertoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCaixa_pedido_loja_abertoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array, whose index 0 holds the DataSet after success, goes to the
            ' typed args.
            RaiseEvent dsCaixa_pedido_loja_abertoCompleted(Me, New dsCaixa_pedido_loja_abertoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCaixa_caixa_produtos_e_cliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCaixa_caixa_produtos_e_cliente(ByVal wn_registro As Integer, ByVal wn_codvenda As Integer) As System.Data.DataSet
        ' Two Integers are sent, and the reply is a DataSet rather than a single table.
        Dim results() As Object = Me.Invoke("dsCaixa_caixa_produtos_e_cliente", New Object() {wn_registro, wn_codvenda})
        ' Uses the same DataSet cast as dsCaixa_pedido_loja_aberto.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCaixa_caixa_produtos_e_clienteAsync(ByVal wn_registro As Integer, ByVal wn_codvenda As Integer)
        ' Adds a Nothing state and defers to the full overload.
        Me.dsCaixa_caixa_produtos_e_clienteAsync(wn_registro, wn_codvenda, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCaixa_caixa_produtos_e_clienteAsync(ByVal wn_registro As Integer, ByVal wn_codvenda As Integer, ByVal userState As Object)
        If (Me.dsCaixa_caixa_produtos_e_clienteOperationCompleted Is Nothing) Then
            ' Binds this proxy's handler for this operation on the first async call.
            Me.dsCaixa_caixa_produtos_e_clienteOperationCompleted = AddressOf Me.OndsCaixa_caixa_produtos_e_clienteOperationCompleted
        End If
        ' The two-element array {wn_registro, wn_codvenda} must keep this order to match the
        ' parameter names.
        Me.InvokeAsync("dsCaixa_caixa_produtos_e_cliente", New Object() {wn_registro, wn_codvenda}, Me.dsCaixa_caixa_produtos_e_clienteOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCaixa_caixa_produtos_e_clienteOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCaixa_caixa_produtos_e_clienteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the Completed event with the deserialized DataSet inside the args when the
            ' call succeeded.
            RaiseEvent dsCaixa_caixa_produtos_e_clienteCompleted(Me, New dsCaixa_caixa_produtos_e_clienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/transferir_caixa", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function transferir_caixa(ByVal wn_registro As Integer, ByVal wn_codvenda As Integer, ByVal wn_chavecaixa As Integer, ByVal wc_estacao As String, ByVal wd_dtvenda As Date, ByVal wn_tipo As Integer) As System.Data.DataTable
        ' This request mixes Integer, String and Date arguments. The zero-based order
        ' {wn_registro, wn_codvenda, wn_chavecaixa, wc_estacao, wd_dtvenda, wn_tipo} fixes which
        ' name labels each value, and the date's Kind affects how it is written.
        Dim results() As Object = Me.Invoke("transferir_caixa", New Object() {wn_registro, wn_codvenda, wn_chavecaixa, wc_estacao, wd_dtvenda, wn_tipo})
        ' The server's reply comes back as a DataTable, and the proxy does not check its contents.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub transferir_caixaAsync(ByVal wn_registro As Integer, ByVal wn_codvenda As Integer, ByVal wn_chavecaixa As Integer, ByVal wc_estacao As String, ByVal wd_dtvenda As Date, ByVal wn_tipo As Integer)
        ' Forwards the six arguments and a Nothing state to the full overload.
        Me.transferir_caixaAsync(wn_registro, wn_codvenda, wn_chavecaixa, wc_estacao, wd_dtvenda, wn_tipo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub transferir_caixaAsync(ByVal wn_registro As Integer, ByVal wn_codvenda As Integer, ByVal wn_chavecaixa As Integer, ByVal wc_estacao As String, ByVal wd_dtvenda As Date, ByVal wn_tipo As Integer, ByVal userState As Object)
        If (Me.transferir_caixaOperationCompleted Is Nothing) Then
            ' The delegate points at Ontransferir_caixaOperationCompleted, which is the handler
            ' InvokeAsync will call when this transfer request ends.
            Me.transferir_caixaOperationCompleted = AddressOf Me.Ontransferir_caixaOperationCompleted
        End If
        ' The call is only started here. Its outcome, including any fault, is delivered to the
        ' callback set up just above.
        Me.InvokeAsync("transferir_caixa", New Object() {wn_registro, wn_codvenda, wn_chavecaixa, wc_estacao, wd_dtvenda, wn_tipo}, Me.transferir_caixaOperationCompleted, userState)
    End Sub
    
End Class
