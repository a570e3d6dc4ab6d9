' Client proxy methods for twelve remote SOAP operations. Each one sends wn_registro first, then
' scalar values or DataTables, and gets a DataTable back. Every operation comes in three forms.
' The blocking Function packs its arguments into an object array in declaration order, calls
' Invoke and casts the first result. The short Async overload forwards Nothing as userState to the
' long one. The long overload binds a per-operation callback field once, then starts InvokeAsync.
' That callback turns the InvokeCompletedEventArgs into operation-specific event args and raises
' the matching Completed event. Handlers must be attached to that event before the Async call
' starts, or the outcome is dropped.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCP_SubgrupoManutencao_UI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function frmCP_SubgrupoManutencao_UI(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codgrupo As Integer, ByVal wl_alterougrupo As Boolean, ByVal wn_incidencia As Integer, ByVal wn_codsubgrupoDRE As Integer) As System.Data.DataTable
        ' Invoke finds this method's SoapDocumentMethod attribute by the name string, so the
        ' string must equal the method name exactly. It writes each array element as a child
        ' element named after the parameter in the same position, then blocks until the reply
        ' arrives. The array order must follow the declaration. Renaming a parameter changes the
        ' element name sent on the wire. A SOAP fault surfaces here as a SoapException rather than
        ' as a returned value.
        Dim results() As Object = Me.Invoke("frmCP_SubgrupoManutencao_UI", New Object() {wn_registro, wn_codigo, wc_descricao, wn_codgrupo, wl_alterougrupo, wn_incidencia, wn_codsubgrupoDRE})
        ' The wrapped response carries a single return value, so only results(0) is read. If that
        ' element is Nothing, CType returns Nothing instead of throwing, so callers should test
        ' for Nothing before reading rows.
        Return CType(results(0), System.Data.DataTable)
    End Function

    '''<remarks/>
    Public Overloads Sub frmCP_SubgrupoManutencao_UIAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codgrupo As Integer, ByVal wl_alterougrupo As Boolean, ByVal wn_incidencia As Integer, ByVal wn_codsubgrupoDRE As Integer)
        ' Passing Nothing as userState means handlers cannot use UserState to tell overlapping
        ' calls of this operation apart.
        Me.frmCP_SubgrupoManutencao_UIAsync(wn_registro, wn_codigo, wc_descricao, wn_codgrupo, wl_alterougrupo, wn_incidencia, wn_codsubgrupoDRE, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub frmCP_SubgrupoManutencao_UIAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codgrupo As Integer, ByVal wl_alterougrupo As Boolean, ByVal wn_incidencia As Integer, ByVal wn_codsubgrupoDRE As Integer, ByVal userState As Object)
        ' The callback field is filled on the first asynchronous call and reused afterwards. Every
        ' async call of this operation on this instance therefore shares one delegate pointing at
        ' the completion method below.
        If (Me.frmCP_SubgrupoManutencao_UIOperationCompleted Is Nothing) Then
            Me.frmCP_SubgrupoManutencao_UIOperationCompleted = AddressOf Me.OnfrmCP_SubgrupoManutencao_UIOperationCompleted
        End If
        ' InvokeAsync returns at once and the request runs in the background. Completion is posted
        ' through the synchronization context captured here, so in a forms client the Completed
        ' event fires on the thread that started the call. userState is handed back unchanged in
        ' the event args.
        Me.InvokeAsync("frmCP_SubgrupoManutencao_UI", New Object() {wn_registro, wn_codigo, wc_descricao, wn_codgrupo, wl_alterougrupo, wn_incidencia, wn_codsubgrupoDRE}, Me.frmCP_SubgrupoManutencao_UIOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs once per finished asynchronous call, whether it succeeded, failed or was cancelled. The
    ''' outcome is carried in the argument rather than thrown.
    ''' </summary>
    Private Sub OnfrmCP_SubgrupoManutencao_UIOperationCompleted(ByVal arg As Object)
        ' The event's backing field is Nothing while no handler is attached. In that case the
        ' result, including any error, is discarded without notice.
        If (Not (Me.frmCP_SubgrupoManutencao_UICompletedEvent) Is Nothing) Then
            ' InvokeAsync hands this callback an InvokeCompletedEventArgs boxed as Object, which
            ' is why the cast is needed.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed as the whole array, while Error holds any fault and Cancelled
            ' reports a cancellation. Handlers should check those two before using the result.
            RaiseEvent frmCP_SubgrupoManutencao_UICompleted(Me, New frmCP_SubgrupoManutencao_UICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNotasLancar_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function frmNotasLancar_Salvar(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal wl_alteroucabecalho As Boolean, ByVal wl_alteroutitulo As Boolean, ByVal wl_alteroupedido As Boolean, ByVal tbCabecalho As System.Data.DataTable, ByVal tbTituloIncluir As System.Data.DataTable, ByVal tbTituloAlterar As System.Data.DataTable, ByVal tbTituloExcluir As System.Data.DataTable, ByVal tbPedido As System.Data.DataTable, ByVal wl_baixar As Boolean) As System.Data.DataTable
        ' Eleven values go out in one request: two integers, the three wl_alterou flags, five
        ' DataTables and wl_baixar. Each table is serialized with its schema and rows and must
        ' have a TableName, because a DataTable without a name cannot be written as XML. The flags
        ' travel as plain booleans; whatever they decide happens on the server.
        Dim results() As Object = Me.Invoke("frmNotasLancar_Salvar", New Object() {wn_registro, wn_codigonota, wl_alteroucabecalho, wl_alteroutitulo, wl_alteroupedido, tbCabecalho, tbTituloIncluir, tbTituloAlterar, tbTituloExcluir, tbPedido, wl_baixar})
        ' The five input tables are only read to serialize them. Anything the server changes
        ' reaches the caller only through this returned table.
        Return CType(results(0), System.Data.DataTable)
    End Function

    '''<remarks/>
    Public Overloads Sub frmNotasLancar_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal wl_alteroucabecalho As Boolean, ByVal wl_alteroutitulo As Boolean, ByVal wl_alteroupedido As Boolean, ByVal tbCabecalho As System.Data.DataTable, ByVal tbTituloIncluir As System.Data.DataTable, ByVal tbTituloAlterar As System.Data.DataTable, ByVal tbTituloExcluir As System.Data.DataTable, ByVal tbPedido As System.Data.DataTable, ByVal wl_baixar As Boolean)
        ' Same shortcut as the other short overloads: the call carries no userState.
        Me.frmNotasLancar_SalvarAsync(wn_registro, wn_codigonota, wl_alteroucabecalho, wl_alteroutitulo, wl_alteroupedido, tbCabecalho, tbTituloIncluir, tbTituloAlterar, tbTituloExcluir, tbPedido, wl_baixar, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub frmNotasLancar_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal wl_alteroucabecalho As Boolean, ByVal wl_alteroutitulo As Boolean, ByVal wl_alteroupedido As Boolean, ByVal tbCabecalho As System.Data.DataTable, ByVal tbTituloIncluir As System.Data.DataTable, ByVal tbTituloAlterar As System.Data.DataTable, ByVal tbTituloExcluir As System.Data.DataTable, ByVal tbPedido As System.Data.DataTable, ByVal wl_baixar As Boolean, ByVal userState As Object)
        ' Each operation owns its own callback field, so completions of different operations never
        ' reach each other's events.
        If (Me.frmNotasLancar_SalvarOperationCompleted Is Nothing) Then
            Me.frmNotasLancar_SalvarOperationCompleted = AddressOf Me.OnfrmNotasLancar_SalvarOperationCompleted
        End If
        ' The async array must match the synchronous one element for element. Both are serialized
        ' against the parameter list of the Function with this name.
        Me.InvokeAsync("frmNotasLancar_Salvar", New Object() {wn_registro, wn_codigonota, wl_alteroucabecalho, wl_alteroutitulo, wl_alteroupedido, tbCabecalho, tbTituloIncluir, tbTituloAlterar, tbTituloExcluir, tbPedido, wl_baixar}, Me.frmNotasLancar_SalvarOperationCompleted, userState)
    End Sub

    Private Sub OnfrmNotasLancar_SalvarOperationCompleted(ByVal arg As Object)
        ' A save started with no handler attached gives no feedback about success or failure.
        If (Not (Me.frmNotasLancar_SalvarCompletedEvent) Is Nothing) Then
            ' The cast is the same as in every other completion method of this class.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event args receive the raw result array, not the already-cast DataTable.
            RaiseEvent frmNotasLancar_SalvarCompleted(Me, New frmNotasLancar_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmTitulo_Pagar_Multiplo_Confirma", RequestNamespace:="http" & _
        "://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function frmTitulo_Pagar_Multiplo_Confirma(ByVal wn_registro As Integer, ByVal tbBaixa As System.Data.DataTable) As System.Data.DataTable
        ' The attribute above splits its RequestNamespace into two string pieces joined with &.
        ' The joined value matches the other operations and must stay a constant expression to be
        ' allowed in an attribute. All rows of tbBaixa travel in one request, so from the client's
        ' side the whole batch is a single call that succeeds or faults as one.
        Dim results() As Object = Me.Invoke("frmTitulo_Pagar_Multiplo_Confirma", New Object() {wn_registro, tbBaixa})
        ' A batch produces one returned table, not one result per row of tbBaixa.
        Return CType(results(0), System.Data.DataTable)
    End Function

    '''<remarks/>
    Public Overloads Sub frmTitulo_Pagar_Multiplo_ConfirmaAsync(ByVal wn_registro As Integer, ByVal tbBaixa As System.Data.DataTable)
        ' Forwards to the overload below with Nothing as userState.
        Me.frmTitulo_Pagar_Multiplo_ConfirmaAsync(wn_registro, tbBaixa, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub frmTitulo_Pagar_Multiplo_ConfirmaAsync(ByVal wn_registro As Integer, ByVal tbBaixa As System.Data.DataTable, ByVal userState As Object)
        ' Same lazy binding as above; the delegate is created only once per instance.
        If (Me.frmTitulo_Pagar_Multiplo_ConfirmaOperationCompleted Is Nothing) Then
            Me.frmTitulo_Pagar_Multiplo_ConfirmaOperationCompleted = AddressOf Me.OnfrmTitulo_Pagar_Multiplo_ConfirmaOperationCompleted
        End If
        ' Only wn_registro and the tbBaixa table are sent, in that order.
        Me.InvokeAsync("frmTitulo_Pagar_Multiplo_Confirma", New Object() {wn_registro, tbBaixa}, Me.frmTitulo_Pagar_Multiplo_ConfirmaOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for the batch confirmation.
    ''' </summary>
    Private Sub OnfrmTitulo_Pagar_Multiplo_ConfirmaOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler has subscribed.
        If (Not (Me.frmTitulo_Pagar_Multiplo_ConfirmaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw results, error, cancellation flag and userState into this operation's
            ' own event args type.
            RaiseEvent frmTitulo_Pagar_Multiplo_ConfirmaCompleted(Me, New frmTitulo_Pagar_Multiplo_ConfirmaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCP_CentroCustoRateio_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function frmCP_CentroCustoRateio_Salvar(ByVal wn_registro As Integer, ByVal tbRateio As System.Data.DataTable) As System.Data.DataTable
        ' DataTable serializes as a diffgram. Each row's state (added, modified or deleted) and
        ' its original values travel with tbRateio. Calling AcceptChanges before this call changes
        ' what is sent.
        Dim results() As Object = Me.Invoke("frmCP_CentroCustoRateio_Salvar", New Object() {wn_registro, tbRateio})
        ' The reply table is independent of tbRateio; it is not merged back into it.
        Return CType(results(0), System.Data.DataTable)
    End Function

    '''<remarks/>
    Public Overloads Sub frmCP_CentroCustoRateio_SalvarAsync(ByVal wn_registro As Integer, ByVal tbRateio As System.Data.DataTable)
        ' Untracked asynchronous form of the call above.
        Me.frmCP_CentroCustoRateio_SalvarAsync(wn_registro, tbRateio, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub frmCP_CentroCustoRateio_SalvarAsync(ByVal wn_registro As Integer, ByVal tbRateio As System.Data.DataTable, ByVal userState As Object)
        ' Binds the completion delegate the first time this operation runs asynchronously.
        If (Me.frmCP_CentroCustoRateio_SalvarOperationCompleted Is Nothing) Then
            Me.frmCP_CentroCustoRateio_SalvarOperationCompleted = AddressOf Me.OnfrmCP_CentroCustoRateio_SalvarOperationCompleted
        End If
        ' Same two arguments, in the same order, as the blocking form.
        Me.InvokeAsync("frmCP_CentroCustoRateio_Salvar", New Object() {wn_registro, tbRateio}, Me.frmCP_CentroCustoRateio_SalvarOperationCompleted, userState)
    End Sub

    Private Sub OnfrmCP_CentroCustoRateio_SalvarOperationCompleted(ByVal arg As Object)
        ' No handler attached means no notification of the save's outcome.
        If (Not (Me.frmCP_CentroCustoRateio_SalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised through the synchronization context captured when InvokeAsync started.
            RaiseEvent frmCP_CentroCustoRateio_SalvarCompleted(Me, New frmCP_CentroCustoRateio_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCP_TituloEditar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function frmCP_TituloEditar(ByVal wn_registro As Integer, ByVal wn_codigotitulo As Integer, ByVal wn_nparcela As Integer, ByVal wc_titulo As String, ByVal wd_dtvencimento As Date, ByVal wn_vloriginal As Single, ByVal wn_vldesconto As Single, ByVal wn_vljuros As Single, ByVal wn_codlocal As Integer, ByVal wc_documento As String, ByVal wc_extra As String, ByVal wd_dtincidencia As Date) As System.Data.DataTable
        ' Twelve values go out in one request. The three amounts are Single, which keeps only
        ' about seven significant digits. For example, 1234567.89 is stored as 1234567.875 before
        ' serialization, so large values can lose cents on the way out. The two Date values are
        ' sent as XML date-time text.
        Dim results() As Object = Me.Invoke("frmCP_TituloEditar", New Object() {wn_registro, wn_codigotitulo, wn_nparcela, wc_titulo, wd_dtvencimento, wn_vloriginal, wn_vldesconto, wn_vljuros, wn_codlocal, wc_documento, wc_extra, wd_dtincidencia})
        ' Returns the server's table for this edit, or Nothing when the reply holds no table.
        Return CType(results(0), System.Data.DataTable)
    End Function

    '''<remarks/>
    Public Overloads Sub frmCP_TituloEditarAsync(ByVal wn_registro As Integer, ByVal wn_codigotitulo As Integer, ByVal wn_nparcela As Integer, ByVal wc_titulo As String, ByVal wd_dtvencimento As Date, ByVal wn_vloriginal As Single, ByVal wn_vldesconto As Single, ByVal wn_vljuros As Single, ByVal wn_codlocal As Integer, ByVal wc_documento As String, ByVal wc_extra As String, ByVal wd_dtincidencia As Date)
        ' Forwards all twelve values plus a Nothing userState.
        Me.frmCP_TituloEditarAsync(wn_registro, wn_codigotitulo, wn_nparcela, wc_titulo, wd_dtvencimento, wn_vloriginal, wn_vldesconto, wn_vljuros, wn_codlocal, wc_documento, wc_extra, wd_dtincidencia, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub frmCP_TituloEditarAsync(ByVal wn_registro As Integer, ByVal wn_codigotitulo As Integer, ByVal wn_nparcela As Integer, ByVal wc_titulo As String, ByVal wd_dtvencimento As Date, ByVal wn_vloriginal As Single, ByVal wn_vldesconto As Single, ByVal wn_vljuros As Single, ByVal wn_codlocal As Integer, ByVal wc_documento As String, ByVal wc_extra As String, ByVal wd_dtincidencia As Date, ByVal userState As Object)
        ' The delegate field is shared by every asynchronous edit on this instance.
        If (Me.frmCP_TituloEditarOperationCompleted Is Nothing) Then
            Me.frmCP_TituloEditarOperationCompleted = AddressOf Me.OnfrmCP_TituloEditarOperationCompleted
        End If
        ' The array order must follow the Function's signature, dates and amounts included, or
        ' values land in the wrong elements.
        Me.InvokeAsync("frmCP_TituloEditar", New Object() {wn_registro, wn_codigotitulo, wn_nparcela, wc_titulo, wd_dtvencimento, wn_vloriginal, wn_vldesconto, wn_vljuros, wn_codlocal, wc_documento, wc_extra, wd_dtincidencia}, Me.frmCP_TituloEditarOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for asynchronous title edits.
    ''' </summary>
    Private Sub OnfrmCP_TituloEditarOperationCompleted(ByVal arg As Object)
        ' When nobody listens, a failed edit goes unnoticed.
        If (Not (Me.frmCP_TituloEditarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The UserState given to the long overload comes back here, letting handlers match
            ' replies to the edits they started.
            RaiseEvent frmCP_TituloEditarCompleted(Me, New frmCP_TituloEditarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCP_TituloAlterarLocalMarcados", RequestNamespace:="http://tem" & _
        "puri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function frmCP_TituloAlterarLocalMarcados(ByVal wn_registro As Integer, ByVal wn_codigolocal As Integer, ByVal tbTitulos As System.Data.DataTable) As System.Data.DataTable
        ' One scalar code goes out before the whole tbTitulos table in the same request. The table
        ' needs a TableName to serialize.
        Dim results() As Object = Me.Invoke("frmCP_TituloAlterarLocalMarcados", New Object() {wn_registro, wn_codigolocal, tbTitulos})
        ' Only the first response value is read, as elsewhere.
        Return CType(results(0), System.Data.DataTable)
    End Function

    '''<remarks/>
    Public Overloads Sub frmCP_TituloAlterarLocalMarcadosAsync(ByVal wn_registro As Integer, ByVal wn_codigolocal As Integer, ByVal tbTitulos As System.Data.DataTable)
        ' Untracked asynchronous form.
        Me.frmCP_TituloAlterarLocalMarcadosAsync(wn_registro, wn_codigolocal, tbTitulos, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub frmCP_TituloAlterarLocalMarcadosAsync(ByVal wn_registro As Integer, ByVal wn_codigolocal As Integer, ByVal tbTitulos As System.Data.DataTable, ByVal userState As Object)
        ' Lazy binding of the completion delegate.
        If (Me.frmCP_TituloAlterarLocalMarcadosOperationCompleted Is Nothing) Then
            Me.frmCP_TituloAlterarLocalMarcadosOperationCompleted = AddressOf Me.OnfrmCP_TituloAlterarLocalMarcadosOperationCompleted
        End If
        ' Arguments are serialized against the Function with this name, in the same order.
        Me.InvokeAsync("frmCP_TituloAlterarLocalMarcados", New Object() {wn_registro, wn_codigolocal, tbTitulos}, Me.frmCP_TituloAlterarLocalMarcadosOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for the location change.
    ''' </summary>
    Private Sub OnfrmCP_TituloAlterarLocalMarcadosOperationCompleted(ByVal arg As Object)
        ' Results are dropped when no handler is attached.
        If (Not (Me.frmCP_TituloAlterarLocalMarcadosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the outcome to subscribers.
            RaiseEvent frmCP_TituloAlterarLocalMarcadosCompleted(Me, New frmCP_TituloAlterarLocalMarcadosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmTitulo_Pagos_EstornoMultiplo", RequestNamespace:="http://tempu" & _
        "ri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function frmTitulo_Pagos_EstornoMultiplo(ByVal wn_registro As Integer, ByVal tbTitulos As System.Data.DataTable, ByVal wn_codusuario As Integer) As System.Data.DataTable
        ' Unlike its neighbours, this operation sends the table second and wn_codusuario last. The
        ' order must match the signature, since values are matched to parameters by position.
        Dim results() As Object = Me.Invoke("frmTitulo_Pagos_EstornoMultiplo", New Object() {wn_registro, tbTitulos, wn_codusuario})
        ' The reply is a single table for the whole batch of rows in tbTitulos.
        Return CType(results(0), System.Data.DataTable)
    End Function

    '''<remarks/>
    Public Overloads Sub frmTitulo_Pagos_EstornoMultiploAsync(ByVal wn_registro As Integer, ByVal tbTitulos As System.Data.DataTable, ByVal wn_codusuario As Integer)
        ' Passes Nothing as userState to the overload below.
        Me.frmTitulo_Pagos_EstornoMultiploAsync(wn_registro, tbTitulos, wn_codusuario, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub frmTitulo_Pagos_EstornoMultiploAsync(ByVal wn_registro As Integer, ByVal tbTitulos As System.Data.DataTable, ByVal wn_codusuario As Integer, ByVal userState As Object)
        ' Binds the completion delegate on first asynchronous use.
        If (Me.frmTitulo_Pagos_EstornoMultiploOperationCompleted Is Nothing) Then
            Me.frmTitulo_Pagos_EstornoMultiploOperationCompleted = AddressOf Me.OnfrmTitulo_Pagos_EstornoMultiploOperationCompleted
        End If
        ' Same three arguments and order as the blocking call.
        Me.InvokeAsync("frmTitulo_Pagos_EstornoMultiplo", New Object() {wn_registro, tbTitulos, wn_codusuario}, Me.frmTitulo_Pagos_EstornoMultiploOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for the batch reversal.
    ''' </summary>
    Private Sub OnfrmTitulo_Pagos_EstornoMultiploOperationCompleted(ByVal arg As Object)
        ' Nothing is raised, and nothing reported, without a subscriber.
        If (Not (Me.frmTitulo_Pagos_EstornoMultiploCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome into this operation's event args.
            RaiseEvent frmTitulo_Pagos_EstornoMultiploCompleted(Me, New frmTitulo_Pagos_EstornoMultiploCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNotas_AcertoNCM", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function frmNotas_AcertoNCM(ByVal wn_registro As Integer, ByVal tbAcertoNCM As System.Data.DataTable) As System.Data.DataTable
        ' tbAcertoNCM is serialized as a diffgram with its schema and row states, inside a single
        ' request.
        Dim results() As Object = Me.Invoke("frmNotas_AcertoNCM", New Object() {wn_registro, tbAcertoNCM})
        ' Nothing comes back if the response value is empty.
        Return CType(results(0), System.Data.DataTable)
    End Function

    '''<remarks/>
    Public Overloads Sub frmNotas_AcertoNCMAsync(ByVal wn_registro As Integer, ByVal tbAcertoNCM As System.Data.DataTable)
        ' Untracked asynchronous form.
        Me.frmNotas_AcertoNCMAsync(wn_registro, tbAcertoNCM, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub frmNotas_AcertoNCMAsync(ByVal wn_registro As Integer, ByVal tbAcertoNCM As System.Data.DataTable, ByVal userState As Object)
        ' Lazy delegate binding, as in every other operation here.
        If (Me.frmNotas_AcertoNCMOperationCompleted Is Nothing) Then
            Me.frmNotas_AcertoNCMOperationCompleted = AddressOf Me.OnfrmNotas_AcertoNCMOperationCompleted
        End If
        ' Same two arguments as the synchronous form.
        Me.InvokeAsync("frmNotas_AcertoNCM", New Object() {wn_registro, tbAcertoNCM}, Me.frmNotas_AcertoNCMOperationCompleted, userState)
    End Sub

    Private Sub OnfrmNotas_AcertoNCMOperationCompleted(ByVal arg As Object)
        ' Skipped when no handler is attached.
        If (Not (Me.frmNotas_AcertoNCMCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises this operation's completion event with the raw results.
            RaiseEvent frmNotas_AcertoNCMCompleted(Me, New frmNotas_AcertoNCMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNotas_Alterar_StatusConferencia_Multiplo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function frmNotas_Alterar_StatusConferencia_Multiplo(ByVal wn_registro As Integer, ByVal tbListaNotas As System.Data.DataTable) As System.Data.DataTable
        ' This operation and the next take identical parameter names and types. Only the method
        ' name string, and with it the SOAP action, tells them apart, so every string occurrence
        ' must change together if one is copied from the other.
        Dim results() As Object = Me.Invoke("frmNotas_Alterar_StatusConferencia_Multiplo", New Object() {wn_registro, tbListaNotas})
        ' One table for the whole list in tbListaNotas.
        Return CType(results(0), System.Data.DataTable)
    End Function

    '''<remarks/>
    Public Overloads Sub frmNotas_Alterar_StatusConferencia_MultiploAsync(ByVal wn_registro As Integer, ByVal tbListaNotas As System.Data.DataTable)
        ' Forwards with a Nothing userState.
        Me.frmNotas_Alterar_StatusConferencia_MultiploAsync(wn_registro, tbListaNotas, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub frmNotas_Alterar_StatusConferencia_MultiploAsync(ByVal wn_registro As Integer, ByVal tbListaNotas As System.Data.DataTable, ByVal userState As Object)
        ' Creates the callback delegate once.
        If (Me.frmNotas_Alterar_StatusConferencia_MultiploOperationCompleted Is Nothing) Then
            Me.frmNotas_Alterar_StatusConferencia_MultiploOperationCompleted = AddressOf Me.OnfrmNotas_Alterar_StatusConferencia_MultiploOperationCompleted
        End If
        ' The string must match the name used by the blocking Function above.
        Me.InvokeAsync("frmNotas_Alterar_StatusConferencia_Multiplo", New Object() {wn_registro, tbListaNotas}, Me.frmNotas_Alterar_StatusConferencia_MultiploOperationCompleted, userState)
    End Sub

    Private Sub OnfrmNotas_Alterar_StatusConferencia_MultiploOperationCompleted(ByVal arg As Object)
        ' A missing subscriber means the outcome is silently dropped.
        If (Not (Me.frmNotas_Alterar_StatusConferencia_MultiploCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the note-status completion event.
            RaiseEvent frmNotas_Alterar_StatusConferencia_MultiploCompleted(Me, New frmNotas_Alterar_StatusConferencia_MultiploCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmTitulos_Alterar_StatusConferencia_Multiplo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function frmTitulos_Alterar_StatusConferencia_Multiplo(ByVal wn_registro As Integer, ByVal tbListaNotas As System.Data.DataTable) As System.Data.DataTable
        ' Same shape as the previous operation, but a different action name and a different
        ' completion event.
        Dim results() As Object = Me.Invoke("frmTitulos_Alterar_StatusConferencia_Multiplo", New Object() {wn_registro, tbListaNotas})
        ' Returns the server's table or Nothing.
        Return CType(results(0), System.Data.DataTable)
    End Function

    '''<remarks/>
    Public Overloads Sub frmTitulos_Alterar_StatusConferencia_MultiploAsync(ByVal wn_registro As Integer, ByVal tbListaNotas As System.Data.DataTable)
        ' Untracked asynchronous form.
        Me.frmTitulos_Alterar_StatusConferencia_MultiploAsync(wn_registro, tbListaNotas, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub frmTitulos_Alterar_StatusConferencia_MultiploAsync(ByVal wn_registro As Integer, ByVal tbListaNotas As System.Data.DataTable, ByVal userState As Object)
        ' Binds its own delegate, separate from the previous operation's field.
        If (Me.frmTitulos_Alterar_StatusConferencia_MultiploOperationCompleted Is Nothing) Then
            Me.frmTitulos_Alterar_StatusConferencia_MultiploOperationCompleted = AddressOf Me.OnfrmTitulos_Alterar_StatusConferencia_MultiploOperationCompleted
        End If
        ' Sends the table under the parameter name tbListaNotas, as in the blocking form.
        Me.InvokeAsync("frmTitulos_Alterar_StatusConferencia_Multiplo", New Object() {wn_registro, tbListaNotas}, Me.frmTitulos_Alterar_StatusConferencia_MultiploOperationCompleted, userState)
    End Sub

    Private Sub OnfrmTitulos_Alterar_StatusConferencia_MultiploOperationCompleted(ByVal arg As Object)
        ' Skipped when no handler is attached.
        If (Not (Me.frmTitulos_Alterar_StatusConferencia_MultiploCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the title-status completion event, not the note one above.
            RaiseEvent frmTitulos_Alterar_StatusConferencia_MultiploCompleted(Me, New frmTitulos_Alterar_StatusConferencia_MultiploCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/status_pagar_generico", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function status_pagar_generico(ByVal wn_registro As Integer, ByVal wc_tabela As String, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean) As System.Data.DataTable
        ' The only operation in this class whose name lacks the frm prefix. The string passed to
        ' Invoke must still match this method's name exactly, because that name is how Invoke
        ' finds the SOAP metadata. wc_tabela and wl_ativo are sent as plain text and boolean
        ' values.
        Dim results() As Object = Me.Invoke("status_pagar_generico", New Object() {wn_registro, wc_tabela, wn_codigo, wl_ativo})
        ' Takes the single returned table from the response.
        Return CType(results(0), System.Data.DataTable)
    End Function

    '''<remarks/>
    Public Overloads Sub status_pagar_genericoAsync(ByVal wn_registro As Integer, ByVal wc_tabela As String, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean)
        ' Forwards the four values plus a Nothing userState.
        Me.status_pagar_genericoAsync(wn_registro, wc_tabela, wn_codigo, wl_ativo, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub status_pagar_genericoAsync(ByVal wn_registro As Integer, ByVal wc_tabela As String, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean, ByVal userState As Object)
        ' Lazy binding of the completion delegate.
        If (Me.status_pagar_genericoOperationCompleted Is Nothing) Then
            Me.status_pagar_genericoOperationCompleted = AddressOf Me.Onstatus_pagar_genericoOperationCompleted
        End If
        ' The four values must stay in the signature's order.
        Me.InvokeAsync("status_pagar_generico", New Object() {wn_registro, wc_tabela, wn_codigo, wl_ativo}, Me.status_pagar_genericoOperationCompleted, userState)
    End Sub

    Private Sub Onstatus_pagar_genericoOperationCompleted(ByVal arg As Object)
        ' No handler means no report of the change.
        If (Not (Me.status_pagar_genericoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the generic status completion event.
            RaiseEvent status_pagar_genericoCompleted(Me, New status_pagar_genericoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNotasDuplicarAno", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function frmNotasDuplicarAno(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer) As System.Data.DataTable
        ' Only wn_registro and wn_codigonota are sent; everything else is decided on the server,
        ' and the outcome comes back as a table.
        Dim results() As Object = Me.Invoke("frmNotasDuplicarAno", New Object() {wn_registro, wn_codigonota})
        ' The cast returns Nothing rather than throwing when no table arrives.
        Return CType(results(0), System.Data.DataTable)
    End Function

    '''<remarks/>
    Public Overloads Sub frmNotasDuplicarAnoAsync(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer)
        ' Untracked asynchronous form.
        Me.frmNotasDuplicarAnoAsync(wn_registro, wn_codigonota, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub frmNotasDuplicarAnoAsync(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal userState As Object)
        ' Binds the completion delegate once per instance.
        If (Me.frmNotasDuplicarAnoOperationCompleted Is Nothing) Then
            Me.frmNotasDuplicarAnoOperationCompleted = AddressOf Me.OnfrmNotasDuplicarAnoOperationCompleted
        End If
        ' Same two arguments as the blocking call.
        Me.InvokeAsync("frmNotasDuplicarAno", New Object() {wn_registro, wn_codigonota}, Me.frmNotasDuplicarAnoOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for the duplication call.
    ''' </summary>
    Private Sub OnfrmNotasDuplicarAnoOperationCompleted(ByVal arg As Object)
        ' Results are dropped when nobody has subscribed.
        If (Not (Me.frmNotasDuplicarAnoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the outcome, with its error and cancellation state, to subscribers.
            RaiseEvent frmNotasDuplicarAnoCompleted(Me, New frmNotasDuplicarAnoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

End Class
