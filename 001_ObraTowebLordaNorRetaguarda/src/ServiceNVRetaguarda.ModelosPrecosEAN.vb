' Forwards store back-office operations to a SOAP web service over HTTP, sending integers, a
' string, booleans, dates and DataTables and getting back a DataTable or a DataSet. Each operation
' follows one path: a blocking Function calls Invoke and casts the first result, a short Async
' overload passes Nothing as user state, and a full Async overload hands the call to InvokeAsync
' with one completion callback created on first use. When the service answers, that callback wraps
' the library's InvokeCompletedEventArgs in an args object for that operation and raises the
' matching Completed event. The operation name string and the order of the object array must match
' the method's parameters, because serialization maps the array to them by position.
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
    Public Overloads Sub frmModelos_excluir_modeloAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tbModeloCor As System.Data.DataTable, ByVal tblojas As System.Data.DataTable, ByVal userState As Object)
        ' The callback delegate is built only on the first asynchronous call and then reused by
        ' every later call on this instance. One handler serves all pending
        ' frmModelos_excluir_modelo requests, which are told apart only by their userState.
        If (Me.frmModelos_excluir_modeloOperationCompleted Is Nothing) Then
            Me.frmModelos_excluir_modeloOperationCompleted = AddressOf Me.OnfrmModelos_excluir_modeloOperationCompleted
        End If
        ' InvokeAsync returns at once. The five values are serialized by position into the
        ' elements named by the method's parameters, so they must stay in the order wn_registro,
        ' wn_codigo, tbProdutos, tbModeloCor, tblojas. The library rejects a userState object that
        ' another pending call on this proxy already uses, and CancelAsync takes that same object
        ' as its key.
        Me.InvokeAsync("frmModelos_excluir_modelo", New Object() {wn_registro, wn_codigo, tbProdutos, tbModeloCor, tblojas}, Me.frmModelos_excluir_modeloOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the asynchronous call ends, on the synchronization context captured when
    ''' InvokeAsync started. A call begun on a Windows Forms UI thread therefore reports back on
    ''' that same thread.
    ''' </summary>
    Private Sub OnfrmModelos_excluir_modeloOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing while no handler is attached. In that case
        ' no args object is built and the result of the call is dropped without notice.
        If (Not (Me.frmModelos_excluir_modeloCompletedEvent) Is Nothing) Then
            ' The library passes InvokeCompletedEventArgs to this callback. Results carries the
            ' response when the call succeeded, and Error carries the exception when the transport
            ' or the service failed.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are passed through unchanged. A handler can then
            ' check for failure or cancellation before it reads the result, and match the result
            ' to the call that started it.
            RaiseEvent frmModelos_excluir_modeloCompleted(Me, New frmModelos_excluir_modeloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmModelos_excluir_modelocor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmModelos_excluir_modelocor(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable) As System.Data.DataTable
        ' Invoke blocks the calling thread until the response arrives or the inherited Timeout
        ' elapses. A SOAP fault from the service surfaces as a SoapException and a transport
        ' failure as a WebException, and nothing is returned in either case. Every DataTable
        ' argument needs a TableName, because an unnamed DataTable cannot be XML-serialized.
        Dim results() As Object = Me.Invoke("frmModelos_excluir_modelocor", New Object() {wn_registro, wn_codigo, tbProdutos, tblojas})
        ' results(0) is the unwrapped return element. If the response carries no table, CType of
        ' Nothing yields Nothing rather than failing, so callers should test for Nothing before
        ' reading rows.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmModelos_excluir_modelocorAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable)
        ' Passing Nothing as user state means the Completed handler cannot tell this call from
        ' others started the same way, and CancelAsync cannot single it out.
        Me.frmModelos_excluir_modelocorAsync(wn_registro, wn_codigo, tbProdutos, tblojas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmModelos_excluir_modelocorAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable, ByVal userState As Object)
        ' Lazy setup, the same as for the other operations. Every call of this operation on this
        ' proxy shares the one callback field.
        If (Me.frmModelos_excluir_modelocorOperationCompleted Is Nothing) Then
            Me.frmModelos_excluir_modelocorOperationCompleted = AddressOf Me.OnfrmModelos_excluir_modelocorOperationCompleted
        End If
        ' This variant sends four values with no tbModeloCor. Because both remaining tables are
        ' DataTables, swapping tbProdutos and tblojas would still compile but would send each
        ' table under the other's element name.
        Me.InvokeAsync("frmModelos_excluir_modelocor", New Object() {wn_registro, wn_codigo, tbProdutos, tblojas}, Me.frmModelos_excluir_modelocorOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmModelos_excluir_modelocorCompleted with the returned DataTable wrapped in that
    ''' operation's own args type.
    ''' </summary>
    Private Sub OnfrmModelos_excluir_modelocorOperationCompleted(ByVal arg As Object)
        ' No handler attached means no args object is built and the result is discarded.
        If (Not (Me.frmModelos_excluir_modelocorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array goes to the args constructor as received. Its first entry
            ' corresponds to the value the blocking frmModelos_excluir_modelocor returns.
            RaiseEvent frmModelos_excluir_modelocorCompleted(Me, New frmModelos_excluir_modelocorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmModelos_excluir_tamanho", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmModelos_excluir_tamanho(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable, ByVal tbModeloCor As System.Data.DataTable) As System.Data.DataTable
        ' Parameter order here is wn_registro, tbProdutos, tblojas, tbModeloCor, which differs
        ' from the modelo and modelocor operations. Callers copying arguments from those calls
        ' must reorder the tables, or the service receives them under the wrong names.
        Dim results() As Object = Me.Invoke("frmModelos_excluir_tamanho", New Object() {wn_registro, tbProdutos, tblojas, tbModeloCor})
        ' Same unwrap as the other blocking calls: first result cast to DataTable, with Nothing
        ' passing through.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmModelos_excluir_tamanhoAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable, ByVal tbModeloCor As System.Data.DataTable)
        ' Delegates to the full overload so both entry points share the callback setup and the
        ' single InvokeAsync call.
        Me.frmModelos_excluir_tamanhoAsync(wn_registro, tbProdutos, tblojas, tbModeloCor, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmModelos_excluir_tamanhoAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable, ByVal tbModeloCor As System.Data.DataTable, ByVal userState As Object)
        ' The callback for frmModelos_excluir_tamanho is created once and kept for later calls.
        If (Me.frmModelos_excluir_tamanhoOperationCompleted Is Nothing) Then
            Me.frmModelos_excluir_tamanhoOperationCompleted = AddressOf Me.OnfrmModelos_excluir_tamanhoOperationCompleted
        End If
        ' The array order must mirror the blocking method exactly, because both use the same SOAP
        ' method description chosen by this name string.
        Me.InvokeAsync("frmModelos_excluir_tamanho", New Object() {wn_registro, tbProdutos, tblojas, tbModeloCor}, Me.frmModelos_excluir_tamanhoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for frmModelos_excluir_tamanho, run on the context captured at the start of
    ''' the call.
    ''' </summary>
    Private Sub OnfrmModelos_excluir_tamanhoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmModelos_excluir_tamanhoCompletedEvent) Is Nothing) Then
            ' Failure or cancellation is reported only through Error and Cancelled, so the handler
            ' has to check them before it trusts the results.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmModelos_excluir_tamanhoCompleted(Me, New frmModelos_excluir_tamanhoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmProduto_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmProduto_Salvar(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wc_operacaoproduto As String, ByVal wn_codfornecedor As Integer, ByVal wn_codmarca As Integer, ByVal wl_atualizar_modelo As Boolean, ByVal wl_atualizar_modelo_cor As Boolean, ByVal wl_atualizar_produto As Boolean, ByVal tbCoresEnvio As System.Data.DataTable, ByVal tbTamanhosEnvio As System.Data.DataTable, ByVal tbModeloEnvio As System.Data.DataTable, ByVal tbLojasEnvio As System.Data.DataTable) As System.Data.DataTable
        ' Twelve values in a fixed order: the registro, model, fornecedor and marca codes and the
        ' operation string, then three booleans, then four DataTables. Adding, removing or
        ' reordering a parameter requires the same change in this array and in the async
        ' overload's array, or serialization pairs values with the wrong element names.
        Dim results() As Object = Me.Invoke("frmProduto_Salvar", New Object() {wn_registro, wn_codigomodelo, wc_operacaoproduto, wn_codfornecedor, wn_codmarca, wl_atualizar_modelo, wl_atualizar_modelo_cor, wl_atualizar_produto, tbCoresEnvio, tbTamanhosEnvio, tbModeloEnvio, tbLojasEnvio})
        ' The response is one DataTable. A fault from the service raises an exception from Invoke
        ' before this line is reached.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmProduto_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wc_operacaoproduto As String, ByVal wn_codfornecedor As Integer, ByVal wn_codmarca As Integer, ByVal wl_atualizar_modelo As Boolean, ByVal wl_atualizar_modelo_cor As Boolean, ByVal wl_atualizar_produto As Boolean, ByVal tbCoresEnvio As System.Data.DataTable, ByVal tbTamanhosEnvio As System.Data.DataTable, ByVal tbModeloEnvio As System.Data.DataTable, ByVal tbLojasEnvio As System.Data.DataTable)
        ' Forwards all twelve arguments unchanged and adds Nothing as the user state.
        Me.frmProduto_SalvarAsync(wn_registro, wn_codigomodelo, wc_operacaoproduto, wn_codfornecedor, wn_codmarca, wl_atualizar_modelo, wl_atualizar_modelo_cor, wl_atualizar_produto, tbCoresEnvio, tbTamanhosEnvio, tbModeloEnvio, tbLojasEnvio, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmProduto_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wc_operacaoproduto As String, ByVal wn_codfornecedor As Integer, ByVal wn_codmarca As Integer, ByVal wl_atualizar_modelo As Boolean, ByVal wl_atualizar_modelo_cor As Boolean, ByVal wl_atualizar_produto As Boolean, ByVal tbCoresEnvio As System.Data.DataTable, ByVal tbTamanhosEnvio As System.Data.DataTable, ByVal tbModeloEnvio As System.Data.DataTable, ByVal tbLojasEnvio As System.Data.DataTable, ByVal userState As Object)
        ' The callback is created once per proxy instance and shared by every concurrent
        ' frmProduto_Salvar call.
        If (Me.frmProduto_SalvarOperationCompleted Is Nothing) Then
            Me.frmProduto_SalvarOperationCompleted = AddressOf Me.OnfrmProduto_SalvarOperationCompleted
        End If
        ' This array duplicates the one in the blocking method. The two must be kept identical in
        ' content and order.
        Me.InvokeAsync("frmProduto_Salvar", New Object() {wn_registro, wn_codigomodelo, wc_operacaoproduto, wn_codfornecedor, wn_codmarca, wl_atualizar_modelo, wl_atualizar_modelo_cor, wl_atualizar_produto, tbCoresEnvio, tbTamanhosEnvio, tbModeloEnvio, tbLojasEnvio}, Me.frmProduto_SalvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the library's completion notice into frmProduto_SalvarCompleted.
    ''' </summary>
    Private Sub OnfrmProduto_SalvarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmProduto_SalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState returned here is the object given to the full Async overload, or Nothing
            ' when the short overload was used.
            RaiseEvent frmProduto_SalvarCompleted(Me, New frmProduto_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAlterarPontos_Confirma", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAlterarPontos_Confirma(ByVal wn_registro As Integer, ByVal tbModeloCor As System.Data.DataTable) As System.Data.DataTable
        ' Sends only wn_registro and tbModeloCor. The table is serialized as XML with its schema,
        ' so it needs a TableName.
        Dim results() As Object = Me.Invoke("frmAlterarPontos_Confirma", New Object() {wn_registro, tbModeloCor})
        ' Casts the single returned element to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmAlterarPontos_ConfirmaAsync(ByVal wn_registro As Integer, ByVal tbModeloCor As System.Data.DataTable)
        ' Short form with no user state, which leaves the call unmatched when several run at once.
        Me.frmAlterarPontos_ConfirmaAsync(wn_registro, tbModeloCor, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmAlterarPontos_ConfirmaAsync(ByVal wn_registro As Integer, ByVal tbModeloCor As System.Data.DataTable, ByVal userState As Object)
        ' The callback for frmAlterarPontos_Confirma is created lazily, once per instance.
        If (Me.frmAlterarPontos_ConfirmaOperationCompleted Is Nothing) Then
            Me.frmAlterarPontos_ConfirmaOperationCompleted = AddressOf Me.OnfrmAlterarPontos_ConfirmaOperationCompleted
        End If
        ' InvokeAsync queues the request and returns. The result arrives only through the
        ' Completed event.
        Me.InvokeAsync("frmAlterarPontos_Confirma", New Object() {wn_registro, tbModeloCor}, Me.frmAlterarPontos_ConfirmaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmAlterarPontos_ConfirmaOperationCompleted(ByVal arg As Object)
        ' With no subscriber the completed result is thrown away, so callers that need it must
        ' attach a handler before starting the call.
        If (Not (Me.frmAlterarPontos_ConfirmaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in frmAlterarPontos_ConfirmaCompletedEventArgs for the
            ' subscribers.
            RaiseEvent frmAlterarPontos_ConfirmaCompleted(Me, New frmAlterarPontos_ConfirmaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAlteraUltimoRecebimento_Confirma", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAlteraUltimoRecebimento_Confirma(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable) As System.Data.DataTable
        ' Blocking call that sends the product table with wn_registro. Any DataTable changes are
        ' sent as the table's XML, not as separate requests.
        Dim results() As Object = Me.Invoke("frmAlteraUltimoRecebimento_Confirma", New Object() {wn_registro, tbProdutos})
        ' The result is cast to DataTable, and an absent result comes back as Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmAlteraUltimoRecebimento_ConfirmaAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable)
        ' Convenience overload that passes Nothing for userState.
        Me.frmAlteraUltimoRecebimento_ConfirmaAsync(wn_registro, tbProdutos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmAlteraUltimoRecebimento_ConfirmaAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal userState As Object)
        ' The callback for frmAlteraUltimoRecebimento_Confirma is created on first use only.
        If (Me.frmAlteraUltimoRecebimento_ConfirmaOperationCompleted Is Nothing) Then
            Me.frmAlteraUltimoRecebimento_ConfirmaOperationCompleted = AddressOf Me.OnfrmAlteraUltimoRecebimento_ConfirmaOperationCompleted
        End If
        ' Two values in the order wn_registro, tbProdutos, matching the blocking method.
        Me.InvokeAsync("frmAlteraUltimoRecebimento_Confirma", New Object() {wn_registro, tbProdutos}, Me.frmAlteraUltimoRecebimento_ConfirmaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmAlteraUltimoRecebimento_ConfirmaCompleted on the captured context once the
    ''' response or error is in.
    ''' </summary>
    Private Sub OnfrmAlteraUltimoRecebimento_ConfirmaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmAlteraUltimoRecebimento_ConfirmaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are forwarded unchanged.
            RaiseEvent frmAlteraUltimoRecebimento_ConfirmaCompleted(Me, New frmAlteraUltimoRecebimento_ConfirmaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAtribuirEAN_Confirma", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAtribuirEAN_Confirma(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' The product table goes before the store table. Both are DataTables, so a swap would
        ' compile without complaint.
        Dim results() As Object = Me.Invoke("frmAtribuirEAN_Confirma", New Object() {wn_registro, tbProdutos, tbLojas})
        ' The first result element is returned as DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmAtribuirEAN_ConfirmaAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable)
        ' Forwards to the full overload with a Nothing user state.
        Me.frmAtribuirEAN_ConfirmaAsync(wn_registro, tbProdutos, tbLojas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmAtribuirEAN_ConfirmaAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        ' Shared, lazily created callback for frmAtribuirEAN_Confirma.
        If (Me.frmAtribuirEAN_ConfirmaOperationCompleted Is Nothing) Then
            Me.frmAtribuirEAN_ConfirmaOperationCompleted = AddressOf Me.OnfrmAtribuirEAN_ConfirmaOperationCompleted
        End If
        ' The array must match the blocking method's three parameters in order.
        Me.InvokeAsync("frmAtribuirEAN_Confirma", New Object() {wn_registro, tbProdutos, tbLojas}, Me.frmAtribuirEAN_ConfirmaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler that relays the outcome to frmAtribuirEAN_ConfirmaCompleted subscribers.
    ''' </summary>
    Private Sub OnfrmAtribuirEAN_ConfirmaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmAtribuirEAN_ConfirmaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed as received, and the args class decides how it is read.
            RaiseEvent frmAtribuirEAN_ConfirmaCompleted(Me, New frmAtribuirEAN_ConfirmaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPrecoPorLoja_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPrecoPorLoja_Salvar(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable, ByVal tbModeloCor As System.Data.DataTable, ByVal wn_codmodelo As Integer) As System.Data.DataTable
        ' Here the integer wn_codmodelo comes last, after the three tables, unlike the other
        ' operations where integers lead. The array keeps that position.
        Dim results() As Object = Me.Invoke("frmPrecoPorLoja_Salvar", New Object() {wn_registro, tbProdutos, tblojas, tbModeloCor, wn_codmodelo})
        ' The returned value is cast to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmPrecoPorLoja_SalvarAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable, ByVal tbModeloCor As System.Data.DataTable, ByVal wn_codmodelo As Integer)
        ' Keeps the argument order of the blocking method and adds Nothing as userState.
        Me.frmPrecoPorLoja_SalvarAsync(wn_registro, tbProdutos, tblojas, tbModeloCor, wn_codmodelo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmPrecoPorLoja_SalvarAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable, ByVal tbModeloCor As System.Data.DataTable, ByVal wn_codmodelo As Integer, ByVal userState As Object)
        ' The callback for frmPrecoPorLoja_Salvar is built on first use and reused.
        If (Me.frmPrecoPorLoja_SalvarOperationCompleted Is Nothing) Then
            Me.frmPrecoPorLoja_SalvarOperationCompleted = AddressOf Me.OnfrmPrecoPorLoja_SalvarOperationCompleted
        End If
        ' Five values, with wn_codmodelo last as in the blocking method.
        Me.InvokeAsync("frmPrecoPorLoja_Salvar", New Object() {wn_registro, tbProdutos, tblojas, tbModeloCor, wn_codmodelo}, Me.frmPrecoPorLoja_SalvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per finished frmPrecoPorLoja_Salvar call.
    ''' </summary>
    Private Sub OnfrmPrecoPorLoja_SalvarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmPrecoPorLoja_SalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the outcome to handlers through frmPrecoPorLoja_SalvarCompletedEventArgs.
            RaiseEvent frmPrecoPorLoja_SalvarCompleted(Me, New frmPrecoPorLoja_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmModelos_CarregaRelatorioFaltasNovo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmModelos_CarregaRelatorioFaltasNovo(ByVal wn_registro As Integer, ByVal wn_tipo As Integer, ByVal wn_negativos As Integer, ByVal wn_codloja As Integer, ByVal tbModelo As System.Data.DataTable) As System.Data.DataSet
        ' Unlike the other operations, this one returns a DataSet, so the response can hold
        ' several tables. The four integers go first and the model table last.
        Dim results() As Object = Me.Invoke("frmModelos_CarregaRelatorioFaltasNovo", New Object() {wn_registro, wn_tipo, wn_negativos, wn_codloja, tbModelo})
        ' The cast is to DataSet. Code that expects a single DataTable must pick a table from the
        ' set's Tables collection.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmModelos_CarregaRelatorioFaltasNovoAsync(ByVal wn_registro As Integer, ByVal wn_tipo As Integer, ByVal wn_negativos As Integer, ByVal wn_codloja As Integer, ByVal tbModelo As System.Data.DataTable)
        ' Nothing is supplied as the user state.
        Me.frmModelos_CarregaRelatorioFaltasNovoAsync(wn_registro, wn_tipo, wn_negativos, wn_codloja, tbModelo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmModelos_CarregaRelatorioFaltasNovoAsync(ByVal wn_registro As Integer, ByVal wn_tipo As Integer, ByVal wn_negativos As Integer, ByVal wn_codloja As Integer, ByVal tbModelo As System.Data.DataTable, ByVal userState As Object)
        ' The callback for frmModelos_CarregaRelatorioFaltasNovo is created lazily.
        If (Me.frmModelos_CarregaRelatorioFaltasNovoOperationCompleted Is Nothing) Then
            Me.frmModelos_CarregaRelatorioFaltasNovoOperationCompleted = AddressOf Me.OnfrmModelos_CarregaRelatorioFaltasNovoOperationCompleted
        End If
        ' The order wn_registro, wn_tipo, wn_negativos, wn_codloja, tbModelo must match the
        ' blocking method. The three middle integers are easy to swap unnoticed.
        Me.InvokeAsync("frmModelos_CarregaRelatorioFaltasNovo", New Object() {wn_registro, wn_tipo, wn_negativos, wn_codloja, tbModelo}, Me.frmModelos_CarregaRelatorioFaltasNovoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for the DataSet-returning report call.
    ''' </summary>
    Private Sub OnfrmModelos_CarregaRelatorioFaltasNovoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmModelos_CarregaRelatorioFaltasNovoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args object receives the raw Results array, whose first entry holds the DataSet.
            RaiseEvent frmModelos_CarregaRelatorioFaltasNovoCompleted(Me, New frmModelos_CarregaRelatorioFaltasNovoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAtribuirEAN_VerificarDuplicidade", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAtribuirEAN_VerificarDuplicidade(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable) As System.Data.DataTable
        ' Sends the product table and gets back a DataTable as the service's answer.
        Dim results() As Object = Me.Invoke("frmAtribuirEAN_VerificarDuplicidade", New Object() {wn_registro, tbProdutos})
        ' The response table is returned as is, or Nothing if none came back.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmAtribuirEAN_VerificarDuplicidadeAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable)
        ' Short overload with no user state.
        Me.frmAtribuirEAN_VerificarDuplicidadeAsync(wn_registro, tbProdutos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmAtribuirEAN_VerificarDuplicidadeAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal userState As Object)
        ' The callback for frmAtribuirEAN_VerificarDuplicidade is created once.
        If (Me.frmAtribuirEAN_VerificarDuplicidadeOperationCompleted Is Nothing) Then
            Me.frmAtribuirEAN_VerificarDuplicidadeOperationCompleted = AddressOf Me.OnfrmAtribuirEAN_VerificarDuplicidadeOperationCompleted
        End If
        ' Queues the call with the two values in the order of the blocking method.
        Me.InvokeAsync("frmAtribuirEAN_VerificarDuplicidade", New Object() {wn_registro, tbProdutos}, Me.frmAtribuirEAN_VerificarDuplicidadeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the finished call to frmAtribuirEAN_VerificarDuplicidadeCompleted.
    ''' </summary>
    Private Sub OnfrmAtribuirEAN_VerificarDuplicidadeOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmAtribuirEAN_VerificarDuplicidadeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled reach the handler unchanged.
            RaiseEvent frmAtribuirEAN_VerificarDuplicidadeCompleted(Me, New frmAtribuirEAN_VerificarDuplicidadeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAlteraPrecoAtacado_Confirma", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAlteraPrecoAtacado_Confirma(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable) As System.Data.DataTable
        ' The product table comes before the store table, matching the frmAtribuirEAN_Confirma
        ' layout.
        Dim results() As Object = Me.Invoke("frmAlteraPrecoAtacado_Confirma", New Object() {wn_registro, tbProdutos, tblojas})
        ' The first result is cast to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmAlteraPrecoAtacado_ConfirmaAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable)
        ' Delegates with a Nothing user state.
        Me.frmAlteraPrecoAtacado_ConfirmaAsync(wn_registro, tbProdutos, tblojas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmAlteraPrecoAtacado_ConfirmaAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable, ByVal userState As Object)
        ' The callback for frmAlteraPrecoAtacado_Confirma is created on first use.
        If (Me.frmAlteraPrecoAtacado_ConfirmaOperationCompleted Is Nothing) Then
            Me.frmAlteraPrecoAtacado_ConfirmaOperationCompleted = AddressOf Me.OnfrmAlteraPrecoAtacado_ConfirmaOperationCompleted
        End If
        ' Three values in the order of the blocking method.
        Me.InvokeAsync("frmAlteraPrecoAtacado_Confirma", New Object() {wn_registro, tbProdutos, tblojas}, Me.frmAlteraPrecoAtacado_ConfirmaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmAlteraPrecoAtacado_ConfirmaCompleted for subscribers.
    ''' </summary>
    Private Sub OnfrmAlteraPrecoAtacado_ConfirmaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmAlteraPrecoAtacado_ConfirmaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the results, error, cancel flag and user state for the handler.
            RaiseEvent frmAlteraPrecoAtacado_ConfirmaCompleted(Me, New frmAlteraPrecoAtacado_ConfirmaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPrecoPorLojaGeral_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPrecoPorLojaGeral_Salvar(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable) As System.Data.DataTable
        ' Same shape as frmAlteraPrecoAtacado_Confirma, with products then stores, but bound to a
        ' different service operation by its name and SOAP attribute.
        Dim results() As Object = Me.Invoke("frmPrecoPorLojaGeral_Salvar", New Object() {wn_registro, tbProdutos, tblojas})
        ' Returns the single DataTable the service answers with.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmPrecoPorLojaGeral_SalvarAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable)
        ' Forwards with Nothing as the user state.
        Me.frmPrecoPorLojaGeral_SalvarAsync(wn_registro, tbProdutos, tblojas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmPrecoPorLojaGeral_SalvarAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable, ByVal userState As Object)
        ' Lazy, once-per-instance callback for frmPrecoPorLojaGeral_Salvar.
        If (Me.frmPrecoPorLojaGeral_SalvarOperationCompleted Is Nothing) Then
            Me.frmPrecoPorLojaGeral_SalvarOperationCompleted = AddressOf Me.OnfrmPrecoPorLojaGeral_SalvarOperationCompleted
        End If
        ' The array order mirrors the blocking method.
        Me.InvokeAsync("frmPrecoPorLojaGeral_Salvar", New Object() {wn_registro, tbProdutos, tblojas}, Me.frmPrecoPorLojaGeral_SalvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion relay for frmPrecoPorLojaGeral_Salvar.
    ''' </summary>
    Private Sub OnfrmPrecoPorLojaGeral_SalvarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmPrecoPorLojaGeral_SalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the operation-specific args from the library's completion data.
            RaiseEvent frmPrecoPorLojaGeral_SalvarCompleted(Me, New frmPrecoPorLojaGeral_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPontos_carregar_pontos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPontos_carregar_pontos(ByVal wn_registro As Integer, ByVal wd_incio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer) As System.Data.DataTable
        ' The two Date values are serialized as XML dateTime values, time of day included. A
        ' caller that means whole days must set the time part itself before the call.
        Dim results() As Object = Me.Invoke("frmPontos_carregar_pontos", New Object() {wn_registro, wd_incio, wd_final, wn_loja})
        ' The returned DataTable is cast and returned, or Nothing if absent.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmPontos_carregar_pontosAsync(ByVal wn_registro As Integer, ByVal wd_incio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer)
        ' Passes Nothing as userState, so concurrent calls started through this overload cannot be
        ' told apart in their Completed handlers.
        Me.frmPontos_carregar_pontosAsync(wn_registro, wd_incio, wd_final, wn_loja, Nothing)
    End Sub
    
End Class
