' Exposes remote SOAP operations as local methods, each in three shapes: a blocking function, two
' ...Async subs and a private completion sub. The blocking function passes its arguments to the
' base class Invoke, which writes them as child elements of a wrapped, literal request element,
' posts it with the SOAPAction from the method's attribute, and returns the response values with
' the return value first. The ...Async subs store one completion delegate per operation on first
' use, then start the same request through InvokeAsync. When that request ends, the matching
' On...OperationCompleted sub wraps the base class arguments in an operation-specific event args
' object and raises the ...Completed event. With Option Strict Off, the explicit CType calls are
' the only places where a response value is narrowed to its declared type.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmContratos_ConsultaAgrupado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmContratos_ConsultaAgrupado(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wc_operacao As String, ByVal wl_entrada As Boolean, ByVal wn_loja As Integer) As System.Data.DataTable
        ' Invoke looks up the SOAP metadata by this name string, so it must equal the name of a
        ' method carrying the SoapDocumentMethod attribute. The object array must list the values
        ' in the same order as that method's parameters, because they are written positionally as
        ' the wrapper's child elements. The call blocks until the response arrives or the
        ' protocol's Timeout passes, and a SOAP fault from the server surfaces here as an
        ' exception.
        Dim results() As Object = Me.Invoke("frmContratos_ConsultaAgrupado", New Object() {wn_registro, wd_dtinicio, wd_dtfinal, wc_operacao, wl_entrada, wn_loja})
        ' results(0) holds the deserialized return value. An unexpected type throws
        ' InvalidCastException at this CType, and a missing result element comes back as Nothing
        ' rather than as an empty table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmContratos_ConsultaAgrupadoAsync(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wc_operacao As String, ByVal wl_entrada As Boolean, ByVal wn_loja As Integer)
        ' With Nothing as userState, the completion event's UserState is Nothing too, so a handler
        ' serving several concurrent calls of this operation cannot tell this one apart.
        Me.frmContratos_ConsultaAgrupadoAsync(wn_registro, wd_dtinicio, wd_dtfinal, wc_operacao, wl_entrada, wn_loja, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmContratos_ConsultaAgrupadoAsync(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wc_operacao As String, ByVal wl_entrada As Boolean, ByVal wn_loja As Integer, ByVal userState As Object)
        ' The delegate is built on the first async call and kept in the field, so every later
        ' async call of this operation reuses the same instance.
        If (Me.frmContratos_ConsultaAgrupadoOperationCompleted Is Nothing) Then
            Me.frmContratos_ConsultaAgrupadoOperationCompleted = AddressOf Me.OnfrmContratos_ConsultaAgrupadoOperationCompleted
        End If
        ' InvokeAsync returns at once and uses the same name lookup and argument order as the
        ' blocking Invoke. userState travels with the request and comes back in the completion
        ' arguments. Server and transport failures do not throw here; they arrive later in the
        ' Error of the completion arguments.
        Me.InvokeAsync("frmContratos_ConsultaAgrupado", New Object() {wn_registro, wd_dtinicio, wd_dtfinal, wc_operacao, wl_entrada, wn_loja}, Me.frmContratos_ConsultaAgrupadoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs through the stored delegate when the request finishes, on the synchronization context
    ''' captured when the call started, so a UI caller that started the call on its UI thread
    ''' receives the result there.
    ''' </summary>
    Private Sub OnfrmContratos_ConsultaAgrupadoOperationCompleted(ByVal arg As Object)
        ' The hidden ...Event field is Nothing while no handler is attached. In that case the
        ' outcome, including any error, is dropped without ever being observed.
        If (Not (Me.frmContratos_ConsultaAgrupadoCompletedEvent) Is Nothing) Then
            ' arg is typed Object only because of the callback delegate's signature; the base
            ' class passes an InvokeCompletedEventArgs, whose Results array holds the return value
            ' at index 0.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is handed on, not a typed value, together with Error,
            ' Cancelled and UserState. The event args type therefore decides how Results(0) is
            ' exposed to handlers.
            RaiseEvent frmContratos_ConsultaAgrupadoCompleted(Me, New frmContratos_ConsultaAgrupadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPosicaoGeralCrediario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPosicaoGeralCrediario(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataSet
        ' The values go out in the order wn_registro, wd_inicio, wd_final. The Date values are
        ' written as xs:dateTime, so their Kind decides whether an offset is written. Nothing here
        ' checks that the start precedes the end, so swapped dates reach the server as given.
        Dim results() As Object = Me.Invoke("frmPosicaoGeralCrediario", New Object() {wn_registro, wd_inicio, wd_final})
        ' Unlike the DataTable operations, this reply is read as a whole DataSet, which can carry
        ' several tables and their schema in one response.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmPosicaoGeralCrediarioAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date)
        ' This overload only forwards to the userState overload, so both share one delegate field
        ' and one event.
        Me.frmPosicaoGeralCrediarioAsync(wn_registro, wd_inicio, wd_final, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmPosicaoGeralCrediarioAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal userState As Object)
        ' This field, and the event below, are separate from the frmPosicaoGeralCrediarioPlano
        ' ones despite the similar name, so handlers for one never see the other's results.
        If (Me.frmPosicaoGeralCrediarioOperationCompleted Is Nothing) Then
            Me.frmPosicaoGeralCrediarioOperationCompleted = AddressOf Me.OnfrmPosicaoGeralCrediarioOperationCompleted
        End If
        ' The argument array repeats the blocking function's order; changing one without the other
        ' sends values under the wrong element names.
        Me.InvokeAsync("frmPosicaoGeralCrediario", New Object() {wn_registro, wd_inicio, wd_final}, Me.frmPosicaoGeralCrediarioOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmPosicaoGeralCrediarioOperationCompleted(ByVal arg As Object)
        ' Checked before the cast, so with no subscriber the InvokeCompletedEventArgs is never
        ' even read.
        If (Not (Me.frmPosicaoGeralCrediarioCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmPosicaoGeralCrediarioCompleted(Me, New frmPosicaoGeralCrediarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPosicaoGeralCrediarioPlano", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPosicaoGeralCrediarioPlano(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataSet
        ' This takes the same three parameters and returns a DataSet like
        ' frmPosicaoGeralCrediario. Only the name string, and with it the SOAPAction and wrapper
        ' element, differs, and that is what routes the request to a different server method.
        Dim results() As Object = Me.Invoke("frmPosicaoGeralCrediarioPlano", New Object() {wn_registro, wd_inicio, wd_final})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmPosicaoGeralCrediarioPlanoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date)
        ' Forwards with Nothing as userState, like every short async overload here.
        Me.frmPosicaoGeralCrediarioPlanoAsync(wn_registro, wd_inicio, wd_final, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmPosicaoGeralCrediarioPlanoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal userState As Object)
        ' This is lazy setup of this operation's own delegate field; it is not shared with the
        ' other operations.
        If (Me.frmPosicaoGeralCrediarioPlanoOperationCompleted Is Nothing) Then
            Me.frmPosicaoGeralCrediarioPlanoOperationCompleted = AddressOf Me.OnfrmPosicaoGeralCrediarioPlanoOperationCompleted
        End If
        ' The name string must match the blocking function's attribute exactly, or InvokeAsync
        ' cannot find the metadata to serialize the three values.
        Me.InvokeAsync("frmPosicaoGeralCrediarioPlano", New Object() {wn_registro, wd_inicio, wd_final}, Me.frmPosicaoGeralCrediarioPlanoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmPosicaoGeralCrediarioPlanoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmPosicaoGeralCrediarioPlanoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The new event args object takes the same four values from the base class arguments
            ' as the other operations' handlers.
            RaiseEvent frmPosicaoGeralCrediarioPlanoCompleted(Me, New frmPosicaoGeralCrediarioPlanoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCredConsultaResumoMensal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCredConsultaResumoMensal(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer) As System.Data.DataSet
        ' wn_loja is the fourth value, after the date range. The server receives the Integer as
        ' written, and no value is treated specially on this side.
        Dim results() As Object = Me.Invoke("frmCredConsultaResumoMensal", New Object() {wn_registro, wd_inicio, wd_final, wn_loja})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCredConsultaResumoMensalAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer)
        ' The loja argument is passed through unchanged with a Nothing userState.
        Me.frmCredConsultaResumoMensalAsync(wn_registro, wd_inicio, wd_final, wn_loja, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCredConsultaResumoMensalAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal userState As Object)
        If (Me.frmCredConsultaResumoMensalOperationCompleted Is Nothing) Then
            Me.frmCredConsultaResumoMensalOperationCompleted = AddressOf Me.OnfrmCredConsultaResumoMensalOperationCompleted
        End If
        ' Four values, in the same order as the blocking call.
        Me.InvokeAsync("frmCredConsultaResumoMensal", New Object() {wn_registro, wd_inicio, wd_final, wn_loja}, Me.frmCredConsultaResumoMensalOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmCredConsultaResumoMensalOperationCompleted(ByVal arg As Object)
        ' When nothing is subscribed to frmCredConsultaResumoMensalCompleted, the fetched DataSet
        ' is discarded here.
        If (Not (Me.frmCredConsultaResumoMensalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmCredConsultaResumoMensalCompleted(Me, New frmCredConsultaResumoMensalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCredRetirarTAC", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCredRetirarTAC(ByVal wn_registro As Integer, ByVal wn_codigocontrato As Integer, ByVal wn_valortotal As Single, ByVal wn_valorparcela As Single) As System.Data.DataTable
        ' wn_valortotal and wn_valorparcela are Single, written as xs:float with about seven
        ' significant digits. For example, 1234567.89 is held as 1234567.875, because at that size
        ' adjacent Single values are 0.125 apart. Amounts pass through this proxy at that
        ' precision.
        Dim results() As Object = Me.Invoke("frmCredRetirarTAC", New Object() {wn_registro, wn_codigocontrato, wn_valortotal, wn_valorparcela})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCredRetirarTACAsync(ByVal wn_registro As Integer, ByVal wn_codigocontrato As Integer, ByVal wn_valortotal As Single, ByVal wn_valorparcela As Single)
        Me.frmCredRetirarTACAsync(wn_registro, wn_codigocontrato, wn_valortotal, wn_valorparcela, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCredRetirarTACAsync(ByVal wn_registro As Integer, ByVal wn_codigocontrato As Integer, ByVal wn_valortotal As Single, ByVal wn_valorparcela As Single, ByVal userState As Object)
        If (Me.frmCredRetirarTACOperationCompleted Is Nothing) Then
            Me.frmCredRetirarTACOperationCompleted = AddressOf Me.OnfrmCredRetirarTACOperationCompleted
        End If
        ' The two Single amounts are boxed into the array as Single, so the serializer writes them
        ' as float, not decimal.
        Me.InvokeAsync("frmCredRetirarTAC", New Object() {wn_registro, wn_codigocontrato, wn_valortotal, wn_valorparcela}, Me.frmCredRetirarTACOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmCredRetirarTACOperationCompleted(ByVal arg As Object)
        ' A result from frmCredRetirarTAC that no handler receives is lost, and the remote call
        ' has still run.
        If (Not (Me.frmCredRetirarTACCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmCredRetirarTACCompleted(Me, New frmCredRetirarTACCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCredBaixarParcelaCrediario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCredBaixarParcelaCrediario(ByVal wn_registro As Integer, ByVal wn_codigocontrato As Integer, ByVal wn_codigoparcela As Integer, ByVal wd_data As Date, ByVal wn_vljuros As Single, ByVal wn_vlpago As Single, ByVal wn_codlojapagto As Integer) As System.Data.DataTable
        ' Seven values in a fixed order: the three Integers, then wd_data, then the two Single
        ' amounts, then wn_codlojapagto. wn_vljuros and wn_vlpago carry the same float precision
        ' limit as the other Single parameters.
        Dim results() As Object = Me.Invoke("frmCredBaixarParcelaCrediario", New Object() {wn_registro, wn_codigocontrato, wn_codigoparcela, wd_data, wn_vljuros, wn_vlpago, wn_codlojapagto})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCredBaixarParcelaCrediarioAsync(ByVal wn_registro As Integer, ByVal wn_codigocontrato As Integer, ByVal wn_codigoparcela As Integer, ByVal wd_data As Date, ByVal wn_vljuros As Single, ByVal wn_vlpago As Single, ByVal wn_codlojapagto As Integer)
        ' All seven arguments are forwarded positionally, so inserting a parameter means updating
        ' this call, the full overload and both argument arrays together.
        Me.frmCredBaixarParcelaCrediarioAsync(wn_registro, wn_codigocontrato, wn_codigoparcela, wd_data, wn_vljuros, wn_vlpago, wn_codlojapagto, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCredBaixarParcelaCrediarioAsync(ByVal wn_registro As Integer, ByVal wn_codigocontrato As Integer, ByVal wn_codigoparcela As Integer, ByVal wd_data As Date, ByVal wn_vljuros As Single, ByVal wn_vlpago As Single, ByVal wn_codlojapagto As Integer, ByVal userState As Object)
        If (Me.frmCredBaixarParcelaCrediarioOperationCompleted Is Nothing) Then
            Me.frmCredBaixarParcelaCrediarioOperationCompleted = AddressOf Me.OnfrmCredBaixarParcelaCrediarioOperationCompleted
        End If
        ' The argument array has to stay in step with the seven-parameter signature of
        ' frmCredBaixarParcelaCrediario.
        Me.InvokeAsync("frmCredBaixarParcelaCrediario", New Object() {wn_registro, wn_codigocontrato, wn_codigoparcela, wd_data, wn_vljuros, wn_vlpago, wn_codlojapagto}, Me.frmCredBaixarParcelaCrediarioOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmCredBaixarParcelaCrediarioOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmCredBaixarParcelaCrediarioCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array reaches handlers untouched; the typed table is taken from it by
            ' the event args type.
            RaiseEvent frmCredBaixarParcelaCrediarioCompleted(Me, New frmCredBaixarParcelaCrediarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCredInserirChamadoNegativacaoMassa", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCredInserirChamadoNegativacaoMassa(ByVal wn_registro As Integer, ByVal tbClientes As System.Data.DataTable, ByVal wn_codtipo As Integer, ByVal wn_codusuario As Integer, ByVal wc_descricao As String, ByVal wn_negativar As Integer) As System.Data.DataTable
        ' tbClientes is serialized with its schema followed by its rows, so column names and types
        ' reach the server exactly as they are in the local table. A DataTable whose TableName is
        ' empty cannot be serialized, and the call then fails before anything is sent.
        Dim results() As Object = Me.Invoke("frmCredInserirChamadoNegativacaoMassa", New Object() {wn_registro, tbClientes, wn_codtipo, wn_codusuario, wc_descricao, wn_negativar})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCredInserirChamadoNegativacaoMassaAsync(ByVal wn_registro As Integer, ByVal tbClientes As System.Data.DataTable, ByVal wn_codtipo As Integer, ByVal wn_codusuario As Integer, ByVal wc_descricao As String, ByVal wn_negativar As Integer)
        Me.frmCredInserirChamadoNegativacaoMassaAsync(wn_registro, tbClientes, wn_codtipo, wn_codusuario, wc_descricao, wn_negativar, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCredInserirChamadoNegativacaoMassaAsync(ByVal wn_registro As Integer, ByVal tbClientes As System.Data.DataTable, ByVal wn_codtipo As Integer, ByVal wn_codusuario As Integer, ByVal wc_descricao As String, ByVal wn_negativar As Integer, ByVal userState As Object)
        If (Me.frmCredInserirChamadoNegativacaoMassaOperationCompleted Is Nothing) Then
            Me.frmCredInserirChamadoNegativacaoMassaOperationCompleted = AddressOf Me.OnfrmCredInserirChamadoNegativacaoMassaOperationCompleted
        End If
        ' The table reference goes into the argument array itself, so the serializer reads
        ' whatever rows it holds when it writes the request.
        Me.InvokeAsync("frmCredInserirChamadoNegativacaoMassa", New Object() {wn_registro, tbClientes, wn_codtipo, wn_codusuario, wc_descricao, wn_negativar}, Me.frmCredInserirChamadoNegativacaoMassaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmCredInserirChamadoNegativacaoMassaOperationCompleted(ByVal arg As Object)
        ' Same no-subscriber rule: the returned table and any error vanish when
        ' frmCredInserirChamadoNegativacaoMassaCompleted has no handler.
        If (Not (Me.frmCredInserirChamadoNegativacaoMassaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmCredInserirChamadoNegativacaoMassaCompleted(Me, New frmCredInserirChamadoNegativacaoMassaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCredRetornarDataPrimeiraCompra", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCredRetornarDataPrimeiraCompra(ByVal wn_registro As Integer, ByVal tbListaClientes As System.Data.DataTable) As System.Data.DataTable
        ' tbListaClientes needs a non-empty TableName, as every DataTable parameter here does. The
        ' reply is a separate DataTable built from the response, not the table that was sent.
        Dim results() As Object = Me.Invoke("frmCredRetornarDataPrimeiraCompra", New Object() {wn_registro, tbListaClientes})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCredRetornarDataPrimeiraCompraAsync(ByVal wn_registro As Integer, ByVal tbListaClientes As System.Data.DataTable)
        Me.frmCredRetornarDataPrimeiraCompraAsync(wn_registro, tbListaClientes, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCredRetornarDataPrimeiraCompraAsync(ByVal wn_registro As Integer, ByVal tbListaClientes As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmCredRetornarDataPrimeiraCompraOperationCompleted Is Nothing) Then
            Me.frmCredRetornarDataPrimeiraCompraOperationCompleted = AddressOf Me.OnfrmCredRetornarDataPrimeiraCompraOperationCompleted
        End If
        ' Two values: the registro Integer first, then the table.
        Me.InvokeAsync("frmCredRetornarDataPrimeiraCompra", New Object() {wn_registro, tbListaClientes}, Me.frmCredRetornarDataPrimeiraCompraOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmCredRetornarDataPrimeiraCompraOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmCredRetornarDataPrimeiraCompraCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmCredRetornarDataPrimeiraCompraCompleted(Me, New frmCredRetornarDataPrimeiraCompraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BoaVistaConsultaRestricao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function BoaVistaConsultaRestricao(ByVal wc_cpf As String, ByVal wc_usuario As String, ByVal wc_senha As String) As System.Data.DataTable
        ' wc_usuario and wc_senha are written into the body of each request beside wc_cpf. This
        ' proxy keeps no session, so every call has to supply them again.
        Dim results() As Object = Me.Invoke("BoaVistaConsultaRestricao", New Object() {wc_cpf, wc_usuario, wc_senha})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub BoaVistaConsultaRestricaoAsync(ByVal wc_cpf As String, ByVal wc_usuario As String, ByVal wc_senha As String)
        Me.BoaVistaConsultaRestricaoAsync(wc_cpf, wc_usuario, wc_senha, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub BoaVistaConsultaRestricaoAsync(ByVal wc_cpf As String, ByVal wc_usuario As String, ByVal wc_senha As String, ByVal userState As Object)
        If (Me.BoaVistaConsultaRestricaoOperationCompleted Is Nothing) Then
            Me.BoaVistaConsultaRestricaoOperationCompleted = AddressOf Me.OnBoaVistaConsultaRestricaoOperationCompleted
        End If
        ' The three strings go out in the order cpf, usuario, senha; the names on the server side
        ' are bound by position through the wrapper elements.
        Me.InvokeAsync("BoaVistaConsultaRestricao", New Object() {wc_cpf, wc_usuario, wc_senha}, Me.BoaVistaConsultaRestricaoOperationCompleted, userState)
    End Sub
    
    Private Sub OnBoaVistaConsultaRestricaoOperationCompleted(ByVal arg As Object)
        ' Results of BoaVistaConsultaRestricao reach only handlers attached before completion; a
        ' handler attached later does not receive a call that has already finished.
        If (Not (Me.BoaVistaConsultaRestricaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent BoaVistaConsultaRestricaoCompleted(Me, New BoaVistaConsultaRestricaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BoaVistaConsultaScore", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function BoaVistaConsultaScore(ByVal wc_cpf As String, ByVal wc_usuario As String, ByVal wc_senha As String) As System.Data.DataTable
        ' This has the same three-string signature as BoaVistaConsultaRestricao. Only the name
        ' string, and so the SOAPAction, sends it to a different server method.
        Dim results() As Object = Me.Invoke("BoaVistaConsultaScore", New Object() {wc_cpf, wc_usuario, wc_senha})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub BoaVistaConsultaScoreAsync(ByVal wc_cpf As String, ByVal wc_usuario As String, ByVal wc_senha As String)
        Me.BoaVistaConsultaScoreAsync(wc_cpf, wc_usuario, wc_senha, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub BoaVistaConsultaScoreAsync(ByVal wc_cpf As String, ByVal wc_usuario As String, ByVal wc_senha As String, ByVal userState As Object)
        If (Me.BoaVistaConsultaScoreOperationCompleted Is Nothing) Then
            Me.BoaVistaConsultaScoreOperationCompleted = AddressOf Me.OnBoaVistaConsultaScoreOperationCompleted
        End If
        ' Lazily initialized above and then reused, like every other operation's delegate.
        Me.InvokeAsync("BoaVistaConsultaScore", New Object() {wc_cpf, wc_usuario, wc_senha}, Me.BoaVistaConsultaScoreOperationCompleted, userState)
    End Sub
    
    Private Sub OnBoaVistaConsultaScoreOperationCompleted(ByVal arg As Object)
        If (Not (Me.BoaVistaConsultaScoreCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent BoaVistaConsultaScoreCompleted(Me, New BoaVistaConsultaScoreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/novo_numero_pedido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function novo_numero_pedido(ByVal wn_registro As Integer) As String
        ' This is the only operation here that takes just one value, wn_registro.
        Dim results() As Object = Me.Invoke("novo_numero_pedido", New Object() {wn_registro})
        ' CType of a missing value to String yields Nothing, so callers should expect Nothing as
        ' well as a text value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub novo_numero_pedidoAsync(ByVal wn_registro As Integer)
        Me.novo_numero_pedidoAsync(wn_registro, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub novo_numero_pedidoAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        If (Me.novo_numero_pedidoOperationCompleted Is Nothing) Then
            Me.novo_numero_pedidoOperationCompleted = AddressOf Me.Onnovo_numero_pedidoOperationCompleted
        End If
        ' The single-element array still has to be an Object array, because InvokeAsync takes its
        ' parameters that way.
        Me.InvokeAsync("novo_numero_pedido", New Object() {wn_registro}, Me.novo_numero_pedidoOperationCompleted, userState)
    End Sub
    
    Private Sub Onnovo_numero_pedidoOperationCompleted(ByVal arg As Object)
        If (Not (Me.novo_numero_pedidoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent novo_numero_pedidoCompleted(Me, New novo_numero_pedidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/verifica_pedido_existe", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function verifica_pedido_existe(ByVal wn_registro As Integer, ByVal wc_codigopedido As String) As Boolean
        ' Sends wn_registro and then wc_codigopedido; a Nothing code is serialized by the XML
        ' serializer's rules for a null string.
        Dim results() As Object = Me.Invoke("verifica_pedido_existe", New Object() {wn_registro, wc_codigopedido})
        ' In Visual Basic, CType of Nothing to Boolean gives False, so a reply without a value
        ' reads the same as an explicit False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub verifica_pedido_existeAsync(ByVal wn_registro As Integer, ByVal wc_codigopedido As String)
        Me.verifica_pedido_existeAsync(wn_registro, wc_codigopedido, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub verifica_pedido_existeAsync(ByVal wn_registro As Integer, ByVal wc_codigopedido As String, ByVal userState As Object)
        If (Me.verifica_pedido_existeOperationCompleted Is Nothing) Then
            Me.verifica_pedido_existeOperationCompleted = AddressOf Me.Onverifica_pedido_existeOperationCompleted
        End If
        ' The Boolean result comes back only through the completion event, in Results(0).
        Me.InvokeAsync("verifica_pedido_existe", New Object() {wn_registro, wc_codigopedido}, Me.verifica_pedido_existeOperationCompleted, userState)
    End Sub
    
    Private Sub Onverifica_pedido_existeOperationCompleted(ByVal arg As Object)
        If (Not (Me.verifica_pedido_existeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent verifica_pedido_existeCompleted(Me, New verifica_pedido_existeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPedidosAjustaes_excluir_produto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPedidosAjustaes_excluir_produto(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_usuario As Integer, ByVal tbPedcompra_item_ajustes As System.Data.DataTable) As System.Data.DataTable
        ' Five values, ending with tbPedcompra_item_ajustes, which needs a non-empty TableName to
        ' be serialized. The reply is a new DataTable and is not merged into the table that was
        ' passed in.
        Dim results() As Object = Me.Invoke("frmPedidosAjustaes_excluir_produto", New Object() {wn_registro, wn_codigo, wc_codigopedido, wn_usuario, tbPedcompra_item_ajustes})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmPedidosAjustaes_excluir_produtoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_usuario As Integer, ByVal tbPedcompra_item_ajustes As System.Data.DataTable)
        Me.frmPedidosAjustaes_excluir_produtoAsync(wn_registro, wn_codigo, wc_codigopedido, wn_usuario, tbPedcompra_item_ajustes, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmPedidosAjustaes_excluir_produtoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_usuario As Integer, ByVal tbPedcompra_item_ajustes As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmPedidosAjustaes_excluir_produtoOperationCompleted Is Nothing) Then
            Me.frmPedidosAjustaes_excluir_produtoOperationCompleted = AddressOf Me.OnfrmPedidosAjustaes_excluir_produtoOperationCompleted
        End If
        ' The table is passed by reference into the array, so the rows written are those present
        ' when serialization happens.
        Me.InvokeAsync("frmPedidosAjustaes_excluir_produto", New Object() {wn_registro, wn_codigo, wc_codigopedido, wn_usuario, tbPedcompra_item_ajustes}, Me.frmPedidosAjustaes_excluir_produtoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmPedidosAjustaes_excluir_produtoOperationCompleted(ByVal arg As Object)
        ' The same guard as every other handler: no subscriber, no event args object, and the
        ' outcome is not observed.
        If (Not (Me.frmPedidosAjustaes_excluir_produtoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmPedidosAjustaes_excluir_produtoCompleted(Me, New frmPedidosAjustaes_excluir_produtoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
