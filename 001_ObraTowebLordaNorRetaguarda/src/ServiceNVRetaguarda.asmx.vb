' Client proxy for a SOAP web service: each remote operation takes integer codes, strings, Single
' prices or DataTables and returns a DataTable or a DataSet. Each operation can be called in two
' ways, blocking or event-based asynchronous. A blocking method packs its arguments into an object
' array in parameter order, passes that array and the operation name to the inherited Invoke, and
' casts the first returned element. Each asynchronous pair forwards to an overload that takes a
' userState; that overload creates its completion delegate once, starts InvokeAsync, and later
' turns the base class's InvokeCompletedEventArgs into a typed event. Option Strict Off allows
' late binding and implicit narrowing, but every result here is converted with an explicit CType.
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
    ''' Document/literal wrapped binding: the arguments go as child elements of one wrapper element
    ''' named after the operation, in the request namespace given here, and the response is read
    ''' from the matching wrapper. The first string is sent as the SOAPAction header, so it must
    ''' match what the service expects for this operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPedidoCompra_salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPedidoCompra_salvar(ByVal wn_registro As Integer, ByVal tbPedcompra As System.Data.DataTable, ByVal tbPedcompra_item As System.Data.DataTable, ByVal tbModelo As System.Data.DataTable, ByVal wn_coefbonificacao As Single) As System.Data.DataTable
        ' Invoke finds this method by the name string through reflection and reads its SOAP
        ' attribute, so the string must stay equal to the method's own name. Values are matched to
        ' parameters by position, so the array must follow the signature order. A SOAP fault or a
        ' transport failure surfaces here as an exception, not as a returned value.
        Dim results() As Object = Me.Invoke("frmPedidoCompra_salvar", New Object() {wn_registro, tbPedcompra, tbPedcompra_item, tbModelo, wn_coefbonificacao})
        ' results(0) holds the return value. If the response carries no table, CType on Nothing
        ' yields Nothing instead of throwing, so a caller that reads rows straight away would fail
        ' with a null reference.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Convenience overload with no user state. The completed event then reports UserState as
    ''' Nothing, so a handler cannot tell apart two outstanding calls made this way.
    ''' </summary>
    Public Overloads Sub frmPedidoCompra_salvarAsync(ByVal wn_registro As Integer, ByVal tbPedcompra As System.Data.DataTable, ByVal tbPedcompra_item As System.Data.DataTable, ByVal tbModelo As System.Data.DataTable, ByVal wn_coefbonificacao As Single)
        ' Forwards with an explicit Nothing so that all the asynchronous logic stays in one
        ' overload.
        Me.frmPedidoCompra_salvarAsync(wn_registro, tbPedcompra, tbPedcompra_item, tbModelo, wn_coefbonificacao, Nothing)
    End Sub
    
    Public Overloads Sub frmPedidoCompra_salvarAsync(ByVal wn_registro As Integer, ByVal tbPedcompra As System.Data.DataTable, ByVal tbPedcompra_item As System.Data.DataTable, ByVal tbModelo As System.Data.DataTable, ByVal wn_coefbonificacao As Single, ByVal userState As Object)
        ' The callback delegate is created on the first asynchronous call and reused by later
        ' ones. It has to exist before InvokeAsync runs, because the base class calls it when the
        ' response, an error or a cancellation arrives.
        If (Me.frmPedidoCompra_salvarOperationCompleted Is Nothing) Then
            Me.frmPedidoCompra_salvarOperationCompleted = AddressOf Me.OnfrmPedidoCompra_salvarOperationCompleted
        End If
        ' InvokeAsync returns at once. Completion is posted to the synchronization context that is
        ' current at this call, so in a UI application the event fires on the UI thread. Failures
        ' do not throw here; they arrive later through the event's Error property.
        Me.InvokeAsync("frmPedidoCompra_salvar", New Object() {wn_registro, tbPedcompra, tbPedcompra_item, tbModelo, wn_coefbonificacao}, Me.frmPedidoCompra_salvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the completion from the base class as a plain Object, because the callback delegate
    ''' type is general for every operation.
    ''' </summary>
    Private Sub OnfrmPedidoCompra_salvarOperationCompleted(ByVal arg As Object)
        ' Tests the event's hidden backing delegate, which is Nothing while no handler is
        ' attached. If nobody is subscribed when the call finishes, the result is dropped without
        ' notice, and so is any error.
        If (Not (Me.frmPedidoCompra_salvarCompletedEvent) Is Nothing) Then
            ' Casts the argument back to the base class's completion args; Results has the same
            ' layout that Invoke returns in the blocking path.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are handed on unchanged, so a handler sees
            ' exactly what the base class reported for this call.
            RaiseEvent frmPedidoCompra_salvarCompleted(Me, New frmPedidoCompra_salvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same binding as the other operations, with its own SOAPAction; the name string in the calls
    ''' below must keep matching the method name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAlteraQuantidadePedCompra_alterar_quantidade", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAlteraQuantidadePedCompra_alterar_quantidade(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_codigopedidoitem As Integer, ByVal wc_codigopedido As String, ByVal wn_usuario As Integer, ByVal wn_qtde As Integer, ByVal wn_saldo As Integer) As System.Data.DataTable
        ' Seven values. The order code goes as a String, while the quantities wn_qtde and wn_saldo
        ' are signed Int32. No check is made on this side, so a negative value, or a saldo larger
        ' than qtde, reaches the service unchanged.
        Dim results() As Object = Me.Invoke("frmAlteraQuantidadePedCompra_alterar_quantidade", New Object() {wn_registro, wn_codigo, wn_codigopedidoitem, wc_codigopedido, wn_usuario, wn_qtde, wn_saldo})
        ' The returned DataTable comes from the response body. Its columns are whatever schema the
        ' service serialized with it, not a type fixed by this proxy.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmAlteraQuantidadePedCompra_alterar_quantidadeAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_codigopedidoitem As Integer, ByVal wc_codigopedido As String, ByVal wn_usuario As Integer, ByVal wn_qtde As Integer, ByVal wn_saldo As Integer)
        ' Forwards with Nothing as user state, like the other convenience overloads.
        Me.frmAlteraQuantidadePedCompra_alterar_quantidadeAsync(wn_registro, wn_codigo, wn_codigopedidoitem, wc_codigopedido, wn_usuario, wn_qtde, wn_saldo, Nothing)
    End Sub
    
    Public Overloads Sub frmAlteraQuantidadePedCompra_alterar_quantidadeAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_codigopedidoitem As Integer, ByVal wc_codigopedido As String, ByVal wn_usuario As Integer, ByVal wn_qtde As Integer, ByVal wn_saldo As Integer, ByVal userState As Object)
        ' The delegate is created lazily and kept, so repeated calls of this operation share one
        ' callback.
        If (Me.frmAlteraQuantidadePedCompra_alterar_quantidadeOperationCompleted Is Nothing) Then
            Me.frmAlteraQuantidadePedCompra_alterar_quantidadeOperationCompleted = AddressOf Me.OnfrmAlteraQuantidadePedCompra_alterar_quantidadeOperationCompleted
        End If
        ' The argument array repeats the order used by the blocking method. Any change to the
        ' parameter list must be made in both places, or the values would be sent under the wrong
        ' element names.
        Me.InvokeAsync("frmAlteraQuantidadePedCompra_alterar_quantidade", New Object() {wn_registro, wn_codigo, wn_codigopedidoitem, wc_codigopedido, wn_usuario, wn_qtde, wn_saldo}, Me.frmAlteraQuantidadePedCompra_alterar_quantidadeOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmAlteraQuantidadePedCompra_alterar_quantidadeOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the completion of this operation is silently discarded.
        If (Not (Me.frmAlteraQuantidadePedCompra_alterar_quantidadeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmAlteraQuantidadePedCompra_alterar_quantidadeCompleted(Me, New frmAlteraQuantidadePedCompra_alterar_quantidadeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Binding metadata for the call that receives a DataTable together with several integer codes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmHistoricoRecebimentoDetalhe_estornar_marcados", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmHistoricoRecebimentoDetalhe_estornar_marcados(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_codloja As Integer, ByVal wn_codigocabec As Integer, ByVal wn_usuario As Integer, ByVal tbPedcompra_recebeitensvisualizar As System.Data.DataTable, ByVal wn_codlojaestoque As Integer) As System.Data.DataTable
        ' Two store codes go separately, wn_codloja at position four and wn_codlojaestoque at
        ' position eight. Both are Int32, so swapping them in the array would send each value
        ' under the other's element name without raising any error. The DataTable is serialized
        ' with its schema, and a table without a TableName cannot be serialized, so the call would
        ' fail before anything is sent.
        Dim results() As Object = Me.Invoke("frmHistoricoRecebimentoDetalhe_estornar_marcados", New Object() {wn_registro, wn_codigo, wc_codigopedido, wn_codloja, wn_codigocabec, wn_usuario, tbPedcompra_recebeitensvisualizar, wn_codlojaestoque})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmHistoricoRecebimentoDetalhe_estornar_marcadosAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_codloja As Integer, ByVal wn_codigocabec As Integer, ByVal wn_usuario As Integer, ByVal tbPedcompra_recebeitensvisualizar As System.Data.DataTable, ByVal wn_codlojaestoque As Integer)
        ' Starts the asynchronous call with no user state.
        Me.frmHistoricoRecebimentoDetalhe_estornar_marcadosAsync(wn_registro, wn_codigo, wc_codigopedido, wn_codloja, wn_codigocabec, wn_usuario, tbPedcompra_recebeitensvisualizar, wn_codlojaestoque, Nothing)
    End Sub
    
    Public Overloads Sub frmHistoricoRecebimentoDetalhe_estornar_marcadosAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_codloja As Integer, ByVal wn_codigocabec As Integer, ByVal wn_usuario As Integer, ByVal tbPedcompra_recebeitensvisualizar As System.Data.DataTable, ByVal wn_codlojaestoque As Integer, ByVal userState As Object)
        If (Me.frmHistoricoRecebimentoDetalhe_estornar_marcadosOperationCompleted Is Nothing) Then
            Me.frmHistoricoRecebimentoDetalhe_estornar_marcadosOperationCompleted = AddressOf Me.OnfrmHistoricoRecebimentoDetalhe_estornar_marcadosOperationCompleted
        End If
        ' The DataTable is passed by reference into the argument array. It is read when the
        ' request is built, so the caller should not modify it while the call is still pending.
        Me.InvokeAsync("frmHistoricoRecebimentoDetalhe_estornar_marcados", New Object() {wn_registro, wn_codigo, wc_codigopedido, wn_codloja, wn_codigocabec, wn_usuario, tbPedcompra_recebeitensvisualizar, wn_codlojaestoque}, Me.frmHistoricoRecebimentoDetalhe_estornar_marcadosOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmHistoricoRecebimentoDetalhe_estornar_marcadosOperationCompleted(ByVal arg As Object)
        ' Raises the typed event only when at least one handler is attached.
        If (Not (Me.frmHistoricoRecebimentoDetalhe_estornar_marcadosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmHistoricoRecebimentoDetalhe_estornar_marcadosCompleted(Me, New frmHistoricoRecebimentoDetalhe_estornar_marcadosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Ten-parameter operation. The wrapped style means each of the ten values is sent as its own
    ''' named element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidade", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidade(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_codloja As Integer, ByVal wn_codigorecebeitem As Integer, ByVal wn_codigoproduto As Integer, ByVal wn_dif As Integer, ByVal wn_usuario As Integer, ByVal wn_codlojaestoque As Integer, ByVal wn_codigomodelo As Integer) As System.Data.DataTable
        ' wn_dif is a signed Int32, so a negative difference is sent as is. The array order must
        ' match the ten parameters exactly, because several neighbouring Int32 codes would accept
        ' each other's values silently.
        Dim results() As Object = Me.Invoke("frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidade", New Object() {wn_registro, wn_codigo, wc_codigopedido, wn_codloja, wn_codigorecebeitem, wn_codigoproduto, wn_dif, wn_usuario, wn_codlojaestoque, wn_codigomodelo})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidadeAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_codloja As Integer, ByVal wn_codigorecebeitem As Integer, ByVal wn_codigoproduto As Integer, ByVal wn_dif As Integer, ByVal wn_usuario As Integer, ByVal wn_codlojaestoque As Integer, ByVal wn_codigomodelo As Integer)
        ' Convenience overload that passes Nothing as user state.
        Me.frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidadeAsync(wn_registro, wn_codigo, wc_codigopedido, wn_codloja, wn_codigorecebeitem, wn_codigoproduto, wn_dif, wn_usuario, wn_codlojaestoque, wn_codigomodelo, Nothing)
    End Sub
    
    Public Overloads Sub frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidadeAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_codloja As Integer, ByVal wn_codigorecebeitem As Integer, ByVal wn_codigoproduto As Integer, ByVal wn_dif As Integer, ByVal wn_usuario As Integer, ByVal wn_codlojaestoque As Integer, ByVal wn_codigomodelo As Integer, ByVal userState As Object)
        If (Me.frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidadeOperationCompleted Is Nothing) Then
            Me.frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidadeOperationCompleted = AddressOf Me.OnfrmAlteraQuantidadeRecebidaPedcompra_alterar_quantidadeOperationCompleted
        End If
        ' The same ten values, in the same order as in the blocking method, are handed to
        ' InvokeAsync.
        Me.InvokeAsync("frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidade", New Object() {wn_registro, wn_codigo, wc_codigopedido, wn_codloja, wn_codigorecebeitem, wn_codigoproduto, wn_dif, wn_usuario, wn_codlojaestoque, wn_codigomodelo}, Me.frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidadeOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmAlteraQuantidadeRecebidaPedcompra_alterar_quantidadeOperationCompleted(ByVal arg As Object)
        ' Completion without a subscribed handler is ignored.
        If (Not (Me.frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidadeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidadeCompleted(Me, New frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidadeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Operation whose four price arguments are Single rather than Decimal.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAlteraQuantidadePedcompraAjustes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAlteraQuantidadePedcompraAjustes(ByVal wn_registro As Integer, ByVal wn_cod_pedcompra As Integer, ByVal wn_cod_modelocor As Integer, ByVal wn_precocustobruto As Single, ByVal wn_precocusto As Single, ByVal wn_precovenda As Single, ByVal wn_parcelado As Single) As System.Data.DataTable
        ' Each price is a Single, which keeps about seven significant digits. For example,
        ' 1234567.89 is held as 1234567.875 before it is serialized. Callers that hold Decimal
        ' values lose precision in the implicit narrowing that Option Strict Off permits.
        Dim results() As Object = Me.Invoke("frmAlteraQuantidadePedcompraAjustes", New Object() {wn_registro, wn_cod_pedcompra, wn_cod_modelocor, wn_precocustobruto, wn_precocusto, wn_precovenda, wn_parcelado})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmAlteraQuantidadePedcompraAjustesAsync(ByVal wn_registro As Integer, ByVal wn_cod_pedcompra As Integer, ByVal wn_cod_modelocor As Integer, ByVal wn_precocustobruto As Single, ByVal wn_precocusto As Single, ByVal wn_precovenda As Single, ByVal wn_parcelado As Single)
        ' Forwards with no user state.
        Me.frmAlteraQuantidadePedcompraAjustesAsync(wn_registro, wn_cod_pedcompra, wn_cod_modelocor, wn_precocustobruto, wn_precocusto, wn_precovenda, wn_parcelado, Nothing)
    End Sub
    
    Public Overloads Sub frmAlteraQuantidadePedcompraAjustesAsync(ByVal wn_registro As Integer, ByVal wn_cod_pedcompra As Integer, ByVal wn_cod_modelocor As Integer, ByVal wn_precocustobruto As Single, ByVal wn_precocusto As Single, ByVal wn_precovenda As Single, ByVal wn_parcelado As Single, ByVal userState As Object)
        If (Me.frmAlteraQuantidadePedcompraAjustesOperationCompleted Is Nothing) Then
            Me.frmAlteraQuantidadePedcompraAjustesOperationCompleted = AddressOf Me.OnfrmAlteraQuantidadePedcompraAjustesOperationCompleted
        End If
        ' The four Single prices keep their declared order: gross cost, cost, sale and parcelado.
        ' Swapping two of them would not be detected.
        Me.InvokeAsync("frmAlteraQuantidadePedcompraAjustes", New Object() {wn_registro, wn_cod_pedcompra, wn_cod_modelocor, wn_precocustobruto, wn_precocusto, wn_precovenda, wn_parcelado}, Me.frmAlteraQuantidadePedcompraAjustesOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmAlteraQuantidadePedcompraAjustesOperationCompleted(ByVal arg As Object)
        ' Silently skips raising the event when no handler is subscribed.
        If (Not (Me.frmAlteraQuantidadePedcompraAjustesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmAlteraQuantidadePedcompraAjustesCompleted(Me, New frmAlteraQuantidadePedcompraAjustesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Operation that sends a month, a year and one DataTable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMetasComprasLojas_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMetasComprasLojas_Salvar(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbMetas As System.Data.DataTable) As System.Data.DataTable
        ' wn_mes and wn_ano are plain Int32 with no range check here. A value such as 13 for the
        ' month is passed to the service unchanged, and only the service can reject it. tbMetas
        ' must have a TableName to be serialized.
        Dim results() As Object = Me.Invoke("frmMetasComprasLojas_Salvar", New Object() {wn_registro, wn_mes, wn_ano, tbMetas})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmMetasComprasLojas_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbMetas As System.Data.DataTable)
        ' Convenience overload with Nothing as user state.
        Me.frmMetasComprasLojas_SalvarAsync(wn_registro, wn_mes, wn_ano, tbMetas, Nothing)
    End Sub
    
    Public Overloads Sub frmMetasComprasLojas_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbMetas As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmMetasComprasLojas_SalvarOperationCompleted Is Nothing) Then
            Me.frmMetasComprasLojas_SalvarOperationCompleted = AddressOf Me.OnfrmMetasComprasLojas_SalvarOperationCompleted
        End If
        ' Same four values as the blocking call. Passing a distinct userState lets a handler match
        ' each completion to the month and year it requested.
        Me.InvokeAsync("frmMetasComprasLojas_Salvar", New Object() {wn_registro, wn_mes, wn_ano, tbMetas}, Me.frmMetasComprasLojas_SalvarOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmMetasComprasLojas_SalvarOperationCompleted(ByVal arg As Object)
        ' The event is raised only while a handler is attached.
        If (Not (Me.frmMetasComprasLojas_SalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmMetasComprasLojas_SalvarCompleted(Me, New frmMetasComprasLojas_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Thirteen-parameter operation that mixes Int32 codes, Single prices, one String and two
    ''' DataTables.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmIncluirTamanhoPedidoMultiplo_salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmIncluirTamanhoPedidoMultiplo_salvar(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_usuario As Integer, ByVal wn_precocustobruto As Single, ByVal wn_precocusto As Single, ByVal wn_precovenda As Single, ByVal wn_qtde As Integer, ByVal wn_cod_modelo As Integer, ByVal wn_cod_modelocor As Integer, ByVal wn_cod_cor As Integer, ByVal tbloja_marcar As System.Data.DataTable, ByVal tbtamanho_marcar As System.Data.DataTable) As System.Data.DataTable
        ' Positions twelve and thirteen hold the two DataTables, and both need a TableName to
        ' serialize. wn_qtde is sent once, as a single Int32, alongside both tables in the same
        ' request.
        Dim results() As Object = Me.Invoke("frmIncluirTamanhoPedidoMultiplo_salvar", New Object() {wn_registro, wn_codigo, wc_codigopedido, wn_usuario, wn_precocustobruto, wn_precocusto, wn_precovenda, wn_qtde, wn_cod_modelo, wn_cod_modelocor, wn_cod_cor, tbloja_marcar, tbtamanho_marcar})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmIncluirTamanhoPedidoMultiplo_salvarAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_usuario As Integer, ByVal wn_precocustobruto As Single, ByVal wn_precocusto As Single, ByVal wn_precovenda As Single, ByVal wn_qtde As Integer, ByVal wn_cod_modelo As Integer, ByVal wn_cod_modelocor As Integer, ByVal wn_cod_cor As Integer, ByVal tbloja_marcar As System.Data.DataTable, ByVal tbtamanho_marcar As System.Data.DataTable)
        ' Forwards the thirteen values with no user state.
        Me.frmIncluirTamanhoPedidoMultiplo_salvarAsync(wn_registro, wn_codigo, wc_codigopedido, wn_usuario, wn_precocustobruto, wn_precocusto, wn_precovenda, wn_qtde, wn_cod_modelo, wn_cod_modelocor, wn_cod_cor, tbloja_marcar, tbtamanho_marcar, Nothing)
    End Sub
    
    Public Overloads Sub frmIncluirTamanhoPedidoMultiplo_salvarAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_usuario As Integer, ByVal wn_precocustobruto As Single, ByVal wn_precocusto As Single, ByVal wn_precovenda As Single, ByVal wn_qtde As Integer, ByVal wn_cod_modelo As Integer, ByVal wn_cod_modelocor As Integer, ByVal wn_cod_cor As Integer, ByVal tbloja_marcar As System.Data.DataTable, ByVal tbtamanho_marcar As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmIncluirTamanhoPedidoMultiplo_salvarOperationCompleted Is Nothing) Then
            Me.frmIncluirTamanhoPedidoMultiplo_salvarOperationCompleted = AddressOf Me.OnfrmIncluirTamanhoPedidoMultiplo_salvarOperationCompleted
        End If
        ' The argument array mirrors the blocking call. With this many same-typed neighbours, such
        ' as the three modelo and cor codes, a misordering would still serialize without error.
        Me.InvokeAsync("frmIncluirTamanhoPedidoMultiplo_salvar", New Object() {wn_registro, wn_codigo, wc_codigopedido, wn_usuario, wn_precocustobruto, wn_precocusto, wn_precovenda, wn_qtde, wn_cod_modelo, wn_cod_modelocor, wn_cod_cor, tbloja_marcar, tbtamanho_marcar}, Me.frmIncluirTamanhoPedidoMultiplo_salvarOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmIncluirTamanhoPedidoMultiplo_salvarOperationCompleted(ByVal arg As Object)
        ' No subscriber means the result of this asynchronous call is discarded.
        If (Not (Me.frmIncluirTamanhoPedidoMultiplo_salvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmIncluirTamanhoPedidoMultiplo_salvarCompleted(Me, New frmIncluirTamanhoPedidoMultiplo_salvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Operation that takes a table of changes plus identifying codes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAlteraQuantidadePedCompra_lista", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAlteraQuantidadePedCompra_lista(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_usuario As Integer, ByVal tbAlteracoes As System.Data.DataTable) As System.Data.DataTable
        ' The order code goes as a String here, as in the other quantity operations. tbAlteracoes
        ' is serialized with its schema, and all of its rows are included.
        Dim results() As Object = Me.Invoke("frmAlteraQuantidadePedCompra_lista", New Object() {wn_registro, wn_codigo, wc_codigopedido, wn_usuario, tbAlteracoes})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmAlteraQuantidadePedCompra_listaAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_usuario As Integer, ByVal tbAlteracoes As System.Data.DataTable)
        ' Starts the call without a user state.
        Me.frmAlteraQuantidadePedCompra_listaAsync(wn_registro, wn_codigo, wc_codigopedido, wn_usuario, tbAlteracoes, Nothing)
    End Sub
    
    Public Overloads Sub frmAlteraQuantidadePedCompra_listaAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_usuario As Integer, ByVal tbAlteracoes As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmAlteraQuantidadePedCompra_listaOperationCompleted Is Nothing) Then
            Me.frmAlteraQuantidadePedCompra_listaOperationCompleted = AddressOf Me.OnfrmAlteraQuantidadePedCompra_listaOperationCompleted
        End If
        ' Same five arguments in signature order.
        Me.InvokeAsync("frmAlteraQuantidadePedCompra_lista", New Object() {wn_registro, wn_codigo, wc_codigopedido, wn_usuario, tbAlteracoes}, Me.frmAlteraQuantidadePedCompra_listaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmAlteraQuantidadePedCompra_listaOperationCompleted(ByVal arg As Object)
        ' Skips the event when no handler is attached.
        If (Not (Me.frmAlteraQuantidadePedCompra_listaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmAlteraQuantidadePedCompra_listaCompleted(Me, New frmAlteraQuantidadePedCompra_listaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Operation that sends one free-text string and one DataTable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAvisoLoja_salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAvisoLoja_salvar(ByVal wn_registro As Integer, ByVal wn_codigopedido As Integer, ByVal wc_obsgeral As String, ByVal tbObsLojas As System.Data.DataTable) As System.Data.DataTable
        ' Unlike the methods that take wc_codigopedido as a String, this one takes the order code
        ' as an Integer, so it is serialized as a number. wc_obsgeral is sent as text inside the
        ' XML body, and the serializer escapes characters such as angle brackets.
        Dim results() As Object = Me.Invoke("frmAvisoLoja_salvar", New Object() {wn_registro, wn_codigopedido, wc_obsgeral, tbObsLojas})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmAvisoLoja_salvarAsync(ByVal wn_registro As Integer, ByVal wn_codigopedido As Integer, ByVal wc_obsgeral As String, ByVal tbObsLojas As System.Data.DataTable)
        ' Forwards with Nothing as user state.
        Me.frmAvisoLoja_salvarAsync(wn_registro, wn_codigopedido, wc_obsgeral, tbObsLojas, Nothing)
    End Sub
    
    Public Overloads Sub frmAvisoLoja_salvarAsync(ByVal wn_registro As Integer, ByVal wn_codigopedido As Integer, ByVal wc_obsgeral As String, ByVal tbObsLojas As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmAvisoLoja_salvarOperationCompleted Is Nothing) Then
            Me.frmAvisoLoja_salvarOperationCompleted = AddressOf Me.OnfrmAvisoLoja_salvarOperationCompleted
        End If
        ' Four arguments in the same order as the blocking method.
        Me.InvokeAsync("frmAvisoLoja_salvar", New Object() {wn_registro, wn_codigopedido, wc_obsgeral, tbObsLojas}, Me.frmAvisoLoja_salvarOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmAvisoLoja_salvarOperationCompleted(ByVal arg As Object)
        ' Completion is dropped when no handler is subscribed.
        If (Not (Me.frmAvisoLoja_salvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmAvisoLoja_salvarCompleted(Me, New frmAvisoLoja_salvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The only operation in this class that returns a DataSet rather than a DataTable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmComprasCarregPedidoCompleto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmComprasCarregPedidoCompleto(ByVal wn_registro As Integer, ByVal wn_codigopedido As Integer) As System.Data.DataSet
        ' Sends just two Int32 values, with no table argument.
        Dim results() As Object = Me.Invoke("frmComprasCarregPedidoCompleto", New Object() {wn_registro, wn_codigopedido})
        ' results(0) is cast to DataSet. Changing this to DataTable would throw
        ' InvalidCastException at run time, because the response is deserialized according to the
        ' DataSet return type declared above.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub frmComprasCarregPedidoCompletoAsync(ByVal wn_registro As Integer, ByVal wn_codigopedido As Integer)
        ' Convenience overload with no user state.
        Me.frmComprasCarregPedidoCompletoAsync(wn_registro, wn_codigopedido, Nothing)
    End Sub
    
    Public Overloads Sub frmComprasCarregPedidoCompletoAsync(ByVal wn_registro As Integer, ByVal wn_codigopedido As Integer, ByVal userState As Object)
        If (Me.frmComprasCarregPedidoCompletoOperationCompleted Is Nothing) Then
            Me.frmComprasCarregPedidoCompletoOperationCompleted = AddressOf Me.OnfrmComprasCarregPedidoCompletoOperationCompleted
        End If
        ' Only the two codes travel. The DataSet arrives later through the completed event's
        ' Results.
        Me.InvokeAsync("frmComprasCarregPedidoCompleto", New Object() {wn_registro, wn_codigopedido}, Me.frmComprasCarregPedidoCompletoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmComprasCarregPedidoCompletoOperationCompleted(ByVal arg As Object)
        ' Raises the typed event only when a handler is attached.
        If (Not (Me.frmComprasCarregPedidoCompletoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmComprasCarregPedidoCompletoCompleted(Me, New frmComprasCarregPedidoCompletoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as the month-and-year operation above: a month, a year and one DataTable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCotaComprador_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCotaComprador_Salvar(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbCotas As System.Data.DataTable) As System.Data.DataTable
        ' wn_mes and wn_ano are again unchecked Int32 values, and tbCotas must have a TableName to
        ' be serialized. The name string must equal this method's name, including the capital S.
        Dim results() As Object = Me.Invoke("frmCotaComprador_Salvar", New Object() {wn_registro, wn_mes, wn_ano, tbCotas})
        ' The result is cast to DataTable; an absent table in the response yields Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmCotaComprador_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbCotas As System.Data.DataTable)
        ' Forwards the four values with Nothing as user state to the overload that also accepts a
        ' state object.
        Me.frmCotaComprador_SalvarAsync(wn_registro, wn_mes, wn_ano, tbCotas, Nothing)
    End Sub
    
End Class
