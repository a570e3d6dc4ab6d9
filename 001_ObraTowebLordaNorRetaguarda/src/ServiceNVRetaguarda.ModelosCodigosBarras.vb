' Client-side SOAP calls for a set of remote operations, each offered as a blocking call and as an
' event-based asynchronous call on top of SoapHttpClientProtocol. A blocking call puts its
' arguments into an object array in declaration order, passes it to Invoke with the operation
' name, and casts the first returned element to a DataTable, or to a DataSet for
' frmModelos_CarregaBasico. An asynchronous call starts with a short overload that adds a Nothing
' userState and moves to a full overload. The full overload creates the operation's completion
' callback on first use and calls InvokeAsync. When the request ends, that callback wraps the
' results, error, cancel flag and userState in operation-specific event args and raises the
' matching Completed event, but only if a handler is attached. For each operation, the name
' string, the array order and the callback field must stay in step.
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
    ''' Document-literal wrapped style puts the arguments, as child elements, inside one element
    ''' named after the operation in the tempuri.org namespace. The first string is sent as the
    ''' SOAPAction header, so the action URI and both namespaces must match what the server
    ''' publishes or the request is not matched to an operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCP_TituloAlterarCCPrevistaMarcados", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCP_TituloAlterarCCPrevistaMarcados(ByVal wn_registro As Integer, ByVal wn_codigocc As Integer, ByVal tbTitulos As System.Data.DataTable) As System.Data.DataTable
        ' Invoke finds the method with this name on the class to read its attribute and parameter
        ' names. The string must therefore equal the method's own name, and the array must list
        ' values in parameter order. A server fault comes back as a thrown SoapException. The
        ' DataTable argument is XML-serialized with its schema, so it needs a TableName.
        Dim results() As Object = Me.Invoke("frmCP_TituloAlterarCCPrevistaMarcados", New Object() {wn_registro, wn_codigocc, tbTitulos})
        ' results(0) holds the deserialized return value. A nil return element gives Nothing,
        ' which the cast passes through, so callers should check for Nothing before using the
        ' table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Adds a Nothing userState and forwards the call. The completed event then cannot tell this
    ''' call apart from other calls started the same way.
    ''' </summary>
    Public Overloads Sub frmCP_TituloAlterarCCPrevistaMarcadosAsync(ByVal wn_registro As Integer, ByVal wn_codigocc As Integer, ByVal tbTitulos As System.Data.DataTable)
        Me.frmCP_TituloAlterarCCPrevistaMarcadosAsync(wn_registro, wn_codigocc, tbTitulos, Nothing)
    End Sub
    
    ''' <summary>
    ''' Pass a distinct userState to tell concurrent calls apart. It comes back unchanged in the
    ''' completed event args.
    ''' </summary>
    Public Overloads Sub frmCP_TituloAlterarCCPrevistaMarcadosAsync(ByVal wn_registro As Integer, ByVal wn_codigocc As Integer, ByVal tbTitulos As System.Data.DataTable, ByVal userState As Object)
        ' The callback delegate is created on the first asynchronous call and reused after that.
        ' It must exist before InvokeAsync, which posts it back through the synchronization
        ' context captured when this call starts, such as a form's UI thread.
        If (Me.frmCP_TituloAlterarCCPrevistaMarcadosOperationCompleted Is Nothing) Then
            Me.frmCP_TituloAlterarCCPrevistaMarcadosOperationCompleted = AddressOf Me.OnfrmCP_TituloAlterarCCPrevistaMarcadosOperationCompleted
        End If
        ' Returns at once. The argument order must match the blocking call, and errors or
        ' cancellation are not thrown here but come through the completed event.
        Me.InvokeAsync("frmCP_TituloAlterarCCPrevistaMarcados", New Object() {wn_registro, wn_codigocc, tbTitulos}, Me.frmCP_TituloAlterarCCPrevistaMarcadosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the captured context when the request ends, whether it succeeded, failed or was
    ''' cancelled.
    ''' </summary>
    Private Sub OnfrmCP_TituloAlterarCCPrevistaMarcadosOperationCompleted(ByVal arg As Object)
        ' Not applies after Is, so the test means "the event has a handler". CompletedEvent is the
        ' backing delegate the language generates for the event. With no handler, the outcome,
        ' including any error, is dropped.
        If (Not (Me.frmCP_TituloAlterarCCPrevistaMarcadosCompletedEvent) Is Nothing) Then
            ' The argument is the InvokeCompletedEventArgs built by the base class. Its Results is
            ' the same array the blocking call reads at index 0.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry Results, Error, Cancelled and UserState unchanged, so a handler
            ' should check Error and Cancelled before reading the returned table.
            RaiseEvent frmCP_TituloAlterarCCPrevistaMarcadosCompleted(Me, New frmCP_TituloAlterarCCPrevistaMarcadosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same wire format as the first operation. Here all seven arguments are scalars, so
    ''' no table needs a TableName.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCP_CentroCustoManutencao_UINovo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCP_CentroCustoManutencao_UINovo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codloja As Integer, ByVal wl_rateio As Boolean, ByVal wn_codcc As Integer, ByVal wn_codccloja As Integer) As System.Data.DataTable
        ' Each array position maps to the parameter in the same position, whose name becomes the
        ' XML element name. Reordering values sends them under the wrong element names, and the
        ' server reads them as different fields.
        Dim results() As Object = Me.Invoke("frmCP_CentroCustoManutencao_UINovo", New Object() {wn_registro, wn_codigo, wc_descricao, wn_codloja, wl_rateio, wn_codcc, wn_codccloja})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmCP_CentroCustoManutencao_UINovoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codloja As Integer, ByVal wl_rateio As Boolean, ByVal wn_codcc As Integer, ByVal wn_codccloja As Integer)
        ' Forwards the seven arguments with a Nothing userState.
        Me.frmCP_CentroCustoManutencao_UINovoAsync(wn_registro, wn_codigo, wc_descricao, wn_codloja, wl_rateio, wn_codcc, wn_codccloja, Nothing)
    End Sub
    
    Public Overloads Sub frmCP_CentroCustoManutencao_UINovoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codloja As Integer, ByVal wl_rateio As Boolean, ByVal wn_codcc As Integer, ByVal wn_codccloja As Integer, ByVal userState As Object)
        ' This operation has its own callback field, so its completions only ever raise its own
        ' event and never another operation's.
        If (Me.frmCP_CentroCustoManutencao_UINovoOperationCompleted Is Nothing) Then
            Me.frmCP_CentroCustoManutencao_UINovoOperationCompleted = AddressOf Me.OnfrmCP_CentroCustoManutencao_UINovoOperationCompleted
        End If
        ' The seven values must appear in the same order as in the blocking call above.
        Me.InvokeAsync("frmCP_CentroCustoManutencao_UINovo", New Object() {wn_registro, wn_codigo, wc_descricao, wn_codloja, wl_rateio, wn_codcc, wn_codccloja}, Me.frmCP_CentroCustoManutencao_UINovoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmCP_CentroCustoManutencao_UINovoOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the returned table and any error are discarded.
        If (Not (Me.frmCP_CentroCustoManutencao_UINovoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the event on the context captured by InvokeAsync, so a handler on a form can
            ' touch controls directly.
            RaiseEvent frmCP_CentroCustoManutencao_UINovoCompleted(Me, New frmCP_CentroCustoManutencao_UINovoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Four scalar arguments, sent as elements named after the parameters. XML names are
    ''' case-sensitive, so the casing of wn_codgrupoDRE matters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCP_GrupoManutencao_UI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCP_GrupoManutencao_UI(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codgrupoDRE As Integer) As System.Data.DataTable
        ' The order is registro, codigo, descricao, codgrupoDRE, matching the signature
        ' one-to-one.
        Dim results() As Object = Me.Invoke("frmCP_GrupoManutencao_UI", New Object() {wn_registro, wn_codigo, wc_descricao, wn_codgrupoDRE})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmCP_GrupoManutencao_UIAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codgrupoDRE As Integer)
        ' Forwards with a Nothing userState.
        Me.frmCP_GrupoManutencao_UIAsync(wn_registro, wn_codigo, wc_descricao, wn_codgrupoDRE, Nothing)
    End Sub
    
    Public Overloads Sub frmCP_GrupoManutencao_UIAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codgrupoDRE As Integer, ByVal userState As Object)
        ' Lazy set-up of the per-operation callback, as in the operations above.
        If (Me.frmCP_GrupoManutencao_UIOperationCompleted Is Nothing) Then
            Me.frmCP_GrupoManutencao_UIOperationCompleted = AddressOf Me.OnfrmCP_GrupoManutencao_UIOperationCompleted
        End If
        ' Not awaited. The result comes only through frmCP_GrupoManutencao_UICompleted.
        Me.InvokeAsync("frmCP_GrupoManutencao_UI", New Object() {wn_registro, wn_codigo, wc_descricao, wn_codgrupoDRE}, Me.frmCP_GrupoManutencao_UIOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmCP_GrupoManutencao_UIOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmCP_GrupoManutencao_UICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base-class outcome in this operation's own event args type.
            RaiseEvent frmCP_GrupoManutencao_UICompleted(Me, New frmCP_GrupoManutencao_UICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes two integers and a table. tbCentrosCusto is serialized with its schema and rows, so it
    ''' needs a TableName.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNotasClonarLancamento", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNotasClonarLancamento(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal tbCentrosCusto As System.Data.DataTable) As System.Data.DataTable
        ' The table goes third in the array, matching its position in the signature.
        Dim results() As Object = Me.Invoke("frmNotasClonarLancamento", New Object() {wn_registro, wn_codigonota, tbCentrosCusto})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmNotasClonarLancamentoAsync(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal tbCentrosCusto As System.Data.DataTable)
        ' Forwards with a Nothing userState.
        Me.frmNotasClonarLancamentoAsync(wn_registro, wn_codigonota, tbCentrosCusto, Nothing)
    End Sub
    
    Public Overloads Sub frmNotasClonarLancamentoAsync(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal tbCentrosCusto As System.Data.DataTable, ByVal userState As Object)
        ' The callback is created once per proxy instance and shared by every asynchronous call to
        ' this operation.
        If (Me.frmNotasClonarLancamentoOperationCompleted Is Nothing) Then
            Me.frmNotasClonarLancamentoOperationCompleted = AddressOf Me.OnfrmNotasClonarLancamentoOperationCompleted
        End If
        ' Pass the same three values in the same order as the blocking call.
        Me.InvokeAsync("frmNotasClonarLancamento", New Object() {wn_registro, wn_codigonota, tbCentrosCusto}, Me.frmNotasClonarLancamentoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmNotasClonarLancamentoOperationCompleted(ByVal arg As Object)
        ' Same subscriber check as elsewhere: no handler means the outcome is ignored.
        If (Not (Me.frmNotasClonarLancamentoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises frmNotasClonarLancamentoCompleted with the results array, error, cancel flag
            ' and caller's userState.
            RaiseEvent frmNotasClonarLancamentoCompleted(Me, New frmNotasClonarLancamentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Mixes scalars and a table. The string wc_descrmodelocor and the table tbLojas are both sent
    ''' as elements named after their parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAlterarCor_Confirma", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAlterarCor_Confirma(ByVal wn_registro As Integer, ByVal wn_codigomodelocor As Integer, ByVal wc_descrmodelocor As String, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' Order: registro, codigomodelocor, descrmodelocor, tbLojas.
        Dim results() As Object = Me.Invoke("frmAlterarCor_Confirma", New Object() {wn_registro, wn_codigomodelocor, wc_descrmodelocor, tbLojas})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmAlterarCor_ConfirmaAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelocor As Integer, ByVal wc_descrmodelocor As String, ByVal tbLojas As System.Data.DataTable)
        ' Forwards with a Nothing userState.
        Me.frmAlterarCor_ConfirmaAsync(wn_registro, wn_codigomodelocor, wc_descrmodelocor, tbLojas, Nothing)
    End Sub
    
    Public Overloads Sub frmAlterarCor_ConfirmaAsync(ByVal wn_registro As Integer, ByVal wn_codigomodelocor As Integer, ByVal wc_descrmodelocor As String, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        ' Lazy creation of this operation's completion callback.
        If (Me.frmAlterarCor_ConfirmaOperationCompleted Is Nothing) Then
            Me.frmAlterarCor_ConfirmaOperationCompleted = AddressOf Me.OnfrmAlterarCor_ConfirmaOperationCompleted
        End If
        ' Returns before the server answers. Failures come back in the event's Error instead of
        ' being thrown.
        Me.InvokeAsync("frmAlterarCor_Confirma", New Object() {wn_registro, wn_codigomodelocor, wc_descrmodelocor, tbLojas}, Me.frmAlterarCor_ConfirmaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmAlterarCor_ConfirmaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmAlterarCor_ConfirmaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in frmAlterarCor_ConfirmaCompletedEventArgs and raises the event
            ' on the captured context.
            RaiseEvent frmAlterarCor_ConfirmaCompleted(Me, New frmAlterarCor_ConfirmaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes only wn_registro and one table. The table is the whole payload, so its TableName,
    ''' columns and rows all go over the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAlterarCusto_Confirma", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAlterarCusto_Confirma(ByVal wn_registro As Integer, ByVal tbModeloCor As System.Data.DataTable) As System.Data.DataTable
        ' Two-element array in parameter order.
        Dim results() As Object = Me.Invoke("frmAlterarCusto_Confirma", New Object() {wn_registro, tbModeloCor})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmAlterarCusto_ConfirmaAsync(ByVal wn_registro As Integer, ByVal tbModeloCor As System.Data.DataTable)
        ' Forwards with a Nothing userState.
        Me.frmAlterarCusto_ConfirmaAsync(wn_registro, tbModeloCor, Nothing)
    End Sub
    
    Public Overloads Sub frmAlterarCusto_ConfirmaAsync(ByVal wn_registro As Integer, ByVal tbModeloCor As System.Data.DataTable, ByVal userState As Object)
        ' The callback is created on first use and kept for later asynchronous calls to this
        ' operation.
        If (Me.frmAlterarCusto_ConfirmaOperationCompleted Is Nothing) Then
            Me.frmAlterarCusto_ConfirmaOperationCompleted = AddressOf Me.OnfrmAlterarCusto_ConfirmaOperationCompleted
        End If
        ' The arguments match the blocking call's array exactly.
        Me.InvokeAsync("frmAlterarCusto_Confirma", New Object() {wn_registro, tbModeloCor}, Me.frmAlterarCusto_ConfirmaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmAlterarCusto_ConfirmaOperationCompleted(ByVal arg As Object)
        ' Skips raising when nobody subscribes.
        If (Not (Me.frmAlterarCusto_ConfirmaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args keep the raw Results array, so the returned table is element 0, as in
            ' the blocking call.
            RaiseEvent frmAlterarCusto_ConfirmaCompleted(Me, New frmAlterarCusto_ConfirmaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Five arguments, two of them strings. The parameter name wc_codbarras_codproprio becomes the
    ''' element name as written.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAtribuirCodBarrasManutencao_Confirma", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAtribuirCodBarrasManutencao_Confirma(ByVal wn_registro As Integer, ByVal wc_codbarras_codproprio As String, ByVal wn_codigoproduto As Integer, ByVal wc_tipoatribuir As String, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' The array order mirrors the signature: registro, codbarras_codproprio, codigoproduto,
        ' tipoatribuir, tbLojas.
        Dim results() As Object = Me.Invoke("frmAtribuirCodBarrasManutencao_Confirma", New Object() {wn_registro, wc_codbarras_codproprio, wn_codigoproduto, wc_tipoatribuir, tbLojas})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmAtribuirCodBarrasManutencao_ConfirmaAsync(ByVal wn_registro As Integer, ByVal wc_codbarras_codproprio As String, ByVal wn_codigoproduto As Integer, ByVal wc_tipoatribuir As String, ByVal tbLojas As System.Data.DataTable)
        ' Forwards with a Nothing userState.
        Me.frmAtribuirCodBarrasManutencao_ConfirmaAsync(wn_registro, wc_codbarras_codproprio, wn_codigoproduto, wc_tipoatribuir, tbLojas, Nothing)
    End Sub
    
    Public Overloads Sub frmAtribuirCodBarrasManutencao_ConfirmaAsync(ByVal wn_registro As Integer, ByVal wc_codbarras_codproprio As String, ByVal wn_codigoproduto As Integer, ByVal wc_tipoatribuir As String, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        ' Lazy set-up of the callback, kept separate from every other operation.
        If (Me.frmAtribuirCodBarrasManutencao_ConfirmaOperationCompleted Is Nothing) Then
            Me.frmAtribuirCodBarrasManutencao_ConfirmaOperationCompleted = AddressOf Me.OnfrmAtribuirCodBarrasManutencao_ConfirmaOperationCompleted
        End If
        ' The same five values in the same order as the blocking form.
        Me.InvokeAsync("frmAtribuirCodBarrasManutencao_Confirma", New Object() {wn_registro, wc_codbarras_codproprio, wn_codigoproduto, wc_tipoatribuir, tbLojas}, Me.frmAtribuirCodBarrasManutencao_ConfirmaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmAtribuirCodBarrasManutencao_ConfirmaOperationCompleted(ByVal arg As Object)
        ' An unsubscribed event means the result is silently lost.
        If (Not (Me.frmAtribuirCodBarrasManutencao_ConfirmaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises frmAtribuirCodBarrasManutencao_ConfirmaCompleted with the wrapped outcome and
            ' userState.
            RaiseEvent frmAtribuirCodBarrasManutencao_ConfirmaCompleted(Me, New frmAtribuirCodBarrasManutencao_ConfirmaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends one table of products after wn_registro and returns a table.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAtribuirSKU_Confirma", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAtribuirSKU_Confirma(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable) As System.Data.DataTable
        ' The array order matches the two parameters.
        Dim results() As Object = Me.Invoke("frmAtribuirSKU_Confirma", New Object() {wn_registro, tbProdutos})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmAtribuirSKU_ConfirmaAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable)
        ' Forwards with a Nothing userState.
        Me.frmAtribuirSKU_ConfirmaAsync(wn_registro, tbProdutos, Nothing)
    End Sub
    
    Public Overloads Sub frmAtribuirSKU_ConfirmaAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal userState As Object)
        ' Creates this operation's callback on the first asynchronous call only.
        If (Me.frmAtribuirSKU_ConfirmaOperationCompleted Is Nothing) Then
            Me.frmAtribuirSKU_ConfirmaOperationCompleted = AddressOf Me.OnfrmAtribuirSKU_ConfirmaOperationCompleted
        End If
        ' Same two values as the blocking form. The completion goes to
        ' OnfrmAtribuirSKU_ConfirmaOperationCompleted.
        Me.InvokeAsync("frmAtribuirSKU_Confirma", New Object() {wn_registro, tbProdutos}, Me.frmAtribuirSKU_ConfirmaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmAtribuirSKU_ConfirmaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmAtribuirSKU_ConfirmaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises frmAtribuirSKU_ConfirmaCompleted with results, error, cancel flag and
            ' userState.
            RaiseEvent frmAtribuirSKU_ConfirmaCompleted(Me, New frmAtribuirSKU_ConfirmaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two tables travel in one request. Each needs its own TableName, and the two are sent as
    ''' separate elements in the order listed.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAtribuirCodProprio_Confirma", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAtribuirCodProprio_Confirma(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' tbProdutos comes before tbLojas. Swapping them in the array would send each table under
        ' the other's element name.
        Dim results() As Object = Me.Invoke("frmAtribuirCodProprio_Confirma", New Object() {wn_registro, tbProdutos, tbLojas})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmAtribuirCodProprio_ConfirmaAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable)
        ' Forwards with a Nothing userState.
        Me.frmAtribuirCodProprio_ConfirmaAsync(wn_registro, tbProdutos, tbLojas, Nothing)
    End Sub
    
    Public Overloads Sub frmAtribuirCodProprio_ConfirmaAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        ' Lazy callback creation, one field per operation.
        If (Me.frmAtribuirCodProprio_ConfirmaOperationCompleted Is Nothing) Then
            Me.frmAtribuirCodProprio_ConfirmaOperationCompleted = AddressOf Me.OnfrmAtribuirCodProprio_ConfirmaOperationCompleted
        End If
        ' Same order as the blocking call: registro, tbProdutos, tbLojas.
        Me.InvokeAsync("frmAtribuirCodProprio_Confirma", New Object() {wn_registro, tbProdutos, tbLojas}, Me.frmAtribuirCodProprio_ConfirmaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmAtribuirCodProprio_ConfirmaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmAtribuirCodProprio_ConfirmaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises frmAtribuirCodProprio_ConfirmaCompleted with the wrapped outcome.
            RaiseEvent frmAtribuirCodProprio_ConfirmaCompleted(Me, New frmAtribuirCodProprio_ConfirmaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The lowercase parameter tblojas becomes the element name as written. XML names are
    ''' case-sensitive, so renaming it changes what the server receives. The Boolean goes last.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConsultaPreco_Confirma", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConsultaPreco_Confirma(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable, ByVal wl_atualizarprecopedidocompra As Boolean) As System.Data.DataTable
        ' Order: registro, tbProdutos, tblojas, then the Boolean flag.
        Dim results() As Object = Me.Invoke("frmConsultaPreco_Confirma", New Object() {wn_registro, tbProdutos, tblojas, wl_atualizarprecopedidocompra})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmConsultaPreco_ConfirmaAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable, ByVal wl_atualizarprecopedidocompra As Boolean)
        ' Forwards with a Nothing userState.
        Me.frmConsultaPreco_ConfirmaAsync(wn_registro, tbProdutos, tblojas, wl_atualizarprecopedidocompra, Nothing)
    End Sub
    
    Public Overloads Sub frmConsultaPreco_ConfirmaAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable, ByVal wl_atualizarprecopedidocompra As Boolean, ByVal userState As Object)
        ' Creates this operation's callback on first use.
        If (Me.frmConsultaPreco_ConfirmaOperationCompleted Is Nothing) Then
            Me.frmConsultaPreco_ConfirmaOperationCompleted = AddressOf Me.OnfrmConsultaPreco_ConfirmaOperationCompleted
        End If
        ' The four values must keep the blocking call's order, with the Boolean last.
        Me.InvokeAsync("frmConsultaPreco_Confirma", New Object() {wn_registro, tbProdutos, tblojas, wl_atualizarprecopedidocompra}, Me.frmConsultaPreco_ConfirmaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmConsultaPreco_ConfirmaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmConsultaPreco_ConfirmaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises frmConsultaPreco_ConfirmaCompleted on the captured context.
            RaiseEvent frmConsultaPreco_ConfirmaCompleted(Me, New frmConsultaPreco_ConfirmaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The only operation here that returns a DataSet rather than a DataTable, so the server can
    ''' return several related tables in one response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmModelos_CarregaBasico", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmModelos_CarregaBasico(ByVal wn_registro As Integer, ByVal wn_tipo As Integer) As System.Data.DataSet
        ' Two integer arguments, registro then tipo.
        Dim results() As Object = Me.Invoke("frmModelos_CarregaBasico", New Object() {wn_registro, wn_tipo})
        ' Casts to DataSet. Changing the return type without changing this cast would throw
        ' InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub frmModelos_CarregaBasicoAsync(ByVal wn_registro As Integer, ByVal wn_tipo As Integer)
        ' Forwards with a Nothing userState.
        Me.frmModelos_CarregaBasicoAsync(wn_registro, wn_tipo, Nothing)
    End Sub
    
    Public Overloads Sub frmModelos_CarregaBasicoAsync(ByVal wn_registro As Integer, ByVal wn_tipo As Integer, ByVal userState As Object)
        ' Lazy creation of this operation's callback.
        If (Me.frmModelos_CarregaBasicoOperationCompleted Is Nothing) Then
            Me.frmModelos_CarregaBasicoOperationCompleted = AddressOf Me.OnfrmModelos_CarregaBasicoOperationCompleted
        End If
        ' Same two values as the blocking call. The DataSet comes back as Results element 0 in the
        ' event args.
        Me.InvokeAsync("frmModelos_CarregaBasico", New Object() {wn_registro, wn_tipo}, Me.frmModelos_CarregaBasicoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmModelos_CarregaBasicoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmModelos_CarregaBasicoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises frmModelos_CarregaBasicoCompleted with the wrapped outcome.
            RaiseEvent frmModelos_CarregaBasicoCompleted(Me, New frmModelos_CarregaBasicoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The Boolean wl_status and the table tblojas are sent after the model code, as elements named
    ''' after the parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmModelos_ativa_inativa_modelo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmModelos_ativa_inativa_modelo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_status As Boolean, ByVal tblojas As System.Data.DataTable) As System.Data.DataTable
        ' Order: registro, codigo, status, tblojas.
        Dim results() As Object = Me.Invoke("frmModelos_ativa_inativa_modelo", New Object() {wn_registro, wn_codigo, wl_status, tblojas})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmModelos_ativa_inativa_modeloAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_status As Boolean, ByVal tblojas As System.Data.DataTable)
        ' Forwards with a Nothing userState.
        Me.frmModelos_ativa_inativa_modeloAsync(wn_registro, wn_codigo, wl_status, tblojas, Nothing)
    End Sub
    
    Public Overloads Sub frmModelos_ativa_inativa_modeloAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_status As Boolean, ByVal tblojas As System.Data.DataTable, ByVal userState As Object)
        ' Creates the callback once per proxy instance.
        If (Me.frmModelos_ativa_inativa_modeloOperationCompleted Is Nothing) Then
            Me.frmModelos_ativa_inativa_modeloOperationCompleted = AddressOf Me.OnfrmModelos_ativa_inativa_modeloOperationCompleted
        End If
        ' Same four values in the same order as the blocking form.
        Me.InvokeAsync("frmModelos_ativa_inativa_modelo", New Object() {wn_registro, wn_codigo, wl_status, tblojas}, Me.frmModelos_ativa_inativa_modeloOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmModelos_ativa_inativa_modeloOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmModelos_ativa_inativa_modeloCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises frmModelos_ativa_inativa_modeloCompleted with results, error, cancel flag and
            ' userState.
            RaiseEvent frmModelos_ativa_inativa_modeloCompleted(Me, New frmModelos_ativa_inativa_modeloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends three tables in one request. Each needs a TableName, and they are sent as separate
    ''' elements in the order tbProdutos, tbModeloCor, tblojas.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmModelos_excluir_modelo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmModelos_excluir_modelo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tbModeloCor As System.Data.DataTable, ByVal tblojas As System.Data.DataTable) As System.Data.DataTable
        ' Position in the array sets which parameter name each table is sent under, so the three
        ' tables must keep this order.
        Dim results() As Object = Me.Invoke("frmModelos_excluir_modelo", New Object() {wn_registro, wn_codigo, tbProdutos, tbModeloCor, tblojas})
        ' Element 0 is the returned table, or Nothing for a nil return.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmModelos_excluir_modeloAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tbModeloCor As System.Data.DataTable, ByVal tblojas As System.Data.DataTable)
        ' Forwards the five arguments plus a Nothing userState to the six-argument overload. The
        ' blocking call above is the synchronous alternative.
        Me.frmModelos_excluir_modeloAsync(wn_registro, wn_codigo, tbProdutos, tbModeloCor, tblojas, Nothing)
    End Sub
    
End Class
