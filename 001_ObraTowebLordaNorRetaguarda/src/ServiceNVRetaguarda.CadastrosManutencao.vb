Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ServiceNVRetaguarda
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' SOAP action and namespaces must match the service's WSDL exactly, or the server rejects
    ''' or misroutes the call. Because the style is document/literal Wrapped, each VB parameter
    ''' name becomes an XML element name. Renaming a parameter changes the message, and the
    ''' server then binds that argument to its default. The same holds for every web method in
    ''' this class.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/select_tabelas_padrao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function select_tabelas_padrao(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal tbWhere As System.Data.DataTable, ByVal tbJoin As System.Data.DataTable, ByVal tbOrder As System.Data.DataTable, ByVal tbGroup As System.Data.DataTable) As System.Data.DataSet
        ' The string must equal this method's own name, because Invoke looks up the method by
        ' that name to read its SOAP attribute and parameter list. The array must list the
        ' arguments in declaration order. Each DataTable argument needs a TableName, since a
        ' DataTable without one cannot be serialized and the call throws before anything is
        ' sent.
        Dim results() As Object = Me.Invoke("select_tabelas_padrao", New Object() {wn_registro, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup})
        ' Element 0 holds the return value. CType yields Nothing if the service returned null,
        ' and throws InvalidCastException if the reply deserialized as some other type.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState. All calls to this method then share one completion event
    ''' with no tag, so overlapping calls cannot be told apart in the handler.
    ''' </summary>
    Public Overloads Sub select_tabelas_padraoAsync(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal tbWhere As System.Data.DataTable, ByVal tbJoin As System.Data.DataTable, ByVal tbOrder As System.Data.DataTable, ByVal tbGroup As System.Data.DataTable)
        ' Forwards the seven arguments in the same order to the overload that takes userState. If
        ' the web method gains a parameter, both overloads and the array inside the longer one
        ' must change together.
        Me.select_tabelas_padraoAsync(wn_registro, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call and hands back control at once. The only way a caller sees the result is the
    ''' select_tabelas_padraoCompleted event, which the private handler below raises once the reply,
    ''' a fault or a cancellation has come in.
    ''' </summary>
    Public Overloads Sub select_tabelas_padraoAsync(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal tbWhere As System.Data.DataTable, ByVal tbJoin As System.Data.DataTable, ByVal tbOrder As System.Data.DataTable, ByVal tbGroup As System.Data.DataTable, ByVal userState As Object)
        ' The completion delegate is created on the first async call and cached in the field.
        ' Every later call reuses that same delegate.
        If (Me.select_tabelas_padraoOperationCompleted Is Nothing) Then
            ' AddressOf binds the handler to this proxy instance. The cached callback therefore
            ' reads this instance's event field when the reply arrives, and is never shared with
            ' another proxy.
            Me.select_tabelas_padraoOperationCompleted = AddressOf Me.Onselect_tabelas_padraoOperationCompleted
        End If
        ' Returns at once; failures do not throw here but arrive later in the completion args'
        ' Error. The completion is posted through the SynchronizationContext current at this
        ' call. When started from a Windows Forms UI thread, the handler therefore runs on
        ' that UI thread.
        Me.InvokeAsync("select_tabelas_padrao", New Object() {wn_registro, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup}, Me.select_tabelas_padraoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This is the only route from the generic InvokeAsync completion to callers. It repackages the
    ''' base class's arguments into this operation's own event args type.
    ''' </summary>
    Private Sub Onselect_tabelas_padraoOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the result and any error are dropped without a trace. Handlers
        ' must be attached before the async call is started.
        If (Not (Me.select_tabelas_padraoCompletedEvent) Is Nothing) Then
            ' InvokeAsync always passes an InvokeCompletedEventArgs to this callback, so the
            ' cast cannot fail here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are handed through unchanged. UserState
            ' is the object given to the async call, so a distinct object per call lets a
            ' handler match each reply to its request.
            RaiseEvent select_tabelas_padraoCompleted(Me, New select_tabelas_padraoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same seven arguments as select_tabelas_padrao but is declared to return one
    ''' DataTable instead of a DataSet. Its SOAP action differs, so the server handles it as a
    ''' separate operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/select_tabelas_padrao_unica", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function select_tabelas_padrao_unica(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal tbWhere As System.Data.DataTable, ByVal tbJoin As System.Data.DataTable, ByVal tbOrder As System.Data.DataTable, ByVal tbGroup As System.Data.DataTable) As System.Data.DataTable
        ' Invoke blocks until the reply arrives. An unreachable server or an expired Timeout
        ' raises a WebException, and a fault returned by the server raises a SoapException.
        ' Neither is caught here, so callers of every synchronous method in this class must handle
        ' both.
        Dim results() As Object = Me.Invoke("select_tabelas_padrao_unica", New Object() {wn_registro, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup})
        ' The table is built from the reply XML and is a separate object from the tables passed
        ' in. Anything the server changed shows up only in this returned table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Without a userState, a handler cannot tell which request a reply belongs to. CancelAsync
    ''' also cannot single out this particular call.
    ''' </summary>
    Public Overloads Sub select_tabelas_padrao_unicaAsync(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal tbWhere As System.Data.DataTable, ByVal tbJoin As System.Data.DataTable, ByVal tbOrder As System.Data.DataTable, ByVal tbGroup As System.Data.DataTable)
        Me.select_tabelas_padrao_unicaAsync(wn_registro, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup, Nothing)
    End Sub
    
    ''' <summary>
    ''' The argument array holds references to the DataTable arguments, not copies. Changes made to
    ''' those tables before the request is written can still reach the message, so leave them
    ''' untouched until the completion event fires.
    ''' </summary>
    Public Overloads Sub select_tabelas_padrao_unicaAsync(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal tbWhere As System.Data.DataTable, ByVal tbJoin As System.Data.DataTable, ByVal tbOrder As System.Data.DataTable, ByVal tbGroup As System.Data.DataTable, ByVal userState As Object)
        If (Me.select_tabelas_padrao_unicaOperationCompleted Is Nothing) Then
            Me.select_tabelas_padrao_unicaOperationCompleted = AddressOf Me.Onselect_tabelas_padrao_unicaOperationCompleted
        End If
        ' Same lazily cached delegate pattern as above; this completion is raised on the
        ' captured SynchronizationContext as well.
        Me.InvokeAsync("select_tabelas_padrao_unica", New Object() {wn_registro, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup}, Me.select_tabelas_padrao_unicaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Results in the completion is the same object array the synchronous Invoke returns, with the
    ''' returned table at index 0.
    ''' </summary>
    Private Sub Onselect_tabelas_padrao_unicaOperationCompleted(ByVal arg As Object)
        ' Without a subscriber to the completed event, the reply and any error are discarded.
        If (Not (Me.select_tabelas_padrao_unicaCompletedEvent) Is Nothing) Then
            ' A failed or cancelled call also passes through here. In that case Error or Cancelled
            ' is set, and the contents of Results should not be relied on.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers run in the order they were attached. An exception thrown by one handler
            ' stops the handlers after it and propagates back out of this method.
            RaiseEvent select_tabelas_padrao_unicaCompleted(Me, New select_tabelas_padrao_unicaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Mixes scalar values with a table. wn_codigograde and wc_descricaograde each become their own
    ''' XML element beside the serialized tbAuxGrade.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCadastroGradeTamanho_salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCadastroGradeTamanho_salvar(ByVal wn_registro As Integer, ByVal wn_codigograde As Integer, ByVal wc_descricaograde As String, ByVal tbAuxGrade As System.Data.DataTable) As System.Data.DataTable
        ' The order here must be wn_registro, wn_codigograde, wc_descricaograde, tbAuxGrade. If
        ' the two Integer entries were swapped, serialization would still succeed, but each value
        ' would be sent under the other's element name.
        Dim results() As Object = Me.Invoke("frmCadastroGradeTamanho_salvar", New Object() {wn_registro, wn_codigograde, wc_descricaograde, tbAuxGrade})
        ' The declared return type must stay DataTable, because the reply is deserialized using
        ' the method's signature and the cast checks it again at run time.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Callers that save several records at once should use the overload with userState and give
    ''' each call its own object.
    ''' </summary>
    Public Overloads Sub frmCadastroGradeTamanho_salvarAsync(ByVal wn_registro As Integer, ByVal wn_codigograde As Integer, ByVal wc_descricaograde As String, ByVal tbAuxGrade As System.Data.DataTable)
        Me.frmCadastroGradeTamanho_salvarAsync(wn_registro, wn_codigograde, wc_descricaograde, tbAuxGrade, Nothing)
    End Sub
    
    ''' <summary>
    ''' No argument is checked on the client. Empty tables, zero codes or Nothing strings go to the
    ''' server as given, and any fault the server returns appears in the completion's Error.
    ''' </summary>
    Public Overloads Sub frmCadastroGradeTamanho_salvarAsync(ByVal wn_registro As Integer, ByVal wn_codigograde As Integer, ByVal wc_descricaograde As String, ByVal tbAuxGrade As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmCadastroGradeTamanho_salvarOperationCompleted Is Nothing) Then
            Me.frmCadastroGradeTamanho_salvarOperationCompleted = AddressOf Me.OnfrmCadastroGradeTamanho_salvarOperationCompleted
        End If
        ' This four-element array mirrors the one in the synchronous method. Both must be edited
        ' together when the web method's parameters change.
        Me.InvokeAsync("frmCadastroGradeTamanho_salvar", New Object() {wn_registro, wn_codigograde, wc_descricaograde, tbAuxGrade}, Me.frmCadastroGradeTamanho_salvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Reads nothing from the reply itself. Interpreting the returned table is left entirely to the
    ''' event's subscribers.
    ''' </summary>
    Private Sub OnfrmCadastroGradeTamanho_salvarOperationCompleted(ByVal arg As Object)
        ' VB keeps a hidden delegate field named after each event with the suffix Event. Testing
        ' it for Nothing checks whether any handler is attached.
        If (Not (Me.frmCadastroGradeTamanho_salvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmCadastroGradeTamanho_salvarCompleted(Me, New frmCadastroGradeTamanho_salvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' wn_tributos is the only Single parameter in this file. It is sent as an xs:float, so it
    ''' carries only about seven significant decimal digits.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCategoriasManutencao_IU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCategoriasManutencao_IU(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_tributos As Single, ByVal wn_pontos As Integer, ByVal wc_ncmpadrao As String) As System.Data.DataTable
        ' Any value converted to Single for wn_tributos loses precision first. For example,
        ' 16777217 becomes 16777216, because Single cannot hold every integer above 2^24.
        Dim results() As Object = Me.Invoke("frmCategoriasManutencao_IU", New Object() {wn_registro, wn_codigo, wc_descricao, wn_tributos, wn_pontos, wc_ncmpadrao})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Takes the same six parameters as the synchronous call, so callers can switch between
    ''' blocking and event-based use without reshaping their data.
    ''' </summary>
    Public Overloads Sub frmCategoriasManutencao_IUAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_tributos As Single, ByVal wn_pontos As Integer, ByVal wc_ncmpadrao As String)
        Me.frmCategoriasManutencao_IUAsync(wn_registro, wn_codigo, wc_descricao, wn_tributos, wn_pontos, wc_ncmpadrao, Nothing)
    End Sub
    
    ''' <summary>
    ''' If a call with the same non-Nothing userState is still pending, the base class throws
    ''' InvalidOperationException. Reuse a userState object only after its completion has fired.
    ''' </summary>
    Public Overloads Sub frmCategoriasManutencao_IUAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_tributos As Single, ByVal wn_pontos As Integer, ByVal wc_ncmpadrao As String, ByVal userState As Object)
        If (Me.frmCategoriasManutencao_IUOperationCompleted Is Nothing) Then
            Me.frmCategoriasManutencao_IUOperationCompleted = AddressOf Me.OnfrmCategoriasManutencao_IUOperationCompleted
        End If
        ' The Single argument goes into the array already rounded to single precision; boxing
        ' adds no further rounding.
        Me.InvokeAsync("frmCategoriasManutencao_IU", New Object() {wn_registro, wn_codigo, wc_descricao, wn_tributos, wn_pontos, wc_ncmpadrao}, Me.frmCategoriasManutencao_IUOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Cancelled is true when the call was stopped through CancelAsync with that call's userState.
    ''' The handler forwards the flag unchanged.
    ''' </summary>
    Private Sub OnfrmCategoriasManutencao_IUOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmCategoriasManutencao_IUCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmCategoriasManutencao_IUCompleted(Me, New frmCategoriasManutencao_IUCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' wn_vezes and tbDias are independent elements, and nothing on the client checks that they
    ''' agree. For example, wn_vezes 3 with a two-row tbDias is sent unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFormasPagamentoCompraManutencao_IU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFormasPagamentoCompraManutencao_IU(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_vezes As Integer, ByVal tbDias As System.Data.DataTable) As System.Data.DataTable
        ' results has a single element because none of the five parameters is ByRef. Output
        ' parameters, if there were any, would follow the return value at index 1 and up.
        Dim results() As Object = Me.Invoke("frmFormasPagamentoCompraManutencao_IU", New Object() {wn_registro, wn_codigo, wc_descricao, wn_vezes, tbDias})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' This shorter overload forwards to the one below with Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmFormasPagamentoCompraManutencao_IUAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_vezes As Integer, ByVal tbDias As System.Data.DataTable)
        Me.frmFormasPagamentoCompraManutencao_IUAsync(wn_registro, wn_codigo, wc_descricao, wn_vezes, tbDias, Nothing)
    End Sub
    
    Public Overloads Sub frmFormasPagamentoCompraManutencao_IUAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_vezes As Integer, ByVal tbDias As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmFormasPagamentoCompraManutencao_IUOperationCompleted Is Nothing) Then
            Me.frmFormasPagamentoCompraManutencao_IUOperationCompleted = AddressOf Me.OnfrmFormasPagamentoCompraManutencao_IUOperationCompleted
        End If
        ' tbDias also needs a TableName. In this async path, a serialization failure surfaces as
        ' the completion's Error rather than as an exception thrown from this call.
        Me.InvokeAsync("frmFormasPagamentoCompraManutencao_IU", New Object() {wn_registro, wn_codigo, wc_descricao, wn_vezes, tbDias}, Me.frmFormasPagamentoCompraManutencao_IUOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the completion of frmFormasPagamentoCompraManutencao_IU through its own event args
    ''' type, exactly as the other handlers do.
    ''' </summary>
    Private Sub OnfrmFormasPagamentoCompraManutencao_IUOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmFormasPagamentoCompraManutencao_IUCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFormasPagamentoCompraManutencao_IUCompleted(Me, New frmFormasPagamentoCompraManutencao_IUCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes two Integer codes plus tbLoja. Because both codes are plain Integers, passing them in
    ''' the wrong order would go unnoticed on the client.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmLojasManutencao_IU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmLojasManutencao_IU(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_codigoclientelordanor As Integer, ByVal tbLoja As System.Data.DataTable) As System.Data.DataTable
        ' wn_codigoclientelordanor is third in this array, matching its position in the
        ' declaration.
        Dim results() As Object = Me.Invoke("frmLojasManutencao_IU", New Object() {wn_registro, wn_codigo, wn_codigoclientelordanor, tbLoja})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' This short form passes no userState, so simultaneous calls cannot be told apart when their
    ''' replies arrive.
    ''' </summary>
    Public Overloads Sub frmLojasManutencao_IUAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_codigoclientelordanor As Integer, ByVal tbLoja As System.Data.DataTable)
        Me.frmLojasManutencao_IUAsync(wn_registro, wn_codigo, wn_codigoclientelordanor, tbLoja, Nothing)
    End Sub
    
    Public Overloads Sub frmLojasManutencao_IUAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_codigoclientelordanor As Integer, ByVal tbLoja As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmLojasManutencao_IUOperationCompleted Is Nothing) Then
            Me.frmLojasManutencao_IUOperationCompleted = AddressOf Me.OnfrmLojasManutencao_IUOperationCompleted
        End If
        ' The SynchronizationContext is captured here. A call started from a worker thread that
        ' has no context completes on a thread-pool thread, and its handler must then marshal any
        ' UI work itself.
        Me.InvokeAsync("frmLojasManutencao_IU", New Object() {wn_registro, wn_codigo, wn_codigoclientelordanor, tbLoja}, Me.frmLojasManutencao_IUOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' When the call was started on a UI thread, the event is raised there, so a handler may update
    ''' controls directly.
    ''' </summary>
    Private Sub OnfrmLojasManutencao_IUOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmLojasManutencao_IUCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmLojasManutencao_IUCompleted(Me, New frmLojasManutencao_IUCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the parameter name tbLoja, the same as frmLojasManutencao_IU. Each operation wraps its
    ''' elements in its own request element, so the two do not clash.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmLojas_Logo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmLojas_Logo(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbLoja As System.Data.DataTable) As System.Data.DataTable
        ' The table is written into the message with its schema and rows, so a large table makes a
        ' large request. That time counts against the proxy's Timeout, which is 100000
        ' milliseconds unless changed.
        Dim results() As Object = Me.Invoke("frmLojas_Logo", New Object() {wn_registro, wn_codigoloja, tbLoja})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmLojas_LogoAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbLoja As System.Data.DataTable)
        Me.frmLojas_LogoAsync(wn_registro, wn_codigoloja, tbLoja, Nothing)
    End Sub
    
    Public Overloads Sub frmLojas_LogoAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbLoja As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmLojas_LogoOperationCompleted Is Nothing) Then
            Me.frmLojas_LogoOperationCompleted = AddressOf Me.OnfrmLojas_LogoOperationCompleted
        End If
        ' Each call sends its own request. Two calls for the same wn_codigoloja may complete in
        ' either order.
        Me.InvokeAsync("frmLojas_Logo", New Object() {wn_registro, wn_codigoloja, tbLoja}, Me.frmLojas_LogoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmLojas_LogoCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnfrmLojas_LogoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmLojas_LogoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmLojas_LogoCompleted(Me, New frmLojas_LogoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' wc_cnpj is passed as a string exactly as given. The client neither formats nor validates its
    ''' contents.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMarcasManutencao_IU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMarcasManutencao_IU(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_cnpj As String, ByVal wn_codfornecedor As Integer) As System.Data.DataTable
        ' The five entries are wn_registro, wn_codigo, wc_descricao, wc_cnpj, wn_codfornecedor.
        ' The two strings are adjacent, so swapping them would not fail on the client.
        Dim results() As Object = Me.Invoke("frmMarcasManutencao_IU", New Object() {wn_registro, wn_codigo, wc_descricao, wc_cnpj, wn_codfornecedor})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Short form without userState. It forwards the five values unchanged.
    ''' </summary>
    Public Overloads Sub frmMarcasManutencao_IUAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_cnpj As String, ByVal wn_codfornecedor As Integer)
        Me.frmMarcasManutencao_IUAsync(wn_registro, wn_codigo, wc_descricao, wc_cnpj, wn_codfornecedor, Nothing)
    End Sub
    
    Public Overloads Sub frmMarcasManutencao_IUAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_cnpj As String, ByVal wn_codfornecedor As Integer, ByVal userState As Object)
        If (Me.frmMarcasManutencao_IUOperationCompleted Is Nothing) Then
            Me.frmMarcasManutencao_IUOperationCompleted = AddressOf Me.OnfrmMarcasManutencao_IUOperationCompleted
        End If
        ' Returns before the server has processed anything. Code that depends on the save having
        ' finished belongs in the completion handler.
        Me.InvokeAsync("frmMarcasManutencao_IU", New Object() {wn_registro, wn_codigo, wc_descricao, wc_cnpj, wn_codfornecedor}, Me.frmMarcasManutencao_IUOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards Results, Error, Cancelled and UserState into
    ''' frmMarcasManutencao_IUCompletedEventArgs.
    ''' </summary>
    Private Sub OnfrmMarcasManutencao_IUOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmMarcasManutencao_IUCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmMarcasManutencao_IUCompleted(Me, New frmMarcasManutencao_IUCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The method name and SOAP action start with a capital F. They must match the server exactly,
    ''' because SOAP actions and XML element names are case sensitive.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FrmMarcasRelacionarAutomatico", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FrmMarcasRelacionarAutomatico(ByVal wn_registro As Integer) As System.Data.DataTable
        ' A single-element array, because the web method declares a single parameter.
        Dim results() As Object = Me.Invoke("FrmMarcasRelacionarAutomatico", New Object() {wn_registro})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState along with the single argument.
    ''' </summary>
    Public Overloads Sub FrmMarcasRelacionarAutomaticoAsync(ByVal wn_registro As Integer)
        Me.FrmMarcasRelacionarAutomaticoAsync(wn_registro, Nothing)
    End Sub
    
    Public Overloads Sub FrmMarcasRelacionarAutomaticoAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        If (Me.FrmMarcasRelacionarAutomaticoOperationCompleted Is Nothing) Then
            Me.FrmMarcasRelacionarAutomaticoOperationCompleted = AddressOf Me.OnFrmMarcasRelacionarAutomaticoOperationCompleted
        End If
        ' This single-element array must stay in step with the one in the synchronous method.
        Me.InvokeAsync("FrmMarcasRelacionarAutomatico", New Object() {wn_registro}, Me.FrmMarcasRelacionarAutomaticoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises FrmMarcasRelacionarAutomaticoCompleted only when a subscriber exists.
    ''' </summary>
    Private Sub OnFrmMarcasRelacionarAutomaticoOperationCompleted(ByVal arg As Object)
        If (Not (Me.FrmMarcasRelacionarAutomaticoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent FrmMarcasRelacionarAutomaticoCompleted(Me, New FrmMarcasRelacionarAutomaticoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends two tables in one request. Both need a TableName, and they are serialized one after
    ''' the other in argument order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmOutrosParametrosComFTP_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmOutrosParametrosComFTP_Salvar(ByVal wn_registro As Integer, ByVal tbParametros As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        Dim results() As Object = Me.Invoke("frmOutrosParametrosComFTP_Salvar", New Object() {wn_registro, tbParametros, tbLojas})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmOutrosParametrosComFTP_SalvarAsync(ByVal wn_registro As Integer, ByVal tbParametros As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable)
        Me.frmOutrosParametrosComFTP_SalvarAsync(wn_registro, tbParametros, tbLojas, Nothing)
    End Sub
    
    Public Overloads Sub frmOutrosParametrosComFTP_SalvarAsync(ByVal wn_registro As Integer, ByVal tbParametros As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmOutrosParametrosComFTP_SalvarOperationCompleted Is Nothing) Then
            Me.frmOutrosParametrosComFTP_SalvarOperationCompleted = AddressOf Me.OnfrmOutrosParametrosComFTP_SalvarOperationCompleted
        End If
        ' tbParametros and tbLojas are held by reference in this array until the request is
        ' written.
        Me.InvokeAsync("frmOutrosParametrosComFTP_Salvar", New Object() {wn_registro, tbParametros, tbLojas}, Me.frmOutrosParametrosComFTP_SalvarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the completion of frmOutrosParametrosComFTP_Salvar to its subscribers.
    ''' </summary>
    Private Sub OnfrmOutrosParametrosComFTP_SalvarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmOutrosParametrosComFTP_SalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmOutrosParametrosComFTP_SalvarCompleted(Me, New frmOutrosParametrosComFTP_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes wn_diretorioraiz and wc_letraraiz without checking range or length. For example, -1
    ''' or an empty string is sent exactly as given.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmLojas_Letra", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmLojas_Letra(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_diretorioraiz As Integer, ByVal wc_letraraiz As String) As System.Data.DataTable
        ' The order is wn_registro, wn_codigoloja, wn_diretorioraiz, wc_letraraiz. The three
        ' Integers are adjacent, so a misordering among them would go unnoticed on the client.
        Dim results() As Object = Me.Invoke("frmLojas_Letra", New Object() {wn_registro, wn_codigoloja, wn_diretorioraiz, wc_letraraiz})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmLojas_LetraAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_diretorioraiz As Integer, ByVal wc_letraraiz As String)
        Me.frmLojas_LetraAsync(wn_registro, wn_codigoloja, wn_diretorioraiz, wc_letraraiz, Nothing)
    End Sub
    
    Public Overloads Sub frmLojas_LetraAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_diretorioraiz As Integer, ByVal wc_letraraiz As String, ByVal userState As Object)
        If (Me.frmLojas_LetraOperationCompleted Is Nothing) Then
            Me.frmLojas_LetraOperationCompleted = AddressOf Me.OnfrmLojas_LetraOperationCompleted
        End If
        ' Like the other async calls, this returns at once, and any fault arrives later in the
        ' completion's Error.
        Me.InvokeAsync("frmLojas_Letra", New Object() {wn_registro, wn_codigoloja, wn_diretorioraiz, wc_letraraiz}, Me.frmLojas_LetraOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmLojas_LetraCompleted with the reply only if a handler is attached.
    ''' </summary>
    Private Sub OnfrmLojas_LetraOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmLojas_LetraCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmLojas_LetraCompleted(Me, New frmLojas_LetraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a DataSet rather than a DataTable, so the reply can hold several tables. Callers
    ''' reach them through its Tables collection.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmListagemCaixaImprimeFechamento", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmListagemCaixaImprimeFechamento(ByVal wn_registro As Integer, ByVal wn_codigocaixa As Integer) As System.Data.DataSet
        ' Called on a UI thread, this blocking call freezes the window until the reply arrives or
        ' Timeout expires. The Async variants avoid that.
        Dim results() As Object = Me.Invoke("frmListagemCaixaImprimeFechamento", New Object() {wn_registro, wn_codigocaixa})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmListagemCaixaImprimeFechamentoAsync(ByVal wn_registro As Integer, ByVal wn_codigocaixa As Integer)
        Me.frmListagemCaixaImprimeFechamentoAsync(wn_registro, wn_codigocaixa, Nothing)
    End Sub
    
    Public Overloads Sub frmListagemCaixaImprimeFechamentoAsync(ByVal wn_registro As Integer, ByVal wn_codigocaixa As Integer, ByVal userState As Object)
        If (Me.frmListagemCaixaImprimeFechamentoOperationCompleted Is Nothing) Then
            Me.frmListagemCaixaImprimeFechamentoOperationCompleted = AddressOf Me.OnfrmListagemCaixaImprimeFechamentoOperationCompleted
        End If
        ' Repeated async calls with the same wn_codigocaixa each send their own request.
        ' Nothing here merges or skips duplicates.
        Me.InvokeAsync("frmListagemCaixaImprimeFechamento", New Object() {wn_registro, wn_codigocaixa}, Me.frmListagemCaixaImprimeFechamentoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmListagemCaixaImprimeFechamentoOperationCompleted(ByVal arg As Object)
        ' An unsubscribed completion loses the report and any error silently.
        If (Not (Me.frmListagemCaixaImprimeFechamentoCompletedEvent) Is Nothing) Then
            ' The cast and forwarding follow the same pattern as every other handler here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmListagemCaixaImprimeFechamentoCompleted(Me, New frmListagemCaixaImprimeFechamentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The only method in this file that takes a Date. It is serialized as an xs:dateTime, so the
    ''' time of day in wd_datacaixa is sent too. A Date left at its default value is still sent as a
    ''' value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmListagemCaixaImprimeFechamentoEstacoes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmListagemCaixaImprimeFechamentoEstacoes(ByVal wn_registro As Integer, ByVal wc_estacao As String, ByVal wd_datacaixa As Date, ByVal wn_loja As Integer) As System.Data.DataSet
        ' The order is wn_registro, wc_estacao, wd_datacaixa, wn_loja. Any reordering changes
        ' which element receives which value.
        Dim results() As Object = Me.Invoke("frmListagemCaixaImprimeFechamentoEstacoes", New Object() {wn_registro, wc_estacao, wd_datacaixa, wn_loja})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards the four values with Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmListagemCaixaImprimeFechamentoEstacoesAsync(ByVal wn_registro As Integer, ByVal wc_estacao As String, ByVal wd_datacaixa As Date, ByVal wn_loja As Integer)
        Me.frmListagemCaixaImprimeFechamentoEstacoesAsync(wn_registro, wc_estacao, wd_datacaixa, wn_loja, Nothing)
    End Sub
    
    Public Overloads Sub frmListagemCaixaImprimeFechamentoEstacoesAsync(ByVal wn_registro As Integer, ByVal wc_estacao As String, ByVal wd_datacaixa As Date, ByVal wn_loja As Integer, ByVal userState As Object)
        ' Lazily caches the completion delegate like the other async methods, so repeated
        ' calls do not allocate a new one.
        If (Me.frmListagemCaixaImprimeFechamentoEstacoesOperationCompleted Is Nothing) Then
            ' The callback field for this operation is filled on first use and kept for the life
            ' of the proxy.
            Me.frmListagemCaixaImprimeFechamentoEstacoesOperationCompleted = AddressOf Me.OnfrmListagemCaixaImprimeFechamentoEstacoesOperationCompleted
        End If
        ' The returned DataSet reaches subscribers through the completion's Results, not through a
        ' return value.
        Me.InvokeAsync("frmListagemCaixaImprimeFechamentoEstacoes", New Object() {wn_registro, wc_estacao, wd_datacaixa, wn_loja}, Me.frmListagemCaixaImprimeFechamentoEstacoesOperationCompleted, userState)
    End Sub
    
End Class
