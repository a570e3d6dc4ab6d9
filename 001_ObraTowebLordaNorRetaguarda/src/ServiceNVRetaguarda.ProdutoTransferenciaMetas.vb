' Calls a fixed set of remote SOAP operations on a web service and returns what each one answers,
' usually a DataTable and, for carregar_tabelas_Servidor, a DataSet. Each operation follows the
' same pattern. A synchronous function calls Invoke and casts element 0 of the reply. A short
' async overload forwards with a Nothing user state. A full async overload creates a completion
' callback on first use and passes it to InvokeAsync. When the call finishes, that callback copies
' the library's InvokeCompletedEventArgs into an args object for that operation and raises the
' matching Completed event. The only state the calls share is one callback delegate field per
' operation, which is created once and reused.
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
    ''' Runs after InvokeAsync finishes a call that was started with this callback. The arg it
    ''' receives is the library's InvokeCompletedEventArgs, so the CType matches what InvokeAsync
    ''' delivers. The new args object receives Results, Error, Cancelled and UserState exactly as
    ''' they came in.
    ''' </summary>
    Private Sub OndsProduto_modelo_fornecedorOperationCompleted(ByVal arg As Object)
        ' dsProduto_modelo_fornecedorCompletedEvent is the hidden backing field that VB creates
        ' for the event. Testing it for Nothing skips building the args when no handler is
        ' attached. In that case the completed call is dropped, along with any Error it carried.
        If (Not (Me.dsProduto_modelo_fornecedorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the values the server returned, with the return value first. On the
            ' async path a server fault arrives in Error rather than as a thrown exception, so
            ' handlers should check Error and Cancelled before reading a result.
            RaiseEvent dsProduto_modelo_fornecedorCompleted(Me, New dsProduto_modelo_fornecedorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsProduto_modelo_partedescricao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsProduto_modelo_partedescricao(ByVal wn_registro As Integer, ByVal wc_descricao As String, ByVal wl_ativo1 As Boolean, ByVal wl_ativo2 As Boolean) As System.Data.DataTable
        ' Invoke finds this method by the name string, reads the SoapDocumentMethodAttribute above
        ' it, and matches the array items to its parameters by position. The string must therefore
        ' equal the method name, and the array order must follow the parameter list. The call
        ' blocks until the response arrives and throws on a SOAP fault or a transport error.
        Dim results() As Object = Me.Invoke("dsProduto_modelo_partedescricao", New Object() {wn_registro, wc_descricao, wl_ativo1, wl_ativo2})
        ' Element 0 of the results is the operation's return value. CType of a Nothing element
        ' yields Nothing rather than raising an error, so the caller gets Nothing when the
        ' response carries no table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsProduto_modelo_partedescricaoAsync(ByVal wn_registro As Integer, ByVal wc_descricao As String, ByVal wl_ativo1 As Boolean, ByVal wl_ativo2 As Boolean)
        ' Forwards with a Nothing user state. Completions of two overlapping calls made through
        ' this overload therefore cannot be told apart by UserState.
        Me.dsProduto_modelo_partedescricaoAsync(wn_registro, wc_descricao, wl_ativo1, wl_ativo2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsProduto_modelo_partedescricaoAsync(ByVal wn_registro As Integer, ByVal wc_descricao As String, ByVal wl_ativo1 As Boolean, ByVal wl_ativo2 As Boolean, ByVal userState As Object)
        ' The callback delegate is created on the first async call and kept in the field. Every
        ' later call reuses the same delegate instead of building a new one.
        If (Me.dsProduto_modelo_partedescricaoOperationCompleted Is Nothing) Then
            Me.dsProduto_modelo_partedescricaoOperationCompleted = AddressOf Me.OndsProduto_modelo_partedescricaoOperationCompleted
        End If
        ' InvokeAsync returns at once and the request runs in the background. The stored callback
        ' receives the outcome with userState handed back unchanged, and the same userState can be
        ' passed to CancelAsync to cancel this call.
        Me.InvokeAsync("dsProduto_modelo_partedescricao", New Object() {wn_registro, wc_descricao, wl_ativo1, wl_ativo2}, Me.dsProduto_modelo_partedescricaoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the library's completion args into this operation's own args type, so subscribers
    ''' to dsProduto_modelo_partedescricaoCompleted get an object built for this one call.
    ''' </summary>
    Private Sub OndsProduto_modelo_partedescricaoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsProduto_modelo_partedescricaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' In the event-based async pattern, the library posts completion through the
            ' synchronization context that was current when InvokeAsync was called. A caller on a
            ' UI thread therefore gets this event on that same thread.
            RaiseEvent dsProduto_modelo_partedescricaoCompleted(Me, New dsProduto_modelo_partedescricaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsProduto_categoria", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsProduto_categoria(ByVal wn_registro As Integer) As System.Data.DataTable
        ' Sends only wn_registro. Every operation in this class sends that value as its first
        ' argument.
        Dim results() As Object = Me.Invoke("dsProduto_categoria", New Object() {wn_registro})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsProduto_categoriaAsync(ByVal wn_registro As Integer)
        ' Keeps the single-argument signature of dsProduto_categoria and adds Nothing as the user
        ' state.
        Me.dsProduto_categoriaAsync(wn_registro, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsProduto_categoriaAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        ' The first-use setup takes no lock. If two threads race here, each stores a delegate to
        ' the same handler method, so the kept value routes completions the same way either way.
        If (Me.dsProduto_categoriaOperationCompleted Is Nothing) Then
            Me.dsProduto_categoriaOperationCompleted = AddressOf Me.OndsProduto_categoriaOperationCompleted
        End If
        ' The object array is built fresh on each call and must mirror the parameter list of
        ' dsProduto_categoria, because Invoke uses the same positional matching.
        Me.InvokeAsync("dsProduto_categoria", New Object() {wn_registro}, Me.dsProduto_categoriaOperationCompleted, userState)
    End Sub
    
    Private Sub OndsProduto_categoriaOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsProduto_categoriaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState here is the object passed to dsProduto_categoriaAsync, or Nothing when the
            ' short overload was used.
            RaiseEvent dsProduto_categoriaCompleted(Me, New dsProduto_categoriaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsProduto_gradeaux", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsProduto_gradeaux(ByVal wn_registro As Integer, ByVal wn_cod_grade As Integer) As System.Data.DataTable
        ' Two integers go out in the order wn_registro, wn_cod_grade. The array is typed Object,
        ' so swapping them would still compile but would send each value under the other
        ' parameter's element name.
        Dim results() As Object = Me.Invoke("dsProduto_gradeaux", New Object() {wn_registro, wn_cod_grade})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsProduto_gradeauxAsync(ByVal wn_registro As Integer, ByVal wn_cod_grade As Integer)
        Me.dsProduto_gradeauxAsync(wn_registro, wn_cod_grade, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsProduto_gradeauxAsync(ByVal wn_registro As Integer, ByVal wn_cod_grade As Integer, ByVal userState As Object)
        ' Same lazy delegate setup as every other async pair in this class, but with a separate
        ' field per operation, so one operation's callback never receives another's completion.
        If (Me.dsProduto_gradeauxOperationCompleted Is Nothing) Then
            Me.dsProduto_gradeauxOperationCompleted = AddressOf Me.OndsProduto_gradeauxOperationCompleted
        End If
        Me.InvokeAsync("dsProduto_gradeaux", New Object() {wn_registro, wn_cod_grade}, Me.dsProduto_gradeauxOperationCompleted, userState)
    End Sub
    
    Private Sub OndsProduto_gradeauxOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsProduto_gradeauxCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true when the call was stopped through CancelAsync with its userState.
            ' In that case a handler should not read a result from the args.
            RaiseEvent dsProduto_gradeauxCompleted(Me, New dsProduto_gradeauxCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsProduto_modelo_cor_aux_codmodelo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsProduto_modelo_cor_aux_codmodelo(ByVal wn_registro As Integer, ByVal wn_cod_modelo As Integer) As System.Data.DataTable
        ' Same two-integer shape as dsProduto_gradeaux, but the second value is wn_cod_modelo. The
        ' server receives it under the parameter name taken from this method's signature.
        Dim results() As Object = Me.Invoke("dsProduto_modelo_cor_aux_codmodelo", New Object() {wn_registro, wn_cod_modelo})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsProduto_modelo_cor_aux_codmodeloAsync(ByVal wn_registro As Integer, ByVal wn_cod_modelo As Integer)
        Me.dsProduto_modelo_cor_aux_codmodeloAsync(wn_registro, wn_cod_modelo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsProduto_modelo_cor_aux_codmodeloAsync(ByVal wn_registro As Integer, ByVal wn_cod_modelo As Integer, ByVal userState As Object)
        If (Me.dsProduto_modelo_cor_aux_codmodeloOperationCompleted Is Nothing) Then
            Me.dsProduto_modelo_cor_aux_codmodeloOperationCompleted = AddressOf Me.OndsProduto_modelo_cor_aux_codmodeloOperationCompleted
        End If
        ' The two values and the user state pass straight to InvokeAsync. Nothing is validated on
        ' the client side before sending.
        Me.InvokeAsync("dsProduto_modelo_cor_aux_codmodelo", New Object() {wn_registro, wn_cod_modelo}, Me.dsProduto_modelo_cor_aux_codmodeloOperationCompleted, userState)
    End Sub
    
    Private Sub OndsProduto_modelo_cor_aux_codmodeloOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsProduto_modelo_cor_aux_codmodeloCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The new args object carries the whole Results array. Reading the DataTable from it
            ' is left to dsProduto_modelo_cor_aux_codmodeloCompletedEventArgs.
            RaiseEvent dsProduto_modelo_cor_aux_codmodeloCompleted(Me, New dsProduto_modelo_cor_aux_codmodeloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsProduto_atribuir_codbarras", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsProduto_atribuir_codbarras(ByVal wn_registro As Integer, ByVal wn_cod_modelo As Integer) As System.Data.DataTable
        ' Sends the same two integers as dsProduto_produto_codmodelo and also reads its answer as
        ' a DataTable from element 0 of the response.
        Dim results() As Object = Me.Invoke("dsProduto_atribuir_codbarras", New Object() {wn_registro, wn_cod_modelo})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsProduto_atribuir_codbarrasAsync(ByVal wn_registro As Integer, ByVal wn_cod_modelo As Integer)
        Me.dsProduto_atribuir_codbarrasAsync(wn_registro, wn_cod_modelo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsProduto_atribuir_codbarrasAsync(ByVal wn_registro As Integer, ByVal wn_cod_modelo As Integer, ByVal userState As Object)
        If (Me.dsProduto_atribuir_codbarrasOperationCompleted Is Nothing) Then
            Me.dsProduto_atribuir_codbarrasOperationCompleted = AddressOf Me.OndsProduto_atribuir_codbarrasOperationCompleted
        End If
        ' The operation name string must match the synchronous method
        ' dsProduto_atribuir_codbarras. InvokeAsync looks up that method's SOAP attribute and
        ' parameters by this name.
        Me.InvokeAsync("dsProduto_atribuir_codbarras", New Object() {wn_registro, wn_cod_modelo}, Me.dsProduto_atribuir_codbarrasOperationCompleted, userState)
    End Sub
    
    Private Sub OndsProduto_atribuir_codbarrasOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsProduto_atribuir_codbarrasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised once per completed call that was started with this callback, provided a
            ' handler is attached at that moment.
            RaiseEvent dsProduto_atribuir_codbarrasCompleted(Me, New dsProduto_atribuir_codbarrasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsProduto_modelo_cor_codpedcompra", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsProduto_modelo_cor_codpedcompra(ByVal wn_registro As Integer, ByVal wn_cod_pedcompra As Integer) As System.Data.DataTable
        ' wn_cod_pedcompra is the second positional value. Like every synchronous wrapper in this
        ' class, this call blocks the calling thread for the whole round trip.
        Dim results() As Object = Me.Invoke("dsProduto_modelo_cor_codpedcompra", New Object() {wn_registro, wn_cod_pedcompra})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsProduto_modelo_cor_codpedcompraAsync(ByVal wn_registro As Integer, ByVal wn_cod_pedcompra As Integer)
        Me.dsProduto_modelo_cor_codpedcompraAsync(wn_registro, wn_cod_pedcompra, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsProduto_modelo_cor_codpedcompraAsync(ByVal wn_registro As Integer, ByVal wn_cod_pedcompra As Integer, ByVal userState As Object)
        If (Me.dsProduto_modelo_cor_codpedcompraOperationCompleted Is Nothing) Then
            Me.dsProduto_modelo_cor_codpedcompraOperationCompleted = AddressOf Me.OndsProduto_modelo_cor_codpedcompraOperationCompleted
        End If
        ' The array holds wn_registro and wn_cod_pedcompra in the same order as the synchronous
        ' call, so both paths send an identical request body.
        Me.InvokeAsync("dsProduto_modelo_cor_codpedcompra", New Object() {wn_registro, wn_cod_pedcompra}, Me.dsProduto_modelo_cor_codpedcompraOperationCompleted, userState)
    End Sub
    
    Private Sub OndsProduto_modelo_cor_codpedcompraOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsProduto_modelo_cor_codpedcompraCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsProduto_modelo_cor_codpedcompraCompleted(Me, New dsProduto_modelo_cor_codpedcompraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsProduto_produto_codmodelo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsProduto_produto_codmodelo(ByVal wn_registro As Integer, ByVal wn_cod_modelo As Integer) As System.Data.DataTable
        ' Two-integer request keyed by wn_cod_modelo. The DataTable is read from element 0 of the
        ' response.
        Dim results() As Object = Me.Invoke("dsProduto_produto_codmodelo", New Object() {wn_registro, wn_cod_modelo})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsProduto_produto_codmodeloAsync(ByVal wn_registro As Integer, ByVal wn_cod_modelo As Integer)
        Me.dsProduto_produto_codmodeloAsync(wn_registro, wn_cod_modelo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsProduto_produto_codmodeloAsync(ByVal wn_registro As Integer, ByVal wn_cod_modelo As Integer, ByVal userState As Object)
        If (Me.dsProduto_produto_codmodeloOperationCompleted Is Nothing) Then
            Me.dsProduto_produto_codmodeloOperationCompleted = AddressOf Me.OndsProduto_produto_codmodeloOperationCompleted
        End If
        ' As elsewhere, the completion goes to the callback field rather than straight to an
        ' event, so the conversion into typed args happens in one place for this operation.
        Me.InvokeAsync("dsProduto_produto_codmodelo", New Object() {wn_registro, wn_cod_modelo}, Me.dsProduto_produto_codmodeloOperationCompleted, userState)
    End Sub
    
    Private Sub OndsProduto_produto_codmodeloOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsProduto_produto_codmodeloCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsProduto_produto_codmodeloCompleted(Me, New dsProduto_produto_codmodeloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsProduto_produto_em_pedido_aberto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsProduto_produto_em_pedido_aberto(ByVal wn_registro As Integer, ByVal wn_cod_modelo As Integer) As System.Data.DataTable
        ' Takes the same argument types as dsProduto_produto_codmodelo but calls a different
        ' remote operation name, so only the name string and the method name tell the two requests
        ' apart.
        Dim results() As Object = Me.Invoke("dsProduto_produto_em_pedido_aberto", New Object() {wn_registro, wn_cod_modelo})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsProduto_produto_em_pedido_abertoAsync(ByVal wn_registro As Integer, ByVal wn_cod_modelo As Integer)
        Me.dsProduto_produto_em_pedido_abertoAsync(wn_registro, wn_cod_modelo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsProduto_produto_em_pedido_abertoAsync(ByVal wn_registro As Integer, ByVal wn_cod_modelo As Integer, ByVal userState As Object)
        If (Me.dsProduto_produto_em_pedido_abertoOperationCompleted Is Nothing) Then
            Me.dsProduto_produto_em_pedido_abertoOperationCompleted = AddressOf Me.OndsProduto_produto_em_pedido_abertoOperationCompleted
        End If
        ' If the call fails, no exception reaches the caller here. The failure surfaces only as
        ' Error on the completion event's args.
        Me.InvokeAsync("dsProduto_produto_em_pedido_aberto", New Object() {wn_registro, wn_cod_modelo}, Me.dsProduto_produto_em_pedido_abertoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsProduto_produto_em_pedido_abertoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsProduto_produto_em_pedido_abertoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A handler attached after the call finished never sees this completion, because the
            ' check on the event field happens only at this moment.
            RaiseEvent dsProduto_produto_em_pedido_abertoCompleted(Me, New dsProduto_produto_em_pedido_abertoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsSacolas_Painel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsSacolas_Painel(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_status As Integer, ByVal wl_periodo As Boolean, ByVal wn_tipoperiodo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codcliente As Integer) As System.Data.DataTable
        ' Eight values go out in signature order. wd_inicio and wd_final are Date values
        ' serialized as XML date-time, and they are sent whatever wl_periodo holds, because the
        ' client does not branch on it.
        Dim results() As Object = Me.Invoke("dsSacolas_Painel", New Object() {wn_registro, wn_loja, wn_status, wl_periodo, wn_tipoperiodo, wd_inicio, wd_final, wn_codcliente})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsSacolas_PainelAsync(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_status As Integer, ByVal wl_periodo As Boolean, ByVal wn_tipoperiodo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codcliente As Integer)
        ' Passes all eight values through unchanged and adds a Nothing user state as the ninth
        ' argument.
        Me.dsSacolas_PainelAsync(wn_registro, wn_loja, wn_status, wl_periodo, wn_tipoperiodo, wd_inicio, wd_final, wn_codcliente, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsSacolas_PainelAsync(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_status As Integer, ByVal wl_periodo As Boolean, ByVal wn_tipoperiodo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codcliente As Integer, ByVal userState As Object)
        If (Me.dsSacolas_PainelOperationCompleted Is Nothing) Then
            Me.dsSacolas_PainelOperationCompleted = AddressOf Me.OndsSacolas_PainelOperationCompleted
        End If
        ' This array must stay in step with the one in dsSacolas_Painel. Both list the same eight
        ' values in the same order, so adding a parameter means updating both arrays.
        Me.InvokeAsync("dsSacolas_Painel", New Object() {wn_registro, wn_loja, wn_status, wl_periodo, wn_tipoperiodo, wd_inicio, wd_final, wn_codcliente}, Me.dsSacolas_PainelOperationCompleted, userState)
    End Sub
    
    Private Sub OndsSacolas_PainelOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsSacolas_PainelCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' dsSacolas_PainelCompletedEventArgs receives the library's Results array as is, with
            ' the returned DataTable as its first element.
            RaiseEvent dsSacolas_PainelCompleted(Me, New dsSacolas_PainelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsTransferencia_transferencia_incluir_varias", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsTransferencia_transferencia_incluir_varias(ByVal wn_registro As Integer, ByVal tbCodigos As System.Data.DataTable) As System.Data.DataTable
        ' tbCodigos is a whole DataTable sent as a parameter. The XML serializer writes its schema
        ' and rows into the request, and a DataTable without a TableName cannot be serialized, so
        ' such a call fails before a response is read.
        Dim results() As Object = Me.Invoke("dsTransferencia_transferencia_incluir_varias", New Object() {wn_registro, tbCodigos})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsTransferencia_transferencia_incluir_variasAsync(ByVal wn_registro As Integer, ByVal tbCodigos As System.Data.DataTable)
        ' Forwards the same table reference with a Nothing user state.
        Me.dsTransferencia_transferencia_incluir_variasAsync(wn_registro, tbCodigos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsTransferencia_transferencia_incluir_variasAsync(ByVal wn_registro As Integer, ByVal tbCodigos As System.Data.DataTable, ByVal userState As Object)
        If (Me.dsTransferencia_transferencia_incluir_variasOperationCompleted Is Nothing) Then
            Me.dsTransferencia_transferencia_incluir_variasOperationCompleted = AddressOf Me.OndsTransferencia_transferencia_incluir_variasOperationCompleted
        End If
        ' The table object goes into the argument array as it is. The result delivered later is a
        ' separate DataTable read back from the response.
        Me.InvokeAsync("dsTransferencia_transferencia_incluir_varias", New Object() {wn_registro, tbCodigos}, Me.dsTransferencia_transferencia_incluir_variasOperationCompleted, userState)
    End Sub
    
    Private Sub OndsTransferencia_transferencia_incluir_variasOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsTransferencia_transferencia_incluir_variasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied in the constructor's argument
            ' order. Reordering them here would give subscribers mismatched values.
            RaiseEvent dsTransferencia_transferencia_incluir_variasCompleted(Me, New dsTransferencia_transferencia_incluir_variasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsTransferencia_transferencia_modelo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsTransferencia_transferencia_modelo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        ' Sends wn_registro and wn_codigo, and casts element 0 of the reply to a DataTable.
        Dim results() As Object = Me.Invoke("dsTransferencia_transferencia_modelo", New Object() {wn_registro, wn_codigo})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsTransferencia_transferencia_modeloAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer)
        Me.dsTransferencia_transferencia_modeloAsync(wn_registro, wn_codigo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsTransferencia_transferencia_modeloAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal userState As Object)
        If (Me.dsTransferencia_transferencia_modeloOperationCompleted Is Nothing) Then
            Me.dsTransferencia_transferencia_modeloOperationCompleted = AddressOf Me.OndsTransferencia_transferencia_modeloOperationCompleted
        End If
        ' The operation name, argument array and callback field all refer to
        ' dsTransferencia_transferencia_modelo. Copying this method for a new operation means
        ' changing all three together.
        Me.InvokeAsync("dsTransferencia_transferencia_modelo", New Object() {wn_registro, wn_codigo}, Me.dsTransferencia_transferencia_modeloOperationCompleted, userState)
    End Sub
    
    Private Sub OndsTransferencia_transferencia_modeloOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsTransferencia_transferencia_modeloCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Skipped entirely when no one subscribes to
            ' dsTransferencia_transferencia_modeloCompleted.
            RaiseEvent dsTransferencia_transferencia_modeloCompleted(Me, New dsTransferencia_transferencia_modeloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsVenda_metas_loja_mes_ano", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsVenda_metas_loja_mes_ano(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As System.Data.DataTable
        ' Three integers in the order wn_registro, wn_mes, wn_ano. The client checks no range, so
        ' a month of 13 or a negative year is sent unchanged and only the server decides the
        ' outcome.
        Dim results() As Object = Me.Invoke("dsVenda_metas_loja_mes_ano", New Object() {wn_registro, wn_mes, wn_ano})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsVenda_metas_loja_mes_anoAsync(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer)
        Me.dsVenda_metas_loja_mes_anoAsync(wn_registro, wn_mes, wn_ano, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsVenda_metas_loja_mes_anoAsync(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal userState As Object)
        If (Me.dsVenda_metas_loja_mes_anoOperationCompleted Is Nothing) Then
            Me.dsVenda_metas_loja_mes_anoOperationCompleted = AddressOf Me.OndsVenda_metas_loja_mes_anoOperationCompleted
        End If
        ' The three values keep the order of the synchronous signature, which InvokeAsync needs to
        ' match them to parameters.
        Me.InvokeAsync("dsVenda_metas_loja_mes_ano", New Object() {wn_registro, wn_mes, wn_ano}, Me.dsVenda_metas_loja_mes_anoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsVenda_metas_loja_mes_anoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsVenda_metas_loja_mes_anoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsVenda_metas_loja_mes_anoCompleted(Me, New dsVenda_metas_loja_mes_anoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsVenda_metas_vendedor_loja_mes_ano", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsVenda_metas_vendedor_loja_mes_ano(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As System.Data.DataTable
        ' Inserts wn_loja between wn_registro and the month and year. All four positions must
        ' match the method signature exactly.
        Dim results() As Object = Me.Invoke("dsVenda_metas_vendedor_loja_mes_ano", New Object() {wn_registro, wn_loja, wn_mes, wn_ano})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsVenda_metas_vendedor_loja_mes_anoAsync(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer)
        Me.dsVenda_metas_vendedor_loja_mes_anoAsync(wn_registro, wn_loja, wn_mes, wn_ano, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsVenda_metas_vendedor_loja_mes_anoAsync(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal userState As Object)
        If (Me.dsVenda_metas_vendedor_loja_mes_anoOperationCompleted Is Nothing) Then
            Me.dsVenda_metas_vendedor_loja_mes_anoOperationCompleted = AddressOf Me.OndsVenda_metas_vendedor_loja_mes_anoOperationCompleted
        End If
        ' The four values and the user state go to InvokeAsync. The callback stored in the field
        ' raises dsVenda_metas_vendedor_loja_mes_anoCompleted when the call finishes.
        Me.InvokeAsync("dsVenda_metas_vendedor_loja_mes_ano", New Object() {wn_registro, wn_loja, wn_mes, wn_ano}, Me.dsVenda_metas_vendedor_loja_mes_anoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsVenda_metas_vendedor_loja_mes_anoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsVenda_metas_vendedor_loja_mes_anoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive this operation's own args type, so results from this call and from
            ' dsVenda_metas_loja_mes_ano arrive on separate events even when both run at once.
            RaiseEvent dsVenda_metas_vendedor_loja_mes_anoCompleted(Me, New dsVenda_metas_vendedor_loja_mes_anoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/carregar_tabelas_Servidor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function carregar_tabelas_Servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wl_cargatoral As Boolean) As System.Data.DataSet
        ' Unlike the other operations, this one returns a DataSet, so element 0 is cast to
        ' DataSet. Casting it to DataTable instead would fail at run time with an invalid-cast
        ' error.
        Dim results() As Object = Me.Invoke("carregar_tabelas_Servidor", New Object() {wn_registro, wn_codigoloja, wl_cargatoral})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub carregar_tabelas_ServidorAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wl_cargatoral As Boolean)
        ' Forwards the three values to the overload that also takes a user state, passing Nothing
        ' for it.
        Me.carregar_tabelas_ServidorAsync(wn_registro, wn_codigoloja, wl_cargatoral, Nothing)
    End Sub
    
End Class
