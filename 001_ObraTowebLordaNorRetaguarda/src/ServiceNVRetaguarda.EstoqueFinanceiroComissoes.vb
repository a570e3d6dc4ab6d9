' Calls remote SOAP operations that return a DataTable or DataSet, and gives most of them both a
' blocking and an event-based asynchronous form. The blocking function passes the operation name
' and an argument array to the inherited Invoke and casts the first result. The asynchronous
' overloads store a completion callback in a per-operation field on first use and start
' InvokeAsync with it. The private handler then turns the base class's InvokeCompletedEventArgs
' into that operation's own completed event. Operations share no state except the connection
' settings inherited from SoapHttpClientProtocol, such as Url and Timeout, so they can be called
' in any order.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsDefeito_defeito_filtros", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsDefeito_defeito_filtros(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wl_periodo As Boolean, ByVal wd_dtemissao1 As Date, ByVal wd_dtemissao2 As Date, ByVal wn_codstatus As Integer, ByVal wl_analisecliente As Boolean) As System.Data.DataTable
        ' Invoke blocks until the response arrives and finds this method's SOAP metadata by the
        ' name string, so the string must match this function's name exactly. The array must list
        ' the arguments in the same order as the declared parameters, because the serializer pairs
        ' them by position. A SOAP fault from the server comes back as a thrown SoapException, not
        ' as an empty table.
        Dim results() As Object = Me.Invoke("dsDefeito_defeito_filtros", New Object() {wn_registro, wn_codloja, wl_periodo, wd_dtemissao1, wd_dtemissao2, wn_codstatus, wl_analisecliente})
        ' Element 0 of the results array holds the operation's return value; out or ByRef values
        ' would follow it. CType of Nothing yields Nothing, so an empty response gives a null
        ' table. A payload that does not deserialize as a DataTable throws InvalidCastException
        ' here.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsDefeito_defeito_filtrosAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wl_periodo As Boolean, ByVal wd_dtemissao1 As Date, ByVal wd_dtemissao2 As Date, ByVal wn_codstatus As Integer, ByVal wl_analisecliente As Boolean)
        ' Passes Nothing as the user state, so the completed event's UserState is Nothing and this
        ' call cannot be told apart from others started the same way.
        Me.dsDefeito_defeito_filtrosAsync(wn_registro, wn_codloja, wl_periodo, wd_dtemissao1, wd_dtemissao2, wn_codstatus, wl_analisecliente, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsDefeito_defeito_filtrosAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wl_periodo As Boolean, ByVal wd_dtemissao1 As Date, ByVal wd_dtemissao2 As Date, ByVal wn_codstatus As Integer, ByVal wl_analisecliente As Boolean, ByVal userState As Object)
        ' The callback delegate is built on the first asynchronous call and kept in the field, so
        ' later calls on this instance reuse one delegate instead of allocating a new one each
        ' time.
        If (Me.dsDefeito_defeito_filtrosOperationCompleted Is Nothing) Then
            Me.dsDefeito_defeito_filtrosOperationCompleted = AddressOf Me.OndsDefeito_defeito_filtrosOperationCompleted
        End If
        ' Returns at once. The base class runs the request in the background and posts the
        ' callback through the SynchronizationContext captured here, so in a UI application the
        ' event fires on the calling thread. Failures are reported through the event's Error
        ' property, not thrown from this line.
        Me.InvokeAsync("dsDefeito_defeito_filtros", New Object() {wn_registro, wn_codloja, wl_periodo, wd_dtemissao1, wd_dtemissao2, wn_codstatus, wl_analisecliente}, Me.dsDefeito_defeito_filtrosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the base class's completion object and passes it on as this operation's typed
    ''' event. Only the delegate stored in the field above routes here.
    ''' </summary>
    Private Sub OndsDefeito_defeito_filtrosOperationCompleted(ByVal arg As Object)
        ' dsDefeito_defeito_filtrosCompletedEvent is the hidden backing field Visual Basic creates
        ' for the event. Testing it skips building the event arguments when nobody has subscribed.
        If (Not (Me.dsDefeito_defeito_filtrosCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync always hands its callback an
            ' InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the raw Results array, the Error, the Cancelled flag and the caller's
            ' UserState into the typed arguments. A subscriber should check Error and Cancelled
            ' before reading the result.
            RaiseEvent dsDefeito_defeito_filtrosCompleted(Me, New dsDefeito_defeito_filtrosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsEstoque_estoque_transferencia", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsEstoque_estoque_transferencia(ByVal wn_registro As Integer, ByVal wn_cod_loja1 As Integer, ByVal wn_cod_loja2 As Integer, ByVal wn_cod_modelo As Integer) As System.Data.DataTable
        ' The two store arguments are both Integer. Swapping wn_cod_loja1 and wn_cod_loja2 here or
        ' at a call site would compile cleanly and silently query the reverse direction.
        Dim results() As Object = Me.Invoke("dsEstoque_estoque_transferencia", New Object() {wn_registro, wn_cod_loja1, wn_cod_loja2, wn_cod_modelo})
        ' Returns Nothing if the service sends no table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsEstoque_estoque_transferenciaAsync(ByVal wn_registro As Integer, ByVal wn_cod_loja1 As Integer, ByVal wn_cod_loja2 As Integer, ByVal wn_cod_modelo As Integer)
        ' Forwards to the overload below with no user state, so a caller that needs to cancel this
        ' call or match its result must use that overload.
        Me.dsEstoque_estoque_transferenciaAsync(wn_registro, wn_cod_loja1, wn_cod_loja2, wn_cod_modelo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsEstoque_estoque_transferenciaAsync(ByVal wn_registro As Integer, ByVal wn_cod_loja1 As Integer, ByVal wn_cod_loja2 As Integer, ByVal wn_cod_modelo As Integer, ByVal userState As Object)
        ' Each operation has its own callback field. Copying this block for a new operation
        ' requires changing both the field name and the AddressOf target, or the wrong event will
        ' fire.
        If (Me.dsEstoque_estoque_transferenciaOperationCompleted Is Nothing) Then
            Me.dsEstoque_estoque_transferenciaOperationCompleted = AddressOf Me.OndsEstoque_estoque_transferenciaOperationCompleted
        End If
        ' The argument array here must match the blocking version's order. The same operation name
        ' selects the same server operation.
        Me.InvokeAsync("dsEstoque_estoque_transferencia", New Object() {wn_registro, wn_cod_loja1, wn_cod_loja2, wn_cod_modelo}, Me.dsEstoque_estoque_transferenciaOperationCompleted, userState)
    End Sub
    
    Private Sub OndsEstoque_estoque_transferenciaOperationCompleted(ByVal arg As Object)
        ' Unsubscribing before the request completes makes the handler skip raising the event, and
        ' the result is dropped.
        If (Not (Me.dsEstoque_estoque_transferenciaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event arguments keep the base class's Results array unchanged. Element 0
            ' is the table for this operation.
            RaiseEvent dsEstoque_estoque_transferenciaCompleted(Me, New dsEstoque_estoque_transferenciaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsEstoque_exportar_estoque", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsEstoque_exportar_estoque(ByVal wn_registro As Integer, ByVal wn_tipocodigo As Integer, ByVal wn_seguranca As Integer, ByVal wc_whereloja As String) As System.Data.DataTable
        ' wc_whereloja is sent as XML text. The serializer escapes markup characters, so any
        ' string content is transmitted literally.
        Dim results() As Object = Me.Invoke("dsEstoque_exportar_estoque", New Object() {wn_registro, wn_tipocodigo, wn_seguranca, wc_whereloja})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsEstoque_exportar_estoqueAsync(ByVal wn_registro As Integer, ByVal wn_tipocodigo As Integer, ByVal wn_seguranca As Integer, ByVal wc_whereloja As String)
        ' Starts the export with no user state. Completion is still reported through
        ' dsEstoque_exportar_estoqueCompleted.
        Me.dsEstoque_exportar_estoqueAsync(wn_registro, wn_tipocodigo, wn_seguranca, wc_whereloja, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsEstoque_exportar_estoqueAsync(ByVal wn_registro As Integer, ByVal wn_tipocodigo As Integer, ByVal wn_seguranca As Integer, ByVal wc_whereloja As String, ByVal userState As Object)
        If (Me.dsEstoque_exportar_estoqueOperationCompleted Is Nothing) Then
            Me.dsEstoque_exportar_estoqueOperationCompleted = AddressOf Me.OndsEstoque_exportar_estoqueOperationCompleted
        End If
        ' Until completion, the argument array and the user state stay referenced by the pending
        ' operation.
        Me.InvokeAsync("dsEstoque_exportar_estoque", New Object() {wn_registro, wn_tipocodigo, wn_seguranca, wc_whereloja}, Me.dsEstoque_exportar_estoqueOperationCompleted, userState)
    End Sub
    
    Private Sub OndsEstoque_exportar_estoqueOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsEstoque_exportar_estoqueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsEstoque_exportar_estoqueCompleted(Me, New dsEstoque_exportar_estoqueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsEstoque_exportar_estoque2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsEstoque_exportar_estoque2(ByVal wn_registro As Integer, ByVal wn_tipocodigo As Integer, ByVal wn_seguranca As Integer, ByVal wc_whereloja As String) As System.Data.DataTable
        ' Same signature as dsEstoque_exportar_estoque. Only the operation name string and the
        ' SOAPAction in the attribute choose which server operation runs, so a copy that keeps the
        ' old string would call the wrong one without any error.
        Dim results() As Object = Me.Invoke("dsEstoque_exportar_estoque2", New Object() {wn_registro, wn_tipocodigo, wn_seguranca, wc_whereloja})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsEstoque_exportar_estoque2Async(ByVal wn_registro As Integer, ByVal wn_tipocodigo As Integer, ByVal wn_seguranca As Integer, ByVal wc_whereloja As String)
        Me.dsEstoque_exportar_estoque2Async(wn_registro, wn_tipocodigo, wn_seguranca, wc_whereloja, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsEstoque_exportar_estoque2Async(ByVal wn_registro As Integer, ByVal wn_tipocodigo As Integer, ByVal wn_seguranca As Integer, ByVal wc_whereloja As String, ByVal userState As Object)
        ' Kept separate from the field used by dsEstoque_exportar_estoque, so the two exports can
        ' run at the same time and each raises its own event.
        If (Me.dsEstoque_exportar_estoque2OperationCompleted Is Nothing) Then
            Me.dsEstoque_exportar_estoque2OperationCompleted = AddressOf Me.OndsEstoque_exportar_estoque2OperationCompleted
        End If
        Me.InvokeAsync("dsEstoque_exportar_estoque2", New Object() {wn_registro, wn_tipocodigo, wn_seguranca, wc_whereloja}, Me.dsEstoque_exportar_estoque2OperationCompleted, userState)
    End Sub
    
    Private Sub OndsEstoque_exportar_estoque2OperationCompleted(ByVal arg As Object)
        If (Not (Me.dsEstoque_exportar_estoque2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the context captured when the call started, not on the network thread.
            RaiseEvent dsEstoque_exportar_estoque2Completed(Me, New dsEstoque_exportar_estoque2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsEstoque_exportar_estoque3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsEstoque_exportar_estoque3(ByVal wn_registro As Integer, ByVal wn_seguranca As Integer, ByVal wc_whereloja As String) As System.Data.DataTable
        ' This operation takes three arguments; wn_tipocodigo from the two earlier exports is
        ' absent. The array must not be padded to match them, because extra elements would not
        ' line up with the declared parameters.
        Dim results() As Object = Me.Invoke("dsEstoque_exportar_estoque3", New Object() {wn_registro, wn_seguranca, wc_whereloja})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsEstoque_exportar_estoque3Async(ByVal wn_registro As Integer, ByVal wn_seguranca As Integer, ByVal wc_whereloja As String)
        Me.dsEstoque_exportar_estoque3Async(wn_registro, wn_seguranca, wc_whereloja, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsEstoque_exportar_estoque3Async(ByVal wn_registro As Integer, ByVal wn_seguranca As Integer, ByVal wc_whereloja As String, ByVal userState As Object)
        If (Me.dsEstoque_exportar_estoque3OperationCompleted Is Nothing) Then
            Me.dsEstoque_exportar_estoque3OperationCompleted = AddressOf Me.OndsEstoque_exportar_estoque3OperationCompleted
        End If
        ' The array has three elements, in the same order as the declared parameters.
        Me.InvokeAsync("dsEstoque_exportar_estoque3", New Object() {wn_registro, wn_seguranca, wc_whereloja}, Me.dsEstoque_exportar_estoque3OperationCompleted, userState)
    End Sub
    
    Private Sub OndsEstoque_exportar_estoque3OperationCompleted(ByVal arg As Object)
        If (Not (Me.dsEstoque_exportar_estoque3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsEstoque_exportar_estoque3Completed(Me, New dsEstoque_exportar_estoque3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsEstoque_consulta_recebimentos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsEstoque_consulta_recebimentos(ByVal wn_registro As Integer, ByVal tb As System.Data.DataTable) As System.Data.DataTable
        ' The DataTable tb is serialized into the request body. A DataTable with no TableName
        ' cannot be serialized, so that case fails here before anything is sent.
        Dim results() As Object = Me.Invoke("dsEstoque_consulta_recebimentos", New Object() {wn_registro, tb})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsEstoque_consulta_recebimentosAsync(ByVal wn_registro As Integer, ByVal tb As System.Data.DataTable)
        ' tb is passed by reference to the next overload. No copy is made at this point.
        Me.dsEstoque_consulta_recebimentosAsync(wn_registro, tb, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsEstoque_consulta_recebimentosAsync(ByVal wn_registro As Integer, ByVal tb As System.Data.DataTable, ByVal userState As Object)
        If (Me.dsEstoque_consulta_recebimentosOperationCompleted Is Nothing) Then
            Me.dsEstoque_consulta_recebimentosOperationCompleted = AddressOf Me.OndsEstoque_consulta_recebimentosOperationCompleted
        End If
        ' The request carries the table's rows as they are when the request is written out.
        Me.InvokeAsync("dsEstoque_consulta_recebimentos", New Object() {wn_registro, tb}, Me.dsEstoque_consulta_recebimentosOperationCompleted, userState)
    End Sub
    
    Private Sub OndsEstoque_consulta_recebimentosOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsEstoque_consulta_recebimentosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The result table comes back as a new deserialized object, separate from the tb that
            ' was sent.
            RaiseEvent dsEstoque_consulta_recebimentosCompleted(Me, New dsEstoque_consulta_recebimentosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsEstoque_consulta_recebimentos_pelo_modelo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsEstoque_consulta_recebimentos_pelo_modelo(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer) As System.Data.DataTable
        ' wn_codigomodelo is the only filter besides wn_registro, which every operation in this
        ' class sends first.
        Dim results() As Object = Me.Invoke("dsEstoque_consulta_recebimentos_pelo_modelo", New Object() {wn_registro, wn_codigomodelo})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsEstoque_consulta_recebimentos_pelo_modeloAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer)
        Me.dsEstoque_consulta_recebimentos_pelo_modeloAsync(wn_registro, wn_codigomodelo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsEstoque_consulta_recebimentos_pelo_modeloAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal userState As Object)
        If (Me.dsEstoque_consulta_recebimentos_pelo_modeloOperationCompleted Is Nothing) Then
            Me.dsEstoque_consulta_recebimentos_pelo_modeloOperationCompleted = AddressOf Me.OndsEstoque_consulta_recebimentos_pelo_modeloOperationCompleted
        End If
        ' Same two-element order as the blocking function.
        Me.InvokeAsync("dsEstoque_consulta_recebimentos_pelo_modelo", New Object() {wn_registro, wn_codigomodelo}, Me.dsEstoque_consulta_recebimentos_pelo_modeloOperationCompleted, userState)
    End Sub
    
    Private Sub OndsEstoque_consulta_recebimentos_pelo_modeloOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsEstoque_consulta_recebimentos_pelo_modeloCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsEstoque_consulta_recebimentos_pelo_modeloCompleted(Me, New dsEstoque_consulta_recebimentos_pelo_modeloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsFinanceiro_previsao_pedidos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsFinanceiro_previsao_pedidos(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wl_dataentrega As Boolean, ByVal wd_entregainicio As Date, ByVal wd_entregafinal As Date, ByVal wn_comprador As Integer) As System.Data.DataSet
        ' Returns a DataSet, so a caller can receive several tables in one response. All three
        ' pairs of dates are always transmitted because Date is a value type. A Date left at
        ' Nothing is sent as the minimum DateTime, whatever wl_dataentrega says.
        Dim results() As Object = Me.Invoke("dsFinanceiro_previsao_pedidos", New Object() {wn_registro, wd_inicio, wd_final, wl_dataentrega, wd_entregainicio, wd_entregafinal, wn_comprador})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsFinanceiro_previsao_pedidosAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wl_dataentrega As Boolean, ByVal wd_entregainicio As Date, ByVal wd_entregafinal As Date, ByVal wn_comprador As Integer)
        ' The user state is Nothing, so cancelling through the base class's CancelAsync targets
        ' only calls started with no state.
        Me.dsFinanceiro_previsao_pedidosAsync(wn_registro, wd_inicio, wd_final, wl_dataentrega, wd_entregainicio, wd_entregafinal, wn_comprador, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsFinanceiro_previsao_pedidosAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wl_dataentrega As Boolean, ByVal wd_entregainicio As Date, ByVal wd_entregafinal As Date, ByVal wn_comprador As Integer, ByVal userState As Object)
        If (Me.dsFinanceiro_previsao_pedidosOperationCompleted Is Nothing) Then
            Me.dsFinanceiro_previsao_pedidosOperationCompleted = AddressOf Me.OndsFinanceiro_previsao_pedidosOperationCompleted
        End If
        ' Seven arguments, dates included, in declaration order.
        Me.InvokeAsync("dsFinanceiro_previsao_pedidos", New Object() {wn_registro, wd_inicio, wd_final, wl_dataentrega, wd_entregainicio, wd_entregafinal, wn_comprador}, Me.dsFinanceiro_previsao_pedidosOperationCompleted, userState)
    End Sub
    
    Private Sub OndsFinanceiro_previsao_pedidosOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsFinanceiro_previsao_pedidosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Its event arguments wrap a DataSet result, unlike the DataTable operations above.
            RaiseEvent dsFinanceiro_previsao_pedidosCompleted(Me, New dsFinanceiro_previsao_pedidosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsFinanceiro_carregar_sped", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsFinanceiro_carregar_sped(ByVal wn_registro As Integer) As System.Data.DataSet
        ' The operation takes a single Integer and returns a DataSet. The array still has to be an
        ' Object array, even with one element.
        Dim results() As Object = Me.Invoke("dsFinanceiro_carregar_sped", New Object() {wn_registro})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsFinanceiro_carregar_spedAsync(ByVal wn_registro As Integer)
        Me.dsFinanceiro_carregar_spedAsync(wn_registro, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsFinanceiro_carregar_spedAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        If (Me.dsFinanceiro_carregar_spedOperationCompleted Is Nothing) Then
            Me.dsFinanceiro_carregar_spedOperationCompleted = AddressOf Me.OndsFinanceiro_carregar_spedOperationCompleted
        End If
        ' A single-element argument array, matching the blocking call.
        Me.InvokeAsync("dsFinanceiro_carregar_sped", New Object() {wn_registro}, Me.dsFinanceiro_carregar_spedOperationCompleted, userState)
    End Sub
    
    Private Sub OndsFinanceiro_carregar_spedOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsFinanceiro_carregar_spedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsFinanceiro_carregar_spedCompleted(Me, New dsFinanceiro_carregar_spedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsComissoesPremios", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsComissoesPremios(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wl_meta As Integer, ByVal wn_ativovendedor As Integer, ByVal wl_exibircasa As Boolean) As System.Data.DataSet
        ' wl_meta is declared Integer, not Boolean, so it travels as an integer element. Passing
        ' True from Visual Basic converts to -1 because Option Strict is off.
        Dim results() As Object = Me.Invoke("dsComissoesPremios", New Object() {wn_registro, wd_inicio, wd_final, wn_codloja, wl_meta, wn_ativovendedor, wl_exibircasa})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsComissoesPremiosAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wl_meta As Integer, ByVal wn_ativovendedor As Integer, ByVal wl_exibircasa As Boolean)
        ' Forwards all seven arguments unchanged and adds a Nothing user state.
        Me.dsComissoesPremiosAsync(wn_registro, wd_inicio, wd_final, wn_codloja, wl_meta, wn_ativovendedor, wl_exibircasa, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsComissoesPremiosAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wl_meta As Integer, ByVal wn_ativovendedor As Integer, ByVal wl_exibircasa As Boolean, ByVal userState As Object)
        If (Me.dsComissoesPremiosOperationCompleted Is Nothing) Then
            Me.dsComissoesPremiosOperationCompleted = AddressOf Me.OndsComissoesPremiosOperationCompleted
        End If
        ' With Option Strict off, a mistyped argument at a call site is converted implicitly
        ' before it reaches this array.
        Me.InvokeAsync("dsComissoesPremios", New Object() {wn_registro, wd_inicio, wd_final, wn_codloja, wl_meta, wn_ativovendedor, wl_exibircasa}, Me.dsComissoesPremiosOperationCompleted, userState)
    End Sub
    
    Private Sub OndsComissoesPremiosOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsComissoesPremiosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised with the Results array intact. Element 0 holds the DataSet.
            RaiseEvent dsComissoesPremiosCompleted(Me, New dsComissoesPremiosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsVendaVistaPrazo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsVendaVistaPrazo(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wl_outrasoperacoes As Boolean) As System.Data.DataTable
        ' wl_outrasoperacoes is a Boolean and is serialized as a true or false element.
        Dim results() As Object = Me.Invoke("dsVendaVistaPrazo", New Object() {wn_registro, wd_inicio, wd_final, wl_outrasoperacoes})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsVendaVistaPrazoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wl_outrasoperacoes As Boolean)
        Me.dsVendaVistaPrazoAsync(wn_registro, wd_inicio, wd_final, wl_outrasoperacoes, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsVendaVistaPrazoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wl_outrasoperacoes As Boolean, ByVal userState As Object)
        If (Me.dsVendaVistaPrazoOperationCompleted Is Nothing) Then
            Me.dsVendaVistaPrazoOperationCompleted = AddressOf Me.OndsVendaVistaPrazoOperationCompleted
        End If
        ' Four arguments, the date range between wn_registro and the Boolean, matching the
        ' blocking version.
        Me.InvokeAsync("dsVendaVistaPrazo", New Object() {wn_registro, wd_inicio, wd_final, wl_outrasoperacoes}, Me.dsVendaVistaPrazoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsVendaVistaPrazoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsVendaVistaPrazoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsVendaVistaPrazoCompleted(Me, New dsVendaVistaPrazoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsVendaVistaPrazo_LojaEstacao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsVendaVistaPrazo_LojaEstacao(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wl_outrasoperacoes As Boolean) As System.Data.DataTable
        ' Differs from dsVendaVistaPrazo only by the extra wn_codloja, inserted before the
        ' Boolean. That insertion shifts the positions of the later arguments.
        Dim results() As Object = Me.Invoke("dsVendaVistaPrazo_LojaEstacao", New Object() {wn_registro, wd_inicio, wd_final, wn_codloja, wl_outrasoperacoes})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsVendaVistaPrazo_LojaEstacaoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wl_outrasoperacoes As Boolean)
        Me.dsVendaVistaPrazo_LojaEstacaoAsync(wn_registro, wd_inicio, wd_final, wn_codloja, wl_outrasoperacoes, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsVendaVistaPrazo_LojaEstacaoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wl_outrasoperacoes As Boolean, ByVal userState As Object)
        If (Me.dsVendaVistaPrazo_LojaEstacaoOperationCompleted Is Nothing) Then
            Me.dsVendaVistaPrazo_LojaEstacaoOperationCompleted = AddressOf Me.OndsVendaVistaPrazo_LojaEstacaoOperationCompleted
        End If
        ' wn_codloja sits fourth in this array, matching its place in the parameter list.
        Me.InvokeAsync("dsVendaVistaPrazo_LojaEstacao", New Object() {wn_registro, wd_inicio, wd_final, wn_codloja, wl_outrasoperacoes}, Me.dsVendaVistaPrazo_LojaEstacaoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsVendaVistaPrazo_LojaEstacaoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsVendaVistaPrazo_LojaEstacaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsVendaVistaPrazo_LojaEstacaoCompleted(Me, New dsVendaVistaPrazo_LojaEstacaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsComissoesPremiosLoja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsComissoesPremiosLoja(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wl_meta As Integer, ByVal wn_ativovendedor As Integer, ByVal wl_exibircasa As Boolean) As System.Data.DataSet
        ' Takes the same arguments as dsComissoesPremios minus wn_codloja, with the remaining ones
        ' in the same relative order, and returns a DataSet.
        Dim results() As Object = Me.Invoke("dsComissoesPremiosLoja", New Object() {wn_registro, wd_inicio, wd_final, wl_meta, wn_ativovendedor, wl_exibircasa})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsComissoesPremiosLojaAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wl_meta As Integer, ByVal wn_ativovendedor As Integer, ByVal wl_exibircasa As Boolean)
        ' Forwards with a Nothing user state to the overload that also takes a userState.
        Me.dsComissoesPremiosLojaAsync(wn_registro, wd_inicio, wd_final, wl_meta, wn_ativovendedor, wl_exibircasa, Nothing)
    End Sub
    
End Class
