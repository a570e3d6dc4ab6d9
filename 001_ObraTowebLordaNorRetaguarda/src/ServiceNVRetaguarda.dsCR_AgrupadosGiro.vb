' Client proxy for a SOAP web service, with each remote operation offered as a blocking function
' and as a pair of Async overloads. The blocking functions pass their arguments in declaration
' order to Invoke, which serializes them into a wrapped, literal SOAP request, waits for the reply
' and returns an object array whose first entry is cast to a DataTable or DataSet. On the async
' path, the short overload forwards Nothing as userState. The full overload builds a callback
' delegate for the operation on first use and calls InvokeAsync, and the base class later calls
' the matching On...Completed method, which wraps the outcome and raises that operation's
' Completed event. The callback fields and Completed events belong to the proxy instance, so every
' call of an operation on the same instance shares them, and a handler must be attached before the
' reply arrives or the outcome is dropped.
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
    Public Overloads Sub dsConsultas_ExtratoProdutoAsync(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal userState As Object)
        ' The callback delegate is created only on the first async call and then kept in this
        ' field, so later calls reuse one instance; once set, the field is not cleared by any code
        ' here.
        If (Me.dsConsultas_ExtratoProdutoOperationCompleted Is Nothing) Then
            Me.dsConsultas_ExtratoProdutoOperationCompleted = AddressOf Me.OndsConsultas_ExtratoProdutoOperationCompleted
        End If
        ' InvokeAsync returns at once and runs the request in the background; the delegate fires
        ' on success, fault or cancellation. The array order must match the web method's parameter
        ' order. userState is the token returned in the completed event and accepted by
        ' CancelAsync. The base class rejects a second overlapping call that reuses a non-Nothing
        ' token still in flight, so each concurrent call needs its own object or Nothing.
        Me.InvokeAsync("dsConsultas_ExtratoProduto", New Object() {wn_registro, wn_codmodelo, wd_inicio, wd_final}, Me.dsConsultas_ExtratoProdutoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback passed to InvokeAsync; the base class hands it the outcome typed as
    ''' Object, which is why a cast follows.
    ''' </summary>
    Private Sub OndsConsultas_ExtratoProdutoOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing delegate is Nothing when no handler is attached; in that case
        ' the outcome, including any error, is discarded without a trace.
        If (Not (Me.dsConsultas_ExtratoProdutoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. The wrapper gets
            ' the raw results array, not a typed value, so any typing of the reply happens in that
            ' class.
            RaiseEvent dsConsultas_ExtratoProdutoCompleted(Me, New dsConsultas_ExtratoProdutoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsConsultas_EvolucaoEstoqueVendasSemestral", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsConsultas_EvolucaoEstoqueVendasSemestral(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_loja As Integer, ByVal wn_marca As Integer, ByVal wn_grupo As Integer, ByVal wn_genero As Integer, ByVal wn_categoria As Integer) As System.Data.DataSet
        ' Blocks the calling thread until the reply arrives. The string must equal this function's
        ' name, because the base class looks up the SOAP metadata from the attribute above by that
        ' name. A SOAP fault surfaces as a SoapException and a transport failure as a
        ' WebException, both thrown straight to the caller.
        Dim results() As Object = Me.Invoke("dsConsultas_EvolucaoEstoqueVendasSemestral", New Object() {wn_registro, wn_mes, wn_ano, wn_loja, wn_marca, wn_grupo, wn_genero, wn_categoria})
        ' Index 0 holds the web method's return value. CType of Nothing yields Nothing, so a reply
        ' without a body gives a Nothing DataSet instead of an error, while a payload of another
        ' type throws InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsConsultas_EvolucaoEstoqueVendasSemestralAsync(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_loja As Integer, ByVal wn_marca As Integer, ByVal wn_grupo As Integer, ByVal wn_genero As Integer, ByVal wn_categoria As Integer)
        ' Passing Nothing as userState lets calls overlap freely, but they cannot be told apart in
        ' the completed event or cancelled one by one.
        Me.dsConsultas_EvolucaoEstoqueVendasSemestralAsync(wn_registro, wn_mes, wn_ano, wn_loja, wn_marca, wn_grupo, wn_genero, wn_categoria, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsConsultas_EvolucaoEstoqueVendasSemestralAsync(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_loja As Integer, ByVal wn_marca As Integer, ByVal wn_grupo As Integer, ByVal wn_genero As Integer, ByVal wn_categoria As Integer, ByVal userState As Object)
        ' Built lazily, the same way as the other operations, and owned by this operation alone.
        If (Me.dsConsultas_EvolucaoEstoqueVendasSemestralOperationCompleted Is Nothing) Then
            Me.dsConsultas_EvolucaoEstoqueVendasSemestralOperationCompleted = AddressOf Me.OndsConsultas_EvolucaoEstoqueVendasSemestralOperationCompleted
        End If
        ' The eight Integers are positional: index 1 is wn_mes and index 2 is wn_ano. If the two
        ' were swapped here, the year would go out as the month element with no compile-time
        ' error, since every entry is an Integer.
        Me.InvokeAsync("dsConsultas_EvolucaoEstoqueVendasSemestral", New Object() {wn_registro, wn_mes, wn_ano, wn_loja, wn_marca, wn_grupo, wn_genero, wn_categoria}, Me.dsConsultas_EvolucaoEstoqueVendasSemestralOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the base-class completion of this operation to its own Completed event. Handlers of
    ''' other operations never see this result.
    ''' </summary>
    Private Sub OndsConsultas_EvolucaoEstoqueVendasSemestralOperationCompleted(ByVal arg As Object)
        ' No handler means nothing is raised and the DataSet is lost.
        If (Not (Me.dsConsultas_EvolucaoEstoqueVendasSemestralCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completion arrives through the context captured when InvokeAsync was called, so
            ' a handler attached from a UI thread normally runs back on that thread.
            RaiseEvent dsConsultas_EvolucaoEstoqueVendasSemestralCompleted(Me, New dsConsultas_EvolucaoEstoqueVendasSemestralCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_agrupado_loja_marca_grupo_base_zero", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_agrupado_loja_marca_grupo_base_zero(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_cod_marca As Integer, ByVal wn_codtipo As Integer, ByVal wc_grupo As String, ByVal tbGrupos As System.Data.DataTable, ByVal wc_genero As String, ByVal tbGeneros As System.Data.DataTable, ByVal wc_hrInicio As String, ByVal wc_hrfinal As String, ByVal wn_codloja As Integer, ByVal wn_basezero As Integer, ByVal wn_vendascashback As Integer) As System.Data.DataTable
        ' Fourteen positional arguments, two of them DataTables. A DataTable is serialized as
        ' schema plus rows, and serialization fails before anything is sent if its TableName is
        ' empty. The strings wc_hrInicio and wc_hrfinal are sent as typed, with no format check in
        ' this proxy.
        Dim results() As Object = Me.Invoke("dsCR_agrupado_loja_marca_grupo_base_zero", New Object() {wn_registro, wd_inicio, wd_final, wn_cod_marca, wn_codtipo, wc_grupo, tbGrupos, wc_genero, tbGeneros, wc_hrInicio, wc_hrfinal, wn_codloja, wn_basezero, wn_vendascashback})
        ' The result is a single DataTable, not a DataSet, so the reply element must deserialize
        ' to a table or the cast fails.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_agrupado_loja_marca_grupo_base_zeroAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_cod_marca As Integer, ByVal wn_codtipo As Integer, ByVal wc_grupo As String, ByVal tbGrupos As System.Data.DataTable, ByVal wc_genero As String, ByVal tbGeneros As System.Data.DataTable, ByVal wc_hrInicio As String, ByVal wc_hrfinal As String, ByVal wn_codloja As Integer, ByVal wn_basezero As Integer, ByVal wn_vendascashback As Integer)
        ' Forwards every argument unchanged plus Nothing as the token, so this overload cannot be
        ' targeted by CancelAsync.
        Me.dsCR_agrupado_loja_marca_grupo_base_zeroAsync(wn_registro, wd_inicio, wd_final, wn_cod_marca, wn_codtipo, wc_grupo, tbGrupos, wc_genero, tbGeneros, wc_hrInicio, wc_hrfinal, wn_codloja, wn_basezero, wn_vendascashback, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_agrupado_loja_marca_grupo_base_zeroAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_cod_marca As Integer, ByVal wn_codtipo As Integer, ByVal wc_grupo As String, ByVal tbGrupos As System.Data.DataTable, ByVal wc_genero As String, ByVal tbGeneros As System.Data.DataTable, ByVal wc_hrInicio As String, ByVal wc_hrfinal As String, ByVal wn_codloja As Integer, ByVal wn_basezero As Integer, ByVal wn_vendascashback As Integer, ByVal userState As Object)
        ' This field is separate from the one used by dsCR_agrupado_loja_marca_grupo, even though
        ' the two operations take nearly the same arguments.
        If (Me.dsCR_agrupado_loja_marca_grupo_base_zeroOperationCompleted Is Nothing) Then
            Me.dsCR_agrupado_loja_marca_grupo_base_zeroOperationCompleted = AddressOf Me.OndsCR_agrupado_loja_marca_grupo_base_zeroOperationCompleted
        End If
        ' Same order as the blocking form, ending with wn_basezero and wn_vendascashback. Leaving
        ' either out or reordering them would shift every later value into the wrong SOAP element.
        Me.InvokeAsync("dsCR_agrupado_loja_marca_grupo_base_zero", New Object() {wn_registro, wd_inicio, wd_final, wn_cod_marca, wn_codtipo, wc_grupo, tbGrupos, wc_genero, tbGeneros, wc_hrInicio, wc_hrfinal, wn_codloja, wn_basezero, wn_vendascashback}, Me.dsCR_agrupado_loja_marca_grupo_base_zeroOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when this operation finishes, whatever the outcome; error and cancellation travel
    ''' inside the wrapped arguments, not as exceptions here.
    ''' </summary>
    Private Sub OndsCR_agrupado_loja_marca_grupo_base_zeroOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCR_agrupado_loja_marca_grupo_base_zeroCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync always passes this argument type to completion
            ' delegates.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only for this operation. A handler on dsCR_agrupado_loja_marca_grupoCompleted
            ' does not receive these results.
            RaiseEvent dsCR_agrupado_loja_marca_grupo_base_zeroCompleted(Me, New dsCR_agrupado_loja_marca_grupo_base_zeroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_agrupado_loja_marca_grupo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_agrupado_loja_marca_grupo(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_cod_marca As Integer, ByVal wn_codtipo As Integer, ByVal wc_grupo As String, ByVal tbGrupos As System.Data.DataTable, ByVal wc_genero As String, ByVal tbGeneros As System.Data.DataTable, ByVal wc_hrInicio As String, ByVal wc_hrfinal As String, ByVal wn_codloja As Integer) As System.Data.DataTable
        ' The first twelve arguments match the base_zero operation in name, type and order, but
        ' this request carries no wn_basezero or wn_vendascashback element. Each DataTable must
        ' have a TableName for serialization.
        Dim results() As Object = Me.Invoke("dsCR_agrupado_loja_marca_grupo", New Object() {wn_registro, wd_inicio, wd_final, wn_cod_marca, wn_codtipo, wc_grupo, tbGrupos, wc_genero, tbGeneros, wc_hrInicio, wc_hrfinal, wn_codloja})
        ' Index 0 is the returned table; with no other output parameters, the array has nothing
        ' useful past it.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_agrupado_loja_marca_grupoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_cod_marca As Integer, ByVal wn_codtipo As Integer, ByVal wc_grupo As String, ByVal tbGrupos As System.Data.DataTable, ByVal wc_genero As String, ByVal tbGeneros As System.Data.DataTable, ByVal wc_hrInicio As String, ByVal wc_hrfinal As String, ByVal wn_codloja As Integer)
        ' Convenience overload that supplies Nothing as userState.
        Me.dsCR_agrupado_loja_marca_grupoAsync(wn_registro, wd_inicio, wd_final, wn_cod_marca, wn_codtipo, wc_grupo, tbGrupos, wc_genero, tbGeneros, wc_hrInicio, wc_hrfinal, wn_codloja, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_agrupado_loja_marca_grupoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_cod_marca As Integer, ByVal wn_codtipo As Integer, ByVal wc_grupo As String, ByVal tbGrupos As System.Data.DataTable, ByVal wc_genero As String, ByVal tbGeneros As System.Data.DataTable, ByVal wc_hrInicio As String, ByVal wc_hrfinal As String, ByVal wn_codloja As Integer, ByVal userState As Object)
        ' Lazily assigned on first use and reused by every later async call of this operation on
        ' this instance.
        If (Me.dsCR_agrupado_loja_marca_grupoOperationCompleted Is Nothing) Then
            Me.dsCR_agrupado_loja_marca_grupoOperationCompleted = AddressOf Me.OndsCR_agrupado_loja_marca_grupoOperationCompleted
        End If
        ' The operation name string ties this call to the attribute-marked blocking function of
        ' the same name; a misspelling fails at runtime, not at compile time.
        Me.InvokeAsync("dsCR_agrupado_loja_marca_grupo", New Object() {wn_registro, wd_inicio, wd_final, wn_cod_marca, wn_codtipo, wc_grupo, tbGrupos, wc_genero, tbGeneros, wc_hrInicio, wc_hrfinal, wn_codloja}, Me.dsCR_agrupado_loja_marca_grupoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCR_agrupado_loja_marca_grupoOperationCompleted(ByVal arg As Object)
        ' Checks the backing delegate so that raising with no subscribers is skipped.
        If (Not (Me.dsCR_agrupado_loja_marca_grupoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Sender is the proxy instance itself, so one handler serving several proxies can tell
            ' them apart.
            RaiseEvent dsCR_agrupado_loja_marca_grupoCompleted(Me, New dsCR_agrupado_loja_marca_grupoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_Estoque_Geral_Completo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_Estoque_Geral_Completo(ByVal wn_registro As Integer, ByVal wl_detalhado_cor As Boolean, ByVal wn_cod_marca As Integer, ByVal wn_codfornecedor As Integer, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' wl_detalhado_cor is sent as an xs:boolean. tbLojas is the only table argument and, like
        ' the others, needs a TableName to serialize.
        Dim results() As Object = Me.Invoke("dsCR_Estoque_Geral_Completo", New Object() {wn_registro, wl_detalhado_cor, wn_cod_marca, wn_codfornecedor, tbLojas})
        ' A Nothing result means the reply carried no table; callers should check before reading
        ' rows.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_Estoque_Geral_CompletoAsync(ByVal wn_registro As Integer, ByVal wl_detalhado_cor As Boolean, ByVal wn_cod_marca As Integer, ByVal wn_codfornecedor As Integer, ByVal tbLojas As System.Data.DataTable)
        ' Fire-and-forget form. Results reach the caller only through
        ' dsCR_Estoque_Geral_CompletoCompleted.
        Me.dsCR_Estoque_Geral_CompletoAsync(wn_registro, wl_detalhado_cor, wn_cod_marca, wn_codfornecedor, tbLojas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_Estoque_Geral_CompletoAsync(ByVal wn_registro As Integer, ByVal wl_detalhado_cor As Boolean, ByVal wn_cod_marca As Integer, ByVal wn_codfornecedor As Integer, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        ' The delegate is created once; assigning it again would do no harm, since it always
        ' points to the same method.
        If (Me.dsCR_Estoque_Geral_CompletoOperationCompleted Is Nothing) Then
            Me.dsCR_Estoque_Geral_CompletoOperationCompleted = AddressOf Me.OndsCR_Estoque_Geral_CompletoOperationCompleted
        End If
        ' Argument array in the same order as the blocking form: registro, flag, marca,
        ' fornecedor, then the table.
        Me.InvokeAsync("dsCR_Estoque_Geral_Completo", New Object() {wn_registro, wl_detalhado_cor, wn_cod_marca, wn_codfornecedor, tbLojas}, Me.dsCR_Estoque_Geral_CompletoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCR_Estoque_Geral_CompletoOperationCompleted(ByVal arg As Object)
        ' With no subscriber, a failed call here leaves no trace anywhere.
        If (Not (Me.dsCR_Estoque_Geral_CompletoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base-class outcome for this operation's event.
            RaiseEvent dsCR_Estoque_Geral_CompletoCompleted(Me, New dsCR_Estoque_Geral_CompletoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_estoque_por_marca_atualizar_vendas_variaslojas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_estoque_por_marca_atualizar_vendas_variaslojas(ByVal wn_registro As Integer, ByVal wn_tipocor As Integer, ByVal wd_dtincio As Date, ByVal wd_dtfinal As Date, ByVal wn_codmarca As Integer, ByVal wn_codfornecedor As Integer, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' The parameter names wd_dtincio and wd_dtfinal are what the proxy uses here, but only the
        ' array position decides which SOAP element receives each value.
        Dim results() As Object = Me.Invoke("dsCR_estoque_por_marca_atualizar_vendas_variaslojas", New Object() {wn_registro, wn_tipocor, wd_dtincio, wd_dtfinal, wn_codmarca, wn_codfornecedor, tbLojas})
        ' Returns one DataTable cast from index 0; a wrong payload type throws
        ' InvalidCastException.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_estoque_por_marca_atualizar_vendas_variaslojasAsync(ByVal wn_registro As Integer, ByVal wn_tipocor As Integer, ByVal wd_dtincio As Date, ByVal wd_dtfinal As Date, ByVal wn_codmarca As Integer, ByVal wn_codfornecedor As Integer, ByVal tbLojas As System.Data.DataTable)
        ' Supplies Nothing as userState, so the call cannot be matched to a specific CancelAsync.
        Me.dsCR_estoque_por_marca_atualizar_vendas_variaslojasAsync(wn_registro, wn_tipocor, wd_dtincio, wd_dtfinal, wn_codmarca, wn_codfornecedor, tbLojas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_estoque_por_marca_atualizar_vendas_variaslojasAsync(ByVal wn_registro As Integer, ByVal wn_tipocor As Integer, ByVal wd_dtincio As Date, ByVal wd_dtfinal As Date, ByVal wn_codmarca As Integer, ByVal wn_codfornecedor As Integer, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        ' Per-operation callback field, filled on first async use.
        If (Me.dsCR_estoque_por_marca_atualizar_vendas_variaslojasOperationCompleted Is Nothing) Then
            Me.dsCR_estoque_por_marca_atualizar_vendas_variaslojasOperationCompleted = AddressOf Me.OndsCR_estoque_por_marca_atualizar_vendas_variaslojasOperationCompleted
        End If
        ' Seven values in fixed order. The two Date values come straight after wn_tipocor, and no
        ' check here ensures the start is not after the end.
        Me.InvokeAsync("dsCR_estoque_por_marca_atualizar_vendas_variaslojas", New Object() {wn_registro, wn_tipocor, wd_dtincio, wd_dtfinal, wn_codmarca, wn_codfornecedor, tbLojas}, Me.dsCR_estoque_por_marca_atualizar_vendas_variaslojasOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCR_estoque_por_marca_atualizar_vendas_variaslojasOperationCompleted(ByVal arg As Object)
        ' No handlers means the completion is dropped.
        If (Not (Me.dsCR_estoque_por_marca_atualizar_vendas_variaslojasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState pass through unchanged, so handlers must inspect
            ' Error before reading results.
            RaiseEvent dsCR_estoque_por_marca_atualizar_vendas_variaslojasCompleted(Me, New dsCR_estoque_por_marca_atualizar_vendas_variaslojasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_melhores_modelos_todos_filtros", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_melhores_modelos_todos_filtros(ByVal wn_registro As Integer, ByVal wn_top As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wn_cod_marca As Integer, ByVal wn_tipoordem As Integer, ByVal wn_tipocor As Integer) As System.Data.DataTable
        ' wn_top, wn_tipoordem and wn_tipocor are sent as plain Integers; this proxy does no range
        ' checks, so zero or negative values reach the service as given.
        Dim results() As Object = Me.Invoke("dsCR_melhores_modelos_todos_filtros", New Object() {wn_registro, wn_top, wd_inicio, wd_final, wn_codloja, wn_cod_marca, wn_tipoordem, wn_tipocor})
        ' The returned table is cast straight from index 0.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_melhores_modelos_todos_filtrosAsync(ByVal wn_registro As Integer, ByVal wn_top As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wn_cod_marca As Integer, ByVal wn_tipoordem As Integer, ByVal wn_tipocor As Integer)
        ' Forwards all eight values and Nothing as the token.
        Me.dsCR_melhores_modelos_todos_filtrosAsync(wn_registro, wn_top, wd_inicio, wd_final, wn_codloja, wn_cod_marca, wn_tipoordem, wn_tipocor, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_melhores_modelos_todos_filtrosAsync(ByVal wn_registro As Integer, ByVal wn_top As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wn_cod_marca As Integer, ByVal wn_tipoordem As Integer, ByVal wn_tipocor As Integer, ByVal userState As Object)
        ' Lazily creates the callback used by every async call of this operation.
        If (Me.dsCR_melhores_modelos_todos_filtrosOperationCompleted Is Nothing) Then
            Me.dsCR_melhores_modelos_todos_filtrosOperationCompleted = AddressOf Me.OndsCR_melhores_modelos_todos_filtrosOperationCompleted
        End If
        ' Same argument order as the blocking function; the operation name string must match it
        ' exactly.
        Me.InvokeAsync("dsCR_melhores_modelos_todos_filtros", New Object() {wn_registro, wn_top, wd_inicio, wd_final, wn_codloja, wn_cod_marca, wn_tipoordem, wn_tipocor}, Me.dsCR_melhores_modelos_todos_filtrosOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCR_melhores_modelos_todos_filtrosOperationCompleted(ByVal arg As Object)
        ' Raises only when at least one handler is attached.
        If (Not (Me.dsCR_melhores_modelos_todos_filtrosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in this operation's own event-args type.
            RaiseEvent dsCR_melhores_modelos_todos_filtrosCompleted(Me, New dsCR_melhores_modelos_todos_filtrosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_vendas_comparativo_semestral", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_vendas_comparativo_semestral(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As System.Data.DataSet
        ' Returns a DataSet, not a DataTable, so the reply may carry several tables. Four Integer
        ' arguments are sent in the order registro, loja, mes, ano.
        Dim results() As Object = Me.Invoke("dsCR_vendas_comparativo_semestral", New Object() {wn_registro, wn_codigoloja, wn_mes, wn_ano})
        ' Index 0 is cast to DataSet; a Nothing reply gives Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_vendas_comparativo_semestralAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer)
        ' Supplies Nothing as userState.
        Me.dsCR_vendas_comparativo_semestralAsync(wn_registro, wn_codigoloja, wn_mes, wn_ano, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_vendas_comparativo_semestralAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal userState As Object)
        ' Built once per proxy instance for this operation.
        If (Me.dsCR_vendas_comparativo_semestralOperationCompleted Is Nothing) Then
            Me.dsCR_vendas_comparativo_semestralOperationCompleted = AddressOf Me.OndsCR_vendas_comparativo_semestralOperationCompleted
        End If
        ' Positional: swapping wn_mes and wn_ano in this array would compile and send the wrong
        ' values.
        Me.InvokeAsync("dsCR_vendas_comparativo_semestral", New Object() {wn_registro, wn_codigoloja, wn_mes, wn_ano}, Me.dsCR_vendas_comparativo_semestralOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCR_vendas_comparativo_semestralOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when it has no subscribers.
        If (Not (Me.dsCR_vendas_comparativo_semestralCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender is this proxy; UserState is the token given to the async call, or
            ' Nothing.
            RaiseEvent dsCR_vendas_comparativo_semestralCompleted(Me, New dsCR_vendas_comparativo_semestralCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_giro_recebido_vendido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_giro_recebido_vendido(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataTable
        ' Only three arguments. The Dates are sent as xs:dateTime exactly as given, including any
        ' time part, with no check that the start precedes the end.
        Dim results() As Object = Me.Invoke("dsCR_giro_recebido_vendido", New Object() {wn_registro, wd_inicio, wd_final})
        ' Cast of index 0 to DataTable; Nothing if the reply carried none.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_giro_recebido_vendidoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date)
        ' Short overload that passes Nothing as the token.
        Me.dsCR_giro_recebido_vendidoAsync(wn_registro, wd_inicio, wd_final, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_giro_recebido_vendidoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal userState As Object)
        ' Per-operation callback, lazily created and then reused.
        If (Me.dsCR_giro_recebido_vendidoOperationCompleted Is Nothing) Then
            Me.dsCR_giro_recebido_vendidoOperationCompleted = AddressOf Me.OndsCR_giro_recebido_vendidoOperationCompleted
        End If
        ' Same three values, in the same order as the blocking call.
        Me.InvokeAsync("dsCR_giro_recebido_vendido", New Object() {wn_registro, wd_inicio, wd_final}, Me.dsCR_giro_recebido_vendidoOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCR_giro_recebido_vendidoOperationCompleted(ByVal arg As Object)
        ' With no handler the result is discarded.
        If (Not (Me.dsCR_giro_recebido_vendidoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the results array for this operation's event.
            RaiseEvent dsCR_giro_recebido_vendidoCompleted(Me, New dsCR_giro_recebido_vendidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_giro_recebido_vendido_agrupado_cor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_giro_recebido_vendido_agrupado_cor(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataTable
        ' Takes the same arguments as dsCR_giro_recebido_vendido but is a separate remote
        ' operation with its own callback field and event.
        Dim results() As Object = Me.Invoke("dsCR_giro_recebido_vendido_agrupado_cor", New Object() {wn_registro, wd_inicio, wd_final})
        ' Returns the table at index 0 of the reply.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_giro_recebido_vendido_agrupado_corAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date)
        ' Forwards the values with Nothing as userState.
        Me.dsCR_giro_recebido_vendido_agrupado_corAsync(wn_registro, wd_inicio, wd_final, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_giro_recebido_vendido_agrupado_corAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal userState As Object)
        ' Lazily created callback for this operation.
        If (Me.dsCR_giro_recebido_vendido_agrupado_corOperationCompleted Is Nothing) Then
            Me.dsCR_giro_recebido_vendido_agrupado_corOperationCompleted = AddressOf Me.OndsCR_giro_recebido_vendido_agrupado_corOperationCompleted
        End If
        ' Passes registro and the two Dates in order.
        Me.InvokeAsync("dsCR_giro_recebido_vendido_agrupado_cor", New Object() {wn_registro, wd_inicio, wd_final}, Me.dsCR_giro_recebido_vendido_agrupado_corOperationCompleted, userState)
    End Sub
    
    Private Sub OndsCR_giro_recebido_vendido_agrupado_corOperationCompleted(ByVal arg As Object)
        ' Raises only when the event has subscribers.
        If (Not (Me.dsCR_giro_recebido_vendido_agrupado_corCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the outcome fields unchanged to this operation's event.
            RaiseEvent dsCR_giro_recebido_vendido_agrupado_corCompleted(Me, New dsCR_giro_recebido_vendido_agrupado_corCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_compras_grafico_guia_data_compra_entrega", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_compras_grafico_guia_data_compra_entrega(ByVal wn_registro As Integer, ByVal wd_iniciocompras As Date, ByVal wd_finalcompras As Date, ByVal wd_iniciovendas As Date, ByVal wd_finalvendas As Date, ByVal wn_loja As Integer, ByVal wn_tipo As Integer, ByVal wn_tipodata As Integer) As System.Data.DataSet
        ' Four Dates in two pairs, compras first and vendas second. All four are the same type, so
        ' putting a vendas date in a compras slot compiles and reaches the service unnoticed.
        Dim results() As Object = Me.Invoke("dsCR_compras_grafico_guia_data_compra_entrega", New Object() {wn_registro, wd_iniciocompras, wd_finalcompras, wd_iniciovendas, wd_finalvendas, wn_loja, wn_tipo, wn_tipodata})
        ' The reply is cast to DataSet, so it may hold several tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_compras_grafico_guia_data_compra_entregaAsync(ByVal wn_registro As Integer, ByVal wd_iniciocompras As Date, ByVal wd_finalcompras As Date, ByVal wd_iniciovendas As Date, ByVal wd_finalvendas As Date, ByVal wn_loja As Integer, ByVal wn_tipo As Integer, ByVal wn_tipodata As Integer)
        ' Supplies Nothing as userState, so concurrent calls are allowed but cannot be cancelled
        ' individually.
        Me.dsCR_compras_grafico_guia_data_compra_entregaAsync(wn_registro, wd_iniciocompras, wd_finalcompras, wd_iniciovendas, wd_finalvendas, wn_loja, wn_tipo, wn_tipodata, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_compras_grafico_guia_data_compra_entregaAsync(ByVal wn_registro As Integer, ByVal wd_iniciocompras As Date, ByVal wd_finalcompras As Date, ByVal wd_iniciovendas As Date, ByVal wd_finalvendas As Date, ByVal wn_loja As Integer, ByVal wn_tipo As Integer, ByVal wn_tipodata As Integer, ByVal userState As Object)
        ' Built once and reused by all later async calls of this operation on the instance.
        If (Me.dsCR_compras_grafico_guia_data_compra_entregaOperationCompleted Is Nothing) Then
            Me.dsCR_compras_grafico_guia_data_compra_entregaOperationCompleted = AddressOf Me.OndsCR_compras_grafico_guia_data_compra_entregaOperationCompleted
        End If
        ' Same eight values and order as the blocking function; the completion goes to the
        ' callback stored in the field set just above.
        Me.InvokeAsync("dsCR_compras_grafico_guia_data_compra_entrega", New Object() {wn_registro, wd_iniciocompras, wd_finalcompras, wd_iniciovendas, wd_finalvendas, wn_loja, wn_tipo, wn_tipodata}, Me.dsCR_compras_grafico_guia_data_compra_entregaOperationCompleted, userState)
    End Sub
    
End Class
