' Exposes remote operations of the ServiceNVRetaguarda SOAP service to client code, each as a
' blocking method plus an event-based asynchronous pair. A blocking call packs its arguments into
' an object array in declaration order, passes it to the inherited Invoke with the operation name,
' and casts the first element of the returned array to a DataSet, DataTable or Boolean. An
' asynchronous call stores a callback delegate in a per-operation field on first use and starts
' InvokeAsync with the same array. When the call ends, that callback wraps the
' InvokeCompletedEventArgs in an operation-specific argument object and raises the matching event,
' but only if a handler is attached. The two Async overloads of each operation differ only in the
' userState token, which the shorter overload sets to Nothing.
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
    Private Sub OnfrmListagemCaixaImprimeFechamentoEstacoesOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing while no handler is subscribed, so a
        ' finished call with no listener is dropped without building an argument object.
        If (Not (Me.frmListagemCaixaImprimeFechamentoEstacoesCompletedEvent) Is Nothing) Then
            ' The base class always hands this callback an InvokeCompletedEventArgs, so the cast
            ' cannot change the data; it only exposes Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four parts are forwarded unchanged, so a subscriber must check Error and
            ' Cancelled before it reads the result, because Results may hold nothing useful after
            ' a failure or cancellation.
            RaiseEvent frmListagemCaixaImprimeFechamentoEstacoesCompleted(Me, New frmListagemCaixaImprimeFechamentoEstacoesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmListagemCaixaDetalhado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmListagemCaixaDetalhado(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wd_data As Date) As DataSet
        ' Invoke finds this proxy's method by the string name, so the string must match the method
        ' name exactly. The array order must also match the parameter order, or values are
        ' serialized into the wrong SOAP elements.
        Dim results() As Object = Me.Invoke("frmListagemCaixaDetalhado", New Object() {wn_registro, wn_loja, wd_data})
        ' In the wrapped literal style the return value comes back as element 0 of the results
        ' array; a server fault is thrown by Invoke before this cast runs.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmListagemCaixaDetalhadoAsync(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wd_data As Date)
        ' Passing Nothing as userState means handlers cannot tell this call apart from other calls
        ' that also passed Nothing.
        Me.frmListagemCaixaDetalhadoAsync(wn_registro, wn_loja, wd_data, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmListagemCaixaDetalhadoAsync(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wd_data As Date, ByVal userState As Object)
        ' The callback delegate is created once and reused, so repeated async calls do not
        ' allocate a new delegate each time.
        If (Me.frmListagemCaixaDetalhadoOperationCompleted Is Nothing) Then
            ' The delegate points at the private completion method below, which turns the raw
            ' callback argument into the typed event.
            Me.frmListagemCaixaDetalhadoOperationCompleted = AddressOf Me.OnfrmListagemCaixaDetalhadoOperationCompleted
        End If
        ' The method returns at once, and the result arrives only through
        ' frmListagemCaixaDetalhadoCompleted. The userState is handed back unchanged in the event
        ' arguments and can be given to the base class CancelAsync to cancel this particular call.
        Me.InvokeAsync("frmListagemCaixaDetalhado", New Object() {wn_registro, wn_loja, wd_data}, Me.frmListagemCaixaDetalhadoOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnfrmListagemCaixaDetalhadoOperationCompleted(ByVal arg As Object)
        ' Skips all work when no code has subscribed to frmListagemCaixaDetalhadoCompleted.
        If (Not (Me.frmListagemCaixaDetalhadoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed argument class receives the raw Results array and pulls the DataSet out of
            ' it, matching what the blocking method reads from element 0.
            RaiseEvent frmListagemCaixaDetalhadoCompleted(Me, New frmListagemCaixaDetalhadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmListagemCaixaDetalhadoEstacao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmListagemCaixaDetalhadoEstacao(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wd_data As Date, ByVal wc_estacao As String) As DataSet
        ' The station string wc_estacao is sent as a fourth argument after the same registro, loja
        ' and date triple that frmListagemCaixaDetalhado uses; its position in the array must stay
        ' fourth.
        Dim results() As Object = Me.Invoke("frmListagemCaixaDetalhadoEstacao", New Object() {wn_registro, wn_loja, wd_data, wc_estacao})
        ' Returns a DataSet, so the service can send several related tables in one response.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmListagemCaixaDetalhadoEstacaoAsync(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wd_data As Date, ByVal wc_estacao As String)
        ' Forwards to the five-argument overload with a null userState, keeping one code path for
        ' starting the call.
        Me.frmListagemCaixaDetalhadoEstacaoAsync(wn_registro, wn_loja, wd_data, wc_estacao, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmListagemCaixaDetalhadoEstacaoAsync(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wd_data As Date, ByVal wc_estacao As String, ByVal userState As Object)
        ' Setting the field on first use only means every later async call of this operation
        ' shares the same callback.
        If (Me.frmListagemCaixaDetalhadoEstacaoOperationCompleted Is Nothing) Then
            Me.frmListagemCaixaDetalhadoEstacaoOperationCompleted = AddressOf Me.OnfrmListagemCaixaDetalhadoEstacaoOperationCompleted
        End If
        ' The argument array repeats the blocking call's order exactly; if the two arrays differ,
        ' the sync and async paths send different requests.
        Me.InvokeAsync("frmListagemCaixaDetalhadoEstacao", New Object() {wn_registro, wn_loja, wd_data, wc_estacao}, Me.frmListagemCaixaDetalhadoEstacaoOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnfrmListagemCaixaDetalhadoEstacaoOperationCompleted(ByVal arg As Object)
        ' Checks the hidden event field instead of the event name, which VB requires because an
        ' event cannot be tested directly.
        If (Not (Me.frmListagemCaixaDetalhadoEstacaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completed-event argument object is built only when a subscriber exists, and it
            ' carries the caller's userState back for correlation.
            RaiseEvent frmListagemCaixaDetalhadoEstacaoCompleted(Me, New frmListagemCaixaDetalhadoEstacaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/corrigir_pagamento_venda", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function corrigir_pagamento_venda(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_chaveretaguarda As Integer, ByVal wn_codvendatipo As Integer, ByVal wd_datafinanceiro As Date, ByVal tbFormas As DataTable, ByVal wl_existeformasemcomissao As Boolean, ByVal wn_bccomissao As Single) As DataTable
        ' Nine arguments are sent, including the tbFormas DataTable, which is serialized as XML
        ' inside the SOAP body, so its schema and rows travel with the request. wn_bccomissao is a
        ' Single and keeps only about seven significant digits.
        Dim results() As Object = Me.Invoke("corrigir_pagamento_venda", New Object() {wn_registro, wn_codigoloja, wn_codigousuario, wn_chaveretaguarda, wn_codvendatipo, wd_datafinanceiro, tbFormas, wl_existeformasemcomissao, wn_bccomissao})
        ' The service answers with a DataTable, not a DataSet, so a handler expecting several
        ' tables gets just one.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub corrigir_pagamento_vendaAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_chaveretaguarda As Integer, ByVal wn_codvendatipo As Integer, ByVal wd_datafinanceiro As Date, ByVal tbFormas As DataTable, ByVal wl_existeformasemcomissao As Boolean, ByVal wn_bccomissao As Single)
        ' Same nine arguments in the same order, with Nothing added as the tenth, the userState.
        Me.corrigir_pagamento_vendaAsync(wn_registro, wn_codigoloja, wn_codigousuario, wn_chaveretaguarda, wn_codvendatipo, wd_datafinanceiro, tbFormas, wl_existeformasemcomissao, wn_bccomissao, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub corrigir_pagamento_vendaAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_chaveretaguarda As Integer, ByVal wn_codvendatipo As Integer, ByVal wd_datafinanceiro As Date, ByVal tbFormas As DataTable, ByVal wl_existeformasemcomissao As Boolean, ByVal wn_bccomissao As Single, ByVal userState As Object)
        ' Lazy setup of the shared completion callback for corrigir_pagamento_venda.
        If (Me.corrigir_pagamento_vendaOperationCompleted Is Nothing) Then
            Me.corrigir_pagamento_vendaOperationCompleted = AddressOf Me.Oncorrigir_pagamento_vendaOperationCompleted
        End If
        ' The tbFormas reference is placed in the array now but serialized later on the async
        ' path, so changing the table before the request is sent can change what is transmitted.
        Me.InvokeAsync("corrigir_pagamento_venda", New Object() {wn_registro, wn_codigoloja, wn_codigousuario, wn_chaveretaguarda, wn_codvendatipo, wd_datafinanceiro, tbFormas, wl_existeformasemcomissao, wn_bccomissao}, Me.corrigir_pagamento_vendaOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub Oncorrigir_pagamento_vendaOperationCompleted(ByVal arg As Object)
        ' With no subscriber to corrigir_pagamento_vendaCompleted, the result of the async call is
        ' never surfaced.
        If (Not (Me.corrigir_pagamento_vendaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive sender Me, so one handler shared by several proxy instances can
            ' tell which proxy finished.
            RaiseEvent corrigir_pagamento_vendaCompleted(Me, New corrigir_pagamento_vendaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CB_SelectGerarCredito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CB_SelectGerarCredito(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_vlminimo As Single, ByVal tbLojas As DataTable, ByVal wc_considerarvendadesconto As String, ByVal wl_permitirparafuncionario As Boolean) As DataSet
        ' Sends a date range, a minimum value, a table of stores and two flags.
        ' wc_considerarvendadesconto travels as text while wl_permitirparafuncionario travels as a
        ' Boolean, so the server defines what string values are accepted.
        Dim results() As Object = Me.Invoke("CB_SelectGerarCredito", New Object() {wn_registro, wd_inicio, wd_final, wn_vlminimo, tbLojas, wc_considerarvendadesconto, wl_permitirparafuncionario})
        ' The DataSet returned here is what a caller would inspect before it registers anything
        ' with CB_RegistrarLordaNor.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CB_SelectGerarCreditoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_vlminimo As Single, ByVal tbLojas As DataTable, ByVal wc_considerarvendadesconto As String, ByVal wl_permitirparafuncionario As Boolean)
        ' The seven arguments keep the blocking method's order, and Nothing is appended as
        ' userState.
        Me.CB_SelectGerarCreditoAsync(wn_registro, wd_inicio, wd_final, wn_vlminimo, tbLojas, wc_considerarvendadesconto, wl_permitirparafuncionario, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CB_SelectGerarCreditoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_vlminimo As Single, ByVal tbLojas As DataTable, ByVal wc_considerarvendadesconto As String, ByVal wl_permitirparafuncionario As Boolean, ByVal userState As Object)
        ' Creates the callback delegate on the first async call only.
        If (Me.CB_SelectGerarCreditoOperationCompleted Is Nothing) Then
            Me.CB_SelectGerarCreditoOperationCompleted = AddressOf Me.OnCB_SelectGerarCreditoOperationCompleted
        End If
        ' Asynchronous form of the same request. The tbLojas table is carried by reference in the
        ' array and is read when the request is serialized.
        Me.InvokeAsync("CB_SelectGerarCredito", New Object() {wn_registro, wd_inicio, wd_final, wn_vlminimo, tbLojas, wc_considerarvendadesconto, wl_permitirparafuncionario}, Me.CB_SelectGerarCreditoOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnCB_SelectGerarCreditoOperationCompleted(ByVal arg As Object)
        ' No subscriber means no event and no argument object.
        If (Not (Me.CB_SelectGerarCreditoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataSet reaches the subscriber through the Results array wrapped in the typed
            ' argument class.
            RaiseEvent CB_SelectGerarCreditoCompleted(Me, New CB_SelectGerarCreditoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CB_RegistrarLordaNor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CB_RegistrarLordaNor(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wc_codigocb As String, ByVal wc_celular As String, ByVal wn_valor As Single, ByVal wn_tipo As Integer, ByVal wn_tipomsg As Integer, ByVal wn_codstatus As Integer, ByVal wn_diasvalidade As Integer, ByVal wn_codlojacb As Integer, ByVal tbListaVendas As DataTable) As DataTable
        ' Eleven arguments in a fixed order, among them a customer code, a text code, a phone
        ' string, a Single value, several integer codes, a validity in days and a table of sales.
        ' The order here defines the SOAP element order for this operation.
        Dim results() As Object = Me.Invoke("CB_RegistrarLordaNor", New Object() {wn_registro, wn_codcliente, wc_codigocb, wc_celular, wn_valor, wn_tipo, wn_tipomsg, wn_codstatus, wn_diasvalidade, wn_codlojacb, tbListaVendas})
        ' Element 0 of the response is cast to DataTable; if the service returned a different
        ' type, this cast throws InvalidCastException.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CB_RegistrarLordaNorAsync(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wc_codigocb As String, ByVal wc_celular As String, ByVal wn_valor As Single, ByVal wn_tipo As Integer, ByVal wn_tipomsg As Integer, ByVal wn_codstatus As Integer, ByVal wn_diasvalidade As Integer, ByVal wn_codlojacb As Integer, ByVal tbListaVendas As DataTable)
        ' The eleven arguments pass through unchanged, with Nothing as the twelfth, the userState.
        Me.CB_RegistrarLordaNorAsync(wn_registro, wn_codcliente, wc_codigocb, wc_celular, wn_valor, wn_tipo, wn_tipomsg, wn_codstatus, wn_diasvalidade, wn_codlojacb, tbListaVendas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CB_RegistrarLordaNorAsync(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wc_codigocb As String, ByVal wc_celular As String, ByVal wn_valor As Single, ByVal wn_tipo As Integer, ByVal wn_tipomsg As Integer, ByVal wn_codstatus As Integer, ByVal wn_diasvalidade As Integer, ByVal wn_codlojacb As Integer, ByVal tbListaVendas As DataTable, ByVal userState As Object)
        ' The callback field is filled once and reused by every later CB_RegistrarLordaNor async
        ' call on this instance.
        If (Me.CB_RegistrarLordaNorOperationCompleted Is Nothing) Then
            Me.CB_RegistrarLordaNorOperationCompleted = AddressOf Me.OnCB_RegistrarLordaNorOperationCompleted
        End If
        ' The array must list the same eleven values in the same order as the blocking call so
        ' that both paths build identical requests.
        Me.InvokeAsync("CB_RegistrarLordaNor", New Object() {wn_registro, wn_codcliente, wc_codigocb, wc_celular, wn_valor, wn_tipo, wn_tipomsg, wn_codstatus, wn_diasvalidade, wn_codlojacb, tbListaVendas}, Me.CB_RegistrarLordaNorOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnCB_RegistrarLordaNorOperationCompleted(ByVal arg As Object)
        ' Raises CB_RegistrarLordaNorCompleted only when someone has subscribed.
        If (Not (Me.CB_RegistrarLordaNorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are copied as they came from the base class, so
            ' failure handling belongs to the subscriber.
            RaiseEvent CB_RegistrarLordaNorCompleted(Me, New CB_RegistrarLordaNorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CB_ApagarLordaNor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CB_ApagarLordaNor(ByVal wn_registro As Integer, ByVal wn_codcashback As Integer, ByVal tbListaVendas As DataTable) As DataTable
        ' Sends the wn_codcashback key together with a sales table, mirroring the table argument
        ' that CB_RegistrarLordaNor takes.
        Dim results() As Object = Me.Invoke("CB_ApagarLordaNor", New Object() {wn_registro, wn_codcashback, tbListaVendas})
        ' The server's answer is read as a single DataTable from element 0.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CB_ApagarLordaNorAsync(ByVal wn_registro As Integer, ByVal wn_codcashback As Integer, ByVal tbListaVendas As DataTable)
        ' Convenience overload, with userState set to Nothing.
        Me.CB_ApagarLordaNorAsync(wn_registro, wn_codcashback, tbListaVendas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CB_ApagarLordaNorAsync(ByVal wn_registro As Integer, ByVal wn_codcashback As Integer, ByVal tbListaVendas As DataTable, ByVal userState As Object)
        ' The first async call creates the completion delegate and later calls reuse it.
        If (Me.CB_ApagarLordaNorOperationCompleted Is Nothing) Then
            Me.CB_ApagarLordaNorOperationCompleted = AddressOf Me.OnCB_ApagarLordaNorOperationCompleted
        End If
        ' Starts the request without blocking, and the result comes back through
        ' CB_ApagarLordaNorCompleted.
        Me.InvokeAsync("CB_ApagarLordaNor", New Object() {wn_registro, wn_codcashback, tbListaVendas}, Me.CB_ApagarLordaNorOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnCB_ApagarLordaNorOperationCompleted(ByVal arg As Object)
        ' The event is skipped when it has no handler.
        If (Not (Me.CB_ApagarLordaNorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed argument class carries the raw results array, and with it the DataTable,
            ' to the handler.
            RaiseEvent CB_ApagarLordaNorCompleted(Me, New CB_ApagarLordaNorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CB_SelectAdministrar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CB_SelectAdministrar(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wn_tipodata As Integer, ByVal wn_dtemissao As Integer, ByVal wd_emissao1 As Date, ByVal wd_emissao2 As Date, ByVal wn_dtvalidade As Integer, ByVal wd_validade1 As Date, ByVal wd_validade2 As Date, ByVal wn_dias As Integer, ByVal wn_status As Integer, ByVal wn_codtipo As Integer, ByVal wn_codloja As Integer, ByVal wn_naocompra As Integer, ByVal wd_dtnaocompra As Date, ByVal wn_valorcash As Integer, ByVal wn_valor1 As Single, ByVal wn_valor2 As Single, ByVal tbLojas As System.Data.DataTable, ByVal wn_compra As Integer, ByVal wd_compra1 As Date, ByVal wd_compra2 As Date) As DataTable
        ' Twenty-two positional arguments. Integer switches such as wn_tipodata, wn_dtemissao,
        ' wn_dtvalidade, wn_naocompra, wn_valorcash and wn_compra sit beside the date or value
        ' pairs they go with, so inserting a parameter anywhere shifts every later SOAP element.
        Dim results() As Object = Me.Invoke("CB_SelectAdministrar", New Object() {wn_registro, wn_codcliente, wn_tipodata, wn_dtemissao, wd_emissao1, wd_emissao2, wn_dtvalidade, wd_validade1, wd_validade2, wn_dias, wn_status, wn_codtipo, wn_codloja, wn_naocompra, wd_dtnaocompra, wn_valorcash, wn_valor1, wn_valor2, tbLojas, wn_compra, wd_compra1, wd_compra2})
        ' The whole filtered listing comes back as one DataTable taken from element 0.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CB_SelectAdministrarAsync(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wn_tipodata As Integer, ByVal wn_dtemissao As Integer, ByVal wd_emissao1 As Date, ByVal wd_emissao2 As Date, ByVal wn_dtvalidade As Integer, ByVal wd_validade1 As Date, ByVal wd_validade2 As Date, ByVal wn_dias As Integer, ByVal wn_status As Integer, ByVal wn_codtipo As Integer, ByVal wn_codloja As Integer, ByVal wn_naocompra As Integer, ByVal wd_dtnaocompra As Date, ByVal wn_valorcash As Integer, ByVal wn_valor1 As Single, ByVal wn_valor2 As Single, ByVal tbLojas As System.Data.DataTable, ByVal wn_compra As Integer, ByVal wd_compra1 As Date, ByVal wd_compra2 As Date)
        ' All twenty-two filter values are forwarded in order, with Nothing appended as userState;
        ' keeping this list in step with the five-argument signature above matters most here
        ' because of its length.
        Me.CB_SelectAdministrarAsync(wn_registro, wn_codcliente, wn_tipodata, wn_dtemissao, wd_emissao1, wd_emissao2, wn_dtvalidade, wd_validade1, wd_validade2, wn_dias, wn_status, wn_codtipo, wn_codloja, wn_naocompra, wd_dtnaocompra, wn_valorcash, wn_valor1, wn_valor2, tbLojas, wn_compra, wd_compra1, wd_compra2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CB_SelectAdministrarAsync(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wn_tipodata As Integer, ByVal wn_dtemissao As Integer, ByVal wd_emissao1 As Date, ByVal wd_emissao2 As Date, ByVal wn_dtvalidade As Integer, ByVal wd_validade1 As Date, ByVal wd_validade2 As Date, ByVal wn_dias As Integer, ByVal wn_status As Integer, ByVal wn_codtipo As Integer, ByVal wn_codloja As Integer, ByVal wn_naocompra As Integer, ByVal wd_dtnaocompra As Date, ByVal wn_valorcash As Integer, ByVal wn_valor1 As Single, ByVal wn_valor2 As Single, ByVal tbLojas As System.Data.DataTable, ByVal wn_compra As Integer, ByVal wd_compra1 As Date, ByVal wd_compra2 As Date, ByVal userState As Object)
        ' The shared callback for CB_SelectAdministrar is created on first use.
        If (Me.CB_SelectAdministrarOperationCompleted Is Nothing) Then
            Me.CB_SelectAdministrarOperationCompleted = AddressOf Me.OnCB_SelectAdministrarOperationCompleted
        End If
        ' This array must repeat the blocking call's twenty-two entries exactly; for example,
        ' swapping wd_validade1 and wd_validade2 would silently send the range reversed.
        Me.InvokeAsync("CB_SelectAdministrar", New Object() {wn_registro, wn_codcliente, wn_tipodata, wn_dtemissao, wd_emissao1, wd_emissao2, wn_dtvalidade, wd_validade1, wd_validade2, wn_dias, wn_status, wn_codtipo, wn_codloja, wn_naocompra, wd_dtnaocompra, wn_valorcash, wn_valor1, wn_valor2, tbLojas, wn_compra, wd_compra1, wd_compra2}, Me.CB_SelectAdministrarOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnCB_SelectAdministrarOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when the event has no subscriber.
        If (Not (Me.CB_SelectAdministrarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the filtered table, or the error or cancellation, to the
            ' CB_SelectAdministrarCompleted handlers.
            RaiseEvent CB_SelectAdministrarCompleted(Me, New CB_SelectAdministrarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CB_RegistrarNovaMensagem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CB_RegistrarNovaMensagem(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_celular As String, ByVal wn_tipomsg As Integer) As DataTable
        ' Four arguments: registro, a record code, a phone string and a message type, sent in that
        ' order.
        Dim results() As Object = Me.Invoke("CB_RegistrarNovaMensagem", New Object() {wn_registro, wn_codigo, wc_celular, wn_tipomsg})
        ' The reply is a DataTable even for this single-record request, so callers read the
        ' outcome from its rows.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CB_RegistrarNovaMensagemAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_celular As String, ByVal wn_tipomsg As Integer)
        ' Forwards with a null userState.
        Me.CB_RegistrarNovaMensagemAsync(wn_registro, wn_codigo, wc_celular, wn_tipomsg, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CB_RegistrarNovaMensagemAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_celular As String, ByVal wn_tipomsg As Integer, ByVal userState As Object)
        ' The completion delegate is set up once per proxy instance.
        If (Me.CB_RegistrarNovaMensagemOperationCompleted Is Nothing) Then
            Me.CB_RegistrarNovaMensagemOperationCompleted = AddressOf Me.OnCB_RegistrarNovaMensagemOperationCompleted
        End If
        ' Asynchronous send of the same four values in the same order.
        Me.InvokeAsync("CB_RegistrarNovaMensagem", New Object() {wn_registro, wn_codigo, wc_celular, wn_tipomsg}, Me.CB_RegistrarNovaMensagemOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnCB_RegistrarNovaMensagemOperationCompleted(ByVal arg As Object)
        ' Skips raising CB_RegistrarNovaMensagemCompleted when nobody listens.
        If (Not (Me.CB_RegistrarNovaMensagemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments keep the caller's userState so that overlapping message requests
            ' can be matched to their replies.
            RaiseEvent CB_RegistrarNovaMensagemCompleted(Me, New CB_RegistrarNovaMensagemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CB_QtdSMSEnviado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CB_QtdSMSEnviado(ByVal wn_registro As Integer) As DataTable
        ' Only wn_registro is sent, so the result depends on that value and on server-side state
        ' alone.
        Dim results() As Object = Me.Invoke("CB_QtdSMSEnviado", New Object() {wn_registro})
        ' The count comes back inside a DataTable rather than as a number, so callers must read it
        ' from a row.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CB_QtdSMSEnviadoAsync(ByVal wn_registro As Integer)
        ' One-argument form, with userState Nothing.
        Me.CB_QtdSMSEnviadoAsync(wn_registro, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CB_QtdSMSEnviadoAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        ' Lazily creates the callback used by every async CB_QtdSMSEnviado call.
        If (Me.CB_QtdSMSEnviadoOperationCompleted Is Nothing) Then
            Me.CB_QtdSMSEnviadoOperationCompleted = AddressOf Me.OnCB_QtdSMSEnviadoOperationCompleted
        End If
        ' Single-element argument array, matching the blocking call.
        Me.InvokeAsync("CB_QtdSMSEnviado", New Object() {wn_registro}, Me.CB_QtdSMSEnviadoOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnCB_QtdSMSEnviadoOperationCompleted(ByVal arg As Object)
        ' The event is raised only when it has a subscriber.
        If (Not (Me.CB_QtdSMSEnviadoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw results so handlers can read the DataTable through the typed argument
            ' class.
            RaiseEvent CB_QtdSMSEnviadoCompleted(Me, New CB_QtdSMSEnviadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CB_MudarStatusVencido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CB_MudarStatusVencido(ByVal wn_registro As Integer) As Boolean
        ' The only operation in this file that returns a scalar; it is sent just wn_registro.
        Dim results() As Object = Me.Invoke("CB_MudarStatusVencido", New Object() {wn_registro})
        ' CType unboxes element 0 to Boolean, and it throws if the element is missing or not
        ' convertible.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CB_MudarStatusVencidoAsync(ByVal wn_registro As Integer)
        ' Forwards with userState Nothing.
        Me.CB_MudarStatusVencidoAsync(wn_registro, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CB_MudarStatusVencidoAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        ' First async use creates the completion delegate.
        If (Me.CB_MudarStatusVencidoOperationCompleted Is Nothing) Then
            Me.CB_MudarStatusVencidoOperationCompleted = AddressOf Me.OnCB_MudarStatusVencidoOperationCompleted
        End If
        ' Same single argument as the blocking call, sent without waiting for the answer.
        Me.InvokeAsync("CB_MudarStatusVencido", New Object() {wn_registro}, Me.CB_MudarStatusVencidoOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnCB_MudarStatusVencidoOperationCompleted(ByVal arg As Object)
        ' Without a handler the Boolean outcome of the async call is discarded.
        If (Not (Me.CB_MudarStatusVencidoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean travels to handlers inside Results, wrapped by
            ' CB_MudarStatusVencidoCompletedEventArgs.
            RaiseEvent CB_MudarStatusVencidoCompleted(Me, New CB_MudarStatusVencidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CB_ConsultaGerencial", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CB_ConsultaGerencial(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer) As DataTable
        ' Sends a date range and one store code; unlike CB_SelectGerarCredito, the store is a
        ' single integer, not a table.
        Dim results() As Object = Me.Invoke("CB_ConsultaGerencial", New Object() {wn_registro, wd_inicio, wd_final, wn_loja})
        ' Returns the summary rows as a single DataTable.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CB_ConsultaGerencialAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer)
        ' Forwards the four values with userState Nothing.
        Me.CB_ConsultaGerencialAsync(wn_registro, wd_inicio, wd_final, wn_loja, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CB_ConsultaGerencialAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal userState As Object)
        ' Creates the shared completion delegate on the first async call.
        If (Me.CB_ConsultaGerencialOperationCompleted Is Nothing) Then
            Me.CB_ConsultaGerencialOperationCompleted = AddressOf Me.OnCB_ConsultaGerencialOperationCompleted
        End If
        ' Starts the request asynchronously with the same four values in the blocking order.
        Me.InvokeAsync("CB_ConsultaGerencial", New Object() {wn_registro, wd_inicio, wd_final, wn_loja}, Me.CB_ConsultaGerencialOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnCB_ConsultaGerencialOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached.
        If (Not (Me.CB_ConsultaGerencialCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Carries the result table, error, cancellation flag and userState to the subscribers.
            RaiseEvent CB_ConsultaGerencialCompleted(Me, New CB_ConsultaGerencialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CB_QtdSMSEnviadoMesCorrente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CB_QtdSMSEnviadoMesCorrente(ByVal wn_registro As Integer) As DataTable
        ' Takes the same single wn_registro argument as CB_QtdSMSEnviado but names a different
        ' server operation, so the two can return different counts.
        Dim results() As Object = Me.Invoke("CB_QtdSMSEnviadoMesCorrente", New Object() {wn_registro})
        ' The count is delivered as a DataTable, read from element 0.
        Return CType(results(0),DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CB_QtdSMSEnviadoMesCorrenteAsync(ByVal wn_registro As Integer)
        ' One-argument overload, which passes Nothing as userState.
        Me.CB_QtdSMSEnviadoMesCorrenteAsync(wn_registro, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CB_QtdSMSEnviadoMesCorrenteAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        ' Caches the completion delegate for this operation so that later calls reuse it.
        If (Me.CB_QtdSMSEnviadoMesCorrenteOperationCompleted Is Nothing) Then
            Me.CB_QtdSMSEnviadoMesCorrenteOperationCompleted = AddressOf Me.OnCB_QtdSMSEnviadoMesCorrenteOperationCompleted
        End If
        ' Starts the call without blocking, and completion runs through the callback stored in
        ' CB_QtdSMSEnviadoMesCorrenteOperationCompleted.
        Me.InvokeAsync("CB_QtdSMSEnviadoMesCorrente", New Object() {wn_registro}, Me.CB_QtdSMSEnviadoMesCorrenteOperationCompleted, userState)
    End Sub
    
End Class
