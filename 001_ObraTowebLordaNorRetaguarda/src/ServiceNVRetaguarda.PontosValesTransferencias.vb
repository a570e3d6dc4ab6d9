' Wraps remote SOAP operations of a web service, each as a blocking function, asynchronous
' overloads and a private completion handler. A blocking function passes its arguments, in
' declaration order, to the inherited Invoke and casts the first element of the reply array to a
' DataTable or DataSet. The asynchronous path calls InvokeAsync with the same operation name, a
' completion delegate cached per operation on first use, and an optional userState. When the reply
' arrives, the matching private handler repackages the InvokeCompletedEventArgs and raises that
' operation's Completed event if a handler is attached. Within this part, the only state written
' is those cached delegates, so operations need no particular call order.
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
    Public Overloads Sub frmPontos_carregar_pontosAsync(ByVal wn_registro As Integer, ByVal wd_incio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal userState As Object)
        ' The completion delegate is built only on the first asynchronous call of this operation
        ' and kept in the field, so later calls reuse the same delegate instead of allocating a
        ' new one each time.
        If (Me.frmPontos_carregar_pontosOperationCompleted Is Nothing) Then
            Me.frmPontos_carregar_pontosOperationCompleted = AddressOf Me.OnfrmPontos_carregar_pontosOperationCompleted
        End If
        ' InvokeAsync returns at once. It finds the operation's SOAP metadata by looking up the
        ' proxy method with this exact name, so the string must match a method on the class that
        ' carries the SoapDocumentMethod attribute. The object array must list the values in that
        ' method's parameter order, because they are serialized by position against its
        ' parameters.
        Me.InvokeAsync("frmPontos_carregar_pontos", New Object() {wn_registro, wd_incio, wd_final, wn_loja}, Me.frmPontos_carregar_pontosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' SoapHttpClientProtocol posts this callback to the synchronization context captured when
    ''' InvokeAsync was called. On a Windows Forms UI thread, handlers of the event can therefore
    ''' touch controls directly.
    ''' </summary>
    Private Sub OnfrmPontos_carregar_pontosOperationCompleted(ByVal arg As Object)
        ' The event's backing delegate is Nothing while no handler is attached. In that case the
        ' reply, including any error it carries, is dropped without notice.
        If (Not (Me.frmPontos_carregar_pontosCompletedEvent) Is Nothing) Then
            ' The library always passes an InvokeCompletedEventArgs here, so this cast does not
            ' fail for calls started by the overload above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the whole reply array, Error the exception if the call failed, and
            ' Cancelled whether CancelAsync stopped it. UserState returns the caller's object
            ' unchanged so a handler can tell concurrent calls apart.
            RaiseEvent frmPontos_carregar_pontosCompleted(Me, New frmPontos_carregar_pontosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPontos_resgatar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPontos_resgatar(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_codusuario As Integer, ByVal wn_codvendedor As Integer, ByVal wn_qtdpontos As Integer) As System.Data.DataTable
        ' Invoke blocks the calling thread until the server answers or the protocol's Timeout
        ' expires. A SOAP fault from the server surfaces here as a SoapException and a transport
        ' failure as a WebException, so callers on a UI thread freeze for the whole round trip.
        Dim results() As Object = Me.Invoke("frmPontos_resgatar", New Object() {wn_registro, wn_codloja, wn_codusuario, wn_codvendedor, wn_qtdpontos})
        ' Element 0 of the reply is the web method's return value. If the server returns an empty
        ' result, CType yields Nothing instead of failing, so callers must check for Nothing
        ' before reading rows. A value of another type would raise InvalidCastException.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmPontos_resgatarAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_codusuario As Integer, ByVal wn_codvendedor As Integer, ByVal wn_qtdpontos As Integer)
        ' Forwards with Nothing as userState. That leaves no object by which CancelAsync could
        ' single out this call or by which a handler could tell it apart from other pending calls.
        Me.frmPontos_resgatarAsync(wn_registro, wn_codloja, wn_codusuario, wn_codvendedor, wn_qtdpontos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmPontos_resgatarAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_codusuario As Integer, ByVal wn_codvendedor As Integer, ByVal wn_qtdpontos As Integer, ByVal userState As Object)
        ' Same lazy, one-time delegate setup as for the other operations; each operation has its
        ' own field, so handlers of one never receive another's replies.
        If (Me.frmPontos_resgatarOperationCompleted Is Nothing) Then
            Me.frmPontos_resgatarOperationCompleted = AddressOf Me.OnfrmPontos_resgatarOperationCompleted
        End If
        ' The five values are packed in the same order as the blocking function's parameters, so
        ' both paths send an identical request body.
        Me.InvokeAsync("frmPontos_resgatar", New Object() {wn_registro, wn_codloja, wn_codusuario, wn_codvendedor, wn_qtdpontos}, Me.frmPontos_resgatarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per completed call, whether it succeeded, failed or was cancelled; distinguishing
    ''' these cases is left to the event's subscribers.
    ''' </summary>
    Private Sub OnfrmPontos_resgatarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmPontos_resgatarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmPontos_resgatarCompleted(Me, New frmPontos_resgatarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmValeTroca_filtrar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmValeTroca_filtrar(ByVal wn_registro As Integer, ByVal wn_periodo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_status As Integer, ByVal wc_cpf As String) As System.Data.DataTable
        ' The two dates and the status are sent as given; nothing here checks that wd_inicio
        ' precedes wd_final or that wc_cpf has any format, so any such rule lives on the server. A
        ' wc_cpf of Nothing is serialized as an absent or nil element, not as text.
        Dim results() As Object = Me.Invoke("frmValeTroca_filtrar", New Object() {wn_registro, wn_periodo, wd_inicio, wd_final, wn_status, wc_cpf})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmValeTroca_filtrarAsync(ByVal wn_registro As Integer, ByVal wn_periodo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_status As Integer, ByVal wc_cpf As String)
        ' Forwards with Nothing as userState, matching the other single-call overloads.
        Me.frmValeTroca_filtrarAsync(wn_registro, wn_periodo, wd_inicio, wd_final, wn_status, wc_cpf, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmValeTroca_filtrarAsync(ByVal wn_registro As Integer, ByVal wn_periodo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_status As Integer, ByVal wc_cpf As String, ByVal userState As Object)
        If (Me.frmValeTroca_filtrarOperationCompleted Is Nothing) Then
            Me.frmValeTroca_filtrarOperationCompleted = AddressOf Me.OnfrmValeTroca_filtrarOperationCompleted
        End If
        ' Argument order here must stay in step with the blocking function; swapping wd_inicio and
        ' wd_final in one place only would send different requests on the two paths.
        Me.InvokeAsync("frmValeTroca_filtrar", New Object() {wn_registro, wn_periodo, wd_inicio, wd_final, wn_status, wc_cpf}, Me.frmValeTroca_filtrarOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmValeTroca_filtrarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmValeTroca_filtrarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The reply is handed on as the raw Results array; typed access to the DataTable is
            ' left to the event args class.
            RaiseEvent frmValeTroca_filtrarCompleted(Me, New frmValeTroca_filtrarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmValeTroca_cadastrar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmValeTroca_cadastrar(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wd_validade As Date, ByVal wc_cliente As String, ByVal wc_cpf As String) As System.Data.DataTable
        ' wn_valor is a Single, holding about seven significant digits. For example, 123456.78 is
        ' stored as 123456.78125 and prints as 123456.8, so larger amounts lose cents before they
        ' leave the client.
        Dim results() As Object = Me.Invoke("frmValeTroca_cadastrar", New Object() {wn_registro, wn_loja, wn_usuario, wn_valor, wd_validade, wc_cliente, wc_cpf})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmValeTroca_cadastrarAsync(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wd_validade As Date, ByVal wc_cliente As String, ByVal wc_cpf As String)
        ' Forwards every value unchanged plus Nothing as userState.
        Me.frmValeTroca_cadastrarAsync(wn_registro, wn_loja, wn_usuario, wn_valor, wd_validade, wc_cliente, wc_cpf, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmValeTroca_cadastrarAsync(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wd_validade As Date, ByVal wc_cliente As String, ByVal wc_cpf As String, ByVal userState As Object)
        If (Me.frmValeTroca_cadastrarOperationCompleted Is Nothing) Then
            Me.frmValeTroca_cadastrarOperationCompleted = AddressOf Me.OnfrmValeTroca_cadastrarOperationCompleted
        End If
        ' Seven values in the blocking function's order; wd_validade is serialized as an XML
        ' dateTime, so its DateTime.Kind affects whether an offset is written.
        Me.InvokeAsync("frmValeTroca_cadastrar", New Object() {wn_registro, wn_loja, wn_usuario, wn_valor, wd_validade, wc_cliente, wc_cpf}, Me.frmValeTroca_cadastrarOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmValeTroca_cadastrarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmValeTroca_cadastrarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the captured context; if the call failed, invokeArgs.Error carries the
            ' exception and Results is not meant to be read.
            RaiseEvent frmValeTroca_cadastrarCompleted(Me, New frmValeTroca_cadastrarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmValeTroca_alterastatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmValeTroca_alterastatus(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wd_dtutiliza As Date, ByVal wn_valorusado As Single, ByVal wn_status As Integer, ByVal wn_lojauso As Integer) As System.Data.DataTable
        ' wn_valorusado is also a Single, so the rounding above applies to the amount recorded
        ' here. wd_dtutiliza goes out as an XML dateTime whose Kind decides any time-zone offset.
        Dim results() As Object = Me.Invoke("frmValeTroca_alterastatus", New Object() {wn_registro, wn_codigo, wd_dtutiliza, wn_valorusado, wn_status, wn_lojauso})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmValeTroca_alterastatusAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wd_dtutiliza As Date, ByVal wn_valorusado As Single, ByVal wn_status As Integer, ByVal wn_lojauso As Integer)
        ' Forwards with Nothing as userState.
        Me.frmValeTroca_alterastatusAsync(wn_registro, wn_codigo, wd_dtutiliza, wn_valorusado, wn_status, wn_lojauso, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmValeTroca_alterastatusAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wd_dtutiliza As Date, ByVal wn_valorusado As Single, ByVal wn_status As Integer, ByVal wn_lojauso As Integer, ByVal userState As Object)
        If (Me.frmValeTroca_alterastatusOperationCompleted Is Nothing) Then
            Me.frmValeTroca_alterastatusOperationCompleted = AddressOf Me.OnfrmValeTroca_alterastatusOperationCompleted
        End If
        ' Six values in the blocking function's order; the same delegate field is reused across
        ' all alterastatus calls.
        Me.InvokeAsync("frmValeTroca_alterastatus", New Object() {wn_registro, wn_codigo, wd_dtutiliza, wn_valorusado, wn_status, wn_lojauso}, Me.frmValeTroca_alterastatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmValeTroca_alterastatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmValeTroca_alterastatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only subscribers attached at the moment the reply arrives are notified; a handler
            ' added later does not see earlier replies.
            RaiseEvent frmValeTroca_alterastatusCompleted(Me, New frmValeTroca_alterastatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmValePresente_cadastrar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmValePresente_cadastrar(ByVal wn_registro As Integer, ByVal wc_numero As String, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wd_validade As Date) As System.Data.DataTable
        ' wc_numero travels as text while wn_valor is a Single, so the seven-digit precision limit
        ' applies to the amount.
        Dim results() As Object = Me.Invoke("frmValePresente_cadastrar", New Object() {wn_registro, wc_numero, wn_loja, wn_usuario, wn_valor, wd_validade})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmValePresente_cadastrarAsync(ByVal wn_registro As Integer, ByVal wc_numero As String, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wd_validade As Date)
        ' Forwards with Nothing as userState.
        Me.frmValePresente_cadastrarAsync(wn_registro, wc_numero, wn_loja, wn_usuario, wn_valor, wd_validade, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmValePresente_cadastrarAsync(ByVal wn_registro As Integer, ByVal wc_numero As String, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wd_validade As Date, ByVal userState As Object)
        If (Me.frmValePresente_cadastrarOperationCompleted Is Nothing) Then
            Me.frmValePresente_cadastrarOperationCompleted = AddressOf Me.OnfrmValePresente_cadastrarOperationCompleted
        End If
        ' Six values in declaration order; the reply comes back through
        ' OnfrmValePresente_cadastrarOperationCompleted.
        Me.InvokeAsync("frmValePresente_cadastrar", New Object() {wn_registro, wc_numero, wn_loja, wn_usuario, wn_valor, wd_validade}, Me.frmValePresente_cadastrarOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmValePresente_cadastrarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmValePresente_cadastrarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args wrap the reply array and the error, if any, exactly as the protocol
            ' reported them.
            RaiseEvent frmValePresente_cadastrarCompleted(Me, New frmValePresente_cadastrarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmValePresente_lancamento", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmValePresente_lancamento(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wn_operacao As Integer) As System.Data.DataTable
        ' wn_operacao is sent as a plain Integer with no range check here; the server alone
        ' decides which values it accepts.
        Dim results() As Object = Me.Invoke("frmValePresente_lancamento", New Object() {wn_registro, wn_codigo, wn_loja, wn_usuario, wn_valor, wn_operacao})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmValePresente_lancamentoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wn_operacao As Integer)
        ' Forwards with Nothing as userState.
        Me.frmValePresente_lancamentoAsync(wn_registro, wn_codigo, wn_loja, wn_usuario, wn_valor, wn_operacao, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmValePresente_lancamentoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wn_operacao As Integer, ByVal userState As Object)
        If (Me.frmValePresente_lancamentoOperationCompleted Is Nothing) Then
            Me.frmValePresente_lancamentoOperationCompleted = AddressOf Me.OnfrmValePresente_lancamentoOperationCompleted
        End If
        ' Six values in declaration order; the reply comes back through
        ' OnfrmValePresente_lancamentoOperationCompleted.
        Me.InvokeAsync("frmValePresente_lancamento", New Object() {wn_registro, wn_codigo, wn_loja, wn_usuario, wn_valor, wn_operacao}, Me.frmValePresente_lancamentoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmValePresente_lancamentoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmValePresente_lancamentoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler's body only repackages and raises; any work on the result is done by
            ' subscribers.
            RaiseEvent frmValePresente_lancamentoCompleted(Me, New frmValePresente_lancamentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPontos_produtos_limpar_marca", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPontos_produtos_limpar_marca(ByVal wn_registro As Integer, ByVal wn_codigomarca As Integer) As System.Data.DataTable
        ' Sends only two integers, so the request is small; the reply is still cast to a DataTable
        ' and may be Nothing.
        Dim results() As Object = Me.Invoke("frmPontos_produtos_limpar_marca", New Object() {wn_registro, wn_codigomarca})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmPontos_produtos_limpar_marcaAsync(ByVal wn_registro As Integer, ByVal wn_codigomarca As Integer)
        ' Forwards with Nothing as userState.
        Me.frmPontos_produtos_limpar_marcaAsync(wn_registro, wn_codigomarca, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmPontos_produtos_limpar_marcaAsync(ByVal wn_registro As Integer, ByVal wn_codigomarca As Integer, ByVal userState As Object)
        If (Me.frmPontos_produtos_limpar_marcaOperationCompleted Is Nothing) Then
            Me.frmPontos_produtos_limpar_marcaOperationCompleted = AddressOf Me.OnfrmPontos_produtos_limpar_marcaOperationCompleted
        End If
        ' Two values in declaration order, reusing this operation's cached delegate.
        Me.InvokeAsync("frmPontos_produtos_limpar_marca", New Object() {wn_registro, wn_codigomarca}, Me.frmPontos_produtos_limpar_marcaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmPontos_produtos_limpar_marcaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmPontos_produtos_limpar_marcaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when at least one handler is attached to
            ' frmPontos_produtos_limpar_marcaCompleted.
            RaiseEvent frmPontos_produtos_limpar_marcaCompleted(Me, New frmPontos_produtos_limpar_marcaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmValeTroca_VerPedido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmValeTroca_VerPedido(ByVal wn_registro As Integer, ByVal wn_pedido As Integer, ByVal wn_loja As Integer, ByVal wd_dt1 As Date, ByVal wd_dt2 As Date) As System.Data.DataSet
        ' Unlike most operations here, the reply is cast to a DataSet, so a server that returned a
        ' DataTable would fail this cast with InvalidCastException.
        Dim results() As Object = Me.Invoke("frmValeTroca_VerPedido", New Object() {wn_registro, wn_pedido, wn_loja, wd_dt1, wd_dt2})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmValeTroca_VerPedidoAsync(ByVal wn_registro As Integer, ByVal wn_pedido As Integer, ByVal wn_loja As Integer, ByVal wd_dt1 As Date, ByVal wd_dt2 As Date)
        ' Forwards with Nothing as userState.
        Me.frmValeTroca_VerPedidoAsync(wn_registro, wn_pedido, wn_loja, wd_dt1, wd_dt2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmValeTroca_VerPedidoAsync(ByVal wn_registro As Integer, ByVal wn_pedido As Integer, ByVal wn_loja As Integer, ByVal wd_dt1 As Date, ByVal wd_dt2 As Date, ByVal userState As Object)
        If (Me.frmValeTroca_VerPedidoOperationCompleted Is Nothing) Then
            Me.frmValeTroca_VerPedidoOperationCompleted = AddressOf Me.OnfrmValeTroca_VerPedidoOperationCompleted
        End If
        ' Five values in declaration order; wd_dt1 and wd_dt2 are sent as given, with no check of
        ' their order.
        Me.InvokeAsync("frmValeTroca_VerPedido", New Object() {wn_registro, wn_pedido, wn_loja, wd_dt1, wd_dt2}, Me.frmValeTroca_VerPedidoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmValeTroca_VerPedidoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmValeTroca_VerPedidoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers get the reply array whose first element is the DataSet cast above in the
            ' blocking path.
            RaiseEvent frmValeTroca_VerPedidoCompleted(Me, New frmValeTroca_VerPedidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/recebimento_pedido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function recebimento_pedido(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigopedido As Integer, ByVal wn_codigousuario As Integer, ByVal wc_ndocumento As String, ByVal wn_numeronf As Integer, ByVal wn_valornf As Single, ByVal wd_emissaonf As Date, ByVal tbModelos As System.Data.DataTable, ByVal tbProdutos As System.Data.DataTable, ByVal tbNCM As System.Data.DataTable, ByVal wl_logqtdok As Boolean, ByVal wd_datarecebeloja As Date, ByVal wn_LojaMovEstoque As Integer) As System.Data.DataTable
        ' The three DataTable arguments are serialized with their schema and rows into the
        ' request, so the request grows with their row count. Each table needs a TableName set, or
        ' XML serialization throws before anything is sent.
        Dim results() As Object = Me.Invoke("recebimento_pedido", New Object() {wn_registro, wn_codigoloja, wn_codigopedido, wn_codigousuario, wc_ndocumento, wn_numeronf, wn_valornf, wd_emissaonf, tbModelos, tbProdutos, tbNCM, wl_logqtdok, wd_datarecebeloja, wn_LojaMovEstoque})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub recebimento_pedidoAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigopedido As Integer, ByVal wn_codigousuario As Integer, ByVal wc_ndocumento As String, ByVal wn_numeronf As Integer, ByVal wn_valornf As Single, ByVal wd_emissaonf As Date, ByVal tbModelos As System.Data.DataTable, ByVal tbProdutos As System.Data.DataTable, ByVal tbNCM As System.Data.DataTable, ByVal wl_logqtdok As Boolean, ByVal wd_datarecebeloja As Date, ByVal wn_LojaMovEstoque As Integer)
        ' Forwards all fourteen values unchanged plus Nothing as userState.
        Me.recebimento_pedidoAsync(wn_registro, wn_codigoloja, wn_codigopedido, wn_codigousuario, wc_ndocumento, wn_numeronf, wn_valornf, wd_emissaonf, tbModelos, tbProdutos, tbNCM, wl_logqtdok, wd_datarecebeloja, wn_LojaMovEstoque, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub recebimento_pedidoAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigopedido As Integer, ByVal wn_codigousuario As Integer, ByVal wc_ndocumento As String, ByVal wn_numeronf As Integer, ByVal wn_valornf As Single, ByVal wd_emissaonf As Date, ByVal tbModelos As System.Data.DataTable, ByVal tbProdutos As System.Data.DataTable, ByVal tbNCM As System.Data.DataTable, ByVal wl_logqtdok As Boolean, ByVal wd_datarecebeloja As Date, ByVal wn_LojaMovEstoque As Integer, ByVal userState As Object)
        If (Me.recebimento_pedidoOperationCompleted Is Nothing) Then
            Me.recebimento_pedidoOperationCompleted = AddressOf Me.Onrecebimento_pedidoOperationCompleted
        End If
        ' The fourteen values must stay in the exact order of the blocking function's parameters;
        ' the three tables travel by position like the scalar values.
        Me.InvokeAsync("recebimento_pedido", New Object() {wn_registro, wn_codigoloja, wn_codigopedido, wn_codigousuario, wc_ndocumento, wn_numeronf, wn_valornf, wd_emissaonf, tbModelos, tbProdutos, tbNCM, wl_logqtdok, wd_datarecebeloja, wn_LojaMovEstoque}, Me.recebimento_pedidoOperationCompleted, userState)
    End Sub
    
    Private Sub Onrecebimento_pedidoOperationCompleted(ByVal arg As Object)
        If (Not (Me.recebimento_pedidoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the captured context once the reply, possibly large, has been
            ' deserialized.
            RaiseEvent recebimento_pedidoCompleted(Me, New recebimento_pedidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmTransfencias_efetivar_saida_provisorio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmTransfencias_efetivar_saida_provisorio(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_usuario As Integer) As System.Data.DataTable
        ' Three integers go out and a DataTable or Nothing comes back; a server fault is thrown
        ' here as a SoapException.
        Dim results() As Object = Me.Invoke("frmTransfencias_efetivar_saida_provisorio", New Object() {wn_registro, wn_codigo, wn_usuario})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmTransfencias_efetivar_saida_provisorioAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_usuario As Integer)
        ' Forwards with Nothing as userState.
        Me.frmTransfencias_efetivar_saida_provisorioAsync(wn_registro, wn_codigo, wn_usuario, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmTransfencias_efetivar_saida_provisorioAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_usuario As Integer, ByVal userState As Object)
        If (Me.frmTransfencias_efetivar_saida_provisorioOperationCompleted Is Nothing) Then
            Me.frmTransfencias_efetivar_saida_provisorioOperationCompleted = AddressOf Me.OnfrmTransfencias_efetivar_saida_provisorioOperationCompleted
        End If
        ' Three values in declaration order, using this operation's own delegate field.
        Me.InvokeAsync("frmTransfencias_efetivar_saida_provisorio", New Object() {wn_registro, wn_codigo, wn_usuario}, Me.frmTransfencias_efetivar_saida_provisorioOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmTransfencias_efetivar_saida_provisorioOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmTransfencias_efetivar_saida_provisorioCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the reply through
            ' frmTransfencias_efetivar_saida_provisorioCompletedEventArgs.
            RaiseEvent frmTransfencias_efetivar_saida_provisorioCompleted(Me, New frmTransfencias_efetivar_saida_provisorioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmTransfencias_efetivar_entrada_provisorio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmTransfencias_efetivar_entrada_provisorio(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_usuario As Integer, ByVal wn_motorista As Integer, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal wn_LojaMovEstoque As Integer) As System.Data.DataTable
        ' Origin, destination and wn_LojaMovEstoque are separate arguments; nothing here requires
        ' them to differ, so any rule about them is enforced remotely.
        Dim results() As Object = Me.Invoke("frmTransfencias_efetivar_entrada_provisorio", New Object() {wn_registro, wn_codigo, wn_usuario, wn_motorista, wn_lojaorigem, wn_lojadestino, wn_LojaMovEstoque})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmTransfencias_efetivar_entrada_provisorioAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_usuario As Integer, ByVal wn_motorista As Integer, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal wn_LojaMovEstoque As Integer)
        ' Forwards with Nothing as userState.
        Me.frmTransfencias_efetivar_entrada_provisorioAsync(wn_registro, wn_codigo, wn_usuario, wn_motorista, wn_lojaorigem, wn_lojadestino, wn_LojaMovEstoque, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmTransfencias_efetivar_entrada_provisorioAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_usuario As Integer, ByVal wn_motorista As Integer, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal wn_LojaMovEstoque As Integer, ByVal userState As Object)
        If (Me.frmTransfencias_efetivar_entrada_provisorioOperationCompleted Is Nothing) Then
            Me.frmTransfencias_efetivar_entrada_provisorioOperationCompleted = AddressOf Me.OnfrmTransfencias_efetivar_entrada_provisorioOperationCompleted
        End If
        ' Seven values in declaration order; the reply comes back through
        ' OnfrmTransfencias_efetivar_entrada_provisorioOperationCompleted.
        Me.InvokeAsync("frmTransfencias_efetivar_entrada_provisorio", New Object() {wn_registro, wn_codigo, wn_usuario, wn_motorista, wn_lojaorigem, wn_lojadestino, wn_LojaMovEstoque}, Me.frmTransfencias_efetivar_entrada_provisorioOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmTransfencias_efetivar_entrada_provisorioOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmTransfencias_efetivar_entrada_provisorioCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when a handler is attached; otherwise the reply is dropped.
            RaiseEvent frmTransfencias_efetivar_entrada_provisorioCompleted(Me, New frmTransfencias_efetivar_entrada_provisorioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmTransferencia_Estoque_Origem_Destino", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmTransferencia_Estoque_Origem_Destino(ByVal wn_registro As Integer, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal tbProduto As System.Data.DataTable) As System.Data.DataTable
        ' tbProduto is serialized with its schema and rows, so it needs a TableName set. The reply
        ' is cast to a DataTable.
        Dim results() As Object = Me.Invoke("frmTransferencia_Estoque_Origem_Destino", New Object() {wn_registro, wn_lojaorigem, wn_lojadestino, tbProduto})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmTransferencia_Estoque_Origem_DestinoAsync(ByVal wn_registro As Integer, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal tbProduto As System.Data.DataTable)
        ' Forwards the four values plus Nothing as userState to the overload that takes a
        ' userState.
        Me.frmTransferencia_Estoque_Origem_DestinoAsync(wn_registro, wn_lojaorigem, wn_lojadestino, tbProduto, Nothing)
    End Sub
    
End Class
