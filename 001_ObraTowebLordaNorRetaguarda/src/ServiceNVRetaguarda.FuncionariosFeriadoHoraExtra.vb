' Client-side SOAP proxy methods that send requests to a remote web service and hand back
' DataTable, DataSet or Integer results. Most operations have the same three pieces. A blocking
' method passes its arguments to Invoke under the operation name and casts the first returned
' value. A pair of Async overloads passes the same arguments to InvokeAsync with a callback
' delegate created on first use. A private completion handler turns the framework's
' InvokeCompletedEventArgs into a typed event. The blocking and Async paths share only the SOAP
' metadata on the blocking method, which Invoke and InvokeAsync look up by the name string, so
' that string must match the method name exactly.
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
    ''' Completion callback for the dsDRE_carregar_valores asynchronous call. InvokeAsync posts it
    ''' with an InvokeCompletedEventArgs boxed as Object once a reply, a fault or a cancellation
    ''' arrives, so success and failure both come through this path.
    ''' </summary>
    Private Sub OndsDRE_carregar_valoresOperationCompleted(ByVal arg As Object)
        ' dsDRE_carregar_valoresCompletedEvent is the hidden delegate field Visual Basic creates
        ' for the event. With no handler attached it is Nothing, and the reply is dropped without
        ' building an event-args object.
        If (Not (Me.dsDRE_carregar_valoresCompletedEvent) Is Nothing) Then
            ' The narrowing cast holds for callbacks posted by InvokeAsync, which passes an
            ' InvokeCompletedEventArgs. Results holds the deserialized return values and Error
            ' holds any fault or transport exception.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are forwarded unchanged. A subscriber has to check
            ' Error and Cancelled before reading a result, and can use UserState to match this
            ' reply to the call that started it when several are in flight.
            RaiseEvent dsDRE_carregar_valoresCompleted(Me, New dsDRE_carregar_valoresCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal, wrapped binding. The request body is one element named after the operation
    ''' in the tempuri.org namespace, and its children are named after this method's parameters, so
    ''' renaming wn_registro changes the XML the service receives. The first string is sent as the
    ''' SOAPAction header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsDRE_configurar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsDRE_configurar(ByVal wn_registro As Integer) As System.Data.DataTable
        ' Invoke serializes the array position by position against this method's parameter list
        ' and blocks until the reply is read. A SOAP fault surfaces as a SoapException and a
        ' transport failure as a WebException, both thrown to the caller.
        Dim results() As Object = Me.Invoke("dsDRE_configurar", New Object() {wn_registro})
        ' results(0) is the deserialized return element. Out values would follow at higher
        ' indexes, but this operation declares none, so only index 0 is read.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Convenience overload: dsDRE_configurarAsync(7) does the same as dsDRE_configurarAsync(7,
    ''' Nothing), so the completed event reports UserState as Nothing.
    ''' </summary>
    Public Overloads Sub dsDRE_configurarAsync(ByVal wn_registro As Integer)
        Me.dsDRE_configurarAsync(wn_registro, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once and never yields the DataTable directly. The result comes back only through
    ''' the dsDRE_configurarCompleted event, raised from OndsDRE_configurarOperationCompleted.
    ''' </summary>
    Public Overloads Sub dsDRE_configurarAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        ' The SendOrPostCallback is created on the first Async call and cached in this field, so
        ' later calls reuse the same delegate instead of allocating a new one.
        If (Me.dsDRE_configurarOperationCompleted Is Nothing) Then
            Me.dsDRE_configurarOperationCompleted = AddressOf Me.OndsDRE_configurarOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so with a Windows Forms
        ' caller the completion handler and the event run on the UI thread. A distinct userState
        ' per concurrent call lets handlers tell replies apart and lets CancelAsync target one
        ' call.
        Me.InvokeAsync("dsDRE_configurar", New Object() {wn_registro}, Me.dsDRE_configurarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the framework's results in dsDRE_configurarCompletedEventArgs, whose Results array
    ''' carries the DataTable at index 0 when Error is Nothing.
    ''' </summary>
    Private Sub OndsDRE_configurarOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsDRE_configurarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsDRE_configurarCompleted(Me, New dsDRE_configurarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The only operation here whose reply is a scalar, so its return element is converted straight
    ''' to Integer instead of a table.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmDigitalFuncionario_CodigoTipoFoto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmDigitalFuncionario_CodigoTipoFoto(ByVal wn_registro As Integer) As Integer
        Dim results() As Object = Me.Invoke("frmDigitalFuncionario_CodigoTipoFoto", New Object() {wn_registro})
        ' CType unboxes the returned Integer. If results(0) were Nothing, the conversion would
        ' yield 0, so a 0 from this method does not on its own tell an empty reply from a real
        ' value.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards to the two-argument overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmDigitalFuncionario_CodigoTipoFotoAsync(ByVal wn_registro As Integer)
        Me.frmDigitalFuncionario_CodigoTipoFotoAsync(wn_registro, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate caching as the other Async starters, using this operation's own field so
    ''' completions of different operations never cross.
    ''' </summary>
    Public Overloads Sub frmDigitalFuncionario_CodigoTipoFotoAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        If (Me.frmDigitalFuncionario_CodigoTipoFotoOperationCompleted Is Nothing) Then
            Me.frmDigitalFuncionario_CodigoTipoFotoOperationCompleted = AddressOf Me.OnfrmDigitalFuncionario_CodigoTipoFotoOperationCompleted
        End If
        ' The arguments are packed in the same order as the synchronous method's parameters, and
        ' InvokeAsync maps them by that order, not by name, so both arrays must stay in step.
        Me.InvokeAsync("frmDigitalFuncionario_CodigoTipoFoto", New Object() {wn_registro}, Me.frmDigitalFuncionario_CodigoTipoFotoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs only for frmDigitalFuncionario_CodigoTipoFoto calls, because only that Async method
    ''' hands this delegate to InvokeAsync.
    ''' </summary>
    Private Sub OnfrmDigitalFuncionario_CodigoTipoFotoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmDigitalFuncionario_CodigoTipoFotoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmDigitalFuncionario_CodigoTipoFotoCompleted(Me, New frmDigitalFuncionario_CodigoTipoFotoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends two DataTables in one request. Each is written as XML with its schema and rows, and a
    ''' DataTable without a TableName cannot be serialized, so tbFotos and tbLojas both need a name
    ''' before the call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmDigital_ManutencaoFotos_FTP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmDigital_ManutencaoFotos_FTP(ByVal wn_registro As Integer, ByVal wc_operacao As String, ByVal wn_codigo As Integer, ByVal wn_codmodelocor As Integer, ByVal tbFotos As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' tbFotos and tbLojas sit at indexes 4 and 5. Swapping them would still compile and
        ' serialize, because both are DataTables, but the service would receive each table under
        ' the other's element.
        Dim results() As Object = Me.Invoke("frmDigital_ManutencaoFotos_FTP", New Object() {wn_registro, wc_operacao, wn_codigo, wn_codmodelocor, tbFotos, tbLojas})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Seven-argument form of the call. It differs from the eight-argument overload only in passing
    ''' Nothing as userState.
    ''' </summary>
    Public Overloads Sub frmDigital_ManutencaoFotos_FTPAsync(ByVal wn_registro As Integer, ByVal wc_operacao As String, ByVal wn_codigo As Integer, ByVal wn_codmodelocor As Integer, ByVal tbFotos As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable)
        Me.frmDigital_ManutencaoFotos_FTPAsync(wn_registro, wc_operacao, wn_codigo, wn_codmodelocor, tbFotos, tbLojas, Nothing)
    End Sub
    
    Public Overloads Sub frmDigital_ManutencaoFotos_FTPAsync(ByVal wn_registro As Integer, ByVal wc_operacao As String, ByVal wn_codigo As Integer, ByVal wn_codmodelocor As Integer, ByVal tbFotos As System.Data.DataTable, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmDigital_ManutencaoFotos_FTPOperationCompleted Is Nothing) Then
            Me.frmDigital_ManutencaoFotos_FTPOperationCompleted = AddressOf Me.OnfrmDigital_ManutencaoFotos_FTPOperationCompleted
        End If
        ' userState is InvokeAsync's own argument, not part of the array. It is never sent to the
        ' service and only comes back in the completed event.
        Me.InvokeAsync("frmDigital_ManutencaoFotos_FTP", New Object() {wn_registro, wc_operacao, wn_codigo, wn_codmodelocor, tbFotos, tbLojas}, Me.frmDigital_ManutencaoFotos_FTPOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmDigital_ManutencaoFotos_FTPCompleted on the captured context once the reply or
    ''' error is in.
    ''' </summary>
    Private Sub OnfrmDigital_ManutencaoFotos_FTPOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmDigital_ManutencaoFotos_FTPCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmDigital_ManutencaoFotos_FTPCompleted(Me, New frmDigital_ManutencaoFotos_FTPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Ten values go out in one request: nine Integers and the string wc_obs, all under element
    ''' names taken from these parameter names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPagamenosLojaEditar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPagamenosLojaEditar(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_obs As String, ByVal wn_codmovimentonovo As Integer, ByVal wn_codmovimentoantigo As Integer, ByVal wn_codigocpnota As Integer, ByVal wn_codgrupo As Integer, ByVal wn_codsubgrupo As Integer, ByVal wn_codlocal As Integer, ByVal wn_codformapagto As Integer) As System.Data.DataTable
        ' Position matters: index 3 always becomes wn_codmovimentonovo and index 4
        ' wn_codmovimentoantigo. Both are Integer, so a swap would compile and run while sending
        ' the two codes reversed.
        Dim results() As Object = Me.Invoke("frmPagamenosLojaEditar", New Object() {wn_registro, wn_codigo, wc_obs, wn_codmovimentonovo, wn_codmovimentoantigo, wn_codigocpnota, wn_codgrupo, wn_codsubgrupo, wn_codlocal, wn_codformapagto})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Ten-argument convenience form that supplies Nothing as userState to the full overload.
    ''' </summary>
    Public Overloads Sub frmPagamenosLojaEditarAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_obs As String, ByVal wn_codmovimentonovo As Integer, ByVal wn_codmovimentoantigo As Integer, ByVal wn_codigocpnota As Integer, ByVal wn_codgrupo As Integer, ByVal wn_codsubgrupo As Integer, ByVal wn_codlocal As Integer, ByVal wn_codformapagto As Integer)
        Me.frmPagamenosLojaEditarAsync(wn_registro, wn_codigo, wc_obs, wn_codmovimentonovo, wn_codmovimentoantigo, wn_codigocpnota, wn_codgrupo, wn_codsubgrupo, wn_codlocal, wn_codformapagto, Nothing)
    End Sub
    
    Public Overloads Sub frmPagamenosLojaEditarAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_obs As String, ByVal wn_codmovimentonovo As Integer, ByVal wn_codmovimentoantigo As Integer, ByVal wn_codigocpnota As Integer, ByVal wn_codgrupo As Integer, ByVal wn_codsubgrupo As Integer, ByVal wn_codlocal As Integer, ByVal wn_codformapagto As Integer, ByVal userState As Object)
        If (Me.frmPagamenosLojaEditarOperationCompleted Is Nothing) Then
            Me.frmPagamenosLojaEditarOperationCompleted = AddressOf Me.OnfrmPagamenosLojaEditarOperationCompleted
        End If
        ' The array holds exactly ten entries, matching the synchronous method, with userState
        ' passed separately.
        Me.InvokeAsync("frmPagamenosLojaEditar", New Object() {wn_registro, wn_codigo, wc_obs, wn_codmovimentonovo, wn_codmovimentoantigo, wn_codigocpnota, wn_codgrupo, wn_codsubgrupo, wn_codlocal, wn_codformapagto}, Me.frmPagamenosLojaEditarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Any exception from the call reaches subscribers only inside the event args, never as a throw
    ''' from this handler.
    ''' </summary>
    Private Sub OnfrmPagamenosLojaEditarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmPagamenosLojaEditarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmPagamenosLojaEditarCompleted(Me, New frmPagamenosLojaEditarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' tbParcelas is sent as XML, not by reference. Changes the service makes to its rows do not
    ''' flow back into the caller's table, and the only data returned is the DataTable in
    ''' results(0).
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConciliacaoEditar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConciliacaoEditar(ByVal wn_registro As Integer, ByVal tbParcelas As System.Data.DataTable) As System.Data.DataTable
        ' Two values in declared order: the Integer, then the table.
        Dim results() As Object = Me.Invoke("frmConciliacaoEditar", New Object() {wn_registro, tbParcelas})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmConciliacaoEditarAsync(ByVal wn_registro As Integer, ByVal tbParcelas As System.Data.DataTable)
        Me.frmConciliacaoEditarAsync(wn_registro, tbParcelas, Nothing)
    End Sub
    
    ''' <summary>
    ''' tbParcelas is only referenced by the argument array until serialization. Editing the table
    ''' before the request is written could change what gets sent.
    ''' </summary>
    Public Overloads Sub frmConciliacaoEditarAsync(ByVal wn_registro As Integer, ByVal tbParcelas As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmConciliacaoEditarOperationCompleted Is Nothing) Then
            Me.frmConciliacaoEditarOperationCompleted = AddressOf Me.OnfrmConciliacaoEditarOperationCompleted
        End If
        Me.InvokeAsync("frmConciliacaoEditar", New Object() {wn_registro, tbParcelas}, Me.frmConciliacaoEditarOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmConciliacaoEditarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmConciliacaoEditarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmConciliacaoEditarCompleted(Me, New frmConciliacaoEditarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' wd_data is a Date and is serialized as xs:dateTime, so any time-of-day part travels with it,
    ''' and depending on its Kind an offset may be written too.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConciliacaoBaixaEstornaParcela", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConciliacaoBaixaEstornaParcela(ByVal wn_registro As Integer, ByVal tbBaixa As System.Data.DataTable, ByVal wn_tipo As Integer, ByVal wd_data As Date) As System.Data.DataTable
        ' wn_tipo is a plain Integer on the wire. Its meaning is set by the service, and the proxy
        ' does no range check on it.
        Dim results() As Object = Me.Invoke("frmConciliacaoBaixaEstornaParcela", New Object() {wn_registro, tbBaixa, wn_tipo, wd_data})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmConciliacaoBaixaEstornaParcelaAsync(ByVal wn_registro As Integer, ByVal tbBaixa As System.Data.DataTable, ByVal wn_tipo As Integer, ByVal wd_data As Date)
        Me.frmConciliacaoBaixaEstornaParcelaAsync(wn_registro, tbBaixa, wn_tipo, wd_data, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the same request without blocking, and reports through
    ''' frmConciliacaoBaixaEstornaParcelaCompleted.
    ''' </summary>
    Public Overloads Sub frmConciliacaoBaixaEstornaParcelaAsync(ByVal wn_registro As Integer, ByVal tbBaixa As System.Data.DataTable, ByVal wn_tipo As Integer, ByVal wd_data As Date, ByVal userState As Object)
        If (Me.frmConciliacaoBaixaEstornaParcelaOperationCompleted Is Nothing) Then
            Me.frmConciliacaoBaixaEstornaParcelaOperationCompleted = AddressOf Me.OnfrmConciliacaoBaixaEstornaParcelaOperationCompleted
        End If
        Me.InvokeAsync("frmConciliacaoBaixaEstornaParcela", New Object() {wn_registro, tbBaixa, wn_tipo, wd_data}, Me.frmConciliacaoBaixaEstornaParcelaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmConciliacaoBaixaEstornaParcelaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmConciliacaoBaixaEstornaParcelaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmConciliacaoBaixaEstornaParcelaCompleted(Me, New frmConciliacaoBaixaEstornaParcelaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Extends the previous operation's argument list with tbExtrato and wn_usuario. The two are
    ''' separate SOAP operations with separate action headers, and calling one never calls the
    ''' other.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConciliacaoBaixaEstornaParcelaNovo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConciliacaoBaixaEstornaParcelaNovo(ByVal wn_registro As Integer, ByVal tbBaixa As System.Data.DataTable, ByVal wn_tipo As Integer, ByVal wd_data As Date, ByVal tbExtrato As System.Data.DataTable, ByVal wn_usuario As Integer) As System.Data.DataTable
        ' Six values in declared order, with the two tables at indexes 1 and 4 separated by the
        ' scalar arguments.
        Dim results() As Object = Me.Invoke("frmConciliacaoBaixaEstornaParcelaNovo", New Object() {wn_registro, tbBaixa, wn_tipo, wd_data, tbExtrato, wn_usuario})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmConciliacaoBaixaEstornaParcelaNovoAsync(ByVal wn_registro As Integer, ByVal tbBaixa As System.Data.DataTable, ByVal wn_tipo As Integer, ByVal wd_data As Date, ByVal tbExtrato As System.Data.DataTable, ByVal wn_usuario As Integer)
        Me.frmConciliacaoBaixaEstornaParcelaNovoAsync(wn_registro, tbBaixa, wn_tipo, wd_data, tbExtrato, wn_usuario, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses its own cached callback field, distinct from the one for
    ''' frmConciliacaoBaixaEstornaParcela, so the two events are never confused.
    ''' </summary>
    Public Overloads Sub frmConciliacaoBaixaEstornaParcelaNovoAsync(ByVal wn_registro As Integer, ByVal tbBaixa As System.Data.DataTable, ByVal wn_tipo As Integer, ByVal wd_data As Date, ByVal tbExtrato As System.Data.DataTable, ByVal wn_usuario As Integer, ByVal userState As Object)
        If (Me.frmConciliacaoBaixaEstornaParcelaNovoOperationCompleted Is Nothing) Then
            Me.frmConciliacaoBaixaEstornaParcelaNovoOperationCompleted = AddressOf Me.OnfrmConciliacaoBaixaEstornaParcelaNovoOperationCompleted
        End If
        Me.InvokeAsync("frmConciliacaoBaixaEstornaParcelaNovo", New Object() {wn_registro, tbBaixa, wn_tipo, wd_data, tbExtrato, wn_usuario}, Me.frmConciliacaoBaixaEstornaParcelaNovoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the Novo operation only, raising
    ''' frmConciliacaoBaixaEstornaParcelaNovoCompleted.
    ''' </summary>
    Private Sub OnfrmConciliacaoBaixaEstornaParcelaNovoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmConciliacaoBaixaEstornaParcelaNovoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmConciliacaoBaixaEstornaParcelaNovoCompleted(Me, New frmConciliacaoBaixaEstornaParcelaNovoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The date, its description text and the tbLojas table travel in one request. An empty tbLojas
    ''' is still sent, as a table with its schema and no rows.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFuncFeriadoIncluir", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFuncFeriadoIncluir(ByVal wn_registro As Integer, ByVal wd_dtferiado As Date, ByVal wc_descricao As String, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' Four values, the DataTable last, matching the parameter order.
        Dim results() As Object = Me.Invoke("frmFuncFeriadoIncluir", New Object() {wn_registro, wd_dtferiado, wc_descricao, tbLojas})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmFuncFeriadoIncluirAsync(ByVal wn_registro As Integer, ByVal wd_dtferiado As Date, ByVal wc_descricao As String, ByVal tbLojas As System.Data.DataTable)
        Me.frmFuncFeriadoIncluirAsync(wn_registro, wd_dtferiado, wc_descricao, tbLojas, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily binds OnfrmFuncFeriadoIncluirOperationCompleted, then queues the request on the
    ''' framework's background path.
    ''' </summary>
    Public Overloads Sub frmFuncFeriadoIncluirAsync(ByVal wn_registro As Integer, ByVal wd_dtferiado As Date, ByVal wc_descricao As String, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmFuncFeriadoIncluirOperationCompleted Is Nothing) Then
            Me.frmFuncFeriadoIncluirOperationCompleted = AddressOf Me.OnfrmFuncFeriadoIncluirOperationCompleted
        End If
        Me.InvokeAsync("frmFuncFeriadoIncluir", New Object() {wn_registro, wd_dtferiado, wc_descricao, tbLojas}, Me.frmFuncFeriadoIncluirOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmFuncFeriadoIncluirOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmFuncFeriadoIncluirCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFuncFeriadoIncluirCompleted(Me, New frmFuncFeriadoIncluirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes an existing wn_codigo together with a table, in contrast to the previous operation,
    ''' which sends a date and a description.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFuncFeriadoLoja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFuncFeriadoLoja(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' For example, frmFuncFeriadoLoja(r, 12, tb) sends the array {r, 12, tb}, and the service
        ' answers with the DataTable cast below.
        Dim results() As Object = Me.Invoke("frmFuncFeriadoLoja", New Object() {wn_registro, wn_codigo, tbLojas})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmFuncFeriadoLojaAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal tbLojas As System.Data.DataTable)
        Me.frmFuncFeriadoLojaAsync(wn_registro, wn_codigo, tbLojas, Nothing)
    End Sub
    
    ''' <summary>
    ''' The three-argument overload reaches here with userState Nothing.
    ''' </summary>
    Public Overloads Sub frmFuncFeriadoLojaAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmFuncFeriadoLojaOperationCompleted Is Nothing) Then
            Me.frmFuncFeriadoLojaOperationCompleted = AddressOf Me.OnfrmFuncFeriadoLojaOperationCompleted
        End If
        Me.InvokeAsync("frmFuncFeriadoLoja", New Object() {wn_registro, wn_codigo, tbLojas}, Me.frmFuncFeriadoLojaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmFuncFeriadoLojaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmFuncFeriadoLojaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFuncFeriadoLojaCompleted(Me, New frmFuncFeriadoLojaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two Integers and a Date with no table, so this request carries no DataTable schema and is
    ''' small compared with the table-based calls.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFuncLancaHoraExtra", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFuncLancaHoraExtra(ByVal wn_registro As Integer, ByVal wd_dthrextra As Date, ByVal wn_loja As Integer) As System.Data.DataTable
        ' wd_dthrextra is sent whole, time of day included, as xs:dateTime.
        Dim results() As Object = Me.Invoke("frmFuncLancaHoraExtra", New Object() {wn_registro, wd_dthrextra, wn_loja})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmFuncLancaHoraExtraAsync(ByVal wn_registro As Integer, ByVal wd_dthrextra As Date, ByVal wn_loja As Integer)
        Me.frmFuncLancaHoraExtraAsync(wn_registro, wd_dthrextra, wn_loja, Nothing)
    End Sub
    
    ''' <summary>
    ''' The result arrives only in frmFuncLancaHoraExtraCompleted, whose args also echo back the
    ''' userState given here.
    ''' </summary>
    Public Overloads Sub frmFuncLancaHoraExtraAsync(ByVal wn_registro As Integer, ByVal wd_dthrextra As Date, ByVal wn_loja As Integer, ByVal userState As Object)
        If (Me.frmFuncLancaHoraExtraOperationCompleted Is Nothing) Then
            Me.frmFuncLancaHoraExtraOperationCompleted = AddressOf Me.OnfrmFuncLancaHoraExtraOperationCompleted
        End If
        Me.InvokeAsync("frmFuncLancaHoraExtra", New Object() {wn_registro, wd_dthrextra, wn_loja}, Me.frmFuncLancaHoraExtraOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmFuncLancaHoraExtraOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmFuncLancaHoraExtraCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFuncLancaHoraExtraCompleted(Me, New frmFuncLancaHoraExtraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' wn_coef is a Single and keeps about seven significant digits. For example, 1.5 travels
    ''' exactly, while 1.1 is held as 1.10000002384185791015625, so the service sees the nearest
    ''' float rather than the decimal that was typed.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFuncHoraExtraManutencao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFuncHoraExtraManutencao(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wd_data As Date, ByVal wc_h1 As String, ByVal wc_h2 As String, ByVal wc_h3 As String, ByVal wc_h4 As String, ByVal wn_minutos As Integer, ByVal wn_coef As Single, ByVal wl_excluir As Boolean) As System.Data.DataTable
        ' Ten values in order. wc_h1 to wc_h4 are free strings whose format the proxy never
        ' checks, and wl_excluir goes as an xs:boolean on this same request.
        Dim results() As Object = Me.Invoke("frmFuncHoraExtraManutencao", New Object() {wn_registro, wn_codfunc, wd_data, wc_h1, wc_h2, wc_h3, wc_h4, wn_minutos, wn_coef, wl_excluir})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    Public Overloads Sub frmFuncHoraExtraManutencaoAsync(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wd_data As Date, ByVal wc_h1 As String, ByVal wc_h2 As String, ByVal wc_h3 As String, ByVal wc_h4 As String, ByVal wn_minutos As Integer, ByVal wn_coef As Single, ByVal wl_excluir As Boolean)
        Me.frmFuncHoraExtraManutencaoAsync(wn_registro, wn_codfunc, wd_data, wc_h1, wc_h2, wc_h3, wc_h4, wn_minutos, wn_coef, wl_excluir, Nothing)
    End Sub
    
    ''' <summary>
    ''' Forwards all ten values unchanged, so the same rounding of wn_coef applies on the
    ''' asynchronous path.
    ''' </summary>
    Public Overloads Sub frmFuncHoraExtraManutencaoAsync(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wd_data As Date, ByVal wc_h1 As String, ByVal wc_h2 As String, ByVal wc_h3 As String, ByVal wc_h4 As String, ByVal wn_minutos As Integer, ByVal wn_coef As Single, ByVal wl_excluir As Boolean, ByVal userState As Object)
        If (Me.frmFuncHoraExtraManutencaoOperationCompleted Is Nothing) Then
            Me.frmFuncHoraExtraManutencaoOperationCompleted = AddressOf Me.OnfrmFuncHoraExtraManutencaoOperationCompleted
        End If
        Me.InvokeAsync("frmFuncHoraExtraManutencao", New Object() {wn_registro, wn_codfunc, wd_data, wc_h1, wc_h2, wc_h3, wc_h4, wn_minutos, wn_coef, wl_excluir}, Me.frmFuncHoraExtraManutencaoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Delivers the outcome of frmFuncHoraExtraManutencao, including any fault captured in Error.
    ''' </summary>
    Private Sub OnfrmFuncHoraExtraManutencaoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmFuncHoraExtraManutencaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFuncHoraExtraManutencaoCompleted(Me, New frmFuncHoraExtraManutencaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The only operation here that returns a whole DataSet, so one reply can carry several tables
    ''' and the relations between them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFolhaFechamentoVendas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFolhaFechamentoVendas(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("frmFolhaFechamentoVendas", New Object() {wn_registro, wn_codloja, wn_mes, wn_ano})
        ' The cast is to DataSet, not DataTable. The number and names of its tables come from the
        ' service reply, so callers should look them up, not assume them.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub frmFolhaFechamentoVendasAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer)
        Me.frmFolhaFechamentoVendasAsync(wn_registro, wn_codloja, wn_mes, wn_ano, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy callback binding, tied to frmFolhaFechamentoVendas.
    ''' </summary>
    Public Overloads Sub frmFolhaFechamentoVendasAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal userState As Object)
        If (Me.frmFolhaFechamentoVendasOperationCompleted Is Nothing) Then
            Me.frmFolhaFechamentoVendasOperationCompleted = AddressOf Me.OnfrmFolhaFechamentoVendasOperationCompleted
        End If
        Me.InvokeAsync("frmFolhaFechamentoVendas", New Object() {wn_registro, wn_codloja, wn_mes, wn_ano}, Me.frmFolhaFechamentoVendasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The typed args expose the DataSet from Results(0) once Error and Cancelled show success.
    ''' </summary>
    Private Sub OnfrmFolhaFechamentoVendasOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmFolhaFechamentoVendasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFolhaFechamentoVendasCompleted(Me, New frmFolhaFechamentoVendasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends two DataTables along with month, year and wn_codlanca. As with every Invoke here, the
    ''' calling thread is blocked until the whole reply has been read.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFuncLancamentoVerbaAutomatica", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFuncLancamentoVerbaAutomatica(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_codlanca As Integer, ByVal tbFuncionario As System.Data.DataTable, ByVal tbEnvio As System.Data.DataTable) As System.Data.DataTable
        ' The proxy does no range check on wn_mes or wn_ano. A month value such as 13 is sent as
        ' is, and only the service can reject it.
        Dim results() As Object = Me.Invoke("frmFuncLancamentoVerbaAutomatica", New Object() {wn_registro, wn_mes, wn_ano, wn_codlanca, tbFuncionario, tbEnvio})
        ' Reached only when Invoke returns normally. A SOAP fault thrown by Invoke leaves the
        ' method before this cast.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
End Class
