' Sends SOAP document/literal requests to a remote service and hands back its replies as DataTable
' objects, or as a DataSet for one operation; the arguments are integer codes, strings, a date,
' booleans and DataTables. Each operation has the same shape: a blocking function passes its
' arguments to Invoke and casts the first result, a short async overload forwards to a fuller one
' with no user state, and that overload lazily stores a completion delegate in a per-operation
' field and calls InvokeAsync. A private callback then turns the library's
' InvokeCompletedEventArgs into a typed event. Control runs from the caller through InvokeAsync to
' the callback and on to event handlers, and the delegate fields are the only state these methods
' share.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ServiceNVRetaguarda
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback for the asynchronous frmControleAcessoLoja_salvar call. InvokeAsync
    ''' receives it as a SendOrPostCallback, so arg arrives typed as Object and has to be cast back
    ''' before its fields can be read.
    ''' </summary>
    Private Sub OnfrmControleAcessoLoja_salvarOperationCompleted(ByVal arg As Object)
        ' frmControleAcessoLoja_salvarCompletedEvent is the hidden backing field that Visual Basic
        ' creates for the frmControleAcessoLoja_salvarCompleted event. It is Nothing while no
        ' handler is attached, so the typed arguments are built only when someone is listening.
        If (Not (Me.frmControleAcessoLoja_salvarCompletedEvent) Is Nothing) Then
            ' The library passes an InvokeCompletedEventArgs here, and any other object would make
            ' CType throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A transport failure or SOAP fault from the call is carried in Error instead of being
            ' thrown. Cancelled is True when the call was stopped through CancelAsync with the
            ' same userState, so handlers should check both before reading results.
            RaiseEvent frmControleAcessoLoja_salvarCompleted(Me, New frmControleAcessoLoja_salvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmScriptVelmerex", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmScriptVelmerex(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbScript As System.Data.DataTable) As System.Data.DataTable
        ' Invoke looks up the proxy method named by the string to get its SOAP metadata, so the
        ' string has to keep matching this function's name. The array is sent by position in the
        ' order wn_registro, wn_codigoloja, tbScript. Invoke blocks the calling thread until the
        ' reply arrives and throws on a SOAP fault or a network failure.
        Dim results() As Object = Me.Invoke("frmScriptVelmerex", New Object() {wn_registro, wn_codigoloja, tbScript})
        ' The reply's return value is the first element of the array that Invoke returns. CType
        ' gives Nothing when the server sent no table and throws InvalidCastException if the
        ' element is not a DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmScriptVelmerexAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbScript As System.Data.DataTable)
        ' Passing Nothing as userState leaves the completion handler no way to tell this call
        ' apart from other frmScriptVelmerex calls started the same way.
        Me.frmScriptVelmerexAsync(wn_registro, wn_codigoloja, tbScript, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmScriptVelmerexAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbScript As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmScriptVelmerexOperationCompleted Is Nothing) Then
            ' The delegate is created on first use and reused afterwards, so every
            ' frmScriptVelmerex call on this instance completes through the same handler.
            Me.frmScriptVelmerexOperationCompleted = AddressOf Me.OnfrmScriptVelmerexOperationCompleted
        End If
        ' InvokeAsync returns at once and the request runs in the background. The completion
        ' delegate is posted back through the synchronization context that was current at this
        ' call, so when the call starts on a UI thread the event is raised on that thread.
        Me.InvokeAsync("frmScriptVelmerex", New Object() {wn_registro, wn_codigoloja, tbScript}, Me.frmScriptVelmerexOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when an asynchronous frmScriptVelmerex call finishes, whether it succeeded, failed or
    ''' was cancelled. It is the only place in this class that raises frmScriptVelmerexCompleted.
    ''' </summary>
    Private Sub OnfrmScriptVelmerexOperationCompleted(ByVal arg As Object)
        ' When no handler is attached the whole block is skipped, so the reply and any Error from
        ' the call are dropped without notice.
        If (Not (Me.frmScriptVelmerexCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmScriptVelmerexCompleted(Me, New frmScriptVelmerexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAcertarDatasIncidencia", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAcertarDatasIncidencia(ByVal wn_registro As Integer) As System.Data.DataTable
        ' The array holds only wn_registro. A new server parameter has to be added both to this
        ' array and to the signature, in the order the service expects.
        Dim results() As Object = Me.Invoke("frmAcertarDatasIncidencia", New Object() {wn_registro})
        ' XmlSerializer rebuilds the returned table from XML that carries its own schema. The cast
        ' only restores the static type.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmAcertarDatasIncidenciaAsync(ByVal wn_registro As Integer)
        ' Forwards with userState set to Nothing. Callers that need to match results to requests,
        ' or to cancel one request with CancelAsync, must use the overload that takes userState.
        Me.frmAcertarDatasIncidenciaAsync(wn_registro, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmAcertarDatasIncidenciaAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        If (Me.frmAcertarDatasIncidenciaOperationCompleted Is Nothing) Then
            Me.frmAcertarDatasIncidenciaOperationCompleted = AddressOf Me.OnfrmAcertarDatasIncidenciaOperationCompleted
        End If
        ' userState comes back unchanged in InvokeCompletedEventArgs.UserState, which is how a
        ' handler tells concurrent frmAcertarDatasIncidencia calls apart.
        Me.InvokeAsync("frmAcertarDatasIncidencia", New Object() {wn_registro}, Me.frmAcertarDatasIncidenciaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmAcertarDatasIncidenciaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmAcertarDatasIncidenciaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is the raw object array from the reply, and the typed arguments receive the
            ' whole array, not only its first element.
            RaiseEvent frmAcertarDatasIncidenciaCompleted(Me, New frmAcertarDatasIncidenciaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmVelmerexCriarCaixa", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmVelmerexCriarCaixa(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wc_estacao As String, ByVal wd_dtabre As Date) As System.Data.DataTable
        ' Five values are sent: three Integers, the String wc_estacao and the Date wd_dtabre,
        ' which XmlSerializer writes as xsd:dateTime. For example, frmVelmerexCriarCaixa(1, 10, 7,
        ' "X", d) builds {1, 10, 7, "X", d}. If wn_codigoloja and wn_codigousuario were swapped in
        ' this array, the code would still compile because both are Integer, but the server would
        ' receive 7 as wn_codigoloja and 10 as wn_codigousuario.
        Dim results() As Object = Me.Invoke("frmVelmerexCriarCaixa", New Object() {wn_registro, wn_codigoloja, wn_codigousuario, wc_estacao, wd_dtabre})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmVelmerexCriarCaixaAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wc_estacao As String, ByVal wd_dtabre As Date)
        ' Both overloads end in OnfrmVelmerexCriarCaixaOperationCompleted, because they share one
        ' delegate field.
        Me.frmVelmerexCriarCaixaAsync(wn_registro, wn_codigoloja, wn_codigousuario, wc_estacao, wd_dtabre, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmVelmerexCriarCaixaAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wc_estacao As String, ByVal wd_dtabre As Date, ByVal userState As Object)
        If (Me.frmVelmerexCriarCaixaOperationCompleted Is Nothing) Then
            Me.frmVelmerexCriarCaixaOperationCompleted = AddressOf Me.OnfrmVelmerexCriarCaixaOperationCompleted
        End If
        ' This array mirrors the one in the blocking frmVelmerexCriarCaixa. The two must stay in
        ' the same order, or the async path will send different values from the blocking one.
        Me.InvokeAsync("frmVelmerexCriarCaixa", New Object() {wn_registro, wn_codigoloja, wn_codigousuario, wc_estacao, wd_dtabre}, Me.frmVelmerexCriarCaixaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmVelmerexCriarCaixaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmVelmerexCriarCaixaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the typed arguments, so
            ' handlers for this call read them from frmVelmerexCriarCaixaCompletedEventArgs.
            RaiseEvent frmVelmerexCriarCaixaCompleted(Me, New frmVelmerexCriarCaixaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmReindexarTodasTabelas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmReindexarTodasTabelas(ByVal wn_registro As Integer) As System.Data.DataTable
        ' Blocks until the server replies. The proxy's Timeout property, in milliseconds, bounds
        ' the wait, and when it runs out a WebException is thrown.
        Dim results() As Object = Me.Invoke("frmReindexarTodasTabelas", New Object() {wn_registro})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmReindexarTodasTabelasAsync(ByVal wn_registro As Integer)
        Me.frmReindexarTodasTabelasAsync(wn_registro, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmReindexarTodasTabelasAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        If (Me.frmReindexarTodasTabelasOperationCompleted Is Nothing) Then
            Me.frmReindexarTodasTabelasOperationCompleted = AddressOf Me.OnfrmReindexarTodasTabelasOperationCompleted
        End If
        ' CancelAsync with the same userState aborts the pending request. The callback still runs,
        ' with Cancelled set to True.
        Me.InvokeAsync("frmReindexarTodasTabelas", New Object() {wn_registro}, Me.frmReindexarTodasTabelasOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmReindexarTodasTabelasOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmReindexarTodasTabelasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive Me as the sender, so one handler can serve several proxy instances
            ' and still tell which one finished.
            RaiseEvent frmReindexarTodasTabelasCompleted(Me, New frmReindexarTodasTabelasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_InserirAlterarProduto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_InserirAlterarProduto(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wn_codigomodelomp As Integer, ByVal tbMPmodelo As System.Data.DataTable, ByVal tbMPmodelocor As System.Data.DataTable) As System.Data.DataTable
        ' This request carries two DataTables, tbMPmodelo and then tbMPmodelocor, each serialized
        ' as XML with its schema. A table with no TableName set cannot be serialized, and the call
        ' then fails while the request is being written.
        Dim results() As Object = Me.Invoke("frmMP_InserirAlterarProduto", New Object() {wn_registro, wn_codigomodelo, wn_codigomodelomp, tbMPmodelo, tbMPmodelocor})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_InserirAlterarProdutoAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wn_codigomodelomp As Integer, ByVal tbMPmodelo As System.Data.DataTable, ByVal tbMPmodelocor As System.Data.DataTable)
        Me.frmMP_InserirAlterarProdutoAsync(wn_registro, wn_codigomodelo, wn_codigomodelomp, tbMPmodelo, tbMPmodelocor, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_InserirAlterarProdutoAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wn_codigomodelomp As Integer, ByVal tbMPmodelo As System.Data.DataTable, ByVal tbMPmodelocor As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmMP_InserirAlterarProdutoOperationCompleted Is Nothing) Then
            Me.frmMP_InserirAlterarProdutoOperationCompleted = AddressOf Me.OnfrmMP_InserirAlterarProdutoOperationCompleted
        End If
        ' Both codes and both tables go in the same positions as in the blocking call.
        Me.InvokeAsync("frmMP_InserirAlterarProduto", New Object() {wn_registro, wn_codigomodelo, wn_codigomodelomp, tbMPmodelo, tbMPmodelocor}, Me.frmMP_InserirAlterarProdutoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMP_InserirAlterarProdutoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmMP_InserirAlterarProdutoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmMP_InserirAlterarProdutoCompleted(Me, New frmMP_InserirAlterarProdutoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_EanOK", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_EanOK(ByVal wn_registro As Integer, ByVal tbModeloCor As System.Data.DataTable) As System.Data.DataTable
        ' With the Wrapped parameter style, each value is written under the name of the matching
        ' parameter of this function. The position in the array therefore decides the element
        ' name: tbModeloCor goes out as the tbModeloCor element only because it is second.
        Dim results() As Object = Me.Invoke("frmMP_EanOK", New Object() {wn_registro, tbModeloCor})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_EanOKAsync(ByVal wn_registro As Integer, ByVal tbModeloCor As System.Data.DataTable)
        Me.frmMP_EanOKAsync(wn_registro, tbModeloCor, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_EanOKAsync(ByVal wn_registro As Integer, ByVal tbModeloCor As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmMP_EanOKOperationCompleted Is Nothing) Then
            Me.frmMP_EanOKOperationCompleted = AddressOf Me.OnfrmMP_EanOKOperationCompleted
        End If
        Me.InvokeAsync("frmMP_EanOK", New Object() {wn_registro, tbModeloCor}, Me.frmMP_EanOKOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmMP_EanOKCompleted only when at least one handler is attached.
    ''' </summary>
    Private Sub OnfrmMP_EanOKOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmMP_EanOKCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmMP_EanOKCompleted(Me, New frmMP_EanOKCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Estoque_Geral", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Estoque_Geral(ByVal wn_registro As Integer, ByVal wn_cod_marca As Integer, ByVal tbLojas As System.Data.DataTable, ByVal wn_status As Integer, ByVal wn_ean As Integer) As System.Data.DataTable
        ' wn_status and wn_ean are both Integer. For example, frmMP_Estoque_Geral(5, 12, t, 1, 0)
        ' sends {5, 12, t, 1, 0}. Swapping the last two elements in the array would still compile
        ' but would send wn_status 0 and wn_ean 1.
        Dim results() As Object = Me.Invoke("frmMP_Estoque_Geral", New Object() {wn_registro, wn_cod_marca, tbLojas, wn_status, wn_ean})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_Estoque_GeralAsync(ByVal wn_registro As Integer, ByVal wn_cod_marca As Integer, ByVal tbLojas As System.Data.DataTable, ByVal wn_status As Integer, ByVal wn_ean As Integer)
        Me.frmMP_Estoque_GeralAsync(wn_registro, wn_cod_marca, tbLojas, wn_status, wn_ean, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_Estoque_GeralAsync(ByVal wn_registro As Integer, ByVal wn_cod_marca As Integer, ByVal tbLojas As System.Data.DataTable, ByVal wn_status As Integer, ByVal wn_ean As Integer, ByVal userState As Object)
        If (Me.frmMP_Estoque_GeralOperationCompleted Is Nothing) Then
            Me.frmMP_Estoque_GeralOperationCompleted = AddressOf Me.OnfrmMP_Estoque_GeralOperationCompleted
        End If
        ' The argument order here must match the blocking frmMP_Estoque_Geral, since Wrapped style
        ' names each element by its position.
        Me.InvokeAsync("frmMP_Estoque_Geral", New Object() {wn_registro, wn_cod_marca, tbLojas, wn_status, wn_ean}, Me.frmMP_Estoque_GeralOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMP_Estoque_GeralOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmMP_Estoque_GeralCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmMP_Estoque_GeralCompleted(Me, New frmMP_Estoque_GeralCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Atualizacao_Estoque", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Atualizacao_Estoque(ByVal wn_registro As Integer, ByVal wn_seguranca As Integer, ByVal wc_whereloja As String, ByVal wn_codmodelo As Integer, ByVal wl_apenasprecos As Boolean, ByVal wc_usarmargemdif As String, ByVal wn_margemdif As Integer, ByVal wc_wherelojavirtual As String) As System.Data.DataSet
        ' This is the only operation in this class whose reply is a DataSet, which lets one reply
        ' hold several tables. It sends eight values that mix Integer, String and Boolean, and
        ' their array order must match the parameter list exactly.
        Dim results() As Object = Me.Invoke("frmMP_Atualizacao_Estoque", New Object() {wn_registro, wn_seguranca, wc_whereloja, wn_codmodelo, wl_apenasprecos, wc_usarmargemdif, wn_margemdif, wc_wherelojavirtual})
        ' If the reply held a DataTable instead of a DataSet, this cast would throw
        ' InvalidCastException. A reply of Nothing passes through as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_Atualizacao_EstoqueAsync(ByVal wn_registro As Integer, ByVal wn_seguranca As Integer, ByVal wc_whereloja As String, ByVal wn_codmodelo As Integer, ByVal wl_apenasprecos As Boolean, ByVal wc_usarmargemdif As String, ByVal wn_margemdif As Integer, ByVal wc_wherelojavirtual As String)
        Me.frmMP_Atualizacao_EstoqueAsync(wn_registro, wn_seguranca, wc_whereloja, wn_codmodelo, wl_apenasprecos, wc_usarmargemdif, wn_margemdif, wc_wherelojavirtual, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_Atualizacao_EstoqueAsync(ByVal wn_registro As Integer, ByVal wn_seguranca As Integer, ByVal wc_whereloja As String, ByVal wn_codmodelo As Integer, ByVal wl_apenasprecos As Boolean, ByVal wc_usarmargemdif As String, ByVal wn_margemdif As Integer, ByVal wc_wherelojavirtual As String, ByVal userState As Object)
        If (Me.frmMP_Atualizacao_EstoqueOperationCompleted Is Nothing) Then
            Me.frmMP_Atualizacao_EstoqueOperationCompleted = AddressOf Me.OnfrmMP_Atualizacao_EstoqueOperationCompleted
        End If
        ' Eight values are sent. This array has to be kept in step with the blocking
        ' frmMP_Atualizacao_Estoque whenever a parameter is added or moved.
        Me.InvokeAsync("frmMP_Atualizacao_Estoque", New Object() {wn_registro, wn_seguranca, wc_whereloja, wn_codmodelo, wl_apenasprecos, wc_usarmargemdif, wn_margemdif, wc_wherelojavirtual}, Me.frmMP_Atualizacao_EstoqueOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMP_Atualizacao_EstoqueOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmMP_Atualizacao_EstoqueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments get the same raw Results array, whose first element is a DataSet
            ' for this operation, not a DataTable.
            RaiseEvent frmMP_Atualizacao_EstoqueCompleted(Me, New frmMP_Atualizacao_EstoqueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_ApagarProduto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_ApagarProduto(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal wn_codmodelomp As Integer) As System.Data.DataTable
        ' wn_registro, wn_codmodelo and wn_codmodelomp are all Integer, so the compiler cannot
        ' catch a mix-up between the two codes in this array.
        Dim results() As Object = Me.Invoke("frmMP_ApagarProduto", New Object() {wn_registro, wn_codmodelo, wn_codmodelomp})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_ApagarProdutoAsync(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal wn_codmodelomp As Integer)
        Me.frmMP_ApagarProdutoAsync(wn_registro, wn_codmodelo, wn_codmodelomp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_ApagarProdutoAsync(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal wn_codmodelomp As Integer, ByVal userState As Object)
        If (Me.frmMP_ApagarProdutoOperationCompleted Is Nothing) Then
            Me.frmMP_ApagarProdutoOperationCompleted = AddressOf Me.OnfrmMP_ApagarProdutoOperationCompleted
        End If
        Me.InvokeAsync("frmMP_ApagarProduto", New Object() {wn_registro, wn_codmodelo, wn_codmodelomp}, Me.frmMP_ApagarProdutoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised on the synchronization context captured when frmMP_ApagarProdutoAsync was called.
    ''' </summary>
    Private Sub OnfrmMP_ApagarProdutoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmMP_ApagarProdutoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmMP_ApagarProdutoCompleted(Me, New frmMP_ApagarProdutoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_LojasUsarEstoque", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_LojasUsarEstoque(ByVal wn_registro As Integer, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        Dim results() As Object = Me.Invoke("frmMP_LojasUsarEstoque", New Object() {wn_registro, tbLojas})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_LojasUsarEstoqueAsync(ByVal wn_registro As Integer, ByVal tbLojas As System.Data.DataTable)
        Me.frmMP_LojasUsarEstoqueAsync(wn_registro, tbLojas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_LojasUsarEstoqueAsync(ByVal wn_registro As Integer, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmMP_LojasUsarEstoqueOperationCompleted Is Nothing) Then
            Me.frmMP_LojasUsarEstoqueOperationCompleted = AddressOf Me.OnfrmMP_LojasUsarEstoqueOperationCompleted
        End If
        ' tbLojas travels as the second element, after wn_registro, just as in the blocking
        ' frmMP_LojasUsarEstoque.
        Me.InvokeAsync("frmMP_LojasUsarEstoque", New Object() {wn_registro, tbLojas}, Me.frmMP_LojasUsarEstoqueOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMP_LojasUsarEstoqueOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmMP_LojasUsarEstoqueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmMP_LojasUsarEstoqueCompleted(Me, New frmMP_LojasUsarEstoqueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_GravarPedido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_GravarPedido(ByVal wn_registro As Integer, ByVal tbPai As System.Data.DataTable, ByVal tbFilho As System.Data.DataTable, ByVal wn_usuario As Integer, ByVal wl_skuantigo As Boolean) As System.Data.DataTable
        ' tbPai and tbFilho are sent as two separate tables in one request, followed by wn_usuario
        ' and wl_skuantigo. The Boolean is written as xsd:boolean.
        Dim results() As Object = Me.Invoke("frmMP_GravarPedido", New Object() {wn_registro, tbPai, tbFilho, wn_usuario, wl_skuantigo})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_GravarPedidoAsync(ByVal wn_registro As Integer, ByVal tbPai As System.Data.DataTable, ByVal tbFilho As System.Data.DataTable, ByVal wn_usuario As Integer, ByVal wl_skuantigo As Boolean)
        Me.frmMP_GravarPedidoAsync(wn_registro, tbPai, tbFilho, wn_usuario, wl_skuantigo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_GravarPedidoAsync(ByVal wn_registro As Integer, ByVal tbPai As System.Data.DataTable, ByVal tbFilho As System.Data.DataTable, ByVal wn_usuario As Integer, ByVal wl_skuantigo As Boolean, ByVal userState As Object)
        If (Me.frmMP_GravarPedidoOperationCompleted Is Nothing) Then
            Me.frmMP_GravarPedidoOperationCompleted = AddressOf Me.OnfrmMP_GravarPedidoOperationCompleted
        End If
        ' Same five values, in the same order, as the blocking frmMP_GravarPedido.
        Me.InvokeAsync("frmMP_GravarPedido", New Object() {wn_registro, tbPai, tbFilho, wn_usuario, wl_skuantigo}, Me.frmMP_GravarPedidoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMP_GravarPedidoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmMP_GravarPedidoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmMP_GravarPedidoCompleted(Me, New frmMP_GravarPedidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_ValidarDadosPedido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_ValidarDadosPedido(ByVal wn_registro As Integer, ByVal wl_apenasdados As Boolean, ByVal tbPai As System.Data.DataTable) As System.Data.DataTable
        ' Here wl_apenasdados sits between wn_registro and tbPai, while in frmMP_GravarPedido
        ' tbPai comes second. Code copied between the two calls must not reuse the argument order.
        Dim results() As Object = Me.Invoke("frmMP_ValidarDadosPedido", New Object() {wn_registro, wl_apenasdados, tbPai})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_ValidarDadosPedidoAsync(ByVal wn_registro As Integer, ByVal wl_apenasdados As Boolean, ByVal tbPai As System.Data.DataTable)
        Me.frmMP_ValidarDadosPedidoAsync(wn_registro, wl_apenasdados, tbPai, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_ValidarDadosPedidoAsync(ByVal wn_registro As Integer, ByVal wl_apenasdados As Boolean, ByVal tbPai As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmMP_ValidarDadosPedidoOperationCompleted Is Nothing) Then
            Me.frmMP_ValidarDadosPedidoOperationCompleted = AddressOf Me.OnfrmMP_ValidarDadosPedidoOperationCompleted
        End If
        ' Without a distinct userState, concurrent frmMP_ValidarDadosPedido calls cannot be told
        ' apart in the handler.
        Me.InvokeAsync("frmMP_ValidarDadosPedido", New Object() {wn_registro, wl_apenasdados, tbPai}, Me.frmMP_ValidarDadosPedidoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMP_ValidarDadosPedidoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmMP_ValidarDadosPedidoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmMP_ValidarDadosPedidoCompleted(Me, New frmMP_ValidarDadosPedidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_EstoqueParaPedido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_EstoqueParaPedido(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable) As System.Data.DataTable
        ' The reply table comes from results(0), and nothing else in the reply is read.
        Dim results() As Object = Me.Invoke("frmMP_EstoqueParaPedido", New Object() {wn_registro, tbProdutos})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmMP_EstoqueParaPedidoAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable)
        Me.frmMP_EstoqueParaPedidoAsync(wn_registro, tbProdutos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmMP_EstoqueParaPedidoAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmMP_EstoqueParaPedidoOperationCompleted Is Nothing) Then
            Me.frmMP_EstoqueParaPedidoOperationCompleted = AddressOf Me.OnfrmMP_EstoqueParaPedidoOperationCompleted
        End If
        ' The completion goes through OnfrmMP_EstoqueParaPedidoOperationCompleted, which raises
        ' frmMP_EstoqueParaPedidoCompleted.
        Me.InvokeAsync("frmMP_EstoqueParaPedido", New Object() {wn_registro, tbProdutos}, Me.frmMP_EstoqueParaPedidoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMP_EstoqueParaPedidoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmMP_EstoqueParaPedidoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState reach the handler alongside Results, so a failed call
            ' still raises this event when a handler is attached.
            RaiseEvent frmMP_EstoqueParaPedidoCompleted(Me, New frmMP_EstoqueParaPedidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
