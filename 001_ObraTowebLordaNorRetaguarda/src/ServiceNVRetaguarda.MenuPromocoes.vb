' Client-side SOAP proxy operations: each remote web method gets a blocking function that sends
' its arguments and casts the first returned value, a pair of asynchronous overloads that start
' the same call without waiting, and a private callback that turns the finished call into a public
' event. Arguments are packed into an Object array whose order follows the method signature,
' passed to the base class's Invoke or InvokeAsync, and come back as a DataTable or a DataSet.
' Each operation's asynchronous path keeps one completion delegate on the instance, created on
' first use and reused afterwards. An asynchronous result reaches caller code only through the
' matching Completed event.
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
    ''' Shorthand overload that passes Nothing as userState, so a Completed handler cannot tell this
    ''' call apart from other pending calls by its state.
    ''' </summary>
    Public Overloads Sub frmNFE_AjsuteValorNotaVelmerexAsync(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer)
        Me.frmNFE_AjsuteValorNotaVelmerexAsync(wn_registro, wn_codigonota, Nothing)
    End Sub
    
    Public Overloads Sub frmNFE_AjsuteValorNotaVelmerexAsync(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal userState As Object)
        ' The delegate is built on the first asynchronous call and kept in the instance field, so
        ' each later call of this operation reuses the same callback instead of allocating a new
        ' one.
        If (Me.frmNFE_AjsuteValorNotaVelmerexOperationCompleted Is Nothing) Then
            Me.frmNFE_AjsuteValorNotaVelmerexOperationCompleted = AddressOf Me.OnfrmNFE_AjsuteValorNotaVelmerexOperationCompleted
        End If
        ' The string must name a proxy method of this class that carries a SOAP method attribute,
        ' because InvokeAsync looks up the operation's wire format by that name. The array
        ' elements map to that method's parameters by position, so wn_registro must stay first and
        ' wn_codigonota second.
        Me.InvokeAsync("frmNFE_AjsuteValorNotaVelmerex", New Object() {wn_registro, wn_codigonota}, Me.frmNFE_AjsuteValorNotaVelmerexOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the asynchronous call finishes, through the completion delegate stored above; arg
    ''' holds the outcome packed by the base class.
    ''' </summary>
    Private Sub OnfrmNFE_AjsuteValorNotaVelmerexOperationCompleted(ByVal arg As Object)
        ' frmNFE_AjsuteValorNotaVelmerexCompletedEvent is the backing field Visual Basic creates
        ' for the event, and it is Nothing while no handler is attached. In that case the results,
        ' any error and the cancel flag are dropped. The test runs at completion time, so a
        ' handler attached after the call starts but before it ends still receives the outcome.
        If (Not (Me.frmNFE_AjsuteValorNotaVelmerexCompletedEvent) Is Nothing) Then
            ' The base class passes an InvokeCompletedEventArgs as the callback argument, which is
            ' what lets this cast succeed.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are handed on unchanged. A failure therefore
            ' reaches the handler as the Error value instead of an exception on the caller's
            ' thread, and the userState given to the Async overload comes back as is.
            RaiseEvent frmNFE_AjsuteValorNotaVelmerexCompleted(Me, New frmNFE_AjsuteValorNotaVelmerexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal wrapped binding: the request and reply bodies are each wrapped in an
    ''' element named after the operation, in the namespaces given here. The action string and both
    ''' namespaces must match the server's declaration, or the server will not dispatch the request
    ''' or the reply will not map back onto the return value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/testar_conexao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function testar_conexao(ByVal wc_registro As String) As System.Data.DataTable
        ' Invoke blocks the calling thread until the reply arrives or the proxy's Timeout runs
        ' out. A SOAP fault from the server surfaces as a SoapException and a transport failure as
        ' a WebException, and neither is caught here.
        Dim results() As Object = Me.Invoke("testar_conexao", New Object() {wc_registro})
        ' results(0) holds the single return value of the wrapped reply. If it is Nothing, CType
        ' passes Nothing on rather than an empty table, so callers must test for Nothing before
        ' reading rows.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Starts testar_conexao without waiting; the DataTable arrives only through the
    ''' testar_conexaoCompleted event, never as a return value.
    ''' </summary>
    Public Overloads Sub testar_conexaoAsync(ByVal wc_registro As String)
        Me.testar_conexaoAsync(wc_registro, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns as soon as the request has been handed to the base class. Calling code keeps running
    ''' while the server replies, so nothing after this call may rely on the connection test having
    ''' finished.
    ''' </summary>
    Public Overloads Sub testar_conexaoAsync(ByVal wc_registro As String, ByVal userState As Object)
        If (Me.testar_conexaoOperationCompleted Is Nothing) Then
            Me.testar_conexaoOperationCompleted = AddressOf Me.Ontestar_conexaoOperationCompleted
        End If
        ' Uses the same operation name and one-element array as the blocking call above, so both
        ' paths send an identical request for the same wc_registro.
        Me.InvokeAsync("testar_conexao", New Object() {wc_registro}, Me.testar_conexaoOperationCompleted, userState)
    End Sub
    
    Private Sub Ontestar_conexaoOperationCompleted(ByVal arg As Object)
        ' RaiseEvent does nothing when there are no handlers. This outer test also skips the cast
        ' and the allocation of the event arguments in that case.
        If (Not (Me.testar_conexaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent testar_conexaoCompleted(Me, New testar_conexaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' wn_versaosql is sent as an integer element and wc_versaoexe as a string element. In the
    ''' wrapped style the parameter names become the element names, so renaming a parameter here
    ''' changes what the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/atualiza_versao_sistema", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function atualiza_versao_sistema(ByVal wc_registro As String, ByVal wn_versaosql As Integer, ByVal wc_versaoexe As String) As System.Data.DataTable
        ' The array is typed Object, so the compiler cannot catch a swapped pair. Putting
        ' wn_versaosql in the String slot would go unnoticed until run time.
        Dim results() As Object = Me.Invoke("atualiza_versao_sistema", New Object() {wc_registro, wn_versaosql, wc_versaoexe})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Three-argument shorthand that forwards Nothing as userState, keeping the argument order of
    ''' the blocking call.
    ''' </summary>
    Public Overloads Sub atualiza_versao_sistemaAsync(ByVal wc_registro As String, ByVal wn_versaosql As Integer, ByVal wc_versaoexe As String)
        Me.atualiza_versao_sistemaAsync(wc_registro, wn_versaosql, wc_versaoexe, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each call allocates a fresh three-element array, so a caller may reuse or change its own
    ''' variables right after this call returns.
    ''' </summary>
    Public Overloads Sub atualiza_versao_sistemaAsync(ByVal wc_registro As String, ByVal wn_versaosql As Integer, ByVal wc_versaoexe As String, ByVal userState As Object)
        If (Me.atualiza_versao_sistemaOperationCompleted Is Nothing) Then
            Me.atualiza_versao_sistemaOperationCompleted = AddressOf Me.Onatualiza_versao_sistemaOperationCompleted
        End If
        ' The Completed handler is the only place the returned DataTable can be read for this
        ' asynchronous path.
        Me.InvokeAsync("atualiza_versao_sistema", New Object() {wc_registro, wn_versaosql, wc_versaoexe}, Me.atualiza_versao_sistemaOperationCompleted, userState)
    End Sub
    
    Private Sub Onatualiza_versao_sistemaOperationCompleted(ByVal arg As Object)
        ' Without a handler attached, a failed version update leaves no trace on the asynchronous
        ' path.
        If (Not (Me.atualiza_versao_sistemaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler is called through the synchronization context captured when InvokeAsync
            ' started. On a Windows Forms thread it therefore runs back on that thread and may
            ' touch controls directly.
            RaiseEvent atualiza_versao_sistemaCompleted(Me, New atualiza_versao_sistemaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This is the only operation here returning a DataSet rather than a DataTable, so its reply
    ''' can carry several tables, read through the Tables collection.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPrincipal_validar_usuario_acesso", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPrincipal_validar_usuario_acesso(ByVal wn_registro As Integer, ByVal wc_usuario As String, ByVal wc_maquina As String) As System.Data.DataSet
        ' wn_registro, wc_usuario and wc_maquina are sent in that order. A string set to Nothing
        ' is serialized differently from an empty string, so the server can see the two as
        ' distinct values.
        Dim results() As Object = Me.Invoke("frmPrincipal_validar_usuario_acesso", New Object() {wn_registro, wc_usuario, wc_maquina})
        ' The cast targets DataSet to match the declared return type; a cast to DataTable here
        ' would throw an InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Shorthand that forwards Nothing as userState; the DataSet is delivered only to
    ''' frmPrincipal_validar_usuario_acessoCompleted handlers.
    ''' </summary>
    Public Overloads Sub frmPrincipal_validar_usuario_acessoAsync(ByVal wn_registro As Integer, ByVal wc_usuario As String, ByVal wc_maquina As String)
        Me.frmPrincipal_validar_usuario_acessoAsync(wn_registro, wc_usuario, wc_maquina, Nothing)
    End Sub
    
    Public Overloads Sub frmPrincipal_validar_usuario_acessoAsync(ByVal wn_registro As Integer, ByVal wc_usuario As String, ByVal wc_maquina As String, ByVal userState As Object)
        If (Me.frmPrincipal_validar_usuario_acessoOperationCompleted Is Nothing) Then
            Me.frmPrincipal_validar_usuario_acessoOperationCompleted = AddressOf Me.OnfrmPrincipal_validar_usuario_acessoOperationCompleted
        End If
        ' The operation name string must match the blocking function above exactly, including
        ' case, or InvokeAsync cannot find the method metadata.
        Me.InvokeAsync("frmPrincipal_validar_usuario_acesso", New Object() {wn_registro, wc_usuario, wc_maquina}, Me.frmPrincipal_validar_usuario_acessoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmPrincipal_validar_usuario_acessoOperationCompleted(ByVal arg As Object)
        ' Handlers attached to frmPrincipal_validar_usuario_acessoCompleted are the only receivers
        ' of this reply.
        If (Not (Me.frmPrincipal_validar_usuario_acessoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmPrincipal_validar_usuario_acessoCompleted(Me, New frmPrincipal_validar_usuario_acessoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' tbOpcoes is serialized together with its schema into the request. A DataTable needs a
    ''' non-empty TableName to be serialized, otherwise an InvalidOperationException is raised
    ''' before anything is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMenuPersonalizado_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMenuPersonalizado_Salvar(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal tbOpcoes As System.Data.DataTable) As System.Data.DataTable
        ' The table travels as the fourth element, after wn_registro, wn_codigo and wc_descricao,
        ' matching the parameter order.
        Dim results() As Object = Me.Invoke("frmMenuPersonalizado_Salvar", New Object() {wn_registro, wn_codigo, wc_descricao, tbOpcoes})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards all four arguments plus Nothing as userState to the full overload.
    ''' </summary>
    Public Overloads Sub frmMenuPersonalizado_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal tbOpcoes As System.Data.DataTable)
        Me.frmMenuPersonalizado_SalvarAsync(wn_registro, wn_codigo, wc_descricao, tbOpcoes, Nothing)
    End Sub
    
    ''' <summary>
    ''' The table is serialized when the request is written, so rows changed by the caller while the
    ''' call is still pending may or may not be included.
    ''' </summary>
    Public Overloads Sub frmMenuPersonalizado_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal tbOpcoes As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmMenuPersonalizado_SalvarOperationCompleted Is Nothing) Then
            Me.frmMenuPersonalizado_SalvarOperationCompleted = AddressOf Me.OnfrmMenuPersonalizado_SalvarOperationCompleted
        End If
        ' Same four values in the same order as the blocking call, so both paths send an identical
        ' request.
        Me.InvokeAsync("frmMenuPersonalizado_Salvar", New Object() {wn_registro, wn_codigo, wc_descricao, tbOpcoes}, Me.frmMenuPersonalizado_SalvarOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMenuPersonalizado_SalvarOperationCompleted(ByVal arg As Object)
        ' Fires only for frmMenuPersonalizado_Salvar completions, each operation having its own
        ' delegate and event.
        If (Not (Me.frmMenuPersonalizado_SalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmMenuPersonalizado_SalvarCompleted(Me, New frmMenuPersonalizado_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes two integers only, wn_registro and wn_codigo, and returns a DataTable like the other
    ''' operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMenuPersonalizado_Excluir", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMenuPersonalizado_Excluir(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        ' The two-element array follows the signature order; swapping the two integers would still
        ' serialize and simply send the wrong values.
        Dim results() As Object = Me.Invoke("frmMenuPersonalizado_Excluir", New Object() {wn_registro, wn_codigo})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmMenuPersonalizado_ExcluirAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer)
        ' Shorthand that forwards Nothing as userState.
        Me.frmMenuPersonalizado_ExcluirAsync(wn_registro, wn_codigo, Nothing)
    End Sub
    
    Public Overloads Sub frmMenuPersonalizado_ExcluirAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal userState As Object)
        If (Me.frmMenuPersonalizado_ExcluirOperationCompleted Is Nothing) Then
            Me.frmMenuPersonalizado_ExcluirOperationCompleted = AddressOf Me.OnfrmMenuPersonalizado_ExcluirOperationCompleted
        End If
        ' Two pending calls with different wn_codigo values both report through the same event, so
        ' userState or the returned table is the only way to match each reply to its request.
        Me.InvokeAsync("frmMenuPersonalizado_Excluir", New Object() {wn_registro, wn_codigo}, Me.frmMenuPersonalizado_ExcluirOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMenuPersonalizado_ExcluirOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the outcome of this call is discarded.
        If (Not (Me.frmMenuPersonalizado_ExcluirCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmMenuPersonalizado_ExcluirCompleted(Me, New frmMenuPersonalizado_ExcluirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' wl_restrito is sent as an XML Schema boolean written as true or false, not as a number.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMenuPersonalizado_Atribuir", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMenuPersonalizado_Atribuir(ByVal wn_registro As Integer, ByVal wn_codusuario As Integer, ByVal wn_codmenu As Integer, ByVal wl_restrito As Boolean) As System.Data.DataTable
        ' The four values go out in the order wn_registro, wn_codusuario, wn_codmenu, wl_restrito.
        Dim results() As Object = Me.Invoke("frmMenuPersonalizado_Atribuir", New Object() {wn_registro, wn_codusuario, wn_codmenu, wl_restrito})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmMenuPersonalizado_AtribuirAsync(ByVal wn_registro As Integer, ByVal wn_codusuario As Integer, ByVal wn_codmenu As Integer, ByVal wl_restrito As Boolean)
        ' Shorthand that forwards the Boolean unchanged and Nothing as userState.
        Me.frmMenuPersonalizado_AtribuirAsync(wn_registro, wn_codusuario, wn_codmenu, wl_restrito, Nothing)
    End Sub
    
    Public Overloads Sub frmMenuPersonalizado_AtribuirAsync(ByVal wn_registro As Integer, ByVal wn_codusuario As Integer, ByVal wn_codmenu As Integer, ByVal wl_restrito As Boolean, ByVal userState As Object)
        If (Me.frmMenuPersonalizado_AtribuirOperationCompleted Is Nothing) Then
            Me.frmMenuPersonalizado_AtribuirOperationCompleted = AddressOf Me.OnfrmMenuPersonalizado_AtribuirOperationCompleted
        End If
        ' Each operation keeps its own completion delegate field, so calls to different operations
        ' on one proxy do not share callbacks.
        Me.InvokeAsync("frmMenuPersonalizado_Atribuir", New Object() {wn_registro, wn_codusuario, wn_codmenu, wl_restrito}, Me.frmMenuPersonalizado_AtribuirOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMenuPersonalizado_AtribuirOperationCompleted(ByVal arg As Object)
        ' frmMenuPersonalizado_AtribuirCompletedEvent is the backing field of
        ' frmMenuPersonalizado_AtribuirCompleted and is tested here before the arguments are
        ' built.
        If (Not (Me.frmMenuPersonalizado_AtribuirCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmMenuPersonalizado_AtribuirCompleted(Me, New frmMenuPersonalizado_AtribuirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' wl_vigentes, wn_codloja and wn_status are sent as given; no filtering or default is applied
    ''' on this side, so any value range is decided by the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPRMarcaCategoria_carregarpromocoes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPRMarcaCategoria_carregarpromocoes(ByVal wn_registro As Integer, ByVal wl_vigentes As Boolean, ByVal wn_codloja As Integer, ByVal wn_status As Integer) As System.Data.DataTable
        ' Same request shape as frmPRBrinde_carregarpromocoes; only the operation name differs, so
        ' copying code between the two means changing every name string.
        Dim results() As Object = Me.Invoke("frmPRMarcaCategoria_carregarpromocoes", New Object() {wn_registro, wl_vigentes, wn_codloja, wn_status})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmPRMarcaCategoria_carregarpromocoesAsync(ByVal wn_registro As Integer, ByVal wl_vigentes As Boolean, ByVal wn_codloja As Integer, ByVal wn_status As Integer)
        ' Shorthand that forwards Nothing as userState.
        Me.frmPRMarcaCategoria_carregarpromocoesAsync(wn_registro, wl_vigentes, wn_codloja, wn_status, Nothing)
    End Sub
    
    Public Overloads Sub frmPRMarcaCategoria_carregarpromocoesAsync(ByVal wn_registro As Integer, ByVal wl_vigentes As Boolean, ByVal wn_codloja As Integer, ByVal wn_status As Integer, ByVal userState As Object)
        If (Me.frmPRMarcaCategoria_carregarpromocoesOperationCompleted Is Nothing) Then
            Me.frmPRMarcaCategoria_carregarpromocoesOperationCompleted = AddressOf Me.OnfrmPRMarcaCategoria_carregarpromocoesOperationCompleted
        End If
        ' Four-element array in signature order: wn_registro, wl_vigentes, wn_codloja, wn_status.
        Me.InvokeAsync("frmPRMarcaCategoria_carregarpromocoes", New Object() {wn_registro, wl_vigentes, wn_codloja, wn_status}, Me.frmPRMarcaCategoria_carregarpromocoesOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmPRMarcaCategoria_carregarpromocoesOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmPRMarcaCategoria_carregarpromocoesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmPRMarcaCategoria_carregarpromocoesCompleted(Me, New frmPRMarcaCategoria_carregarpromocoesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' tbItens and tbLojas are each serialized with their own schema, and each needs a non-empty
    ''' TableName.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPR_SalvarTipo1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPR_SalvarTipo1(ByVal wn_registro As Integer, ByVal wn_codcabec As Integer, ByVal tbItens As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' The two tables travel as the third and fourth elements, after the two integers.
        Dim results() As Object = Me.Invoke("frmPR_SalvarTipo1", New Object() {wn_registro, wn_codcabec, tbItens, tbLojas})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmPR_SalvarTipo1Async(ByVal wn_registro As Integer, ByVal wn_codcabec As Integer, ByVal tbItens As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable)
        Me.frmPR_SalvarTipo1Async(wn_registro, wn_codcabec, tbItens, tbLojas, Nothing)
    End Sub
    
    Public Overloads Sub frmPR_SalvarTipo1Async(ByVal wn_registro As Integer, ByVal wn_codcabec As Integer, ByVal tbItens As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmPR_SalvarTipo1OperationCompleted Is Nothing) Then
            Me.frmPR_SalvarTipo1OperationCompleted = AddressOf Me.OnfrmPR_SalvarTipo1OperationCompleted
        End If
        ' Both tables are referenced, not copied, when the array is built; they are read during
        ' serialization of the request.
        Me.InvokeAsync("frmPR_SalvarTipo1", New Object() {wn_registro, wn_codcabec, tbItens, tbLojas}, Me.frmPR_SalvarTipo1OperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmPR_SalvarTipo1OperationCompleted(ByVal arg As Object)
        If (Not (Me.frmPR_SalvarTipo1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmPR_SalvarTipo1Completed(Me, New frmPR_SalvarTipo1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as frmPR_SalvarTipo1 except that the first table is sent under the element name
    ''' tbModelos, taken from the parameter name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPR_SalvarTipo2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPR_SalvarTipo2(ByVal wn_registro As Integer, ByVal wn_codcabec As Integer, ByVal tbModelos As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' Keep tbModelos in the third slot and tbLojas in the fourth; both are DataTables, so a
        ' swap would go unnoticed by the compiler.
        Dim results() As Object = Me.Invoke("frmPR_SalvarTipo2", New Object() {wn_registro, wn_codcabec, tbModelos, tbLojas})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmPR_SalvarTipo2Async(ByVal wn_registro As Integer, ByVal wn_codcabec As Integer, ByVal tbModelos As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable)
        Me.frmPR_SalvarTipo2Async(wn_registro, wn_codcabec, tbModelos, tbLojas, Nothing)
    End Sub
    
    Public Overloads Sub frmPR_SalvarTipo2Async(ByVal wn_registro As Integer, ByVal wn_codcabec As Integer, ByVal tbModelos As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmPR_SalvarTipo2OperationCompleted Is Nothing) Then
            Me.frmPR_SalvarTipo2OperationCompleted = AddressOf Me.OnfrmPR_SalvarTipo2OperationCompleted
        End If
        ' The operation name string is the only thing telling InvokeAsync that this is the Tipo2
        ' operation rather than Tipo1.
        Me.InvokeAsync("frmPR_SalvarTipo2", New Object() {wn_registro, wn_codcabec, tbModelos, tbLojas}, Me.frmPR_SalvarTipo2OperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmPR_SalvarTipo2OperationCompleted(ByVal arg As Object)
        If (Not (Me.frmPR_SalvarTipo2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmPR_SalvarTipo2Completed(Me, New frmPR_SalvarTipo2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same parameter list as frmPRMarcaCategoria_carregarpromocoes, sent to a different operation
    ''' name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPRBrinde_carregarpromocoes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPRBrinde_carregarpromocoes(ByVal wn_registro As Integer, ByVal wl_vigentes As Boolean, ByVal wn_codloja As Integer, ByVal wn_status As Integer) As System.Data.DataTable
        ' The cast relies on the server returning a DataTable as the single reply value.
        Dim results() As Object = Me.Invoke("frmPRBrinde_carregarpromocoes", New Object() {wn_registro, wl_vigentes, wn_codloja, wn_status})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmPRBrinde_carregarpromocoesAsync(ByVal wn_registro As Integer, ByVal wl_vigentes As Boolean, ByVal wn_codloja As Integer, ByVal wn_status As Integer)
        Me.frmPRBrinde_carregarpromocoesAsync(wn_registro, wl_vigentes, wn_codloja, wn_status, Nothing)
    End Sub
    
    Public Overloads Sub frmPRBrinde_carregarpromocoesAsync(ByVal wn_registro As Integer, ByVal wl_vigentes As Boolean, ByVal wn_codloja As Integer, ByVal wn_status As Integer, ByVal userState As Object)
        If (Me.frmPRBrinde_carregarpromocoesOperationCompleted Is Nothing) Then
            Me.frmPRBrinde_carregarpromocoesOperationCompleted = AddressOf Me.OnfrmPRBrinde_carregarpromocoesOperationCompleted
        End If
        ' The array mirrors the blocking call, keeping both paths consistent.
        Me.InvokeAsync("frmPRBrinde_carregarpromocoes", New Object() {wn_registro, wl_vigentes, wn_codloja, wn_status}, Me.frmPRBrinde_carregarpromocoesOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmPRBrinde_carregarpromocoesOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmPRBrinde_carregarpromocoesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmPRBrinde_carregarpromocoesCompleted(Me, New frmPRBrinde_carregarpromocoesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Signature identical to frmPR_SalvarTipo2, so the action string, the Invoke name and the
    ''' InvokeAsync name are what route it to a different server operation; all three must change
    ''' together.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPR_SalvarTipo2Brinde", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPR_SalvarTipo2Brinde(ByVal wn_registro As Integer, ByVal wn_codcabec As Integer, ByVal tbModelos As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' tbModelos and tbLojas need table names to serialize, as in the other save calls.
        Dim results() As Object = Me.Invoke("frmPR_SalvarTipo2Brinde", New Object() {wn_registro, wn_codcabec, tbModelos, tbLojas})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmPR_SalvarTipo2BrindeAsync(ByVal wn_registro As Integer, ByVal wn_codcabec As Integer, ByVal tbModelos As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable)
        Me.frmPR_SalvarTipo2BrindeAsync(wn_registro, wn_codcabec, tbModelos, tbLojas, Nothing)
    End Sub
    
    Public Overloads Sub frmPR_SalvarTipo2BrindeAsync(ByVal wn_registro As Integer, ByVal wn_codcabec As Integer, ByVal tbModelos As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmPR_SalvarTipo2BrindeOperationCompleted Is Nothing) Then
            Me.frmPR_SalvarTipo2BrindeOperationCompleted = AddressOf Me.OnfrmPR_SalvarTipo2BrindeOperationCompleted
        End If
        ' The name string here must match the function name frmPR_SalvarTipo2Brinde, not the
        ' similar frmPR_SalvarTipo2.
        Me.InvokeAsync("frmPR_SalvarTipo2Brinde", New Object() {wn_registro, wn_codcabec, tbModelos, tbLojas}, Me.frmPR_SalvarTipo2BrindeOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmPR_SalvarTipo2BrindeOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmPR_SalvarTipo2BrindeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmPR_SalvarTipo2BrindeCompleted(Me, New frmPR_SalvarTipo2BrindeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes only wn_registro and wn_codigo; whatever the server reports back comes in the returned
    ''' DataTable, since no exception is raised for a result the server reports as data.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPR_aprovarpromocao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPR_aprovarpromocao(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        ' Blocks until the server answers; a SOAP fault is thrown to the caller as a
        ' SoapException.
        Dim results() As Object = Me.Invoke("frmPR_aprovarpromocao", New Object() {wn_registro, wn_codigo})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmPR_aprovarpromocaoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer)
        Me.frmPR_aprovarpromocaoAsync(wn_registro, wn_codigo, Nothing)
    End Sub
    
    Public Overloads Sub frmPR_aprovarpromocaoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal userState As Object)
        If (Me.frmPR_aprovarpromocaoOperationCompleted Is Nothing) Then
            Me.frmPR_aprovarpromocaoOperationCompleted = AddressOf Me.OnfrmPR_aprovarpromocaoOperationCompleted
        End If
        ' Starts frmPR_aprovarpromocao without waiting; the reply reaches only
        ' frmPR_aprovarpromocaoCompleted handlers.
        Me.InvokeAsync("frmPR_aprovarpromocao", New Object() {wn_registro, wn_codigo}, Me.frmPR_aprovarpromocaoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmPR_aprovarpromocaoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmPR_aprovarpromocaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmPR_aprovarpromocaoCompleted(Me, New frmPR_aprovarpromocaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same two-integer shape as frmPR_aprovarpromocao; only the operation name differs on the
    ''' wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPR_cancelarpromocao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPR_cancelarpromocao(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        ' The cast returns Nothing if the reply holds no value, so callers should test before
        ' reading rows.
        Dim results() As Object = Me.Invoke("frmPR_cancelarpromocao", New Object() {wn_registro, wn_codigo})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmPR_cancelarpromocaoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer)
        Me.frmPR_cancelarpromocaoAsync(wn_registro, wn_codigo, Nothing)
    End Sub
    
    Public Overloads Sub frmPR_cancelarpromocaoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal userState As Object)
        If (Me.frmPR_cancelarpromocaoOperationCompleted Is Nothing) Then
            Me.frmPR_cancelarpromocaoOperationCompleted = AddressOf Me.OnfrmPR_cancelarpromocaoOperationCompleted
        End If
        ' Shares nothing with the approve path except the base class, so the two can be pending at
        ' the same time with separate callbacks.
        Me.InvokeAsync("frmPR_cancelarpromocao", New Object() {wn_registro, wn_codigo}, Me.frmPR_cancelarpromocaoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmPR_cancelarpromocaoOperationCompleted(ByVal arg As Object)
        ' Last completion callback in this part of the class, following the same test-then-raise
        ' pattern as every other operation here.
        If (Not (Me.frmPR_cancelarpromocaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmPR_cancelarpromocaoCompleted(Me, New frmPR_cancelarpromocaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
