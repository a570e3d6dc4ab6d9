Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ServiceNVRetaguarda
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The first string becomes the SOAPAction header of each request, and the request and response
    ''' elements use the namespace named here. Both must equal what the service declares, or the
    ''' server will not route or read the call. Literal with Wrapped makes each parameter name the
    ''' name of a child element, so renaming a parameter changes the XML the service receives.
    ''' wn_piso and wn_comissao are Single, which keeps about seven significant digits: 1234567.89
    ''' is held as 1234567.875 before it is written.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmComissoesBasicoSalvarTodas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmComissoesBasicoSalvarTodas(ByVal wn_registro As Integer, ByVal wn_piso As Single, ByVal wn_comissao As Single, ByVal wn_tipo As Integer, ByVal wn_base As Integer, ByVal wn_pa As Integer, ByVal wn_tm As Integer, ByVal wn_pecas As Integer, ByVal wn_atendimentos As Integer, ByVal wn_codloja As Integer) As System.Data.DataTable
        ' Invoke finds the SOAP metadata by looking up a method of this class with this exact
        ' name, so the string must be renamed together with the function. The array is matched
        ' to the parameters by position, so its order must stay the same as the parameter list
        ' above.
        Dim results() As Object = Me.Invoke("frmComissoesBasicoSalvarTodas", New Object() {wn_registro, wn_piso, wn_comissao, wn_tipo, wn_base, wn_pa, wn_tm, wn_pecas, wn_atendimentos, wn_codloja})
        ' The first element is the operation's return value. If the response carries no table,
        ' the cast yields Nothing, so callers must check for Nothing before reading rows.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' This overload is for callers that need no state object and never overlap calls. It adds only
    ''' the trailing Nothing.
    ''' </summary>
    Public Overloads Sub frmComissoesBasicoSalvarTodasAsync(ByVal wn_registro As Integer, ByVal wn_piso As Single, ByVal wn_comissao As Single, ByVal wn_tipo As Integer, ByVal wn_base As Integer, ByVal wn_pa As Integer, ByVal wn_tm As Integer, ByVal wn_pecas As Integer, ByVal wn_atendimentos As Integer, ByVal wn_codloja As Integer)
        ' Passing Nothing as userState puts this call under the one-pending-call rule of the
        ' overload it forwards to.
        Me.frmComissoesBasicoSalvarTodasAsync(wn_registro, wn_piso, wn_comissao, wn_tipo, wn_base, wn_pa, wn_tm, wn_pecas, wn_atendimentos, wn_codloja, Nothing)
    End Sub
    
    ''' <summary>
    ''' The call starts and this method returns at once. A server fault or network failure comes
    ''' back through frmComissoesBasicoSalvarTodasCompleted instead of being thrown here. userState
    ''' is also the key that CancelAsync uses to pick out this call.
    ''' </summary>
    Public Overloads Sub frmComissoesBasicoSalvarTodasAsync(ByVal wn_registro As Integer, ByVal wn_piso As Single, ByVal wn_comissao As Single, ByVal wn_tipo As Integer, ByVal wn_base As Integer, ByVal wn_pa As Integer, ByVal wn_tm As Integer, ByVal wn_pecas As Integer, ByVal wn_atendimentos As Integer, ByVal wn_codloja As Integer, ByVal userState As Object)
        ' The delegate is created once, on first use, and kept in the field, so every later
        ' async call of this operation reuses the same callback.
        If (Me.frmComissoesBasicoSalvarTodasOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so the stored delegate ties every completion to
            ' the client that started the call.
            Me.frmComissoesBasicoSalvarTodasOperationCompleted = AddressOf Me.OnfrmComissoesBasicoSalvarTodasOperationCompleted
        End If
        ' The completion callback is posted through the synchronization context captured when
        ' this call starts, so a call started from a form raises its Completed event on that
        ' form's UI thread. With a userState of Nothing, only one call of this client can be
        ' pending at a time; a second one started before the first ends is refused with an
        ' exception. Pass a distinct state object to overlap calls.
        Me.InvokeAsync("frmComissoesBasicoSalvarTodas", New Object() {wn_registro, wn_piso, wn_comissao, wn_tipo, wn_base, wn_pa, wn_tm, wn_pecas, wn_atendimentos, wn_codloja}, Me.frmComissoesBasicoSalvarTodasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished async call of this operation. arg is the completion data that
    ''' InvokeAsync built, and this method only repackages it into the typed event arguments.
    ''' </summary>
    Private Sub OnfrmComissoesBasicoSalvarTodasOperationCompleted(ByVal arg As Object)
        ' Not applies to the whole Is test here, because Is binds tighter than Not in Visual
        ' Basic. The raise happens only when the compiler-made backing field for the event
        ' holds at least one handler. With no handler attached, the result, any server fault
        ' and the cancel flag are all dropped without notice.
        If (Not (Me.frmComissoesBasicoSalvarTodasCompletedEvent) Is Nothing) Then
            ' The cast expects the InvokeCompletedEventArgs that InvokeAsync passes. Called with
            ' any other object, it throws InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are handed on unchanged. Handlers must test them before
            ' touching the results, since a failed or cancelled call carries no table.
            RaiseEvent frmComissoesBasicoSalvarTodasCompleted(Me, New frmComissoesBasicoSalvarTodasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The binding settings match the other operations. Only the action and element name differ,
    ''' and they must match the method name passed to Invoke below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmComissoesTabelaPremioSalvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmComissoesTabelaPremioSalvar(ByVal wn_registro As Integer, ByVal wc_tabela As String, ByVal wn_codloja As Integer, ByVal tbPremios As System.Data.DataTable) As System.Data.DataTable
        ' Four values go in this order: registro, tabela, store code, then the table; swapping
        ' the two Integer values would still compile and send them to the wrong parameters.
        Dim results() As Object = Me.Invoke("frmComissoesTabelaPremioSalvar", New Object() {wn_registro, wc_tabela, wn_codloja, tbPremios})
        ' Changes the service makes show up only in the returned table. The tbPremios object
        ' passed in is only serialized and is not updated by this call.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' With Nothing as userState, the event handler cannot tell which of several calls finished.
    ''' Use the five-argument overload when that matters.
    ''' </summary>
    Public Overloads Sub frmComissoesTabelaPremioSalvarAsync(ByVal wn_registro As Integer, ByVal wc_tabela As String, ByVal wn_codloja As Integer, ByVal tbPremios As System.Data.DataTable)
        ' Nothing as userState here means a second save started before the first completes is
        ' refused rather than queued.
        Me.frmComissoesTabelaPremioSalvarAsync(wn_registro, wc_tabela, wn_codloja, tbPremios, Nothing)
    End Sub
    
    ''' <summary>
    ''' The four data values go on unchanged with no checks, so a Nothing table or an empty
    ''' wc_tabela reaches the serializer as given.
    ''' </summary>
    Public Overloads Sub frmComissoesTabelaPremioSalvarAsync(ByVal wn_registro As Integer, ByVal wc_tabela As String, ByVal wn_codloja As Integer, ByVal tbPremios As System.Data.DataTable, ByVal userState As Object)
        ' The field starts as Nothing, so this branch runs only on the first async call of this
        ' operation for each client instance.
        If (Me.frmComissoesTabelaPremioSalvarOperationCompleted Is Nothing) Then
            Me.frmComissoesTabelaPremioSalvarOperationCompleted = AddressOf Me.OnfrmComissoesTabelaPremioSalvarOperationCompleted
        End If
        ' A DataTable is written together with its schema, so it needs a non-empty TableName. An
        ' unnamed tbPremios cannot be serialized, and the call fails without reaching the service.
        Me.InvokeAsync("frmComissoesTabelaPremioSalvar", New Object() {wn_registro, wc_tabela, wn_codloja, tbPremios}, Me.frmComissoesTabelaPremioSalvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This callback receives only finished frmComissoesTabelaPremioSalvar calls. Each operation
    ''' has its own callback and event, so a handler attached to one operation is not called for
    ''' another.
    ''' </summary>
    Private Sub OnfrmComissoesTabelaPremioSalvarOperationCompleted(ByVal arg As Object)
        ' Same Not-over-Is reading as the other completion handlers: with no subscriber, the
        ' outcome of this save is lost, including a server error.
        If (Not (Me.frmComissoesTabelaPremioSalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The UserState given when the call started comes back here unchanged. A handler uses
            ' it to match this completion to its call.
            RaiseEvent frmComissoesTabelaPremioSalvarCompleted(Me, New frmComissoesTabelaPremioSalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action string, the name given to Invoke and the function name must all stay identical.
    ''' Unlike frmComissoesTabelaPremioSalvar, this operation sends no store code, so the two calls
    ''' are not interchangeable by adding or dropping an argument.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmComissoesTabelaPremioSalvarTodas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmComissoesTabelaPremioSalvarTodas(ByVal wn_registro As Integer, ByVal wc_tabela As String, ByVal tbPremios As System.Data.DataTable) As System.Data.DataTable
        ' The three values go in signature order: Integer, String, then the table. The table is
        ' written as a diffgram that carries each row's change state, so rows already passed
        ' through AcceptChanges go out as unchanged.
        Dim results() As Object = Me.Invoke("frmComissoesTabelaPremioSalvarTodas", New Object() {wn_registro, wc_tabela, tbPremios})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' With no state object, this call cannot be told apart from other calls of the same operation
    ''' in the event handler.
    ''' </summary>
    Public Overloads Sub frmComissoesTabelaPremioSalvarTodasAsync(ByVal wn_registro As Integer, ByVal wc_tabela As String, ByVal tbPremios As System.Data.DataTable)
        Me.frmComissoesTabelaPremioSalvarTodasAsync(wn_registro, wc_tabela, tbPremios, Nothing)
    End Sub
    
    ''' <summary>
    ''' The endpoint is the client's Url at the moment the call starts, so changing Url afterwards
    ''' affects only later calls.
    ''' </summary>
    Public Overloads Sub frmComissoesTabelaPremioSalvarTodasAsync(ByVal wn_registro As Integer, ByVal wc_tabela As String, ByVal tbPremios As System.Data.DataTable, ByVal userState As Object)
        ' Each operation keeps its own delegate field. The first async call of each operation
        ' creates that delegate, independent of the others.
        If (Me.frmComissoesTabelaPremioSalvarTodasOperationCompleted Is Nothing) Then
            Me.frmComissoesTabelaPremioSalvarTodasOperationCompleted = AddressOf Me.OnfrmComissoesTabelaPremioSalvarTodasOperationCompleted
        End If
        ' Control returns before the response arrives, and this method never hands back the table.
        ' Only the completed event carries it.
        Me.InvokeAsync("frmComissoesTabelaPremioSalvarTodas", New Object() {wn_registro, wc_tabela, tbPremios}, Me.frmComissoesTabelaPremioSalvarTodasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' When handlers are attached, they run once for each finished call, failed and cancelled calls
    ''' included.
    ''' </summary>
    Private Sub OnfrmComissoesTabelaPremioSalvarTodasOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmComissoesTabelaPremioSalvarTodasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new event-arguments object is built for every completion, so a handler can keep it
            ' without a later call overwriting it.
            RaiseEvent frmComissoesTabelaPremioSalvarTodasCompleted(Me, New frmComissoesTabelaPremioSalvarTodasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The wrapped element names are wn_registro, wn_status, wn_loja and wc_nome. The service reads
    ''' the values by these names inside the wrapper, so they must match its own parameter names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFuncLista", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFuncLista(ByVal wn_registro As Integer, ByVal wn_status As Integer, ByVal wn_loja As Integer, ByVal wc_nome As String) As System.Data.DataTable
        ' wn_status and wn_loja are both Integer and sit next to each other, so the compiler
        ' will not catch them being swapped; keep the array order equal to the signature.
        ' wc_nome is sent as given, and Nothing is serialized as an absent value rather than
        ' an empty string.
        Dim results() As Object = Me.Invoke("frmFuncLista", New Object() {wn_registro, wn_status, wn_loja, wc_nome})
        ' Exceptions from Invoke reach the caller before this line runs: a SoapException for a
        ' server fault, or a WebException for a network or HTTP failure.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' This overload passes Nothing as userState. Callers that run several of these queries at once
    ''' need the overload that takes userState.
    ''' </summary>
    Public Overloads Sub frmFuncListaAsync(ByVal wn_registro As Integer, ByVal wn_status As Integer, ByVal wn_loja As Integer, ByVal wc_nome As String)
        Me.frmFuncListaAsync(wn_registro, wn_status, wn_loja, wc_nome, Nothing)
    End Sub
    
    ''' <summary>
    ''' The result reaches the caller only through frmFuncListaCompleted. Nothing here waits for it.
    ''' </summary>
    Public Overloads Sub frmFuncListaAsync(ByVal wn_registro As Integer, ByVal wn_status As Integer, ByVal wn_loja As Integer, ByVal wc_nome As String, ByVal userState As Object)
        If (Me.frmFuncListaOperationCompleted Is Nothing) Then
            Me.frmFuncListaOperationCompleted = AddressOf Me.OnfrmFuncListaOperationCompleted
        End If
        ' The name passed to InvokeAsync must match the synchronous method's name, because the
        ' SOAP metadata is read from that method.
        Me.InvokeAsync("frmFuncLista", New Object() {wn_registro, wn_status, wn_loja, wc_nome}, Me.frmFuncListaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The event is raised once, at completion. A handler attached after the call has finished does
    ''' not see that call.
    ''' </summary>
    Private Sub OnfrmFuncListaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmFuncListaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is set for server faults and network failures alike. The handler must read it
            ' where the synchronous frmFuncLista would have thrown.
            RaiseEvent frmFuncListaCompleted(Me, New frmFuncListaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation returns a DataSet rather than a DataTable, so the response can carry several
    ''' tables. The other binding settings are the same as elsewhere.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFichaFuncionario_carregarficha", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFichaFuncionario_carregarficha(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataSet
        ' Invoke blocks the calling thread until the reply arrives or the client's Timeout runs
        ' out, 100000 ms (100 seconds) unless changed. On a form's UI thread, the form stops
        ' responding for that time.
        Dim results() As Object = Me.Invoke("frmFichaFuncionario_carregarficha", New Object() {wn_registro, wn_codigo})
        ' Cast to DataSet, not DataTable. Changing the return type here without changing the
        ' service contract makes the cast fail at run time.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' This overload forwards both Integer values and Nothing, like the other short async
    ''' overloads.
    ''' </summary>
    Public Overloads Sub frmFichaFuncionario_carregarfichaAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer)
        Me.frmFichaFuncionario_carregarfichaAsync(wn_registro, wn_codigo, Nothing)
    End Sub
    
    ''' <summary>
    ''' It takes the same two Integer values as the synchronous call, plus userState to tell
    ''' overlapping calls apart.
    ''' </summary>
    Public Overloads Sub frmFichaFuncionario_carregarfichaAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal userState As Object)
        If (Me.frmFichaFuncionario_carregarfichaOperationCompleted Is Nothing) Then
            Me.frmFichaFuncionario_carregarfichaOperationCompleted = AddressOf Me.OnfrmFichaFuncionario_carregarfichaOperationCompleted
        End If
        ' wn_registro and wn_codigo are both Integer. Their order here must match the synchronous
        ' array, since a swap compiles without error.
        Me.InvokeAsync("frmFichaFuncionario_carregarficha", New Object() {wn_registro, wn_codigo}, Me.frmFichaFuncionario_carregarfichaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This is the completion callback for the DataSet-returning operation. It repackages the raw
    ''' results without reading them.
    ''' </summary>
    Private Sub OnfrmFichaFuncionario_carregarfichaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmFichaFuncionario_carregarfichaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFichaFuncionario_carregarfichaCompleted(Me, New frmFichaFuncionario_carregarfichaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A whole DataTable goes out in tbFuncionario next to two Integer values. As elsewhere, the
    ''' element names come from these parameter names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFichaFuncionario_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFichaFuncionario_Salvar(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal tbFuncionario As System.Data.DataTable) As System.Data.DataTable
        ' Only rows present in tbFuncionario at this moment are written. A row removed with Remove
        ' leaves no trace in the request, while a row marked with Delete goes out as a deleted
        ' row.
        Dim results() As Object = Me.Invoke("frmFichaFuncionario_Salvar", New Object() {wn_registro, wn_codigo, tbFuncionario})
        ' A server fault throws inside Invoke, so reaching this cast means the response was read.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' This overload forwards the three values with Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmFichaFuncionario_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal tbFuncionario As System.Data.DataTable)
        Me.frmFichaFuncionario_SalvarAsync(wn_registro, wn_codigo, tbFuncionario, Nothing)
    End Sub
    
    ''' <summary>
    ''' The data values go out exactly as received. userState only travels alongside the call and is
    ''' never sent to the service.
    ''' </summary>
    Public Overloads Sub frmFichaFuncionario_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal tbFuncionario As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmFichaFuncionario_SalvarOperationCompleted Is Nothing) Then
            Me.frmFichaFuncionario_SalvarOperationCompleted = AddressOf Me.OnfrmFichaFuncionario_SalvarOperationCompleted
        End If
        ' The array order must match the synchronous call: wn_registro, wn_codigo, then
        ' tbFuncionario.
        Me.InvokeAsync("frmFichaFuncionario_Salvar", New Object() {wn_registro, wn_codigo, tbFuncionario}, Me.frmFichaFuncionario_SalvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This callback raises only frmFichaFuncionario_SalvarCompleted and touches no other
    ''' operation's state.
    ''' </summary>
    Private Sub OnfrmFichaFuncionario_SalvarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmFichaFuncionario_SalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFichaFuncionario_SalvarCompleted(Me, New frmFichaFuncionario_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The elements are wn_registro, wn_mes and wn_status, sent as plain integers. This client
    ''' checks no range, so any Integer value goes out as given.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFuncionariosAniversariantes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFuncionariosAniversariantes(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_status As Integer) As System.Data.DataTable
        ' wn_mes and wn_status are both Integer and adjacent; a swap compiles silently and
        ' sends each value to the other parameter.
        Dim results() As Object = Me.Invoke("frmFuncionariosAniversariantes", New Object() {wn_registro, wn_mes, wn_status})
        ' The columns of the returned table come from the schema in the response, not from
        ' anything defined in this client.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' This overload forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmFuncionariosAniversariantesAsync(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_status As Integer)
        Me.frmFuncionariosAniversariantesAsync(wn_registro, wn_mes, wn_status, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion data for this operation arrives through
    ''' frmFuncionariosAniversariantesCompleted.
    ''' </summary>
    Public Overloads Sub frmFuncionariosAniversariantesAsync(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_status As Integer, ByVal userState As Object)
        If (Me.frmFuncionariosAniversariantesOperationCompleted Is Nothing) Then
            Me.frmFuncionariosAniversariantesOperationCompleted = AddressOf Me.OnfrmFuncionariosAniversariantesOperationCompleted
        End If
        ' The same three values go in the same order as in the synchronous call.
        Me.InvokeAsync("frmFuncionariosAniversariantes", New Object() {wn_registro, wn_mes, wn_status}, Me.frmFuncionariosAniversariantesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This callback raises the typed event only when handlers exist.
    ''' </summary>
    Private Sub OnfrmFuncionariosAniversariantesOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmFuncionariosAniversariantesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFuncionariosAniversariantesCompleted(Me, New frmFuncionariosAniversariantesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two of the six values are Date. Date is a value type, so these can never be Nothing: a Date
    ''' left at Nothing holds its minimum value and is sent as that value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCarregaPDGeral_Agrupado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCarregaPDGeral_Agrupado(ByVal wn_registro As Integer, ByVal wn_qualloja As Integer, ByVal wn_loja As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codtipopd As Integer) As System.Data.DataTable
        ' The two dates are sent as full date-and-time values. A Date with no time part is
        ' midnight at the start of that day, so the time of day in wd_final reaches the
        ' service as it is.
        Dim results() As Object = Me.Invoke("frmCarregaPDGeral_Agrupado", New Object() {wn_registro, wn_qualloja, wn_loja, wd_inicio, wd_final, wn_codtipopd})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' This overload forwards all six values and Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmCarregaPDGeral_AgrupadoAsync(ByVal wn_registro As Integer, ByVal wn_qualloja As Integer, ByVal wn_loja As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codtipopd As Integer)
        Me.frmCarregaPDGeral_AgrupadoAsync(wn_registro, wn_qualloja, wn_loja, wd_inicio, wd_final, wn_codtipopd, Nothing)
    End Sub
    
    Public Overloads Sub frmCarregaPDGeral_AgrupadoAsync(ByVal wn_registro As Integer, ByVal wn_qualloja As Integer, ByVal wn_loja As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codtipopd As Integer, ByVal userState As Object)
        If (Me.frmCarregaPDGeral_AgrupadoOperationCompleted Is Nothing) Then
            Me.frmCarregaPDGeral_AgrupadoOperationCompleted = AddressOf Me.OnfrmCarregaPDGeral_AgrupadoOperationCompleted
        End If
        ' The async array must list the same six values, in the same order, as the synchronous
        ' call above.
        Me.InvokeAsync("frmCarregaPDGeral_Agrupado", New Object() {wn_registro, wn_qualloja, wn_loja, wd_inicio, wd_final, wn_codtipopd}, Me.frmCarregaPDGeral_AgrupadoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This is the completion callback for frmCarregaPDGeral_Agrupado. It runs once for each
    ''' finished call.
    ''' </summary>
    Private Sub OnfrmCarregaPDGeral_AgrupadoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmCarregaPDGeral_AgrupadoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmCarregaPDGeral_AgrupadoCompleted(Me, New frmCarregaPDGeral_AgrupadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The order is wn_registro, the two dates, wn_lojainicio, wn_lojafinal, then wn_usarloja. The
    ''' operation name must be spelled frmGraficoDespesasFuncioarios exactly as written, both in the
    ''' action and in Invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmGraficoDespesasFuncioarios", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmGraficoDespesasFuncioarios(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer, ByVal wn_lojafinal As Integer, ByVal wn_usarloja As Integer) As System.Data.DataTable
        ' The Kind of each Date decides how it is written. Utc adds a Z, Local adds the machine's
        ' offset, and Unspecified adds no zone, so the same clock time can reach the service as
        ' different instants.
        Dim results() As Object = Me.Invoke("frmGraficoDespesasFuncioarios", New Object() {wn_registro, wd_inicio, wd_final, wn_lojainicio, wn_lojafinal, wn_usarloja})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' This overload forwards the six values with Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmGraficoDespesasFuncioariosAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer, ByVal wn_lojafinal As Integer, ByVal wn_usarloja As Integer)
        Me.frmGraficoDespesasFuncioariosAsync(wn_registro, wd_inicio, wd_final, wn_lojainicio, wn_lojafinal, wn_usarloja, Nothing)
    End Sub
    
    ''' <summary>
    ''' The array order must repeat the synchronous call: two Dates first among the data values,
    ''' then three Integers.
    ''' </summary>
    Public Overloads Sub frmGraficoDespesasFuncioariosAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer, ByVal wn_lojafinal As Integer, ByVal wn_usarloja As Integer, ByVal userState As Object)
        If (Me.frmGraficoDespesasFuncioariosOperationCompleted Is Nothing) Then
            Me.frmGraficoDespesasFuncioariosOperationCompleted = AddressOf Me.OnfrmGraficoDespesasFuncioariosOperationCompleted
        End If
        Me.InvokeAsync("frmGraficoDespesasFuncioarios", New Object() {wn_registro, wd_inicio, wd_final, wn_lojainicio, wn_lojafinal, wn_usarloja}, Me.frmGraficoDespesasFuncioariosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This is the completion callback for frmGraficoDespesasFuncioarios.
    ''' </summary>
    Private Sub OnfrmGraficoDespesasFuncioariosOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmGraficoDespesasFuncioariosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmGraficoDespesasFuncioariosCompleted(Me, New frmGraficoDespesasFuncioariosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The name starts with ds, but the declared result is a DataTable. The cast below follows the
    ''' declared return type, not the name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsComissaoProdutoSelneren", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsComissaoProdutoSelneren(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataTable
        ' Only the two dates follow the registro value; the same full date-and-time rule
        ' applies to both.
        Dim results() As Object = Me.Invoke("dsComissaoProdutoSelneren", New Object() {wn_registro, wd_inicio, wd_final})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' This overload forwards the registro value and both dates with Nothing as userState.
    ''' </summary>
    Public Overloads Sub dsComissaoProdutoSelnerenAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date)
        Me.dsComissaoProdutoSelnerenAsync(wn_registro, wd_inicio, wd_final, Nothing)
    End Sub
    
    ''' <summary>
    ''' The three values travel in the same order as in the synchronous call.
    ''' </summary>
    Public Overloads Sub dsComissaoProdutoSelnerenAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal userState As Object)
        If (Me.dsComissaoProdutoSelnerenOperationCompleted Is Nothing) Then
            Me.dsComissaoProdutoSelnerenOperationCompleted = AddressOf Me.OndsComissaoProdutoSelnerenOperationCompleted
        End If
        Me.InvokeAsync("dsComissaoProdutoSelneren", New Object() {wn_registro, wd_inicio, wd_final}, Me.dsComissaoProdutoSelnerenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This is the completion callback for dsComissaoProdutoSelneren. It runs only when the async
    ''' call finishes.
    ''' </summary>
    Private Sub OndsComissaoProdutoSelnerenOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsComissaoProdutoSelnerenCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsComissaoProdutoSelnerenCompleted(Me, New dsComissaoProdutoSelnerenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' wc_pago is a String and tbChaves is a DataTable. The element names follow these parameter
    ''' names, and tbChaves needs a TableName to be serialized.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFuncPD_Alterar_PAGO_ABERTO", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFuncPD_Alterar_PAGO_ABERTO(ByVal wn_registro As Integer, ByVal wc_pago As String, ByVal tbChaves As System.Data.DataTable) As System.Data.DataTable
        ' All of tbChaves goes in one message, so a large table makes one large request, bounded
        ' by the same Timeout as any other call.
        Dim results() As Object = Me.Invoke("frmFuncPD_Alterar_PAGO_ABERTO", New Object() {wn_registro, wc_pago, tbChaves})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' This overload forwards the three values with Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmFuncPD_Alterar_PAGO_ABERTOAsync(ByVal wn_registro As Integer, ByVal wc_pago As String, ByVal tbChaves As System.Data.DataTable)
        Me.frmFuncPD_Alterar_PAGO_ABERTOAsync(wn_registro, wc_pago, tbChaves, Nothing)
    End Sub
    
    ''' <summary>
    ''' The same three values go in the same order as in the synchronous call.
    ''' </summary>
    Public Overloads Sub frmFuncPD_Alterar_PAGO_ABERTOAsync(ByVal wn_registro As Integer, ByVal wc_pago As String, ByVal tbChaves As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmFuncPD_Alterar_PAGO_ABERTOOperationCompleted Is Nothing) Then
            Me.frmFuncPD_Alterar_PAGO_ABERTOOperationCompleted = AddressOf Me.OnfrmFuncPD_Alterar_PAGO_ABERTOOperationCompleted
        End If
        Me.InvokeAsync("frmFuncPD_Alterar_PAGO_ABERTO", New Object() {wn_registro, wc_pago, tbChaves}, Me.frmFuncPD_Alterar_PAGO_ABERTOOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This is the completion callback for frmFuncPD_Alterar_PAGO_ABERTO. The whole outcome, error
    ''' included, reaches the caller only through its event.
    ''' </summary>
    Private Sub OnfrmFuncPD_Alterar_PAGO_ABERTOOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmFuncPD_Alterar_PAGO_ABERTOCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFuncPD_Alterar_PAGO_ABERTOCompleted(Me, New frmFuncPD_Alterar_PAGO_ABERTOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Twelve parameters, the most of any operation here. wn_valor is Single and has the same
    ''' seven-digit limit as the other Single values, and wc_obs is sent as given.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFundPD_Alterar_Verba_CPnota", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFundPD_Alterar_Verba_CPnota(ByVal wn_registro As Integer, ByVal wn_chave As Integer, ByVal wn_codpd As Integer, ByVal wd_emissao As Date, ByVal wd_vencimento As Date, ByVal wn_valor As Single, ByVal wc_obs As String, ByVal wn_codigocpnota As Integer, ByVal wn_codgrupo As Integer, ByVal wn_codsubgrupo As Integer, ByVal wn_codlocal As Integer, ByVal wn_codformapagto As Integer) As System.Data.DataTable
        ' Several Integer values sit side by side, so only the order of this array ties each value
        ' to its element. The two Dates follow the same Kind rule as the other date parameters.
        Dim results() As Object = Me.Invoke("frmFundPD_Alterar_Verba_CPnota", New Object() {wn_registro, wn_chave, wn_codpd, wd_emissao, wd_vencimento, wn_valor, wc_obs, wn_codigocpnota, wn_codgrupo, wn_codsubgrupo, wn_codlocal, wn_codformapagto})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' This overload forwards all twelve values with Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmFundPD_Alterar_Verba_CPnotaAsync(ByVal wn_registro As Integer, ByVal wn_chave As Integer, ByVal wn_codpd As Integer, ByVal wd_emissao As Date, ByVal wd_vencimento As Date, ByVal wn_valor As Single, ByVal wc_obs As String, ByVal wn_codigocpnota As Integer, ByVal wn_codgrupo As Integer, ByVal wn_codsubgrupo As Integer, ByVal wn_codlocal As Integer, ByVal wn_codformapagto As Integer)
        Me.frmFundPD_Alterar_Verba_CPnotaAsync(wn_registro, wn_chave, wn_codpd, wd_emissao, wd_vencimento, wn_valor, wc_obs, wn_codigocpnota, wn_codgrupo, wn_codsubgrupo, wn_codlocal, wn_codformapagto, Nothing)
    End Sub
    
    ''' <summary>
    ''' This overload takes the twelve data values plus userState, which identifies the call to the
    ''' event handler and to CancelAsync.
    ''' </summary>
    Public Overloads Sub frmFundPD_Alterar_Verba_CPnotaAsync(ByVal wn_registro As Integer, ByVal wn_chave As Integer, ByVal wn_codpd As Integer, ByVal wd_emissao As Date, ByVal wd_vencimento As Date, ByVal wn_valor As Single, ByVal wc_obs As String, ByVal wn_codigocpnota As Integer, ByVal wn_codgrupo As Integer, ByVal wn_codsubgrupo As Integer, ByVal wn_codlocal As Integer, ByVal wn_codformapagto As Integer, ByVal userState As Object)
        If (Me.frmFundPD_Alterar_Verba_CPnotaOperationCompleted Is Nothing) Then
            Me.frmFundPD_Alterar_Verba_CPnotaOperationCompleted = AddressOf Me.OnfrmFundPD_Alterar_Verba_CPnotaOperationCompleted
        End If
        ' The array must repeat the twelve values of the synchronous call in the same order,
        ' or the async path would send different data from the sync path.
        Me.InvokeAsync("frmFundPD_Alterar_Verba_CPnota", New Object() {wn_registro, wn_chave, wn_codpd, wd_emissao, wd_vencimento, wn_valor, wc_obs, wn_codigocpnota, wn_codgrupo, wn_codsubgrupo, wn_codlocal, wn_codformapagto}, Me.frmFundPD_Alterar_Verba_CPnotaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This is the completion callback for frmFundPD_Alterar_Verba_CPnota.
    ''' </summary>
    Private Sub OnfrmFundPD_Alterar_Verba_CPnotaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmFundPD_Alterar_Verba_CPnotaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFundPD_Alterar_Verba_CPnotaCompleted(Me, New frmFundPD_Alterar_Verba_CPnotaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two Integer values go out. The result is still a DataTable, read from results(0) like the
    ''' other operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFuncionaroPD_Excluir", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFuncionaroPD_Excluir(ByVal wn_registro As Integer, ByVal wn_chave As Integer) As System.Data.DataTable
        ' Invoke blocks like the other synchronous calls. A server fault arrives as a
        ' SoapException, and the server's fault text is in its Message.
        Dim results() As Object = Me.Invoke("frmFuncionaroPD_Excluir", New Object() {wn_registro, wn_chave})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' This short overload forwards its two values and Nothing to the overload that takes
    ''' userState.
    ''' </summary>
    Public Overloads Sub frmFuncionaroPD_ExcluirAsync(ByVal wn_registro As Integer, ByVal wn_chave As Integer)
        ' Nothing as userState again means only one pending call of this kind at once, as with
        ' the other async overloads.
        Me.frmFuncionaroPD_ExcluirAsync(wn_registro, wn_chave, Nothing)
    End Sub
    
End Class
